''' <summary>
''' Stores the settings file's full path in Form1.settingsxml2 and, only if no file exists there,
''' writes a default one with a user name and password; an existing file is never overwritten.
''' </summary>
Module UserSettingsFile

    Public Sub CreateSettings2()

        ' The path sits under the roaming application data folder, inside Form1's CompanyFolder
        ' and AppFolder.
        Form1.settingsxml2 = System.IO.Path.GetFullPath( _
          Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) _
          & "\" & Form1.CompanyFolder & "\" & Form1.AppFolder & "\AppData1.xml")

        If Not System.IO.File.Exists(Form1.settingsxml2) Then

            ' If app settings file does not exists create a default one
            Dim xmls As New Xml.XmlWriterSettings
            xmls.Indent = True
            ' XmlWriter.Create does not create folders, so that directory must already exist.
            Dim xmlw As Xml.XmlWriter = Xml.XmlWriter.Create(Form1.settingsxml2, xmls)

            With xmlw
                .WriteStartDocument()
                .WriteComment("App settings")
                .WriteStartElement("AppData1")
                .WriteStartElement("Name")
                .WriteString("Default user")
                .WriteEndElement()
                .WriteStartElement("Password")
                .WriteString("Default password")
                .WriteEndElement()
                ' WriteEndDocument also closes the still-open AppData1 root element.
                .WriteEndDocument()
                .Close()
            End With

        End If
    End Sub

End Module
