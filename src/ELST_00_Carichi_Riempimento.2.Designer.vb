Partial Class ELST_00_Carichi_Riempimento
    Inherits System.Windows.Forms.Form

    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents optionR2 As Opzione.opzione
    Friend WithEvents optionR1 As Opzione.opzione
    Public WithEvents cbTavellone2 As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cls2Box As BoxN.BoxN
    Friend WithEvents supplementaryPourGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents cls3Box As BoxN.BoxN
    Friend WithEvents optionR3 As Opzione.opzione
    Friend WithEvents option2 As Opzione.opzione
    Friend WithEvents option1 As Opzione.opzione
    Friend WithEvents cls1Box As BoxN.BoxN
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents option5 As Opzione.opzione
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents slabThicknessBox As BoxN.BoxN
    Friend WithEvents completionPourGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents clsC1Box As BoxN.BoxN
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents clsC3Box As BoxN.BoxN
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents clsC2Box As BoxN.BoxN
    Friend WithEvents optionR2c As Opzione.opzione
    Friend WithEvents optionR3c As Opzione.opzione
    Friend WithEvents optionR1c As Opzione.opzione
    Friend WithEvents option6 As Opzione.opzione
    Friend WithEvents stratumGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents option3 As Opzione.opzione
    Friend WithEvents loadTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents anyStratumLoadBox As BoxN.BoxN
    Friend WithEvents option0 As Opzione.opzione
    Friend WithEvents tabPage0 As System.Windows.Forms.TabPage

End Class
