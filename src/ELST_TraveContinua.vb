''' <summary>
''' Trave continua del solaio a piu' campate (ELST_5_SolaiUNIC_SLU): campate e appoggi con i soli
''' dati che la finestra legge.
''' </summary>
Public Class ELST_TraveContinua
End Class

''' <summary>Campata: luce tra gli assi degli appoggi e luce netta tra i fili, in m.</summary>
Public Class Campata
    Public Property Lunghezza As Double
    Public Property LunghezzaNetta As Double
End Class

''' <summary>Appoggio: larghezza in cm; Vincolo 1 = incastro, 0 = appoggio semplice.</summary>
Public Class Appoggio
    Public Property Larghezza As Double
    Public Property Vincolo As Integer
End Class
