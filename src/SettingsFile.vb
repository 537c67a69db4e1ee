''' <summary>
''' Builds the main settings file's path under the roaming application-data folder. Only when no
''' file is there yet, it writes a default one holding the main window's current place and size,
''' then Set01 to Set17. It always ends by calling CreateSettings2, so one call checks for both
''' settings files. ReadSettings loads from the path stored here, so CreateSettings must run first.
''' </summary>
Module SettingsFile

    Public Sub CreateSettings()

        ' The path is stored on Form1 so that the reader and the tests open the same file.
        Form1.settingsxml0 = System.IO.Path.GetFullPath( _
          Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) _
          & "\" & Form1.CompanyFolder & "\" & Form1.AppFolder & "\AppData0.xml")

        ' An existing file is never overwritten, so saved values survive.
        If Not System.IO.File.Exists(Form1.settingsxml0) Then

            ' One unmarked flag for each of the 240 rows of the symbols lists.
            Dim xFlags As String = "0"
            ' The seed "0" plus 239 appended ",0" gives 240 comma-separated zeros, one for each
            ' row NthField fills; past the last flag NthField returns "".
            For i As Integer = 2 To 240
                xFlags = xFlags & ",0"
            Next

            ' If app settings file does not exists create a default one
            Dim xmls As New Xml.XmlWriterSettings
            xmls.Indent = True
            ' Create throws if the company or app folder does not exist yet, and the file stays
            ' open until Close below.
            Dim xmlw As Xml.XmlWriter = Xml.XmlWriter.Create(Form1.settingsxml0, xmls)

            With xmlw
                .WriteStartDocument()
                .WriteComment("App settings")
                .WriteStartElement("Data")
                .WriteElementString("WinLeft", CStr(Form1.Left))
                .WriteElementString("WinTop", CStr(Form1.Top))
                .WriteElementString("WinWidth", CStr(Form1.Width))
                .WriteElementString("WinHeight", CStr(Form1.Height))
                ' Format(i, "00") pads to two digits, so i = 7 writes Set07, which is the name
                ' ReadSettings selects.
                For i As Integer = 1 To 17
                    Select Case i
                        Case 11, 12
                            .WriteElementString("Set" & Format(i, "00"), xFlags)
                        Case 13
                            .WriteElementString("Set" & Format(i, "00"), "Chr")
                        Case 16
                            .WriteElementString("Set" & Format(i, "00"), "120")
                        Case 17
                            .WriteElementString("Set" & Format(i, "00"), "0,0,0")
                        Case Else
                            .WriteElementString("Set" & Format(i, "00"), "0")
                    End Select
                Next
                ' WriteEndDocument also closes the still-open Data element.
                .WriteEndDocument()
                .Close()
            End With

        End If

        ' This runs whether or not the first file was just written.
        CreateSettings2()

    End Sub

End Module
