''' <summary>
''' Holds the loaded settings in public string fields that the rest of the program reads and
''' sometimes overwrites directly. ReadSettings fills them from the file whose path CreateSettings
''' stores in Form1.settingsxml0. Each field takes the InnerText of one element under Data, and
''' WinWidth and WinHeight are not read here. If the load fails or an element is missing, filling
''' stops at that point and one message is shown. Fields after that point keep their earlier values.
''' </summary>
Module SettingsReader

    Public setWinLeft As String
    Public setWinTop As String
    ''' <summary>
    ''' set001 to set017 match Set01 to Set17 in the file, one to one.
    ''' </summary>
    Public set001 As String
    Public set002 As String
    Public set003 As String
    Public set004 As String
    Public set005 As String
    Public set006 As String
    Public set007 As String
    Public set008 As String
    Public set009 As String
    Public set010 As String
    Public set011 As String
    Public set012 As String
    Public set013 As String
    Public set014 As String
    Public set015 As String
    Public set016 As String
    Public set017 As String

    Public Sub ReadSettings()

        Dim xmlDoc As New Xml.XmlDocument()
        ' With no resolver, Load fetches no external resources, such as a DTD named in the file.
        xmlDoc.XmlResolver = Nothing

        ' A missing node makes SelectSingleNode return Nothing; the general Catch then shows the
        ' message.
        Try

            ' A path with no file makes Load throw FileNotFoundException, which the first handler
            ' catches.
            xmlDoc.Load(Form1.settingsxml0)

            setWinLeft = xmlDoc.SelectSingleNode("Data/WinLeft").InnerText
            setWinTop = xmlDoc.SelectSingleNode("Data/WinTop").InnerText
            set001 = xmlDoc.SelectSingleNode("Data/Set01").InnerText
            set002 = xmlDoc.SelectSingleNode("Data/Set02").InnerText
            set003 = xmlDoc.SelectSingleNode("Data/Set03").InnerText
            set004 = xmlDoc.SelectSingleNode("Data/Set04").InnerText
            set005 = xmlDoc.SelectSingleNode("Data/Set05").InnerText
            set006 = xmlDoc.SelectSingleNode("Data/Set06").InnerText
            set007 = xmlDoc.SelectSingleNode("Data/Set07").InnerText
            set008 = xmlDoc.SelectSingleNode("Data/Set08").InnerText
            set009 = xmlDoc.SelectSingleNode("Data/Set09").InnerText
            set010 = xmlDoc.SelectSingleNode("Data/Set10").InnerText
            set011 = xmlDoc.SelectSingleNode("Data/Set11").InnerText
            set012 = xmlDoc.SelectSingleNode("Data/Set12").InnerText
            set013 = xmlDoc.SelectSingleNode("Data/Set13").InnerText
            set014 = xmlDoc.SelectSingleNode("Data/Set14").InnerText
            set015 = xmlDoc.SelectSingleNode("Data/Set15").InnerText
            set016 = xmlDoc.SelectSingleNode("Data/Set16").InnerText
            set017 = xmlDoc.SelectSingleNode("Data/Set17").InnerText

        Catch fnf As IO.FileNotFoundException

            MsgBox("Application has encountered an error in reading its file", MsgBoxStyle.OkOnly)

        Catch ex As Exception

            MsgBox("Application has encountered an error in reading its file", MsgBoxStyle.OkOnly)

        End Try

    End Sub

End Module
