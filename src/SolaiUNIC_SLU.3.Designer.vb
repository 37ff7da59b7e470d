Partial Class SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SolaiUNIC_TA))
        Me.cmdEsci = New System.Windows.Forms.Button()
        Me.cmdCalcola = New System.Windows.Forms.Button()
        Me.fraSBALZI = New System.Windows.Forms.GroupBox()
        Me.DecimalBox4 = New BoxNumerico.BoxNumerico()
        Me.DecimalBox3 = New BoxNumerico.BoxNumerico()
        Me.DecimalBox2 = New BoxNumerico.BoxNumerico()
        Me.DecimalBox1 = New BoxNumerico.BoxNumerico()
        Me.StepBox2 = New BoxNumerico.BoxNumerico()
        Me.StepBox4 = New BoxNumerico.BoxNumerico()
        Me.StepBox3 = New BoxNumerico.BoxNumerico()
        Me.StepBox1 = New BoxNumerico.BoxNumerico()
        Me.cboSolettina_Sbalzo_D = New System.Windows.Forms.ComboBox()
        Me.cboTavellone_Sbalzo_D = New System.Windows.Forms.ComboBox()
        Me.cboSolettina_Sbalzo_S = New System.Windows.Forms.ComboBox()
        Me.cboTavellone_Sbalzo_S = New System.Windows.Forms.ComboBox()
        Me.lblSbalzi_11 = New System.Windows.Forms.Label()
        Me.lblSbalzi_10 = New System.Windows.Forms.Label()
        Me.lblSbalzi_9 = New System.Windows.Forms.Label()
        Me.lblSbalzi_8 = New System.Windows.Forms.Label()
        Me.lblSbalzi_7 = New System.Windows.Forms.Label()
        Me.lblSbalzi_6 = New System.Windows.Forms.Label()
        Me.lblSbalzi_5 = New System.Windows.Forms.Label()
        Me.lblSbalzi_4 = New System.Windows.Forms.Label()
        Me.lblSbalzi_3 = New System.Windows.Forms.Label()
        Me.lblSbalzi_2 = New System.Windows.Forms.Label()
        Me.lblSbalzi_1 = New System.Windows.Forms.Label()
        Me.lblSbalzi_0 = New System.Windows.Forms.Label()
        Me.lblADESTRA = New System.Windows.Forms.Label()
        Me.lblASINISTRA = New System.Windows.Forms.Label()
        Me.fraGEOMETRIA = New System.Windows.Forms.GroupBox()
        Me.NumericField14 = New BoxNumerico.BoxNumerico()
        Me.NumericField13 = New BoxNumerico.BoxNumerico()
        Me.NumericField12 = New BoxNumerico.BoxNumerico()
        Me.NumericField11 = New BoxNumerico.BoxNumerico()
        Me.NumericField10 = New BoxNumerico.BoxNumerico()
        Me.NumericField9 = New BoxNumerico.BoxNumerico()
        Me.NumericField8 = New BoxNumerico.BoxNumerico()
        Me.NumericField7 = New BoxNumerico.BoxNumerico()
        Me.NumericField6 = New BoxNumerico.BoxNumerico()
        Me.NumericField5 = New BoxNumerico.BoxNumerico()
        Me.NumericField4 = New BoxNumerico.BoxNumerico()
        Me.NumericField3 = New BoxNumerico.BoxNumerico()
        Me.NumericField2 = New BoxNumerico.BoxNumerico()
        Me.lblCampata = New System.Windows.Forms.Label()
        Me.NcLabel6 = New System.Windows.Forms.Label()
        Me.NcLabel5 = New System.Windows.Forms.Label()
        Me.NcLabel4 = New System.Windows.Forms.Label()
        Me.NcLabel3 = New System.Windows.Forms.Label()
        Me.NcLabel2 = New System.Windows.Forms.Label()
        Me.NcLabel1 = New System.Windows.Forms.Label()
        Me.lblAPPOGGI = New System.Windows.Forms.Label()
        Me.lblLUCI = New System.Windows.Forms.Label()
        Me.NumericField1 = New BoxNumerico.BoxNumerico()
        Me.lblNumeroCampate = New System.Windows.Forms.Label()
        Me.fraCARICHI = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fraDISLOCAZIONE = New System.Windows.Forms.GroupBox()
        Me.DeadLoadsBBox = New BoxNumerico.BoxNumerico()
        Me.ThirdButton = New System.Windows.Forms.Button()
        Me.LoadLabel4 = New System.Windows.Forms.Label()
        Me.LiveLoadsBox = New BoxNumerico.BoxNumerico()
        Me.FourthButton = New System.Windows.Forms.Button()
        Me.LoadLabel3 = New System.Windows.Forms.Label()
        Me.fraCARICHIRIPARTITI = New System.Windows.Forms.GroupBox()
        Me.DeadLoadsABox = New BoxNumerico.BoxNumerico()
        Me.SelfWeightBox = New BoxNumerico.BoxNumerico()
        Me.LoadLabel2 = New System.Windows.Forms.Label()
        Me.SecondButton = New System.Windows.Forms.Button()
        Me.LoadLabel1 = New System.Windows.Forms.Label()
        Me.fraMATERIALI = New System.Windows.Forms.GroupBox()
        Me.cboTipoDiCls = New System.Windows.Forms.ComboBox()
        Me.cboTavellone = New System.Windows.Forms.ComboBox()
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox()
        Me.MaterialLabel1 = New System.Windows.Forms.Label()
        Me.MaterialLabel3 = New System.Windows.Forms.Label()
        Me.MaterialLabel2 = New System.Windows.Forms.Label()
        Me.fraDATIGEO = New System.Windows.Forms.GroupBox()
        Me.cboSolettina = New System.Windows.Forms.ComboBox()
        Me.lblAltezzaSolettina = New System.Windows.Forms.Label()
        Me.fraPOSIZIONE = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FirstButton = New System.Windows.Forms.Button()
        Me.RadioOptionA = New Opzione.opzione()
        Me.RadioOptionB = New Opzione.opzione()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.fraSBALZI.SuspendLayout()
        Me.fraGEOMETRIA.SuspendLayout()
        Me.fraCARICHI.SuspendLayout()
        Me.fraDISLOCAZIONE.SuspendLayout()
        Me.fraCARICHIRIPARTITI.SuspendLayout()
        Me.fraMATERIALI.SuspendLayout()
        Me.fraDATIGEO.SuspendLayout()
        Me.fraPOSIZIONE.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdEsci
        '
        Me.cmdEsci.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEsci.Image = CType(resources.GetObject("cmdEsci.Image"), System.Drawing.Image)
        Me.cmdEsci.Location = New System.Drawing.Point(608, 400)
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEsci.Size = New System.Drawing.Size(74, 58)
        Me.cmdEsci.TabIndex = 75
        Me.cmdEsci.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdEsci.UseVisualStyleBackColor = False
        '
        'cmdCalcola
        '
        Me.cmdCalcola.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCalcola.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcola.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcola.Image = CType(resources.GetObject("cmdCalcola.Image"), System.Drawing.Image)
        Me.cmdCalcola.Location = New System.Drawing.Point(608, 336)
        Me.cmdCalcola.Name = "cmdCalcola"
        Me.cmdCalcola.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcola.Size = New System.Drawing.Size(74, 58)
        Me.cmdCalcola.TabIndex = 74
        Me.cmdCalcola.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCalcola.UseVisualStyleBackColor = False
        '
        'fraSBALZI
        '
        Me.fraSBALZI.BackColor = System.Drawing.Color.Transparent
        Me.fraSBALZI.Controls.Add(Me.DecimalBox4)
        Me.fraSBALZI.Controls.Add(Me.DecimalBox3)
        Me.fraSBALZI.Controls.Add(Me.DecimalBox2)
        Me.fraSBALZI.Controls.Add(Me.DecimalBox1)
        Me.fraSBALZI.Controls.Add(Me.StepBox2)
        Me.fraSBALZI.Controls.Add(Me.StepBox4)
        Me.fraSBALZI.Controls.Add(Me.StepBox3)
        Me.fraSBALZI.Controls.Add(Me.StepBox1)
        Me.fraSBALZI.Controls.Add(Me.cboSolettina_Sbalzo_D)
        Me.fraSBALZI.Controls.Add(Me.cboTavellone_Sbalzo_D)
        Me.fraSBALZI.Controls.Add(Me.cboSolettina_Sbalzo_S)
        Me.fraSBALZI.Controls.Add(Me.cboTavellone_Sbalzo_S)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_11)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_10)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_9)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_8)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_7)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_6)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_5)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_4)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_3)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_2)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_1)
        Me.fraSBALZI.Controls.Add(Me.lblSbalzi_0)
        Me.fraSBALZI.Controls.Add(Me.lblADESTRA)
        Me.fraSBALZI.Controls.Add(Me.lblASINISTRA)
        Me.fraSBALZI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSBALZI.ForeColor = System.Drawing.Color.Blue
        Me.fraSBALZI.Location = New System.Drawing.Point(8, 312)
        Me.fraSBALZI.Name = "fraSBALZI"
        Me.fraSBALZI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSBALZI.Size = New System.Drawing.Size(585, 185)
        Me.fraSBALZI.TabIndex = 81
        Me.fraSBALZI.TabStop = False
        Me.fraSBALZI.Text = "Frecce"
        '
        'DecimalBox4
        '
        Me.DecimalBox4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DecimalBox4.ColoreFocus = System.Drawing.Color.Ivory
        Me.DecimalBox4.ConsentiZero = True
        Me.DecimalBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecimalBox4.Location = New System.Drawing.Point(464, 101)
        Me.DecimalBox4.MantieniColore = False
        Me.DecimalBox4.Name = "DecimalBox4"
        Me.DecimalBox4.NumeroCifreDecimali = 2
        Me.DecimalBox4.SempreDecimali = False
        Me.DecimalBox4.Size = New System.Drawing.Size(90, 23)
        Me.DecimalBox4.TabIndex = 80
        Me.DecimalBox4.Text = "0,00"
        Me.DecimalBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DecimalBox4.Valore = 0R
        Me.DecimalBox4.ValoreMassimo = 10000.0R
        Me.DecimalBox4.ValoreMinimo = 0R
        '
        'DecimalBox3
        '
        Me.DecimalBox3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DecimalBox3.ColoreFocus = System.Drawing.Color.Ivory
        Me.DecimalBox3.ConsentiZero = True
        Me.DecimalBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecimalBox3.Location = New System.Drawing.Point(464, 78)
        Me.DecimalBox3.MantieniColore = False
        Me.DecimalBox3.Name = "DecimalBox3"
        Me.DecimalBox3.NumeroCifreDecimali = 2
        Me.DecimalBox3.SempreDecimali = False
        Me.DecimalBox3.Size = New System.Drawing.Size(90, 23)
        Me.DecimalBox3.TabIndex = 79
        Me.DecimalBox3.Text = "0,00"
        Me.DecimalBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DecimalBox3.Valore = 0R
        Me.DecimalBox3.ValoreMassimo = 10000.0R
        Me.DecimalBox3.ValoreMinimo = 0R
        '
        'DecimalBox2
        '
        Me.DecimalBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DecimalBox2.ColoreFocus = System.Drawing.Color.Ivory
        Me.DecimalBox2.ConsentiZero = True
        Me.DecimalBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecimalBox2.Location = New System.Drawing.Point(464, 55)
        Me.DecimalBox2.MantieniColore = False
        Me.DecimalBox2.Name = "DecimalBox2"
        Me.DecimalBox2.NumeroCifreDecimali = 2
        Me.DecimalBox2.SempreDecimali = False
        Me.DecimalBox2.Size = New System.Drawing.Size(90, 23)
        Me.DecimalBox2.TabIndex = 78
        Me.DecimalBox2.Text = "0,00"
        Me.DecimalBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DecimalBox2.Valore = 0R
        Me.DecimalBox2.ValoreMassimo = 10000.0R
        Me.DecimalBox2.ValoreMinimo = 0R
        '
        'DecimalBox1
        '
        Me.DecimalBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DecimalBox1.ColoreFocus = System.Drawing.Color.Ivory
        Me.DecimalBox1.ConsentiZero = True
        Me.DecimalBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecimalBox1.Location = New System.Drawing.Point(464, 32)
        Me.DecimalBox1.MantieniColore = False
        Me.DecimalBox1.Name = "DecimalBox1"
        Me.DecimalBox1.NumeroCifreDecimali = 2
        Me.DecimalBox1.SempreDecimali = False
        Me.DecimalBox1.Size = New System.Drawing.Size(90, 23)
        Me.DecimalBox1.TabIndex = 77
        Me.DecimalBox1.Text = "0,00"
        Me.DecimalBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DecimalBox1.Valore = 0R
        Me.DecimalBox1.ValoreMassimo = 10000.0R
        Me.DecimalBox1.ValoreMinimo = 0R
        '
        'StepBox2
        '
        Me.StepBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.StepBox2.ColoreFocus = System.Drawing.Color.Ivory
        Me.StepBox2.ConsentiZero = True
        Me.StepBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepBox2.Location = New System.Drawing.Point(184, 55)
        Me.StepBox2.MantieniColore = False
        Me.StepBox2.Name = "StepBox2"
        Me.StepBox2.NumeroCifreDecimali = 2
        Me.StepBox2.SempreDecimali = False
        Me.StepBox2.Size = New System.Drawing.Size(90, 23)
        Me.StepBox2.TabIndex = 76
        Me.StepBox2.Text = "0,00"
        Me.StepBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StepBox2.Valore = 0R
        Me.StepBox2.ValoreMassimo = 10000.0R
        Me.StepBox2.ValoreMinimo = 0R
        '
        'StepBox4
        '
        Me.StepBox4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.StepBox4.ColoreFocus = System.Drawing.Color.Ivory
        Me.StepBox4.ConsentiZero = True
        Me.StepBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepBox4.Location = New System.Drawing.Point(184, 101)
        Me.StepBox4.MantieniColore = False
        Me.StepBox4.Name = "StepBox4"
        Me.StepBox4.NumeroCifreDecimali = 2
        Me.StepBox4.SempreDecimali = False
        Me.StepBox4.Size = New System.Drawing.Size(90, 23)
        Me.StepBox4.TabIndex = 75
        Me.StepBox4.Text = "0,00"
        Me.StepBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StepBox4.Valore = 0R
        Me.StepBox4.ValoreMassimo = 10000.0R
        Me.StepBox4.ValoreMinimo = 0R
        '
        'StepBox3
        '
        Me.StepBox3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.StepBox3.ColoreFocus = System.Drawing.Color.Ivory
        Me.StepBox3.ConsentiZero = True
        Me.StepBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepBox3.Location = New System.Drawing.Point(184, 78)
        Me.StepBox3.MantieniColore = False
        Me.StepBox3.Name = "StepBox3"
        Me.StepBox3.NumeroCifreDecimali = 2
        Me.StepBox3.SempreDecimali = False
        Me.StepBox3.Size = New System.Drawing.Size(90, 23)
        Me.StepBox3.TabIndex = 74
        Me.StepBox3.Text = "0,00"
        Me.StepBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StepBox3.Valore = 0R
        Me.StepBox3.ValoreMassimo = 10000.0R
        Me.StepBox3.ValoreMinimo = 0R
        '
        'StepBox1
        '
        Me.StepBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.StepBox1.ColoreFocus = System.Drawing.Color.Ivory
        Me.StepBox1.ConsentiZero = True
        Me.StepBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepBox1.Location = New System.Drawing.Point(184, 32)
        Me.StepBox1.MantieniColore = False
        Me.StepBox1.Name = "StepBox1"
        Me.StepBox1.NumeroCifreDecimali = 2
        Me.StepBox1.SempreDecimali = False
        Me.StepBox1.Size = New System.Drawing.Size(90, 23)
        Me.StepBox1.TabIndex = 73
        Me.StepBox1.Text = "0,00"
        Me.StepBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StepBox1.Valore = 0R
        Me.StepBox1.ValoreMassimo = 10000.0R
        Me.StepBox1.ValoreMinimo = 0R
        '
        'cboSolettina_Sbalzo_D
        '
        Me.cboSolettina_Sbalzo_D.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboSolettina_Sbalzo_D.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSolettina_Sbalzo_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSolettina_Sbalzo_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSolettina_Sbalzo_D.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSolettina_Sbalzo_D.Items.AddRange(New Object() {"12", "15", "20", "24", "28", "32"})
        Me.cboSolettina_Sbalzo_D.Location = New System.Drawing.Point(464, 147)
        Me.cboSolettina_Sbalzo_D.Name = "cboSolettina_Sbalzo_D"
        Me.cboSolettina_Sbalzo_D.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSolettina_Sbalzo_D.Size = New System.Drawing.Size(90, 24)
        Me.cboSolettina_Sbalzo_D.TabIndex = 72
        '
        'cboTavellone_Sbalzo_D
        '
        Me.cboTavellone_Sbalzo_D.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTavellone_Sbalzo_D.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTavellone_Sbalzo_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTavellone_Sbalzo_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTavellone_Sbalzo_D.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTavellone_Sbalzo_D.Items.AddRange(New Object() {"40x12", "40x16", "40x20", "40x24", "40x28"})
        Me.cboTavellone_Sbalzo_D.Location = New System.Drawing.Point(464, 124)
        Me.cboTavellone_Sbalzo_D.Name = "cboTavellone_Sbalzo_D"
        Me.cboTavellone_Sbalzo_D.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTavellone_Sbalzo_D.Size = New System.Drawing.Size(90, 24)
        Me.cboTavellone_Sbalzo_D.TabIndex = 70
        '
        'cboSolettina_Sbalzo_S
        '
        Me.cboSolettina_Sbalzo_S.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboSolettina_Sbalzo_S.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSolettina_Sbalzo_S.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSolettina_Sbalzo_S.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSolettina_Sbalzo_S.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSolettina_Sbalzo_S.Items.AddRange(New Object() {"12", "15", "20", "24", "28", "32"})
        Me.cboSolettina_Sbalzo_S.Location = New System.Drawing.Point(184, 147)
        Me.cboSolettina_Sbalzo_S.Name = "cboSolettina_Sbalzo_S"
        Me.cboSolettina_Sbalzo_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSolettina_Sbalzo_S.Size = New System.Drawing.Size(90, 24)
        Me.cboSolettina_Sbalzo_S.TabIndex = 59
        '
        'cboTavellone_Sbalzo_S
        '
        Me.cboTavellone_Sbalzo_S.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTavellone_Sbalzo_S.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTavellone_Sbalzo_S.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTavellone_Sbalzo_S.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTavellone_Sbalzo_S.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTavellone_Sbalzo_S.Items.AddRange(New Object() {"40x12", "40x16", "40x20", "40x24", "40x28"})
        Me.cboTavellone_Sbalzo_S.Location = New System.Drawing.Point(184, 124)
        Me.cboTavellone_Sbalzo_S.Name = "cboTavellone_Sbalzo_S"
        Me.cboTavellone_Sbalzo_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTavellone_Sbalzo_S.Size = New System.Drawing.Size(90, 24)
        Me.cboTavellone_Sbalzo_S.TabIndex = 57
        '
        'lblSbalzi_11
        '
        Me.lblSbalzi_11.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_11.Location = New System.Drawing.Point(296, 147)
        Me.lblSbalzi_11.Name = "lblSbalzi_11"
        Me.lblSbalzi_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_11.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_11.TabIndex = 71
        Me.lblSbalzi_11.Text = "Solettina trave A DESTRA  (mm)"
        Me.lblSbalzi_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_10
        '
        Me.lblSbalzi_10.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_10.Location = New System.Drawing.Point(296, 124)
        Me.lblSbalzi_10.Name = "lblSbalzi_10"
        Me.lblSbalzi_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_10.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_10.TabIndex = 69
        Me.lblSbalzi_10.Text = "Tavellone trave A DESTRA  (mm)"
        Me.lblSbalzi_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_9
        '
        Me.lblSbalzi_9.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_9.Location = New System.Drawing.Point(296, 101)
        Me.lblSbalzi_9.Name = "lblSbalzi_9"
        Me.lblSbalzi_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_9.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_9.TabIndex = 67
        Me.lblSbalzi_9.Text = "Distanza trave A DESTRA  (mm)"
        Me.lblSbalzi_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_8
        '
        Me.lblSbalzi_8.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_8.Location = New System.Drawing.Point(296, 78)
        Me.lblSbalzi_8.Name = "lblSbalzi_8"
        Me.lblSbalzi_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_8.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_8.TabIndex = 65
        Me.lblSbalzi_8.Text = "Onde candela trave A DESTRA  (mm)"
        Me.lblSbalzi_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_7
        '
        Me.lblSbalzi_7.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_7.Location = New System.Drawing.Point(296, 55)
        Me.lblSbalzi_7.Name = "lblSbalzi_7"
        Me.lblSbalzi_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_7.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_7.TabIndex = 63
        Me.lblSbalzi_7.Text = "Sbalzo trave A DESTRA  (mm)"
        Me.lblSbalzi_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_6
        '
        Me.lblSbalzi_6.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_6.Location = New System.Drawing.Point(296, 32)
        Me.lblSbalzi_6.Name = "lblSbalzi_6"
        Me.lblSbalzi_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_6.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_6.TabIndex = 61
        Me.lblSbalzi_6.Text = "Tav IPE 120 trave A DESTRA  (mm)"
        Me.lblSbalzi_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_5
        '
        Me.lblSbalzi_5.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_5.Location = New System.Drawing.Point(16, 147)
        Me.lblSbalzi_5.Name = "lblSbalzi_5"
        Me.lblSbalzi_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_5.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_5.TabIndex = 58
        Me.lblSbalzi_5.Text = "Solettina trave A SINISTRA (mm)"
        Me.lblSbalzi_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_4
        '
        Me.lblSbalzi_4.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_4.Location = New System.Drawing.Point(16, 124)
        Me.lblSbalzi_4.Name = "lblSbalzi_4"
        Me.lblSbalzi_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_4.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_4.TabIndex = 56
        Me.lblSbalzi_4.Text = "Tavellone trave A SINISTRA (mm)"
        Me.lblSbalzi_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_3
        '
        Me.lblSbalzi_3.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_3.Location = New System.Drawing.Point(16, 101)
        Me.lblSbalzi_3.Name = "lblSbalzi_3"
        Me.lblSbalzi_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_3.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_3.TabIndex = 54
        Me.lblSbalzi_3.Text = "Distanza trave A SINISTRA (mm)"
        Me.lblSbalzi_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_2
        '
        Me.lblSbalzi_2.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_2.Location = New System.Drawing.Point(16, 78)
        Me.lblSbalzi_2.Name = "lblSbalzi_2"
        Me.lblSbalzi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_2.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_2.TabIndex = 52
        Me.lblSbalzi_2.Text = "Onde candela trave A SINISTRA (mm)"
        Me.lblSbalzi_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_1
        '
        Me.lblSbalzi_1.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_1.Location = New System.Drawing.Point(16, 55)
        Me.lblSbalzi_1.Name = "lblSbalzi_1"
        Me.lblSbalzi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_1.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_1.TabIndex = 50
        Me.lblSbalzi_1.Text = "Sbalzo trave A SINISTRA (mm)"
        Me.lblSbalzi_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_0
        '
        Me.lblSbalzi_0.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_0.Location = New System.Drawing.Point(16, 32)
        Me.lblSbalzi_0.Name = "lblSbalzi_0"
        Me.lblSbalzi_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_0.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_0.TabIndex = 48
        Me.lblSbalzi_0.Text = "Tav IPE 120 trave A SINISTRA (mm)"
        Me.lblSbalzi_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblADESTRA
        '
        Me.lblADESTRA.BackColor = System.Drawing.Color.Transparent
        Me.lblADESTRA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblADESTRA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADESTRA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblADESTRA.Location = New System.Drawing.Point(344, 16)
        Me.lblADESTRA.Name = "lblADESTRA"
        Me.lblADESTRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblADESTRA.Size = New System.Drawing.Size(73, 17)
        Me.lblADESTRA.TabIndex = 60
        Me.lblADESTRA.Text = "A DESTRA"
        '
        'lblASINISTRA
        '
        Me.lblASINISTRA.BackColor = System.Drawing.Color.Transparent
        Me.lblASINISTRA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblASINISTRA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblASINISTRA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblASINISTRA.Location = New System.Drawing.Point(32, 16)
        Me.lblASINISTRA.Name = "lblASINISTRA"
        Me.lblASINISTRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblASINISTRA.Size = New System.Drawing.Size(88, 17)
        Me.lblASINISTRA.TabIndex = 47
        Me.lblASINISTRA.Text = "A SINISTRA"
        '
        'fraGEOMETRIA
        '
        Me.fraGEOMETRIA.BackColor = System.Drawing.Color.Transparent
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField14)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField13)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField12)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField11)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField10)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField9)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField8)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField7)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField6)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField5)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField4)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField3)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField2)
        Me.fraGEOMETRIA.Controls.Add(Me.lblCampata)
        Me.fraGEOMETRIA.Controls.Add(Me.NcLabel6)
        Me.fraGEOMETRIA.Controls.Add(Me.NcLabel5)
        Me.fraGEOMETRIA.Controls.Add(Me.NcLabel4)
        Me.fraGEOMETRIA.Controls.Add(Me.NcLabel3)
        Me.fraGEOMETRIA.Controls.Add(Me.NcLabel2)
        Me.fraGEOMETRIA.Controls.Add(Me.NcLabel1)
        Me.fraGEOMETRIA.Controls.Add(Me.lblAPPOGGI)
        Me.fraGEOMETRIA.Controls.Add(Me.lblLUCI)
        Me.fraGEOMETRIA.Controls.Add(Me.NumericField1)
        Me.fraGEOMETRIA.Controls.Add(Me.lblNumeroCampate)
        Me.fraGEOMETRIA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGEOMETRIA.ForeColor = System.Drawing.Color.Blue
        Me.fraGEOMETRIA.Location = New System.Drawing.Point(8, 200)
        Me.fraGEOMETRIA.Name = "fraGEOMETRIA"
        Me.fraGEOMETRIA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGEOMETRIA.Size = New System.Drawing.Size(680, 105)
        Me.fraGEOMETRIA.TabIndex = 80
        Me.fraGEOMETRIA.TabStop = False
        Me.fraGEOMETRIA.Text = "Geometria"
        '
        'NumericField14
        '
        Me.NumericField14.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField14.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField14.ConsentiZero = True
        Me.NumericField14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField14.Location = New System.Drawing.Point(616, 72)
        Me.NumericField14.MantieniColore = False
        Me.NumericField14.Name = "NumericField14"
        Me.NumericField14.NumeroCifreDecimali = 0
        Me.NumericField14.SempreDecimali = False
        Me.NumericField14.Size = New System.Drawing.Size(50, 23)
        Me.NumericField14.TabIndex = 88
        Me.NumericField14.Text = "0"
        Me.NumericField14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField14.Valore = 0R
        Me.NumericField14.ValoreMassimo = 400.0R
        Me.NumericField14.ValoreMinimo = 0R
        '
        'NumericField13
        '
        Me.NumericField13.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField13.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField13.ConsentiZero = True
        Me.NumericField13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField13.Location = New System.Drawing.Point(536, 72)
        Me.NumericField13.MantieniColore = False
        Me.NumericField13.Name = "NumericField13"
        Me.NumericField13.NumeroCifreDecimali = 0
        Me.NumericField13.SempreDecimali = False
        Me.NumericField13.Size = New System.Drawing.Size(50, 23)
        Me.NumericField13.TabIndex = 87
        Me.NumericField13.Text = "0"
        Me.NumericField13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField13.Valore = 0R
        Me.NumericField13.ValoreMassimo = 400.0R
        Me.NumericField13.ValoreMinimo = 0R
        '
        'NumericField12
        '
        Me.NumericField12.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField12.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField12.ConsentiZero = True
        Me.NumericField12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField12.Location = New System.Drawing.Point(456, 72)
        Me.NumericField12.MantieniColore = False
        Me.NumericField12.Name = "NumericField12"
        Me.NumericField12.NumeroCifreDecimali = 0
        Me.NumericField12.SempreDecimali = False
        Me.NumericField12.Size = New System.Drawing.Size(50, 23)
        Me.NumericField12.TabIndex = 86
        Me.NumericField12.Text = "0"
        Me.NumericField12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField12.Valore = 0R
        Me.NumericField12.ValoreMassimo = 400.0R
        Me.NumericField12.ValoreMinimo = 0R
        '
        'NumericField11
        '
        Me.NumericField11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField11.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField11.ConsentiZero = True
        Me.NumericField11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField11.Location = New System.Drawing.Point(376, 72)
        Me.NumericField11.MantieniColore = False
        Me.NumericField11.Name = "NumericField11"
        Me.NumericField11.NumeroCifreDecimali = 0
        Me.NumericField11.SempreDecimali = False
        Me.NumericField11.Size = New System.Drawing.Size(50, 23)
        Me.NumericField11.TabIndex = 85
        Me.NumericField11.Text = "0"
        Me.NumericField11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField11.Valore = 0R
        Me.NumericField11.ValoreMassimo = 400.0R
        Me.NumericField11.ValoreMinimo = 0R
        '
        'NumericField10
        '
        Me.NumericField10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField10.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField10.ConsentiZero = True
        Me.NumericField10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField10.Location = New System.Drawing.Point(296, 72)
        Me.NumericField10.MantieniColore = False
        Me.NumericField10.Name = "NumericField10"
        Me.NumericField10.NumeroCifreDecimali = 0
        Me.NumericField10.SempreDecimali = False
        Me.NumericField10.Size = New System.Drawing.Size(50, 23)
        Me.NumericField10.TabIndex = 84
        Me.NumericField10.Text = "0"
        Me.NumericField10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField10.Valore = 0R
        Me.NumericField10.ValoreMassimo = 400.0R
        Me.NumericField10.ValoreMinimo = 0R
        '
        'NumericField9
        '
        Me.NumericField9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField9.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField9.ConsentiZero = True
        Me.NumericField9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField9.Location = New System.Drawing.Point(216, 72)
        Me.NumericField9.MantieniColore = False
        Me.NumericField9.Name = "NumericField9"
        Me.NumericField9.NumeroCifreDecimali = 0
        Me.NumericField9.SempreDecimali = False
        Me.NumericField9.Size = New System.Drawing.Size(50, 23)
        Me.NumericField9.TabIndex = 83
        Me.NumericField9.Text = "0"
        Me.NumericField9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField9.Valore = 0R
        Me.NumericField9.ValoreMassimo = 400.0R
        Me.NumericField9.ValoreMinimo = 0R
        '
        'NumericField8
        '
        Me.NumericField8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField8.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField8.ConsentiZero = True
        Me.NumericField8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField8.Location = New System.Drawing.Point(136, 72)
        Me.NumericField8.MantieniColore = False
        Me.NumericField8.Name = "NumericField8"
        Me.NumericField8.NumeroCifreDecimali = 0
        Me.NumericField8.SempreDecimali = False
        Me.NumericField8.Size = New System.Drawing.Size(50, 23)
        Me.NumericField8.TabIndex = 82
        Me.NumericField8.Text = "0"
        Me.NumericField8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField8.Valore = 0R
        Me.NumericField8.ValoreMassimo = 400.0R
        Me.NumericField8.ValoreMinimo = 0R
        '
        'NumericField7
        '
        Me.NumericField7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField7.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField7.ConsentiZero = True
        Me.NumericField7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField7.Location = New System.Drawing.Point(416, 40)
        Me.NumericField7.MantieniColore = False
        Me.NumericField7.Name = "NumericField7"
        Me.NumericField7.NumeroCifreDecimali = 2
        Me.NumericField7.SempreDecimali = False
        Me.NumericField7.Size = New System.Drawing.Size(60, 23)
        Me.NumericField7.TabIndex = 81
        Me.NumericField7.Text = "0,00"
        Me.NumericField7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField7.Valore = 0R
        Me.NumericField7.ValoreMassimo = 15.0R
        Me.NumericField7.ValoreMinimo = 0R
        '
        'NumericField6
        '
        Me.NumericField6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField6.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField6.ConsentiZero = True
        Me.NumericField6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField6.Location = New System.Drawing.Point(256, 40)
        Me.NumericField6.MantieniColore = False
        Me.NumericField6.Name = "NumericField6"
        Me.NumericField6.NumeroCifreDecimali = 2
        Me.NumericField6.SempreDecimali = False
        Me.NumericField6.Size = New System.Drawing.Size(60, 23)
        Me.NumericField6.TabIndex = 80
        Me.NumericField6.Text = "0,00"
        Me.NumericField6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField6.Valore = 0R
        Me.NumericField6.ValoreMassimo = 15.0R
        Me.NumericField6.ValoreMinimo = 0R
        '
        'NumericField5
        '
        Me.NumericField5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField5.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField5.ConsentiZero = True
        Me.NumericField5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField5.Location = New System.Drawing.Point(576, 40)
        Me.NumericField5.MantieniColore = False
        Me.NumericField5.Name = "NumericField5"
        Me.NumericField5.NumeroCifreDecimali = 2
        Me.NumericField5.SempreDecimali = False
        Me.NumericField5.Size = New System.Drawing.Size(60, 23)
        Me.NumericField5.TabIndex = 79
        Me.NumericField5.Text = "0,00"
        Me.NumericField5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField5.Valore = 0R
        Me.NumericField5.ValoreMassimo = 15.0R
        Me.NumericField5.ValoreMinimo = 0R
        '
        'NumericField4
        '
        Me.NumericField4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField4.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField4.ConsentiZero = True
        Me.NumericField4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField4.Location = New System.Drawing.Point(496, 40)
        Me.NumericField4.MantieniColore = False
        Me.NumericField4.Name = "NumericField4"
        Me.NumericField4.NumeroCifreDecimali = 2
        Me.NumericField4.SempreDecimali = False
        Me.NumericField4.Size = New System.Drawing.Size(60, 23)
        Me.NumericField4.TabIndex = 78
        Me.NumericField4.Text = "0,00"
        Me.NumericField4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField4.Valore = 0R
        Me.NumericField4.ValoreMassimo = 15.0R
        Me.NumericField4.ValoreMinimo = 0R
        '
        'NumericField3
        '
        Me.NumericField3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField3.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField3.ConsentiZero = True
        Me.NumericField3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField3.Location = New System.Drawing.Point(336, 41)
        Me.NumericField3.MantieniColore = False
        Me.NumericField3.Name = "NumericField3"
        Me.NumericField3.NumeroCifreDecimali = 2
        Me.NumericField3.SempreDecimali = False
        Me.NumericField3.Size = New System.Drawing.Size(60, 23)
        Me.NumericField3.TabIndex = 77
        Me.NumericField3.Text = "0,00"
        Me.NumericField3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField3.Valore = 0R
        Me.NumericField3.ValoreMassimo = 15.0R
        Me.NumericField3.ValoreMinimo = 0R
        '
        'NumericField2
        '
        Me.NumericField2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField2.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField2.ConsentiZero = True
        Me.NumericField2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField2.Location = New System.Drawing.Point(176, 40)
        Me.NumericField2.MantieniColore = False
        Me.NumericField2.Name = "NumericField2"
        Me.NumericField2.NumeroCifreDecimali = 2
        Me.NumericField2.SempreDecimali = False
        Me.NumericField2.Size = New System.Drawing.Size(60, 23)
        Me.NumericField2.TabIndex = 76
        Me.NumericField2.Text = "0,00"
        Me.NumericField2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField2.Valore = 0R
        Me.NumericField2.ValoreMassimo = 15.0R
        Me.NumericField2.ValoreMinimo = 0R
        '
        'lblCampata
        '
        Me.lblCampata.BackColor = System.Drawing.Color.Transparent
        Me.lblCampata.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCampata.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCampata.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCampata.Location = New System.Drawing.Point(104, 16)
        Me.lblCampata.Name = "lblCampata"
        Me.lblCampata.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCampata.Size = New System.Drawing.Size(58, 23)
        Me.lblCampata.TabIndex = 75
        Me.lblCampata.Text = "Campata"
        Me.lblCampata.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NcLabel6
        '
        Me.NcLabel6.BackColor = System.Drawing.Color.Transparent
        Me.NcLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.NcLabel6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NcLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NcLabel6.Location = New System.Drawing.Point(576, 16)
        Me.NcLabel6.Name = "NcLabel6"
        Me.NcLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NcLabel6.Size = New System.Drawing.Size(60, 23)
        Me.NcLabel6.TabIndex = 31
        Me.NcLabel6.Text = "N° 6"
        Me.NcLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NcLabel5
        '
        Me.NcLabel5.BackColor = System.Drawing.Color.Transparent
        Me.NcLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.NcLabel5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NcLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NcLabel5.Location = New System.Drawing.Point(496, 16)
        Me.NcLabel5.Name = "NcLabel5"
        Me.NcLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NcLabel5.Size = New System.Drawing.Size(60, 23)
        Me.NcLabel5.TabIndex = 30
        Me.NcLabel5.Text = "N° 5"
        Me.NcLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NcLabel4
        '
        Me.NcLabel4.BackColor = System.Drawing.Color.Transparent
        Me.NcLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.NcLabel4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NcLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NcLabel4.Location = New System.Drawing.Point(416, 16)
        Me.NcLabel4.Name = "NcLabel4"
        Me.NcLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NcLabel4.Size = New System.Drawing.Size(60, 23)
        Me.NcLabel4.TabIndex = 29
        Me.NcLabel4.Text = "N° 4"
        Me.NcLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NcLabel3
        '
        Me.NcLabel3.BackColor = System.Drawing.Color.Transparent
        Me.NcLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.NcLabel3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NcLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NcLabel3.Location = New System.Drawing.Point(336, 16)
        Me.NcLabel3.Name = "NcLabel3"
        Me.NcLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NcLabel3.Size = New System.Drawing.Size(60, 23)
        Me.NcLabel3.TabIndex = 28
        Me.NcLabel3.Text = "N° 3"
        Me.NcLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NcLabel2
        '
        Me.NcLabel2.BackColor = System.Drawing.Color.Transparent
        Me.NcLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.NcLabel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NcLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NcLabel2.Location = New System.Drawing.Point(256, 16)
        Me.NcLabel2.Name = "NcLabel2"
        Me.NcLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NcLabel2.Size = New System.Drawing.Size(60, 23)
        Me.NcLabel2.TabIndex = 27
        Me.NcLabel2.Text = "N° 2"
        Me.NcLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NcLabel1
        '
        Me.NcLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NcLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.NcLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NcLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NcLabel1.Location = New System.Drawing.Point(176, 16)
        Me.NcLabel1.Name = "NcLabel1"
        Me.NcLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NcLabel1.Size = New System.Drawing.Size(60, 23)
        Me.NcLabel1.TabIndex = 26
        Me.NcLabel1.Text = "N° 1"
        Me.NcLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAPPOGGI
        '
        Me.lblAPPOGGI.BackColor = System.Drawing.Color.Transparent
        Me.lblAPPOGGI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAPPOGGI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPPOGGI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAPPOGGI.Location = New System.Drawing.Point(6, 72)
        Me.lblAPPOGGI.Name = "lblAPPOGGI"
        Me.lblAPPOGGI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAPPOGGI.Size = New System.Drawing.Size(125, 23)
        Me.lblAPPOGGI.TabIndex = 38
        Me.lblAPPOGGI.Text = "Luce appoggi (mm)"
        Me.lblAPPOGGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLUCI
        '
        Me.lblLUCI.BackColor = System.Drawing.Color.Transparent
        Me.lblLUCI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLUCI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLUCI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLUCI.Location = New System.Drawing.Point(104, 40)
        Me.lblLUCI.Name = "lblLUCI"
        Me.lblLUCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLUCI.Size = New System.Drawing.Size(66, 23)
        Me.lblLUCI.TabIndex = 25
        Me.lblLUCI.Text = "Luce (m)"
        Me.lblLUCI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericField1
        '
        Me.NumericField1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericField1.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericField1.ConsentiZero = False
        Me.NumericField1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericField1.Location = New System.Drawing.Point(24, 48)
        Me.NumericField1.MantieniColore = False
        Me.NumericField1.Name = "NumericField1"
        Me.NumericField1.NumeroCifreDecimali = 0
        Me.NumericField1.SempreDecimali = False
        Me.NumericField1.Size = New System.Drawing.Size(48, 23)
        Me.NumericField1.TabIndex = 74
        Me.NumericField1.Text = "4"
        Me.NumericField1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericField1.Valore = 0R
        Me.NumericField1.ValoreMassimo = 6.0R
        Me.NumericField1.ValoreMinimo = 1.0R
        '
        'lblNumeroCampate
        '
        Me.lblNumeroCampate.BackColor = System.Drawing.Color.Transparent
        Me.lblNumeroCampate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNumeroCampate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroCampate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumeroCampate.Location = New System.Drawing.Point(8, 32)
        Me.lblNumeroCampate.Name = "lblNumeroCampate"
        Me.lblNumeroCampate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNumeroCampate.Size = New System.Drawing.Size(72, 17)
        Me.lblNumeroCampate.TabIndex = 19
        Me.lblNumeroCampate.Text = "Numero campate"
        '
        'fraCARICHI
        '
        Me.fraCARICHI.BackColor = System.Drawing.Color.Transparent
        Me.fraCARICHI.Controls.Add(Me.Label1)
        Me.fraCARICHI.Controls.Add(Me.fraDISLOCAZIONE)
        Me.fraCARICHI.Controls.Add(Me.fraCARICHIRIPARTITI)
        Me.fraCARICHI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCARICHI.ForeColor = System.Drawing.Color.Blue
        Me.fraCARICHI.Location = New System.Drawing.Point(248, 8)
        Me.fraCARICHI.Name = "fraCARICHI"
        Me.fraCARICHI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCARICHI.Size = New System.Drawing.Size(272, 184)
        Me.fraCARICHI.TabIndex = 77
        Me.fraCARICHI.TabStop = False
        Me.fraCARICHI.Text = "Carichi"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Moccasin
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 16)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "KDEN = Csi*Ktheta*Kdef"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraDISLOCAZIONE
        '
        Me.fraDISLOCAZIONE.BackColor = System.Drawing.Color.Transparent
        Me.fraDISLOCAZIONE.Controls.Add(Me.DeadLoadsBBox)
        Me.fraDISLOCAZIONE.Controls.Add(Me.ThirdButton)
        Me.fraDISLOCAZIONE.Controls.Add(Me.LoadLabel4)
        Me.fraDISLOCAZIONE.Controls.Add(Me.LiveLoadsBox)
        Me.fraDISLOCAZIONE.Controls.Add(Me.FourthButton)
        Me.fraDISLOCAZIONE.Controls.Add(Me.LoadLabel3)
        Me.fraDISLOCAZIONE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDISLOCAZIONE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fraDISLOCAZIONE.Location = New System.Drawing.Point(8, 96)
        Me.fraDISLOCAZIONE.Name = "fraDISLOCAZIONE"
        Me.fraDISLOCAZIONE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDISLOCAZIONE.Size = New System.Drawing.Size(248, 65)
        Me.fraDISLOCAZIONE.TabIndex = 11
        Me.fraDISLOCAZIONE.TabStop = False
        Me.fraDISLOCAZIONE.Text = "Dislocazione carichi (m)"
        '
        'DeadLoadsBBox
        '
        Me.DeadLoadsBBox.BackColor = System.Drawing.Color.Chartreuse
        Me.DeadLoadsBBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.DeadLoadsBBox.ConsentiZero = True
        Me.DeadLoadsBBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeadLoadsBBox.Location = New System.Drawing.Point(100, 16)
        Me.DeadLoadsBBox.MantieniColore = False
        Me.DeadLoadsBBox.Name = "DeadLoadsBBox"
        Me.DeadLoadsBBox.NumeroCifreDecimali = 2
        Me.DeadLoadsBBox.ReadOnly = True
        Me.DeadLoadsBBox.SempreDecimali = False
        Me.DeadLoadsBBox.Size = New System.Drawing.Size(80, 23)
        Me.DeadLoadsBBox.TabIndex = 114
        Me.DeadLoadsBBox.Text = "0,00"
        Me.DeadLoadsBBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeadLoadsBBox.Valore = 0R
        Me.DeadLoadsBBox.ValoreMassimo = 10000.0R
        Me.DeadLoadsBBox.ValoreMinimo = 0R
        '
        'ThirdButton
        '
        Me.ThirdButton.BackColor = System.Drawing.Color.Chartreuse
        Me.ThirdButton.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdButton.ForeColor = System.Drawing.Color.ForestGreen
        Me.ThirdButton.Image = CType(resources.GetObject("ljOjBiiECpEk.Image"), System.Drawing.Image)
        Me.ThirdButton.Location = New System.Drawing.Point(176, 16)
        Me.ThirdButton.Name = "ThirdButton"
        Me.ThirdButton.Size = New System.Drawing.Size(24, 21)
        Me.ThirdButton.TabIndex = 113
        Me.ThirdButton.UseVisualStyleBackColor = False
        '
        'LoadLabel4
        '
        Me.LoadLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel4.Location = New System.Drawing.Point(4, 16)
        Me.LoadLabel4.Name = "LoadLabel4"
        Me.LoadLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel4.Size = New System.Drawing.Size(85, 23)
        Me.LoadLabel4.TabIndex = 12
        Me.LoadLabel4.Text = "Ingombro COR"
        Me.LoadLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LiveLoadsBox
        '
        Me.LiveLoadsBox.BackColor = System.Drawing.Color.Chartreuse
        Me.LiveLoadsBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.LiveLoadsBox.ConsentiZero = True
        Me.LiveLoadsBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiveLoadsBox.Location = New System.Drawing.Point(100, 40)
        Me.LiveLoadsBox.MantieniColore = False
        Me.LiveLoadsBox.Name = "LiveLoadsBox"
        Me.LiveLoadsBox.NumeroCifreDecimali = 2
        Me.LiveLoadsBox.ReadOnly = True
        Me.LiveLoadsBox.SempreDecimali = False
        Me.LiveLoadsBox.Size = New System.Drawing.Size(80, 23)
        Me.LiveLoadsBox.TabIndex = 112
        Me.LiveLoadsBox.Text = "0,00"
        Me.LiveLoadsBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LiveLoadsBox.Valore = 0R
        Me.LiveLoadsBox.ValoreMassimo = 10000.0R
        Me.LiveLoadsBox.ValoreMinimo = 0R
        '
        'FourthButton
        '
        Me.FourthButton.BackColor = System.Drawing.Color.Chartreuse
        Me.FourthButton.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthButton.ForeColor = System.Drawing.Color.ForestGreen
        Me.FourthButton.Image = CType(resources.GetObject("GInIwC0no7d.Image"), System.Drawing.Image)
        Me.FourthButton.Location = New System.Drawing.Point(176, 40)
        Me.FourthButton.Name = "FourthButton"
        Me.FourthButton.Size = New System.Drawing.Size(24, 21)
        Me.FourthButton.TabIndex = 109
        Me.FourthButton.UseVisualStyleBackColor = False
        '
        'LoadLabel3
        '
        Me.LoadLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel3.Location = New System.Drawing.Point(8, 40)
        Me.LoadLabel3.Name = "LoadLabel3"
        Me.LoadLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel3.Size = New System.Drawing.Size(85, 23)
        Me.LoadLabel3.TabIndex = 107
        Me.LoadLabel3.Text = "Ingombro concio"
        Me.LoadLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fraCARICHIRIPARTITI
        '
        Me.fraCARICHIRIPARTITI.BackColor = System.Drawing.Color.Transparent
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.DeadLoadsABox)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.SelfWeightBox)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel2)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.SecondButton)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel1)
        Me.fraCARICHIRIPARTITI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCARICHIRIPARTITI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fraCARICHIRIPARTITI.Location = New System.Drawing.Point(8, 17)
        Me.fraCARICHIRIPARTITI.Name = "fraCARICHIRIPARTITI"
        Me.fraCARICHIRIPARTITI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCARICHIRIPARTITI.Size = New System.Drawing.Size(248, 79)
        Me.fraCARICHIRIPARTITI.TabIndex = 8
        Me.fraCARICHIRIPARTITI.TabStop = False
        Me.fraCARICHIRIPARTITI.Text = "Carichi ripartiti (daN/m²)"
        '
        'DeadLoadsABox
        '
        Me.DeadLoadsABox.BackColor = System.Drawing.Color.Chartreuse
        Me.DeadLoadsABox.ColoreFocus = System.Drawing.Color.Ivory
        Me.DeadLoadsABox.ConsentiZero = True
        Me.DeadLoadsABox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeadLoadsABox.Location = New System.Drawing.Point(100, 39)
        Me.DeadLoadsABox.MantieniColore = False
        Me.DeadLoadsABox.Name = "DeadLoadsABox"
        Me.DeadLoadsABox.NumeroCifreDecimali = 2
        Me.DeadLoadsABox.ReadOnly = True
        Me.DeadLoadsABox.SempreDecimali = False
        Me.DeadLoadsABox.Size = New System.Drawing.Size(80, 23)
        Me.DeadLoadsABox.TabIndex = 111
        Me.DeadLoadsABox.Text = "0,00"
        Me.DeadLoadsABox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeadLoadsABox.Valore = 0R
        Me.DeadLoadsABox.ValoreMassimo = 10000.0R
        Me.DeadLoadsABox.ValoreMinimo = 0R
        '
        'SelfWeightBox
        '
        Me.SelfWeightBox.BackColor = System.Drawing.Color.Gold
        Me.SelfWeightBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SelfWeightBox.ConsentiZero = True
        Me.SelfWeightBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelfWeightBox.Location = New System.Drawing.Point(100, 16)
        Me.SelfWeightBox.MantieniColore = False
        Me.SelfWeightBox.Name = "SelfWeightBox"
        Me.SelfWeightBox.NumeroCifreDecimali = 2
        Me.SelfWeightBox.ReadOnly = True
        Me.SelfWeightBox.SempreDecimali = False
        Me.SelfWeightBox.Size = New System.Drawing.Size(80, 23)
        Me.SelfWeightBox.TabIndex = 110
        Me.SelfWeightBox.Text = "0,00"
        Me.SelfWeightBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SelfWeightBox.Valore = 0R
        Me.SelfWeightBox.ValoreMassimo = 10000.0R
        Me.SelfWeightBox.ValoreMinimo = 0R
        '
        'LoadLabel2
        '
        Me.LoadLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel2.Location = New System.Drawing.Point(8, 39)
        Me.LoadLabel2.Name = "LoadLabel2"
        Me.LoadLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel2.Size = New System.Drawing.Size(75, 23)
        Me.LoadLabel2.TabIndex = 106
        Me.LoadLabel2.Text = "Peso proprio"
        Me.LoadLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.Chartreuse
        Me.SecondButton.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondButton.ForeColor = System.Drawing.Color.ForestGreen
        Me.SecondButton.Image = CType(resources.GetObject("Ets1I1oSBaab.Image"), System.Drawing.Image)
        Me.SecondButton.Location = New System.Drawing.Point(176, 39)
        Me.SecondButton.Name = "SecondButton"
        Me.SecondButton.Size = New System.Drawing.Size(24, 21)
        Me.SecondButton.TabIndex = 108
        Me.SecondButton.UseVisualStyleBackColor = False
        '
        'LoadLabel1
        '
        Me.LoadLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel1.ForeColor = System.Drawing.Color.Black
        Me.LoadLabel1.Location = New System.Drawing.Point(8, 16)
        Me.LoadLabel1.Name = "LoadLabel1"
        Me.LoadLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel1.Size = New System.Drawing.Size(75, 23)
        Me.LoadLabel1.TabIndex = 105
        Me.LoadLabel1.Text = "Accidentale"
        Me.LoadLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraMATERIALI
        '
        Me.fraMATERIALI.BackColor = System.Drawing.Color.Transparent
        Me.fraMATERIALI.Controls.Add(Me.cboTipoDiCls)
        Me.fraMATERIALI.Controls.Add(Me.cboTavellone)
        Me.fraMATERIALI.Controls.Add(Me.cboTipoDiFerro)
        Me.fraMATERIALI.Controls.Add(Me.MaterialLabel1)
        Me.fraMATERIALI.Controls.Add(Me.MaterialLabel3)
        Me.fraMATERIALI.Controls.Add(Me.MaterialLabel2)
        Me.fraMATERIALI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMATERIALI.ForeColor = System.Drawing.Color.Blue
        Me.fraMATERIALI.Location = New System.Drawing.Point(8, 8)
        Me.fraMATERIALI.Name = "fraMATERIALI"
        Me.fraMATERIALI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMATERIALI.Size = New System.Drawing.Size(232, 97)
        Me.fraMATERIALI.TabIndex = 76
        Me.fraMATERIALI.TabStop = False
        Me.fraMATERIALI.Text = "Materiali"
        '
        'cboTipoDiCls
        '
        Me.cboTipoDiCls.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTipoDiCls.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiCls.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiCls.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiCls.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiCls.Items.AddRange(New Object() {"250", "300", "350", "400"})
        Me.cboTipoDiCls.Location = New System.Drawing.Point(128, 16)
        Me.cboTipoDiCls.Name = "cboTipoDiCls"
        Me.cboTipoDiCls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiCls.Size = New System.Drawing.Size(94, 24)
        Me.cboTipoDiCls.TabIndex = 2
        '
        'cboTavellone
        '
        Me.cboTavellone.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTavellone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTavellone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTavellone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTavellone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTavellone.Items.AddRange(New Object() {"40x12", "40x16", "40x20", "40x24", "40x28"})
        Me.cboTavellone.Location = New System.Drawing.Point(128, 62)
        Me.cboTavellone.Name = "cboTavellone"
        Me.cboTavellone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTavellone.Size = New System.Drawing.Size(94, 24)
        Me.cboTavellone.TabIndex = 6
        '
        'cboTipoDiFerro
        '
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"FeB22k", "FeB32k", "FeB38k", "FeB44k"})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(128, 39)
        Me.cboTipoDiFerro.Name = "cboTipoDiFerro"
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(94, 24)
        Me.cboTipoDiFerro.TabIndex = 4
        '
        'MaterialLabel1
        '
        Me.MaterialLabel1.BackColor = System.Drawing.Color.Transparent
        Me.MaterialLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaterialLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaterialLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MaterialLabel1.Location = New System.Drawing.Point(16, 16)
        Me.MaterialLabel1.Name = "MaterialLabel1"
        Me.MaterialLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaterialLabel1.Size = New System.Drawing.Size(107, 23)
        Me.MaterialLabel1.TabIndex = 1
        Me.MaterialLabel1.Text = "Tipo di Cls "
        Me.MaterialLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaterialLabel3
        '
        Me.MaterialLabel3.BackColor = System.Drawing.Color.Transparent
        Me.MaterialLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaterialLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaterialLabel3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MaterialLabel3.Location = New System.Drawing.Point(16, 62)
        Me.MaterialLabel3.Name = "MaterialLabel3"
        Me.MaterialLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaterialLabel3.Size = New System.Drawing.Size(107, 23)
        Me.MaterialLabel3.TabIndex = 5
        Me.MaterialLabel3.Text = "Piastra/ottesca "
        Me.MaterialLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaterialLabel2
        '
        Me.MaterialLabel2.BackColor = System.Drawing.Color.Transparent
        Me.MaterialLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaterialLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaterialLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MaterialLabel2.Location = New System.Drawing.Point(16, 39)
        Me.MaterialLabel2.Name = "MaterialLabel2"
        Me.MaterialLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaterialLabel2.Size = New System.Drawing.Size(107, 23)
        Me.MaterialLabel2.TabIndex = 3
        Me.MaterialLabel2.Text = "Tipo di ferro "
        Me.MaterialLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraDATIGEO
        '
        Me.fraDATIGEO.BackColor = System.Drawing.Color.Transparent
        Me.fraDATIGEO.Controls.Add(Me.cboSolettina)
        Me.fraDATIGEO.Controls.Add(Me.lblAltezzaSolettina)
        Me.fraDATIGEO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDATIGEO.ForeColor = System.Drawing.Color.Blue
        Me.fraDATIGEO.Location = New System.Drawing.Point(8, 112)
        Me.fraDATIGEO.Name = "fraDATIGEO"
        Me.fraDATIGEO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDATIGEO.Size = New System.Drawing.Size(232, 80)
        Me.fraDATIGEO.TabIndex = 78
        Me.fraDATIGEO.TabStop = False
        Me.fraDATIGEO.Text = "Dati geometrici"
        '
        'cboSolettina
        '
        Me.cboSolettina.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboSolettina.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSolettina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSolettina.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSolettina.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSolettina.Items.AddRange(New Object() {"12", "16"})
        Me.cboSolettina.Location = New System.Drawing.Point(144, 24)
        Me.cboSolettina.Name = "cboSolettina"
        Me.cboSolettina.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSolettina.Size = New System.Drawing.Size(79, 24)
        Me.cboSolettina.TabIndex = 18
        '
        'lblAltezzaSolettina
        '
        Me.lblAltezzaSolettina.BackColor = System.Drawing.Color.Transparent
        Me.lblAltezzaSolettina.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAltezzaSolettina.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltezzaSolettina.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAltezzaSolettina.Location = New System.Drawing.Point(8, 24)
        Me.lblAltezzaSolettina.Name = "lblAltezzaSolettina"
        Me.lblAltezzaSolettina.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAltezzaSolettina.Size = New System.Drawing.Size(128, 20)
        Me.lblAltezzaSolettina.TabIndex = 17
        Me.lblAltezzaSolettina.Text = "Altezza solettina"
        Me.lblAltezzaSolettina.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fraPOSIZIONE
        '
        Me.fraPOSIZIONE.BackColor = System.Drawing.Color.Transparent
        Me.fraPOSIZIONE.Controls.Add(Me.Label2)
        Me.fraPOSIZIONE.Controls.Add(Me.FirstButton)
        Me.fraPOSIZIONE.Controls.Add(Me.RadioOptionA)
        Me.fraPOSIZIONE.Controls.Add(Me.RadioOptionB)
        Me.fraPOSIZIONE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPOSIZIONE.ForeColor = System.Drawing.Color.Blue
        Me.fraPOSIZIONE.Location = New System.Drawing.Point(544, 8)
        Me.fraPOSIZIONE.Name = "fraPOSIZIONE"
        Me.fraPOSIZIONE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPOSIZIONE.Size = New System.Drawing.Size(128, 112)
        Me.fraPOSIZIONE.TabIndex = 82
        Me.fraPOSIZIONE.TabStop = False
        Me.fraPOSIZIONE.Text = "Posizione"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Moccasin
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 32)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Definsce i punti di verifica da analizzare, col tratto si ottiene l'inviluppo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstButton
        '
        Me.FirstButton.BackColor = System.Drawing.Color.Chartreuse
        Me.FirstButton.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.ForeColor = System.Drawing.Color.ForestGreen
        Me.FirstButton.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.FirstButton.Location = New System.Drawing.Point(48, 16)
        Me.FirstButton.Name = "FirstButton"
        Me.FirstButton.Size = New System.Drawing.Size(24, 23)
        Me.FirstButton.TabIndex = 76
        Me.FirstButton.UseVisualStyleBackColor = False
        '
        'RadioOptionA
        '
        Me.RadioOptionA.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.RadioOptionA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioOptionA.ForeColor = System.Drawing.Color.Blue
        Me.RadioOptionA.Location = New System.Drawing.Point(8, 48)
        Me.RadioOptionA.Name = "RadioOptionA"
        Me.RadioOptionA.Size = New System.Drawing.Size(56, 24)
        Me.RadioOptionA.TabIndex = 4
        Me.RadioOptionA.Text = "OUT"
        '
        'RadioOptionB
        '
        Me.RadioOptionB.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.RadioOptionB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioOptionB.ForeColor = System.Drawing.Color.Blue
        Me.RadioOptionB.Location = New System.Drawing.Point(8, 16)
        Me.RadioOptionB.Name = "RadioOptionB"
        Me.RadioOptionB.Size = New System.Drawing.Size(40, 24)
        Me.RadioOptionB.TabIndex = 3
        Me.RadioOptionB.Text = "IN"
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.Color.Coral
        Me.NoteLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NoteLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NoteLabel.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.White
        Me.NoteLabel.Location = New System.Drawing.Point(0, 508)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(694, 32)
        Me.NoteLabel.TabIndex = 126
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SolaiUNIC_SLU
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(694, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.fraPOSIZIONE)
        Me.Controls.Add(Me.fraSBALZI)
        Me.Controls.Add(Me.fraGEOMETRIA)
        Me.Controls.Add(Me.fraCARICHI)
        Me.Controls.Add(Me.fraMATERIALI)
        Me.Controls.Add(Me.fraDATIGEO)
        Me.Controls.Add(Me.cmdEsci)
        Me.Controls.Add(Me.cmdCalcola)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "SolaiUNIC_SLU"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verifica solai in laterocemento"
        Me.fraSBALZI.ResumeLayout(False)
        Me.fraSBALZI.PerformLayout()
        Me.fraGEOMETRIA.ResumeLayout(False)
        Me.fraGEOMETRIA.PerformLayout()
        Me.fraCARICHI.ResumeLayout(False)
        Me.fraDISLOCAZIONE.ResumeLayout(False)
        Me.fraDISLOCAZIONE.PerformLayout()
        Me.fraCARICHIRIPARTITI.ResumeLayout(False)
        Me.fraCARICHIRIPARTITI.PerformLayout()
        Me.fraMATERIALI.ResumeLayout(False)
        Me.fraDATIGEO.ResumeLayout(False)
        Me.fraPOSIZIONE.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
