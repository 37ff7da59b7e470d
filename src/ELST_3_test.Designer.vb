Partial Class ELST_3_test
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELST_3_test))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbMateriali = New System.Windows.Forms.GroupBox()
        Me.lblTau1amm = New System.Windows.Forms.Label()
        Me.lblSigma1amm = New System.Windows.Forms.Label()
        Me.lblGamma = New System.Windows.Forms.Label()
        Me.lblMa = New System.Windows.Forms.Label()
        Me.lblMc = New System.Windows.Forms.Label()
        Me.lblMb = New System.Windows.Forms.Label()
        Me.Txt2g = New BoxNumerico.BoxNumerico()
        Me.cboPietra_Lastra = New System.Windows.Forms.ComboBox()
        Me.Tt = New BoxNumerico.BoxNumerico()
        Me.Ts = New BoxNumerico.BoxNumerico()
        Me.lblTau1 = New System.Windows.Forms.Label()
        Me.lblSigma1 = New System.Windows.Forms.Label()
        Me.gbTipo = New System.Windows.Forms.GroupBox()
        Me.optPrincipale = New Opzione.opzione()
        Me.optSecondaria = New Opzione.opzione()
        Me.gbZonaSismica = New System.Windows.Forms.GroupBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PSismica = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.optSisStrA = New Opzione.opzione()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.optSisStrU = New Opzione.opzione()
        Me.optSisStrF = New Opzione.opzione()
        Me.optSisStr = New Opzione.opzione()
        Me.gbCarichi = New System.Windows.Forms.GroupBox()
        Me.Txt2h = New BoxNumerico.BoxNumerico()
        Me.InfoLabelFour = New System.Windows.Forms.Label()
        Me.Txt2f = New BoxNumerico.BoxNumerico()
        Me.Txt2e = New BoxNumerico.BoxNumerico()
        Me.InfoLabelTwo = New System.Windows.Forms.Label()
        Me.InfoLabelOne = New System.Windows.Forms.Label()
        Me.gbGeometria = New System.Windows.Forms.GroupBox()
        Me.lblG03 = New System.Windows.Forms.Label()
        Me.Txt1b = New BoxNumerico.BoxNumerico()
        Me.lblG03a = New System.Windows.Forms.Label()
        Me.lblG01 = New System.Windows.Forms.Label()
        Me.lblG02 = New System.Windows.Forms.Label()
        Me.Txt1c = New BoxNumerico.BoxNumerico()
        Me.Txt1a = New BoxNumerico.BoxNumerico()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TxtTampD5b = New BoxNumerico.BoxNumerico()
        Me.TxtTampD5a = New BoxNumerico.BoxNumerico()
        Me.lblTampD5 = New System.Windows.Forms.Label()
        Me.TxtTampD4b = New BoxNumerico.BoxNumerico()
        Me.TxtTampD4a = New BoxNumerico.BoxNumerico()
        Me.lblTampD4 = New System.Windows.Forms.Label()
        Me.TxtTampD3b = New BoxNumerico.BoxNumerico()
        Me.TxtTampD3a = New BoxNumerico.BoxNumerico()
        Me.lblTampD3 = New System.Windows.Forms.Label()
        Me.TxtTampD2b = New BoxNumerico.BoxNumerico()
        Me.TxtTampD2a = New BoxNumerico.BoxNumerico()
        Me.lblTampD2 = New System.Windows.Forms.Label()
        Me.TxtTampD1b = New BoxNumerico.BoxNumerico()
        Me.TxtTampD1a = New BoxNumerico.BoxNumerico()
        Me.lblTampD1 = New System.Windows.Forms.Label()
        Me.TxtTampC5b = New BoxNumerico.BoxNumerico()
        Me.TxtTampC5a = New BoxNumerico.BoxNumerico()
        Me.lblTampC5 = New System.Windows.Forms.Label()
        Me.TxtTampC4b = New BoxNumerico.BoxNumerico()
        Me.TxtTampC4a = New BoxNumerico.BoxNumerico()
        Me.lblTampC4 = New System.Windows.Forms.Label()
        Me.TxtTampC3b = New BoxNumerico.BoxNumerico()
        Me.TxtTampC3a = New BoxNumerico.BoxNumerico()
        Me.lblTampC3 = New System.Windows.Forms.Label()
        Me.TxtTampC2b = New BoxNumerico.BoxNumerico()
        Me.TxtTampC2a = New BoxNumerico.BoxNumerico()
        Me.lblTampC2 = New System.Windows.Forms.Label()
        Me.TxtTampC1b = New BoxNumerico.BoxNumerico()
        Me.TxtTampC1a = New BoxNumerico.BoxNumerico()
        Me.lblTampC1 = New System.Windows.Forms.Label()
        Me.TxtTampB5b = New BoxNumerico.BoxNumerico()
        Me.TxtTampB5a = New BoxNumerico.BoxNumerico()
        Me.lblTampB5 = New System.Windows.Forms.Label()
        Me.TxtTampB4b = New BoxNumerico.BoxNumerico()
        Me.TxtTampB4a = New BoxNumerico.BoxNumerico()
        Me.lblTampB4 = New System.Windows.Forms.Label()
        Me.TxtTampB3b = New BoxNumerico.BoxNumerico()
        Me.TxtTampB3a = New BoxNumerico.BoxNumerico()
        Me.lblTampB3 = New System.Windows.Forms.Label()
        Me.TxtTampB2b = New BoxNumerico.BoxNumerico()
        Me.TxtTampB2a = New BoxNumerico.BoxNumerico()
        Me.lblTampB2 = New System.Windows.Forms.Label()
        Me.TxtTampB1b = New BoxNumerico.BoxNumerico()
        Me.TxtTampB1a = New BoxNumerico.BoxNumerico()
        Me.lblTampB1 = New System.Windows.Forms.Label()
        Me.TxtTampA5b = New BoxNumerico.BoxNumerico()
        Me.TxtTampA5a = New BoxNumerico.BoxNumerico()
        Me.lblTampA5 = New System.Windows.Forms.Label()
        Me.TxtTampA4b = New BoxNumerico.BoxNumerico()
        Me.TxtTampA4a = New BoxNumerico.BoxNumerico()
        Me.lblTampA4 = New System.Windows.Forms.Label()
        Me.TxtTampA3b = New BoxNumerico.BoxNumerico()
        Me.TxtTampA3a = New BoxNumerico.BoxNumerico()
        Me.lblTampA3 = New System.Windows.Forms.Label()
        Me.TxtTampA2b = New BoxNumerico.BoxNumerico()
        Me.TxtTampA2a = New BoxNumerico.BoxNumerico()
        Me.lblTampA2 = New System.Windows.Forms.Label()
        Me.TxtTampA1b = New BoxNumerico.BoxNumerico()
        Me.TxtTampA1a = New BoxNumerico.BoxNumerico()
        Me.lblTampA1 = New System.Windows.Forms.Label()
        Me.lblG01a = New System.Windows.Forms.Label()
        Me.lblG02a = New System.Windows.Forms.Label()
        Me.gbTensioni = New System.Windows.Forms.GroupBox()
        Me.Sasd = New BoxNumerico.BoxNumerico()
        Me.Sa = New BoxNumerico.BoxNumerico()
        Me.Tasd = New BoxNumerico.BoxNumerico()
        Me.lblR01 = New System.Windows.Forms.Label()
        Me.lblR05 = New System.Windows.Forms.Label()
        Me.lblSigma2 = New System.Windows.Forms.Label()
        Me.lblTau2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
        Me.cmdAzione1 = New System.Windows.Forms.Button()
        Me.cmdAzione3 = New System.Windows.Forms.Button()
        Me.cmdAzione2 = New System.Windows.Forms.Button()
        Me.gbTentativo1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblR09a = New System.Windows.Forms.Label()
        Me.lblR08a = New System.Windows.Forms.Label()
        Me.sR6c = New BoxNumerico.BoxNumerico()
        Me.sR5c = New BoxNumerico.BoxNumerico()
        Me.lblR09 = New System.Windows.Forms.Label()
        Me.lblR08 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.cmdSTAMPA = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pbLavagnaSchema = New System.Windows.Forms.PictureBox()
        Me.pbLavagnaSezione = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.gbMateriali.SuspendLayout()
        Me.gbTipo.SuspendLayout()
        Me.gbZonaSismica.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbCarichi.SuspendLayout()
        Me.gbGeometria.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gbTensioni.SuspendLayout()
        Me.gbTentativo1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.pbLavagnaSchema, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLavagnaSezione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Linen
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.IndianRed
        Me.Label1.Location = New System.Drawing.Point(0, 546)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1022, 32)
        Me.Label1.TabIndex = 124
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.gbMateriali.Controls.Add(Me.Txt2g)
        Me.gbMateriali.Controls.Add(Me.cboPietra_Lastra)
        Me.gbMateriali.Controls.Add(Me.Tt)
        Me.gbMateriali.Controls.Add(Me.Ts)
        Me.gbMateriali.Controls.Add(Me.lblTau1)
        Me.gbMateriali.Controls.Add(Me.lblSigma1)
        Me.gbMateriali.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMateriali.ForeColor = System.Drawing.Color.Blue
        Me.gbMateriali.Location = New System.Drawing.Point(5, 175)
        Me.gbMateriali.Name = "gbMateriali"
        Me.gbMateriali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbMateriali.Size = New System.Drawing.Size(447, 90)
        Me.gbMateriali.TabIndex = 127
        Me.gbMateriali.TabStop = False
        Me.gbMateriali.Text = "   Materiali componenti la muratura"
        '
        'lblTau1amm
        '
        Me.lblTau1amm.AutoSize = True
        Me.lblTau1amm.BackColor = System.Drawing.Color.Transparent
        Me.lblTau1amm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTau1amm.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTau1amm.ForeColor = System.Drawing.Color.Blue
        Me.lblTau1amm.Location = New System.Drawing.Point(390, 23)
        Me.lblTau1amm.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTau1amm.Name = "lblTau1amm"
        Me.lblTau1amm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTau1amm.Size = New System.Drawing.Size(26, 12)
        Me.lblTau1amm.TabIndex = 116
        Me.lblTau1amm.Text = "kPa"
        Me.lblTau1amm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSigma1amm
        '
        Me.lblSigma1amm.AutoSize = True
        Me.lblSigma1amm.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma1amm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma1amm.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma1amm.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma1amm.Location = New System.Drawing.Point(336, 23)
        Me.lblSigma1amm.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSigma1amm.Name = "lblSigma1amm"
        Me.lblSigma1amm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma1amm.Size = New System.Drawing.Size(26, 12)
        Me.lblSigma1amm.TabIndex = 115
        Me.lblSigma1amm.Text = "kPa"
        Me.lblSigma1amm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGamma
        '
        Me.lblGamma.BackColor = System.Drawing.Color.Transparent
        Me.lblGamma.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGamma.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamma.ForeColor = System.Drawing.Color.Blue
        Me.lblGamma.Location = New System.Drawing.Point(249, 13)
        Me.lblGamma.Name = "lblGamma"
        Me.lblGamma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGamma.Size = New System.Drawing.Size(64, 20)
        Me.lblGamma.TabIndex = 113
        Me.lblGamma.Text = "γ 1 <  γ 2"
        Me.lblGamma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMa
        '
        Me.lblMa.BackColor = System.Drawing.Color.Transparent
        Me.lblMa.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMa.Location = New System.Drawing.Point(249, 35)
        Me.lblMa.Name = "lblMa"
        Me.lblMa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMa.Size = New System.Drawing.Size(64, 14)
        Me.lblMa.TabIndex = 112
        Me.lblMa.Text = "Interporre"
        Me.lblMa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMc
        '
        Me.lblMc.BackColor = System.Drawing.Color.Transparent
        Me.lblMc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMc.Location = New System.Drawing.Point(374, 35)
        Me.lblMc.Name = "lblMc"
        Me.lblMc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMc.Size = New System.Drawing.Size(50, 14)
        Me.lblMc.TabIndex = 111
        Me.lblMc.Text = "t [cm]"
        Me.lblMc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMb
        '
        Me.lblMb.BackColor = System.Drawing.Color.Transparent
        Me.lblMb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMb.Location = New System.Drawing.Point(319, 35)
        Me.lblMb.Name = "lblMb"
        Me.lblMb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMb.Size = New System.Drawing.Size(50, 14)
        Me.lblMb.TabIndex = 110
        Me.lblMb.Text = "τ0 [kPa]"
        Me.lblMb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt2g
        '
        Me.Txt2g.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Txt2g.ColoreFocus = System.Drawing.Color.Ivory
        Me.Txt2g.ConsentiZero = True
        Me.Txt2g.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt2g.Location = New System.Drawing.Point(249, 53)
        Me.Txt2g.MantieniColore = False
        Me.Txt2g.Multiline = True
        Me.Txt2g.Name = "Txt2g"
        Me.Txt2g.NumeroCifreDecimali = 1
        Me.Txt2g.SempreDecimali = False
        Me.Txt2g.Size = New System.Drawing.Size(64, 21)
        Me.Txt2g.TabIndex = 88
        Me.Txt2g.Text = "0.0"
        Me.Txt2g.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt2g.Valore = 0.0R
        Me.Txt2g.ValoreMassimo = 10000.0R
        Me.Txt2g.ValoreMinimo = 0.0R
        '
        'cboPietra_Lastra
        '
        Me.cboPietra_Lastra.BackColor = System.Drawing.Color.PowderBlue
        Me.cboPietra_Lastra.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPietra_Lastra.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPietra_Lastra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPietra_Lastra.Location = New System.Drawing.Point(9, 53)
        Me.cboPietra_Lastra.Name = "cboPietra_Lastra"
        Me.cboPietra_Lastra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPietra_Lastra.Size = New System.Drawing.Size(230, 21)
        Me.cboPietra_Lastra.TabIndex = 100
        '
        'Tt
        '
        Me.Tt.BackColor = System.Drawing.Color.PowderBlue
        Me.Tt.ColoreFocus = System.Drawing.Color.Ivory
        Me.Tt.ConsentiZero = True
        Me.Tt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tt.Location = New System.Drawing.Point(374, 53)
        Me.Tt.MantieniColore = False
        Me.Tt.Multiline = True
        Me.Tt.Name = "Tt"
        Me.Tt.NumeroCifreDecimali = 2
        Me.Tt.SempreDecimali = False
        Me.Tt.Size = New System.Drawing.Size(50, 21)
        Me.Tt.TabIndex = 95
        Me.Tt.Text = "0.00"
        Me.Tt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Tt, "Spessore del pietra-lastra di copertura.")
        Me.Tt.Valore = 0.0R
        Me.Tt.ValoreMassimo = 1000.0R
        Me.Tt.ValoreMinimo = 0.0R
        '
        'Ts
        '
        Me.Ts.BackColor = System.Drawing.Color.PowderBlue
        Me.Ts.ColoreFocus = System.Drawing.Color.Indigo
        Me.Ts.ConsentiZero = True
        Me.Ts.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ts.Location = New System.Drawing.Point(319, 53)
        Me.Ts.MantieniColore = False
        Me.Ts.Multiline = True
        Me.Ts.Name = "Ts"
        Me.Ts.NumeroCifreDecimali = 2
        Me.Ts.SempreDecimali = False
        Me.Ts.Size = New System.Drawing.Size(50, 21)
        Me.Ts.TabIndex = 94
        Me.Ts.Text = "0.00"
        Me.Ts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Ts, "Sforzo ammissibile a taglio della pietra-lastra")
        Me.Ts.Valore = 0.0R
        Me.Ts.ValoreMassimo = 1000.0R
        Me.Ts.ValoreMinimo = 0.0R
        '
        'lblTau1
        '
        Me.lblTau1.AutoSize = True
        Me.lblTau1.BackColor = System.Drawing.Color.Transparent
        Me.lblTau1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTau1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTau1.ForeColor = System.Drawing.Color.Blue
        Me.lblTau1.Location = New System.Drawing.Point(377, 13)
        Me.lblTau1.Name = "lblTau1"
        Me.lblTau1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTau1.Size = New System.Drawing.Size(15, 20)
        Me.lblTau1.TabIndex = 88
        Me.lblTau1.Text = "τ"
        Me.lblTau1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSigma1
        '
        Me.lblSigma1.AutoSize = True
        Me.lblSigma1.BackColor = System.Drawing.Color.Transparent
        Me.lblSigma1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSigma1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSigma1.ForeColor = System.Drawing.Color.Blue
        Me.lblSigma1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSigma1.Location = New System.Drawing.Point(321, 13)
        Me.lblSigma1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSigma1.Name = "lblSigma1"
        Me.lblSigma1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSigma1.Size = New System.Drawing.Size(18, 20)
        Me.lblSigma1.TabIndex = 87
        Me.lblSigma1.Text = "σ"
        Me.lblSigma1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbTipo
        '
        Me.gbTipo.BackColor = System.Drawing.Color.LavenderBlush
        Me.gbTipo.Controls.Add(Me.optPrincipale)
        Me.gbTipo.Controls.Add(Me.optSecondaria)
        Me.gbTipo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTipo.ForeColor = System.Drawing.Color.Blue
        Me.gbTipo.Location = New System.Drawing.Point(5, 4)
        Me.gbTipo.Name = "gbTipo"
        Me.gbTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbTipo.Size = New System.Drawing.Size(700, 42)
        Me.gbTipo.TabIndex = 128
        Me.gbTipo.TabStop = False
        Me.gbTipo.Text = " Muratura "
        '
        'optPrincipale
        '
        Me.optPrincipale.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optPrincipale.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPrincipale.ForeColor = System.Drawing.Color.Blue
        Me.optPrincipale.Location = New System.Drawing.Point(430, 16)
        Me.optPrincipale.Name = "optPrincipale"
        Me.optPrincipale.Size = New System.Drawing.Size(150, 20)
        Me.optPrincipale.TabIndex = 88
        Me.optPrincipale.Text = "Principale"
        '
        'optSecondaria
        '
        Me.optSecondaria.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optSecondaria.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSecondaria.ForeColor = System.Drawing.Color.Blue
        Me.optSecondaria.Location = New System.Drawing.Point(20, 16)
        Me.optSecondaria.Name = "optSecondaria"
        Me.optSecondaria.Size = New System.Drawing.Size(150, 20)
        Me.optSecondaria.TabIndex = 85
        Me.optSecondaria.Text = "Secondaria"
        '
        'gbZonaSismica
        '
        Me.gbZonaSismica.BackColor = System.Drawing.Color.Azure
        Me.gbZonaSismica.Controls.Add(Me.Panel10)
        Me.gbZonaSismica.Controls.Add(Me.GroupBox2)
        Me.gbZonaSismica.Controls.Add(Me.optSisStrF)
        Me.gbZonaSismica.Controls.Add(Me.optSisStr)
        Me.gbZonaSismica.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbZonaSismica.ForeColor = System.Drawing.Color.Blue
        Me.gbZonaSismica.Location = New System.Drawing.Point(5, 3)
        Me.gbZonaSismica.Name = "gbZonaSismica"
        Me.gbZonaSismica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbZonaSismica.Size = New System.Drawing.Size(182, 165)
        Me.gbZonaSismica.TabIndex = 129
        Me.gbZonaSismica.TabStop = False
        Me.gbZonaSismica.Text = "Zona Sismica"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.PSismica)
        Me.Panel10.Controls.Add(Me.Label6)
        Me.Panel10.Location = New System.Drawing.Point(9, 40)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(162, 51)
        Me.Panel10.TabIndex = 140
        '
        'PSismica
        '
        Me.PSismica.BackColor = System.Drawing.Color.Lavender
        Me.PSismica.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PSismica.FormattingEnabled = True
        Me.PSismica.Items.AddRange(New Object() {"0,1", "0,2", "0,3"})
        Me.PSismica.Location = New System.Drawing.Point(90, 13)
        Me.PSismica.Name = "PSismica"
        Me.PSismica.Size = New System.Drawing.Size(60, 23)
        Me.PSismica.TabIndex = 138
        Me.ToolTip1.SetToolTip(Me.PSismica, "Inserire il tipo di zona sismica, con i corrispondenti valori di pga.")
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 45)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "Parametro Sismico"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optSisStrA)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.optSisStrU)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox2.Location = New System.Drawing.Point(8, 95)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(167, 58)
        Me.GroupBox2.TabIndex = 137
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stessa tipologia del piano primo"
        '
        'optSisStrA
        '
        Me.optSisStrA.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optSisStrA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSisStrA.ForeColor = System.Drawing.Color.Blue
        Me.optSisStrA.Location = New System.Drawing.Point(78, 30)
        Me.optSisStrA.Name = "optSisStrA"
        Me.optSisStrA.Size = New System.Drawing.Size(75, 24)
        Me.optSisStrA.TabIndex = 78
        Me.optSisStrA.Text = "Sì"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Azure
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(4, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 18)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "I piani sono dello stessso tipo ?"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSisStrU
        '
        Me.optSisStrU.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optSisStrU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSisStrU.ForeColor = System.Drawing.Color.Blue
        Me.optSisStrU.Location = New System.Drawing.Point(14, 30)
        Me.optSisStrU.Name = "optSisStrU"
        Me.optSisStrU.Size = New System.Drawing.Size(59, 24)
        Me.optSisStrU.TabIndex = 79
        Me.optSisStrU.Text = "No"
        '
        'optSisStrF
        '
        Me.optSisStrF.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optSisStrF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSisStrF.ForeColor = System.Drawing.Color.Blue
        Me.optSisStrF.Location = New System.Drawing.Point(100, 14)
        Me.optSisStrF.Name = "optSisStrF"
        Me.optSisStrF.Size = New System.Drawing.Size(60, 24)
        Me.optSisStrF.TabIndex = 4
        Me.optSisStrF.Text = "No FS"
        '
        'optSisStr
        '
        Me.optSisStr.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optSisStr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSisStr.ForeColor = System.Drawing.Color.Blue
        Me.optSisStr.Location = New System.Drawing.Point(20, 14)
        Me.optSisStr.Name = "optSisStr"
        Me.optSisStr.Size = New System.Drawing.Size(60, 24)
        Me.optSisStr.TabIndex = 3
        Me.optSisStr.Text = "FS"
        '
        'gbCarichi
        '
        Me.gbCarichi.BackColor = System.Drawing.Color.Azure
        Me.gbCarichi.Controls.Add(Me.Txt2h)
        Me.gbCarichi.Controls.Add(Me.InfoLabelFour)
        Me.gbCarichi.Controls.Add(Me.Txt2f)
        Me.gbCarichi.Controls.Add(Me.Txt2e)
        Me.gbCarichi.Controls.Add(Me.InfoLabelTwo)
        Me.gbCarichi.Controls.Add(Me.InfoLabelOne)
        Me.gbCarichi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCarichi.ForeColor = System.Drawing.Color.Blue
        Me.gbCarichi.Location = New System.Drawing.Point(456, 175)
        Me.gbCarichi.Name = "gbCarichi"
        Me.gbCarichi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbCarichi.Size = New System.Drawing.Size(249, 90)
        Me.gbCarichi.TabIndex = 126
        Me.gbCarichi.TabStop = False
        Me.gbCarichi.Text = "Quote parte di carichi verticali"
        '
        'Txt2h
        '
        Me.Txt2h.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Txt2h.ColoreFocus = System.Drawing.Color.Ivory
        Me.Txt2h.ConsentiZero = True
        Me.Txt2h.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt2h.Location = New System.Drawing.Point(130, 40)
        Me.Txt2h.MantieniColore = False
        Me.Txt2h.Multiline = True
        Me.Txt2h.Name = "Txt2h"
        Me.Txt2h.NumeroCifreDecimali = 1
        Me.Txt2h.SempreDecimali = False
        Me.Txt2h.Size = New System.Drawing.Size(64, 20)
        Me.Txt2h.TabIndex = 89
        Me.Txt2h.Text = "0.0"
        Me.Txt2h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt2h.Valore = 0.0R
        Me.Txt2h.ValoreMassimo = 1000.0R
        Me.Txt2h.ValoreMinimo = 0.0R
        '
        'InfoLabelFour
        '
        Me.InfoLabelFour.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabelFour.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLabelFour.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelFour.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLabelFour.Location = New System.Drawing.Point(8, 40)
        Me.InfoLabelFour.Name = "lblC4"
        Me.InfoLabelFour.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLabelFour.Size = New System.Drawing.Size(115, 20)
        Me.InfoLabelFour.TabIndex = 88
        Me.InfoLabelFour.Text = "Pf [kN] - FC"
        Me.InfoLabelFour.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt2f
        '
        Me.Txt2f.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Txt2f.ColoreFocus = System.Drawing.Color.Ivory
        Me.Txt2f.ConsentiZero = True
        Me.Txt2f.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt2f.Location = New System.Drawing.Point(130, 62)
        Me.Txt2f.MantieniColore = False
        Me.Txt2f.Multiline = True
        Me.Txt2f.Name = "Txt2f"
        Me.Txt2f.NumeroCifreDecimali = 1
        Me.Txt2f.SempreDecimali = False
        Me.Txt2f.Size = New System.Drawing.Size(64, 20)
        Me.Txt2f.TabIndex = 87
        Me.Txt2f.Text = "0.0"
        Me.Txt2f.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt2f.Valore = 0.0R
        Me.Txt2f.ValoreMassimo = 1000.0R
        Me.Txt2f.ValoreMinimo = 0.0R
        '
        'Txt2e
        '
        Me.Txt2e.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Txt2e.ColoreFocus = System.Drawing.Color.Ivory
        Me.Txt2e.ConsentiZero = True
        Me.Txt2e.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt2e.Location = New System.Drawing.Point(130, 18)
        Me.Txt2e.MantieniColore = False
        Me.Txt2e.Multiline = True
        Me.Txt2e.Name = "Txt2e"
        Me.Txt2e.NumeroCifreDecimali = 1
        Me.Txt2e.SempreDecimali = False
        Me.Txt2e.Size = New System.Drawing.Size(64, 20)
        Me.Txt2e.TabIndex = 86
        Me.Txt2e.Text = "0.0"
        Me.Txt2e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt2e.Valore = 0.0R
        Me.Txt2e.ValoreMassimo = 500.0R
        Me.Txt2e.ValoreMinimo = 0.0R
        '
        'InfoLabelTwo
        '
        Me.InfoLabelTwo.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabelTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLabelTwo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelTwo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLabelTwo.Location = New System.Drawing.Point(8, 62)
        Me.InfoLabelTwo.Name = "lblC2"
        Me.InfoLabelTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLabelTwo.Size = New System.Drawing.Size(115, 20)
        Me.InfoLabelTwo.TabIndex = 18
        Me.InfoLabelTwo.Text = "Pot [kN/m] - FR"
        Me.InfoLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoLabelOne
        '
        Me.InfoLabelOne.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabelOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLabelOne.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabelOne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLabelOne.Location = New System.Drawing.Point(8, 18)
        Me.InfoLabelOne.Name = "lblC1"
        Me.InfoLabelOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLabelOne.Size = New System.Drawing.Size(115, 20)
        Me.InfoLabelOne.TabIndex = 16
        Me.InfoLabelOne.Text = "Carichi permanenti"
        Me.InfoLabelOne.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbGeometria
        '
        Me.gbGeometria.BackColor = System.Drawing.Color.Azure
        Me.gbGeometria.Controls.Add(Me.lblG03)
        Me.gbGeometria.Controls.Add(Me.Txt1b)
        Me.gbGeometria.Controls.Add(Me.lblG03a)
        Me.gbGeometria.Controls.Add(Me.lblG01)
        Me.gbGeometria.Controls.Add(Me.lblG02)
        Me.gbGeometria.Controls.Add(Me.Txt1c)
        Me.gbGeometria.Controls.Add(Me.Txt1a)
        Me.gbGeometria.Controls.Add(Me.GroupBox3)
        Me.gbGeometria.Controls.Add(Me.lblG01a)
        Me.gbGeometria.Controls.Add(Me.lblG02a)
        Me.gbGeometria.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbGeometria.ForeColor = System.Drawing.Color.Blue
        Me.gbGeometria.Location = New System.Drawing.Point(190, 3)
        Me.gbGeometria.Name = "gbGeometria"
        Me.gbGeometria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbGeometria.Size = New System.Drawing.Size(515, 165)
        Me.gbGeometria.TabIndex = 125
        Me.gbGeometria.TabStop = False
        Me.gbGeometria.Text = "   Geometria "
        '
        'lblG03
        '
        Me.lblG03.BackColor = System.Drawing.Color.Transparent
        Me.lblG03.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblG03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblG03.Location = New System.Drawing.Point(381, 22)
        Me.lblG03.Name = "lblG03"
        Me.lblG03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblG03.Size = New System.Drawing.Size(40, 19)
        Me.lblG03.TabIndex = 132
        Me.lblG03.Text = "l (m)"
        Me.lblG03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt1b
        '
        Me.Txt1b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt1b.ColoreFocus = System.Drawing.Color.Ivory
        Me.Txt1b.ConsentiZero = True
        Me.Txt1b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt1b.Location = New System.Drawing.Point(441, 22)
        Me.Txt1b.MantieniColore = False
        Me.Txt1b.Multiline = True
        Me.Txt1b.Name = "Txt1b"
        Me.Txt1b.NumeroCifreDecimali = 1
        Me.Txt1b.SempreDecimali = False
        Me.Txt1b.Size = New System.Drawing.Size(50, 19)
        Me.Txt1b.TabIndex = 131
        Me.Txt1b.Text = "0.0"
        Me.Txt1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt1b.Valore = 0.0R
        Me.Txt1b.ValoreMassimo = 1000.0R
        Me.Txt1b.ValoreMinimo = 0.0R
        '
        'lblG03a
        '
        Me.lblG03a.BackColor = System.Drawing.Color.Transparent
        Me.lblG03a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblG03a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG03a.ForeColor = System.Drawing.Color.Blue
        Me.lblG03a.Location = New System.Drawing.Point(421, 22)
        Me.lblG03a.Name = "lblG03a"
        Me.lblG03a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblG03a.Size = New System.Drawing.Size(20, 19)
        Me.lblG03a.TabIndex = 133
        Me.lblG03a.Text = "=>"
        Me.lblG03a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG01
        '
        Me.lblG01.BackColor = System.Drawing.Color.Transparent
        Me.lblG01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblG01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblG01.Location = New System.Drawing.Point(16, 22)
        Me.lblG01.Name = "lblG01"
        Me.lblG01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblG01.Size = New System.Drawing.Size(105, 19)
        Me.lblG01.TabIndex = 14
        Me.lblG01.Text = "Spessore m. esterna"
        Me.lblG01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblG02
        '
        Me.lblG02.BackColor = System.Drawing.Color.Transparent
        Me.lblG02.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblG02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblG02.Location = New System.Drawing.Point(198, 22)
        Me.lblG02.Name = "lblG02"
        Me.lblG02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblG02.Size = New System.Drawing.Size(110, 19)
        Me.lblG02.TabIndex = 13
        Me.lblG02.Text = "Spessore mur. traversi"
        Me.lblG02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt1c
        '
        Me.Txt1c.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt1c.ColoreFocus = System.Drawing.Color.Ivory
        Me.Txt1c.ConsentiZero = True
        Me.Txt1c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt1c.Location = New System.Drawing.Point(328, 22)
        Me.Txt1c.MantieniColore = False
        Me.Txt1c.Multiline = True
        Me.Txt1c.Name = "Txt1c"
        Me.Txt1c.NumeroCifreDecimali = 1
        Me.Txt1c.SempreDecimali = False
        Me.Txt1c.Size = New System.Drawing.Size(50, 19)
        Me.Txt1c.TabIndex = 1
        Me.Txt1c.Text = "0.0"
        Me.Txt1c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt1c.Valore = 0.0R
        Me.Txt1c.ValoreMassimo = 1000.0R
        Me.Txt1c.ValoreMinimo = 0.0R
        '
        'Txt1a
        '
        Me.Txt1a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Txt1a.ColoreFocus = System.Drawing.Color.Ivory
        Me.Txt1a.ConsentiZero = True
        Me.Txt1a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt1a.Location = New System.Drawing.Point(142, 22)
        Me.Txt1a.MantieniColore = False
        Me.Txt1a.Multiline = True
        Me.Txt1a.Name = "Txt1a"
        Me.Txt1a.NumeroCifreDecimali = 1
        Me.Txt1a.SempreDecimali = False
        Me.Txt1a.Size = New System.Drawing.Size(50, 19)
        Me.Txt1a.TabIndex = 0
        Me.Txt1a.Text = "0.0"
        Me.Txt1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt1a.Valore = 0.0R
        Me.Txt1a.ValoreMassimo = 1000.0R
        Me.Txt1a.ValoreMinimo = 0.0R
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Azure
        Me.GroupBox3.Controls.Add(Me.TxtTampD5b)
        Me.GroupBox3.Controls.Add(Me.TxtTampD5a)
        Me.GroupBox3.Controls.Add(Me.lblTampD5)
        Me.GroupBox3.Controls.Add(Me.TxtTampD4b)
        Me.GroupBox3.Controls.Add(Me.TxtTampD4a)
        Me.GroupBox3.Controls.Add(Me.lblTampD4)
        Me.GroupBox3.Controls.Add(Me.TxtTampD3b)
        Me.GroupBox3.Controls.Add(Me.TxtTampD3a)
        Me.GroupBox3.Controls.Add(Me.lblTampD3)
        Me.GroupBox3.Controls.Add(Me.TxtTampD2b)
        Me.GroupBox3.Controls.Add(Me.TxtTampD2a)
        Me.GroupBox3.Controls.Add(Me.lblTampD2)
        Me.GroupBox3.Controls.Add(Me.TxtTampD1b)
        Me.GroupBox3.Controls.Add(Me.TxtTampD1a)
        Me.GroupBox3.Controls.Add(Me.lblTampD1)
        Me.GroupBox3.Controls.Add(Me.TxtTampC5b)
        Me.GroupBox3.Controls.Add(Me.TxtTampC5a)
        Me.GroupBox3.Controls.Add(Me.lblTampC5)
        Me.GroupBox3.Controls.Add(Me.TxtTampC4b)
        Me.GroupBox3.Controls.Add(Me.TxtTampC4a)
        Me.GroupBox3.Controls.Add(Me.lblTampC4)
        Me.GroupBox3.Controls.Add(Me.TxtTampC3b)
        Me.GroupBox3.Controls.Add(Me.TxtTampC3a)
        Me.GroupBox3.Controls.Add(Me.lblTampC3)
        Me.GroupBox3.Controls.Add(Me.TxtTampC2b)
        Me.GroupBox3.Controls.Add(Me.TxtTampC2a)
        Me.GroupBox3.Controls.Add(Me.lblTampC2)
        Me.GroupBox3.Controls.Add(Me.TxtTampC1b)
        Me.GroupBox3.Controls.Add(Me.TxtTampC1a)
        Me.GroupBox3.Controls.Add(Me.lblTampC1)
        Me.GroupBox3.Controls.Add(Me.TxtTampB5b)
        Me.GroupBox3.Controls.Add(Me.TxtTampB5a)
        Me.GroupBox3.Controls.Add(Me.lblTampB5)
        Me.GroupBox3.Controls.Add(Me.TxtTampB4b)
        Me.GroupBox3.Controls.Add(Me.TxtTampB4a)
        Me.GroupBox3.Controls.Add(Me.lblTampB4)
        Me.GroupBox3.Controls.Add(Me.TxtTampB3b)
        Me.GroupBox3.Controls.Add(Me.TxtTampB3a)
        Me.GroupBox3.Controls.Add(Me.lblTampB3)
        Me.GroupBox3.Controls.Add(Me.TxtTampB2b)
        Me.GroupBox3.Controls.Add(Me.TxtTampB2a)
        Me.GroupBox3.Controls.Add(Me.lblTampB2)
        Me.GroupBox3.Controls.Add(Me.TxtTampB1b)
        Me.GroupBox3.Controls.Add(Me.TxtTampB1a)
        Me.GroupBox3.Controls.Add(Me.lblTampB1)
        Me.GroupBox3.Controls.Add(Me.TxtTampA5b)
        Me.GroupBox3.Controls.Add(Me.TxtTampA5a)
        Me.GroupBox3.Controls.Add(Me.lblTampA5)
        Me.GroupBox3.Controls.Add(Me.TxtTampA4b)
        Me.GroupBox3.Controls.Add(Me.TxtTampA4a)
        Me.GroupBox3.Controls.Add(Me.lblTampA4)
        Me.GroupBox3.Controls.Add(Me.TxtTampA3b)
        Me.GroupBox3.Controls.Add(Me.TxtTampA3a)
        Me.GroupBox3.Controls.Add(Me.lblTampA3)
        Me.GroupBox3.Controls.Add(Me.TxtTampA2b)
        Me.GroupBox3.Controls.Add(Me.TxtTampA2a)
        Me.GroupBox3.Controls.Add(Me.lblTampA2)
        Me.GroupBox3.Controls.Add(Me.TxtTampA1b)
        Me.GroupBox3.Controls.Add(Me.TxtTampA1a)
        Me.GroupBox3.Controls.Add(Me.lblTampA1)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 50)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(502, 110)
        Me.GroupBox3.TabIndex = 130
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tamponature"
        '
        'TxtTampD5b
        '
        Me.TxtTampD5b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD5b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD5b.ConsentiZero = True
        Me.TxtTampD5b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD5b.Location = New System.Drawing.Point(442, 87)
        Me.TxtTampD5b.MantieniColore = False
        Me.TxtTampD5b.Multiline = True
        Me.TxtTampD5b.Name = "TxtTampD5b"
        Me.TxtTampD5b.NumeroCifreDecimali = 1
        Me.TxtTampD5b.SempreDecimali = False
        Me.TxtTampD5b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD5b.TabIndex = 59
        Me.TxtTampD5b.Text = "0.0"
        Me.TxtTampD5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD5b.Valore = 0.0R
        Me.TxtTampD5b.ValoreMassimo = 1000.0R
        Me.TxtTampD5b.ValoreMinimo = 0.0R
        '
        'TxtTampD5a
        '
        Me.TxtTampD5a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD5a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD5a.ConsentiZero = True
        Me.TxtTampD5a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD5a.Location = New System.Drawing.Point(392, 87)
        Me.TxtTampD5a.MantieniColore = False
        Me.TxtTampD5a.Multiline = True
        Me.TxtTampD5a.Name = "TxtTampD5a"
        Me.TxtTampD5a.NumeroCifreDecimali = 1
        Me.TxtTampD5a.SempreDecimali = False
        Me.TxtTampD5a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD5a.TabIndex = 58
        Me.TxtTampD5a.Text = "0.0"
        Me.TxtTampD5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD5a.Valore = 0.0R
        Me.TxtTampD5a.ValoreMassimo = 1000.0R
        Me.TxtTampD5a.ValoreMinimo = 0.0R
        '
        'lblTampD5
        '
        Me.lblTampD5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampD5.Location = New System.Drawing.Point(375, 87)
        Me.lblTampD5.Name = "lblTampD5"
        Me.lblTampD5.Size = New System.Drawing.Size(20, 18)
        Me.lblTampD5.TabIndex = 57
        Me.lblTampD5.Text = "66"
        Me.lblTampD5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampD4b
        '
        Me.TxtTampD4b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD4b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD4b.ConsentiZero = True
        Me.TxtTampD4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD4b.Location = New System.Drawing.Point(442, 69)
        Me.TxtTampD4b.MantieniColore = False
        Me.TxtTampD4b.Multiline = True
        Me.TxtTampD4b.Name = "TxtTampD4b"
        Me.TxtTampD4b.NumeroCifreDecimali = 1
        Me.TxtTampD4b.SempreDecimali = False
        Me.TxtTampD4b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD4b.TabIndex = 56
        Me.TxtTampD4b.Text = "0.0"
        Me.TxtTampD4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD4b.Valore = 0.0R
        Me.TxtTampD4b.ValoreMassimo = 1000.0R
        Me.TxtTampD4b.ValoreMinimo = 0.0R
        '
        'TxtTampD4a
        '
        Me.TxtTampD4a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD4a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD4a.ConsentiZero = True
        Me.TxtTampD4a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD4a.Location = New System.Drawing.Point(392, 69)
        Me.TxtTampD4a.MantieniColore = False
        Me.TxtTampD4a.Multiline = True
        Me.TxtTampD4a.Name = "TxtTampD4a"
        Me.TxtTampD4a.NumeroCifreDecimali = 1
        Me.TxtTampD4a.SempreDecimali = False
        Me.TxtTampD4a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD4a.TabIndex = 55
        Me.TxtTampD4a.Text = "0.0"
        Me.TxtTampD4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD4a.Valore = 0.0R
        Me.TxtTampD4a.ValoreMassimo = 1000.0R
        Me.TxtTampD4a.ValoreMinimo = 0.0R
        '
        'lblTampD4
        '
        Me.lblTampD4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampD4.Location = New System.Drawing.Point(375, 69)
        Me.lblTampD4.Name = "lblTampD4"
        Me.lblTampD4.Size = New System.Drawing.Size(20, 18)
        Me.lblTampD4.TabIndex = 54
        Me.lblTampD4.Text = "55"
        Me.lblTampD4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampD3b
        '
        Me.TxtTampD3b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD3b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD3b.ConsentiZero = True
        Me.TxtTampD3b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD3b.Location = New System.Drawing.Point(442, 51)
        Me.TxtTampD3b.MantieniColore = False
        Me.TxtTampD3b.Multiline = True
        Me.TxtTampD3b.Name = "TxtTampD3b"
        Me.TxtTampD3b.NumeroCifreDecimali = 1
        Me.TxtTampD3b.SempreDecimali = False
        Me.TxtTampD3b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD3b.TabIndex = 53
        Me.TxtTampD3b.Text = "0.0"
        Me.TxtTampD3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD3b.Valore = 0.0R
        Me.TxtTampD3b.ValoreMassimo = 1000.0R
        Me.TxtTampD3b.ValoreMinimo = 0.0R
        '
        'TxtTampD3a
        '
        Me.TxtTampD3a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD3a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD3a.ConsentiZero = True
        Me.TxtTampD3a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD3a.Location = New System.Drawing.Point(392, 51)
        Me.TxtTampD3a.MantieniColore = False
        Me.TxtTampD3a.Multiline = True
        Me.TxtTampD3a.Name = "TxtTampD3a"
        Me.TxtTampD3a.NumeroCifreDecimali = 1
        Me.TxtTampD3a.SempreDecimali = False
        Me.TxtTampD3a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD3a.TabIndex = 52
        Me.TxtTampD3a.Text = "0.0"
        Me.TxtTampD3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD3a.Valore = 0.0R
        Me.TxtTampD3a.ValoreMassimo = 1000.0R
        Me.TxtTampD3a.ValoreMinimo = 0.0R
        '
        'lblTampD3
        '
        Me.lblTampD3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampD3.Location = New System.Drawing.Point(375, 51)
        Me.lblTampD3.Name = "lblTampD3"
        Me.lblTampD3.Size = New System.Drawing.Size(20, 18)
        Me.lblTampD3.TabIndex = 51
        Me.lblTampD3.Text = "33"
        Me.lblTampD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampD2b
        '
        Me.TxtTampD2b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD2b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD2b.ConsentiZero = True
        Me.TxtTampD2b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD2b.Location = New System.Drawing.Point(442, 33)
        Me.TxtTampD2b.MantieniColore = False
        Me.TxtTampD2b.Multiline = True
        Me.TxtTampD2b.Name = "TxtTampD2b"
        Me.TxtTampD2b.NumeroCifreDecimali = 1
        Me.TxtTampD2b.SempreDecimali = False
        Me.TxtTampD2b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD2b.TabIndex = 50
        Me.TxtTampD2b.Text = "0.0"
        Me.TxtTampD2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD2b.Valore = 0.0R
        Me.TxtTampD2b.ValoreMassimo = 1000.0R
        Me.TxtTampD2b.ValoreMinimo = 0.0R
        '
        'TxtTampD2a
        '
        Me.TxtTampD2a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD2a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD2a.ConsentiZero = True
        Me.TxtTampD2a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD2a.Location = New System.Drawing.Point(392, 33)
        Me.TxtTampD2a.MantieniColore = False
        Me.TxtTampD2a.Multiline = True
        Me.TxtTampD2a.Name = "TxtTampD2a"
        Me.TxtTampD2a.NumeroCifreDecimali = 1
        Me.TxtTampD2a.SempreDecimali = False
        Me.TxtTampD2a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD2a.TabIndex = 49
        Me.TxtTampD2a.Text = "0.0"
        Me.TxtTampD2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD2a.Valore = 0.0R
        Me.TxtTampD2a.ValoreMassimo = 1000.0R
        Me.TxtTampD2a.ValoreMinimo = 0.0R
        '
        'lblTampD2
        '
        Me.lblTampD2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampD2.Location = New System.Drawing.Point(375, 33)
        Me.lblTampD2.Name = "lblTampD2"
        Me.lblTampD2.Size = New System.Drawing.Size(20, 18)
        Me.lblTampD2.TabIndex = 48
        Me.lblTampD2.Text = "44"
        Me.lblTampD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampD1b
        '
        Me.TxtTampD1b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD1b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD1b.ConsentiZero = True
        Me.TxtTampD1b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD1b.Location = New System.Drawing.Point(442, 15)
        Me.TxtTampD1b.MantieniColore = False
        Me.TxtTampD1b.Multiline = True
        Me.TxtTampD1b.Name = "TxtTampD1b"
        Me.TxtTampD1b.NumeroCifreDecimali = 1
        Me.TxtTampD1b.SempreDecimali = False
        Me.TxtTampD1b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD1b.TabIndex = 47
        Me.TxtTampD1b.Text = "0.0"
        Me.TxtTampD1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD1b.Valore = 0.0R
        Me.TxtTampD1b.ValoreMassimo = 1000.0R
        Me.TxtTampD1b.ValoreMinimo = 0.0R
        '
        'TxtTampD1a
        '
        Me.TxtTampD1a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampD1a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampD1a.ConsentiZero = True
        Me.TxtTampD1a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampD1a.Location = New System.Drawing.Point(392, 15)
        Me.TxtTampD1a.MantieniColore = False
        Me.TxtTampD1a.Multiline = True
        Me.TxtTampD1a.Name = "TxtTampD1a"
        Me.TxtTampD1a.NumeroCifreDecimali = 1
        Me.TxtTampD1a.SempreDecimali = False
        Me.TxtTampD1a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampD1a.TabIndex = 46
        Me.TxtTampD1a.Text = "0.0"
        Me.TxtTampD1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampD1a.Valore = 0.0R
        Me.TxtTampD1a.ValoreMassimo = 1000.0R
        Me.TxtTampD1a.ValoreMinimo = 0.0R
        '
        'lblTampD1
        '
        Me.lblTampD1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampD1.Location = New System.Drawing.Point(375, 15)
        Me.lblTampD1.Name = "lblTampD1"
        Me.lblTampD1.Size = New System.Drawing.Size(20, 18)
        Me.lblTampD1.TabIndex = 45
        Me.lblTampD1.Text = "22"
        Me.lblTampD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampC5b
        '
        Me.TxtTampC5b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC5b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC5b.ConsentiZero = True
        Me.TxtTampC5b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC5b.Location = New System.Drawing.Point(322, 87)
        Me.TxtTampC5b.MantieniColore = False
        Me.TxtTampC5b.Multiline = True
        Me.TxtTampC5b.Name = "TxtTampC5b"
        Me.TxtTampC5b.NumeroCifreDecimali = 1
        Me.TxtTampC5b.SempreDecimali = False
        Me.TxtTampC5b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC5b.TabIndex = 44
        Me.TxtTampC5b.Text = "0.0"
        Me.TxtTampC5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC5b.Valore = 0.0R
        Me.TxtTampC5b.ValoreMassimo = 1000.0R
        Me.TxtTampC5b.ValoreMinimo = 0.0R
        '
        'TxtTampC5a
        '
        Me.TxtTampC5a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC5a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC5a.ConsentiZero = True
        Me.TxtTampC5a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC5a.Location = New System.Drawing.Point(272, 87)
        Me.TxtTampC5a.MantieniColore = False
        Me.TxtTampC5a.Multiline = True
        Me.TxtTampC5a.Name = "TxtTampC5a"
        Me.TxtTampC5a.NumeroCifreDecimali = 1
        Me.TxtTampC5a.SempreDecimali = False
        Me.TxtTampC5a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC5a.TabIndex = 43
        Me.TxtTampC5a.Text = "0.0"
        Me.TxtTampC5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC5a.Valore = 0.0R
        Me.TxtTampC5a.ValoreMassimo = 1000.0R
        Me.TxtTampC5a.ValoreMinimo = 0.0R
        '
        'lblTampC5
        '
        Me.lblTampC5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampC5.Location = New System.Drawing.Point(255, 87)
        Me.lblTampC5.Name = "lblTampC5"
        Me.lblTampC5.Size = New System.Drawing.Size(20, 18)
        Me.lblTampC5.TabIndex = 42
        Me.lblTampC5.Text = "I1"
        Me.lblTampC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampC4b
        '
        Me.TxtTampC4b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC4b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC4b.ConsentiZero = True
        Me.TxtTampC4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC4b.Location = New System.Drawing.Point(322, 69)
        Me.TxtTampC4b.MantieniColore = False
        Me.TxtTampC4b.Multiline = True
        Me.TxtTampC4b.Name = "TxtTampC4b"
        Me.TxtTampC4b.NumeroCifreDecimali = 1
        Me.TxtTampC4b.SempreDecimali = False
        Me.TxtTampC4b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC4b.TabIndex = 41
        Me.TxtTampC4b.Text = "0.0"
        Me.TxtTampC4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC4b.Valore = 0.0R
        Me.TxtTampC4b.ValoreMassimo = 1000.0R
        Me.TxtTampC4b.ValoreMinimo = 0.0R
        '
        'TxtTampC4a
        '
        Me.TxtTampC4a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC4a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC4a.ConsentiZero = True
        Me.TxtTampC4a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC4a.Location = New System.Drawing.Point(272, 69)
        Me.TxtTampC4a.MantieniColore = False
        Me.TxtTampC4a.Multiline = True
        Me.TxtTampC4a.Name = "TxtTampC4a"
        Me.TxtTampC4a.NumeroCifreDecimali = 1
        Me.TxtTampC4a.SempreDecimali = False
        Me.TxtTampC4a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC4a.TabIndex = 40
        Me.TxtTampC4a.Text = "0.0"
        Me.TxtTampC4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC4a.Valore = 0.0R
        Me.TxtTampC4a.ValoreMassimo = 1000.0R
        Me.TxtTampC4a.ValoreMinimo = 0.0R
        '
        'lblTampC4
        '
        Me.lblTampC4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampC4.Location = New System.Drawing.Point(255, 69)
        Me.lblTampC4.Name = "lblTampC4"
        Me.lblTampC4.Size = New System.Drawing.Size(20, 18)
        Me.lblTampC4.TabIndex = 39
        Me.lblTampC4.Text = "I3"
        Me.lblTampC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampC3b
        '
        Me.TxtTampC3b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC3b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC3b.ConsentiZero = True
        Me.TxtTampC3b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC3b.Location = New System.Drawing.Point(322, 51)
        Me.TxtTampC3b.MantieniColore = False
        Me.TxtTampC3b.Multiline = True
        Me.TxtTampC3b.Name = "TxtTampC3b"
        Me.TxtTampC3b.NumeroCifreDecimali = 1
        Me.TxtTampC3b.SempreDecimali = False
        Me.TxtTampC3b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC3b.TabIndex = 38
        Me.TxtTampC3b.Text = "0.0"
        Me.TxtTampC3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC3b.Valore = 0.0R
        Me.TxtTampC3b.ValoreMassimo = 1000.0R
        Me.TxtTampC3b.ValoreMinimo = 0.0R
        '
        'TxtTampC3a
        '
        Me.TxtTampC3a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC3a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC3a.ConsentiZero = True
        Me.TxtTampC3a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC3a.Location = New System.Drawing.Point(272, 51)
        Me.TxtTampC3a.MantieniColore = False
        Me.TxtTampC3a.Multiline = True
        Me.TxtTampC3a.Name = "TxtTampC3a"
        Me.TxtTampC3a.NumeroCifreDecimali = 1
        Me.TxtTampC3a.SempreDecimali = False
        Me.TxtTampC3a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC3a.TabIndex = 37
        Me.TxtTampC3a.Text = "0.0"
        Me.TxtTampC3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC3a.Valore = 0.0R
        Me.TxtTampC3a.ValoreMassimo = 1000.0R
        Me.TxtTampC3a.ValoreMinimo = 0.0R
        '
        'lblTampC3
        '
        Me.lblTampC3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampC3.Location = New System.Drawing.Point(255, 51)
        Me.lblTampC3.Name = "lblTampC3"
        Me.lblTampC3.Size = New System.Drawing.Size(20, 18)
        Me.lblTampC3.TabIndex = 36
        Me.lblTampC3.Text = "I2"
        Me.lblTampC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampC2b
        '
        Me.TxtTampC2b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC2b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC2b.ConsentiZero = True
        Me.TxtTampC2b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC2b.Location = New System.Drawing.Point(322, 33)
        Me.TxtTampC2b.MantieniColore = False
        Me.TxtTampC2b.Multiline = True
        Me.TxtTampC2b.Name = "TxtTampC2b"
        Me.TxtTampC2b.NumeroCifreDecimali = 1
        Me.TxtTampC2b.SempreDecimali = False
        Me.TxtTampC2b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC2b.TabIndex = 35
        Me.TxtTampC2b.Text = "0.0"
        Me.TxtTampC2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC2b.Valore = 0.0R
        Me.TxtTampC2b.ValoreMassimo = 1000.0R
        Me.TxtTampC2b.ValoreMinimo = 0.0R
        '
        'TxtTampC2a
        '
        Me.TxtTampC2a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC2a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC2a.ConsentiZero = True
        Me.TxtTampC2a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC2a.Location = New System.Drawing.Point(272, 33)
        Me.TxtTampC2a.MantieniColore = False
        Me.TxtTampC2a.Multiline = True
        Me.TxtTampC2a.Name = "TxtTampC2a"
        Me.TxtTampC2a.NumeroCifreDecimali = 1
        Me.TxtTampC2a.SempreDecimali = False
        Me.TxtTampC2a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC2a.TabIndex = 34
        Me.TxtTampC2a.Text = "0.0"
        Me.TxtTampC2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC2a.Valore = 0.0R
        Me.TxtTampC2a.ValoreMassimo = 1000.0R
        Me.TxtTampC2a.ValoreMinimo = 0.0R
        '
        'lblTampC2
        '
        Me.lblTampC2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampC2.Location = New System.Drawing.Point(255, 33)
        Me.lblTampC2.Name = "lblTampC2"
        Me.lblTampC2.Size = New System.Drawing.Size(20, 18)
        Me.lblTampC2.TabIndex = 33
        Me.lblTampC2.Text = "C"
        Me.lblTampC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampC1b
        '
        Me.TxtTampC1b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC1b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC1b.ConsentiZero = True
        Me.TxtTampC1b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC1b.Location = New System.Drawing.Point(322, 15)
        Me.TxtTampC1b.MantieniColore = False
        Me.TxtTampC1b.Multiline = True
        Me.TxtTampC1b.Name = "TxtTampC1b"
        Me.TxtTampC1b.NumeroCifreDecimali = 1
        Me.TxtTampC1b.SempreDecimali = False
        Me.TxtTampC1b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC1b.TabIndex = 32
        Me.TxtTampC1b.Text = "0.0"
        Me.TxtTampC1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC1b.Valore = 0.0R
        Me.TxtTampC1b.ValoreMassimo = 1000.0R
        Me.TxtTampC1b.ValoreMinimo = 0.0R
        '
        'TxtTampC1a
        '
        Me.TxtTampC1a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampC1a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampC1a.ConsentiZero = True
        Me.TxtTampC1a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampC1a.Location = New System.Drawing.Point(272, 15)
        Me.TxtTampC1a.MantieniColore = False
        Me.TxtTampC1a.Multiline = True
        Me.TxtTampC1a.Name = "TxtTampC1a"
        Me.TxtTampC1a.NumeroCifreDecimali = 1
        Me.TxtTampC1a.SempreDecimali = False
        Me.TxtTampC1a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampC1a.TabIndex = 31
        Me.TxtTampC1a.Text = "0.0"
        Me.TxtTampC1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampC1a.Valore = 0.0R
        Me.TxtTampC1a.ValoreMassimo = 1000.0R
        Me.TxtTampC1a.ValoreMinimo = 0.0R
        '
        'lblTampC1
        '
        Me.lblTampC1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampC1.Location = New System.Drawing.Point(255, 15)
        Me.lblTampC1.Name = "lblTampC1"
        Me.lblTampC1.Size = New System.Drawing.Size(20, 18)
        Me.lblTampC1.TabIndex = 30
        Me.lblTampC1.Text = "R"
        Me.lblTampC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampB5b
        '
        Me.TxtTampB5b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB5b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB5b.ConsentiZero = True
        Me.TxtTampB5b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB5b.Location = New System.Drawing.Point(198, 87)
        Me.TxtTampB5b.MantieniColore = False
        Me.TxtTampB5b.Multiline = True
        Me.TxtTampB5b.Name = "TxtTampB5b"
        Me.TxtTampB5b.NumeroCifreDecimali = 1
        Me.TxtTampB5b.SempreDecimali = False
        Me.TxtTampB5b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB5b.TabIndex = 29
        Me.TxtTampB5b.Text = "0.0"
        Me.TxtTampB5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB5b.Valore = 0.0R
        Me.TxtTampB5b.ValoreMassimo = 1000.0R
        Me.TxtTampB5b.ValoreMinimo = 0.0R
        '
        'TxtTampB5a
        '
        Me.TxtTampB5a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB5a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB5a.ConsentiZero = True
        Me.TxtTampB5a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB5a.Location = New System.Drawing.Point(148, 87)
        Me.TxtTampB5a.MantieniColore = False
        Me.TxtTampB5a.Multiline = True
        Me.TxtTampB5a.Name = "TxtTampB5a"
        Me.TxtTampB5a.NumeroCifreDecimali = 1
        Me.TxtTampB5a.SempreDecimali = False
        Me.TxtTampB5a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB5a.TabIndex = 28
        Me.TxtTampB5a.Text = "0.0"
        Me.TxtTampB5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB5a.Valore = 0.0R
        Me.TxtTampB5a.ValoreMassimo = 1000.0R
        Me.TxtTampB5a.ValoreMinimo = 0.0R
        '
        'lblTampB5
        '
        Me.lblTampB5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampB5.Location = New System.Drawing.Point(130, 87)
        Me.lblTampB5.Name = "lblTampB5"
        Me.lblTampB5.Size = New System.Drawing.Size(20, 18)
        Me.lblTampB5.TabIndex = 27
        Me.lblTampB5.Text = "e1"
        Me.lblTampB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampB4b
        '
        Me.TxtTampB4b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB4b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB4b.ConsentiZero = True
        Me.TxtTampB4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB4b.Location = New System.Drawing.Point(198, 69)
        Me.TxtTampB4b.MantieniColore = False
        Me.TxtTampB4b.Multiline = True
        Me.TxtTampB4b.Name = "TxtTampB4b"
        Me.TxtTampB4b.NumeroCifreDecimali = 1
        Me.TxtTampB4b.SempreDecimali = False
        Me.TxtTampB4b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB4b.TabIndex = 26
        Me.TxtTampB4b.Text = "0.0"
        Me.TxtTampB4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB4b.Valore = 0.0R
        Me.TxtTampB4b.ValoreMassimo = 1000.0R
        Me.TxtTampB4b.ValoreMinimo = 0.0R
        '
        'TxtTampB4a
        '
        Me.TxtTampB4a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB4a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB4a.ConsentiZero = True
        Me.TxtTampB4a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB4a.Location = New System.Drawing.Point(148, 69)
        Me.TxtTampB4a.MantieniColore = False
        Me.TxtTampB4a.Multiline = True
        Me.TxtTampB4a.Name = "TxtTampB4a"
        Me.TxtTampB4a.NumeroCifreDecimali = 1
        Me.TxtTampB4a.SempreDecimali = False
        Me.TxtTampB4a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB4a.TabIndex = 25
        Me.TxtTampB4a.Text = "0.0"
        Me.TxtTampB4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB4a.Valore = 0.0R
        Me.TxtTampB4a.ValoreMassimo = 1000.0R
        Me.TxtTampB4a.ValoreMinimo = 0.0R
        '
        'lblTampB4
        '
        Me.lblTampB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampB4.Location = New System.Drawing.Point(130, 69)
        Me.lblTampB4.Name = "lblTampB4"
        Me.lblTampB4.Size = New System.Drawing.Size(20, 18)
        Me.lblTampB4.TabIndex = 24
        Me.lblTampB4.Text = "55"
        Me.lblTampB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampB3b
        '
        Me.TxtTampB3b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB3b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB3b.ConsentiZero = True
        Me.TxtTampB3b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB3b.Location = New System.Drawing.Point(198, 51)
        Me.TxtTampB3b.MantieniColore = False
        Me.TxtTampB3b.Multiline = True
        Me.TxtTampB3b.Name = "TxtTampB3b"
        Me.TxtTampB3b.NumeroCifreDecimali = 1
        Me.TxtTampB3b.SempreDecimali = False
        Me.TxtTampB3b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB3b.TabIndex = 23
        Me.TxtTampB3b.Text = "0.0"
        Me.TxtTampB3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB3b.Valore = 0.0R
        Me.TxtTampB3b.ValoreMassimo = 1000.0R
        Me.TxtTampB3b.ValoreMinimo = 0.0R
        '
        'TxtTampB3a
        '
        Me.TxtTampB3a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB3a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB3a.ConsentiZero = True
        Me.TxtTampB3a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB3a.Location = New System.Drawing.Point(148, 51)
        Me.TxtTampB3a.MantieniColore = False
        Me.TxtTampB3a.Multiline = True
        Me.TxtTampB3a.Name = "TxtTampB3a"
        Me.TxtTampB3a.NumeroCifreDecimali = 1
        Me.TxtTampB3a.SempreDecimali = False
        Me.TxtTampB3a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB3a.TabIndex = 22
        Me.TxtTampB3a.Text = "0.0"
        Me.TxtTampB3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB3a.Valore = 0.0R
        Me.TxtTampB3a.ValoreMassimo = 1000.0R
        Me.TxtTampB3a.ValoreMinimo = 0.0R
        '
        'lblTampB3
        '
        Me.lblTampB3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampB3.Location = New System.Drawing.Point(130, 51)
        Me.lblTampB3.Name = "lblTampB3"
        Me.lblTampB3.Size = New System.Drawing.Size(20, 18)
        Me.lblTampB3.TabIndex = 21
        Me.lblTampB3.Text = "ei"
        Me.lblTampB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampB2b
        '
        Me.TxtTampB2b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB2b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB2b.ConsentiZero = True
        Me.TxtTampB2b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB2b.Location = New System.Drawing.Point(198, 33)
        Me.TxtTampB2b.MantieniColore = False
        Me.TxtTampB2b.Multiline = True
        Me.TxtTampB2b.Name = "TxtTampB2b"
        Me.TxtTampB2b.NumeroCifreDecimali = 1
        Me.TxtTampB2b.SempreDecimali = False
        Me.TxtTampB2b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB2b.TabIndex = 20
        Me.TxtTampB2b.Text = "0.0"
        Me.TxtTampB2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB2b.Valore = 0.0R
        Me.TxtTampB2b.ValoreMassimo = 1000.0R
        Me.TxtTampB2b.ValoreMinimo = 0.0R
        '
        'TxtTampB2a
        '
        Me.TxtTampB2a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB2a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB2a.ConsentiZero = True
        Me.TxtTampB2a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB2a.Location = New System.Drawing.Point(148, 33)
        Me.TxtTampB2a.MantieniColore = False
        Me.TxtTampB2a.Multiline = True
        Me.TxtTampB2a.Name = "TxtTampB2a"
        Me.TxtTampB2a.NumeroCifreDecimali = 1
        Me.TxtTampB2a.SempreDecimali = False
        Me.TxtTampB2a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB2a.TabIndex = 19
        Me.TxtTampB2a.Text = "0.0"
        Me.TxtTampB2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB2a.Valore = 0.0R
        Me.TxtTampB2a.ValoreMassimo = 1000.0R
        Me.TxtTampB2a.ValoreMinimo = 0.0R
        '
        'lblTampB2
        '
        Me.lblTampB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampB2.Location = New System.Drawing.Point(130, 33)
        Me.lblTampB2.Name = "lblTampB2"
        Me.lblTampB2.Size = New System.Drawing.Size(20, 18)
        Me.lblTampB2.TabIndex = 18
        Me.lblTampB2.Text = "11"
        Me.lblTampB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampB1b
        '
        Me.TxtTampB1b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB1b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB1b.ConsentiZero = True
        Me.TxtTampB1b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB1b.Location = New System.Drawing.Point(198, 15)
        Me.TxtTampB1b.MantieniColore = False
        Me.TxtTampB1b.Multiline = True
        Me.TxtTampB1b.Name = "TxtTampB1b"
        Me.TxtTampB1b.NumeroCifreDecimali = 1
        Me.TxtTampB1b.SempreDecimali = False
        Me.TxtTampB1b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB1b.TabIndex = 17
        Me.TxtTampB1b.Text = "0.0"
        Me.TxtTampB1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB1b.Valore = 0.0R
        Me.TxtTampB1b.ValoreMassimo = 1000.0R
        Me.TxtTampB1b.ValoreMinimo = 0.0R
        '
        'TxtTampB1a
        '
        Me.TxtTampB1a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampB1a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampB1a.ConsentiZero = True
        Me.TxtTampB1a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampB1a.Location = New System.Drawing.Point(148, 15)
        Me.TxtTampB1a.MantieniColore = False
        Me.TxtTampB1a.Multiline = True
        Me.TxtTampB1a.Name = "TxtTampB1a"
        Me.TxtTampB1a.NumeroCifreDecimali = 1
        Me.TxtTampB1a.SempreDecimali = False
        Me.TxtTampB1a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampB1a.TabIndex = 16
        Me.TxtTampB1a.Text = "0.0"
        Me.TxtTampB1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampB1a.Valore = 0.0R
        Me.TxtTampB1a.ValoreMassimo = 1000.0R
        Me.TxtTampB1a.ValoreMinimo = 0.0R
        '
        'lblTampB1
        '
        Me.lblTampB1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampB1.Location = New System.Drawing.Point(130, 15)
        Me.lblTampB1.Name = "lblTampB1"
        Me.lblTampB1.Size = New System.Drawing.Size(20, 18)
        Me.lblTampB1.TabIndex = 15
        Me.lblTampB1.Text = ""
        Me.lblTampB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampA5b
        '
        Me.TxtTampA5b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA5b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA5b.ConsentiZero = True
        Me.TxtTampA5b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA5b.Location = New System.Drawing.Point(75, 87)
        Me.TxtTampA5b.MantieniColore = False
        Me.TxtTampA5b.Multiline = True
        Me.TxtTampA5b.Name = "TxtTampA5b"
        Me.TxtTampA5b.NumeroCifreDecimali = 1
        Me.TxtTampA5b.SempreDecimali = False
        Me.TxtTampA5b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA5b.TabIndex = 14
        Me.TxtTampA5b.Text = "0.0"
        Me.TxtTampA5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA5b.Valore = 0.0R
        Me.TxtTampA5b.ValoreMassimo = 1000.0R
        Me.TxtTampA5b.ValoreMinimo = 0.0R
        '
        'TxtTampA5a
        '
        Me.TxtTampA5a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA5a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA5a.ConsentiZero = True
        Me.TxtTampA5a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA5a.Location = New System.Drawing.Point(25, 87)
        Me.TxtTampA5a.MantieniColore = False
        Me.TxtTampA5a.Multiline = True
        Me.TxtTampA5a.Name = "TxtTampA5a"
        Me.TxtTampA5a.NumeroCifreDecimali = 1
        Me.TxtTampA5a.SempreDecimali = False
        Me.TxtTampA5a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA5a.TabIndex = 13
        Me.TxtTampA5a.Text = "0.0"
        Me.TxtTampA5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA5a.Valore = 0.0R
        Me.TxtTampA5a.ValoreMassimo = 1000.0R
        Me.TxtTampA5a.ValoreMinimo = 0.0R
        '
        'lblTampA5
        '
        Me.lblTampA5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampA5.Location = New System.Drawing.Point(5, 87)
        Me.lblTampA5.Name = "lblTampA5"
        Me.lblTampA5.Size = New System.Drawing.Size(20, 18)
        Me.lblTampA5.TabIndex = 12
        Me.lblTampA5.Text = ""
        Me.lblTampA5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampA4b
        '
        Me.TxtTampA4b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA4b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA4b.ConsentiZero = True
        Me.TxtTampA4b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA4b.Location = New System.Drawing.Point(75, 69)
        Me.TxtTampA4b.MantieniColore = False
        Me.TxtTampA4b.Multiline = True
        Me.TxtTampA4b.Name = "TxtTampA4b"
        Me.TxtTampA4b.NumeroCifreDecimali = 1
        Me.TxtTampA4b.SempreDecimali = False
        Me.TxtTampA4b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA4b.TabIndex = 11
        Me.TxtTampA4b.Text = "0.0"
        Me.TxtTampA4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA4b.Valore = 0.0R
        Me.TxtTampA4b.ValoreMassimo = 1000.0R
        Me.TxtTampA4b.ValoreMinimo = 0.0R
        '
        'TxtTampA4a
        '
        Me.TxtTampA4a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA4a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA4a.ConsentiZero = True
        Me.TxtTampA4a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA4a.Location = New System.Drawing.Point(25, 69)
        Me.TxtTampA4a.MantieniColore = False
        Me.TxtTampA4a.Multiline = True
        Me.TxtTampA4a.Name = "TxtTampA4a"
        Me.TxtTampA4a.NumeroCifreDecimali = 1
        Me.TxtTampA4a.SempreDecimali = False
        Me.TxtTampA4a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA4a.TabIndex = 10
        Me.TxtTampA4a.Text = "0.0"
        Me.TxtTampA4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA4a.Valore = 0.0R
        Me.TxtTampA4a.ValoreMassimo = 1000.0R
        Me.TxtTampA4a.ValoreMinimo = 0.0R
        '
        'lblTampA4
        '
        Me.lblTampA4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampA4.Location = New System.Drawing.Point(5, 69)
        Me.lblTampA4.Name = "lblTampA4"
        Me.lblTampA4.Size = New System.Drawing.Size(20, 18)
        Me.lblTampA4.TabIndex = 9
        Me.lblTampA4.Text = ""
        Me.lblTampA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampA3b
        '
        Me.TxtTampA3b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA3b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA3b.ConsentiZero = True
        Me.TxtTampA3b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA3b.Location = New System.Drawing.Point(75, 51)
        Me.TxtTampA3b.MantieniColore = False
        Me.TxtTampA3b.Multiline = True
        Me.TxtTampA3b.Name = "TxtTampA3b"
        Me.TxtTampA3b.NumeroCifreDecimali = 1
        Me.TxtTampA3b.SempreDecimali = False
        Me.TxtTampA3b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA3b.TabIndex = 8
        Me.TxtTampA3b.Text = "0.0"
        Me.TxtTampA3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA3b.Valore = 0.0R
        Me.TxtTampA3b.ValoreMassimo = 1000.0R
        Me.TxtTampA3b.ValoreMinimo = 0.0R
        '
        'TxtTampA3a
        '
        Me.TxtTampA3a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA3a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA3a.ConsentiZero = True
        Me.TxtTampA3a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA3a.Location = New System.Drawing.Point(25, 51)
        Me.TxtTampA3a.MantieniColore = False
        Me.TxtTampA3a.Multiline = True
        Me.TxtTampA3a.Name = "TxtTampA3a"
        Me.TxtTampA3a.NumeroCifreDecimali = 1
        Me.TxtTampA3a.SempreDecimali = False
        Me.TxtTampA3a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA3a.TabIndex = 7
        Me.TxtTampA3a.Text = "0.0"
        Me.TxtTampA3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA3a.Valore = 0.0R
        Me.TxtTampA3a.ValoreMassimo = 1000.0R
        Me.TxtTampA3a.ValoreMinimo = 0.0R
        '
        'lblTampA3
        '
        Me.lblTampA3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampA3.Location = New System.Drawing.Point(5, 51)
        Me.lblTampA3.Name = "lblTampA3"
        Me.lblTampA3.Size = New System.Drawing.Size(20, 18)
        Me.lblTampA3.TabIndex = 6
        Me.lblTampA3.Text = ""
        Me.lblTampA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampA2b
        '
        Me.TxtTampA2b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA2b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA2b.ConsentiZero = True
        Me.TxtTampA2b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA2b.Location = New System.Drawing.Point(75, 33)
        Me.TxtTampA2b.MantieniColore = False
        Me.TxtTampA2b.Multiline = True
        Me.TxtTampA2b.Name = "TxtTampA2b"
        Me.TxtTampA2b.NumeroCifreDecimali = 1
        Me.TxtTampA2b.SempreDecimali = False
        Me.TxtTampA2b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA2b.TabIndex = 5
        Me.TxtTampA2b.Text = "0.0"
        Me.TxtTampA2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA2b.Valore = 0.0R
        Me.TxtTampA2b.ValoreMassimo = 1000.0R
        Me.TxtTampA2b.ValoreMinimo = 0.0R
        '
        'TxtTampA2a
        '
        Me.TxtTampA2a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA2a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA2a.ConsentiZero = True
        Me.TxtTampA2a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA2a.Location = New System.Drawing.Point(25, 33)
        Me.TxtTampA2a.MantieniColore = False
        Me.TxtTampA2a.Multiline = True
        Me.TxtTampA2a.Name = "TxtTampA2a"
        Me.TxtTampA2a.NumeroCifreDecimali = 1
        Me.TxtTampA2a.SempreDecimali = False
        Me.TxtTampA2a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA2a.TabIndex = 4
        Me.TxtTampA2a.Text = "0.0"
        Me.TxtTampA2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA2a.Valore = 0.0R
        Me.TxtTampA2a.ValoreMassimo = 1000.0R
        Me.TxtTampA2a.ValoreMinimo = 0.0R
        '
        'lblTampA2
        '
        Me.lblTampA2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampA2.Location = New System.Drawing.Point(5, 33)
        Me.lblTampA2.Name = "lblTampA2"
        Me.lblTampA2.Size = New System.Drawing.Size(20, 18)
        Me.lblTampA2.TabIndex = 3
        Me.lblTampA2.Text = ""
        Me.lblTampA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTampA1b
        '
        Me.TxtTampA1b.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA1b.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA1b.ConsentiZero = True
        Me.TxtTampA1b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA1b.Location = New System.Drawing.Point(75, 15)
        Me.TxtTampA1b.MantieniColore = False
        Me.TxtTampA1b.Multiline = True
        Me.TxtTampA1b.Name = "TxtTampA1b"
        Me.TxtTampA1b.NumeroCifreDecimali = 1
        Me.TxtTampA1b.SempreDecimali = False
        Me.TxtTampA1b.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA1b.TabIndex = 2
        Me.TxtTampA1b.Text = "0.0"
        Me.TxtTampA1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA1b.Valore = 0.0R
        Me.TxtTampA1b.ValoreMassimo = 1000.0R
        Me.TxtTampA1b.ValoreMinimo = 0.0R
        '
        'TxtTampA1a
        '
        Me.TxtTampA1a.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TxtTampA1a.ColoreFocus = System.Drawing.Color.Ivory
        Me.TxtTampA1a.ConsentiZero = True
        Me.TxtTampA1a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTampA1a.Location = New System.Drawing.Point(25, 15)
        Me.TxtTampA1a.MantieniColore = False
        Me.TxtTampA1a.Multiline = True
        Me.TxtTampA1a.Name = "TxtTampA1a"
        Me.TxtTampA1a.NumeroCifreDecimali = 1
        Me.TxtTampA1a.SempreDecimali = False
        Me.TxtTampA1a.Size = New System.Drawing.Size(50, 18)
        Me.TxtTampA1a.TabIndex = 1
        Me.TxtTampA1a.Text = "0.0"
        Me.TxtTampA1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtTampA1a.Valore = 0.0R
        Me.TxtTampA1a.ValoreMassimo = 1000.0R
        Me.TxtTampA1a.ValoreMinimo = 0.0R
        '
        'lblTampA1
        '
        Me.lblTampA1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTampA1.Location = New System.Drawing.Point(5, 15)
        Me.lblTampA1.Name = "lblTampA1"
        Me.lblTampA1.Size = New System.Drawing.Size(20, 18)
        Me.lblTampA1.TabIndex = 0
        Me.lblTampA1.Text = ""
        Me.lblTampA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG01a
        '
        Me.lblG01a.BackColor = System.Drawing.Color.Transparent
        Me.lblG01a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblG01a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG01a.ForeColor = System.Drawing.Color.Blue
        Me.lblG01a.Location = New System.Drawing.Point(120, 22)
        Me.lblG01a.Name = "lblG01a"
        Me.lblG01a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblG01a.Size = New System.Drawing.Size(22, 19)
        Me.lblG01a.TabIndex = 41
        Me.lblG01a.Text = "=>"
        Me.lblG01a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG02a
        '
        Me.lblG02a.BackColor = System.Drawing.Color.Transparent
        Me.lblG02a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblG02a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG02a.ForeColor = System.Drawing.Color.Blue
        Me.lblG02a.Location = New System.Drawing.Point(308, 22)
        Me.lblG02a.Name = "lblG02a"
        Me.lblG02a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblG02a.Size = New System.Drawing.Size(22, 19)
        Me.lblG02a.TabIndex = 40
        Me.lblG02a.Text = "=>"
        Me.lblG02a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbTensioni
        '
        Me.gbTensioni.BackColor = System.Drawing.Color.Ivory
        Me.gbTensioni.Controls.Add(Me.Sasd)
        Me.gbTensioni.Controls.Add(Me.Sa)
        Me.gbTensioni.Controls.Add(Me.Tasd)
        Me.gbTensioni.Controls.Add(Me.lblR01)
        Me.gbTensioni.Controls.Add(Me.lblR05)
        Me.gbTensioni.Controls.Add(Me.lblSigma2)
        Me.gbTensioni.Controls.Add(Me.lblTau2)
        Me.gbTensioni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTensioni.ForeColor = System.Drawing.Color.Crimson
        Me.gbTensioni.Location = New System.Drawing.Point(10, 105)
        Me.gbTensioni.Margin = New System.Windows.Forms.Padding(0)
        Me.gbTensioni.Name = "gbTensioni"
        Me.gbTensioni.Padding = New System.Windows.Forms.Padding(0)
        Me.gbTensioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbTensioni.Size = New System.Drawing.Size(275, 90)
        Me.gbTensioni.TabIndex = 130
        Me.gbTensioni.TabStop = False
        Me.gbTensioni.Text = "Risultati in termini di tensioni"
        '
        'Sasd
        '
        Me.Sasd.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Sasd.ColoreFocus = System.Drawing.Color.Ivory
        Me.Sasd.ConsentiZero = True
        Me.Sasd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sasd.Location = New System.Drawing.Point(200, 33)
        Me.Sasd.MantieniColore = False
        Me.Sasd.Multiline = True
        Me.Sasd.Name = "Sasd"
        Me.Sasd.NumeroCifreDecimali = 2
        Me.Sasd.ReadOnly = True
        Me.Sasd.SempreDecimali = False
        Me.Sasd.Size = New System.Drawing.Size(64, 22)
        Me.Sasd.TabIndex = 111
        Me.Sasd.Text = "0.00"
        Me.Sasd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sasd.Valore = 0.0R
        Me.Sasd.ValoreMassimo = 1000.0R
        Me.Sasd.ValoreMinimo = 0.0R
        '
        'Sa
        '
        Me.Sa.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Sa.ColoreFocus = System.Drawing.Color.Ivory
        Me.Sa.ConsentiZero = True
        Me.Sa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sa.Location = New System.Drawing.Point(130, 60)
        Me.Sa.MantieniColore = False
        Me.Sa.Multiline = True
        Me.Sa.Name = "Sa"
        Me.Sa.NumeroCifreDecimali = 2
        Me.Sa.ReadOnly = True
        Me.Sa.SempreDecimali = False
        Me.Sa.Size = New System.Drawing.Size(64, 22)
        Me.Sa.TabIndex = 106
        Me.Sa.Text = "0.00"
        Me.Sa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sa.Valore = 0.0R
        Me.Sa.ValoreMassimo = 1000.0R
        Me.Sa.ValoreMinimo = 0.0R
        '
        'Tasd
        '
        Me.Tasd.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Tasd.ColoreFocus = System.Drawing.Color.Ivory
        Me.Tasd.ConsentiZero = True
        Me.Tasd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tasd.Location = New System.Drawing.Point(130, 33)
        Me.Tasd.MantieniColore = False
        Me.Tasd.Multiline = True
        Me.Tasd.Name = "Tasd"
        Me.Tasd.NumeroCifreDecimali = 2
        Me.Tasd.ReadOnly = True
        Me.Tasd.SempreDecimali = False
        Me.Tasd.Size = New System.Drawing.Size(64, 22)
        Me.Tasd.TabIndex = 104
        Me.Tasd.Text = "0.00"
        Me.Tasd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tasd.Valore = 0.0R
        Me.Tasd.ValoreMassimo = 1000.0R
        Me.Tasd.ValoreMinimo = 0.0R
        '
        'lblR01
        '
        Me.lblR01.BackColor = System.Drawing.Color.Transparent
        Me.lblR01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR01.Location = New System.Drawing.Point(12, 33)
        Me.lblR01.Name = "lblR01"
        Me.lblR01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR01.Size = New System.Drawing.Size(105, 22)
        Me.lblR01.TabIndex = 102
        Me.lblR01.Text = "Taglio [kPa]"
        Me.lblR01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblR05
        '
        Me.lblR05.BackColor = System.Drawing.Color.Transparent
        Me.lblR05.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR05.Location = New System.Drawing.Point(12, 60)
        Me.lblR05.Name = "lblR05"
        Me.lblR05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR05.Size = New System.Drawing.Size(105, 22)
        Me.lblR05.TabIndex = 101
        Me.lblR05.Text = "Compr. [kPa]"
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
        Me.lblSigma2.Text = "σ"
        Me.lblSigma2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTau2
        '
        Me.lblTau2.BackColor = System.Drawing.Color.Transparent
        Me.lblTau2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTau2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTau2.ForeColor = System.Drawing.Color.Blue
        Me.lblTau2.Location = New System.Drawing.Point(200, 8)
        Me.lblTau2.Name = "lblTau2"
        Me.lblTau2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTau2.Size = New System.Drawing.Size(64, 22)
        Me.lblTau2.TabIndex = 99
        Me.lblTau2.Text = "τ"
        Me.lblTau2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 50000
        Me.ToolTip1.InitialDelay = 20
        Me.ToolTip1.ReshowDelay = 100
        '
        'cmdAzione1
        '
        Me.cmdAzione1.BackColor = System.Drawing.Color.MistyRose
        Me.cmdAzione1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdAzione1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAzione1.Image = My.Resources.Resources.CALC
        Me.cmdAzione1.Location = New System.Drawing.Point(5, 0)
        Me.cmdAzione1.Name = "cmdAzione1"
        Me.cmdAzione1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAzione1.Size = New System.Drawing.Size(60, 40)
        Me.cmdAzione1.TabIndex = 131
        Me.ToolTip1.SetToolTip(Me.cmdAzione1, "Calcola")
        Me.cmdAzione1.UseVisualStyleBackColor = False
        '
        'cmdAzione3
        '
        Me.cmdAzione3.BackColor = System.Drawing.Color.LightGreen
        Me.cmdAzione3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdAzione3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAzione3.Image = My.Resources.Resources.WAYOUT
        Me.cmdAzione3.Location = New System.Drawing.Point(230, 0)
        Me.cmdAzione3.Name = "cmdAzione3"
        Me.cmdAzione3.Size = New System.Drawing.Size(60, 40)
        Me.cmdAzione3.TabIndex = 135
        Me.ToolTip1.SetToolTip(Me.cmdAzione3, "Esci")
        Me.cmdAzione3.UseVisualStyleBackColor = False
        '
        'cmdAzione2
        '
        Me.cmdAzione2.BackColor = System.Drawing.Color.White
        Me.cmdAzione2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdAzione2.Image = CType(resources.GetObject("cmdAzione2.Image"), System.Drawing.Image)
        Me.cmdAzione2.Location = New System.Drawing.Point(155, 0)
        Me.cmdAzione2.Name = "cmdAzione2"
        Me.cmdAzione2.Size = New System.Drawing.Size(60, 40)
        Me.cmdAzione2.TabIndex = 141
        Me.ToolTip1.SetToolTip(Me.cmdAzione2, "Guida in linea")
        Me.cmdAzione2.UseVisualStyleBackColor = False
        '
        'gbTentativo1
        '
        Me.gbTentativo1.BackColor = System.Drawing.Color.Ivory
        Me.gbTentativo1.Controls.Add(Me.GroupBox1)
        Me.gbTentativo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTentativo1.ForeColor = System.Drawing.Color.Crimson
        Me.gbTentativo1.Location = New System.Drawing.Point(10, 4)
        Me.gbTentativo1.Margin = New System.Windows.Forms.Padding(0)
        Me.gbTentativo1.Name = "gbTentativo1"
        Me.gbTentativo1.Padding = New System.Windows.Forms.Padding(0)
        Me.gbTentativo1.Size = New System.Drawing.Size(275, 95)
        Me.gbTentativo1.TabIndex = 136
        Me.gbTentativo1.TabStop = False
        Me.gbTentativo1.Text = "Muratura non interessata dall'evento sismico"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblR09a)
        Me.GroupBox1.Controls.Add(Me.lblR08a)
        Me.GroupBox1.Controls.Add(Me.sR6c)
        Me.GroupBox1.Controls.Add(Me.sR5c)
        Me.GroupBox1.Controls.Add(Me.lblR09)
        Me.GroupBox1.Controls.Add(Me.lblR08)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox1.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(249, 69)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resistenza a compressione"
        '
        'lblR09a
        '
        Me.lblR09a.BackColor = System.Drawing.Color.Transparent
        Me.lblR09a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR09a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR09a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR09a.Location = New System.Drawing.Point(160, 40)
        Me.lblR09a.Name = "lblR09a"
        Me.lblR09a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR09a.Size = New System.Drawing.Size(50, 22)
        Me.lblR09a.TabIndex = 109
        Me.lblR09a.Text = "f'm [kPa]"
        Me.lblR09a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR08a
        '
        Me.lblR08a.BackColor = System.Drawing.Color.Transparent
        Me.lblR08a.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR08a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR08a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR08a.Location = New System.Drawing.Point(160, 17)
        Me.lblR08a.Name = "lblR08a"
        Me.lblR08a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR08a.Size = New System.Drawing.Size(50, 22)
        Me.lblR08a.TabIndex = 108
        Me.lblR08a.Text = "σ0 [kPa]"
        Me.lblR08a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sR6c
        '
        Me.sR6c.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.sR6c.ColoreFocus = System.Drawing.Color.Ivory
        Me.sR6c.ConsentiZero = True
        Me.sR6c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sR6c.Location = New System.Drawing.Point(90, 40)
        Me.sR6c.MantieniColore = False
        Me.sR6c.Multiline = True
        Me.sR6c.Name = "sR6c"
        Me.sR6c.NumeroCifreDecimali = 2
        Me.sR6c.ReadOnly = True
        Me.sR6c.SempreDecimali = False
        Me.sR6c.Size = New System.Drawing.Size(64, 22)
        Me.sR6c.TabIndex = 107
        Me.sR6c.Text = "0.00"
        Me.sR6c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sR6c.Valore = 0.0R
        Me.sR6c.ValoreMassimo = 1000.0R
        Me.sR6c.ValoreMinimo = 0.0R
        '
        'sR5c
        '
        Me.sR5c.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.sR5c.ColoreFocus = System.Drawing.Color.Ivory
        Me.sR5c.ConsentiZero = True
        Me.sR5c.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sR5c.Location = New System.Drawing.Point(90, 15)
        Me.sR5c.MantieniColore = False
        Me.sR5c.Multiline = True
        Me.sR5c.Name = "sR5c"
        Me.sR5c.NumeroCifreDecimali = 2
        Me.sR5c.ReadOnly = True
        Me.sR5c.SempreDecimali = False
        Me.sR5c.Size = New System.Drawing.Size(64, 22)
        Me.sR5c.TabIndex = 105
        Me.sR5c.Text = "0.00"
        Me.sR5c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sR5c.Valore = 0.0R
        Me.sR5c.ValoreMassimo = 1000.0R
        Me.sR5c.ValoreMinimo = 0.0R
        '
        'lblR09
        '
        Me.lblR09.BackColor = System.Drawing.Color.Transparent
        Me.lblR09.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR09.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR09.Location = New System.Drawing.Point(6, 40)
        Me.lblR09.Name = "lblR09"
        Me.lblR09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR09.Size = New System.Drawing.Size(80, 22)
        Me.lblR09.TabIndex = 104
        Me.lblR09.Text = "fm med [kPa]"
        Me.lblR09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblR08
        '
        Me.lblR08.BackColor = System.Drawing.Color.Transparent
        Me.lblR08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblR08.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR08.Location = New System.Drawing.Point(6, 15)
        Me.lblR08.Name = "lblR08"
        Me.lblR08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR08.Size = New System.Drawing.Size(80, 22)
        Me.lblR08.TabIndex = 103
        Me.lblR08.Text = "fk [kPa]"
        Me.lblR08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.cmdSTAMPA)
        Me.Panel6.Controls.Add(Me.cmdAzione1)
        Me.Panel6.Controls.Add(Me.cmdAzione3)
        Me.Panel6.Controls.Add(Me.cmdAzione2)
        Me.Panel6.Location = New System.Drawing.Point(721, 500)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(295, 40)
        Me.Panel6.TabIndex = 138
        '
        'cmdSTAMPA
        '
        Me.cmdSTAMPA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.cmdSTAMPA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdSTAMPA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSTAMPA.Image = My.Resources.Resources.Printer
        Me.cmdSTAMPA.Location = New System.Drawing.Point(80, 0)
        Me.cmdSTAMPA.Name = "cmdSTAMPA"
        Me.cmdSTAMPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSTAMPA.Size = New System.Drawing.Size(60, 40)
        Me.cmdSTAMPA.TabIndex = 139
        Me.cmdSTAMPA.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.gbTentativo1)
        Me.Panel5.Controls.Add(Me.gbTensioni)
        Me.Panel5.Location = New System.Drawing.Point(720, 10)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(295, 260)
        Me.Panel5.TabIndex = 139
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.gbZonaSismica)
        Me.Panel4.Controls.Add(Me.gbCarichi)
        Me.Panel4.Controls.Add(Me.gbGeometria)
        Me.Panel4.Controls.Add(Me.gbMateriali)
        Me.Panel4.Location = New System.Drawing.Point(5, 65)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(710, 270)
        Me.Panel4.TabIndex = 140
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.gbTipo)
        Me.Panel3.Location = New System.Drawing.Point(5, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(710, 50)
        Me.Panel3.TabIndex = 142
        '
        'pbLavagnaSchema
        '
        Me.pbLavagnaSchema.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pbLavagnaSchema.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLavagnaSchema.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbLavagnaSchema.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pbLavagnaSchema.Location = New System.Drawing.Point(5, 340)
        Me.pbLavagnaSchema.Name = "pbLavagnaSchema"
        Me.pbLavagnaSchema.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pbLavagnaSchema.Size = New System.Drawing.Size(200, 200)
        Me.pbLavagnaSchema.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbLavagnaSchema.TabIndex = 133
        Me.pbLavagnaSchema.TabStop = False
        '
        'pbLavagnaSezione
        '
        Me.pbLavagnaSezione.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pbLavagnaSezione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLavagnaSezione.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbLavagnaSezione.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pbLavagnaSezione.Location = New System.Drawing.Point(210, 340)
        Me.pbLavagnaSezione.Name = "pbLavagnaSezione"
        Me.pbLavagnaSezione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pbLavagnaSezione.Size = New System.Drawing.Size(505, 200)
        Me.pbLavagnaSezione.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbLavagnaSezione.TabIndex = 143
        Me.pbLavagnaSezione.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(720, 274)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(295, 210)
        Me.Label9.TabIndex = 144
        Me.Label9.Text = "III ZONA SISMICA   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Elevato Rischio Sis" & _
    "mico" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "γ = 2,5 %g - giugno 1908 - marzo 1933" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "II ZONA SISMICA  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alto Rischio Sismico" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "γ = 3,5 %g - dal 1980 (Irpinia)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I ZONA SISMICA  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medio Rischio Sismico" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "γ= 5 %g - aprile 1915 -  aprile 1984 (Potenza - Salerno)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ELST_3_test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1022, 578)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.pbLavagnaSezione)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.pbLavagnaSchema)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_3_test"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ELSTV.vb18 - Archi ad uno o piu' ordini di piedritti a laterizio - Verifiche " & _
    "soddisfatte per azioni concentrate"
        Me.gbMateriali.ResumeLayout(False)
        Me.gbMateriali.PerformLayout()
        Me.gbTipo.ResumeLayout(False)
        Me.gbZonaSismica.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.gbCarichi.ResumeLayout(False)
        Me.gbCarichi.PerformLayout()
        Me.gbGeometria.ResumeLayout(False)
        Me.gbGeometria.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbTensioni.ResumeLayout(False)
        Me.gbTensioni.PerformLayout()
        Me.gbTentativo1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.pbLavagnaSchema, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLavagnaSezione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
