' Runs the main window's startup, layout, saved window geometry, help links and the two Edit
' menus. On load it ends the process unless the clock lies inside a fixed window, makes sure the
' application-data folders exist, calls SettingsFile.CreateSettings and then
' SettingsReader.ReadSettings, restores the saved position, lays out the controls and fills two
' list views from comma-separated settings strings. Resize repeats the layout, while ResizeEnd and
' Move write size and position into the XML file at settingsxml0; Move also carries along helper
' forms whose hidden flag boxes hold "1". Timer1 polls the focused control to enable the Edit
' items, and every shutdown path here fades the opacity and then calls End.
#Region "Imports"

Imports System.IO
Imports System.Xml

#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Startup"

    ''' <summary>
    ''' Order matters here: the folder checks come before CreateSettings and ReadSettings, and
    ''' position and list captions are applied only after ReadSettings has filled the SettingsReader
    ''' values they use.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Checking for trial
        Dim TryDayH As Date = New Date(1980, 1, 1, 0, 0, 0)
        ' Elapsed time is measured in seconds from a fixed 1980 base to the local clock.
        Dim ThisDayT As Date = DateTime.Now
        Dim ThisDayH As TimeSpan = ThisDayT.Subtract(TryDayH)
        ' TotalSeconds is a Double; assigning it to ULong rounds to the nearest whole second, and
        ' a clock set before the base gives a negative value that cannot convert, so an
        ' OverflowException is raised.
        Dim ValueToCheckUL As ULong = ThisDayH.TotalSeconds
        ' Startup continues only when the count is at least the lower constant and below the upper
        ' one; outside that range End stops the process at once, before any window is shown and
        ' without running closing handlers.
        If ValueToCheckUL >= 1020351584L Then
            End
        ElseIf ValueToCheckUL < 1010674784L Then
            End
        End If

        'checking folder
        Dim SetsFoldP As String = Path.GetFullPath(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + CompanyFolder)
        ' The company folder and the app folder inside it under the roaming application-data path
        ' are each checked and created on their own, so a run with neither, one or both present
        ' ends with both.
        If Directory.Exists(SetsFoldP) = False Then
            My.Computer.FileSystem.CreateDirectory(SetsFoldP)
        End If

        'checking folder
        Dim SetsAppP As String = Path.GetFullPath(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\" + CompanyFolder + "\" + AppFolder)
        If Directory.Exists(SetsAppP) = False Then
            My.Computer.FileSystem.CreateDirectory(SetsAppP)
        End If

        'check to see if settings file exists
        SettingsFile.CreateSettings()

        'App Title
        Me.Text = AppTitle

        ' read app settings
        SettingsReader.ReadSettings()

        ' position as last closed
        Me.Left = SettingsReader.setWinLeft
        ' Saved coordinates are used as read, with no check that they fall on a visible screen.
        Me.Top = SettingsReader.setWinTop

        Dim ScreenWidth As Integer
        Dim ScreenHeight As Integer

        'other settings
        ControlsOver()

        ' initializers and other sets
        ScreenWidth = Me.Width - 30
        ScreenHeight = Me.Height - 120

        ' redo menu
        RedoToolStripMenuItem.Enabled = False

        'fix on load
        OutBoxR1.Width = Me.Width - 76
        ' Layout offsets are fixed pixel margins from the form size; for an 800 x 600 form the
        ' output box becomes 724 x 390, the bottom row of controls sits at Top 530 and the four
        ' check boxes at 533, 3 px lower. Form1_Resize repeats the same numbers, so change both
        ' together.
        OutBoxR1.Height = Me.Height - 210
        TSizeBox1.Top = Me.Height - 70
        ComboBox1.Top = Me.Height - 70
        ColorButton0.Top = Me.Height - 70
        ColorButton1.Top = Me.Height - 70
        CheckBoxB1.Top = Me.Height - 67
        CheckBoxI1.Top = Me.Height - 67
        CheckBoxU1.Top = Me.Height - 67
        CheckBoxS1.Top = Me.Height - 67
        DefaultButton1.Top = Me.Height - 70
        ClearButton1.Top = Me.Height - 70

        ' initiate font size on upper box
        ComboBox1.SelectedIndex = 5
        TSizeBox1.Text = "14"

        'start up listview S1 captions
        For i As Integer = 1 To 240
            If i = 1 Then
                ' The first caption takes only the first character of set011, not a whole field,
                ' so "Ab,Cd" gives "A"; items 2 to 240 come from StringModule1.NthField with index
                ' i. Exactly 240 items are added whatever the string holds.
                ListViewS1.Items.Add(Strings.Left(SettingsReader.set011, 1))
            Else
                ListViewS1.Items.Add(StringModule1.NthField(SettingsReader.set011, ",", i))
            End If
        Next i

        'start up listview S2 captions
        For i As Integer = 1 To 240
            If i = 1 Then
                ' Same rule as ListViewS1, applied to set012.
                ListViewS2.Items.Add(Strings.Left(SettingsReader.set012, 1))
            Else
                ListViewS2.Items.Add(StringModule1.NthField(SettingsReader.set012, ",", i))
            End If
        Next i

    End Sub

    ''' <summary>
    ''' TimerO is stopped first so a fade-in still in progress cannot raise opacity again while it
    ''' drops. The loop runs 17 steps (100, 95 ... 20) with 5 ms pauses, ends at 20 percent opacity,
    ''' and End then terminates the process.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TimerO.Enabled = False
        Dim FadeEnd As Integer = 100
        For x = FadeEnd To 20 Step -5
            Me.Opacity = x / 100
            Me.Refresh()
            System.Threading.Thread.Sleep(5)
        Next
        ' then shut it down
        End
    End Sub

#End Region

#Region "Resize/Move"

    ' resizing
    Private Sub Form1_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize

        ' Keeps the same margins as Form1_Load on every size change; only the output box changes
        ' width, the other controls move vertically.
        OutBoxR1.Width = Me.Width - 76
        OutBoxR1.Height = Me.Height - 210
        TSizeBox1.Top = Me.Height - 70
        ComboBox1.Top = Me.Height - 70
        ColorButton0.Top = Me.Height - 70
        ColorButton1.Top = Me.Height - 70
        CheckBoxB1.Top = Me.Height - 67
        CheckBoxI1.Top = Me.Height - 67
        CheckBoxU1.Top = Me.Height - 67
        CheckBoxS1.Top = Me.Height - 67
        DefaultButton1.Top = Me.Height - 70
        ClearButton1.Top = Me.Height - 70

    End Sub

    ' resizing
    Private Sub Form1_ResizeEnd(sender As Object, e As System.EventArgs) Handles Me.ResizeEnd

        ' writing to xml file
        Dim xmlDoc As New XmlDocument()
        ' With no resolver, loading the settings file does not fetch external DTDs or entities.
        xmlDoc.XmlResolver = Nothing

        ' Width and height are written only when dragging or resizing ends, not on every Resize
        ' event.
        Try

            ' load xml file
            xmlDoc.Load(settingsxml0)

            ' Sets main node and child node settings
            Dim xmlWinWidChild As XmlNode = xmlDoc.SelectSingleNode("Data/WinWidth")
            Dim xmlWinHeiChild As XmlNode = xmlDoc.SelectSingleNode("Data/WinHeight")

            ' updating child node settings
            xmlWinWidChild.InnerText = Me.Width
            ' The integer sizes become node text through implicit conversion. If either node is
            ' missing, SelectSingleNode returns Nothing, the assignment throws, the general Catch
            ' swallows it and the file is left unsaved.
            xmlWinHeiChild.InnerText = Me.Height

            ' saving xml file
            xmlDoc.Save(settingsxml0)

        Catch fnf As FileNotFoundException

            ' Only a missing file is reported; every other failure is silent.
            MsgBox("Application has encountered an error in reading its file", MsgBoxStyle.OkOnly)

        Catch ex As Exception

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Runs on each Move event, so every step of a drag repositions the helper forms and also
    ''' reloads and rewrites the settings file.
    ''' </summary>
    Private Sub Form1_Move(sender As Object, e As System.EventArgs) Handles Me.Move

        'positioning other forms

        If SettingsReader.set015 = "1" AndAlso Form5Box1.Text = "1" Then
            ' Form5 docks against the main window's left edge with a 1 px gap; with Left 300 and
            ' Form5 width 200 it goes to 99. It follows only when setting set015 and its flag box
            ' both hold "1".
            Form5.Left = Me.Left - Form5.Width - 1
            Form5.Top = Me.Top
        End If

        ' Each helper form, when its flag box holds "1", is centred horizontally on the main
        ' window and placed 27 px below PictureBoxT's bottom; ShiftBox1 "1" pushes it 250 px
        ' right. With Left 100, main width 800 and helper width 400, Left becomes 300, or 550 when
        ' shifted. Any other ShiftBox1 text leaves the helper where it is.
        If Form1aBox1.Text = "1" Then
            If ShiftBox1.Text = "0" Then
                ' The "/" gives a Double that is rounded when stored into the Integer Left, so a
                ' half pixel rounds to even: 401 / 2 = 200.5 becomes 200.
                Form1a.Left = Me.Left + ((Me.Width - Form1a.Width) / 2)
                Form1a.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            ElseIf ShiftBox1.Text = "1" Then
                Form1a.Left = Me.Left + ((Me.Width - Form1a.Width) / 2) + 250
                Form1a.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            End If
        End If

        ' Form1b through Form1g below use the same placement rule with their own width and flag
        ' box.
        If Form1bBox1.Text = "1" Then
            If ShiftBox1.Text = "0" Then
                Form1b.Left = Me.Left + ((Me.Width - Form1b.Width) / 2)
                Form1b.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            ElseIf ShiftBox1.Text = "1" Then
                Form1b.Left = Me.Left + ((Me.Width - Form1b.Width) / 2) + 250
                Form1b.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            End If
        End If

        If Form1cBox1.Text = "1" Then
            If ShiftBox1.Text = "0" Then
                Form1c.Left = Me.Left + ((Me.Width - Form1c.Width) / 2)
                Form1c.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            ElseIf ShiftBox1.Text = "1" Then
                Form1c.Left = Me.Left + ((Me.Width - Form1c.Width) / 2) + 250
                Form1c.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            End If
        End If

        If Form1dBox1.Text = "1" Then
            If ShiftBox1.Text = "0" Then
                Form1d.Left = Me.Left + ((Me.Width - Form1d.Width) / 2)
                Form1d.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            ElseIf ShiftBox1.Text = "1" Then
                Form1d.Left = Me.Left + ((Me.Width - Form1d.Width) / 2) + 250
                Form1d.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            End If
        End If

        If Form1eBox1.Text = "1" Then
            If ShiftBox1.Text = "0" Then
                Form1e.Left = Me.Left + ((Me.Width - Form1e.Width) / 2)
                Form1e.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            ElseIf ShiftBox1.Text = "1" Then
                Form1e.Left = Me.Left + ((Me.Width - Form1e.Width) / 2) + 250
                Form1e.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            End If
        End If
        If Form1fBox1.Text = "1" Then
            If ShiftBox1.Text = "0" Then
                Form1f.Left = Me.Left + ((Me.Width - Form1f.Width) / 2)
                Form1f.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            ElseIf ShiftBox1.Text = "1" Then
                Form1f.Left = Me.Left + ((Me.Width - Form1f.Width) / 2) + 250
                Form1f.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            End If
        End If
        ' Several helpers with flag "1" can be placed at the same spot, since the rule does not
        ' depend on which others are showing.
        If Form1gBox1.Text = "1" Then
            If ShiftBox1.Text = "0" Then
                Form1g.Left = Me.Left + ((Me.Width - Form1g.Width) / 2)
                Form1g.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            ElseIf ShiftBox1.Text = "1" Then
                Form1g.Left = Me.Left + ((Me.Width - Form1g.Width) / 2) + 250
                Form1g.Top = Me.Top + PictureBoxT.Top + PictureBoxT.Height + 27
            End If
        End If

        ' Moving Form
        ' writing to xml file
        Dim xmlDoc As New XmlDocument()
        ' Left and top go into the WinLeft and WinTop nodes, with the same error handling as the
        ' size write in Form1_ResizeEnd.
        xmlDoc.XmlResolver = Nothing

        Try

            ' load xml file
            xmlDoc.Load(settingsxml0)

            ' Sets main node and child node settings
            Dim xmlWinLeftChild As XmlNode = xmlDoc.SelectSingleNode("Data/WinLeft")
            Dim xmlWinTopChild As XmlNode = xmlDoc.SelectSingleNode("Data/WinTop")

            ' updating child node settings
            xmlWinLeftChild.InnerText = Me.Left
            xmlWinTopChild.InnerText = Me.Top

            ' saving xml file
            xmlDoc.Save(settingsxml0)

        Catch fnf As FileNotFoundException

            MsgBox("Application has encountered an error in reading its file", MsgBoxStyle.OkOnly)

        Catch ex As Exception

        Finally

        End Try

    End Sub

#End Region

#Region "Timers"

    ''' <summary>
    ''' Fade-in: each tick adds 0.25, so starting from 0 the window is fully opaque after four
    ''' ticks, and the timer then turns itself off.
    ''' </summary>
    Private Sub TimerO_Tick(sender As System.Object, e As System.EventArgs) Handles TimerO.Tick
        ' Adding to opacity
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1 Then
            ' stop timer
            TimerO.Enabled = False
        End If
    End Sub

#End Region

#Region "Buttons on Form"

    ''' <summary>
    ''' Quit fades over 101 steps from 100 to 0 percent, and Sleep(0) only yields the thread, so the
    ''' fade lasts about as long as the refreshes. End then terminates the process directly, so the
    ''' FormClosed fade does not run as well.
    ''' </summary>
    Private Sub QuitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        TimerO.Enabled = False

        Dim FadeEnd As Integer = 100
        For x = FadeEnd To 0 Step -1
            Me.Opacity = x / 100
            Me.Refresh()
            System.Threading.Thread.Sleep(0)
        Next

        ' then shut it down
        End

    End Sub

    ''' <summary>
    ''' When setting set001 is "1" the page opens straight away; otherwise the user must answer Yes
    ''' to a confirmation first. Process.Start with a web address hands it to the default browser.
    ''' The three handlers below follow the same rule and differ only in the page opened.
    ''' </summary>
    Private Sub MyAppsWebsiteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MyAppsWebsiteToolStripMenuItem.Click
        If SettingsReader.set001 = "1" Then
            Process.Start("http://www.developer.example/apps/askkeyprowin.php")
        ElseIf MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            Process.Start("http://www.developer.example/apps/askkeyprowin.php")
        End If
    End Sub

    Private Sub UsersGuideToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles UsersGuideToolStripMenuItem.Click
        If SettingsReader.set001 = "1" Then
            Process.Start("http://www.developer.example/apps/askkeyprowin/usersguide.php")
        ElseIf MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            Process.Start("http://www.developer.example/apps/askkeyprowin/usersguide.php")
        End If
    End Sub

    Private Sub VersionHistoryToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles VersionHistoryToolStripMenuItem.Click
        If SettingsReader.set001 = "1" Then
            Process.Start("http://www.developer.example/apps/askkeyprowin.php#history")
        ElseIf MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            Process.Start("http://www.developer.example/apps/askkeyprowin.php#history")
        End If
    End Sub

    Private Sub SupportToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        If SettingsReader.set001 = "1" Then
            Process.Start("http://support.developer.example/?p=2391")
        ElseIf MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            Process.Start("http://support.developer.example/?p=2391")
        End If
    End Sub

    ''' <summary>
    ''' Loading the settings file here serves only as a check: a missing or unparsable file shows
    ''' the error message and the Preferences window is not opened.
    ''' </summary>
    Private Sub PreferencesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click

        ' check 1.  is settings file present
        Try

            Dim xmlDoc1 As XmlDocument = New XmlDocument()
            xmlDoc1.XmlResolver = Nothing
            xmlDoc1.Load(settingsxml0)

            ' Show comes before positioning, so if the saved coordinates below fail to convert,
            ' the window is already visible when the general Catch shows its message.
            Preferences1.Show()

            ' An empty saved left or top means no saved position, and the window then sits at the
            ' main window's top edge, centred horizontally. Both width branches give the same
            ' result, Left + (main width - preferences width) / 2: an 800-wide main window with a
            ' 400-wide dialog gives Left + 200, and 300 with 500 gives Left - 100.
            If FormPLBox1.Text = "" Or FormPTBox1.Text = "" Then
                Preferences1.Top = Me.Top
                If Me.Width >= Preferences1.Width Then
                    ' (screen width - form width) / 2
                    Preferences1.Left = Me.Left + ((Me.Width - Preferences1.Width) / 2)
                Else
                    ' (form width - screen width) / 2
                    Preferences1.Left = Me.Left - ((Preferences1.Width - Me.Width) / 2)
                End If
            Else
                ' Saved coordinates are stored as text in hidden boxes and converted implicitly;
                ' non-numeric text throws into the general Catch.
                Preferences1.Left = FormPLBox1.Text
                Preferences1.Top = FormPTBox1.Text
            End If

            ' FormPBox1 marks the preferences window as open, and the main window is disabled
            ' while it shows; nothing in this file enables it again.
            FormPBox1.Text = "1"
            ' disable main window
            Me.Enabled = False

        Catch fnf As FileNotFoundException

            MsgBox("An error has occurred reading application's file", MsgBoxStyle.OkOnly)

        Catch ex As Exception

            ' there is an error
            MsgBox("An error has occurred reading application's file", MsgBoxStyle.OkOnly)

        Finally

        End Try

    End Sub

    Private Sub AboutMyAppToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutMyAppToolStripMenuItem.Click
        ' ShowDialog returns only once the About window has been closed, so the two position
        ' assignments after it run at that point.
        Startup1.ShowDialog()
        Startup1.Top = Me.Top + 100
        Startup1.Left = Me.Left + ((Me.Width - Startup1.Width) / 2)
    End Sub

#End Region

#Region "Cut/Copy/Paste/Undo - Rich Text"

    ''' <summary>
    ''' The first Edit menu works on either a focused RichTextBox or a focused TextBox. RichTextBox
    ''' does not derive from TextBox, so at most one of the two checks matches; the casts rely on
    ''' implicit narrowing from ActiveControl.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Cut()
        End If
        If TypeOf (ActiveControl) Is System.Windows.Forms.TextBox Then
            Dim myBox As System.Windows.Forms.TextBox = ActiveControl
            myBox.Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Copy()
        End If
        If TypeOf (ActiveControl) Is System.Windows.Forms.TextBox Then
            Dim myBox As System.Windows.Forms.TextBox = ActiveControl
            myBox.Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Paste()
        End If
        If TypeOf (ActiveControl) Is System.Windows.Forms.TextBox Then
            Dim myBox As System.Windows.Forms.TextBox = ActiveControl
            myBox.Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.SelectAll()
        End If
        If TypeOf (ActiveControl) Is System.Windows.Forms.TextBox Then
            Dim myBox As System.Windows.Forms.TextBox = ActiveControl
            myBox.SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Undo()
        End If
        If TypeOf (ActiveControl) Is System.Windows.Forms.TextBox Then
            Dim myBox As System.Windows.Forms.TextBox = ActiveControl
            myBox.Undo()
        End If
    End Sub

    ''' <summary>
    ''' Only the RichTextBox branch exists because TextBox has no Redo method.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Redo()
        End If
    End Sub

#End Region

#Region "Cut/Copy/Paste/Undo - Text"

    ''' <summary>
    ''' The second Edit menu acts only when a RichTextBox has focus, and does nothing for a plain
    ''' TextBox.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Undo()
        End If
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            myBox.Redo()
        End If
    End Sub

#End Region

#Region "Timer - Tick"

    ''' <summary>
    ''' Timer1 polls the focused control on each tick and sets the Edit items' Enabled state to
    ''' match, since no event here tracks focus or undo changes.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' With a TextBox focused, only the first menu's items are set; Redo and the second menu's
        ' items keep whatever state the last tick left them in.
        If TypeOf (ActiveControl) Is System.Windows.Forms.TextBox Then
            Dim myBox As System.Windows.Forms.TextBox = ActiveControl
            If myBox.CanUndo Then
                UndoToolStripMenuItem.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
            End If
            ' CanSelect reports whether the control can take focus, not whether it holds text, so
            ' Select All can be enabled for an empty box.
            If myBox.CanSelect Then
                SelectAllToolStripMenuItem.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
            End If
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
        ElseIf TypeOf (ActiveControl) Is System.Windows.Forms.RichTextBox Then
            Dim myBox As System.Windows.Forms.RichTextBox = ActiveControl
            ' Undo and Redo are enabled in both menus from the RichTextBox's own CanUndo and
            ' CanRedo, which change as the user edits.
            If myBox.CanUndo Then
                UndoToolStripMenuItem.Enabled = True
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False
            End If
            If myBox.CanRedo Then
                RedoToolStripMenuItem.Enabled = True
            Else
                RedoToolStripMenuItem.Enabled = False
            End If
            If myBox.CanRedo Then
                RedoToolStripMenuItem1.Enabled = True
            Else
                RedoToolStripMenuItem1.Enabled = False
            End If
            If myBox.CanSelect Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            ' In this branch the first menu's Select All is always enabled, while the second
            ' menu's follows CanSelect.
            SelectAllToolStripMenuItem.Enabled = True
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True
        Else
            ' With no text control focused, all twelve Edit items in both menus are disabled.
            UndoToolStripMenuItem.Enabled = False
            RedoToolStripMenuItem.Enabled = False
            CopyToolStripMenuItem.Enabled = False
            CutToolStripMenuItem.Enabled = False
            PasteToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False
            UndoToolStripMenuItem1.Enabled = False
            RedoToolStripMenuItem1.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False
        End If

    End Sub

#End Region

End Class
