' Shows a topmost symbol picker whose combo box chooses a character category; each choice clears
' the list view and calls one of the x-prefixed loader routines to fill it. Selecting a row copies
' its second and third columns into the detail boxes and enables printing and inserting. Edit menu
' commands act on whichever RichTextBox has focus, and EditTimer1 keeps their enabled state in
' step with that control. On closing, the form writes its category index and position back into
' controls on Form1 and fades out, while TimerO fades it in by quarter steps and CreateParams asks
' for a drop shadow on NT 5.1 or later.
Partial Public Class Form1g

    Inherits System.Windows.Forms.Form

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The base parameters are extended rather than replaced, and OR keeps every class
            ' style bit already set.
            Dim cp As CreateParams = MyBase.CreateParams
            If DropShadowSupported Then
                cp.ClassStyle = (cp.ClassStyle Or CS_DROPSHADOW)
            End If
            Return cp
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
            If os.Platform <> PlatformID.Win32NT OrElse
               os.Version.CompareTo(New Version(5, 1, 0, 0)) < 0 Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

    Private Sub Form1g_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' KeyPreview lets Form1g_KeyDown see Escape even when a child control such as the list
        ' view has focus.
        Me.TopMost = True
        Me.KeyPreview = True

    End Sub

    Private Sub Form1g_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Form1.OutBoxR1.Focus()

        ' The combo index is stored as text on Form1, so it becomes "-1" when no category was
        ' selected.
        Form1.ToolOn = False
        Form1.IndexGBox1.Text = ComboBox1.SelectedIndex
        Form1.ShiftBox1.Text = "" 'void some shift char characters

        Form1.Form1gBox1.Text = "0"
        Form1.Form1gLBox1.Text = Me.Left
        Form1.Form1gTBox1.Text = Me.Top

        ' The fade-in timer is stopped first so it cannot raise the opacity again while the form
        ' fades out.
        Me.TimerO.Enabled = False
        Dim I As Integer = 100
        Do Until I < 10
            Me.Opacity = I / 100.0
            Me.Refresh()
            System.Threading.Thread.Sleep(5)
            I += -10
        Loop

    End Sub

    Private Sub TimerO_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerO.Tick
        ' From an opacity of 0, four ticks step through 0.25, 0.5, 0.75 and 1.0, and the timer
        ' then stops itself.
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1.0 Then
            TimerO.Enabled = False
        End If
    End Sub


    Private Sub Form1g_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    Private Sub MenuItems1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItems1.Tick


    End Sub


    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        ' Each Edit command does nothing unless the focused control is a RichTextBox; a plain
        ' TextBox is ignored.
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

    Private Sub EditTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditTimer1.Tick
        ' A focused TextBox leaves every menu item in whatever state the previous tick set.
        If TypeOf Me.ActiveControl Is TextBox Then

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
            ' Select All follows CanSelect, so it turns off when the focused box is hidden or
            ' disabled.
            If (DirectCast(Me.ActiveControl, RichTextBox).CanSelect) Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If


            ' Cut, Copy and Paste are enabled whenever a RichTextBox has focus, regardless of its
            ' selection or the clipboard contents.
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True

            PasteToolStripMenuItem1.Enabled = True

        Else
            ' Any other focused control, or none, disables the whole Edit menu.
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

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
    End Sub

    Private Sub LVColTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LVColTimer1.Tick
        ' The widths are reapplied on every tick, so any column the user resizes snaps back to 80,
        ' 80 and 226 pixels (386 in total); at least three columns must exist or this throws.
        ListViewG1.Columns(0).Width = 80
        ListViewG1.Columns(1).Width = 80
        ListViewG1.Columns(2).Width = 226

    End Sub

    Private Sub ListViewG1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewG1.SelectedIndexChanged
        ' Only the first selected item is read, and xChange runs before the boxes are filled;
        ' column 1 goes to UniBox1 and column 2 to LabelBox1.
        If ListViewG1.SelectedItems.Count >= 1 Then
            xChange()
            UniBox1.Text = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(1).Text
            LabelBox1.Text = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(2).Text

            PrintButton1.Enabled = True
            InsertButton1.Enabled = True
        Else
            ' With nothing selected, both boxes are emptied and the buttons disabled, so printing
            ' or inserting always has an item behind it.
            UniBox1.Text = ""
            LabelBox1.Text = ""
            PrintButton1.Enabled = False
            InsertButton1.Enabled = False
        End If
    End Sub

    'this calls the specific unicode subs. that load the chars in
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ListViewG1.Items.Clear()
        ' Clearing raises no SelectedIndexChanged, so the details and buttons are reset here.
        ListViewG1_SelectedIndexChanged(ListViewG1, EventArgs.Empty)

        ' Index 0 loads nothing, and indexes 1 to 23 map one-to-one to the loaders in combo order;
        ' -1 or any index above 23 leaves the list empty.
        If ComboBox1.SelectedIndex = 0 Then
        ElseIf ComboBox1.SelectedIndex = 1 Then
            xArrows()
        ElseIf ComboBox1.SelectedIndex = 2 Then
            xBlockEle()
        ElseIf ComboBox1.SelectedIndex = 3 Then
            xCurrencies()
        ElseIf ComboBox1.SelectedIndex = 4 Then
            xDingbats1()
        ElseIf ComboBox1.SelectedIndex = 5 Then
            xDingbats2()
        ElseIf ComboBox1.SelectedIndex = 6 Then
            xEnclosedAlpha()
        ElseIf ComboBox1.SelectedIndex = 7 Then
            xGeometricShapes()
        ElseIf ComboBox1.SelectedIndex = 8 Then
            xGreek1()
        ElseIf ComboBox1.SelectedIndex = 9 Then
            xGreek2()
        ElseIf ComboBox1.SelectedIndex = 10 Then
            xLetterLike()
        ElseIf ComboBox1.SelectedIndex = 11 Then
            xMathOp1()
        ElseIf ComboBox1.SelectedIndex = 12 Then
            xMathOp2()
        ElseIf ComboBox1.SelectedIndex = 13 Then
            xMisSymbols1()
        ElseIf ComboBox1.SelectedIndex = 14 Then
            xNumForms()
        ElseIf ComboBox1.SelectedIndex = 15 Then
            xPunctuat()
        ElseIf ComboBox1.SelectedIndex = 16 Then
            xSubscrSuperscr()
        ElseIf ComboBox1.SelectedIndex = 17 Then
            xTechSymbols1()
        ElseIf ComboBox1.SelectedIndex = 18 Then
            xTechSymbols2()
        ElseIf ComboBox1.SelectedIndex = 19 Then
            xControlSymbols()
        ElseIf ComboBox1.SelectedIndex = 20 Then
            xMathOpSupp1()
        ElseIf ComboBox1.SelectedIndex = 21 Then
            xMathOpSupp2()
        ElseIf ComboBox1.SelectedIndex = 22 Then
            xMisSymbols2()
        ElseIf ComboBox1.SelectedIndex = 23 Then
            xMisSymArrows()

        End If
        ' Focus moves to the list so arrow keys browse the new category at once; it also moves
        ' when SelectedIndex is -1.
        If Not (ComboBox1.SelectedIndex = 0) Then
            ListViewG1.Focus()
        End If
    End Sub


End Class
