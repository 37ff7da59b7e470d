Partial Public NotInheritable Class Solaio_Putrelle
    Inherits System.Windows.Forms.Form

    Friend WithEvents TenthNumericInput As BoxN.BoxN
    Public WithEvents CoefPropostoM As System.Windows.Forms.Label
End Class
