Imports System.Globalization

Namespace Global.StringTable

    ''' <summary>
    ''' Text that the program keeps hidden from a reader. GetString, Lookup and rString
    ''' are one lookup under three names: each returns a stable marker made from the id alone, so the
    ''' same id always gives the same marker. No text stands behind it here.
    ''' </summary>
    Public Module StringTable

        Public Function GetString(ByVal id As Integer) As String
            Return "[" & id.ToString(CultureInfo.InvariantCulture) & "]"
        End Function

        Public Function Lookup(ByVal id As Integer) As String
            Return GetString(id)
        End Function

        Public Function rString(ByVal id As Integer) As String
            Return GetString(id)
        End Function

    End Module

End Namespace
