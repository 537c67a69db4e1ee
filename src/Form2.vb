' Provides an export settings window that reads the saved export folder and an option number (1 to
' 4) through ReadSettings, shows them for editing, and writes them back to the XML settings file
' named by Form1.settingsxml0. Loading fills the folder box and the radio buttons from set003 and
' set004. Saving writes nodes Data/Set03 and Data/Set04 and briefly shows Label0 until SavedTimer1
' ticks. Closing stores the window's bounds in Form1's text boxes and fades the window out, while
' TimerO fades it in.
Option Explicit On

Imports System.IO
Imports System.Xml

Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim SettingsForm As String

        SettingsForm = "Export settings"

        If SettingsForm = "" Then
            Me.Text = Form1.AppTitle
        Else
            Me.Text = SettingsForm
        End If

        Me.TopMost = True

        '================
        ' LOAD SETTINGS
        '------------------------

        'READ SETTINGS
        Call ReadSettings()

        'RESUME SETTINGS
        If set003 = "" Or set003 = "0" Then
            PathBox2.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBox2.Text = set003
        End If

        'RESUME SETTINGS
        If set004 = "1" Then
            RadioButtonB1.Checked = True
        ElseIf set004 = "2" Then
            RadioButtonB2.Checked = True
        ElseIf set004 = "3" Then
            RadioButtonB3.Checked = True
        ElseIf set004 = "4" Then
            RadioButtonB4.Checked = True
        Else
            RadioButtonB1.Checked = False
            RadioButtonB2.Checked = False
            RadioButtonB3.Checked = False
            RadioButtonB4.Checked = False
        End If

    End Sub

    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' Form1 gets "0" plus this window's Left, Top, Width and Height, as text, for its own
        ' later use.
        Form1.Form2Box1.Text = "0"
        Form1.Form2LBox1.Text = Me.Left
        Form1.Form2TBox1.Text = Me.Top
        Form1.Form2WBox1.Text = Me.Width
        Form1.Form2HBox1.Text = Me.Height

        'CLOSE FORM2

        TimerO.Enabled = False
        Dim myOpacity As Integer = 100
        ' Opacity steps 1.0, 0.9, … 0.1: ten steps of 5 ms, blocking the UI thread about 50 ms;
        ' the loop ends when myOpacity reaches 0, which is never applied.
        Do
            Me.Opacity = myOpacity / 100
            Me.Refresh()
            System.Threading.Thread.Sleep(5)
            myOpacity += -10
        Loop Until myOpacity < 10


    End Sub

    Private Sub TimerO_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerO.Tick

        'OPEN Form2
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1 Then
            TimerO.Enabled = False
        End If

    End Sub

    Private Sub SelectButtonB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonB1.Click

        Dim fbd As New FolderBrowserDialog

        With fbd

            If PathBox2.Text <> "" Then
                ' A saved path that the dialog rejects drops to the desktop root instead of
                ' failing the click.
                Try
                    .SelectedPath = PathBox2.Text
                Catch ex As Exception
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try
            Else
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            End If

            .Description = "Choose a default export folder"

            'Show the FolderBrowserDialog.
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PathBox2.Text = .SelectedPath
            End If

        End With
        fbd.Dispose()

    End Sub

    Private Sub SaveButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton2.Click

        'WRITE SETTINGS

        Dim preloadXmlDoc As XmlDocument = New XmlDocument()
        Try
            preloadXmlDoc.Load(Form1.settingsxml0)

            ' A missing node makes SelectSingleNode return Nothing, so the InnerText write throws
            ' and the general Catch below handles it.
            Dim nodeset03 As XmlNode = preloadXmlDoc.SelectSingleNode("Data/Set03") : nodeset03.InnerText = PathBox2.Text
            Dim nodeset04 As XmlNode = preloadXmlDoc.SelectSingleNode("Data/Set04")

            If RadioButtonB1.Checked = True Then
                nodeset04.InnerText = "1"
            ElseIf RadioButtonB2.Checked = True Then
                nodeset04.InnerText = "2"
            ElseIf RadioButtonB3.Checked = True Then
                nodeset04.InnerText = "3"
            ElseIf RadioButtonB4.Checked = True Then
                nodeset04.InnerText = "4"
            Else
                nodeset04.InnerText = "0"
            End If

            preloadXmlDoc.Save(Form1.settingsxml0)
            Label0.Visible = True
            SavedTimer1.Enabled = True
        Catch fie As FileNotFoundException
            MsgBox("Application has encountered an error in reading its file")
            ' Form1 is enabled again before this window closes so the main window stays usable
            ' after the error.
            Form1.Enabled = True
            Me.Close()
        Catch ex As Exception
            MsgBox("Application has encountered an error in reading its file")
            Form1.Enabled = True
            Me.Close()
        Finally
            ' Finally runs on both paths. ReadSettings reloads set003 and set004 from the file.
            ' Only a save that worked shows "Saved" above.
            'READ SETTINGS
            Call ReadSettings()
        End Try

    End Sub

    Private Sub SavedTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedTimer1.Tick
        ' One tick hides the "Saved" label and stops the timer, so each save shows it for a single
        ' interval.
        SavedTimer1.Enabled = False
        Label0.Visible = False
    End Sub

    Private Sub CloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton1.Click
        Me.Close()
    End Sub

End Class
