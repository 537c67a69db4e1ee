Option Explicit On
Option Strict On
Public Class Form1e
    ''' <summary>
    ''' Window class style bit for a drop shadow. It is read only when the window handle is created,
    ''' through CreateParams.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000
    ''' <summary>
    ''' CreateParams is queried when the handle is created, so a change to DropShadowSupported
    ''' affects only windows created after that point.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As _
    System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            If DropShadowSupported Then
                cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            End If
            Return cp
        End Get
    End Property
    Public Shared ReadOnly Property DropShadowSupported() As Boolean
        Get
            Return IsWindowsXPOrAbove
        End Get
    End Property
    ''' <summary>
    ''' Returns False for any non-NT platform and for NT versions below 5.1, for example 5.0.
    ''' Version 5.1 itself and anything newer return True.
    ''' </summary>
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
    ''' TopMost keeps the popup above the main window. KeyPreview is required so Form1e_KeyDown2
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
        ' The fade-in timer is turned off before the fade-out loop so that nothing raises Opacity
        ' again.
        Me.TimerO.Enabled = False
        ' Fades out in ten synchronous steps, from I = 100 down to 10, which gives Opacity 1.0,
        ' 0.9 and so on down to 0.1. With 5 ms of sleep per step this blocks the UI thread for at
        ' least 50 ms. Refresh is needed because Sleep stops the message loop, so no repaint would
        ' happen otherwise.
        For I As Integer = 100 To 10 Step -10
            Me.Opacity = I / 100
            Me.Refresh()
            Threading.Thread.Sleep(5)
        Next
    End Sub
    ''' <summary>
    ''' TimerO is enabled at design time with a 50 ms interval. Each tick adds 0.25, so a fade
    ''' starting from 0 reaches full opacity in four ticks, about 200 ms. Form clamps Opacity to
    ''' 1.0, so the &gt;= 1 test ends the timer.
    ''' </summary>
    Private Sub TimerO_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerO.Tick
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1 Then Me.TimerO.Enabled = False
    End Sub
    ''' <summary>
    ''' Each edit command acts only when ActiveControl is a RichTextBox. In every other case the
    ''' click does nothing.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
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
    ''' EditTimer1 polls with the default 100 ms interval and sets the context menu items to match
    ''' the active control. When a TextBox is active, the first branch is empty, so every item keeps
    ''' whatever state it was last given.
    ''' </summary>
    Private Sub EditTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditTimer1.Tick
        If TypeOf ActiveControl Is TextBox Then
        ElseIf TypeOf ActiveControl Is RichTextBox Then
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
            If CType(ActiveControl, RichTextBox).CanSelect Then
                Me.SelectAllToolStripMenuItem1.Enabled = True
            Else
                Me.SelectAllToolStripMenuItem1.Enabled = False
            End If
            ' For a RichTextBox, Cut, Copy and Paste are enabled whether or not there is a
            ' selection or clipboard content. Only Undo, Redo and Select All follow the control's
            ' state.
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True
        Else
            Me.UndoToolStripMenuItem1.Enabled = False
            Me.RedoToolStripMenuItem1.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            Me.SelectAllToolStripMenuItem1.Enabled = False
        End If
    End Sub
    Private Sub CloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton1.Click
        Me.Close()
    End Sub
    Private Sub OkayTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkayTimer1.Tick
    End Sub
    Private Sub OkayButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Label2 and WrapperBox1 are always shown or hidden together, following CheckBox1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked = True Then
            Me.Label2.Visible = True
            Me.WrapperBox1.Visible = True
        Else
            Me.Label2.Visible = False
            Me.WrapperBox1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' With KeyPreview on, this handler sees every key before the focused control does. It maps
    ''' e.KeyCode to its numeric Keys value written as decimal text, for example Keys.A gives "65"
    ''' and Keys.F1 gives "112". The first matching branch wins.
    ''' </summary>
    Private Sub Form1e_KeyDown2(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Itest stays 1 when a branch matches and becomes 0 only in the final Else. It is the only
        ' flag that separates a match from no match.
        Dim Itest As Integer = 1
        Dim IStr As String = ""
        ' Several Keys names share one value, such as Enter and Return, Prior and PageUp, Next and
        ' PageDown, Capital and CapsLock, or KanaMode, HangulMode and Hangul. Each alias branch
        ' yields the same string, so reordering them does not change the output.
        If e.KeyCode = Keys.A Then
            IStr = "65"
        ElseIf e.KeyCode = Keys.Add Then
            IStr = "107"
        ElseIf e.KeyCode = Keys.Alt Then
            IStr = "262144"
        ElseIf e.KeyCode = Keys.Apps Then
            IStr = "93"
        ElseIf e.KeyCode = Keys.Attn Then
            IStr = "246"
        ElseIf e.KeyCode = Keys.B Then
            IStr = "66"
        ElseIf e.KeyCode = Keys.Back Then
            IStr = "8"
        ElseIf e.KeyCode = Keys.BrowserBack Then
            IStr = "166"
        ElseIf e.KeyCode = Keys.BrowserFavorites Then
            IStr = "171"
        ElseIf e.KeyCode = Keys.BrowserForward Then
            IStr = "167"
        ElseIf e.KeyCode = Keys.BrowserHome Then
            IStr = "172"
        ElseIf e.KeyCode = Keys.BrowserRefresh Then
            IStr = "168"
        ElseIf e.KeyCode = Keys.BrowserSearch Then
            IStr = "170"
        ElseIf e.KeyCode = Keys.BrowserStop Then
            IStr = "169"
        ElseIf e.KeyCode = Keys.C Then
            IStr = "67"
        ElseIf e.KeyCode = Keys.Cancel Then
            IStr = "3"
        ElseIf e.KeyCode = Keys.Capital Then
            IStr = "20"
        ElseIf e.KeyCode = Keys.CapsLock Then
            IStr = "20"
        ElseIf e.KeyCode = Keys.Clear Then
            IStr = "12"
        ElseIf e.KeyCode = Keys.Control Then
            IStr = "131072"
        ElseIf e.KeyCode = Keys.ControlKey Then
            IStr = "17"
        ElseIf e.KeyCode = Keys.Crsel Then
            IStr = "247"
        ElseIf e.KeyCode = Keys.D Then
            IStr = "68"
        ElseIf e.KeyCode = Keys.D0 Then
            IStr = "48"
        ElseIf e.KeyCode = Keys.D1 Then
            IStr = "49"
        ElseIf e.KeyCode = Keys.D2 Then
            IStr = "50"
        ElseIf e.KeyCode = Keys.D3 Then
            IStr = "51"
        ElseIf e.KeyCode = Keys.D4 Then
            IStr = "52"
        ElseIf e.KeyCode = Keys.D5 Then
            IStr = "53"
        ElseIf e.KeyCode = Keys.D6 Then
            IStr = "54"
        ElseIf e.KeyCode = Keys.D7 Then
            IStr = "55"
        ElseIf e.KeyCode = Keys.D8 Then
            IStr = "56"
        ElseIf e.KeyCode = Keys.D9 Then
            IStr = "57"
        ElseIf e.KeyCode = Keys.Decimal Then
            IStr = "110"
        ElseIf e.KeyCode = Keys.Delete Then
            IStr = "46"
        ElseIf e.KeyCode = Keys.Divide Then
            IStr = "111"
        ElseIf e.KeyCode = Keys.Down Then
            IStr = "40"
        ElseIf e.KeyCode = Keys.E Then
            IStr = "69"
        ElseIf e.KeyCode = Keys.End Then
            IStr = "35"
        ElseIf e.KeyCode = Keys.Enter Then
            IStr = "13"
        ElseIf e.KeyCode = Keys.EraseEof Then
            IStr = "249"
        ElseIf e.KeyCode = Keys.Escape Then
            IStr = "27"
        ElseIf e.KeyCode = Keys.Execute Then
            IStr = "43"
        ElseIf e.KeyCode = Keys.Exsel Then
            IStr = "248"
        ElseIf e.KeyCode = Keys.F Then
            IStr = "70"
        ElseIf e.KeyCode = Keys.F1 Then
            IStr = "112"
        ElseIf e.KeyCode = Keys.F10 Then
            IStr = "121"
        ElseIf e.KeyCode = Keys.F11 Then
            IStr = "122"
        ElseIf e.KeyCode = Keys.F12 Then
            IStr = "123"
        ElseIf e.KeyCode = Keys.F13 Then
            IStr = "124"
        ElseIf e.KeyCode = Keys.F14 Then
            IStr = "125"
        ElseIf e.KeyCode = Keys.F15 Then
            IStr = "126"
        ElseIf e.KeyCode = Keys.F16 Then
            IStr = "127"
        ElseIf e.KeyCode = Keys.F17 Then
            IStr = "128"
        ElseIf e.KeyCode = Keys.F18 Then
            IStr = "129"
        ElseIf e.KeyCode = Keys.F19 Then
            IStr = "130"
        ElseIf e.KeyCode = Keys.F2 Then
            IStr = "113"
        ElseIf e.KeyCode = Keys.F20 Then
            IStr = "131"
        ElseIf e.KeyCode = Keys.F21 Then
            IStr = "132"
        ElseIf e.KeyCode = Keys.F22 Then
            IStr = "133"
        ElseIf e.KeyCode = Keys.F23 Then
            IStr = "134"
        ElseIf e.KeyCode = Keys.F24 Then
            IStr = "135"
        ElseIf e.KeyCode = Keys.F3 Then
            IStr = "114"
        ElseIf e.KeyCode = Keys.F4 Then
            IStr = "115"
        ElseIf e.KeyCode = Keys.F5 Then
            IStr = "116"
        ElseIf e.KeyCode = Keys.F6 Then
            IStr = "117"
        ElseIf e.KeyCode = Keys.F7 Then
            IStr = "118"
        ElseIf e.KeyCode = Keys.F8 Then
            IStr = "119"
        ElseIf e.KeyCode = Keys.F9 Then
            IStr = "120"
        ElseIf e.KeyCode = Keys.FinalMode Then
            IStr = "24"
        ElseIf e.KeyCode = Keys.G Then
            IStr = "71"
        ElseIf e.KeyCode = Keys.H Then
            IStr = "72"
        ElseIf e.KeyCode = Keys.HangulMode Then
            IStr = "21"
        ElseIf e.KeyCode = Keys.HanguelMode Then
            IStr = "21"
        ElseIf e.KeyCode = Keys.HanjaMode Then
            IStr = "25"
        ElseIf e.KeyCode = Keys.Help Then
            IStr = "47"
        ElseIf e.KeyCode = Keys.Home Then
            IStr = "36"
        ElseIf e.KeyCode = Keys.I Then
            IStr = "73"
        ElseIf e.KeyCode = Keys.IMEAccept Then
            IStr = "30"
        ElseIf e.KeyCode = Keys.IMEConvert Then
            IStr = "28"
        ElseIf e.KeyCode = Keys.IMEModeChange Then
            IStr = "31"
        ElseIf e.KeyCode = Keys.IMENonconvert Then
            IStr = "29"
        ElseIf e.KeyCode = Keys.Insert Then
            IStr = "45"
        ElseIf e.KeyCode = Keys.J Then
            IStr = "74"
        ElseIf e.KeyCode = Keys.JunjaMode Then
            IStr = "23"
        ElseIf e.KeyCode = Keys.K Then
            IStr = "75"
        ElseIf e.KeyCode = Keys.KanaMode Then
            IStr = "21"
        ElseIf e.KeyCode = Keys.KanjiMode Then
            IStr = "25"
        ElseIf e.KeyCode = Keys.KeyCode Then
            IStr = "65535"
        ElseIf e.KeyCode = Keys.L Then
            IStr = "76"
        ElseIf e.KeyCode = Keys.LaunchApplication1 Then
            IStr = "182"
        ElseIf e.KeyCode = Keys.LaunchApplication2 Then
            IStr = "183"
        ElseIf e.KeyCode = Keys.LaunchMail Then
            IStr = "180"
        ElseIf e.KeyCode = Keys.LButton Then
            IStr = "1"
        ElseIf e.KeyCode = Keys.LControlKey Then
            IStr = "162"
        ElseIf e.KeyCode = Keys.Left Then
            IStr = "37"
        ElseIf e.KeyCode = Keys.LineFeed Then
            IStr = "10"
        ElseIf e.KeyCode = Keys.LMenu Then
            IStr = "164"
        ElseIf e.KeyCode = Keys.LShiftKey Then
            IStr = "160"
        ElseIf e.KeyCode = Keys.LWin Then
            IStr = "91"
        ElseIf e.KeyCode = Keys.M Then
            IStr = "77"
        ElseIf e.KeyCode = Keys.MButton Then
            IStr = "4"
        ElseIf e.KeyCode = Keys.MediaNextTrack Then
            IStr = "176"
        ElseIf e.KeyCode = Keys.MediaPlayPause Then
            IStr = "179"
        ElseIf e.KeyCode = Keys.MediaPreviousTrack Then
            IStr = "177"
        ElseIf e.KeyCode = Keys.MediaStop Then
            IStr = "178"
        ElseIf e.KeyCode = Keys.Menu Then
            IStr = "18"
        ElseIf e.KeyCode = Keys.Modifiers Then
            IStr = "-65536"
        ElseIf e.KeyCode = Keys.Multiply Then
            IStr = "106"
        ElseIf e.KeyCode = Keys.N Then
            IStr = "78"
        ElseIf e.KeyCode = Keys.Next Then
            IStr = "34"
        ElseIf e.KeyCode = Keys.NoName Then
            IStr = "252"
        ElseIf e.KeyCode = Keys.None Then
            IStr = "0"
        ElseIf e.KeyCode = Keys.NumLock Then
            IStr = "144"
        ElseIf e.KeyCode = Keys.NumPad0 Then
            IStr = "96"
        ElseIf e.KeyCode = Keys.NumPad1 Then
            IStr = "97"
        ElseIf e.KeyCode = Keys.NumPad2 Then
            IStr = "98"
        ElseIf e.KeyCode = Keys.NumPad3 Then
            IStr = "99"
        ElseIf e.KeyCode = Keys.NumPad4 Then
            IStr = "100"
        ElseIf e.KeyCode = Keys.NumPad5 Then
            IStr = "101"
        ElseIf e.KeyCode = Keys.NumPad6 Then
            IStr = "102"
        ElseIf e.KeyCode = Keys.NumPad7 Then
            IStr = "103"
        ElseIf e.KeyCode = Keys.NumPad8 Then
            IStr = "104"
        ElseIf e.KeyCode = Keys.NumPad9 Then
            IStr = "105"
        ElseIf e.KeyCode = Keys.O Then
            IStr = "79"
        ElseIf e.KeyCode = Keys.OemSemicolon Then
            IStr = "186"
        ElseIf e.KeyCode = Keys.OemBackslash Then
            IStr = "226"
        ElseIf e.KeyCode = Keys.OemQuestion Then
            IStr = "191"
        ElseIf e.KeyCode = Keys.Oemtilde Then
            IStr = "192"
        ElseIf e.KeyCode = Keys.OemOpenBrackets Then
            IStr = "219"
        ElseIf e.KeyCode = Keys.OemPipe Then
            IStr = "220"
        ElseIf e.KeyCode = Keys.OemCloseBrackets Then
            IStr = "221"
        ElseIf e.KeyCode = Keys.OemQuotes Then
            IStr = "222"
        ElseIf e.KeyCode = Keys.Oem8 Then
            IStr = "223"
        ElseIf e.KeyCode = Keys.OemBackslash Then
            IStr = "226"
        ElseIf e.KeyCode = Keys.OemClear Then
            IStr = "254"
        ElseIf e.KeyCode = Keys.OemCloseBrackets Then
            IStr = "221"
        ElseIf e.KeyCode = Keys.Oemcomma Then
            IStr = "188"
        ElseIf e.KeyCode = Keys.OemMinus Then
            IStr = "189"
        ElseIf e.KeyCode = Keys.OemOpenBrackets Then
            IStr = "219"
        ElseIf e.KeyCode = Keys.OemPeriod Then
            IStr = "190"
        ElseIf e.KeyCode = Keys.OemPipe Then
            IStr = "220"
        ElseIf e.KeyCode = Keys.Oemplus Then
            IStr = "187"
        ElseIf e.KeyCode = Keys.OemQuestion Then
            IStr = "191"
        ElseIf e.KeyCode = Keys.OemQuotes Then
            IStr = "222"
        ElseIf e.KeyCode = Keys.OemSemicolon Then
            IStr = "186"
        ElseIf e.KeyCode = Keys.Oemtilde Then
            IStr = "192"
        ElseIf e.KeyCode = Keys.P Then
            IStr = "80"
        ElseIf e.KeyCode = Keys.Pa1 Then
            IStr = "253"
        ElseIf e.KeyCode = Keys.Packet Then
            IStr = "231"
        ElseIf e.KeyCode = Keys.PageDown Then
            IStr = "34"
        ElseIf e.KeyCode = Keys.PageUp Then
            IStr = "33"
        ElseIf e.KeyCode = Keys.Pause Then
            IStr = "19"
        ElseIf e.KeyCode = Keys.Play Then
            IStr = "250"
        ElseIf e.KeyCode = Keys.Print Then
            IStr = "42"
        ElseIf e.KeyCode = Keys.PrintScreen Then
            IStr = "44"
        ElseIf e.KeyCode = Keys.Prior Then
            IStr = "33"
        ElseIf e.KeyCode = Keys.ProcessKey Then
            IStr = "229"
        ElseIf e.KeyCode = Keys.Q Then
            IStr = "81"
        ElseIf e.KeyCode = Keys.R Then
            IStr = "82"
        ElseIf e.KeyCode = Keys.RButton Then
            IStr = "2"
        ElseIf e.KeyCode = Keys.RControlKey Then
            IStr = "163"
        ElseIf e.KeyCode = Keys.Return Then
            IStr = "13"
        ElseIf e.KeyCode = Keys.Right Then
            IStr = "39"
        ElseIf e.KeyCode = Keys.RMenu Then
            IStr = "165"
        ElseIf e.KeyCode = Keys.RShiftKey Then
            IStr = "161"
        ElseIf e.KeyCode = Keys.RWin Then
            IStr = "92"
        ElseIf e.KeyCode = Keys.S Then
            IStr = "83"
        ElseIf e.KeyCode = Keys.Scroll Then
            IStr = "145"
        ElseIf e.KeyCode = Keys.Select Then
            IStr = "41"
        ElseIf e.KeyCode = Keys.SelectMedia Then
            IStr = "181"
        ElseIf e.KeyCode = Keys.Separator Then
            IStr = "108"
        ElseIf e.KeyCode = Keys.Shift Then
            IStr = "65536"
        ElseIf e.KeyCode = Keys.ShiftKey Then
            IStr = "16"
        ElseIf e.KeyCode = Keys.Sleep Then
            IStr = "95"
        ElseIf e.KeyCode = Keys.Snapshot Then
            IStr = "44"
        ElseIf e.KeyCode = Keys.Space Then
            IStr = "32"
        ElseIf e.KeyCode = Keys.Subtract Then
            IStr = "109"
        ElseIf e.KeyCode = Keys.T Then
            IStr = "84"
        ElseIf e.KeyCode = Keys.Tab Then
            IStr = "9"
        ElseIf e.KeyCode = Keys.U Then
            IStr = "85"
        ElseIf e.KeyCode = Keys.Up Then
            IStr = "38"
        ElseIf e.KeyCode = Keys.V Then
            IStr = "86"
        ElseIf e.KeyCode = Keys.VolumeDown Then
            IStr = "174"
        ElseIf e.KeyCode = Keys.VolumeMute Then
            IStr = "173"
        ElseIf e.KeyCode = Keys.VolumeUp Then
            IStr = "175"
        ElseIf e.KeyCode = Keys.W Then
            IStr = "87"
        ElseIf e.KeyCode = Keys.X Then
            IStr = "88"
        ElseIf e.KeyCode = Keys.XButton1 Then
            IStr = "5"
        ElseIf e.KeyCode = Keys.XButton2 Then
            IStr = "6"
        ElseIf e.KeyCode = Keys.Y Then
            IStr = "89"
        ElseIf e.KeyCode = Keys.Z Then
            IStr = "90"
        ElseIf e.KeyCode = Keys.Zoom Then
            IStr = "251"
        Else
            Itest = 0
        End If
        ' An unmatched key leaves the output box untouched. It only shows the notice on
        ' Form1.Label0 and enables Form1.SearchTimer1. A match reverses both steps before
        ' appending.
        If Itest = 0 Then
            Form1.Label0.Text = "No match is found."
            Form1.Label0.Visible = True
            Form1.SearchTimer1.Enabled = True
        Else
            Form1.SearchTimer1.Enabled = False
            Form1.Label0.Text = ""
            Form1.Label0.Visible = False
            ' The first code is written without a leading line break, and every later one goes on
            ' its own CRLF-separated line. For example, "65" followed by a press of B becomes "65"
            ' + vbCrLf + "66".
            If Form1.OutBoxR1.Text = "" Then
                Form1.OutBoxR1.Text = IStr
            Else
                ' The whole Text is reassigned on each key, so the output box's contents are
                ' rebuilt every time.
                Form1.OutBoxR1.Text = Form1.OutBoxR1.Text + vbCrLf + IStr
            End If
        End If
    End Sub
End Class
