Imports AskKeyPro

''' <summary>
''' Drives the main window on the forms' thread: each test starts from Setup's first-run state, sets
''' controls or raises clicks, then reads the output box's text, selection font and colour, or the
''' About dialog's labels. Form1 is the same default instance in every test, so tests that change
''' styling put it back at the end.
''' </summary>
Public Class MainWindowTests

    ''' <summary>Size list and box, B, I, U, S, colour, Default and Clear style the output.</summary>
    <Fact>
    Public Sub OutputStyling()
        OnUI(Sub()
                 Setup()
                 Main.OutBoxR1.Text = "Ab" & vbNewLine & "Cd"
                 Main.TSizeBox1.Text = "20"
                 Main.CheckBoxB1.Checked = True
                 Main.CheckBoxU1.Checked = True
                 ' Reading SelectionFont over one character shows what the size box and check
                 ' boxes did to text already in the box.
                 Main.OutBoxR1.SelectionStart = 0
                 Main.OutBoxR1.SelectionLength = 1
                 Assert.Equal(20.0F, Main.OutBoxR1.SelectionFont.Size)
                 Assert.Equal(FontStyle.Bold Or FontStyle.Underline, Main.OutBoxR1.SelectionFont.Style)

                 ' Picking the first list entry copies its text into the size box.
                 Main.ComboBox1.SelectedIndex = 0
                 Assert.Equal(Main.ComboBox1.Text, Main.TSizeBox1.Text)
                 Main.ColorButton1.BackColor = Color.Red
                 Main.CheckBoxB1.Checked = False
                 ' SelectAll spans both lines, so a single red result means every character took
                 ' the colour.
                 Main.OutBoxR1.SelectAll()
                 Assert.Equal(Color.Red.ToArgb(), Main.OutBoxR1.SelectionColor.ToArgb())
                 Assert.Equal(FontStyle.Underline, Main.OutBoxR1.SelectionFont.Style)

                 Click(Main.DefaultButton1)
                 Main.OutBoxR1.SelectAll()
                 ' Default resets to size 14, regular style and black, whatever was set before.
                 Assert.Equal(14.0F, Main.OutBoxR1.SelectionFont.Size)
                 Assert.Equal(FontStyle.Regular, Main.OutBoxR1.SelectionFont.Style)
                 Assert.Equal(Color.Black.ToArgb(), Main.OutBoxR1.SelectionColor.ToArgb())

                 Click(Main.ClearButton1)
                 Assert.Equal("", Main.OutBoxR1.Text)
                 ' This restores the check box and colour so the shared Form1 starts unstyled for
                 ' other tests.
                 Main.CheckBoxU1.Checked = False
                 Main.ColorButton1.BackColor = Color.Black
             End Sub)
    End Sub

    <Fact>
    Public Sub SizeTextThatIsNotANumberClearsTheOutput()
        OnUI(Sub()
                 Setup()
                 Main.OutBoxR1.Text = "Ab"
                 ' Text that is not a number empties the output box at once.
                 Main.TSizeBox1.Text = "big"
                 Assert.Equal("", Main.OutBoxR1.Text)
                 Main.OutBoxR1.Text = "Ab"
                 ' The timer answers the dialog the colour button opens; after OK, the bad size
                 ' clears the output again.
                 AnswerDialog("OK")
                 Click(Main.ColorButton1)
                 Assert.Equal("", Main.OutBoxR1.Text)
                 Main.TSizeBox1.Text = "14"
             End Sub)
    End Sub

    ''' <summary>Edit > Select All acts on the focused box; the timer keeps Redo's state in step.</summary>
    <Fact>
    Public Sub EditMenuActsOnTheFocusedBox()
        OnUI(Sub()
                 Setup()
                 Main.OutBoxR1.Text = "hello"
                 Main.ActiveControl = Main.OutBoxR1
                 ' Pumping for 300 ms lets the form's timer run before the menu items' states are
                 ' read.
                 Pump(300)
                 Assert.True(Main.SelectAllToolStripMenuItem.Enabled)
                 Assert.False(Main.RedoToolStripMenuItem.Enabled)
                 Click(Main.SelectAllToolStripMenuItem)
                 Assert.Equal(5, Main.OutBoxR1.SelectionLength)
             End Sub)
    End Sub

    ''' <summary>Help > About shows the title, version, copyright and description; OK closes it.</summary>
    <Fact>
    Public Sub AboutShowsTheProgramsDetails()
        OnUI(Sub()
                 Setup()
                 Dim seen As New List(Of String)
                 ' The About box is modal, so the click below returns only after this callback has
                 ' read the four labels and pressed OK.
                 AnswerDialog("OK", Sub(about)
                                        Dim shown As Startup1 = CType(about, Startup1)
                                        seen.AddRange({shown.LabelTitle.Text, shown.LabelVersion.Text, shown.LabelCopyright.Text, shown.DescriptionBox1.Text})
                                    End Sub)
                 Click(Main.AboutMyAppToolStripMenuItem)
                 ' Four entries show that the callback ran exactly once.
                 Assert.Equal(4, seen.Count)
                 Assert.Equal("AskKey Pro", seen(0))
                 Assert.Contains("2.0.0b", seen(1))
                 Assert.Contains("2011 © BelteZo", seen(2))
                 Assert.Equal(Main.AppDescription, seen(3))
             End Sub)
    End Sub

End Class
