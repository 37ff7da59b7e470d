Partial Class ELST_3_2_GradiniP
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELST_3_2_GradiniP))
        SetStatusLabel(New System.Windows.Forms.Label())
        Me.gbMateriali = New System.Windows.Forms.GroupBox()
        Me.Tau1AmmLabel = New System.Windows.Forms.Label()
        Me.lblSigma1amm = New System.Windows.Forms.Label()
        Me.lblGamma = New System.Windows.Forms.Label()
        Me.MaLabel = New System.Windows.Forms.Label()
        Me.McLabel = New System.Windows.Forms.Label()
        Me.MbLabel = New System.Windows.Forms.Label()
        SetNumericBox3(New BoxNumerico.BoxNumerico())
        Me.cboPietra_Lastra = New System.Windows.Forms.ComboBox()
        SetNumericBox1(New BoxNumerico.BoxNumerico())
        SetNumericBox2(New BoxNumerico.BoxNumerico())
        Me.Tau1Label = New System.Windows.Forms.Label()
        Me.lblSigma1 = New System.Windows.Forms.Label()
        Me.M1Label = New System.Windows.Forms.Label()
        Me.gbTipo = New System.Windows.Forms.GroupBox()
        SetTypeOption4(New Opzione.opzione())
        SetTypeOption3(New Opzione.opzione())
        SetTypeOption2(New Opzione.opzione())
        SetTypeOption1(New Opzione.opzione())
        Me.gbZonaSismica = New System.Windows.Forms.GroupBox()
        SetLeftPanel(New System.Windows.Forms.Panel())
        SetDeltaComboBox(New System.Windows.Forms.ComboBox())
        SetSubtitleLabel(New System.Windows.Forms.Label())
        SetFourthGroupBox(New System.Windows.Forms.GroupBox())
        SetLiveLoadReducedOption(New Opzione.opzione())
        SetInfoLabel1(New System.Windows.Forms.Label())
        SetLiveLoadMaxOption(New Opzione.opzione())
        SetSeismicZoneNoOption(New Opzione.opzione())
        SetSeismicZoneYesOption(New Opzione.opzione())
        Me.gbCarichi = New System.Windows.Forms.GroupBox()
        SetTotalNumericBox(New BoxNumerico.BoxNumerico())
        Me.C4Label = New System.Windows.Forms.Label()
        SetNumericBox4(New BoxNumerico.BoxNumerico())
        SetNumericBox5(New BoxNumerico.BoxNumerico())
        Me.C2Label = New System.Windows.Forms.Label()
        Me.C1Label = New System.Windows.Forms.Label()
        Me.gbGeometria = New System.Windows.Forms.GroupBox()
        SetFirstGroupBox(New System.Windows.Forms.GroupBox())
        SetInputBox2(New BoxNumerico.BoxNumerico())
        SetInputBox5(New BoxNumerico.BoxNumerico())
        Me.G04Label = New System.Windows.Forms.Label()
        Me.G05aLabel = New System.Windows.Forms.Label()
        Me.G03Label = New System.Windows.Forms.Label()
        Me.G05Label = New System.Windows.Forms.Label()
        Me.G02Label = New System.Windows.Forms.Label()
        SetInputBox6(New BoxNumerico.BoxNumerico())
        Me.G01Label = New System.Windows.Forms.Label()
        Me.G01aLabel = New System.Windows.Forms.Label()
        Me.G02aLabel = New System.Windows.Forms.Label()
        Me.G03aLabel = New System.Windows.Forms.Label()
        Me.G04aLabel = New System.Windows.Forms.Label()
        Me.G06aLabel = New System.Windows.Forms.Label()
        SetInputBox1(New BoxNumerico.BoxNumerico())
        SetInputBox3(New BoxNumerico.BoxNumerico())
        Me.G06Label = New System.Windows.Forms.Label()
        SetInputBox4(New BoxNumerico.BoxNumerico())
        Me.gbTensioni = New System.Windows.Forms.GroupBox()
        SetResultBox2(New BoxNumerico.BoxNumerico())
        SetResultBox3(New BoxNumerico.BoxNumerico())
        SetResultBox1(New BoxNumerico.BoxNumerico())
        Me.R01Label = New System.Windows.Forms.Label()
        Me.R05Label = New System.Windows.Forms.Label()
        Me.lblSigma2 = New System.Windows.Forms.Label()
        Me.Tau2Label = New System.Windows.Forms.Label()
        SetHintToolTip(New System.Windows.Forms.ToolTip(Me._components))
        SetCalculateButton(New System.Windows.Forms.Button())
        SetExitButton(New System.Windows.Forms.Button())
        SetHelpButton(New System.Windows.Forms.Button())
        SetSecondGroupBox(New System.Windows.Forms.GroupBox())
        SetThirdGroupBox(New System.Windows.Forms.GroupBox())
        Me.R09aLabel = New System.Windows.Forms.Label()
        Me.R08aLabel = New System.Windows.Forms.Label()
        SetResultBox5(New BoxNumerico.BoxNumerico())
        SetResultBox4(New BoxNumerico.BoxNumerico())
        Me.R09Label = New System.Windows.Forms.Label()
        Me.R08Label = New System.Windows.Forms.Label()
        SetFifthGroupBox(New System.Windows.Forms.GroupBox())
        SetResultBox6(New BoxNumerico.BoxNumerico())
        SetFooterLabel(New System.Windows.Forms.Label())
        SetHeaderLabel(New System.Windows.Forms.Label())
        SetMainPanel(New System.Windows.Forms.Panel())
        Me.cmdSTAMPA = New System.Windows.Forms.Button()
        SetRightPanel(New System.Windows.Forms.Panel())
        SetBottomPanel(New System.Windows.Forms.Panel())
        SetFilterPanel(New System.Windows.Forms.Panel())
        Me.pbLavagna = New System.Windows.Forms.PictureBox()
        Me.gbMateriali.SuspendLayout()
        Me.gbTipo.SuspendLayout()
        Me.gbZonaSismica.SuspendLayout()
        GetLeftPanel().SuspendLayout()
        GetFourthGroupBox().SuspendLayout()
        Me.gbCarichi.SuspendLayout()
        Me.gbGeometria.SuspendLayout()
        GetFirstGroupBox().SuspendLayout()
        Me.gbTensioni.SuspendLayout()
        GetSecondGroupBox().SuspendLayout()
        GetThirdGroupBox().SuspendLayout()
        GetFifthGroupBox().SuspendLayout()
        GetMainPanel().SuspendLayout()
        GetRightPanel().SuspendLayout()
        GetBottomPanel().SuspendLayout()
        GetFilterPanel().SuspendLayout()
        CType(Me.pbLavagna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUnitoMisura__1
        '
        GetStatusLabel().BackColor = System.Drawing.Color.Linen
        GetStatusLabel().BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        GetStatusLabel().Dock = System.Windows.Forms.DockStyle.Bottom
        GetStatusLabel().Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetStatusLabel().ForeColor = System.Drawing.Color.IndianRed
        GetStatusLabel().Location = New System.Drawing.Point(0, 546)
        GetStatusLabel().Name = "lblUnitoMisura__1"
        GetStatusLabel().Size = New System.Drawing.Size(990, 32)
        GetStatusLabel().TabIndex = 124
        GetStatusLabel().TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbMateriali
        '
        Me.gbMateriali.BackColor = System.Drawing.Color.Azure
        Me.gbMateriali.Controls.Add(Me.Tau1AmmLabel)
        Me.gbMateriali.Controls.Add(Me.lblSigma1amm)
        Me.gbMateriali.Controls.Add(Me.lblGamma)
        Me.gbMateriali.Controls.Add(Me.MaLabel)
        Me.gbMateriali.Controls.Add(Me.McLabel)
        Me.gbMateriali.Controls.Add(Me.MbLabel)
        Me.gbMateriali.Controls.Add(GetNumericBox3())
        Me.gbMateriali.Controls.Add(Me.cboPietra_Lastra)
        Me.gbMateriali.Controls.Add(GetNumericBox1())
        Me.gbMateriali.Controls.Add(GetNumericBox2())
        Me.gbMateriali.Controls.Add(Me.Tau1Label)
        Me.gbMateriali.Controls.Add(Me.lblSigma1)
        Me.gbMateriali.Controls.Add(Me.M1Label)
        Me.gbMateriali.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMateriali.ForeColor = System.Drawing.Color.Blue
        Me.gbMateriali.Location = New System.Drawing.Point(5, 168)
        Me.gbMateriali.Name = "gbMateriali"
        Me.gbMateriali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbMateriali.Size = New System.Drawing.Size(665, 80)
        Me.gbMateriali.TabIndex = 127
        Me.gbMateriali.TabStop = False
        Me.gbMateriali.Text = "Materiali"
        '
        'lblTau1amm
        '
        Me.Tau1AmmLabel.AutoSize = True
        Me.Tau1AmmLabel.BackColor = System.Drawing.Color.Transparent
        Me.Tau1AmmLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Tau1AmmLabel.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tau1AmmLabel.ForeColor = System.Drawing.Color.Blue
        Me.Tau1AmmLabel.Location = New System.Drawing.Point(441, 20)
        Me.Tau1AmmLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.Tau1AmmLabel.Name = "lblTau1amm"
        Me.Tau1AmmLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tau1AmmLabel.Size = New System.Drawing.Size(26, 12)
        Me.Tau1AmmLabel.TabIndex = 116
        Me.Tau1AmmLabel.Text = "N/mm"
        Me.Tau1AmmLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSigma1amm
        '
        Me.lblSigma1amm.AutoSize = True
        Me.lblSigma1amm.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma1amm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma1amm.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma1amm.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma1amm.Location = New System.Drawing.Point(387, 20)
        Me.lblSigma1amm.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSigma1amm.Name = "lblSigma1amm"
        Me.lblSigma1amm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma1amm.Size = New System.Drawing.Size(26, 12)
        Me.lblSigma1amm.TabIndex = 115
        Me.lblSigma1amm.Text = "N/mm"
        Me.lblSigma1amm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGamma
        '
        Me.lblGamma.BackColor = System.Drawing.Color.Transparent
        Me.lblGamma.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGamma.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamma.ForeColor = System.Drawing.Color.Blue
        Me.lblGamma.Location = New System.Drawing.Point(300, 10)
        Me.lblGamma.Name = "lblGamma"
        Me.lblGamma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGamma.Size = New System.Drawing.Size(64, 20)
        Me.lblGamma.TabIndex = 113
        Me.lblGamma.Text = "g (Kg/dc£)"
        Me.lblGamma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMa
        '
        Me.MaLabel.BackColor = System.Drawing.Color.Transparent
        Me.MaLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaLabel.Location = New System.Drawing.Point(300, 32)
        Me.MaLabel.Name = "lblMa"
        Me.MaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaLabel.Size = New System.Drawing.Size(64, 14)
        Me.MaLabel.TabIndex = 112
        Me.MaLabel.Text = "[Pc - Cm]"
        Me.MaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMc
        '
        Me.McLabel.BackColor = System.Drawing.Color.Transparent
        Me.McLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.McLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.McLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.McLabel.Location = New System.Drawing.Point(425, 32)
        Me.McLabel.Name = "lblMc"
        Me.McLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.McLabel.Size = New System.Drawing.Size(50, 14)
        Me.McLabel.TabIndex = 111
        Me.McLabel.Text = "[n - a]"
        Me.McLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMb
        '
        Me.MbLabel.BackColor = System.Drawing.Color.Transparent
        Me.MbLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MbLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MbLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MbLabel.Location = New System.Drawing.Point(370, 32)
        Me.MbLabel.Name = "lblMb"
        Me.MbLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MbLabel.Size = New System.Drawing.Size(50, 14)
        Me.MbLabel.TabIndex = 110
        Me.MbLabel.Text = "[n - a]"
        Me.MbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bxGammaN
        '
        GetNumericBox3().BackColor = System.Drawing.Color.LightSteelBlue
        GetNumericBox3().ColoreFocus = System.Drawing.Color.Ivory
        GetNumericBox3().ConsentiZero = True
        GetNumericBox3().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetNumericBox3().Location = New System.Drawing.Point(300, 50)
        GetNumericBox3().MantieniColore = False
        GetNumericBox3().Multiline = True
        GetNumericBox3().Name = "bxGammaN"
        GetNumericBox3().NumeroCifreDecimali = 1
        GetNumericBox3().SempreDecimali = False
        GetNumericBox3().Size = New System.Drawing.Size(64, 21)
        GetNumericBox3().TabIndex = 88
        GetNumericBox3().Text = "1.0"
        GetNumericBox3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetNumericBox3().Valore = 0.0R
        GetNumericBox3().ValoreMassimo = 10000.0R
        GetNumericBox3().ValoreMinimo = 0R
        '
        'cboPietra_Lastra
        '
        Me.cboPietra_Lastra.BackColor = System.Drawing.Color.PowderBlue
        Me.cboPietra_Lastra.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPietra_Lastra.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPietra_Lastra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPietra_Lastra.Location = New System.Drawing.Point(60, 50)
        Me.cboPietra_Lastra.Name = "cboPietra_Lastra"
        Me.cboPietra_Lastra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPietra_Lastra.Size = New System.Drawing.Size(230, 21)
        Me.cboPietra_Lastra.TabIndex = 100
        '
        'bxsigmaAn
        '
        GetNumericBox1().BackColor = System.Drawing.Color.PowderBlue
        GetNumericBox1().ColoreFocus = System.Drawing.Color.Ivory
        GetNumericBox1().ConsentiZero = True
        GetNumericBox1().Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetNumericBox1().Location = New System.Drawing.Point(425, 50)
        GetNumericBox1().MantieniColore = False
        GetNumericBox1().Multiline = True
        GetNumericBox1().Name = "bxsigmaAn"
        GetNumericBox1().NumeroCifreDecimali = 2
        GetNumericBox1().SempreDecimali = False
        GetNumericBox1().Size = New System.Drawing.Size(50, 21)
        GetNumericBox1().TabIndex = 95
        GetNumericBox1().Text = "1.00"
        GetNumericBox1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetHintToolTip().SetToolTip(GetNumericBox1(), "Valori rilevabili dalla app. 6 norme Regionali")
        GetNumericBox1().Valore = 0.0R
        GetNumericBox1().ValoreMassimo = 1000.0R
        GetNumericBox1().ValoreMinimo = 0R
        '
        'bxTaoAn
        '
        GetNumericBox2().BackColor = System.Drawing.Color.PowderBlue
        GetNumericBox2().ColoreFocus = System.Drawing.Color.Indigo
        GetNumericBox2().ConsentiZero = True
        GetNumericBox2().Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetNumericBox2().Location = New System.Drawing.Point(370, 50)
        GetNumericBox2().MantieniColore = False
        GetNumericBox2().Multiline = True
        GetNumericBox2().Name = "bxTaoAn"
        GetNumericBox2().NumeroCifreDecimali = 2
        GetNumericBox2().SempreDecimali = False
        GetNumericBox2().Size = New System.Drawing.Size(50, 21)
        GetNumericBox2().TabIndex = 94
        GetNumericBox2().Text = "0.15"
        GetNumericBox2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetHintToolTip().SetToolTip(GetNumericBox2(), "Valori rilevabili dalla app. 6 norme Regionali")
        GetNumericBox2().Valore = 0.0R
        GetNumericBox2().ValoreMassimo = 1000.0R
        GetNumericBox2().ValoreMinimo = 0R
        '
        'lblTau1
        '
        Me.Tau1Label.AutoSize = True
        Me.Tau1Label.BackColor = System.Drawing.Color.Transparent
        Me.Tau1Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Tau1Label.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tau1Label.ForeColor = System.Drawing.Color.Blue
        Me.Tau1Label.Location = New System.Drawing.Point(428, 10)
        Me.Tau1Label.Name = "lblTau1"
        Me.Tau1Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tau1Label.Size = New System.Drawing.Size(15, 20)
        Me.Tau1Label.TabIndex = 88
        Me.Tau1Label.Text = "t"
        Me.Tau1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSigma1
        '
        Me.lblSigma1.AutoSize = True
        Me.lblSigma1.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma1.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSigma1.Location = New System.Drawing.Point(372, 10)
        Me.lblSigma1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSigma1.Name = "lblSigma1"
        Me.lblSigma1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma1.Size = New System.Drawing.Size(18, 20)
        Me.lblSigma1.TabIndex = 87
        Me.lblSigma1.Text = "s"
        Me.lblSigma1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM1
        '
        Me.M1Label.BackColor = System.Drawing.Color.Transparent
        Me.M1Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.M1Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M1Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.M1Label.Location = New System.Drawing.Point(8, 48)
        Me.M1Label.Name = "lblM1"
        Me.M1Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M1Label.Size = New System.Drawing.Size(50, 22)
        Me.M1Label.TabIndex = 5
        Me.M1Label.Text = "Litologia"
        Me.M1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTipo
        '
        Me.gbTipo.BackColor = System.Drawing.Color.LavenderBlush
        Me.gbTipo.Controls.Add(GetTypeOption4())
        Me.gbTipo.Controls.Add(GetTypeOption3())
        Me.gbTipo.Controls.Add(GetTypeOption2())
        Me.gbTipo.Controls.Add(GetTypeOption1())
        Me.gbTipo.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTipo.ForeColor = System.Drawing.Color.Blue
        Me.gbTipo.Location = New System.Drawing.Point(5, 4)
        Me.gbTipo.Name = "gbTipo"
        Me.gbTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbTipo.Size = New System.Drawing.Size(970, 49)
        Me.gbTipo.TabIndex = 128
        Me.gbTipo.TabStop = False
        Me.gbTipo.Text = "Tipo di Elemento"
        '
        'tpEESterna
        '
        GetTypeOption4().ColoreEvidenza = System.Drawing.Color.Maroon
        GetTypeOption4().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetTypeOption4().ForeColor = System.Drawing.Color.Blue
        GetTypeOption4().Location = New System.Drawing.Point(740, 20)
        GetTypeOption4().Name = "tpEESterna"
        GetTypeOption4().Size = New System.Drawing.Size(200, 20)
        GetTypeOption4().TabIndex = 88
        GetTypeOption4().Text = "Elemento Estruso - sporgenze verso interno"
        '
        'ttEESterna
        '
        GetTypeOption3().ColoreEvidenza = System.Drawing.Color.Maroon
        GetTypeOption3().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetTypeOption3().ForeColor = System.Drawing.Color.Blue
        GetTypeOption3().Location = New System.Drawing.Point(505, 20)
        GetTypeOption3().Name = "ttEESterna"
        GetTypeOption3().Size = New System.Drawing.Size(200, 20)
        GetTypeOption3().TabIndex = 87
        GetTypeOption3().Text = "Elemento Estruso - sporgenze verso esterno"
        '
        'tpEstrosa
        '
        GetTypeOption2().ColoreEvidenza = System.Drawing.Color.Maroon
        GetTypeOption2().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetTypeOption2().ForeColor = System.Drawing.Color.Blue
        GetTypeOption2().Location = New System.Drawing.Point(270, 20)
        GetTypeOption2().Name = "tpEstrosa"
        GetTypeOption2().Size = New System.Drawing.Size(200, 20)
        GetTypeOption2().TabIndex = 86
        GetTypeOption2().Text = "Elemento Estruso nel campo"
        '
        'tpLisciata
        '
        GetTypeOption1().ColoreEvidenza = System.Drawing.Color.Maroon
        GetTypeOption1().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetTypeOption1().ForeColor = System.Drawing.Color.Blue
        GetTypeOption1().Location = New System.Drawing.Point(35, 20)
        GetTypeOption1().Name = "tpLisciata"
        GetTypeOption1().Size = New System.Drawing.Size(200, 20)
        GetTypeOption1().TabIndex = 85
        GetTypeOption1().Text = "Elemento Lisciato"
        '
        'gbZonaSismica
        '
        Me.gbZonaSismica.BackColor = System.Drawing.Color.Azure
        Me.gbZonaSismica.Controls.Add(GetLeftPanel())
        Me.gbZonaSismica.Controls.Add(GetFourthGroupBox())
        Me.gbZonaSismica.Controls.Add(GetSeismicZoneNoOption())
        Me.gbZonaSismica.Controls.Add(GetSeismicZoneYesOption())
        Me.gbZonaSismica.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbZonaSismica.ForeColor = System.Drawing.Color.Blue
        Me.gbZonaSismica.Location = New System.Drawing.Point(5, 3)
        Me.gbZonaSismica.Name = "gbZonaSismica"
        Me.gbZonaSismica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbZonaSismica.Size = New System.Drawing.Size(190, 160)
        Me.gbZonaSismica.TabIndex = 129
        Me.gbZonaSismica.TabStop = False
        Me.gbZonaSismica.Text = "Zona Sismica"
        '
        'Panel17
        '
        GetLeftPanel().Controls.Add(GetDeltaComboBox())
        GetLeftPanel().Controls.Add(GetSubtitleLabel())
        GetLeftPanel().Location = New System.Drawing.Point(9, 40)
        GetLeftPanel().Name = "Panel17"
        GetLeftPanel().Size = New System.Drawing.Size(162, 51)
        GetLeftPanel().TabIndex = 140
        '
        'cbFascia
        '
        GetDeltaComboBox().BackColor = System.Drawing.Color.Lavender
        GetDeltaComboBox().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetDeltaComboBox().FormattingEnabled = True
        GetDeltaComboBox().Items.AddRange(New Object() {"0,1", "0,2", "0,3"})
        GetDeltaComboBox().Location = New System.Drawing.Point(90, 13)
        GetDeltaComboBox().Name = "cbFascia"
        GetDeltaComboBox().Size = New System.Drawing.Size(60, 23)
        GetDeltaComboBox().TabIndex = 138
        GetHintToolTip().SetToolTip(GetDeltaComboBox(), "Scegliere la fascia per le capri - Ha influenza sullo " & _
                "spessore minimo")
        '
        'lblFascia
        '
        GetSubtitleLabel().Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetSubtitleLabel().Location = New System.Drawing.Point(3, 2)
        GetSubtitleLabel().Name = "lblFascia"
        GetSubtitleLabel().Size = New System.Drawing.Size(81, 45)
        GetSubtitleLabel().TabIndex = 139
        GetSubtitleLabel().Text = "Fascia"
        GetSubtitleLabel().TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbTipoVite
        '
        GetFourthGroupBox().Controls.Add(GetLiveLoadReducedOption())
        GetFourthGroupBox().Controls.Add(GetInfoLabel1())
        GetFourthGroupBox().Controls.Add(GetLiveLoadMaxOption())
        GetFourthGroupBox().ForeColor = System.Drawing.Color.DarkRed
        GetFourthGroupBox().Location = New System.Drawing.Point(8, 95)
        GetFourthGroupBox().Name = "gbTipoVite"
        GetFourthGroupBox().Size = New System.Drawing.Size(167, 58)
        GetFourthGroupBox().TabIndex = 137
        GetFourthGroupBox().TabStop = False
        GetFourthGroupBox().Text = "Tipo di Elemento"
        '
        'opTipoElemento
        '
        GetLiveLoadReducedOption().ColoreEvidenza = System.Drawing.Color.Maroon
        GetLiveLoadReducedOption().Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetLiveLoadReducedOption().ForeColor = System.Drawing.Color.Blue
        GetLiveLoadReducedOption().Location = New System.Drawing.Point(78, 30)
        GetLiveLoadReducedOption().Name = "opTipoElemento"
        GetLiveLoadReducedOption().Size = New System.Drawing.Size(75, 24)
        GetLiveLoadReducedOption().TabIndex = 78
        GetLiveLoadReducedOption().Text = "Vite Singola"
        '
        'Label68
        '
        GetInfoLabel1().BackColor = System.Drawing.Color.Azure
        GetInfoLabel1().Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetInfoLabel1().ForeColor = System.Drawing.Color.Black
        GetInfoLabel1().Location = New System.Drawing.Point(4, 14)
        GetInfoLabel1().Name = "Label68"
        GetInfoLabel1().Size = New System.Drawing.Size(160, 18)
        GetInfoLabel1().TabIndex = 77
        GetInfoLabel1().Text = "Tipo di Elemento"
        GetInfoLabel1().TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tpVitePortante
        '
        GetLiveLoadMaxOption().ColoreEvidenza = System.Drawing.Color.Maroon
        GetLiveLoadMaxOption().Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetLiveLoadMaxOption().ForeColor = System.Drawing.Color.Blue
        GetLiveLoadMaxOption().Location = New System.Drawing.Point(14, 30)
        GetLiveLoadMaxOption().Name = "tpVitePortante"
        GetLiveLoadMaxOption().Size = New System.Drawing.Size(59, 24)
        GetLiveLoadMaxOption().TabIndex = 79
        GetLiveLoadMaxOption().Text = "Portante"
        '
        'tpViteResistente
        '
        GetSeismicZoneNoOption().ColoreEvidenza = System.Drawing.Color.Maroon
        GetSeismicZoneNoOption().Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetSeismicZoneNoOption().ForeColor = System.Drawing.Color.Blue
        GetSeismicZoneNoOption().Location = New System.Drawing.Point(100, 14)
        GetSeismicZoneNoOption().Name = "tpViteResistente"
        GetSeismicZoneNoOption().Size = New System.Drawing.Size(60, 24)
        GetSeismicZoneNoOption().TabIndex = 4
        GetSeismicZoneNoOption().Text = "Resist."
        '
        'tpNocciolo
        '
        GetSeismicZoneYesOption().ColoreEvidenza = System.Drawing.Color.Maroon
        GetSeismicZoneYesOption().Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetSeismicZoneYesOption().ForeColor = System.Drawing.Color.Blue
        GetSeismicZoneYesOption().Location = New System.Drawing.Point(20, 14)
        GetSeismicZoneYesOption().Name = "tpNocciolo"
        GetSeismicZoneYesOption().Size = New System.Drawing.Size(60, 24)
        GetSeismicZoneYesOption().TabIndex = 3
        GetSeismicZoneYesOption().Text = "Noccio"
        '
        'gbCarichi
        '
        Me.gbCarichi.BackColor = System.Drawing.Color.Azure
        Me.gbCarichi.Controls.Add(GetTotalNumericBox())
        Me.gbCarichi.Controls.Add(Me.C4Label)
        Me.gbCarichi.Controls.Add(GetNumericBox4())
        Me.gbCarichi.Controls.Add(GetNumericBox5())
        Me.gbCarichi.Controls.Add(Me.C2Label)
        Me.gbCarichi.Controls.Add(Me.C1Label)
        Me.gbCarichi.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCarichi.ForeColor = System.Drawing.Color.Blue
        Me.gbCarichi.Location = New System.Drawing.Point(456, 5)
        Me.gbCarichi.Name = "gbCarichi"
        Me.gbCarichi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbCarichi.Size = New System.Drawing.Size(214, 158)
        Me.gbCarichi.TabIndex = 126
        Me.gbCarichi.TabStop = False
        Me.gbCarichi.Text = "Carichi"
        '
        'bxPesoPpS
        '
        GetTotalNumericBox().BackColor = System.Drawing.Color.LightSteelBlue
        GetTotalNumericBox().ColoreFocus = System.Drawing.Color.Ivory
        GetTotalNumericBox().ConsentiZero = True
        GetTotalNumericBox().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetTotalNumericBox().Location = New System.Drawing.Point(130, 50)
        GetTotalNumericBox().MantieniColore = False
        GetTotalNumericBox().Multiline = True
        GetTotalNumericBox().Name = "bxPesoPpS"
        GetTotalNumericBox().NumeroCifreDecimali = 1
        GetTotalNumericBox().SempreDecimali = False
        GetTotalNumericBox().Size = New System.Drawing.Size(64, 22)
        GetTotalNumericBox().TabIndex = 89
        GetTotalNumericBox().Text = "200"
        GetTotalNumericBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetTotalNumericBox().Valore = 0.0R
        GetTotalNumericBox().ValoreMassimo = 1000.0R
        GetTotalNumericBox().ValoreMinimo = 0R
        '
        'lblC4
        '
        Me.C4Label.BackColor = System.Drawing.Color.Transparent
        Me.C4Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.C4Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C4Label.Location = New System.Drawing.Point(8, 50)
        Me.C4Label.Name = "lblC4"
        Me.C4Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C4Label.Size = New System.Drawing.Size(115, 22)
        Me.C4Label.TabIndex = 88
        Me.C4Label.Text = "Peso Prop. Solo"
        Me.C4Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bxPesoPpC
        '
        GetNumericBox4().BackColor = System.Drawing.Color.LightSteelBlue
        GetNumericBox4().ColoreFocus = System.Drawing.Color.Ivory
        GetNumericBox4().ConsentiZero = True
        GetNumericBox4().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetNumericBox4().Location = New System.Drawing.Point(130, 80)
        GetNumericBox4().MantieniColore = False
        GetNumericBox4().Multiline = True
        GetNumericBox4().Name = "bxPesoPpC"
        GetNumericBox4().NumeroCifreDecimali = 1
        GetNumericBox4().SempreDecimali = False
        GetNumericBox4().Size = New System.Drawing.Size(64, 22)
        GetNumericBox4().TabIndex = 87
        GetNumericBox4().Text = "120"
        GetNumericBox4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetNumericBox4().Valore = 0.0R
        GetNumericBox4().ValoreMassimo = 1000.0R
        GetNumericBox4().ValoreMinimo = 0R
        '
        'bxQAccidentaleC
        '
        GetNumericBox5().BackColor = System.Drawing.Color.LightSteelBlue
        GetNumericBox5().ColoreFocus = System.Drawing.Color.Ivory
        GetNumericBox5().ConsentiZero = True
        GetNumericBox5().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetNumericBox5().Location = New System.Drawing.Point(130, 22)
        GetNumericBox5().MantieniColore = False
        GetNumericBox5().Multiline = True
        GetNumericBox5().Name = "bxQAccidentaleC"
        GetNumericBox5().NumeroCifreDecimali = 1
        GetNumericBox5().SempreDecimali = False
        GetNumericBox5().Size = New System.Drawing.Size(64, 22)
        GetNumericBox5().TabIndex = 86
        GetNumericBox5().Text = "200"
        GetNumericBox5().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetNumericBox5().Valore = 0.0R
        GetNumericBox5().ValoreMassimo = 500.0R
        GetNumericBox5().ValoreMinimo = 0R
        '
        'lblC2
        '
        Me.C2Label.BackColor = System.Drawing.Color.Transparent
        Me.C2Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.C2Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C2Label.Location = New System.Drawing.Point(8, 80)
        Me.C2Label.Name = "lblC2"
        Me.C2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C2Label.Size = New System.Drawing.Size(115, 22)
        Me.C2Label.TabIndex = 18
        Me.C2Label.Text = "Peso Prop. Copertura"
        Me.C2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblC1
        '
        Me.C1Label.BackColor = System.Drawing.Color.Transparent
        Me.C1Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C1Label.Location = New System.Drawing.Point(8, 22)
        Me.C1Label.Name = "lblC1"
        Me.C1Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.C1Label.Size = New System.Drawing.Size(115, 22)
        Me.C1Label.TabIndex = 16
        Me.C1Label.Text = "Q Accidentale Cop."
        Me.C1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbGeometria
        '
        Me.gbGeometria.BackColor = System.Drawing.Color.Azure
        Me.gbGeometria.Controls.Add(GetFirstGroupBox())
        Me.gbGeometria.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbGeometria.ForeColor = System.Drawing.Color.Blue
        Me.gbGeometria.Location = New System.Drawing.Point(200, 3)
        Me.gbGeometria.Name = "gbGeometria"
        Me.gbGeometria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbGeometria.Size = New System.Drawing.Size(250, 160)
        Me.gbGeometria.TabIndex = 125
        Me.gbGeometria.TabStop = False
        Me.gbGeometria.Text = "Elementi Strutturali Portanti"
        '
        'Panel10
        '
        GetFirstGroupBox().Controls.Add(GetInputBox2())
        GetFirstGroupBox().Controls.Add(GetInputBox5())
        GetFirstGroupBox().Controls.Add(Me.G04Label)
        GetFirstGroupBox().Controls.Add(Me.G05aLabel)
        GetFirstGroupBox().Controls.Add(Me.G03Label)
        GetFirstGroupBox().Controls.Add(Me.G05Label)
        GetFirstGroupBox().Controls.Add(Me.G02Label)
        GetFirstGroupBox().Controls.Add(GetInputBox6())
        GetFirstGroupBox().Controls.Add(Me.G01Label)
        GetFirstGroupBox().Controls.Add(Me.G01aLabel)
        GetFirstGroupBox().Controls.Add(Me.G02aLabel)
        GetFirstGroupBox().Controls.Add(Me.G03aLabel)
        GetFirstGroupBox().Controls.Add(Me.G04aLabel)
        GetFirstGroupBox().Controls.Add(Me.G06aLabel)
        GetFirstGroupBox().Controls.Add(GetInputBox1())
        GetFirstGroupBox().Controls.Add(GetInputBox3())
        GetFirstGroupBox().Controls.Add(Me.G06Label)
        GetFirstGroupBox().Controls.Add(GetInputBox4())
        GetFirstGroupBox().Location = New System.Drawing.Point(6, 15)
        GetFirstGroupBox().Name = "Panel10"
        GetFirstGroupBox().Size = New System.Drawing.Size(225, 140)
        GetFirstGroupBox().TabIndex = 60
        GetFirstGroupBox().TabStop = False
        GetFirstGroupBox().Text = "Cannet/Bas"
        '
        'bxe
        '
        GetInputBox2().BackColor = System.Drawing.Color.LightSkyBlue
        GetInputBox2().ColoreFocus = System.Drawing.Color.Ivory
        GetInputBox2().ConsentiZero = True
        GetInputBox2().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetInputBox2().Location = New System.Drawing.Point(160, 35)
        GetInputBox2().MantieniColore = False
        GetInputBox2().Multiline = True
        GetInputBox2().Name = "bxe"
        GetInputBox2().NumeroCifreDecimali = 1
        GetInputBox2().SempreDecimali = False
        GetInputBox2().Size = New System.Drawing.Size(60, 19)
        GetInputBox2().TabIndex = 1
        GetInputBox2().Text = "0.0"
        GetInputBox2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetInputBox2().Valore = 0.0R
        GetInputBox2().ValoreMassimo = 1000.0R
        GetInputBox2().ValoreMinimo = 0R
        '
        'bxV
        '
        GetInputBox5().BackColor = System.Drawing.Color.LightSkyBlue
        GetInputBox5().ColoreFocus = System.Drawing.Color.Ivory
        GetInputBox5().ConsentiZero = True
        GetInputBox5().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetInputBox5().Location = New System.Drawing.Point(160, 95)
        GetInputBox5().MantieniColore = False
        GetInputBox5().Multiline = True
        GetInputBox5().Name = "bxV"
        GetInputBox5().NumeroCifreDecimali = 1
        GetInputBox5().SempreDecimali = False
        GetInputBox5().Size = New System.Drawing.Size(60, 19)
        GetInputBox5().TabIndex = 5
        GetInputBox5().Text = "0.0"
        GetInputBox5().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetInputBox5().Valore = 0.0R
        GetInputBox5().ValoreMassimo = 1000.0R
        GetInputBox5().ValoreMinimo = 0R
        '
        'lblG04
        '
        Me.G04Label.BackColor = System.Drawing.Color.Transparent
        Me.G04Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.G04Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G04Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G04Label.Location = New System.Drawing.Point(6, 75)
        Me.G04Label.Name = "lblG04"
        Me.G04Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G04Label.Size = New System.Drawing.Size(120, 19)
        Me.G04Label.TabIndex = 11
        Me.G04Label.Text = "Spess. Pedana (cm)"
        Me.G04Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblG05a
        '
        Me.G05aLabel.BackColor = System.Drawing.Color.Transparent
        Me.G05aLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.G05aLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G05aLabel.ForeColor = System.Drawing.Color.Blue
        Me.G05aLabel.Location = New System.Drawing.Point(128, 95)
        Me.G05aLabel.Name = "lblG05a"
        Me.G05aLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G05aLabel.Size = New System.Drawing.Size(30, 19)
        Me.G05aLabel.TabIndex = 58
        Me.G05aLabel.Text = "cm"
        Me.G05aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG03
        '
        Me.G03Label.BackColor = System.Drawing.Color.Transparent
        Me.G03Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.G03Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G03Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G03Label.Location = New System.Drawing.Point(6, 55)
        Me.G03Label.Name = "lblG03"
        Me.G03Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G03Label.Size = New System.Drawing.Size(120, 19)
        Me.G03Label.TabIndex = 12
        Me.G03Label.Text = "Scalino(cm)"
        Me.G03Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblG05
        '
        Me.G05Label.BackColor = System.Drawing.Color.Transparent
        Me.G05Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.G05Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G05Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G05Label.Location = New System.Drawing.Point(6, 95)
        Me.G05Label.Name = "lblG05"
        Me.G05Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G05Label.Size = New System.Drawing.Size(120, 19)
        Me.G05Label.TabIndex = 57
        Me.G05Label.Text = "H Parapetto (cm)"
        Me.G05Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblG02
        '
        Me.G02Label.BackColor = System.Drawing.Color.Transparent
        Me.G02Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.G02Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G02Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G02Label.Location = New System.Drawing.Point(6, 35)
        Me.G02Label.Name = "lblG02"
        Me.G02Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G02Label.Size = New System.Drawing.Size(120, 19)
        Me.G02Label.TabIndex = 13
        Me.G02Label.Text = "Alzata (cm)"
        Me.G02Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bxDe
        '
        GetInputBox6().BackColor = System.Drawing.Color.LightSkyBlue
        GetInputBox6().ColoreFocus = System.Drawing.Color.Ivory
        GetInputBox6().ConsentiZero = True
        GetInputBox6().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetInputBox6().Location = New System.Drawing.Point(160, 115)
        GetInputBox6().MantieniColore = False
        GetInputBox6().Multiline = True
        GetInputBox6().Name = "bxDe"
        GetInputBox6().NumeroCifreDecimali = 1
        GetInputBox6().SempreDecimali = False
        GetInputBox6().Size = New System.Drawing.Size(60, 19)
        GetInputBox6().TabIndex = 6
        GetInputBox6().Text = "0.0"
        GetInputBox6().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetInputBox6().Valore = 0.0R
        GetInputBox6().ValoreMassimo = 1000.0R
        GetInputBox6().ValoreMinimo = 0R
        '
        'lblG01
        '
        Me.G01Label.BackColor = System.Drawing.Color.Transparent
        Me.G01Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.G01Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G01Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G01Label.Location = New System.Drawing.Point(6, 15)
        Me.G01Label.Name = "lblG01"
        Me.G01Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G01Label.Size = New System.Drawing.Size(120, 19)
        Me.G01Label.TabIndex = 14
        Me.G01Label.Text = "Pedata (cm)"
        Me.G01Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblG01a
        '
        Me.G01aLabel.BackColor = System.Drawing.Color.Transparent
        Me.G01aLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.G01aLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G01aLabel.ForeColor = System.Drawing.Color.Blue
        Me.G01aLabel.Location = New System.Drawing.Point(128, 15)
        Me.G01aLabel.Name = "lblG01a"
        Me.G01aLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G01aLabel.Size = New System.Drawing.Size(30, 19)
        Me.G01aLabel.TabIndex = 40
        Me.G01aLabel.Text = "cm"
        Me.G01aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG02a
        '
        Me.G02aLabel.BackColor = System.Drawing.Color.Transparent
        Me.G02aLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.G02aLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G02aLabel.ForeColor = System.Drawing.Color.Blue
        Me.G02aLabel.Location = New System.Drawing.Point(128, 35)
        Me.G02aLabel.Name = "lblG02a"
        Me.G02aLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G02aLabel.Size = New System.Drawing.Size(30, 19)
        Me.G02aLabel.TabIndex = 41
        Me.G02aLabel.Text = "cm"
        Me.G02aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG03a
        '
        Me.G03aLabel.BackColor = System.Drawing.Color.Transparent
        Me.G03aLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.G03aLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G03aLabel.ForeColor = System.Drawing.Color.Blue
        Me.G03aLabel.Location = New System.Drawing.Point(128, 55)
        Me.G03aLabel.Name = "lblG03a"
        Me.G03aLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G03aLabel.Size = New System.Drawing.Size(30, 19)
        Me.G03aLabel.TabIndex = 42
        Me.G03aLabel.Text = "cm"
        Me.G03aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG04a
        '
        Me.G04aLabel.BackColor = System.Drawing.Color.Transparent
        Me.G04aLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.G04aLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G04aLabel.ForeColor = System.Drawing.Color.Blue
        Me.G04aLabel.Location = New System.Drawing.Point(128, 75)
        Me.G04aLabel.Name = "lblG04a"
        Me.G04aLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G04aLabel.Size = New System.Drawing.Size(30, 19)
        Me.G04aLabel.TabIndex = 43
        Me.G04aLabel.Text = "cm"
        Me.G04aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG06a
        '
        Me.G06aLabel.BackColor = System.Drawing.Color.Transparent
        Me.G06aLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.G06aLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G06aLabel.ForeColor = System.Drawing.Color.Blue
        Me.G06aLabel.Location = New System.Drawing.Point(128, 115)
        Me.G06aLabel.Name = "lblG06a"
        Me.G06aLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G06aLabel.Size = New System.Drawing.Size(30, 19)
        Me.G06aLabel.TabIndex = 35
        Me.G06aLabel.Text = "cm"
        Me.G06aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bxd1
        '
        GetInputBox1().BackColor = System.Drawing.Color.LightSkyBlue
        GetInputBox1().ColoreFocus = System.Drawing.Color.Ivory
        GetInputBox1().ConsentiZero = True
        GetInputBox1().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetInputBox1().Location = New System.Drawing.Point(160, 15)
        GetInputBox1().MantieniColore = False
        GetInputBox1().Multiline = True
        GetInputBox1().Name = "bxd1"
        GetInputBox1().NumeroCifreDecimali = 1
        GetInputBox1().SempreDecimali = False
        GetInputBox1().Size = New System.Drawing.Size(60, 19)
        GetInputBox1().TabIndex = 0
        GetInputBox1().Text = "0.0"
        GetInputBox1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetInputBox1().Valore = 0.0R
        GetInputBox1().ValoreMassimo = 1000.0R
        GetInputBox1().ValoreMinimo = 0R
        '
        'bxBp
        '
        GetInputBox3().BackColor = System.Drawing.Color.LightSkyBlue
        GetInputBox3().ColoreFocus = System.Drawing.Color.Ivory
        GetInputBox3().ConsentiZero = True
        GetInputBox3().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetInputBox3().Location = New System.Drawing.Point(160, 55)
        GetInputBox3().MantieniColore = False
        GetInputBox3().Multiline = True
        GetInputBox3().Name = "bxBp"
        GetInputBox3().NumeroCifreDecimali = 1
        GetInputBox3().SempreDecimali = False
        GetInputBox3().Size = New System.Drawing.Size(60, 19)
        GetInputBox3().TabIndex = 2
        GetInputBox3().Text = "0.0"
        GetInputBox3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetInputBox3().Valore = 0.0R
        GetInputBox3().ValoreMassimo = 1000.0R
        GetInputBox3().ValoreMinimo = 0R
        '
        'lblG06
        '
        Me.G06Label.BackColor = System.Drawing.Color.Transparent
        Me.G06Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.G06Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G06Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G06Label.Location = New System.Drawing.Point(6, 115)
        Me.G06Label.Name = "lblG06"
        Me.G06Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.G06Label.Size = New System.Drawing.Size(120, 19)
        Me.G06Label.TabIndex = 29
        Me.G06Label.Text = "Ritegno (cm)"
        Me.G06Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bxLp
        '
        GetInputBox4().BackColor = System.Drawing.Color.LightSkyBlue
        GetInputBox4().ColoreFocus = System.Drawing.Color.Ivory
        GetInputBox4().ConsentiZero = True
        GetInputBox4().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetInputBox4().Location = New System.Drawing.Point(160, 75)
        GetInputBox4().MantieniColore = False
        GetInputBox4().Multiline = True
        GetInputBox4().Name = "bxLp"
        GetInputBox4().NumeroCifreDecimali = 1
        GetInputBox4().SempreDecimali = False
        GetInputBox4().Size = New System.Drawing.Size(60, 19)
        GetInputBox4().TabIndex = 4
        GetInputBox4().Text = "0.0"
        GetInputBox4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetInputBox4().Valore = 0.0R
        GetInputBox4().ValoreMassimo = 1000.0R
        GetInputBox4().ValoreMinimo = 0R
        '
        'gbTensioni
        '
        Me.gbTensioni.BackColor = System.Drawing.Color.Ivory
        Me.gbTensioni.Controls.Add(GetResultBox2())
        Me.gbTensioni.Controls.Add(GetResultBox3())
        Me.gbTensioni.Controls.Add(GetResultBox1())
        Me.gbTensioni.Controls.Add(Me.R01Label)
        Me.gbTensioni.Controls.Add(Me.R05Label)
        Me.gbTensioni.Controls.Add(Me.lblSigma2)
        Me.gbTensioni.Controls.Add(Me.Tau2Label)
        Me.gbTensioni.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTensioni.ForeColor = System.Drawing.Color.Crimson
        Me.gbTensioni.Location = New System.Drawing.Point(10, 105)
        Me.gbTensioni.Margin = New System.Windows.Forms.Padding(0)
        Me.gbTensioni.Name = "gbTensioni"
        Me.gbTensioni.Padding = New System.Windows.Forms.Padding(0)
        Me.gbTensioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbTensioni.Size = New System.Drawing.Size(280, 90)
        Me.gbTensioni.TabIndex = 130
        Me.gbTensioni.TabStop = False
        Me.gbTensioni.Text = "Tensioni"
        '
        'bxRm_1
        '
        GetResultBox2().BackColor = System.Drawing.Color.LightGoldenrodYellow
        GetResultBox2().ColoreFocus = System.Drawing.Color.Ivory
        GetResultBox2().ConsentiZero = True
        GetResultBox2().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetResultBox2().Location = New System.Drawing.Point(200, 33)
        GetResultBox2().MantieniColore = False
        GetResultBox2().Multiline = True
        GetResultBox2().Name = "bxRm_1"
        GetResultBox2().NumeroCifreDecimali = 2
        GetResultBox2().ReadOnly = True
        GetResultBox2().SempreDecimali = False
        GetResultBox2().Size = New System.Drawing.Size(64, 22)
        GetResultBox2().TabIndex = 111
        GetResultBox2().Text = "0.00"
        GetResultBox2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetResultBox2().Valore = 0.0R
        GetResultBox2().ValoreMassimo = 1000.0R
        GetResultBox2().ValoreMinimo = 0R
        '
        'bxSigma2max
        '
        GetResultBox3().BackColor = System.Drawing.Color.LightGoldenrodYellow
        GetResultBox3().ColoreFocus = System.Drawing.Color.Ivory
        GetResultBox3().ConsentiZero = True
        GetResultBox3().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetResultBox3().Location = New System.Drawing.Point(130, 60)
        GetResultBox3().MantieniColore = False
        GetResultBox3().Multiline = True
        GetResultBox3().Name = "bxSigma2max"
        GetResultBox3().NumeroCifreDecimali = 2
        GetResultBox3().ReadOnly = True
        GetResultBox3().SempreDecimali = False
        GetResultBox3().Size = New System.Drawing.Size(64, 22)
        GetResultBox3().TabIndex = 106
        GetResultBox3().Text = "0.00"
        GetResultBox3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetResultBox3().Valore = 0.0R
        GetResultBox3().ValoreMassimo = 1000.0R
        GetResultBox3().ValoreMinimo = 0R
        '
        'bxTau2
        '
        GetResultBox1().BackColor = System.Drawing.Color.LightGoldenrodYellow
        GetResultBox1().ColoreFocus = System.Drawing.Color.Ivory
        GetResultBox1().ConsentiZero = True
        GetResultBox1().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetResultBox1().Location = New System.Drawing.Point(130, 33)
        GetResultBox1().MantieniColore = False
        GetResultBox1().Multiline = True
        GetResultBox1().Name = "bxTau2"
        GetResultBox1().NumeroCifreDecimali = 2
        GetResultBox1().ReadOnly = True
        GetResultBox1().SempreDecimali = False
        GetResultBox1().Size = New System.Drawing.Size(64, 22)
        GetResultBox1().TabIndex = 104
        GetResultBox1().Text = "0.00"
        GetResultBox1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetResultBox1().Valore = 0.0R
        GetResultBox1().ValoreMassimo = 1000.0R
        GetResultBox1().ValoreMinimo = 0R
        '
        'lblR01
        '
        Me.R01Label.BackColor = System.Drawing.Color.Transparent
        Me.R01Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.R01Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R01Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.R01Label.Location = New System.Drawing.Point(12, 33)
        Me.R01Label.Name = "lblR01"
        Me.R01Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.R01Label.Size = New System.Drawing.Size(105, 22)
        Me.R01Label.TabIndex = 102
        Me.R01Label.Text = "1° Verifica Tau"
        Me.R01Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblR05
        '
        Me.R05Label.BackColor = System.Drawing.Color.Transparent
        Me.R05Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.R05Label.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R05Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.R05Label.Location = New System.Drawing.Point(12, 60)
        Me.R05Label.Name = "lblR05"
        Me.R05Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.R05Label.Size = New System.Drawing.Size(105, 22)
        Me.R05Label.TabIndex = 101
        Me.R05Label.Text = "2° Verifica Sigma"
        Me.R05Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSigma2
        '
        Me.lblSigma2.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma2.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma2.Location = New System.Drawing.Point(130, 8)
        Me.lblSigma2.Name = "lblSigma2"
        Me.lblSigma2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma2.Size = New System.Drawing.Size(64, 20)
        Me.lblSigma2.TabIndex = 100
        Me.lblSigma2.Text = "s MPa"
        Me.lblSigma2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTau2
        '
        Me.Tau2Label.BackColor = System.Drawing.Color.Transparent
        Me.Tau2Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Tau2Label.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tau2Label.ForeColor = System.Drawing.Color.Blue
        Me.Tau2Label.Location = New System.Drawing.Point(200, 8)
        Me.Tau2Label.Name = "lblTau2"
        Me.Tau2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tau2Label.Size = New System.Drawing.Size(64, 22)
        Me.Tau2Label.TabIndex = 99
        Me.Tau2Label.Text = "t MPa"
        Me.Tau2Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ToolTip1
        '
        GetHintToolTip().AutoPopDelay = 50000
        GetHintToolTip().InitialDelay = 20
        GetHintToolTip().ReshowDelay = 100
        '
        'btnCALCOLA
        '
        GetCalculateButton().BackColor = System.Drawing.Color.MistyRose
        GetCalculateButton().BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        GetCalculateButton().Cursor = System.Windows.Forms.Cursors.Default
        GetCalculateButton().Image = My.Resources.Resources.CALC
        GetCalculateButton().Location = New System.Drawing.Point(0, 2)
        GetCalculateButton().Name = "btnCALCOLA"
        GetCalculateButton().RightToLeft = System.Windows.Forms.RightToLeft.No
        GetCalculateButton().Size = New System.Drawing.Size(60, 40)
        GetCalculateButton().TabIndex = 131
        GetHintToolTip().SetToolTip(GetCalculateButton(), "Avvia il calcolo")
        GetCalculateButton().UseVisualStyleBackColor = False
        '
        'btnWayOut
        '
        GetExitButton().BackColor = System.Drawing.Color.LightGreen
        GetExitButton().BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        GetExitButton().Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetExitButton().Image = My.Resources.Resources.WAYOUT
        GetExitButton().Location = New System.Drawing.Point(160, 2)
        GetExitButton().Name = "btnWayOut"
        GetExitButton().Size = New System.Drawing.Size(60, 40)
        GetExitButton().TabIndex = 135
        GetHintToolTip().SetToolTip(GetExitButton(), "Uscita dal programma")
        GetExitButton().UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        GetHelpButton().AutoSize = True
        GetHelpButton().BackColor = System.Drawing.Color.White
        GetHelpButton().BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        GetHelpButton().Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        GetHelpButton().Location = New System.Drawing.Point(813, 370)
        GetHelpButton().Name = "btnHelp"
        GetHelpButton().Size = New System.Drawing.Size(54, 54)
        GetHelpButton().TabIndex = 141
        GetHintToolTip().SetToolTip(GetHelpButton(), "Help on line")
        GetHelpButton().UseVisualStyleBackColor = False
        '
        'gbDadiV1
        '
        GetSecondGroupBox().BackColor = System.Drawing.Color.Ivory
        GetSecondGroupBox().Controls.Add(GetThirdGroupBox())
        GetSecondGroupBox().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetSecondGroupBox().ForeColor = System.Drawing.Color.Crimson
        GetSecondGroupBox().Location = New System.Drawing.Point(10, 5)
        GetSecondGroupBox().Margin = New System.Windows.Forms.Padding(0)
        GetSecondGroupBox().Name = "gbDadiV1"
        GetSecondGroupBox().Padding = New System.Windows.Forms.Padding(0)
        GetSecondGroupBox().Size = New System.Drawing.Size(280, 95)
        GetSecondGroupBox().TabIndex = 136
        GetSecondGroupBox().TabStop = False
        GetSecondGroupBox().Text = "Dado di Vite"
        '
        'gbDadiV
        '
        GetThirdGroupBox().Controls.Add(Me.R09aLabel)
        GetThirdGroupBox().Controls.Add(Me.R08aLabel)
        GetThirdGroupBox().Controls.Add(GetResultBox5())
        GetThirdGroupBox().Controls.Add(GetResultBox4())
        GetThirdGroupBox().Controls.Add(Me.R09Label)
        GetThirdGroupBox().Controls.Add(Me.R08Label)
        GetThirdGroupBox().ForeColor = System.Drawing.Color.Firebrick
        GetThirdGroupBox().Location = New System.Drawing.Point(15, 15)
        GetThirdGroupBox().Name = "gbDadiV"
        GetThirdGroupBox().Size = New System.Drawing.Size(249, 69)
        GetThirdGroupBox().TabIndex = 0
        GetThirdGroupBox().TabStop = False
        GetThirdGroupBox().Text = "Dadi di Vite Nocc."
        '
        'R09aLabel
        '
        Me.R09aLabel.BackColor = System.Drawing.Color.Transparent
        Me.R09aLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.R09aLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R09aLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.R09aLabel.Location = New System.Drawing.Point(160, 40)
        Me.R09aLabel.Name = ""
        Me.R09aLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.R09aLabel.Size = New System.Drawing.Size(50, 22)
        Me.R09aLabel.TabIndex = 109
        Me.R09aLabel.Text = ""
        Me.R09aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'R08aLabel
        '
        Me.R08aLabel.BackColor = System.Drawing.Color.Transparent
        Me.R08aLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.R08aLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R08aLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.R08aLabel.Location = New System.Drawing.Point(160, 17)
        Me.R08aLabel.Name = ""
        Me.R08aLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.R08aLabel.Size = New System.Drawing.Size(50, 22)
        Me.R08aLabel.TabIndex = 108
        Me.R08aLabel.Text = ""
        Me.R08aLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bx_Dado_l_InVite
        '
        GetResultBox5().BackColor = System.Drawing.Color.LightGoldenrodYellow
        GetResultBox5().ColoreFocus = System.Drawing.Color.Ivory
        GetResultBox5().ConsentiZero = True
        GetResultBox5().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetResultBox5().Location = New System.Drawing.Point(90, 40)
        GetResultBox5().MantieniColore = False
        GetResultBox5().Multiline = True
        GetResultBox5().Name = "bx_Dado_l_InVite"
        GetResultBox5().NumeroCifreDecimali = 2
        GetResultBox5().ReadOnly = True
        GetResultBox5().SempreDecimali = False
        GetResultBox5().Size = New System.Drawing.Size(64, 22)
        GetResultBox5().TabIndex = 107
        GetResultBox5().Text = "0.00"
        GetResultBox5().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetResultBox5().Valore = 0.0R
        GetResultBox5().ValoreMassimo = 1000.0R
        GetResultBox5().ValoreMinimo = 0R
        '
        'SecondNumericBox
        '
        GetResultBox4().BackColor = System.Drawing.Color.LightGoldenrodYellow
        GetResultBox4().ColoreFocus = System.Drawing.Color.Ivory
        GetResultBox4().ConsentiZero = True
        GetResultBox4().Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetResultBox4().Location = New System.Drawing.Point(90, 15)
        GetResultBox4().MantieniColore = False
        GetResultBox4().Multiline = True
        GetResultBox4().Name = ""
        GetResultBox4().NumeroCifreDecimali = 2
        GetResultBox4().ReadOnly = True
        GetResultBox4().SempreDecimali = False
        GetResultBox4().Size = New System.Drawing.Size(64, 22)
        GetResultBox4().TabIndex = 105
        GetResultBox4().Text = ""
        GetResultBox4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetResultBox4().Valore = 0.0R
        GetResultBox4().ValoreMassimo = 1000.0R
        GetResultBox4().ValoreMinimo = 0R
        '
        'R09Label
        '
        Me.R09Label.BackColor = System.Drawing.Color.Transparent
        Me.R09Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.R09Label.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R09Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.R09Label.Location = New System.Drawing.Point(6, 40)
        Me.R09Label.Name = ""
        Me.R09Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.R09Label.Size = New System.Drawing.Size(80, 22)
        Me.R09Label.TabIndex = 104
        Me.R09Label.Text = ""
        Me.R09Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'R08Label
        '
        Me.R08Label.BackColor = System.Drawing.Color.Transparent
        Me.R08Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.R08Label.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R08Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.R08Label.Location = New System.Drawing.Point(6, 15)
        Me.R08Label.Name = ""
        Me.R08Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.R08Label.Size = New System.Drawing.Size(80, 22)
        Me.R08Label.TabIndex = 103
        Me.R08Label.Text = ""
        Me.R08Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbTensioni2
        '
        GetFifthGroupBox().BackColor = System.Drawing.Color.Ivory
        GetFifthGroupBox().Controls.Add(GetResultBox6())
        GetFifthGroupBox().Controls.Add(GetFooterLabel())
        GetFifthGroupBox().Controls.Add(GetHeaderLabel())
        GetFifthGroupBox().Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetFifthGroupBox().ForeColor = System.Drawing.Color.Crimson
        GetFifthGroupBox().Location = New System.Drawing.Point(10, 200)
        GetFifthGroupBox().Margin = New System.Windows.Forms.Padding(0)
        GetFifthGroupBox().Name = "gbTensioni2"
        GetFifthGroupBox().Padding = New System.Windows.Forms.Padding(0)
        GetFifthGroupBox().Size = New System.Drawing.Size(280, 50)
        GetFifthGroupBox().TabIndex = 137
        GetFifthGroupBox().TabStop = False
        GetFifthGroupBox().Text = "Tensioni"
        '
        'bxRm_2
        '
        GetResultBox6().BackColor = System.Drawing.Color.LightGoldenrodYellow
        GetResultBox6().ColoreFocus = System.Drawing.Color.Ivory
        GetResultBox6().ConsentiZero = True
        GetResultBox6().Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetResultBox6().Location = New System.Drawing.Point(190, 21)
        GetResultBox6().MantieniColore = False
        GetResultBox6().Multiline = True
        GetResultBox6().Name = "bxRm_2"
        GetResultBox6().NumeroCifreDecimali = 2
        GetResultBox6().ReadOnly = True
        GetResultBox6().SempreDecimali = False
        GetResultBox6().Size = New System.Drawing.Size(64, 18)
        GetResultBox6().TabIndex = 109
        GetResultBox6().Text = "0.00"
        GetResultBox6().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GetResultBox6().Valore = 0.0R
        GetResultBox6().ValoreMassimo = 1000.0R
        GetResultBox6().ValoreMinimo = 0R
        '
        'lblS
        '
        GetFooterLabel().Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetFooterLabel().ForeColor = System.Drawing.Color.Blue
        GetFooterLabel().Location = New System.Drawing.Point(175, 21)
        GetFooterLabel().Name = "lblS"
        GetFooterLabel().Size = New System.Drawing.Size(13, 18)
        GetFooterLabel().TabIndex = 2
        GetFooterLabel().Text = "3°"
        GetFooterLabel().TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        GetHeaderLabel().Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GetHeaderLabel().ForeColor = System.Drawing.Color.Black
        GetHeaderLabel().Location = New System.Drawing.Point(6, 21)
        GetHeaderLabel().Name = "Label10"
        GetHeaderLabel().Size = New System.Drawing.Size(151, 18)
        GetHeaderLabel().TabIndex = 0
        GetHeaderLabel().Text = "Spessore Dado (cm)"
        GetHeaderLabel().TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        GetMainPanel().Controls.Add(Me.cmdSTAMPA)
        GetMainPanel().Controls.Add(GetCalculateButton())
        GetMainPanel().Controls.Add(GetExitButton())
        GetMainPanel().Location = New System.Drawing.Point(730, 461)
        GetMainPanel().Name = "Panel2"
        GetMainPanel().Size = New System.Drawing.Size(220, 43)
        GetMainPanel().TabIndex = 138
        '
        'UscitaElst14
        '
        Me.cmdSTAMPA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.cmdSTAMPA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdSTAMPA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSTAMPA.Image = My.Resources.Resources.Printer
        Me.cmdSTAMPA.Location = New System.Drawing.Point(80, 2)
        Me.cmdSTAMPA.Name = "UscitaElst14"
        Me.cmdSTAMPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSTAMPA.Size = New System.Drawing.Size(60, 40)
        Me.cmdSTAMPA.TabIndex = 139
        Me.cmdSTAMPA.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        GetRightPanel().BackColor = System.Drawing.Color.Silver
        GetRightPanel().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        GetRightPanel().Controls.Add(GetSecondGroupBox())
        GetRightPanel().Controls.Add(Me.gbTensioni)
        GetRightPanel().Controls.Add(GetFifthGroupBox())
        GetRightPanel().Location = New System.Drawing.Point(685, 75)
        GetRightPanel().Margin = New System.Windows.Forms.Padding(0)
        GetRightPanel().Name = "Panel3"
        GetRightPanel().Size = New System.Drawing.Size(300, 260)
        GetRightPanel().TabIndex = 139
        '
        'Panel4
        '
        GetBottomPanel().BackColor = System.Drawing.Color.Silver
        GetBottomPanel().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        GetBottomPanel().Controls.Add(Me.gbZonaSismica)
        GetBottomPanel().Controls.Add(Me.gbCarichi)
        GetBottomPanel().Controls.Add(Me.gbGeometria)
        GetBottomPanel().Controls.Add(Me.gbMateriali)
        GetBottomPanel().Location = New System.Drawing.Point(5, 75)
        GetBottomPanel().Name = "Panel4"
        GetBottomPanel().Size = New System.Drawing.Size(675, 260)
        GetBottomPanel().TabIndex = 140
        '
        'Panel1
        '
        GetFilterPanel().BackColor = System.Drawing.Color.Silver
        GetFilterPanel().BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        GetFilterPanel().Controls.Add(Me.gbTipo)
        GetFilterPanel().Location = New System.Drawing.Point(5, 10)
        GetFilterPanel().Name = "Panel1"
        GetFilterPanel().Size = New System.Drawing.Size(980, 60)
        GetFilterPanel().TabIndex = 142
        '
        'pbLavagna
        '
        Me.pbLavagna.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pbLavagna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLavagna.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbLavagna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pbLavagna.Location = New System.Drawing.Point(5, 340)
        Me.pbLavagna.Name = "pbLavagna"
        Me.pbLavagna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pbLavagna.Size = New System.Drawing.Size(675, 200)
        Me.pbLavagna.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbLavagna.TabIndex = 133
        Me.pbLavagna.TabStop = False
        '
        'ELST_3_2_GradiniP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(990, 578)
        Me.ControlBox = False
        Me.Controls.Add(GetFilterPanel())
        Me.Controls.Add(GetHelpButton())
        Me.Controls.Add(GetBottomPanel())
        Me.Controls.Add(GetRightPanel())
        Me.Controls.Add(GetMainPanel())
        Me.Controls.Add(Me.pbLavagna)
        Me.Controls.Add(GetStatusLabel())
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_3_2_GradiniP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Progetto di Gradini e Pedate in Roccia Lapidea - GARBETIA GP0004"
        Me.gbMateriali.ResumeLayout(False)
        Me.gbMateriali.PerformLayout()
        Me.gbTipo.ResumeLayout(False)
        Me.gbZonaSismica.ResumeLayout(False)
        GetLeftPanel().ResumeLayout(False)
        GetFourthGroupBox().ResumeLayout(False)
        Me.gbCarichi.ResumeLayout(False)
        Me.gbCarichi.PerformLayout()
        Me.gbGeometria.ResumeLayout(False)
        GetFirstGroupBox().ResumeLayout(False)
        GetFirstGroupBox().PerformLayout()
        Me.gbTensioni.ResumeLayout(False)
        Me.gbTensioni.PerformLayout()
        GetSecondGroupBox().ResumeLayout(False)
        GetThirdGroupBox().ResumeLayout(False)
        GetThirdGroupBox().PerformLayout()
        GetFifthGroupBox().ResumeLayout(False)
        GetFifthGroupBox().PerformLayout()
        GetMainPanel().ResumeLayout(False)
        GetRightPanel().ResumeLayout(False)
        GetBottomPanel().ResumeLayout(False)
        GetFilterPanel().ResumeLayout(False)
        CType(Me.pbLavagna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
