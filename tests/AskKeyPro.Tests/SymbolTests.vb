Imports System.Drawing.Imaging
Imports AskKeyPro

''' <summary>
''' Exercises the symbol windows opened from Form1: the Form1g picker with its categories, the Form3
''' inspector with its Form4 canvas, and the Form5 symbols window. Each test opens a window through
''' Form1's own button or menu and picks rows in its list. It then checks what reaches Form1's
''' output box, the settings file, the drawn bitmap or the exported files. Codes reads each row's
''' code column, and Drawn finds the pixels of a red symbol. Closing the picker or inspector writes
''' state back to Form1, which the tests then check.
''' </summary>
Public Class SymbolTests

    Private Shared Function Codes(list As ListView) As List(Of String)
        ' SubItems(1) is the second column, the code such as "2190"; the row's own text is the
        ' symbol.
        Return list.Items.Cast(Of ListViewItem)().Select(Function(row) row.SubItems(1).Text).ToList()
    End Function

    ''' <summary>Pick a category, pick a symbol: preview, code, name (each row's own); Insert; the category is remembered.</summary>
    <Fact>
    Public Sub Sym2InsertsAPickedSymbolAndRemembersTheCategory()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton8)
                 Dim picker As Form1g = Forms.Form1g
                 Dim rows As New Dictionary(Of String, String)
                 ' Rows from categories 1, 5 and 8 go into one dictionary keyed by symbol, so a
                 ' symbol found in more than one keeps the row seen last.
                 For Each index As Integer In {1, 5, 8}
                     picker.ComboBox1.SelectedIndex = index
                     For Each row As ListViewItem In picker.ListViewG1.Items
                         rows(row.Text) = row.SubItems(1).Text & " " & row.SubItems(2).Text
                     Next
                 Next
                 ' Each value joins the code and name from the same row, so a column shifted by
                 ' one row fails here.
                 Assert.Equal("21C1 RIGHTWARDS HARPOON WITH BARB DOWNWARDS", rows("⇁"))
                 Assert.Equal("2797 HEAVY DIVISION SIGN", rows("➗"))
                 Assert.Equal("03F5 GREEK LUNATE EPSILON SYMBOL", rows("ϵ"))
                 Assert.Equal("03F6 GREEK REVERSED LUNATE EPSILON SYMBOL", rows("϶"))
                 picker.ComboBox1.SelectedIndex = 1
                 Assert.Equal("2190", picker.ListViewG1.Items(0).SubItems(1).Text)
                 ' Selecting a row fills the code box, the name box and the preview image.
                 picker.ListViewG1.Items(0).Selected = True
                 Assert.Equal("2190", picker.UniBox1.Text)
                 Assert.NotEqual("", picker.LabelBox1.Text)
                 Assert.NotNull(picker.PictureBox1.Image)
                 ' With CheckBox1 on, Insert writes the symbol, " for " and its code; with it off,
                 ' Insert writes the symbol alone. Each insert starts on a new line.
                 picker.CheckBox1.Checked = True
                 Click(picker.InsertButton1)
                 picker.ListViewG1.Items(1).Selected = True
                 picker.CheckBox1.Checked = False
                 Click(picker.InsertButton1)
                 Assert.Equal("← for 2190" & vbNewLine & "↑", Main.OutBoxR1.Text)
                 ' Switching away and back reloads the list with nothing selected, which disables
                 ' Insert and Print.
                 picker.ComboBox1.SelectedIndex = 2
                 picker.ComboBox1.SelectedIndex = 1
                 Assert.False(picker.InsertButton1.Enabled)
                 Assert.False(picker.PrintButton1.Enabled)

                 picker.Close()
                 ' Closing stores the category index in IndexGBox1, and the next opening selects
                 ' it again.
                 Assert.Equal("1", Main.IndexGBox1.Text)
                 Click(Main.ToolButton8)
                 Assert.Equal(1, Forms.Form1g.ComboBox1.SelectedIndex)
                 Assert.Equal("2190", Forms.Form1g.ListViewG1.Items(0).SubItems(1).Text)
                 Forms.Form1g.Close()
             End Sub)
    End Sub

    ''' <summary>Each of the five joined categories shows exactly its own table's rows.</summary>
    <Fact>
    Public Sub Sym2ShowsTheFiveJoinedTables()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton8)
                 Dim picker As Form1g = Forms.Form1g
                 ' The loop compares what combo index 19 + i shows with what loader i fills, so
                 ' index 19 matches xControlSymbols and index 23 matches xMisSymArrows.
                 Dim tables As Action() = {AddressOf picker.xControlSymbols, AddressOf picker.xMathOpSupp1, AddressOf picker.xMathOpSupp2, AddressOf picker.xMisSymbols2, AddressOf picker.xMisSymArrows}
                 Assert.Equal(24, picker.ComboBox1.Items.Count)
                 For i As Integer = 0 To 4
                     picker.ComboBox1.SelectedIndex = 19 + i
                     Dim shown As List(Of String) = Codes(picker.ListViewG1)
                     ' Clearing first means the comparison sees only the loader's rows, not those
                     ' left from the category.
                     picker.ListViewG1.Items.Clear()
                     tables(i).Invoke()
                     Assert.NotEmpty(shown)
                     Assert.Equal(Codes(picker.ListViewG1), shown)
                 Next

                 picker.ComboBox1.SelectedIndex = 19
                 picker.ListViewG1.Items(0).Selected = True
                 Click(picker.InsertButton1)
                 ' The first row of category 19 inserts the character with code 2400 in
                 ' hexadecimal.
                 Assert.Equal(ChrW(&H2400), Main.OutBoxR1.Text)
                 picker.Close()
                 Assert.Equal("19", Main.IndexGBox1.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' A pixel counts as drawn when it is not fully transparent and its red is more than 40 above
    ''' its green. Red 255 with green 0 counts; white, 255 and 255, does not.
    ''' </summary>
    Private Shared Function Drawn(image As Image) As List(Of Point)
        Dim canvas As New Bitmap(image)
        Dim found As New List(Of Point)
        For x As Integer = 0 To canvas.Width - 1
            For y As Integer = 0 To canvas.Height - 1
                Dim pixel As Color = canvas.GetPixel(x, y)
                If pixel.A > 0 AndAlso pixel.R > pixel.G + 40 Then found.Add(New Point(x, y))
            Next
        Next
        Return found
    End Function

    ''' <summary>
    ''' Print: the symbol drawn in its colour, opacity and place, alone or on a dropped background,
    ''' exported in Set04's format to Set03's folder; closing brings back the main window.
    ''' </summary>
    <Fact>
    Public Sub SymbolIsDrawnAsAnImageAndExported()
        OnUI(Sub()
                 Setup()
                 Click(Main.ToolButton8)
                 Forms.Form1g.ComboBox1.SelectedIndex = 1
                 Forms.Form1g.ListViewG1.Items(0).Selected = True
                 ' Print opens the inspector and the canvas and hides Form1.
                 Click(Forms.Form1g.PrintButton1)
                 Dim inspector As Form3 = Forms.Form3
                 Assert.True(inspector.Visible)
                 Assert.True(Forms.Form4.Visible)
                 Assert.False(Main.Visible)
                 Assert.Equal("2190", inspector.CodeBox1.Text)

                 inspector.ColorButton0.BackColor = Color.Red
                 inspector.SizeBox1.Text = "60"
                 Dim alone As List(Of Point) = Drawn(Forms.Form4.PictureBox1.Image)
                 Assert.NotEmpty(alone)
                 ' The most opaque symbol pixel has alpha 100 of 255, so the symbol is drawn
                 ' partly transparent.
                 Assert.Equal(100, alone.Max(Function(p) CType(Forms.Form4.PictureBox1.Image, Bitmap).GetPixel(p.X, p.Y).A))
                 Dim before As Image = Forms.Form4.PictureBox1.Image
                 inspector.HScrollBar1.Value = 40
                 ' A redraw disposes the previous bitmap, so reading its Width throws
                 ' ArgumentException; a reference kept to the canvas image is unusable after any
                 ' change.
                 Assert.Throws(Of ArgumentException)(Function() before.Width)
                 Dim moved As List(Of Point) = Drawn(Forms.Form4.PictureBox1.Image)
                 ' The leftmost drawn column moves right by the scroll value, 40 pixels.
                 Assert.Equal(alone.Min(Function(p) p.X) + 40, moved.Min(Function(p) p.X))

                 Dim background As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
                 Using white As New Bitmap(200, 100)
                     Graphics.FromImage(white).Clear(Color.White)
                     white.Save(background, ImageFormat.Png)
                 End Using
                 inspector.CheckBox1.Checked = True
                 ' The 200 by 100 white file is dropped as a FileDrop on the inspector's picture
                 ' box, with CheckBox1 on.
                 Raise(inspector.PictureBox1, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, {background}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                 Assert.Equal("Image dimensions: 200 x 100", inspector.Label0.Text)
                 Assert.Equal(New Size(200, 100), Forms.Form4.PictureBox1.Size)
                 ' The canvas window is 16 wider and 34 taller than its 200 by 100 picture, which
                 ' gives 216 by 134.
                 Assert.Equal(New Size(216, 134), Forms.Form4.Size)
                 Dim onBackground As New Bitmap(Forms.Form4.PictureBox1.Image)
                 ' The top-right pixel at x 199 stays white, and the symbol is still drawn over
                 ' the background.
                 Assert.Equal(Color.White.ToArgb(), onBackground.GetPixel(199, 0).ToArgb())
                 Assert.NotEmpty(Drawn(onBackground))

                 ' With set006 "1" the canvas follows the inspector: moving it 20 pixels puts
                 ' Form4's left edge 10 pixels past the inspector's right edge.
                 SettingsReader.set006 = "1"
                 inspector.Left += 20
                 Assert.Equal(inspector.Left + inspector.Width + 10, Forms.Form4.Left)

                 Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
                 SettingsReader.set003 = folder
                 SettingsReader.set004 = "2"
                 ' The timer answers each export's save dialog; set004 "2" gives a JPEG and "4" a
                 ' TIFF, both named Untitled in the set003 folder.
                 AnswerDialog("Save")
                 Click(inspector.ExportToolStripMenuItem)
                 SettingsReader.set004 = "4"
                 AnswerDialog("Save")
                 Click(inspector.ExportToolStripMenuItem)
                 Using jpeg As Image = Image.FromFile(IO.Path.Combine(folder, "Untitled.jpg")), tiff As Image = Image.FromFile(IO.Path.Combine(folder, "Untitled.tif"))
                     Assert.Equal(ImageFormat.Jpeg, jpeg.RawFormat)
                     Assert.Equal(ImageFormat.Tiff, tiff.RawFormat)
                     ' The TIFF keeps the background's size of 200 by 100.
                     Assert.Equal(New Size(200, 100), tiff.Size)
                 End Using
                 SettingsReader.set003 = "/proc"
                 inspector.Label6.Visible = False
                 ' Writing into /proc fails on Linux. The first timer answers Save and starts a
                 ' second one for the message box that follows; afterwards Label6 stays hidden and
                 ' the cursor is back to default.
                 AnswerDialog("Save", Sub() AnswerDialog("OK"))
                 Click(inspector.ExportToolStripMenuItem)
                 Assert.False(inspector.Label6.Visible)
                 Assert.Equal(Cursors.Default, inspector.Cursor)

                 inspector.SizeBox1.Text = "600"
                 ' Return leaves the size check to the timer, which puts 600 back to 120 on the
                 ' track bar.
                 Raise(inspector.SizeBox1, "OnKeyDown", New KeyEventArgs(Keys.Return))
                 Pump(3300)
                 Assert.Equal(120, inspector.STrackBar1.Value)

                 Click(inspector.ExporSettingsToolStripMenuItem)
                 ' The menu item is disabled while Form2 is open, and only the timer re-enables it
                 ' after Form2 closes, hence the pumps.
                 Pump(300)
                 Assert.False(inspector.ExporSettingsToolStripMenuItem.Enabled)
                 Forms.Form2.Close()
                 Pump(300)
                 Assert.True(inspector.ExporSettingsToolStripMenuItem.Enabled)

                 ' Closing the inspector leaves the canvas flag at "0", shows Form1 again and
                 ' keeps the picker visible.
                 inspector.Close()
                 Assert.Equal("0", Main.Form4Box1.Text)
                 Assert.True(Main.Visible)
                 Assert.True(Forms.Form1g.Visible)
             End Sub)
    End Sub

    ''' <summary>The symbols window: values and notations, Insert, Mark and Unmark saved, docking.</summary>
    <Fact>
    Public Sub SymbolsWindowInsertsMarksAndFollows()
        OnUI(Sub()
                 Setup()
                 Click(Main.ShowSymbolsToolStripMenuItem)
                 Dim symbols As Form5 = Forms.Form5
                 ' Row 33 inserts "Chr(65)" under category 1 and "&#65;" under category 2, the
                 ' same value in two notations.
                 symbols.ComboBox5.SelectedIndex = 1
                 Assert.Equal(240, symbols.ListView5.Items.Count)
                 symbols.ListView5.Items(33).Selected = True
                 symbols.CheckBox1.Checked = True
                 Click(symbols.InsertButton1)
                 symbols.ComboBox5.SelectedIndex = 2
                 symbols.ListView5.Items(33).Selected = True
                 symbols.WrapperBox1.Text = ""
                 symbols.CheckBox1.Checked = False
                 Click(symbols.InsertButton1)
                 Assert.Equal("Chr(65) for A" & vbNewLine & "&#65;", Main.OutBoxR1.Text)

                 ' Each 300 ms pump lets the timer update the menu before the next click.
                 Pump(300)
                 Click(symbols.MarkSymbolToolStripMenuItem)
                 ' Mark sets flag 33 of Set12, the same index as the row, and gives the row icon
                 ' 0; the unmarked next row keeps icon 1.
                 Assert.Equal("1", Setting("Set12").Split(","c)(33))
                 Assert.Equal(0, symbols.ListView5.Items(33).ImageIndex)
                 Assert.Equal(1, symbols.ListView5.Items(34).ImageIndex)
                 Pump(300)
                 Click(symbols.UnmarkSymbolToolStripMenuItem)
                 Assert.Equal("0", Setting("Set12").Split(","c)(33))

                 Pump(300)
                 Click(Main.SymbolsFollowToolStripMenuItem)
                 Main.Left = 400
                 ' Follow docks the symbols window to the left of Form1 with a 1-pixel gap: Left
                 ' 400 puts its left edge at 400 minus its width minus 1, with the tops aligned.
                 Assert.Equal(400 - symbols.Width - 1, symbols.Left)
                 Assert.Equal(Main.Top, symbols.Top)
                 ' Turning the follow setting off in memory keeps later moves of Form1 from moving
                 ' the symbols window.
                 SettingsReader.set015 = "0"
                 symbols.Close()
             End Sub)
    End Sub

End Class
