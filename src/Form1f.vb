''' <summary>
''' A topmost, fading dialog that turns hex text typed in InBoxR1 into a character and appends it to
''' Form1.OutBoxR1, optionally followed by " for " and the hex text. Two polling timers keep the
''' controls in step with the input: OkayTimer1 enables the OK button only for input of at least
''' four characters, and EditTimer1 enables the edit menu items for whichever control has focus.
''' Enter triggers the OK button and Escape closes the dialog. On close, the dialog writes its
''' position and state back into Form1 before fading out.
''' </summary>
Public Class Form1f

    ''' <summary>
    ''' Windows reads this when it creates the window handle, so the shadow style must be added here
    ''' rather than set later; it is added only when the OS check passes.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' add the drop shadow flag automatically to my window if on XP or higher
            Dim cp As CreateParams = MyBase.CreateParams
            If Form1f.DropShadowSupported Then
                cp.ClassStyle = (cp.ClassStyle Or CS_DROPSHADOW)
            End If
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' This is the Win32 window-class style bit that asks Windows to draw a drop shadow under the
    ''' window.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000
    Public Shared ReadOnly Property DropShadowSupported() As Boolean
        Get
            Return IsWindowsXPOrAbove
        End Get
    End Property
    ''' <summary>
    ''' Returns true only on the NT platform at version 5.1 or later; for example, 5.0 compares
    ''' below 5.1 and gives False, while 6.1 gives True.
    ''' </summary>
    Public Shared ReadOnly Property IsWindowsXPOrAbove() As Boolean
        Get
            Dim os As OperatingSystem = Environment.OSVersion
            If os.Platform <> PlatformID.Win32NT OrElse _
               os.Version.CompareTo(New Version(5, 1, 0, 0)) < 0 Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

    ''' <summary>
    ''' KeyPreview lets Form1f_KeyDown see Enter and Escape before the focused text box handles
    ''' them.
    ''' </summary>
    Private Sub Form1f_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.KeyPreview = True
    End Sub

    ''' <summary>
    ''' Hands state back to Form1: it clears ToolOn and the shift box, sets Form1fBox1 to "0" and
    ''' stores the dialog's last Left and Top as text.
    ''' </summary>
    Private Sub Form1f_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.OutBoxR1.Focus()
        Form1.ToolOn = False
        Form1.ShiftBox1.Text = ""

        Form1.Form1fBox1.Text = "0"
        Form1.Form1fLBox1.Text = Me.Left
        Form1.Form1fTBox1.Text = Me.Top


        ' The fade-in timer is stopped so its ticks cannot raise the opacity during the fade-out
        ' below.
        TimerO.Enabled = False

        ' Ten steps from 1.0 down to 0.1, with 5 ms each, block the UI thread for about 50 ms.
        ' Refresh is needed because Sleep stops normal painting between steps.
        For OC = 100 To 10 Step -10
            Me.Opacity = OC / 100
            Me.Refresh()
            Threading.Thread.Sleep(5)
        Next
    End Sub

    ''' <summary>
    ''' Each tick raises opacity by 0.25; from 0, four ticks reach 1 and stop the timer.
    ''' </summary>
    Private Sub TimerO_Tick(sender As Object, e As System.EventArgs) Handles TimerO.Tick
        Me.Opacity += 0.25
        If Me.Opacity >= 1 Then
            TimerO.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' PerformClick does nothing while OkayButton1 is disabled, so Enter obeys the same
    ''' four-character rule as the button.
    ''' </summary>
    Private Sub Form1f_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            OkayButton1.PerformClick()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' Clicking the form's background moves focus off the text boxes, so on its next tick
    ''' EditTimer1 disables the edit menu.
    ''' </summary>
    Private Sub Form1f_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick
        CloseButton1.Focus()
    End Sub

    ''' <summary>
    ''' Each edit command acts only when a RichTextBox has focus; otherwise it does nothing.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Copy()
        End If
    End Sub


    Private Sub PasteToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Undo()
        End If
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Redo()
        End If
    End Sub

    ''' <summary>
    ''' When a plain TextBox has focus, the menu keeps its previous state. When any other
    ''' non-RichTextBox control has focus, all six items are disabled.
    ''' </summary>
    Private Sub EditTimer1_Tick(sender As Object, e As System.EventArgs) Handles EditTimer1.Tick
        If TypeOf Me.ActiveControl Is TextBox Then
        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then
            If CType(Me.ActiveControl, RichTextBox).CanUndo Then
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem1.Enabled = False
            End If
            If CType(Me.ActiveControl, RichTextBox).CanRedo Then
                RedoToolStripMenuItem1.Enabled = True
            Else
                RedoToolStripMenuItem1.Enabled = False
            End If
            If CType(Me.ActiveControl, RichTextBox).CanSelect Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If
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

    Private Sub CloseButton1_Click(sender As Object, e As System.EventArgs) Handles CloseButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' For example, "41" leaves OK disabled and "0041" enables it.
    ''' </summary>
    Private Sub OkayTimer1_Tick(sender As Object, e As System.EventArgs) Handles OkayTimer1.Tick
        If Len(InBoxR1.Text) >= 4 Then
            OkayButton1.Enabled = True
        Else
            OkayButton1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The "&amp;H" prefix makes the string-to-integer conversion read the text as hex. For
    ''' example, "0041" becomes 65, which gives "A", or "A for 0041" when CheckBox1 is checked. A
    ''' new line is added only when OutBoxR1 already has text, so the first entry has no leading
    ''' blank line.
    ''' </summary>
    Private Sub OkayButton1_Click(sender As Object, e As System.EventArgs) Handles OkayButton1.Click
        Dim OpenString As String = InBoxR1.Text
        Dim HoldC As String = "&H" & OpenString
        Try
            If Form1.OutBoxR1.Text <> "" Then
                If CheckBox1.Checked = True Then
                    Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & ChrW(HoldC) & " for " & OpenString
                Else
                    Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & ChrW(HoldC)
                End If
            Else
                If CheckBox1.Checked = True Then
                    Form1.OutBoxR1.Text = ChrW(HoldC) & " for " & OpenString
                Else
                    Form1.OutBoxR1.Text = ChrW(HoldC)
                End If
            End If
        Catch ex As Exception
            ' ChrW throws for text that is not hex or for values above FFFF, such as five-digit
            ' code points. Nothing is appended and the main window shows its message.
            Form1.Label0.Text = "No match is found."
            Form1.Label0.Visible = True
            Form1.SearchTimer1.Enabled = True
            Exit Sub
        End Try
        ' This is reached only after a successful append, because the Catch block exits first.
        Form1.xChange()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub
End Class
