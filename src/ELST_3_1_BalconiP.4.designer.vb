Partial Public NotInheritable Class ELST_3_1_BalconiP
    Inherits System.Windows.Forms.Form

    Public WithEvents lblR11 As System.Windows.Forms.Label
    Public WithEvents lblR10 As System.Windows.Forms.Label
    Friend WithEvents SlabActionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StressNumericBox9 As BoxNumerico.BoxNumerico
    Friend WithEvents StressNumericBox8 As BoxNumerico.BoxNumerico
    Public WithEvents lblR09 As System.Windows.Forms.Label
    Public WithEvents lblR08 As System.Windows.Forms.Label
    Public WithEvents lblR11a As System.Windows.Forms.Label
    Public WithEvents lblR10a As System.Windows.Forms.Label
    Public WithEvents lblR09a As System.Windows.Forms.Label
    Public WithEvents lblR08a As System.Windows.Forms.Label
    Friend WithEvents gbCriteri As System.Windows.Forms.GroupBox
    Friend WithEvents TipProvider As System.Windows.Forms.ToolTip
    Friend WithEvents BalanceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StressLabel13 As System.Windows.Forms.Label
    Friend WithEvents StressLabel12 As System.Windows.Forms.Label
    Friend WithEvents Eta1Label As System.Windows.Forms.Label
    Friend WithEvents StressNumericBox13 As BoxNumerico.BoxNumerico
    Friend WithEvents StressNumericBox12 As BoxNumerico.BoxNumerico
    Friend WithEvents Eta2Label As System.Windows.Forms.Label
    Public WithEvents cboPietra_Lastra As System.Windows.Forms.ComboBox
    Public WithEvents cboPietra_Mensole As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Public WithEvents lblMa As System.Windows.Forms.Label
    Public WithEvents lblMc As System.Windows.Forms.Label
    Public WithEvents lblMb As System.Windows.Forms.Label
    Public WithEvents lblGamma As System.Windows.Forms.Label
    Public WithEvents lblSigma1amm As System.Windows.Forms.Label
    Public WithEvents lblTau1amm As System.Windows.Forms.Label
    Friend WithEvents DeltaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ReductionPanel As System.Windows.Forms.Panel
    Friend WithEvents SeismicZoneLabel1 As System.Windows.Forms.Label
    Friend WithEvents OutputPanel As System.Windows.Forms.Panel
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents cmdSTAMPA As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button

End Class
