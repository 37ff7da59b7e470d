Partial Class Sbalzo_Putrelle
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sbalzo_Putrelle))
        Me.fraPOSIZIONE = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SetSeismicButton(New System.Windows.Forms.Button())
        Me.SetSeismicZoneNoOption(New Opzione.opzione())
        Me.SetSeismicZoneYesOption(New Opzione.opzione())
        Me.fraGEOMETRIA = New System.Windows.Forms.GroupBox()
        Me.StatusLabel1 = New System.Windows.Forms.Label()
        Me.StatusLabel4 = New System.Windows.Forms.Label()
        Me.SetThicknessInput(New BoxNumerico.BoxNumerico())
        Me.SetLengthBox(New BoxNumerico.BoxNumerico())
        Me.FrameOneLabelTwo = New System.Windows.Forms.Label()
        Me.FrameOneLabelOne = New System.Windows.Forms.Label()
        Me.fraMATERIALI = New System.Windows.Forms.GroupBox()
        Me.cboTavellone = New System.Windows.Forms.ComboBox()
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox()
        Me.cboPutrella = New System.Windows.Forms.ComboBox()
        Me.FrameTwoLabelThree = New System.Windows.Forms.Label()
        Me.FrameTwoLabelTwo = New System.Windows.Forms.Label()
        Me.FrameTwoLabelOne = New System.Windows.Forms.Label()
        Me.fraRISULTATI = New System.Windows.Forms.GroupBox()
        Me.SetResultBox2(New BoxNumerico.BoxNumerico())
        Me.SetResultBox1(New BoxNumerico.BoxNumerico())
        Me.ReactionLabel1 = New System.Windows.Forms.Label()
        Me.ReactionLabel2 = New System.Windows.Forms.Label()
        Me.cmdEsci = New System.Windows.Forms.Button()
        Me.cmdSTAMPA = New System.Windows.Forms.Button()
        Me.cmdCalcola = New System.Windows.Forms.Button()
        Me.fraCARICHIDIRETTI = New System.Windows.Forms.GroupBox()
        Me.SetThirdNumericBox(New BoxNumerico.BoxNumerico())
        Me.PanelLabel1 = New System.Windows.Forms.Label()
        Me.PanelLabel2 = New System.Windows.Forms.Label()
        Me.SetFourthNumericBox(New BoxNumerico.BoxNumerico())
        Me.fraCARICHIRIPARTITI = New System.Windows.Forms.GroupBox()
        Me.SetFillLoadsButton(New System.Windows.Forms.Button())
        Me.SetPermanentLoadsButton(New System.Windows.Forms.Button())
        Me.SetAccidentalLoadsButton(New System.Windows.Forms.Button())
        Me.SetLoadBox6(New BoxNumerico.BoxNumerico())
        Me.SetLoadBox5(New BoxNumerico.BoxNumerico())
        Me.SetLoadBox4(New BoxNumerico.BoxNumerico())
        Me.SetReferenceNumericBox(New BoxNumerico.BoxNumerico())
        Me.SetLoadBox2(New BoxNumerico.BoxNumerico())
        Me.SetLoadBox1(New BoxNumerico.BoxNumerico())
        Me.ResultLabel6 = New System.Windows.Forms.Label()
        Me.ResultLabel5 = New System.Windows.Forms.Label()
        Me.ResultLabel4 = New System.Windows.Forms.Label()
        Me.ResultLabel3 = New System.Windows.Forms.Label()
        Me.ResultLabel2 = New System.Windows.Forms.Label()
        Me.ResultLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SetOptionsGroup(New System.Windows.Forms.GroupBox())
        Me.SetEndLoadsButton(New System.Windows.Forms.Button())
        Me.SetEndCoupleBox(New BoxNumerico.BoxNumerico())
        Me.SetEndLoadBox(New BoxNumerico.BoxNumerico())
        Me.EccentricLabel2 = New System.Windows.Forms.Label()
        Me.EccentricLabel1 = New System.Windows.Forms.Label()
        Me.SetSummaryGroup(New System.Windows.Forms.GroupBox())
        Me.lblDATIBALCONE7 = New System.Windows.Forms.Label()
        Me.lblDATIBALCONE8 = New System.Windows.Forms.Label()
        Me.SetSteelLimitBox2(New BoxNumerico.BoxNumerico())
        Me.SetSteelLimitBox1(New BoxNumerico.BoxNumerico())
        Me.SetResultBox4(New BoxNumerico.BoxNumerico())
        Me.SetResultBox3(New BoxNumerico.BoxNumerico())
        Me.Attenzione2 = New System.Windows.Forms.Label()
        Me.Attenzione1 = New System.Windows.Forms.Label()
        Me.lblVALORIAMMESSI = New System.Windows.Forms.Label()
        Me.Lavagna = New System.Windows.Forms.PictureBox()
        Me.SetNoteLabel(New System.Windows.Forms.Label())
        Me.fraPOSIZIONE.SuspendLayout()
        Me.fraGEOMETRIA.SuspendLayout()
        Me.fraMATERIALI.SuspendLayout()
        Me.fraRISULTATI.SuspendLayout()
        Me.fraCARICHIDIRETTI.SuspendLayout()
        Me.fraCARICHIRIPARTITI.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GetOptionsGroup().SuspendLayout()
        Me.GetSummaryGroup().SuspendLayout()
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'fraPOSIZIONE
        Me.fraPOSIZIONE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraPOSIZIONE.Controls.Add(Me.Label2)
        Me.fraPOSIZIONE.Controls.Add(Me.GetSeismicButton())
        Me.fraPOSIZIONE.Controls.Add(Me.GetSeismicZoneNoOption())
        Me.fraPOSIZIONE.Controls.Add(Me.GetSeismicZoneYesOption())
        Me.fraPOSIZIONE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPOSIZIONE.ForeColor = System.Drawing.Color.Blue
        Me.fraPOSIZIONE.Location = New System.Drawing.Point(8, 185)
        Me.fraPOSIZIONE.Name = "fraPOSIZIONE"
        Me.fraPOSIZIONE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPOSIZIONE.Size = New System.Drawing.Size(264, 48)
        Me.fraPOSIZIONE.TabIndex = 1
        Me.fraPOSIZIONE.TabStop = False
        Me.fraPOSIZIONE.Text = "Posizione dell'Elemento "
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.Moccasin
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(136, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 32)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Per ""N"" né ""T"" inserire i valori in [cm], per ""S"" va bene anche [kN] e [°C]."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ExitButton
        Me.GetSeismicButton().BackColor = System.Drawing.Color.Chartreuse
        Me.GetSeismicButton().Font = New System.Drawing.Font("Script", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSeismicButton().ForeColor = System.Drawing.Color.ForestGreen
        Me.GetSeismicButton().Image = CType(resources.GetObject("kD63HunX0wl.Image"), System.Drawing.Image)
        Me.GetSeismicButton().Location = New System.Drawing.Point(48, 16)
        Me.GetSeismicButton().Name = "ExitButton"
        Me.GetSeismicButton().Size = New System.Drawing.Size(24, 23)
        Me.GetSeismicButton().TabIndex = 76
        Me.GetSeismicButton().UseVisualStyleBackColor = False
        'SelectedOption
        Me.GetSeismicZoneNoOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetSeismicZoneNoOption().Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSeismicZoneNoOption().ForeColor = System.Drawing.Color.Blue
        Me.GetSeismicZoneNoOption().Location = New System.Drawing.Point(88, 16)
        Me.GetSeismicZoneNoOption().Name = "SelectedOption"
        Me.GetSeismicZoneNoOption().Size = New System.Drawing.Size(42, 24)
        Me.GetSeismicZoneNoOption().TabIndex = 4
        Me.GetSeismicZoneNoOption().Text = "(S)"
        'OptionRadioButton
        Me.GetSeismicZoneYesOption().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetSeismicZoneYesOption().Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSeismicZoneYesOption().ForeColor = System.Drawing.Color.Blue
        Me.GetSeismicZoneYesOption().Location = New System.Drawing.Point(8, 16)
        Me.GetSeismicZoneYesOption().Name = "OptionRadioButton"
        Me.GetSeismicZoneYesOption().Size = New System.Drawing.Size(40, 24)
        Me.GetSeismicZoneYesOption().TabIndex = 3
        Me.GetSeismicZoneYesOption().Text = "(N)"
        'fraGEOMETRIA
        Me.fraGEOMETRIA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraGEOMETRIA.Controls.Add(Me.StatusLabel1)
        Me.fraGEOMETRIA.Controls.Add(Me.StatusLabel4)
        Me.fraGEOMETRIA.Controls.Add(Me.GetSlabThicknessBox())
        Me.fraGEOMETRIA.Controls.Add(Me.GetLengthBox())
        Me.fraGEOMETRIA.Controls.Add(Me.FrameOneLabelTwo)
        Me.fraGEOMETRIA.Controls.Add(Me.FrameOneLabelOne)
        Me.fraGEOMETRIA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGEOMETRIA.ForeColor = System.Drawing.Color.Blue
        Me.fraGEOMETRIA.Location = New System.Drawing.Point(8, 4)
        Me.fraGEOMETRIA.Name = "fraGEOMETRIA"
        Me.fraGEOMETRIA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGEOMETRIA.Size = New System.Drawing.Size(264, 74)
        Me.fraGEOMETRIA.TabIndex = 0
        Me.fraGEOMETRIA.TabStop = False
        Me.fraGEOMETRIA.Text = "Elemento Strutturale "
        'StatusLabel1
        Me.StatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel1.Location = New System.Drawing.Point(160, 38)
        Me.StatusLabel1.Name = "ssG_1"
        Me.StatusLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel1.Size = New System.Drawing.Size(24, 22)
        Me.StatusLabel1.TabIndex = 45
        Me.StatusLabel1.Text = "[m]"
        Me.StatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'StatusLabel4
        Me.StatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel4.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel4.Location = New System.Drawing.Point(160, 16)
        Me.StatusLabel4.Name = "ssG_4"
        Me.StatusLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel4.Size = New System.Drawing.Size(24, 22)
        Me.StatusLabel4.TabIndex = 44
        Me.StatusLabel4.Text = "[m]"
        Me.StatusLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DefaultNumericBox
        Me.GetSlabThicknessBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetSlabThicknessBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetSlabThicknessBox().ConsentiZero = True
        Me.GetSlabThicknessBox().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSlabThicknessBox().Location = New System.Drawing.Point(184, 38)
        Me.GetSlabThicknessBox().MantieniColore = False
        Me.GetSlabThicknessBox().Multiline = True
        Me.GetSlabThicknessBox().Name = "DefaultNumericBox"
        Me.GetSlabThicknessBox().NumeroCifreDecimali = 1
        Me.GetSlabThicknessBox().SempreDecimali = False
        Me.GetSlabThicknessBox().Size = New System.Drawing.Size(64, 22)
        Me.GetSlabThicknessBox().TabIndex = 1
        Me.GetSlabThicknessBox().Text = "0,1"
        Me.GetSlabThicknessBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetSlabThicknessBox().Valore = 0R
        Me.GetSlabThicknessBox().ValoreMassimo = 100.0R
        Me.GetSlabThicknessBox().ValoreMinimo = 0R
        'LengthBox
        Me.GetLengthBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetLengthBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetLengthBox().ConsentiZero = True
        Me.GetLengthBox().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLengthBox().Location = New System.Drawing.Point(184, 16)
        Me.GetLengthBox().MantieniColore = False
        Me.GetLengthBox().Multiline = True
        Me.GetLengthBox().Name = "LengthBox"
        Me.GetLengthBox().NumeroCifreDecimali = 1
        Me.GetLengthBox().SempreDecimali = False
        Me.GetLengthBox().Size = New System.Drawing.Size(64, 22)
        Me.GetLengthBox().TabIndex = 0
        Me.GetLengthBox().Text = "0,1"
        Me.GetLengthBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetLengthBox().Valore = 0R
        Me.GetLengthBox().ValoreMassimo = 1000.0R
        Me.GetLengthBox().ValoreMinimo = 0R
        'FrameOneLabelTwo
        Me.FrameOneLabelTwo.BackColor = System.Drawing.Color.Transparent
        Me.FrameOneLabelTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameOneLabelTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameOneLabelTwo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameOneLabelTwo.Location = New System.Drawing.Point(24, 38)
        Me.FrameOneLabelTwo.Name = "lblFR_01_2"
        Me.FrameOneLabelTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameOneLabelTwo.Size = New System.Drawing.Size(130, 22)
        Me.FrameOneLabelTwo.TabIndex = 6
        Me.FrameOneLabelTwo.Text = "Spessore Tabella ""TS""="
        Me.FrameOneLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'FrameOneLabelOne
        Me.FrameOneLabelOne.BackColor = System.Drawing.Color.Transparent
        Me.FrameOneLabelOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameOneLabelOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameOneLabelOne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameOneLabelOne.Location = New System.Drawing.Point(24, 16)
        Me.FrameOneLabelOne.Name = "lblFR_01_1"
        Me.FrameOneLabelOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameOneLabelOne.Size = New System.Drawing.Size(130, 22)
        Me.FrameOneLabelOne.TabIndex = 4
        Me.FrameOneLabelOne.Text = "Spessore Muratura ""S""="
        Me.FrameOneLabelOne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'fraMATERIALI
        Me.fraMATERIALI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraMATERIALI.Controls.Add(Me.cboTavellone)
        Me.fraMATERIALI.Controls.Add(Me.cboTipoDiFerro)
        Me.fraMATERIALI.Controls.Add(Me.cboPutrella)
        Me.fraMATERIALI.Controls.Add(Me.FrameTwoLabelThree)
        Me.fraMATERIALI.Controls.Add(Me.FrameTwoLabelTwo)
        Me.fraMATERIALI.Controls.Add(Me.FrameTwoLabelOne)
        Me.fraMATERIALI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMATERIALI.ForeColor = System.Drawing.Color.Blue
        Me.fraMATERIALI.Location = New System.Drawing.Point(8, 80)
        Me.fraMATERIALI.Name = "fraMATERIALI"
        Me.fraMATERIALI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMATERIALI.Size = New System.Drawing.Size(264, 105)
        Me.fraMATERIALI.TabIndex = 9
        Me.fraMATERIALI.TabStop = False
        Me.fraMATERIALI.Text = "Materiali "
        'cboTavellone
        Me.cboTavellone.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTavellone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTavellone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTavellone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTavellone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTavellone.Items.AddRange(New Object() {"50 x 25 x 3", "60 x 25 x 3", "50 x 25 x 6", "60 x 25 x 6", "70 x 25 x 6", "80 x 25 x 6", "90 x 25 x 6", "100 x 25 x 6", "110 x 25 x 6", "120 x 25 x 6", "130 x 25 x 6", "140 x 25 x 6", "150 x 25 x 6", "160 x 25 x 6", "180 x 25 x 6", "200 x 25 x 6", "220 x 25 x 6", "50 x 25 x 8", "60 x 25 x 8", "80 x 25 x 8", "90 x 25 x 8", "100 x 25 x 8", "110 x 25 x 8", "120 x 25 x 8", "130 x 25 x 8", "140 x 25 x 8", "150 x 25 x 8", "160 x 25 x 8", "180 x 25 x 8", "200 x 25 x 8", "220 x 25 x 8", "50 x 25 x 10", "60 x 25 x 10", "80 x 25 x 10", "90 x 25 x 10", "100 x 25 x 10", "110 x 25 x 10", "120 x 25 x 10", "130 x 25 x 10", "140 x 25 x 10", "150 x 25 x 10", "160 x 25 x 10", "180 x 25 x 10", "200 x 25 x 10", "220 x 25 x 10"})
        Me.cboTavellone.Location = New System.Drawing.Point(160, 68)
        Me.cboTavellone.Name = "cboTavellone"
        Me.cboTavellone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTavellone.Size = New System.Drawing.Size(94, 24)
        Me.cboTavellone.TabIndex = 14
        'cboTipoDiFerro
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"Aq.Dur.", "FeB32k", "FeB44k"})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(160, 44)
        Me.cboTipoDiFerro.Name = "cboTipoDiFerro"
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(94, 24)
        Me.cboTipoDiFerro.TabIndex = 12
        'cboPutrella
        Me.cboPutrella.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboPutrella.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPutrella.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPutrella.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPutrella.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPutrella.Items.AddRange(New Object() {"IPE 80", "IPE 100", "IPE 120", "IPE 140", "IPE 160", "IPE 180", "IPE 200", "IPE 220", "IPE 240", "IPE 270", "IPE 300", "IPE 330", "IPE 360", "IPE 400", "IPE 450", "IPE 500", "IPE 550", "IPE 600"})
        Me.cboPutrella.Location = New System.Drawing.Point(160, 20)
        Me.cboPutrella.Name = "cboPutrella"
        Me.cboPutrella.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPutrella.Size = New System.Drawing.Size(94, 24)
        Me.cboPutrella.TabIndex = 10
        'FrameTwoLabelThree
        Me.FrameTwoLabelThree.BackColor = System.Drawing.Color.Transparent
        Me.FrameTwoLabelThree.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameTwoLabelThree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameTwoLabelThree.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameTwoLabelThree.Location = New System.Drawing.Point(8, 68)
        Me.FrameTwoLabelThree.Name = "lblFR_02_3"
        Me.FrameTwoLabelThree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameTwoLabelThree.Size = New System.Drawing.Size(144, 24)
        Me.FrameTwoLabelThree.TabIndex = 13
        Me.FrameTwoLabelThree.Text = "Tavellone= ""N"" "",""M"" "",""T"""
        Me.FrameTwoLabelThree.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'FrameTwoLabelTwo
        Me.FrameTwoLabelTwo.BackColor = System.Drawing.Color.Transparent
        Me.FrameTwoLabelTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameTwoLabelTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameTwoLabelTwo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameTwoLabelTwo.Location = New System.Drawing.Point(8, 44)
        Me.FrameTwoLabelTwo.Name = "lblFR_02_2"
        Me.FrameTwoLabelTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameTwoLabelTwo.Size = New System.Drawing.Size(144, 24)
        Me.FrameTwoLabelTwo.TabIndex = 11
        Me.FrameTwoLabelTwo.Text = "Tipo di Ferro="
        Me.FrameTwoLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'FrameTwoLabelOne
        Me.FrameTwoLabelOne.BackColor = System.Drawing.Color.Transparent
        Me.FrameTwoLabelOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrameTwoLabelOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameTwoLabelOne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameTwoLabelOne.Location = New System.Drawing.Point(8, 20)
        Me.FrameTwoLabelOne.Name = "lblFR_02_1"
        Me.FrameTwoLabelOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameTwoLabelOne.Size = New System.Drawing.Size(144, 24)
        Me.FrameTwoLabelOne.TabIndex = 9
        Me.FrameTwoLabelOne.Text = "Putrella="
        Me.FrameTwoLabelOne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'fraRISULTATI
        Me.fraRISULTATI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRISULTATI.Controls.Add(Me.GetResultBox2())
        Me.fraRISULTATI.Controls.Add(Me.GetResultBox1())
        Me.fraRISULTATI.Controls.Add(Me.ReactionLabel1)
        Me.fraRISULTATI.Controls.Add(Me.ReactionLabel2)
        Me.fraRISULTATI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRISULTATI.ForeColor = System.Drawing.Color.Crimson
        Me.fraRISULTATI.Location = New System.Drawing.Point(475, 329)
        Me.fraRISULTATI.Name = "fraRISULTATI"
        Me.fraRISULTATI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRISULTATI.Size = New System.Drawing.Size(264, 64)
        Me.fraRISULTATI.TabIndex = 43
        Me.fraRISULTATI.TabStop = False
        Me.fraRISULTATI.Text = "Risultati "
        'ResultBox2
        Me.GetResultBox2().BackColor = System.Drawing.Color.Gold
        Me.GetResultBox2().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetResultBox2().ConsentiZero = True
        Me.GetResultBox2().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetResultBox2().Location = New System.Drawing.Point(168, 35)
        Me.GetResultBox2().MantieniColore = False
        Me.GetResultBox2().Multiline = True
        Me.GetResultBox2().Name = "ResultBox2"
        Me.GetResultBox2().NumeroCifreDecimali = 2
        Me.GetResultBox2().ReadOnly = True
        Me.GetResultBox2().SempreDecimali = False
        Me.GetResultBox2().Size = New System.Drawing.Size(64, 22)
        Me.GetResultBox2().TabIndex = 62
        Me.GetResultBox2().Text = "0"
        Me.GetResultBox2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetResultBox2().Valore = 0R
        Me.GetResultBox2().ValoreMassimo = 1000.0R
        Me.GetResultBox2().ValoreMinimo = 0R
        'ResultBox1
        Me.GetResultBox1().BackColor = System.Drawing.Color.Gold
        Me.GetResultBox1().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetResultBox1().ConsentiZero = True
        Me.GetResultBox1().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetResultBox1().Location = New System.Drawing.Point(168, 13)
        Me.GetResultBox1().MantieniColore = False
        Me.GetResultBox1().Multiline = True
        Me.GetResultBox1().Name = "ResultBox1"
        Me.GetResultBox1().NumeroCifreDecimali = 2
        Me.GetResultBox1().ReadOnly = True
        Me.GetResultBox1().SempreDecimali = False
        Me.GetResultBox1().Size = New System.Drawing.Size(64, 22)
        Me.GetResultBox1().TabIndex = 61
        Me.GetResultBox1().Text = "0"
        Me.GetResultBox1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetResultBox1().Valore = 0R
        Me.GetResultBox1().ValoreMassimo = 1000.0R
        Me.GetResultBox1().ValoreMinimo = 0R
        'ReactionLabel1
        Me.ReactionLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ReactionLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReactionLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactionLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReactionLabel1.Location = New System.Drawing.Point(32, 13)
        Me.ReactionLabel1.Name = "sR1"
        Me.ReactionLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReactionLabel1.Size = New System.Drawing.Size(128, 22)
        Me.ReactionLabel1.TabIndex = 45
        Me.ReactionLabel1.Text = "V max (kN)="
        Me.ReactionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ReactionLabel2
        Me.ReactionLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ReactionLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReactionLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactionLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReactionLabel2.Location = New System.Drawing.Point(32, 35)
        Me.ReactionLabel2.Name = "sR2"
        Me.ReactionLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReactionLabel2.Size = New System.Drawing.Size(128, 22)
        Me.ReactionLabel2.TabIndex = 47
        Me.ReactionLabel2.Text = "M max (kNm)="
        Me.ReactionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'cmdEsci
        Me.cmdEsci.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEsci.Image = My.Resources.Resources.WAYOUT
        Me.cmdEsci.Location = New System.Drawing.Point(182, 239)
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEsci.Size = New System.Drawing.Size(74, 58)
        Me.cmdEsci.TabIndex = 70
        Me.cmdEsci.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdEsci.UseVisualStyleBackColor = False
        'cmdSTAMPA
        Me.cmdSTAMPA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.cmdSTAMPA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSTAMPA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSTAMPA.Image = My.Resources.Resources.Printer
        Me.cmdSTAMPA.Location = New System.Drawing.Point(96, 239)
        Me.cmdSTAMPA.Name = "cmdSTAMPA"
        Me.cmdSTAMPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSTAMPA.Size = New System.Drawing.Size(74, 58)
        Me.cmdSTAMPA.TabIndex = 69
        Me.cmdSTAMPA.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdSTAMPA.UseVisualStyleBackColor = False
        'cmdCalcola
        Me.cmdCalcola.BackColor = System.Drawing.Color.LemonChiffon
        Me.cmdCalcola.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcola.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcola.Image = My.Resources.Resources.CALC
        Me.cmdCalcola.Location = New System.Drawing.Point(16, 239)
        Me.cmdCalcola.Name = "cmdCalcola"
        Me.cmdCalcola.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcola.Size = New System.Drawing.Size(74, 58)
        Me.cmdCalcola.TabIndex = 68
        Me.cmdCalcola.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCalcola.UseVisualStyleBackColor = False
        'fraCARICHIDIRETTI
        Me.fraCARICHIDIRETTI.BackColor = System.Drawing.Color.Transparent
        Me.fraCARICHIDIRETTI.Controls.Add(Me.GetThirdNumericBox())
        Me.fraCARICHIDIRETTI.Controls.Add(Me.PanelLabel1)
        Me.fraCARICHIDIRETTI.Controls.Add(Me.PanelLabel2)
        Me.fraCARICHIDIRETTI.Controls.Add(Me.GetFourthNumericBox())
        Me.fraCARICHIDIRETTI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCARICHIDIRETTI.ForeColor = System.Drawing.Color.Navy
        Me.fraCARICHIDIRETTI.Location = New System.Drawing.Point(303, 21)
        Me.fraCARICHIDIRETTI.Name = "fraCARICHIDIRETTI"
        Me.fraCARICHIDIRETTI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCARICHIDIRETTI.Size = New System.Drawing.Size(252, 80)
        Me.fraCARICHIDIRETTI.TabIndex = 72
        Me.fraCARICHIDIRETTI.TabStop = False
        Me.fraCARICHIDIRETTI.Text = "Carichi Diretti (affondo nel muro superiore a zero)"
        'ThirdNumericBox
        Me.GetThirdNumericBox().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetThirdNumericBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetThirdNumericBox().ConsentiZero = True
        Me.GetThirdNumericBox().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetThirdNumericBox().Location = New System.Drawing.Point(152, 46)
        Me.GetThirdNumericBox().MantieniColore = False
        Me.GetThirdNumericBox().Multiline = True
        Me.GetThirdNumericBox().Name = "ThirdNumericBox"
        Me.GetThirdNumericBox().NumeroCifreDecimali = 2
        Me.GetThirdNumericBox().SempreDecimali = False
        Me.GetThirdNumericBox().Size = New System.Drawing.Size(64, 22)
        Me.GetThirdNumericBox().TabIndex = 74
        Me.GetThirdNumericBox().Text = "0,00"
        Me.GetThirdNumericBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetThirdNumericBox().Valore = 0R
        Me.GetThirdNumericBox().ValoreMassimo = 1000.0R
        Me.GetThirdNumericBox().ValoreMinimo = 0R
        'PanelLabel1
        Me.PanelLabel1.BackColor = System.Drawing.Color.Transparent
        Me.PanelLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PanelLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelLabel1.ForeColor = System.Drawing.Color.Black
        Me.PanelLabel1.Location = New System.Drawing.Point(8, 24)
        Me.PanelLabel1.Name = "sCP1"
        Me.PanelLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PanelLabel1.Size = New System.Drawing.Size(130, 22)
        Me.PanelLabel1.TabIndex = 36
        Me.PanelLabel1.Text = "Peso Proprio [kN/m3]="
        Me.PanelLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'PanelLabel2
        Me.PanelLabel2.BackColor = System.Drawing.Color.Transparent
        Me.PanelLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PanelLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PanelLabel2.Location = New System.Drawing.Point(8, 46)
        Me.PanelLabel2.Name = "sCP2"
        Me.PanelLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PanelLabel2.Size = New System.Drawing.Size(130, 22)
        Me.PanelLabel2.TabIndex = 38
        Me.PanelLabel2.Text = "Qtr [kN]="
        Me.PanelLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'FourthNumericBox
        Me.GetFourthNumericBox().BackColor = System.Drawing.Color.Gold
        Me.GetFourthNumericBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetFourthNumericBox().ConsentiZero = True
        Me.GetFourthNumericBox().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFourthNumericBox().ForeColor = System.Drawing.Color.Black
        Me.GetFourthNumericBox().Location = New System.Drawing.Point(152, 24)
        Me.GetFourthNumericBox().MantieniColore = False
        Me.GetFourthNumericBox().Multiline = True
        Me.GetFourthNumericBox().Name = "FourthNumericBox"
        Me.GetFourthNumericBox().NumeroCifreDecimali = 2
        Me.GetFourthNumericBox().ReadOnly = True
        Me.GetFourthNumericBox().SempreDecimali = False
        Me.GetFourthNumericBox().Size = New System.Drawing.Size(64, 22)
        Me.GetFourthNumericBox().TabIndex = 73
        Me.GetFourthNumericBox().Text = "0"
        Me.GetFourthNumericBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetFourthNumericBox().Valore = 0R
        Me.GetFourthNumericBox().ValoreMassimo = 1000.0R
        Me.GetFourthNumericBox().ValoreMinimo = 0R
        'fraCARICHIRIPARTITI
        Me.fraCARICHIRIPARTITI.BackColor = System.Drawing.Color.Transparent
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetFillLoadsButton())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetPermanentLoadsButton())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetAccidentalLoadsButton())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetLoadBox6())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetLoadBox5())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetLoadBox4())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetLoadBox3())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetLoadBox2())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.GetLoadBox1())
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.ResultLabel6)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.ResultLabel5)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.ResultLabel4)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.ResultLabel3)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.ResultLabel2)
        Me.fraCARICHIRIPARTITI.Controls.Add(Me.ResultLabel1)
        Me.fraCARICHIRIPARTITI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCARICHIRIPARTITI.ForeColor = System.Drawing.Color.Blue
        Me.fraCARICHIRIPARTITI.Location = New System.Drawing.Point(16, 16)
        Me.fraCARICHIRIPARTITI.Name = "fraCARICHIRIPARTITI"
        Me.fraCARICHIRIPARTITI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCARICHIRIPARTITI.Size = New System.Drawing.Size(256, 152)
        Me.fraCARICHIRIPARTITI.TabIndex = 71
        Me.fraCARICHIRIPARTITI.TabStop = False
        Me.fraCARICHIRIPARTITI.Text = "Tratto ""Sbalzo"" Carichi Ripartiti non Trapezoidali (Reali o Equivalenti)"
        'PrintButton
        Me.GetFillLoadsButton().BackColor = System.Drawing.Color.Chartreuse
        Me.GetFillLoadsButton().Font = New System.Drawing.Font("Script", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFillLoadsButton().ForeColor = System.Drawing.Color.ForestGreen
        Me.GetFillLoadsButton().Image = CType(resources.GetObject("hNbI3bNtyWX.Image"), System.Drawing.Image)
        Me.GetFillLoadsButton().Location = New System.Drawing.Point(216, 104)
        Me.GetFillLoadsButton().Name = "PrintButton"
        Me.GetFillLoadsButton().Size = New System.Drawing.Size(24, 23)
        Me.GetFillLoadsButton().TabIndex = 77
        Me.GetFillLoadsButton().UseVisualStyleBackColor = False
        'ResetButton
        Me.GetPermanentLoadsButton().BackColor = System.Drawing.Color.Chartreuse
        Me.GetPermanentLoadsButton().Font = New System.Drawing.Font("Script", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetPermanentLoadsButton().ForeColor = System.Drawing.Color.ForestGreen
        Me.GetPermanentLoadsButton().Image = CType(resources.GetObject("iY5I3sDKw3C.Image"), System.Drawing.Image)
        Me.GetPermanentLoadsButton().Location = New System.Drawing.Point(216, 40)
        Me.GetPermanentLoadsButton().Name = "ResetButton"
        Me.GetPermanentLoadsButton().Size = New System.Drawing.Size(24, 23)
        Me.GetPermanentLoadsButton().TabIndex = 76
        Me.GetPermanentLoadsButton().UseVisualStyleBackColor = False
        'CalculateButton
        Me.GetAccidentalLoadsButton().BackColor = System.Drawing.Color.Chartreuse
        Me.GetAccidentalLoadsButton().Font = New System.Drawing.Font("Script", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAccidentalLoadsButton().ForeColor = System.Drawing.Color.ForestGreen
        Me.GetAccidentalLoadsButton().Image = CType(resources.GetObject("elX3OelxhKO.Image"), System.Drawing.Image)
        Me.GetAccidentalLoadsButton().Location = New System.Drawing.Point(216, 16)
        Me.GetAccidentalLoadsButton().Name = "CalculateButton"
        Me.GetAccidentalLoadsButton().Size = New System.Drawing.Size(24, 23)
        Me.GetAccidentalLoadsButton().TabIndex = 75
        Me.GetAccidentalLoadsButton().UseVisualStyleBackColor = False
        'LoadBox6
        Me.GetLoadBox6().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetLoadBox6().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetLoadBox6().ConsentiZero = True
        Me.GetLoadBox6().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLoadBox6().Location = New System.Drawing.Point(152, 126)
        Me.GetLoadBox6().MantieniColore = False
        Me.GetLoadBox6().Multiline = True
        Me.GetLoadBox6().Name = "LoadBox6"
        Me.GetLoadBox6().NumeroCifreDecimali = 2
        Me.GetLoadBox6().SempreDecimali = False
        Me.GetLoadBox6().Size = New System.Drawing.Size(64, 22)
        Me.GetLoadBox6().TabIndex = 72
        Me.GetLoadBox6().Text = "0,05"
        Me.GetLoadBox6().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetLoadBox6().Valore = 0R
        Me.GetLoadBox6().ValoreMassimo = 1000.0R
        Me.GetLoadBox6().ValoreMinimo = 0R
        'LoadBox5
        Me.GetLoadBox5().BackColor = System.Drawing.Color.Chartreuse
        Me.GetLoadBox5().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetLoadBox5().ConsentiZero = True
        Me.GetLoadBox5().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLoadBox5().Location = New System.Drawing.Point(152, 104)
        Me.GetLoadBox5().MantieniColore = False
        Me.GetLoadBox5().Multiline = True
        Me.GetLoadBox5().Name = "LoadBox5"
        Me.GetLoadBox5().NumeroCifreDecimali = 2
        Me.GetLoadBox5().ReadOnly = True
        Me.GetLoadBox5().SempreDecimali = False
        Me.GetLoadBox5().Size = New System.Drawing.Size(64, 22)
        Me.GetLoadBox5().TabIndex = 71
        Me.GetLoadBox5().Text = "0,01"
        Me.GetLoadBox5().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetLoadBox5().Valore = 0R
        Me.GetLoadBox5().ValoreMassimo = 1000.0R
        Me.GetLoadBox5().ValoreMinimo = 0R
        'LoadBox4
        Me.GetLoadBox4().BackColor = System.Drawing.Color.Gold
        Me.GetLoadBox4().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetLoadBox4().ConsentiZero = True
        Me.GetLoadBox4().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLoadBox4().ForeColor = System.Drawing.Color.Black
        Me.GetLoadBox4().Location = New System.Drawing.Point(152, 82)
        Me.GetLoadBox4().MantieniColore = False
        Me.GetLoadBox4().Multiline = True
        Me.GetLoadBox4().Name = "LoadBox4"
        Me.GetLoadBox4().NumeroCifreDecimali = 2
        Me.GetLoadBox4().ReadOnly = True
        Me.GetLoadBox4().SempreDecimali = False
        Me.GetLoadBox4().Size = New System.Drawing.Size(64, 22)
        Me.GetLoadBox4().TabIndex = 70
        Me.GetLoadBox4().Text = "0"
        Me.GetLoadBox4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetLoadBox4().Valore = 0R
        Me.GetLoadBox4().ValoreMassimo = 1000.0R
        Me.GetLoadBox4().ValoreMinimo = 0R
        'LoadBox3
        Me.GetLoadBox3().BackColor = System.Drawing.Color.Gold
        Me.GetLoadBox3().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetLoadBox3().ConsentiZero = True
        Me.GetLoadBox3().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLoadBox3().ForeColor = System.Drawing.Color.Black
        Me.GetLoadBox3().Location = New System.Drawing.Point(152, 60)
        Me.GetLoadBox3().MantieniColore = False
        Me.GetLoadBox3().Multiline = True
        Me.GetLoadBox3().Name = "LoadBox3"
        Me.GetLoadBox3().NumeroCifreDecimali = 2
        Me.GetLoadBox3().ReadOnly = True
        Me.GetLoadBox3().SempreDecimali = False
        Me.GetLoadBox3().Size = New System.Drawing.Size(64, 22)
        Me.GetLoadBox3().TabIndex = 69
        Me.GetLoadBox3().Text = "0"
        Me.GetLoadBox3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetLoadBox3().Valore = 0R
        Me.GetLoadBox3().ValoreMassimo = 1000.0R
        Me.GetLoadBox3().ValoreMinimo = 0R
        'FirstNumericBox
        Me.GetLoadBox2().BackColor = System.Drawing.Color.Chartreuse
        Me.GetLoadBox2().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetLoadBox2().ConsentiZero = True
        Me.GetLoadBox2().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLoadBox2().Location = New System.Drawing.Point(152, 38)
        Me.GetLoadBox2().MantieniColore = False
        Me.GetLoadBox2().Multiline = True
        Me.GetLoadBox2().Name = "FirstNumericBox"
        Me.GetLoadBox2().NumeroCifreDecimali = 2
        Me.GetLoadBox2().ReadOnly = True
        Me.GetLoadBox2().SempreDecimali = False
        Me.GetLoadBox2().Size = New System.Drawing.Size(64, 22)
        Me.GetLoadBox2().TabIndex = 68
        Me.GetLoadBox2().Text = "0,15"
        Me.GetLoadBox2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetLoadBox2().Valore = 0R
        Me.GetLoadBox2().ValoreMassimo = 1000.0R
        Me.GetLoadBox2().ValoreMinimo = 0R
        'SecondNumericBox
        Me.GetLoadBox1().BackColor = System.Drawing.Color.Chartreuse
        Me.GetLoadBox1().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetLoadBox1().ConsentiZero = True
        Me.GetLoadBox1().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLoadBox1().Location = New System.Drawing.Point(152, 16)
        Me.GetLoadBox1().MantieniColore = False
        Me.GetLoadBox1().Multiline = True
        Me.GetLoadBox1().Name = "SecondNumericBox"
        Me.GetLoadBox1().NumeroCifreDecimali = 2
        Me.GetLoadBox1().ReadOnly = True
        Me.GetLoadBox1().SempreDecimali = False
        Me.GetLoadBox1().Size = New System.Drawing.Size(64, 22)
        Me.GetLoadBox1().TabIndex = 67
        Me.GetLoadBox1().Text = "1,00"
        Me.GetLoadBox1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetLoadBox1().Valore = 0R
        Me.GetLoadBox1().ValoreMassimo = 1000.0R
        Me.GetLoadBox1().ValoreMinimo = 0R
        'ResultLabel6
        Me.ResultLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel6.Location = New System.Drawing.Point(8, 126)
        Me.ResultLabel6.Name = "sCR6"
        Me.ResultLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel6.Size = New System.Drawing.Size(130, 22)
        Me.ResultLabel6.TabIndex = 33
        Me.ResultLabel6.Text = "X1=, X2=, X1L=, X2L="
        Me.ResultLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ResultLabel5
        Me.ResultLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel5.Location = New System.Drawing.Point(8, 104)
        Me.ResultLabel5.Name = "sCR5"
        Me.ResultLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel5.Size = New System.Drawing.Size(130, 22)
        Me.ResultLabel5.TabIndex = 31
        Me.ResultLabel5.Text = "Pesi [kN/m]="
        Me.ResultLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ResultLabel4
        Me.ResultLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel4.ForeColor = System.Drawing.Color.Black
        Me.ResultLabel4.Location = New System.Drawing.Point(8, 82)
        Me.ResultLabel4.Name = "sCR4"
        Me.ResultLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel4.Size = New System.Drawing.Size(130, 22)
        Me.ResultLabel4.TabIndex = 29
        Me.ResultLabel4.Text = "nro di pesi [n]="
        Me.ResultLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ResultLabel3
        Me.ResultLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel3.ForeColor = System.Drawing.Color.Black
        Me.ResultLabel3.Location = New System.Drawing.Point(8, 60)
        Me.ResultLabel3.Name = "sCR3"
        Me.ResultLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel3.Size = New System.Drawing.Size(130, 22)
        Me.ResultLabel3.TabIndex = 27
        Me.ResultLabel3.Text = "Lungh. Pesi [m]="
        Me.ResultLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ResultLabel2
        Me.ResultLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel2.Location = New System.Drawing.Point(8, 38)
        Me.ResultLabel2.Name = "sCR2"
        Me.ResultLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel2.Size = New System.Drawing.Size(130, 22)
        Me.ResultLabel2.TabIndex = 25
        Me.ResultLabel2.Text = "First CR [m]="
        Me.ResultLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ResultLabel1
        Me.ResultLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel1.Location = New System.Drawing.Point(8, 16)
        Me.ResultLabel1.Name = "sCR1"
        Me.ResultLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel1.Size = New System.Drawing.Size(130, 22)
        Me.ResultLabel1.TabIndex = 23
        Me.ResultLabel1.Text = "nr. Carichi Ripartiti [n]="
        Me.ResultLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.fraCARICHIDIRETTI)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(280, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(568, 291)
        Me.GroupBox1.TabIndex = 76
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Carichi sulla Struttura "
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.fraCARICHIRIPARTITI)
        Me.GroupBox2.Controls.Add(Me.GetOptionsGroup())
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(8, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(288, 264)
        Me.GroupBox2.TabIndex = 77
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Carichi sulla Struttura Equivalenti ad un Trapezio "
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.Moccasin
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 245)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(282, 16)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "Per ""N"" né ""T"" inserire i valori in [cm], per ""S"" va bene anche [kN] e [°C]."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'OptionsGroup
        Me.GetOptionsGroup().Controls.Add(Me.GetEndLoadsButton())
        Me.GetOptionsGroup().Controls.Add(Me.GetEndCoupleBox())
        Me.GetOptionsGroup().Controls.Add(Me.GetEndLoadBox())
        Me.GetOptionsGroup().Controls.Add(Me.EccentricLabel2)
        Me.GetOptionsGroup().Controls.Add(Me.EccentricLabel1)
        Me.GetOptionsGroup().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionsGroup().Location = New System.Drawing.Point(16, 168)
        Me.GetOptionsGroup().Name = "OptionsGroup"
        Me.GetOptionsGroup().Size = New System.Drawing.Size(256, 70)
        Me.GetOptionsGroup().TabIndex = 77
        Me.GetOptionsGroup().TabStop = False
        Me.GetOptionsGroup().Text = "Carichi Equivalenti ad un Trapezio"
        'HelpButton
        Me.GetEndLoadsButton().BackColor = System.Drawing.Color.Chartreuse
        Me.GetEndLoadsButton().Font = New System.Drawing.Font("Script", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetEndLoadsButton().ForeColor = System.Drawing.Color.ForestGreen
        Me.GetEndLoadsButton().Image = CType(resources.GetObject("cfWI3oOjnkC.Image"), System.Drawing.Image)
        Me.GetEndLoadsButton().Location = New System.Drawing.Point(216, 18)
        Me.GetEndLoadsButton().Name = "HelpButton"
        Me.GetEndLoadsButton().Size = New System.Drawing.Size(24, 42)
        Me.GetEndLoadsButton().TabIndex = 82
        Me.GetEndLoadsButton().UseVisualStyleBackColor = False
        'LengthNumericBox
        Me.GetEndCoupleBox().BackColor = System.Drawing.Color.Chartreuse
        Me.GetEndCoupleBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetEndCoupleBox().ConsentiZero = True
        Me.GetEndCoupleBox().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetEndCoupleBox().Location = New System.Drawing.Point(152, 40)
        Me.GetEndCoupleBox().MantieniColore = False
        Me.GetEndCoupleBox().Multiline = True
        Me.GetEndCoupleBox().Name = "LengthNumericBox"
        Me.GetEndCoupleBox().NumeroCifreDecimali = 2
        Me.GetEndCoupleBox().ReadOnly = True
        Me.GetEndCoupleBox().SempreDecimali = False
        Me.GetEndCoupleBox().Size = New System.Drawing.Size(64, 22)
        Me.GetEndCoupleBox().TabIndex = 81
        Me.GetEndCoupleBox().Text = "0"
        Me.GetEndCoupleBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetEndCoupleBox().Valore = 0R
        Me.GetEndCoupleBox().ValoreMassimo = 1000.0R
        Me.GetEndCoupleBox().ValoreMinimo = 0R
        'ReactionNumericBox
        Me.GetEndLoadBox().BackColor = System.Drawing.Color.Chartreuse
        Me.GetEndLoadBox().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetEndLoadBox().ConsentiZero = True
        Me.GetEndLoadBox().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetEndLoadBox().Location = New System.Drawing.Point(152, 18)
        Me.GetEndLoadBox().MantieniColore = False
        Me.GetEndLoadBox().Multiline = True
        Me.GetEndLoadBox().Name = "ReactionNumericBox"
        Me.GetEndLoadBox().NumeroCifreDecimali = 2
        Me.GetEndLoadBox().ReadOnly = True
        Me.GetEndLoadBox().SempreDecimali = False
        Me.GetEndLoadBox().Size = New System.Drawing.Size(64, 22)
        Me.GetEndLoadBox().TabIndex = 80
        Me.GetEndLoadBox().Text = "0"
        Me.GetEndLoadBox().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetEndLoadBox().Valore = 0R
        Me.GetEndLoadBox().ValoreMassimo = 1000.0R
        Me.GetEndLoadBox().ValoreMinimo = 0R
        'EccentricLabel2
        Me.EccentricLabel2.BackColor = System.Drawing.Color.Transparent
        Me.EccentricLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.EccentricLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EccentricLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EccentricLabel2.Location = New System.Drawing.Point(8, 42)
        Me.EccentricLabel2.Name = "sCE2"
        Me.EccentricLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EccentricLabel2.Size = New System.Drawing.Size(130, 20)
        Me.EccentricLabel2.TabIndex = 79
        Me.EccentricLabel2.Text = "Valore Medio [kN/m]="
        Me.EccentricLabel2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'EccentricLabel1
        Me.EccentricLabel1.BackColor = System.Drawing.Color.Transparent
        Me.EccentricLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.EccentricLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EccentricLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EccentricLabel1.Location = New System.Drawing.Point(8, 22)
        Me.EccentricLabel1.Name = "sCE1"
        Me.EccentricLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EccentricLabel1.Size = New System.Drawing.Size(130, 20)
        Me.EccentricLabel1.TabIndex = 78
        Me.EccentricLabel1.Text = "Delta k= (kN/m2)="
        Me.EccentricLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        'SummaryGroup
        Me.GetSummaryGroup().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetSummaryGroup().Controls.Add(Me.lblDATIBALCONE7)
        Me.GetSummaryGroup().Controls.Add(Me.lblDATIBALCONE8)
        Me.GetSummaryGroup().Controls.Add(Me.GetSteelLimitBox2())
        Me.GetSummaryGroup().Controls.Add(Me.GetSteelLimitBox1())
        Me.GetSummaryGroup().Controls.Add(Me.GetResultBox4())
        Me.GetSummaryGroup().Controls.Add(Me.GetResultBox3())
        Me.GetSummaryGroup().Controls.Add(Me.Attenzione2)
        Me.GetSummaryGroup().Controls.Add(Me.Attenzione1)
        Me.GetSummaryGroup().Controls.Add(Me.lblVALORIAMMESSI)
        Me.GetSummaryGroup().Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSummaryGroup().ForeColor = System.Drawing.Color.Crimson
        Me.GetSummaryGroup().Location = New System.Drawing.Point(475, 413)
        Me.GetSummaryGroup().Name = "SummaryGroup"
        Me.GetSummaryGroup().Size = New System.Drawing.Size(264, 88)
        Me.GetSummaryGroup().TabIndex = 77
        Me.GetSummaryGroup().TabStop = False
        Me.GetSummaryGroup().Text = "Valori Ammissibili "
        'lblDATIBALCONE7
        Me.lblDATIBALCONE7.BackColor = System.Drawing.Color.Transparent
        Me.lblDATIBALCONE7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDATIBALCONE7.Font = New System.Drawing.Font("Script", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDATIBALCONE7.ForeColor = System.Drawing.Color.Blue
        Me.lblDATIBALCONE7.Location = New System.Drawing.Point(40, 52)
        Me.lblDATIBALCONE7.Name = "lblDATIBALCONE7"
        Me.lblDATIBALCONE7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDATIBALCONE7.Size = New System.Drawing.Size(30, 22)
        Me.lblDATIBALCONE7.TabIndex = 112
        Me.lblDATIBALCONE7.Text = "[kNm]"
        Me.lblDATIBALCONE7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblDATIBALCONE8
        Me.lblDATIBALCONE8.BackColor = System.Drawing.Color.Transparent
        Me.lblDATIBALCONE8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDATIBALCONE8.Font = New System.Drawing.Font("Script", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDATIBALCONE8.ForeColor = System.Drawing.Color.Blue
        Me.lblDATIBALCONE8.Location = New System.Drawing.Point(40, 30)
        Me.lblDATIBALCONE8.Name = "lblDATIBALCONE8"
        Me.lblDATIBALCONE8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDATIBALCONE8.Size = New System.Drawing.Size(30, 22)
        Me.lblDATIBALCONE8.TabIndex = 111
        Me.lblDATIBALCONE8.Text = "[kN]"
        Me.lblDATIBALCONE8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'LoadNumericBox
        Me.GetSteelLimitBox2().BackColor = System.Drawing.Color.Gold
        Me.GetSteelLimitBox2().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetSteelLimitBox2().ConsentiZero = True
        Me.GetSteelLimitBox2().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSteelLimitBox2().Location = New System.Drawing.Point(172, 52)
        Me.GetSteelLimitBox2().MantieniColore = False
        Me.GetSteelLimitBox2().Multiline = True
        Me.GetSteelLimitBox2().Name = "LoadNumericBox"
        Me.GetSteelLimitBox2().NumeroCifreDecimali = 2
        Me.GetSteelLimitBox2().ReadOnly = True
        Me.GetSteelLimitBox2().SempreDecimali = False
        Me.GetSteelLimitBox2().Size = New System.Drawing.Size(64, 22)
        Me.GetSteelLimitBox2().TabIndex = 110
        Me.GetSteelLimitBox2().Text = "2000"
        Me.GetSteelLimitBox2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetSteelLimitBox2().Valore = 0R
        Me.GetSteelLimitBox2().ValoreMassimo = 5000.0R
        Me.GetSteelLimitBox2().ValoreMinimo = 0R
        'SpanNumericBox
        Me.GetSteelLimitBox1().BackColor = System.Drawing.Color.Gold
        Me.GetSteelLimitBox1().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetSteelLimitBox1().ConsentiZero = True
        Me.GetSteelLimitBox1().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSteelLimitBox1().Location = New System.Drawing.Point(172, 30)
        Me.GetSteelLimitBox1().MantieniColore = False
        Me.GetSteelLimitBox1().Multiline = True
        Me.GetSteelLimitBox1().Name = "SpanNumericBox"
        Me.GetSteelLimitBox1().NumeroCifreDecimali = 2
        Me.GetSteelLimitBox1().ReadOnly = True
        Me.GetSteelLimitBox1().SempreDecimali = False
        Me.GetSteelLimitBox1().Size = New System.Drawing.Size(64, 22)
        Me.GetSteelLimitBox1().TabIndex = 109
        Me.GetSteelLimitBox1().Text = "5000"
        Me.GetSteelLimitBox1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetSteelLimitBox1().Valore = 0R
        Me.GetSteelLimitBox1().ValoreMassimo = 5000.0R
        Me.GetSteelLimitBox1().ValoreMinimo = 0R
        'WidthNumericBox
        Me.GetResultBox4().BackColor = System.Drawing.Color.Gold
        Me.GetResultBox4().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetResultBox4().ConsentiZero = True
        Me.GetResultBox4().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetResultBox4().Location = New System.Drawing.Point(76, 52)
        Me.GetResultBox4().MantieniColore = False
        Me.GetResultBox4().Multiline = True
        Me.GetResultBox4().Name = "WidthNumericBox"
        Me.GetResultBox4().NumeroCifreDecimali = 2
        Me.GetResultBox4().ReadOnly = True
        Me.GetResultBox4().SempreDecimali = False
        Me.GetResultBox4().Size = New System.Drawing.Size(64, 22)
        Me.GetResultBox4().TabIndex = 108
        Me.GetResultBox4().Text = "1000"
        Me.GetResultBox4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetResultBox4().Valore = 0R
        Me.GetResultBox4().ValoreMassimo = 1000.0R
        Me.GetResultBox4().ValoreMinimo = 0R
        'HeightNumericBox
        Me.GetResultBox3().BackColor = System.Drawing.Color.Gold
        Me.GetResultBox3().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetResultBox3().ConsentiZero = True
        Me.GetResultBox3().Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetResultBox3().Location = New System.Drawing.Point(76, 30)
        Me.GetResultBox3().MantieniColore = False
        Me.GetResultBox3().Multiline = True
        Me.GetResultBox3().Name = "HeightNumericBox"
        Me.GetResultBox3().NumeroCifreDecimali = 2
        Me.GetResultBox3().ReadOnly = True
        Me.GetResultBox3().SempreDecimali = False
        Me.GetResultBox3().Size = New System.Drawing.Size(64, 22)
        Me.GetResultBox3().TabIndex = 107
        Me.GetResultBox3().Text = "50"
        Me.GetResultBox3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetResultBox3().Valore = 0R
        Me.GetResultBox3().ValoreMassimo = 1000.0R
        Me.GetResultBox3().ValoreMinimo = 0R
        'Attenzione2
        Me.Attenzione2.BackColor = System.Drawing.Color.Transparent
        Me.Attenzione2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Attenzione2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attenzione2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Attenzione2.Location = New System.Drawing.Point(148, 52)
        Me.Attenzione2.Name = "Attenzione2"
        Me.Attenzione2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Attenzione2.Size = New System.Drawing.Size(17, 22)
        Me.Attenzione2.TabIndex = 106
        Me.Attenzione2.Text = ">"
        Me.Attenzione2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        'Attenzione1
        Me.Attenzione1.BackColor = System.Drawing.Color.Transparent
        Me.Attenzione1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Attenzione1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attenzione1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Attenzione1.Location = New System.Drawing.Point(148, 30)
        Me.Attenzione1.Name = "Attenzione1"
        Me.Attenzione1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Attenzione1.Size = New System.Drawing.Size(17, 22)
        Me.Attenzione1.TabIndex = 105
        Me.Attenzione1.Text = ">"
        Me.Attenzione1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        'lblVALORIAMMESSI
        Me.lblVALORIAMMESSI.BackColor = System.Drawing.Color.Transparent
        Me.lblVALORIAMMESSI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVALORIAMMESSI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVALORIAMMESSI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVALORIAMMESSI.Location = New System.Drawing.Point(164, 12)
        Me.lblVALORIAMMESSI.Name = "lblVALORIAMMESSI"
        Me.lblVALORIAMMESSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVALORIAMMESSI.Size = New System.Drawing.Size(81, 19)
        Me.lblVALORIAMMESSI.TabIndex = 104
        Me.lblVALORIAMMESSI.Text = "Soll. Durevole"
        Me.lblVALORIAMMESSI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Lavagna
        Me.Lavagna.BackColor = System.Drawing.Color.Gainsboro
        Me.Lavagna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lavagna.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lavagna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lavagna.Location = New System.Drawing.Point(8, 300)
        Me.Lavagna.Name = "Lavagna"
        Me.Lavagna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lavagna.Size = New System.Drawing.Size(430, 230)
        Me.Lavagna.TabIndex = 123
        Me.Lavagna.TabStop = False
        'NoteLabel
        Me.GetNoteLabel().BackColor = System.Drawing.Color.Coral
        Me.GetNoteLabel().BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GetNoteLabel().Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GetNoteLabel().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetNoteLabel().ForeColor = System.Drawing.Color.White
        Me.GetNoteLabel().Location = New System.Drawing.Point(0, 536)
        Me.GetNoteLabel().Name = "NoteLabel"
        Me.GetNoteLabel().Size = New System.Drawing.Size(853, 18)
        Me.GetNoteLabel().TabIndex = 124
        Me.GetNoteLabel().TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Sbalzo_Putrelle
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(853, 554)
        Me.ControlBox = False
        Me.Controls.Add(Me.GetNoteLabel())
        Me.Controls.Add(Me.Lavagna)
        Me.Controls.Add(Me.GetSummaryGroup())
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdEsci)
        Me.Controls.Add(Me.cmdSTAMPA)
        Me.Controls.Add(Me.cmdCalcola)
        Me.Controls.Add(Me.fraRISULTATI)
        Me.Controls.Add(Me.fraMATERIALI)
        Me.Controls.Add(Me.fraGEOMETRIA)
        Me.Controls.Add(Me.fraPOSIZIONE)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Sbalzo_Putrelle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verifica di Sicurezza di Sbalzi con Putrella sul bordo e Sovrastante Muratura."
        Me.fraPOSIZIONE.ResumeLayout(False)
        Me.fraGEOMETRIA.ResumeLayout(False)
        Me.fraGEOMETRIA.PerformLayout()
        Me.fraMATERIALI.ResumeLayout(False)
        Me.fraRISULTATI.ResumeLayout(False)
        Me.fraRISULTATI.PerformLayout()
        Me.fraCARICHIDIRETTI.ResumeLayout(False)
        Me.fraCARICHIDIRETTI.PerformLayout()
        Me.fraCARICHIRIPARTITI.ResumeLayout(False)
        Me.fraCARICHIRIPARTITI.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GetOptionsGroup().ResumeLayout(False)
        Me.GetOptionsGroup().PerformLayout()
        Me.GetSummaryGroup().ResumeLayout(False)
        Me.GetSummaryGroup().PerformLayout()
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
