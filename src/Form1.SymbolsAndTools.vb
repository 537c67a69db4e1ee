' Builds Form5's four-column list view from parallel list boxes, opens one of seven tool windows
' (Form1a to Form1g) just below PictureBoxT, and moves the open tool window sideways. The lists
' are read by the same index i, so each loop needs the lists it reads alongside to hold at least
' as many items as the list it counts, or indexing throws. Each tool button writes "1" into its
' own FormXBox1 flag and resets ShiftBox1 to "0". The two shift menu handlers read those flags to
' find which window to move and record the shift in ShiftBox1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives each Form5 row four cells: text from ListBoxC1, an empty cell, the ListBoxC1 value
    ''' again, and the first cell of the matching ListViewS1 row.
    ''' </summary>
    Public Sub Col1()

        Form5.ListView5.Items.Clear()

        ' ListViewS1 must have at least ListBoxC1.Count rows, because ListViewS1.Items(i) is read
        ' for each i.
        For i As Integer = 0 To ListBoxC1.Items.Count - 1

            Dim itemList As String = ListBoxC1.Items(i)

            Dim item As New ListViewItem(itemList)

            Form5.ListView5.Items.Add(item)

            item.SubItems.Add("")

            item.SubItems.Add(ListBoxC1.Items(i))

            item.SubItems.Add(ListViewS1.Items(i).SubItems(0).Text)

        Next

        ' Overwrites the first two cells of the first ListBoxA1.Count rows. For example, C1 "x",
        ' A1 "y" and S1 "z" give the row "", "y", "x", "z". Rows past ListBoxA1.Count keep the C1
        ' text in cell 0 and "" in cell 1.
        For i As Integer = 0 To ListBoxA1.Items.Count - 1

            Form5.ListView5.Items(i).SubItems(0).Text = ""

            Form5.ListView5.Items(i).SubItems(1).Text = ListBoxA1.Items(i)

        Next

        Form5RefreshLV5()

    End Sub

    ''' <summary>
    ''' Same layout as Col1, but the last cell comes from ListViewS2 and cell 1 from ListBoxH1.
    ''' </summary>
    Public Sub Col2()

        Form5.ListView5.Items.Clear()

        For i As Integer = 0 To ListBoxC1.Items.Count - 1

            Dim itemList As String = ListBoxC1.Items(i)

            Dim item As New ListViewItem(itemList)

            Form5.ListView5.Items.Add(item)

            item.SubItems.Add("")

            item.SubItems.Add(ListBoxC1.Items(i))

            item.SubItems.Add(ListViewS2.Items(i).SubItems(0).Text)

        Next

        ' The loop count comes from ListBoxA1, so ListBoxH1 needs at least ListBoxA1.Count items.
        For i As Integer = 0 To ListBoxA1.Items.Count - 1

            Form5.ListView5.Items(i).SubItems(0).Text = ""

            Form5.ListView5.Items(i).SubItems(1).Text = ListBoxH1.Items(i)

        Next

        Form5RefreshLV5()

    End Sub

    ''' <summary>
    ''' Both branches assign White, so every row of ListView5 ends up white whatever its index.
    ''' </summary>
    Public Sub Form5RefreshLV5()
        Dim MyColor As Color = Color.FromArgb(245, 250, 255)
        For i As Integer = 0 To Form5.ListView5.Items.Count - 1
            If i Mod 2 = 0 Then
                Form5.ListView5.Items(i).BackColor = Color.White
            Else
                Form5.ListView5.Items(i).BackColor = Color.White
            End If
        Next
    End Sub

    ''' <summary>
    ''' Makes the timer fire once: it hides Label0 and then disables itself until code enables it
    ''' again.
    ''' </summary>
    Private Sub SearchTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchTimer1.Tick
        Label0.Visible = False
        SearchTimer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Only the first flagged window in the order a to g is moved, and if no flag is "1" nothing
    ''' changes. The window is centred on this form, then moved 300 pixels right. For example,
    ''' Me.Width 800 and a tool width 400 give Left + 200 + 300 = Left + 500.
    ''' </summary>
    Private Sub ShiftRightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShiftRightToolStripMenuItem.Click
        If Form1aBox1.Text = "1" Then
            ' "/" gives a Double, and assigning it to the Integer Left rounds half to even. For
            ' example, (801 - 400) / 2 = 200.5 becomes 200.
            Form1a.Left = Left + ((Me.Width - Form1a.Width) / 2) + 300
            ShiftBox1.Text = "1"
        ElseIf Form1bBox1.Text = "1" Then
            Form1b.Left = Left + ((Me.Width - Form1b.Width) / 2) + 300
            ShiftBox1.Text = "1"
        ElseIf Form1cBox1.Text = "1" Then
            Form1c.Left = Left + ((Me.Width - Form1c.Width) / 2) + 300
            ShiftBox1.Text = "1"
        ElseIf Form1dBox1.Text = "1" Then
            Form1d.Left = Left + ((Me.Width - Form1d.Width) / 2) + 300
            ShiftBox1.Text = "1"
        ElseIf Form1eBox1.Text = "1" Then
            Form1e.Left = Left + ((Me.Width - Form1e.Width) / 2) + 300
            ShiftBox1.Text = "1"
        ElseIf Form1fBox1.Text = "1" Then
            Form1f.Left = Left + ((Me.Width - Form1f.Width) / 2) + 300
            ShiftBox1.Text = "1"
        ElseIf Form1gBox1.Text = "1" Then
            Form1g.Left = Left + ((Me.Width - Form1g.Width) / 2) + 300
            ShiftBox1.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Puts the flagged window back at its centred position without the 300 offset and records "0"
    ''' in ShiftBox1.
    ''' </summary>
    Private Sub ShiftLeftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShiftLeftToolStripMenuItem.Click
        If Form1aBox1.Text = "1" Then
            Form1a.Left = Left + ((Me.Width - Form1a.Width) / 2)
            ShiftBox1.Text = "0"
        ElseIf Form1bBox1.Text = "1" Then
            Form1b.Left = Left + ((Me.Width - Form1b.Width) / 2)
            ShiftBox1.Text = "0"
        ElseIf Form1cBox1.Text = "1" Then
            Form1c.Left = Left + ((Me.Width - Form1c.Width) / 2)
            ShiftBox1.Text = "0"
        ElseIf Form1dBox1.Text = "1" Then
            Form1d.Left = Left + ((Me.Width - Form1d.Width) / 2)
            ShiftBox1.Text = "0"
        ElseIf Form1eBox1.Text = "1" Then
            Form1e.Left = Left + ((Me.Width - Form1e.Width) / 2)
            ShiftBox1.Text = "0"
        ElseIf Form1fBox1.Text = "1" Then
            Form1f.Left = Left + ((Me.Width - Form1f.Width) / 2)
            ShiftBox1.Text = "0"
        ElseIf Form1gBox1.Text = "1" Then
            Form1g.Left = Left + ((Me.Width - Form1g.Width) / 2)
            ShiftBox1.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Stops the pending Label0 hide, marks a tool as open and shows Form1a. The window is centred
    ''' horizontally on this form and placed 27 pixels below the bottom of PictureBoxT.
    ''' </summary>
    Private Sub ToolButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolButton2.Click

        Label0.Visible = False : SearchTimer1.Enabled = False
        ToolOn = True

        ShiftBox1.Text = "0" ' ### RIGHT SHIFT OFF ###

        Form1a.Show()

        Form1aBox1.Text = "1"
        Form1a.Left = Left + ((Me.Width - Form1a.Width) / 2)
        Form1a.Top = Top + PictureBoxT.Top + PictureBoxT.Height + 27

        Form1a.ListView1A.Items.Clear()

        ' Each row takes its text from ListBoxA1 and one subitem from ListBoxC1 at the same index,
        ' so ListBoxC1 must be at least as long as ListBoxA1.
        For i As Integer = 0 To ListBoxA1.Items.Count - 1
            Dim itemList As String = ListBoxA1.Items(i)
            Dim item As New ListViewItem(itemList)
            Form1a.ListView1A.Items.Add(item)
            item.SubItems.Add(ListBoxC1.Items(i))
        Next

        ' An empty or "0" set013 falls back to "Chr"; any other value is copied as it stands. "Or"
        ' evaluates both comparisons.
        If set013 = "" Or set013 = "0" Then
            Form1a.WrapperBox1.Text = "Chr"
        Else
            Form1a.WrapperBox1.Text = set013
        End If

        ' set005 can only tick the checkbox; a False value leaves its current state alone.
        If set005 Then Form1a.CheckBox1.Checked = True

        Form1a.InBoxR1.Focus()

    End Sub

    ''' <summary>
    ''' Same sequence as ToolButton2, but for Form1b and its list view.
    ''' </summary>
    Private Sub ToolButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolButton3.Click

        Label0.Visible = False : SearchTimer1.Enabled = False
        ToolOn = True

        ShiftBox1.Text = "0" ' ### RIGHT SHIFT OFF ###

        Form1b.Show()

        Form1bBox1.Text = "1"
        Form1b.Left = Left + ((Me.Width - Form1b.Width) / 2)
        Form1b.Top = Top + PictureBoxT.Top + PictureBoxT.Height + 27

        Form1b.ListView1B.Items.Clear()

        For i As Integer = 0 To ListBoxA1.Items.Count - 1
            Dim itemList As String = ListBoxA1.Items(i)
            Dim item As New ListViewItem(itemList)
            Form1b.ListView1B.Items.Add(item)
            item.SubItems.Add(ListBoxC1.Items(i))
        Next

        If set013 = "" Or set013 = "0" Then
            Form1b.WrapperBox1.Text = "Chr"
        Else
            Form1b.WrapperBox1.Text = set013
        End If

        If set005 Then Form1b.CheckBox1.Checked = True

        Form1b.InBoxR1.Focus()

    End Sub

    ''' <summary>
    ''' Same as ToolButton2, except that the first column of Form1c's rows comes from ListBoxH1
    ''' rather than ListBoxA1.
    ''' </summary>
    Private Sub ToolButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolButton4.Click

        Label0.Visible = False : SearchTimer1.Enabled = False
        ToolOn = True

        ShiftBox1.Text = "0" ' ### RIGHT SHIFT OFF ###

        Form1c.Show()

        Form1cBox1.Text = "1"
        Form1c.Left = Left + ((Me.Width - Form1c.Width) / 2)
        Form1c.Top = Top + PictureBoxT.Top + PictureBoxT.Height + 27

        Form1c.ListView1C.Items.Clear()

        ' ListBoxC1 must hold at least ListBoxH1.Count items.
        For i As Integer = 0 To ListBoxH1.Items.Count - 1
            Dim itemList As String = ListBoxH1.Items(i)
            Dim item As New ListViewItem(itemList)
            Form1c.ListView1C.Items.Add(item)
            item.SubItems.Add(ListBoxC1.Items(i))
        Next

        If set013 = "" Or set013 = "0" Then
            Form1c.WrapperBox1.Text = "Chr"
        Else
            Form1c.WrapperBox1.Text = set013
        End If

        If set005 Then Form1c.CheckBox1.Checked = True

        Form1c.InBoxR1.Focus()

    End Sub

    ''' <summary>
    ''' Same setup for Form1d, list view filled from ListBoxA1 and ListBoxC1. No control is given
    ''' focus afterwards.
    ''' </summary>
    Private Sub ToolButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolButton5.Click

        Label0.Visible = False : SearchTimer1.Enabled = False
        ToolOn = True

        ShiftBox1.Text = "0" ' ### RIGHT SHIFT OFF ###

        Form1d.Show()

        Form1dBox1.Text = "1"
        Form1d.Left = Left + ((Me.Width - Form1d.Width) / 2)
        Form1d.Top = Top + PictureBoxT.Top + PictureBoxT.Height + 27

        Form1d.ListView1D.Items.Clear()

        For i As Integer = 0 To ListBoxA1.Items.Count - 1
            Dim itemList As String = ListBoxA1.Items(i)
            Dim item As New ListViewItem(itemList)
            Form1d.ListView1D.Items.Add(item)
            item.SubItems.Add(ListBoxC1.Items(i))
        Next

        If set013 = "" Or set013 = "0" Then
            Form1d.WrapperBox1.Text = "Chr"
        Else
            Form1d.WrapperBox1.Text = set013
        End If

        If set005 Then Form1d.CheckBox1.Checked = True

    End Sub

    ''' <summary>
    ''' For Form1e only the position, flags, wrapper text and checkbox are set; no list view is
    ''' filled.
    ''' </summary>
    Private Sub ToolButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolButton6.Click

        Label0.Visible = False : SearchTimer1.Enabled = False
        ToolOn = True

        ShiftBox1.Text = "0" ' ### RIGHT SHIFT OFF ###

        Form1e.Show()

        Form1eBox1.Text = "1"
        Form1e.Left = Left + ((Me.Width - Form1e.Width) / 2)
        Form1e.Top = Top + PictureBoxT.Top + PictureBoxT.Height + 27

        If set013 = "" Or set013 = "0" Then
            Form1e.WrapperBox1.Text = "Chr"
        Else
            Form1e.WrapperBox1.Text = set013
        End If

        If set005 Then Form1e.CheckBox1.Checked = True

    End Sub

    ''' <summary>
    ''' Same as ToolButton6 for Form1f, and then InBoxR1 receives focus.
    ''' </summary>
    Private Sub ToolButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolButton7.Click

        Label0.Visible = False : SearchTimer1.Enabled = False
        ToolOn = True

        ShiftBox1.Text = "0" ' ### RIGHT SHIFT OFF ###

        Form1f.Show()

        Form1fBox1.Text = "1"
        Form1f.Left = Left + ((Me.Width - Form1f.Width) / 2)
        Form1f.Top = Top + PictureBoxT.Top + PictureBoxT.Height + 27

        If set013 = "" Or set013 = "0" Then
            Form1f.WrapperBox1.Text = "Chr"
        Else
            Form1f.WrapperBox1.Text = set013
        End If

        If set005 Then Form1f.CheckBox1.Checked = True
        Form1f.InBoxR1.Focus()

    End Sub

    ''' <summary>
    ''' Same as ToolButton6 for Form1g, and then the combo box selection is restored from
    ''' IndexGBox1.
    ''' </summary>
    Private Sub ToolButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolButton8.Click

        Label0.Visible = False : SearchTimer1.Enabled = False
        ToolOn = True

        ShiftBox1.Text = "0" ' ### RIGHT SHIFT OFF ###

        Form1g.Show()

        Form1gBox1.Text = "1"
        Form1g.Left = Left + ((Me.Width - Form1g.Width) / 2)
        Form1g.Top = Top + PictureBoxT.Top + PictureBoxT.Height + 27

        If set013 = "" Or set013 = "0" Then
            Form1g.WrapperBox1.Text = "Chr"
        Else
            Form1g.WrapperBox1.Text = set013
        End If

        If set005 Then Form1g.CheckBox1.Checked = True

        ' The text is converted implicitly to an Integer. Non-numeric text throws an invalid cast,
        ' and an index outside the combo's items throws ArgumentOutOfRangeException.
        Form1g.ComboBox1.SelectedIndex = IndexGBox1.Text

    End Sub

End Class
