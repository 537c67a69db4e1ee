' A popup that reports the numeric code of each key pressed into the main form's output box, with
' an Edit menu for the popup's rich text boxes and a fade-in and fade-out effect. Key presses
' reach Form1e_KeyDown through the form-level preview and are mapped to a code string. That string
' is appended to Form1.OutBoxR1, or Form1's status label shows a no-match message instead.
' EditTimer1 polls the focused control to enable or disable the edit items, and each edit click
' handler acts only on a focused RichTextBox. State leaves the form through Form1's default
' instance, written on each key press and again when the popup closes.
Option Explicit On
Option Strict On
Public Class Form1e
    ''' <summary>
    ''' Win32 window class style bit that asks the system to draw a shadow under the window; it is
    ''' OR-ed into the class style in CreateParams below.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000
    Protected Overrides ReadOnly Property CreateParams() As _
    System.Windows.Forms.CreateParams
        Get
            ' CreateParams is read when the window handle is created, so the shadow applies only
            ' to handles created from then on. The base values are kept and the bit is OR-ed in,
            ' so the other class styles set by the framework survive.
            Dim cp As CreateParams = MyBase.CreateParams
            ' On systems where DropShadowSupported is False the base CreateParams is returned
            ' unchanged, and the window simply has no shadow.
            If DropShadowSupported Then
                cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            End If
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Currently the same test as IsWindowsXPOrAbove: the shadow style is requested only on
    ''' NT-family Windows at version 5.1 or later.
    ''' </summary>
    Public Shared ReadOnly Property DropShadowSupported() As Boolean
        Get
            Return IsWindowsXPOrAbove
        End Get
    End Property
    Public Shared ReadOnly Property IsWindowsXPOrAbove() As Boolean
        Get
            Dim os As OperatingSystem = System.Environment.OSVersion
            If os.Platform <> PlatformID.Win32NT OrElse _
              os.Version.CompareTo(New Version(5, 1, 0, 0)) < 0 Then
                Return False
            End If
            Return True
        End Get
    End Property
    ''' <summary>
    ''' TopMost keeps the popup above the main window. KeyPreview is required so Form1e_KeyDown
    ''' receives keys even while the Close button or the check box has focus.
    ''' </summary>
    Private Sub Form1e_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.KeyPreview = True
    End Sub

    ''' <summary>
    ''' Runs after the form has closed but before the window is destroyed, so Left and Top still
    ''' hold the final position. The popup hands focus back to the main window's output box and
    ''' writes its state into Form1's default instance: ToolOn off, ShiftBox1 cleared, Form1eBox1
    ''' set to "0", and the last Left and Top stored as text.
    ''' </summary>
    Private Sub Form1e_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.OutBoxR1.Focus()
        Form1.ToolOn = False
        Form1.ShiftBox1.Text = ""
        Form1.Form1eBox1.Text = "0"
        Form1.Form1eLBox1.Text = CStr(Me.Left)
        Form1.Form1eTBox1.Text = CStr(Me.Top)
        ' TimerO is stopped first so that a pending fade-in tick cannot raise the opacity while
        ' the loop below is lowering it.
        Me.TimerO.Enabled = False
        ' Ten steps set opacity to 1.0, 0.9, and so on down to 0.1. The loop runs on the UI thread
        ' and blocks message processing, so Refresh forces each step to repaint at once. The
        ' five-millisecond sleeps add up to about 50 ms before the window is destroyed.
        For I As Integer = 100 To 10 Step -10
            Me.Opacity = I / 100
            Me.Refresh()
            Threading.Thread.Sleep(5)
        Next
    End Sub
    Private Sub TimerO_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerO.Tick
        ' Fade-in: each tick adds 0.25, so starting from 0 the form reaches full opacity after
        ' four ticks and the timer then turns itself off.
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1 Then Me.TimerO.Enabled = False
    End Sub
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        ' ActiveControl is the control that has focus on this form. The TypeOf test guarantees the
        ' cast succeeds; with any other control focused, or with nothing focused, the click does
        ' nothing. The five handlers below follow the same pattern.
        If TypeOf ActiveControl Is RichTextBox Then CType(ActiveControl, RichTextBox).Cut()
    End Sub
    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf ActiveControl Is RichTextBox Then CType(ActiveControl, RichTextBox).Copy()
    End Sub
    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf ActiveControl Is RichTextBox Then CType(ActiveControl, RichTextBox).Paste()
    End Sub
    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf ActiveControl Is RichTextBox Then CType(ActiveControl, RichTextBox).SelectAll()
    End Sub
    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf ActiveControl Is RichTextBox Then CType(ActiveControl, RichTextBox).Undo()
    End Sub
    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If TypeOf ActiveControl Is RichTextBox Then CType(ActiveControl, RichTextBox).Redo()
    End Sub
    ''' <summary>
    ''' Polls the focused control on each tick so the Edit items reflect it; the enabled state can
    ''' lag a focus change by up to one timer interval.
    ''' </summary>
    Private Sub EditTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditTimer1.Tick
        If TypeOf ActiveControl Is TextBox Then
        ElseIf TypeOf ActiveControl Is RichTextBox Then
            ' Undo and Redo follow the rich text box's own CanUndo and CanRedo. For example, right
            ' after typing, Undo turns on; after undoing everything, Undo turns off and Redo turns
            ' on.
            If CType(ActiveControl, RichTextBox).CanUndo Then
                Me.UndoToolStripMenuItem1.Enabled = True
            Else
                Me.UndoToolStripMenuItem1.Enabled = False
            End If
            If CType(ActiveControl, RichTextBox).CanRedo Then
            End If
            If CType(ActiveControl, RichTextBox).CanRedo Then
                Me.RedoToolStripMenuItem1.Enabled = True
            Else
                Me.RedoToolStripMenuItem1.Enabled = False
            End If
            ' Select All follows CanSelect on the focused rich text box.
            If CType(ActiveControl, RichTextBox).CanSelect Then
                Me.SelectAllToolStripMenuItem1.Enabled = True
            Else
                Me.SelectAllToolStripMenuItem1.Enabled = False
            End If
            ' Cut, Copy and Paste are enabled whenever a RichTextBox has focus, without checking
            ' whether text is selected or what the clipboard holds.
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True
        Else
            ' Any focused control that is neither a TextBox nor a RichTextBox, or no focused
            ' control at all, disables the whole Edit menu.
            Me.UndoToolStripMenuItem1.Enabled = False
            Me.RedoToolStripMenuItem1.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            Me.SelectAllToolStripMenuItem1.Enabled = False
        End If
    End Sub
    Private Sub CloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton1.Click
        ' Close raises FormClosed, which writes the popup's state back to Form1 and then runs the
        ' fade-out.
        Me.Close()
    End Sub
    Private Sub OkayTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkayTimer1.Tick
    End Sub
    Private Sub OkayButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Label2 and WrapperBox1 are shown and hidden together, following the check box's Checked
        ' state.
        If Me.CheckBox1.Checked = True Then
            Me.Label2.Visible = True
            Me.WrapperBox1.Visible = True
        Else
            Me.Label2.Visible = False
            Me.WrapperBox1.Visible = False
        End If
    End Sub
    Private Sub Form1e_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' xMatch stays 1 when a branch matches and becomes 0 only in the final Else. It is the only
        ' flag that separates a match from no match.
        Dim xMatch As Integer = 1
        ' xCode holds the decimal text for the matched key, and it is only read when xMatch is
        ' still 1.
        Dim xCode As String = ""
        ' KeyCode carries only the key itself and drops the modifier bits, so Ctrl+A and Shift+A
        ' both match here and report "65". Pressing Shift on its own arrives as ShiftKey and
        ' reports "16". The branches are tested top to bottom, and the first one that matches
        ' wins.
        If e.KeyCode = Keys.A Then
            xCode = "65"
        ElseIf e.KeyCode = Keys.Add Then
            xCode = "107"
        ElseIf e.KeyCode = Keys.Alt Then
            xCode = "262144"
        ElseIf e.KeyCode = Keys.Apps Then
            xCode = "93"
        ElseIf e.KeyCode = Keys.Attn Then
            xCode = "246"
        ElseIf e.KeyCode = Keys.B Then
            xCode = "66"
        ElseIf e.KeyCode = Keys.Back Then
            xCode = "8"
        ElseIf e.KeyCode = Keys.BrowserBack Then
            xCode = "166"
        ElseIf e.KeyCode = Keys.BrowserFavorites Then
            xCode = "171"
        ElseIf e.KeyCode = Keys.BrowserForward Then
            xCode = "167"
        ElseIf e.KeyCode = Keys.BrowserHome Then
            xCode = "172"
        ElseIf e.KeyCode = Keys.BrowserRefresh Then
            xCode = "168"
        ElseIf e.KeyCode = Keys.BrowserSearch Then
            xCode = "170"
        ElseIf e.KeyCode = Keys.BrowserStop Then
            xCode = "169"
        ElseIf e.KeyCode = Keys.C Then
            xCode = "67"
        ElseIf e.KeyCode = Keys.Cancel Then
            xCode = "3"
        ElseIf e.KeyCode = Keys.Capital Then
            ' Capital and CapsLock are the same Keys value, so the earlier branch always catches
            ' that key; both branches would produce "20" anyway.
            xCode = "20"
        ElseIf e.KeyCode = Keys.CapsLock Then
            xCode = "20"
        ElseIf e.KeyCode = Keys.Clear Then
            xCode = "12"
        ElseIf e.KeyCode = Keys.Control Then
            xCode = "131072"
        ElseIf e.KeyCode = Keys.ControlKey Then
            xCode = "17"
        ElseIf e.KeyCode = Keys.Crsel Then
            xCode = "247"
        ElseIf e.KeyCode = Keys.D Then
            xCode = "68"
        ElseIf e.KeyCode = Keys.D0 Then
            xCode = "48"
        ElseIf e.KeyCode = Keys.D1 Then
            xCode = "49"
        ElseIf e.KeyCode = Keys.D2 Then
            xCode = "50"
        ElseIf e.KeyCode = Keys.D3 Then
            xCode = "51"
        ElseIf e.KeyCode = Keys.D4 Then
            xCode = "52"
        ElseIf e.KeyCode = Keys.D5 Then
            xCode = "53"
        ElseIf e.KeyCode = Keys.D6 Then
            xCode = "54"
        ElseIf e.KeyCode = Keys.D7 Then
            xCode = "55"
        ElseIf e.KeyCode = Keys.D8 Then
            xCode = "56"
        ElseIf e.KeyCode = Keys.D9 Then
            xCode = "57"
        ElseIf e.KeyCode = Keys.Decimal Then
            xCode = "110"
        ElseIf e.KeyCode = Keys.Delete Then
            xCode = "46"
        ElseIf e.KeyCode = Keys.Divide Then
            xCode = "111"
        ElseIf e.KeyCode = Keys.Down Then
            xCode = "40"
        ElseIf e.KeyCode = Keys.E Then
            xCode = "69"
        ElseIf e.KeyCode = Keys.End Then
            xCode = "35"
        ElseIf e.KeyCode = Keys.Enter Then
            xCode = "13"
        ElseIf e.KeyCode = Keys.EraseEof Then
            xCode = "249"
        ElseIf e.KeyCode = Keys.Escape Then
            xCode = "27"
        ElseIf e.KeyCode = Keys.Execute Then
            xCode = "43"
        ElseIf e.KeyCode = Keys.Exsel Then
            xCode = "248"
        ElseIf e.KeyCode = Keys.F Then
            xCode = "70"
        ElseIf e.KeyCode = Keys.F1 Then
            xCode = "112"
        ElseIf e.KeyCode = Keys.F10 Then
            xCode = "121"
        ElseIf e.KeyCode = Keys.F11 Then
            xCode = "122"
        ElseIf e.KeyCode = Keys.F12 Then
            xCode = "123"
        ElseIf e.KeyCode = Keys.F13 Then
            xCode = "124"
        ElseIf e.KeyCode = Keys.F14 Then
            xCode = "125"
        ElseIf e.KeyCode = Keys.F15 Then
            xCode = "126"
        ElseIf e.KeyCode = Keys.F16 Then
            xCode = "127"
        ElseIf e.KeyCode = Keys.F17 Then
            xCode = "128"
        ElseIf e.KeyCode = Keys.F18 Then
            xCode = "129"
        ElseIf e.KeyCode = Keys.F19 Then
            xCode = "130"
        ElseIf e.KeyCode = Keys.F2 Then
            xCode = "113"
        ElseIf e.KeyCode = Keys.F20 Then
            xCode = "131"
        ElseIf e.KeyCode = Keys.F21 Then
            xCode = "132"
        ElseIf e.KeyCode = Keys.F22 Then
            xCode = "133"
        ElseIf e.KeyCode = Keys.F23 Then
            xCode = "134"
        ElseIf e.KeyCode = Keys.F24 Then
            xCode = "135"
        ElseIf e.KeyCode = Keys.F3 Then
            xCode = "114"
        ElseIf e.KeyCode = Keys.F4 Then
            xCode = "115"
        ElseIf e.KeyCode = Keys.F5 Then
            xCode = "116"
        ElseIf e.KeyCode = Keys.F6 Then
            xCode = "117"
        ElseIf e.KeyCode = Keys.F7 Then
            xCode = "118"
        ElseIf e.KeyCode = Keys.F8 Then
            xCode = "119"
        ElseIf e.KeyCode = Keys.F9 Then
            xCode = "120"
        ElseIf e.KeyCode = Keys.FinalMode Then
            xCode = "24"
        ElseIf e.KeyCode = Keys.G Then
            xCode = "71"
        ElseIf e.KeyCode = Keys.H Then
            xCode = "72"
        ElseIf e.KeyCode = Keys.HangulMode Then
            ' HangulMode, HanguelMode and KanaMode share one value, so the first of these branches
            ' takes the key; all of them give "21".
            xCode = "21"
        ElseIf e.KeyCode = Keys.HanguelMode Then
            xCode = "21"
        ElseIf e.KeyCode = Keys.HanjaMode Then
            xCode = "25"
        ElseIf e.KeyCode = Keys.Help Then
            xCode = "47"
        ElseIf e.KeyCode = Keys.Home Then
            xCode = "36"
        ElseIf e.KeyCode = Keys.I Then
            xCode = "73"
        ElseIf e.KeyCode = Keys.IMEAccept Then
            xCode = "30"
        ElseIf e.KeyCode = Keys.IMEConvert Then
            xCode = "28"
        ElseIf e.KeyCode = Keys.IMEModeChange Then
            xCode = "31"
        ElseIf e.KeyCode = Keys.IMENonconvert Then
            xCode = "29"
        ElseIf e.KeyCode = Keys.Insert Then
            xCode = "45"
        ElseIf e.KeyCode = Keys.J Then
            xCode = "74"
        ElseIf e.KeyCode = Keys.JunjaMode Then
            xCode = "23"
        ElseIf e.KeyCode = Keys.K Then
            xCode = "75"
        ElseIf e.KeyCode = Keys.KanaMode Then
            xCode = "21"
        ElseIf e.KeyCode = Keys.KanjiMode Then
            xCode = "25"
        ElseIf e.KeyCode = Keys.KeyCode Then
            xCode = "65535"
        ElseIf e.KeyCode = Keys.L Then
            xCode = "76"
        ElseIf e.KeyCode = Keys.LaunchApplication1 Then
            xCode = "182"
        ElseIf e.KeyCode = Keys.LaunchApplication2 Then
            xCode = "183"
        ElseIf e.KeyCode = Keys.LaunchMail Then
            xCode = "180"
        ElseIf e.KeyCode = Keys.LButton Then
            xCode = "1"
        ElseIf e.KeyCode = Keys.LControlKey Then
            xCode = "162"
        ElseIf e.KeyCode = Keys.Left Then
            xCode = "37"
        ElseIf e.KeyCode = Keys.LineFeed Then
            xCode = "10"
        ElseIf e.KeyCode = Keys.LMenu Then
            xCode = "164"
        ElseIf e.KeyCode = Keys.LShiftKey Then
            xCode = "160"
        ElseIf e.KeyCode = Keys.LWin Then
            xCode = "91"
        ElseIf e.KeyCode = Keys.M Then
            xCode = "77"
        ElseIf e.KeyCode = Keys.MButton Then
            xCode = "4"
        ElseIf e.KeyCode = Keys.MediaNextTrack Then
            xCode = "176"
        ElseIf e.KeyCode = Keys.MediaPlayPause Then
            xCode = "179"
        ElseIf e.KeyCode = Keys.MediaPreviousTrack Then
            xCode = "177"
        ElseIf e.KeyCode = Keys.MediaStop Then
            xCode = "178"
        ElseIf e.KeyCode = Keys.Menu Then
            xCode = "18"
        ElseIf e.KeyCode = Keys.Modifiers Then
            xCode = "-65536"
        ElseIf e.KeyCode = Keys.Multiply Then
            xCode = "106"
        ElseIf e.KeyCode = Keys.N Then
            xCode = "78"
        ElseIf e.KeyCode = Keys.Next Then
            xCode = "34"
        ElseIf e.KeyCode = Keys.NoName Then
            xCode = "252"
        ElseIf e.KeyCode = Keys.None Then
            xCode = "0"
        ElseIf e.KeyCode = Keys.NumLock Then
            xCode = "144"
        ElseIf e.KeyCode = Keys.NumPad0 Then
            xCode = "96"
        ElseIf e.KeyCode = Keys.NumPad1 Then
            xCode = "97"
        ElseIf e.KeyCode = Keys.NumPad2 Then
            xCode = "98"
        ElseIf e.KeyCode = Keys.NumPad3 Then
            xCode = "99"
        ElseIf e.KeyCode = Keys.NumPad4 Then
            xCode = "100"
        ElseIf e.KeyCode = Keys.NumPad5 Then
            xCode = "101"
        ElseIf e.KeyCode = Keys.NumPad6 Then
            xCode = "102"
        ElseIf e.KeyCode = Keys.NumPad7 Then
            xCode = "103"
        ElseIf e.KeyCode = Keys.NumPad8 Then
            xCode = "104"
        ElseIf e.KeyCode = Keys.NumPad9 Then
            xCode = "105"
        ElseIf e.KeyCode = Keys.O Then
            xCode = "79"
        ElseIf e.KeyCode = Keys.OemSemicolon Then
            xCode = "186"
        ElseIf e.KeyCode = Keys.OemBackslash Then
            xCode = "226"
        ElseIf e.KeyCode = Keys.OemQuestion Then
            xCode = "191"
        ElseIf e.KeyCode = Keys.Oemtilde Then
            xCode = "192"
        ElseIf e.KeyCode = Keys.OemOpenBrackets Then
            xCode = "219"
        ElseIf e.KeyCode = Keys.OemPipe Then
            xCode = "220"
        ElseIf e.KeyCode = Keys.OemCloseBrackets Then
            xCode = "221"
        ElseIf e.KeyCode = Keys.OemQuotes Then
            xCode = "222"
        ElseIf e.KeyCode = Keys.Oem8 Then
            xCode = "223"
        ElseIf e.KeyCode = Keys.OemBackslash Then
            xCode = "226"
        ElseIf e.KeyCode = Keys.OemClear Then
            xCode = "254"
        ElseIf e.KeyCode = Keys.OemCloseBrackets Then
            xCode = "221"
        ElseIf e.KeyCode = Keys.Oemcomma Then
            xCode = "188"
        ElseIf e.KeyCode = Keys.OemMinus Then
            xCode = "189"
        ElseIf e.KeyCode = Keys.OemOpenBrackets Then
            xCode = "219"
        ElseIf e.KeyCode = Keys.OemPeriod Then
            xCode = "190"
        ElseIf e.KeyCode = Keys.OemPipe Then
            xCode = "220"
        ElseIf e.KeyCode = Keys.Oemplus Then
            xCode = "187"
        ElseIf e.KeyCode = Keys.OemQuestion Then
            xCode = "191"
        ElseIf e.KeyCode = Keys.OemQuotes Then
            xCode = "222"
        ElseIf e.KeyCode = Keys.OemSemicolon Then
            xCode = "186"
        ElseIf e.KeyCode = Keys.Oemtilde Then
            xCode = "192"
        ElseIf e.KeyCode = Keys.P Then
            xCode = "80"
        ElseIf e.KeyCode = Keys.Pa1 Then
            xCode = "253"
        ElseIf e.KeyCode = Keys.Packet Then
            xCode = "231"
        ElseIf e.KeyCode = Keys.PageDown Then
            xCode = "34"
        ElseIf e.KeyCode = Keys.PageUp Then
            xCode = "33"
        ElseIf e.KeyCode = Keys.Pause Then
            xCode = "19"
        ElseIf e.KeyCode = Keys.Play Then
            xCode = "250"
        ElseIf e.KeyCode = Keys.Print Then
            xCode = "42"
        ElseIf e.KeyCode = Keys.PrintScreen Then
            xCode = "44"
        ElseIf e.KeyCode = Keys.Prior Then
            xCode = "33"
        ElseIf e.KeyCode = Keys.ProcessKey Then
            xCode = "229"
        ElseIf e.KeyCode = Keys.Q Then
            xCode = "81"
        ElseIf e.KeyCode = Keys.R Then
            xCode = "82"
        ElseIf e.KeyCode = Keys.RButton Then
            xCode = "2"
        ElseIf e.KeyCode = Keys.RControlKey Then
            xCode = "163"
        ElseIf e.KeyCode = Keys.Return Then
            xCode = "13"
        ElseIf e.KeyCode = Keys.Right Then
            xCode = "39"
        ElseIf e.KeyCode = Keys.RMenu Then
            xCode = "165"
        ElseIf e.KeyCode = Keys.RShiftKey Then
            xCode = "161"
        ElseIf e.KeyCode = Keys.RWin Then
            xCode = "92"
        ElseIf e.KeyCode = Keys.S Then
            xCode = "83"
        ElseIf e.KeyCode = Keys.Scroll Then
            xCode = "145"
        ElseIf e.KeyCode = Keys.Select Then
            xCode = "41"
        ElseIf e.KeyCode = Keys.SelectMedia Then
            xCode = "181"
        ElseIf e.KeyCode = Keys.Separator Then
            xCode = "108"
        ElseIf e.KeyCode = Keys.Shift Then
            xCode = "65536"
        ElseIf e.KeyCode = Keys.ShiftKey Then
            xCode = "16"
        ElseIf e.KeyCode = Keys.Sleep Then
            xCode = "95"
        ElseIf e.KeyCode = Keys.Snapshot Then
            xCode = "44"
        ElseIf e.KeyCode = Keys.Space Then
            xCode = "32"
        ElseIf e.KeyCode = Keys.Subtract Then
            xCode = "109"
        ElseIf e.KeyCode = Keys.T Then
            xCode = "84"
        ElseIf e.KeyCode = Keys.Tab Then
            xCode = "9"
        ElseIf e.KeyCode = Keys.U Then
            xCode = "85"
        ElseIf e.KeyCode = Keys.Up Then
            xCode = "38"
        ElseIf e.KeyCode = Keys.V Then
            xCode = "86"
        ElseIf e.KeyCode = Keys.VolumeDown Then
            xCode = "174"
        ElseIf e.KeyCode = Keys.VolumeMute Then
            xCode = "173"
        ElseIf e.KeyCode = Keys.VolumeUp Then
            xCode = "175"
        ElseIf e.KeyCode = Keys.W Then
            xCode = "87"
        ElseIf e.KeyCode = Keys.X Then
            xCode = "88"
        ElseIf e.KeyCode = Keys.XButton1 Then
            xCode = "5"
        ElseIf e.KeyCode = Keys.XButton2 Then
            xCode = "6"
        ElseIf e.KeyCode = Keys.Y Then
            xCode = "89"
        ElseIf e.KeyCode = Keys.Z Then
            xCode = "90"
        ElseIf e.KeyCode = Keys.Zoom Then
            xCode = "251"
        Else
            xMatch = 0
        End If
        ' A key not covered by any branch shows the no-match message on Form1 and enables Form1's
        ' SearchTimer1. The output box is left unchanged in this case.
        If xMatch = 0 Then
            Form1.Label0.Text = "No match is found."
            Form1.Label0.Visible = True
            Form1.SearchTimer1.Enabled = True
        Else
            ' A match first stops SearchTimer1 and hides the label, so a no-match message left by
            ' an earlier key disappears as soon as a known key is pressed.
            Form1.SearchTimer1.Enabled = False
            Form1.Label0.Text = ""
            Form1.Label0.Visible = False
            ' A CRLF separator is added only when the box already has text, so the first code has
            ' no leading blank line. For example, pressing A and then B on an empty box gives
            ' "65", a line break, and "66".
            If Form1.OutBoxR1.Text = "" Then
                Form1.OutBoxR1.Text = xCode
            Else
                ' e.Handled is never set, so after the code is reported the key still goes on to
                ' the focused control on this form.
                Form1.OutBoxR1.Text = Form1.OutBoxR1.Text + vbCrLf + xCode
            End If
        End If
    End Sub
End Class
