Module StringModule1

    ''' <summary>
    ''' The 1-based field of source split by delimiter: NthField("255,128,0", ",", 2) gives "128".
    ''' A field past the last one gives "".
    ''' </summary>
    Public Function NthField(ByVal source As String, ByVal delimiter As String, ByVal index As Integer) As String
        Dim fields() As String = Split(source, delimiter)
        If index > fields.Length Then
            Return ""
        End If
        Return fields(index - 1)
    End Function

    ''' <summary>
    ''' True only for whole-number text: "120" is, while "", "abc" and "12.5" are not.
    ''' </summary>
    Public Function IsInteger(ByVal text As String) As Boolean
        Dim value As Integer
        Return Integer.TryParse(text, value)
    End Function

End Module
