Partial Class ELST_00_Carichi_Finiture
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Me.fraRIPARTITI = New System.Windows.Forms.GroupBox()
        Me.loadInputF = New BoxN.BoxN()
        Me.loadInputE = New BoxN.BoxN()
        Me.loadInputD = New BoxN.BoxN()
        Me.loadInputC = New BoxN.BoxN()
        Me.loadInputB = New BoxN.BoxN()
        Me.loadInputA = New BoxN.BoxN()
        Me.TypeLabel52 = New System.Windows.Forms.Label()
        Me.TypeLabel22 = New System.Windows.Forms.Label()
        Me.TypeLabel42 = New System.Windows.Forms.Label()
        Me.TypeLabel32 = New System.Windows.Forms.Label()
        Me.TypeLabel12 = New System.Windows.Forms.Label()
        Me.TypeLabel02 = New System.Windows.Forms.Label()
        Me.mainTabControl = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.SpecificationGroup2 = New System.Windows.Forms.GroupBox()
        Me.coatingInput = New BoxN.BoxN()
        Me.option1 = New Opzione.opzione()
        Me.option2 = New Opzione.opzione()
        Me.option3 = New Opzione.opzione()
        Me.option4 = New Opzione.opzione()
        Me.option5 = New Opzione.opzione()
        Me.option6 = New Opzione.opzione()
        Me.option7 = New Opzione.opzione()
        Me.option8 = New Opzione.opzione()
        Me.option9 = New Opzione.opzione()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.SpecificationGroup7 = New System.Windows.Forms.GroupBox()
        Me.floorInput = New BoxN.BoxN()
        Me.option10 = New Opzione.opzione()
        Me.option11 = New Opzione.opzione()
        Me.option12 = New Opzione.opzione()
        Me.option13 = New Opzione.opzione()
        Me.option14 = New Opzione.opzione()
        Me.option15 = New Opzione.opzione()
        Me.option16 = New Opzione.opzione()
        Me.option17 = New Opzione.opzione()
        Me.option18 = New Opzione.opzione()
        Me.option19 = New Opzione.opzione()
        Me.option20 = New Opzione.opzione()
        Me.option21 = New Opzione.opzione()
        Me.option22 = New Opzione.opzione()
        Me.option23 = New Opzione.opzione()
        Me.option24 = New Opzione.opzione()
        Me.option25 = New Opzione.opzione()
        Me.option26 = New Opzione.opzione()
        Me.tabPage3 = New System.Windows.Forms.TabPage()
        Me.SpecificationGroup6 = New System.Windows.Forms.GroupBox()
        Me.waterproofInput = New BoxN.BoxN()
        Me.option27 = New Opzione.opzione()
        Me.option28 = New Opzione.opzione()
        Me.option29 = New Opzione.opzione()
        Me.tabPage4 = New System.Windows.Forms.TabPage()
        Me.sidePanel = New System.Windows.Forms.Panel()
        Me.screedSlabInput = New BoxN.BoxN()
        Me.massettoLabel = New System.Windows.Forms.Label()
        Me.SpecificLoadsGroup3 = New System.Windows.Forms.GroupBox()
        Me.screedLoadInput = New BoxN.BoxN()
        Me.optionC5 = New Opzione.opzione()
        Me.optionC4 = New Opzione.opzione()
        Me.optionC3 = New Opzione.opzione()
        Me.optionC2 = New Opzione.opzione()
        Me.optionC1 = New Opzione.opzione()
        Me.tabPageE = New System.Windows.Forms.TabPage()
        Me.SpecificLoadsGroup4 = New System.Windows.Forms.GroupBox()
        Me.tileInput1 = New BoxN.BoxN()
        Me.tileInput2 = New BoxN.BoxN()
        Me.tileInput3 = New BoxN.BoxN()
        Me.optionD6 = New Opzione.opzione()
        Me.optionD3 = New Opzione.opzione()
        Me.optionD5 = New Opzione.opzione()
        Me.optionD4 = New Opzione.opzione()
        Me.optionD2 = New Opzione.opzione()
        Me.optionD1 = New Opzione.opzione()
        Me.noteLabel = New System.Windows.Forms.Label()
        Me.exitButton = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.totalLoadInput = New BoxN.BoxN()
        Me.fraRIPARTITI.SuspendLayout()
        Me.mainTabControl.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.SpecificationGroup2.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.SpecificationGroup7.SuspendLayout()
        Me.tabPage3.SuspendLayout()
        Me.SpecificationGroup6.SuspendLayout()
        Me.tabPage4.SuspendLayout()
        Me.sidePanel.SuspendLayout()
        Me.SpecificLoadsGroup3.SuspendLayout()
        Me.tabPageE.SuspendLayout()
        Me.SpecificLoadsGroup4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraRIPARTITI
        '
        Me.fraRIPARTITI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRIPARTITI.Controls.Add(Me.loadInputF)
        Me.fraRIPARTITI.Controls.Add(Me.loadInputE)
        Me.fraRIPARTITI.Controls.Add(Me.loadInputD)
        Me.fraRIPARTITI.Controls.Add(Me.loadInputC)
        Me.fraRIPARTITI.Controls.Add(Me.loadInputB)
        Me.fraRIPARTITI.Controls.Add(Me.loadInputA)
        Me.fraRIPARTITI.Controls.Add(Me.TypeLabel52)
        Me.fraRIPARTITI.Controls.Add(Me.TypeLabel22)
        Me.fraRIPARTITI.Controls.Add(Me.TypeLabel42)
        Me.fraRIPARTITI.Controls.Add(Me.TypeLabel32)
        Me.fraRIPARTITI.Controls.Add(Me.TypeLabel12)
        Me.fraRIPARTITI.Controls.Add(Me.TypeLabel02)
        Me.fraRIPARTITI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRIPARTITI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fraRIPARTITI.Location = New System.Drawing.Point(12, 12)
        Me.fraRIPARTITI.Name = "fraRIPARTITI"
        Me.fraRIPARTITI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRIPARTITI.Size = New System.Drawing.Size(617, 110)
        Me.fraRIPARTITI.TabIndex = 84
        Me.fraRIPARTITI.TabStop = False
        Me.fraRIPARTITI.Text = "Parametri di lettura intero progetto effetto carico vento"
        '
        'loadInputF
        '
        Me.loadInputF.BackColor = System.Drawing.Color.LightSkyBlue
        Me.loadInputF.ColoreFocus = System.Drawing.Color.Ivory
        Me.loadInputF.ConsentiZero = True
        Me.loadInputF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadInputF.Location = New System.Drawing.Point(487, 69)
        Me.loadInputF.MantieniColore = False
        Me.loadInputF.Multiline = True
        Me.loadInputF.Name = "pub_Ductus$"
        Me.loadInputF.NumeroCifreDecimali = 2
        Me.loadInputF.SempreDecimali = True
        Me.loadInputF.Size = New System.Drawing.Size(70, 22)
        Me.loadInputF.TabIndex = 90
        Me.loadInputF.Text = "0"
        Me.loadInputF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.loadInputF.Tronca = True
        Me.loadInputF.Valore = 0.0R
        Me.loadInputF.ValoreMassimo = 50.0R
        Me.loadInputF.ValoreMinimo = 0.0R
        '
        'loadInputE
        '
        Me.loadInputE.BackColor = System.Drawing.Color.LightSkyBlue
        Me.loadInputE.ColoreFocus = System.Drawing.Color.Ivory
        Me.loadInputE.ConsentiZero = True
        Me.loadInputE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadInputE.Location = New System.Drawing.Point(487, 47)
        Me.loadInputE.MantieniColore = False
        Me.loadInputE.Multiline = True
        Me.loadInputE.Name = "pub_Cq00$"
        Me.loadInputE.NumeroCifreDecimali = 2
        Me.loadInputE.SempreDecimali = True
        Me.loadInputE.Size = New System.Drawing.Size(70, 22)
        Me.loadInputE.TabIndex = 89
        Me.loadInputE.Text = "0"
        Me.loadInputE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.loadInputE.Tronca = True
        Me.loadInputE.Valore = 0.0R
        Me.loadInputE.ValoreMassimo = 50.0R
        Me.loadInputE.ValoreMinimo = 0.0R
        '
        'loadInputD
        '
        Me.loadInputD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.loadInputD.ColoreFocus = System.Drawing.Color.Ivory
        Me.loadInputD.ConsentiZero = True
        Me.loadInputD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadInputD.Location = New System.Drawing.Point(487, 25)
        Me.loadInputD.MantieniColore = False
        Me.loadInputD.Multiline = True
        Me.loadInputD.Name = "pub_Cps100$"
        Me.loadInputD.NumeroCifreDecimali = 2
        Me.loadInputD.SempreDecimali = True
        Me.loadInputD.Size = New System.Drawing.Size(70, 22)
        Me.loadInputD.TabIndex = 88
        Me.loadInputD.Text = "0"
        Me.loadInputD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.loadInputD.Tronca = True
        Me.loadInputD.Valore = 0.0R
        Me.loadInputD.ValoreMassimo = 50.0R
        Me.loadInputD.ValoreMinimo = 0.0R
        '
        'loadInputC
        '
        Me.loadInputC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.loadInputC.ColoreFocus = System.Drawing.Color.Ivory
        Me.loadInputC.ConsentiZero = True
        Me.loadInputC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadInputC.Location = New System.Drawing.Point(182, 69)
        Me.loadInputC.MantieniColore = False
        Me.loadInputC.Multiline = True
        Me.loadInputC.Name = "pub_Cp$"
        Me.loadInputC.NumeroCifreDecimali = 2
        Me.loadInputC.SempreDecimali = True
        Me.loadInputC.Size = New System.Drawing.Size(70, 22)
        Me.loadInputC.TabIndex = 87
        Me.loadInputC.Text = "0"
        Me.loadInputC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.loadInputC.Tronca = True
        Me.loadInputC.Valore = 0.0R
        Me.loadInputC.ValoreMassimo = 50.0R
        Me.loadInputC.ValoreMinimo = 0.0R
        '
        'loadInputB
        '
        Me.loadInputB.BackColor = System.Drawing.Color.LightSkyBlue
        Me.loadInputB.ColoreFocus = System.Drawing.Color.Ivory
        Me.loadInputB.ConsentiZero = True
        Me.loadInputB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadInputB.Location = New System.Drawing.Point(182, 47)
        Me.loadInputB.MantieniColore = False
        Me.loadInputB.Multiline = True
        Me.loadInputB.Name = "pub_Sh_0_95ok$"
        Me.loadInputB.NumeroCifreDecimali = 2
        Me.loadInputB.SempreDecimali = True
        Me.loadInputB.Size = New System.Drawing.Size(70, 22)
        Me.loadInputB.TabIndex = 86
        Me.loadInputB.Text = "0"
        Me.loadInputB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.loadInputB.Tronca = True
        Me.loadInputB.Valore = 0.0R
        Me.loadInputB.ValoreMassimo = 50.0R
        Me.loadInputB.ValoreMinimo = 0.0R
        '
        'loadInputA
        '
        Me.loadInputA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.loadInputA.ColoreFocus = System.Drawing.Color.Ivory
        Me.loadInputA.ConsentiZero = True
        Me.loadInputA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadInputA.Location = New System.Drawing.Point(182, 25)
        Me.loadInputA.MantieniColore = False
        Me.loadInputA.Multiline = True
        Me.loadInputA.Name = "pub_Sh_5_100ok$"
        Me.loadInputA.NumeroCifreDecimali = 2
        Me.loadInputA.SempreDecimali = True
        Me.loadInputA.Size = New System.Drawing.Size(70, 22)
        Me.loadInputA.TabIndex = 84
        Me.loadInputA.Text = "0"
        Me.loadInputA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.loadInputA.Tronca = True
        Me.loadInputA.Valore = 0.0R
        Me.loadInputA.ValoreMassimo = 50.0R
        Me.loadInputA.ValoreMinimo = 0.0R
        '
        'TypeLabel52
        '
        Me.TypeLabel52.BackColor = System.Drawing.Color.Transparent
        Me.TypeLabel52.Cursor = System.Windows.Forms.Cursors.Default
        Me.TypeLabel52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TypeLabel52.Location = New System.Drawing.Point(271, 69)
        Me.TypeLabel52.Name = "lbTipo_5"
        Me.TypeLabel52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TypeLabel52.Size = New System.Drawing.Size(210, 23)
        Me.TypeLabel52.TabIndex = 57
        Me.TypeLabel52.Text = "Ductus2 [m]"
        Me.TypeLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TypeLabel22
        '
        Me.TypeLabel22.BackColor = System.Drawing.Color.Transparent
        Me.TypeLabel22.Cursor = System.Windows.Forms.Cursors.Default
        Me.TypeLabel22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel22.ForeColor = System.Drawing.Color.Black
        Me.TypeLabel22.Location = New System.Drawing.Point(15, 69)
        Me.TypeLabel22.Name = "lbTipo_2"
        Me.TypeLabel22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TypeLabel22.Size = New System.Drawing.Size(162, 22)
        Me.TypeLabel22.TabIndex = 47
        Me.TypeLabel22.Text = "Coefficiente di forma [-]"
        Me.TypeLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TypeLabel42
        '
        Me.TypeLabel42.BackColor = System.Drawing.Color.Transparent
        Me.TypeLabel42.Cursor = System.Windows.Forms.Cursors.Default
        Me.TypeLabel42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel42.ForeColor = System.Drawing.Color.Black
        Me.TypeLabel42.Location = New System.Drawing.Point(271, 47)
        Me.TypeLabel42.Name = "lbTipo_4"
        Me.TypeLabel42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TypeLabel42.Size = New System.Drawing.Size(210, 22)
        Me.TypeLabel42.TabIndex = 5
        Me.TypeLabel42.Text = "Hall number [-]"
        Me.TypeLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TypeLabel32
        '
        Me.TypeLabel32.BackColor = System.Drawing.Color.Transparent
        Me.TypeLabel32.Cursor = System.Windows.Forms.Cursors.Default
        Me.TypeLabel32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel32.ForeColor = System.Drawing.Color.Black
        Me.TypeLabel32.Location = New System.Drawing.Point(271, 25)
        Me.TypeLabel32.Name = "lbTipo_3"
        Me.TypeLabel32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TypeLabel32.Size = New System.Drawing.Size(210, 22)
        Me.TypeLabel32.TabIndex = 4
        Me.TypeLabel32.Text = "Ps =Ps100x(Cps/0.47) [kN/m^2]"
        Me.TypeLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TypeLabel12
        '
        Me.TypeLabel12.BackColor = System.Drawing.Color.Transparent
        Me.TypeLabel12.Cursor = System.Windows.Forms.Cursors.Default
        Me.TypeLabel12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel12.ForeColor = System.Drawing.Color.Black
        Me.TypeLabel12.Location = New System.Drawing.Point(14, 47)
        Me.TypeLabel12.Name = "lbTipo_1"
        Me.TypeLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TypeLabel12.Size = New System.Drawing.Size(162, 22)
        Me.TypeLabel12.TabIndex = 3
        Me.TypeLabel12.Text = "Cq0 = 1.20 [kN/m^2]"
        Me.TypeLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TypeLabel02
        '
        Me.TypeLabel02.BackColor = System.Drawing.Color.Transparent
        Me.TypeLabel02.Cursor = System.Windows.Forms.Cursors.Default
        Me.TypeLabel02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel02.ForeColor = System.Drawing.Color.Black
        Me.TypeLabel02.Location = New System.Drawing.Point(14, 25)
        Me.TypeLabel02.Name = "lbTipo_0"
        Me.TypeLabel02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TypeLabel02.Size = New System.Drawing.Size(162, 22)
        Me.TypeLabel02.TabIndex = 2
        Me.TypeLabel02.Text = "Cps100 [-]"
        Me.TypeLabel02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mainTabControl
        '
        Me.mainTabControl.Controls.Add(Me.tabPage1)
        Me.mainTabControl.Controls.Add(Me.tabPage2)
        Me.mainTabControl.Controls.Add(Me.tabPage3)
        Me.mainTabControl.Controls.Add(Me.tabPage4)
        Me.mainTabControl.Controls.Add(Me.tabPageE)
        Me.mainTabControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainTabControl.Location = New System.Drawing.Point(12, 128)
        Me.mainTabControl.Name = "pub_finiture"
        Me.mainTabControl.SelectedIndex = 0
        Me.mainTabControl.Size = New System.Drawing.Size(481, 280)
        Me.mainTabControl.TabIndex = 85
        '
        'tabPage1
        '
        Me.tabPage1.Controls.Add(Me.SpecificationGroup2)
        Me.tabPage1.Location = New System.Drawing.Point(4, 23)
        Me.tabPage1.Name = "tabAngolare"
        Me.tabPage1.Size = New System.Drawing.Size(473, 253)
        Me.tabPage1.TabIndex = 1
        Me.tabPage1.Text = "CNR_1981_travi"
        Me.tabPage1.UseVisualStyleBackColor = True
        '
        'SpecificationGroup2
        '
        Me.SpecificationGroup2.BackColor = System.Drawing.Color.Transparent
        Me.SpecificationGroup2.Controls.Add(Me.coatingInput)
        Me.SpecificationGroup2.Controls.Add(Me.option1)
        Me.SpecificationGroup2.Controls.Add(Me.option2)
        Me.SpecificationGroup2.Controls.Add(Me.option3)
        Me.SpecificationGroup2.Controls.Add(Me.option4)
        Me.SpecificationGroup2.Controls.Add(Me.option5)
        Me.SpecificationGroup2.Controls.Add(Me.option6)
        Me.SpecificationGroup2.Controls.Add(Me.option7)
        Me.SpecificationGroup2.Controls.Add(Me.option8)
        Me.SpecificationGroup2.Controls.Add(Me.option9)
        Me.SpecificationGroup2.ForeColor = System.Drawing.Color.Blue
        Me.SpecificationGroup2.Location = New System.Drawing.Point(21, 14)
        Me.SpecificationGroup2.Name = "fraSpecificaCarichi_2"
        Me.SpecificationGroup2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpecificationGroup2.Size = New System.Drawing.Size(374, 224)
        Me.SpecificationGroup2.TabIndex = 77
        Me.SpecificationGroup2.TabStop = False
        Me.SpecificationGroup2.Text = "Diagrammi"
        '
        'coatingInput
        '
        Me.coatingInput.BackColor = System.Drawing.Color.LightSkyBlue
        Me.coatingInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.coatingInput.ConsentiZero = True
        Me.coatingInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coatingInput.Location = New System.Drawing.Point(144, 183)
        Me.coatingInput.MantieniColore = False
        Me.coatingInput.Multiline = True
        Me.coatingInput.Name = "pub_Sh_Cp25$"
        Me.coatingInput.NumeroCifreDecimali = 2
        Me.coatingInput.SempreDecimali = True
        Me.coatingInput.Size = New System.Drawing.Size(72, 20)
        Me.coatingInput.TabIndex = 86
        Me.coatingInput.Text = "0"
        Me.coatingInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.coatingInput.Tronca = True
        Me.coatingInput.Valore = 0.0R
        Me.coatingInput.ValoreMassimo = 20.0R
        Me.coatingInput.ValoreMinimo = 0.0R
        '
        'option1
        '
        Me.option1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option1.ForeColor = System.Drawing.Color.Blue
        Me.option1.Location = New System.Drawing.Point(8, 180)
        Me.option1.Name = "pub_Ag400ok$"
        Me.option1.Size = New System.Drawing.Size(208, 23)
        Me.option1.TabIndex = 64
        Me.option1.Text = "Angolare 75x75x3"
        '
        'option2
        '
        Me.option2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option2.ForeColor = System.Drawing.Color.Blue
        Me.option2.Location = New System.Drawing.Point(8, 160)
        Me.option2.Name = "pub_Ag320ok$"
        Me.option2.Size = New System.Drawing.Size(360, 20)
        Me.option2.TabIndex = 63
        Me.option2.Text = "Angolare 70x70x7"
        '
        'option3
        '
        Me.option3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option3.ForeColor = System.Drawing.Color.Blue
        Me.option3.Location = New System.Drawing.Point(8, 140)
        Me.option3.Name = "pub_Ag280ok$"
        Me.option3.Size = New System.Drawing.Size(360, 20)
        Me.option3.TabIndex = 62
        Me.option3.Text = "Angolare 70x70x6"
        '
        'option4
        '
        Me.option4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option4.ForeColor = System.Drawing.Color.Blue
        Me.option4.Location = New System.Drawing.Point(8, 120)
        Me.option4.Name = "pub_Ag240ok$"
        Me.option4.Size = New System.Drawing.Size(360, 20)
        Me.option4.TabIndex = 61
        Me.option4.Text = "Angolare 80x80x8 UNI T-184 "
        '
        'option5
        '
        Me.option5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option5.ForeColor = System.Drawing.Color.Blue
        Me.option5.Location = New System.Drawing.Point(8, 100)
        Me.option5.Name = "pub_Ag200ok$"
        Me.option5.Size = New System.Drawing.Size(360, 20)
        Me.option5.TabIndex = 60
        Me.option5.Text = "Angolare 70x70x5 UNI T-175"
        '
        'option6
        '
        Me.option6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option6.ForeColor = System.Drawing.Color.Blue
        Me.option6.Location = New System.Drawing.Point(8, 80)
        Me.option6.Name = "pub_Ag160ok$"
        Me.option6.Size = New System.Drawing.Size(360, 20)
        Me.option6.TabIndex = 59
        Me.option6.Text = "Angolare 65x65x6 UNI T-180"
        '
        'option7
        '
        Me.option7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option7.ForeColor = System.Drawing.Color.Blue
        Me.option7.Location = New System.Drawing.Point(8, 60)
        Me.option7.Name = "pub_Ag140ok$"
        Me.option7.Size = New System.Drawing.Size(360, 20)
        Me.option7.TabIndex = 58
        Me.option7.Text = "Angolare 65x65x5 UNI T-181"
        '
        'option8
        '
        Me.option8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option8.ForeColor = System.Drawing.Color.Blue
        Me.option8.Location = New System.Drawing.Point(8, 40)
        Me.option8.Name = "pub_Ag120ok$"
        Me.option8.Size = New System.Drawing.Size(360, 20)
        Me.option8.TabIndex = 57
        Me.option8.Text = "Angolare 60x60x5 UNI T-178"
        '
        'option9
        '
        Me.option9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option9.ForeColor = System.Drawing.Color.Blue
        Me.option9.Location = New System.Drawing.Point(8, 20)
        Me.option9.Name = "pub_Ag75ok$"
        Me.option9.Size = New System.Drawing.Size(360, 20)
        Me.option9.TabIndex = 56
        Me.option9.Text = "Angolare 45x45x5 UNI T-162"
        '
        'tabPage2
        '
        Me.tabPage2.Controls.Add(Me.SpecificationGroup7)
        Me.tabPage2.Location = New System.Drawing.Point(4, 23)
        Me.tabPage2.Name = "tabSelettivo"
        Me.tabPage2.Size = New System.Drawing.Size(473, 253)
        Me.tabPage2.TabIndex = 6
        Me.tabPage2.Text = "CNR_2003"
        Me.tabPage2.UseVisualStyleBackColor = True
        '
        'SpecificationGroup7
        '
        Me.SpecificationGroup7.BackColor = System.Drawing.Color.Transparent
        Me.SpecificationGroup7.Controls.Add(Me.floorInput)
        Me.SpecificationGroup7.Controls.Add(Me.option10)
        Me.SpecificationGroup7.Controls.Add(Me.option11)
        Me.SpecificationGroup7.Controls.Add(Me.option12)
        Me.SpecificationGroup7.Controls.Add(Me.option13)
        Me.SpecificationGroup7.Controls.Add(Me.option14)
        Me.SpecificationGroup7.Controls.Add(Me.option15)
        Me.SpecificationGroup7.Controls.Add(Me.option16)
        Me.SpecificationGroup7.Controls.Add(Me.option17)
        Me.SpecificationGroup7.Controls.Add(Me.option18)
        Me.SpecificationGroup7.Controls.Add(Me.option19)
        Me.SpecificationGroup7.Controls.Add(Me.option20)
        Me.SpecificationGroup7.Controls.Add(Me.option21)
        Me.SpecificationGroup7.Controls.Add(Me.option22)
        Me.SpecificationGroup7.Controls.Add(Me.option23)
        Me.SpecificationGroup7.Controls.Add(Me.option24)
        Me.SpecificationGroup7.Controls.Add(Me.option25)
        Me.SpecificationGroup7.Controls.Add(Me.option26)
        Me.SpecificationGroup7.ForeColor = System.Drawing.Color.Blue
        Me.SpecificationGroup7.Location = New System.Drawing.Point(16, 10)
        Me.SpecificationGroup7.Name = "fraSpecificaCarichi_7"
        Me.SpecificationGroup7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpecificationGroup7.Size = New System.Drawing.Size(451, 232)
        Me.SpecificationGroup7.TabIndex = 81
        Me.SpecificationGroup7.TabStop = False
        Me.SpecificationGroup7.Text = "Diagrammi"
        '
        'floorInput
        '
        Me.floorInput.BackColor = System.Drawing.Color.LightSkyBlue
        Me.floorInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.floorInput.ConsentiZero = True
        Me.floorInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.floorInput.Location = New System.Drawing.Point(239, 166)
        Me.floorInput.MantieniColore = False
        Me.floorInput.Multiline = True
        Me.floorInput.Name = "pub_Gk_P_presok$"
        Me.floorInput.NumeroCifreDecimali = 2
        Me.floorInput.SempreDecimali = True
        Me.floorInput.Size = New System.Drawing.Size(72, 20)
        Me.floorInput.TabIndex = 112
        Me.floorInput.Text = "0"
        Me.floorInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.floorInput.Tronca = True
        Me.floorInput.Valore = 0.0R
        Me.floorInput.ValoreMassimo = 20.0R
        Me.floorInput.ValoreMinimo = 0.0R
        '
        'option10
        '
        Me.option10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option10.ForeColor = System.Drawing.Color.Blue
        Me.option10.Location = New System.Drawing.Point(182, 140)
        Me.option10.Name = "pub_Sel_P12ok$"
        Me.option10.Size = New System.Drawing.Size(272, 20)
        Me.option10.TabIndex = 110
        Me.option10.Text = "Profilati in alluminio: colonna IPE L/800"
        '
        'option11
        '
        Me.option11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option11.ForeColor = System.Drawing.Color.Blue
        Me.option11.Location = New System.Drawing.Point(182, 120)
        Me.option11.Name = "pub_Sel_E15ok$"
        Me.option11.Size = New System.Drawing.Size(272, 20)
        Me.option11.TabIndex = 109
        Me.option11.Text = "Profilati in alluminio: colonna IPE L/500"
        '
        'option12
        '
        Me.option12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option12.ForeColor = System.Drawing.Color.Blue
        Me.option12.Location = New System.Drawing.Point(182, 100)
        Me.option12.Name = "pub_Sel_C13ok$"
        Me.option12.Size = New System.Drawing.Size(272, 20)
        Me.option12.TabIndex = 108
        Me.option12.Text = "Mensole caricate in cima con luce >0.5 m e <2 m"
        '
        'option13
        '
        Me.option13.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option13.ForeColor = System.Drawing.Color.Blue
        Me.option13.Location = New System.Drawing.Point(182, 80)
        Me.option13.Name = "pub_Sel_E14ok$"
        Me.option13.Size = New System.Drawing.Size(272, 20)
        Me.option13.TabIndex = 107
        Me.option13.Text = "Mensole caricate in cima"
        '
        'option14
        '
        Me.option14.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option14.ForeColor = System.Drawing.Color.Blue
        Me.option14.Location = New System.Drawing.Point(182, 60)
        Me.option14.Name = "pub_Sel_P11ok$"
        Me.option14.Size = New System.Drawing.Size(272, 20)
        Me.option14.TabIndex = 106
        Me.option14.Text = "Mensole caricate di estremita' "
        '
        'option15
        '
        Me.option15.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option15.ForeColor = System.Drawing.Color.Blue
        Me.option15.Location = New System.Drawing.Point(182, 40)
        Me.option15.Name = "pub_Sel_P10ok$"
        Me.option15.Size = New System.Drawing.Size(272, 20)
        Me.option15.TabIndex = 105
        Me.option15.Text = "Pareti divisorie"
        '
        'option16
        '
        Me.option16.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option16.ForeColor = System.Drawing.Color.Blue
        Me.option16.Location = New System.Drawing.Point(182, 20)
        Me.option16.Name = "pub_Sel_P8ok$"
        Me.option16.Size = New System.Drawing.Size(272, 20)
        Me.option16.TabIndex = 104
        Me.option16.Text = "Bracciolature e varchi"
        '
        'option17
        '
        Me.option17.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option17.ForeColor = System.Drawing.Color.Blue
        Me.option17.Location = New System.Drawing.Point(16, 200)
        Me.option17.Name = "pub_Sel_P7ok$"
        Me.option17.Size = New System.Drawing.Size(168, 20)
        Me.option17.TabIndex = 103
        Me.option17.Text = "Radiatori"
        '
        'option18
        '
        Me.option18.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option18.ForeColor = System.Drawing.Color.Blue
        Me.option18.Location = New System.Drawing.Point(16, 180)
        Me.option18.Name = "pub_Sel_P6ok$"
        Me.option18.Size = New System.Drawing.Size(168, 20)
        Me.option18.TabIndex = 102
        Me.option18.Text = "Bracciolature"
        '
        'option19
        '
        Me.option19.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option19.ForeColor = System.Drawing.Color.Blue
        Me.option19.Location = New System.Drawing.Point(16, 120)
        Me.option19.Name = "pub_Sel_P3ok$"
        Me.option19.Size = New System.Drawing.Size(168, 20)
        Me.option19.TabIndex = 101
        Me.option19.Text = "Maniglioni per finestre"
        '
        'option20
        '
        Me.option20.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option20.ForeColor = System.Drawing.Color.Blue
        Me.option20.Location = New System.Drawing.Point(16, 100)
        Me.option20.Name = "pub_Sel_P4ok$"
        Me.option20.Size = New System.Drawing.Size(168, 20)
        Me.option20.TabIndex = 100
        Me.option20.Text = "Corrimani"
        '
        'option21
        '
        Me.option21.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option21.ForeColor = System.Drawing.Color.Blue
        Me.option21.Location = New System.Drawing.Point(16, 80)
        Me.option21.Name = "pub_Sel_P5ok$"
        Me.option21.Size = New System.Drawing.Size(168, 20)
        Me.option21.TabIndex = 99
        Me.option21.Text = "Pensiline"
        '
        'option22
        '
        Me.option22.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option22.ForeColor = System.Drawing.Color.Blue
        Me.option22.Location = New System.Drawing.Point(16, 60)
        Me.option22.Name = "pub_Sel_P2ok$"
        Me.option22.Size = New System.Drawing.Size(168, 20)
        Me.option22.TabIndex = 98
        Me.option22.Text = "Maniglioni per scale"
        '
        'option23
        '
        Me.option23.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option23.ForeColor = System.Drawing.Color.Blue
        Me.option23.Location = New System.Drawing.Point(16, 40)
        Me.option23.Name = "pub_Sel_E6ok$"
        Me.option23.Size = New System.Drawing.Size(168, 20)
        Me.option23.TabIndex = 97
        Me.option23.Text = "Recinzioni varie"
        '
        'option24
        '
        Me.option24.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option24.ForeColor = System.Drawing.Color.Blue
        Me.option24.Location = New System.Drawing.Point(16, 20)
        Me.option24.Name = "pub_Sel_E3ok$"
        Me.option24.Size = New System.Drawing.Size(168, 20)
        Me.option24.TabIndex = 96
        Me.option24.Text = "Vetri (cond. di servizio)"
        '
        'option25
        '
        Me.option25.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option25.ForeColor = System.Drawing.Color.Blue
        Me.option25.Location = New System.Drawing.Point(16, 160)
        Me.option25.Name = "pub_Sel_E1ok$"
        Me.option25.Size = New System.Drawing.Size(168, 20)
        Me.option25.TabIndex = 95
        Me.option25.Text = "Grondaie in profilato *"
        '
        'option26
        '
        Me.option26.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option26.ForeColor = System.Drawing.Color.Blue
        Me.option26.Location = New System.Drawing.Point(16, 140)
        Me.option26.Name = ""
        Me.option26.Size = New System.Drawing.Size(168, 20)
        Me.option26.TabIndex = 94
        Me.option26.Text = ""
        '
        'tabPage3
        '
        Me.tabPage3.Controls.Add(Me.SpecificationGroup6)
        Me.tabPage3.Location = New System.Drawing.Point(4, 23)
        Me.tabPage3.Name = "tabPannelli"
        Me.tabPage3.Size = New System.Drawing.Size(473, 253)
        Me.tabPage3.TabIndex = 5
        Me.tabPage3.Text = "CNR_2009"
        Me.tabPage3.UseVisualStyleBackColor = True
        '
        'SpecificationGroup6
        '
        Me.SpecificationGroup6.BackColor = System.Drawing.Color.Transparent
        Me.SpecificationGroup6.Controls.Add(Me.waterproofInput)
        Me.SpecificationGroup6.Controls.Add(Me.option27)
        Me.SpecificationGroup6.Controls.Add(Me.option28)
        Me.SpecificationGroup6.Controls.Add(Me.option29)
        Me.SpecificationGroup6.ForeColor = System.Drawing.Color.Blue
        Me.SpecificationGroup6.Location = New System.Drawing.Point(21, 49)
        Me.SpecificationGroup6.Name = "fraSpecificaCarichi_6"
        Me.SpecificationGroup6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpecificationGroup6.Size = New System.Drawing.Size(408, 154)
        Me.SpecificationGroup6.TabIndex = 78
        Me.SpecificationGroup6.TabStop = False
        Me.SpecificationGroup6.Text = "Diagrammi"
        '
        'waterproofInput
        '
        Me.waterproofInput.BackColor = System.Drawing.Color.LightSkyBlue
        Me.waterproofInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.waterproofInput.ConsentiZero = True
        Me.waterproofInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.waterproofInput.Location = New System.Drawing.Point(237, 79)
        Me.waterproofInput.MantieniColore = False
        Me.waterproofInput.Multiline = True
        Me.waterproofInput.Name = "pub_Sh_Cp24ok$"
        Me.waterproofInput.NumeroCifreDecimali = 2
        Me.waterproofInput.SempreDecimali = True
        Me.waterproofInput.Size = New System.Drawing.Size(72, 20)
        Me.waterproofInput.TabIndex = 113
        Me.waterproofInput.Text = "0"
        Me.waterproofInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.waterproofInput.Tronca = True
        Me.waterproofInput.Valore = 0.0R
        Me.waterproofInput.ValoreMassimo = 20.0R
        Me.waterproofInput.ValoreMinimo = 0.0R
        '
        'option27
        '
        Me.option27.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option27.ForeColor = System.Drawing.Color.Blue
        Me.option27.Location = New System.Drawing.Point(16, 76)
        Me.option27.Name = "pub_ja_pan$"
        Me.option27.Size = New System.Drawing.Size(228, 23)
        Me.option27.TabIndex = 55
        Me.option27.Text = "Pannello con lato>0.4 m "
        '
        'option28
        '
        Me.option28.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option28.ForeColor = System.Drawing.Color.Blue
        Me.option28.Location = New System.Drawing.Point(16, 53)
        Me.option28.Name = "pub_ja_pan_64$"
        Me.option28.Size = New System.Drawing.Size(240, 23)
        Me.option28.TabIndex = 54
        Me.option28.Text = "Pannello con lato compreso tra 0.2 e 0.4 m "
        '
        'option29
        '
        Me.option29.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.option29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option29.ForeColor = System.Drawing.Color.Blue
        Me.option29.Location = New System.Drawing.Point(16, 30)
        Me.option29.Name = "pub_ja_pan_79$"
        Me.option29.Size = New System.Drawing.Size(240, 23)
        Me.option29.TabIndex = 53
        Me.option29.Text = "Pannello con lato compreso tra 0.2 e 0.4 m "
        '
        'tabPage4
        '
        Me.tabPage4.Controls.Add(Me.sidePanel)
        Me.tabPage4.Controls.Add(Me.SpecificLoadsGroup3)
        Me.tabPage4.Location = New System.Drawing.Point(4, 23)
        Me.tabPage4.Name = "tabMassetto"
        Me.tabPage4.Size = New System.Drawing.Size(473, 253)
        Me.tabPage4.TabIndex = 2
        Me.tabPage4.Text = "CNR_1990_massetti"
        Me.tabPage4.UseVisualStyleBackColor = True
        '
        'sidePanel
        '
        Me.sidePanel.BackColor = System.Drawing.Color.Azure
        Me.sidePanel.Controls.Add(Me.screedSlabInput)
        Me.sidePanel.Controls.Add(Me.massettoLabel)
        Me.sidePanel.Location = New System.Drawing.Point(327, 55)
        Me.sidePanel.Name = "Panel4"
        Me.sidePanel.Size = New System.Drawing.Size(129, 85)
        Me.sidePanel.TabIndex = 42
        '
        'screedSlabInput
        '
        Me.screedSlabInput.BackColor = System.Drawing.Color.LightSkyBlue
        Me.screedSlabInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.screedSlabInput.ConsentiZero = True
        Me.screedSlabInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.screedSlabInput.Location = New System.Drawing.Point(28, 49)
        Me.screedSlabInput.MantieniColore = False
        Me.screedSlabInput.Multiline = True
        Me.screedSlabInput.Name = "Sh_H9ok$"
        Me.screedSlabInput.NumeroCifreDecimali = 2
        Me.screedSlabInput.SempreDecimali = True
        Me.screedSlabInput.Size = New System.Drawing.Size(72, 20)
        Me.screedSlabInput.TabIndex = 86
        Me.screedSlabInput.Text = "0"
        Me.screedSlabInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.screedSlabInput.Tronca = True
        Me.screedSlabInput.Valore = 0.0R
        Me.screedSlabInput.ValoreMassimo = 20.0R
        Me.screedSlabInput.ValoreMinimo = 0.0R
        '
        'massettoLabel
        '
        Me.massettoLabel.BackColor = System.Drawing.Color.Transparent
        Me.massettoLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.massettoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massettoLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.massettoLabel.Location = New System.Drawing.Point(17, 7)
        Me.massettoLabel.Name = "lblMassetto0"
        Me.massettoLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.massettoLabel.Size = New System.Drawing.Size(94, 39)
        Me.massettoLabel.TabIndex = 25
        Me.massettoLabel.Text = "perim.non dispari"
        Me.massettoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpecificLoadsGroup3
        '
        Me.SpecificLoadsGroup3.BackColor = System.Drawing.Color.Transparent
        Me.SpecificLoadsGroup3.Controls.Add(Me.screedLoadInput)
        Me.SpecificLoadsGroup3.Controls.Add(Me.optionC5)
        Me.SpecificLoadsGroup3.Controls.Add(Me.optionC4)
        Me.SpecificLoadsGroup3.Controls.Add(Me.optionC3)
        Me.SpecificLoadsGroup3.Controls.Add(Me.optionC2)
        Me.SpecificLoadsGroup3.Controls.Add(Me.optionC1)
        Me.SpecificLoadsGroup3.ForeColor = System.Drawing.Color.Blue
        Me.SpecificLoadsGroup3.Location = New System.Drawing.Point(16, 50)
        Me.SpecificLoadsGroup3.Name = "fraSpecificaCarichi_3"
        Me.SpecificLoadsGroup3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpecificLoadsGroup3.Size = New System.Drawing.Size(305, 153)
        Me.SpecificLoadsGroup3.TabIndex = 76
        Me.SpecificLoadsGroup3.TabStop = False
        Me.SpecificLoadsGroup3.Text = "Diagrammi"
        '
        'screedLoadInput
        '
        Me.screedLoadInput.BackColor = System.Drawing.Color.LightSkyBlue
        Me.screedLoadInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.screedLoadInput.ConsentiZero = True
        Me.screedLoadInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.screedLoadInput.Location = New System.Drawing.Point(90, 112)
        Me.screedLoadInput.MantieniColore = False
        Me.screedLoadInput.Multiline = True
        Me.screedLoadInput.Name = "pub_Sh_Cp23ok$"
        Me.screedLoadInput.NumeroCifreDecimali = 2
        Me.screedLoadInput.SempreDecimali = True
        Me.screedLoadInput.Size = New System.Drawing.Size(72, 20)
        Me.screedLoadInput.TabIndex = 85
        Me.screedLoadInput.Text = "0"
        Me.screedLoadInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.screedLoadInput.Tronca = True
        Me.screedLoadInput.Valore = 0.0R
        Me.screedLoadInput.ValoreMassimo = 20.0R
        Me.screedLoadInput.ValoreMinimo = 0.0R
        '
        'optionC5
        '
        Me.optionC5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionC5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionC5.ForeColor = System.Drawing.Color.Blue
        Me.optionC5.Location = New System.Drawing.Point(19, 113)
        Me.optionC5.Name = "pub_Cp_12$"
        Me.optionC5.Size = New System.Drawing.Size(224, 20)
        Me.optionC5.TabIndex = 40
        Me.optionC5.Text = "Perimetro non dispari: 1/9"
        '
        'optionC4
        '
        Me.optionC4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionC4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionC4.ForeColor = System.Drawing.Color.Blue
        Me.optionC4.Location = New System.Drawing.Point(19, 90)
        Me.optionC4.Name = "pub_ma_Cp_XPS34_real$"
        Me.optionC4.Size = New System.Drawing.Size(288, 23)
        Me.optionC4.TabIndex = 39
        Me.optionC4.Text = "p.s.c. EPS 8 cm (100x14 Kg/mq) XPS real"
        '
        'optionC3
        '
        Me.optionC3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionC3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionC3.ForeColor = System.Drawing.Color.Blue
        Me.optionC3.Location = New System.Drawing.Point(19, 67)
        Me.optionC3.Name = "pub_ma_Cp_XPS34$"
        Me.optionC3.Size = New System.Drawing.Size(288, 23)
        Me.optionC3.TabIndex = 38
        Me.optionC3.Text = "p.s.c. EPS 8 cm (150x25 Kg/mq) 100x25 XPS"
        '
        'optionC2
        '
        Me.optionC2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionC2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionC2.ForeColor = System.Drawing.Color.Blue
        Me.optionC2.Location = New System.Drawing.Point(19, 44)
        Me.optionC2.Name = "pub_ma_Cp_C30_B330_220$"
        Me.optionC2.Size = New System.Drawing.Size(288, 23)
        Me.optionC2.TabIndex = 37
        Me.optionC2.Text = "C30_B330_H20_(100x25 +EPS10cm_TC)_Hall>3000"
        '
        'optionC1
        '
        Me.optionC1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionC1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionC1.ForeColor = System.Drawing.Color.Blue
        Me.optionC1.Location = New System.Drawing.Point(19, 21)
        Me.optionC1.Name = "pub_ma_Cp_C25_B225_220$"
        Me.optionC1.Size = New System.Drawing.Size(288, 23)
        Me.optionC1.TabIndex = 36
        Me.optionC1.Text = "C25_B225_H20_(100x25 + p.s.cm)_Hall>3000"
        '
        'tabPageE
        '
        Me.tabPageE.Controls.Add(Me.SpecificLoadsGroup4)
        Me.tabPageE.Location = New System.Drawing.Point(4, 23)
        Me.tabPageE.Name = "tabIsolamento"
        Me.tabPageE.Size = New System.Drawing.Size(473, 253)
        Me.tabPageE.TabIndex = 3
        Me.tabPageE.Text = "CNR_DT200"
        Me.tabPageE.UseVisualStyleBackColor = True
        '
        'SpecificLoadsGroup4
        '
        Me.SpecificLoadsGroup4.BackColor = System.Drawing.Color.Transparent
        Me.SpecificLoadsGroup4.Controls.Add(Me.tileInput1)
        Me.SpecificLoadsGroup4.Controls.Add(Me.tileInput2)
        Me.SpecificLoadsGroup4.Controls.Add(Me.tileInput3)
        Me.SpecificLoadsGroup4.Controls.Add(Me.optionD6)
        Me.SpecificLoadsGroup4.Controls.Add(Me.optionD3)
        Me.SpecificLoadsGroup4.Controls.Add(Me.optionD5)
        Me.SpecificLoadsGroup4.Controls.Add(Me.optionD4)
        Me.SpecificLoadsGroup4.Controls.Add(Me.optionD2)
        Me.SpecificLoadsGroup4.Controls.Add(Me.optionD1)
        Me.SpecificLoadsGroup4.ForeColor = System.Drawing.Color.Blue
        Me.SpecificLoadsGroup4.Location = New System.Drawing.Point(21, 16)
        Me.SpecificLoadsGroup4.Name = "fraSpecificaCarichi_4"
        Me.SpecificLoadsGroup4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpecificLoadsGroup4.Size = New System.Drawing.Size(413, 220)
        Me.SpecificLoadsGroup4.TabIndex = 75
        Me.SpecificLoadsGroup4.TabStop = False
        Me.SpecificLoadsGroup4.Text = "Diagrammi"
        '
        'tileInput1
        '
        Me.tileInput1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.tileInput1.ColoreFocus = System.Drawing.Color.Ivory
        Me.tileInput1.ConsentiZero = True
        Me.tileInput1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileInput1.Location = New System.Drawing.Point(284, 24)
        Me.tileInput1.MantieniColore = False
        Me.tileInput1.Multiline = True
        Me.tileInput1.Name = "pub_Sh_Cp22ok$"
        Me.tileInput1.NumeroCifreDecimali = 2
        Me.tileInput1.SempreDecimali = True
        Me.tileInput1.Size = New System.Drawing.Size(72, 20)
        Me.tileInput1.TabIndex = 88
        Me.tileInput1.Text = "0"
        Me.tileInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tileInput1.Tronca = True
        Me.tileInput1.Valore = 0.0R
        Me.tileInput1.ValoreMassimo = 20.0R
        Me.tileInput1.ValoreMinimo = 0.0R
        '
        'tileInput2
        '
        Me.tileInput2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.tileInput2.ColoreFocus = System.Drawing.Color.Ivory
        Me.tileInput2.ConsentiZero = True
        Me.tileInput2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileInput2.Location = New System.Drawing.Point(284, 47)
        Me.tileInput2.MantieniColore = False
        Me.tileInput2.Multiline = True
        Me.tileInput2.Name = "pub_Sh_Cp20ok$"
        Me.tileInput2.NumeroCifreDecimali = 2
        Me.tileInput2.SempreDecimali = True
        Me.tileInput2.Size = New System.Drawing.Size(72, 20)
        Me.tileInput2.TabIndex = 87
        Me.tileInput2.Text = "0"
        Me.tileInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tileInput2.Tronca = True
        Me.tileInput2.Valore = 0.0R
        Me.tileInput2.ValoreMassimo = 20.0R
        Me.tileInput2.ValoreMinimo = 0.0R
        '
        'tileInput3
        '
        Me.tileInput3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.tileInput3.ColoreFocus = System.Drawing.Color.Ivory
        Me.tileInput3.ConsentiZero = True
        Me.tileInput3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileInput3.Location = New System.Drawing.Point(168, 139)
        Me.tileInput3.MantieniColore = False
        Me.tileInput3.Multiline = True
        Me.tileInput3.Name = "pub_Sh_Cp19ok$"
        Me.tileInput3.NumeroCifreDecimali = 2
        Me.tileInput3.SempreDecimali = True
        Me.tileInput3.Size = New System.Drawing.Size(72, 20)
        Me.tileInput3.TabIndex = 86
        Me.tileInput3.Text = "0"
        Me.tileInput3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tileInput3.Tronca = True
        Me.tileInput3.Valore = 0.0R
        Me.tileInput3.ValoreMassimo = 20.0R
        Me.tileInput3.ValoreMinimo = 0.0R
        '
        'optionD6
        '
        Me.optionD6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionD6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionD6.ForeColor = System.Drawing.Color.Blue
        Me.optionD6.Location = New System.Drawing.Point(16, 139)
        Me.optionD6.Name = "pub_Is_P4ok$"
        Me.optionD6.Size = New System.Drawing.Size(224, 23)
        Me.optionD6.TabIndex = 39
        Me.optionD6.Text = "Perimetro non dispari: 1/9"
        '
        'optionD3
        '
        Me.optionD3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionD3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionD3.ForeColor = System.Drawing.Color.Blue
        Me.optionD3.Location = New System.Drawing.Point(16, 70)
        Me.optionD3.Name = "pub_Is_P3ok$"
        Me.optionD3.Size = New System.Drawing.Size(432, 23)
        Me.optionD3.TabIndex = 38
        Me.optionD3.Text = "100x25 XPS34"
        '
        'optionD5
        '
        Me.optionD5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionD5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionD5.ForeColor = System.Drawing.Color.Blue
        Me.optionD5.Location = New System.Drawing.Point(16, 116)
        Me.optionD5.Name = "pub_Is_P2ok$"
        Me.optionD5.Size = New System.Drawing.Size(432, 23)
        Me.optionD5.TabIndex = 37
        Me.optionD5.Text = "C30_B330_H20_(100x25 +EPS10cm_TC)_Hall>3000"
        '
        'optionD4
        '
        Me.optionD4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionD4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionD4.ForeColor = System.Drawing.Color.Blue
        Me.optionD4.Location = New System.Drawing.Point(16, 93)
        Me.optionD4.Name = "pub_Is_P10ok$"
        Me.optionD4.Size = New System.Drawing.Size(432, 23)
        Me.optionD4.TabIndex = 36
        Me.optionD4.Text = "EPS 10 cm dens.25 Kg/mc PH 100x14 Kg/mq"
        '
        'optionD2
        '
        Me.optionD2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionD2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionD2.ForeColor = System.Drawing.Color.Blue
        Me.optionD2.Location = New System.Drawing.Point(16, 47)
        Me.optionD2.Name = "pub_Is_P9ok$"
        Me.optionD2.Size = New System.Drawing.Size(288, 23)
        Me.optionD2.TabIndex = 35
        Me.optionD2.Text = "xps45 (modulo di coperture in pannelli)"
        '
        'optionD1
        '
        Me.optionD1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.optionD1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionD1.ForeColor = System.Drawing.Color.Blue
        Me.optionD1.Location = New System.Drawing.Point(16, 24)
        Me.optionD1.Name = "pub_Is_P1ok$"
        Me.optionD1.Size = New System.Drawing.Size(288, 23)
        Me.optionD1.TabIndex = 33
        Me.optionD1.Text = "Modulo in XPS3-4"
        '
        'noteLabel
        '
        Me.noteLabel.BackColor = System.Drawing.Color.Moccasin
        Me.noteLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.noteLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteLabel.Location = New System.Drawing.Point(0, 419)
        Me.noteLabel.Name = "pub_is_XPS45ok$"
        Me.noteLabel.Size = New System.Drawing.Size(641, 24)
        Me.noteLabel.TabIndex = 86
        Me.noteLabel.Text = "xps45 (modulo di coperture in pannelli)"
        Me.noteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'exitButton
        '
        Me.exitButton.BackColor = System.Drawing.Color.LightGreen
        Me.exitButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitButton.Image = Global.GARBETIA.My.Resources.Resources.WAYOUT
        Me.exitButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.exitButton.Location = New System.Drawing.Point(500, 358)
        Me.exitButton.Name = "pub_is_XPS34ok$"
        Me.exitButton.Size = New System.Drawing.Size(130, 50)
        Me.exitButton.TabIndex = 137
        Me.exitButton.Text = "Esci"
        Me.exitButton.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightCyan
        Me.GroupBox1.Controls.Add(Me.totalLoadInput)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(500, 151)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(130, 201)
        Me.GroupBox1.TabIndex = 138
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Targa MESA"
        '
        'totalLoadInput
        '
        Me.totalLoadInput.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.totalLoadInput.ColoreFocus = System.Drawing.Color.Ivory
        Me.totalLoadInput.ConsentiZero = True
        Me.totalLoadInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalLoadInput.Location = New System.Drawing.Point(25, 89)
        Me.totalLoadInput.MantieniColore = False
        Me.totalLoadInput.Multiline = True
        Me.totalLoadInput.Name = "pub_F_reaz$"
        Me.totalLoadInput.NumeroCifreDecimali = 2
        Me.totalLoadInput.ReadOnly = True
        Me.totalLoadInput.SempreDecimali = True
        Me.totalLoadInput.Size = New System.Drawing.Size(80, 22)
        Me.totalLoadInput.TabIndex = 91
        Me.totalLoadInput.Text = "0"
        Me.totalLoadInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.totalLoadInput.Tronca = True
        Me.totalLoadInput.Valore = 0.0R
        Me.totalLoadInput.ValoreMassimo = 50.0R
        Me.totalLoadInput.ValoreMinimo = 0.0R
        '
        'ELST_00_Carichi_Finiture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(641, 443)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.exitButton)
        Me.Controls.Add(Me.noteLabel)
        Me.Controls.Add(Me.mainTabControl)
        Me.Controls.Add(Me.fraRIPARTITI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_00_Carichi_Finiture"
        Me.Text = "ELST_00_Carichi_Finiture"
        Me.fraRIPARTITI.ResumeLayout(False)
        Me.fraRIPARTITI.PerformLayout()
        Me.mainTabControl.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.SpecificationGroup2.ResumeLayout(False)
        Me.SpecificationGroup2.PerformLayout()
        Me.tabPage2.ResumeLayout(False)
        Me.SpecificationGroup7.ResumeLayout(False)
        Me.SpecificationGroup7.PerformLayout()
        Me.tabPage3.ResumeLayout(False)
        Me.SpecificationGroup6.ResumeLayout(False)
        Me.SpecificationGroup6.PerformLayout()
        Me.tabPage4.ResumeLayout(False)
        Me.sidePanel.ResumeLayout(False)
        Me.sidePanel.PerformLayout()
        Me.SpecificLoadsGroup3.ResumeLayout(False)
        Me.SpecificLoadsGroup3.PerformLayout()
        Me.tabPageE.ResumeLayout(False)
        Me.SpecificLoadsGroup4.ResumeLayout(False)
        Me.SpecificLoadsGroup4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
