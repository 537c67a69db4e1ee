' Lets the user type characters in InBoxR1, looks each one up in ListView1A (column 1 holds the
' character, column 0 its code) and appends the codes as lines to Form1's OutBoxR1. The form stays
' on top, gets a drop shadow where supported, and fades out when it closes. Timers poll the UI to
' keep the OK button and the edit menu items enabled or disabled, while closing writes this form's
' position and reset values back to Form1's controls.
Imports System.Threading

Partial Public Class Form1a

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' CS_DROPSHADOW is a Win32 window class style, so it is OR-ed into ClassStyle before
            ' the window class is registered rather than set later.
            If DropShadowSupported Then
                cp.ClassStyle = (cp.ClassStyle Or CS_DROPSHADOW)
            End If
            Return cp
        End Get
    End Property

    Private Const CS_DROPSHADOW As Integer = &H20000
    Public Shared ReadOnly Property DropShadowSupported() As Boolean
        Get
            'Very simple test to see if we think Drop Shadows are supported. Might not be correct, but if its wrong, little will break
            Return IsWindowsXPOrAbove
        End Get
    End Property

    Public Shared ReadOnly Property IsWindowsXPOrAbove() As Boolean
        Get
            Dim osInfo As OperatingSystem = Environment.OSVersion
            ' Version.CompareTo checks major, minor, build and revision in turn, so 5.1.2600.0
            ' passes and 5.0.2195.0 fails; non-NT platforms always fail.
            Return osInfo.Platform = PlatformID.Win32NT AndAlso osInfo.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0
        End Get
    End Property

    Private Sub Form1a_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True

        ' KeyPreview routes keys to Form1a_KeyDown first even while a child control has focus, so
        ' Enter and Escape work from the input box.
        Me.KeyPreview = True

    End Sub

    Private Sub Form1a_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Form1.OutBoxR1.Focus()
        Form1.ToolOn = False
        Form1.ShiftBox1.Text = ""
        Form1.Form1aBox1.Text = "0"

        ' Left and Top are saved as text in Form1's boxes when the form closes.
        Form1.Form1aLBox1.Text = CType(Left, String)
        Form1.Form1aTBox1.Text = CType(Top, String)

        ' The fade-in timer is stopped first so a late tick cannot raise Opacity again during the
        ' fade-out.
        TimerO.Enabled = False
        Dim iX1 As Integer = 100
        ' Opacity steps 1.0, 0.9 … 0.1, which is ten frames of about 5 ms each; the loop ends once
        ' iX1 reaches 0.
        Do
            Me.Opacity = (iX1 / 100)
            Me.Refresh()
            Thread.Sleep(5)
            iX1 += -10
        Loop While iX1 >= 10
    End Sub

    Private Sub TimerO_Tick(sender As System.Object, e As System.EventArgs) Handles TimerO.Tick
        ' Each tick adds 0.25, so going from 0 to fully opaque takes four ticks.
        Me.Opacity += 0.25
        If Me.Opacity >= 1.0 Then TimerO.Enabled = False
    End Sub

    Private Sub Form1a_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' PerformClick raises no Click while OkayTimer1 keeps the button disabled, so Enter
            ' with an empty InBoxR1 does nothing.
            OkayButton1.PerformClick()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()

        End If
    End Sub

    Private Sub Form1a_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick
        ' Moving focus off any RichTextBox makes EditTimer1 disable the edit menu items on its
        ' next tick.
        CloseButton1.Focus()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Undo()
        End If
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Redo()
        End If
    End Sub

    Private Sub EditTimer1_Tick(sender As System.Object, e As System.EventArgs) Handles EditTimer1.Tick
        ' A TextBox leaves the menu items as they were last set; only a RichTextBox or any other
        ' control changes them.
        If TypeOf Me.ActiveControl Is TextBox Then
        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then
            If DirectCast(Me.ActiveControl, RichTextBox).CanUndo Then
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem1.Enabled = False
            End If
            If DirectCast(Me.ActiveControl, RichTextBox).CanRedo Then
                RedoToolStripMenuItem1.Enabled = True
            Else
                RedoToolStripMenuItem1.Enabled = False
            End If
            If DirectCast(Me.ActiveControl, RichTextBox).CanSelect Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If
            ' Cut, Copy and Paste are enabled for every RichTextBox, with or without a selection
            ' or clipboard text.
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True

        Else
            UndoToolStripMenuItem1.Enabled = False
            RedoToolStripMenuItem1.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False

        End If
    End Sub

    Private Sub CloseButton1_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton1.Click
        Me.Close()
    End Sub

    Private Sub OkayTimer1_Tick(sender As System.Object, e As System.EventArgs) Handles OkayTimer1.Tick
        If InBoxR1.Text = "" Then
            OkayButton1.Enabled = False
        Else
            OkayButton1.Enabled = True
        End If
    End Sub

    Private Sub OkayButton1_Click(sender As System.Object, e As System.EventArgs) Handles OkayButton1.Click

        Dim matches As Integer
        Dim xChar As String = ""
        Dim xCode As String = ""
        ' Mid is 1-based, so y runs from 1 to the text length, and an empty InBoxR1 skips the
        ' loop.
        For y As Integer = 1 To Len(InBoxR1.Text)
            xChar = Mid(InBoxR1.Text, y, 1)
            ' A space is matched against the row whose character column reads "(space)", and that
            ' text is also what goes after " for ".
            If xChar = " " Then xChar = "(space)"
            matches = 0
            ' Every row is scanned. xCode keeps the code of the last matching row and matches counts
            ' the matches.
            For n As Integer = 0 To ListView1A.Items.Count - 1
                If ListView1A.Items(n).SubItems(1).Text = xChar Then
                    xCode = ListView1A.Items(n).SubItems(0).Text
                    matches += 1
                End If
            Next
            ' Each unmatched character shows the message again and restarts Form1's SearchTimer1;
            ' a character matching two or more rows writes nothing.
            If matches = 0 Then
                Form1.Label0.Text = "No match is found."
                Form1.Label0.Visible = True
                Form1.SearchTimer1.Enabled = True

            ElseIf matches = 1 Then
                If WrapperBox1.Text = "" Then
                Else
                    ' The wrapper is applied whenever WrapperBox1 has text, even though the box is
                    ' hidden while CheckBox1 is unchecked; code "41" with wrapper "W" becomes
                    ' "W(41)".
                    xCode = WrapperBox1.Text & "(" & xCode & ")"
                End If
                ' An empty output box gets the first entry with no leading newline, and later
                ' entries are each added on a new line.
                If Form1.OutBoxR1.Text = "" Then
                    If CheckBox1.Checked Then
                        Form1.OutBoxR1.Text = xCode & " for " & xChar
                    Else
                        Form1.OutBoxR1.Text = xCode
                    End If
                Else
                    If CheckBox1.Checked Then
                        Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & xCode & " for " & xChar
                    Else
                        Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & xCode
                    End If
                End If
            End If
        Next

        ' Form1.xChange runs once, after all characters have been written.
        Form1.xChange()

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The wrapper box and its label are shown only while CheckBox1 is checked.
        If CheckBox1.Checked Then
            Label2.Visible = True
            WrapperBox1.Visible = True
        Else
            Label2.Visible = False
            WrapperBox1.Visible = False
        End If
    End Sub
End Class
