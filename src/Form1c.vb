''' <summary>
''' A topmost, fading dialog that turns each character typed into InBoxR1 into a value looked up in
''' ListView1C and appends the results as lines to Form1.OutBoxR1, then calls Form1.xChange. Timers
''' poll the form's state: OkayTimer1 enables the OK button only when there is input, EditTimer1
''' enables the context-menu edit items for the active control, and TimerO raises opacity. On
''' closing it writes its position and reset values back into Form1's controls and fades out.
''' </summary>
Public Class Form1c

    ''' <summary>
    ''' Window class style bit that is ORed into ClassStyle below to give the form a shadow.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' CreateParams is read when the window handle is created, so the shadow style has to
            ' be added here rather than after the form is shown.
            Dim baseParams As CreateParams = MyBase.CreateParams
            If Form1c.DropShadowSupported Then
                baseParams.ClassStyle = baseParams.ClassStyle Or CS_DROPSHADOW
            End If
            Return baseParams
        End Get
    End Property
    Public Shared ReadOnly Property DropShadowSupported() As Boolean
        Get
            Return IsWindowsXPOrAbove
        End Get
    End Property
    Public Shared ReadOnly Property IsWindowsXPOrAbove() As Boolean
        Get
            Dim os As OperatingSystem = Environment.OSVersion
            'before windows XP or not NT family
            If (os.Platform <> PlatformID.Win32NT) OrElse os.Version.CompareTo(New Version(5, 1, 0, 0)) < 0 Then
                Return False
            End If
            Return True
        End Get
    End Property
    Private Sub Form1c_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' KeyPreview lets Form1c_KeyDown see Enter and Escape before the focused control handles
        ' them.
        Me.TopMost = True
        Me.KeyPreview = True
    End Sub
    Private Sub Form1c_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.OutBoxR1.Focus()
        Form1.ToolOn = False
        Form1.ShiftBox1.Text = ""
        Form1.Form1cBox1.Text = "0"
        Form1.Form1cLBox1.Text = CStr(Me.Left)
        Form1.Form1cTBox1.Text = CStr(Me.Top)
        ' Stops any fade-in still running so it cannot raise the opacity during the fade-out.
        TimerO.Enabled = False
        ' O runs 100, 90, ..., 10, giving opacity 1.0 down to 0.1 in ten steps of about 5 ms. The
        ' loop blocks the UI thread, so Refresh is needed to repaint each step.
        Dim O As Integer = 100
        Do
            Me.Opacity = O / 100
            Me.Refresh()
            System.Threading.Thread.Sleep(5)
            O = O - 10
        Loop Until O < 10
    End Sub

    Private Sub TimerO_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerO.Tick
        ' Starting from 0, four ticks of 0.25 reach full opacity, and then the timer stops itself.
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1 Then TimerO.Enabled = False
    End Sub
    Private Sub Form1c_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' PerformClick only raises Click when the button can be selected, so Enter does
            ' nothing while OkayTimer1 keeps the button disabled.
            OkayButton1.PerformClick()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub Form1c_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' A click on the form's empty area moves focus to the close button.
        CloseButton1.Focus()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        ' The edit commands act only on a RichTextBox. A plain TextBox or any other control is
        ' ignored.
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Undo()
        End If
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Redo()
        End If
    End Sub

    ''' <summary>
    ''' The TextBox branch leaves the menu items as the last tick set them.
    ''' </summary>
    Private Sub EditTimer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditTimer1.Tick
        'To manipulate the rich text box contents using the context menu
        If TypeOf Me.ActiveControl Is TextBox Then
            'Do nothing.

        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then
            If DirectCast(Me.ActiveControl, RichTextBox).CanUndo Then
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem1.Enabled = False
            End If
            If DirectCast(Me.ActiveControl, RichTextBox).CanRedo Then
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
            ' Cut, copy and paste are enabled whether or not there is a selection or clipboard
            ' content.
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
    Private Sub CloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton1.Click
        Me.Close()
    End Sub

    Private Sub OkayTimer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkayTimer1.Tick
        ' Polled, so the button follows InBoxR1 without a TextChanged handler.
        If InBoxR1.Text = "" Then
            OkayButton1.Enabled = False
        Else
            OkayButton1.Enabled = True
        End If
    End Sub

    Private Sub OkayButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkayButton1.Click
        Dim MyQTY As Integer
        Dim MyKeyP As String = ""
        Dim MyKeyH As String = ""
        For i1 As Integer = 1 To Len(InBoxR1.Text)
            MyKeyP = Mid(InBoxR1.Text, i1, 1)
            ' A space is looked up under the text "(space)", so the list has to store it that way.
            If MyKeyP = " " Then MyKeyP = "(space)"
            MyQTY = 0
            ' Each row is scanned. Column 1 holds the character and column 0 the result. MyQTY
            ' counts the matches, and MyKeyH keeps the last one.
            For i2 As Integer = 0 To ListView1C.Items.Count - 1
                If ListView1C.Items(i2).SubItems(1).Text = MyKeyP Then
                    MyKeyH = ListView1C.Items(i2).SubItems(0).Text
                    MyQTY = MyQTY + 1
                End If
            Next
            ' With no match the message is shown and SearchTimer1 is started, but the remaining
            ' characters are still processed.
            If MyQTY = 0 Then
                Form1.Label0.Text = "No match is found."
                Form1.Label0.Visible = True
                Form1.SearchTimer1.Enabled = True
            ElseIf MyQTY = 1 Then
                ' For example, wrapper "W" and value "41" give "W(41)". The wrapper is applied
                ' whenever WrapperBox1 has text, even while it is hidden.
                If Not WrapperBox1.Text = "" Then MyKeyH = WrapperBox1.Text & "(" & MyKeyH & ")"
                ' The first entry goes in without a leading newline, and later ones are joined
                ' with vbNewLine.
                If Form1.OutBoxR1.Text = "" Then
                    If CheckBox1.Checked = True Then
                        ' With CheckBox1 checked the line also names its source character, for
                        ' example "W(41) for A".
                        Form1.OutBoxR1.Text = MyKeyH & " for " & MyKeyP
                    Else
                        Form1.OutBoxR1.Text = MyKeyH
                    End If
                Else
                    If CheckBox1.Checked = True Then
                        Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & MyKeyH & " for " & MyKeyP
                    Else
                        Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & MyKeyH
                    End If
                End If
            End If
        Next
        ' Called once after all characters are processed, not once per appended line.
        Form1.xChange()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The wrapper label and box are shown only while CheckBox1 is checked.
        If CheckBox1.Checked = True Then
            Label2.Visible = True
            WrapperBox1.Visible = True
        Else
            Label2.Visible = False
            WrapperBox1.Visible = False
        End If
    End Sub

End Class
