''' <summary>
''' Symbol picker window. A combo box chooses a set: index 0 clears the list, and 1 or 2 fills it
''' through Form1.Col1 or Form1.Col2. Timers keep the column widths and the enabled state of the
''' buttons and menus in step with the current selection. Inserting appends the selected entry to
''' Form1.OutBoxR1 and then calls Form1.xChange. Marking writes "1" or "0" into hidden column 3,
''' copies it to the same row of Form1.ListViewS1 or ListViewS2, and saves that list's flags into
''' the settings XML. On close, the form stores its state in Form1 text boxes and fades out.
''' </summary>
Public Class Form5


    Private Sub Form5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Title
        Dim xformtitle As String = "Symbols"
        ' The title is a fixed literal, so the fallback to Form1.AppTitle runs only if that
        ' literal is emptied.
        If xformtitle = "" Then
            Me.Text = Form1.AppTitle
        Else
            Me.Text = xformtitle
        End If


        TopMost = False

        ' These offsets must match Form5_Resize. With a form height of 500, the list is 345 high,
        ' Label1 and WrapperBox1 sit at 413, and CheckBox1 sits at 435.
        ListView5.Width = Me.Width - 56
        ListView5.Height = Me.Height - 155

        Label1.Top = Me.Height - 87
        WrapperBox1.Top = Me.Height - 87
        CheckBox1.Top = Me.Height - 65

    End Sub

    Private Sub Form5_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' SelectedIndex is stored as text, so no selection is saved as "-1".
        Form1.Form5IBox1.Text = ComboBox5.SelectedIndex
        Form1.Form5Box1.Text = "0"
        Form1.Form5LBox1.Text = Me.Left
        Form1.Form5TBox1.Text = Me.Top
        Form1.Form5WBox1.Text = Me.Width
        Form1.Form5HBox1.Text = Me.Height

        ' TimerO is stopped before the blocking fade loop, which keeps the UI thread busy until it
        ' ends.
        TimerO.Enabled = False

        ' The loop draws ten frames. Opacity goes 1.0, 0.9 down to 0.1, then iOpacity drops to 0
        ' and the loop exits, with about 5 ms of sleep per frame.
        Dim iOpacity As Integer = 100
        Do
            Opacity = iOpacity / 100
            Refresh()
            Threading.Thread.Sleep(5)
            iOpacity += -10
        Loop Until iOpacity < 10

    End Sub

    Private Sub Form5_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Resize

        ListView5.Width = Me.Width - 56
        ListView5.Height = Me.Height - 155

        Label1.Top = Me.Height - 87
        WrapperBox1.Top = Me.Height - 87
        CheckBox1.Top = Me.Height - 65

    End Sub

    Private Sub MenuItems1_Tick(sender As System.Object, e As System.EventArgs) Handles MenuItems1.Tick

        ' Polled on a timer rather than driven by events. Insert needs both a selection and a real
        ' set (index 1 or 2).
        If ListView5.SelectedItems.Count >= 1 Then

            If ComboBox5.SelectedIndex >= 1 Then
                InsertButton1.Enabled = True
                InsertSymbolStripMenuItem1.Enabled = True
            Else
                InsertButton1.Enabled = False
                InsertSymbolStripMenuItem1.Enabled = False
            End If

            ' Only the first selected item counts. A column 3 value other than "1" or "0" leaves
            ' both mark items as they were.
            If ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(3).Text = "1" Then
                MarkSymbolToolStripMenuItem.Enabled = False
                UnmarkSymbolToolStripMenuItem.Enabled = True
            ElseIf ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(3).Text = "0" Then
                MarkSymbolToolStripMenuItem.Enabled = True
                UnmarkSymbolToolStripMenuItem.Enabled = False
            End If
        Else
            InsertButton1.Enabled = False
            InsertSymbolStripMenuItem1.Enabled = False
            MarkSymbolToolStripMenuItem.Enabled = False
            UnmarkSymbolToolStripMenuItem.Enabled = False
        End If

    End Sub

    Private Sub ListColTimer1_Tick(sender As System.Object, e As System.EventArgs) Handles ListColTimer1.Tick

        If ComboBox5.SelectedIndex = 0 Then

            ' Columns 3 and 4 are kept at width 0, which hides the mark flag in column 3 from
            ' view. Column 1 is narrower (57 instead of 74) while a set is shown.
            ListView5.Columns(0).Width = 36
            ListView5.Columns(1).Width = 74
            ListView5.Columns(2).Width = 90
            ListView5.Columns(3).Width = 0
            ListView5.Columns(4).Width = 0


        Else
            ListView5.Columns(0).Width = 36
            ListView5.Columns(1).Width = 57
            ListView5.Columns(2).Width = 90
            ListView5.Columns(3).Width = 0
            ListView5.Columns(4).Width = 0
        End If

    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged

        If ComboBox5.SelectedIndex = 0 Then
            ListView5.Columns(1).Text = ""
            ListView5.Items.Clear()
        ElseIf ComboBox5.SelectedIndex = 1 Then
            ListView5.Columns(1).Text = "ASCII"
            Form1.Col1()
        ElseIf ComboBox5.SelectedIndex = 2 Then
            ListView5.Columns(1).Text = "HTML"
            Form1.Col2()
        End If

        ' Icons are rebuilt after every reload, because the new items need images that match their
        ' column 3 flags.
        xImage()

    End Sub


    ''' <summary>
    ''' The output uses column 1, plus " for " and column 2 when CheckBox1 is checked. A non-empty
    ''' WrapperBox1 wraps column 1 in parentheses. With wrapper "W", column 1 "X", column 2 "Y" and
    ''' the box checked, the result is "W(X) for Y".
    ''' </summary>
    Sub xInsert()

        If ListView5.SelectedItems.Count >= 1 Then

            If WrapperBox1.Text = "" Then

                ' A newline comes first only when OutBoxR1 already has text, so the first insert
                ' never starts with a blank line.
                If Form1.OutBoxR1.Text = "" Then

                    If CheckBox1.Checked = True Then
                        Form1.OutBoxR1.Text = ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(1).Text & " for " & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(2).Text
                    Else
                        Form1.OutBoxR1.Text = ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(1).Text
                    End If

                Else

                    If CheckBox1.Checked = True Then
                        Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(1).Text & " for " & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(2).Text
                    Else
                        Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(1).Text
                    End If

                End If

            Else

                If Form1.OutBoxR1.Text = "" Then

                    If CheckBox1.Checked = True Then
                        Form1.OutBoxR1.Text = WrapperBox1.Text & "(" & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(1).Text & ")" & " for " & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(2).Text
                    Else
                        Form1.OutBoxR1.Text = WrapperBox1.Text & "(" & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(1).Text & ")"
                    End If

                Else

                    If CheckBox1.Checked = True Then
                        Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & WrapperBox1.Text & "(" & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(1).Text & ")" & " for " & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(2).Text
                    Else
                        Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & WrapperBox1.Text & "(" & ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(1).Text & ")"
                    End If

                End If


            End If

            ' Form1 is notified only when something was actually inserted.
            Form1.xChange()

        End If

    End Sub

    Private Sub InsertButton1_Click(sender As System.Object, e As System.EventArgs) Handles InsertButton1.Click

        xInsert()

    End Sub

    Private Sub InsertSymbolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles InsertSymbolStripMenuItem1.Click

        xInsert()

    End Sub

    ''' <summary>
    ''' Re-reads the settings file on every call and joins column 0 of every ListViewS1 row with
    ''' commas. For example, flags 1, 0, 0 become "1,0,0" after the trailing comma is cut. With an
    ''' empty list, Left gets length -1 and throws, and the general handler shows the message.
    ''' </summary>
    Sub xSave1()

        Dim xdoc1 As New Xml.XmlDocument
        Dim xnode1 As Xml.XmlNode
        Dim markList As String

        Try

            ' With no resolver, loading does not fetch external resources such as DTDs.
            xdoc1.XmlResolver = Nothing
            xdoc1.Load(Form1.settingsxml0)
            markList = ""

            For i = 0 To Form1.ListViewS1.Items.Count - 1
                markList = markList & Form1.ListViewS1.Items(i).SubItems(0).Text & ","
            Next
            ' If Data/Set11 is missing, xnode1 is Nothing and the assignment throws into the
            ' general handler.
            xnode1 = xdoc1.SelectSingleNode("Data/Set11")
            xnode1.InnerText = Strings.Left(markList, Len(markList) - 1)

            xdoc1.Save(Form1.settingsxml0)


        Catch ex As System.IO.FileNotFoundException

            MsgBox("Ap error has occured.")

        Catch ex As Exception

            MsgBox("Ap error has occured.")

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Same steps as xSave1, but for ListViewS2 and node Data/Set12.
    ''' </summary>
    Sub xSave2()

        Dim xdoc1 As New Xml.XmlDocument
        Dim xnode2 As Xml.XmlNode
        Dim markList As String

        Try

            xdoc1.XmlResolver = Nothing
            xdoc1.Load(Form1.settingsxml0)
            markList = ""

            For i = 0 To Form1.ListViewS2.Items.Count - 1
                markList = markList & Form1.ListViewS2.Items(i).SubItems(0).Text & ","
            Next
            xnode2 = xdoc1.SelectSingleNode("Data/Set12")
            xnode2.InnerText = Strings.Left(markList, Len(markList) - 1)

            xdoc1.Save(Form1.settingsxml0)


        Catch ex As System.IO.FileNotFoundException

            MsgBox("Ap error has occured.")

        Catch ex As Exception

            MsgBox("Ap error has occured.")

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' The row index from ListView5 is reused in Form1's list, which relies on both lists holding
    ''' the same rows in the same order. A selection is assumed, and the timer enables this item
    ''' only when one exists.
    ''' </summary>
    Private Sub MarkSymbolToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MarkSymbolToolStripMenuItem.Click

        ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(3).Text = "1"
        xImage()

        ' Index 0 has no backing list, so the mark shows on screen but nothing is saved.
        If ComboBox5.SelectedIndex = 1 Then

            Form1.ListViewS1.Items(ListView5.SelectedItems(0).Index).SubItems(0).Text = "1"
            xSave1()

        ElseIf ComboBox5.SelectedIndex = 2 Then

            Form1.ListViewS2.Items(ListView5.SelectedItems(0).Index).SubItems(0).Text = "1"
            xSave2()

        End If


    End Sub

    Private Sub UnmarkSymbolToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UnmarkSymbolToolStripMenuItem.Click

        ' Mirror of marking: column 3 becomes "0", then the same row in Form1's list is updated
        ' and saved.
        ListView5.Items(ListView5.SelectedItems(0).Index).SubItems(3).Text = "0"
        xImage()

        If ComboBox5.SelectedIndex = 1 Then

            Form1.ListViewS1.Items(ListView5.SelectedItems(0).Index).SubItems(0).Text = "0"
            xSave1()

        ElseIf ComboBox5.SelectedIndex = 2 Then

            Form1.ListViewS2.Items(ListView5.SelectedItems(0).Index).SubItems(0).Text = "0"
            xSave2()

        End If


    End Sub

    Sub xImage()

        ' Both images use one key, and each call appends them again. ImageIndex 0 and 1 still
        ' refer to the first MyMark and MyMark0 that were added.
        ImageList1.Images.Add("imagekey1", My.Resources.MyMark)
        ImageList1.Images.Add("imagekey1", My.Resources.MyMark0)

        For i = 0 To Me.ListView5.Items.Count - 1

            ' Any value other than "1", including an empty one, gets the unmarked icon.
            If Me.ListView5.Items(i).SubItems(3).Text = "1" Then
                Me.ListView5.Items(i).ImageIndex = 0
            Else
                Me.ListView5.Items(i).ImageIndex = 1
            End If
        Next

    End Sub

End Class
