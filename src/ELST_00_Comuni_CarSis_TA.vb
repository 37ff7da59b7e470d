''' <summary>
''' Common seismic data of the T.A. windows: C1..C3 choose the seismic factor (1.4, 1.2, 1),
''' C4..C6 the combination factor of the live loads (0.33, 0.5, 1). The windows read the
''' chosen options after the dialog closes.
''' </summary>
Public Class ELST_00_Comuni_CarSis_TA

    Public Function C1() As Opzione.opzione
        Return Opzione1
    End Function

    Public Function C2() As Opzione.opzione
        Return Opzione2
    End Function

    Public Function C3() As Opzione.opzione
        Return Opzione3
    End Function

    Public Function C4() As Opzione.opzione
        Return Opzione4
    End Function

    Public Function C5() As Opzione.opzione
        Return Opzione5
    End Function

    Public Function C6() As Opzione.opzione
        Return Opzione6
    End Function

End Class
