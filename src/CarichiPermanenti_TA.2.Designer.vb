Partial Public NotInheritable Class CarichiPermanenti_TA
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public WithEvents ValueLabel8 As System.Windows.Forms.Label
    Public WithEvents ValueLabel5 As System.Windows.Forms.Label
    Public WithEvents ValueLabel6 As System.Windows.Forms.Label
    Public WithEvents ValueLabel1 As System.Windows.Forms.Label
    Public WithEvents ValueLabel4 As System.Windows.Forms.Label
    Public WithEvents ValueLabel3 As System.Windows.Forms.Label
    Public WithEvents ValueLabel7 As System.Windows.Forms.Label
    Public WithEvents ValueLabel2 As System.Windows.Forms.Label
#End Region

End Class
