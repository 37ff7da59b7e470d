'Testi delle finestre ELST_T per numero, dalla tabella dei testi del programma
Module ELST_T_Traduzioni

    Public Function T(ByVal id As Integer) As String
        Return StringTable.StringTable.GetString(id)
    End Function

    Public Function VP2_T(ByVal id As Integer) As Integer
        Return id
    End Function

    Public Function VTP_T(ByVal id As Integer) As String
        Return T(id)
    End Function

End Module
