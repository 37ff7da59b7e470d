Partial Class ELST_3_4_MensoloniP
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELST_3_4_MensoloniP))
        Me.lblEsito_Sfilamento = New System.Windows.Forms.Label
        Me.pbLavagna = New System.Windows.Forms.PictureBox
        Me.gbMateriali = New System.Windows.Forms.GroupBox
        Me.lblTau1amm = New System.Windows.Forms.Label
        Me.lblSigma1amm = New System.Windows.Forms.Label
        Me.lblGamma = New System.Windows.Forms.Label
        Me.lblMa = New System.Windows.Forms.Label
        Me.lblMc = New System.Windows.Forms.Label
        Me.lblMb = New System.Windows.Forms.Label
        Me.boxPietra_M_x = New BoxNumerico.BoxNumerico
        Me.cboPietra_Mensole = New System.Windows.Forms.ComboBox
        Me.BoxNumerico_B = New BoxNumerico.BoxNumerico
        Me.BoxNumerico_A = New BoxNumerico.BoxNumerico
        Me.LabelTau1 = New System.Windows.Forms.Label
        Me.lblSigma1 = New System.Windows.Forms.Label
        Me.lblM2 = New System.Windows.Forms.Label
        Me.gbZonaSismica = New System.Windows.Forms.GroupBox
        Me.pnlMisto = New System.Windows.Forms.Panel
        Me.nAlfa = New System.Windows.Forms.ComboBox
        Me.lblZonaSismica = New System.Windows.Forms.Label
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.optSismaZ1 = New Opzione.opzione
        Me.lblZS = New System.Windows.Forms.Label
        Me.optSismaZ3 = New Opzione.opzione
        Me.optSismaZ2 = New Opzione.opzione
        Me.optSismaZ4 = New Opzione.opzione
        Me.gbCarichi = New System.Windows.Forms.GroupBox
        Me.GroupBox2_Carichi = New System.Windows.Forms.GroupBox
        Me.FirstCaptionLabel = New System.Windows.Forms.Label
        Me.SecondCaptionLabel = New System.Windows.Forms.Label
        Me.BoxNumerico_C2 = New BoxNumerico.BoxNumerico
        Me.BoxNumerico_C1 = New BoxNumerico.BoxNumerico
        Me.GroupBox1_Carichi = New System.Windows.Forms.GroupBox
        Me.lblD1 = New System.Windows.Forms.Label
        Me.lblD2 = New System.Windows.Forms.Label
        Me.BoxNumerico_D2 = New BoxNumerico.BoxNumerico
        Me.BoxNumerico_D1 = New BoxNumerico.BoxNumerico
        Me.gbGeometria = New System.Windows.Forms.GroupBox
        Me.LabelG05 = New System.Windows.Forms.Label
        Me.LabelG01 = New System.Windows.Forms.Label
        Me.LabelG01a = New System.Windows.Forms.Label
        Me.LabelG06 = New System.Windows.Forms.Label
        Me.BoxNumericoG01a = New BoxNumerico.BoxNumerico
        Me.LabelG02 = New System.Windows.Forms.Label
        Me.BoxNumericoG02 = New BoxNumerico.BoxNumerico
        Me.LabelG02a = New System.Windows.Forms.Label
        Me.LabelG03 = New System.Windows.Forms.Label
        Me.BoxNumericoG03a = New BoxNumerico.BoxNumerico
        Me.BoxNumericoG03 = New BoxNumerico.BoxNumerico
        Me.LabelG05a = New System.Windows.Forms.Label
        Me.LabelG03a = New System.Windows.Forms.Label
        Me.LabelG06a = New System.Windows.Forms.Label
        Me.BoxNumericoG06a = New BoxNumerico.BoxNumerico
        Me.LabelG04 = New System.Windows.Forms.Label
        Me.BoxNumericoG04 = New BoxNumerico.BoxNumerico
        Me.LabelG04a = New System.Windows.Forms.Label
        Me.btnCalcolo_Teta = New System.Windows.Forms.Button
        Me.gbTensioni = New System.Windows.Forms.GroupBox
        Me.BoxNumericoR4 = New BoxNumerico.BoxNumerico
        Me.BoxNumericoR3 = New BoxNumerico.BoxNumerico
        Me.BoxNumericoR5 = New BoxNumerico.BoxNumerico
        Me.lblR03 = New System.Windows.Forms.Label
        Me.lblR05 = New System.Windows.Forms.Label
        Me.lblSigma2 = New System.Windows.Forms.Label
        Me.LabelTau2 = New System.Windows.Forms.Label
        Me.cmdUscita = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
        Me.btnHelp = New System.Windows.Forms.Button
        Me.gbSollecitazioni = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblR11a = New System.Windows.Forms.Label
        Me.lblR10a = New System.Windows.Forms.Label
        Me.BoxNumericoS1 = New BoxNumerico.BoxNumerico
        Me.BoxNumericoS2 = New BoxNumerico.BoxNumerico
        Me.lblR11 = New System.Windows.Forms.Label
        Me.lblR10 = New System.Windows.Forms.Label
        Me.pnlComandi = New System.Windows.Forms.Panel
        Me.cmdSTAMPA = New System.Windows.Forms.Button
        Me.pnlTipoDiAnalisi = New System.Windows.Forms.Panel
        Me.pnlAreaDisegno = New System.Windows.Forms.Panel
        CType(Me.pbLavagna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMateriali.SuspendLayout()
        Me.gbZonaSismica.SuspendLayout()
        Me.pnlMisto.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.gbCarichi.SuspendLayout()
        Me.GroupBox2_Carichi.SuspendLayout()
        Me.GroupBox1_Carichi.SuspendLayout()
        Me.gbGeometria.SuspendLayout()
        Me.gbTensioni.SuspendLayout()
        Me.gbSollecitazioni.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlComandi.SuspendLayout()
        Me.pnlTipoDiAnalisi.SuspendLayout()
        Me.pnlAreaDisegno.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblEsito_Sfilamento
        '
        Me.lblEsito_Sfilamento.BackColor = System.Drawing.Color.Linen
        Me.lblEsito_Sfilamento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEsito_Sfilamento.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblEsito_Sfilamento.Font = New System.Drawing.Font("Gill Sans MT Condensed", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsito_Sfilamento.ForeColor = System.Drawing.Color.IndianRed
        Me.lblEsito_Sfilamento.Location = New System.Drawing.Point(0, 526)
        Me.lblEsito_Sfilamento.Name = "lblEsito_Sfilamento"
        Me.lblEsito_Sfilamento.Size = New System.Drawing.Size(990, 32)
        Me.lblEsito_Sfilamento.TabIndex = 124
        Me.lblEsito_Sfilamento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbLavagna
        '
        Me.pbLavagna.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pbLavagna.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pbLavagna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLavagna.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbLavagna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pbLavagna.Location = New System.Drawing.Point(5, 320)
        Me.pbLavagna.Margin = New System.Windows.Forms.Padding(0)
        Me.pbLavagna.Name = "pbLavagna"
        Me.pbLavagna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pbLavagna.Size = New System.Drawing.Size(670, 200)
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
        Me.gbMateriali.Controls.Add(Me.boxPietra_M_x)
        Me.gbMateriali.Controls.Add(Me.cboPietra_Mensole)
        Me.gbMateriali.Controls.Add(Me.BoxNumerico_B)
        Me.gbMateriali.Controls.Add(Me.BoxNumerico_A)
        Me.gbMateriali.Controls.Add(Me.LabelTau1)
        Me.gbMateriali.Controls.Add(Me.lblSigma1)
        Me.gbMateriali.Controls.Add(Me.lblM2)
        Me.gbMateriali.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMateriali.ForeColor = System.Drawing.Color.Blue
        Me.gbMateriali.Location = New System.Drawing.Point(200, 95)
        Me.gbMateriali.Name = "gbMateriali"
        Me.gbMateriali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbMateriali.Size = New System.Drawing.Size(470, 80)
        Me.gbMateriali.TabIndex = 127
        Me.gbMateriali.TabStop = False
        Me.gbMateriali.Text = "Materiali"
        '
        'lblTau1amm
        '
        Me.lblTau1amm.AutoSize = True
        Me.lblTau1amm.BackColor = System.Drawing.Color.Transparent
        Me.lblTau1amm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTau1amm.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTau1amm.ForeColor = System.Drawing.Color.Blue
        Me.lblTau1amm.Location = New System.Drawing.Point(426, 18)
        Me.lblTau1amm.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTau1amm.Name = "lblTau1amm"
        Me.lblTau1amm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTau1amm.Size = New System.Drawing.Size(26, 12)
        Me.lblTau1amm.TabIndex = 116
        Me.lblTau1amm.Text = "Kg/cmq"
        Me.lblTau1amm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSigma1amm
        '
        Me.lblSigma1amm.AutoSize = True
        Me.lblSigma1amm.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma1amm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma1amm.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma1amm.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma1amm.Location = New System.Drawing.Point(377, 18)
        Me.lblSigma1amm.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSigma1amm.Name = "lblSigma1amm"
        Me.lblSigma1amm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma1amm.Size = New System.Drawing.Size(26, 12)
        Me.lblSigma1amm.TabIndex = 115
        Me.lblSigma1amm.Text = "Kg/cmq"
        Me.lblSigma1amm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGamma
        '
        Me.lblGamma.BackColor = System.Drawing.Color.Transparent
        Me.lblGamma.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGamma.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamma.ForeColor = System.Drawing.Color.Blue
        Me.lblGamma.Location = New System.Drawing.Point(290, 8)
        Me.lblGamma.Name = "lblGamma"
        Me.lblGamma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGamma.Size = New System.Drawing.Size(64, 20)
        Me.lblGamma.TabIndex = 113
        Me.lblGamma.Text = "γ"
        Me.lblGamma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMa
        '
        Me.lblMa.BackColor = System.Drawing.Color.Transparent
        Me.lblMa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMa.Location = New System.Drawing.Point(290, 30)
        Me.lblMa.Name = "lblMa"
        Me.lblMa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMa.Size = New System.Drawing.Size(64, 14)
        Me.lblMa.TabIndex = 112
        Me.lblMa.Text = "(ton/mc)"
        Me.lblMa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMc
        '
        Me.lblMc.BackColor = System.Drawing.Color.Transparent
        Me.lblMc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMc.Location = New System.Drawing.Point(410, 30)
        Me.lblMc.Name = "lblMc"
        Me.lblMc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMc.Size = New System.Drawing.Size(50, 14)
        Me.lblMc.TabIndex = 111
        Me.lblMc.Text = "σamm"
        Me.lblMc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMb
        '
        Me.lblMb.BackColor = System.Drawing.Color.Transparent
        Me.lblMb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMb.Location = New System.Drawing.Point(360, 30)
        Me.lblMb.Name = "lblMb"
        Me.lblMb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMb.Size = New System.Drawing.Size(50, 14)
        Me.lblMb.TabIndex = 110
        Me.lblMb.Text = "σ0amm"
        Me.lblMb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'boxPietra_M_x
        '
        Me.boxPietra_M_x.BackColor = System.Drawing.Color.LightSteelBlue
        Me.boxPietra_M_x.ColoreFocus = System.Drawing.Color.Ivory
        Me.boxPietra_M_x.ConsentiZero = True
        Me.boxPietra_M_x.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxPietra_M_x.Location = New System.Drawing.Point(290, 47)
        Me.boxPietra_M_x.MantieniColore = False
        Me.boxPietra_M_x.Multiline = True
        Me.boxPietra_M_x.Name = "boxPietra_M_x"
        Me.boxPietra_M_x.NumeroCifreDecimali = 1
        Me.boxPietra_M_x.SempreDecimali = False
        Me.boxPietra_M_x.Size = New System.Drawing.Size(64, 22)
        Me.boxPietra_M_x.TabIndex = 89
        Me.boxPietra_M_x.Text = "BoxNumerico1"
        Me.boxPietra_M_x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.boxPietra_M_x.Valore = 0
        Me.boxPietra_M_x.ValoreMassimo = 10000
        Me.boxPietra_M_x.ValoreMinimo = 0
        '
        'cboPietra_Mensole
        '
        Me.cboPietra_Mensole.BackColor = System.Drawing.Color.PowderBlue
        Me.cboPietra_Mensole.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPietra_Mensole.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPietra_Mensole.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPietra_Mensole.Location = New System.Drawing.Point(55, 47)
        Me.cboPietra_Mensole.Name = "cboPietra_Mensole"
        Me.cboPietra_Mensole.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPietra_Mensole.Size = New System.Drawing.Size(230, 22)
        Me.cboPietra_Mensole.TabIndex = 101
        '
        'BoxNumerico_B
        '
        Me.BoxNumerico_B.BackColor = System.Drawing.Color.PowderBlue
        Me.BoxNumerico_B.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico_B.ConsentiZero = True
        Me.BoxNumerico_B.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico_B.Location = New System.Drawing.Point(410, 47)
        Me.BoxNumerico_B.MantieniColore = False
        Me.BoxNumerico_B.Multiline = True
        Me.BoxNumerico_B.Name = "BoxNumerico_B"
        Me.BoxNumerico_B.NumeroCifreDecimali = 2
        Me.BoxNumerico_B.SempreDecimali = False
        Me.BoxNumerico_B.Size = New System.Drawing.Size(50, 22)
        Me.BoxNumerico_B.TabIndex = 97
        Me.BoxNumerico_B.Text = "BoxNumerico1"
        Me.BoxNumerico_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BoxNumerico_B, "si assume come tensione minima (più sfavorevole) sui fianchi della sezione muraria" & _
                "  in corrispondenza della mensola")
        Me.BoxNumerico_B.Valore = 0
        Me.BoxNumerico_B.ValoreMassimo = 1000
        Me.BoxNumerico_B.ValoreMinimo = 0
        '
        'BoxNumerico_A
        '
        Me.BoxNumerico_A.BackColor = System.Drawing.Color.PowderBlue
        Me.BoxNumerico_A.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico_A.ConsentiZero = True
        Me.BoxNumerico_A.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico_A.Location = New System.Drawing.Point(360, 47)
        Me.BoxNumerico_A.MantieniColore = False
        Me.BoxNumerico_A.Multiline = True
        Me.BoxNumerico_A.Name = "BoxNumerico_A"
        Me.BoxNumerico_A.NumeroCifreDecimali = 2
        Me.BoxNumerico_A.SempreDecimali = False
        Me.BoxNumerico_A.Size = New System.Drawing.Size(50, 22)
        Me.BoxNumerico_A.TabIndex = 96
        Me.BoxNumerico_A.Text = "BoxNumerico1"
        Me.BoxNumerico_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.BoxNumerico_A, "e` la tensione media sulla sezione muraria in corrispondenza della mensola")
        Me.BoxNumerico_A.Valore = 0
        Me.BoxNumerico_A.ValoreMassimo = 1000
        Me.BoxNumerico_A.ValoreMinimo = 0
        '
        'LabelTau1
        '
        Me.LabelTau1.AutoSize = True
        Me.LabelTau1.BackColor = System.Drawing.Color.Transparent
        Me.LabelTau1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTau1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTau1.ForeColor = System.Drawing.Color.Blue
        Me.LabelTau1.Location = New System.Drawing.Point(414, 8)
        Me.LabelTau1.Name = "lblTau1"
        Me.LabelTau1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTau1.Size = New System.Drawing.Size(15, 20)
        Me.LabelTau1.TabIndex = 88
        Me.LabelTau1.Text = "τ"
        Me.LabelTau1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSigma1
        '
        Me.lblSigma1.AutoSize = True
        Me.lblSigma1.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'lblM2
        '
        Me.lblM2.BackColor = System.Drawing.Color.Transparent
        Me.lblM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblM2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblM2.Location = New System.Drawing.Point(2, 47)
        Me.lblM2.Name = "lblM2"
        Me.lblM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblM2.Size = New System.Drawing.Size(50, 22)
        Me.lblM2.TabIndex = 4
        Me.lblM2.Text = "Pietra"
        Me.lblM2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbZonaSismica
        '
        Me.gbZonaSismica.BackColor = System.Drawing.Color.Azure
        Me.gbZonaSismica.Controls.Add(Me.pnlMisto)
        Me.gbZonaSismica.Controls.Add(Me.groupBox1)
        Me.gbZonaSismica.Controls.Add(Me.optSismaZ2)
        Me.gbZonaSismica.Controls.Add(Me.optSismaZ4)
        Me.gbZonaSismica.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbZonaSismica.ForeColor = System.Drawing.Color.Blue
        Me.gbZonaSismica.Location = New System.Drawing.Point(4, 3)
        Me.gbZonaSismica.Name = "gbZonaSismica"
        Me.gbZonaSismica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbZonaSismica.Size = New System.Drawing.Size(190, 172)
        Me.gbZonaSismica.TabIndex = 129
        Me.gbZonaSismica.TabStop = False
        Me.gbZonaSismica.Text = "Dati Sismici"
        '
        'pnlMisto
        '
        Me.pnlMisto.Controls.Add(Me.nAlfa)
        Me.pnlMisto.Controls.Add(Me.lblZonaSismica)
        Me.pnlMisto.Location = New System.Drawing.Point(9, 40)
        Me.pnlMisto.Name = "pnlMisto"
        Me.pnlMisto.Size = New System.Drawing.Size(162, 51)
        Me.pnlMisto.TabIndex = 140
        '
        'nAlfa
        '
        Me.nAlfa.BackColor = System.Drawing.Color.Lavender
        Me.nAlfa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nAlfa.FormattingEnabled = True
        Me.nAlfa.Items.AddRange(New Object() {"1", "2", "3"})
        Me.nAlfa.Location = New System.Drawing.Point(90, 13)
        Me.nAlfa.Name = "nAlfa"
        Me.nAlfa.Size = New System.Drawing.Size(60, 23)
        Me.nAlfa.TabIndex = 138
        Me.ToolTip1.SetToolTip(Me.nAlfa, "Agibilità")
        '
        'lblZonaSismica
        '
        Me.lblZonaSismica.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZonaSismica.Location = New System.Drawing.Point(3, 2)
        Me.lblZonaSismica.Name = "lblZonaSismica"
        Me.lblZonaSismica.Size = New System.Drawing.Size(81, 45)
        Me.lblZonaSismica.TabIndex = 139
        Me.lblZonaSismica.Text = "Zona sismica con nAlfa pari al"
        Me.lblZonaSismica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.optSismaZ1)
        Me.groupBox1.Controls.Add(Me.lblZS)
        Me.groupBox1.Controls.Add(Me.optSismaZ3)
        Me.groupBox1.ForeColor = System.Drawing.Color.DarkRed
        Me.groupBox1.Location = New System.Drawing.Point(8, 95)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(167, 58)
        Me.groupBox1.TabIndex = 137
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Zona sismica (S)"
        '
        'optSismaZ1
        '
        Me.optSismaZ1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optSismaZ1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSismaZ1.ForeColor = System.Drawing.Color.Blue
        Me.optSismaZ1.Location = New System.Drawing.Point(78, 30)
        Me.optSismaZ1.Name = "optSismaZ1"
        Me.optSismaZ1.Size = New System.Drawing.Size(75, 24)
        Me.optSismaZ1.TabIndex = 78
        Me.optSismaZ1.Text = "2"
        '
        'lblZS
        '
        Me.lblZS.BackColor = System.Drawing.Color.Azure
        Me.lblZS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZS.ForeColor = System.Drawing.Color.Black
        Me.lblZS.Location = New System.Drawing.Point(4, 14)
        Me.lblZS.Name = "lblZS"
        Me.lblZS.Size = New System.Drawing.Size(160, 18)
        Me.lblZS.TabIndex = 77
        Me.lblZS.Text = "Classificazione sismica"
        Me.lblZS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSismaZ3
        '
        Me.optSismaZ3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optSismaZ3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSismaZ3.ForeColor = System.Drawing.Color.Blue
        Me.optSismaZ3.Location = New System.Drawing.Point(14, 30)
        Me.optSismaZ3.Name = "optSismaZ3"
        Me.optSismaZ3.Size = New System.Drawing.Size(59, 24)
        Me.optSismaZ3.TabIndex = 79
        Me.optSismaZ3.Text = "1"
        '
        'optSismaZ2
        '
        Me.optSismaZ2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optSismaZ2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSismaZ2.ForeColor = System.Drawing.Color.Blue
        Me.optSismaZ2.Location = New System.Drawing.Point(100, 14)
        Me.optSismaZ2.Name = "optSismaZ2"
        Me.optSismaZ2.Size = New System.Drawing.Size(60, 24)
        Me.optSismaZ2.TabIndex = 4
        Me.optSismaZ2.Text = "3"
        '
        'optSismaZ4
        '
        Me.optSismaZ4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optSismaZ4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSismaZ4.ForeColor = System.Drawing.Color.Blue
        Me.optSismaZ4.Location = New System.Drawing.Point(20, 14)
        Me.optSismaZ4.Name = "optSismaZ4"
        Me.optSismaZ4.Size = New System.Drawing.Size(60, 24)
        Me.optSismaZ4.TabIndex = 3
        Me.optSismaZ4.Text = ""
        '
        'gbCarichi
        '
        Me.gbCarichi.BackColor = System.Drawing.Color.Azure
        Me.gbCarichi.Controls.Add(Me.GroupBox2_Carichi)
        Me.gbCarichi.Controls.Add(Me.GroupBox1_Carichi)
        Me.gbCarichi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCarichi.ForeColor = System.Drawing.Color.Blue
        Me.gbCarichi.Location = New System.Drawing.Point(6, 181)
        Me.gbCarichi.Name = "gbCarichi"
        Me.gbCarichi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbCarichi.Size = New System.Drawing.Size(664, 114)
        Me.gbCarichi.TabIndex = 126
        Me.gbCarichi.TabStop = False
        Me.gbCarichi.Text = "Carichi"
        '
        'GroupBox2_Carichi
        '
        Me.GroupBox2_Carichi.Controls.Add(Me.FirstCaptionLabel)
        Me.GroupBox2_Carichi.Controls.Add(Me.SecondCaptionLabel)
        Me.GroupBox2_Carichi.Controls.Add(Me.BoxNumerico_C2)
        Me.GroupBox2_Carichi.Controls.Add(Me.BoxNumerico_C1)
        Me.GroupBox2_Carichi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2_Carichi.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox2_Carichi.Location = New System.Drawing.Point(207, 10)
        Me.GroupBox2_Carichi.Name = "GroupBox2_Carichi"
        Me.GroupBox2_Carichi.Size = New System.Drawing.Size(451, 98)
        Me.GroupBox2_Carichi.TabIndex = 89
        Me.GroupBox2_Carichi.TabStop = False
        Me.GroupBox2_Carichi.Text = "Azione Verticale esterna (in kg/m)"
        '
        'FirstCaptionLabel
        '
        Me.FirstCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.FirstCaptionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FirstCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstCaptionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstCaptionLabel.Location = New System.Drawing.Point(12, 19)
        Me.FirstCaptionLabel.Name = "lblC1"
        Me.FirstCaptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstCaptionLabel.Size = New System.Drawing.Size(120, 22)
        Me.FirstCaptionLabel.TabIndex = 88
        Me.FirstCaptionLabel.Text = "A monte del muro:"
        Me.FirstCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SecondCaptionLabel
        '
        Me.SecondCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.SecondCaptionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SecondCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCaptionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondCaptionLabel.Location = New System.Drawing.Point(12, 41)
        Me.SecondCaptionLabel.Name = "lblC2"
        Me.SecondCaptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondCaptionLabel.Size = New System.Drawing.Size(120, 22)
        Me.SecondCaptionLabel.TabIndex = 89
        Me.SecondCaptionLabel.Text = "A valle del muro:"
        Me.SecondCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxNumerico_C2
        '
        Me.BoxNumerico_C2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BoxNumerico_C2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico_C2.ConsentiZero = True
        Me.BoxNumerico_C2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico_C2.Location = New System.Drawing.Point(138, 41)
        Me.BoxNumerico_C2.MantieniColore = False
        Me.BoxNumerico_C2.Multiline = True
        Me.BoxNumerico_C2.Name = "BoxNumerico_C2"
        Me.BoxNumerico_C2.NumeroCifreDecimali = 1
        Me.BoxNumerico_C2.SempreDecimali = False
        Me.BoxNumerico_C2.Size = New System.Drawing.Size(64, 22)
        Me.BoxNumerico_C2.TabIndex = 91
        Me.BoxNumerico_C2.Text = "BoxNumerico1"
        Me.BoxNumerico_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumerico_C2.Valore = 0
        Me.BoxNumerico_C2.ValoreMassimo = 1000
        Me.BoxNumerico_C2.ValoreMinimo = 0
        '
        'BoxNumerico_C1
        '
        Me.BoxNumerico_C1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BoxNumerico_C1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico_C1.ConsentiZero = True
        Me.BoxNumerico_C1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico_C1.Location = New System.Drawing.Point(138, 19)
        Me.BoxNumerico_C1.MantieniColore = False
        Me.BoxNumerico_C1.Multiline = True
        Me.BoxNumerico_C1.Name = "BoxNumerico_C1"
        Me.BoxNumerico_C1.NumeroCifreDecimali = 1
        Me.BoxNumerico_C1.SempreDecimali = False
        Me.BoxNumerico_C1.Size = New System.Drawing.Size(64, 22)
        Me.BoxNumerico_C1.TabIndex = 90
        Me.BoxNumerico_C1.Text = "BoxNumerico1"
        Me.BoxNumerico_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumerico_C1.Valore = 0
        Me.BoxNumerico_C1.ValoreMassimo = 500
        Me.BoxNumerico_C1.ValoreMinimo = 0
        '
        'GroupBox1_Carichi
        '
        Me.GroupBox1_Carichi.Controls.Add(Me.lblD1)
        Me.GroupBox1_Carichi.Controls.Add(Me.lblD2)
        Me.GroupBox1_Carichi.Controls.Add(Me.BoxNumerico_D2)
        Me.GroupBox1_Carichi.Controls.Add(Me.BoxNumerico_D1)
        Me.GroupBox1_Carichi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1_Carichi.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox1_Carichi.Location = New System.Drawing.Point(10, 15)
        Me.GroupBox1_Carichi.Name = "GroupBox1_Carichi"
        Me.GroupBox1_Carichi.Size = New System.Drawing.Size(191, 90)
        Me.GroupBox1_Carichi.TabIndex = 88
        Me.GroupBox1_Carichi.TabStop = False
        Me.GroupBox1_Carichi.Text = "Carico Distribuito (in kg/mq)"
        '
        'lblD1
        '
        Me.lblD1.BackColor = System.Drawing.Color.Transparent
        Me.lblD1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblD1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblD1.Location = New System.Drawing.Point(6, 17)
        Me.lblD1.Name = "lblD1"
        Me.lblD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblD1.Size = New System.Drawing.Size(105, 22)
        Me.lblD1.TabIndex = 16
        Me.lblD1.Text = "A monte del muro:"
        Me.lblD1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblD2
        '
        Me.lblD2.BackColor = System.Drawing.Color.Transparent
        Me.lblD2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblD2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblD2.Location = New System.Drawing.Point(6, 39)
        Me.lblD2.Name = "lblD2"
        Me.lblD2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblD2.Size = New System.Drawing.Size(105, 22)
        Me.lblD2.TabIndex = 18
        Me.lblD2.Text = "A valle del muro:"
        Me.lblD2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxNumerico_D2
        '
        Me.BoxNumerico_D2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BoxNumerico_D2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico_D2.ConsentiZero = True
        Me.BoxNumerico_D2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico_D2.Location = New System.Drawing.Point(118, 39)
        Me.BoxNumerico_D2.MantieniColore = False
        Me.BoxNumerico_D2.Multiline = True
        Me.BoxNumerico_D2.Name = "BoxNumerico_D2"
        Me.BoxNumerico_D2.NumeroCifreDecimali = 1
        Me.BoxNumerico_D2.SempreDecimali = False
        Me.BoxNumerico_D2.Size = New System.Drawing.Size(64, 22)
        Me.BoxNumerico_D2.TabIndex = 87
        Me.BoxNumerico_D2.Text = "BoxNumerico1"
        Me.BoxNumerico_D2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumerico_D2.Valore = 0
        Me.BoxNumerico_D2.ValoreMassimo = 1000
        Me.BoxNumerico_D2.ValoreMinimo = 0
        '
        'BoxNumerico_D1
        '
        Me.BoxNumerico_D1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BoxNumerico_D1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumerico_D1.ConsentiZero = True
        Me.BoxNumerico_D1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumerico_D1.Location = New System.Drawing.Point(118, 19)
        Me.BoxNumerico_D1.MantieniColore = False
        Me.BoxNumerico_D1.Multiline = True
        Me.BoxNumerico_D1.Name = "BoxNumerico_D1"
        Me.BoxNumerico_D1.NumeroCifreDecimali = 1
        Me.BoxNumerico_D1.SempreDecimali = False
        Me.BoxNumerico_D1.Size = New System.Drawing.Size(64, 22)
        Me.BoxNumerico_D1.TabIndex = 86
        Me.BoxNumerico_D1.Text = "BoxNumerico1"
        Me.BoxNumerico_D1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumerico_D1.Valore = 0
        Me.BoxNumerico_D1.ValoreMassimo = 500
        Me.BoxNumerico_D1.ValoreMinimo = 0
        '
        'gbGeometria
        '
        Me.gbGeometria.BackColor = System.Drawing.Color.Azure
        Me.gbGeometria.Controls.Add(Me.LabelG05)
        Me.gbGeometria.Controls.Add(Me.LabelG01)
        Me.gbGeometria.Controls.Add(Me.LabelG01a)
        Me.gbGeometria.Controls.Add(Me.LabelG06)
        Me.gbGeometria.Controls.Add(Me.BoxNumericoG01a)
        Me.gbGeometria.Controls.Add(Me.LabelG02)
        Me.gbGeometria.Controls.Add(Me.BoxNumericoG02)
        Me.gbGeometria.Controls.Add(Me.LabelG02a)
        Me.gbGeometria.Controls.Add(Me.LabelG03)
        Me.gbGeometria.Controls.Add(Me.BoxNumericoG03a)
        Me.gbGeometria.Controls.Add(Me.BoxNumericoG03)
        Me.gbGeometria.Controls.Add(Me.LabelG05a)
        Me.gbGeometria.Controls.Add(Me.LabelG03a)
        Me.gbGeometria.Controls.Add(Me.LabelG06a)
        Me.gbGeometria.Controls.Add(Me.BoxNumericoG06a)
        Me.gbGeometria.Controls.Add(Me.LabelG04)
        Me.gbGeometria.Controls.Add(Me.BoxNumericoG04)
        Me.gbGeometria.Controls.Add(Me.LabelG04a)
        Me.gbGeometria.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbGeometria.ForeColor = System.Drawing.Color.Blue
        Me.gbGeometria.Location = New System.Drawing.Point(200, 5)
        Me.gbGeometria.Name = "gbGeometria"
        Me.gbGeometria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbGeometria.Size = New System.Drawing.Size(469, 84)
        Me.gbGeometria.TabIndex = 125
        Me.gbGeometria.TabStop = False
        Me.gbGeometria.Text = "Geometria della Mensola (in cm)"
        '
        'LabelG05
        '
        Me.LabelG05.BackColor = System.Drawing.Color.Transparent
        Me.LabelG05.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelG05.Location = New System.Drawing.Point(243, 37)
        Me.LabelG05.Name = "lblG05"
        Me.LabelG05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG05.Size = New System.Drawing.Size(120, 19)
        Me.LabelG05.TabIndex = 57
        Me.LabelG05.Text = "Lunghezza frontalino:"
        Me.LabelG05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelG01
        '
        Me.LabelG01.BackColor = System.Drawing.Color.Transparent
        Me.LabelG01.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelG01.Location = New System.Drawing.Point(10, 17)
        Me.LabelG01.Name = "lblG01"
        Me.LabelG01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG01.Size = New System.Drawing.Size(120, 19)
        Me.LabelG01.TabIndex = 28
        Me.LabelG01.Text = "Spessore muro:"
        Me.LabelG01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelG01a
        '
        Me.LabelG01a.BackColor = System.Drawing.Color.Transparent
        Me.LabelG01a.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG01a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG01a.ForeColor = System.Drawing.Color.Blue
        Me.LabelG01a.Location = New System.Drawing.Point(132, 17)
        Me.LabelG01a.Name = "lblG01a"
        Me.LabelG01a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG01a.Size = New System.Drawing.Size(30, 19)
        Me.LabelG01a.TabIndex = 36
        Me.LabelG01a.Text = "s1"
        Me.LabelG01a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelG06
        '
        Me.LabelG06.BackColor = System.Drawing.Color.Transparent
        Me.LabelG06.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelG06.Location = New System.Drawing.Point(243, 57)
        Me.LabelG06.Name = "LblG06"
        Me.LabelG06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG06.Size = New System.Drawing.Size(120, 19)
        Me.LabelG06.TabIndex = 58
        Me.LabelG06.Text = "Spessore frontalino:"
        Me.LabelG06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BoxNumericoG01a
        '
        Me.BoxNumericoG01a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumericoG01a.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoG01a.ConsentiZero = True
        Me.BoxNumericoG01a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoG01a.Location = New System.Drawing.Point(164, 57)
        Me.BoxNumericoG01a.MantieniColore = False
        Me.BoxNumericoG01a.Multiline = True
        Me.BoxNumericoG01a.Name = "BoxNumericoG01a"
        Me.BoxNumericoG01a.NumeroCifreDecimali = 1
        Me.BoxNumericoG01a.SempreDecimali = False
        Me.BoxNumericoG01a.Size = New System.Drawing.Size(60, 19)
        Me.BoxNumericoG01a.TabIndex = 51
        Me.BoxNumericoG01a.Text = "BoxNumerico1"
        Me.BoxNumericoG01a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoG01a.Valore = 0
        Me.BoxNumericoG01a.ValoreMassimo = 1000
        Me.BoxNumericoG01a.ValoreMinimo = 0
        '
        'LabelG02
        '
        Me.LabelG02.BackColor = System.Drawing.Color.Transparent
        Me.LabelG02.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelG02.Location = New System.Drawing.Point(10, 37)
        Me.LabelG02.Name = "lblG02"
        Me.LabelG02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG02.Size = New System.Drawing.Size(120, 19)
        Me.LabelG02.TabIndex = 27
        Me.LabelG02.Text = "Lunghezza mensola:"
        Me.LabelG02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BoxNumericoG02
        '
        Me.BoxNumericoG02.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumericoG02.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoG02.ConsentiZero = True
        Me.BoxNumericoG02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoG02.Location = New System.Drawing.Point(397, 57)
        Me.BoxNumericoG02.MantieniColore = False
        Me.BoxNumericoG02.Multiline = True
        Me.BoxNumericoG02.Name = "BoxNumericoG02"
        Me.BoxNumericoG02.NumeroCifreDecimali = 1
        Me.BoxNumericoG02.SempreDecimali = False
        Me.BoxNumericoG02.Size = New System.Drawing.Size(60, 19)
        Me.BoxNumericoG02.TabIndex = 62
        Me.BoxNumericoG02.Text = "BoxNumerico1"
        Me.BoxNumericoG02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoG02.Valore = 0
        Me.BoxNumericoG02.ValoreMassimo = 1000
        Me.BoxNumericoG02.ValoreMinimo = 0
        '
        'LabelG02a
        '
        Me.LabelG02a.BackColor = System.Drawing.Color.Transparent
        Me.LabelG02a.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG02a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG02a.ForeColor = System.Drawing.Color.Blue
        Me.LabelG02a.Location = New System.Drawing.Point(132, 37)
        Me.LabelG02a.Name = "lblG02a"
        Me.LabelG02a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG02a.Size = New System.Drawing.Size(30, 19)
        Me.LabelG02a.TabIndex = 37
        Me.LabelG02a.Text = "s2"
        Me.LabelG02a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelG03
        '
        Me.LabelG03.BackColor = System.Drawing.Color.Transparent
        Me.LabelG03.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelG03.Location = New System.Drawing.Point(10, 57)
        Me.LabelG03.Name = "lblG03"
        Me.LabelG03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG03.Size = New System.Drawing.Size(120, 19)
        Me.LabelG03.TabIndex = 26
        Me.LabelG03.Text = "Lunghezza testa:"
        Me.LabelG03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BoxNumericoG03a
        '
        Me.BoxNumericoG03a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumericoG03a.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoG03a.ConsentiZero = True
        Me.BoxNumericoG03a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoG03a.Location = New System.Drawing.Point(397, 37)
        Me.BoxNumericoG03a.MantieniColore = False
        Me.BoxNumericoG03a.Multiline = True
        Me.BoxNumericoG03a.Name = "BoxNumericoG03a"
        Me.BoxNumericoG03a.NumeroCifreDecimali = 1
        Me.BoxNumericoG03a.SempreDecimali = False
        Me.BoxNumericoG03a.Size = New System.Drawing.Size(60, 19)
        Me.BoxNumericoG03a.TabIndex = 61
        Me.BoxNumericoG03a.Text = "BoxNumerico1"
        Me.BoxNumericoG03a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoG03a.Valore = 0
        Me.BoxNumericoG03a.ValoreMassimo = 1000
        Me.BoxNumericoG03a.ValoreMinimo = 0
        '
        'BoxNumericoG03
        '
        Me.BoxNumericoG03.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumericoG03.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoG03.ConsentiZero = True
        Me.BoxNumericoG03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoG03.Location = New System.Drawing.Point(164, 37)
        Me.BoxNumericoG03.MantieniColore = False
        Me.BoxNumericoG03.Multiline = True
        Me.BoxNumericoG03.Name = "BoxNumericoG03"
        Me.BoxNumericoG03.NumeroCifreDecimali = 1
        Me.BoxNumericoG03.SempreDecimali = False
        Me.BoxNumericoG03.Size = New System.Drawing.Size(60, 19)
        Me.BoxNumericoG03.TabIndex = 50
        Me.BoxNumericoG03.Text = "BoxNumerico1"
        Me.BoxNumericoG03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoG03.Valore = 0
        Me.BoxNumericoG03.ValoreMassimo = 1000
        Me.BoxNumericoG03.ValoreMinimo = 0
        '
        'LabelG05a
        '
        Me.LabelG05a.BackColor = System.Drawing.Color.Transparent
        Me.LabelG05a.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG05a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG05a.ForeColor = System.Drawing.Color.Blue
        Me.LabelG05a.Location = New System.Drawing.Point(365, 37)
        Me.LabelG05a.Name = "lblG05a"
        Me.LabelG05a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG05a.Size = New System.Drawing.Size(30, 19)
        Me.LabelG05a.TabIndex = 59
        Me.LabelG05a.Text = "s5"
        Me.LabelG05a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelG03a
        '
        Me.LabelG03a.BackColor = System.Drawing.Color.Transparent
        Me.LabelG03a.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG03a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG03a.ForeColor = System.Drawing.Color.Blue
        Me.LabelG03a.Location = New System.Drawing.Point(132, 57)
        Me.LabelG03a.Name = "lblG03a"
        Me.LabelG03a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG03a.Size = New System.Drawing.Size(30, 19)
        Me.LabelG03a.TabIndex = 38
        Me.LabelG03a.Text = "s3"
        Me.LabelG03a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelG06a
        '
        Me.LabelG06a.BackColor = System.Drawing.Color.Transparent
        Me.LabelG06a.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG06a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG06a.ForeColor = System.Drawing.Color.Blue
        Me.LabelG06a.Location = New System.Drawing.Point(365, 57)
        Me.LabelG06a.Name = "lblG06a"
        Me.LabelG06a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG06a.Size = New System.Drawing.Size(30, 19)
        Me.LabelG06a.TabIndex = 60
        Me.LabelG06a.Text = "s6"
        Me.LabelG06a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxNumericoG06a
        '
        Me.BoxNumericoG06a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumericoG06a.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoG06a.ConsentiZero = True
        Me.BoxNumericoG06a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoG06a.Location = New System.Drawing.Point(164, 17)
        Me.BoxNumericoG06a.MantieniColore = False
        Me.BoxNumericoG06a.Multiline = True
        Me.BoxNumericoG06a.Name = "BoxNumericoG06a"
        Me.BoxNumericoG06a.NumeroCifreDecimali = 1
        Me.BoxNumericoG06a.SempreDecimali = False
        Me.BoxNumericoG06a.Size = New System.Drawing.Size(60, 19)
        Me.BoxNumericoG06a.TabIndex = 49
        Me.BoxNumericoG06a.Text = "BoxNumerico1"
        Me.BoxNumericoG06a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoG06a.Valore = 0
        Me.BoxNumericoG06a.ValoreMassimo = 1000
        Me.BoxNumericoG06a.ValoreMinimo = 0
        '
        'LabelG04
        '
        Me.LabelG04.BackColor = System.Drawing.Color.Transparent
        Me.LabelG04.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelG04.Location = New System.Drawing.Point(243, 17)
        Me.LabelG04.Name = "lblG04"
        Me.LabelG04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG04.Size = New System.Drawing.Size(120, 19)
        Me.LabelG04.TabIndex = 31
        Me.LabelG04.Text = "Lunghezza tirante:"
        Me.LabelG04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BoxNumericoG04
        '
        Me.BoxNumericoG04.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxNumericoG04.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoG04.ConsentiZero = True
        Me.BoxNumericoG04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoG04.Location = New System.Drawing.Point(397, 17)
        Me.BoxNumericoG04.MantieniColore = False
        Me.BoxNumericoG04.Multiline = True
        Me.BoxNumericoG04.Name = "BoxNumericoG04"
        Me.BoxNumericoG04.NumeroCifreDecimali = 1
        Me.BoxNumericoG04.SempreDecimali = False
        Me.BoxNumericoG04.Size = New System.Drawing.Size(60, 19)
        Me.BoxNumericoG04.TabIndex = 52
        Me.BoxNumericoG04.Text = "BoxNumerico1"
        Me.BoxNumericoG04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoG04.Valore = 0
        Me.BoxNumericoG04.ValoreMassimo = 1000
        Me.BoxNumericoG04.ValoreMinimo = 0
        '
        'LabelG04a
        '
        Me.LabelG04a.BackColor = System.Drawing.Color.Transparent
        Me.LabelG04a.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelG04a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelG04a.ForeColor = System.Drawing.Color.Blue
        Me.LabelG04a.Location = New System.Drawing.Point(365, 17)
        Me.LabelG04a.Name = "lblG04a"
        Me.LabelG04a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelG04a.Size = New System.Drawing.Size(30, 19)
        Me.LabelG04a.TabIndex = 39
        Me.LabelG04a.Text = "s4"
        Me.LabelG04a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCalcolo_Teta
        '
        Me.btnCalcolo_Teta.BackColor = System.Drawing.Color.MistyRose
        Me.btnCalcolo_Teta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCalcolo_Teta.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCalcolo_Teta.Image = My.Resources.Resources.CALC
        Me.btnCalcolo_Teta.Location = New System.Drawing.Point(0, 2)
        Me.btnCalcolo_Teta.Name = "btnCalcolo_Teta"
        Me.btnCalcolo_Teta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCalcolo_Teta.Size = New System.Drawing.Size(60, 40)
        Me.btnCalcolo_Teta.TabIndex = 131
        Me.btnCalcolo_Teta.UseVisualStyleBackColor = False
        '
        'gbTensioni
        '
        Me.gbTensioni.BackColor = System.Drawing.Color.Ivory
        Me.gbTensioni.Controls.Add(Me.BoxNumericoR4)
        Me.gbTensioni.Controls.Add(Me.BoxNumericoR3)
        Me.gbTensioni.Controls.Add(Me.BoxNumericoR5)
        Me.gbTensioni.Controls.Add(Me.lblR03)
        Me.gbTensioni.Controls.Add(Me.lblR05)
        Me.gbTensioni.Controls.Add(Me.lblSigma2)
        Me.gbTensioni.Controls.Add(Me.LabelTau2)
        Me.gbTensioni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTensioni.ForeColor = System.Drawing.Color.Crimson
        Me.gbTensioni.Location = New System.Drawing.Point(10, 110)
        Me.gbTensioni.Margin = New System.Windows.Forms.Padding(0)
        Me.gbTensioni.Name = "gbTensioni"
        Me.gbTensioni.Padding = New System.Windows.Forms.Padding(0)
        Me.gbTensioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbTensioni.Size = New System.Drawing.Size(280, 95)
        Me.gbTensioni.TabIndex = 130
        Me.gbTensioni.TabStop = False
        Me.gbTensioni.Text = "Tensioni all'appoggio"
        '
        'BoxNumericoR4
        '
        Me.BoxNumericoR4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxNumericoR4.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoR4.ConsentiZero = True
        Me.BoxNumericoR4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoR4.Location = New System.Drawing.Point(204, 31)
        Me.BoxNumericoR4.MantieniColore = False
        Me.BoxNumericoR4.Multiline = True
        Me.BoxNumericoR4.Name = "BoxNumericoR4"
        Me.BoxNumericoR4.NumeroCifreDecimali = 2
        Me.BoxNumericoR4.ReadOnly = True
        Me.BoxNumericoR4.SempreDecimali = False
        Me.BoxNumericoR4.Size = New System.Drawing.Size(64, 22)
        Me.BoxNumericoR4.TabIndex = 110
        Me.BoxNumericoR4.Text = "BoxNumerico3"
        Me.BoxNumericoR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoR4.Valore = 0
        Me.BoxNumericoR4.ValoreMassimo = 1000
        Me.BoxNumericoR4.ValoreMinimo = 0
        '
        'BoxNumericoR3
        '
        Me.BoxNumericoR3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxNumericoR3.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoR3.ConsentiZero = True
        Me.BoxNumericoR3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoR3.Location = New System.Drawing.Point(134, 53)
        Me.BoxNumericoR3.MantieniColore = False
        Me.BoxNumericoR3.Multiline = True
        Me.BoxNumericoR3.Name = "BoxNumericoR3"
        Me.BoxNumericoR3.NumeroCifreDecimali = 2
        Me.BoxNumericoR3.ReadOnly = True
        Me.BoxNumericoR3.SempreDecimali = False
        Me.BoxNumericoR3.Size = New System.Drawing.Size(64, 22)
        Me.BoxNumericoR3.TabIndex = 106
        Me.BoxNumericoR3.Text = "BoxNumerico3"
        Me.BoxNumericoR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoR3.Valore = 0
        Me.BoxNumericoR3.ValoreMassimo = 1000
        Me.BoxNumericoR3.ValoreMinimo = 0
        '
        'BoxNumericoR5
        '
        Me.BoxNumericoR5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxNumericoR5.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoR5.ConsentiZero = True
        Me.BoxNumericoR5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoR5.Location = New System.Drawing.Point(134, 31)
        Me.BoxNumericoR5.MantieniColore = False
        Me.BoxNumericoR5.Multiline = True
        Me.BoxNumericoR5.Name = "BoxNumericoR5"
        Me.BoxNumericoR5.NumeroCifreDecimali = 2
        Me.BoxNumericoR5.ReadOnly = True
        Me.BoxNumericoR5.SempreDecimali = False
        Me.BoxNumericoR5.Size = New System.Drawing.Size(64, 22)
        Me.BoxNumericoR5.TabIndex = 105
        Me.BoxNumericoR5.Text = "BoxNumerico3"
        Me.BoxNumericoR5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoR5.Valore = 0
        Me.BoxNumericoR5.ValoreMassimo = 1000
        Me.BoxNumericoR5.ValoreMinimo = 0
        '
        'lblR03
        '
        Me.lblR03.BackColor = System.Drawing.Color.Transparent
        Me.lblR03.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR03.Location = New System.Drawing.Point(16, 31)
        Me.lblR03.Name = "lblR03"
        Me.lblR03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR03.Size = New System.Drawing.Size(105, 22)
        Me.lblR03.TabIndex = 103
        Me.lblR03.Text = "A monte del muro:"
        Me.lblR03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblR05
        '
        Me.lblR05.BackColor = System.Drawing.Color.Transparent
        Me.lblR05.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR05.Location = New System.Drawing.Point(16, 53)
        Me.lblR05.Name = "lblR05"
        Me.lblR05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR05.Size = New System.Drawing.Size(105, 22)
        Me.lblR05.TabIndex = 101
        Me.lblR05.Text = "A valle del muro:"
        Me.lblR05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSigma2
        '
        Me.lblSigma2.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma2.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma2.Location = New System.Drawing.Point(130, 8)
        Me.lblSigma2.Name = "lblSigma2"
        Me.lblSigma2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma2.Size = New System.Drawing.Size(64, 20)
        Me.lblSigma2.TabIndex = 100
        Me.lblSigma2.Text = "σ2"
        Me.lblSigma2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelTau2
        '
        Me.LabelTau2.BackColor = System.Drawing.Color.Transparent
        Me.LabelTau2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTau2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTau2.ForeColor = System.Drawing.Color.Blue
        Me.LabelTau2.Location = New System.Drawing.Point(200, 8)
        Me.LabelTau2.Name = "lblTau2"
        Me.LabelTau2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTau2.Size = New System.Drawing.Size(64, 22)
        Me.LabelTau2.TabIndex = 99
        Me.LabelTau2.Text = "τ2"
        Me.LabelTau2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdUscita
        '
        Me.cmdUscita.BackColor = System.Drawing.Color.LightGreen
        Me.cmdUscita.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdUscita.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUscita.Image = My.Resources.Resources.WAYOUT
        Me.cmdUscita.Location = New System.Drawing.Point(160, 2)
        Me.cmdUscita.Name = "cmdUscita"
        Me.cmdUscita.Size = New System.Drawing.Size(60, 40)
        Me.cmdUscita.TabIndex = 135
        Me.cmdUscita.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 20
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'btnHelp
        '
        Me.btnHelp.AutoSize = True
        Me.btnHelp.BackColor = System.Drawing.Color.White
        Me.btnHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.Location = New System.Drawing.Point(813, 380)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(54, 54)
        Me.btnHelp.TabIndex = 142
        Me.ToolTip1.SetToolTip(Me.btnHelp, "GUIDA")
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'gbSollecitazioni
        '
        Me.gbSollecitazioni.BackColor = System.Drawing.Color.Ivory
        Me.gbSollecitazioni.Controls.Add(Me.GroupBox2)
        Me.gbSollecitazioni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSollecitazioni.ForeColor = System.Drawing.Color.Crimson
        Me.gbSollecitazioni.Location = New System.Drawing.Point(10, 5)
        Me.gbSollecitazioni.Margin = New System.Windows.Forms.Padding(0)
        Me.gbSollecitazioni.Name = "gbSollecitazioni"
        Me.gbSollecitazioni.Padding = New System.Windows.Forms.Padding(0)
        Me.gbSollecitazioni.Size = New System.Drawing.Size(280, 100)
        Me.gbSollecitazioni.TabIndex = 136
        Me.gbSollecitazioni.TabStop = False
        Me.gbSollecitazioni.Text = "Reazioni Vincolari"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblR11a)
        Me.GroupBox2.Controls.Add(Me.lblR10a)
        Me.GroupBox2.Controls.Add(Me.BoxNumericoS1)
        Me.GroupBox2.Controls.Add(Me.BoxNumericoS2)
        Me.GroupBox2.Controls.Add(Me.lblR11)
        Me.GroupBox2.Controls.Add(Me.lblR10)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox2.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(249, 69)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Al piede (in kg)"
        '
        'lblR11a
        '
        Me.lblR11a.BackColor = System.Drawing.Color.Transparent
        Me.lblR11a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR11a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR11a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR11a.Location = New System.Drawing.Point(160, 40)
        Me.lblR11a.Name = "lblR11a"
        Me.lblR11a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR11a.Size = New System.Drawing.Size(50, 22)
        Me.lblR11a.TabIndex = 113
        Me.lblR11a.Text = ""
        Me.lblR11a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR10a
        '
        Me.lblR10a.BackColor = System.Drawing.Color.Transparent
        Me.lblR10a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR10a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR10a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR10a.Location = New System.Drawing.Point(160, 15)
        Me.lblR10a.Name = "lblR10a"
        Me.lblR10a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR10a.Size = New System.Drawing.Size(50, 22)
        Me.lblR10a.TabIndex = 112
        Me.lblR10a.Text = ""
        Me.lblR10a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxNumericoS1
        '
        Me.BoxNumericoS1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxNumericoS1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoS1.ConsentiZero = True
        Me.BoxNumericoS1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoS1.Location = New System.Drawing.Point(90, 40)
        Me.BoxNumericoS1.MantieniColore = False
        Me.BoxNumericoS1.Multiline = True
        Me.BoxNumericoS1.Name = "BoxNumericoS1"
        Me.BoxNumericoS1.NumeroCifreDecimali = 2
        Me.BoxNumericoS1.ReadOnly = True
        Me.BoxNumericoS1.SempreDecimali = False
        Me.BoxNumericoS1.Size = New System.Drawing.Size(64, 22)
        Me.BoxNumericoS1.TabIndex = 111
        Me.BoxNumericoS1.Text = "BoxNumerico3"
        Me.BoxNumericoS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoS1.Valore = 0
        Me.BoxNumericoS1.ValoreMassimo = 1000
        Me.BoxNumericoS1.ValoreMinimo = 0
        '
        'BoxNumericoS2
        '
        Me.BoxNumericoS2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxNumericoS2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxNumericoS2.ConsentiZero = True
        Me.BoxNumericoS2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNumericoS2.Location = New System.Drawing.Point(90, 15)
        Me.BoxNumericoS2.MantieniColore = False
        Me.BoxNumericoS2.Multiline = True
        Me.BoxNumericoS2.Name = "BoxNumericoS2"
        Me.BoxNumericoS2.NumeroCifreDecimali = 2
        Me.BoxNumericoS2.ReadOnly = True
        Me.BoxNumericoS2.SempreDecimali = False
        Me.BoxNumericoS2.Size = New System.Drawing.Size(64, 22)
        Me.BoxNumericoS2.TabIndex = 110
        Me.BoxNumericoS2.Text = "BoxNumerico3"
        Me.BoxNumericoS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxNumericoS2.Valore = 0
        Me.BoxNumericoS2.ValoreMassimo = 1000
        Me.BoxNumericoS2.ValoreMinimo = 0
        '
        'lblR11
        '
        Me.lblR11.BackColor = System.Drawing.Color.Transparent
        Me.lblR11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR11.Location = New System.Drawing.Point(6, 40)
        Me.lblR11.Name = "lblR11"
        Me.lblR11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR11.Size = New System.Drawing.Size(80, 22)
        Me.lblR11.TabIndex = 109
        Me.lblR11.Text = "Mensola N."
        Me.lblR11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblR10
        '
        Me.lblR10.BackColor = System.Drawing.Color.Transparent
        Me.lblR10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR10.Location = New System.Drawing.Point(6, 15)
        Me.lblR10.Name = "lblR10"
        Me.lblR10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR10.Size = New System.Drawing.Size(80, 22)
        Me.lblR10.TabIndex = 108
        Me.lblR10.Text = "Muro"
        Me.lblR10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlComandi
        '
        Me.pnlComandi.Controls.Add(Me.cmdSTAMPA)
        Me.pnlComandi.Controls.Add(Me.btnCalcolo_Teta)
        Me.pnlComandi.Controls.Add(Me.cmdUscita)
        Me.pnlComandi.Location = New System.Drawing.Point(730, 460)
        Me.pnlComandi.Name = "pnlComandi"
        Me.pnlComandi.Size = New System.Drawing.Size(220, 43)
        Me.pnlComandi.TabIndex = 138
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
        'pnlTipoDiAnalisi
        '
        Me.pnlTipoDiAnalisi.BackColor = System.Drawing.Color.Silver
        Me.pnlTipoDiAnalisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTipoDiAnalisi.Controls.Add(Me.gbSollecitazioni)
        Me.pnlTipoDiAnalisi.Controls.Add(Me.gbTensioni)
        Me.pnlTipoDiAnalisi.Location = New System.Drawing.Point(685, 10)
        Me.pnlTipoDiAnalisi.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlTipoDiAnalisi.Name = "pnlTipoDiAnalisi"
        Me.pnlTipoDiAnalisi.Size = New System.Drawing.Size(300, 217)
        Me.pnlTipoDiAnalisi.TabIndex = 139
        '
        'pnlAreaDisegno
        '
        Me.pnlAreaDisegno.BackColor = System.Drawing.Color.Silver
        Me.pnlAreaDisegno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAreaDisegno.Controls.Add(Me.gbZonaSismica)
        Me.pnlAreaDisegno.Controls.Add(Me.gbCarichi)
        Me.pnlAreaDisegno.Controls.Add(Me.gbGeometria)
        Me.pnlAreaDisegno.Controls.Add(Me.gbMateriali)
        Me.pnlAreaDisegno.Location = New System.Drawing.Point(5, 10)
        Me.pnlAreaDisegno.Name = "pnlAreaDisegno"
        Me.pnlAreaDisegno.Size = New System.Drawing.Size(675, 300)
        Me.pnlAreaDisegno.TabIndex = 140
        '
        'ELST_3_4_MensoloniP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(990, 558)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.pnlAreaDisegno)
        Me.Controls.Add(Me.pnlTipoDiAnalisi)
        Me.Controls.Add(Me.pnlComandi)
        Me.Controls.Add(Me.pbLavagna)
        Me.Controls.Add(Me.lblEsito_Sfilamento)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_3_4_MensoloniP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mensoloni a sbalzo - Sfilamento degli Ancoraggi"
        CType(Me.pbLavagna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMateriali.ResumeLayout(False)
        Me.gbMateriali.PerformLayout()
        Me.gbZonaSismica.ResumeLayout(False)
        Me.pnlMisto.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.gbCarichi.ResumeLayout(False)
        Me.GroupBox2_Carichi.ResumeLayout(False)
        Me.GroupBox2_Carichi.PerformLayout()
        Me.GroupBox1_Carichi.ResumeLayout(False)
        Me.GroupBox1_Carichi.PerformLayout()
        Me.gbGeometria.ResumeLayout(False)
        Me.gbGeometria.PerformLayout()
        Me.gbTensioni.ResumeLayout(False)
        Me.gbTensioni.PerformLayout()
        Me.gbSollecitazioni.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlComandi.ResumeLayout(False)
        Me.pnlTipoDiAnalisi.ResumeLayout(False)
        Me.pnlAreaDisegno.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEsito_Sfilamento As System.Windows.Forms.Label
    Friend WithEvents boxPietra_M_x As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumerico_B As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumerico_A As BoxNumerico.BoxNumerico
    Friend WithEvents pnlMisto As System.Windows.Forms.Panel
    Friend WithEvents nAlfa As System.Windows.Forms.ComboBox
    Friend WithEvents lblZonaSismica As System.Windows.Forms.Label
    Friend WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optSismaZ1 As Opzione.opzione
    Friend WithEvents lblZS As System.Windows.Forms.Label
    Friend WithEvents optSismaZ3 As Opzione.opzione
    Friend WithEvents optSismaZ2 As Opzione.opzione
    Friend WithEvents optSismaZ4 As Opzione.opzione
    Friend WithEvents GroupBox2_Carichi As System.Windows.Forms.GroupBox
    Friend WithEvents BoxNumerico_C2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumerico_C1 As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox1_Carichi As System.Windows.Forms.GroupBox
    Friend WithEvents BoxNumerico_D2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumerico_D1 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumericoG01a As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumericoG02 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumericoG03a As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumericoG03 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumericoG06a As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumericoG04 As BoxNumerico.BoxNumerico
    Friend WithEvents btnCalcolo_Teta As System.Windows.Forms.Button
    Friend WithEvents BoxNumericoR4 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumericoR3 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumericoR5 As BoxNumerico.BoxNumerico
    Friend WithEvents cmdUscita As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BoxNumericoS1 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxNumericoS2 As BoxNumerico.BoxNumerico
    Friend WithEvents pnlComandi As System.Windows.Forms.Panel
    Friend WithEvents pnlTipoDiAnalisi As System.Windows.Forms.Panel
    Friend WithEvents pnlAreaDisegno As System.Windows.Forms.Panel
End Class
