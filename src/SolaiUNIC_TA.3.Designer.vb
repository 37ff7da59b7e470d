Partial Public NotInheritable Class SolaiUNIC_TA
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SolaiUNIC_TA))
        Me.cmdEsci = New System.Windows.Forms.Button()
        Me.cmdCalcola = New System.Windows.Forms.Button()
        Me.fraSBALZI = New System.Windows.Forms.GroupBox()
        Me.SetBoxSd4(New BoxNumerico.BoxNumerico())
        Me.SetBoxSd3(New BoxNumerico.BoxNumerico())
        Me.SetBoxSd2(New BoxNumerico.BoxNumerico())
        Me.SetBoxSd1(New BoxNumerico.BoxNumerico())
        Me.SetBoxSs2(New BoxNumerico.BoxNumerico())
        Me.SetBoxSs4(New BoxNumerico.BoxNumerico())
        Me.SetBoxSs3(New BoxNumerico.BoxNumerico())
        Me.SetBoxSs1(New BoxNumerico.BoxNumerico())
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
        Me.SetNumericField14(New BoxNumerico.BoxNumerico())
        Me.SetNumericField13(New BoxNumerico.BoxNumerico())
        Me.SetNumericField12(New BoxNumerico.BoxNumerico())
        Me.SetNumericField11(New BoxNumerico.BoxNumerico())
        Me.SetNumericField10(New BoxNumerico.BoxNumerico())
        Me.SetNumericField9(New BoxNumerico.BoxNumerico())
        Me.SetNumericField8(New BoxNumerico.BoxNumerico())
        Me.SetNumericField7(New BoxNumerico.BoxNumerico())
        Me.SetNumericField6(New BoxNumerico.BoxNumerico())
        Me.SetNumericField5(New BoxNumerico.BoxNumerico())
        Me.SetNumericField4(New BoxNumerico.BoxNumerico())
        Me.SetNumericField3(New BoxNumerico.BoxNumerico())
        Me.SetNumericField2(New BoxNumerico.BoxNumerico())
        Me.lblCampata = New System.Windows.Forms.Label()
        Me.CountLabel6 = New System.Windows.Forms.Label()
        Me.CountLabel5 = New System.Windows.Forms.Label()
        Me.CountLabel4 = New System.Windows.Forms.Label()
        Me.CountLabel3 = New System.Windows.Forms.Label()
        Me.CountLabel2 = New System.Windows.Forms.Label()
        Me.CountLabel1 = New System.Windows.Forms.Label()
        Me.lblAPPOGGI = New System.Windows.Forms.Label()
        Me.lblLUCI = New System.Windows.Forms.Label()
        Me.SetNumericField1(New BoxNumerico.BoxNumerico())
        Me.lblNumeroCampate = New System.Windows.Forms.Label()
        Me.fraCARICHI = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fraDISLOCAZIONE = New System.Windows.Forms.GroupBox()
        Me.SetCr3(New BoxNumerico.BoxNumerico())
        Me.SetButton3(New System.Windows.Forms.Button())
        Me.LoadLabel4 = New System.Windows.Forms.Label()
        Me.SetCr4(New BoxNumerico.BoxNumerico())
        Me.SetButton4(New System.Windows.Forms.Button())
        Me.LoadLabel3 = New System.Windows.Forms.Label()
        Me.fraCARICHIRIPARTITI = New System.Windows.Forms.GroupBox()
        Me.SetNumericField15(New BoxNumerico.BoxNumerico())
        Me.SetNumericField16(New BoxNumerico.BoxNumerico())
        Me.LoadLabel2 = New System.Windows.Forms.Label()
        Me.SetButton2(New System.Windows.Forms.Button())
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
        Me.SetButton0(New System.Windows.Forms.Button())
        Me.SetRadioOptionA(New Opzione.opzione())
        Me.SetRadioOptionB(New Opzione.opzione())
        Me.SetNoteLabel(New System.Windows.Forms.Label())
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
        Me.cmdEsci.Image = My.Resources.Resources.WAYOUT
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
        Me.cmdCalcola.Image = My.Resources.Resources.Printer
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
        Me.fraSBALZI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraSBALZI.Controls.Add(Me.GetBoxSd4())
        Me.fraSBALZI.Controls.Add(Me.GetBoxSd3())
        Me.fraSBALZI.Controls.Add(Me.GetBoxSd2())
        Me.fraSBALZI.Controls.Add(Me.GetBoxSd1())
        Me.fraSBALZI.Controls.Add(Me.GetBoxSs2())
        Me.fraSBALZI.Controls.Add(Me.GetBoxSs4())
        Me.fraSBALZI.Controls.Add(Me.GetBoxSs3())
        Me.fraSBALZI.Controls.Add(Me.GetBoxSs1())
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
        Me.fraSBALZI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSBALZI.ForeColor = System.Drawing.Color.Blue
        Me.fraSBALZI.Location = New System.Drawing.Point(8, 290)
        Me.fraSBALZI.Name = "fraSBALZI"
        Me.fraSBALZI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSBALZI.Size = New System.Drawing.Size(585, 185)
        Me.fraSBALZI.TabIndex = 81
        Me.fraSBALZI.TabStop = False
        Me.fraSBALZI.Text = "Sbalzi"
        '
        'BoxSd4
        '
        Me.GetBoxSd4().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxSd4().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxSd4().ConsentiZero = True
        Me.GetBoxSd4().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxSd4().Location = New System.Drawing.Point(464, 101)
        Me.GetBoxSd4().MantieniColore = False
        Me.GetBoxSd4().Multiline = True
        Me.GetBoxSd4().Name = "gX2lwzcjCf5QHwE1Q"
        Me.GetBoxSd4().NumeroCifreDecimali = 2
        Me.GetBoxSd4().SempreDecimali = False
        Me.GetBoxSd4().Size = New System.Drawing.Size(90, 23)
        Me.GetBoxSd4().TabIndex = 80
        Me.GetBoxSd4().Text = "0"
        Me.GetBoxSd4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxSd4().Valore = 0.0R
        Me.GetBoxSd4().ValoreMassimo = 10000.0R
        Me.GetBoxSd4().ValoreMinimo = 0.0R
        '
        'BoxSd3
        '
        Me.GetBoxSd3().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxSd3().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxSd3().ConsentiZero = True
        Me.GetBoxSd3().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxSd3().Location = New System.Drawing.Point(464, 78)
        Me.GetBoxSd3().MantieniColore = False
        Me.GetBoxSd3().Multiline = True
        Me.GetBoxSd3().Name = "uS9D38lphKLupCQC"
        Me.GetBoxSd3().NumeroCifreDecimali = 2
        Me.GetBoxSd3().SempreDecimali = False
        Me.GetBoxSd3().Size = New System.Drawing.Size(90, 23)
        Me.GetBoxSd3().TabIndex = 79
        Me.GetBoxSd3().Text = "0"
        Me.GetBoxSd3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxSd3().Valore = 0.0R
        Me.GetBoxSd3().ValoreMassimo = 10000.0R
        Me.GetBoxSd3().ValoreMinimo = 0.0R
        '
        'BoxSd2
        '
        Me.GetBoxSd2().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxSd2().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxSd2().ConsentiZero = True
        Me.GetBoxSd2().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxSd2().Location = New System.Drawing.Point(464, 55)
        Me.GetBoxSd2().MantieniColore = False
        Me.GetBoxSd2().Multiline = True
        Me.GetBoxSd2().Name = "uCiFuiauukroJ10ku"
        Me.GetBoxSd2().NumeroCifreDecimali = 2
        Me.GetBoxSd2().SempreDecimali = False
        Me.GetBoxSd2().Size = New System.Drawing.Size(90, 23)
        Me.GetBoxSd2().TabIndex = 78
        Me.GetBoxSd2().Text = "0"
        Me.GetBoxSd2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxSd2().Valore = 0.0R
        Me.GetBoxSd2().ValoreMassimo = 10000.0R
        Me.GetBoxSd2().ValoreMinimo = 0.0R
        '
        'BoxSd1
        '
        Me.GetBoxSd1().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxSd1().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxSd1().ConsentiZero = True
        Me.GetBoxSd1().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxSd1().Location = New System.Drawing.Point(464, 32)
        Me.GetBoxSd1().MantieniColore = False
        Me.GetBoxSd1().Multiline = True
        Me.GetBoxSd1().Name = "okH5z3fJO1vFvXYh"
        Me.GetBoxSd1().NumeroCifreDecimali = 2
        Me.GetBoxSd1().SempreDecimali = False
        Me.GetBoxSd1().Size = New System.Drawing.Size(90, 23)
        Me.GetBoxSd1().TabIndex = 77
        Me.GetBoxSd1().Text = "0"
        Me.GetBoxSd1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxSd1().Valore = 0.0R
        Me.GetBoxSd1().ValoreMassimo = 10000.0R
        Me.GetBoxSd1().ValoreMinimo = 0.0R
        '
        'BoxSs2
        '
        Me.GetBoxSs2().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxSs2().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxSs2().ConsentiZero = True
        Me.GetBoxSs2().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxSs2().Location = New System.Drawing.Point(184, 55)
        Me.GetBoxSs2().MantieniColore = False
        Me.GetBoxSs2().Multiline = True
        Me.GetBoxSs2().Name = "G2SDX1yupsxZlSy6"
        Me.GetBoxSs2().NumeroCifreDecimali = 2
        Me.GetBoxSs2().SempreDecimali = False
        Me.GetBoxSs2().Size = New System.Drawing.Size(90, 23)
        Me.GetBoxSs2().TabIndex = 76
        Me.GetBoxSs2().Text = "0"
        Me.GetBoxSs2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxSs2().Valore = 0.0R
        Me.GetBoxSs2().ValoreMassimo = 10000.0R
        Me.GetBoxSs2().ValoreMinimo = 0.0R
        '
        'BoxSs4
        '
        Me.GetBoxSs4().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxSs4().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxSs4().ConsentiZero = True
        Me.GetBoxSs4().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxSs4().Location = New System.Drawing.Point(184, 101)
        Me.GetBoxSs4().MantieniColore = False
        Me.GetBoxSs4().Multiline = True
        Me.GetBoxSs4().Name = "YHzHz0ys25Ps3xe3"
        Me.GetBoxSs4().NumeroCifreDecimali = 2
        Me.GetBoxSs4().SempreDecimali = False
        Me.GetBoxSs4().Size = New System.Drawing.Size(90, 23)
        Me.GetBoxSs4().TabIndex = 75
        Me.GetBoxSs4().Text = "0"
        Me.GetBoxSs4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxSs4().Valore = 0.0R
        Me.GetBoxSs4().ValoreMassimo = 10000.0R
        Me.GetBoxSs4().ValoreMinimo = 0.0R
        '
        'BoxSs3
        '
        Me.GetBoxSs3().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxSs3().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxSs3().ConsentiZero = True
        Me.GetBoxSs3().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxSs3().Location = New System.Drawing.Point(184, 78)
        Me.GetBoxSs3().MantieniColore = False
        Me.GetBoxSs3().Multiline = True
        Me.GetBoxSs3().Name = "jpVWsR2vgicSOei0"
        Me.GetBoxSs3().NumeroCifreDecimali = 2
        Me.GetBoxSs3().SempreDecimali = False
        Me.GetBoxSs3().Size = New System.Drawing.Size(90, 23)
        Me.GetBoxSs3().TabIndex = 74
        Me.GetBoxSs3().Text = "0"
        Me.GetBoxSs3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxSs3().Valore = 0.0R
        Me.GetBoxSs3().ValoreMassimo = 10000.0R
        Me.GetBoxSs3().ValoreMinimo = 0.0R
        '
        'BoxSs1
        '
        Me.GetBoxSs1().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxSs1().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxSs1().ConsentiZero = True
        Me.GetBoxSs1().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxSs1().Location = New System.Drawing.Point(184, 32)
        Me.GetBoxSs1().MantieniColore = False
        Me.GetBoxSs1().Multiline = True
        Me.GetBoxSs1().Name = "MW7EPvqvLoraPsLdC"
        Me.GetBoxSs1().NumeroCifreDecimali = 2
        Me.GetBoxSs1().SempreDecimali = False
        Me.GetBoxSs1().Size = New System.Drawing.Size(90, 23)
        Me.GetBoxSs1().TabIndex = 73
        Me.GetBoxSs1().Text = "0"
        Me.GetBoxSs1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxSs1().Valore = 0.0R
        Me.GetBoxSs1().ValoreMassimo = 10000.0R
        Me.GetBoxSs1().ValoreMinimo = 0.0R
        '
        'cboSolettina_Sbalzo_D
        '
        Me.cboSolettina_Sbalzo_D.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboSolettina_Sbalzo_D.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSolettina_Sbalzo_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSolettina_Sbalzo_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSolettina_Sbalzo_D.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSolettina_Sbalzo_D.Items.AddRange(New Object() {"12", "15", "20", "24", "28", "32"})
        Me.cboSolettina_Sbalzo_D.Location = New System.Drawing.Point(464, 147)
        Me.cboSolettina_Sbalzo_D.Name = "VVwVN2kK6NO7s382Y"
        Me.cboSolettina_Sbalzo_D.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSolettina_Sbalzo_D.Size = New System.Drawing.Size(90, 24)
        Me.cboSolettina_Sbalzo_D.TabIndex = 72
        '
        'cboTavellone_Sbalzo_D
        '
        Me.cboTavellone_Sbalzo_D.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTavellone_Sbalzo_D.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTavellone_Sbalzo_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTavellone_Sbalzo_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTavellone_Sbalzo_D.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTavellone_Sbalzo_D.Items.AddRange(New Object() {"40x12", "40x16", "40x20", "40x24", "40x28"})
        Me.cboTavellone_Sbalzo_D.Location = New System.Drawing.Point(464, 124)
        Me.cboTavellone_Sbalzo_D.Name = "yBM2D3perWFSv67YVv"
        Me.cboTavellone_Sbalzo_D.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTavellone_Sbalzo_D.Size = New System.Drawing.Size(90, 24)
        Me.cboTavellone_Sbalzo_D.TabIndex = 70
        '
        'cboSolettina_Sbalzo_S
        '
        Me.cboSolettina_Sbalzo_S.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboSolettina_Sbalzo_S.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSolettina_Sbalzo_S.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSolettina_Sbalzo_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSolettina_Sbalzo_S.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSolettina_Sbalzo_S.Items.AddRange(New Object() {"12", "15", "20", "24", "28", "32"})
        Me.cboSolettina_Sbalzo_S.Location = New System.Drawing.Point(184, 147)
        Me.cboSolettina_Sbalzo_S.Name = "ehD1J6tDtoHjEc1bH"
        Me.cboSolettina_Sbalzo_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSolettina_Sbalzo_S.Size = New System.Drawing.Size(90, 24)
        Me.cboSolettina_Sbalzo_S.TabIndex = 59
        '
        'cboTavellone_Sbalzo_S
        '
        Me.cboTavellone_Sbalzo_S.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTavellone_Sbalzo_S.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTavellone_Sbalzo_S.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTavellone_Sbalzo_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTavellone_Sbalzo_S.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTavellone_Sbalzo_S.Items.AddRange(New Object() {"40x12", "40x16", "40x20", "40x24", "40x28"})
        Me.cboTavellone_Sbalzo_S.Location = New System.Drawing.Point(184, 124)
        Me.cboTavellone_Sbalzo_S.Name = "USoaGi8MkEXPeQXjOg"
        Me.cboTavellone_Sbalzo_S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTavellone_Sbalzo_S.Size = New System.Drawing.Size(90, 24)
        Me.cboTavellone_Sbalzo_S.TabIndex = 57
        '
        'lblSbalzi_11
        '
        Me.lblSbalzi_11.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_11.Location = New System.Drawing.Point(296, 147)
        Me.lblSbalzi_11.Name = "NJmQQg36SEoPF5ks1xD"
        Me.lblSbalzi_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_11.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_11.TabIndex = 71
        Me.lblSbalzi_11.Text = "KvNClwU8MhZdOPillNs"
        Me.lblSbalzi_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_10
        '
        Me.lblSbalzi_10.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_10.Location = New System.Drawing.Point(296, 124)
        Me.lblSbalzi_10.Name = "XN5wjggJo5DaDCWJR1c"
        Me.lblSbalzi_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_10.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_10.TabIndex = 69
        Me.lblSbalzi_10.Text = "hgv2e6PhOLZgfAY"
        Me.lblSbalzi_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_9
        '
        Me.lblSbalzi_9.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_9.Location = New System.Drawing.Point(296, 101)
        Me.lblSbalzi_9.Name = "mLke35z7PjT24T6g"
        Me.lblSbalzi_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_9.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_9.TabIndex = 67
        Me.lblSbalzi_9.Text = "mLke35z7PjT24T6g"
        Me.lblSbalzi_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_8
        '
        Me.lblSbalzi_8.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_8.Location = New System.Drawing.Point(296, 78)
        Me.lblSbalzi_8.Name = "sZQwzijUhuRMfpC18e"
        Me.lblSbalzi_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_8.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_8.TabIndex = 65
        Me.lblSbalzi_8.Text = "ZTDQj8m9Y8MgVkL"
        Me.lblSbalzi_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_7
        '
        Me.lblSbalzi_7.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_7.Location = New System.Drawing.Point(296, 55)
        Me.lblSbalzi_7.Name = "QawyFTQSw9MwdY9rmO"
        Me.lblSbalzi_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_7.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_7.TabIndex = 63
        Me.lblSbalzi_7.Text = "aNFKL7S8wFAUMjMOKP"
        Me.lblSbalzi_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_6
        '
        Me.lblSbalzi_6.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_6.Location = New System.Drawing.Point(296, 32)
        Me.lblSbalzi_6.Name = "CGn0IT3EuF7J7U"
        Me.lblSbalzi_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_6.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_6.TabIndex = 61
        Me.lblSbalzi_6.Text = "n1dfzOmZdnkAt"
        Me.lblSbalzi_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_5
        '
        Me.lblSbalzi_5.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_5.Location = New System.Drawing.Point(16, 147)
        Me.lblSbalzi_5.Name = "cCufg3YfVCi"
        Me.lblSbalzi_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_5.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_5.TabIndex = 58
        Me.lblSbalzi_5.Text = "NfKAHqgu0C"
        Me.lblSbalzi_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_4
        '
        Me.lblSbalzi_4.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_4.Location = New System.Drawing.Point(16, 124)
        Me.lblSbalzi_4.Name = "NOdtKMpEmSEVnv6MQ"
        Me.lblSbalzi_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_4.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_4.TabIndex = 56
        Me.lblSbalzi_4.Text = "dFoitiGnK5"
        Me.lblSbalzi_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_3
        '
        Me.lblSbalzi_3.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_3.Location = New System.Drawing.Point(16, 101)
        Me.lblSbalzi_3.Name = "pNtmp1ErPhfY95cwDaNT"
        Me.lblSbalzi_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_3.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_3.TabIndex = 54
        Me.lblSbalzi_3.Text = "SN2S0njfP0w0XWeX"
        Me.lblSbalzi_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_2
        '
        Me.lblSbalzi_2.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_2.Location = New System.Drawing.Point(16, 78)
        Me.lblSbalzi_2.Name = "iPbEzDTH8zbrZzK87"
        Me.lblSbalzi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_2.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_2.TabIndex = 52
        Me.lblSbalzi_2.Text = "kSCyPqB7LjvqsFWzTE"
        Me.lblSbalzi_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_1
        '
        Me.lblSbalzi_1.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_1.Location = New System.Drawing.Point(16, 55)
        Me.lblSbalzi_1.Name = "K6zbgvAoqUF71QE7"
        Me.lblSbalzi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_1.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_1.TabIndex = 50
        Me.lblSbalzi_1.Text = "l86kbrgz1O5PxrlN"
        Me.lblSbalzi_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSbalzi_0
        '
        Me.lblSbalzi_0.BackColor = System.Drawing.Color.Transparent
        Me.lblSbalzi_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSbalzi_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbalzi_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSbalzi_0.Location = New System.Drawing.Point(16, 32)
        Me.lblSbalzi_0.Name = "rwjCrj17WcSP4AvDs0"
        Me.lblSbalzi_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSbalzi_0.Size = New System.Drawing.Size(154, 23)
        Me.lblSbalzi_0.TabIndex = 48
        Me.lblSbalzi_0.Text = "JH019LjMYZ4YJD"
        Me.lblSbalzi_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblADESTRA
        '
        Me.lblADESTRA.BackColor = System.Drawing.Color.Transparent
        Me.lblADESTRA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblADESTRA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADESTRA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblADESTRA.Location = New System.Drawing.Point(344, 16)
        Me.lblADESTRA.Name = "NvBJSh5vfOc9XTZmH"
        Me.lblADESTRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblADESTRA.Size = New System.Drawing.Size(73, 17)
        Me.lblADESTRA.TabIndex = 60
        Me.lblADESTRA.Text = "a DESTRA"
        '
        'lblASINISTRA
        '
        Me.lblASINISTRA.BackColor = System.Drawing.Color.Transparent
        Me.lblASINISTRA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblASINISTRA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblASINISTRA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblASINISTRA.Location = New System.Drawing.Point(32, 16)
        Me.lblASINISTRA.Name = "gpXeVDiIC7OPITLtK5"
        Me.lblASINISTRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblASINISTRA.Size = New System.Drawing.Size(88, 17)
        Me.lblASINISTRA.TabIndex = 47
        Me.lblASINISTRA.Text = "a SINISTRA"
        '
        'fraGEOMETRIA
        '
        Me.fraGEOMETRIA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField14())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField13())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField12())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField11())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField10())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField9())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField8())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField7())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField6())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField5())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField4())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField3())
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField2())
        Me.fraGEOMETRIA.Controls.Add(Me.lblCampata)
        Me.fraGEOMETRIA.Controls.Add(Me.CountLabel6)
        Me.fraGEOMETRIA.Controls.Add(Me.CountLabel5)
        Me.fraGEOMETRIA.Controls.Add(Me.CountLabel4)
        Me.fraGEOMETRIA.Controls.Add(Me.CountLabel3)
        Me.fraGEOMETRIA.Controls.Add(Me.CountLabel2)
        Me.fraGEOMETRIA.Controls.Add(Me.CountLabel1)
        Me.fraGEOMETRIA.Controls.Add(Me.lblAPPOGGI)
        Me.fraGEOMETRIA.Controls.Add(Me.lblLUCI)
        Me.fraGEOMETRIA.Controls.Add(Me.GetNumericField1())
        Me.fraGEOMETRIA.Controls.Add(Me.lblNumeroCampate)
        Me.fraGEOMETRIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGEOMETRIA.ForeColor = System.Drawing.Color.Blue
        Me.fraGEOMETRIA.Location = New System.Drawing.Point(8, 185)
        Me.fraGEOMETRIA.Name = "fraGEOMETRIA"
        Me.fraGEOMETRIA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGEOMETRIA.Size = New System.Drawing.Size(680, 105)
        Me.fraGEOMETRIA.TabIndex = 80
        Me.fraGEOMETRIA.TabStop = False
        Me.fraGEOMETRIA.Text = "Geometria"
        '
        'NumericField14
        '
        Me.GetNumericField14().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField14().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField14().ConsentiZero = True
        Me.GetNumericField14().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField14().Location = New System.Drawing.Point(616, 72)
        Me.GetNumericField14().MantieniColore = False
        Me.GetNumericField14().Multiline = True
        Me.GetNumericField14().Name = "hvBaOGB9XDswVRLDi"
        Me.GetNumericField14().NumeroCifreDecimali = 0
        Me.GetNumericField14().SempreDecimali = False
        Me.GetNumericField14().Size = New System.Drawing.Size(50, 23)
        Me.GetNumericField14().TabIndex = 88
        Me.GetNumericField14().Text = "0"
        Me.GetNumericField14().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField14().Valore = 0.0R
        Me.GetNumericField14().ValoreMassimo = 400.0R
        Me.GetNumericField14().ValoreMinimo = 0.0R
        '
        'NumericField13
        '
        Me.GetNumericField13().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField13().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField13().ConsentiZero = True
        Me.GetNumericField13().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField13().Location = New System.Drawing.Point(536, 72)
        Me.GetNumericField13().MantieniColore = False
        Me.GetNumericField13().Multiline = True
        Me.GetNumericField13().Name = "9eNPHEqlYoVbE10"
        Me.GetNumericField13().NumeroCifreDecimali = 0
        Me.GetNumericField13().SempreDecimali = False
        Me.GetNumericField13().Size = New System.Drawing.Size(50, 23)
        Me.GetNumericField13().TabIndex = 87
        Me.GetNumericField13().Text = "0"
        Me.GetNumericField13().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField13().Valore = 0.0R
        Me.GetNumericField13().ValoreMassimo = 400.0R
        Me.GetNumericField13().ValoreMinimo = 0.0R
        '
        'NumericField12
        '
        Me.GetNumericField12().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField12().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField12().ConsentiZero = True
        Me.GetNumericField12().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField12().Location = New System.Drawing.Point(456, 72)
        Me.GetNumericField12().MantieniColore = False
        Me.GetNumericField12().Multiline = True
        Me.GetNumericField12().Name = "ssvvJRzNQYa"
        Me.GetNumericField12().NumeroCifreDecimali = 0
        Me.GetNumericField12().SempreDecimali = False
        Me.GetNumericField12().Size = New System.Drawing.Size(50, 23)
        Me.GetNumericField12().TabIndex = 86
        Me.GetNumericField12().Text = "0"
        Me.GetNumericField12().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField12().Valore = 0.0R
        Me.GetNumericField12().ValoreMassimo = 400.0R
        Me.GetNumericField12().ValoreMinimo = 0.0R
        '
        'NumericField11
        '
        Me.GetNumericField11().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField11().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField11().ConsentiZero = True
        Me.GetNumericField11().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField11().Location = New System.Drawing.Point(376, 72)
        Me.GetNumericField11().MantieniColore = False
        Me.GetNumericField11().Multiline = True
        Me.GetNumericField11().Name = "OjVBfftqYP"
        Me.GetNumericField11().NumeroCifreDecimali = 0
        Me.GetNumericField11().SempreDecimali = False
        Me.GetNumericField11().Size = New System.Drawing.Size(50, 23)
        Me.GetNumericField11().TabIndex = 85
        Me.GetNumericField11().Text = "0"
        Me.GetNumericField11().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField11().Valore = 0.0R
        Me.GetNumericField11().ValoreMassimo = 400.0R
        Me.GetNumericField11().ValoreMinimo = 0.0R
        '
        'NumericField10
        '
        Me.GetNumericField10().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField10().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField10().ConsentiZero = True
        Me.GetNumericField10().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField10().Location = New System.Drawing.Point(296, 72)
        Me.GetNumericField10().MantieniColore = False
        Me.GetNumericField10().Multiline = True
        Me.GetNumericField10().Name = "nhv4NuL6Jh5"
        Me.GetNumericField10().NumeroCifreDecimali = 0
        Me.GetNumericField10().SempreDecimali = False
        Me.GetNumericField10().Size = New System.Drawing.Size(50, 23)
        Me.GetNumericField10().TabIndex = 84
        Me.GetNumericField10().Text = "0"
        Me.GetNumericField10().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField10().Valore = 0.0R
        Me.GetNumericField10().ValoreMassimo = 400.0R
        Me.GetNumericField10().ValoreMinimo = 0.0R
        '
        'NumericField9
        '
        Me.GetNumericField9().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField9().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField9().ConsentiZero = True
        Me.GetNumericField9().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField9().Location = New System.Drawing.Point(216, 72)
        Me.GetNumericField9().MantieniColore = False
        Me.GetNumericField9().Multiline = True
        Me.GetNumericField9().Name = "bTXfTfKEeOOR6jCyw"
        Me.GetNumericField9().NumeroCifreDecimali = 0
        Me.GetNumericField9().SempreDecimali = False
        Me.GetNumericField9().Size = New System.Drawing.Size(50, 23)
        Me.GetNumericField9().TabIndex = 83
        Me.GetNumericField9().Text = "0"
        Me.GetNumericField9().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField9().Valore = 0.0R
        Me.GetNumericField9().ValoreMassimo = 400.0R
        Me.GetNumericField9().ValoreMinimo = 0.0R
        '
        'NumericField8
        '
        Me.GetNumericField8().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField8().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField8().ConsentiZero = True
        Me.GetNumericField8().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField8().Location = New System.Drawing.Point(136, 72)
        Me.GetNumericField8().MantieniColore = False
        Me.GetNumericField8().Multiline = True
        Me.GetNumericField8().Name = "LKRLYlCyrHPE5Y9"
        Me.GetNumericField8().NumeroCifreDecimali = 0
        Me.GetNumericField8().SempreDecimali = False
        Me.GetNumericField8().Size = New System.Drawing.Size(50, 23)
        Me.GetNumericField8().TabIndex = 82
        Me.GetNumericField8().Text = "0"
        Me.GetNumericField8().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField8().Valore = 0.0R
        Me.GetNumericField8().ValoreMassimo = 400.0R
        Me.GetNumericField8().ValoreMinimo = 0.0R
        '
        'NumericField7
        '
        Me.GetNumericField7().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField7().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField7().ConsentiZero = True
        Me.GetNumericField7().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField7().Location = New System.Drawing.Point(416, 40)
        Me.GetNumericField7().MantieniColore = False
        Me.GetNumericField7().Multiline = True
        Me.GetNumericField7().Name = "U5lIYx45KF"
        Me.GetNumericField7().NumeroCifreDecimali = 2
        Me.GetNumericField7().SempreDecimali = False
        Me.GetNumericField7().Size = New System.Drawing.Size(60, 23)
        Me.GetNumericField7().TabIndex = 81
        Me.GetNumericField7().Text = "0"
        Me.GetNumericField7().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField7().Valore = 0.0R
        Me.GetNumericField7().ValoreMassimo = 15.0R
        Me.GetNumericField7().ValoreMinimo = 0.0R
        '
        'NumericField6
        '
        Me.GetNumericField6().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField6().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField6().ConsentiZero = True
        Me.GetNumericField6().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField6().Location = New System.Drawing.Point(256, 40)
        Me.GetNumericField6().MantieniColore = False
        Me.GetNumericField6().Multiline = True
        Me.GetNumericField6().Name = "L383g7Iqcf6"
        Me.GetNumericField6().NumeroCifreDecimali = 2
        Me.GetNumericField6().SempreDecimali = False
        Me.GetNumericField6().Size = New System.Drawing.Size(60, 23)
        Me.GetNumericField6().TabIndex = 80
        Me.GetNumericField6().Text = "0"
        Me.GetNumericField6().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField6().Valore = 0.0R
        Me.GetNumericField6().ValoreMassimo = 15.0R
        Me.GetNumericField6().ValoreMinimo = 0.0R
        '
        'NumericField5
        '
        Me.GetNumericField5().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField5().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField5().ConsentiZero = True
        Me.GetNumericField5().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField5().Location = New System.Drawing.Point(576, 40)
        Me.GetNumericField5().MantieniColore = False
        Me.GetNumericField5().Multiline = True
        Me.GetNumericField5().Name = "EGDQRRZM79gJdVoG3lcK"
        Me.GetNumericField5().NumeroCifreDecimali = 2
        Me.GetNumericField5().SempreDecimali = False
        Me.GetNumericField5().Size = New System.Drawing.Size(60, 23)
        Me.GetNumericField5().TabIndex = 79
        Me.GetNumericField5().Text = "0"
        Me.GetNumericField5().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField5().Valore = 0.0R
        Me.GetNumericField5().ValoreMassimo = 15.0R
        Me.GetNumericField5().ValoreMinimo = 0.0R
        '
        'NumericField4
        '
        Me.GetNumericField4().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField4().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField4().ConsentiZero = True
        Me.GetNumericField4().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField4().Location = New System.Drawing.Point(496, 40)
        Me.GetNumericField4().MantieniColore = False
        Me.GetNumericField4().Multiline = True
        Me.GetNumericField4().Name = "gvrrbD4IoJa0xXQJIGO"
        Me.GetNumericField4().NumeroCifreDecimali = 2
        Me.GetNumericField4().SempreDecimali = False
        Me.GetNumericField4().Size = New System.Drawing.Size(60, 23)
        Me.GetNumericField4().TabIndex = 78
        Me.GetNumericField4().Text = "0"
        Me.GetNumericField4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField4().Valore = 0.0R
        Me.GetNumericField4().ValoreMassimo = 15.0R
        Me.GetNumericField4().ValoreMinimo = 0.0R
        '
        'NumericField3
        '
        Me.GetNumericField3().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField3().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField3().ConsentiZero = True
        Me.GetNumericField3().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField3().Location = New System.Drawing.Point(336, 41)
        Me.GetNumericField3().MantieniColore = False
        Me.GetNumericField3().Multiline = True
        Me.GetNumericField3().Name = "wHq7junxvsKrRRmwQx"
        Me.GetNumericField3().NumeroCifreDecimali = 2
        Me.GetNumericField3().SempreDecimali = False
        Me.GetNumericField3().Size = New System.Drawing.Size(60, 23)
        Me.GetNumericField3().TabIndex = 77
        Me.GetNumericField3().Text = "0"
        Me.GetNumericField3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField3().Valore = 0.0R
        Me.GetNumericField3().ValoreMassimo = 15.0R
        Me.GetNumericField3().ValoreMinimo = 0.0R
        '
        'NumericField2
        '
        Me.GetNumericField2().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField2().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField2().ConsentiZero = True
        Me.GetNumericField2().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField2().Location = New System.Drawing.Point(176, 40)
        Me.GetNumericField2().MantieniColore = False
        Me.GetNumericField2().Multiline = True
        Me.GetNumericField2().Name = "fGIGx4Sx7KSVufUX9k"
        Me.GetNumericField2().NumeroCifreDecimali = 2
        Me.GetNumericField2().SempreDecimali = False
        Me.GetNumericField2().Size = New System.Drawing.Size(60, 23)
        Me.GetNumericField2().TabIndex = 76
        Me.GetNumericField2().Text = "0"
        Me.GetNumericField2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField2().Valore = 0.0R
        Me.GetNumericField2().ValoreMassimo = 15.0R
        Me.GetNumericField2().ValoreMinimo = 0.0R
        '
        'lblCampata
        '
        Me.lblCampata.BackColor = System.Drawing.Color.Transparent
        Me.lblCampata.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCampata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCampata.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCampata.Location = New System.Drawing.Point(104, 16)
        Me.lblCampata.Name = "HVdWtoNn5TNHGxcjA6I0"
        Me.lblCampata.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCampata.Size = New System.Drawing.Size(58, 23)
        Me.lblCampata.TabIndex = 75
        Me.lblCampata.Text = "Campata"
        Me.lblCampata.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CountLabel6
        '
        Me.CountLabel6.BackColor = System.Drawing.Color.Transparent
        Me.CountLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CountLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CountLabel6.Location = New System.Drawing.Point(576, 16)
        Me.CountLabel6.Name = "nC6"
        Me.CountLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CountLabel6.Size = New System.Drawing.Size(60, 23)
        Me.CountLabel6.TabIndex = 31
        Me.CountLabel6.Text = "ct6"
        Me.CountLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CountLabel5
        '
        Me.CountLabel5.BackColor = System.Drawing.Color.Transparent
        Me.CountLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CountLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CountLabel5.Location = New System.Drawing.Point(496, 16)
        Me.CountLabel5.Name = "nC5"
        Me.CountLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CountLabel5.Size = New System.Drawing.Size(60, 23)
        Me.CountLabel5.TabIndex = 30
        Me.CountLabel5.Text = "ct5"
        Me.CountLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CountLabel4
        '
        Me.CountLabel4.BackColor = System.Drawing.Color.Transparent
        Me.CountLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CountLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CountLabel4.Location = New System.Drawing.Point(416, 16)
        Me.CountLabel4.Name = "nC4"
        Me.CountLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CountLabel4.Size = New System.Drawing.Size(60, 23)
        Me.CountLabel4.TabIndex = 29
        Me.CountLabel4.Text = "ct4"
        Me.CountLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CountLabel3
        '
        Me.CountLabel3.BackColor = System.Drawing.Color.Transparent
        Me.CountLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CountLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CountLabel3.Location = New System.Drawing.Point(336, 16)
        Me.CountLabel3.Name = "nC3"
        Me.CountLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CountLabel3.Size = New System.Drawing.Size(60, 23)
        Me.CountLabel3.TabIndex = 28
        Me.CountLabel3.Text = "ct3"
        Me.CountLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CountLabel2
        '
        Me.CountLabel2.BackColor = System.Drawing.Color.Transparent
        Me.CountLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CountLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CountLabel2.Location = New System.Drawing.Point(256, 16)
        Me.CountLabel2.Name = "nC2"
        Me.CountLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CountLabel2.Size = New System.Drawing.Size(60, 23)
        Me.CountLabel2.TabIndex = 27
        Me.CountLabel2.Text = "ct2"
        Me.CountLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CountLabel1
        '
        Me.CountLabel1.BackColor = System.Drawing.Color.Transparent
        Me.CountLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CountLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CountLabel1.Location = New System.Drawing.Point(176, 16)
        Me.CountLabel1.Name = "nC1"
        Me.CountLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CountLabel1.Size = New System.Drawing.Size(60, 23)
        Me.CountLabel1.TabIndex = 26
        Me.CountLabel1.Text = "ct1"
        Me.CountLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAPPOGGI
        '
        Me.lblAPPOGGI.BackColor = System.Drawing.Color.Transparent
        Me.lblAPPOGGI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAPPOGGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPPOGGI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAPPOGGI.Location = New System.Drawing.Point(6, 72)
        Me.lblAPPOGGI.Name = "lblAPPOGGI"
        Me.lblAPPOGGI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAPPOGGI.Size = New System.Drawing.Size(125, 23)
        Me.lblAPPOGGI.TabIndex = 38
        Me.lblAPPOGGI.Text = "Appoggi"
        Me.lblAPPOGGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLUCI
        '
        Me.lblLUCI.BackColor = System.Drawing.Color.Transparent
        Me.lblLUCI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLUCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLUCI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLUCI.Location = New System.Drawing.Point(104, 40)
        Me.lblLUCI.Name = "lblLUCI"
        Me.lblLUCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLUCI.Size = New System.Drawing.Size(66, 23)
        Me.lblLUCI.TabIndex = 25
        Me.lblLUCI.Text = "Luci (m)"
        Me.lblLUCI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericField1
        '
        Me.GetNumericField1().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetNumericField1().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField1().ConsentiZero = False
        Me.GetNumericField1().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField1().Location = New System.Drawing.Point(24, 48)
        Me.GetNumericField1().MantieniColore = False
        Me.GetNumericField1().Multiline = True
        Me.GetNumericField1().Name = "wdEbprfaGvu"
        Me.GetNumericField1().NumeroCifreDecimali = 0
        Me.GetNumericField1().SempreDecimali = False
        Me.GetNumericField1().Size = New System.Drawing.Size(48, 23)
        Me.GetNumericField1().TabIndex = 74
        Me.GetNumericField1().Text = "1"
        Me.GetNumericField1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField1().Valore = 0.0R
        Me.GetNumericField1().ValoreMassimo = 6.0R
        Me.GetNumericField1().ValoreMinimo = 1.0R
        '
        'lblNumeroCampate
        '
        Me.lblNumeroCampate.BackColor = System.Drawing.Color.Transparent
        Me.lblNumeroCampate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNumeroCampate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroCampate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumeroCampate.Location = New System.Drawing.Point(8, 32)
        Me.lblNumeroCampate.Name = "lblNumeroCampate"
        Me.lblNumeroCampate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNumeroCampate.Size = New System.Drawing.Size(72, 17)
        Me.lblNumeroCampate.TabIndex = 19
        Me.lblNumeroCampate.Text = "N. campate"
        '
        'fraCARICHI
        '
        Me.fraCARICHI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraCARICHI.Controls.Add(Me.Label1)
        Me.fraCARICHI.Controls.Add(Me.fraDISLOCAZIONE)
        Me.fraCARICHI.Controls.Add(Me.fraCARICHIRIPARTITI)
        Me.fraCARICHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCARICHI.ForeColor = System.Drawing.Color.Blue
        Me.fraCARICHI.Location = New System.Drawing.Point(248, 4)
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
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 16)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "fzr5 bsPwTUHIBWDro"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraDISLOCAZIONE
        '
        Me.fraDISLOCAZIONE.BackColor = System.Drawing.Color.Transparent
        Me.fraDISLOCAZIONE.Controls.Add(Me.GetCr3())
        Me.fraDISLOCAZIONE.Controls.Add(Me.GetButton3())
        Me.fraDISLOCAZIONE.Controls.Add(Me.LoadLabel4)
        Me.fraDISLOCAZIONE.Controls.Add(Me.GetCr4())
        Me.fraDISLOCAZIONE.Controls.Add(Me.GetButton4())
        Me.fraDISLOCAZIONE.Controls.Add(Me.LoadLabel3)
        Me.fraDISLOCAZIONE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDISLOCAZIONE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fraDISLOCAZIONE.Location = New System.Drawing.Point(8, 96)
        Me.fraDISLOCAZIONE.Name = "fraDISLOCAZIONE"
        Me.fraDISLOCAZIONE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDISLOCAZIONE.Size = New System.Drawing.Size(248, 65)
        Me.fraDISLOCAZIONE.TabIndex = 11
        Me.fraDISLOCAZIONE.TabStop = False
        Me.fraDISLOCAZIONE.Text = "Dislocazione"
        '
        'Cr3
        '
        Me.GetCr3().BackColor = System.Drawing.Color.Chartreuse
        Me.GetCr3().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetCr3().ConsentiZero = True
        Me.GetCr3().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCr3().Location = New System.Drawing.Point(100, 16)
        Me.GetCr3().MantieniColore = False
        Me.GetCr3().Multiline = True
        Me.GetCr3().Name = "PNmIMli7QwCbVb6j"
        Me.GetCr3().NumeroCifreDecimali = 2
        Me.GetCr3().ReadOnly = True
        Me.GetCr3().SempreDecimali = False
        Me.GetCr3().Size = New System.Drawing.Size(80, 23)
        Me.GetCr3().TabIndex = 114
        Me.GetCr3().Text = "0"
        Me.GetCr3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetCr3().Valore = 0.0R
        Me.GetCr3().ValoreMassimo = 10000.0R
        Me.GetCr3().ValoreMinimo = 0.0R
        '
        'Button3
        '
        Me.GetButton3().BackColor = System.Drawing.Color.Chartreuse
        Me.GetButton3().Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetButton3().ForeColor = System.Drawing.Color.ForestGreen
        Me.GetButton3().Image = CType(resources.GetObject("ZnshUhyrIYppF0.Image"), System.Drawing.Image)
        Me.GetButton3().Location = New System.Drawing.Point(176, 16)
        Me.GetButton3().Name = "ZnshUhyrIYppF0"
        Me.GetButton3().Size = New System.Drawing.Size(24, 21)
        Me.GetButton3().TabIndex = 113
        Me.GetButton3().UseVisualStyleBackColor = False
        '
        'LoadLabel4
        '
        Me.LoadLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel4.Location = New System.Drawing.Point(4, 16)
        Me.LoadLabel4.Name = "sCR4"
        Me.LoadLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel4.Size = New System.Drawing.Size(85, 23)
        Me.LoadLabel4.TabIndex = 12
        Me.LoadLabel4.Text = "b[kŒ"
        Me.LoadLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cr4
        '
        Me.GetCr4().BackColor = System.Drawing.Color.Chartreuse
        Me.GetCr4().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetCr4().ConsentiZero = True
        Me.GetCr4().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCr4().Location = New System.Drawing.Point(100, 40)
        Me.GetCr4().MantieniColore = False
        Me.GetCr4().Multiline = True
        Me.GetCr4().Name = "kgJIt2RWhqxm"
        Me.GetCr4().NumeroCifreDecimali = 2
        Me.GetCr4().ReadOnly = True
        Me.GetCr4().SempreDecimali = False
        Me.GetCr4().Size = New System.Drawing.Size(80, 23)
        Me.GetCr4().TabIndex = 112
        Me.GetCr4().Text = "0"
        Me.GetCr4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetCr4().Valore = 0.0R
        Me.GetCr4().ValoreMassimo = 10000.0R
        Me.GetCr4().ValoreMinimo = 0.0R
        '
        'Button4
        '
        Me.GetButton4().BackColor = System.Drawing.Color.Chartreuse
        Me.GetButton4().Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetButton4().ForeColor = System.Drawing.Color.ForestGreen
        Me.GetButton4().Image = CType(resources.GetObject("oaSTUAOGKOJLVk.Image"), System.Drawing.Image)
        Me.GetButton4().Location = New System.Drawing.Point(176, 40)
        Me.GetButton4().Name = "oaSTUAOGKOJLVk"
        Me.GetButton4().Size = New System.Drawing.Size(24, 21)
        Me.GetButton4().TabIndex = 109
        Me.GetButton4().UseVisualStyleBackColor = False
        '
        'LoadLabel3
        '
        Me.LoadLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel3.Location = New System.Drawing.Point(8, 40)
        Me.LoadLabel3.Name = "sCR3"
        Me.LoadLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel3.Size = New System.Drawing.Size(85, 23)
        Me.LoadLabel3.TabIndex = 107
        Me.LoadLabel3.Text = "Cg2[Yê"
        Me.LoadLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fraCARICHIRIPARTITI
        '
        Me.fraCARICHIRIPARTITI.BackColor = System.Drawing.Color.Transparent
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetNumericField15())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetNumericField16())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel2)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetButton2())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.LoadLabel1)
        Me.fraCARICHIRIPARTITI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCARICHIRIPARTITI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fraCARICHIRIPARTITI.Location = New System.Drawing.Point(8, 17)
        Me.fraCARICHIRIPARTITI.Name = "fraCARICHIRIPARTITI"
        Me.fraCARICHIRIPARTITI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCARICHIRIPARTITI.Size = New System.Drawing.Size(248, 79)
        Me.fraCARICHIRIPARTITI.TabIndex = 8
        Me.fraCARICHIRIPARTITI.TabStop = False
        Me.fraCARICHIRIPARTITI.Text = "Carichi ripartiti"
        '
        'NumericField15
        '
        Me.GetNumericField15().BackColor = System.Drawing.Color.Chartreuse
        Me.GetNumericField15().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField15().ConsentiZero = True
        Me.GetNumericField15().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField15().Location = New System.Drawing.Point(100, 39)
        Me.GetNumericField15().MantieniColore = False
        Me.GetNumericField15().Multiline = True
        Me.GetNumericField15().Name = "1WXdBxPpWaJ8QCIhJtm"
        Me.GetNumericField15().NumeroCifreDecimali = 2
        Me.GetNumericField15().ReadOnly = True
        Me.GetNumericField15().SempreDecimali = False
        Me.GetNumericField15().Size = New System.Drawing.Size(80, 23)
        Me.GetNumericField15().TabIndex = 111
        Me.GetNumericField15().Text = "20"
        Me.GetNumericField15().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField15().Valore = 0.0R
        Me.GetNumericField15().ValoreMassimo = 10000.0R
        Me.GetNumericField15().ValoreMinimo = 0.0R
        '
        'NumericField16
        '
        Me.GetNumericField16().BackColor = System.Drawing.Color.Gold
        Me.GetNumericField16().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetNumericField16().ConsentiZero = True
        Me.GetNumericField16().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNumericField16().Location = New System.Drawing.Point(100, 16)
        Me.GetNumericField16().MantieniColore = False
        Me.GetNumericField16().Multiline = True
        Me.GetNumericField16().Name = "7QqhdPJkHWX2AJ"
        Me.GetNumericField16().NumeroCifreDecimali = 2
        Me.GetNumericField16().ReadOnly = True
        Me.GetNumericField16().SempreDecimali = False
        Me.GetNumericField16().Size = New System.Drawing.Size(80, 23)
        Me.GetNumericField16().TabIndex = 110
        Me.GetNumericField16().Text = "0"
        Me.GetNumericField16().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetNumericField16().Valore = 0.0R
        Me.GetNumericField16().ValoreMassimo = 10000.0R
        Me.GetNumericField16().ValoreMinimo = 0.0R
        '
        'LoadLabel2
        '
        Me.LoadLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel2.Location = New System.Drawing.Point(8, 39)
        Me.LoadLabel2.Name = "sCR2"
        Me.LoadLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel2.Size = New System.Drawing.Size(75, 23)
        Me.LoadLabel2.TabIndex = 106
        Me.LoadLabel2.Text = "H[chˆ"
        Me.LoadLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button2
        '
        Me.GetButton2().BackColor = System.Drawing.Color.Chartreuse
        Me.GetButton2().Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetButton2().ForeColor = System.Drawing.Color.ForestGreen
        Me.GetButton2().Image = CType(resources.GetObject("rwONobfgCr1H8s.Image"), System.Drawing.Image)
        Me.GetButton2().Location = New System.Drawing.Point(176, 39)
        Me.GetButton2().Name = "rwONobfgCr1H8s"
        Me.GetButton2().Size = New System.Drawing.Size(24, 21)
        Me.GetButton2().TabIndex = 108
        Me.GetButton2().UseVisualStyleBackColor = False
        '
        'LoadLabel1
        '
        Me.LoadLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadLabel1.ForeColor = System.Drawing.Color.Black
        Me.LoadLabel1.Location = New System.Drawing.Point(8, 16)
        Me.LoadLabel1.Name = "sCR1"
        Me.LoadLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel1.Size = New System.Drawing.Size(75, 23)
        Me.LoadLabel1.TabIndex = 105
        Me.LoadLabel1.Text = "H [ch— "
        Me.LoadLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraMATERIALI
        '
        Me.fraMATERIALI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraMATERIALI.Controls.Add(Me.cboTipoDiCls)
        Me.fraMATERIALI.Controls.Add(Me.cboTavellone)
        Me.fraMATERIALI.Controls.Add(Me.cboTipoDiFerro)
        Me.fraMATERIALI.Controls.Add(Me.MaterialLabel1)
        Me.fraMATERIALI.Controls.Add(Me.MaterialLabel3)
        Me.fraMATERIALI.Controls.Add(Me.MaterialLabel2)
        Me.fraMATERIALI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMATERIALI.ForeColor = System.Drawing.Color.Blue
        Me.fraMATERIALI.Location = New System.Drawing.Point(8, 4)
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
        Me.cboTipoDiCls.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiCls.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiCls.Items.AddRange(New Object() {"250", "300", "350", "400"})
        Me.cboTipoDiCls.Location = New System.Drawing.Point(128, 16)
        Me.cboTipoDiCls.Name = "QxoGeQATbYdmGRQAF0I1"
        Me.cboTipoDiCls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiCls.Size = New System.Drawing.Size(94, 24)
        Me.cboTipoDiCls.TabIndex = 2
        '
        'cboTavellone
        '
        Me.cboTavellone.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTavellone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTavellone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTavellone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTavellone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTavellone.Items.AddRange(New Object() {"40x12", "40x16", "40x20", "40x24", "40x28"})
        Me.cboTavellone.Location = New System.Drawing.Point(128, 62)
        Me.cboTavellone.Name = "MK5lwsIWVmGDXR"
        Me.cboTavellone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTavellone.Size = New System.Drawing.Size(94, 24)
        Me.cboTavellone.TabIndex = 6
        '
        'cboTipoDiFerro
        '
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"FeB22k", "FeB32k", "FeB38k", "FeB44k"})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(128, 39)
        Me.cboTipoDiFerro.Name = "dFl6OZM86jpXMG"
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(94, 24)
        Me.cboTipoDiFerro.TabIndex = 4
        '
        'MaterialLabel1
        '
        Me.MaterialLabel1.BackColor = System.Drawing.Color.Transparent
        Me.MaterialLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaterialLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaterialLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MaterialLabel1.Location = New System.Drawing.Point(16, 16)
        Me.MaterialLabel1.Name = "sM1"
        Me.MaterialLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaterialLabel1.Size = New System.Drawing.Size(107, 23)
        Me.MaterialLabel1.TabIndex = 1
        Me.MaterialLabel1.Text = "Calcestruzzo"
        Me.MaterialLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaterialLabel3
        '
        Me.MaterialLabel3.BackColor = System.Drawing.Color.Transparent
        Me.MaterialLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaterialLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaterialLabel3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MaterialLabel3.Location = New System.Drawing.Point(16, 62)
        Me.MaterialLabel3.Name = "sM3"
        Me.MaterialLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaterialLabel3.Size = New System.Drawing.Size(107, 23)
        Me.MaterialLabel3.TabIndex = 5
        Me.MaterialLabel3.Text = "Tipo tavellone"
        Me.MaterialLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaterialLabel2
        '
        Me.MaterialLabel2.BackColor = System.Drawing.Color.Transparent
        Me.MaterialLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaterialLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaterialLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MaterialLabel2.Location = New System.Drawing.Point(16, 39)
        Me.MaterialLabel2.Name = "sM2"
        Me.MaterialLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaterialLabel2.Size = New System.Drawing.Size(107, 23)
        Me.MaterialLabel2.TabIndex = 3
        Me.MaterialLabel2.Text = "Acciaio"
        Me.MaterialLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraDATIGEO
        '
        Me.fraDATIGEO.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraDATIGEO.Controls.Add(Me.cboSolettina)
        Me.fraDATIGEO.Controls.Add(Me.lblAltezzaSolettina)
        Me.fraDATIGEO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDATIGEO.ForeColor = System.Drawing.Color.Blue
        Me.fraDATIGEO.Location = New System.Drawing.Point(8, 104)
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
        Me.cboSolettina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSolettina.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSolettina.Items.AddRange(New Object() {"12", "16"})
        Me.cboSolettina.Location = New System.Drawing.Point(144, 24)
        Me.cboSolettina.Name = "CgHmTuVIHMfh5dBqùo"
        Me.cboSolettina.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSolettina.Size = New System.Drawing.Size(79, 24)
        Me.cboSolettina.TabIndex = 18
        '
        'lblAltezzaSolettina
        '
        Me.lblAltezzaSolettina.BackColor = System.Drawing.Color.Transparent
        Me.lblAltezzaSolettina.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAltezzaSolettina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltezzaSolettina.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAltezzaSolettina.Location = New System.Drawing.Point(8, 24)
        Me.lblAltezzaSolettina.Name = "lblAltezzaSolettina"
        Me.lblAltezzaSolettina.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAltezzaSolettina.Size = New System.Drawing.Size(128, 20)
        Me.lblAltezzaSolettina.TabIndex = 17
        Me.lblAltezzaSolettina.Text = "Altezza soletta (cm)"
        Me.lblAltezzaSolettina.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fraPOSIZIONE
        '
        Me.fraPOSIZIONE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraPOSIZIONE.Controls.Add(Me.Label2)
        Me.fraPOSIZIONE.Controls.Add(Me.GetButton0())
        Me.fraPOSIZIONE.Controls.Add(Me.GetRadioOptionA())
        Me.fraPOSIZIONE.Controls.Add(Me.GetRadioOptionB())
        Me.fraPOSIZIONE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPOSIZIONE.ForeColor = System.Drawing.Color.Blue
        Me.fraPOSIZIONE.Location = New System.Drawing.Point(544, 4)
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
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 32)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "DwB6 5iOiLtaXvsEfu29 v3G5ufhGq"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button0
        '
        Me.GetButton0().BackColor = System.Drawing.Color.Chartreuse
        Me.GetButton0().Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetButton0().ForeColor = System.Drawing.Color.ForestGreen
        Me.GetButton0().Image = CType(resources.GetObject("iA6eLiMeBImu5Y4lXevX.Image"), System.Drawing.Image)
        Me.GetButton0().Location = New System.Drawing.Point(48, 16)
        Me.GetButton0().Name = "iA6eLiMeBImu5Y4lXevX"
        Me.GetButton0().Size = New System.Drawing.Size(24, 23)
        Me.GetButton0().TabIndex = 76
        Me.GetButton0().UseVisualStyleBackColor = False
        '
        'RadioOptionA
        '
        Me.GetRadioOptionA().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetRadioOptionA().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetRadioOptionA().ForeColor = System.Drawing.Color.Blue
        Me.GetRadioOptionA().Location = New System.Drawing.Point(8, 48)
        Me.GetRadioOptionA().Name = "kuquiC1UxeDX4YuV"
        Me.GetRadioOptionA().Size = New System.Drawing.Size(56, 24)
        Me.GetRadioOptionA().TabIndex = 4
        Me.GetRadioOptionA().Text = "Sinistra"
        '
        'RadioOptionB
        '
        Me.GetRadioOptionB().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetRadioOptionB().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetRadioOptionB().ForeColor = System.Drawing.Color.Blue
        Me.GetRadioOptionB().Location = New System.Drawing.Point(8, 16)
        Me.GetRadioOptionB().Name = "R5zY6RyCUh2QErTcedP"
        Me.GetRadioOptionB().Size = New System.Drawing.Size(40, 24)
        Me.GetRadioOptionB().TabIndex = 3
        Me.GetRadioOptionB().Text = "Luce"
        '
        'NoteLabel
        '
        Me.GetNoteLabel().BackColor = System.Drawing.Color.Coral
        Me.GetNoteLabel().BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GetNoteLabel().Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GetNoteLabel().Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNoteLabel().ForeColor = System.Drawing.Color.White
        Me.GetNoteLabel().Location = New System.Drawing.Point(0, 479)
        Me.GetNoteLabel().Name = "hH4YG1VvPV8woFzX"
        Me.GetNoteLabel().Size = New System.Drawing.Size(694, 24)
        Me.GetNoteLabel().TabIndex = 126
        Me.GetNoteLabel().TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SolaiUNIC_TA
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(694, 503)
        Me.ControlBox = False
        Me.Controls.Add(Me.GetNoteLabel())
        Me.Controls.Add(Me.fraPOSIZIONE)
        Me.Controls.Add(Me.fraSBALZI)
        Me.Controls.Add(Me.fraGEOMETRIA)
        Me.Controls.Add(Me.fraCARICHI)
        Me.Controls.Add(Me.fraMATERIALI)
        Me.Controls.Add(Me.fraDATIGEO)
        Me.Controls.Add(Me.cmdEsci)
        Me.Controls.Add(Me.cmdCalcola)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "dsWhK6VYYA8JqJVaI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SOLAI_UNIC_TA [15.0]"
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
End Class
