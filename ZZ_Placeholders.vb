Public Class geoPoint
End Class
Public Class geoLine
End Class
Public Class Campata
End Class
Public Class Appoggio
End Class
Public Class ELST_TraveContinua
End Class
Public Class ELST_00_Comuni_CarSis_TA
Inherits Form
End Class
Public Class ELST_00_Carichi_Sisma
Inherits Form
End Class
Public Class CaricoSismico
Inherits Form
End Class
Namespace Global.Formatting
Partial Public Class NumberFormatter
Public Class JoistRecord
End Class
Public Class ClassProperties
End Class
Public Class IronProperties
End Class
End Class
End Namespace
Namespace Global.StringTable
Public Module StringTable
Public Function GetString(i As Integer) As String
Return ""
End Function
Public Function Lookup(i As Integer) As String
Return ""
End Function
Public Function hg0BOgyZJF3(i As Integer) As String
Return ""
End Function
Public Function rString(i As Integer) As String
Return ""
End Function
End Module
End Namespace
