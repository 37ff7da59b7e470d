Partial Public NotInheritable Class SolaiUNIC_SLU_OLD
    Inherits System.Windows.Forms.Form

    Friend WithEvents BoxNCampate As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL1 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumerico2 As BoxNumerico.BoxNumerico
    Friend WithEvents Nota As System.Windows.Forms.Label
End Class
