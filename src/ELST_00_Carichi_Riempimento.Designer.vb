Partial NotInheritable Class ELST_00_Carichi_Riempimento
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELST_00_Carichi_Riempimento))
        Me.SetActionButton(New System.Windows.Forms.Button())
        Me.SetFirstOption(New Opzione.opzione())
        Me.SetSecondOption(New Opzione.opzione())
        Me.SetFirstTextBox(New BoxN.BoxN())
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SetThirdTextBox(New BoxN.BoxN())
        Me.SetSecondGroupBox(New System.Windows.Forms.GroupBox())
        Me.SetFourthTextBox(New BoxN.BoxN())
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SetFifthTextBox(New BoxN.BoxN())
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SetSixthTextBox(New BoxN.BoxN())
        Me.SetSeventhOption(New Opzione.opzione())
        Me.SetEighthOption(New Opzione.opzione())
        Me.SetNinthOption(New Opzione.opzione())
        Me.SetTenthOption(New Opzione.opzione())
        Me.SetSixthOption(New Opzione.opzione())
        Me.cbTavellone2 = New System.Windows.Forms.ComboBox()
        Me.SetFourthOption(New Opzione.opzione())
        Me.SetFifthOption(New Opzione.opzione())
        Me.SetFirstGroupBox(New System.Windows.Forms.GroupBox())
        Me.SetSeventhTextBox(New BoxN.BoxN())
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SetSecondTextBox(New BoxN.BoxN())
        Me.SetThirdOption(New Opzione.opzione())
        Me.SetThirdGroupBox(New System.Windows.Forms.GroupBox())
        Me.SetTwelfthOption(New Opzione.opzione())
        Me.SetEleventhOption(New Opzione.opzione())
        Me.SetMainTabControl(New System.Windows.Forms.TabControl())
        Me.SetFourthTabPage(New System.Windows.Forms.TabPage())
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SetFirstTabPage(New System.Windows.Forms.TabPage())
        Me.cbTavelloneUnico = New System.Windows.Forms.ComboBox()
        Me.lblFR_02_3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SetSecondTabPage(New System.Windows.Forms.TabPage())
        Me.SetGroupSecondElement(New System.Windows.Forms.GroupBox())
        Me.SetGroupCavity(New System.Windows.Forms.GroupBox())
        Me.SetBoxCavitySpacing(New BoxN.BoxN())
        Me.Label18 = New System.Windows.Forms.Label()
        Me.SetGroupElement(New System.Windows.Forms.GroupBox())
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SetBoxSlabUnitWeight(New BoxN.BoxN())
        Me.cbTavellone1 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SetThirdTabPage(New System.Windows.Forms.TabPage())
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SetEighthTextBox(New BoxN.BoxN())
        Me.SetTabPageFour(New System.Windows.Forms.TabPage())
        Me.fraNormale = New System.Windows.Forms.GroupBox()
        Me.SetBoxCls1Old(New BoxN.BoxN())
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SetRadioOldThree(New Opzione.opzione())
        Me.SetRadioOldTwo(New Opzione.opzione())
        Me.SetRadioOldOne(New Opzione.opzione())
        Me.fraAllegerito = New System.Windows.Forms.GroupBox()
        Me.SetBoxCls2Old(New BoxN.BoxN())
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.fraMISTO = New System.Windows.Forms.GroupBox()
        Me.SetBoxCls3Old(New BoxN.BoxN())
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cboTavellone = New System.Windows.Forms.ComboBox()
        Me.lblRiempimento4 = New System.Windows.Forms.Label()
        Me.SetGroupTotalLoad(New System.Windows.Forms.GroupBox())
        Me.SetBoxTotalLoad(New BoxN.BoxN())
        Me.GetSecondGroupBox().SuspendLayout()
        Me.GetFirstGroupBox().SuspendLayout()
        Me.GetThirdGroupBox().SuspendLayout()
        Me.GetMainTabControl().SuspendLayout()
        Me.GetFourthTabPage().SuspendLayout()
        Me.GetFirstTabPage().SuspendLayout()
        Me.GetSecondTabPage().SuspendLayout()
        Me.GetGroupSecondElement().SuspendLayout()
        Me.GetGroupCavity().SuspendLayout()
        Me.GetGroupElement().SuspendLayout()
        Me.GetThirdTabPage().SuspendLayout()
        Me.GetTabPageFour().SuspendLayout()
        Me.fraNormale.SuspendLayout()
        Me.fraAllegerito.SuspendLayout()
        Me.fraMISTO.SuspendLayout()
        Me.GetGroupTotalLoad().SuspendLayout()
        Me.SuspendLayout()
        '
        'bChiudi
        '
        Me.GetActionButton().Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GetActionButton().BackColor = System.Drawing.Color.LightGreen
        Me.GetActionButton().Font = New System.Drawing.Font(StringTable.StringTable.GetString(31724), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetActionButton().Image = Global.GARBETIA.My.Resources.Resources.WAYOUT
        Me.GetActionButton().ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GetActionButton().Location = New System.Drawing.Point(378, 405)
        Me.GetActionButton().Name = StringTable.StringTable.GetString(31738)
        Me.GetActionButton().Size = New System.Drawing.Size(120, 40)
        Me.GetActionButton().TabIndex = 136
        Me.GetActionButton().Text = StringTable.StringTable.GetString(31750)
        Me.GetActionButton().UseVisualStyleBackColor = False
        '
        'Pannello_AlezzaNetta_SX
        '
        Me.GetFirstOption().BackColor = System.Drawing.Color.Transparent
        Me.GetFirstOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetFirstOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(31778), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFirstOption().ForeColor = System.Drawing.Color.Blue
        Me.GetFirstOption().Location = New System.Drawing.Point(40, 30)
        Me.GetFirstOption().Name = StringTable.StringTable.GetString(31794)
        Me.GetFirstOption().Size = New System.Drawing.Size(202, 18)
        Me.GetFirstOption().TabIndex = 140
        Me.GetFirstOption().Text = StringTable.StringTable.GetString(31802)
        Me.GetFirstOption().UseVisualStyleBackColor = False
        '
        'Pannello_AlezzaNetta_DX
        '
        Me.GetSecondOption().BackColor = System.Drawing.Color.Transparent
        Me.GetSecondOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetSecondOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(31850), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSecondOption().ForeColor = System.Drawing.Color.Blue
        Me.GetSecondOption().Location = New System.Drawing.Point(40, 11)
        Me.GetSecondOption().Name = StringTable.StringTable.GetString(31866)
        Me.GetSecondOption().Size = New System.Drawing.Size(202, 18)
        Me.GetSecondOption().TabIndex = 139
        Me.GetSecondOption().Text = StringTable.StringTable.GetString(31874)
        Me.GetSecondOption().UseVisualStyleBackColor = False
        '
        'txtAltezzaPannelli
        '
        Me.GetFirstTextBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetFirstTextBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetFirstTextBox().ConsentiZero = True
        Me.GetFirstTextBox().Font = New System.Drawing.Font(StringTable.StringTable.GetString(31922), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFirstTextBox().Location = New System.Drawing.Point(248, 30)
        Me.GetFirstTextBox().MantieniColore = False
        Me.GetFirstTextBox().Multiline = True
        Me.GetFirstTextBox().Name = StringTable.StringTable.GetString(31938)
        Me.GetFirstTextBox().NumeroCifreDecimali = 2
        Me.GetFirstTextBox().SempreDecimali = False
        Me.GetFirstTextBox().Size = New System.Drawing.Size(60, 18)
        Me.GetFirstTextBox().TabIndex = 10
        Me.GetFirstTextBox().Text = StringTable.StringTable.GetString(31950)
        Me.GetFirstTextBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetFirstTextBox().Tronca = True
        Me.GetFirstTextBox().Valore = 12.0R
        Me.GetFirstTextBox().ValoreMassimo = 20.0R
        Me.GetFirstTextBox().ValoreMinimo = 8.0R
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font(StringTable.StringTable.GetString(31964), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(321, 51)
        Me.Label4.Name = StringTable.StringTable.GetString(31980)
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(49, 18)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = StringTable.StringTable.GetString(31996)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(32010), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(221, 68)
        Me.Label2.Name = StringTable.StringTable.GetString(32026)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(34, 18)
        Me.Label2.TabIndex = 159
        Me.Label2.Text = StringTable.StringTable.GetString(32042)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxN13
        '
        Me.GetThirdTextBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetThirdTextBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetThirdTextBox().ConsentiZero = True
        Me.GetThirdTextBox().Font = New System.Drawing.Font(StringTable.StringTable.GetString(32050), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetThirdTextBox().Location = New System.Drawing.Point(155, 68)
        Me.GetThirdTextBox().MantieniColore = False
        Me.GetThirdTextBox().Multiline = True
        Me.GetThirdTextBox().Name = StringTable.StringTable.GetString(32066)
        Me.GetThirdTextBox().NumeroCifreDecimali = 2
        Me.GetThirdTextBox().SempreDecimali = False
        Me.GetThirdTextBox().Size = New System.Drawing.Size(60, 18)
        Me.GetThirdTextBox().TabIndex = 158
        Me.GetThirdTextBox().Text = StringTable.StringTable.GetString(32098)
        Me.GetThirdTextBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetThirdTextBox().Tronca = True
        Me.GetThirdTextBox().Valore = 0.0R
        Me.GetThirdTextBox().ValoreMassimo = 24.0R
        Me.GetThirdTextBox().ValoreMinimo = 0.0R
        '
        'GroupBox2
        '
        Me.GetSecondGroupBox().Controls.Add(Me.GetFourthTextBox())
        Me.GetSecondGroupBox().Controls.Add(Me.Label7)
        Me.GetSecondGroupBox().Controls.Add(Me.Label8)
        Me.GetSecondGroupBox().Controls.Add(Me.GetFifthTextBox())
        Me.GetSecondGroupBox().Controls.Add(Me.Label9)
        Me.GetSecondGroupBox().Controls.Add(Me.GetSixthTextBox())
        Me.GetSecondGroupBox().Controls.Add(Me.GetSeventhOption())
        Me.GetSecondGroupBox().Controls.Add(Me.GetEighthOption())
        Me.GetSecondGroupBox().Controls.Add(Me.GetNinthOption())
        Me.GetSecondGroupBox().ForeColor = System.Drawing.Color.Red
        Me.GetSecondGroupBox().Location = New System.Drawing.Point(9, 218)
        Me.GetSecondGroupBox().Name = StringTable.StringTable.GetString(32110)
        Me.GetSecondGroupBox().Size = New System.Drawing.Size(443, 87)
        Me.GetSecondGroupBox().TabIndex = 149
        Me.GetSecondGroupBox().TabStop = False
        Me.GetSecondGroupBox().Text = StringTable.StringTable.GetString(32154)
        '
        'BoxN22
        '
        Me.GetFourthTextBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetFourthTextBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetFourthTextBox().ConsentiZero = True
        Me.GetFourthTextBox().Font = New System.Drawing.Font(StringTable.StringTable.GetString(32204), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFourthTextBox().Location = New System.Drawing.Point(241, 20)
        Me.GetFourthTextBox().MantieniColore = False
        Me.GetFourthTextBox().Multiline = True
        Me.GetFourthTextBox().Name = StringTable.StringTable.GetString(32220)
        Me.GetFourthTextBox().NumeroCifreDecimali = 2
        Me.GetFourthTextBox().SempreDecimali = False
        Me.GetFourthTextBox().Size = New System.Drawing.Size(60, 18)
        Me.GetFourthTextBox().TabIndex = 157
        Me.GetFourthTextBox().Text = StringTable.StringTable.GetString(32236)
        Me.GetFourthTextBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetFourthTextBox().Tronca = True
        Me.GetFourthTextBox().Valore = 24.0R
        Me.GetFourthTextBox().ValoreMassimo = 24.0R
        Me.GetFourthTextBox().ValoreMinimo = 21.0R
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font(StringTable.StringTable.GetString(32250), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(314, 20)
        Me.Label7.Name = StringTable.StringTable.GetString(32266)
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(49, 18)
        Me.Label7.TabIndex = 156
        Me.Label7.Text = StringTable.StringTable.GetString(32282)
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font(StringTable.StringTable.GetString(32296), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(314, 40)
        Me.Label8.Name = StringTable.StringTable.GetString(32312)
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(49, 18)
        Me.Label8.TabIndex = 155
        Me.Label8.Text = StringTable.StringTable.GetString(32328)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxN16
        '
        Me.GetFifthTextBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetFifthTextBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetFifthTextBox().ConsentiZero = True
        Me.GetFifthTextBox().Font = New System.Drawing.Font(StringTable.StringTable.GetString(32342), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFifthTextBox().Location = New System.Drawing.Point(241, 60)
        Me.GetFifthTextBox().MantieniColore = False
        Me.GetFifthTextBox().Multiline = True
        Me.GetFifthTextBox().Name = StringTable.StringTable.GetString(32358)
        Me.GetFifthTextBox().NumeroCifreDecimali = 2
        Me.GetFifthTextBox().SempreDecimali = False
        Me.GetFifthTextBox().Size = New System.Drawing.Size(60, 18)
        Me.GetFifthTextBox().TabIndex = 154
        Me.GetFifthTextBox().Text = StringTable.StringTable.GetString(32374)
        Me.GetFifthTextBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetFifthTextBox().Tronca = True
        Me.GetFifthTextBox().Valore = 8.0R
        Me.GetFifthTextBox().ValoreMassimo = 14.0R
        Me.GetFifthTextBox().ValoreMinimo = 4.0R
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font(StringTable.StringTable.GetString(32386), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(314, 60)
        Me.Label9.Name = StringTable.StringTable.GetString(32402)
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(49, 18)
        Me.Label9.TabIndex = 152
        Me.Label9.Text = StringTable.StringTable.GetString(32418)
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxN14
        '
        Me.GetSixthTextBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetSixthTextBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetSixthTextBox().ConsentiZero = True
        Me.GetSixthTextBox().Font = New System.Drawing.Font(StringTable.StringTable.GetString(32432), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSixthTextBox().Location = New System.Drawing.Point(241, 40)
        Me.GetSixthTextBox().MantieniColore = False
        Me.GetSixthTextBox().Multiline = True
        Me.GetSixthTextBox().Name = StringTable.StringTable.GetString(32448)
        Me.GetSixthTextBox().NumeroCifreDecimali = 2
        Me.GetSixthTextBox().SempreDecimali = False
        Me.GetSixthTextBox().Size = New System.Drawing.Size(60, 18)
        Me.GetSixthTextBox().TabIndex = 153
        Me.GetSixthTextBox().Text = StringTable.StringTable.GetString(32464)
        Me.GetSixthTextBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetSixthTextBox().Tronca = True
        Me.GetSixthTextBox().Valore = 12.0R
        Me.GetSixthTextBox().ValoreMassimo = 20.0R
        Me.GetSixthTextBox().ValoreMinimo = 8.0R
        '
        'pb_BauMultifori_Doppio
        '
        Me.GetSeventhOption().BackColor = System.Drawing.Color.Transparent
        Me.GetSeventhOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetSeventhOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(32478), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSeventhOption().ForeColor = System.Drawing.Color.Blue
        Me.GetSeventhOption().Location = New System.Drawing.Point(15, 40)
        Me.GetSeventhOption().Name = StringTable.StringTable.GetString(32494)
        Me.GetSeventhOption().Size = New System.Drawing.Size(160, 18)
        Me.GetSeventhOption().TabIndex = 145
        Me.GetSeventhOption().Text = StringTable.StringTable.GetString(32504)
        Me.GetSeventhOption().UseVisualStyleBackColor = False
        '
        'pb_BauMultifori_Singolo
        '
        Me.GetEighthOption().BackColor = System.Drawing.Color.Transparent
        Me.GetEighthOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetEighthOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(32552), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetEighthOption().ForeColor = System.Drawing.Color.Blue
        Me.GetEighthOption().Location = New System.Drawing.Point(15, 60)
        Me.GetEighthOption().Name = StringTable.StringTable.GetString(32568)
        Me.GetEighthOption().Size = New System.Drawing.Size(202, 18)
        Me.GetEighthOption().TabIndex = 144
        Me.GetEighthOption().Text = StringTable.StringTable.GetString(32578)
        Me.GetEighthOption().UseVisualStyleBackColor = False
        '
        'cbPB_06_00_T
        '
        Me.GetNinthOption().BackColor = System.Drawing.Color.Transparent
        Me.GetNinthOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetNinthOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(32640), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNinthOption().ForeColor = System.Drawing.Color.Blue
        Me.GetNinthOption().Location = New System.Drawing.Point(15, 20)
        Me.GetNinthOption().Name = StringTable.StringTable.GetString(32656)
        Me.GetNinthOption().Size = New System.Drawing.Size(202, 18)
        Me.GetNinthOption().TabIndex = 140
        Me.GetNinthOption().Text = StringTable.StringTable.GetString(32666)
        Me.GetNinthOption().UseVisualStyleBackColor = False
        '
        'cbPB_06_00_P
        '
        Me.GetTenthOption().BackColor = System.Drawing.Color.Transparent
        Me.GetTenthOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetTenthOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(32714), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTenthOption().ForeColor = System.Drawing.Color.Blue
        Me.GetTenthOption().Location = New System.Drawing.Point(6, 49)
        Me.GetTenthOption().Name = StringTable.StringTable.GetString(32730)
        Me.GetTenthOption().Size = New System.Drawing.Size(101, 43)
        Me.GetTenthOption().TabIndex = 148
        Me.GetTenthOption().Text = StringTable.StringTable.GetString(32750)
        Me.GetTenthOption().UseVisualStyleBackColor = False
        '
        'cbPB_06_00_00
        '
        Me.GetSixthOption().BackColor = System.Drawing.Color.Transparent
        Me.GetSixthOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetSixthOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(32796), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSixthOption().ForeColor = System.Drawing.Color.Blue
        Me.GetSixthOption().Location = New System.Drawing.Point(6, 19)
        Me.GetSixthOption().Name = StringTable.StringTable.GetString(32812)
        Me.GetSixthOption().Size = New System.Drawing.Size(101, 21)
        Me.GetSixthOption().TabIndex = 147
        Me.GetSixthOption().Text = StringTable.StringTable.GetString(32832)
        Me.GetSixthOption().UseVisualStyleBackColor = False
        '
        'cbTavellone2
        '
        Me.cbTavellone2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cbTavellone2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTavellone2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTavellone2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(32860), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTavellone2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbTavellone2.Items.AddRange(New Object() {StringTable.StringTable.GetString(32876), StringTable.StringTable.GetString(32892), StringTable.StringTable.GetString(32908), StringTable.StringTable.GetString(32924), StringTable.StringTable.GetString(32940), StringTable.StringTable.GetString(32956), StringTable.StringTable.GetString(32972), StringTable.StringTable.GetString(32990), StringTable.StringTable.GetString(33006), StringTable.StringTable.GetString(33022), StringTable.StringTable.GetString(33038), StringTable.StringTable.GetString(33054), StringTable.StringTable.GetString(33072), StringTable.StringTable.GetString(33090), StringTable.StringTable.GetString(33108), StringTable.StringTable.GetString(33126), StringTable.StringTable.GetString(33144), StringTable.StringTable.GetString(33162), StringTable.StringTable.GetString(33178), StringTable.StringTable.GetString(33194), StringTable.StringTable.GetString(33210), StringTable.StringTable.GetString(33226), StringTable.StringTable.GetString(33244), StringTable.StringTable.GetString(33262), StringTable.StringTable.GetString(33280), StringTable.StringTable.GetString(33298), StringTable.StringTable.GetString(33316), StringTable.StringTable.GetString(33334), StringTable.StringTable.GetString(33352), StringTable.StringTable.GetString(33370), StringTable.StringTable.GetString(33388), StringTable.StringTable.GetString(33406), StringTable.StringTable.GetString(33426), StringTable.StringTable.GetString(33446), StringTable.StringTable.GetString(33466), StringTable.StringTable.GetString(33486), StringTable.StringTable.GetString(33506)})
        Me.cbTavellone2.Location = New System.Drawing.Point(109, 19)
        Me.cbTavellone2.Name = StringTable.StringTable.GetString(33526)
        Me.cbTavellone2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbTavellone2.Size = New System.Drawing.Size(110, 22)
        Me.cbTavellone2.TabIndex = 11
        '
        'pb_pignatte_doppio
        '
        Me.GetFourthOption().BackColor = System.Drawing.Color.Transparent
        Me.GetFourthOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetFourthOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(33554), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFourthOption().ForeColor = System.Drawing.Color.Blue
        Me.GetFourthOption().Location = New System.Drawing.Point(243, 19)
        Me.GetFourthOption().Name = StringTable.StringTable.GetString(33570)
        Me.GetFourthOption().Size = New System.Drawing.Size(96, 20)
        Me.GetFourthOption().TabIndex = 145
        Me.GetFourthOption().Text = StringTable.StringTable.GetString(33590)
        Me.GetFourthOption().UseVisualStyleBackColor = False
        '
        'Pignatta_SN
        '
        Me.GetFifthOption().BackColor = System.Drawing.Color.Transparent
        Me.GetFifthOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetFifthOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(33612), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFifthOption().ForeColor = System.Drawing.Color.Blue
        Me.GetFifthOption().Location = New System.Drawing.Point(135, 19)
        Me.GetFifthOption().Name = StringTable.StringTable.GetString(33628)
        Me.GetFifthOption().Size = New System.Drawing.Size(84, 20)
        Me.GetFifthOption().TabIndex = 144
        Me.GetFifthOption().Text = StringTable.StringTable.GetString(33648)
        Me.GetFifthOption().UseVisualStyleBackColor = False
        '
        'grpH
        '
        Me.GetFirstGroupBox().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetFirstGroupBox().Controls.Add(Me.GetSeventhTextBox())
        Me.GetFirstGroupBox().Controls.Add(Me.Label5)
        Me.GetFirstGroupBox().Controls.Add(Me.Label1)
        Me.GetFirstGroupBox().Controls.Add(Me.GetSecondTextBox())
        Me.GetFirstGroupBox().Controls.Add(Me.Label4)
        Me.GetFirstGroupBox().Controls.Add(Me.GetFirstTextBox())
        Me.GetFirstGroupBox().Controls.Add(Me.GetThirdOption())
        Me.GetFirstGroupBox().Controls.Add(Me.GetSecondOption())
        Me.GetFirstGroupBox().Controls.Add(Me.GetFirstOption())
        Me.GetFirstGroupBox().Location = New System.Drawing.Point(25, 95)
        Me.GetFirstGroupBox().Name = StringTable.StringTable.GetString(33668)
        Me.GetFirstGroupBox().Size = New System.Drawing.Size(411, 78)
        Me.GetFirstGroupBox().TabIndex = 143
        Me.GetFirstGroupBox().TabStop = False
        '
        'BoxN11
        '
        Me.GetSeventhTextBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetSeventhTextBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetSeventhTextBox().ConsentiZero = True
        Me.GetSeventhTextBox().Font = New System.Drawing.Font(StringTable.StringTable.GetString(33712), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSeventhTextBox().Location = New System.Drawing.Point(248, 10)
        Me.GetSeventhTextBox().MantieniColore = False
        Me.GetSeventhTextBox().Multiline = True
        Me.GetSeventhTextBox().Name = StringTable.StringTable.GetString(33728)
        Me.GetSeventhTextBox().NumeroCifreDecimali = 2
        Me.GetSeventhTextBox().SempreDecimali = False
        Me.GetSeventhTextBox().Size = New System.Drawing.Size(60, 18)
        Me.GetSeventhTextBox().TabIndex = 151
        Me.GetSeventhTextBox().Text = StringTable.StringTable.GetString(33740)
        Me.GetSeventhTextBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetSeventhTextBox().Tronca = True
        Me.GetSeventhTextBox().Valore = 24.0R
        Me.GetSeventhTextBox().ValoreMassimo = 24.0R
        Me.GetSeventhTextBox().ValoreMinimo = 21.0R
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font(StringTable.StringTable.GetString(33754), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(321, 10)
        Me.Label5.Name = StringTable.StringTable.GetString(33770)
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(49, 18)
        Me.Label5.TabIndex = 150
        Me.Label5.Text = StringTable.StringTable.GetString(33786)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(33800), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(321, 30)
        Me.Label1.Name = StringTable.StringTable.GetString(33816)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(49, 18)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = StringTable.StringTable.GetString(33832)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxN12
        '
        Me.GetSecondTextBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetSecondTextBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetSecondTextBox().ConsentiZero = True
        Me.GetSecondTextBox().Font = New System.Drawing.Font(StringTable.StringTable.GetString(33846), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSecondTextBox().Location = New System.Drawing.Point(248, 50)
        Me.GetSecondTextBox().MantieniColore = False
        Me.GetSecondTextBox().Multiline = True
        Me.GetSecondTextBox().Name = StringTable.StringTable.GetString(33862)
        Me.GetSecondTextBox().NumeroCifreDecimali = 2
        Me.GetSecondTextBox().SempreDecimali = False
        Me.GetSecondTextBox().Size = New System.Drawing.Size(60, 18)
        Me.GetSecondTextBox().TabIndex = 145
        Me.GetSecondTextBox().Text = StringTable.StringTable.GetString(33874)
        Me.GetSecondTextBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetSecondTextBox().Tronca = True
        Me.GetSecondTextBox().Valore = 8.0R
        Me.GetSecondTextBox().ValoreMassimo = 14.0R
        Me.GetSecondTextBox().ValoreMinimo = 4.0R
        '
        'OptPannello
        '
        Me.GetThirdOption().BackColor = System.Drawing.Color.Transparent
        Me.GetThirdOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetThirdOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(33886), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetThirdOption().ForeColor = System.Drawing.Color.Blue
        Me.GetThirdOption().Location = New System.Drawing.Point(40, 50)
        Me.GetThirdOption().Name = StringTable.StringTable.GetString(33902)
        Me.GetThirdOption().Size = New System.Drawing.Size(202, 18)
        Me.GetThirdOption().TabIndex = 143
        Me.GetThirdOption().Text = StringTable.StringTable.GetString(33910)
        Me.GetThirdOption().UseVisualStyleBackColor = False
        '
        'FrameRiempimenti
        '
        Me.GetThirdGroupBox().BackColor = System.Drawing.Color.LightCyan
        Me.GetThirdGroupBox().Controls.Add(Me.GetTwelfthOption())
        Me.GetThirdGroupBox().Controls.Add(Me.GetEleventhOption())
        Me.GetThirdGroupBox().Controls.Add(Me.GetFourthOption())
        Me.GetThirdGroupBox().Controls.Add(Me.GetFifthOption())
        Me.GetThirdGroupBox().Font = New System.Drawing.Font(StringTable.StringTable.GetString(33972), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetThirdGroupBox().ForeColor = System.Drawing.Color.Maroon
        Me.GetThirdGroupBox().Location = New System.Drawing.Point(23, 4)
        Me.GetThirdGroupBox().Name = StringTable.StringTable.GetString(33988)
        Me.GetThirdGroupBox().Size = New System.Drawing.Size(479, 46)
        Me.GetThirdGroupBox().TabIndex = 144
        Me.GetThirdGroupBox().TabStop = False
        Me.GetThirdGroupBox().Text = StringTable.StringTable.GetString(34008)
        '
        'OptP1
        '
        Me.GetTwelfthOption().BackColor = System.Drawing.Color.Transparent
        Me.GetTwelfthOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetTwelfthOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(34068), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTwelfthOption().ForeColor = System.Drawing.Color.Blue
        Me.GetTwelfthOption().Location = New System.Drawing.Point(29, 19)
        Me.GetTwelfthOption().Name = StringTable.StringTable.GetString(34084)
        Me.GetTwelfthOption().Size = New System.Drawing.Size(84, 20)
        Me.GetTwelfthOption().TabIndex = 147
        Me.GetTwelfthOption().Text = StringTable.StringTable.GetString(34104)
        Me.GetTwelfthOption().UseVisualStyleBackColor = False
        '
        'OptP0
        '
        Me.GetEleventhOption().BackColor = System.Drawing.Color.Transparent
        Me.GetEleventhOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetEleventhOption().Font = New System.Drawing.Font(StringTable.StringTable.GetString(34122), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetEleventhOption().ForeColor = System.Drawing.Color.Blue
        Me.GetEleventhOption().Location = New System.Drawing.Point(371, 19)
        Me.GetEleventhOption().Name = StringTable.StringTable.GetString(34138)
        Me.GetEleventhOption().Size = New System.Drawing.Size(85, 20)
        Me.GetEleventhOption().TabIndex = 146
        Me.GetEleventhOption().Text = StringTable.StringTable.GetString(34158)
        Me.GetEleventhOption().UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.GetMainTabControl().Controls.Add(Me.GetFourthTabPage())
        Me.GetMainTabControl().Controls.Add(Me.GetFirstTabPage())
        Me.GetMainTabControl().Controls.Add(Me.GetSecondTabPage())
        Me.GetMainTabControl().Controls.Add(Me.GetThirdTabPage())
        Me.GetMainTabControl().Controls.Add(Me.GetTabPageFour())
        Me.GetMainTabControl().Location = New System.Drawing.Point(23, 55)
        Me.GetMainTabControl().Name = StringTable.StringTable.GetString(34180)
        Me.GetMainTabControl().SelectedIndex = 0
        Me.GetMainTabControl().Size = New System.Drawing.Size(479, 344)
        Me.GetMainTabControl().TabIndex = 145
        '
        'TabPage3
        '
        Me.GetFourthTabPage().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetFourthTabPage().Controls.Add(Me.Label10)
        Me.GetFourthTabPage().Location = New System.Drawing.Point(4, 22)
        Me.GetFourthTabPage().Name = StringTable.StringTable.GetString(34220)
        Me.GetFourthTabPage().Size = New System.Drawing.Size(471, 318)
        Me.GetFourthTabPage().TabIndex = 3
        Me.GetFourthTabPage().Text = StringTable.StringTable.GetString(34240)
        Me.GetFourthTabPage().UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.AliceBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font(StringTable.StringTable.GetString(34258), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(104, 101)
        Me.Label10.Name = StringTable.StringTable.GetString(34274)
        Me.Label10.Size = New System.Drawing.Size(247, 29)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = StringTable.StringTable.GetString(34292)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.GetFirstTabPage().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetFirstTabPage().Controls.Add(Me.cbTavelloneUnico)
        Me.GetFirstTabPage().Controls.Add(Me.lblFR_02_3)
        Me.GetFirstTabPage().Controls.Add(Me.Label11)
        Me.GetFirstTabPage().Controls.Add(Me.GetFirstGroupBox())
        Me.GetFirstTabPage().Location = New System.Drawing.Point(4, 22)
        Me.GetFirstTabPage().Name = StringTable.StringTable.GetString(34486)
        Me.GetFirstTabPage().Padding = New System.Windows.Forms.Padding(3)
        Me.GetFirstTabPage().Size = New System.Drawing.Size(471, 318)
        Me.GetFirstTabPage().TabIndex = 0
        Me.GetFirstTabPage().Text = StringTable.StringTable.GetString(34506)
        Me.GetFirstTabPage().UseVisualStyleBackColor = True
        '
        'cbTavelloneUnico
        '
        Me.cbTavelloneUnico.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cbTavelloneUnico.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTavelloneUnico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTavelloneUnico.Font = New System.Drawing.Font(StringTable.StringTable.GetString(34526), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTavelloneUnico.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbTavelloneUnico.Items.AddRange(New Object() {StringTable.StringTable.GetString(34542), StringTable.StringTable.GetString(34558), StringTable.StringTable.GetString(34574), StringTable.StringTable.GetString(34590), StringTable.StringTable.GetString(34606), StringTable.StringTable.GetString(34622), StringTable.StringTable.GetString(34638), StringTable.StringTable.GetString(34656), StringTable.StringTable.GetString(34672), StringTable.StringTable.GetString(34688), StringTable.StringTable.GetString(34704), StringTable.StringTable.GetString(34720), StringTable.StringTable.GetString(34738), StringTable.StringTable.GetString(34756), StringTable.StringTable.GetString(34774), StringTable.StringTable.GetString(34792), StringTable.StringTable.GetString(34810), StringTable.StringTable.GetString(34828), StringTable.StringTable.GetString(34844), StringTable.StringTable.GetString(34860), StringTable.StringTable.GetString(34876), StringTable.StringTable.GetString(34892), StringTable.StringTable.GetString(34910), StringTable.StringTable.GetString(34928), StringTable.StringTable.GetString(34946), StringTable.StringTable.GetString(34964), StringTable.StringTable.GetString(34982), StringTable.StringTable.GetString(35000), StringTable.StringTable.GetString(35018), StringTable.StringTable.GetString(35036), StringTable.StringTable.GetString(35054), StringTable.StringTable.GetString(35072), StringTable.StringTable.GetString(35092), StringTable.StringTable.GetString(35112), StringTable.StringTable.GetString(35132), StringTable.StringTable.GetString(35152), StringTable.StringTable.GetString(35172)})
        Me.cbTavelloneUnico.Location = New System.Drawing.Point(235, 199)
        Me.cbTavelloneUnico.Name = StringTable.StringTable.GetString(35192)
        Me.cbTavelloneUnico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbTavelloneUnico.Size = New System.Drawing.Size(131, 24)
        Me.cbTavelloneUnico.TabIndex = 146
        '
        'lblFR_02_3
        '
        Me.lblFR_02_3.BackColor = System.Drawing.Color.Transparent
        Me.lblFR_02_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFR_02_3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(35228), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFR_02_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFR_02_3.Location = New System.Drawing.Point(71, 199)
        Me.lblFR_02_3.Name = StringTable.StringTable.GetString(35242)
        Me.lblFR_02_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFR_02_3.Size = New System.Drawing.Size(144, 24)
        Me.lblFR_02_3.TabIndex = 145
        Me.lblFR_02_3.Text = StringTable.StringTable.GetString(35266)
        Me.lblFR_02_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.AliceBlue
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font(StringTable.StringTable.GetString(35288), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 12)
        Me.Label11.Name = StringTable.StringTable.GetString(35304)
        Me.Label11.Size = New System.Drawing.Size(459, 44)
        Me.Label11.TabIndex = 144
        Me.Label11.Text = resources.GetString(StringTable.StringTable.GetString(35322))
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage1
        '
        Me.GetSecondTabPage().Controls.Add(Me.GetSecondGroupBox())
        Me.GetSecondTabPage().Controls.Add(Me.GetGroupSecondElement())
        Me.GetSecondTabPage().Controls.Add(Me.cbTavellone1)
        Me.GetSecondTabPage().Controls.Add(Me.Label15)
        Me.GetSecondTabPage().Controls.Add(Me.Label12)
        Me.GetSecondTabPage().Location = New System.Drawing.Point(4, 22)
        Me.GetSecondTabPage().Name = StringTable.StringTable.GetString(35350)
        Me.GetSecondTabPage().Padding = New System.Windows.Forms.Padding(3)
        Me.GetSecondTabPage().Size = New System.Drawing.Size(471, 318)
        Me.GetSecondTabPage().TabIndex = 1
        Me.GetSecondTabPage().Text = StringTable.StringTable.GetString(35370)
        Me.GetSecondTabPage().UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GetGroupSecondElement().Controls.Add(Me.GetGroupCavity())
        Me.GetGroupSecondElement().Controls.Add(Me.GetGroupElement())
        Me.GetGroupSecondElement().ForeColor = System.Drawing.Color.Red
        Me.GetGroupSecondElement().Location = New System.Drawing.Point(9, 100)
        Me.GetGroupSecondElement().Name = StringTable.StringTable.GetString(35392)
        Me.GetGroupSecondElement().Size = New System.Drawing.Size(443, 112)
        Me.GetGroupSecondElement().TabIndex = 149
        Me.GetGroupSecondElement().TabStop = False
        Me.GetGroupSecondElement().Text = StringTable.StringTable.GetString(35430)
        '
        'GroupBox11
        '
        Me.GetGroupCavity().Controls.Add(Me.GetBoxCavitySpacing())
        Me.GetGroupCavity().Controls.Add(Me.Label18)
        Me.GetGroupCavity().Location = New System.Drawing.Point(285, 16)
        Me.GetGroupCavity().Name = StringTable.StringTable.GetString(35466)
        Me.GetGroupCavity().Size = New System.Drawing.Size(152, 90)
        Me.GetGroupCavity().TabIndex = 170
        Me.GetGroupCavity().TabStop = False
        Me.GetGroupCavity().Text = StringTable.StringTable.GetString(35500)
        '
        'BoxN_Pignatte_Doppia
        '
        Me.GetBoxCavitySpacing().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxCavitySpacing().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxCavitySpacing().ConsentiZero = True
        Me.GetBoxCavitySpacing().Font = New System.Drawing.Font(StringTable.StringTable.GetString(35530), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxCavitySpacing().Location = New System.Drawing.Point(28, 36)
        Me.GetBoxCavitySpacing().MantieniColore = False
        Me.GetBoxCavitySpacing().Multiline = True
        Me.GetBoxCavitySpacing().Name = StringTable.StringTable.GetString(35546)
        Me.GetBoxCavitySpacing().NumeroCifreDecimali = 2
        Me.GetBoxCavitySpacing().SempreDecimali = False
        Me.GetBoxCavitySpacing().Size = New System.Drawing.Size(60, 18)
        Me.GetBoxCavitySpacing().TabIndex = 167
        Me.GetBoxCavitySpacing().Text = StringTable.StringTable.GetString(35592)
        Me.GetBoxCavitySpacing().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxCavitySpacing().Tronca = True
        Me.GetBoxCavitySpacing().Valore = 0.0R
        Me.GetBoxCavitySpacing().ValoreMassimo = 24.0R
        Me.GetBoxCavitySpacing().ValoreMinimo = 0.0R
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font(StringTable.StringTable.GetString(35604), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(94, 37)
        Me.Label18.Name = StringTable.StringTable.GetString(35620)
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(31, 18)
        Me.Label18.TabIndex = 169
        Me.Label18.Text = StringTable.StringTable.GetString(35638)
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GetGroupElement().Controls.Add(Me.Label19)
        Me.GetGroupElement().Controls.Add(Me.Label17)
        Me.GetGroupElement().Controls.Add(Me.GetSixthOption())
        Me.GetGroupElement().Controls.Add(Me.cbTavellone2)
        Me.GetGroupElement().Controls.Add(Me.GetTenthOption())
        Me.GetGroupElement().Controls.Add(Me.Label2)
        Me.GetGroupElement().Controls.Add(Me.Label3)
        Me.GetGroupElement().Controls.Add(Me.GetThirdTextBox())
        Me.GetGroupElement().Controls.Add(Me.GetBoxSlabUnitWeight())
        Me.GetGroupElement().Location = New System.Drawing.Point(6, 14)
        Me.GetGroupElement().Name = StringTable.StringTable.GetString(35646)
        Me.GetGroupElement().Size = New System.Drawing.Size(273, 92)
        Me.GetGroupElement().TabIndex = 168
        Me.GetGroupElement().TabStop = False
        Me.GetGroupElement().Text = StringTable.StringTable.GetString(35670)
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font(StringTable.StringTable.GetString(35690), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(106, 48)
        Me.Label19.Name = StringTable.StringTable.GetString(35706)
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(48, 18)
        Me.Label19.TabIndex = 167
        Me.Label19.Text = StringTable.StringTable.GetString(35724)
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font(StringTable.StringTable.GetString(35730), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(106, 67)
        Me.Label17.Name = StringTable.StringTable.GetString(35746)
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(48, 18)
        Me.Label17.TabIndex = 166
        Me.Label17.Text = StringTable.StringTable.GetString(35764)
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(35780), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(221, 49)
        Me.Label3.Name = StringTable.StringTable.GetString(35796)
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(46, 18)
        Me.Label3.TabIndex = 165
        Me.Label3.Text = StringTable.StringTable.GetString(35812)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BN_T_Tavellone
        '
        Me.GetBoxSlabUnitWeight().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxSlabUnitWeight().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxSlabUnitWeight().ConsentiZero = True
        Me.GetBoxSlabUnitWeight().Font = New System.Drawing.Font(StringTable.StringTable.GetString(35826), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxSlabUnitWeight().Location = New System.Drawing.Point(155, 48)
        Me.GetBoxSlabUnitWeight().MantieniColore = False
        Me.GetBoxSlabUnitWeight().Multiline = True
        Me.GetBoxSlabUnitWeight().Name = StringTable.StringTable.GetString(35842)
        Me.GetBoxSlabUnitWeight().NumeroCifreDecimali = 2
        Me.GetBoxSlabUnitWeight().SempreDecimali = True
        Me.GetBoxSlabUnitWeight().Size = New System.Drawing.Size(60, 18)
        Me.GetBoxSlabUnitWeight().TabIndex = 164
        Me.GetBoxSlabUnitWeight().Text = StringTable.StringTable.GetString(35882)
        Me.GetBoxSlabUnitWeight().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxSlabUnitWeight().Tronca = True
        Me.GetBoxSlabUnitWeight().Valore = 0.3R
        Me.GetBoxSlabUnitWeight().ValoreMassimo = 0.6R
        Me.GetBoxSlabUnitWeight().ValoreMinimo = 0.2R
        '
        'cbTavellone1
        '
        Me.cbTavellone1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cbTavellone1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTavellone1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTavellone1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(35894), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTavellone1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbTavellone1.Items.AddRange(New Object() {StringTable.StringTable.GetString(35910), StringTable.StringTable.GetString(35926), StringTable.StringTable.GetString(35942), StringTable.StringTable.GetString(35958), StringTable.StringTable.GetString(35974), StringTable.StringTable.GetString(35990), StringTable.StringTable.GetString(36006), StringTable.StringTable.GetString(36024), StringTable.StringTable.GetString(36040), StringTable.StringTable.GetString(36056), StringTable.StringTable.GetString(36072), StringTable.StringTable.GetString(36088), StringTable.StringTable.GetString(36106), StringTable.StringTable.GetString(36124), StringTable.StringTable.GetString(36142), StringTable.StringTable.GetString(36160), StringTable.StringTable.GetString(36178), StringTable.StringTable.GetString(36196), StringTable.StringTable.GetString(36212), StringTable.StringTable.GetString(36228), StringTable.StringTable.GetString(36244), StringTable.StringTable.GetString(36260), StringTable.StringTable.GetString(36278), StringTable.StringTable.GetString(36296), StringTable.StringTable.GetString(36314), StringTable.StringTable.GetString(36332), StringTable.StringTable.GetString(36350), StringTable.StringTable.GetString(36368), StringTable.StringTable.GetString(36386), StringTable.StringTable.GetString(36404), StringTable.StringTable.GetString(36422), StringTable.StringTable.GetString(36440), StringTable.StringTable.GetString(36460), StringTable.StringTable.GetString(36480), StringTable.StringTable.GetString(36500), StringTable.StringTable.GetString(36520), StringTable.StringTable.GetString(36540)})
        Me.cbTavellone1.Location = New System.Drawing.Point(170, 73)
        Me.cbTavellone1.Name = StringTable.StringTable.GetString(36560)
        Me.cbTavellone1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbTavellone1.Size = New System.Drawing.Size(131, 24)
        Me.cbTavellone1.TabIndex = 148
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font(StringTable.StringTable.GetString(36588), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(78, 70)
        Me.Label15.Name = StringTable.StringTable.GetString(36602)
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(86, 24)
        Me.Label15.TabIndex = 147
        Me.Label15.Text = StringTable.StringTable.GetString(36620)
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.AliceBlue
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font(StringTable.StringTable.GetString(36642), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 3)
        Me.Label12.Name = StringTable.StringTable.GetString(36658)
        Me.Label12.Size = New System.Drawing.Size(459, 67)
        Me.Label12.TabIndex = 145
        Me.Label12.Text = resources.GetString(StringTable.StringTable.GetString(36676))
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.GetThirdTabPage().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetThirdTabPage().Controls.Add(Me.Label14)
        Me.GetThirdTabPage().Controls.Add(Me.Label6)
        Me.GetThirdTabPage().Controls.Add(Me.Label13)
        Me.GetThirdTabPage().Controls.Add(Me.GetEighthTextBox())
        Me.GetThirdTabPage().Location = New System.Drawing.Point(4, 22)
        Me.GetThirdTabPage().Name = StringTable.StringTable.GetString(36704)
        Me.GetThirdTabPage().Size = New System.Drawing.Size(471, 318)
        Me.GetThirdTabPage().TabIndex = 2
        Me.GetThirdTabPage().Text = StringTable.StringTable.GetString(36724)
        Me.GetThirdTabPage().UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Honeydew
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label14.Font = New System.Drawing.Font(StringTable.StringTable.GetString(36746), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(0, 298)
        Me.Label14.Name = StringTable.StringTable.GetString(36762)
        Me.Label14.Size = New System.Drawing.Size(471, 20)
        Me.Label14.TabIndex = 167
        Me.Label14.Text = StringTable.StringTable.GetString(36780)
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font(StringTable.StringTable.GetString(36948), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(246, 181)
        Me.Label6.Name = StringTable.StringTable.GetString(36964)
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(49, 18)
        Me.Label6.TabIndex = 166
        Me.Label6.Text = StringTable.StringTable.GetString(36980)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.AliceBlue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font(StringTable.StringTable.GetString(36994), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(27, 120)
        Me.Label13.Name = StringTable.StringTable.GetString(37010)
        Me.Label13.Size = New System.Drawing.Size(401, 49)
        Me.Label13.TabIndex = 165
        Me.Label13.Text = StringTable.StringTable.GetString(37028)
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxN_Altezza_Riempimento
        '
        Me.GetEighthTextBox().BackColor = System.Drawing.Color.SkyBlue
        Me.GetEighthTextBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetEighthTextBox().ConsentiZero = True
        Me.GetEighthTextBox().Font = New System.Drawing.Font(StringTable.StringTable.GetString(37274), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetEighthTextBox().Location = New System.Drawing.Point(175, 181)
        Me.GetEighthTextBox().MantieniColore = False
        Me.GetEighthTextBox().Multiline = True
        Me.GetEighthTextBox().Name = StringTable.StringTable.GetString(37290)
        Me.GetEighthTextBox().NumeroCifreDecimali = 2
        Me.GetEighthTextBox().SempreDecimali = False
        Me.GetEighthTextBox().Size = New System.Drawing.Size(60, 18)
        Me.GetEighthTextBox().TabIndex = 161
        Me.GetEighthTextBox().Text = StringTable.StringTable.GetString(37336)
        Me.GetEighthTextBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetEighthTextBox().Tronca = True
        Me.GetEighthTextBox().Valore = 0.0R
        Me.GetEighthTextBox().ValoreMassimo = 50.0R
        Me.GetEighthTextBox().ValoreMinimo = 0.0R
        '
        'TabPage5
        '
        Me.GetTabPageFour().BackColor = System.Drawing.SystemColors.Control
        Me.GetTabPageFour().Controls.Add(Me.fraNormale)
        Me.GetTabPageFour().Controls.Add(Me.GetRadioOldThree())
        Me.GetTabPageFour().Controls.Add(Me.GetRadioOldTwo())
        Me.GetTabPageFour().Controls.Add(Me.GetRadioOldOne())
        Me.GetTabPageFour().Controls.Add(Me.fraAllegerito)
        Me.GetTabPageFour().Controls.Add(Me.fraMISTO)
        Me.GetTabPageFour().Location = New System.Drawing.Point(4, 22)
        Me.GetTabPageFour().Name = StringTable.StringTable.GetString(37348)
        Me.GetTabPageFour().Size = New System.Drawing.Size(471, 318)
        Me.GetTabPageFour().TabIndex = 4
        Me.GetTabPageFour().Text = StringTable.StringTable.GetString(37368)
        '
        'fraNormale
        '
        Me.fraNormale.BackColor = System.Drawing.SystemColors.Control
        Me.fraNormale.Controls.Add(Me.GetBoxCls1Old())
        Me.fraNormale.Controls.Add(Me.Label16)
        Me.fraNormale.Controls.Add(Me.Label20)
        Me.fraNormale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraNormale.Location = New System.Drawing.Point(165, 9)
        Me.fraNormale.Name = StringTable.StringTable.GetString(37408)
        Me.fraNormale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraNormale.Size = New System.Drawing.Size(280, 100)
        Me.fraNormale.TabIndex = 29
        Me.fraNormale.TabStop = False
        '
        'BoxN_Peso_Specifico_Chiusi_No_Vuoto
        '
        Me.GetBoxCls1Old().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxCls1Old().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxCls1Old().ConsentiZero = True
        Me.GetBoxCls1Old().Font = New System.Drawing.Font(StringTable.StringTable.GetString(37432), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxCls1Old().Location = New System.Drawing.Point(16, 50)
        Me.GetBoxCls1Old().MantieniColore = False
        Me.GetBoxCls1Old().Multiline = True
        Me.GetBoxCls1Old().Name = StringTable.StringTable.GetString(37448)
        Me.GetBoxCls1Old().NumeroCifreDecimali = 0
        Me.GetBoxCls1Old().SempreDecimali = False
        Me.GetBoxCls1Old().Size = New System.Drawing.Size(64, 23)
        Me.GetBoxCls1Old().TabIndex = 158
        Me.GetBoxCls1Old().Text = StringTable.StringTable.GetString(37468)
        Me.GetBoxCls1Old().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxCls1Old().Tronca = True
        Me.GetBoxCls1Old().Valore = 2400.0R
        Me.GetBoxCls1Old().ValoreMassimo = 2700.0R
        Me.GetBoxCls1Old().ValoreMinimo = 2000.0R
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font(StringTable.StringTable.GetString(37482), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(88, 50)
        Me.Label16.Name = StringTable.StringTable.GetString(37498)
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(49, 23)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = StringTable.StringTable.GetString(37516)
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font(StringTable.StringTable.GetString(37530), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(8, 24)
        Me.Label20.Name = StringTable.StringTable.GetString(37546)
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(80, 23)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = StringTable.StringTable.GetString(37564)
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Option5
        '
        Me.GetRadioOldThree().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetRadioOldThree().Font = New System.Drawing.Font(StringTable.StringTable.GetString(37592), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetRadioOldThree().ForeColor = System.Drawing.Color.Blue
        Me.GetRadioOldThree().Location = New System.Drawing.Point(25, 209)
        Me.GetRadioOldThree().Name = StringTable.StringTable.GetString(37608)
        Me.GetRadioOldThree().Size = New System.Drawing.Size(140, 100)
        Me.GetRadioOldThree().TabIndex = 28
        Me.GetRadioOldThree().Text = StringTable.StringTable.GetString(37624)
        '
        'Option4
        '
        Me.GetRadioOldTwo().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetRadioOldTwo().Font = New System.Drawing.Font(StringTable.StringTable.GetString(37698), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetRadioOldTwo().ForeColor = System.Drawing.Color.Blue
        Me.GetRadioOldTwo().Location = New System.Drawing.Point(25, 109)
        Me.GetRadioOldTwo().Name = StringTable.StringTable.GetString(37714)
        Me.GetRadioOldTwo().Size = New System.Drawing.Size(140, 100)
        Me.GetRadioOldTwo().TabIndex = 27
        Me.GetRadioOldTwo().Text = StringTable.StringTable.GetString(37730)
        '
        'Option2
        '
        Me.GetRadioOldOne().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetRadioOldOne().Font = New System.Drawing.Font(StringTable.StringTable.GetString(37764), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetRadioOldOne().ForeColor = System.Drawing.Color.Blue
        Me.GetRadioOldOne().Location = New System.Drawing.Point(25, 9)
        Me.GetRadioOldOne().Name = StringTable.StringTable.GetString(37780)
        Me.GetRadioOldOne().Size = New System.Drawing.Size(140, 100)
        Me.GetRadioOldOne().TabIndex = 26
        Me.GetRadioOldOne().Text = StringTable.StringTable.GetString(37796)
        '
        'fraAllegerito
        '
        Me.fraAllegerito.BackColor = System.Drawing.SystemColors.Control
        Me.fraAllegerito.Controls.Add(Me.GetBoxCls2Old())
        Me.fraAllegerito.Controls.Add(Me.Label21)
        Me.fraAllegerito.Controls.Add(Me.Label22)
        Me.fraAllegerito.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraAllegerito.Location = New System.Drawing.Point(165, 109)
        Me.fraAllegerito.Name = StringTable.StringTable.GetString(37822)
        Me.fraAllegerito.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraAllegerito.Size = New System.Drawing.Size(280, 100)
        Me.fraAllegerito.TabIndex = 24
        Me.fraAllegerito.TabStop = False
        '
        'BoxN_Peso_Specifico_Chiusi_Si_Vuoto
        '
        Me.GetBoxCls2Old().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxCls2Old().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxCls2Old().ConsentiZero = True
        Me.GetBoxCls2Old().Font = New System.Drawing.Font(StringTable.StringTable.GetString(37852), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxCls2Old().Location = New System.Drawing.Point(16, 50)
        Me.GetBoxCls2Old().MantieniColore = False
        Me.GetBoxCls2Old().Multiline = True
        Me.GetBoxCls2Old().Name = StringTable.StringTable.GetString(37868)
        Me.GetBoxCls2Old().NumeroCifreDecimali = 0
        Me.GetBoxCls2Old().SempreDecimali = False
        Me.GetBoxCls2Old().Size = New System.Drawing.Size(64, 23)
        Me.GetBoxCls2Old().TabIndex = 159
        Me.GetBoxCls2Old().Text = StringTable.StringTable.GetString(37888)
        Me.GetBoxCls2Old().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxCls2Old().Tronca = True
        Me.GetBoxCls2Old().Valore = 0.0R
        Me.GetBoxCls2Old().ValoreMassimo = 3000.0R
        Me.GetBoxCls2Old().ValoreMinimo = 0.0R
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font(StringTable.StringTable.GetString(37894), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(88, 50)
        Me.Label21.Name = StringTable.StringTable.GetString(37910)
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(49, 23)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = StringTable.StringTable.GetString(37928)
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font(StringTable.StringTable.GetString(37942), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 24)
        Me.Label22.Name = StringTable.StringTable.GetString(37958)
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(80, 23)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = StringTable.StringTable.GetString(37976)
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraMISTO
        '
        Me.fraMISTO.BackColor = System.Drawing.SystemColors.Control
        Me.fraMISTO.Controls.Add(Me.GetBoxCls3Old())
        Me.fraMISTO.Controls.Add(Me.Label23)
        Me.fraMISTO.Controls.Add(Me.Label24)
        Me.fraMISTO.Controls.Add(Me.cboTavellone)
        Me.fraMISTO.Controls.Add(Me.lblRiempimento4)
        Me.fraMISTO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMISTO.Location = New System.Drawing.Point(165, 209)
        Me.fraMISTO.Name = StringTable.StringTable.GetString(38004)
        Me.fraMISTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMISTO.Size = New System.Drawing.Size(280, 100)
        Me.fraMISTO.TabIndex = 25
        Me.fraMISTO.TabStop = False
        '
        'BoxN_Perc_Alleggerita
        '
        Me.GetBoxCls3Old().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxCls3Old().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxCls3Old().ConsentiZero = True
        Me.GetBoxCls3Old().Font = New System.Drawing.Font(StringTable.StringTable.GetString(38024), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxCls3Old().Location = New System.Drawing.Point(152, 50)
        Me.GetBoxCls3Old().MantieniColore = False
        Me.GetBoxCls3Old().Multiline = True
        Me.GetBoxCls3Old().Name = StringTable.StringTable.GetString(38040)
        Me.GetBoxCls3Old().NumeroCifreDecimali = 0
        Me.GetBoxCls3Old().SempreDecimali = False
        Me.GetBoxCls3Old().Size = New System.Drawing.Size(64, 23)
        Me.GetBoxCls3Old().TabIndex = 160
        Me.GetBoxCls3Old().Text = StringTable.StringTable.GetString(38060)
        Me.GetBoxCls3Old().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxCls3Old().Tronca = True
        Me.GetBoxCls3Old().Valore = 0.0R
        Me.GetBoxCls3Old().ValoreMassimo = 3000.0R
        Me.GetBoxCls3Old().ValoreMinimo = 0.0R
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font(StringTable.StringTable.GetString(38066), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(136, 24)
        Me.Label23.Name = StringTable.StringTable.GetString(38082)
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(80, 23)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = StringTable.StringTable.GetString(38100)
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font(StringTable.StringTable.GetString(38128), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(224, 50)
        Me.Label24.Name = StringTable.StringTable.GetString(38144)
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(49, 23)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = StringTable.StringTable.GetString(38162)
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboTavellone
        '
        Me.cboTavellone.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTavellone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTavellone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTavellone.Font = New System.Drawing.Font(StringTable.StringTable.GetString(38176), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTavellone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTavellone.Items.AddRange(New Object() {StringTable.StringTable.GetString(38192), StringTable.StringTable.GetString(38208), StringTable.StringTable.GetString(38224), StringTable.StringTable.GetString(38240), StringTable.StringTable.GetString(38256), StringTable.StringTable.GetString(38272), StringTable.StringTable.GetString(38288), StringTable.StringTable.GetString(38306), StringTable.StringTable.GetString(38322), StringTable.StringTable.GetString(38338), StringTable.StringTable.GetString(38354), StringTable.StringTable.GetString(38370), StringTable.StringTable.GetString(38388), StringTable.StringTable.GetString(38406), StringTable.StringTable.GetString(38424), StringTable.StringTable.GetString(38442), StringTable.StringTable.GetString(38460), StringTable.StringTable.GetString(38478), StringTable.StringTable.GetString(38494), StringTable.StringTable.GetString(38510), StringTable.StringTable.GetString(38526), StringTable.StringTable.GetString(38542), StringTable.StringTable.GetString(38560), StringTable.StringTable.GetString(38578), StringTable.StringTable.GetString(38596), StringTable.StringTable.GetString(38614), StringTable.StringTable.GetString(38632), StringTable.StringTable.GetString(38650), StringTable.StringTable.GetString(38668), StringTable.StringTable.GetString(38686), StringTable.StringTable.GetString(38704), StringTable.StringTable.GetString(38722), StringTable.StringTable.GetString(38742), StringTable.StringTable.GetString(38762), StringTable.StringTable.GetString(38782), StringTable.StringTable.GetString(38802), StringTable.StringTable.GetString(38822)})
        Me.cboTavellone.Location = New System.Drawing.Point(16, 50)
        Me.cboTavellone.Name = StringTable.StringTable.GetString(38842)
        Me.cboTavellone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTavellone.Size = New System.Drawing.Size(112, 24)
        Me.cboTavellone.TabIndex = 11
        '
        'lblRiempimento4
        '
        Me.lblRiempimento4.BackColor = System.Drawing.SystemColors.Control
        Me.lblRiempimento4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRiempimento4.Font = New System.Drawing.Font(StringTable.StringTable.GetString(38870), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiempimento4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRiempimento4.Location = New System.Drawing.Point(24, 24)
        Me.lblRiempimento4.Name = StringTable.StringTable.GetString(38886)
        Me.lblRiempimento4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRiempimento4.Size = New System.Drawing.Size(88, 23)
        Me.lblRiempimento4.TabIndex = 8
        Me.lblRiempimento4.Text = StringTable.StringTable.GetString(38920)
        Me.lblRiempimento4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox5
        '
        Me.GetGroupTotalLoad().BackColor = System.Drawing.Color.LightCyan
        Me.GetGroupTotalLoad().Controls.Add(Me.GetBoxTotalLoad())
        Me.GetGroupTotalLoad().Font = New System.Drawing.Font(StringTable.StringTable.GetString(38942), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetGroupTotalLoad().ForeColor = System.Drawing.Color.Blue
        Me.GetGroupTotalLoad().Location = New System.Drawing.Point(33, 406)
        Me.GetGroupTotalLoad().Name = StringTable.StringTable.GetString(38956)
        Me.GetGroupTotalLoad().Size = New System.Drawing.Size(323, 40)
        Me.GetGroupTotalLoad().TabIndex = 146
        Me.GetGroupTotalLoad().TabStop = False
        Me.GetGroupTotalLoad().Text = StringTable.StringTable.GetString(38988)
        '
        'BoxN19
        '
        Me.GetBoxTotalLoad().BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GetBoxTotalLoad().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxTotalLoad().ConsentiZero = True
        Me.GetBoxTotalLoad().Font = New System.Drawing.Font(StringTable.StringTable.GetString(39072), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxTotalLoad().Location = New System.Drawing.Point(120, 15)
        Me.GetBoxTotalLoad().MantieniColore = False
        Me.GetBoxTotalLoad().Multiline = True
        Me.GetBoxTotalLoad().Name = StringTable.StringTable.GetString(39088)
        Me.GetBoxTotalLoad().NumeroCifreDecimali = 2
        Me.GetBoxTotalLoad().ReadOnly = True
        Me.GetBoxTotalLoad().SempreDecimali = True
        Me.GetBoxTotalLoad().Size = New System.Drawing.Size(82, 20)
        Me.GetBoxTotalLoad().TabIndex = 67
        Me.GetBoxTotalLoad().Text = StringTable.StringTable.GetString(39116)
        Me.GetBoxTotalLoad().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxTotalLoad().Tronca = True
        Me.GetBoxTotalLoad().Valore = 0.0R
        Me.GetBoxTotalLoad().ValoreMassimo = 100.0R
        Me.GetBoxTotalLoad().ValoreMinimo = 0.0R
        '
        'ELST_00_Carichi_Riempimento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(517, 454)
        Me.ControlBox = False
        Me.Controls.Add(Me.GetGroupTotalLoad())
        Me.Controls.Add(Me.GetMainTabControl())
        Me.Controls.Add(Me.GetThirdGroupBox())
        Me.Controls.Add(Me.GetActionButton())
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = StringTable.StringTable.GetString(39128)
        Me.Text = StringTable.StringTable.GetString(39186)
        Me.GetSecondGroupBox().ResumeLayout(False)
        Me.GetSecondGroupBox().PerformLayout()
        Me.GetFirstGroupBox().ResumeLayout(False)
        Me.GetFirstGroupBox().PerformLayout()
        Me.GetThirdGroupBox().ResumeLayout(False)
        Me.GetMainTabControl().ResumeLayout(False)
        Me.GetFourthTabPage().ResumeLayout(False)
        Me.GetFirstTabPage().ResumeLayout(False)
        Me.GetSecondTabPage().ResumeLayout(False)
        Me.GetGroupSecondElement().ResumeLayout(False)
        Me.GetGroupCavity().ResumeLayout(False)
        Me.GetGroupCavity().PerformLayout()
        Me.GetGroupElement().ResumeLayout(False)
        Me.GetGroupElement().PerformLayout()
        Me.GetThirdTabPage().ResumeLayout(False)
        Me.GetThirdTabPage().PerformLayout()
        Me.GetTabPageFour().ResumeLayout(False)
        Me.fraNormale.ResumeLayout(False)
        Me.fraNormale.PerformLayout()
        Me.fraAllegerito.ResumeLayout(False)
        Me.fraAllegerito.PerformLayout()
        Me.fraMISTO.ResumeLayout(False)
        Me.fraMISTO.PerformLayout()
        Me.GetGroupTotalLoad().ResumeLayout(False)
        Me.GetGroupTotalLoad().PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
