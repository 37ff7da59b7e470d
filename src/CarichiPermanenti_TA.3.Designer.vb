Partial Public NotInheritable Class CarichiPermanenti_TA
    Inherits System.Windows.Forms.Form


	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()

		Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(CarichiPermanenti_TA))
		Me.LoadGroup7 = New System.Windows.Forms.GroupBox()
		Me.cdPavimento = New BoxNumerico.BoxNumerico()
		Me.OpG17 = New Opzione.opzione()
		Me.OpG16 = New Opzione.opzione()
		Me.OpG15 = New Opzione.opzione()
		Me.OpG14 = New Opzione.opzione()
		Me.OpG13 = New Opzione.opzione()
		Me.OpG12 = New Opzione.opzione()
		Me.OpG11 = New Opzione.opzione()
		Me.OpG10 = New Opzione.opzione()
		Me.OpG9 = New Opzione.opzione()
		Me.OpG6 = New Opzione.opzione()
		Me.OpG5 = New Opzione.opzione()
		Me.OpG4 = New Opzione.opzione()
		Me.OpG3 = New Opzione.opzione()
		Me.OpG2 = New Opzione.opzione()
		Me.OpG1 = New Opzione.opzione()
		Me.OpG8 = New Opzione.opzione()
		Me.OpG7 = New Opzione.opzione()
		Me.LoadGroup5 = New System.Windows.Forms.GroupBox()
		Me.cdCaricoTramezzi = New BoxNumerico.BoxNumerico()
		Me.cdTramezzi4 = New BoxNumerico.BoxNumerico()
		Me.cdTramezzi3 = New BoxNumerico.BoxNumerico()
		Me.cdTramezzi1 = New BoxNumerico.BoxNumerico()
		Me.cdTramezzi2 = New BoxNumerico.BoxNumerico()
		Me.Nota_E = New System.Windows.Forms.Label()
		Me.OpE2 = New Opzione.opzione()
		Me.OpE1 = New Opzione.opzione()
		Me.PartitionLabel4 = New System.Windows.Forms.Label()
		Me.PartitionLabel3 = New System.Windows.Forms.Label()
		Me.PartitionLabel2 = New System.Windows.Forms.Label()
		Me.PartitionLabel1 = New System.Windows.Forms.Label()
		Me.frameA = New System.Windows.Forms.GroupBox()
		Me.Inclinazione = New BoxNumerico.BoxNumerico()
		Me.Altezzaslm = New BoxNumerico.BoxNumerico()
		Me.OpA2 = New Opzione.opzione()
		Me.OpA1 = New Opzione.opzione()
		Me.lblCARICHIPERMANENTI5_3 = New System.Windows.Forms.Label()
		Me.lblCARICHIPERMANENTI5_0 = New System.Windows.Forms.Label()
		Me.lblCARICHIPERMANENTI8 = New System.Windows.Forms.Label()
		Me.lblCARICHIPERMANENTI5_2 = New System.Windows.Forms.Label()
		Me.lblCARICHIPERMANENTI5_1 = New System.Windows.Forms.Label()
		Me.LoadGroup6 = New System.Windows.Forms.GroupBox()
		Me.cdImper = New BoxNumerico.BoxNumerico()
		Me.OpF3 = New Opzione.opzione()
		Me.OpF2 = New Opzione.opzione()
		Me.OpF1 = New Opzione.opzione()
		Me.LoadGroup2 = New System.Windows.Forms.GroupBox()
		Me.cdManto = New BoxNumerico.BoxNumerico()
		Me.OpB9 = New Opzione.opzione()
		Me.OpB8 = New Opzione.opzione()
		Me.OpB7 = New Opzione.opzione()
		Me.OpB6 = New Opzione.opzione()
		Me.OpB5 = New Opzione.opzione()
		Me.OpB4 = New Opzione.opzione()
		Me.OpB3 = New Opzione.opzione()
		Me.OpB2 = New Opzione.opzione()
		Me.OpB1 = New Opzione.opzione()
		Me.LoadGroup3 = New System.Windows.Forms.GroupBox()
		Me.CaricoMassetto = New BoxNumerico.BoxNumerico()
		Me.OpC5 = New Opzione.opzione()
		Me.OpC4 = New Opzione.opzione()
		Me.OpC3 = New Opzione.opzione()
		Me.OpC2 = New Opzione.opzione()
		Me.OpC1 = New Opzione.opzione()
		Me.cdHMassetto = New BoxNumerico.BoxNumerico()
		Me.lblMassetto0 = New System.Windows.Forms.Label()
		Me.LoadGroup4 = New System.Windows.Forms.GroupBox()
		Me.cdIntonaco3 = New BoxNumerico.BoxNumerico()
		Me.CdIntonaco2 = New BoxNumerico.BoxNumerico()
		Me.OpD6 = New Opzione.opzione()
		Me.OpD3 = New Opzione.opzione()
		Me.OpD5 = New Opzione.opzione()
		Me.OpD4 = New Opzione.opzione()
		Me.OpD2 = New Opzione.opzione()
		Me.cdIntonaco1 = New BoxNumerico.BoxNumerico()
		Me.OpD1 = New Opzione.opzione()
		Me.fraRIPARTITI = New System.Windows.Forms.GroupBox()
		Me.Load8Box = New BoxNumerico.BoxNumerico()
		Me.Load7Box = New BoxNumerico.BoxNumerico()
		Me.Load6Box = New BoxNumerico.BoxNumerico()
		Me.Load5Box = New BoxNumerico.BoxNumerico()
		Me.Load4Box = New BoxNumerico.BoxNumerico()
		Me.Load3Box = New BoxNumerico.BoxNumerico()
		Me.Load2Box = New BoxNumerico.BoxNumerico()
		Me.Load1Box = New BoxNumerico.BoxNumerico()
		Me.DistributionLabel8 = New System.Windows.Forms.Label()
		Me.DistributionLabel5 = New System.Windows.Forms.Label()
		Me.DistributionLabel6 = New System.Windows.Forms.Label()
		Me.DistributionLabel1 = New System.Windows.Forms.Label()
		Me.DistributionLabel4 = New System.Windows.Forms.Label()
		Me.DistributionLabel3 = New System.Windows.Forms.Label()
		Me.DistributionLabel7 = New System.Windows.Forms.Label()
		Me.DistributionLabel2 = New System.Windows.Forms.Label()
		Me.SchedeSovraccarichi = New System.Windows.Forms.TabControl()
		Me.TabA = New System.Windows.Forms.TabPage()
		Me.TabB = New System.Windows.Forms.TabPage()
		Me.tabC = New System.Windows.Forms.TabPage()
		Me.tabD = New System.Windows.Forms.TabPage()
		Me.tabE = New System.Windows.Forms.TabPage()
		Me.tabF = New System.Windows.Forms.TabPage()
		Me.tabG = New System.Windows.Forms.TabPage()
		Me.NOTA = New System.Windows.Forms.Label()
		Me.cmdOK = New System.Windows.Forms.Button()
		Me.LoadGroup7.SuspendLayout()
		Me.LoadGroup5.SuspendLayout()
		Me.frameA.SuspendLayout()
		Me.LoadGroup6.SuspendLayout()
		Me.LoadGroup2.SuspendLayout()
		Me.LoadGroup3.SuspendLayout()
		Me.LoadGroup4.SuspendLayout()
		Me.fraRIPARTITI.SuspendLayout()
		Me.GetMainTabControl().SuspendLayout()
		Me.GetTabA().SuspendLayout()
		Me.GetTabB().SuspendLayout()
		Me.GetFirstTab().SuspendLayout()
		Me.GetSecondTab().SuspendLayout()
		Me.GetThirdTab().SuspendLayout()
		Me.GetFourthTab().SuspendLayout()
		Me.GetFifthTab().SuspendLayout()
		Me.SuspendLayout()
		'
		'LoadGroup7
		'
		Me.LoadGroup7.BackColor = System.Drawing.SystemColors.Control
		Me.LoadGroup7.Controls.Add(Me.GetFloorLoadBox())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG17())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG16())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG15())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG14())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG13())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG12())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG11())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG10())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG9())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG6())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG5())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG4())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG3())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG2())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG1())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG8())
		Me.LoadGroup7.Controls.Add(Me.GetOptionG7())
		Me.LoadGroup7.ForeColor = System.Drawing.Color.Blue
		Me.LoadGroup7.Location = New System.Drawing.Point(16, 6)
		Me.LoadGroup7.Name = StringTable.StringTable.Lookup(53618)
		Me.LoadGroup7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LoadGroup7.Size = New System.Drawing.Size(600, 232)
		Me.LoadGroup7.TabIndex = 81
		Me.LoadGroup7.TabStop = False
		Me.LoadGroup7.Text = StringTable.StringTable.Lookup(53664)
		'
		'FloorLoadBox
		'
		Me.GetFloorLoadBox().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetFloorLoadBox().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetFloorLoadBox().ConsentiZero = True
		Me.GetFloorLoadBox().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(53782), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetFloorLoadBox().Location = New System.Drawing.Point(304, 160)
		Me.GetFloorLoadBox().MantieniColore = False
		Me.GetFloorLoadBox().Multiline = True
		Me.GetFloorLoadBox().Name = StringTable.StringTable.Lookup(53798)
		Me.GetFloorLoadBox().NumeroCifreDecimali = 2
		Me.GetFloorLoadBox().SempreDecimali = False
		Me.GetFloorLoadBox().Size = New System.Drawing.Size(70, 23)
		Me.GetFloorLoadBox().TabIndex = 111
		Me.GetFloorLoadBox().Text = StringTable.StringTable.Lookup(53824)
		Me.GetFloorLoadBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetFloorLoadBox().Valore = 0.0R
		Me.GetFloorLoadBox().ValoreMassimo = 5000.0R
		Me.GetFloorLoadBox().ValoreMinimo = 0.0R
		'
		'OptionG17
		'
		Me.GetOptionG17().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG17().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(53836), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG17().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG17().Location = New System.Drawing.Point(224, 140)
		Me.GetOptionG17().Name = StringTable.StringTable.Lookup(53852)
		Me.GetOptionG17().Size = New System.Drawing.Size(272, 20)
		Me.GetOptionG17().TabIndex = 110
		Me.GetOptionG17().Text = StringTable.StringTable.Lookup(53866)
		'
		'OptionG16
		'
		Me.GetOptionG16().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG16().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(53942), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG16().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG16().Location = New System.Drawing.Point(224, 120)
		Me.GetOptionG16().Name = StringTable.StringTable.Lookup(53958)
		Me.GetOptionG16().Size = New System.Drawing.Size(272, 20)
		Me.GetOptionG16().TabIndex = 109
		Me.GetOptionG16().Text = StringTable.StringTable.Lookup(53972)
		'
		'OptionG15
		'
		Me.GetOptionG15().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG15().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54030), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG15().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG15().Location = New System.Drawing.Point(224, 100)
		Me.GetOptionG15().Name = StringTable.StringTable.Lookup(54046)
		Me.GetOptionG15().Size = New System.Drawing.Size(272, 20)
		Me.GetOptionG15().TabIndex = 108
		Me.GetOptionG15().Text = StringTable.StringTable.Lookup(54060)
		'
		'OptionG14
		'
		Me.GetOptionG14().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG14().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54118), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG14().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG14().Location = New System.Drawing.Point(224, 80)
		Me.GetOptionG14().Name = StringTable.StringTable.Lookup(54134)
		Me.GetOptionG14().Size = New System.Drawing.Size(272, 20)
		Me.GetOptionG14().TabIndex = 107
		Me.GetOptionG14().Text = StringTable.StringTable.Lookup(54148)
		'
		'OptionG13
		'
		Me.GetOptionG13().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG13().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54216), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG13().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG13().Location = New System.Drawing.Point(224, 60)
		Me.GetOptionG13().Name = StringTable.StringTable.Lookup(54232)
		Me.GetOptionG13().Size = New System.Drawing.Size(272, 20)
		Me.GetOptionG13().TabIndex = 106
		Me.GetOptionG13().Text = StringTable.StringTable.Lookup(54246)
		'
		'OptionG12
		'
		Me.GetOptionG12().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG12().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54302), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG12().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG12().Location = New System.Drawing.Point(224, 40)
		Me.GetOptionG12().Name = StringTable.StringTable.Lookup(54318)
		Me.GetOptionG12().Size = New System.Drawing.Size(272, 20)
		Me.GetOptionG12().TabIndex = 105
		Me.GetOptionG12().Text = StringTable.StringTable.Lookup(54332)
		'
		'OptionG11
		'
		Me.GetOptionG11().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG11().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54378), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG11().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG11().Location = New System.Drawing.Point(224, 20)
		Me.GetOptionG11().Name = StringTable.StringTable.Lookup(54394)
		Me.GetOptionG11().Size = New System.Drawing.Size(272, 20)
		Me.GetOptionG11().TabIndex = 104
		Me.GetOptionG11().Text = StringTable.StringTable.Lookup(54408)
		'
		'OptionG10
		'
		Me.GetOptionG10().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG10().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54456), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG10().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG10().Location = New System.Drawing.Point(16, 200)
		Me.GetOptionG10().Name = StringTable.StringTable.Lookup(54472)
		Me.GetOptionG10().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG10().TabIndex = 103
		Me.GetOptionG10().Text = StringTable.StringTable.Lookup(54486)
		'
		'OptionG9
		'
		Me.GetOptionG9().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG9().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54506), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG9().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG9().Location = New System.Drawing.Point(16, 180)
		Me.GetOptionG9().Name = StringTable.StringTable.Lookup(54522)
		Me.GetOptionG9().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG9().TabIndex = 102
		Me.GetOptionG9().Text = StringTable.StringTable.Lookup(54534)
		'
		'OptionG6
		'
		Me.GetOptionG6().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG6().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54552), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG6().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG6().Location = New System.Drawing.Point(16, 120)
		Me.GetOptionG6().Name = StringTable.StringTable.Lookup(54568)
		Me.GetOptionG6().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG6().TabIndex = 101
		Me.GetOptionG6().Text = StringTable.StringTable.Lookup(54580)
		'
		'OptionG5
		'
		Me.GetOptionG5().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG5().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54616), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG5().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG5().Location = New System.Drawing.Point(16, 100)
		Me.GetOptionG5().Name = StringTable.StringTable.Lookup(54632)
		Me.GetOptionG5().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG5().TabIndex = 100
		Me.GetOptionG5().Text = StringTable.StringTable.Lookup(54644)
		'
		'OptionG4
		'
		Me.GetOptionG4().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG4().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54680), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG4().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG4().Location = New System.Drawing.Point(16, 80)
		Me.GetOptionG4().Name = StringTable.StringTable.Lookup(54696)
		Me.GetOptionG4().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG4().TabIndex = 99
		Me.GetOptionG4().Text = StringTable.StringTable.Lookup(54708)
		'
		'OptionG3
		'
		Me.GetOptionG3().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG3().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54744), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG3().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG3().Location = New System.Drawing.Point(16, 60)
		Me.GetOptionG3().Name = StringTable.StringTable.Lookup(54760)
		Me.GetOptionG3().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG3().TabIndex = 98
		Me.GetOptionG3().Text = StringTable.StringTable.Lookup(54772)
		'
		'OptionG2
		'
		Me.GetOptionG2().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG2().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG2().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG2().Location = New System.Drawing.Point(16, 40)
		Me.GetOptionG2().Name = StringTable.StringTable.Lookup(54824)
		Me.GetOptionG2().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG2().TabIndex = 97
		Me.GetOptionG2().Text = StringTable.StringTable.Lookup(54836)
		'
		'OptionG1
		'
		Me.GetOptionG1().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG1().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54872), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG1().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG1().Location = New System.Drawing.Point(16, 20)
		Me.GetOptionG1().Name = StringTable.StringTable.Lookup(54888)
		Me.GetOptionG1().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG1().TabIndex = 96
		Me.GetOptionG1().Text = StringTable.StringTable.Lookup(54900)
		'
		'OptionG8
		'
		Me.GetOptionG8().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG8().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54934), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG8().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG8().Location = New System.Drawing.Point(16, 160)
		Me.GetOptionG8().Name = StringTable.StringTable.Lookup(54950)
		Me.GetOptionG8().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG8().TabIndex = 95
		Me.GetOptionG8().Text = StringTable.StringTable.Lookup(54962)
		'
		'OptionG7
		'
		Me.GetOptionG7().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionG7().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(54998), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionG7().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionG7().Location = New System.Drawing.Point(16, 140)
		Me.GetOptionG7().Name = StringTable.StringTable.Lookup(55014)
		Me.GetOptionG7().Size = New System.Drawing.Size(168, 20)
		Me.GetOptionG7().TabIndex = 94
		Me.GetOptionG7().Text = StringTable.StringTable.Lookup(55026)
		'
		'LoadGroup5
		'
		Me.LoadGroup5.BackColor = System.Drawing.SystemColors.Control
		Me.LoadGroup5.Controls.Add(Me.GetNumeric13())
		Me.LoadGroup5.Controls.Add(Me.GetNumeric12())
		Me.LoadGroup5.Controls.Add(Me.GetNumeric11())
		Me.LoadGroup5.Controls.Add(Me.GetNumeric10())
		Me.LoadGroup5.Controls.Add(Me.GetNumeric9())
		Me.LoadGroup5.Controls.Add(Me.GetNotaE())
		Me.LoadGroup5.Controls.Add(Me.GetChoice24())
		Me.LoadGroup5.Controls.Add(Me.GetChoice23())
		Me.LoadGroup5.Controls.Add(Me.PartitionLabel4)
		Me.LoadGroup5.Controls.Add(Me.PartitionLabel3)
		Me.LoadGroup5.Controls.Add(Me.PartitionLabel2)
		Me.LoadGroup5.Controls.Add(Me.PartitionLabel1)
		Me.LoadGroup5.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55062), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoadGroup5.ForeColor = System.Drawing.Color.Blue
		Me.LoadGroup5.Location = New System.Drawing.Point(16, 6)
		Me.LoadGroup5.Name = StringTable.StringTable.Lookup(55078)
		Me.LoadGroup5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LoadGroup5.Size = New System.Drawing.Size(600, 232)
		Me.LoadGroup5.TabIndex = 80
		Me.LoadGroup5.TabStop = False
		Me.LoadGroup5.Text = StringTable.StringTable.Lookup(55124)
		'
		'Numeric13
		'
		Me.GetNumeric13().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric13().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric13().ConsentiZero = True
		Me.GetNumeric13().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55144), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric13().Location = New System.Drawing.Point(464, 56)
		Me.GetNumeric13().MantieniColore = False
		Me.GetNumeric13().Multiline = True
		Me.GetNumeric13().Name = StringTable.StringTable.Lookup(55160)
		Me.GetNumeric13().NumeroCifreDecimali = 2
		Me.GetNumeric13().SempreDecimali = False
		Me.GetNumeric13().Size = New System.Drawing.Size(54, 23)
		Me.GetNumeric13().TabIndex = 115
		Me.GetNumeric13().Text = StringTable.StringTable.Lookup(55196)
		Me.GetNumeric13().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric13().Valore = 0.0R
		Me.GetNumeric13().ValoreMassimo = 5000.0R
		Me.GetNumeric13().ValoreMinimo = 0.0R
		'
		'Numeric12
		'
		Me.GetNumeric12().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric12().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric12().ConsentiZero = True
		Me.GetNumeric12().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55208), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric12().Location = New System.Drawing.Point(312, 117)
		Me.GetNumeric12().MantieniColore = False
		Me.GetNumeric12().Multiline = True
		Me.GetNumeric12().Name = StringTable.StringTable.Lookup(55224)
		Me.GetNumeric12().NumeroCifreDecimali = 2
		Me.GetNumeric12().SempreDecimali = False
		Me.GetNumeric12().Size = New System.Drawing.Size(54, 23)
		Me.GetNumeric12().TabIndex = 114
		Me.GetNumeric12().Text = StringTable.StringTable.Lookup(55250)
		Me.GetNumeric12().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric12().Valore = 1.0R
		Me.GetNumeric12().ValoreMassimo = 5000.0R
		Me.GetNumeric12().ValoreMinimo = 1.0R
		'
		'Numeric11
		'
		Me.GetNumeric11().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric11().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric11().ConsentiZero = True
		Me.GetNumeric11().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55262), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric11().Location = New System.Drawing.Point(312, 94)
		Me.GetNumeric11().MantieniColore = False
		Me.GetNumeric11().Multiline = True
		Me.GetNumeric11().Name = StringTable.StringTable.Lookup(55278)
		Me.GetNumeric11().NumeroCifreDecimali = 2
		Me.GetNumeric11().SempreDecimali = False
		Me.GetNumeric11().Size = New System.Drawing.Size(54, 23)
		Me.GetNumeric11().TabIndex = 113
		Me.GetNumeric11().Text = StringTable.StringTable.Lookup(55304)
		Me.GetNumeric11().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric11().Valore = 0.0R
		Me.GetNumeric11().ValoreMassimo = 5000.0R
		Me.GetNumeric11().ValoreMinimo = 0.0R
		'
		'Numeric10
		'
		Me.GetNumeric10().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric10().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric10().ConsentiZero = True
		Me.GetNumeric10().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55316), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric10().Location = New System.Drawing.Point(312, 48)
		Me.GetNumeric10().MantieniColore = False
		Me.GetNumeric10().Multiline = True
		Me.GetNumeric10().Name = StringTable.StringTable.Lookup(55332)
		Me.GetNumeric10().NumeroCifreDecimali = 2
		Me.GetNumeric10().SempreDecimali = False
		Me.GetNumeric10().Size = New System.Drawing.Size(54, 23)
		Me.GetNumeric10().TabIndex = 112
		Me.GetNumeric10().Text = StringTable.StringTable.Lookup(55358)
		Me.GetNumeric10().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric10().Valore = 0.0R
		Me.GetNumeric10().ValoreMassimo = 5000.0R
		Me.GetNumeric10().ValoreMinimo = 0.0R
		'
		'Numeric9
		'
		Me.GetNumeric9().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric9().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric9().ConsentiZero = True
		Me.GetNumeric9().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55370), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric9().Location = New System.Drawing.Point(312, 71)
		Me.GetNumeric9().MantieniColore = False
		Me.GetNumeric9().Multiline = True
		Me.GetNumeric9().Name = StringTable.StringTable.Lookup(55386)
		Me.GetNumeric9().NumeroCifreDecimali = 2
		Me.GetNumeric9().SempreDecimali = False
		Me.GetNumeric9().Size = New System.Drawing.Size(54, 23)
		Me.GetNumeric9().TabIndex = 111
		Me.GetNumeric9().Text = StringTable.StringTable.Lookup(55412)
		Me.GetNumeric9().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric9().Valore = 0.0R
		Me.GetNumeric9().ValoreMassimo = 5000.0R
		Me.GetNumeric9().ValoreMinimo = 0.0R
		'
		'NotaE
		'
		Me.GetNotaE().BackColor = System.Drawing.Color.Moccasin
		Me.GetNotaE().Dock = System.Windows.Forms.DockStyle.Bottom
		Me.GetNotaE().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55424), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNotaE().Location = New System.Drawing.Point(3, 173)
		Me.GetNotaE().Name = StringTable.StringTable.Lookup(55440)
		Me.GetNotaE().Size = New System.Drawing.Size(594, 56)
		Me.GetNotaE().TabIndex = 110
		Me.GetNotaE().Text = StringTable.StringTable.Lookup(55456)
		'
		'Choice24
		'
		Me.GetChoice24().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice24().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55472), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice24().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice24().Location = New System.Drawing.Point(384, 24)
		Me.GetChoice24().Name = StringTable.StringTable.Lookup(55488)
		Me.GetChoice24().Size = New System.Drawing.Size(248, 24)
		Me.GetChoice24().TabIndex = 109
		Me.GetChoice24().Text = StringTable.StringTable.Lookup(55500)
		'
		'Choice23
		'
		Me.GetChoice23().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice23().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55560), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice23().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice23().Location = New System.Drawing.Point(16, 24)
		Me.GetChoice23().Name = StringTable.StringTable.Lookup(55576)
		Me.GetChoice23().Size = New System.Drawing.Size(248, 24)
		Me.GetChoice23().TabIndex = 108
		Me.GetChoice23().Text = StringTable.StringTable.Lookup(55588)
		'
		'PartitionLabel4
		'
		Me.PartitionLabel4.BackColor = System.Drawing.SystemColors.Control
		Me.PartitionLabel4.Cursor = System.Windows.Forms.Cursors.Default
		Me.PartitionLabel4.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55648), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PartitionLabel4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PartitionLabel4.Location = New System.Drawing.Point(24, 117)
		Me.PartitionLabel4.Name = StringTable.StringTable.Lookup(55664)
		Me.PartitionLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PartitionLabel4.Size = New System.Drawing.Size(288, 16)
		Me.PartitionLabel4.TabIndex = 100
		Me.PartitionLabel4.Text = StringTable.StringTable.Lookup(55694)
		'
		'PartitionLabel3
		'
		Me.PartitionLabel3.BackColor = System.Drawing.SystemColors.Control
		Me.PartitionLabel3.Cursor = System.Windows.Forms.Cursors.Default
		Me.PartitionLabel3.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55824), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PartitionLabel3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PartitionLabel3.Location = New System.Drawing.Point(24, 94)
		Me.PartitionLabel3.Name = StringTable.StringTable.Lookup(55840)
		Me.PartitionLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PartitionLabel3.Size = New System.Drawing.Size(288, 20)
		Me.PartitionLabel3.TabIndex = 99
		Me.PartitionLabel3.Text = StringTable.StringTable.Lookup(55870)
		Me.PartitionLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PartitionLabel2
		'
		Me.PartitionLabel2.BackColor = System.Drawing.SystemColors.Control
		Me.PartitionLabel2.Cursor = System.Windows.Forms.Cursors.Default
		Me.PartitionLabel2.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(55988), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PartitionLabel2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PartitionLabel2.Location = New System.Drawing.Point(24, 71)
		Me.PartitionLabel2.Name = StringTable.StringTable.Lookup(56004)
		Me.PartitionLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PartitionLabel2.Size = New System.Drawing.Size(288, 23)
		Me.PartitionLabel2.TabIndex = 97
		Me.PartitionLabel2.Text = StringTable.StringTable.Lookup(56034)
		Me.PartitionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PartitionLabel1
		'
		Me.PartitionLabel1.BackColor = System.Drawing.SystemColors.Control
		Me.PartitionLabel1.Cursor = System.Windows.Forms.Cursors.Default
		Me.PartitionLabel1.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56160), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PartitionLabel1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PartitionLabel1.Location = New System.Drawing.Point(24, 48)
		Me.PartitionLabel1.Name = StringTable.StringTable.Lookup(56176)
		Me.PartitionLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PartitionLabel1.Size = New System.Drawing.Size(288, 23)
		Me.PartitionLabel1.TabIndex = 95
		Me.PartitionLabel1.Text = StringTable.StringTable.Lookup(56206)
		Me.PartitionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'frameA
		'
		Me.frameA.BackColor = System.Drawing.SystemColors.Control
		Me.frameA.Controls.Add(Me.GetNumeric2())
		Me.frameA.Controls.Add(Me.GetNumeric1())
		Me.frameA.Controls.Add(Me.GetOptionA2())
		Me.frameA.Controls.Add(Me.GetOptionA1())
		Me.frameA.Controls.Add(Me.lblCARICHIPERMANENTI5_3)
		Me.frameA.Controls.Add(Me.lblCARICHIPERMANENTI5_0)
		Me.frameA.Controls.Add(Me.lblCARICHIPERMANENTI8)
		Me.frameA.Controls.Add(Me.lblCARICHIPERMANENTI5_2)
		Me.frameA.Controls.Add(Me.lblCARICHIPERMANENTI5_1)
		Me.frameA.ForeColor = System.Drawing.Color.Blue
		Me.frameA.Location = New System.Drawing.Point(16, 16)
		Me.frameA.Name = StringTable.StringTable.Lookup(56302)
		Me.frameA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frameA.Size = New System.Drawing.Size(600, 220)
		Me.frameA.TabIndex = 79
		Me.frameA.TabStop = False
		Me.frameA.Text = StringTable.StringTable.Lookup(56318)
		'
		'Numeric2
		'
		Me.GetNumeric2().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric2().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric2().ConsentiZero = True
		Me.GetNumeric2().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56330), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric2().Location = New System.Drawing.Point(224, 104)
		Me.GetNumeric2().MantieniColore = False
		Me.GetNumeric2().Multiline = True
		Me.GetNumeric2().Name = StringTable.StringTable.Lookup(56346)
		Me.GetNumeric2().NumeroCifreDecimali = 2
		Me.GetNumeric2().SempreDecimali = False
		Me.GetNumeric2().Size = New System.Drawing.Size(72, 23)
		Me.GetNumeric2().TabIndex = 115
		Me.GetNumeric2().Text = StringTable.StringTable.Lookup(56374)
		Me.GetNumeric2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric2().Valore = 0.0R
		Me.GetNumeric2().ValoreMassimo = 50.0R
		Me.GetNumeric2().ValoreMinimo = 0.0R
		'
		'Numeric1
		'
		Me.GetNumeric1().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric1().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric1().ConsentiZero = True
		Me.GetNumeric1().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56386), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric1().Location = New System.Drawing.Point(224, 72)
		Me.GetNumeric1().MantieniColore = False
		Me.GetNumeric1().Multiline = True
		Me.GetNumeric1().Name = StringTable.StringTable.Lookup(56402)
		Me.GetNumeric1().NumeroCifreDecimali = 2
		Me.GetNumeric1().SempreDecimali = False
		Me.GetNumeric1().Size = New System.Drawing.Size(72, 23)
		Me.GetNumeric1().TabIndex = 114
		Me.GetNumeric1().Text = StringTable.StringTable.Lookup(56426)
		Me.GetNumeric1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric1().Valore = 0.0R
		Me.GetNumeric1().ValoreMassimo = 5000.0R
		Me.GetNumeric1().ValoreMinimo = 0.0R
		'
		'OptionA2
		'
		Me.GetOptionA2().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionA2().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56438), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionA2().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionA2().Location = New System.Drawing.Point(16, 48)
		Me.GetOptionA2().Name = StringTable.StringTable.Lookup(56454)
		Me.GetOptionA2().Size = New System.Drawing.Size(216, 21)
		Me.GetOptionA2().TabIndex = 113
		Me.GetOptionA2().Text = StringTable.StringTable.Lookup(56466)
		'
		'OptionA1
		'
		Me.GetOptionA1().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionA1().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56484), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionA1().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionA1().Location = New System.Drawing.Point(16, 24)
		Me.GetOptionA1().Name = StringTable.StringTable.Lookup(56500)
		Me.GetOptionA1().Size = New System.Drawing.Size(216, 25)
		Me.GetOptionA1().TabIndex = 112
		Me.GetOptionA1().Text = StringTable.StringTable.Lookup(56512)
		'
		'lblCARICHIPERMANENTI5_3
		'
		Me.lblCARICHIPERMANENTI5_3.BackColor = System.Drawing.SystemColors.Control
		Me.lblCARICHIPERMANENTI5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCARICHIPERMANENTI5_3.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56528), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCARICHIPERMANENTI5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCARICHIPERMANENTI5_3.Location = New System.Drawing.Point(311, 104)
		Me.lblCARICHIPERMANENTI5_3.Name = StringTable.StringTable.Lookup(56544)
		Me.lblCARICHIPERMANENTI5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCARICHIPERMANENTI5_3.Size = New System.Drawing.Size(41, 20)
		Me.lblCARICHIPERMANENTI5_3.TabIndex = 111
		Me.lblCARICHIPERMANENTI5_3.Text = StringTable.StringTable.Lookup(56594)
		Me.lblCARICHIPERMANENTI5_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCARICHIPERMANENTI5_0
		'
		Me.lblCARICHIPERMANENTI5_0.BackColor = System.Drawing.SystemColors.Control
		Me.lblCARICHIPERMANENTI5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCARICHIPERMANENTI5_0.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56608), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCARICHIPERMANENTI5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCARICHIPERMANENTI5_0.Location = New System.Drawing.Point(311, 72)
		Me.lblCARICHIPERMANENTI5_0.Name = StringTable.StringTable.Lookup(56624)
		Me.lblCARICHIPERMANENTI5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCARICHIPERMANENTI5_0.Size = New System.Drawing.Size(22, 23)
		Me.lblCARICHIPERMANENTI5_0.TabIndex = 110
		Me.lblCARICHIPERMANENTI5_0.Text = StringTable.StringTable.Lookup(56674)
		Me.lblCARICHIPERMANENTI5_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCARICHIPERMANENTI8
		'
		Me.lblCARICHIPERMANENTI8.BackColor = System.Drawing.Color.Wheat
		Me.lblCARICHIPERMANENTI8.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCARICHIPERMANENTI8.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblCARICHIPERMANENTI8.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56684), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCARICHIPERMANENTI8.ForeColor = System.Drawing.Color.Blue
		Me.lblCARICHIPERMANENTI8.Location = New System.Drawing.Point(3, 169)
		Me.lblCARICHIPERMANENTI8.Name = StringTable.StringTable.Lookup(56700)
		Me.lblCARICHIPERMANENTI8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCARICHIPERMANENTI8.Size = New System.Drawing.Size(594, 48)
		Me.lblCARICHIPERMANENTI8.TabIndex = 105
		Me.lblCARICHIPERMANENTI8.Text = resources.GetString(StringTable.StringTable.Lookup(56746))
		Me.lblCARICHIPERMANENTI8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCARICHIPERMANENTI5_2
		'
		Me.lblCARICHIPERMANENTI5_2.BackColor = System.Drawing.SystemColors.Control
		Me.lblCARICHIPERMANENTI5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCARICHIPERMANENTI5_2.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56802), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCARICHIPERMANENTI5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCARICHIPERMANENTI5_2.Location = New System.Drawing.Point(16, 104)
		Me.lblCARICHIPERMANENTI5_2.Name = StringTable.StringTable.Lookup(56818)
		Me.lblCARICHIPERMANENTI5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCARICHIPERMANENTI5_2.Size = New System.Drawing.Size(207, 23)
		Me.lblCARICHIPERMANENTI5_2.TabIndex = 73
		Me.lblCARICHIPERMANENTI5_2.Text = StringTable.StringTable.Lookup(56868)
		Me.lblCARICHIPERMANENTI5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCARICHIPERMANENTI5_1
		'
		Me.lblCARICHIPERMANENTI5_1.BackColor = System.Drawing.SystemColors.Control
		Me.lblCARICHIPERMANENTI5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCARICHIPERMANENTI5_1.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(56920), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCARICHIPERMANENTI5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCARICHIPERMANENTI5_1.Location = New System.Drawing.Point(17, 72)
		Me.lblCARICHIPERMANENTI5_1.Name = StringTable.StringTable.Lookup(56936)
		Me.lblCARICHIPERMANENTI5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCARICHIPERMANENTI5_1.Size = New System.Drawing.Size(207, 23)
		Me.lblCARICHIPERMANENTI5_1.TabIndex = 72
		Me.lblCARICHIPERMANENTI5_1.Text = StringTable.StringTable.Lookup(56986)
		Me.lblCARICHIPERMANENTI5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LoadGroup6
		'
		Me.LoadGroup6.BackColor = System.Drawing.SystemColors.Control
		Me.LoadGroup6.Controls.Add(Me.GetCdImper())
		Me.LoadGroup6.Controls.Add(Me.GetOptionF3())
		Me.LoadGroup6.Controls.Add(Me.GetOptionF2())
		Me.LoadGroup6.Controls.Add(Me.GetChoice25())
		Me.LoadGroup6.ForeColor = System.Drawing.Color.Blue
		Me.LoadGroup6.Location = New System.Drawing.Point(16, 16)
		Me.LoadGroup6.Name = StringTable.StringTable.Lookup(57066)
		Me.LoadGroup6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LoadGroup6.Size = New System.Drawing.Size(600, 154)
		Me.LoadGroup6.TabIndex = 78
		Me.LoadGroup6.TabStop = False
		Me.LoadGroup6.Text = StringTable.StringTable.Lookup(57112)
		'
		'CdImper
		'
		Me.GetCdImper().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetCdImper().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetCdImper().ConsentiZero = True
		Me.GetCdImper().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(57156), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetCdImper().Location = New System.Drawing.Point(288, 76)
		Me.GetCdImper().MantieniColore = False
		Me.GetCdImper().Multiline = True
		Me.GetCdImper().Name = StringTable.StringTable.Lookup(57172)
		Me.GetCdImper().NumeroCifreDecimali = 2
		Me.GetCdImper().SempreDecimali = False
		Me.GetCdImper().Size = New System.Drawing.Size(70, 23)
		Me.GetCdImper().TabIndex = 59
		Me.GetCdImper().Text = StringTable.StringTable.Lookup(57190)
		Me.GetCdImper().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetCdImper().Valore = 0.0R
		Me.GetCdImper().ValoreMassimo = 5000.0R
		Me.GetCdImper().ValoreMinimo = 0.0R
		'
		'OptionF3
		'
		Me.GetOptionF3().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionF3().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(57202), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionF3().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionF3().Location = New System.Drawing.Point(16, 76)
		Me.GetOptionF3().Name = StringTable.StringTable.Lookup(57218)
		Me.GetOptionF3().Size = New System.Drawing.Size(272, 23)
		Me.GetOptionF3().TabIndex = 55
		Me.GetOptionF3().Text = StringTable.StringTable.Lookup(57230)
		'
		'OptionF2
		'
		Me.GetOptionF2().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetOptionF2().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(57302), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetOptionF2().ForeColor = System.Drawing.Color.Blue
		Me.GetOptionF2().Location = New System.Drawing.Point(16, 53)
		Me.GetOptionF2().Name = StringTable.StringTable.Lookup(57318)
		Me.GetOptionF2().Size = New System.Drawing.Size(240, 23)
		Me.GetOptionF2().TabIndex = 54
		Me.GetOptionF2().Text = StringTable.StringTable.Lookup(57330)
		'
		'Choice25
		'
		Me.GetChoice25().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice25().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(57392), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice25().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice25().Location = New System.Drawing.Point(16, 30)
		Me.GetChoice25().Name = StringTable.StringTable.Lookup(57408)
		Me.GetChoice25().Size = New System.Drawing.Size(240, 23)
		Me.GetChoice25().TabIndex = 53
		Me.GetChoice25().Text = StringTable.StringTable.Lookup(57420)
		'
		'LoadGroup2
		'
		Me.LoadGroup2.BackColor = System.Drawing.SystemColors.Control
		Me.LoadGroup2.Controls.Add(Me.GetNumeric3())
		Me.LoadGroup2.Controls.Add(Me.GetChoice11())
		Me.LoadGroup2.Controls.Add(Me.GetChoice10())
		Me.LoadGroup2.Controls.Add(Me.GetChoice9())
		Me.LoadGroup2.Controls.Add(Me.GetChoice8())
		Me.LoadGroup2.Controls.Add(Me.GetChoice7())
		Me.LoadGroup2.Controls.Add(Me.GetChoice6())
		Me.LoadGroup2.Controls.Add(Me.GetChoice5())
		Me.LoadGroup2.Controls.Add(Me.GetChoice4())
		Me.LoadGroup2.Controls.Add(Me.GetChoice3())
		Me.LoadGroup2.ForeColor = System.Drawing.Color.Blue
		Me.LoadGroup2.Location = New System.Drawing.Point(16, 16)
		Me.LoadGroup2.Name = StringTable.StringTable.Lookup(57484)
		Me.LoadGroup2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LoadGroup2.Size = New System.Drawing.Size(600, 224)
		Me.LoadGroup2.TabIndex = 77
		Me.LoadGroup2.TabStop = False
		Me.LoadGroup2.Text = StringTable.StringTable.Lookup(57530)
		'
		'Numeric3
		'
		Me.GetNumeric3().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric3().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric3().ConsentiZero = True
		Me.GetNumeric3().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(57570), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric3().Location = New System.Drawing.Point(216, 180)
		Me.GetNumeric3().MantieniColore = False
		Me.GetNumeric3().Multiline = True
		Me.GetNumeric3().Name = StringTable.StringTable.Lookup(57586)
		Me.GetNumeric3().NumeroCifreDecimali = 2
		Me.GetNumeric3().SempreDecimali = False
		Me.GetNumeric3().Size = New System.Drawing.Size(80, 23)
		Me.GetNumeric3().TabIndex = 65
		Me.GetNumeric3().Text = StringTable.StringTable.Lookup(57604)
		Me.GetNumeric3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric3().Valore = 0.0R
		Me.GetNumeric3().ValoreMassimo = 5000.0R
		Me.GetNumeric3().ValoreMinimo = 0.0R
		'
		'Choice11
		'
		Me.GetChoice11().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice11().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(57616), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice11().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice11().Location = New System.Drawing.Point(8, 180)
		Me.GetChoice11().Name = StringTable.StringTable.Lookup(57632)
		Me.GetChoice11().Size = New System.Drawing.Size(208, 23)
		Me.GetChoice11().TabIndex = 64
		Me.GetChoice11().Text = StringTable.StringTable.Lookup(57644)
		'
		'Choice10
		'
		Me.GetChoice10().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice10().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(57704), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice10().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice10().Location = New System.Drawing.Point(8, 160)
		Me.GetChoice10().Name = StringTable.StringTable.Lookup(57720)
		Me.GetChoice10().Size = New System.Drawing.Size(360, 23)
		Me.GetChoice10().TabIndex = 63
		Me.GetChoice10().Text = StringTable.StringTable.Lookup(57732)
		'
		'Choice9
		'
		Me.GetChoice9().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice9().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(57804), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice9().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice9().Location = New System.Drawing.Point(8, 140)
		Me.GetChoice9().Name = StringTable.StringTable.Lookup(57820)
		Me.GetChoice9().Size = New System.Drawing.Size(360, 23)
		Me.GetChoice9().TabIndex = 62
		Me.GetChoice9().Text = StringTable.StringTable.Lookup(57832)
		'
		'Choice8
		'
		Me.GetChoice8().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice8().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(57930), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice8().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice8().Location = New System.Drawing.Point(8, 120)
		Me.GetChoice8().Name = StringTable.StringTable.Lookup(57946)
		Me.GetChoice8().Size = New System.Drawing.Size(360, 23)
		Me.GetChoice8().TabIndex = 61
		Me.GetChoice8().Text = StringTable.StringTable.Lookup(57958)
		'
		'Choice7
		'
		Me.GetChoice7().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice7().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(58060), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice7().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice7().Location = New System.Drawing.Point(8, 100)
		Me.GetChoice7().Name = StringTable.StringTable.Lookup(58076)
		Me.GetChoice7().Size = New System.Drawing.Size(360, 23)
		Me.GetChoice7().TabIndex = 60
		Me.GetChoice7().Text = StringTable.StringTable.Lookup(58088)
		'
		'Choice6
		'
		Me.GetChoice6().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice6().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(58182), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice6().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice6().Location = New System.Drawing.Point(8, 80)
		Me.GetChoice6().Name = StringTable.StringTable.Lookup(58198)
		Me.GetChoice6().Size = New System.Drawing.Size(360, 23)
		Me.GetChoice6().TabIndex = 59
		Me.GetChoice6().Text = StringTable.StringTable.Lookup(58210)
		'
		'Choice5
		'
		Me.GetChoice5().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice5().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(58306), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice5().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice5().Location = New System.Drawing.Point(8, 60)
		Me.GetChoice5().Name = StringTable.StringTable.Lookup(58322)
		Me.GetChoice5().Size = New System.Drawing.Size(360, 23)
		Me.GetChoice5().TabIndex = 58
		Me.GetChoice5().Text = StringTable.StringTable.Lookup(58334)
		'
		'Choice4
		'
		Me.GetChoice4().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice4().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(58394), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice4().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice4().Location = New System.Drawing.Point(8, 40)
		Me.GetChoice4().Name = StringTable.StringTable.Lookup(58410)
		Me.GetChoice4().Size = New System.Drawing.Size(360, 23)
		Me.GetChoice4().TabIndex = 57
		Me.GetChoice4().Text = StringTable.StringTable.Lookup(58422)
		'
		'Choice3
		'
		Me.GetChoice3().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice3().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(58518), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice3().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice3().Location = New System.Drawing.Point(8, 20)
		Me.GetChoice3().Name = StringTable.StringTable.Lookup(58534)
		Me.GetChoice3().Size = New System.Drawing.Size(360, 23)
		Me.GetChoice3().TabIndex = 56
		Me.GetChoice3().Text = StringTable.StringTable.Lookup(58546)
		'
		'LoadGroup3
		'
		Me.LoadGroup3.BackColor = System.Drawing.SystemColors.Control
		Me.LoadGroup3.Controls.Add(Me.GetNumeric5())
		Me.LoadGroup3.Controls.Add(Me.GetChoice16())
		Me.LoadGroup3.Controls.Add(Me.GetChoice15())
		Me.LoadGroup3.Controls.Add(Me.GetChoice14())
		Me.LoadGroup3.Controls.Add(Me.GetChoice13())
		Me.LoadGroup3.Controls.Add(Me.GetChoice12())
		Me.LoadGroup3.Controls.Add(Me.GetNumeric4())
		Me.LoadGroup3.Controls.Add(Me.lblMassetto0)
		Me.LoadGroup3.ForeColor = System.Drawing.Color.Blue
		Me.LoadGroup3.Location = New System.Drawing.Point(16, 16)
		Me.LoadGroup3.Name = StringTable.StringTable.Lookup(58614)
		Me.LoadGroup3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LoadGroup3.Size = New System.Drawing.Size(600, 192)
		Me.LoadGroup3.TabIndex = 76
		Me.LoadGroup3.TabStop = False
		Me.LoadGroup3.Text = StringTable.StringTable.Lookup(58660)
		'
		'Numeric5
		'
		Me.GetNumeric5().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric5().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric5().ConsentiZero = True
		Me.GetNumeric5().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(58698), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric5().Location = New System.Drawing.Point(240, 152)
		Me.GetNumeric5().MantieniColore = False
		Me.GetNumeric5().Multiline = True
		Me.GetNumeric5().Name = StringTable.StringTable.Lookup(58714)
		Me.GetNumeric5().NumeroCifreDecimali = 2
		Me.GetNumeric5().SempreDecimali = False
		Me.GetNumeric5().Size = New System.Drawing.Size(72, 23)
		Me.GetNumeric5().TabIndex = 41
		Me.GetNumeric5().Text = StringTable.StringTable.Lookup(58746)
		Me.GetNumeric5().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric5().Valore = 0.0R
		Me.GetNumeric5().ValoreMassimo = 5000.0R
		Me.GetNumeric5().ValoreMinimo = 0.0R
		'
		'Choice16
		'
		Me.GetChoice16().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice16().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(58758), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice16().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice16().Location = New System.Drawing.Point(16, 152)
		Me.GetChoice16().Name = StringTable.StringTable.Lookup(58774)
		Me.GetChoice16().Size = New System.Drawing.Size(224, 20)
		Me.GetChoice16().TabIndex = 40
		Me.GetChoice16().Text = StringTable.StringTable.Lookup(58786)
		'
		'Choice15
		'
		Me.GetChoice15().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice15().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(58848), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice15().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice15().Location = New System.Drawing.Point(16, 129)
		Me.GetChoice15().Name = StringTable.StringTable.Lookup(58864)
		Me.GetChoice15().Size = New System.Drawing.Size(288, 23)
		Me.GetChoice15().TabIndex = 39
		Me.GetChoice15().Text = StringTable.StringTable.Lookup(58876)
		'
		'Choice14
		'
		Me.GetChoice14().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice14().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(58956), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice14().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice14().Location = New System.Drawing.Point(16, 106)
		Me.GetChoice14().Name = StringTable.StringTable.Lookup(58972)
		Me.GetChoice14().Size = New System.Drawing.Size(288, 23)
		Me.GetChoice14().TabIndex = 38
		Me.GetChoice14().Text = StringTable.StringTable.Lookup(58984)
		'
		'Choice13
		'
		Me.GetChoice13().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice13().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59062), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice13().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice13().Location = New System.Drawing.Point(16, 83)
		Me.GetChoice13().Name = StringTable.StringTable.Lookup(59078)
		Me.GetChoice13().Size = New System.Drawing.Size(288, 23)
		Me.GetChoice13().TabIndex = 37
		Me.GetChoice13().Text = StringTable.StringTable.Lookup(59090)
		'
		'Choice12
		'
		Me.GetChoice12().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice12().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59168), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice12().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice12().Location = New System.Drawing.Point(16, 60)
		Me.GetChoice12().Name = StringTable.StringTable.Lookup(59184)
		Me.GetChoice12().Size = New System.Drawing.Size(288, 23)
		Me.GetChoice12().TabIndex = 36
		Me.GetChoice12().Text = StringTable.StringTable.Lookup(59196)
		'
		'Numeric4
		'
		Me.GetNumeric4().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric4().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric4().ConsentiZero = True
		Me.GetNumeric4().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59224), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric4().Location = New System.Drawing.Point(136, 24)
		Me.GetNumeric4().MantieniColore = False
		Me.GetNumeric4().Multiline = True
		Me.GetNumeric4().Name = StringTable.StringTable.Lookup(59240)
		Me.GetNumeric4().NumeroCifreDecimali = 2
		Me.GetNumeric4().SempreDecimali = False
		Me.GetNumeric4().Size = New System.Drawing.Size(88, 23)
		Me.GetNumeric4().TabIndex = 35
		Me.GetNumeric4().Text = StringTable.StringTable.Lookup(59266)
		Me.GetNumeric4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric4().Valore = 0.0R
		Me.GetNumeric4().ValoreMassimo = 1000.0R
		Me.GetNumeric4().ValoreMinimo = 0.0R
		'
		'lblMassetto0
		'
		Me.lblMassetto0.BackColor = System.Drawing.SystemColors.Control
		Me.lblMassetto0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMassetto0.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59278), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMassetto0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMassetto0.Location = New System.Drawing.Point(16, 24)
		Me.lblMassetto0.Name = StringTable.StringTable.Lookup(59294)
		Me.lblMassetto0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMassetto0.Size = New System.Drawing.Size(120, 23)
		Me.lblMassetto0.TabIndex = 25
		Me.lblMassetto0.Text = StringTable.StringTable.Lookup(59322)
		Me.lblMassetto0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LoadGroup4
		'
		Me.LoadGroup4.BackColor = System.Drawing.SystemColors.Control
		Me.LoadGroup4.Controls.Add(Me.GetNumeric8())
		Me.LoadGroup4.Controls.Add(Me.GetNumeric7())
		Me.LoadGroup4.Controls.Add(Me.GetChoice22())
		Me.LoadGroup4.Controls.Add(Me.GetChoice19())
		Me.LoadGroup4.Controls.Add(Me.GetChoice21())
		Me.LoadGroup4.Controls.Add(Me.GetChoice20())
		Me.LoadGroup4.Controls.Add(Me.GetChoice18())
		Me.LoadGroup4.Controls.Add(Me.GetNumeric6())
		Me.LoadGroup4.Controls.Add(Me.GetChoice17())
		Me.LoadGroup4.ForeColor = System.Drawing.Color.Blue
		Me.LoadGroup4.Location = New System.Drawing.Point(16, 16)
		Me.LoadGroup4.Name = StringTable.StringTable.Lookup(59362)
		Me.LoadGroup4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LoadGroup4.Size = New System.Drawing.Size(600, 220)
		Me.LoadGroup4.TabIndex = 75
		Me.LoadGroup4.TabStop = False
		Me.LoadGroup4.Text = StringTable.StringTable.Lookup(59408)
		'
		'Numeric8
		'
		Me.GetNumeric8().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric8().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric8().ConsentiZero = True
		Me.GetNumeric8().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59428), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric8().Location = New System.Drawing.Point(240, 139)
		Me.GetNumeric8().MantieniColore = False
		Me.GetNumeric8().Multiline = True
		Me.GetNumeric8().Name = StringTable.StringTable.Lookup(59444)
		Me.GetNumeric8().NumeroCifreDecimali = 2
		Me.GetNumeric8().SempreDecimali = False
		Me.GetNumeric8().Size = New System.Drawing.Size(80, 23)
		Me.GetNumeric8().TabIndex = 41
		Me.GetNumeric8().Text = StringTable.StringTable.Lookup(59470)
		Me.GetNumeric8().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric8().Valore = 0.0R
		Me.GetNumeric8().ValoreMassimo = 5000.0R
		Me.GetNumeric8().ValoreMinimo = 0.0R
		'
		'Numeric7
		'
		Me.GetNumeric7().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric7().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric7().ConsentiZero = True
		Me.GetNumeric7().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59482), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric7().Location = New System.Drawing.Point(304, 47)
		Me.GetNumeric7().MantieniColore = False
		Me.GetNumeric7().Multiline = True
		Me.GetNumeric7().Name = StringTable.StringTable.Lookup(59498)
		Me.GetNumeric7().NumeroCifreDecimali = 2
		Me.GetNumeric7().SempreDecimali = False
		Me.GetNumeric7().Size = New System.Drawing.Size(72, 23)
		Me.GetNumeric7().TabIndex = 40
		Me.GetNumeric7().Text = StringTable.StringTable.Lookup(59524)
		Me.GetNumeric7().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric7().Valore = 0.0R
		Me.GetNumeric7().ValoreMassimo = 100.0R
		Me.GetNumeric7().ValoreMinimo = 0.0R
		'
		'Choice22
		'
		Me.GetChoice22().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice22().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59536), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice22().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice22().Location = New System.Drawing.Point(16, 139)
		Me.GetChoice22().Name = StringTable.StringTable.Lookup(59552)
		Me.GetChoice22().Size = New System.Drawing.Size(224, 23)
		Me.GetChoice22().TabIndex = 39
		Me.GetChoice22().Text = StringTable.StringTable.Lookup(59564)
		'
		'Choice19
		'
		Me.GetChoice19().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice19().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59628), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice19().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice19().Location = New System.Drawing.Point(16, 70)
		Me.GetChoice19().Name = StringTable.StringTable.Lookup(59644)
		Me.GetChoice19().Size = New System.Drawing.Size(432, 23)
		Me.GetChoice19().TabIndex = 38
		Me.GetChoice19().Text = StringTable.StringTable.Lookup(59656)
		'
		'Choice21
		'
		Me.GetChoice21().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice21().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59784), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice21().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice21().Location = New System.Drawing.Point(16, 116)
		Me.GetChoice21().Name = StringTable.StringTable.Lookup(59800)
		Me.GetChoice21().Size = New System.Drawing.Size(432, 23)
		Me.GetChoice21().TabIndex = 37
		Me.GetChoice21().Text = StringTable.StringTable.Lookup(59812)
		'
		'Choice20
		'
		Me.GetChoice20().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice20().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(59944), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice20().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice20().Location = New System.Drawing.Point(16, 93)
		Me.GetChoice20().Name = StringTable.StringTable.Lookup(59960)
		Me.GetChoice20().Size = New System.Drawing.Size(432, 23)
		Me.GetChoice20().TabIndex = 36
		Me.GetChoice20().Text = StringTable.StringTable.Lookup(59972)
		'
		'Choice18
		'
		Me.GetChoice18().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice18().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60054), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice18().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice18().Location = New System.Drawing.Point(16, 47)
		Me.GetChoice18().Name = StringTable.StringTable.Lookup(60070)
		Me.GetChoice18().Size = New System.Drawing.Size(288, 23)
		Me.GetChoice18().TabIndex = 35
		Me.GetChoice18().Text = StringTable.StringTable.Lookup(60082)
		'
		'Numeric6
		'
		Me.GetNumeric6().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetNumeric6().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetNumeric6().ConsentiZero = True
		Me.GetNumeric6().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60170), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNumeric6().Location = New System.Drawing.Point(304, 24)
		Me.GetNumeric6().MantieniColore = False
		Me.GetNumeric6().Multiline = True
		Me.GetNumeric6().Name = StringTable.StringTable.Lookup(60186)
		Me.GetNumeric6().NumeroCifreDecimali = 2
		Me.GetNumeric6().SempreDecimali = False
		Me.GetNumeric6().Size = New System.Drawing.Size(72, 23)
		Me.GetNumeric6().TabIndex = 34
		Me.GetNumeric6().Text = StringTable.StringTable.Lookup(60212)
		Me.GetNumeric6().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetNumeric6().Valore = 0.0R
		Me.GetNumeric6().ValoreMassimo = 100.0R
		Me.GetNumeric6().ValoreMinimo = 0.0R
		'
		'Choice17
		'
		Me.GetChoice17().ColoreEvidenza = System.Drawing.Color.Maroon
		Me.GetChoice17().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60224), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetChoice17().ForeColor = System.Drawing.Color.Blue
		Me.GetChoice17().Location = New System.Drawing.Point(16, 24)
		Me.GetChoice17().Name = StringTable.StringTable.Lookup(60240)
		Me.GetChoice17().Size = New System.Drawing.Size(288, 23)
		Me.GetChoice17().TabIndex = 33
		Me.GetChoice17().Text = StringTable.StringTable.Lookup(60252)
		'
		'fraRIPARTITI
		'
		Me.fraRIPARTITI.BackColor = System.Drawing.SystemColors.Control
		Me.fraRIPARTITI.Controls.Add(Me.GetLoad8Box())
		Me.fraRIPARTITI.Controls.Add(Me.GetLoad7Box())
		Me.fraRIPARTITI.Controls.Add(Me.GetLoad6Box())
		Me.fraRIPARTITI.Controls.Add(Me.GetLoad5Box())
		Me.fraRIPARTITI.Controls.Add(Me.GetLoad4Box())
		Me.fraRIPARTITI.Controls.Add(Me.GetLoad3Box())
		Me.fraRIPARTITI.Controls.Add(Me.GetLoad2Box())
		Me.fraRIPARTITI.Controls.Add(Me.GetLoad1Box())
		Me.fraRIPARTITI.Controls.Add(Me.DistributionLabel8)
		Me.fraRIPARTITI.Controls.Add(Me.DistributionLabel5)
		Me.fraRIPARTITI.Controls.Add(Me.DistributionLabel6)
		Me.fraRIPARTITI.Controls.Add(Me.DistributionLabel1)
		Me.fraRIPARTITI.Controls.Add(Me.DistributionLabel4)
		Me.fraRIPARTITI.Controls.Add(Me.DistributionLabel3)
		Me.fraRIPARTITI.Controls.Add(Me.DistributionLabel7)
		Me.fraRIPARTITI.Controls.Add(Me.DistributionLabel2)
		Me.fraRIPARTITI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fraRIPARTITI.Location = New System.Drawing.Point(16, 8)
		Me.fraRIPARTITI.Name = StringTable.StringTable.Lookup(60334)
		Me.fraRIPARTITI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraRIPARTITI.Size = New System.Drawing.Size(648, 140)
		Me.fraRIPARTITI.TabIndex = 83
		Me.fraRIPARTITI.TabStop = False
		Me.fraRIPARTITI.Text = StringTable.StringTable.Lookup(60362)
		'
		'Load8Box
		'
		Me.GetLoad8Box().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetLoad8Box().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetLoad8Box().ConsentiZero = True
		Me.GetLoad8Box().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60424), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLoad8Box().Location = New System.Drawing.Point(560, 96)
		Me.GetLoad8Box().MantieniColore = False
		Me.GetLoad8Box().Multiline = True
		Me.GetLoad8Box().Name = StringTable.StringTable.Lookup(60440)
		Me.GetLoad8Box().NumeroCifreDecimali = 2
		Me.GetLoad8Box().SempreDecimali = False
		Me.GetLoad8Box().Size = New System.Drawing.Size(70, 23)
		Me.GetLoad8Box().TabIndex = 0
		Me.GetLoad8Box().Text = StringTable.StringTable.Lookup(60458)
		Me.GetLoad8Box().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetLoad8Box().Valore = 0.0R
		Me.GetLoad8Box().ValoreMassimo = 5000.0R
		Me.GetLoad8Box().ValoreMinimo = 0.0R
		'
		'Load7Box
		'
		Me.GetLoad7Box().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetLoad7Box().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetLoad7Box().ConsentiZero = True
		Me.GetLoad7Box().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60470), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLoad7Box().Location = New System.Drawing.Point(560, 72)
		Me.GetLoad7Box().MantieniColore = False
		Me.GetLoad7Box().Multiline = True
		Me.GetLoad7Box().Name = StringTable.StringTable.Lookup(60486)
		Me.GetLoad7Box().NumeroCifreDecimali = 2
		Me.GetLoad7Box().SempreDecimali = False
		Me.GetLoad7Box().Size = New System.Drawing.Size(70, 23)
		Me.GetLoad7Box().TabIndex = 64
		Me.GetLoad7Box().Text = StringTable.StringTable.Lookup(60504)
		Me.GetLoad7Box().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetLoad7Box().Valore = 0.0R
		Me.GetLoad7Box().ValoreMassimo = 5000.0R
		Me.GetLoad7Box().ValoreMinimo = 0.0R
		'
		'Load6Box
		'
		Me.GetLoad6Box().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetLoad6Box().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetLoad6Box().ConsentiZero = True
		Me.GetLoad6Box().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60516), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLoad6Box().Location = New System.Drawing.Point(560, 48)
		Me.GetLoad6Box().MantieniColore = False
		Me.GetLoad6Box().Multiline = True
		Me.GetLoad6Box().Name = StringTable.StringTable.Lookup(60532)
		Me.GetLoad6Box().NumeroCifreDecimali = 2
		Me.GetLoad6Box().SempreDecimali = False
		Me.GetLoad6Box().Size = New System.Drawing.Size(70, 23)
		Me.GetLoad6Box().TabIndex = 63
		Me.GetLoad6Box().Text = StringTable.StringTable.Lookup(60550)
		Me.GetLoad6Box().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetLoad6Box().Valore = 0.0R
		Me.GetLoad6Box().ValoreMassimo = 5000.0R
		Me.GetLoad6Box().ValoreMinimo = 0.0R
		'
		'Load5Box
		'
		Me.GetLoad5Box().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetLoad5Box().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetLoad5Box().ConsentiZero = True
		Me.GetLoad5Box().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60562), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLoad5Box().Location = New System.Drawing.Point(560, 24)
		Me.GetLoad5Box().MantieniColore = False
		Me.GetLoad5Box().Multiline = True
		Me.GetLoad5Box().Name = StringTable.StringTable.Lookup(60578)
		Me.GetLoad5Box().NumeroCifreDecimali = 2
		Me.GetLoad5Box().SempreDecimali = False
		Me.GetLoad5Box().Size = New System.Drawing.Size(70, 23)
		Me.GetLoad5Box().TabIndex = 62
		Me.GetLoad5Box().Text = StringTable.StringTable.Lookup(60596)
		Me.GetLoad5Box().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetLoad5Box().Valore = 0.0R
		Me.GetLoad5Box().ValoreMassimo = 5000.0R
		Me.GetLoad5Box().ValoreMinimo = 0.0R
		'
		'Load4Box
		'
		Me.GetLoad4Box().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetLoad4Box().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetLoad4Box().ConsentiZero = True
		Me.GetLoad4Box().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60608), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLoad4Box().Location = New System.Drawing.Point(248, 96)
		Me.GetLoad4Box().MantieniColore = False
		Me.GetLoad4Box().Multiline = True
		Me.GetLoad4Box().Name = StringTable.StringTable.Lookup(60624)
		Me.GetLoad4Box().NumeroCifreDecimali = 2
		Me.GetLoad4Box().SempreDecimali = False
		Me.GetLoad4Box().Size = New System.Drawing.Size(70, 23)
		Me.GetLoad4Box().TabIndex = 61
		Me.GetLoad4Box().Text = StringTable.StringTable.Lookup(60642)
		Me.GetLoad4Box().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetLoad4Box().Valore = 0.0R
		Me.GetLoad4Box().ValoreMassimo = 5000.0R
		Me.GetLoad4Box().ValoreMinimo = 0.0R
		'
		'Load3Box
		'
		Me.GetLoad3Box().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetLoad3Box().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetLoad3Box().ConsentiZero = True
		Me.GetLoad3Box().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60654), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLoad3Box().Location = New System.Drawing.Point(248, 72)
		Me.GetLoad3Box().MantieniColore = False
		Me.GetLoad3Box().Multiline = True
		Me.GetLoad3Box().Name = StringTable.StringTable.Lookup(60670)
		Me.GetLoad3Box().NumeroCifreDecimali = 2
		Me.GetLoad3Box().SempreDecimali = False
		Me.GetLoad3Box().Size = New System.Drawing.Size(70, 23)
		Me.GetLoad3Box().TabIndex = 60
		Me.GetLoad3Box().Text = StringTable.StringTable.Lookup(60688)
		Me.GetLoad3Box().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetLoad3Box().Valore = 0.0R
		Me.GetLoad3Box().ValoreMassimo = 5000.0R
		Me.GetLoad3Box().ValoreMinimo = 0.0R
		'
		'Load2Box
		'
		Me.GetLoad2Box().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetLoad2Box().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetLoad2Box().ConsentiZero = True
		Me.GetLoad2Box().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60700), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLoad2Box().Location = New System.Drawing.Point(248, 48)
		Me.GetLoad2Box().MantieniColore = False
		Me.GetLoad2Box().Multiline = True
		Me.GetLoad2Box().Name = StringTable.StringTable.Lookup(60716)
		Me.GetLoad2Box().NumeroCifreDecimali = 2
		Me.GetLoad2Box().SempreDecimali = False
		Me.GetLoad2Box().Size = New System.Drawing.Size(70, 23)
		Me.GetLoad2Box().TabIndex = 59
		Me.GetLoad2Box().Text = StringTable.StringTable.Lookup(60734)
		Me.GetLoad2Box().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetLoad2Box().Valore = 0.0R
		Me.GetLoad2Box().ValoreMassimo = 5000.0R
		Me.GetLoad2Box().ValoreMinimo = 0.0R
		'
		'Load1Box
		'
		Me.GetLoad1Box().BackColor = System.Drawing.Color.LightSkyBlue
		Me.GetLoad1Box().ColoreFocus = System.Drawing.Color.Ivory
		Me.GetLoad1Box().ConsentiZero = True
		Me.GetLoad1Box().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60746), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetLoad1Box().Location = New System.Drawing.Point(248, 24)
		Me.GetLoad1Box().MantieniColore = False
		Me.GetLoad1Box().Multiline = True
		Me.GetLoad1Box().Name = StringTable.StringTable.Lookup(60762)
		Me.GetLoad1Box().NumeroCifreDecimali = 2
		Me.GetLoad1Box().SempreDecimali = False
		Me.GetLoad1Box().Size = New System.Drawing.Size(70, 23)
		Me.GetLoad1Box().TabIndex = 58
		Me.GetLoad1Box().Text = StringTable.StringTable.Lookup(60780)
		Me.GetLoad1Box().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.GetLoad1Box().Valore = 0.0R
		Me.GetLoad1Box().ValoreMassimo = 5000.0R
		Me.GetLoad1Box().ValoreMinimo = 0.0R
		'
		'DistributionLabel8
		'
		Me.DistributionLabel8.BackColor = System.Drawing.SystemColors.Control
		Me.DistributionLabel8.Cursor = System.Windows.Forms.Cursors.Default
		Me.DistributionLabel8.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60792), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionLabel8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DistributionLabel8.Location = New System.Drawing.Point(344, 96)
		Me.DistributionLabel8.Name = StringTable.StringTable.Lookup(60808)
		Me.DistributionLabel8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DistributionLabel8.Size = New System.Drawing.Size(200, 23)
		Me.DistributionLabel8.TabIndex = 57
		Me.DistributionLabel8.Text = StringTable.StringTable.Lookup(60820)
		Me.DistributionLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DistributionLabel5
		'
		Me.DistributionLabel5.BackColor = System.Drawing.SystemColors.Control
		Me.DistributionLabel5.Cursor = System.Windows.Forms.Cursors.Default
		Me.DistributionLabel5.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60886), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionLabel5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DistributionLabel5.Location = New System.Drawing.Point(344, 24)
		Me.DistributionLabel5.Name = StringTable.StringTable.Lookup(60902)
		Me.DistributionLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DistributionLabel5.Size = New System.Drawing.Size(200, 23)
		Me.DistributionLabel5.TabIndex = 56
		Me.DistributionLabel5.Text = StringTable.StringTable.Lookup(60914)
		Me.DistributionLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DistributionLabel6
		'
		Me.DistributionLabel6.BackColor = System.Drawing.SystemColors.Control
		Me.DistributionLabel6.Cursor = System.Windows.Forms.Cursors.Default
		Me.DistributionLabel6.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(60982), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionLabel6.ForeColor = System.Drawing.Color.Black
		Me.DistributionLabel6.Location = New System.Drawing.Point(344, 48)
		Me.DistributionLabel6.Name = StringTable.StringTable.Lookup(60998)
		Me.DistributionLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DistributionLabel6.Size = New System.Drawing.Size(200, 23)
		Me.DistributionLabel6.TabIndex = 47
		Me.DistributionLabel6.Text = StringTable.StringTable.Lookup(61010)
		Me.DistributionLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DistributionLabel1
		'
		Me.DistributionLabel1.BackColor = System.Drawing.SystemColors.Control
		Me.DistributionLabel1.Cursor = System.Windows.Forms.Cursors.Default
		Me.DistributionLabel1.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(61060), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionLabel1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DistributionLabel1.Location = New System.Drawing.Point(14, 24)
		Me.DistributionLabel1.Name = StringTable.StringTable.Lookup(61076)
		Me.DistributionLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DistributionLabel1.Size = New System.Drawing.Size(186, 23)
		Me.DistributionLabel1.TabIndex = 6
		Me.DistributionLabel1.Text = StringTable.StringTable.Lookup(61088)
		Me.DistributionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DistributionLabel4
		'
		Me.DistributionLabel4.BackColor = System.Drawing.SystemColors.Control
		Me.DistributionLabel4.Cursor = System.Windows.Forms.Cursors.Default
		Me.DistributionLabel4.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(61126), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionLabel4.ForeColor = System.Drawing.Color.Black
		Me.DistributionLabel4.Location = New System.Drawing.Point(14, 93)
		Me.DistributionLabel4.Name = StringTable.StringTable.Lookup(61142)
		Me.DistributionLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DistributionLabel4.Size = New System.Drawing.Size(186, 23)
		Me.DistributionLabel4.TabIndex = 5
		Me.DistributionLabel4.Text = StringTable.StringTable.Lookup(61154)
		Me.DistributionLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DistributionLabel3
		'
		Me.DistributionLabel3.BackColor = System.Drawing.SystemColors.Control
		Me.DistributionLabel3.Cursor = System.Windows.Forms.Cursors.Default
		Me.DistributionLabel3.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(61180), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionLabel3.ForeColor = System.Drawing.Color.Black
		Me.DistributionLabel3.Location = New System.Drawing.Point(14, 70)
		Me.DistributionLabel3.Name = StringTable.StringTable.Lookup(61196)
		Me.DistributionLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DistributionLabel3.Size = New System.Drawing.Size(226, 23)
		Me.DistributionLabel3.TabIndex = 4
		Me.DistributionLabel3.Text = StringTable.StringTable.Lookup(61208)
		Me.DistributionLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DistributionLabel7
		'
		Me.DistributionLabel7.BackColor = System.Drawing.SystemColors.Control
		Me.DistributionLabel7.Cursor = System.Windows.Forms.Cursors.Default
		Me.DistributionLabel7.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(61282), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionLabel7.ForeColor = System.Drawing.Color.Black
		Me.DistributionLabel7.Location = New System.Drawing.Point(344, 72)
		Me.DistributionLabel7.Name = StringTable.StringTable.Lookup(61298)
		Me.DistributionLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DistributionLabel7.Size = New System.Drawing.Size(200, 23)
		Me.DistributionLabel7.TabIndex = 3
		Me.DistributionLabel7.Text = StringTable.StringTable.Lookup(61310)
		Me.DistributionLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DistributionLabel2
		'
		Me.DistributionLabel2.BackColor = System.Drawing.SystemColors.Control
		Me.DistributionLabel2.Cursor = System.Windows.Forms.Cursors.Default
		Me.DistributionLabel2.Font = New System.Drawing.Font(StringTable.StringTable.Lookup(61348), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DistributionLabel2.ForeColor = System.Drawing.Color.Black
		Me.DistributionLabel2.Location = New System.Drawing.Point(14, 47)
		Me.DistributionLabel2.Name = StringTable.StringTable.Lookup(61364)
		Me.DistributionLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DistributionLabel2.Size = New System.Drawing.Size(186, 23)
		Me.DistributionLabel2.TabIndex = 2
		Me.DistributionLabel2.Text = StringTable.StringTable.Lookup(61376)
		Me.DistributionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'MainTabControl
		'
		Me.GetMainTabControl().Controls.Add(Me.GetTabA())
		Me.GetMainTabControl().Controls.Add(Me.GetTabB())
		Me.GetMainTabControl().Controls.Add(Me.GetFirstTab())
		Me.GetMainTabControl().Controls.Add(Me.GetSecondTab())
		Me.GetMainTabControl().Controls.Add(Me.GetThirdTab())
		Me.GetMainTabControl().Controls.Add(Me.GetFourthTab())
		Me.GetMainTabControl().Controls.Add(Me.GetFifthTab())
		Me.GetMainTabControl().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(61422), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetMainTabControl().Location = New System.Drawing.Point(24, 150)
		Me.GetMainTabControl().Name = StringTable.StringTable.Lookup(61438)
		Me.GetMainTabControl().SelectedIndex = 0
		Me.GetMainTabControl().Size = New System.Drawing.Size(640, 271)
		Me.GetMainTabControl().TabIndex = 84
		'
		'TabA
		'
		Me.GetTabA().Controls.Add(Me.frameA)
		Me.GetTabA().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(61480), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetTabA().Location = New System.Drawing.Point(4, 23)
		Me.GetTabA().Name = StringTable.StringTable.Lookup(61496)
		Me.GetTabA().Size = New System.Drawing.Size(632, 244)
		Me.GetTabA().TabIndex = 0
		Me.GetTabA().Text = StringTable.StringTable.Lookup(61502)
		'
		'TabB
		'
		Me.GetTabB().Controls.Add(Me.LoadGroup2)
		Me.GetTabB().Location = New System.Drawing.Point(4, 23)
		Me.GetTabB().Name = StringTable.StringTable.Lookup(61510)
		Me.GetTabB().Size = New System.Drawing.Size(632, 244)
		Me.GetTabB().TabIndex = 1
		Me.GetTabB().Text = StringTable.StringTable.Lookup(61516)
		'
		'FirstTab
		'
		Me.GetFirstTab().Controls.Add(Me.LoadGroup3)
		Me.GetFirstTab().Location = New System.Drawing.Point(4, 23)
		Me.GetFirstTab().Name = StringTable.StringTable.Lookup(61524)
		Me.GetFirstTab().Size = New System.Drawing.Size(632, 244)
		Me.GetFirstTab().TabIndex = 2
		Me.GetFirstTab().Text = StringTable.StringTable.Lookup(61530)
		'
		'SecondTab
		'
		Me.GetSecondTab().Controls.Add(Me.LoadGroup4)
		Me.GetSecondTab().Location = New System.Drawing.Point(4, 23)
		Me.GetSecondTab().Name = StringTable.StringTable.Lookup(61538)
		Me.GetSecondTab().Size = New System.Drawing.Size(632, 244)
		Me.GetSecondTab().TabIndex = 3
		Me.GetSecondTab().Text = StringTable.StringTable.Lookup(61544)
		'
		'ThirdTab
		'
		Me.GetThirdTab().Controls.Add(Me.LoadGroup5)
		Me.GetThirdTab().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(61552), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetThirdTab().Location = New System.Drawing.Point(4, 23)
		Me.GetThirdTab().Name = StringTable.StringTable.Lookup(61568)
		Me.GetThirdTab().Size = New System.Drawing.Size(632, 244)
		Me.GetThirdTab().TabIndex = 4
		Me.GetThirdTab().Text = StringTable.StringTable.Lookup(61574)
		'
		'FourthTab
		'
		Me.GetFourthTab().Controls.Add(Me.LoadGroup6)
		Me.GetFourthTab().Location = New System.Drawing.Point(4, 23)
		Me.GetFourthTab().Name = StringTable.StringTable.Lookup(61582)
		Me.GetFourthTab().Size = New System.Drawing.Size(632, 244)
		Me.GetFourthTab().TabIndex = 5
		Me.GetFourthTab().Text = StringTable.StringTable.Lookup(61588)
		'
		'FifthTab
		'
		Me.GetFifthTab().Controls.Add(Me.LoadGroup7)
		Me.GetFifthTab().Location = New System.Drawing.Point(4, 23)
		Me.GetFifthTab().Name = StringTable.StringTable.Lookup(61596)
		Me.GetFifthTab().Size = New System.Drawing.Size(632, 244)
		Me.GetFifthTab().TabIndex = 6
		Me.GetFifthTab().Text = StringTable.StringTable.Lookup(61602)
		'
		'NoteLabel
		'
		Me.GetNoteLabel().BackColor = System.Drawing.Color.Moccasin
		Me.GetNoteLabel().Dock = System.Windows.Forms.DockStyle.Bottom
		Me.GetNoteLabel().Font = New System.Drawing.Font(StringTable.StringTable.Lookup(61610), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GetNoteLabel().Location = New System.Drawing.Point(0, 424)
		Me.GetNoteLabel().Name = StringTable.StringTable.Lookup(61626)
		Me.GetNoteLabel().Size = New System.Drawing.Size(834, 24)
		Me.GetNoteLabel().TabIndex = 85
		Me.GetNoteLabel().Text = StringTable.StringTable.Lookup(61638)
		Me.GetNoteLabel().TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'cmdOK
		'
		Me.cmdOK.Image = CType(resources.GetObject(StringTable.StringTable.Lookup(61782)), System.Drawing.Image)
		Me.cmdOK.Location = New System.Drawing.Point(677, 189)
		Me.cmdOK.Name = StringTable.StringTable.Lookup(61808)
		Me.cmdOK.Size = New System.Drawing.Size(145, 32)
		Me.cmdOK.TabIndex = 86
		'
		'CarichiPermanenti_TA
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.Gainsboro
		Me.ClientSize = New System.Drawing.Size(834, 448)
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.GetNoteLabel())
		Me.Controls.Add(Me.GetMainTabControl())
		Me.Controls.Add(Me.fraRIPARTITI)
		Me.Name = StringTable.StringTable.Lookup(61822)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = StringTable.StringTable.Lookup(61866)
		Me.LoadGroup7.ResumeLayout(False)
		Me.LoadGroup7.PerformLayout()
		Me.LoadGroup5.ResumeLayout(False)
		Me.LoadGroup5.PerformLayout()
		Me.frameA.ResumeLayout(False)
		Me.frameA.PerformLayout()
		Me.LoadGroup6.ResumeLayout(False)
		Me.LoadGroup6.PerformLayout()
		Me.LoadGroup2.ResumeLayout(False)
		Me.LoadGroup2.PerformLayout()
		Me.LoadGroup3.ResumeLayout(False)
		Me.LoadGroup3.PerformLayout()
		Me.LoadGroup4.ResumeLayout(False)
		Me.LoadGroup4.PerformLayout()
		Me.fraRIPARTITI.ResumeLayout(False)
		Me.fraRIPARTITI.PerformLayout()
		Me.GetMainTabControl().ResumeLayout(False)
		Me.GetTabA().ResumeLayout(False)
		Me.GetTabB().ResumeLayout(False)
		Me.GetFirstTab().ResumeLayout(False)
		Me.GetSecondTab().ResumeLayout(False)
		Me.GetThirdTab().ResumeLayout(False)
		Me.GetFourthTab().ResumeLayout(False)
		Me.GetFifthTab().ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub


End Class
