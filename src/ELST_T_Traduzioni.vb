'Testi delle finestre ELST_T per numero, dalla tabella dei testi del programma
Module ELST_T_Traduzioni

    Public Function T(ByVal id As Integer) As String
        Return StringTable.StringTable.GetString(id)
    End Function

End Module
