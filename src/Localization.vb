'Testi del programma letti da Localization.resx
Friend Module Localization

    Private ReadOnly _risorse As New Resources.ResourceManager("GARBETIA.Localization", GetType(Localization).Assembly)

    Public Function getString(ByVal key As String) As String
        Return _risorse.GetString(key)
    End Function

End Module
