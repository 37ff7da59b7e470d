Partial Public NotInheritable Class Solaio_Traliccio
    Inherits System.Windows.Forms.Form

    Public WithEvents sCR2 As System.Windows.Forms.Label
    Public WithEvents sS4 As System.Windows.Forms.Label
    Public WithEvents sS3 As System.Windows.Forms.Label
    Public WithEvents sS1 As System.Windows.Forms.Label
    Public WithEvents sS2 As System.Windows.Forms.Label
    Public WithEvents sT11 As System.Windows.Forms.Label
    Public WithEvents sT10 As System.Windows.Forms.Label
    Public WithEvents sT9 As System.Windows.Forms.Label
    Public WithEvents sT8 As System.Windows.Forms.Label
    Public WithEvents sT6 As System.Windows.Forms.Label
    Public WithEvents sT7 As System.Windows.Forms.Label
    Public WithEvents sT5 As System.Windows.Forms.Label
    Public WithEvents sT4 As System.Windows.Forms.Label
    Public WithEvents sT2 As System.Windows.Forms.Label
    Public WithEvents sT3 As System.Windows.Forms.Label
    Public WithEvents sT1 As System.Windows.Forms.Label
    Public WithEvents sS5 As System.Windows.Forms.Label
    Public WithEvents sS6 As System.Windows.Forms.Label
    Public WithEvents sS7 As System.Windows.Forms.Label
    Public WithEvents sS8 As System.Windows.Forms.Label
    Friend WithEvents Nota As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelDiametri As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents sMonconeLungo As System.Windows.Forms.Label
    Public WithEvents sMonconeCorto As System.Windows.Forms.Label
    Public WithEvents sAggiuntivo As System.Windows.Forms.Label
    Public WithEvents SDI2 As System.Windows.Forms.Label
    Public WithEvents sDI1 As System.Windows.Forms.Label
    Public WithEvents sM1 As System.Windows.Forms.Label
    Public WithEvents sG2 As System.Windows.Forms.Label
    Public WithEvents sG1 As System.Windows.Forms.Label
    Public WithEvents sIncastroD As System.Windows.Forms.Label
    Public WithEvents sMezzeria As System.Windows.Forms.Label
    Public WithEvents sIncastroS As System.Windows.Forms.Label
    Friend WithEvents Lnetta As BoxN.BoxN
    Friend WithEvents CR1 As BoxN.BoxN
    Friend WithEvents CR2 As BoxN.BoxN
    Friend WithEvents CR3 As BoxN.BoxN
    Public WithEvents sDiametro As System.Windows.Forms.Label

End Class
