''' <summary>
''' Shows a top-most key-capture window. When a key is pressed, Form1d_KeyDown2 turns its key code
''' into a number and looks that number up in the first column of ListView1D. On a match it appends
''' the code to Form1.OutBoxR1 as a new line, wrapped by WrapperBox1's text if any and optionally
''' followed by the row's name; on a miss it shows a notice in Form1.Label0. KeyPreview, set on
''' Load, lets the form's own KeyDown and KeyUp handlers see keys before the focused child control
''' does. EditTimer1 keeps the edit menu items in step with the focused RichTextBox, whose Cut,
''' Copy, Paste, Undo, Redo and Select All the menu handlers forward to. Closing hands focus and
''' several values back to Form1 through its default instance, then fades this window out.
''' </summary>
Public Class Form1d
    ''' <summary>
    ''' Window class style bit asking the system to draw a shadow under the window; CreateParams ORs
    ''' it into ClassStyle.
    ''' </summary>
    Private Const CS_DROPSHADOW = &H20000
    ''' <summary>
    ''' Shadow support is decided only by the operating system version test below; nothing else is
    ''' checked.
    ''' </summary>
    Public Shared ReadOnly Property DropShadowSupported() As Boolean
        Get
            Return IsWindowsXPOrAbove
        End Get
    End Property
    Public Shared ReadOnly Property IsWindowsXPOrAbove() As Boolean
        Get

            Dim os As OperatingSystem = Environment.OSVersion

            ' The platform check excludes non-NT systems whatever version number they report.
            ' Version.CompareTo compares major, minor, build and revision in that order.
            If os.Platform = PlatformID.Win32NT _
                AndAlso os.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0 Then
                Return True
            End If

            Return False
        End Get
    End Property
    ''' <summary>
    ''' WinForms reads CreateParams when it creates the window handle, so the shadow style is fixed
    ''' at creation and does not change on a window that already exists.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Starting from the base parameters keeps every style the form already sets; only the
            ' shadow bit is added on top.
            Dim c As CreateParams = MyBase.CreateParams
            If DropShadowSupported Then
                ' A bitwise Or leaves the other class style bits unchanged and does nothing extra
                ' if the bit is already set.
                c.ClassStyle = c.ClassStyle Or CS_DROPSHADOW
            End If
            Return c
        End Get
    End Property


    ''' <summary>
    ''' Load runs before the window is first shown, so these settings are in place before the first
    ''' keystroke.
    ''' </summary>
    Private Sub Form1d_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TopMost keeps this window above normal windows, Form1 included, while it is open.
        Me.TopMost = True
        ' Without KeyPreview, key events would go only to the focused child control, and the
        ' form-level KeyDown and KeyUp handlers below would not run while a text box or button has
        ' focus.
        Me.KeyPreview = True
    End Sub

    ''' <summary>
    ''' Runs after the window has closed: it first writes state back to Form1's controls, then plays
    ''' the fade-out.
    ''' </summary>
    Private Sub Form1d_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Focus goes back to Form1's output box, where the collected codes were written.
        Form1.OutBoxR1.Focus()
        Form1.ToolOn = False
        Form1.ShiftBox1.Text = ""
        Form1.Form1dBox1.Text = "0"
        ' Left and Top are Integers assigned to Text, so they are stored as their decimal strings;
        ' a Left of 250 becomes "250".
        Form1.Form1dLBox1.Text = Me.Left
        Form1.Form1dTBox1.Text = Me.Top

        ' Stopping the fade-in timer keeps its Tick from raising Opacity again while the loop
        ' below lowers it.
        Me.TimerO.Enabled = False

        ' i steps 100, 90, ..., 10, giving opacities 1.0 down to 0.1 in ten steps. After the step
        ' to 0 the Until test (0 < 10) ends the loop, so the last opacity set is 0.1.
        Dim i As Integer = 100
        Do
            Me.Opacity = i / 100
            ' Refresh forces an immediate repaint between steps, because the loop does not return
            ' to the message loop until it finishes.
            Me.Refresh()
            ' Ten sleeps of 5 ms hold the UI thread for about 50 ms plus repaint time.
            System.Threading.Thread.Sleep(5)
            i = i - 10
        Loop Until i < 10


    End Sub

    ''' <summary>
    ''' Fades the window in: each tick adds 0.25, so from an opacity of 0 it takes four ticks (0.25,
    ''' 0.5, 0.75, 1.0) to become fully opaque.
    ''' </summary>
    Private Sub TimerO_Tick(sender As Object, e As EventArgs) Handles TimerO.Tick

        Me.Opacity = Me.Opacity + 0.25
        ' The >= test stops the timer once full opacity is reached; Form.Opacity holds any value
        ' above 1 at 1.
        If Me.Opacity >= 1 Then
            Me.TimerO.Enabled = False
        End If
    End Sub

    Private Sub Form1d_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape also reaches Form1d_KeyDown2, since both handlers listen to the same KeyDown
        ' event; there it looks nothing up.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub Form1d_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Space is looked up like any other key, so it must not also press the focused Close
        ' button.
        If e.KeyCode = Keys.Space Then e.Handled = True
    End Sub

    Private Sub Form1d_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        ' Moving focus to the Close button takes it out of any text box. EditTimer1_Tick's final
        ' branch then disables all the edit menu items on its next tick.
        Me.CloseButton1.Focus()
    End Sub


    Private Sub CutToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem1.Click

        ' Each edit command acts only on a focused RichTextBox; with any other control active the
        ' click does nothing. The Copy, Paste, Select All, Undo and Redo handlers below follow the
        ' same pattern.
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Cut()
        End If

    End Sub

    Private Sub CopyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Copy()
        End If

    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Paste()
        End If

    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' EditTimer1_Tick enables this item and Redo from the box's CanUndo and CanRedo, so they are
    ''' normally clickable only when there is something to undo or redo.
    ''' </summary>
    Private Sub UndoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Undo()
        End If

    End Sub

    Private Sub RedoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RedoToolStripMenuItem1.Click

        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Redo()
        End If

    End Sub

    ''' <summary>
    ''' Polls the focused control on each tick and sets the edit menu's Enabled states from it. The
    ''' menu therefore reflects focus as of the last tick, not the current instant.
    ''' </summary>
    Private Sub EditTimer1_Tick(sender As Object, e As EventArgs) Handles EditTimer1.Tick
        ' A focused plain TextBox leaves every item in whatever state the previous tick set,
        ' unlike the final branch, which disables them all.
        If TypeOf Me.ActiveControl Is TextBox Then

        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then

            ' Undo and Redo follow the RichTextBox's own history, so they turn off once there is
            ' nothing left to undo or redo.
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

            ' CanSelect is a Control property saying whether the box itself can be selected, not
            ' whether it holds text, so Select All stays enabled even on an empty box.
            If DirectCast(Me.ActiveControl, RichTextBox).CanSelect Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If

            ' Cut, Copy and Paste are enabled whenever a RichTextBox is focused, whatever the
            ' selection or clipboard contents.
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True
        Else

            ' Any other focused control, or none, disables all six items, so their click handlers
            ' are not reached from the menu in that state.
            UndoToolStripMenuItem1.Enabled = False
            RedoToolStripMenuItem1.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False

        End If

    End Sub

    Private Sub CloseButton1_Click(sender As Object, e As EventArgs) Handles CloseButton1.Click
        ' Closing through the button takes the same path as Escape, so FormClosed's write-back and
        ' fade run either way.
        Me.Close()
    End Sub


    Private Sub OkayTimer1_Tick(sender As Object, e As EventArgs) Handles OkayTimer1.Tick
    End Sub

    Private Sub OkayButton1_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' WrapperBox1 and its label are shown or hidden together. The same check box also decides in
    ''' Form1d_KeyDown2 whether a matched row's name is added to the output.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Label2.Visible = True
            WrapperBox1.Visible = True
        Else
            Label2.Visible = False
            WrapperBox1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Translates the pressed key into a number, searches ListView1D for it and writes the result
    ''' into Form1. Each branch sets temp to the same number as the Keys value it tests (Keys.A is
    ''' 65). Taken together, the branches give temp the key's own numeric code for every code from
    ''' 32 through 344, and 0 otherwise.
    ''' </summary>
    Private Sub Form1d_KeyDown2(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Without this return, Escape (code 27) would fall through to temp 0 and run the search
        ' and output steps below while the window closes.
        If e.KeyCode = Keys.Escape Then Exit Sub
        Dim temp As Integer
        ' matches counts the rows found. xCode and xName stay empty unless a row matches, and they
        ' are read only in the match branch.
        Dim matches As Integer = 0
        Dim xCode As String = ""
        Dim xName As String = ""


        ' The Oem punctuation keys come first, then Space onward in ascending order. The order
        ' does not change the result, because each branch tests a distinct value.
        If e.KeyCode = Keys.Oemcomma Then
            temp = 188
        ElseIf e.KeyCode = Keys.OemMinus Then
            temp = 189
        ElseIf e.KeyCode = Keys.OemPeriod Then
            temp = 190
        ElseIf e.KeyCode = Keys.OemQuestion Then
            temp = 191
        ElseIf e.KeyCode = Keys.Oemtilde Then
            temp = 192

        ElseIf e.KeyCode = Keys.OemOpenBrackets Then
            temp = 219
        ElseIf e.KeyCode = Keys.OemPipe Then
            temp = 220
        ElseIf e.KeyCode = Keys.OemCloseBrackets Then
            temp = 221
        ElseIf e.KeyCode = Keys.OemQuotes Then
            temp = 222
        ElseIf e.KeyCode = Keys.Oem8 Then
            temp = 223
        ElseIf e.KeyCode = Keys.OemBackslash Then
            temp = 226
        ElseIf e.KeyCode = Keys.OemClear Then
            temp = 254
        ElseIf e.KeyCode = Keys.OemSemicolon Then
            temp = 186
        ElseIf e.KeyCode = Keys.Oemplus Then
            temp = 187

        ElseIf e.KeyCode = Keys.Space Then
            ' Setting Handled during the form's key preview keeps this KeyDown from reaching the
            ' focused control; Form1d_KeyUp covers the key-up half.
            temp = 32
            e.Handled = True
        ElseIf e.KeyCode = Keys.Prior Then
            temp = 33
        ElseIf e.KeyCode = Keys.Next Then
            temp = 34
        ElseIf e.KeyCode = Keys.End Then
            temp = 35
        ElseIf e.KeyCode = Keys.Home Then
            temp = 36
        ElseIf e.KeyCode = Keys.Left Then
            temp = 37
        ElseIf e.KeyCode = Keys.Up Then
            temp = 38
        ElseIf e.KeyCode = Keys.Right Then
            temp = 39
        ElseIf e.KeyCode = Keys.Down Then
            temp = 40
        ElseIf e.KeyCode = Keys.Select Then
            temp = 41
        ElseIf e.KeyCode = Keys.Print Then
            temp = 42
        ElseIf e.KeyCode = Keys.Execute Then
            temp = 43
        ElseIf e.KeyCode = Keys.Snapshot Then
            temp = 44
        ElseIf e.KeyCode = Keys.Insert Then
            temp = 45
        ElseIf e.KeyCode = Keys.Delete Then
            temp = 46
        ElseIf e.KeyCode = Keys.Help Then
            temp = 47

        ElseIf e.KeyCode = Keys.D0 Then
            temp = 48
        ElseIf e.KeyCode = Keys.D1 Then
            temp = 49
        ElseIf e.KeyCode = Keys.D2 Then
            temp = 50
        ElseIf e.KeyCode = Keys.D3 Then
            temp = 51
        ElseIf e.KeyCode = Keys.D4 Then
            temp = 52
        ElseIf e.KeyCode = Keys.D5 Then
            temp = 53
        ElseIf e.KeyCode = Keys.D6 Then
            temp = 54
        ElseIf e.KeyCode = Keys.D7 Then
            temp = 55
        ElseIf e.KeyCode = Keys.D8 Then
            temp = 56
        ElseIf e.KeyCode = Keys.D9 Then
            temp = 57

        ElseIf e.KeyCode = CType(58, Keys) Then
            temp = 58
        ElseIf e.KeyCode = CType(59, Keys) Then
            temp = 59
        ElseIf e.KeyCode = CType(60, Keys) Then
            temp = 60
        ElseIf e.KeyCode = CType(61, Keys) Then
            temp = 61
        ElseIf e.KeyCode = CType(62, Keys) Then
            temp = 62
        ElseIf e.KeyCode = CType(63, Keys) Then
            temp = 63
        ElseIf e.KeyCode = CType(64, Keys) Then
            temp = 64

        ElseIf e.KeyCode = Keys.A Then
            temp = 65
        ElseIf e.KeyCode = Keys.B Then
            temp = 66
        ElseIf e.KeyCode = Keys.C Then
            temp = 67
        ElseIf e.KeyCode = Keys.D Then
            temp = 68
        ElseIf e.KeyCode = Keys.E Then
            temp = 69
        ElseIf e.KeyCode = Keys.F Then
            temp = 70
        ElseIf e.KeyCode = Keys.G Then
            temp = 71
        ElseIf e.KeyCode = Keys.H Then
            temp = 72
        ElseIf e.KeyCode = Keys.I Then
            temp = 73
        ElseIf e.KeyCode = Keys.J Then
            temp = 74
        ElseIf e.KeyCode = Keys.K Then
            temp = 75
        ElseIf e.KeyCode = Keys.L Then
            temp = 76
        ElseIf e.KeyCode = Keys.M Then
            temp = 77
        ElseIf e.KeyCode = Keys.N Then
            temp = 78
        ElseIf e.KeyCode = Keys.O Then
            temp = 79
        ElseIf e.KeyCode = Keys.P Then
            temp = 80
        ElseIf e.KeyCode = Keys.Q Then
            temp = 81
        ElseIf e.KeyCode = Keys.R Then
            temp = 82
        ElseIf e.KeyCode = Keys.S Then
            temp = 83
        ElseIf e.KeyCode = Keys.T Then
            temp = 84
        ElseIf e.KeyCode = Keys.U Then
            temp = 85
        ElseIf e.KeyCode = Keys.V Then
            temp = 86
        ElseIf e.KeyCode = Keys.W Then
            temp = 87
        ElseIf e.KeyCode = Keys.X Then
            temp = 88
        ElseIf e.KeyCode = Keys.Y Then
            temp = 89
        ElseIf e.KeyCode = Keys.Z Then
            temp = 90
        ElseIf e.KeyCode = Keys.LWin Then
            temp = 91
        ElseIf e.KeyCode = Keys.RWin Then
            temp = 92

        ElseIf e.KeyCode = Keys.Apps Then
            temp = 93

        ElseIf e.KeyCode = CType(94, Keys) Then
            temp = 94
        ElseIf e.KeyCode = Keys.Sleep Then
            temp = 95


        ElseIf e.KeyCode = Keys.NumPad0 Then
            temp = 96
        ElseIf e.KeyCode = Keys.NumPad1 Then
            temp = 97
        ElseIf e.KeyCode = Keys.NumPad2 Then
            temp = 98
        ElseIf e.KeyCode = Keys.NumPad3 Then
            temp = 99
        ElseIf e.KeyCode = Keys.NumPad4 Then
            temp = 100
        ElseIf e.KeyCode = Keys.NumPad5 Then
            temp = 101
        ElseIf e.KeyCode = Keys.NumPad6 Then
            temp = 102
        ElseIf e.KeyCode = Keys.NumPad7 Then
            temp = 103
        ElseIf e.KeyCode = Keys.NumPad8 Then
            temp = 104
        ElseIf e.KeyCode = Keys.NumPad9 Then
            temp = 105

        ElseIf e.KeyCode = Keys.Multiply Then
            temp = 106
        ElseIf e.KeyCode = Keys.Add Then
            temp = 107
        ElseIf e.KeyCode = Keys.Separator Then
            temp = 108
        ElseIf e.KeyCode = Keys.Subtract Then
            temp = 109
        ElseIf e.KeyCode = Keys.Decimal Then
            temp = 110
        ElseIf e.KeyCode = Keys.Divide Then
            temp = 111
        ElseIf e.KeyCode = Keys.F1 Then
            temp = 112
        ElseIf e.KeyCode = Keys.F2 Then
            temp = 113
        ElseIf e.KeyCode = Keys.F3 Then
            temp = 114
        ElseIf e.KeyCode = Keys.F4 Then
            temp = 115
        ElseIf e.KeyCode = Keys.F5 Then
            temp = 116
        ElseIf e.KeyCode = Keys.F6 Then
            temp = 117
        ElseIf e.KeyCode = Keys.F7 Then
            temp = 118
        ElseIf e.KeyCode = Keys.F8 Then
            temp = 119
        ElseIf e.KeyCode = Keys.F9 Then
            temp = 120
        ElseIf e.KeyCode = Keys.F10 Then
            temp = 121
        ElseIf e.KeyCode = Keys.F11 Then
            temp = 122
        ElseIf e.KeyCode = Keys.F12 Then
            temp = 123
        ElseIf e.KeyCode = Keys.F13 Then
            temp = 124
        ElseIf e.KeyCode = Keys.F14 Then
            temp = 125
        ElseIf e.KeyCode = Keys.F15 Then
            temp = 126
        ElseIf e.KeyCode = Keys.F16 Then
            temp = 127
        ElseIf e.KeyCode = Keys.F17 Then
            temp = 128
        ElseIf e.KeyCode = Keys.F18 Then
            temp = 129
        ElseIf e.KeyCode = Keys.F19 Then
            temp = 130
        ElseIf e.KeyCode = Keys.F20 Then
            temp = 131
        ElseIf e.KeyCode = Keys.F21 Then
            temp = 132
        ElseIf e.KeyCode = Keys.F22 Then
            temp = 133
        ElseIf e.KeyCode = Keys.F23 Then
            temp = 134
        ElseIf e.KeyCode = Keys.F24 Then
            temp = 135

        ElseIf e.KeyCode = CType(136, Keys) Then
            temp = 136
        ElseIf e.KeyCode = CType(137, Keys) Then
            temp = 137
        ElseIf e.KeyCode = CType(138, Keys) Then
            temp = 138
        ElseIf e.KeyCode = CType(139, Keys) Then
            temp = 139
        ElseIf e.KeyCode = CType(140, Keys) Then
            temp = 140
        ElseIf e.KeyCode = CType(141, Keys) Then
            temp = 141
        ElseIf e.KeyCode = CType(142, Keys) Then
            temp = 142
        ElseIf e.KeyCode = CType(143, Keys) Then
            temp = 143
        ElseIf e.KeyCode = Keys.NumLock Then
            temp = 144

        ElseIf e.KeyCode = Keys.Scroll Then
            temp = 145

        ElseIf e.KeyCode = CType(146, Keys) Then
            temp = 146
        ElseIf e.KeyCode = CType(147, Keys) Then
            temp = 147
        ElseIf e.KeyCode = CType(148, Keys) Then
            temp = 148
        ElseIf e.KeyCode = CType(149, Keys) Then
            temp = 149
        ElseIf e.KeyCode = CType(150, Keys) Then
            temp = 150
        ElseIf e.KeyCode = CType(151, Keys) Then
            temp = 151

        ElseIf e.KeyCode = CType(152, Keys) Then
            temp = 152
        ElseIf e.KeyCode = CType(153, Keys) Then
            temp = 153
        ElseIf e.KeyCode = CType(154, Keys) Then
            temp = 154
        ElseIf e.KeyCode = CType(155, Keys) Then
            temp = 155
        ElseIf e.KeyCode = CType(156, Keys) Then
            temp = 156
        ElseIf e.KeyCode = CType(157, Keys) Then
            temp = 157
        ElseIf e.KeyCode = CType(158, Keys) Then
            temp = 158
        ElseIf e.KeyCode = CType(159, Keys) Then
            temp = 159

        ElseIf e.KeyCode = Keys.LShiftKey Then
            temp = 160
        ElseIf e.KeyCode = Keys.RShiftKey Then
            temp = 161
        ElseIf e.KeyCode = Keys.LControlKey Then
            temp = 162
        ElseIf e.KeyCode = Keys.RControlKey Then
            temp = 163
        ElseIf e.KeyCode = Keys.LMenu Then
            temp = 164
        ElseIf e.KeyCode = Keys.RMenu Then
            temp = 165
        ElseIf e.KeyCode = Keys.BrowserBack Then
            temp = 166
        ElseIf e.KeyCode = Keys.BrowserForward Then
            temp = 167
        ElseIf e.KeyCode = Keys.BrowserRefresh Then
            temp = 168
        ElseIf e.KeyCode = Keys.BrowserStop Then
            temp = 169
        ElseIf e.KeyCode = Keys.BrowserSearch Then
            temp = 170
        ElseIf e.KeyCode = Keys.BrowserFavorites Then
            temp = 171
        ElseIf e.KeyCode = Keys.BrowserHome Then
            temp = 172

        ElseIf e.KeyCode = Keys.VolumeMute Then
            temp = 173
        ElseIf e.KeyCode = Keys.VolumeDown Then
            temp = 174
        ElseIf e.KeyCode = Keys.VolumeUp Then
            temp = 175

        ElseIf e.KeyCode = Keys.MediaNextTrack Then
            temp = 176
        ElseIf e.KeyCode = Keys.MediaPreviousTrack Then
            temp = 177
        ElseIf e.KeyCode = Keys.MediaStop Then
            temp = 178
        ElseIf e.KeyCode = Keys.MediaPlayPause Then
            temp = 179
        ElseIf e.KeyCode = Keys.LaunchMail Then
            temp = 180
        ElseIf e.KeyCode = Keys.SelectMedia Then
            temp = 181
        ElseIf e.KeyCode = Keys.LaunchApplication1 Then
            temp = 182
        ElseIf e.KeyCode = Keys.LaunchApplication2 Then
            temp = 183


        ElseIf e.KeyCode = CType(184, Keys) Then
            temp = 184
        ElseIf e.KeyCode = CType(185, Keys) Then
            temp = 185

        ElseIf e.KeyCode = CType(193, Keys) Then
            temp = 193
        ElseIf e.KeyCode = CType(194, Keys) Then
            temp = 194
        ElseIf e.KeyCode = CType(195, Keys) Then
            temp = 195
        ElseIf e.KeyCode = CType(196, Keys) Then
            temp = 196
        ElseIf e.KeyCode = CType(197, Keys) Then
            temp = 197
        ElseIf e.KeyCode = CType(198, Keys) Then
            temp = 198
        ElseIf e.KeyCode = CType(199, Keys) Then
            temp = 199
        ElseIf e.KeyCode = CType(200, Keys) Then
            temp = 200
        ElseIf e.KeyCode = CType(201, Keys) Then
            temp = 201
        ElseIf e.KeyCode = CType(202, Keys) Then
            temp = 202
        ElseIf e.KeyCode = CType(203, Keys) Then
            temp = 203
        ElseIf e.KeyCode = CType(204, Keys) Then
            temp = 204
        ElseIf e.KeyCode = CType(205, Keys) Then
            temp = 205
        ElseIf e.KeyCode = CType(206, Keys) Then
            temp = 206
        ElseIf e.KeyCode = CType(207, Keys) Then
            temp = 207
        ElseIf e.KeyCode = CType(208, Keys) Then
            temp = 208
        ElseIf e.KeyCode = CType(209, Keys) Then
            temp = 209
        ElseIf e.KeyCode = CType(210, Keys) Then
            temp = 210
        ElseIf e.KeyCode = CType(211, Keys) Then
            temp = 211
        ElseIf e.KeyCode = CType(212, Keys) Then
            temp = 212
        ElseIf e.KeyCode = CType(213, Keys) Then
            temp = 213
        ElseIf e.KeyCode = CType(214, Keys) Then
            temp = 214
        ElseIf e.KeyCode = CType(215, Keys) Then
            temp = 215
        ElseIf e.KeyCode = CType(216, Keys) Then
            temp = 216
        ElseIf e.KeyCode = CType(217, Keys) Then
            temp = 217
        ElseIf e.KeyCode = CType(218, Keys) Then
            temp = 218

        ElseIf e.KeyCode = CType(224, Keys) Then
            temp = 224
        ElseIf e.KeyCode = CType(225, Keys) Then
            temp = 225
        ElseIf e.KeyCode = CType(227, Keys) Then
            temp = 227
        ElseIf e.KeyCode = CType(228, Keys) Then
            temp = 228
        ElseIf e.KeyCode = Keys.ProcessKey Then
            temp = 229
        ElseIf e.KeyCode = CType(230, Keys) Then
            temp = 230
        ElseIf e.KeyCode = Keys.Packet Then
            temp = 231
        ElseIf e.KeyCode = CType(232, Keys) Then
            temp = 232
        ElseIf e.KeyCode = CType(233, Keys) Then
            temp = 233
        ElseIf e.KeyCode = CType(234, Keys) Then
            temp = 234
        ElseIf e.KeyCode = CType(235, Keys) Then
            temp = 235
        ElseIf e.KeyCode = CType(236, Keys) Then
            temp = 236
        ElseIf e.KeyCode = CType(237, Keys) Then
            temp = 237
        ElseIf e.KeyCode = CType(238, Keys) Then
            temp = 238
        ElseIf e.KeyCode = CType(239, Keys) Then
            temp = 239
        ElseIf e.KeyCode = CType(240, Keys) Then
            temp = 240
        ElseIf e.KeyCode = CType(241, Keys) Then
            temp = 241
        ElseIf e.KeyCode = CType(242, Keys) Then
            temp = 242
        ElseIf e.KeyCode = CType(243, Keys) Then
            temp = 243
        ElseIf e.KeyCode = CType(244, Keys) Then
            temp = 244
        ElseIf e.KeyCode = CType(245, Keys) Then
            temp = 245
        ElseIf e.KeyCode = Keys.Attn Then
            temp = 246
        ElseIf e.KeyCode = Keys.Crsel Then
            temp = 247
        ElseIf e.KeyCode = Keys.Exsel Then
            temp = 248
        ElseIf e.KeyCode = Keys.EraseEof Then
            temp = 249
        ElseIf e.KeyCode = Keys.Play Then
            temp = 250
        ElseIf e.KeyCode = Keys.Zoom Then
            temp = 251
        ElseIf e.KeyCode = Keys.NoName Then
            temp = 252
        ElseIf e.KeyCode = Keys.Pa1 Then
            temp = 253
        ElseIf e.KeyCode = CType(255, Keys) Then
            temp = 255

        ElseIf e.KeyCode = CType(256, Keys) Then
            temp = 256
        ElseIf e.KeyCode = CType(257, Keys) Then
            temp = 257
        ElseIf e.KeyCode = CType(258, Keys) Then
            temp = 258
        ElseIf e.KeyCode = CType(259, Keys) Then
            temp = 259
        ElseIf e.KeyCode = CType(260, Keys) Then
            temp = 260
        ElseIf e.KeyCode = CType(261, Keys) Then
            temp = 261
        ElseIf e.KeyCode = CType(262, Keys) Then
            temp = 262
        ElseIf e.KeyCode = CType(263, Keys) Then
            temp = 263
        ElseIf e.KeyCode = CType(264, Keys) Then
            temp = 264
        ElseIf e.KeyCode = CType(265, Keys) Then
            temp = 265
        ElseIf e.KeyCode = CType(266, Keys) Then
            temp = 266
        ElseIf e.KeyCode = CType(267, Keys) Then
            temp = 267
        ElseIf e.KeyCode = CType(268, Keys) Then
            temp = 268
        ElseIf e.KeyCode = CType(269, Keys) Then
            temp = 269
        ElseIf e.KeyCode = CType(270, Keys) Then
            temp = 270
        ElseIf e.KeyCode = CType(271, Keys) Then
            temp = 271
        ElseIf e.KeyCode = CType(272, Keys) Then
            temp = 272
        ElseIf e.KeyCode = CType(273, Keys) Then
            temp = 273
        ElseIf e.KeyCode = CType(274, Keys) Then
            temp = 274
        ElseIf e.KeyCode = CType(275, Keys) Then
            temp = 275
        ElseIf e.KeyCode = CType(276, Keys) Then
            temp = 276
        ElseIf e.KeyCode = CType(277, Keys) Then
            temp = 277
        ElseIf e.KeyCode = CType(278, Keys) Then
            temp = 278
        ElseIf e.KeyCode = CType(279, Keys) Then
            temp = 279
        ElseIf e.KeyCode = CType(280, Keys) Then
            temp = 280
        ElseIf e.KeyCode = CType(281, Keys) Then
            temp = 281
        ElseIf e.KeyCode = CType(282, Keys) Then
            temp = 282
        ElseIf e.KeyCode = CType(283, Keys) Then
            temp = 283
        ElseIf e.KeyCode = CType(284, Keys) Then
            temp = 284
        ElseIf e.KeyCode = CType(285, Keys) Then
            temp = 285
        ElseIf e.KeyCode = CType(286, Keys) Then
            temp = 286
        ElseIf e.KeyCode = CType(287, Keys) Then
            temp = 287
        ElseIf e.KeyCode = CType(288, Keys) Then
            temp = 288
        ElseIf e.KeyCode = CType(289, Keys) Then
            temp = 289
        ElseIf e.KeyCode = CType(290, Keys) Then
            temp = 290
        ElseIf e.KeyCode = CType(291, Keys) Then
            temp = 291
        ElseIf e.KeyCode = CType(292, Keys) Then
            temp = 292
        ElseIf e.KeyCode = CType(293, Keys) Then
            temp = 293
        ElseIf e.KeyCode = CType(294, Keys) Then
            temp = 294
        ElseIf e.KeyCode = CType(295, Keys) Then
            temp = 295
        ElseIf e.KeyCode = CType(296, Keys) Then
            temp = 296
        ElseIf e.KeyCode = CType(297, Keys) Then
            temp = 297
        ElseIf e.KeyCode = CType(298, Keys) Then
            temp = 298
        ElseIf e.KeyCode = CType(299, Keys) Then
            temp = 299
        ElseIf e.KeyCode = CType(300, Keys) Then
            temp = 300
        ElseIf e.KeyCode = CType(301, Keys) Then
            temp = 301
        ElseIf e.KeyCode = CType(302, Keys) Then
            temp = 302
        ElseIf e.KeyCode = CType(303, Keys) Then
            temp = 303
        ElseIf e.KeyCode = CType(304, Keys) Then
            temp = 304
        ElseIf e.KeyCode = CType(305, Keys) Then
            temp = 305
        ElseIf e.KeyCode = CType(306, Keys) Then
            temp = 306
        ElseIf e.KeyCode = CType(307, Keys) Then
            temp = 307
        ElseIf e.KeyCode = CType(308, Keys) Then
            temp = 308
        ElseIf e.KeyCode = CType(309, Keys) Then
            temp = 309
        ElseIf e.KeyCode = CType(310, Keys) Then
            temp = 310
        ElseIf e.KeyCode = CType(311, Keys) Then
            temp = 311
        ElseIf e.KeyCode = CType(312, Keys) Then
            temp = 312
        ElseIf e.KeyCode = CType(313, Keys) Then
            temp = 313
        ElseIf e.KeyCode = CType(314, Keys) Then
            temp = 314
        ElseIf e.KeyCode = CType(315, Keys) Then
            temp = 315
        ElseIf e.KeyCode = CType(316, Keys) Then
            temp = 316
        ElseIf e.KeyCode = CType(317, Keys) Then
            temp = 317
        ElseIf e.KeyCode = CType(318, Keys) Then
            temp = 318
        ElseIf e.KeyCode = CType(319, Keys) Then
            temp = 319
        ElseIf e.KeyCode = CType(320, Keys) Then
            temp = 320
        ElseIf e.KeyCode = CType(321, Keys) Then
            temp = 321
        ElseIf e.KeyCode = CType(322, Keys) Then
            temp = 322
        ElseIf e.KeyCode = CType(323, Keys) Then
            temp = 323
        ElseIf e.KeyCode = CType(324, Keys) Then
            temp = 324
        ElseIf e.KeyCode = CType(325, Keys) Then
            temp = 325
        ElseIf e.KeyCode = CType(326, Keys) Then
            temp = 326
        ElseIf e.KeyCode = CType(327, Keys) Then
            temp = 327
        ElseIf e.KeyCode = CType(328, Keys) Then
            temp = 328
        ElseIf e.KeyCode = CType(329, Keys) Then
            temp = 329
        ElseIf e.KeyCode = CType(330, Keys) Then
            temp = 330
        ElseIf e.KeyCode = CType(331, Keys) Then
            temp = 331
        ElseIf e.KeyCode = CType(332, Keys) Then
            temp = 332
        ElseIf e.KeyCode = CType(333, Keys) Then
            temp = 333
        ElseIf e.KeyCode = CType(334, Keys) Then
            temp = 334
        ElseIf e.KeyCode = CType(335, Keys) Then
            temp = 335
        ElseIf e.KeyCode = CType(336, Keys) Then
            temp = 336
        ElseIf e.KeyCode = CType(337, Keys) Then
            temp = 337
        ElseIf e.KeyCode = CType(338, Keys) Then
            temp = 338
        ElseIf e.KeyCode = CType(339, Keys) Then
            temp = 339
        ElseIf e.KeyCode = CType(340, Keys) Then
            temp = 340
        ElseIf e.KeyCode = CType(341, Keys) Then
            temp = 341
        ElseIf e.KeyCode = CType(342, Keys) Then
            temp = 342
        ElseIf e.KeyCode = CType(343, Keys) Then
            temp = 343
        ElseIf e.KeyCode = CType(344, Keys) Then
            temp = 344

        Else
            ' Codes that no branch lists fall through to 0. These include everything below 32
            ' (Enter, Tab, Backspace) and anything above 344. The search below then looks
            ' for a row whose first column is "0", so whether these keys report a match depends
            ' only on the list contents.
            temp = 0
        End If


        ' With i fixed at 0, the loop scans every row starting from the first.
        Dim i As Integer = 0
        Dim o As Integer
        ' The comparison is an exact string match against temp.ToString, so a row text of "065"
        ' would not match key 65. If several rows match, xName keeps the text of the last one.
        ' matches only matters as zero versus nonzero. An empty list skips the loop and reports no
        ' match.
        For o = i To ListView1D.Items.Count - 1
            ' SubItems(0) is the item's own Text, the first column. The code 65 for A is compared
            ' as the string "65".
            If ListView1D.Items(o).SubItems(0).Text = temp.ToString Then
                xCode = temp.ToString
                ' The second column supplies the name written after " for " when CheckBox1 is
                ' checked.
                xName = ListView1D.Items(o).SubItems(1).Text
                ' Counting goes on past the first hit, so every row is checked even after a match.
                matches = matches + 1


            End If
        Next

        ' When no row matched, nothing is written to OutBoxR1; only Form1's Label0 and
        ' SearchTimer1 change.
        If matches = 0 Then
            Form1.Label0.Text = "No match is found."
            Form1.Label0.Visible = True
            Form1.SearchTimer1.Enabled = True
        Else
            ' SearchTimer1 is started on a miss and stopped on a hit, so a hit right after a miss
            ' stops the timer the miss started.
            Form1.SearchTimer1.Enabled = False
            ' Clearing and hiding Label0 removes any earlier no-match notice as soon as a key
            ' matches.
            Form1.Label0.Text = ""
            Form1.Label0.Visible = False


            ' An empty WrapperBox1 leaves the bare code. Its text is applied whether or not
            ' CheckBox1 currently shows the box.
            If WrapperBox1.Text <> "" Then
                ' For example, wrapper text "Key" and code 65 give "Key(65)".
                xCode = WrapperBox1.Text & "(" & xCode & ")"
            End If


            ' With CheckBox1 checked, the line reads code, " for ", then name; with row name "A"
            ' that gives "Key(65) for A". Unchecked, only the code is written.
            If CheckBox1.Checked = True Then
                ' Each result goes on its own line. The first entry is written as is, and later
                ' ones follow a vbNewLine, so the box never starts with a blank line.
                If Form1.OutBoxR1.Text = "" Then
                    Form1.OutBoxR1.Text = xCode + " for " & xName
                Else
                    Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & xCode & " for " & xName
                End If
            Else
                ' Same first-line-versus-append rule as above, without the name.
                If Form1.OutBoxR1.Text = "" Then
                    Form1.OutBoxR1.Text = xCode
                Else
                    Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & xCode
                End If
            End If
        End If

    End Sub
End Class
