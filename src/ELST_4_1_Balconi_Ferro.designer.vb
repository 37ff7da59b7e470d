Partial Class ELST_4_1_Balconi_Ferro
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELST_4_1_Balconi_Ferro))
        Me.STAMPARE = New System.Windows.Forms.Button
        Me.UscirButton = New System.Windows.Forms.Button
        Me.CALCOLARE = New System.Windows.Forms.Button
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.InfoRichTextBox = New System.Windows.Forms.RichTextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.fraMATERIALI = New System.Windows.Forms.GroupBox
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox
        Me.lblFR_02_2 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.fraPUTRELLA = New System.Windows.Forms.GroupBox
        Me.BoxPutrella = New BoxN.BoxN
        Me.Label24 = New System.Windows.Forms.Label
        Me.cboPutrella = New System.Windows.Forms.ComboBox
        Me.lblFR_02_1 = New System.Windows.Forms.Label
        Me.fraGEOMETRIA = New System.Windows.Forms.GroupBox
        Me.BoxGeometria = New BoxN.BoxN
        Me.Label20 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.BoxCoeffSicurezza = New BoxN.BoxN
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnScelta03 = New System.Windows.Forms.Button
        Me.Box03 = New BoxN.BoxN
        Me.Label03 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Box02 = New BoxN.BoxN
        Me.Label02 = New System.Windows.Forms.Label
        Me.gb_tp3_CarichiCampate_1 = New System.Windows.Forms.GroupBox
        Me.btnScelta04 = New System.Windows.Forms.Button
        Me.Box07 = New BoxN.BoxN
        Me.Box06 = New BoxN.BoxN
        Me.Box05 = New BoxN.BoxN
        Me.Box04 = New BoxN.BoxN
        Me.Label07 = New System.Windows.Forms.Label
        Me.Label05 = New System.Windows.Forms.Label
        Me.btnScelta05 = New System.Windows.Forms.Button
        Me.Label06 = New System.Windows.Forms.Label
        Me.btnScelta06 = New System.Windows.Forms.Button
        Me.Label04 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label01 = New System.Windows.Forms.Label
        Me.Box01 = New BoxN.BoxN
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Box12 = New BoxN.BoxN
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnOpzione1 = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Box1 = New BoxN.BoxN
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOpzione2 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.BoxCoeffA3 = New BoxN.BoxN
        Me.BoxCoeffA2 = New BoxN.BoxN
        Me.BoxCoeffA1 = New BoxN.BoxN
        Me.Label18 = New System.Windows.Forms.Label
        Me.Box18 = New BoxN.BoxN
        Me.Label21 = New System.Windows.Forms.Label
        Me.gb_Carichitrasversali = New System.Windows.Forms.GroupBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.BoxCoeffB3 = New BoxN.BoxN
        Me.BoxCoeffB2 = New BoxN.BoxN
        Me.BoxCoeffB1 = New BoxN.BoxN
        Me.BoxCE2 = New BoxN.BoxN
        Me.BoxCE1 = New BoxN.BoxN
        Me.sCE2 = New System.Windows.Forms.Label
        Me.sCE1 = New System.Windows.Forms.Label
        Me.btnSceltaCE = New System.Windows.Forms.Button
        Me.gb_tp3_CarichiCampate_2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.BoxCoeffC3 = New BoxN.BoxN
        Me.BoxCoeffC2 = New BoxN.BoxN
        Me.BoxCoeffC1 = New BoxN.BoxN
        Me.Label6 = New System.Windows.Forms.Label
        Me.Box6 = New BoxN.BoxN
        Me.Box10 = New BoxN.BoxN
        Me.btnScelta10 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Lb_VA_D2 = New System.Windows.Forms.Label
        Me.Lb_VA_D1 = New System.Windows.Forms.Label
        Me.SecondResultLabel = New System.Windows.Forms.Label
        Me.FirstResultLabel = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.BoxAmmessoD2 = New BoxN.BoxN
        Me.BoxAmmessoD1 = New BoxN.BoxN
        Me.LabelNota1 = New System.Windows.Forms.Label
        Me.FirstCaptionLabel = New System.Windows.Forms.Label
        Me.BoxCalcolatoD1 = New BoxN.BoxN
        Me.BoxCalcolatoD2 = New BoxN.BoxN
        Me.SecondCaptionLabel = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblCALCOLATI = New System.Windows.Forms.Label
        Me.LabelNota2 = New System.Windows.Forms.Label
        Me.sR2 = New System.Windows.Forms.Label
        Me.BoxCalcolato1 = New BoxN.BoxN
        Me.sR1 = New System.Windows.Forms.Label
        Me.BoxAmmesso2 = New BoxN.BoxN
        Me.lblVALORIAMMESSI = New System.Windows.Forms.Label
        Me.BoxCalcolato2 = New BoxN.BoxN
        Me.BoxAmmesso1 = New BoxN.BoxN
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.fraMATERIALI.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.fraPUTRELLA.SuspendLayout()
        Me.fraGEOMETRIA.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gb_tp3_CarichiCampate_1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.gb_Carichitrasversali.SuspendLayout()
        Me.gb_tp3_CarichiCampate_2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'STAMPARE
        '
        Me.STAMPARE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.STAMPARE.BackColor = System.Drawing.Color.LemonChiffon
        Me.STAMPARE.Cursor = System.Windows.Forms.Cursors.Default
        Me.STAMPARE.Font = New System.Drawing.Font(StringTable.StringTable.GetString(223256), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAMPARE.Image = Global.GARBETIA.My.Resources.Resources.Printer
        Me.STAMPARE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.STAMPARE.Location = New System.Drawing.Point(178, 400)
        Me.STAMPARE.Name = StringTable.StringTable.GetString(223270)
        Me.STAMPARE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.STAMPARE.Size = New System.Drawing.Size(130, 40)
        Me.STAMPARE.TabIndex = 143
        Me.STAMPARE.Text = StringTable.StringTable.GetString(223290)
        Me.STAMPARE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.STAMPARE.UseVisualStyleBackColor = False
        '
        'UscirButton
        '
        Me.UscirButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.UscirButton.BackColor = System.Drawing.Color.LightGreen
        Me.UscirButton.Font = New System.Drawing.Font(StringTable.StringTable.GetString(223306), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UscirButton.Image = Global.GARBETIA.My.Resources.Resources.WAYOUT
        Me.UscirButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UscirButton.Location = New System.Drawing.Point(339, 400)
        Me.UscirButton.Name = StringTable.StringTable.GetString(223320)
        Me.UscirButton.Size = New System.Drawing.Size(130, 40)
        Me.UscirButton.TabIndex = 142
        Me.UscirButton.Text = StringTable.StringTable.GetString(223336)
        Me.UscirButton.UseVisualStyleBackColor = False
        '
        'CALCOLARE
        '
        Me.CALCOLARE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CALCOLARE.BackColor = System.Drawing.Color.LemonChiffon
        Me.CALCOLARE.Cursor = System.Windows.Forms.Cursors.Default
        Me.CALCOLARE.Font = New System.Drawing.Font(StringTable.StringTable.GetString(223364), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CALCOLARE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CALCOLARE.Image = Global.GARBETIA.My.Resources.Resources.CALC
        Me.CALCOLARE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CALCOLARE.Location = New System.Drawing.Point(18, 400)
        Me.CALCOLARE.Name = StringTable.StringTable.GetString(223378)
        Me.CALCOLARE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CALCOLARE.Size = New System.Drawing.Size(130, 40)
        Me.CALCOLARE.TabIndex = 141
        Me.CALCOLARE.Text = StringTable.StringTable.GetString(223400)
        Me.CALCOLARE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CALCOLARE.UseVisualStyleBackColor = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(223418), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(18, 12)
        Me.TabControl2.Name = StringTable.StringTable.GetString(223462)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(451, 373)
        Me.TabControl2.TabIndex = 144
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = Global.GARBETIA.My.Resources.Resources.quadretti
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.InfoRichTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = StringTable.StringTable.GetString(223506)
        Me.TabPage3.Size = New System.Drawing.Size(443, 347)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = StringTable.StringTable.GetString(223526)
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject(StringTable.StringTable.GetString(223550)), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(44, 212)
        Me.PictureBox1.Name = StringTable.StringTable.GetString(223588)
        Me.PictureBox1.Size = New System.Drawing.Size(355, 121)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'InfoRichTextBox
        '
        Me.InfoRichTextBox.BackColor = System.Drawing.Color.Ivory
        Me.InfoRichTextBox.Location = New System.Drawing.Point(12, 13)
        Me.InfoRichTextBox.Name = StringTable.StringTable.GetString(223614)
        Me.InfoRichTextBox.Size = New System.Drawing.Size(429, 193)
        Me.InfoRichTextBox.TabIndex = 0
        Me.InfoRichTextBox.Text = ""
        '
        'TabPage8
        '
        Me.TabPage8.BackgroundImage = Global.GARBETIA.My.Resources.Resources.quadretti
        Me.TabPage8.Controls.Add(Me.fraMATERIALI)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = StringTable.StringTable.GetString(223652)
        Me.TabPage8.Size = New System.Drawing.Size(443, 347)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = StringTable.StringTable.GetString(223672)
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'fraMATERIALI
        '
        Me.fraMATERIALI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraMATERIALI.Controls.Add(Me.cboTipoDiFerro)
        Me.fraMATERIALI.Controls.Add(Me.lblFR_02_2)
        Me.fraMATERIALI.Font = New System.Drawing.Font(StringTable.StringTable.GetString(223694), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMATERIALI.ForeColor = System.Drawing.Color.Blue
        Me.fraMATERIALI.Location = New System.Drawing.Point(101, 148)
        Me.fraMATERIALI.Name = StringTable.StringTable.GetString(223708)
        Me.fraMATERIALI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMATERIALI.Size = New System.Drawing.Size(240, 50)
        Me.fraMATERIALI.TabIndex = 4
        Me.fraMATERIALI.TabStop = False
        Me.fraMATERIALI.Text = StringTable.StringTable.GetString(223736)
        '
        'cboTipoDiFerro
        '
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Font = New System.Drawing.Font(StringTable.StringTable.GetString(223760), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {StringTable.StringTable.GetString(223776), StringTable.StringTable.GetString(223792), StringTable.StringTable.GetString(223808)})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(127, 17)
        Me.cboTipoDiFerro.Name = StringTable.StringTable.GetString(223824)
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(94, 24)
        Me.cboTipoDiFerro.TabIndex = 4
        '
        'lblFR_02_2
        '
        Me.lblFR_02_2.BackColor = System.Drawing.Color.Transparent
        Me.lblFR_02_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFR_02_2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(223856), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFR_02_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFR_02_2.Location = New System.Drawing.Point(47, 17)
        Me.lblFR_02_2.Name = StringTable.StringTable.GetString(223870)
        Me.lblFR_02_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFR_02_2.Size = New System.Drawing.Size(74, 24)
        Me.lblFR_02_2.TabIndex = 1
        Me.lblFR_02_2.Text = StringTable.StringTable.GetString(223894)
        Me.lblFR_02_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = Global.GARBETIA.My.Resources.Resources.quadretti
        Me.TabPage4.Controls.Add(Me.fraPUTRELLA)
        Me.TabPage4.Controls.Add(Me.fraGEOMETRIA)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = StringTable.StringTable.GetString(223912)
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(443, 347)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = StringTable.StringTable.GetString(223932)
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'fraPUTRELLA
        '
        Me.fraPUTRELLA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraPUTRELLA.Controls.Add(Me.BoxPutrella)
        Me.fraPUTRELLA.Controls.Add(Me.Label24)
        Me.fraPUTRELLA.Controls.Add(Me.cboPutrella)
        Me.fraPUTRELLA.Controls.Add(Me.lblFR_02_1)
        Me.fraPUTRELLA.ForeColor = System.Drawing.Color.Blue
        Me.fraPUTRELLA.Location = New System.Drawing.Point(57, 167)
        Me.fraPUTRELLA.Name = StringTable.StringTable.GetString(223954)
        Me.fraPUTRELLA.Size = New System.Drawing.Size(328, 83)
        Me.fraPUTRELLA.TabIndex = 5
        Me.fraPUTRELLA.TabStop = False
        Me.fraPUTRELLA.Text = StringTable.StringTable.GetString(223994)
        '
        'BoxPutrella
        '
        Me.BoxPutrella.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxPutrella.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxPutrella.ConsentiZero = True
        Me.BoxPutrella.Font = New System.Drawing.Font(StringTable.StringTable.GetString(224078), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxPutrella.Location = New System.Drawing.Point(201, 55)
        Me.BoxPutrella.MantieniColore = False
        Me.BoxPutrella.Multiline = True
        Me.BoxPutrella.Name = StringTable.StringTable.GetString(224094)
        Me.BoxPutrella.NumeroCifreDecimali = 2
        Me.BoxPutrella.SempreDecimali = False
        Me.BoxPutrella.Size = New System.Drawing.Size(60, 22)
        Me.BoxPutrella.TabIndex = 11
        Me.BoxPutrella.Text = StringTable.StringTable.GetString(224134)
        Me.BoxPutrella.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxPutrella.Tronca = True
        Me.BoxPutrella.Valore = 0
        Me.BoxPutrella.ValoreMassimo = 3
        Me.BoxPutrella.ValoreMinimo = 0
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font(StringTable.StringTable.GetString(224146), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(40, 53)
        Me.Label24.Name = StringTable.StringTable.GetString(224160)
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(155, 22)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = StringTable.StringTable.GetString(224178)
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboPutrella
        '
        Me.cboPutrella.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboPutrella.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPutrella.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPutrella.Font = New System.Drawing.Font(StringTable.StringTable.GetString(224240), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPutrella.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPutrella.Items.AddRange(New Object() {StringTable.StringTable.GetString(224256), StringTable.StringTable.GetString(224272), StringTable.StringTable.GetString(224290), StringTable.StringTable.GetString(224308), StringTable.StringTable.GetString(224326), StringTable.StringTable.GetString(224344), StringTable.StringTable.GetString(224362), StringTable.StringTable.GetString(224380), StringTable.StringTable.GetString(224398), StringTable.StringTable.GetString(224416), StringTable.StringTable.GetString(224434), StringTable.StringTable.GetString(224452), StringTable.StringTable.GetString(224470), StringTable.StringTable.GetString(224488), StringTable.StringTable.GetString(224506), StringTable.StringTable.GetString(224524), StringTable.StringTable.GetString(224542), StringTable.StringTable.GetString(224560), StringTable.StringTable.GetString(224578), StringTable.StringTable.GetString(224596), StringTable.StringTable.GetString(224612), StringTable.StringTable.GetString(224630), StringTable.StringTable.GetString(224648), StringTable.StringTable.GetString(224666), StringTable.StringTable.GetString(224684), StringTable.StringTable.GetString(224702), StringTable.StringTable.GetString(224720), StringTable.StringTable.GetString(224738), StringTable.StringTable.GetString(224756), StringTable.StringTable.GetString(224774), StringTable.StringTable.GetString(224792), StringTable.StringTable.GetString(224810), StringTable.StringTable.GetString(224828), StringTable.StringTable.GetString(224846), StringTable.StringTable.GetString(224864), StringTable.StringTable.GetString(224882), StringTable.StringTable.GetString(224900)})
        Me.cboPutrella.Location = New System.Drawing.Point(201, 29)
        Me.cboPutrella.Name = StringTable.StringTable.GetString(224918)
        Me.cboPutrella.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPutrella.Size = New System.Drawing.Size(94, 24)
        Me.cboPutrella.TabIndex = 5
        '
        'lblFR_02_1
        '
        Me.lblFR_02_1.BackColor = System.Drawing.Color.Transparent
        Me.lblFR_02_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFR_02_1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(224944), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFR_02_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFR_02_1.Location = New System.Drawing.Point(51, 29)
        Me.lblFR_02_1.Name = StringTable.StringTable.GetString(224958)
        Me.lblFR_02_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFR_02_1.Size = New System.Drawing.Size(144, 24)
        Me.lblFR_02_1.TabIndex = 4
        Me.lblFR_02_1.Text = StringTable.StringTable.GetString(224982)
        Me.lblFR_02_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraGEOMETRIA
        '
        Me.fraGEOMETRIA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraGEOMETRIA.Controls.Add(Me.BoxGeometria)
        Me.fraGEOMETRIA.Controls.Add(Me.Label20)
        Me.fraGEOMETRIA.Font = New System.Drawing.Font(StringTable.StringTable.GetString(225026), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGEOMETRIA.ForeColor = System.Drawing.Color.Blue
        Me.fraGEOMETRIA.Location = New System.Drawing.Point(57, 97)
        Me.fraGEOMETRIA.Name = StringTable.StringTable.GetString(225040)
        Me.fraGEOMETRIA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGEOMETRIA.Size = New System.Drawing.Size(328, 55)
        Me.fraGEOMETRIA.TabIndex = 4
        Me.fraGEOMETRIA.TabStop = False
        Me.fraGEOMETRIA.Text = StringTable.StringTable.GetString(225068)
        '
        'BoxGeometria
        '
        Me.BoxGeometria.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxGeometria.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxGeometria.ConsentiZero = True
        Me.BoxGeometria.Font = New System.Drawing.Font(StringTable.StringTable.GetString(225138), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxGeometria.Location = New System.Drawing.Point(201, 21)
        Me.BoxGeometria.MantieniColore = False
        Me.BoxGeometria.Multiline = True
        Me.BoxGeometria.Name = StringTable.StringTable.GetString(225154)
        Me.BoxGeometria.NumeroCifreDecimali = 2
        Me.BoxGeometria.SempreDecimali = False
        Me.BoxGeometria.Size = New System.Drawing.Size(60, 22)
        Me.BoxGeometria.TabIndex = 10
        Me.BoxGeometria.Text = StringTable.StringTable.GetString(225166)
        Me.BoxGeometria.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxGeometria.Tronca = True
        Me.BoxGeometria.Valore = 0
        Me.BoxGeometria.ValoreMassimo = 20
        Me.BoxGeometria.ValoreMinimo = 0
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font(StringTable.StringTable.GetString(225178), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(72, 20)
        Me.Label20.Name = StringTable.StringTable.GetString(225192)
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(123, 22)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = StringTable.StringTable.GetString(225210)
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = Global.GARBETIA.My.Resources.Resources.quadretti
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TabControl1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = StringTable.StringTable.GetString(225240)
        Me.TabPage1.Size = New System.Drawing.Size(443, 347)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = StringTable.StringTable.GetString(225260)
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Aquamarine
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label4.Font = New System.Drawing.Font(StringTable.StringTable.GetString(225278), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 331)
        Me.Label4.Name = StringTable.StringTable.GetString(225294)
        Me.Label4.Size = New System.Drawing.Size(443, 16)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = StringTable.StringTable.GetString(225310)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(10, 5)
        Me.TabControl1.Name = StringTable.StringTable.GetString(225456)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(422, 323)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = StringTable.StringTable.GetString(225496)
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(414, 297)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = StringTable.StringTable.GetString(225536)
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Gainsboro
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label17.Font = New System.Drawing.Font(StringTable.StringTable.GetString(225562), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 282)
        Me.Label17.Name = StringTable.StringTable.GetString(225576)
        Me.Label17.Size = New System.Drawing.Size(408, 12)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = StringTable.StringTable.GetString(225594)
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Controls.Add(Me.BoxCoeffSicurezza)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.GroupBox2)
        Me.GroupBox8.Controls.Add(Me.GroupBox3)
        Me.GroupBox8.Controls.Add(Me.gb_tp3_CarichiCampate_1)
        Me.GroupBox8.Font = New System.Drawing.Font(StringTable.StringTable.GetString(225710), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Red
        Me.GroupBox8.Location = New System.Drawing.Point(12, 50)
        Me.GroupBox8.Name = StringTable.StringTable.GetString(225724)
        Me.GroupBox8.Size = New System.Drawing.Size(390, 215)
        Me.GroupBox8.TabIndex = 24
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = StringTable.StringTable.GetString(225768)
        '
        'BoxCoeffSicurezza
        '
        Me.BoxCoeffSicurezza.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffSicurezza.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffSicurezza.ConsentiZero = True
        Me.BoxCoeffSicurezza.Font = New System.Drawing.Font(StringTable.StringTable.GetString(225798), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffSicurezza.Location = New System.Drawing.Point(308, 118)
        Me.BoxCoeffSicurezza.MantieniColore = False
        Me.BoxCoeffSicurezza.Multiline = True
        Me.BoxCoeffSicurezza.Name = StringTable.StringTable.GetString(225814)
        Me.BoxCoeffSicurezza.NumeroCifreDecimali = 2
        Me.BoxCoeffSicurezza.SempreDecimali = False
        Me.BoxCoeffSicurezza.Size = New System.Drawing.Size(76, 18)
        Me.BoxCoeffSicurezza.TabIndex = 143
        Me.BoxCoeffSicurezza.Text = StringTable.StringTable.GetString(225830)
        Me.BoxCoeffSicurezza.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffSicurezza.Tronca = True
        Me.BoxCoeffSicurezza.Valore = 1.5
        Me.BoxCoeffSicurezza.ValoreMassimo = 1.5
        Me.BoxCoeffSicurezza.ValoreMinimo = 1.3
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font(StringTable.StringTable.GetString(225842), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(305, 74)
        Me.Label7.Name = StringTable.StringTable.GetString(225856)
        Me.Label7.Size = New System.Drawing.Size(79, 47)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = StringTable.StringTable.GetString(225872)
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.btnScelta03)
        Me.GroupBox2.Controls.Add(Me.Box03)
        Me.GroupBox2.Controls.Add(Me.Label03)
        Me.GroupBox2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(225918), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox2.Location = New System.Drawing.Point(10, 60)
        Me.GroupBox2.Name = StringTable.StringTable.GetString(225932)
        Me.GroupBox2.Size = New System.Drawing.Size(289, 40)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringTable.StringTable.GetString(225976)
        '
        'btnScelta03
        '
        Me.btnScelta03.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnScelta03.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226042), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScelta03.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnScelta03.Image = CType(resources.GetObject(StringTable.StringTable.GetString(226056)), System.Drawing.Image)
        Me.btnScelta03.Location = New System.Drawing.Point(254, 17)
        Me.btnScelta03.Name = StringTable.StringTable.GetString(226094)
        Me.btnScelta03.Size = New System.Drawing.Size(24, 18)
        Me.btnScelta03.TabIndex = 145
        Me.btnScelta03.UseVisualStyleBackColor = False
        '
        'Box03
        '
        Me.Box03.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Box03.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box03.ConsentiZero = True
        Me.Box03.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226120), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box03.Location = New System.Drawing.Point(188, 17)
        Me.Box03.MantieniColore = False
        Me.Box03.Multiline = True
        Me.Box03.Name = StringTable.StringTable.GetString(226136)
        Me.Box03.NumeroCifreDecimali = 2
        Me.Box03.ReadOnly = True
        Me.Box03.SempreDecimali = True
        Me.Box03.Size = New System.Drawing.Size(60, 18)
        Me.Box03.TabIndex = 143
        Me.Box03.Text = StringTable.StringTable.GetString(226148)
        Me.Box03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box03.Tronca = True
        Me.Box03.Valore = 0
        Me.Box03.ValoreMassimo = 1000
        Me.Box03.ValoreMinimo = 0
        '
        'Label03
        '
        Me.Label03.BackColor = System.Drawing.Color.Transparent
        Me.Label03.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label03.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226160), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label03.Location = New System.Drawing.Point(10, 17)
        Me.Label03.Name = StringTable.StringTable.GetString(226174)
        Me.Label03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label03.Size = New System.Drawing.Size(175, 18)
        Me.Label03.TabIndex = 141
        Me.Label03.Text = StringTable.StringTable.GetString(226192)
        Me.Label03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.Box02)
        Me.GroupBox3.Controls.Add(Me.Label02)
        Me.GroupBox3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226262), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox3.Location = New System.Drawing.Point(10, 15)
        Me.GroupBox3.Name = StringTable.StringTable.GetString(226276)
        Me.GroupBox3.Size = New System.Drawing.Size(289, 40)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringTable.StringTable.GetString(226328)
        '
        'Box02
        '
        Me.Box02.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Box02.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box02.ConsentiZero = True
        Me.Box02.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226418), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box02.Location = New System.Drawing.Point(188, 17)
        Me.Box02.MantieniColore = False
        Me.Box02.Multiline = True
        Me.Box02.Name = StringTable.StringTable.GetString(226434)
        Me.Box02.NumeroCifreDecimali = 2
        Me.Box02.SempreDecimali = False
        Me.Box02.Size = New System.Drawing.Size(60, 18)
        Me.Box02.TabIndex = 147
        Me.Box02.Text = StringTable.StringTable.GetString(226446)
        Me.Box02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box02.Tronca = True
        Me.Box02.Valore = 0
        Me.Box02.ValoreMassimo = 1000
        Me.Box02.ValoreMinimo = 0
        '
        'Label02
        '
        Me.Label02.BackColor = System.Drawing.Color.Transparent
        Me.Label02.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label02.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226458), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label02.Location = New System.Drawing.Point(10, 17)
        Me.Label02.Name = StringTable.StringTable.GetString(226472)
        Me.Label02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label02.Size = New System.Drawing.Size(175, 18)
        Me.Label02.TabIndex = 146
        Me.Label02.Text = StringTable.StringTable.GetString(226490)
        Me.Label02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gb_tp3_CarichiCampate_1
        '
        Me.gb_tp3_CarichiCampate_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.btnScelta04)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.Box07)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.Box06)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.Box05)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.Box04)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.Label07)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.Label05)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.btnScelta05)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.Label06)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.btnScelta06)
        Me.gb_tp3_CarichiCampate_1.Controls.Add(Me.Label04)
        Me.gb_tp3_CarichiCampate_1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226538), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_tp3_CarichiCampate_1.ForeColor = System.Drawing.Color.DarkRed
        Me.gb_tp3_CarichiCampate_1.Location = New System.Drawing.Point(10, 105)
        Me.gb_tp3_CarichiCampate_1.Name = StringTable.StringTable.GetString(226552)
        Me.gb_tp3_CarichiCampate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gb_tp3_CarichiCampate_1.Size = New System.Drawing.Size(289, 100)
        Me.gb_tp3_CarichiCampate_1.TabIndex = 22
        Me.gb_tp3_CarichiCampate_1.TabStop = False
        Me.gb_tp3_CarichiCampate_1.Text = StringTable.StringTable.GetString(226602)
        '
        'btnScelta04
        '
        Me.btnScelta04.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnScelta04.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226670), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScelta04.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnScelta04.Image = CType(resources.GetObject(StringTable.StringTable.GetString(226684)), System.Drawing.Image)
        Me.btnScelta04.Location = New System.Drawing.Point(254, 15)
        Me.btnScelta04.Name = StringTable.StringTable.GetString(226722)
        Me.btnScelta04.Size = New System.Drawing.Size(24, 18)
        Me.btnScelta04.TabIndex = 145
        Me.btnScelta04.UseVisualStyleBackColor = False
        '
        'Box07
        '
        Me.Box07.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Box07.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box07.ConsentiZero = True
        Me.Box07.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226748), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box07.Location = New System.Drawing.Point(188, 75)
        Me.Box07.MantieniColore = False
        Me.Box07.Multiline = True
        Me.Box07.Name = StringTable.StringTable.GetString(226764)
        Me.Box07.NumeroCifreDecimali = 2
        Me.Box07.SempreDecimali = False
        Me.Box07.Size = New System.Drawing.Size(60, 18)
        Me.Box07.TabIndex = 142
        Me.Box07.Text = StringTable.StringTable.GetString(226776)
        Me.Box07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box07.Tronca = True
        Me.Box07.Valore = 0
        Me.Box07.ValoreMassimo = 1000
        Me.Box07.ValoreMinimo = 0
        '
        'Box06
        '
        Me.Box06.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Box06.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box06.ConsentiZero = True
        Me.Box06.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226788), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box06.Location = New System.Drawing.Point(188, 55)
        Me.Box06.MantieniColore = False
        Me.Box06.Multiline = True
        Me.Box06.Name = StringTable.StringTable.GetString(226804)
        Me.Box06.NumeroCifreDecimali = 2
        Me.Box06.ReadOnly = True
        Me.Box06.SempreDecimali = True
        Me.Box06.Size = New System.Drawing.Size(60, 18)
        Me.Box06.TabIndex = 139
        Me.Box06.Text = StringTable.StringTable.GetString(226816)
        Me.Box06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box06.Tronca = True
        Me.Box06.Valore = 0
        Me.Box06.ValoreMassimo = 1000
        Me.Box06.ValoreMinimo = 0
        '
        'Box05
        '
        Me.Box05.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Box05.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box05.ConsentiZero = True
        Me.Box05.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226828), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box05.Location = New System.Drawing.Point(188, 35)
        Me.Box05.MantieniColore = False
        Me.Box05.Multiline = True
        Me.Box05.Name = StringTable.StringTable.GetString(226844)
        Me.Box05.NumeroCifreDecimali = 2
        Me.Box05.ReadOnly = True
        Me.Box05.SempreDecimali = True
        Me.Box05.Size = New System.Drawing.Size(60, 18)
        Me.Box05.TabIndex = 136
        Me.Box05.Text = StringTable.StringTable.GetString(226856)
        Me.Box05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box05.Tronca = True
        Me.Box05.Valore = 0
        Me.Box05.ValoreMassimo = 1000
        Me.Box05.ValoreMinimo = 0
        '
        'Box04
        '
        Me.Box04.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Box04.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box04.ConsentiZero = True
        Me.Box04.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226868), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box04.Location = New System.Drawing.Point(188, 15)
        Me.Box04.MantieniColore = False
        Me.Box04.Multiline = True
        Me.Box04.Name = StringTable.StringTable.GetString(226884)
        Me.Box04.NumeroCifreDecimali = 2
        Me.Box04.ReadOnly = True
        Me.Box04.SempreDecimali = True
        Me.Box04.Size = New System.Drawing.Size(60, 18)
        Me.Box04.TabIndex = 133
        Me.Box04.Text = StringTable.StringTable.GetString(226896)
        Me.Box04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box04.Tronca = True
        Me.Box04.Valore = 0
        Me.Box04.ValoreMassimo = 1000
        Me.Box04.ValoreMinimo = 0
        '
        'Label07
        '
        Me.Label07.BackColor = System.Drawing.Color.Transparent
        Me.Label07.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label07.Font = New System.Drawing.Font(StringTable.StringTable.GetString(226908), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label07.Location = New System.Drawing.Point(10, 75)
        Me.Label07.Name = StringTable.StringTable.GetString(226922)
        Me.Label07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label07.Size = New System.Drawing.Size(175, 18)
        Me.Label07.TabIndex = 126
        Me.Label07.Text = StringTable.StringTable.GetString(226940)
        Me.Label07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label05
        '
        Me.Label05.BackColor = System.Drawing.Color.Transparent
        Me.Label05.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label05.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227002), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label05.Location = New System.Drawing.Point(10, 35)
        Me.Label05.Name = StringTable.StringTable.GetString(227016)
        Me.Label05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label05.Size = New System.Drawing.Size(175, 18)
        Me.Label05.TabIndex = 118
        Me.Label05.Text = StringTable.StringTable.GetString(227034)
        Me.Label05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnScelta05
        '
        Me.btnScelta05.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnScelta05.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227098), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScelta05.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnScelta05.Image = CType(resources.GetObject(StringTable.StringTable.GetString(227112)), System.Drawing.Image)
        Me.btnScelta05.Location = New System.Drawing.Point(254, 35)
        Me.btnScelta05.Name = StringTable.StringTable.GetString(227150)
        Me.btnScelta05.Size = New System.Drawing.Size(24, 18)
        Me.btnScelta05.TabIndex = 119
        Me.btnScelta05.UseVisualStyleBackColor = False
        '
        'Label06
        '
        Me.Label06.BackColor = System.Drawing.Color.Transparent
        Me.Label06.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label06.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227176), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label06.Location = New System.Drawing.Point(10, 55)
        Me.Label06.Name = StringTable.StringTable.GetString(227190)
        Me.Label06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label06.Size = New System.Drawing.Size(175, 18)
        Me.Label06.TabIndex = 106
        Me.Label06.Text = StringTable.StringTable.GetString(227208)
        Me.Label06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnScelta06
        '
        Me.btnScelta06.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnScelta06.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227256), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScelta06.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnScelta06.Image = CType(resources.GetObject(StringTable.StringTable.GetString(227270)), System.Drawing.Image)
        Me.btnScelta06.Location = New System.Drawing.Point(254, 55)
        Me.btnScelta06.Name = StringTable.StringTable.GetString(227308)
        Me.btnScelta06.Size = New System.Drawing.Size(24, 18)
        Me.btnScelta06.TabIndex = 108
        Me.btnScelta06.UseVisualStyleBackColor = False
        '
        'Label04
        '
        Me.Label04.BackColor = System.Drawing.Color.Transparent
        Me.Label04.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label04.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227334), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label04.ForeColor = System.Drawing.Color.Black
        Me.Label04.Location = New System.Drawing.Point(10, 15)
        Me.Label04.Name = StringTable.StringTable.GetString(227348)
        Me.Label04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label04.Size = New System.Drawing.Size(175, 18)
        Me.Label04.TabIndex = 105
        Me.Label04.Text = StringTable.StringTable.GetString(227366)
        Me.Label04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox10.Controls.Add(Me.Label01)
        Me.GroupBox10.Controls.Add(Me.Box01)
        Me.GroupBox10.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227440), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Red
        Me.GroupBox10.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox10.Name = StringTable.StringTable.GetString(227454)
        Me.GroupBox10.Size = New System.Drawing.Size(390, 40)
        Me.GroupBox10.TabIndex = 23
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = StringTable.StringTable.GetString(227486)
        '
        'Label01
        '
        Me.Label01.BackColor = System.Drawing.Color.Transparent
        Me.Label01.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label01.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227518), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label01.Location = New System.Drawing.Point(21, 15)
        Me.Label01.Name = StringTable.StringTable.GetString(227532)
        Me.Label01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label01.Size = New System.Drawing.Size(200, 18)
        Me.Label01.TabIndex = 152
        Me.Label01.Text = StringTable.StringTable.GetString(227550)
        Me.Label01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Box01
        '
        Me.Box01.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Box01.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box01.ConsentiZero = True
        Me.Box01.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227616), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box01.Location = New System.Drawing.Point(227, 13)
        Me.Box01.MantieniColore = False
        Me.Box01.Multiline = True
        Me.Box01.Name = StringTable.StringTable.GetString(227632)
        Me.Box01.NumeroCifreDecimali = 2
        Me.Box01.ReadOnly = True
        Me.Box01.SempreDecimali = False
        Me.Box01.Size = New System.Drawing.Size(60, 18)
        Me.Box01.TabIndex = 153
        Me.Box01.Text = StringTable.StringTable.GetString(227640)
        Me.Box01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box01.Tronca = True
        Me.Box01.Valore = 0
        Me.Box01.ValoreMassimo = 1000
        Me.Box01.ValoreMinimo = 0
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.TabControl3)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = StringTable.StringTable.GetString(227652)
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(414, 297)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = StringTable.StringTable.GetString(227688)
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Location = New System.Drawing.Point(6, 10)
        Me.TabControl3.Name = StringTable.StringTable.GetString(227712)
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(402, 249)
        Me.TabControl3.TabIndex = 163
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Box12)
        Me.TabPage6.Controls.Add(Me.Label12)
        Me.TabPage6.Controls.Add(Me.btnOpzione1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = StringTable.StringTable.GetString(227772)
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(394, 223)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = StringTable.StringTable.GetString(227802)
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Box12
        '
        Me.Box12.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Box12.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box12.ConsentiZero = True
        Me.Box12.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227816), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box12.Location = New System.Drawing.Point(269, 100)
        Me.Box12.MantieniColore = False
        Me.Box12.Multiline = True
        Me.Box12.Name = StringTable.StringTable.GetString(227832)
        Me.Box12.NumeroCifreDecimali = 2
        Me.Box12.SempreDecimali = False
        Me.Box12.Size = New System.Drawing.Size(60, 22)
        Me.Box12.TabIndex = 15
        Me.Box12.Text = StringTable.StringTable.GetString(227898)
        Me.Box12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box12.Tronca = True
        Me.Box12.Valore = 0
        Me.Box12.ValoreMassimo = 20
        Me.Box12.ValoreMinimo = 0
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font(StringTable.StringTable.GetString(227910), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(32, 99)
        Me.Label12.Name = StringTable.StringTable.GetString(227924)
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(231, 22)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = StringTable.StringTable.GetString(227942)
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOpzione1
        '
        Me.btnOpzione1.Location = New System.Drawing.Point(32, 50)
        Me.btnOpzione1.Name = StringTable.StringTable.GetString(228024)
        Me.btnOpzione1.Size = New System.Drawing.Size(330, 26)
        Me.btnOpzione1.TabIndex = 13
        Me.btnOpzione1.Text = StringTable.StringTable.GetString(228056)
        Me.btnOpzione1.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Box1)
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.TabPage7.Controls.Add(Me.btnOpzione2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = StringTable.StringTable.GetString(228106)
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(394, 223)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = StringTable.StringTable.GetString(228134)
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Box1
        '
        Me.Box1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Box1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box1.ConsentiZero = True
        Me.Box1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228146), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box1.Location = New System.Drawing.Point(240, 100)
        Me.Box1.MantieniColore = False
        Me.Box1.Multiline = True
        Me.Box1.Name = StringTable.StringTable.GetString(228162)
        Me.Box1.NumeroCifreDecimali = 2
        Me.Box1.SempreDecimali = False
        Me.Box1.Size = New System.Drawing.Size(66, 22)
        Me.Box1.TabIndex = 12
        Me.Box1.Text = StringTable.StringTable.GetString(228186)
        Me.Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box1.Tronca = True
        Me.Box1.Valore = 0
        Me.Box1.ValoreMassimo = 20
        Me.Box1.ValoreMinimo = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228198), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(91, 100)
        Me.Label1.Name = StringTable.StringTable.GetString(228212)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(141, 22)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = StringTable.StringTable.GetString(228228)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOpzione2
        '
        Me.btnOpzione2.Location = New System.Drawing.Point(32, 50)
        Me.btnOpzione2.Name = StringTable.StringTable.GetString(228278)
        Me.btnOpzione2.Size = New System.Drawing.Size(330, 26)
        Me.btnOpzione2.TabIndex = 0
        Me.btnOpzione2.Text = StringTable.StringTable.GetString(228308)
        Me.btnOpzione2.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Gainsboro
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label22.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228356), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 282)
        Me.Label22.Name = StringTable.StringTable.GetString(228370)
        Me.Label22.Size = New System.Drawing.Size(408, 12)
        Me.Label22.TabIndex = 161
        Me.Label22.Text = StringTable.StringTable.GetString(228388)
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage9.Controls.Add(Me.GroupBox4)
        Me.TabPage9.Controls.Add(Me.Label21)
        Me.TabPage9.Controls.Add(Me.gb_Carichitrasversali)
        Me.TabPage9.Controls.Add(Me.gb_tp3_CarichiCampate_2)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = StringTable.StringTable.GetString(228500)
        Me.TabPage9.Size = New System.Drawing.Size(414, 297)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = StringTable.StringTable.GetString(228536)
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.BoxCoeffA3)
        Me.GroupBox4.Controls.Add(Me.BoxCoeffA2)
        Me.GroupBox4.Controls.Add(Me.BoxCoeffA1)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Box18)
        Me.GroupBox4.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228558), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox4.Location = New System.Drawing.Point(7, 5)
        Me.GroupBox4.Name = StringTable.StringTable.GetString(228572)
        Me.GroupBox4.Size = New System.Drawing.Size(400, 65)
        Me.GroupBox4.TabIndex = 161
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = StringTable.StringTable.GetString(228618)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228692), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(351, 17)
        Me.Label8.Name = StringTable.StringTable.GetString(228708)
        Me.Label8.Size = New System.Drawing.Size(33, 22)
        Me.Label8.TabIndex = 180
        Me.Label8.Text = StringTable.StringTable.GetString(228724)
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228732), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label31.Location = New System.Drawing.Point(32, 48)
        Me.Label31.Name = StringTable.StringTable.GetString(228746)
        Me.Label31.Size = New System.Drawing.Size(13, 14)
        Me.Label31.TabIndex = 179
        Me.Label31.Text = StringTable.StringTable.GetString(228764)
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228770), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label32.Location = New System.Drawing.Point(10, 33)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = StringTable.StringTable.GetString(228786)
        Me.Label32.Size = New System.Drawing.Size(28, 27)
        Me.Label32.TabIndex = 178
        Me.Label32.Text = StringTable.StringTable.GetString(228804)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228810), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label14.Location = New System.Drawing.Point(137, 48)
        Me.Label14.Name = StringTable.StringTable.GetString(228824)
        Me.Label14.Size = New System.Drawing.Size(13, 14)
        Me.Label14.TabIndex = 177
        Me.Label14.Text = StringTable.StringTable.GetString(228842)
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228848), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label30.Location = New System.Drawing.Point(115, 33)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = StringTable.StringTable.GetString(228864)
        Me.Label30.Size = New System.Drawing.Size(28, 27)
        Me.Label30.TabIndex = 176
        Me.Label30.Text = StringTable.StringTable.GetString(228882)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228888), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.Location = New System.Drawing.Point(252, 48)
        Me.Label2.Name = StringTable.StringTable.GetString(228902)
        Me.Label2.Size = New System.Drawing.Size(13, 14)
        Me.Label2.TabIndex = 175
        Me.Label2.Text = StringTable.StringTable.GetString(228918)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228924), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label13.Location = New System.Drawing.Point(230, 33)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = StringTable.StringTable.GetString(228940)
        Me.Label13.Size = New System.Drawing.Size(28, 27)
        Me.Label13.TabIndex = 174
        Me.Label13.Text = StringTable.StringTable.GetString(228958)
        '
        'BoxCoeffA3
        '
        Me.BoxCoeffA3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffA3.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffA3.ConsentiZero = True
        Me.BoxCoeffA3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(228964), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffA3.Location = New System.Drawing.Point(265, 42)
        Me.BoxCoeffA3.MantieniColore = False
        Me.BoxCoeffA3.Multiline = True
        Me.BoxCoeffA3.Name = StringTable.StringTable.GetString(228980)
        Me.BoxCoeffA3.NumeroCifreDecimali = 2
        Me.BoxCoeffA3.SempreDecimali = False
        Me.BoxCoeffA3.Size = New System.Drawing.Size(60, 18)
        Me.BoxCoeffA3.TabIndex = 163
        Me.BoxCoeffA3.Text = StringTable.StringTable.GetString(229002)
        Me.BoxCoeffA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffA3.Tronca = True
        Me.BoxCoeffA3.Valore = 0.6
        Me.BoxCoeffA3.ValoreMassimo = 1
        Me.BoxCoeffA3.ValoreMinimo = 0
        '
        'BoxCoeffA2
        '
        Me.BoxCoeffA2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffA2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffA2.ConsentiZero = True
        Me.BoxCoeffA2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229014), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffA2.Location = New System.Drawing.Point(150, 42)
        Me.BoxCoeffA2.MantieniColore = False
        Me.BoxCoeffA2.Multiline = True
        Me.BoxCoeffA2.Name = StringTable.StringTable.GetString(229030)
        Me.BoxCoeffA2.NumeroCifreDecimali = 2
        Me.BoxCoeffA2.SempreDecimali = False
        Me.BoxCoeffA2.Size = New System.Drawing.Size(60, 18)
        Me.BoxCoeffA2.TabIndex = 162
        Me.BoxCoeffA2.Text = StringTable.StringTable.GetString(229052)
        Me.BoxCoeffA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffA2.Tronca = True
        Me.BoxCoeffA2.Valore = 0.7
        Me.BoxCoeffA2.ValoreMassimo = 1
        Me.BoxCoeffA2.ValoreMinimo = 0
        '
        'BoxCoeffA1
        '
        Me.BoxCoeffA1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffA1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffA1.ConsentiZero = True
        Me.BoxCoeffA1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229064), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffA1.Location = New System.Drawing.Point(45, 42)
        Me.BoxCoeffA1.MantieniColore = False
        Me.BoxCoeffA1.Multiline = True
        Me.BoxCoeffA1.Name = StringTable.StringTable.GetString(229080)
        Me.BoxCoeffA1.NumeroCifreDecimali = 2
        Me.BoxCoeffA1.SempreDecimali = False
        Me.BoxCoeffA1.Size = New System.Drawing.Size(60, 18)
        Me.BoxCoeffA1.TabIndex = 159
        Me.BoxCoeffA1.Text = StringTable.StringTable.GetString(229102)
        Me.BoxCoeffA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffA1.Tronca = True
        Me.BoxCoeffA1.Valore = 0.7
        Me.BoxCoeffA1.ValoreMassimo = 1
        Me.BoxCoeffA1.ValoreMinimo = 0
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229114), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(32, 16)
        Me.Label18.Name = StringTable.StringTable.GetString(229128)
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(227, 18)
        Me.Label18.TabIndex = 156
        Me.Label18.Text = StringTable.StringTable.GetString(229146)
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Box18
        '
        Me.Box18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Box18.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box18.ConsentiZero = True
        Me.Box18.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229222), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box18.Location = New System.Drawing.Point(265, 15)
        Me.Box18.MantieniColore = False
        Me.Box18.Multiline = True
        Me.Box18.Name = StringTable.StringTable.GetString(229238)
        Me.Box18.NumeroCifreDecimali = 2
        Me.Box18.SempreDecimali = False
        Me.Box18.Size = New System.Drawing.Size(60, 18)
        Me.Box18.TabIndex = 157
        Me.Box18.Text = StringTable.StringTable.GetString(229250)
        Me.Box18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box18.Tronca = True
        Me.Box18.Valore = 0
        Me.Box18.ValoreMassimo = 1000
        Me.Box18.ValoreMinimo = 0
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gainsboro
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label21.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229262), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(0, 285)
        Me.Label21.Name = StringTable.StringTable.GetString(229276)
        Me.Label21.Size = New System.Drawing.Size(414, 12)
        Me.Label21.TabIndex = 160
        Me.Label21.Text = StringTable.StringTable.GetString(229294)
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gb_Carichitrasversali
        '
        Me.gb_Carichitrasversali.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gb_Carichitrasversali.Controls.Add(Me.RichTextBox2)
        Me.gb_Carichitrasversali.Controls.Add(Me.Label34)
        Me.gb_Carichitrasversali.Controls.Add(Me.Label35)
        Me.gb_Carichitrasversali.Controls.Add(Me.Label16)
        Me.gb_Carichitrasversali.Controls.Add(Me.Label33)
        Me.gb_Carichitrasversali.Controls.Add(Me.Label3)
        Me.gb_Carichitrasversali.Controls.Add(Me.Label15)
        Me.gb_Carichitrasversali.Controls.Add(Me.BoxCoeffB3)
        Me.gb_Carichitrasversali.Controls.Add(Me.BoxCoeffB2)
        Me.gb_Carichitrasversali.Controls.Add(Me.BoxCoeffB1)
        Me.gb_Carichitrasversali.Controls.Add(Me.BoxCE2)
        Me.gb_Carichitrasversali.Controls.Add(Me.BoxCE1)
        Me.gb_Carichitrasversali.Controls.Add(Me.sCE2)
        Me.gb_Carichitrasversali.Controls.Add(Me.sCE1)
        Me.gb_Carichitrasversali.Controls.Add(Me.btnSceltaCE)
        Me.gb_Carichitrasversali.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229404), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_Carichitrasversali.ForeColor = System.Drawing.Color.DarkRed
        Me.gb_Carichitrasversali.Location = New System.Drawing.Point(7, 75)
        Me.gb_Carichitrasversali.Name = StringTable.StringTable.GetString(229418)
        Me.gb_Carichitrasversali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gb_Carichitrasversali.Size = New System.Drawing.Size(400, 90)
        Me.gb_Carichitrasversali.TabIndex = 20
        Me.gb_Carichitrasversali.TabStop = False
        Me.gb_Carichitrasversali.Text = StringTable.StringTable.GetString(229464)
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229572), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(340, 62)
        Me.RichTextBox2.Multiline = False
        Me.RichTextBox2.Name = StringTable.StringTable.GetString(229588)
        Me.RichTextBox2.Size = New System.Drawing.Size(54, 21)
        Me.RichTextBox2.TabIndex = 180
        Me.RichTextBox2.Text = ""
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229616), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label34.Location = New System.Drawing.Point(252, 67)
        Me.Label34.Name = StringTable.StringTable.GetString(229630)
        Me.Label34.Size = New System.Drawing.Size(13, 14)
        Me.Label34.TabIndex = 179
        Me.Label34.Text = StringTable.StringTable.GetString(229648)
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229654), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label35.Location = New System.Drawing.Point(230, 53)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = StringTable.StringTable.GetString(229670)
        Me.Label35.Size = New System.Drawing.Size(28, 27)
        Me.Label35.TabIndex = 178
        Me.Label35.Text = StringTable.StringTable.GetString(229688)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229694), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label16.Location = New System.Drawing.Point(137, 67)
        Me.Label16.Name = StringTable.StringTable.GetString(229708)
        Me.Label16.Size = New System.Drawing.Size(13, 14)
        Me.Label16.TabIndex = 177
        Me.Label16.Text = StringTable.StringTable.GetString(229726)
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229732), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label33.Location = New System.Drawing.Point(115, 53)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = StringTable.StringTable.GetString(229748)
        Me.Label33.Size = New System.Drawing.Size(28, 27)
        Me.Label33.TabIndex = 176
        Me.Label33.Text = StringTable.StringTable.GetString(229766)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229772), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 67)
        Me.Label3.Name = StringTable.StringTable.GetString(229786)
        Me.Label3.Size = New System.Drawing.Size(13, 14)
        Me.Label3.TabIndex = 175
        Me.Label3.Text = StringTable.StringTable.GetString(229802)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229808), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 53)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = StringTable.StringTable.GetString(229824)
        Me.Label15.Size = New System.Drawing.Size(28, 27)
        Me.Label15.TabIndex = 174
        Me.Label15.Text = StringTable.StringTable.GetString(229842)
        '
        'BoxCoeffB3
        '
        Me.BoxCoeffB3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffB3.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffB3.ConsentiZero = True
        Me.BoxCoeffB3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229848), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffB3.Location = New System.Drawing.Point(265, 62)
        Me.BoxCoeffB3.MantieniColore = False
        Me.BoxCoeffB3.Multiline = True
        Me.BoxCoeffB3.Name = StringTable.StringTable.GetString(229864)
        Me.BoxCoeffB3.NumeroCifreDecimali = 2
        Me.BoxCoeffB3.SempreDecimali = False
        Me.BoxCoeffB3.Size = New System.Drawing.Size(60, 18)
        Me.BoxCoeffB3.TabIndex = 163
        Me.BoxCoeffB3.Text = StringTable.StringTable.GetString(229886)
        Me.BoxCoeffB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffB3.Tronca = True
        Me.BoxCoeffB3.Valore = 0.6
        Me.BoxCoeffB3.ValoreMassimo = 1
        Me.BoxCoeffB3.ValoreMinimo = 0
        '
        'BoxCoeffB2
        '
        Me.BoxCoeffB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffB2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffB2.ConsentiZero = True
        Me.BoxCoeffB2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229898), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffB2.Location = New System.Drawing.Point(150, 62)
        Me.BoxCoeffB2.MantieniColore = False
        Me.BoxCoeffB2.Multiline = True
        Me.BoxCoeffB2.Name = StringTable.StringTable.GetString(229914)
        Me.BoxCoeffB2.NumeroCifreDecimali = 2
        Me.BoxCoeffB2.SempreDecimali = False
        Me.BoxCoeffB2.Size = New System.Drawing.Size(60, 18)
        Me.BoxCoeffB2.TabIndex = 162
        Me.BoxCoeffB2.Text = StringTable.StringTable.GetString(229936)
        Me.BoxCoeffB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffB2.Tronca = True
        Me.BoxCoeffB2.Valore = 0.7
        Me.BoxCoeffB2.ValoreMassimo = 1
        Me.BoxCoeffB2.ValoreMinimo = 0
        '
        'BoxCoeffB1
        '
        Me.BoxCoeffB1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffB1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffB1.ConsentiZero = True
        Me.BoxCoeffB1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229948), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffB1.Location = New System.Drawing.Point(45, 62)
        Me.BoxCoeffB1.MantieniColore = False
        Me.BoxCoeffB1.Multiline = True
        Me.BoxCoeffB1.Name = StringTable.StringTable.GetString(229964)
        Me.BoxCoeffB1.NumeroCifreDecimali = 2
        Me.BoxCoeffB1.SempreDecimali = False
        Me.BoxCoeffB1.Size = New System.Drawing.Size(60, 18)
        Me.BoxCoeffB1.TabIndex = 161
        Me.BoxCoeffB1.Text = StringTable.StringTable.GetString(229986)
        Me.BoxCoeffB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffB1.Tronca = True
        Me.BoxCoeffB1.Valore = 0.7
        Me.BoxCoeffB1.ValoreMassimo = 1
        Me.BoxCoeffB1.ValoreMinimo = 0
        '
        'BoxCE2
        '
        Me.BoxCE2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxCE2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCE2.ConsentiZero = True
        Me.BoxCE2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(229998), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCE2.Location = New System.Drawing.Point(265, 37)
        Me.BoxCE2.MantieniColore = False
        Me.BoxCE2.Multiline = True
        Me.BoxCE2.Name = StringTable.StringTable.GetString(230014)
        Me.BoxCE2.NumeroCifreDecimali = 2
        Me.BoxCE2.ReadOnly = True
        Me.BoxCE2.SempreDecimali = True
        Me.BoxCE2.Size = New System.Drawing.Size(60, 18)
        Me.BoxCE2.TabIndex = 140
        Me.BoxCE2.Text = StringTable.StringTable.GetString(230028)
        Me.BoxCE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCE2.Tronca = True
        Me.BoxCE2.Valore = 0
        Me.BoxCE2.ValoreMassimo = 1000
        Me.BoxCE2.ValoreMinimo = 0
        '
        'BoxCE1
        '
        Me.BoxCE1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxCE1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCE1.ConsentiZero = True
        Me.BoxCE1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230040), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCE1.Location = New System.Drawing.Point(265, 17)
        Me.BoxCE1.MantieniColore = False
        Me.BoxCE1.Multiline = True
        Me.BoxCE1.Name = StringTable.StringTable.GetString(230056)
        Me.BoxCE1.NumeroCifreDecimali = 2
        Me.BoxCE1.ReadOnly = True
        Me.BoxCE1.SempreDecimali = True
        Me.BoxCE1.Size = New System.Drawing.Size(60, 18)
        Me.BoxCE1.TabIndex = 138
        Me.BoxCE1.Text = StringTable.StringTable.GetString(230070)
        Me.BoxCE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCE1.Tronca = True
        Me.BoxCE1.Valore = 0
        Me.BoxCE1.ValoreMassimo = 1000
        Me.BoxCE1.ValoreMinimo = 0
        '
        'sCE2
        '
        Me.sCE2.BackColor = System.Drawing.Color.Transparent
        Me.sCE2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sCE2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230082), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCE2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sCE2.Location = New System.Drawing.Point(6, 37)
        Me.sCE2.Name = StringTable.StringTable.GetString(230096)
        Me.sCE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sCE2.Size = New System.Drawing.Size(249, 20)
        Me.sCE2.TabIndex = 79
        Me.sCE2.Text = StringTable.StringTable.GetString(230108)
        Me.sCE2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCE1
        '
        Me.sCE1.BackColor = System.Drawing.Color.Transparent
        Me.sCE1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sCE1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230208), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCE1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sCE1.Location = New System.Drawing.Point(6, 17)
        Me.sCE1.Name = StringTable.StringTable.GetString(230222)
        Me.sCE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sCE1.Size = New System.Drawing.Size(249, 20)
        Me.sCE1.TabIndex = 78
        Me.sCE1.Text = StringTable.StringTable.GetString(230234)
        Me.sCE1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSceltaCE
        '
        Me.btnSceltaCE.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnSceltaCE.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230320), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSceltaCE.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnSceltaCE.Image = CType(resources.GetObject(StringTable.StringTable.GetString(230334)), System.Drawing.Image)
        Me.btnSceltaCE.Location = New System.Drawing.Point(331, 17)
        Me.btnSceltaCE.Name = StringTable.StringTable.GetString(230372)
        Me.btnSceltaCE.Size = New System.Drawing.Size(24, 38)
        Me.btnSceltaCE.TabIndex = 113
        Me.btnSceltaCE.UseVisualStyleBackColor = False
        '
        'gb_tp3_CarichiCampate_2
        '
        Me.gb_tp3_CarichiCampate_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gb_tp3_CarichiCampate_2.Controls.Add(Me.GroupBox1)
        Me.gb_tp3_CarichiCampate_2.Controls.Add(Me.Box10)
        Me.gb_tp3_CarichiCampate_2.Controls.Add(Me.btnScelta10)
        Me.gb_tp3_CarichiCampate_2.Controls.Add(Me.Label10)
        Me.gb_tp3_CarichiCampate_2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230398), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_tp3_CarichiCampate_2.ForeColor = System.Drawing.Color.DarkRed
        Me.gb_tp3_CarichiCampate_2.Location = New System.Drawing.Point(7, 170)
        Me.gb_tp3_CarichiCampate_2.Name = StringTable.StringTable.GetString(230412)
        Me.gb_tp3_CarichiCampate_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gb_tp3_CarichiCampate_2.Size = New System.Drawing.Size(400, 108)
        Me.gb_tp3_CarichiCampate_2.TabIndex = 19
        Me.gb_tp3_CarichiCampate_2.TabStop = False
        Me.gb_tp3_CarichiCampate_2.Text = StringTable.StringTable.GetString(230462)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.BoxCoeffC3)
        Me.GroupBox1.Controls.Add(Me.BoxCoeffC2)
        Me.GroupBox1.Controls.Add(Me.BoxCoeffC1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Box6)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 35)
        Me.GroupBox1.Name = StringTable.StringTable.GetString(230514)
        Me.GroupBox1.Size = New System.Drawing.Size(346, 68)
        Me.GroupBox1.TabIndex = 147
        Me.GroupBox1.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230536), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label37.Location = New System.Drawing.Point(248, 48)
        Me.Label37.Name = StringTable.StringTable.GetString(230550)
        Me.Label37.Size = New System.Drawing.Size(13, 14)
        Me.Label37.TabIndex = 179
        Me.Label37.Text = StringTable.StringTable.GetString(230568)
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230574), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label38.Location = New System.Drawing.Point(226, 35)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = StringTable.StringTable.GetString(230590)
        Me.Label38.Size = New System.Drawing.Size(28, 27)
        Me.Label38.TabIndex = 178
        Me.Label38.Text = StringTable.StringTable.GetString(230608)
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230614), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label39.Location = New System.Drawing.Point(135, 48)
        Me.Label39.Name = StringTable.StringTable.GetString(230628)
        Me.Label39.Size = New System.Drawing.Size(13, 14)
        Me.Label39.TabIndex = 177
        Me.Label39.Text = StringTable.StringTable.GetString(230646)
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230652), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label36.Location = New System.Drawing.Point(113, 35)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = StringTable.StringTable.GetString(230668)
        Me.Label36.Size = New System.Drawing.Size(28, 27)
        Me.Label36.TabIndex = 176
        Me.Label36.Text = StringTable.StringTable.GetString(230686)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230692), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.Location = New System.Drawing.Point(31, 48)
        Me.Label5.Name = StringTable.StringTable.GetString(230706)
        Me.Label5.Size = New System.Drawing.Size(13, 14)
        Me.Label5.TabIndex = 175
        Me.Label5.Text = StringTable.StringTable.GetString(230722)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230728), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label23.Location = New System.Drawing.Point(9, 35)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = StringTable.StringTable.GetString(230744)
        Me.Label23.Size = New System.Drawing.Size(28, 27)
        Me.Label23.TabIndex = 174
        Me.Label23.Text = StringTable.StringTable.GetString(230762)
        '
        'BoxCoeffC3
        '
        Me.BoxCoeffC3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffC3.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffC3.ConsentiZero = True
        Me.BoxCoeffC3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230768), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffC3.Location = New System.Drawing.Point(261, 44)
        Me.BoxCoeffC3.MantieniColore = False
        Me.BoxCoeffC3.Multiline = True
        Me.BoxCoeffC3.Name = StringTable.StringTable.GetString(230784)
        Me.BoxCoeffC3.NumeroCifreDecimali = 2
        Me.BoxCoeffC3.SempreDecimali = False
        Me.BoxCoeffC3.Size = New System.Drawing.Size(60, 18)
        Me.BoxCoeffC3.TabIndex = 169
        Me.BoxCoeffC3.Text = StringTable.StringTable.GetString(230806)
        Me.BoxCoeffC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffC3.Tronca = True
        Me.BoxCoeffC3.Valore = 0.6
        Me.BoxCoeffC3.ValoreMassimo = 1
        Me.BoxCoeffC3.ValoreMinimo = 0
        '
        'BoxCoeffC2
        '
        Me.BoxCoeffC2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffC2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffC2.ConsentiZero = True
        Me.BoxCoeffC2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230818), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffC2.Location = New System.Drawing.Point(148, 44)
        Me.BoxCoeffC2.MantieniColore = False
        Me.BoxCoeffC2.Multiline = True
        Me.BoxCoeffC2.Name = StringTable.StringTable.GetString(230834)
        Me.BoxCoeffC2.NumeroCifreDecimali = 2
        Me.BoxCoeffC2.SempreDecimali = False
        Me.BoxCoeffC2.Size = New System.Drawing.Size(60, 18)
        Me.BoxCoeffC2.TabIndex = 167
        Me.BoxCoeffC2.Text = StringTable.StringTable.GetString(230856)
        Me.BoxCoeffC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffC2.Tronca = True
        Me.BoxCoeffC2.Valore = 0.7
        Me.BoxCoeffC2.ValoreMassimo = 1
        Me.BoxCoeffC2.ValoreMinimo = 0
        '
        'BoxCoeffC1
        '
        Me.BoxCoeffC1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BoxCoeffC1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCoeffC1.ConsentiZero = True
        Me.BoxCoeffC1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230868), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCoeffC1.Location = New System.Drawing.Point(44, 44)
        Me.BoxCoeffC1.MantieniColore = False
        Me.BoxCoeffC1.Multiline = True
        Me.BoxCoeffC1.Name = StringTable.StringTable.GetString(230884)
        Me.BoxCoeffC1.NumeroCifreDecimali = 2
        Me.BoxCoeffC1.SempreDecimali = False
        Me.BoxCoeffC1.Size = New System.Drawing.Size(60, 18)
        Me.BoxCoeffC1.TabIndex = 163
        Me.BoxCoeffC1.Text = StringTable.StringTable.GetString(230906)
        Me.BoxCoeffC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCoeffC1.Tronca = True
        Me.BoxCoeffC1.Valore = 0.7
        Me.BoxCoeffC1.ValoreMassimo = 1
        Me.BoxCoeffC1.ValoreMinimo = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230918), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(20, 17)
        Me.Label6.Name = StringTable.StringTable.GetString(230932)
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(235, 18)
        Me.Label6.TabIndex = 123
        Me.Label6.Text = StringTable.StringTable.GetString(230948)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Box6
        '
        Me.Box6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Box6.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box6.ConsentiZero = True
        Me.Box6.Font = New System.Drawing.Font(StringTable.StringTable.GetString(230992), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box6.Location = New System.Drawing.Point(261, 15)
        Me.Box6.MantieniColore = False
        Me.Box6.Multiline = True
        Me.Box6.Name = StringTable.StringTable.GetString(231008)
        Me.Box6.NumeroCifreDecimali = 2
        Me.Box6.SempreDecimali = False
        Me.Box6.Size = New System.Drawing.Size(60, 18)
        Me.Box6.TabIndex = 143
        Me.Box6.Text = StringTable.StringTable.GetString(231020)
        Me.Box6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box6.Tronca = True
        Me.Box6.Valore = 0
        Me.Box6.ValoreMassimo = 1000
        Me.Box6.ValoreMinimo = 0
        '
        'Box10
        '
        Me.Box10.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Box10.ColoreFocus = System.Drawing.Color.Ivory
        Me.Box10.ConsentiZero = True
        Me.Box10.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231032), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box10.Location = New System.Drawing.Point(261, 15)
        Me.Box10.MantieniColore = False
        Me.Box10.Multiline = True
        Me.Box10.Name = StringTable.StringTable.GetString(231048)
        Me.Box10.NumeroCifreDecimali = 2
        Me.Box10.ReadOnly = True
        Me.Box10.SempreDecimali = True
        Me.Box10.Size = New System.Drawing.Size(60, 18)
        Me.Box10.TabIndex = 146
        Me.Box10.Text = StringTable.StringTable.GetString(231060)
        Me.Box10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Box10.Tronca = True
        Me.Box10.Valore = 0
        Me.Box10.ValoreMassimo = 1000
        Me.Box10.ValoreMinimo = 0
        '
        'btnScelta10
        '
        Me.btnScelta10.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnScelta10.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231072), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScelta10.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnScelta10.Image = CType(resources.GetObject(StringTable.StringTable.GetString(231086)), System.Drawing.Image)
        Me.btnScelta10.Location = New System.Drawing.Point(321, 15)
        Me.btnScelta10.Name = StringTable.StringTable.GetString(231124)
        Me.btnScelta10.Size = New System.Drawing.Size(24, 18)
        Me.btnScelta10.TabIndex = 109
        Me.btnScelta10.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231150), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(28, 15)
        Me.Label10.Name = StringTable.StringTable.GetString(231164)
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(227, 18)
        Me.Label10.TabIndex = 107
        Me.Label10.Text = StringTable.StringTable.GetString(231182)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage10
        '
        Me.TabPage10.BackgroundImage = Global.GARBETIA.My.Resources.Resources.quadretti
        Me.TabPage10.Controls.Add(Me.GroupBox5)
        Me.TabPage10.Controls.Add(Me.GroupBox6)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = StringTable.StringTable.GetString(231240)
        Me.TabPage10.Size = New System.Drawing.Size(443, 347)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = StringTable.StringTable.GetString(231260)
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox5.Controls.Add(Me.Lb_VA_D2)
        Me.GroupBox5.Controls.Add(Me.Lb_VA_D1)
        Me.GroupBox5.Controls.Add(Me.SecondResultLabel)
        Me.GroupBox5.Controls.Add(Me.FirstResultLabel)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.BoxAmmessoD2)
        Me.GroupBox5.Controls.Add(Me.BoxAmmessoD1)
        Me.GroupBox5.Controls.Add(Me.LabelNota1)
        Me.GroupBox5.Controls.Add(Me.FirstCaptionLabel)
        Me.GroupBox5.Controls.Add(Me.BoxCalcolatoD1)
        Me.GroupBox5.Controls.Add(Me.BoxCalcolatoD2)
        Me.GroupBox5.Controls.Add(Me.SecondCaptionLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(22, 156)
        Me.GroupBox5.Name = StringTable.StringTable.GetString(231282)
        Me.GroupBox5.Size = New System.Drawing.Size(395, 149)
        Me.GroupBox5.TabIndex = 84
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = StringTable.StringTable.GetString(231318)
        '
        'Lb_VA_D2
        '
        Me.Lb_VA_D2.BackColor = System.Drawing.Color.Transparent
        Me.Lb_VA_D2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lb_VA_D2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231426), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_VA_D2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lb_VA_D2.Location = New System.Drawing.Point(315, 92)
        Me.Lb_VA_D2.Name = StringTable.StringTable.GetString(231470)
        Me.Lb_VA_D2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lb_VA_D2.Size = New System.Drawing.Size(45, 22)
        Me.Lb_VA_D2.TabIndex = 82
        Me.Lb_VA_D2.Text = StringTable.StringTable.GetString(231490)
        Me.Lb_VA_D2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lb_VA_D1
        '
        Me.Lb_VA_D1.BackColor = System.Drawing.Color.Transparent
        Me.Lb_VA_D1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lb_VA_D1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231508), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_VA_D1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lb_VA_D1.Location = New System.Drawing.Point(315, 67)
        Me.Lb_VA_D1.Name = StringTable.StringTable.GetString(231552)
        Me.Lb_VA_D1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lb_VA_D1.Size = New System.Drawing.Size(45, 22)
        Me.Lb_VA_D1.TabIndex = 81
        Me.Lb_VA_D1.Text = StringTable.StringTable.GetString(231572)
        Me.Lb_VA_D1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SecondResultLabel
        '
        Me.SecondResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.SecondResultLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SecondResultLabel.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231590), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondResultLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondResultLabel.Location = New System.Drawing.Point(170, 95)
        Me.SecondResultLabel.Name = StringTable.StringTable.GetString(231634)
        Me.SecondResultLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondResultLabel.Size = New System.Drawing.Size(81, 22)
        Me.SecondResultLabel.TabIndex = 80
        Me.SecondResultLabel.Text = StringTable.StringTable.GetString(231648)
        Me.SecondResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FirstResultLabel
        '
        Me.FirstResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.FirstResultLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FirstResultLabel.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231666), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstResultLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstResultLabel.Location = New System.Drawing.Point(170, 67)
        Me.FirstResultLabel.Name = StringTable.StringTable.GetString(231710)
        Me.FirstResultLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstResultLabel.Size = New System.Drawing.Size(84, 22)
        Me.FirstResultLabel.TabIndex = 79
        Me.FirstResultLabel.Text = StringTable.StringTable.GetString(231724)
        Me.FirstResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Gainsboro
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231742), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Crimson
        Me.Label25.Location = New System.Drawing.Point(260, 39)
        Me.Label25.Name = StringTable.StringTable.GetString(231786)
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(100, 15)
        Me.Label25.TabIndex = 78
        Me.Label25.Text = StringTable.StringTable.GetString(231804)
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Gainsboro
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231822), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Crimson
        Me.Label19.Location = New System.Drawing.Point(118, 39)
        Me.Label19.Name = StringTable.StringTable.GetString(231866)
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(100, 15)
        Me.Label19.TabIndex = 77
        Me.Label19.Text = StringTable.StringTable.GetString(231884)
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxAmmessoD2
        '
        Me.BoxAmmessoD2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxAmmessoD2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxAmmessoD2.ConsentiZero = True
        Me.BoxAmmessoD2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(231906), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxAmmessoD2.Location = New System.Drawing.Point(271, 95)
        Me.BoxAmmessoD2.MantieniColore = False
        Me.BoxAmmessoD2.Multiline = True
        Me.BoxAmmessoD2.Name = StringTable.StringTable.GetString(231950)
        Me.BoxAmmessoD2.NumeroCifreDecimali = 3
        Me.BoxAmmessoD2.ReadOnly = True
        Me.BoxAmmessoD2.SempreDecimali = True
        Me.BoxAmmessoD2.Size = New System.Drawing.Size(43, 22)
        Me.BoxAmmessoD2.TabIndex = 76
        Me.BoxAmmessoD2.Text = StringTable.StringTable.GetString(232016)
        Me.BoxAmmessoD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxAmmessoD2.Tronca = False
        Me.BoxAmmessoD2.Valore = 0
        Me.BoxAmmessoD2.ValoreMassimo = 10
        Me.BoxAmmessoD2.ValoreMinimo = 0
        '
        'BoxAmmessoD1
        '
        Me.BoxAmmessoD1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxAmmessoD1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxAmmessoD1.ConsentiZero = True
        Me.BoxAmmessoD1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(232030), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxAmmessoD1.Location = New System.Drawing.Point(271, 67)
        Me.BoxAmmessoD1.MantieniColore = False
        Me.BoxAmmessoD1.Multiline = True
        Me.BoxAmmessoD1.Name = StringTable.StringTable.GetString(232074)
        Me.BoxAmmessoD1.NumeroCifreDecimali = 3
        Me.BoxAmmessoD1.ReadOnly = True
        Me.BoxAmmessoD1.SempreDecimali = True
        Me.BoxAmmessoD1.Size = New System.Drawing.Size(43, 22)
        Me.BoxAmmessoD1.TabIndex = 75
        Me.BoxAmmessoD1.Text = StringTable.StringTable.GetString(232134)
        Me.BoxAmmessoD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxAmmessoD1.Tronca = False
        Me.BoxAmmessoD1.Valore = 0
        Me.BoxAmmessoD1.ValoreMassimo = 10
        Me.BoxAmmessoD1.ValoreMinimo = 0
        '
        'LabelNota1
        '
        Me.LabelNota1.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelNota1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelNota1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(232148), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNota1.Location = New System.Drawing.Point(3, 133)
        Me.LabelNota1.Name = StringTable.StringTable.GetString(232192)
        Me.LabelNota1.Size = New System.Drawing.Size(389, 13)
        Me.LabelNota1.TabIndex = 74
        Me.LabelNota1.Text = StringTable.StringTable.GetString(232232)
        Me.LabelNota1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstCaptionLabel
        '
        Me.FirstCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.FirstCaptionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FirstCaptionLabel.Font = New System.Drawing.Font(StringTable.StringTable.GetString(232250), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstCaptionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstCaptionLabel.Location = New System.Drawing.Point(6, 67)
        Me.FirstCaptionLabel.Name = StringTable.StringTable.GetString(232294)
        Me.FirstCaptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstCaptionLabel.Size = New System.Drawing.Size(114, 22)
        Me.FirstCaptionLabel.TabIndex = 53
        Me.FirstCaptionLabel.Text = StringTable.StringTable.GetString(232304)
        Me.FirstCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BoxCalcolatoD1
        '
        Me.BoxCalcolatoD1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxCalcolatoD1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCalcolatoD1.ConsentiZero = True
        Me.BoxCalcolatoD1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(232344), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCalcolatoD1.Location = New System.Drawing.Point(121, 67)
        Me.BoxCalcolatoD1.MantieniColore = False
        Me.BoxCalcolatoD1.Multiline = True
        Me.BoxCalcolatoD1.Name = StringTable.StringTable.GetString(232388)
        Me.BoxCalcolatoD1.NumeroCifreDecimali = 3
        Me.BoxCalcolatoD1.ReadOnly = True
        Me.BoxCalcolatoD1.SempreDecimali = True
        Me.BoxCalcolatoD1.Size = New System.Drawing.Size(43, 22)
        Me.BoxCalcolatoD1.TabIndex = 72
        Me.BoxCalcolatoD1.Text = StringTable.StringTable.GetString(232452)
        Me.BoxCalcolatoD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCalcolatoD1.Tronca = False
        Me.BoxCalcolatoD1.Valore = 0
        Me.BoxCalcolatoD1.ValoreMassimo = 10
        Me.BoxCalcolatoD1.ValoreMinimo = 0
        '
        'BoxCalcolatoD2
        '
        Me.BoxCalcolatoD2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxCalcolatoD2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCalcolatoD2.ConsentiZero = True
        Me.BoxCalcolatoD2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(232466), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCalcolatoD2.Location = New System.Drawing.Point(121, 95)
        Me.BoxCalcolatoD2.MantieniColore = False
        Me.BoxCalcolatoD2.Multiline = True
        Me.BoxCalcolatoD2.Name = StringTable.StringTable.GetString(232510)
        Me.BoxCalcolatoD2.NumeroCifreDecimali = 3
        Me.BoxCalcolatoD2.ReadOnly = True
        Me.BoxCalcolatoD2.SempreDecimali = True
        Me.BoxCalcolatoD2.Size = New System.Drawing.Size(43, 22)
        Me.BoxCalcolatoD2.TabIndex = 73
        Me.BoxCalcolatoD2.Text = StringTable.StringTable.GetString(232580)
        Me.BoxCalcolatoD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCalcolatoD2.Tronca = False
        Me.BoxCalcolatoD2.Valore = 0
        Me.BoxCalcolatoD2.ValoreMassimo = 10
        Me.BoxCalcolatoD2.ValoreMinimo = 0
        '
        'SecondCaptionLabel
        '
        Me.SecondCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.SecondCaptionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SecondCaptionLabel.Font = New System.Drawing.Font(StringTable.StringTable.GetString(232594), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCaptionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondCaptionLabel.Location = New System.Drawing.Point(6, 95)
        Me.SecondCaptionLabel.Name = StringTable.StringTable.GetString(232638)
        Me.SecondCaptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondCaptionLabel.Size = New System.Drawing.Size(114, 22)
        Me.SecondCaptionLabel.TabIndex = 55
        Me.SecondCaptionLabel.Text = StringTable.StringTable.GetString(232648)
        Me.SecondCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox6.Controls.Add(Me.lblCALCOLATI)
        Me.GroupBox6.Controls.Add(Me.LabelNota2)
        Me.GroupBox6.Controls.Add(Me.sR2)
        Me.GroupBox6.Controls.Add(Me.BoxCalcolato1)
        Me.GroupBox6.Controls.Add(Me.sR1)
        Me.GroupBox6.Controls.Add(Me.BoxAmmesso2)
        Me.GroupBox6.Controls.Add(Me.lblVALORIAMMESSI)
        Me.GroupBox6.Controls.Add(Me.BoxCalcolato2)
        Me.GroupBox6.Controls.Add(Me.BoxAmmesso1)
        Me.GroupBox6.Location = New System.Drawing.Point(25, 42)
        Me.GroupBox6.Name = StringTable.StringTable.GetString(232704)
        Me.GroupBox6.Size = New System.Drawing.Size(395, 96)
        Me.GroupBox6.TabIndex = 83
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = StringTable.StringTable.GetString(232734)
        '
        'lblCALCOLATI
        '
        Me.lblCALCOLATI.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCALCOLATI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCALCOLATI.Font = New System.Drawing.Font(StringTable.StringTable.GetString(232786), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCALCOLATI.ForeColor = System.Drawing.Color.Crimson
        Me.lblCALCOLATI.Location = New System.Drawing.Point(154, 20)
        Me.lblCALCOLATI.Name = StringTable.StringTable.GetString(232830)
        Me.lblCALCOLATI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCALCOLATI.Size = New System.Drawing.Size(100, 14)
        Me.lblCALCOLATI.TabIndex = 43
        Me.lblCALCOLATI.Text = StringTable.StringTable.GetString(232858)
        Me.lblCALCOLATI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNota2
        '
        Me.LabelNota2.BackColor = System.Drawing.Color.Red
        Me.LabelNota2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelNota2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(232886), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNota2.Location = New System.Drawing.Point(3, 80)
        Me.LabelNota2.Name = StringTable.StringTable.GetString(232930)
        Me.LabelNota2.Size = New System.Drawing.Size(389, 13)
        Me.LabelNota2.TabIndex = 82
        Me.LabelNota2.Text = StringTable.StringTable.GetString(232964)
        Me.LabelNota2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sR2
        '
        Me.sR2.BackColor = System.Drawing.Color.Transparent
        Me.sR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sR2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(232982), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sR2.Location = New System.Drawing.Point(25, 54)
        Me.sR2.Name = StringTable.StringTable.GetString(233026)
        Me.sR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sR2.Size = New System.Drawing.Size(139, 18)
        Me.sR2.TabIndex = 47
        Me.sR2.Text = StringTable.StringTable.GetString(233036)
        Me.sR2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BoxCalcolato1
        '
        Me.BoxCalcolato1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxCalcolato1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCalcolato1.ConsentiZero = True
        Me.BoxCalcolato1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(233080), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCalcolato1.Location = New System.Drawing.Point(170, 34)
        Me.BoxCalcolato1.MantieniColore = False
        Me.BoxCalcolato1.Multiline = True
        Me.BoxCalcolato1.Name = StringTable.StringTable.GetString(233124)
        Me.BoxCalcolato1.NumeroCifreDecimali = 2
        Me.BoxCalcolato1.ReadOnly = True
        Me.BoxCalcolato1.SempreDecimali = True
        Me.BoxCalcolato1.Size = New System.Drawing.Size(64, 18)
        Me.BoxCalcolato1.TabIndex = 76
        Me.BoxCalcolato1.Text = StringTable.StringTable.GetString(233172)
        Me.BoxCalcolato1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCalcolato1.Tronca = False
        Me.BoxCalcolato1.Valore = 0
        Me.BoxCalcolato1.ValoreMassimo = 1000000000
        Me.BoxCalcolato1.ValoreMinimo = -1000000000
        '
        'sR1
        '
        Me.sR1.BackColor = System.Drawing.Color.Transparent
        Me.sR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sR1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(233184), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sR1.Location = New System.Drawing.Point(28, 34)
        Me.sR1.Name = StringTable.StringTable.GetString(233228)
        Me.sR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sR1.Size = New System.Drawing.Size(136, 18)
        Me.sR1.TabIndex = 45
        Me.sR1.Text = StringTable.StringTable.GetString(233238)
        Me.sR1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BoxAmmesso2
        '
        Me.BoxAmmesso2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxAmmesso2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxAmmesso2.ConsentiZero = True
        Me.BoxAmmesso2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(233272), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxAmmesso2.Location = New System.Drawing.Point(281, 54)
        Me.BoxAmmesso2.MantieniColore = False
        Me.BoxAmmesso2.Multiline = True
        Me.BoxAmmesso2.Name = StringTable.StringTable.GetString(233316)
        Me.BoxAmmesso2.NumeroCifreDecimali = 2
        Me.BoxAmmesso2.ReadOnly = True
        Me.BoxAmmesso2.SempreDecimali = True
        Me.BoxAmmesso2.Size = New System.Drawing.Size(64, 18)
        Me.BoxAmmesso2.TabIndex = 80
        Me.BoxAmmesso2.Text = StringTable.StringTable.GetString(233362)
        Me.BoxAmmesso2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxAmmesso2.Tronca = False
        Me.BoxAmmesso2.Valore = 0
        Me.BoxAmmesso2.ValoreMassimo = 1000000000
        Me.BoxAmmesso2.ValoreMinimo = -1000000000
        '
        'lblVALORIAMMESSI
        '
        Me.lblVALORIAMMESSI.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVALORIAMMESSI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVALORIAMMESSI.Font = New System.Drawing.Font(StringTable.StringTable.GetString(233374), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVALORIAMMESSI.ForeColor = System.Drawing.Color.Crimson
        Me.lblVALORIAMMESSI.Location = New System.Drawing.Point(260, 20)
        Me.lblVALORIAMMESSI.Name = StringTable.StringTable.GetString(233418)
        Me.lblVALORIAMMESSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVALORIAMMESSI.Size = New System.Drawing.Size(100, 14)
        Me.lblVALORIAMMESSI.TabIndex = 44
        Me.lblVALORIAMMESSI.Text = StringTable.StringTable.GetString(233454)
        Me.lblVALORIAMMESSI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxCalcolato2
        '
        Me.BoxCalcolato2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxCalcolato2.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxCalcolato2.ConsentiZero = True
        Me.BoxCalcolato2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(233478), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCalcolato2.Location = New System.Drawing.Point(170, 54)
        Me.BoxCalcolato2.MantieniColore = False
        Me.BoxCalcolato2.Multiline = True
        Me.BoxCalcolato2.Name = StringTable.StringTable.GetString(233522)
        Me.BoxCalcolato2.NumeroCifreDecimali = 2
        Me.BoxCalcolato2.ReadOnly = True
        Me.BoxCalcolato2.SempreDecimali = True
        Me.BoxCalcolato2.Size = New System.Drawing.Size(64, 18)
        Me.BoxCalcolato2.TabIndex = 77
        Me.BoxCalcolato2.Text = StringTable.StringTable.GetString(233572)
        Me.BoxCalcolato2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxCalcolato2.Tronca = False
        Me.BoxCalcolato2.Valore = 0
        Me.BoxCalcolato2.ValoreMassimo = 1000000000
        Me.BoxCalcolato2.ValoreMinimo = -1000000000
        '
        'BoxAmmesso1
        '
        Me.BoxAmmesso1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BoxAmmesso1.ColoreFocus = System.Drawing.Color.Ivory
        Me.BoxAmmesso1.ConsentiZero = True
        Me.BoxAmmesso1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(233584), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxAmmesso1.Location = New System.Drawing.Point(281, 34)
        Me.BoxAmmesso1.MantieniColore = False
        Me.BoxAmmesso1.Multiline = True
        Me.BoxAmmesso1.Name = StringTable.StringTable.GetString(233628)
        Me.BoxAmmesso1.NumeroCifreDecimali = 2
        Me.BoxAmmesso1.ReadOnly = True
        Me.BoxAmmesso1.SempreDecimali = True
        Me.BoxAmmesso1.Size = New System.Drawing.Size(64, 18)
        Me.BoxAmmesso1.TabIndex = 81
        Me.BoxAmmesso1.Text = StringTable.StringTable.GetString(233672)
        Me.BoxAmmesso1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxAmmesso1.Tronca = False
        Me.BoxAmmesso1.Valore = 0
        Me.BoxAmmesso1.ValoreMassimo = 1000000000
        Me.BoxAmmesso1.ValoreMinimo = -1000000000
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Coral
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusLabel.Font = New System.Drawing.Font(StringTable.StringTable.GetString(233684), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Location = New System.Drawing.Point(0, 450)
        Me.StatusLabel.Name = StringTable.StringTable.GetString(233700)
        Me.StatusLabel.Size = New System.Drawing.Size(491, 32)
        Me.StatusLabel.TabIndex = 145
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ELST_4_1_Balconi_Ferro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(491, 482)
        Me.ControlBox = False
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.STAMPARE)
        Me.Controls.Add(Me.UscirButton)
        Me.Controls.Add(Me.CALCOLARE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = StringTable.StringTable.GetString(233712)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.StringTable.GetString(233756)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.fraMATERIALI.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.fraPUTRELLA.ResumeLayout(False)
        Me.fraPUTRELLA.PerformLayout()
        Me.fraGEOMETRIA.ResumeLayout(False)
        Me.fraGEOMETRIA.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gb_tp3_CarichiCampate_1.ResumeLayout(False)
        Me.gb_tp3_CarichiCampate_1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.gb_Carichitrasversali.ResumeLayout(False)
        Me.gb_Carichitrasversali.PerformLayout()
        Me.gb_tp3_CarichiCampate_2.ResumeLayout(False)
        Me.gb_tp3_CarichiCampate_2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
