Imports AskKeyPro

''' <summary>
''' Each test hands its whole body as a lambda to OnUI and begins with Setup, then opens one tool
''' from a button on Main and checks the text that the tool writes into Main.OutBoxR1.
''' </summary>
Public Class ToolTests

    <Fact>
    Public Sub AscGivesTheAsciiValuesOfTypedCharacters()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton2)
                 Dim tool As Form1a = Forms.Form1a
                 ' The reference list is filled with 240 rows as soon as the tool opens, and the
                 ' wrapper box starts as "Chr".
                 Assert.Equal(240, tool.ListView1A.Items.Count)
                 Assert.Equal("Chr", tool.WrapperBox1.Text)
                 ' With the box checked, each value is wrapped and followed by " for " and its
                 ' character, so "AB" gives "Chr(65) for A" and "Chr(66) for B", one per line.
                 tool.CheckBox1.Checked = True
                 tool.InBoxR1.Text = "AB"
                 Click(tool.OkayButton1)
                 Assert.Equal("Chr(65) for A" & vbNewLine & "Chr(66) for B", Main.OutBoxR1.Text)

                 ' The output is cleared so that the next assertion sees only the new lines.
                 Main.OutBoxR1.Text = ""
                 tool.CheckBox1.Checked = False
                 tool.WrapperBox1.Text = ""
                 tool.InBoxR1.Text = "a é"
                 Click(tool.OkayButton1)
                 ' With no wrapper and the box unchecked, each character gives a bare number. The
                 ' space gives 32 and "é" gives 233, so values above 127 are accepted.
                 Assert.Equal("97" & vbNewLine & "32" & vbNewLine & "233", Main.OutBoxR1.Text)
                 tool.Close()
                 ' Closing the tool resets Main's record of it to "0" and clears ToolOn.
                 Assert.Equal("0", Main.Form1aBox1.Text)
                 Assert.False(Main.ToolOn)
             End Sub)
    End Sub

    ''' <summary>A character that no table holds adds nothing and says so, in ASC and in HTML.</summary>
    <Fact>
    Public Sub UnknownCharacterShowsNoMatch()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton2)
                 Forms.Form1a.InBoxR1.Text = "☺"
                 Click(Forms.Form1a.OkayButton1)
                 ' A character with no table entry adds nothing to the output and shows the
                 ' message in Label0 instead.
                 Assert.Equal("", Main.OutBoxR1.Text)
                 Assert.True(Main.Label0.Visible)
                 Assert.Equal("No match is found.", Main.Label0.Text)
                 Forms.Form1a.Close()

                 ' Label0 is hidden first, so the later Visible check proves that the HTML tool
                 ' showed it again.
                 Main.Label0.Visible = False
                 Click(Main.ToolButton4)
                 Forms.Form1c.InBoxR1.Text = "€"
                 Click(Forms.Form1c.OkayButton1)
                 Assert.Equal("", Main.OutBoxR1.Text)
                 Assert.True(Main.Label0.Visible)
                 Forms.Form1c.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub ChrGivesTheCharactersOfAsciiValues()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton3)
                 ' ToolOn is already true while a tool window is open.
                 Assert.True(Main.ToolOn)
                 Dim tool As Form1b = Forms.Form1b
                 Assert.Equal(240, tool.ListView1B.Items.Count)
                 tool.WrapperBox1.Text = ""
                 tool.InBoxR1.Text = "65, 233"
                 Click(tool.OkayButton1)
                 Assert.Equal("A" & vbNewLine & "é", Main.OutBoxR1.Text)

                 ' New results are appended under the earlier lines rather than replacing them.
                 tool.CheckBox1.Checked = True
                 tool.WrapperBox1.Text = "Chr"
                 tool.InBoxR1.Text = "97"
                 Click(tool.OkayButton1)
                 ' In this tool the wrapped value follows " for ", which is the reverse of the ASC
                 ' order.
                 Assert.Equal("A" & vbNewLine & "é" & vbNewLine & "a for Chr(97)", Main.OutBoxR1.Text)

                 ' 999 is outside the table, so the message appears.
                 tool.InBoxR1.Text = "999"
                 Click(tool.OkayButton1)
                 Assert.Equal("No match is found.", Main.Label0.Text)
                 Assert.True(Main.Label0.Visible)
                 tool.Close()
                 Assert.Equal("0", Main.Form1bBox1.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub HtmlGivesTheNotationsOfCharacters()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton4)
                 Dim tool As Form1c = Forms.Form1c
                 tool.WrapperBox1.Text = ""
                 tool.InBoxR1.Text = "&<"
                 Click(tool.OkayButton1)
                 ' Each character becomes a decimal numeric reference, so "&" gives "&#38;".
                 Assert.Equal("&#38;" & vbNewLine & "&#60;", Main.OutBoxR1.Text)
                 tool.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub KeyAGivesTheAsciiValueOfAKeyPress()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton5)
                 Dim tool As Form1d = Forms.Form1d
                 tool.WrapperBox1.Text = ""
                 ' Key presses are raised directly on the form. Keys.A gives 65 and the top-row 1
                 ' gives 49.
                 Raise(tool, "OnKeyDown", New KeyEventArgs(Keys.A))
                 Raise(tool, "OnKeyDown", New KeyEventArgs(Keys.D1))
                 Assert.Equal("65" & vbNewLine & "49", Main.OutBoxR1.Text)
                 Raise(tool, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                 ' A Space press on the close button is recorded as 32, and the window stays open.
                 Press(tool.CloseButton1, Keys.Space)
                 Assert.Equal("65" & vbNewLine & "49" & vbNewLine & "32", Main.OutBoxR1.Text)
                 Assert.True(tool.Visible)
                 tool.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub KeyWGivesTheWindowsKeyCodeOfAKeyPress()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton6)
                 Dim tool As Form1e = Forms.Form1e
                 Raise(tool, "OnKeyDown", New KeyEventArgs(Keys.F1))
                 Raise(tool, "OnKeyDown", New KeyEventArgs(Keys.HanguelMode))
                 ' This tool writes the key-code value itself. F1 gives 112 and HanguelMode gives
                 ' 21.
                 Assert.Equal("112" & vbNewLine & "21", Main.OutBoxR1.Text)
                 tool.Close()
                 Assert.Equal("0", Main.Form1eBox1.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Sym1GivesTheSymbolOfAHexUnicodeValue()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton7)
                 Dim tool As Form1f = Forms.Form1f
                 tool.InBoxR1.Text = "263A"
                 ' Hex 263A gives the plain symbol. With the box checked, the hex input is
                 ' appended after " for ".
                 Click(tool.OkayButton1)
                 tool.CheckBox1.Checked = True
                 tool.InBoxR1.Text = "2665"
                 Click(tool.OkayButton1)
                 Assert.Equal("☺" & vbNewLine & "♥ for 2665", Main.OutBoxR1.Text)
                 tool.InBoxR1.Text = "zzzz"
                 ' Input that is not valid hex shows the message and leaves the earlier output
                 ' unchanged.
                 Click(tool.OkayButton1)
                 Assert.True(Main.Label0.Visible)
                 Assert.Equal("☺" & vbNewLine & "♥ for 2665", Main.OutBoxR1.Text)
                 tool.Close()
             End Sub)
    End Sub

    ''' <summary>Window > Slide To Right and Slide Back To Left move the open tool window.</summary>
    <Fact>
    Public Sub WindowMenuSlidesTheOpenTool()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton4)
                 Dim tool As Form1c = Forms.Form1c
                 ' The opening position is kept so both slides can be measured against it.
                 Dim centred As Integer = tool.Left
                 Pump(300)
                 ' Slide Back To Left stays disabled until the window has been slid right.
                 Assert.False(Main.ShiftLeftToolStripMenuItem.Enabled)
                 Click(Main.ShiftRightToolStripMenuItem)
                 ' Sliding right moves the tool exactly 300 pixels and sets ShiftBox1 to "1".
                 Assert.Equal(centred + 300, tool.Left)
                 Assert.Equal("1", Main.ShiftBox1.Text)
                 Pump(300)
                 Click(Main.ShiftLeftToolStripMenuItem)
                 ' Sliding back returns the tool to its exact starting position and sets ShiftBox1
                 ' to "0".
                 Assert.Equal(centred, tool.Left)
                 Assert.Equal("0", Main.ShiftBox1.Text)
                 tool.Close()
             End Sub)
    End Sub

End Class
