Partial Public NotInheritable Class Solaio_Putrelle
    Inherits System.Windows.Forms.Form
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Solaio_Putrelle))
        Me.fraPOSIZIONE = New System.Windows.Forms.GroupBox()
        Me.Position2Radio = New Opzione.opzione()
        Me.Position1Radio = New Opzione.opzione()
        Me.fraGEOMETRIA = New System.Windows.Forms.GroupBox()
        Me.NinthNumericBox = New BoxNumerico.BoxNumerico()
        Me.LengthBox = New BoxNumerico.BoxNumerico()
        Me.GuideLabel2 = New System.Windows.Forms.Label()
        Me.GuideLabel1 = New System.Windows.Forms.Label()
        Me.fraMATERIALI = New System.Windows.Forms.GroupBox()
        Me.cboTavellone = New System.Windows.Forms.ComboBox()
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox()
        Me.cboPutrella = New System.Windows.Forms.ComboBox()
        Me.Fr02Label3 = New System.Windows.Forms.Label()
        Me.Fr02Label2 = New System.Windows.Forms.Label()
        Me.Fr02Label1 = New System.Windows.Forms.Label()
        Me.fraCOEFFICENTI = New System.Windows.Forms.GroupBox()
        Me.CoefPropostoM = New System.Windows.Forms.Label()
        Me.CoefPropostoI = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MidspanBox = New BoxNumerico.BoxNumerico()
        Me.FixedEndBox = New BoxNumerico.BoxNumerico()
        Me.lblCoefficenti2 = New System.Windows.Forms.Label()
        Me.lblCoefficenti1 = New System.Windows.Forms.Label()
        Me.Fr03Label2 = New System.Windows.Forms.Label()
        Me.Fr03Label1 = New System.Windows.Forms.Label()
        Me.fraRISULTATI = New System.Windows.Forms.GroupBox()
        Me.NinthNumericInput = New BoxN.BoxN()
        Me.TenthNumericInput = New BoxN.BoxN()
        Me.FifthNumericInput = New BoxN.BoxN()
        Me.SixthNumericInput = New BoxN.BoxN()
        Me.SeventhNumericInput = New BoxN.BoxN()
        Me.EighthNumericInput = New BoxN.BoxN()
        Me.SecondNumericInput = New BoxN.BoxN()
        Me.ThirdNumericInput = New BoxN.BoxN()
        Me.FourthNumericInput = New BoxN.BoxN()
        Me.FirstNumericInput = New BoxN.BoxN()
        Me.Attenzione4 = New System.Windows.Forms.Label()
        Me.Attenzione3 = New System.Windows.Forms.Label()
        Me.Attenzione2 = New System.Windows.Forms.Label()
        Me.Attenzione1 = New System.Windows.Forms.Label()
        Me.lblCALCOLATI = New System.Windows.Forms.Label()
        Me.ResultLabel6 = New System.Windows.Forms.Label()
        Me.ResultLabel5 = New System.Windows.Forms.Label()
        Me.lblVALORIAMMESSI = New System.Windows.Forms.Label()
        Me.ResultLabel3 = New System.Windows.Forms.Label()
        Me.ResultLabel1 = New System.Windows.Forms.Label()
        Me.ResultLabel2 = New System.Windows.Forms.Label()
        Me.ResultLabel4 = New System.Windows.Forms.Label()
        Me.cmdEsci = New System.Windows.Forms.Button()
        Me.cmdSTAMPA = New System.Windows.Forms.Button()
        Me.cmdCalcola = New System.Windows.Forms.Button()
        Me.fraCARICHIDIRETTI = New System.Windows.Forms.GroupBox()
        Me.SeventhNumericBox = New BoxNumerico.BoxNumerico()
        Me.JoistWeightLabel1 = New System.Windows.Forms.Label()
        Me.JoistWeightLabel2 = New System.Windows.Forms.Label()
        Me.EighthNumericBox = New BoxNumerico.BoxNumerico()
        Me.fraCARICHIRIPARTITI = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ThirdButton = New System.Windows.Forms.Button()
        Me.SecondButton = New System.Windows.Forms.Button()
        Me.FirstButton = New System.Windows.Forms.Button()
        Me.FirstNumericBox = New BoxNumerico.BoxNumerico()
        Me.SecondNumericBox = New BoxNumerico.BoxNumerico()
        Me.ThirdNumericBox = New BoxNumerico.BoxNumerico()
        Me.FourthNumericBox = New BoxNumerico.BoxNumerico()
        Me.FifthNumericBox = New BoxNumerico.BoxNumerico()
        Me.SixthNumericBox = New BoxNumerico.BoxNumerico()
        Me.LoadLabel6 = New System.Windows.Forms.Label()
        Me.LoadLabel5 = New System.Windows.Forms.Label()
        Me.LoadLabel4 = New System.Windows.Forms.Label()
        Me.LoadLabel3 = New System.Windows.Forms.Label()
        Me.LoadLabel2 = New System.Windows.Forms.Label()
        Me.LoadLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.fraPOSIZIONE.SuspendLayout
        Me.fraGEOMETRIA.SuspendLayout
        Me.fraMATERIALI.SuspendLayout
        Me.fraCOEFFICENTI.SuspendLayout
        Me.fraRISULTATI.SuspendLayout
        Me.fraCARICHIDIRETTI.SuspendLayout
        Me.fraCARICHIRIPARTITI.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.SuspendLayout
        '
        'fraPOSIZIONE
        '
        Me.fraPOSIZIONE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraPOSIZIONE.Controls.Add(Me.Position2Radio)
        Me.fraPOSIZIONE.Controls.Add(Me.Position1Radio)
        Me.fraPOSIZIONE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPOSIZIONE.ForeColor = System.Drawing.Color.Blue
        Me.fraPOSIZIONE.Location = New System.Drawing.Point(8, 8)
        Me.fraPOSIZIONE.Name = "fraPOSIZIONE"
        Me.fraPOSIZIONE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPOSIZIONE.Size = New System.Drawing.Size(264, 48)
        Me.fraPOSIZIONE.TabIndex = 4
        Me.fraPOSIZIONE.TabStop = false
        Me.fraPOSIZIONE.Text = "Posizione"
        '
        'Position2Radio
        '
        Me.Position2Radio.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Position2Radio.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Position2Radio.ForeColor = System.Drawing.Color.Blue
        Me.Position2Radio.Location = New System.Drawing.Point(136, 16)
        Me.Position2Radio.Name = "opzPOSIZIONArestayoAVETTA"
        Me.Position2Radio.Size = New System.Drawing.Size(120, 24)
        Me.Position2Radio.TabIndex = 4
        Me.Position2Radio.Text = "A vetta"
        '
        'Position1Radio
        '
        Me.Position1Radio.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Position1Radio.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Position1Radio.ForeColor = System.Drawing.Color.Blue
        Me.Position1Radio.Location = New System.Drawing.Point(8, 16)
        Me.Position1Radio.Name = "opzPOSIZIONEputrellaIN_OPERA"
        Me.Position1Radio.Size = New System.Drawing.Size(120, 24)
        Me.Position1Radio.TabIndex = 3
        Me.Position1Radio.Text = "In opera"
        '
        'fraGEOMETRIA
        '
        Me.fraGEOMETRIA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraGEOMETRIA.Controls.Add(Me.NinthNumericBox)
        Me.fraGEOMETRIA.Controls.Add(Me.LengthBox)
        Me.fraGEOMETRIA.Controls.Add(Me.GuideLabel2)
        Me.fraGEOMETRIA.Controls.Add(Me.GuideLabel1)
        Me.fraGEOMETRIA.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGEOMETRIA.ForeColor = System.Drawing.Color.Blue
        Me.fraGEOMETRIA.Location = New System.Drawing.Point(8, 64)
        Me.fraGEOMETRIA.Name = "fraGEOMETRIA"
        Me.fraGEOMETRIA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGEOMETRIA.Size = New System.Drawing.Size(264, 70)
        Me.fraGEOMETRIA.TabIndex = 0
        Me.fraGEOMETRIA.TabStop = false
        Me.fraGEOMETRIA.Text = "Geometria del solaio"
        '
        'NinthNumericBox
        '
        Me.NinthNumericBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NinthNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.NinthNumericBox.ConsentiZero = true
        Me.NinthNumericBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthNumericBox.Location = New System.Drawing.Point(184, 38)
        Me.NinthNumericBox.MantieniColore = false
        Me.NinthNumericBox.Multiline = true
        Me.NinthNumericBox.Name = "nGiMp"
        Me.NinthNumericBox.NumeroCifreDecimali = 1
        Me.NinthNumericBox.SempreDecimali = false
        Me.NinthNumericBox.Size = New System.Drawing.Size(64, 22)
        Me.NinthNumericBox.TabIndex = 10
        Me.NinthNumericBox.Text = "0"
        Me.NinthNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NinthNumericBox.Valore = 0R
        Me.NinthNumericBox.ValoreMassimo = 100R
        Me.NinthNumericBox.ValoreMinimo = 0R
        '
        'LengthBox
        '
        Me.LengthBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LengthBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.LengthBox.ConsentiZero = true
        Me.LengthBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthBox.Location = New System.Drawing.Point(184, 16)
        Me.LengthBox.MantieniColore = false
        Me.LengthBox.Multiline = true
        Me.LengthBox.Name = "T_1"
        Me.LengthBox.NumeroCifreDecimali = 1
        Me.LengthBox.SempreDecimali = false
        Me.LengthBox.Size = New System.Drawing.Size(64, 22)
        Me.LengthBox.TabIndex = 0
        Me.LengthBox.Text = "0"
        Me.LengthBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LengthBox.Valore = 0R
        Me.LengthBox.ValoreMassimo = 1000R
        Me.LengthBox.ValoreMinimo = 0R
        '
        'GuideLabel2
        '
        Me.GuideLabel2.BackColor = System.Drawing.Color.Transparent
        Me.GuideLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.GuideLabel2.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuideLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GuideLabel2.Location = New System.Drawing.Point(56, 38)
        Me.GuideLabel2.Name = "sG2"
        Me.GuideLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GuideLabel2.Size = New System.Drawing.Size(120, 22)
        Me.GuideLabel2.TabIndex = 6
        Me.GuideLabel2.Text = "interasse putrelle"
        Me.GuideLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GuideLabel1
        '
        Me.GuideLabel1.BackColor = System.Drawing.Color.Transparent
        Me.GuideLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.GuideLabel1.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuideLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GuideLabel1.Location = New System.Drawing.Point(56, 16)
        Me.GuideLabel1.Name = "sG1"
        Me.GuideLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GuideLabel1.Size = New System.Drawing.Size(120, 22)
        Me.GuideLabel1.TabIndex = 4
        Me.GuideLabel1.Text = "interasse putrelle"
        Me.GuideLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraMATERIALI
        '
        Me.fraMATERIALI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraMATERIALI.Controls.Add(Me.cboTavellone)
        Me.fraMATERIALI.Controls.Add(Me.cboTipoDiFerro)
        Me.fraMATERIALI.Controls.Add(Me.cboPutrella)
        Me.fraMATERIALI.Controls.Add(Me.Fr02Label3)
        Me.fraMATERIALI.Controls.Add(Me.Fr02Label2)
        Me.fraMATERIALI.Controls.Add(Me.Fr02Label1)
        Me.fraMATERIALI.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMATERIALI.ForeColor = System.Drawing.Color.Blue
        Me.fraMATERIALI.Location = New System.Drawing.Point(8, 135)
        Me.fraMATERIALI.Name = "fraMATERIALI"
        Me.fraMATERIALI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMATERIALI.Size = New System.Drawing.Size(264, 100)
        Me.fraMATERIALI.TabIndex = 1
        Me.fraMATERIALI.TabStop = false
        Me.fraMATERIALI.Text = "Caratteristiche dei materiali"
        '
        'cboTavellone
        '
        Me.cboTavellone.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTavellone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTavellone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTavellone.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTavellone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTavellone.Items.AddRange(New Object() {"50 x 25 x 3", "60 x 25 x 3", "50 x 25 x 6", "60 x 25 x 6", "70 x 25 x 6", "80 x 25 x 6", "90 x 25 x 6", "100 x 25 x 6", "110 x 25 x 6", "120 x 25 x 6", "130 x 25 x 6", "140 x 25 x 6", "150 x 25 x 6", "160 x 25 x 6", "180 x 25 x 6", "200 x 25 x 6", "220 x 25 x 6", "50 x 25 x 8", "60 x 25 x 8", "80 x 25 x 8", "90 x 25 x 8", "100 x 25 x 8", "110 x 25 x 8", "120 x 25 x 8", "130 x 25 x 8", "140 x 25 x 8", "150 x 25 x 8", "160 x 25 x 8", "180 x 25 x 8", "200 x 25 x 8", "220 x 25 x 8", "50 x 25 x 10", "60 x 25 x 10", "80 x 25 x 10", "90 x 25 x 10", "100 x 25 x 10", "110 x 25 x 10", "120 x 25 x 10", "130 x 25 x 10", "140 x 25 x 10", "150 x 25 x 10", "160 x 25 x 10", "180 x 25 x 10", "200 x 25 x 10", "220 x 25 x 10"})
        Me.cboTavellone.Location = New System.Drawing.Point(160, 68)
        Me.cboTavellone.Name = "cboTavellone"
        Me.cboTavellone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTavellone.Size = New System.Drawing.Size(94, 24)
        Me.cboTavellone.TabIndex = 5
        '
        'cboTipoDiFerro
        '
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"FeB44k", "FeB38k", "FeB32k"})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(160, 44)
        Me.cboTipoDiFerro.Name = "cboTipoDiFerro"
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(94, 24)
        Me.cboTipoDiFerro.TabIndex = 4
        '
        'cboPutrella
        '
        Me.cboPutrella.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboPutrella.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPutrella.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPutrella.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPutrella.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPutrella.Items.AddRange(New Object() {"80", "100", "120", "140", "160", "180", "200", "220", "240", "250", "260", "280", "300", "320", "340", "360", "380", "400"})
        Me.cboPutrella.Location = New System.Drawing.Point(160, 20)
        Me.cboPutrella.Name = "cboPutrella"
        Me.cboPutrella.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPutrella.Size = New System.Drawing.Size(94, 24)
        Me.cboPutrella.TabIndex = 3
        '
        'Fr02Label3
        '
        Me.Fr02Label3.BackColor = System.Drawing.Color.Transparent
        Me.Fr02Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fr02Label3.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fr02Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fr02Label3.Location = New System.Drawing.Point(8, 68)
        Me.Fr02Label3.Name = "lblFR_02_3"
        Me.Fr02Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fr02Label3.Size = New System.Drawing.Size(144, 24)
        Me.Fr02Label3.TabIndex = 2
        Me.Fr02Label3.Text = "Tavellone"
        Me.Fr02Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fr02Label2
        '
        Me.Fr02Label2.BackColor = System.Drawing.Color.Transparent
        Me.Fr02Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fr02Label2.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fr02Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fr02Label2.Location = New System.Drawing.Point(8, 44)
        Me.Fr02Label2.Name = "lblFR_02_2"
        Me.Fr02Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fr02Label2.Size = New System.Drawing.Size(144, 24)
        Me.Fr02Label2.TabIndex = 1
        Me.Fr02Label2.Text = "Tipo di ferro"
        Me.Fr02Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fr02Label1
        '
        Me.Fr02Label1.BackColor = System.Drawing.Color.Transparent
        Me.Fr02Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fr02Label1.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fr02Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fr02Label1.Location = New System.Drawing.Point(8, 20)
        Me.Fr02Label1.Name = "lblFR_02_1"
        Me.Fr02Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fr02Label1.Size = New System.Drawing.Size(144, 24)
        Me.Fr02Label1.TabIndex = 0
        Me.Fr02Label1.Text = "Pezzo putrella"
        Me.Fr02Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraCOEFFICENTI
        '
        Me.fraCOEFFICENTI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraCOEFFICENTI.Controls.Add(Me.CoefPropostoM)
        Me.fraCOEFFICENTI.Controls.Add(Me.CoefPropostoI)
        Me.fraCOEFFICENTI.Controls.Add(Me.Label3)
        Me.fraCOEFFICENTI.Controls.Add(Me.MidspanBox)
        Me.fraCOEFFICENTI.Controls.Add(Me.FixedEndBox)
        Me.fraCOEFFICENTI.Controls.Add(Me.lblCoefficenti2)
        Me.fraCOEFFICENTI.Controls.Add(Me.lblCoefficenti1)
        Me.fraCOEFFICENTI.Controls.Add(Me.Fr03Label2)
        Me.fraCOEFFICENTI.Controls.Add(Me.Fr03Label1)
        Me.fraCOEFFICENTI.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCOEFFICENTI.ForeColor = System.Drawing.Color.Blue
        Me.fraCOEFFICENTI.Location = New System.Drawing.Point(8, 240)
        Me.fraCOEFFICENTI.Name = "fraCOEFFICENTI"
        Me.fraCOEFFICENTI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCOEFFICENTI.Size = New System.Drawing.Size(264, 88)
        Me.fraCOEFFICENTI.TabIndex = 3
        Me.fraCOEFFICENTI.TabStop = false
        Me.fraCOEFFICENTI.Text = "Coefficienti"
        '
        'CoefPropostoM
        '
        Me.CoefPropostoM.BackColor = System.Drawing.Color.Transparent
        Me.CoefPropostoM.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoefPropostoM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoefPropostoM.ForeColor = System.Drawing.Color.Black
        Me.CoefPropostoM.Location = New System.Drawing.Point(118, 56)
        Me.CoefPropostoM.Name = "CoefPropostoM"
        Me.CoefPropostoM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoefPropostoM.Size = New System.Drawing.Size(50, 22)
        Me.CoefPropostoM.TabIndex = 81
        Me.CoefPropostoM.Text = "k9"
        Me.CoefPropostoM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CoefPropostoI
        '
        Me.CoefPropostoI.BackColor = System.Drawing.Color.Transparent
        Me.CoefPropostoI.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoefPropostoI.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoefPropostoI.ForeColor = System.Drawing.Color.Black
        Me.CoefPropostoI.Location = New System.Drawing.Point(118, 28)
        Me.CoefPropostoI.Name = "CoefPropostoI"
        Me.CoefPropostoI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoefPropostoI.Size = New System.Drawing.Size(50, 22)
        Me.CoefPropostoI.TabIndex = 80
        Me.CoefPropostoI.Text = "k8"
        Me.CoefPropostoI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Moccasin
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(176, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 64)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "inserire (legno) 1-1,25-1,5"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MidspanBox
        '
        Me.MidspanBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MidspanBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.MidspanBox.ConsentiZero = false
        Me.MidspanBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MidspanBox.Location = New System.Drawing.Point(88, 56)
        Me.MidspanBox.MantieniColore = false
        Me.MidspanBox.Multiline = true
        Me.MidspanBox.Name = "K9Z"
        Me.MidspanBox.NumeroCifreDecimali = 0
        Me.MidspanBox.SempreDecimali = false
        Me.MidspanBox.Size = New System.Drawing.Size(30, 22)
        Me.MidspanBox.TabIndex = 3
        Me.MidspanBox.Text = "8"
        Me.MidspanBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MidspanBox.Valore = 8R
        Me.MidspanBox.ValoreMassimo = 24R
        Me.MidspanBox.ValoreMinimo = 8R
        '
        'FixedEndBox
        '
        Me.FixedEndBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FixedEndBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.FixedEndBox.ConsentiZero = false
        Me.FixedEndBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedEndBox.Location = New System.Drawing.Point(88, 28)
        Me.FixedEndBox.MantieniColore = false
        Me.FixedEndBox.Multiline = true
        Me.FixedEndBox.Name = "K8Z"
        Me.FixedEndBox.NumeroCifreDecimali = 0
        Me.FixedEndBox.SempreDecimali = false
        Me.FixedEndBox.Size = New System.Drawing.Size(30, 22)
        Me.FixedEndBox.TabIndex = 2
        Me.FixedEndBox.Text = "24"
        Me.FixedEndBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FixedEndBox.Valore = 24R
        Me.FixedEndBox.ValoreMassimo = 10000R
        Me.FixedEndBox.ValoreMinimo = 12R
        '
        'lblCoefficenti2
        '
        Me.lblCoefficenti2.BackColor = System.Drawing.Color.Transparent
        Me.lblCoefficenti2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCoefficenti2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefficenti2.ForeColor = System.Drawing.Color.Black
        Me.lblCoefficenti2.Location = New System.Drawing.Point(72, 56)
        Me.lblCoefficenti2.Name = "lblCoefficenti2"
        Me.lblCoefficenti2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCoefficenti2.Size = New System.Drawing.Size(17, 22)
        Me.lblCoefficenti2.TabIndex = 20
        Me.lblCoefficenti2.Text = "/"
        Me.lblCoefficenti2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCoefficenti1
        '
        Me.lblCoefficenti1.BackColor = System.Drawing.Color.Transparent
        Me.lblCoefficenti1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCoefficenti1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoefficenti1.ForeColor = System.Drawing.Color.Black
        Me.lblCoefficenti1.Location = New System.Drawing.Point(72, 28)
        Me.lblCoefficenti1.Name = "lblCoefficenti1"
        Me.lblCoefficenti1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCoefficenti1.Size = New System.Drawing.Size(17, 22)
        Me.lblCoefficenti1.TabIndex = 17
        Me.lblCoefficenti1.Text = "/"
        Me.lblCoefficenti1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fr03Label2
        '
        Me.Fr03Label2.BackColor = System.Drawing.Color.Transparent
        Me.Fr03Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fr03Label2.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fr03Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fr03Label2.Location = New System.Drawing.Point(8, 56)
        Me.Fr03Label2.Name = "lblFR_03_2"
        Me.Fr03Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fr03Label2.Size = New System.Drawing.Size(55, 22)
        Me.Fr03Label2.TabIndex = 1
        Me.Fr03Label2.Text = "COEFM"
        Me.Fr03Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fr03Label1
        '
        Me.Fr03Label1.BackColor = System.Drawing.Color.Transparent
        Me.Fr03Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fr03Label1.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fr03Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fr03Label1.Location = New System.Drawing.Point(8, 28)
        Me.Fr03Label1.Name = "lblFR__03_1"
        Me.Fr03Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fr03Label1.Size = New System.Drawing.Size(48, 22)
        Me.Fr03Label1.TabIndex = 0
        Me.Fr03Label1.Text = "COEFI"
        Me.Fr03Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraRISULTATI
        '
        Me.fraRISULTATI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRISULTATI.Controls.Add(Me.NinthNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.TenthNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.FifthNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.SixthNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.SeventhNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.EighthNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.SecondNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.ThirdNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.FourthNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.FirstNumericInput)
        Me.fraRISULTATI.Controls.Add(Me.Attenzione4)
        Me.fraRISULTATI.Controls.Add(Me.Attenzione3)
        Me.fraRISULTATI.Controls.Add(Me.Attenzione2)
        Me.fraRISULTATI.Controls.Add(Me.Attenzione1)
        Me.fraRISULTATI.Controls.Add(Me.lblCALCOLATI)
        Me.fraRISULTATI.Controls.Add(Me.ResultLabel6)
        Me.fraRISULTATI.Controls.Add(Me.ResultLabel5)
        Me.fraRISULTATI.Controls.Add(Me.lblVALORIAMMESSI)
        Me.fraRISULTATI.Controls.Add(Me.ResultLabel3)
        Me.fraRISULTATI.Controls.Add(Me.ResultLabel1)
        Me.fraRISULTATI.Controls.Add(Me.ResultLabel2)
        Me.fraRISULTATI.Controls.Add(Me.ResultLabel4)
        Me.fraRISULTATI.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRISULTATI.ForeColor = System.Drawing.Color.Crimson
        Me.fraRISULTATI.Location = New System.Drawing.Point(8, 330)
        Me.fraRISULTATI.Name = "fraRISULTATI"
        Me.fraRISULTATI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRISULTATI.Size = New System.Drawing.Size(488, 176)
        Me.fraRISULTATI.TabIndex = 43
        Me.fraRISULTATI.TabStop = false
        Me.fraRISULTATI.Text = "Risultati"
        '
        'NinthNumericInput
        '
        Me.NinthNumericInput.BackColor = System.Drawing.Color.Gold
        Me.NinthNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.NinthNumericInput.ConsentiZero = true
        Me.NinthNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthNumericInput.Location = New System.Drawing.Point(392, 76)
        Me.NinthNumericInput.MantieniColore = false
        Me.NinthNumericInput.Multiline = true
        Me.NinthNumericInput.Name = "YAG"
        Me.NinthNumericInput.NumeroCifreDecimali = 2
        Me.NinthNumericInput.SempreDecimali = true
        Me.NinthNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.NinthNumericInput.TabIndex = 81
        Me.NinthNumericInput.Text = "0"
        Me.NinthNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NinthNumericInput.Tronca = true
        Me.NinthNumericInput.Valore = 0R
        Me.NinthNumericInput.ValoreMassimo = 1E+09R
        Me.NinthNumericInput.ValoreMinimo = -1E+09R
        '
        'TenthNumericInput
        '
        Me.TenthNumericInput.BackColor = System.Drawing.Color.Gold
        Me.TenthNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.TenthNumericInput.ConsentiZero = true
        Me.TenthNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TenthNumericInput.Location = New System.Drawing.Point(392, 98)
        Me.TenthNumericInput.MantieniColore = false
        Me.TenthNumericInput.Multiline = true
        Me.TenthNumericInput.Name = "MZB"
        Me.TenthNumericInput.NumeroCifreDecimali = 2
        Me.TenthNumericInput.SempreDecimali = true
        Me.TenthNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.TenthNumericInput.TabIndex = 80
        Me.TenthNumericInput.Text = "0"
        Me.TenthNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TenthNumericInput.Tronca = true
        Me.TenthNumericInput.Valore = 0R
        Me.TenthNumericInput.ValoreMassimo = 1E+09R
        Me.TenthNumericInput.ValoreMinimo = -1E+09R
        '
        'FifthNumericInput
        '
        Me.FifthNumericInput.BackColor = System.Drawing.Color.Gold
        Me.FifthNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.FifthNumericInput.ConsentiZero = true
        Me.FifthNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthNumericInput.Location = New System.Drawing.Point(296, 98)
        Me.FifthNumericInput.MantieniColore = false
        Me.FifthNumericInput.Multiline = true
        Me.FifthNumericInput.Name = "MBrid"
        Me.FifthNumericInput.NumeroCifreDecimali = 2
        Me.FifthNumericInput.SempreDecimali = true
        Me.FifthNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.FifthNumericInput.TabIndex = 79
        Me.FifthNumericInput.Text = "0"
        Me.FifthNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FifthNumericInput.Tronca = true
        Me.FifthNumericInput.Valore = 0R
        Me.FifthNumericInput.ValoreMassimo = 1E+09R
        Me.FifthNumericInput.ValoreMinimo = -1E+09R
        '
        'SixthNumericInput
        '
        Me.SixthNumericInput.BackColor = System.Drawing.Color.Gold
        Me.SixthNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.SixthNumericInput.ConsentiZero = true
        Me.SixthNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthNumericInput.Location = New System.Drawing.Point(296, 76)
        Me.SixthNumericInput.MantieniColore = false
        Me.SixthNumericInput.Multiline = true
        Me.SixthNumericInput.Name = "Qtronco"
        Me.SixthNumericInput.NumeroCifreDecimali = 2
        Me.SixthNumericInput.SempreDecimali = true
        Me.SixthNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.SixthNumericInput.TabIndex = 78
        Me.SixthNumericInput.Text = "0"
        Me.SixthNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SixthNumericInput.Tronca = true
        Me.SixthNumericInput.Valore = 0R
        Me.SixthNumericInput.ValoreMassimo = 1E+09R
        Me.SixthNumericInput.ValoreMinimo = -1E+09R
        '
        'SeventhNumericInput
        '
        Me.SeventhNumericInput.BackColor = System.Drawing.Color.Gold
        Me.SeventhNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.SeventhNumericInput.ConsentiZero = true
        Me.SeventhNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhNumericInput.Location = New System.Drawing.Point(296, 54)
        Me.SeventhNumericInput.MantieniColore = false
        Me.SeventhNumericInput.Multiline = true
        Me.SeventhNumericInput.Name = "Wnec"
        Me.SeventhNumericInput.NumeroCifreDecimali = 2
        Me.SeventhNumericInput.SempreDecimali = true
        Me.SeventhNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.SeventhNumericInput.TabIndex = 77
        Me.SeventhNumericInput.Text = "0"
        Me.SeventhNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SeventhNumericInput.Tronca = true
        Me.SeventhNumericInput.Valore = 0R
        Me.SeventhNumericInput.ValoreMassimo = 1E+09R
        Me.SeventhNumericInput.ValoreMinimo = -1E+09R
        '
        'EighthNumericInput
        '
        Me.EighthNumericInput.BackColor = System.Drawing.Color.Gold
        Me.EighthNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.EighthNumericInput.ConsentiZero = true
        Me.EighthNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthNumericInput.Location = New System.Drawing.Point(296, 32)
        Me.EighthNumericInput.MantieniColore = false
        Me.EighthNumericInput.Multiline = true
        Me.EighthNumericInput.Name = "q_solaio"
        Me.EighthNumericInput.NumeroCifreDecimali = 2
        Me.EighthNumericInput.SempreDecimali = true
        Me.EighthNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.EighthNumericInput.TabIndex = 76
        Me.EighthNumericInput.Text = "0"
        Me.EighthNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EighthNumericInput.Tronca = true
        Me.EighthNumericInput.Valore = 0R
        Me.EighthNumericInput.ValoreMassimo = 1E+09R
        Me.EighthNumericInput.ValoreMinimo = -1E+09R
        '
        'SecondNumericInput
        '
        Me.SecondNumericInput.BackColor = System.Drawing.Color.Gold
        Me.SecondNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.SecondNumericInput.ConsentiZero = true
        Me.SecondNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondNumericInput.Location = New System.Drawing.Point(392, 142)
        Me.SecondNumericInput.MantieniColore = false
        Me.SecondNumericInput.Multiline = true
        Me.SecondNumericInput.Name = "q_part"
        Me.SecondNumericInput.NumeroCifreDecimali = 2
        Me.SecondNumericInput.SempreDecimali = true
        Me.SecondNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.SecondNumericInput.TabIndex = 75
        Me.SecondNumericInput.Text = "0"
        Me.SecondNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SecondNumericInput.Tronca = true
        Me.SecondNumericInput.Valore = 0R
        Me.SecondNumericInput.ValoreMassimo = 1E+09R
        Me.SecondNumericInput.ValoreMinimo = -1E+09R
        '
        'ThirdNumericInput
        '
        Me.ThirdNumericInput.BackColor = System.Drawing.Color.Gold
        Me.ThirdNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.ThirdNumericInput.ConsentiZero = true
        Me.ThirdNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdNumericInput.Location = New System.Drawing.Point(392, 120)
        Me.ThirdNumericInput.MantieniColore = false
        Me.ThirdNumericInput.Multiline = true
        Me.ThirdNumericInput.Name = "Aeff"
        Me.ThirdNumericInput.NumeroCifreDecimali = 2
        Me.ThirdNumericInput.SempreDecimali = true
        Me.ThirdNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.ThirdNumericInput.TabIndex = 74
        Me.ThirdNumericInput.Text = "0"
        Me.ThirdNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ThirdNumericInput.Tronca = true
        Me.ThirdNumericInput.Valore = 0R
        Me.ThirdNumericInput.ValoreMassimo = 1E+09R
        Me.ThirdNumericInput.ValoreMinimo = -1E+09R
        '
        'FourthNumericInput
        '
        Me.FourthNumericInput.BackColor = System.Drawing.Color.Gold
        Me.FourthNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.FourthNumericInput.ConsentiZero = true
        Me.FourthNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthNumericInput.Location = New System.Drawing.Point(296, 142)
        Me.FourthNumericInput.MantieniColore = false
        Me.FourthNumericInput.Multiline = true
        Me.FourthNumericInput.Name = "JeffN"
        Me.FourthNumericInput.NumeroCifreDecimali = 2
        Me.FourthNumericInput.SempreDecimali = true
        Me.FourthNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.FourthNumericInput.TabIndex = 73
        Me.FourthNumericInput.Text = "0"
        Me.FourthNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FourthNumericInput.Tronca = true
        Me.FourthNumericInput.Valore = 0R
        Me.FourthNumericInput.ValoreMassimo = 1E+09R
        Me.FourthNumericInput.ValoreMinimo = -1E+09R
        '
        'FirstNumericInput
        '
        Me.FirstNumericInput.BackColor = System.Drawing.Color.Gold
        Me.FirstNumericInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.FirstNumericInput.ConsentiZero = true
        Me.FirstNumericInput.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNumericInput.Location = New System.Drawing.Point(296, 120)
        Me.FirstNumericInput.MantieniColore = false
        Me.FirstNumericInput.Multiline = true
        Me.FirstNumericInput.Name = "JeffX"
        Me.FirstNumericInput.NumeroCifreDecimali = 2
        Me.FirstNumericInput.SempreDecimali = true
        Me.FirstNumericInput.Size = New System.Drawing.Size(64, 22)
        Me.FirstNumericInput.TabIndex = 72
        Me.FirstNumericInput.Text = "0"
        Me.FirstNumericInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FirstNumericInput.Tronca = true
        Me.FirstNumericInput.Valore = 0R
        Me.FirstNumericInput.ValoreMassimo = 1E+09R
        Me.FirstNumericInput.ValoreMinimo = -1E+09R
        '
        'Attenzione4
        '
        Me.Attenzione4.BackColor = System.Drawing.Color.Transparent
        Me.Attenzione4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Attenzione4.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attenzione4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Attenzione4.Location = New System.Drawing.Point(368, 142)
        Me.Attenzione4.Name = "Attenzione4"
        Me.Attenzione4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Attenzione4.Size = New System.Drawing.Size(17, 22)
        Me.Attenzione4.TabIndex = 60
        Me.Attenzione4.Text = "! ! !"
        Me.Attenzione4.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Attenzione3
        '
        Me.Attenzione3.BackColor = System.Drawing.Color.Transparent
        Me.Attenzione3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Attenzione3.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attenzione3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Attenzione3.Location = New System.Drawing.Point(368, 120)
        Me.Attenzione3.Name = "Attenzione3"
        Me.Attenzione3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Attenzione3.Size = New System.Drawing.Size(17, 22)
        Me.Attenzione3.TabIndex = 59
        Me.Attenzione3.Text = "! !"
        Me.Attenzione3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Attenzione2
        '
        Me.Attenzione2.BackColor = System.Drawing.Color.Transparent
        Me.Attenzione2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Attenzione2.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attenzione2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Attenzione2.Location = New System.Drawing.Point(368, 98)
        Me.Attenzione2.Name = "Attenzione2"
        Me.Attenzione2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Attenzione2.Size = New System.Drawing.Size(17, 22)
        Me.Attenzione2.TabIndex = 58
        Me.Attenzione2.Text = "! !"
        Me.Attenzione2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Attenzione1
        '
        Me.Attenzione1.BackColor = System.Drawing.Color.Transparent
        Me.Attenzione1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Attenzione1.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attenzione1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Attenzione1.Location = New System.Drawing.Point(368, 76)
        Me.Attenzione1.Name = "Attenzione1"
        Me.Attenzione1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Attenzione1.Size = New System.Drawing.Size(17, 22)
        Me.Attenzione1.TabIndex = 57
        Me.Attenzione1.Text = "!"
        Me.Attenzione1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblCALCOLATI
        '
        Me.lblCALCOLATI.BackColor = System.Drawing.Color.Transparent
        Me.lblCALCOLATI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCALCOLATI.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCALCOLATI.ForeColor = System.Drawing.Color.Crimson
        Me.lblCALCOLATI.Location = New System.Drawing.Point(288, 16)
        Me.lblCALCOLATI.Name = "lblCALCOLATI"
        Me.lblCALCOLATI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCALCOLATI.Size = New System.Drawing.Size(83, 15)
        Me.lblCALCOLATI.TabIndex = 43
        Me.lblCALCOLATI.Text = "CALCOLATO"
        Me.lblCALCOLATI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResultLabel6
        '
        Me.ResultLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel6.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel6.Location = New System.Drawing.Point(40, 142)
        Me.ResultLabel6.Name = "sR6"
        Me.ResultLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel6.Size = New System.Drawing.Size(250, 22)
        Me.ResultLabel6.TabIndex = 55
        Me.ResultLabel6.Text = "momento di inerzia efficace"
        Me.ResultLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel5
        '
        Me.ResultLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel5.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel5.Location = New System.Drawing.Point(40, 120)
        Me.ResultLabel5.Name = "sR5"
        Me.ResultLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel5.Size = New System.Drawing.Size(250, 22)
        Me.ResultLabel5.TabIndex = 53
        Me.ResultLabel5.Text = "area della sezione efficace"
        Me.ResultLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVALORIAMMESSI
        '
        Me.lblVALORIAMMESSI.BackColor = System.Drawing.Color.Transparent
        Me.lblVALORIAMMESSI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVALORIAMMESSI.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVALORIAMMESSI.ForeColor = System.Drawing.Color.Crimson
        Me.lblVALORIAMMESSI.Location = New System.Drawing.Point(384, 16)
        Me.lblVALORIAMMESSI.Name = "lblVALORIAMMESSI"
        Me.lblVALORIAMMESSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVALORIAMMESSI.Size = New System.Drawing.Size(81, 31)
        Me.lblVALORIAMMESSI.TabIndex = 44
        Me.lblVALORIAMMESSI.Text = "VALORE AMMISSIBILE"
        Me.lblVALORIAMMESSI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResultLabel3
        '
        Me.ResultLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel3.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel3.Location = New System.Drawing.Point(40, 76)
        Me.ResultLabel3.Name = "sR3"
        Me.ResultLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel3.Size = New System.Drawing.Size(250, 22)
        Me.ResultLabel3.TabIndex = 49
        Me.ResultLabel3.Text = "carico critico verifica intradosso"
        Me.ResultLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel1
        '
        Me.ResultLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel1.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel1.Location = New System.Drawing.Point(40, 32)
        Me.ResultLabel1.Name = "sR1"
        Me.ResultLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel1.Size = New System.Drawing.Size(250, 22)
        Me.ResultLabel1.TabIndex = 45
        Me.ResultLabel1.Text = "carico di precompressione"
        Me.ResultLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel2
        '
        Me.ResultLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel2.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel2.Location = New System.Drawing.Point(40, 56)
        Me.ResultLabel2.Name = "sR2"
        Me.ResultLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel2.Size = New System.Drawing.Size(250, 22)
        Me.ResultLabel2.TabIndex = 47
        Me.ResultLabel2.Text = "carico critico verifica estradosso"
        Me.ResultLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel4
        '
        Me.ResultLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel4.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel4.Location = New System.Drawing.Point(40, 98)
        Me.ResultLabel4.Name = "sR4"
        Me.ResultLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel4.Size = New System.Drawing.Size(250, 22)
        Me.ResultLabel4.TabIndex = 51
        Me.ResultLabel4.Text = "carico critico verifica esercizio"
        Me.ResultLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdEsci
        '
        Me.cmdEsci.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.cmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEsci.Image = My.Resources.Resources.WAYOUT
        Me.cmdEsci.Location = New System.Drawing.Point(512, 450)
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEsci.Size = New System.Drawing.Size(74, 50)
        Me.cmdEsci.TabIndex = 70
        Me.cmdEsci.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdEsci.UseVisualStyleBackColor = false
        '
        'cmdSTAMPA
        '
        Me.cmdSTAMPA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.cmdSTAMPA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSTAMPA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSTAMPA.Image = My.Resources.Resources.Printer
        Me.cmdSTAMPA.Location = New System.Drawing.Point(512, 390)
        Me.cmdSTAMPA.Name = "cmdSTAMPA"
        Me.cmdSTAMPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSTAMPA.Size = New System.Drawing.Size(74, 50)
        Me.cmdSTAMPA.TabIndex = 69
        Me.cmdSTAMPA.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdSTAMPA.UseVisualStyleBackColor = false
        '
        'cmdCalcola
        '
        Me.cmdCalcola.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.cmdCalcola.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcola.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcola.Image = My.Resources.Resources.CALC
        Me.cmdCalcola.Location = New System.Drawing.Point(512, 336)
        Me.cmdCalcola.Name = "cmdCalcola"
        Me.cmdCalcola.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcola.Size = New System.Drawing.Size(74, 48)
        Me.cmdCalcola.TabIndex = 68
        Me.cmdCalcola.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCalcola.UseVisualStyleBackColor = false
        '
        'fraCARICHIDIRETTI
        '
        Me.fraCARICHIDIRETTI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraCARICHIDIRETTI.Controls.Add(Me.SeventhNumericBox)
        Me.fraCARICHIDIRETTI.Controls.Add(Me.JoistWeightLabel1)
        Me.fraCARICHIDIRETTI.Controls.Add(Me.JoistWeightLabel2)
        Me.fraCARICHIDIRETTI.Controls.Add(Me.EighthNumericBox)
        Me.fraCARICHIDIRETTI.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCARICHIDIRETTI.ForeColor = System.Drawing.Color.Navy
        Me.fraCARICHIDIRETTI.Location = New System.Drawing.Point(16, 224)
        Me.fraCARICHIDIRETTI.Name = "fraCARICHIDIRETTI"
        Me.fraCARICHIDIRETTI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCARICHIDIRETTI.Size = New System.Drawing.Size(272, 77)
        Me.fraCARICHIDIRETTI.TabIndex = 1
        Me.fraCARICHIDIRETTI.TabStop = false
        Me.fraCARICHIDIRETTI.Text = "CARICHI DIRETTI"
        '
        'SeventhNumericBox
        '
        Me.SeventhNumericBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SeventhNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SeventhNumericBox.ConsentiZero = true
        Me.SeventhNumericBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhNumericBox.Location = New System.Drawing.Point(176, 46)
        Me.SeventhNumericBox.MantieniColore = false
        Me.SeventhNumericBox.Multiline = true
        Me.SeventhNumericBox.Name = "IncGamma"
        Me.SeventhNumericBox.NumeroCifreDecimali = 1
        Me.SeventhNumericBox.SempreDecimali = false
        Me.SeventhNumericBox.Size = New System.Drawing.Size(64, 22)
        Me.SeventhNumericBox.TabIndex = 3
        Me.SeventhNumericBox.Text = "0"
        Me.SeventhNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SeventhNumericBox.Valore = 0R
        Me.SeventhNumericBox.ValoreMassimo = 1000R
        Me.SeventhNumericBox.ValoreMinimo = 0R
        '
        'JoistWeightLabel1
        '
        Me.JoistWeightLabel1.BackColor = System.Drawing.Color.Transparent
        Me.JoistWeightLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.JoistWeightLabel1.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JoistWeightLabel1.ForeColor = System.Drawing.Color.Black
        Me.JoistWeightLabel1.Location = New System.Drawing.Point(8, 24)
        Me.JoistWeightLabel1.Name = "sCP1"
        Me.JoistWeightLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JoistWeightLabel1.Size = New System.Drawing.Size(152, 22)
        Me.JoistWeightLabel1.TabIndex = 0
        Me.JoistWeightLabel1.Text = "Peso specifico materiale"
        Me.JoistWeightLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'JoistWeightLabel2
        '
        Me.JoistWeightLabel2.BackColor = System.Drawing.Color.Transparent
        Me.JoistWeightLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.JoistWeightLabel2.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JoistWeightLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JoistWeightLabel2.Location = New System.Drawing.Point(8, 46)
        Me.JoistWeightLabel2.Name = "sCP2"
        Me.JoistWeightLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JoistWeightLabel2.Size = New System.Drawing.Size(152, 22)
        Me.JoistWeightLabel2.TabIndex = 1
        Me.JoistWeightLabel2.Text = "incidenza controsoffitto"
        Me.JoistWeightLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EighthNumericBox
        '
        Me.EighthNumericBox.BackColor = System.Drawing.Color.Gold
        Me.EighthNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.EighthNumericBox.ConsentiZero = true
        Me.EighthNumericBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthNumericBox.ForeColor = System.Drawing.Color.Black
        Me.EighthNumericBox.Location = New System.Drawing.Point(176, 24)
        Me.EighthNumericBox.MantieniColore = false
        Me.EighthNumericBox.Multiline = true
        Me.EighthNumericBox.Name = "GammaMc"
        Me.EighthNumericBox.NumeroCifreDecimali = 1
        Me.EighthNumericBox.ReadOnly = true
        Me.EighthNumericBox.SempreDecimali = false
        Me.EighthNumericBox.Size = New System.Drawing.Size(64, 22)
        Me.EighthNumericBox.TabIndex = 2
        Me.EighthNumericBox.Text = "30"
        Me.EighthNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EighthNumericBox.Valore = 0R
        Me.EighthNumericBox.ValoreMassimo = 1000R
        Me.EighthNumericBox.ValoreMinimo = 0R
        '
        'fraCARICHIRIPARTITI
        '
        Me.fraCARICHIRIPARTITI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.Label2)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.ThirdButton)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.SecondButton)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.FirstButton)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.FirstNumericBox)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.SecondNumericBox)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.ThirdNumericBox)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.FourthNumericBox)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.FifthNumericBox)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.SixthNumericBox)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel6)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel5)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel4)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel3)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel2)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel1)
        Me.fraCARICHIRIPARTITI.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCARICHIRIPARTITI.ForeColor = System.Drawing.Color.Navy
        Me.fraCARICHIRIPARTITI.Location = New System.Drawing.Point(16, 24)
        Me.fraCARICHIRIPARTITI.Name = "fraCARICHIRIPARTITI"
        Me.fraCARICHIRIPARTITI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCARICHIRIPARTITI.Size = New System.Drawing.Size(272, 184)
        Me.fraCARICHIRIPARTITI.TabIndex = 0
        Me.fraCARICHIRIPARTITI.TabStop = false
        Me.fraCARICHIRIPARTITI.Text = "CARICHI RIPARTITI"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Moccasin
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 165)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(266, 16)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Cambiare i valori per modificare manualmente"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ThirdButton
        '
        Me.ThirdButton.BackColor = System.Drawing.Color.Chartreuse
        Me.ThirdButton.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdButton.ForeColor = System.Drawing.Color.ForestGreen
        Me.ThirdButton.Image = CType(resources.GetObject("Button3.Image"),System.Drawing.Image)
        Me.ThirdButton.Location = New System.Drawing.Point(240, 104)
        Me.ThirdButton.Name = "Button3"
        Me.ThirdButton.Size = New System.Drawing.Size(24, 23)
        Me.ThirdButton.TabIndex = 77
        Me.ThirdButton.UseVisualStyleBackColor = false
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.Chartreuse
        Me.SecondButton.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondButton.ForeColor = System.Drawing.Color.ForestGreen
        Me.SecondButton.Image = CType(resources.GetObject("Button2.Image"),System.Drawing.Image)
        Me.SecondButton.Location = New System.Drawing.Point(240, 40)
        Me.SecondButton.Name = "Button2"
        Me.SecondButton.Size = New System.Drawing.Size(24, 23)
        Me.SecondButton.TabIndex = 76
        Me.SecondButton.UseVisualStyleBackColor = false
        '
        'FirstButton
        '
        Me.FirstButton.BackColor = System.Drawing.Color.Chartreuse
        Me.FirstButton.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.ForeColor = System.Drawing.Color.ForestGreen
        Me.FirstButton.Image = CType(resources.GetObject("Button1.Image"),System.Drawing.Image)
        Me.FirstButton.Location = New System.Drawing.Point(240, 16)
        Me.FirstButton.Name = "Button1"
        Me.FirstButton.Size = New System.Drawing.Size(24, 23)
        Me.FirstButton.TabIndex = 75
        Me.FirstButton.UseVisualStyleBackColor = false
        '
        'FirstNumericBox
        '
        Me.FirstNumericBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FirstNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.FirstNumericBox.ConsentiZero = true
        Me.FirstNumericBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNumericBox.Location = New System.Drawing.Point(176, 126)
        Me.FirstNumericBox.MantieniColore = false
        Me.FirstNumericBox.Multiline = true
        Me.FirstNumericBox.Name = "G5perc"
        Me.FirstNumericBox.NumeroCifreDecimali = 1
        Me.FirstNumericBox.SempreDecimali = false
        Me.FirstNumericBox.Size = New System.Drawing.Size(64, 22)
        Me.FirstNumericBox.TabIndex = 12
        Me.FirstNumericBox.Text = "0"
        Me.FirstNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FirstNumericBox.Valore = 0R
        Me.FirstNumericBox.ValoreMassimo = 1000R
        Me.FirstNumericBox.ValoreMinimo = 0R
        '
        'SecondNumericBox
        '
        Me.SecondNumericBox.BackColor = System.Drawing.Color.Chartreuse
        Me.SecondNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SecondNumericBox.ConsentiZero = true
        Me.SecondNumericBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondNumericBox.Location = New System.Drawing.Point(176, 104)
        Me.SecondNumericBox.MantieniColore = false
        Me.SecondNumericBox.Multiline = true
        Me.SecondNumericBox.Name = "PP_solaio"
        Me.SecondNumericBox.NumeroCifreDecimali = 1
        Me.SecondNumericBox.ReadOnly = true
        Me.SecondNumericBox.SempreDecimali = false
        Me.SecondNumericBox.Size = New System.Drawing.Size(64, 22)
        Me.SecondNumericBox.TabIndex = 11
        Me.SecondNumericBox.Text = "0"
        Me.SecondNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SecondNumericBox.Valore = 0R
        Me.SecondNumericBox.ValoreMassimo = 1000R
        Me.SecondNumericBox.ValoreMinimo = 0R
        '
        'ThirdNumericBox
        '
        Me.ThirdNumericBox.BackColor = System.Drawing.Color.Gold
        Me.ThirdNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.ThirdNumericBox.ConsentiZero = true
        Me.ThirdNumericBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdNumericBox.ForeColor = System.Drawing.Color.Black
        Me.ThirdNumericBox.Location = New System.Drawing.Point(176, 82)
        Me.ThirdNumericBox.MantieniColore = false
        Me.ThirdNumericBox.Multiline = true
        Me.ThirdNumericBox.Name = "interassePUTRELLE"
        Me.ThirdNumericBox.NumeroCifreDecimali = 1
        Me.ThirdNumericBox.ReadOnly = true
        Me.ThirdNumericBox.SempreDecimali = false
        Me.ThirdNumericBox.Size = New System.Drawing.Size(64, 22)
        Me.ThirdNumericBox.TabIndex = 10
        Me.ThirdNumericBox.Text = "0"
        Me.ThirdNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ThirdNumericBox.Valore = 0R
        Me.ThirdNumericBox.ValoreMassimo = 1000R
        Me.ThirdNumericBox.ValoreMinimo = 0R
        '
        'FourthNumericBox
        '
        Me.FourthNumericBox.BackColor = System.Drawing.Color.Gold
        Me.FourthNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.FourthNumericBox.ConsentiZero = true
        Me.FourthNumericBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthNumericBox.ForeColor = System.Drawing.Color.Black
        Me.FourthNumericBox.Location = New System.Drawing.Point(176, 60)
        Me.FourthNumericBox.MantieniColore = false
        Me.FourthNumericBox.Multiline = true
        Me.FourthNumericBox.Name = "incid_putrelle"
        Me.FourthNumericBox.NumeroCifreDecimali = 1
        Me.FourthNumericBox.ReadOnly = true
        Me.FourthNumericBox.SempreDecimali = false
        Me.FourthNumericBox.Size = New System.Drawing.Size(64, 22)
        Me.FourthNumericBox.TabIndex = 9
        Me.FourthNumericBox.Text = "0"
        Me.FourthNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FourthNumericBox.Valore = 0R
        Me.FourthNumericBox.ValoreMassimo = 1000R
        Me.FourthNumericBox.ValoreMinimo = 0R
        '
        'FifthNumericBox
        '
        Me.FifthNumericBox.BackColor = System.Drawing.Color.Chartreuse
        Me.FifthNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.FifthNumericBox.ConsentiZero = true
        Me.FifthNumericBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthNumericBox.Location = New System.Drawing.Point(176, 38)
        Me.FifthNumericBox.MantieniColore = false
        Me.FifthNumericBox.Multiline = true
        Me.FifthNumericBox.Name = "Qperc"
        Me.FifthNumericBox.NumeroCifreDecimali = 1
        Me.FifthNumericBox.ReadOnly = true
        Me.FifthNumericBox.SempreDecimali = false
        Me.FifthNumericBox.Size = New System.Drawing.Size(64, 22)
        Me.FifthNumericBox.TabIndex = 8
        Me.FifthNumericBox.Text = "0"
        Me.FifthNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FifthNumericBox.Valore = 0R
        Me.FifthNumericBox.ValoreMassimo = 1000R
        Me.FifthNumericBox.ValoreMinimo = 0R
        '
        'SixthNumericBox
        '
        Me.SixthNumericBox.BackColor = System.Drawing.Color.Chartreuse
        Me.SixthNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SixthNumericBox.ConsentiZero = true
        Me.SixthNumericBox.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthNumericBox.Location = New System.Drawing.Point(176, 16)
        Me.SixthNumericBox.MantieniColore = false
        Me.SixthNumericBox.Multiline = true
        Me.SixthNumericBox.Name = "Qrip_solaio"
        Me.SixthNumericBox.NumeroCifreDecimali = 1
        Me.SixthNumericBox.ReadOnly = true
        Me.SixthNumericBox.SempreDecimali = false
        Me.SixthNumericBox.Size = New System.Drawing.Size(64, 22)
        Me.SixthNumericBox.TabIndex = 7
        Me.SixthNumericBox.Text = "0"
        Me.SixthNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SixthNumericBox.Valore = 0R
        Me.SixthNumericBox.ValoreMassimo = 1000R
        Me.SixthNumericBox.ValoreMinimo = 0R
        '
        'LoadLabel6
        '
        Me.LoadLabel6.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel6.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel6.Location = New System.Drawing.Point(16, 126)
        Me.LoadLabel6.Name = "sCR6"
        Me.LoadLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel6.Size = New System.Drawing.Size(152, 22)
        Me.LoadLabel6.TabIndex = 6
        Me.LoadLabel6.Text = "cv rip solaio 15% [g5perc]"
        Me.LoadLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LoadLabel5
        '
        Me.LoadLabel5.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel5.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel5.Location = New System.Drawing.Point(16, 104)
        Me.LoadLabel5.Name = "sCR5"
        Me.LoadLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel5.Size = New System.Drawing.Size(152, 22)
        Me.LoadLabel5.TabIndex = 5
        Me.LoadLabel5.Text = "pp solaio [PP_SOLAIO]"
        Me.LoadLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LoadLabel4
        '
        Me.LoadLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel4.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel4.ForeColor = System.Drawing.Color.Black
        Me.LoadLabel4.Location = New System.Drawing.Point(16, 82)
        Me.LoadLabel4.Name = "sCR4"
        Me.LoadLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel4.Size = New System.Drawing.Size(152, 22)
        Me.LoadLabel4.TabIndex = 4
        Me.LoadLabel4.Text = "interasse putrelle [FR_05]"
        Me.LoadLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LoadLabel3
        '
        Me.LoadLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel3.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel3.ForeColor = System.Drawing.Color.Black
        Me.LoadLabel3.Location = New System.Drawing.Point(16, 60)
        Me.LoadLabel3.Name = "sCR3"
        Me.LoadLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel3.Size = New System.Drawing.Size(152, 22)
        Me.LoadLabel3.TabIndex = 3
        Me.LoadLabel3.Text = "incidenza putrelle [FR_04]"
        Me.LoadLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LoadLabel2
        '
        Me.LoadLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel2.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel2.Location = New System.Drawing.Point(16, 38)
        Me.LoadLabel2.Name = "sCR2"
        Me.LoadLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel2.Size = New System.Drawing.Size(152, 22)
        Me.LoadLabel2.TabIndex = 2
        Me.LoadLabel2.Text = "perc.conduttura [QPERC]"
        Me.LoadLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LoadLabel1
        '
        Me.LoadLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel1.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel1.Location = New System.Drawing.Point(16, 16)
        Me.LoadLabel1.Name = "sCR1"
        Me.LoadLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel1.Size = New System.Drawing.Size(152, 22)
        Me.LoadLabel1.TabIndex = 1
        Me.LoadLabel1.Text = "carichi ripart. solaio [Qrip_solaio]"
        Me.LoadLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.fraCARICHIRIPARTITI)
        Me.GroupBox1.Controls.Add(Me.fraCARICHIDIRETTI)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(280, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 320)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "CARICHI"
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Coral
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusLabel.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Location = New System.Drawing.Point(0, 509)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(598, 24)
        Me.StatusLabel.TabIndex = 125
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Solaio_Putrelle
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(598, 533)
        Me.ControlBox = false
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdEsci)
        Me.Controls.Add(Me.cmdSTAMPA)
        Me.Controls.Add(Me.cmdCalcola)
        Me.Controls.Add(Me.fraRISULTATI)
        Me.Controls.Add(Me.fraCOEFFICENTI)
        Me.Controls.Add(Me.fraMATERIALI)
        Me.Controls.Add(Me.fraGEOMETRIA)
        Me.Controls.Add(Me.fraPOSIZIONE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Solaio_Putrelle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SOLAIO CON PUTRELLE - VERIFICA FLESSIONE"
        Me.fraPOSIZIONE.ResumeLayout(false)
        Me.fraGEOMETRIA.ResumeLayout(false)
        Me.fraGEOMETRIA.PerformLayout
        Me.fraMATERIALI.ResumeLayout(false)
        Me.fraCOEFFICENTI.ResumeLayout(false)
        Me.fraCOEFFICENTI.PerformLayout
        Me.fraRISULTATI.ResumeLayout(false)
        Me.fraRISULTATI.PerformLayout
        Me.fraCARICHIDIRETTI.ResumeLayout(false)
        Me.fraCARICHIDIRETTI.PerformLayout
        Me.fraCARICHIRIPARTITI.ResumeLayout(false)
        Me.fraCARICHIRIPARTITI.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
End Class
