' Edits the application's preferences in a window that stays on top. On load it calls
' ReadSettings, then maps the setNNN strings onto checkboxes, radio buttons, folder paths, the
' wrapper text, the size and the colour, using defaults for blank or "0" values. OK writes every
' control back into the SetNN nodes of the XML file at Form1.settingsxml0, applying the same
' defaults. Whether or not the save succeeds, it then calls ReadSettings, re-enables Form1 and
' closes. FormClosed hands the window position to Form1 and fades the window out. The size text
' box and TrackBar2 are kept in step by the slider, the Enter key and SizeTimer1, and Timer0 keeps
' the two edit menus matched to the focused text control.
Imports System.IO
Imports System.Threading

Public Class Preferences1

    ''' <summary>
    ''' Fills every control from the setNNN strings and replaces blank, "0" or out-of-range values
    ''' with the same defaults that OK_Button_Click writes.
    ''' </summary>
    Private Sub Preferences1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Keeps this window above all others, Form1 included, while it is open.
        Me.TopMost = True

        ToolTip1.SetToolTip(Me.CheckBox01, "If this checkbox is enabled, " & Form1.AppTitle & " will not prompt you with confirmation when accessing developer's web site")

        ' Every setNNN value below is read only after this call, so moving these checks above it
        ' would change what they see.
        ReadSettings()

        ' A checkbox is ticked only for the exact string "1". Any other value, blank included,
        ' leaves it clear, and OK then stores "0".
        If set001 = "1" Then
            Me.CheckBox01.Checked = True
        Else
            Me.CheckBox01.Checked = False
        End If

        'if set002 has no value then set it to Desktop
        If set002 = "" Or set002 = "0" Then
            ' Blank and "0" both mean unset. OK saves the box text as it stands, so a folder left
            ' empty comes back as the Desktop path on the next load.
            PathBox1.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBox1.Text = set002
        End If

        'if set003 has no value then set it to Desktop
        If set003 = "" Or set003 = "0" Then
            PathBoxB1.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBoxB1.Text = set003
        End If

        'radio buttons
        If set004 = "1" Then
            Me.RadioButtonB1.Checked = True
        ElseIf set004 = "2" Then
            Me.RadioButtonB2.Checked = True
        ElseIf set004 = "3" Then
            Me.RadioButtonB3.Checked = True
        ElseIf set004 = "4" Then
            Me.RadioButtonB4.Checked = True
        Else
            ' Any value other than "1" to "4" clears all four buttons. OK stores "0" in that case,
            ' so the cleared state survives a save and reload.
            Me.RadioButtonB1.Checked = False
            Me.RadioButtonB2.Checked = False
            Me.RadioButtonB3.Checked = False
            Me.RadioButtonB4.Checked = False
        End If

        If set005 = "1" Then
            Me.CheckBox02.Checked = True
        Else
            Me.CheckBox02.Checked = False
        End If

        If set006 = "1" Then
            Me.CheckBox03.Checked = True
        Else
            Me.CheckBox03.Checked = False
        End If

        If set007 = "1" Then
            Me.CheckBox04.Checked = True
        Else
            Me.CheckBox04.Checked = False
        End If

        If set008 = "1" Then
            Me.CheckBox05.Checked = True
        Else
            Me.CheckBox05.Checked = False
        End If

        If set009 = "1" Then
            Me.CheckBox06.Checked = True
        Else
            Me.CheckBox06.Checked = False
        End If

        If set010 = "1" Then
            Me.CheckBox07.Checked = True
        Else
            Me.CheckBox07.Checked = False
        End If

        'Character wrapper
        If set013 = "" Or set013 = "0" Then
            ' "Chr" is the default wrapper. OK also stores "Chr" for blank or "0", so load and
            ' save agree.
            Me.WrapperBox1.Text = "Chr"
        Else
            Me.WrapperBox1.Text = set013
        End If

        If set014 = "1" Then
            Me.CheckBoxA1.Checked = True
        Else
            Me.CheckBoxA1.Checked = False
        End If

        If set015 = "1" Then
            Me.CheckBoxA2.Checked = True
        Else
            Me.CheckBoxA2.Checked = False
        End If

        'Character size
        If set016 = "" Or set016 = "0" Or Val(set016) < TrackBar2.Minimum Or Val(set016) > TrackBar2.Maximum Then
            ' Val reads a leading number and returns 0 for text without one. "abc" gives 0, which
            ' is below the minimum of 1, so it falls back to 120. "600" is above 500 and falls
            ' back as well.
            Me.SizeBox1.Text = "120"
        Else
            Me.SizeBox1.Text = set016
        End If

        ' The text is converted to an integer implicitly; a saved size outside TrackBar2's range
        ' of 1 to 500 set in the designer was replaced by 120 above.
        Me.TrackBar2.Value = Me.SizeBox1.Text

        'Color button
        If set017 = "" Or set017 = "0" Then
            ' With no saved colour, both swatches show black and the text reads "0,0,0", which is
            ' also the value OK saves for a blank box.
            Me.ColorButton0.BackColor = System.Drawing.Color.Black
            Me.ColorButton1.BackColor = System.Drawing.Color.Black
            Me.RGBBox1.Text = "0,0,0"
        Else
            ' set017 holds the "R,G,B" text built by ColorButton1_Click. Fields 1 to 3 are passed
            ' to Color.FromArgb as red, green and blue. A component outside 0 to 255 makes
            ' FromArgb throw, and no handler in this method catches it.
            Dim myNewColor As Color = Color.FromArgb(NthField(set017, ",", 1), NthField(set017, ",", 2), NthField(set017, ",", 3))
            Me.ColorButton0.BackColor = myNewColor
            Me.ColorButton1.BackColor = myNewColor
            ' The saved text is kept as it is, so OK writes the same colour back unless a new one
            ' is picked.
            Me.RGBBox1.Text = set017
        End If

        QuitToolStripMenuItem.Enabled = False

        ' ShowButton1_Click depends on the trailing backslash. Path.GetDirectoryName("C:\A\B\")
        ' returns "C:\A\B", the folder itself. Without the backslash it would return "C:\A", the
        ' parent.
        SystemPath1.Text = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & Form1.CompanyFolder & "\" & Form1.AppFolder & "\"

    End Sub

    ''' <summary>
    ''' Rewrites each SetNN node from the controls and saves the file, then always reloads the
    ''' settings and closes the form.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim xmlDoc As New System.Xml.XmlDocument()
        Try
            ' The file must exist and have a Data root with Set01 to Set10 and Set13 to Set17
            ' children. If a node is missing, SelectSingleNode returns Nothing, the InnerText
            ' assignment throws, and control jumps to a Catch block. Save is the last step in the
            ' Try, so any failure before it leaves the file on disk unchanged.
            xmlDoc.Load(Form1.settingsxml0)

            Dim setting01 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set01")
            If CheckBox01.Checked = True Then
                setting01.InnerText = "1"
            Else
                setting01.InnerText = "0"
            End If

            Dim setting02 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set02")
            ' Saved as typed, even when empty; Load turns an empty value into the Desktop path.
            setting02.InnerText = Me.PathBox1.Text

            Dim setting03 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set03")
            setting03.InnerText = Me.PathBoxB1.Text

            Dim setting04 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set04")
            If Me.RadioButtonB1.Checked = True Then
                setting04.InnerText = "1"
            ElseIf Me.RadioButtonB2.Checked = True Then
                setting04.InnerText = "2"
            ElseIf Me.RadioButtonB3.Checked = True Then
                setting04.InnerText = "3"
            ElseIf Me.RadioButtonB4.Checked = True Then
                setting04.InnerText = "4"
            Else
                ' "0" is stored when no button is checked, and Load reads it back by clearing all
                ' four.
                setting04.InnerText = "0"
            End If

            Dim setting05 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set05")
            If Me.CheckBox02.Checked = True Then
                setting05.InnerText = "1"
            Else
                setting05.InnerText = "0"
            End If

            Dim setting06 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set06")
            If Me.CheckBox03.Checked = True Then
                setting06.InnerText = "1"
            Else
                setting06.InnerText = "0"
            End If

            Dim setting07 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set07")
            If Me.CheckBox04.Checked = True Then
                setting07.InnerText = "1"
            Else
                setting07.InnerText = "0"
            End If

            Dim setting08 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set08")
            If Me.CheckBox05.Checked = True Then
                setting08.InnerText = "1"
            Else
                setting08.InnerText = "0"
            End If

            Dim setting09 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set09")
            If Me.CheckBox06.Checked = True Then
                setting09.InnerText = "1"
            Else
                setting09.InnerText = "0"
            End If

            Dim setting10 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set10")
            If Me.CheckBox07.Checked = True Then
                setting10.InnerText = "1"
            Else
                setting10.InnerText = "0"
            End If


            Dim setting13 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set13")
            If Me.WrapperBox1.Text = "0" Or Me.WrapperBox1.Text = "" Then
                setting13.InnerText = "Chr"
            Else
                setting13.InnerText = Me.WrapperBox1.Text
            End If


            Dim setting14 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set14")
            If Me.CheckBoxA1.Checked = True Then
                setting14.InnerText = "1"
            Else
                setting14.InnerText = "0"
            End If

            Dim setting15 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set15")
            If Me.CheckBoxA2.Checked = True Then
                setting15.InnerText = "1"
                ' Set15 is the only setting assigned to its set field here as well as to the XML.
                ' ReadSettings in Finally runs after this.
                set015 = "1"
            Else
                setting15.InnerText = "0"
                set015 = "0"
            End If

            Dim setting16 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set16")
            ' Size text that is not an integer from 1 to 500 is saved as 120, the same default that
            ' Load uses.
            If IsInteger(Me.SizeBox1.Text) = True AndAlso CInt(Me.SizeBox1.Text) >= TrackBar2.Minimum AndAlso CInt(Me.SizeBox1.Text) <= TrackBar2.Maximum Then
                setting16.InnerText = Me.SizeBox1.Text
            Else
                setting16.InnerText = "120"
            End If

            Dim setting17 As System.Xml.XmlNode = xmlDoc.SelectSingleNode("Data/Set17")
            ' Blank or "0" is stored as "0,0,0", which Load then shows as black.
            If Me.RGBBox1.Text = "" Or Me.RGBBox1.Text = "0" Then
                setting17.InnerText = "0,0,0"
            Else
                setting17.InnerText = Me.RGBBox1.Text
            End If

            ' Save overwrites the same file that was loaded, so nodes and attributes this form
            ' never touches are written back as they were.
            xmlDoc.Save(Form1.settingsxml0)

        Catch invopex As System.IO.FileNotFoundException
            ' Both catches show the same message. The Finally block still runs after either one,
            ' reloading the settings and closing the form.
            MsgBox("Application has encountered an error in reading its file")
            Form1.Enabled = True
            Close()

        Catch ex As Exception
            MsgBox("Application has encountered an error in reading its file")
            Form1.Enabled = True
            Close()

        Finally
            ' Runs on success and on failure, so the set values match whatever the file holds when
            ' this handler ends.
            ReadSettings()
            Form1.Enabled = True
            Close()

        End Try

    End Sub

    ''' <summary>
    ''' Opens Explorer on the application's data folder shown in SystemPath1.
    ''' </summary>
    Private Sub ShowButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowButton1.Click

        'Open Windows Explorer at specified folder
        Dim filePath As String = Me.SystemPath1.Text

        ' Only a FileNotFoundException reaches the user. Any other exception is written to the
        ' console, and the click has no visible effect.
        Try
            Process.Start("explorer.exe", Path.GetDirectoryName(filePath))

        Catch invopex As System.IO.FileNotFoundException
            MsgBox("The system file cannot be found")

        Catch ex As Exception
            Console.WriteLine("An unidentified error occurred.")

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Runs after every close, including the Close calls in OK_Button_Click and closing from the
    ''' title bar, so Form1 is re-enabled on every path.
    ''' </summary>
    Private Sub Preferences1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Form1.Enabled = True

        Form1.FormPBox1.Text = "0"
        ' Left and Top are Integers, implicitly converted to text for Form1's boxes. They are read
        ' before the fade, which changes only opacity.
        Form1.FormPLBox1.Text = Me.Left
        Form1.FormPTBox1.Text = Me.Top

        ' Stops the fade-in timer so it cannot raise the opacity while the loop below lowers it.
        Me.TimerO.Enabled = False
        Dim i As Integer
        ' Ten steps from 1.0 down to 0.1, each redrawn and held for 5 ms, block the UI thread for
        ' at least about 50 ms.
        For i = 100 To 10 Step -10
            Me.Opacity = i / 100
            Me.Refresh()
            Thread.Sleep(5)
        Next

    End Sub

    Private Sub TimerO_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerO.Tick

        ' Each tick adds 0.25, so starting from 0 the window is fully opaque after four ticks, and
        ' the timer then stops itself.
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1 Then
            TimerO.Enabled = False
        End If

    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click

        ' RichTextBox and TextBox both derive from TextBoxBase but not from each other, so at most
        ' one of the two checks matches. The same holds in every edit handler below.
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).Cut()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(ActiveControl, TextBox).Cut()
        End If

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).Copy()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(ActiveControl, TextBox).Copy()
        End If

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).Paste()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(ActiveControl, TextBox).Paste()
        End If

    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).SelectAll()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(ActiveControl, TextBox).SelectAll()
        End If

    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).Undo()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(ActiveControl, TextBox).Undo()
        End If

    End Sub

    ''' <summary>
    ''' This second set of edit items acts only on a RichTextBox; with a TextBox focused they do
    ''' nothing.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).Cut()
        End If

    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).Copy()
        End If

    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).Paste()
        End If

    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).SelectAll()
        End If

    End Sub

    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).Undo()
        End If

    End Sub

    ''' <summary>
    ''' Only RichTextBox has Redo, so the first menu has no Redo item.
    ''' </summary>
    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(ActiveControl, RichTextBox).Redo()
        End If

    End Sub

    ''' <summary>
    ''' Polls focus on each tick instead of reacting to focus events, so menu state can lag behind
    ''' focus by up to one interval.
    ''' </summary>
    Private Sub Timer0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer0.Tick

        ' When a TextBox has focus, the second menu's items are not changed and keep the state set
        ' on an earlier tick.
        If TypeOf Me.ActiveControl Is TextBox Then

            If DirectCast(ActiveControl, TextBox).CanUndo Then
                UndoToolStripMenuItem.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
            End If

            If DirectCast(ActiveControl, TextBox).CanSelect Then
                SelectAllToolStripMenuItem.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
            End If

            ' Cut, Copy and Paste are enabled whatever the selection or clipboard holds; the
            ' commands themselves do nothing when there is nothing to act on.
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True

        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then

            If DirectCast(ActiveControl, RichTextBox).CanUndo Then
                UndoToolStripMenuItem.Enabled = True
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False
            End If

            If DirectCast(ActiveControl, RichTextBox).CanRedo Then
                RedoToolStripMenuItem1.Enabled = True
            Else
                RedoToolStripMenuItem1.Enabled = False
            End If

            If DirectCast(ActiveControl, RichTextBox).CanSelect Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If

            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True

            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True

        Else

            ' When focus is on anything other than a text control, every item in both menus is
            ' disabled.
            UndoToolStripMenuItem.Enabled = False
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

    Private Sub OpenButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButton1.Click

        ' Create a new instance of the FolderBrowserDialog class.
        Dim folderBrowserDialog1 As New FolderBrowserDialog

        With folderBrowserDialog1
            ' Only a non-empty path is tried. If assigning it throws, or the box is empty, the
            ' dialog opens rooted at the Desktop instead.
            If Me.PathBox1.Text <> "" Then
                Try
                    .SelectedPath = Me.PathBox1.Text

                Catch ex As Exception
                    .RootFolder = System.Environment.SpecialFolder.Desktop
                    .SelectedPath = 0

                End Try
            Else
                .RootFolder = System.Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            End If

            .Description = "Choose a default export folder"
            ' The box changes only on OK; Cancel keeps the previous path.
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.PathBox1.Text = folderBrowserDialog1.SelectedPath
            End If

        End With

    End Sub

    ''' <summary>
    ''' Resets the Set02 folder to the current user's Desktop.
    ''' </summary>
    Private Sub DesktopButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesktopButton1.Click

        Me.PathBox1.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)

    End Sub

    ''' <summary>
    ''' Same flow as OpenButton1_Click, but for PathBoxB1, which OK stores as Set03.
    ''' </summary>
    Private Sub SelectButtonB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonB1.Click

        ' Create a new instance of the FolderBrowserDialog class.
        Dim folderBrowserDialog2 As New FolderBrowserDialog

        With folderBrowserDialog2
            If Me.PathBoxB1.Text <> "" Then
                Try
                    .SelectedPath = Me.PathBoxB1.Text

                Catch ex As Exception
                    .RootFolder = System.Environment.SpecialFolder.Desktop
                    .SelectedPath = 0

                End Try
            Else
                .RootFolder = System.Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            End If

            .Description = "Choose a default export folder"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.PathBoxB1.Text = folderBrowserDialog2.SelectedPath
            End If

        End With

    End Sub

    ''' <summary>
    ''' Resets the Set03 folder to the current user's Desktop.
    ''' </summary>
    Private Sub DeskopButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeskopButton2.Click

        Me.PathBoxB1.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)

    End Sub

    Private Sub ColorButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorButton1.Click

        Dim myColorDialog As New ColorDialog

        If (myColorDialog.ShowDialog() = DialogResult.OK) Then 'Color Dialog Box appears. 
            ColorButton0.BackColor = myColorDialog.Color
            ColorButton1.BackColor = myColorDialog.Color
            ' Builds decimal "R,G,B" text and drops alpha. For example, (255,165,0) gives
            ' "255,165,0", which OK saves to Set17 and Load splits back into three fields.
            RGBBox1.Text = myColorDialog.Color.R.ToString & "," & myColorDialog.Color.G.ToString & "," & myColorDialog.Color.B.ToString
        End If

    End Sub

    ''' <summary>
    ''' Every 3000 ms this pushes the typed size into the slider. Text that is not an integer from
    ''' 1 to 500, the slider's range, is reset to 120 within about 3 seconds.
    ''' </summary>
    Private Sub SizeTimer1_Tick(sender As Object, e As EventArgs) Handles SizeTimer1.Tick

        ' The same range test as in OK_Button_Click. A Value outside Minimum to Maximum would
        ' throw ArgumentOutOfRangeException, so only accepted text reaches the slider.
        If IsInteger(SizeBox1.Text) AndAlso CInt(SizeBox1.Text) >= TrackBar2.Minimum AndAlso CInt(SizeBox1.Text) <= TrackBar2.Maximum Then
            TrackBar2.Value = SizeBox1.Text

        Else
            ' Text such as "0", "abc" or "900" is replaced with 120 in both the box and the
            ' slider, matching the default used by Load and OK.
            SizeBox1.Text = "120"
            TrackBar2.Value = 120

        End If

    End Sub

    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll

        ' Scroll is raised by the user moving the slider, not by the Value assignments elsewhere
        ' in this form, so this copy back into the box cannot start a loop.
        SizeBox1.Text = TrackBar2.Value

    End Sub

    Private Sub SizeBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles SizeBox1.KeyDown

        ' Enter applies the size at once instead of waiting up to 3 s for SizeTimer1. Text that is
        ' not an integer from 1 to 500 is left for the timer to reset.
        If e.KeyCode = Keys.Enter Then
            ' The same range test again, so Enter never passes the slider a value it would reject.
            If IsInteger(SizeBox1.Text) AndAlso CInt(SizeBox1.Text) >= TrackBar2.Minimum AndAlso CInt(SizeBox1.Text) <= TrackBar2.Maximum Then
                TrackBar2.Value = SizeBox1.Text

            End If
        End If
    End Sub

End Class
