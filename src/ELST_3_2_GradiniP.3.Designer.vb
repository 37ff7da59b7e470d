Partial NotInheritable Class ELST_3_2_GradiniP
    Inherits System.Windows.Forms.Form

    Public WithEvents Tau2Label As System.Windows.Forms.Label
    Friend WithEvents _exitButton As System.Windows.Forms.Button
    Friend WithEvents _geometry5Box As BoxNumerico.BoxNumerico
    Public WithEvents G05aLabel As System.Windows.Forms.Label
    Public WithEvents G05Label As System.Windows.Forms.Label
    Friend WithEvents _slabGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _accidentalMaxOption As Opzione.opzione
    Friend WithEvents _accidentalReducedOption As Opzione.opzione
    Friend WithEvents _actionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _slabActionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _stress5Box As BoxNumerico.BoxNumerico
    Friend WithEvents _stress4Box As BoxNumerico.BoxNumerico
    Public WithEvents R09Label As System.Windows.Forms.Label
    Public WithEvents R08Label As System.Windows.Forms.Label
    Public WithEvents R09aLabel As System.Windows.Forms.Label
    Public WithEvents R08aLabel As System.Windows.Forms.Label
    Friend WithEvents _criteriaGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _toolTip As System.Windows.Forms.ToolTip
    Friend WithEvents _equilibriumGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _stress12Label As System.Windows.Forms.Label
    Friend WithEvents _eta1Label As System.Windows.Forms.Label
    Friend WithEvents _stress6Box As BoxNumerico.BoxNumerico
    Public WithEvents cboPietra_Lastra As System.Windows.Forms.ComboBox
    Friend WithEvents _buttonPanel As System.Windows.Forms.Panel
    Public WithEvents MaLabel As System.Windows.Forms.Label
    Public WithEvents McLabel As System.Windows.Forms.Label
    Public WithEvents MbLabel As System.Windows.Forms.Label
    Public WithEvents lblGamma As System.Windows.Forms.Label
    Public WithEvents lblSigma1amm As System.Windows.Forms.Label
    Public WithEvents Tau1AmmLabel As System.Windows.Forms.Label
    Friend WithEvents _deltaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _reductionPanel As System.Windows.Forms.Panel
    Friend WithEvents _subtitleLabel As System.Windows.Forms.Label
    Friend WithEvents _outputPanel As System.Windows.Forms.Panel
    Friend WithEvents _inputPanel As System.Windows.Forms.Panel
    Friend WithEvents _calculateButton As System.Windows.Forms.Button
    Friend WithEvents cmdSTAMPA As System.Windows.Forms.Button
    Friend WithEvents _helpButton As System.Windows.Forms.Button
    Friend WithEvents _typeOption4 As Opzione.opzione
    Friend WithEvents _typePanel As System.Windows.Forms.Panel
    Friend WithEvents _load4Box As BoxNumerico.BoxNumerico
    Public WithEvents C4Label As System.Windows.Forms.Label
End Class
