Imports AskKeyPro

''' <summary>
''' Checks the settings end to end: what a first run writes and reads back, the shape of the default
''' file, the string helpers, and the places that later write single settings. Those places are the
''' main window's move and resize, the export settings window and Preferences. Setting reads the
''' file from disk each time, so assertions on it test what was saved. The SettingsReader fields
''' test what was re-read into memory.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' All 21 element names the writer creates; if one is dropped from CreateSettings, Setting
    ''' throws in the loop below.
    ''' </summary>
    Private Shared ReadOnly Nodes As String() = {"WinLeft", "WinTop", "WinWidth", "WinHeight", "Set01", "Set02", "Set03", "Set04", "Set05", "Set06", "Set07", "Set08", "Set09", "Set10", "Set11", "Set12", "Set13", "Set14", "Set15", "Set16", "Set17"}

    <Fact>
    Public Sub FirstRunWritesTheSettingsFileAndReadsIt()
        OnUI(Sub()
                 Setup()
                 ' The settings folder is the company and app folder under ApplicationData, which
                 ' Helpers points at a fresh temporary folder.
                 Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "BelteZo", "AskKey Pro")
                 Assert.True(IO.File.Exists(IO.Path.Combine(folder, "AppData0.xml")))
                 Assert.True(IO.File.Exists(IO.Path.Combine(folder, "AppData1.xml")))
                 ' WinWidth holds the width Form1 had when Setup created the file.
                 Assert.Equal(CStr(Main.Width), Setting("WinWidth"))
                 Assert.Equal(Setting("WinLeft"), SettingsReader.setWinLeft)
                 Assert.Equal(Setting("WinTop"), SettingsReader.setWinTop)
                 ' These are the per-case defaults from CreateSettings: Set13 "Chr", Set16 "120",
                 ' Set17 "0,0,0", and "0" for any Set not listed.
                 Assert.Equal("Chr", SettingsReader.set013)
                 Assert.Equal("120", SettingsReader.set016)
                 Assert.Equal("0,0,0", SettingsReader.set017)
                 Assert.Equal("0", SettingsReader.set005)
             End Sub)
    End Sub

    ''' <summary>Every node a reader or writer selects, 240 flags, and a saved value kept.</summary>
    <Fact>
    Public Sub DefaultFileHoldsEveryNodeAndIsNeverOverwritten()
        OnUI(Sub()
                 Setup()
                 For Each name As String In Nodes
                     Assert.NotEmpty(Setting(name))
                 Next
                 Assert.True(Integer.TryParse(Setting("WinLeft"), Nothing))
                 ' There are 240 flags, matching the 240 rows Setup loads into each mark list.
                 Assert.Equal(240, Setting("Set11").Split(","c).Length)
                 Assert.Equal(240, Setting("Set12").Split(","c).Length)
                 Assert.All(Setting("Set12").Split(","c), Sub(flag) Assert.Equal("0", flag))

                 Dim doc As New Xml.XmlDocument()
                 doc.Load(Main.settingsxml0)
                 ' A value changed on disk must survive a second CreateSettings, because the
                 ' writer runs only when the file is absent.
                 doc.SelectSingleNode("Data/Set13").InnerText = "U+"
                 doc.Save(Main.settingsxml0)
                 SettingsFile.CreateSettings()
                 Assert.Equal("U+", Setting("Set13"))
             End Sub)
    End Sub

    <Fact>
    Public Sub NthFieldAndIsInteger()
        ' Fields are 1-based: index 2 of "255,128,0" is "128", and index 4, one past the three
        ' fields, gives "".
        Assert.Equal("128", StringModule1.NthField("255,128,0", ",", 2))
        Assert.Equal("0", StringModule1.NthField("255,128,0", ",", 3))
        Assert.Equal("", StringModule1.NthField("255,128,0", ",", 4))
        Assert.True(StringModule1.IsInteger("120"))
        ' Integer.TryParse fails on empty text and on a decimal point.
        Assert.False(StringModule1.IsInteger(""))
        Assert.False(StringModule1.IsInteger("12.5"))
        Assert.False(StringModule1.IsInteger("abc"))
    End Sub

    ''' <summary>Moving the main window saves its place; the end of a resize saves its size.</summary>
    <Fact>
    Public Sub WindowPlaceIsRemembered()
        OnUI(Sub()
                 Setup()
                 ' Moving the shown window writes the file right away, so no pump is needed before
                 ' reading it.
                 Main.Left = 123
                 Main.Top = 45
                 Assert.Equal("123", Setting("WinLeft"))
                 Assert.Equal("45", Setting("WinTop"))
                 Main.Size = New Size(800, 640)
                 ' Changing Size alone saves nothing; the size is written only when OnResizeEnd
                 ' runs.
                 Raise(Main, "OnResizeEnd", EventArgs.Empty)
                 Assert.Equal("800", Setting("WinWidth"))
                 Assert.Equal("640", Setting("WinHeight"))
             End Sub)
    End Sub

    ''' <summary>Export settings (Form3's menu, Form2): folder and format saved, "Saved" shown.</summary>
    <Fact>
    Public Sub ExportSettingsAreSaved()
        OnUI(Sub()
                 Setup()
                 Dim folder As String = IO.Path.GetTempPath()
                 Forms.Form3.Show()
                 ' The menu on the shown Form3 opens Form2, whose path box and format button are
                 ' set before Save.
                 Click(Forms.Form3.ExporSettingsToolStripMenuItem)
                 Assert.True(Forms.Form2.Visible)
                 Forms.Form2.PathBox2.Text = folder
                 Forms.Form2.RadioButtonB4.Checked = True
                 Click(Forms.Form2.SaveButton2)
                 Assert.Equal(folder, Setting("Set03"))
                 ' The number saved is the radio button's suffix: B4 saves "4", B2 saves "2", and
                 ' in Preferences B3 saves "3".
                 Assert.Equal("4", Setting("Set04"))
                 ' Save also sets the SettingsReader fields, so set003 matches the file without a
                 ' call to ReadSettings.
                 Assert.Equal(folder, SettingsReader.set003)
                 Assert.True(Forms.Form2.Label0.Visible)
                 Forms.Form2.RadioButtonB2.Checked = True
                 Click(Forms.Form2.SaveButton2)
                 Assert.Equal("2", SettingsReader.set004)
                 Forms.Form2.Close()
                 Forms.Form3.Close()
             End Sub)
    End Sub

    ''' <summary>Preferences shows the file's settings; OK saves Set01 to Set17 and re-reads them.</summary>
    <Fact>
    Public Sub PreferencesShowAndSaveTheSettings()
        OnUI(Sub()
                 Setup()
                 ' ToolButton1 opens Preferences and disables Form1 until it closes.
                 Click(Main.ToolButton1)
                 Assert.True(Forms.Preferences1.Visible)
                 Assert.False(Main.Enabled)
                 ' With the defaults, Set01 "0" leaves CheckBox01 clear and Set13, Set16 and Set17
                 ' fill the three boxes. The path box shows the desktop while Set03 still holds
                 ' "0".
                 Assert.False(Forms.Preferences1.CheckBox01.Checked)
                 Assert.Equal("Chr", Forms.Preferences1.WrapperBox1.Text)
                 Assert.Equal("120", Forms.Preferences1.SizeBox1.Text)
                 Assert.Equal("0,0,0", Forms.Preferences1.RGBBox1.Text)
                 Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), Forms.Preferences1.PathBox1.Text)

                 Forms.Preferences1.CheckBox01.Checked = True
                 Forms.Preferences1.CheckBoxA2.Checked = True
                 Forms.Preferences1.RadioButtonB3.Checked = True
                 Forms.Preferences1.WrapperBox1.Text = "U+"
                 Forms.Preferences1.SizeBox1.Text = "150"
                 Forms.Preferences1.RGBBox1.Text = "255,128,0"
                 ' OK saves CheckBox01 as Set01 "1", RadioButtonB3 as Set04 "3" and CheckBoxA2 as
                 ' Set15 "1", then re-reads the file, so set013 and set001 change as well.
                 Click(Forms.Preferences1.OK_Button)

                 Assert.Equal("1", Setting("Set01"))
                 Assert.Equal("3", Setting("Set04"))
                 Assert.Equal("U+", Setting("Set13"))
                 Assert.Equal("1", Setting("Set15"))
                 Assert.Equal("150", Setting("Set16"))
                 Assert.Equal("255,128,0", Setting("Set17"))
                 Assert.Equal("U+", SettingsReader.set013)
                 Assert.Equal("1", SettingsReader.set001)
                 Assert.True(Main.Enabled)
                 Assert.False(Forms.Preferences1.Visible)
             End Sub)
    End Sub

    ''' <summary>
    ''' A size that is not a whole number from 1 to 500 goes back to 120: on opening, in the box
    ''' (Enter leaves it to the timer) and in the file.
    ''' </summary>
    <Fact>
    Public Sub PreferencesSizeThatIsNotAWholeNumberFallsBackTo120()
        OnUI(Sub()
                 Setup()
                 Dim saved As New Xml.XmlDocument()
                 saved.Load(Main.settingsxml0)
                 ' 600 is over the 500 limit, so opening Preferences shows 120 instead of the
                 ' saved value.
                 saved.SelectSingleNode("Data/Set16").InnerText = "600"
                 saved.Save(Main.settingsxml0)
                 Click(Main.ToolButton1)
                 Assert.Equal("120", Forms.Preferences1.SizeBox1.Text)
                 Forms.Preferences1.SizeBox1.Text = "600"
                 ' The 3300 ms pump gives the timer time to replace 600 with 120 and move
                 ' TrackBar2 to match.
                 Raise(Forms.Preferences1.SizeBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                 Pump(3300)
                 Assert.Equal("120", Forms.Preferences1.SizeBox1.Text)
                 Assert.Equal(120, Forms.Preferences1.TrackBar2.Value)
                 Forms.Preferences1.SizeBox1.Text = "600"
                 ' Clicking OK with 600 still in the box saves 120, so an out-of-range size never
                 ' reaches the file.
                 Click(Forms.Preferences1.OK_Button)
                 Assert.Equal("120", Setting("Set16"))
             End Sub)
    End Sub

End Class
