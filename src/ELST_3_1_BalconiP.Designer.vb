Partial Class ELST_3_1_BalconiP
    Inherits System.Windows.Forms.Form

    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents NumericInput1 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericInput2 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericInput3 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericInput4 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericInput5 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericInput6 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericInput7 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericInput8 As BoxNumerico.BoxNumerico
    Friend WithEvents RadioOption1 As Opzione.opzione
    Friend WithEvents RadioOption2 As Opzione.opzione
    Friend WithEvents RadioOption3 As Opzione.opzione
    Friend WithEvents RadioOption4 As Opzione.opzione
    Friend WithEvents RadioOption5 As Opzione.opzione
    Friend WithEvents PanelReduction As System.Windows.Forms.Panel
    Friend WithEvents ComboDelta As System.Windows.Forms.ComboBox
    Friend WithEvents LabelZS1 As System.Windows.Forms.Label
    Friend WithEvents GroupCriteria As System.Windows.Forms.GroupBox
    Friend WithEvents ModeOptionA As Opzione.opzione
    Friend WithEvents ModeOptionB As Opzione.opzione
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents BeamGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents IotaBox As BoxNumerico.BoxNumerico
    Friend WithEvents KappaBox As BoxNumerico.BoxNumerico
    Friend WithEvents LeaveNumericInput1 As BoxNumerico.BoxNumerico
    Friend WithEvents LeaveNumericInput2 As BoxNumerico.BoxNumerico
    Friend WithEvents LeaveNumericInput3 As BoxNumerico.BoxNumerico
    Friend WithEvents LeaveNumericInput4 As BoxNumerico.BoxNumerico
    Friend WithEvents LeaveNumericInput5 As BoxNumerico.BoxNumerico
    Friend WithEvents LeaveNumericInput6 As BoxNumerico.BoxNumerico
    Friend WithEvents LeaveNumericInput7 As BoxNumerico.BoxNumerico
    Friend WithEvents LeaveNumericInput8 As BoxNumerico.BoxNumerico
    Friend WithEvents ValuesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ThetaBox As BoxNumerico.BoxNumerico
    Friend WithEvents FirstValueBox As BoxNumerico.BoxNumerico
    Friend WithEvents ButtonCalculate As System.Windows.Forms.Button
    Friend WithEvents SlabTauBox As BoxNumerico.BoxNumerico
    Friend WithEvents TauBox As BoxNumerico.BoxNumerico
    Friend WithEvents JoistTauBox As BoxNumerico.BoxNumerico
    Friend WithEvents JoistSigmaBox As BoxNumerico.BoxNumerico
    Friend WithEvents EpsilonBox As BoxNumerico.BoxNumerico
    Friend WithEvents ZetaBox As BoxNumerico.BoxNumerico
    Friend WithEvents SlabSigmaBox As BoxNumerico.BoxNumerico
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ActionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents BeamMomentBox As BoxNumerico.BoxNumerico
    Friend WithEvents BeamShearBox As BoxNumerico.BoxNumerico
    Friend WithEvents SolLastraGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BoxR08 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxR09 As BoxNumerico.BoxNumerico
    Friend WithEvents GroupEquilibrium As System.Windows.Forms.GroupBox
    Friend WithEvents BoxR12 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxR13 As BoxNumerico.BoxNumerico
    Friend WithEvents LabelEta1 As System.Windows.Forms.Label
    Friend WithEvents LabelEta2 As System.Windows.Forms.Label
    Friend WithEvents LabelR12 As System.Windows.Forms.Label
    Friend WithEvents LabelR13 As System.Windows.Forms.Label
    Friend WithEvents PanelButtons As System.Windows.Forms.Panel
    Friend WithEvents PanelOutput As System.Windows.Forms.Panel
    Friend WithEvents PanelInput As System.Windows.Forms.Panel

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELST_3_1_BalconiP))
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.pbLavagna = New System.Windows.Forms.PictureBox()
        Me.gbMateriali = New System.Windows.Forms.GroupBox()
        Me.lblTau1amm = New System.Windows.Forms.Label()
        Me.lblSigma1amm = New System.Windows.Forms.Label()
        Me.lblGamma = New System.Windows.Forms.Label()
        Me.lblMa = New System.Windows.Forms.Label()
        Me.lblMc = New System.Windows.Forms.Label()
        Me.lblMb = New System.Windows.Forms.Label()
        Me.NumericInput5 = New BoxNumerico.BoxNumerico()
        Me.cboPietra_Mensole = New System.Windows.Forms.ComboBox()
        Me.NumericInput6 = New BoxNumerico.BoxNumerico()
        Me.cboPietra_Lastra = New System.Windows.Forms.ComboBox()
        Me.NumericInput1 = New BoxNumerico.BoxNumerico()
        Me.NumericInput2 = New BoxNumerico.BoxNumerico()
        Me.NumericInput3 = New BoxNumerico.BoxNumerico()
        Me.NumericInput4 = New BoxNumerico.BoxNumerico()
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox()
        Me.SteelTypeLabel = New System.Windows.Forms.Label()
        Me.Tau1Label = New System.Windows.Forms.Label()
        Me.lblSigma1 = New System.Windows.Forms.Label()
        Me.SlabLabel = New System.Windows.Forms.Label()
        Me.CorbelLabel = New System.Windows.Forms.Label()
        Me.gbTipo = New System.Windows.Forms.GroupBox()
        Me.RadioOption1 = New Opzione.opzione()
        Me.RadioOption2 = New Opzione.opzione()
        Me.RadioOption3 = New Opzione.opzione()
        Me.gbZonaSismica = New System.Windows.Forms.GroupBox()
        Me.PanelReduction = New System.Windows.Forms.Panel()
        Me.ComboDelta = New System.Windows.Forms.ComboBox()
        Me.LabelZS1 = New System.Windows.Forms.Label()
        Me.GroupCriteria = New System.Windows.Forms.GroupBox()
        Me.ModeOptionB = New Opzione.opzione()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.ModeOptionA = New Opzione.opzione()
        Me.RadioOption4 = New Opzione.opzione()
        Me.RadioOption5 = New Opzione.opzione()
        Me.gbCarichi = New System.Windows.Forms.GroupBox()
        Me.NumericInput7 = New BoxNumerico.BoxNumerico()
        Me.NumericInput8 = New BoxNumerico.BoxNumerico()
        Me.SnowLoadLabel = New System.Windows.Forms.Label()
        Me.VerticalLoadsLabel = New System.Windows.Forms.Label()
        Me.gbGeometria = New System.Windows.Forms.GroupBox()
        Me.BeamGroupBox = New System.Windows.Forms.GroupBox()
        Me.GridLabel11 = New System.Windows.Forms.Label()
        Me.GridLabel12 = New System.Windows.Forms.Label()
        Me.IotaBox = New BoxNumerico.BoxNumerico()
        Me.KappaBox = New BoxNumerico.BoxNumerico()
        Me.AltGridLabel11 = New System.Windows.Forms.Label()
        Me.AltGridLabel12 = New System.Windows.Forms.Label()
        Me.GridLabel07 = New System.Windows.Forms.Label()
        Me.GridLabel09 = New System.Windows.Forms.Label()
        Me.cboPutrella = New System.Windows.Forms.ComboBox()
        Me.GridLabel08 = New System.Windows.Forms.Label()
        Me.JoistSectionLabel = New System.Windows.Forms.Label()
        Me.GridLabel10 = New System.Windows.Forms.Label()
        Me.LeaveNumericInput1 = New BoxNumerico.BoxNumerico()
        Me.AltGridLabel07 = New System.Windows.Forms.Label()
        Me.LeaveNumericInput2 = New BoxNumerico.BoxNumerico()
        Me.AltGridLabel08 = New System.Windows.Forms.Label()
        Me.LeaveNumericInput3 = New BoxNumerico.BoxNumerico()
        Me.AltGridLabel09 = New System.Windows.Forms.Label()
        Me.LeaveNumericInput4 = New BoxNumerico.BoxNumerico()
        Me.AltGridLabel10 = New System.Windows.Forms.Label()
        Me.ValuesGroupBox = New System.Windows.Forms.GroupBox()
        Me.LeaveNumericInput8 = New BoxNumerico.BoxNumerico()
        Me.ThetaBox = New BoxNumerico.BoxNumerico()
        Me.GridLabel04 = New System.Windows.Forms.Label()
        Me.AltGridLabel05 = New System.Windows.Forms.Label()
        Me.GridLabel03 = New System.Windows.Forms.Label()
        Me.GridLabel05 = New System.Windows.Forms.Label()
        Me.GridLabel02 = New System.Windows.Forms.Label()
        Me.LeaveNumericInput5 = New BoxNumerico.BoxNumerico()
        Me.GridLabel01 = New System.Windows.Forms.Label()
        Me.AltGridLabel01 = New System.Windows.Forms.Label()
        Me.AltGridLabel02 = New System.Windows.Forms.Label()
        Me.AltGridLabel03 = New System.Windows.Forms.Label()
        Me.AltGridLabel04 = New System.Windows.Forms.Label()
        Me.AltGridLabel06 = New System.Windows.Forms.Label()
        Me.FirstValueBox = New BoxNumerico.BoxNumerico()
        Me.LeaveNumericInput7 = New BoxNumerico.BoxNumerico()
        Me.GridLabel06 = New System.Windows.Forms.Label()
        Me.LeaveNumericInput6 = New BoxNumerico.BoxNumerico()
        Me.ButtonCalculate = New System.Windows.Forms.Button()
        Me.gbTensioni = New System.Windows.Forms.GroupBox()
        Me.SlabTauBox = New BoxNumerico.BoxNumerico()
        Me.TauBox = New BoxNumerico.BoxNumerico()
        Me.JoistTauBox = New BoxNumerico.BoxNumerico()
        Me.JoistSigmaBox = New BoxNumerico.BoxNumerico()
        Me.EpsilonBox = New BoxNumerico.BoxNumerico()
        Me.ZetaBox = New BoxNumerico.BoxNumerico()
        Me.SlabSigmaBox = New BoxNumerico.BoxNumerico()
        Me.ResultLabel03 = New System.Windows.Forms.Label()
        Me.ResultLabel01 = New System.Windows.Forms.Label()
        Me.ResultLabel05 = New System.Windows.Forms.Label()
        Me.lblSigma2 = New System.Windows.Forms.Label()
        Me.TauLabel2 = New System.Windows.Forms.Label()
        Me.ResultLabel06 = New System.Windows.Forms.Label()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.OptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.ActionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.lblR11a = New System.Windows.Forms.Label()
        Me.lblR10a = New System.Windows.Forms.Label()
        Me.BeamMomentBox = New BoxNumerico.BoxNumerico()
        Me.BeamShearBox = New BoxNumerico.BoxNumerico()
        Me.lblR11 = New System.Windows.Forms.Label()
        Me.lblR10 = New System.Windows.Forms.Label()
        Me.SolLastraGroup = New System.Windows.Forms.GroupBox()
        Me.lblR09a = New System.Windows.Forms.Label()
        Me.lblR08a = New System.Windows.Forms.Label()
        Me.BoxR09 = New BoxNumerico.BoxNumerico()
        Me.BoxR08 = New BoxNumerico.BoxNumerico()
        Me.lblR09 = New System.Windows.Forms.Label()
        Me.lblR08 = New System.Windows.Forms.Label()
        Me.GroupEquilibrium = New System.Windows.Forms.GroupBox()
        Me.BoxR13 = New BoxNumerico.BoxNumerico()
        Me.BoxR12 = New BoxNumerico.BoxNumerico()
        Me.LabelEta2 = New System.Windows.Forms.Label()
        Me.LabelEta1 = New System.Windows.Forms.Label()
        Me.LabelR13 = New System.Windows.Forms.Label()
        Me.LabelR12 = New System.Windows.Forms.Label()
        Me.PanelButtons = New System.Windows.Forms.Panel()
        Me.cmdSTAMPA = New System.Windows.Forms.Button()
        Me.PanelOutput = New System.Windows.Forms.Panel()
        Me.PanelInput = New System.Windows.Forms.Panel()
        CType(Me.pbLavagna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMateriali.SuspendLayout()
        Me.gbTipo.SuspendLayout()
        Me.gbZonaSismica.SuspendLayout()
        Me.PanelReduction.SuspendLayout()
        Me.GroupCriteria.SuspendLayout()
        Me.gbCarichi.SuspendLayout()
        Me.gbGeometria.SuspendLayout()
        Me.BeamGroupBox.SuspendLayout()
        Me.ValuesGroupBox.SuspendLayout()
        Me.gbTensioni.SuspendLayout()
        Me.OptionsGroupBox.SuspendLayout()
        Me.ActionsGroupBox.SuspendLayout()
        Me.SolLastraGroup.SuspendLayout()
        Me.GroupEquilibrium.SuspendLayout()
        Me.PanelButtons.SuspendLayout()
        Me.PanelOutput.SuspendLayout()
        Me.PanelInput.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Linen
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusLabel.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.StatusLabel.Location = New System.Drawing.Point(0, 556)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(990, 32)
        Me.StatusLabel.TabIndex = 124
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbLavagna
        '
        Me.pbLavagna.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pbLavagna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLavagna.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbLavagna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pbLavagna.Location = New System.Drawing.Point(5, 355)
        Me.pbLavagna.Name = "pbLavagna"
        Me.pbLavagna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pbLavagna.Size = New System.Drawing.Size(675, 200)
        Me.pbLavagna.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbLavagna.TabIndex = 133
        Me.pbLavagna.TabStop = False
        '
        'gbMateriali
        '
        Me.gbMateriali.BackColor = System.Drawing.Color.Azure
        Me.gbMateriali.Controls.Add(Me.lblTau1amm)
        Me.gbMateriali.Controls.Add(Me.lblSigma1amm)
        Me.gbMateriali.Controls.Add(Me.lblGamma)
        Me.gbMateriali.Controls.Add(Me.lblMa)
        Me.gbMateriali.Controls.Add(Me.lblMc)
        Me.gbMateriali.Controls.Add(Me.lblMb)
        Me.gbMateriali.Controls.Add(Me.NumericInput5)
        Me.gbMateriali.Controls.Add(Me.cboPietra_Mensole)
        Me.gbMateriali.Controls.Add(Me.NumericInput6)
        Me.gbMateriali.Controls.Add(Me.cboPietra_Lastra)
        Me.gbMateriali.Controls.Add(Me.NumericInput1)
        Me.gbMateriali.Controls.Add(Me.NumericInput2)
        Me.gbMateriali.Controls.Add(Me.NumericInput3)
        Me.gbMateriali.Controls.Add(Me.NumericInput4)
        Me.gbMateriali.Controls.Add(Me.cboTipoDiFerro)
        Me.gbMateriali.Controls.Add(Me.SteelTypeLabel)
        Me.gbMateriali.Controls.Add(Me.Tau1Label)
        Me.gbMateriali.Controls.Add(Me.lblSigma1)
        Me.gbMateriali.Controls.Add(Me.SlabLabel)
        Me.gbMateriali.Controls.Add(Me.CorbelLabel)
        Me.gbMateriali.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMateriali.ForeColor = System.Drawing.Color.Blue
        Me.gbMateriali.Location = New System.Drawing.Point(200, 200)
        Me.gbMateriali.Name = "gbMateriali"
        Me.gbMateriali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbMateriali.Size = New System.Drawing.Size(470, 130)
        Me.gbMateriali.TabIndex = 127
        Me.gbMateriali.TabStop = False
        Me.gbMateriali.Text = "Materiali"
        '
        'lblTau1amm
        '
        Me.lblTau1amm.AutoSize = True
        Me.lblTau1amm.BackColor = System.Drawing.Color.Transparent
        Me.lblTau1amm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTau1amm.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTau1amm.ForeColor = System.Drawing.Color.Blue
        Me.lblTau1amm.Location = New System.Drawing.Point(426, 18)
        Me.lblTau1amm.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTau1amm.Name = "lblTau1amm"
        Me.lblTau1amm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTau1amm.Size = New System.Drawing.Size(26, 12)
        Me.lblTau1amm.TabIndex = 116
        Me.lblTau1amm.Text = "Tau am"
        Me.lblTau1amm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSigma1amm
        '
        Me.lblSigma1amm.AutoSize = True
        Me.lblSigma1amm.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma1amm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma1amm.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma1amm.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma1amm.Location = New System.Drawing.Point(377, 18)
        Me.lblSigma1amm.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSigma1amm.Name = "lblSigma1amm"
        Me.lblSigma1amm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma1amm.Size = New System.Drawing.Size(26, 12)
        Me.lblSigma1amm.TabIndex = 115
        Me.lblSigma1amm.Text = "Sigma am"
        Me.lblSigma1amm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGamma
        '
        Me.lblGamma.BackColor = System.Drawing.Color.Transparent
        Me.lblGamma.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGamma.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamma.ForeColor = System.Drawing.Color.Blue
        Me.lblGamma.Location = New System.Drawing.Point(290, 8)
        Me.lblGamma.Name = "lblGamma"
        Me.lblGamma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGamma.Size = New System.Drawing.Size(64, 20)
        Me.lblGamma.TabIndex = 113
        Me.lblGamma.Text = "Gamma m"
        Me.lblGamma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMa
        '
        Me.lblMa.BackColor = System.Drawing.Color.Transparent
        Me.lblMa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMa.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMa.Location = New System.Drawing.Point(290, 30)
        Me.lblMa.Name = "lblMa"
        Me.lblMa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMa.Size = New System.Drawing.Size(64, 14)
        Me.lblMa.TabIndex = 112
        Me.lblMa.Text = "Pietra Mensole"
        Me.lblMa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMc
        '
        Me.lblMc.BackColor = System.Drawing.Color.Transparent
        Me.lblMc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMc.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMc.Location = New System.Drawing.Point(410, 30)
        Me.lblMc.Name = "lblMc"
        Me.lblMc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMc.Size = New System.Drawing.Size(50, 14)
        Me.lblMc.TabIndex = 111
        Me.lblMc.Text = "Sp.giunto"
        Me.lblMc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMb
        '
        Me.lblMb.BackColor = System.Drawing.Color.Transparent
        Me.lblMb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMb.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMb.Location = New System.Drawing.Point(360, 30)
        Me.lblMb.Name = "lblMb"
        Me.lblMb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMb.Size = New System.Drawing.Size(50, 14)
        Me.lblMb.TabIndex = 110
        Me.lblMb.Text = "Ancoraggi"
        Me.lblMb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericInput5
        '
        Me.NumericInput5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumericInput5.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericInput5.ConsentiZero = True
        Me.NumericInput5.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericInput5.Location = New System.Drawing.Point(290, 72)
        Me.NumericInput5.MantieniColore = False
        Me.NumericInput5.Multiline = True
        Me.NumericInput5.Name = "NumericInput5"
        Me.NumericInput5.NumeroCifreDecimali = 1
        Me.NumericInput5.SempreDecimali = False
        Me.NumericInput5.Size = New System.Drawing.Size(64, 22)
        Me.NumericInput5.TabIndex = 89
        Me.NumericInput5.Text = "0.0"
        Me.NumericInput5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericInput5.Valore = 0R
        Me.NumericInput5.ValoreMassimo = 10000R
        Me.NumericInput5.ValoreMinimo = 0R
        '
        'cboPietra_Mensole
        '
        Me.cboPietra_Mensole.BackColor = System.Drawing.Color.PowderBlue
        Me.cboPietra_Mensole.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPietra_Mensole.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPietra_Mensole.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPietra_Mensole.Location = New System.Drawing.Point(55, 72)
        Me.cboPietra_Mensole.Name = "cboPietra_Mensole"
        Me.cboPietra_Mensole.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPietra_Mensole.Size = New System.Drawing.Size(230, 22)
        Me.cboPietra_Mensole.TabIndex = 101
        '
        'NumericInput6
        '
        Me.NumericInput6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumericInput6.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericInput6.ConsentiZero = True
        Me.NumericInput6.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericInput6.Location = New System.Drawing.Point(290, 48)
        Me.NumericInput6.MantieniColore = False
        Me.NumericInput6.Multiline = True
        Me.NumericInput6.Name = "NumericInput6"
        Me.NumericInput6.NumeroCifreDecimali = 1
        Me.NumericInput6.SempreDecimali = False
        Me.NumericInput6.Size = New System.Drawing.Size(64, 22)
        Me.NumericInput6.TabIndex = 88
        Me.NumericInput6.Text = "0.0"
        Me.NumericInput6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericInput6.Valore = 0R
        Me.NumericInput6.ValoreMassimo = 10000R
        Me.NumericInput6.ValoreMinimo = 0R
        '
        'cboPietra_Lastra
        '
        Me.cboPietra_Lastra.BackColor = System.Drawing.Color.PowderBlue
        Me.cboPietra_Lastra.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPietra_Lastra.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPietra_Lastra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPietra_Lastra.Location = New System.Drawing.Point(55, 48)
        Me.cboPietra_Lastra.Name = "cboPietra_Lastra"
        Me.cboPietra_Lastra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPietra_Lastra.Size = New System.Drawing.Size(230, 21)
        Me.cboPietra_Lastra.TabIndex = 100
        '
        'NumericInput1
        '
        Me.NumericInput1.BackColor = System.Drawing.Color.PowderBlue
        Me.NumericInput1.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericInput1.ConsentiZero = True
        Me.NumericInput1.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericInput1.Location = New System.Drawing.Point(410, 72)
        Me.NumericInput1.MantieniColore = False
        Me.NumericInput1.Multiline = True
        Me.NumericInput1.Name = "NumericInput1"
        Me.NumericInput1.NumeroCifreDecimali = 2
        Me.NumericInput1.SempreDecimali = False
        Me.NumericInput1.Size = New System.Drawing.Size(50, 22)
        Me.NumericInput1.TabIndex = 97
        Me.NumericInput1.Text = "0.00"
        Me.NumericInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.NumericInput1, "Tau admissibile")
        Me.NumericInput1.Valore = 0R
        Me.NumericInput1.ValoreMassimo = 1000R
        Me.NumericInput1.ValoreMinimo = 0R
        '
        'NumericInput2
        '
        Me.NumericInput2.BackColor = System.Drawing.Color.PowderBlue
        Me.NumericInput2.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericInput2.ConsentiZero = True
        Me.NumericInput2.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericInput2.Location = New System.Drawing.Point(360, 72)
        Me.NumericInput2.MantieniColore = False
        Me.NumericInput2.Multiline = True
        Me.NumericInput2.Name = "NumericInput2"
        Me.NumericInput2.NumeroCifreDecimali = 2
        Me.NumericInput2.SempreDecimali = False
        Me.NumericInput2.Size = New System.Drawing.Size(50, 22)
        Me.NumericInput2.TabIndex = 96
        Me.NumericInput2.Text = "0.00"
        Me.NumericInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.NumericInput2, "Sigma Ammissibile")
        Me.NumericInput2.Valore = 0R
        Me.NumericInput2.ValoreMassimo = 1000R
        Me.NumericInput2.ValoreMinimo = 0R
        '
        'NumericInput3
        '
        Me.NumericInput3.BackColor = System.Drawing.Color.PowderBlue
        Me.NumericInput3.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericInput3.ConsentiZero = True
        Me.NumericInput3.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericInput3.Location = New System.Drawing.Point(410, 48)
        Me.NumericInput3.MantieniColore = False
        Me.NumericInput3.Multiline = True
        Me.NumericInput3.Name = "NumericInput3"
        Me.NumericInput3.NumeroCifreDecimali = 2
        Me.NumericInput3.SempreDecimali = False
        Me.NumericInput3.Size = New System.Drawing.Size(50, 22)
        Me.NumericInput3.TabIndex = 95
        Me.NumericInput3.Text = "0.00"
        Me.NumericInput3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.NumericInput3, "Sforzo normale ammissibile")
        Me.NumericInput3.Valore = 0R
        Me.NumericInput3.ValoreMassimo = 1000R
        Me.NumericInput3.ValoreMinimo = 0R
        '
        'NumericInput4
        '
        Me.NumericInput4.BackColor = System.Drawing.Color.PowderBlue
        Me.NumericInput4.ColoreFocus = System.Drawing.Color.Indigo
        Me.NumericInput4.ConsentiZero = True
        Me.NumericInput4.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericInput4.Location = New System.Drawing.Point(360, 48)
        Me.NumericInput4.MantieniColore = False
        Me.NumericInput4.Multiline = True
        Me.NumericInput4.Name = "NumericInput4"
        Me.NumericInput4.NumeroCifreDecimali = 2
        Me.NumericInput4.SempreDecimali = False
        Me.NumericInput4.Size = New System.Drawing.Size(50, 22)
        Me.NumericInput4.TabIndex = 94
        Me.NumericInput4.Text = "0.00"
        Me.NumericInput4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.NumericInput4, "Momento resistente ammissibile")
        Me.NumericInput4.Valore = 0R
        Me.NumericInput4.ValoreMassimo = 1000R
        Me.NumericInput4.ValoreMinimo = 0R
        '
        'cboTipoDiFerro
        '
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.PowderBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"Tondino", "Piatto", "Piatto TWM"})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(55, 96)
        Me.cboTipoDiFerro.Name = "cboTipoDiFerro"
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(124, 23)
        Me.cboTipoDiFerro.TabIndex = 91
        '
        'SteelTypeLabel
        '
        Me.SteelTypeLabel.BackColor = System.Drawing.Color.Transparent
        Me.SteelTypeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SteelTypeLabel.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelTypeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SteelTypeLabel.Location = New System.Drawing.Point(2, 96)
        Me.SteelTypeLabel.Name = "lblM3"
        Me.SteelTypeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SteelTypeLabel.Size = New System.Drawing.Size(50, 20)
        Me.SteelTypeLabel.TabIndex = 92
        Me.SteelTypeLabel.Text = "Tipo acc."
        Me.SteelTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tau1Label
        '
        Me.Tau1Label.AutoSize = True
        Me.Tau1Label.BackColor = System.Drawing.Color.Transparent
        Me.Tau1Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Tau1Label.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tau1Label.ForeColor = System.Drawing.Color.Blue
        Me.Tau1Label.Location = New System.Drawing.Point(414, 8)
        Me.Tau1Label.Name = "lblTau1"
        Me.Tau1Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tau1Label.Size = New System.Drawing.Size(15, 20)
        Me.Tau1Label.TabIndex = 88
        Me.Tau1Label.Text = "T"
        Me.Tau1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSigma1
        '
        Me.lblSigma1.AutoSize = True
        Me.lblSigma1.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma1.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma1.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSigma1.Location = New System.Drawing.Point(362, 8)
        Me.lblSigma1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSigma1.Name = "lblSigma1"
        Me.lblSigma1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma1.Size = New System.Drawing.Size(18, 20)
        Me.lblSigma1.TabIndex = 87
        Me.lblSigma1.Text = "σ"
        Me.lblSigma1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SlabLabel
        '
        Me.SlabLabel.BackColor = System.Drawing.Color.Transparent
        Me.SlabLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlabLabel.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlabLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SlabLabel.Location = New System.Drawing.Point(2, 48)
        Me.SlabLabel.Name = "lblM1"
        Me.SlabLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlabLabel.Size = New System.Drawing.Size(50, 22)
        Me.SlabLabel.TabIndex = 5
        Me.SlabLabel.Text = "Lastra"
        Me.SlabLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CorbelLabel
        '
        Me.CorbelLabel.BackColor = System.Drawing.Color.Transparent
        Me.CorbelLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CorbelLabel.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorbelLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CorbelLabel.Location = New System.Drawing.Point(2, 72)
        Me.CorbelLabel.Name = "lblM2"
        Me.CorbelLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CorbelLabel.Size = New System.Drawing.Size(50, 22)
        Me.CorbelLabel.TabIndex = 4
        Me.CorbelLabel.Text = "Mensola"
        Me.CorbelLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTipo
        '
        Me.gbTipo.BackColor = System.Drawing.Color.LavenderBlush
        Me.gbTipo.Controls.Add(Me.RadioOption1)
        Me.gbTipo.Controls.Add(Me.RadioOption2)
        Me.gbTipo.Controls.Add(Me.RadioOption3)
        Me.gbTipo.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTipo.ForeColor = System.Drawing.Color.Blue
        Me.gbTipo.Location = New System.Drawing.Point(5, 5)
        Me.gbTipo.Name = "gbTipo"
        Me.gbTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbTipo.Size = New System.Drawing.Size(190, 80)
        Me.gbTipo.TabIndex = 128
        Me.gbTipo.TabStop = False
        Me.gbTipo.Text = "Tipo"
        '
        'RadioOption1
        '
        Me.RadioOption1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.RadioOption1.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioOption1.ForeColor = System.Drawing.Color.Blue
        Me.RadioOption1.Location = New System.Drawing.Point(8, 55)
        Me.RadioOption1.Name = "RadioButtonCTT"
        Me.RadioOption1.Size = New System.Drawing.Size(180, 20)
        Me.RadioOption1.TabIndex = 87
        Me.RadioOption1.Text = "Zona Sismica="
        '
        'RadioOption2
        '
        Me.RadioOption2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.RadioOption2.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioOption2.ForeColor = System.Drawing.Color.Blue
        Me.RadioOption2.Location = New System.Drawing.Point(8, 35)
        Me.RadioOption2.Name = "RadioButtonBAL"
        Me.RadioOption2.Size = New System.Drawing.Size(180, 20)
        Me.RadioOption2.TabIndex = 86
        Me.RadioOption2.Text = "Tipo accelerogramma"
        '
        'RadioOption3
        '
        Me.RadioOption3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.RadioOption3.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioOption3.ForeColor = System.Drawing.Color.Blue
        Me.RadioOption3.Location = New System.Drawing.Point(8, 15)
        Me.RadioOption3.Name = "RadioButtonSBAL"
        Me.RadioOption3.Size = New System.Drawing.Size(180, 20)
        Me.RadioOption3.TabIndex = 85
        Me.RadioOption3.Text = "Modalità"
        '
        'gbZonaSismica
        '
        Me.gbZonaSismica.BackColor = System.Drawing.Color.Azure
        Me.gbZonaSismica.Controls.Add(Me.PanelReduction)
        Me.gbZonaSismica.Controls.Add(Me.GroupCriteria)
        Me.gbZonaSismica.Controls.Add(Me.RadioOption4)
        Me.gbZonaSismica.Controls.Add(Me.RadioOption5)
        Me.gbZonaSismica.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbZonaSismica.ForeColor = System.Drawing.Color.Blue
        Me.gbZonaSismica.Location = New System.Drawing.Point(5, 95)
        Me.gbZonaSismica.Name = "gbZonaSismica"
        Me.gbZonaSismica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbZonaSismica.Size = New System.Drawing.Size(190, 160)
        Me.gbZonaSismica.TabIndex = 129
        Me.gbZonaSismica.TabStop = False
        Me.gbZonaSismica.Text = "Caratteristiche Sismiche"
        '
        'PanelReduction
        '
        Me.PanelReduction.Controls.Add(Me.ComboDelta)
        Me.PanelReduction.Controls.Add(Me.LabelZS1)
        Me.PanelReduction.Location = New System.Drawing.Point(9, 40)
        Me.PanelReduction.Name = "PanelReduction"
        Me.PanelReduction.Size = New System.Drawing.Size(162, 51)
        Me.PanelReduction.TabIndex = 140
        '
        'ComboDelta
        '
        Me.ComboDelta.BackColor = System.Drawing.Color.Lavender
        Me.ComboDelta.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDelta.FormattingEnabled = True
        Me.ComboDelta.Items.AddRange(New Object() {"0,1", "0,2", "0,3"})
        Me.ComboDelta.Location = New System.Drawing.Point(90, 13)
        Me.ComboDelta.Name = "ComboDelta"
        Me.ComboDelta.Size = New System.Drawing.Size(60, 23)
        Me.ComboDelta.TabIndex = 138
        Me.ToolTip.SetToolTip(Me.ComboDelta, "Rapporto accelerazioni")
        '
        'LabelZS1
        '
        Me.LabelZS1.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZS1.Location = New System.Drawing.Point(3, 2)
        Me.LabelZS1.Name = "LabelZS1"
        Me.LabelZS1.Size = New System.Drawing.Size(81, 45)
        Me.LabelZS1.TabIndex = 139
        Me.LabelZS1.Text = "Rapporto Accelerazioni"
        Me.LabelZS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupCriteria
        '
        Me.GroupCriteria.Controls.Add(Me.ModeOptionB)
        Me.GroupCriteria.Controls.Add(Me.NoteLabel)
        Me.GroupCriteria.Controls.Add(Me.ModeOptionA)
        Me.GroupCriteria.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupCriteria.Location = New System.Drawing.Point(8, 95)
        Me.GroupCriteria.Name = "GroupCriteria"
        Me.GroupCriteria.Size = New System.Drawing.Size(167, 58)
        Me.GroupCriteria.TabIndex = 137
        Me.GroupCriteria.TabStop = False
        Me.GroupCriteria.Text = "Così più cosà"
        '
        'ModeOptionB
        '
        Me.ModeOptionB.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ModeOptionB.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeOptionB.ForeColor = System.Drawing.Color.Blue
        Me.ModeOptionB.Location = New System.Drawing.Point(78, 30)
        Me.ModeOptionB.Name = "ModeOptionB"
        Me.ModeOptionB.Size = New System.Drawing.Size(75, 24)
        Me.ModeOptionB.TabIndex = 78
        Me.ModeOptionB.Text = "Ortogonale"
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.Color.Azure
        Me.NoteLabel.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Black
        Me.NoteLabel.Location = New System.Drawing.Point(4, 14)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(160, 18)
        Me.NoteLabel.TabIndex = 77
        Me.NoteLabel.Text = "Direzione sollecitante:"
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ModeOptionA
        '
        Me.ModeOptionA.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ModeOptionA.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeOptionA.ForeColor = System.Drawing.Color.Blue
        Me.ModeOptionA.Location = New System.Drawing.Point(14, 30)
        Me.ModeOptionA.Name = "ModeOptionA"
        Me.ModeOptionA.Size = New System.Drawing.Size(59, 24)
        Me.ModeOptionA.TabIndex = 79
        Me.ModeOptionA.Text = "Parallela"
        '
        'RadioOption4
        '
        Me.RadioOption4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.RadioOption4.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioOption4.ForeColor = System.Drawing.Color.Blue
        Me.RadioOption4.Location = New System.Drawing.Point(100, 14)
        Me.RadioOption4.Name = "RadioOption4"
        Me.RadioOption4.Size = New System.Drawing.Size(60, 24)
        Me.RadioOption4.TabIndex = 4
        Me.RadioOption4.Text = "Destra"
        '
        'RadioOption5
        '
        Me.RadioOption5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.RadioOption5.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioOption5.ForeColor = System.Drawing.Color.Blue
        Me.RadioOption5.Location = New System.Drawing.Point(20, 14)
        Me.RadioOption5.Name = "RadioOption5"
        Me.RadioOption5.Size = New System.Drawing.Size(60, 24)
        Me.RadioOption5.TabIndex = 3
        Me.RadioOption5.Text = "Alta"
        '
        'gbCarichi
        '
        Me.gbCarichi.BackColor = System.Drawing.Color.Azure
        Me.gbCarichi.Controls.Add(Me.NumericInput7)
        Me.gbCarichi.Controls.Add(Me.NumericInput8)
        Me.gbCarichi.Controls.Add(Me.SnowLoadLabel)
        Me.gbCarichi.Controls.Add(Me.VerticalLoadsLabel)
        Me.gbCarichi.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCarichi.ForeColor = System.Drawing.Color.Blue
        Me.gbCarichi.Location = New System.Drawing.Point(5, 260)
        Me.gbCarichi.Name = "gbCarichi"
        Me.gbCarichi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbCarichi.Size = New System.Drawing.Size(190, 70)
        Me.gbCarichi.TabIndex = 126
        Me.gbCarichi.TabStop = False
        Me.gbCarichi.Text = "Carichi"
        '
        'NumericInput7
        '
        Me.NumericInput7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumericInput7.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericInput7.ConsentiZero = True
        Me.NumericInput7.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericInput7.Location = New System.Drawing.Point(120, 42)
        Me.NumericInput7.MantieniColore = False
        Me.NumericInput7.Multiline = True
        Me.NumericInput7.Name = "NumericInput7"
        Me.NumericInput7.NumeroCifreDecimali = 1
        Me.NumericInput7.SempreDecimali = False
        Me.NumericInput7.Size = New System.Drawing.Size(64, 22)
        Me.NumericInput7.TabIndex = 87
        Me.NumericInput7.Text = "0.0"
        Me.NumericInput7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericInput7.Valore = 0R
        Me.NumericInput7.ValoreMassimo = 1000R
        Me.NumericInput7.ValoreMinimo = 0R
        '
        'NumericInput8
        '
        Me.NumericInput8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumericInput8.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericInput8.ConsentiZero = True
        Me.NumericInput8.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericInput8.Location = New System.Drawing.Point(120, 22)
        Me.NumericInput8.MantieniColore = False
        Me.NumericInput8.Multiline = True
        Me.NumericInput8.Name = "NumericInput8"
        Me.NumericInput8.NumeroCifreDecimali = 1
        Me.NumericInput8.SempreDecimali = False
        Me.NumericInput8.Size = New System.Drawing.Size(64, 22)
        Me.NumericInput8.TabIndex = 86
        Me.NumericInput8.Text = "0.0"
        Me.NumericInput8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericInput8.Valore = 0R
        Me.NumericInput8.ValoreMassimo = 500R
        Me.NumericInput8.ValoreMinimo = 0R
        '
        'SnowLoadLabel
        '
        Me.SnowLoadLabel.BackColor = System.Drawing.Color.Transparent
        Me.SnowLoadLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SnowLoadLabel.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SnowLoadLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SnowLoadLabel.Location = New System.Drawing.Point(8, 42)
        Me.SnowLoadLabel.Name = "lblC2"
        Me.SnowLoadLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SnowLoadLabel.Size = New System.Drawing.Size(105, 22)
        Me.SnowLoadLabel.TabIndex = 18
        Me.SnowLoadLabel.Text = "Carico neve"
        Me.SnowLoadLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VerticalLoadsLabel
        '
        Me.VerticalLoadsLabel.BackColor = System.Drawing.Color.Transparent
        Me.VerticalLoadsLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.VerticalLoadsLabel.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerticalLoadsLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VerticalLoadsLabel.Location = New System.Drawing.Point(8, 20)
        Me.VerticalLoadsLabel.Name = "lblC1"
        Me.VerticalLoadsLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VerticalLoadsLabel.Size = New System.Drawing.Size(105, 22)
        Me.VerticalLoadsLabel.TabIndex = 16
        Me.VerticalLoadsLabel.Text = "Carichi verticali"
        Me.VerticalLoadsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbGeometria
        '
        Me.gbGeometria.BackColor = System.Drawing.Color.Azure
        Me.gbGeometria.Controls.Add(Me.BeamGroupBox)
        Me.gbGeometria.Controls.Add(Me.ValuesGroupBox)
        Me.gbGeometria.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbGeometria.ForeColor = System.Drawing.Color.Blue
        Me.gbGeometria.Location = New System.Drawing.Point(200, 5)
        Me.gbGeometria.Name = "gbGeometria"
        Me.gbGeometria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbGeometria.Size = New System.Drawing.Size(470, 190)
        Me.gbGeometria.TabIndex = 125
        Me.gbGeometria.TabStop = False
        Me.gbGeometria.Text = "Geometria"
        '
        'BeamGroupBox
        '
        Me.BeamGroupBox.Controls.Add(Me.GridLabel11)
        Me.BeamGroupBox.Controls.Add(Me.GridLabel12)
        Me.BeamGroupBox.Controls.Add(Me.IotaBox)
        Me.BeamGroupBox.Controls.Add(Me.KappaBox)
        Me.BeamGroupBox.Controls.Add(Me.AltGridLabel11)
        Me.BeamGroupBox.Controls.Add(Me.AltGridLabel12)
        Me.BeamGroupBox.Controls.Add(Me.GridLabel07)
        Me.BeamGroupBox.Controls.Add(Me.GridLabel09)
        Me.BeamGroupBox.Controls.Add(Me.cboPutrella)
        Me.BeamGroupBox.Controls.Add(Me.GridLabel08)
        Me.BeamGroupBox.Controls.Add(Me.JoistSectionLabel)
        Me.BeamGroupBox.Controls.Add(Me.GridLabel10)
        Me.BeamGroupBox.Controls.Add(Me.LeaveNumericInput1)
        Me.BeamGroupBox.Controls.Add(Me.AltGridLabel07)
        Me.BeamGroupBox.Controls.Add(Me.LeaveNumericInput2)
        Me.BeamGroupBox.Controls.Add(Me.AltGridLabel08)
        Me.BeamGroupBox.Controls.Add(Me.LeaveNumericInput3)
        Me.BeamGroupBox.Controls.Add(Me.AltGridLabel09)
        Me.BeamGroupBox.Controls.Add(Me.LeaveNumericInput4)
        Me.BeamGroupBox.Controls.Add(Me.AltGridLabel10)
        Me.BeamGroupBox.Location = New System.Drawing.Point(235, 15)
        Me.BeamGroupBox.Name = "BeamGroupBox"
        Me.BeamGroupBox.Size = New System.Drawing.Size(225, 172)
        Me.BeamGroupBox.TabIndex = 61
        Me.BeamGroupBox.TabStop = False
        Me.BeamGroupBox.Text = "Muretto a secco"
        '
        'GridLabel11
        '
        Me.GridLabel11.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel11.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel11.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel11.Location = New System.Drawing.Point(6, 95)
        Me.GridLabel11.Name = "lblG11"
        Me.GridLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel11.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel11.TabIndex = 57
        Me.GridLabel11.Text = "Lunghezza [m]"
        Me.GridLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GridLabel12
        '
        Me.GridLabel12.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel12.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel12.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel12.Location = New System.Drawing.Point(6, 115)
        Me.GridLabel12.Name = "LblG12"
        Me.GridLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel12.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel12.TabIndex = 58
        Me.GridLabel12.Text = "Profondità [m]"
        Me.GridLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IotaBox
        '
        Me.IotaBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.IotaBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.IotaBox.ConsentiZero = True
        Me.IotaBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IotaBox.Location = New System.Drawing.Point(160, 115)
        Me.IotaBox.MantieniColore = False
        Me.IotaBox.Multiline = True
        Me.IotaBox.Name = "IotaBox"
        Me.IotaBox.NumeroCifreDecimali = 1
        Me.IotaBox.SempreDecimali = False
        Me.IotaBox.Size = New System.Drawing.Size(60, 19)
        Me.IotaBox.TabIndex = 62
        Me.IotaBox.Text = "0.0"
        Me.IotaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IotaBox.Valore = 0R
        Me.IotaBox.ValoreMassimo = 1000R
        Me.IotaBox.ValoreMinimo = 0R
        '
        'KappaBox
        '
        Me.KappaBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.KappaBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.KappaBox.ConsentiZero = True
        Me.KappaBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KappaBox.Location = New System.Drawing.Point(160, 95)
        Me.KappaBox.MantieniColore = False
        Me.KappaBox.Multiline = True
        Me.KappaBox.Name = "KappaBox"
        Me.KappaBox.NumeroCifreDecimali = 1
        Me.KappaBox.SempreDecimali = False
        Me.KappaBox.Size = New System.Drawing.Size(60, 19)
        Me.KappaBox.TabIndex = 61
        Me.KappaBox.Text = "0.0"
        Me.KappaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KappaBox.Valore = 0R
        Me.KappaBox.ValoreMassimo = 1000R
        Me.KappaBox.ValoreMinimo = 0R
        '
        'AltGridLabel11
        '
        Me.AltGridLabel11.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel11.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel11.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel11.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel11.Location = New System.Drawing.Point(128, 95)
        Me.AltGridLabel11.Name = "lblG11a"
        Me.AltGridLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel11.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel11.TabIndex = 59
        Me.AltGridLabel11.Text = "L1="
        Me.AltGridLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AltGridLabel12
        '
        Me.AltGridLabel12.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel12.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel12.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel12.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel12.Location = New System.Drawing.Point(128, 115)
        Me.AltGridLabel12.Name = "lblG12a"
        Me.AltGridLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel12.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel12.TabIndex = 60
        Me.AltGridLabel12.Text = "L2="
        Me.AltGridLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridLabel07
        '
        Me.GridLabel07.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel07.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel07.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel07.Location = New System.Drawing.Point(6, 15)
        Me.GridLabel07.Name = "lblG07"
        Me.GridLabel07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel07.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel07.TabIndex = 28
        Me.GridLabel07.Text = "N° filari"
        Me.GridLabel07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GridLabel09
        '
        Me.GridLabel09.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel09.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel09.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel09.Location = New System.Drawing.Point(6, 55)
        Me.GridLabel09.Name = "lblG09"
        Me.GridLabel09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel09.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel09.TabIndex = 26
        Me.GridLabel09.Text = "Sporgenza [m]"
        Me.GridLabel09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboPutrella
        '
        Me.cboPutrella.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboPutrella.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPutrella.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPutrella.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPutrella.Items.AddRange(New Object() {"70x100", "200x100", "200x150", "200x200", "250x100", "250x125", "300x100", "400x Piccolo", "400x Medio", "400x Max", "500x Piccolo", "500x Medio", "500x Max", "600x Piccolo", "600x Medio", "600x Max", "700x Piccolo", "700x Medio"})
        Me.cboPutrella.Location = New System.Drawing.Point(160, 138)
        Me.cboPutrella.Name = "cboPutrella"
        Me.cboPutrella.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPutrella.Size = New System.Drawing.Size(60, 22)
        Me.cboPutrella.TabIndex = 56
        '
        'GridLabel08
        '
        Me.GridLabel08.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel08.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel08.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel08.Location = New System.Drawing.Point(6, 35)
        Me.GridLabel08.Name = "lblG08"
        Me.GridLabel08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel08.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel08.TabIndex = 27
        Me.GridLabel08.Text = "N° putrelle/filare"
        Me.GridLabel08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'JoistSectionLabel
        '
        Me.JoistSectionLabel.BackColor = System.Drawing.Color.Transparent
        Me.JoistSectionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.JoistSectionLabel.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JoistSectionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JoistSectionLabel.Location = New System.Drawing.Point(6, 138)
        Me.JoistSectionLabel.Name = "lblG13"
        Me.JoistSectionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JoistSectionLabel.Size = New System.Drawing.Size(120, 19)
        Me.JoistSectionLabel.TabIndex = 55
        Me.JoistSectionLabel.Text = "Sez. putrella"
        Me.JoistSectionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GridLabel10
        '
        Me.GridLabel10.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel10.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel10.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel10.Location = New System.Drawing.Point(6, 75)
        Me.GridLabel10.Name = "lblG10"
        Me.GridLabel10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel10.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel10.TabIndex = 31
        Me.GridLabel10.Text = "Altezza [m]"
        Me.GridLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LeaveNumericInput1
        '
        Me.LeaveNumericInput1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LeaveNumericInput1.ColoreFocus = System.Drawing.Color.Ivory
        Me.LeaveNumericInput1.ConsentiZero = True
        Me.LeaveNumericInput1.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeaveNumericInput1.Location = New System.Drawing.Point(160, 75)
        Me.LeaveNumericInput1.MantieniColore = False
        Me.LeaveNumericInput1.Multiline = True
        Me.LeaveNumericInput1.Name = "LeaveNumericInput1"
        Me.LeaveNumericInput1.NumeroCifreDecimali = 1
        Me.LeaveNumericInput1.SempreDecimali = False
        Me.LeaveNumericInput1.Size = New System.Drawing.Size(60, 19)
        Me.LeaveNumericInput1.TabIndex = 52
        Me.LeaveNumericInput1.Text = "0.0"
        Me.LeaveNumericInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LeaveNumericInput1.Valore = 0R
        Me.LeaveNumericInput1.ValoreMassimo = 1000R
        Me.LeaveNumericInput1.ValoreMinimo = 0R
        '
        'AltGridLabel07
        '
        Me.AltGridLabel07.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel07.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel07.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel07.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel07.Location = New System.Drawing.Point(128, 15)
        Me.AltGridLabel07.Name = "lblG07a"
        Me.AltGridLabel07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel07.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel07.TabIndex = 36
        Me.AltGridLabel07.Text = "nf="
        Me.AltGridLabel07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LeaveNumericInput2
        '
        Me.LeaveNumericInput2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LeaveNumericInput2.ColoreFocus = System.Drawing.Color.Ivory
        Me.LeaveNumericInput2.ConsentiZero = True
        Me.LeaveNumericInput2.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeaveNumericInput2.Location = New System.Drawing.Point(160, 55)
        Me.LeaveNumericInput2.MantieniColore = False
        Me.LeaveNumericInput2.Multiline = True
        Me.LeaveNumericInput2.Name = "LeaveNumericInput2"
        Me.LeaveNumericInput2.NumeroCifreDecimali = 1
        Me.LeaveNumericInput2.SempreDecimali = False
        Me.LeaveNumericInput2.Size = New System.Drawing.Size(60, 19)
        Me.LeaveNumericInput2.TabIndex = 51
        Me.LeaveNumericInput2.Text = "0.0"
        Me.LeaveNumericInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LeaveNumericInput2.Valore = 0R
        Me.LeaveNumericInput2.ValoreMassimo = 1000R
        Me.LeaveNumericInput2.ValoreMinimo = 0R
        '
        'AltGridLabel08
        '
        Me.AltGridLabel08.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel08.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel08.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel08.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel08.Location = New System.Drawing.Point(128, 35)
        Me.AltGridLabel08.Name = "lblG08a"
        Me.AltGridLabel08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel08.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel08.TabIndex = 37
        Me.AltGridLabel08.Text = "b1="
        Me.AltGridLabel08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LeaveNumericInput3
        '
        Me.LeaveNumericInput3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LeaveNumericInput3.ColoreFocus = System.Drawing.Color.Ivory
        Me.LeaveNumericInput3.ConsentiZero = True
        Me.LeaveNumericInput3.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeaveNumericInput3.Location = New System.Drawing.Point(160, 35)
        Me.LeaveNumericInput3.MantieniColore = False
        Me.LeaveNumericInput3.Multiline = True
        Me.LeaveNumericInput3.Name = "LeaveNumericInput3"
        Me.LeaveNumericInput3.NumeroCifreDecimali = 1
        Me.LeaveNumericInput3.SempreDecimali = False
        Me.LeaveNumericInput3.Size = New System.Drawing.Size(60, 19)
        Me.LeaveNumericInput3.TabIndex = 50
        Me.LeaveNumericInput3.Text = "0.0"
        Me.LeaveNumericInput3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LeaveNumericInput3.Valore = 0R
        Me.LeaveNumericInput3.ValoreMassimo = 1000R
        Me.LeaveNumericInput3.ValoreMinimo = 0R
        '
        'AltGridLabel09
        '
        Me.AltGridLabel09.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel09.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel09.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel09.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel09.Location = New System.Drawing.Point(128, 55)
        Me.AltGridLabel09.Name = "lblG09a"
        Me.AltGridLabel09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel09.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel09.TabIndex = 38
        Me.AltGridLabel09.Text = "s="
        Me.AltGridLabel09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LeaveNumericInput4
        '
        Me.LeaveNumericInput4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LeaveNumericInput4.ColoreFocus = System.Drawing.Color.Ivory
        Me.LeaveNumericInput4.ConsentiZero = True
        Me.LeaveNumericInput4.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeaveNumericInput4.Location = New System.Drawing.Point(160, 15)
        Me.LeaveNumericInput4.MantieniColore = False
        Me.LeaveNumericInput4.Multiline = True
        Me.LeaveNumericInput4.Name = "LeaveNumericInput4"
        Me.LeaveNumericInput4.NumeroCifreDecimali = 1
        Me.LeaveNumericInput4.SempreDecimali = False
        Me.LeaveNumericInput4.Size = New System.Drawing.Size(60, 19)
        Me.LeaveNumericInput4.TabIndex = 49
        Me.LeaveNumericInput4.Text = "0.0"
        Me.LeaveNumericInput4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LeaveNumericInput4.Valore = 0R
        Me.LeaveNumericInput4.ValoreMassimo = 1000R
        Me.LeaveNumericInput4.ValoreMinimo = 0R
        '
        'AltGridLabel10
        '
        Me.AltGridLabel10.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel10.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel10.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel10.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel10.Location = New System.Drawing.Point(128, 75)
        Me.AltGridLabel10.Name = "lblG10a"
        Me.AltGridLabel10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel10.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel10.TabIndex = 39
        Me.AltGridLabel10.Text = "h="
        Me.AltGridLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValuesGroupBox
        '
        Me.ValuesGroupBox.Controls.Add(Me.LeaveNumericInput8)
        Me.ValuesGroupBox.Controls.Add(Me.ThetaBox)
        Me.ValuesGroupBox.Controls.Add(Me.GridLabel04)
        Me.ValuesGroupBox.Controls.Add(Me.AltGridLabel05)
        Me.ValuesGroupBox.Controls.Add(Me.GridLabel03)
        Me.ValuesGroupBox.Controls.Add(Me.GridLabel05)
        Me.ValuesGroupBox.Controls.Add(Me.GridLabel02)
        Me.ValuesGroupBox.Controls.Add(Me.LeaveNumericInput5)
        Me.ValuesGroupBox.Controls.Add(Me.GridLabel01)
        Me.ValuesGroupBox.Controls.Add(Me.AltGridLabel01)
        Me.ValuesGroupBox.Controls.Add(Me.AltGridLabel02)
        Me.ValuesGroupBox.Controls.Add(Me.AltGridLabel03)
        Me.ValuesGroupBox.Controls.Add(Me.AltGridLabel04)
        Me.ValuesGroupBox.Controls.Add(Me.AltGridLabel06)
        Me.ValuesGroupBox.Controls.Add(Me.FirstValueBox)
        Me.ValuesGroupBox.Controls.Add(Me.LeaveNumericInput7)
        Me.ValuesGroupBox.Controls.Add(Me.GridLabel06)
        Me.ValuesGroupBox.Controls.Add(Me.LeaveNumericInput6)
        Me.ValuesGroupBox.Location = New System.Drawing.Point(6, 15)
        Me.ValuesGroupBox.Name = "ValuesGroupBox"
        Me.ValuesGroupBox.Size = New System.Drawing.Size(225, 172)
        Me.ValuesGroupBox.TabIndex = 60
        Me.ValuesGroupBox.TabStop = False
        Me.ValuesGroupBox.Text = "Blocchi"
        '
        'LeaveNumericInput8
        '
        Me.LeaveNumericInput8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LeaveNumericInput8.ColoreFocus = System.Drawing.Color.Ivory
        Me.LeaveNumericInput8.ConsentiZero = True
        Me.LeaveNumericInput8.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeaveNumericInput8.Location = New System.Drawing.Point(160, 35)
        Me.LeaveNumericInput8.MantieniColore = False
        Me.LeaveNumericInput8.Multiline = True
        Me.LeaveNumericInput8.Name = "LeaveNumericInput8"
        Me.LeaveNumericInput8.NumeroCifreDecimali = 1
        Me.LeaveNumericInput8.SempreDecimali = False
        Me.LeaveNumericInput8.Size = New System.Drawing.Size(60, 19)
        Me.LeaveNumericInput8.TabIndex = 1
        Me.LeaveNumericInput8.Text = "0.0"
        Me.LeaveNumericInput8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LeaveNumericInput8.Valore = 0R
        Me.LeaveNumericInput8.ValoreMassimo = 1000R
        Me.LeaveNumericInput8.ValoreMinimo = 0R
        '
        'ThetaBox
        '
        Me.ThetaBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ThetaBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.ThetaBox.ConsentiZero = True
        Me.ThetaBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThetaBox.Location = New System.Drawing.Point(160, 95)
        Me.ThetaBox.MantieniColore = False
        Me.ThetaBox.Multiline = True
        Me.ThetaBox.Name = "ThetaBox"
        Me.ThetaBox.NumeroCifreDecimali = 1
        Me.ThetaBox.SempreDecimali = False
        Me.ThetaBox.Size = New System.Drawing.Size(60, 19)
        Me.ThetaBox.TabIndex = 5
        Me.ThetaBox.Text = "0.0"
        Me.ThetaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ThetaBox.Valore = 0R
        Me.ThetaBox.ValoreMassimo = 1000R
        Me.ThetaBox.ValoreMinimo = 0R
        '
        'GridLabel04
        '
        Me.GridLabel04.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel04.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel04.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel04.Location = New System.Drawing.Point(6, 75)
        Me.GridLabel04.Name = "lblG04"
        Me.GridLabel04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel04.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel04.TabIndex = 11
        Me.GridLabel04.Text = "Sporgenza [m]"
        Me.GridLabel04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AltGridLabel05
        '
        Me.AltGridLabel05.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel05.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel05.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel05.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel05.Location = New System.Drawing.Point(128, 95)
        Me.AltGridLabel05.Name = "lblG05a"
        Me.AltGridLabel05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel05.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel05.TabIndex = 58
        Me.AltGridLabel05.Text = "L1="
        Me.AltGridLabel05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridLabel03
        '
        Me.GridLabel03.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel03.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel03.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel03.Location = New System.Drawing.Point(6, 55)
        Me.GridLabel03.Name = "lblG03"
        Me.GridLabel03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel03.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel03.TabIndex = 12
        Me.GridLabel03.Text = "Interasse [m]"
        Me.GridLabel03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GridLabel05
        '
        Me.GridLabel05.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel05.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel05.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel05.Location = New System.Drawing.Point(6, 95)
        Me.GridLabel05.Name = "lblG05"
        Me.GridLabel05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel05.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel05.TabIndex = 57
        Me.GridLabel05.Text = "Lunghezza [m]"
        Me.GridLabel05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GridLabel02
        '
        Me.GridLabel02.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel02.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel02.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel02.Location = New System.Drawing.Point(6, 35)
        Me.GridLabel02.Name = "lblG02"
        Me.GridLabel02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel02.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel02.TabIndex = 13
        Me.GridLabel02.Text = "# Blocchi/filare"
        Me.GridLabel02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LeaveNumericInput5
        '
        Me.LeaveNumericInput5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LeaveNumericInput5.ColoreFocus = System.Drawing.Color.Ivory
        Me.LeaveNumericInput5.ConsentiZero = True
        Me.LeaveNumericInput5.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeaveNumericInput5.Location = New System.Drawing.Point(160, 115)
        Me.LeaveNumericInput5.MantieniColore = False
        Me.LeaveNumericInput5.Multiline = True
        Me.LeaveNumericInput5.Name = "LeaveNumericInput5"
        Me.LeaveNumericInput5.NumeroCifreDecimali = 1
        Me.LeaveNumericInput5.SempreDecimali = False
        Me.LeaveNumericInput5.Size = New System.Drawing.Size(60, 19)
        Me.LeaveNumericInput5.TabIndex = 6
        Me.LeaveNumericInput5.Text = "0.0"
        Me.LeaveNumericInput5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LeaveNumericInput5.Valore = 0R
        Me.LeaveNumericInput5.ValoreMassimo = 1000R
        Me.LeaveNumericInput5.ValoreMinimo = 0R
        '
        'GridLabel01
        '
        Me.GridLabel01.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel01.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel01.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel01.Location = New System.Drawing.Point(6, 15)
        Me.GridLabel01.Name = "lblG01"
        Me.GridLabel01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel01.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel01.TabIndex = 14
        Me.GridLabel01.Text = "# filari"
        Me.GridLabel01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AltGridLabel01
        '
        Me.AltGridLabel01.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel01.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel01.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel01.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel01.Location = New System.Drawing.Point(128, 15)
        Me.AltGridLabel01.Name = "lblG01a"
        Me.AltGridLabel01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel01.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel01.TabIndex = 40
        Me.AltGridLabel01.Text = "nf="
        Me.AltGridLabel01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AltGridLabel02
        '
        Me.AltGridLabel02.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel02.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel02.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel02.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel02.Location = New System.Drawing.Point(128, 35)
        Me.AltGridLabel02.Name = "lblG02a"
        Me.AltGridLabel02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel02.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel02.TabIndex = 41
        Me.AltGridLabel02.Text = "nb="
        Me.AltGridLabel02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AltGridLabel03
        '
        Me.AltGridLabel03.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel03.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel03.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel03.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel03.Location = New System.Drawing.Point(128, 55)
        Me.AltGridLabel03.Name = "lblG03a"
        Me.AltGridLabel03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel03.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel03.TabIndex = 42
        Me.AltGridLabel03.Text = "s="
        Me.AltGridLabel03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AltGridLabel04
        '
        Me.AltGridLabel04.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel04.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel04.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel04.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel04.Location = New System.Drawing.Point(128, 75)
        Me.AltGridLabel04.Name = "lblG04a"
        Me.AltGridLabel04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel04.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel04.TabIndex = 43
        Me.AltGridLabel04.Text = "h="
        Me.AltGridLabel04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AltGridLabel06
        '
        Me.AltGridLabel06.BackColor = System.Drawing.Color.Transparent
        Me.AltGridLabel06.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltGridLabel06.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltGridLabel06.ForeColor = System.Drawing.Color.Blue
        Me.AltGridLabel06.Location = New System.Drawing.Point(128, 115)
        Me.AltGridLabel06.Name = "lblG06a"
        Me.AltGridLabel06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltGridLabel06.Size = New System.Drawing.Size(30, 19)
        Me.AltGridLabel06.TabIndex = 35
        Me.AltGridLabel06.Text = "L2="
        Me.AltGridLabel06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstValueBox
        '
        Me.FirstValueBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FirstValueBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.FirstValueBox.ConsentiZero = True
        Me.FirstValueBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstValueBox.Location = New System.Drawing.Point(160, 15)
        Me.FirstValueBox.MantieniColore = False
        Me.FirstValueBox.Multiline = True
        Me.FirstValueBox.Name = "FirstValueBox"
        Me.FirstValueBox.NumeroCifreDecimali = 1
        Me.FirstValueBox.SempreDecimali = False
        Me.FirstValueBox.Size = New System.Drawing.Size(60, 19)
        Me.FirstValueBox.TabIndex = 0
        Me.FirstValueBox.Text = "0.0"
        Me.FirstValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FirstValueBox.Valore = 0R
        Me.FirstValueBox.ValoreMassimo = 1000R
        Me.FirstValueBox.ValoreMinimo = 0R
        '
        'LeaveNumericInput7
        '
        Me.LeaveNumericInput7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LeaveNumericInput7.ColoreFocus = System.Drawing.Color.Ivory
        Me.LeaveNumericInput7.ConsentiZero = True
        Me.LeaveNumericInput7.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeaveNumericInput7.Location = New System.Drawing.Point(160, 55)
        Me.LeaveNumericInput7.MantieniColore = False
        Me.LeaveNumericInput7.Multiline = True
        Me.LeaveNumericInput7.Name = "LeaveNumericInput7"
        Me.LeaveNumericInput7.NumeroCifreDecimali = 1
        Me.LeaveNumericInput7.SempreDecimali = False
        Me.LeaveNumericInput7.Size = New System.Drawing.Size(60, 19)
        Me.LeaveNumericInput7.TabIndex = 2
        Me.LeaveNumericInput7.Text = "0.0"
        Me.LeaveNumericInput7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LeaveNumericInput7.Valore = 0R
        Me.LeaveNumericInput7.ValoreMassimo = 1000R
        Me.LeaveNumericInput7.ValoreMinimo = 0R
        '
        'GridLabel06
        '
        Me.GridLabel06.BackColor = System.Drawing.Color.Transparent
        Me.GridLabel06.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridLabel06.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridLabel06.Location = New System.Drawing.Point(6, 115)
        Me.GridLabel06.Name = "lblG06"
        Me.GridLabel06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GridLabel06.Size = New System.Drawing.Size(120, 19)
        Me.GridLabel06.TabIndex = 29
        Me.GridLabel06.Text = "Diametro foro [mm]"
        Me.GridLabel06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LeaveNumericInput6
        '
        Me.LeaveNumericInput6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LeaveNumericInput6.ColoreFocus = System.Drawing.Color.Ivory
        Me.LeaveNumericInput6.ConsentiZero = True
        Me.LeaveNumericInput6.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeaveNumericInput6.Location = New System.Drawing.Point(160, 75)
        Me.LeaveNumericInput6.MantieniColore = False
        Me.LeaveNumericInput6.Multiline = True
        Me.LeaveNumericInput6.Name = "LeaveNumericInput6"
        Me.LeaveNumericInput6.NumeroCifreDecimali = 1
        Me.LeaveNumericInput6.SempreDecimali = False
        Me.LeaveNumericInput6.Size = New System.Drawing.Size(60, 19)
        Me.LeaveNumericInput6.TabIndex = 4
        Me.LeaveNumericInput6.Text = "0.0"
        Me.LeaveNumericInput6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LeaveNumericInput6.Valore = 0R
        Me.LeaveNumericInput6.ValoreMassimo = 1000R
        Me.LeaveNumericInput6.ValoreMinimo = 0R
        '
        'ButtonCalculate
        '
        Me.ButtonCalculate.BackColor = System.Drawing.Color.MistyRose
        Me.ButtonCalculate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonCalculate.Image = My.Resources.Resources.CALC
        Me.ButtonCalculate.Location = New System.Drawing.Point(0, 2)
        Me.ButtonCalculate.Name = "ButtonCalculate"
        Me.ButtonCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonCalculate.Size = New System.Drawing.Size(60, 40)
        Me.ButtonCalculate.TabIndex = 131
        Me.ButtonCalculate.UseVisualStyleBackColor = False
        '
        'gbTensioni
        '
        Me.gbTensioni.BackColor = System.Drawing.Color.Ivory
        Me.gbTensioni.Controls.Add(Me.SlabTauBox)
        Me.gbTensioni.Controls.Add(Me.TauBox)
        Me.gbTensioni.Controls.Add(Me.JoistTauBox)
        Me.gbTensioni.Controls.Add(Me.JoistSigmaBox)
        Me.gbTensioni.Controls.Add(Me.EpsilonBox)
        Me.gbTensioni.Controls.Add(Me.ZetaBox)
        Me.gbTensioni.Controls.Add(Me.SlabSigmaBox)
        Me.gbTensioni.Controls.Add(Me.ResultLabel03)
        Me.gbTensioni.Controls.Add(Me.ResultLabel01)
        Me.gbTensioni.Controls.Add(Me.ResultLabel05)
        Me.gbTensioni.Controls.Add(Me.lblSigma2)
        Me.gbTensioni.Controls.Add(Me.TauLabel2)
        Me.gbTensioni.Controls.Add(Me.ResultLabel06)
        Me.gbTensioni.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTensioni.ForeColor = System.Drawing.Color.Crimson
        Me.gbTensioni.Location = New System.Drawing.Point(10, 175)
        Me.gbTensioni.Margin = New System.Windows.Forms.Padding(0)
        Me.gbTensioni.Name = "gbTensioni"
        Me.gbTensioni.Padding = New System.Windows.Forms.Padding(0)
        Me.gbTensioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbTensioni.Size = New System.Drawing.Size(280, 130)
        Me.gbTensioni.TabIndex = 130
        Me.gbTensioni.TabStop = False
        Me.gbTensioni.Text = "Tensioni sul muretto"
        '
        'SlabTauBox
        '
        Me.SlabTauBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.SlabTauBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SlabTauBox.ConsentiZero = True
        Me.SlabTauBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlabTauBox.Location = New System.Drawing.Point(200, 33)
        Me.SlabTauBox.MantieniColore = False
        Me.SlabTauBox.Multiline = True
        Me.SlabTauBox.Name = "SlabTauBox"
        Me.SlabTauBox.NumeroCifreDecimali = 2
        Me.SlabTauBox.ReadOnly = True
        Me.SlabTauBox.SempreDecimali = False
        Me.SlabTauBox.Size = New System.Drawing.Size(64, 22)
        Me.SlabTauBox.TabIndex = 111
        Me.SlabTauBox.Text = "0.00"
        Me.SlabTauBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SlabTauBox.Valore = 0R
        Me.SlabTauBox.ValoreMassimo = 1000R
        Me.SlabTauBox.ValoreMinimo = 0R
        '
        'TauBox
        '
        Me.TauBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TauBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.TauBox.ConsentiZero = True
        Me.TauBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TauBox.Location = New System.Drawing.Point(200, 55)
        Me.TauBox.MantieniColore = False
        Me.TauBox.Multiline = True
        Me.TauBox.Name = "TauBox"
        Me.TauBox.NumeroCifreDecimali = 2
        Me.TauBox.ReadOnly = True
        Me.TauBox.SempreDecimali = False
        Me.TauBox.Size = New System.Drawing.Size(64, 22)
        Me.TauBox.TabIndex = 110
        Me.TauBox.Text = "0.00"
        Me.TauBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TauBox.Valore = 0R
        Me.TauBox.ValoreMassimo = 1000R
        Me.TauBox.ValoreMinimo = 0R
        '
        'JoistTauBox
        '
        Me.JoistTauBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.JoistTauBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.JoistTauBox.ConsentiZero = True
        Me.JoistTauBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JoistTauBox.Location = New System.Drawing.Point(200, 99)
        Me.JoistTauBox.MantieniColore = False
        Me.JoistTauBox.Multiline = True
        Me.JoistTauBox.Name = "JoistTauBox"
        Me.JoistTauBox.NumeroCifreDecimali = 2
        Me.JoistTauBox.ReadOnly = True
        Me.JoistTauBox.SempreDecimali = False
        Me.JoistTauBox.Size = New System.Drawing.Size(64, 22)
        Me.JoistTauBox.TabIndex = 108
        Me.JoistTauBox.Text = "0.00"
        Me.JoistTauBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JoistTauBox.Valore = 0R
        Me.JoistTauBox.ValoreMassimo = 1000R
        Me.JoistTauBox.ValoreMinimo = 0R
        '
        'JoistSigmaBox
        '
        Me.JoistSigmaBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.JoistSigmaBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.JoistSigmaBox.ConsentiZero = True
        Me.JoistSigmaBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JoistSigmaBox.Location = New System.Drawing.Point(130, 99)
        Me.JoistSigmaBox.MantieniColore = False
        Me.JoistSigmaBox.Multiline = True
        Me.JoistSigmaBox.Name = "JoistSigmaBox"
        Me.JoistSigmaBox.NumeroCifreDecimali = 2
        Me.JoistSigmaBox.ReadOnly = True
        Me.JoistSigmaBox.SempreDecimali = False
        Me.JoistSigmaBox.Size = New System.Drawing.Size(64, 22)
        Me.JoistSigmaBox.TabIndex = 107
        Me.JoistSigmaBox.Text = "0.00"
        Me.JoistSigmaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JoistSigmaBox.Valore = 0R
        Me.JoistSigmaBox.ValoreMassimo = 1000R
        Me.JoistSigmaBox.ValoreMinimo = 0R
        '
        'EpsilonBox
        '
        Me.EpsilonBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.EpsilonBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.EpsilonBox.ConsentiZero = True
        Me.EpsilonBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EpsilonBox.Location = New System.Drawing.Point(130, 77)
        Me.EpsilonBox.MantieniColore = False
        Me.EpsilonBox.Multiline = True
        Me.EpsilonBox.Name = "EpsilonBox"
        Me.EpsilonBox.NumeroCifreDecimali = 2
        Me.EpsilonBox.ReadOnly = True
        Me.EpsilonBox.SempreDecimali = False
        Me.EpsilonBox.Size = New System.Drawing.Size(64, 22)
        Me.EpsilonBox.TabIndex = 106
        Me.EpsilonBox.Text = "0.00"
        Me.EpsilonBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EpsilonBox.Valore = 0R
        Me.EpsilonBox.ValoreMassimo = 1000R
        Me.EpsilonBox.ValoreMinimo = 0R
        '
        'ZetaBox
        '
        Me.ZetaBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ZetaBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.ZetaBox.ConsentiZero = True
        Me.ZetaBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZetaBox.Location = New System.Drawing.Point(130, 55)
        Me.ZetaBox.MantieniColore = False
        Me.ZetaBox.Multiline = True
        Me.ZetaBox.Name = "ZetaBox"
        Me.ZetaBox.NumeroCifreDecimali = 2
        Me.ZetaBox.ReadOnly = True
        Me.ZetaBox.SempreDecimali = False
        Me.ZetaBox.Size = New System.Drawing.Size(64, 22)
        Me.ZetaBox.TabIndex = 105
        Me.ZetaBox.Text = "0.00"
        Me.ZetaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ZetaBox.Valore = 0R
        Me.ZetaBox.ValoreMassimo = 1000R
        Me.ZetaBox.ValoreMinimo = 0R
        '
        'SlabSigmaBox
        '
        Me.SlabSigmaBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.SlabSigmaBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SlabSigmaBox.ConsentiZero = True
        Me.SlabSigmaBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlabSigmaBox.Location = New System.Drawing.Point(130, 33)
        Me.SlabSigmaBox.MantieniColore = False
        Me.SlabSigmaBox.Multiline = True
        Me.SlabSigmaBox.Name = "SlabSigmaBox"
        Me.SlabSigmaBox.NumeroCifreDecimali = 2
        Me.SlabSigmaBox.ReadOnly = True
        Me.SlabSigmaBox.SempreDecimali = False
        Me.SlabSigmaBox.Size = New System.Drawing.Size(64, 22)
        Me.SlabSigmaBox.TabIndex = 104
        Me.SlabSigmaBox.Text = "0.00"
        Me.SlabSigmaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SlabSigmaBox.Valore = 0R
        Me.SlabSigmaBox.ValoreMassimo = 1000R
        Me.SlabSigmaBox.ValoreMinimo = 0R
        '
        'ResultLabel03
        '
        Me.ResultLabel03.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel03.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel03.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel03.Location = New System.Drawing.Point(12, 55)
        Me.ResultLabel03.Name = "lblR03"
        Me.ResultLabel03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel03.Size = New System.Drawing.Size(105, 22)
        Me.ResultLabel03.TabIndex = 103
        Me.ResultLabel03.Text = "Ydrico parete"
        Me.ResultLabel03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel01
        '
        Me.ResultLabel01.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel01.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel01.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel01.Location = New System.Drawing.Point(12, 33)
        Me.ResultLabel01.Name = "lblR01"
        Me.ResultLabel01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel01.Size = New System.Drawing.Size(105, 22)
        Me.ResultLabel01.TabIndex = 102
        Me.ResultLabel01.Text = "Ml Parete"
        Me.ResultLabel01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel05
        '
        Me.ResultLabel05.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel05.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel05.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel05.Location = New System.Drawing.Point(12, 77)
        Me.ResultLabel05.Name = "lblR05"
        Me.ResultLabel05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel05.Size = New System.Drawing.Size(105, 22)
        Me.ResultLabel05.TabIndex = 101
        Me.ResultLabel05.Text = "Zdrico parete"
        Me.ResultLabel05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSigma2
        '
        Me.lblSigma2.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma2.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma2.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma2.Location = New System.Drawing.Point(130, 8)
        Me.lblSigma2.Name = "lblSigma2"
        Me.lblSigma2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma2.Size = New System.Drawing.Size(64, 20)
        Me.lblSigma2.TabIndex = 100
        Me.lblSigma2.Text = "Sigma m"
        Me.lblSigma2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TauLabel2
        '
        Me.TauLabel2.BackColor = System.Drawing.Color.Transparent
        Me.TauLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TauLabel2.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TauLabel2.ForeColor = System.Drawing.Color.Blue
        Me.TauLabel2.Location = New System.Drawing.Point(200, 8)
        Me.TauLabel2.Name = "lblTau2"
        Me.TauLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TauLabel2.Size = New System.Drawing.Size(64, 22)
        Me.TauLabel2.TabIndex = 99
        Me.TauLabel2.Text = "Tau m"
        Me.TauLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResultLabel06
        '
        Me.ResultLabel06.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel06.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel06.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel06.Location = New System.Drawing.Point(12, 99)
        Me.ResultLabel06.Name = "lblR06"
        Me.ResultLabel06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel06.Size = New System.Drawing.Size(105, 22)
        Me.ResultLabel06.TabIndex = 96
        Me.ResultLabel06.Text = "Safety Factor"
        Me.ResultLabel06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.LightGreen
        Me.ExitButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ExitButton.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Image = My.Resources.Resources.WAYOUT
        Me.ExitButton.Location = New System.Drawing.Point(160, 2)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(60, 40)
        Me.ExitButton.TabIndex = 135
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 5000
        Me.ToolTip.InitialDelay = 20
        Me.ToolTip.IsBalloon = True
        Me.ToolTip.ReshowDelay = 100
        '
        'ButtonHelp
        '
        Me.ButtonHelp.AutoSize = True
        Me.ButtonHelp.BackColor = System.Drawing.Color.White
        Me.ButtonHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonHelp.Image = CType(resources.GetObject("Jka3fWpcmgb.Image"), System.Drawing.Image)
        Me.ButtonHelp.Location = New System.Drawing.Point(813, 420)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(54, 54)
        Me.ButtonHelp.TabIndex = 142
        Me.ToolTip.SetToolTip(Me.ButtonHelp, "Info")
        Me.ButtonHelp.UseVisualStyleBackColor = False
        '
        'OptionsGroupBox
        '
        Me.OptionsGroupBox.BackColor = System.Drawing.Color.Ivory
        Me.OptionsGroupBox.Controls.Add(Me.ActionsGroupBox)
        Me.OptionsGroupBox.Controls.Add(Me.SolLastraGroup)
        Me.OptionsGroupBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroupBox.ForeColor = System.Drawing.Color.Crimson
        Me.OptionsGroupBox.Location = New System.Drawing.Point(10, 5)
        Me.OptionsGroupBox.Margin = New System.Windows.Forms.Padding(0)
        Me.OptionsGroupBox.Name = "OptionsGroupBox"
        Me.OptionsGroupBox.Padding = New System.Windows.Forms.Padding(0)
        Me.OptionsGroupBox.Size = New System.Drawing.Size(280, 165)
        Me.OptionsGroupBox.TabIndex = 136
        Me.OptionsGroupBox.TabStop = False
        Me.OptionsGroupBox.Text = "Carichi al piede"
        '
        'ActionsGroupBox
        '
        Me.ActionsGroupBox.Controls.Add(Me.lblR11a)
        Me.ActionsGroupBox.Controls.Add(Me.lblR10a)
        Me.ActionsGroupBox.Controls.Add(Me.BeamMomentBox)
        Me.ActionsGroupBox.Controls.Add(Me.BeamShearBox)
        Me.ActionsGroupBox.Controls.Add(Me.lblR11)
        Me.ActionsGroupBox.Controls.Add(Me.lblR10)
        Me.ActionsGroupBox.ForeColor = System.Drawing.Color.Firebrick
        Me.ActionsGroupBox.Location = New System.Drawing.Point(15, 85)
        Me.ActionsGroupBox.Name = "ActionsGroupBox"
        Me.ActionsGroupBox.Size = New System.Drawing.Size(249, 69)
        Me.ActionsGroupBox.TabIndex = 1
        Me.ActionsGroupBox.TabStop = False
        Me.ActionsGroupBox.Text = "Sforzi peso proprio"
        '
        'lblR11a
        '
        Me.lblR11a.BackColor = System.Drawing.Color.Transparent
        Me.lblR11a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR11a.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR11a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR11a.Location = New System.Drawing.Point(160, 40)
        Me.lblR11a.Name = "lblR11a"
        Me.lblR11a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR11a.Size = New System.Drawing.Size(50, 22)
        Me.lblR11a.TabIndex = 113
        Me.lblR11a.Text = "ton"
        Me.lblR11a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR10a
        '
        Me.lblR10a.BackColor = System.Drawing.Color.Transparent
        Me.lblR10a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR10a.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR10a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR10a.Location = New System.Drawing.Point(160, 15)
        Me.lblR10a.Name = "lblR10a"
        Me.lblR10a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR10a.Size = New System.Drawing.Size(50, 22)
        Me.lblR10a.TabIndex = 112
        Me.lblR10a.Text = "ton"
        Me.lblR10a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BeamMomentBox
        '
        Me.BeamMomentBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BeamMomentBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.BeamMomentBox.ConsentiZero = True
        Me.BeamMomentBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeamMomentBox.Location = New System.Drawing.Point(90, 40)
        Me.BeamMomentBox.MantieniColore = False
        Me.BeamMomentBox.Multiline = True
        Me.BeamMomentBox.Name = "BeamMomentBox"
        Me.BeamMomentBox.NumeroCifreDecimali = 2
        Me.BeamMomentBox.ReadOnly = True
        Me.BeamMomentBox.SempreDecimali = False
        Me.BeamMomentBox.Size = New System.Drawing.Size(64, 22)
        Me.BeamMomentBox.TabIndex = 111
        Me.BeamMomentBox.Text = "0.00"
        Me.BeamMomentBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BeamMomentBox.Valore = 0R
        Me.BeamMomentBox.ValoreMassimo = 1000R
        Me.BeamMomentBox.ValoreMinimo = 0R
        '
        'BeamShearBox
        '
        Me.BeamShearBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BeamShearBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.BeamShearBox.ConsentiZero = True
        Me.BeamShearBox.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeamShearBox.Location = New System.Drawing.Point(90, 15)
        Me.BeamShearBox.MantieniColore = False
        Me.BeamShearBox.Multiline = True
        Me.BeamShearBox.Name = "BeamShearBox"
        Me.BeamShearBox.NumeroCifreDecimali = 2
        Me.BeamShearBox.ReadOnly = True
        Me.BeamShearBox.SempreDecimali = False
        Me.BeamShearBox.Size = New System.Drawing.Size(64, 22)
        Me.BeamShearBox.TabIndex = 110
        Me.BeamShearBox.Text = "0.00"
        Me.BeamShearBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BeamShearBox.Valore = 0R
        Me.BeamShearBox.ValoreMassimo = 1000R
        Me.BeamShearBox.ValoreMinimo = 0R
        '
        'lblR11
        '
        Me.lblR11.BackColor = System.Drawing.Color.Transparent
        Me.lblR11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR11.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR11.Location = New System.Drawing.Point(6, 40)
        Me.lblR11.Name = "lblR11"
        Me.lblR11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR11.Size = New System.Drawing.Size(80, 22)
        Me.lblR11.TabIndex = 109
        Me.lblR11.Text = "Peso tamponature"
        Me.lblR11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblR10
        '
        Me.lblR10.BackColor = System.Drawing.Color.Transparent
        Me.lblR10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR10.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR10.Location = New System.Drawing.Point(6, 15)
        Me.lblR10.Name = "lblR10"
        Me.lblR10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR10.Size = New System.Drawing.Size(80, 22)
        Me.lblR10.TabIndex = 108
        Me.lblR10.Text = "Peso muretto"
        Me.lblR10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SolLastraGroup
        '
        Me.SolLastraGroup.Controls.Add(Me.lblR09a)
        Me.SolLastraGroup.Controls.Add(Me.lblR08a)
        Me.SolLastraGroup.Controls.Add(Me.BoxR09)
        Me.SolLastraGroup.Controls.Add(Me.BoxR08)
        Me.SolLastraGroup.Controls.Add(Me.lblR09)
        Me.SolLastraGroup.Controls.Add(Me.lblR08)
        Me.SolLastraGroup.ForeColor = System.Drawing.Color.Firebrick
        Me.SolLastraGroup.Location = New System.Drawing.Point(15, 15)
        Me.SolLastraGroup.Name = "SolLastraGroup"
        Me.SolLastraGroup.Size = New System.Drawing.Size(249, 69)
        Me.SolLastraGroup.TabIndex = 0
        Me.SolLastraGroup.TabStop = False
        Me.SolLastraGroup.Text = "Sforzi massimi base"
        '
        'lblR09a
        '
        Me.lblR09a.BackColor = System.Drawing.Color.Transparent
        Me.lblR09a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR09a.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR09a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR09a.Location = New System.Drawing.Point(160, 40)
        Me.lblR09a.Name = "lblR09a"
        Me.lblR09a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR09a.Size = New System.Drawing.Size(50, 22)
        Me.lblR09a.TabIndex = 109
        Me.lblR09a.Text = "ton"
        Me.lblR09a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR08a
        '
        Me.lblR08a.BackColor = System.Drawing.Color.Transparent
        Me.lblR08a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR08a.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR08a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR08a.Location = New System.Drawing.Point(160, 17)
        Me.lblR08a.Name = "lblR08a"
        Me.lblR08a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR08a.Size = New System.Drawing.Size(50, 22)
        Me.lblR08a.TabIndex = 108
        Me.lblR08a.Text = "ton"
        Me.lblR08a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxR09
        '
        Me.BoxR09.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxR09.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxR09.ConsentiZero = True
        Me.BoxR09.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxR09.Location = New System.Drawing.Point(90, 40)
        Me.BoxR09.MantieniColore = False
        Me.BoxR09.Multiline = True
        Me.BoxR09.Name = "BoxR09"
        Me.BoxR09.NumeroCifreDecimali = 2
        Me.BoxR09.ReadOnly = True
        Me.BoxR09.SempreDecimali = False
        Me.BoxR09.Size = New System.Drawing.Size(64, 22)
        Me.BoxR09.TabIndex = 107
        Me.BoxR09.Text = "0.00"
        Me.BoxR09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxR09.Valore = 0R
        Me.BoxR09.ValoreMassimo = 1000R
        Me.BoxR09.ValoreMinimo = 0R
        '
        'BoxR08
        '
        Me.BoxR08.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxR08.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxR08.ConsentiZero = True
        Me.BoxR08.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxR08.Location = New System.Drawing.Point(90, 15)
        Me.BoxR08.MantieniColore = False
        Me.BoxR08.Multiline = True
        Me.BoxR08.Name = "BoxR08"
        Me.BoxR08.NumeroCifreDecimali = 2
        Me.BoxR08.ReadOnly = True
        Me.BoxR08.SempreDecimali = False
        Me.BoxR08.Size = New System.Drawing.Size(64, 22)
        Me.BoxR08.TabIndex = 105
        Me.BoxR08.Text = "0.00"
        Me.BoxR08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxR08.Valore = 0R
        Me.BoxR08.ValoreMassimo = 1000R
        Me.BoxR08.ValoreMinimo = 0R
        '
        'lblR09
        '
        Me.lblR09.BackColor = System.Drawing.Color.Transparent
        Me.lblR09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR09.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR09.Location = New System.Drawing.Point(6, 40)
        Me.lblR09.Name = "lblR09"
        Me.lblR09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR09.Size = New System.Drawing.Size(80, 22)
        Me.lblR09.TabIndex = 104
        Me.lblR09.Text = "Taglio base"
        Me.lblR09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblR08
        '
        Me.lblR08.BackColor = System.Drawing.Color.Transparent
        Me.lblR08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR08.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR08.Location = New System.Drawing.Point(6, 15)
        Me.lblR08.Name = "lblR08"
        Me.lblR08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR08.Size = New System.Drawing.Size(80, 22)
        Me.lblR08.TabIndex = 103
        Me.lblR08.Text = "Momento base"
        Me.lblR08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupEquilibrium
        '
        Me.GroupEquilibrium.BackColor = System.Drawing.Color.Ivory
        Me.GroupEquilibrium.Controls.Add(Me.BoxR13)
        Me.GroupEquilibrium.Controls.Add(Me.BoxR12)
        Me.GroupEquilibrium.Controls.Add(Me.LabelEta2)
        Me.GroupEquilibrium.Controls.Add(Me.LabelEta1)
        Me.GroupEquilibrium.Controls.Add(Me.LabelR13)
        Me.GroupEquilibrium.Controls.Add(Me.LabelR12)
        Me.GroupEquilibrium.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEquilibrium.ForeColor = System.Drawing.Color.Crimson
        Me.GroupEquilibrium.Location = New System.Drawing.Point(10, 310)
        Me.GroupEquilibrium.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupEquilibrium.Name = "GroupEquilibrium"
        Me.GroupEquilibrium.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupEquilibrium.Size = New System.Drawing.Size(280, 65)
        Me.GroupEquilibrium.TabIndex = 137
        Me.GroupEquilibrium.TabStop = False
        Me.GroupEquilibrium.Text = "Sforzi sul muretto"
        '
        'BoxR13
        '
        Me.BoxR13.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxR13.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxR13.ConsentiZero = True
        Me.BoxR13.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxR13.Location = New System.Drawing.Point(190, 40)
        Me.BoxR13.MantieniColore = False
        Me.BoxR13.Multiline = True
        Me.BoxR13.Name = "BoxR13"
        Me.BoxR13.NumeroCifreDecimali = 2
        Me.BoxR13.ReadOnly = True
        Me.BoxR13.SempreDecimali = False
        Me.BoxR13.Size = New System.Drawing.Size(64, 18)
        Me.BoxR13.TabIndex = 110
        Me.BoxR13.Text = "0.00"
        Me.BoxR13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxR13.Valore = 0R
        Me.BoxR13.ValoreMassimo = 1000R
        Me.BoxR13.ValoreMinimo = 0R
        '
        'BoxR12
        '
        Me.BoxR12.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxR12.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxR12.ConsentiZero = True
        Me.BoxR12.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxR12.Location = New System.Drawing.Point(190, 21)
        Me.BoxR12.MantieniColore = False
        Me.BoxR12.Multiline = True
        Me.BoxR12.Name = "BoxR12"
        Me.BoxR12.NumeroCifreDecimali = 2
        Me.BoxR12.ReadOnly = True
        Me.BoxR12.SempreDecimali = False
        Me.BoxR12.Size = New System.Drawing.Size(64, 18)
        Me.BoxR12.TabIndex = 109
        Me.BoxR12.Text = "0.00"
        Me.BoxR12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxR12.Valore = 0R
        Me.BoxR12.ValoreMassimo = 1000R
        Me.BoxR12.ValoreMinimo = 0R
        '
        'LabelEta2
        '
        Me.LabelEta2.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEta2.ForeColor = System.Drawing.Color.Blue
        Me.LabelEta2.Location = New System.Drawing.Point(175, 40)
        Me.LabelEta2.Name = "LabelEta2"
        Me.LabelEta2.Size = New System.Drawing.Size(13, 14)
        Me.LabelEta2.TabIndex = 3
        Me.LabelEta2.Text = "s"
        Me.LabelEta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEta1
        '
        Me.LabelEta1.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEta1.ForeColor = System.Drawing.Color.Blue
        Me.LabelEta1.Location = New System.Drawing.Point(175, 21)
        Me.LabelEta1.Name = "LabelEta1"
        Me.LabelEta1.Size = New System.Drawing.Size(13, 18)
        Me.LabelEta1.TabIndex = 2
        Me.LabelEta1.Text = "q"
        Me.LabelEta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelR13
        '
        Me.LabelR13.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelR13.ForeColor = System.Drawing.Color.Black
        Me.LabelR13.Location = New System.Drawing.Point(6, 40)
        Me.LabelR13.Name = "LabelR13"
        Me.LabelR13.Size = New System.Drawing.Size(151, 14)
        Me.LabelR13.TabIndex = 1
        Me.LabelR13.Text = "Risultante tagli e pressioni"
        Me.LabelR13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelR12
        '
        Me.LabelR12.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(67), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelR12.ForeColor = System.Drawing.Color.Black
        Me.LabelR12.Location = New System.Drawing.Point(6, 21)
        Me.LabelR12.Name = "LabelR12"
        Me.LabelR12.Size = New System.Drawing.Size(151, 18)
        Me.LabelR12.TabIndex = 0
        Me.LabelR12.Text = "Taglio base - pressione attiva"
        Me.LabelR12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelButtons
        '
        Me.PanelButtons.Controls.Add(Me.cmdSTAMPA)
        Me.PanelButtons.Controls.Add(Me.ButtonCalculate)
        Me.PanelButtons.Controls.Add(Me.ExitButton)
        Me.PanelButtons.Location = New System.Drawing.Point(730, 500)
        Me.PanelButtons.Name = "PanelButtons"
        Me.PanelButtons.Size = New System.Drawing.Size(220, 43)
        Me.PanelButtons.TabIndex = 138
        '
        'cmdSTAMPA
        '
        Me.cmdSTAMPA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.cmdSTAMPA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdSTAMPA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSTAMPA.Image = My.Resources.Resources.Printer
        Me.cmdSTAMPA.Location = New System.Drawing.Point(80, 2)
        Me.cmdSTAMPA.Name = "cmdSTAMPA"
        Me.cmdSTAMPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSTAMPA.Size = New System.Drawing.Size(60, 40)
        Me.cmdSTAMPA.TabIndex = 139
        Me.cmdSTAMPA.UseVisualStyleBackColor = False
        '
        'PanelOutput
        '
        Me.PanelOutput.BackColor = System.Drawing.Color.Silver
        Me.PanelOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelOutput.Controls.Add(Me.OptionsGroupBox)
        Me.PanelOutput.Controls.Add(Me.gbTensioni)
        Me.PanelOutput.Controls.Add(Me.GroupEquilibrium)
        Me.PanelOutput.Location = New System.Drawing.Point(685, 10)
        Me.PanelOutput.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelOutput.Name = "PanelOutput"
        Me.PanelOutput.Size = New System.Drawing.Size(300, 385)
        Me.PanelOutput.TabIndex = 139
        '
        'PanelInput
        '
        Me.PanelInput.BackColor = System.Drawing.Color.Silver
        Me.PanelInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelInput.Controls.Add(Me.gbTipo)
        Me.PanelInput.Controls.Add(Me.gbZonaSismica)
        Me.PanelInput.Controls.Add(Me.gbCarichi)
        Me.PanelInput.Controls.Add(Me.gbGeometria)
        Me.PanelInput.Controls.Add(Me.gbMateriali)
        Me.PanelInput.Location = New System.Drawing.Point(5, 10)
        Me.PanelInput.Name = "PanelInput"
        Me.PanelInput.Size = New System.Drawing.Size(675, 340)
        Me.PanelInput.TabIndex = 140
        '
        'ELST_3_1_BalconiP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(990, 588)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.PanelInput)
        Me.Controls.Add(Me.PanelOutput)
        Me.Controls.Add(Me.PanelButtons)
        Me.Controls.Add(Me.pbLavagna)
        Me.Controls.Add(Me.StatusLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_3_1_BalconiP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VERIFICA ALLA ROTAZIONE MURETTO"
        CType(Me.pbLavagna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMateriali.ResumeLayout(False)
        Me.gbMateriali.PerformLayout()
        Me.gbTipo.ResumeLayout(False)
        Me.gbZonaSismica.ResumeLayout(False)
        Me.PanelReduction.ResumeLayout(False)
        Me.GroupCriteria.ResumeLayout(False)
        Me.gbCarichi.ResumeLayout(False)
        Me.gbCarichi.PerformLayout()
        Me.gbGeometria.ResumeLayout(False)
        Me.BeamGroupBox.ResumeLayout(False)
        Me.BeamGroupBox.PerformLayout()
        Me.ValuesGroupBox.ResumeLayout(False)
        Me.ValuesGroupBox.PerformLayout()
        Me.gbTensioni.ResumeLayout(False)
        Me.gbTensioni.PerformLayout()
        Me.OptionsGroupBox.ResumeLayout(False)
        Me.ActionsGroupBox.ResumeLayout(False)
        Me.ActionsGroupBox.PerformLayout()
        Me.SolLastraGroup.ResumeLayout(False)
        Me.SolLastraGroup.PerformLayout()
        Me.GroupEquilibrium.ResumeLayout(False)
        Me.GroupEquilibrium.PerformLayout()
        Me.PanelButtons.ResumeLayout(False)
        Me.PanelOutput.ResumeLayout(False)
        Me.PanelInput.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
