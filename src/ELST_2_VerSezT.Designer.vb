Partial Class ELST_2_VerSezT
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PrintButton = New System.Windows.Forms.Button
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.DetailTab = New System.Windows.Forms.TabPage
        Me.SectionPicture = New System.Windows.Forms.PictureBox
        Me.fraTipoDiSezione = New System.Windows.Forms.GroupBox
        Me.ShapeOptionA = New Opzione.opzione
        Me.ShapeOptionB = New Opzione.opzione
        Me.ShapeOptionC = New Opzione.opzione
        Me.ShapeOptionD = New Opzione.opzione
        Me.fraMateriali = New System.Windows.Forms.GroupBox
        Me.sMateriali2 = New System.Windows.Forms.Label
        Me.sMateriali1 = New System.Windows.Forms.Label
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox
        Me.cboTipoDiCls = New System.Windows.Forms.ComboBox
        Me.fraArmature = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.NumericBoxA = New BoxNumerico.BoxNumerico
        Me.NumericBoxB = New BoxNumerico.BoxNumerico
        Me.NumericBoxC = New BoxNumerico.BoxNumerico
        Me.NumericBoxD = New BoxNumerico.BoxNumerico
        Me.NumericBoxE = New BoxNumerico.BoxNumerico
        Me.NumericBoxF = New BoxNumerico.BoxNumerico
        Me.NumericBoxG = New BoxNumerico.BoxNumerico
        Me.NumericBoxH = New BoxNumerico.BoxNumerico
        Me.SteelBoxA = New FerriBox.ferribox
        Me.SteelBoxB = New FerriBox.ferribox
        Me.SteelBoxC = New FerriBox.ferribox
        Me.SteelBoxD = New FerriBox.ferribox
        Me.SteelBoxE = New FerriBox.ferribox
        Me.SteelBoxF = New FerriBox.ferribox
        Me.SteelBoxG = New FerriBox.ferribox
        Me.SteelBoxH = New FerriBox.ferribox
        Me.lblArmature05 = New System.Windows.Forms.Label
        Me.lblArmature06 = New System.Windows.Forms.Label
        Me.lblArmature07 = New System.Windows.Forms.Label
        Me.lblArmature08 = New System.Windows.Forms.Label
        Me.lblArmature04 = New System.Windows.Forms.Label
        Me.lblArmature03 = New System.Windows.Forms.Label
        Me.lblArmature02 = New System.Windows.Forms.Label
        Me.lblArmature01 = New System.Windows.Forms.Label
        Me.fraGeometria = New System.Windows.Forms.GroupBox
        Me.InputBox1 = New BoxNumerico.BoxNumerico
        Me.InputBox2 = New BoxNumerico.BoxNumerico
        Me.InputBox3 = New BoxNumerico.BoxNumerico
        Me.InputBox4 = New BoxNumerico.BoxNumerico
        Me.InputBox5 = New BoxNumerico.BoxNumerico
        Me.InputBox6 = New BoxNumerico.BoxNumerico
        Me.Group6Label = New System.Windows.Forms.Label
        Me.Group5Label = New System.Windows.Forms.Label
        Me.Group4Label = New System.Windows.Forms.Label
        Me.Group3Label = New System.Windows.Forms.Label
        Me.Group2Label = New System.Windows.Forms.Label
        Me.Group1Label = New System.Windows.Forms.Label
        Me.fraSollecitazioni = New System.Windows.Forms.GroupBox
        Me.NotaS = New System.Windows.Forms.Label
        Me.NoteInputBox1 = New BoxNumerico.BoxNumerico
        Me.NoteInputBox2 = New BoxNumerico.BoxNumerico
        Me.AxialForceLabel = New System.Windows.Forms.Label
        Me.MomentLabel = New System.Windows.Forms.Label
        Me.ResultsTab = New System.Windows.Forms.TabPage
        Me.BoxDisegno_Dominio = New System.Windows.Forms.PictureBox
        Me.fraRisultati = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.InputBox7 = New BoxNumerico.BoxNumerico
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.cmdEsci = New System.Windows.Forms.Button
        Me.cmdCalcola = New System.Windows.Forms.Button
        Me.NoteLabel2 = New System.Windows.Forms.Label
        Me.MainTabs.SuspendLayout()
        Me.DetailTab.SuspendLayout()
        CType(Me.SectionPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTipoDiSezione.SuspendLayout()
        Me.fraMateriali.SuspendLayout()
        Me.fraArmature.SuspendLayout()
        Me.fraGeometria.SuspendLayout()
        Me.fraSollecitazioni.SuspendLayout()
        Me.ResultsTab.SuspendLayout()
        CType(Me.BoxDisegno_Dominio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRisultati.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintButton
        '
        Me.PrintButton.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.PrintButton.BackgroundImage = My.Resources.Resources.Printer
        Me.PrintButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PrintButton.Location = New System.Drawing.Point(952, 226)
        Me.PrintButton.Name = "cmdStampare"
        Me.PrintButton.Size = New System.Drawing.Size(64, 48)
        Me.PrintButton.TabIndex = 7
        Me.PrintButton.UseVisualStyleBackColor = False
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.DetailTab)
        Me.MainTabs.Controls.Add(Me.ResultsTab)
        Me.MainTabs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabs.Location = New System.Drawing.Point(15, 5)
        Me.MainTabs.Name = "Tab"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(931, 539)
        Me.MainTabs.TabIndex = 6
        '
        'DetailTab
        '
        Me.DetailTab.BackColor = System.Drawing.Color.AliceBlue
        Me.DetailTab.BackgroundImage = My.Resources.Resources.quadretti
        Me.DetailTab.Controls.Add(Me.SectionPicture)
        Me.DetailTab.Controls.Add(Me.fraTipoDiSezione)
        Me.DetailTab.Controls.Add(Me.fraMateriali)
        Me.DetailTab.Controls.Add(Me.fraArmature)
        Me.DetailTab.Controls.Add(Me.fraGeometria)
        Me.DetailTab.Controls.Add(Me.fraSollecitazioni)
        Me.DetailTab.Location = New System.Drawing.Point(4, 23)
        Me.DetailTab.Name = "pgDati"
        Me.DetailTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DetailTab.Size = New System.Drawing.Size(923, 512)
        Me.DetailTab.TabIndex = 0
        Me.DetailTab.Text = "Dati Sezione"
        '
        'SectionPicture
        '
        Me.SectionPicture.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SectionPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionPicture.Location = New System.Drawing.Point(489, 269)
        Me.SectionPicture.Name = "cmdInvertiMN"
        Me.SectionPicture.Size = New System.Drawing.Size(308, 224)
        Me.SectionPicture.TabIndex = 90
        Me.SectionPicture.TabStop = False
        '
        'fraTipoDiSezione
        '
        Me.fraTipoDiSezione.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraTipoDiSezione.Controls.Add(Me.ShapeOptionA)
        Me.fraTipoDiSezione.Controls.Add(Me.ShapeOptionB)
        Me.fraTipoDiSezione.Controls.Add(Me.ShapeOptionC)
        Me.fraTipoDiSezione.Controls.Add(Me.ShapeOptionD)
        Me.fraTipoDiSezione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTipoDiSezione.ForeColor = System.Drawing.Color.Blue
        Me.fraTipoDiSezione.Location = New System.Drawing.Point(125, 35)
        Me.fraTipoDiSezione.Name = "fraTipoDiSezione"
        Me.fraTipoDiSezione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTipoDiSezione.Size = New System.Drawing.Size(672, 47)
        Me.fraTipoDiSezione.TabIndex = 0
        Me.fraTipoDiSezione.TabStop = False
        Me.fraTipoDiSezione.Text = " Tipo Sezione: "
        '
        'ShapeOptionA
        '
        Me.ShapeOptionA.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ShapeOptionA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShapeOptionA.ForeColor = System.Drawing.Color.Blue
        Me.ShapeOptionA.Location = New System.Drawing.Point(7, 15)
        Me.ShapeOptionA.Name = "optConBarra"
        Me.ShapeOptionA.Size = New System.Drawing.Size(110, 20)
        Me.ShapeOptionA.TabIndex = 0
        Me.ShapeOptionA.Text = "Con Barre"
        '
        'ShapeOptionB
        '
        Me.ShapeOptionB.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ShapeOptionB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShapeOptionB.ForeColor = System.Drawing.Color.Blue
        Me.ShapeOptionB.Location = New System.Drawing.Point(302, 15)
        Me.ShapeOptionB.Name = "optSenzaFerro"
        Me.ShapeOptionB.Size = New System.Drawing.Size(110, 20)
        Me.ShapeOptionB.TabIndex = 3
        Me.ShapeOptionB.Text = "Senza Ferro"
        '
        'ShapeOptionC
        '
        Me.ShapeOptionC.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ShapeOptionC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShapeOptionC.ForeColor = System.Drawing.Color.Blue
        Me.ShapeOptionC.Location = New System.Drawing.Point(186, 15)
        Me.ShapeOptionC.Name = "optSoloPiatto"
        Me.ShapeOptionC.Size = New System.Drawing.Size(110, 20)
        Me.ShapeOptionC.TabIndex = 2
        Me.ShapeOptionC.Text = "Solo Piatto"
        '
        'ShapeOptionD
        '
        Me.ShapeOptionD.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ShapeOptionD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShapeOptionD.ForeColor = System.Drawing.Color.Blue
        Me.ShapeOptionD.Location = New System.Drawing.Point(124, 15)
        Me.ShapeOptionD.Name = "optRettang"
        Me.ShapeOptionD.Size = New System.Drawing.Size(110, 20)
        Me.ShapeOptionD.TabIndex = 1
        Me.ShapeOptionD.Text = "Rettangolare"
        '
        'fraMateriali
        '
        Me.fraMateriali.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraMateriali.Controls.Add(Me.sMateriali2)
        Me.fraMateriali.Controls.Add(Me.sMateriali1)
        Me.fraMateriali.Controls.Add(Me.cboTipoDiFerro)
        Me.fraMateriali.Controls.Add(Me.cboTipoDiCls)
        Me.fraMateriali.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMateriali.ForeColor = System.Drawing.Color.Blue
        Me.fraMateriali.Location = New System.Drawing.Point(489, 93)
        Me.fraMateriali.Name = "fraMateriali"
        Me.fraMateriali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMateriali.Size = New System.Drawing.Size(308, 70)
        Me.fraMateriali.TabIndex = 3
        Me.fraMateriali.TabStop = False
        Me.fraMateriali.Text = " Materiali: "
        '
        'sMateriali2
        '
        Me.sMateriali2.BackColor = System.Drawing.Color.Transparent
        Me.sMateriali2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sMateriali2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMateriali2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sMateriali2.Location = New System.Drawing.Point(8, 40)
        Me.sMateriali2.Name = "sMateriali2"
        Me.sMateriali2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sMateriali2.Size = New System.Drawing.Size(55, 21)
        Me.sMateriali2.TabIndex = 3
        Me.sMateriali2.Text = "Ferro"
        Me.sMateriali2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMateriali1
        '
        Me.sMateriali1.BackColor = System.Drawing.Color.Transparent
        Me.sMateriali1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sMateriali1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMateriali1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sMateriali1.Location = New System.Drawing.Point(8, 16)
        Me.sMateriali1.Name = "sMateriali1"
        Me.sMateriali1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sMateriali1.Size = New System.Drawing.Size(55, 21)
        Me.sMateriali1.TabIndex = 2
        Me.sMateriali1.Text = "Calcestr."
        Me.sMateriali1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboTipoDiFerro
        '
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"B450C", "B450A", "F270", "Fe44"})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(72, 40)
        Me.cboTipoDiFerro.Name = "cboTipoDiFerro"
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(79, 21)
        Me.cboTipoDiFerro.TabIndex = 1
        '
        'cboTipoDiCls
        '
        Me.cboTipoDiCls.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cboTipoDiCls.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiCls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiCls.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiCls.Items.AddRange(New Object() {"C16/20", "C20/25", "C25/30", "C30/37", "C32/40", "C35/45", "C38/50", "C40/50", "C46/58"})
        Me.cboTipoDiCls.Location = New System.Drawing.Point(72, 16)
        Me.cboTipoDiCls.Name = "cboTipoDiCls"
        Me.cboTipoDiCls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiCls.Size = New System.Drawing.Size(79, 21)
        Me.cboTipoDiCls.TabIndex = 0
        '
        'fraArmature
        '
        Me.fraArmature.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraArmature.Controls.Add(Me.Label7)
        Me.fraArmature.Controls.Add(Me.Label5)
        Me.fraArmature.Controls.Add(Me.NumericBoxA)
        Me.fraArmature.Controls.Add(Me.NumericBoxB)
        Me.fraArmature.Controls.Add(Me.NumericBoxC)
        Me.fraArmature.Controls.Add(Me.NumericBoxD)
        Me.fraArmature.Controls.Add(Me.NumericBoxE)
        Me.fraArmature.Controls.Add(Me.NumericBoxF)
        Me.fraArmature.Controls.Add(Me.NumericBoxG)
        Me.fraArmature.Controls.Add(Me.NumericBoxH)
        Me.fraArmature.Controls.Add(Me.SteelBoxA)
        Me.fraArmature.Controls.Add(Me.SteelBoxB)
        Me.fraArmature.Controls.Add(Me.SteelBoxC)
        Me.fraArmature.Controls.Add(Me.SteelBoxD)
        Me.fraArmature.Controls.Add(Me.SteelBoxE)
        Me.fraArmature.Controls.Add(Me.SteelBoxF)
        Me.fraArmature.Controls.Add(Me.SteelBoxG)
        Me.fraArmature.Controls.Add(Me.SteelBoxH)
        Me.fraArmature.Controls.Add(Me.lblArmature05)
        Me.fraArmature.Controls.Add(Me.lblArmature06)
        Me.fraArmature.Controls.Add(Me.lblArmature07)
        Me.fraArmature.Controls.Add(Me.lblArmature08)
        Me.fraArmature.Controls.Add(Me.lblArmature04)
        Me.fraArmature.Controls.Add(Me.lblArmature03)
        Me.fraArmature.Controls.Add(Me.lblArmature02)
        Me.fraArmature.Controls.Add(Me.lblArmature01)
        Me.fraArmature.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArmature.ForeColor = System.Drawing.Color.Blue
        Me.fraArmature.Location = New System.Drawing.Point(125, 269)
        Me.fraArmature.Name = "fraArmature"
        Me.fraArmature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArmature.Size = New System.Drawing.Size(342, 224)
        Me.fraArmature.TabIndex = 2
        Me.fraArmature.TabStop = False
        Me.fraArmature.Text = "Armature: (area / distanza Dal centro - mm) "
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(83, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(120, 50)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Faccia Compressa (distanze variabili, valori decrescenti)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(205, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(90, 50)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Faccia Tesa (distanze fisse, valori crescenti)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericBoxA
        '
        Me.NumericBoxA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxA.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxA.ConsentiZero = True
        Me.NumericBoxA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxA.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxA.Location = New System.Drawing.Point(206, 186)
        Me.NumericBoxA.MantieniColore = False
        Me.NumericBoxA.Multiline = True
        Me.NumericBoxA.Name = "txtCF3"
        Me.NumericBoxA.NumeroCifreDecimali = 1
        Me.NumericBoxA.SempreDecimali = False
        Me.NumericBoxA.Size = New System.Drawing.Size(90, 18)
        Me.NumericBoxA.TabIndex = 15
        Me.NumericBoxA.Text = "0"
        Me.NumericBoxA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxA.Valore = 0
        Me.NumericBoxA.ValoreMassimo = 1000
        Me.NumericBoxA.ValoreMinimo = 0
        '
        'NumericBoxB
        '
        Me.NumericBoxB.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxB.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxB.ConsentiZero = True
        Me.NumericBoxB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxB.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxB.Location = New System.Drawing.Point(206, 168)
        Me.NumericBoxB.MantieniColore = False
        Me.NumericBoxB.Multiline = True
        Me.NumericBoxB.Name = "txtCF2"
        Me.NumericBoxB.NumeroCifreDecimali = 1
        Me.NumericBoxB.SempreDecimali = False
        Me.NumericBoxB.Size = New System.Drawing.Size(90, 18)
        Me.NumericBoxB.TabIndex = 13
        Me.NumericBoxB.Text = "0"
        Me.NumericBoxB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxB.Valore = 0
        Me.NumericBoxB.ValoreMassimo = 1000
        Me.NumericBoxB.ValoreMinimo = 0
        '
        'NumericBoxC
        '
        Me.NumericBoxC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxC.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxC.ConsentiZero = True
        Me.NumericBoxC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxC.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxC.Location = New System.Drawing.Point(206, 150)
        Me.NumericBoxC.MantieniColore = False
        Me.NumericBoxC.Multiline = True
        Me.NumericBoxC.Name = "txtCF1"
        Me.NumericBoxC.NumeroCifreDecimali = 1
        Me.NumericBoxC.SempreDecimali = False
        Me.NumericBoxC.Size = New System.Drawing.Size(90, 18)
        Me.NumericBoxC.TabIndex = 11
        Me.NumericBoxC.Text = "0"
        Me.NumericBoxC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxC.Valore = 0
        Me.NumericBoxC.ValoreMassimo = 1000
        Me.NumericBoxC.ValoreMinimo = 0
        '
        'NumericBoxD
        '
        Me.NumericBoxD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxD.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxD.ConsentiZero = True
        Me.NumericBoxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxD.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxD.Location = New System.Drawing.Point(206, 132)
        Me.NumericBoxD.MantieniColore = False
        Me.NumericBoxD.Multiline = True
        Me.NumericBoxD.Name = "txtCFs2"
        Me.NumericBoxD.NumeroCifreDecimali = 1
        Me.NumericBoxD.SempreDecimali = False
        Me.NumericBoxD.Size = New System.Drawing.Size(90, 18)
        Me.NumericBoxD.TabIndex = 9
        Me.NumericBoxD.Text = "0"
        Me.NumericBoxD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxD.Valore = 0
        Me.NumericBoxD.ValoreMassimo = 1000
        Me.NumericBoxD.ValoreMinimo = 0
        '
        'NumericBoxE
        '
        Me.NumericBoxE.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxE.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxE.ConsentiZero = True
        Me.NumericBoxE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxE.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxE.Location = New System.Drawing.Point(206, 114)
        Me.NumericBoxE.MantieniColore = False
        Me.NumericBoxE.Multiline = True
        Me.NumericBoxE.Name = "txtCFa1"
        Me.NumericBoxE.NumeroCifreDecimali = 1
        Me.NumericBoxE.SempreDecimali = False
        Me.NumericBoxE.Size = New System.Drawing.Size(90, 18)
        Me.NumericBoxE.TabIndex = 7
        Me.NumericBoxE.Text = "0"
        Me.NumericBoxE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxE.Valore = 0
        Me.NumericBoxE.ValoreMassimo = 1000
        Me.NumericBoxE.ValoreMinimo = 0
        '
        'NumericBoxF
        '
        Me.NumericBoxF.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxF.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxF.ConsentiZero = True
        Me.NumericBoxF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxF.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxF.Location = New System.Drawing.Point(206, 96)
        Me.NumericBoxF.MantieniColore = False
        Me.NumericBoxF.Multiline = True
        Me.NumericBoxF.Name = "txtCFi3"
        Me.NumericBoxF.NumeroCifreDecimali = 1
        Me.NumericBoxF.SempreDecimali = False
        Me.NumericBoxF.Size = New System.Drawing.Size(90, 18)
        Me.NumericBoxF.TabIndex = 5
        Me.NumericBoxF.Text = "0"
        Me.NumericBoxF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxF.Valore = 0
        Me.NumericBoxF.ValoreMassimo = 1000
        Me.NumericBoxF.ValoreMinimo = 0
        '
        'NumericBoxG
        '
        Me.NumericBoxG.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxG.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxG.ConsentiZero = True
        Me.NumericBoxG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxG.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxG.Location = New System.Drawing.Point(206, 78)
        Me.NumericBoxG.MantieniColore = False
        Me.NumericBoxG.Multiline = True
        Me.NumericBoxG.Name = "txtCFi2"
        Me.NumericBoxG.NumeroCifreDecimali = 1
        Me.NumericBoxG.SempreDecimali = False
        Me.NumericBoxG.Size = New System.Drawing.Size(90, 18)
        Me.NumericBoxG.TabIndex = 3
        Me.NumericBoxG.Text = "0"
        Me.NumericBoxG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxG.Valore = 0
        Me.NumericBoxG.ValoreMassimo = 1000
        Me.NumericBoxG.ValoreMinimo = 0
        '
        'NumericBoxH
        '
        Me.NumericBoxH.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxH.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxH.ConsentiZero = True
        Me.NumericBoxH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxH.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxH.Location = New System.Drawing.Point(206, 60)
        Me.NumericBoxH.MantieniColore = False
        Me.NumericBoxH.Multiline = True
        Me.NumericBoxH.Name = "txtCFi1"
        Me.NumericBoxH.NumeroCifreDecimali = 1
        Me.NumericBoxH.SempreDecimali = False
        Me.NumericBoxH.Size = New System.Drawing.Size(90, 18)
        Me.NumericBoxH.TabIndex = 1
        Me.NumericBoxH.Text = "0"
        Me.NumericBoxH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxH.Valore = 0
        Me.NumericBoxH.ValoreMassimo = 1000
        Me.NumericBoxH.ValoreMinimo = 0
        '
        'SteelBoxA
        '
        Me.SteelBoxA.BackColor = System.Drawing.Color.PaleTurquoise
        Me.SteelBoxA.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.SteelBoxA.Diametri = " da 8 a 25   "
        Me.SteelBoxA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelBoxA.Location = New System.Drawing.Point(86, 186)
        Me.SteelBoxA.MantieniColore = False
        Me.SteelBoxA.Multiline = True
        Me.SteelBoxA.Name = "cbog3"
        Me.SteelBoxA.Size = New System.Drawing.Size(120, 18)
        Me.SteelBoxA.TabIndex = 14
        Me.SteelBoxA.Testo = "Area B3"
        Me.SteelBoxA.Text = "0"
        Me.SteelBoxA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SteelBoxB
        '
        Me.SteelBoxB.BackColor = System.Drawing.Color.PaleTurquoise
        Me.SteelBoxB.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.SteelBoxB.Diametri = " da 8 a 25   "
        Me.SteelBoxB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelBoxB.Location = New System.Drawing.Point(86, 168)
        Me.SteelBoxB.MantieniColore = False
        Me.SteelBoxB.Multiline = True
        Me.SteelBoxB.Name = "cbAree3"
        Me.SteelBoxB.Size = New System.Drawing.Size(120, 18)
        Me.SteelBoxB.TabIndex = 12
        Me.SteelBoxB.Testo = "Area B2"
        Me.SteelBoxB.Text = "0"
        Me.SteelBoxB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SteelBoxC
        '
        Me.SteelBoxC.BackColor = System.Drawing.Color.PaleTurquoise
        Me.SteelBoxC.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.SteelBoxC.Diametri = " da 8 a 25   "
        Me.SteelBoxC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelBoxC.Location = New System.Drawing.Point(86, 150)
        Me.SteelBoxC.MantieniColore = False
        Me.SteelBoxC.Multiline = True
        Me.SteelBoxC.Name = "cbAree4"
        Me.SteelBoxC.Size = New System.Drawing.Size(120, 18)
        Me.SteelBoxC.TabIndex = 10
        Me.SteelBoxC.Testo = "Area B1"
        Me.SteelBoxC.Text = "0"
        Me.SteelBoxC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SteelBoxD
        '
        Me.SteelBoxD.BackColor = System.Drawing.Color.PaleTurquoise
        Me.SteelBoxD.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.SteelBoxD.Diametri = " da 8 a 25   "
        Me.SteelBoxD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelBoxD.Location = New System.Drawing.Point(86, 132)
        Me.SteelBoxD.MantieniColore = False
        Me.SteelBoxD.Multiline = True
        Me.SteelBoxD.Name = "cbAree1"
        Me.SteelBoxD.Size = New System.Drawing.Size(120, 18)
        Me.SteelBoxD.TabIndex = 8
        Me.SteelBoxD.Testo = "Area A2 "
        Me.SteelBoxD.Text = "0"
        Me.SteelBoxD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SteelBoxE
        '
        Me.SteelBoxE.BackColor = System.Drawing.Color.PaleTurquoise
        Me.SteelBoxE.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.SteelBoxE.Diametri = " da 8 a 25   "
        Me.SteelBoxE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelBoxE.Location = New System.Drawing.Point(86, 114)
        Me.SteelBoxE.MantieniColore = False
        Me.SteelBoxE.Multiline = True
        Me.SteelBoxE.Name = "cbAree5"
        Me.SteelBoxE.Size = New System.Drawing.Size(120, 18)
        Me.SteelBoxE.TabIndex = 6
        Me.SteelBoxE.Testo = "Area A1"
        Me.SteelBoxE.Text = "0"
        Me.SteelBoxE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SteelBoxF
        '
        Me.SteelBoxF.BackColor = System.Drawing.Color.PaleTurquoise
        Me.SteelBoxF.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.SteelBoxF.Diametri = " da 8 a 25   "
        Me.SteelBoxF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelBoxF.Location = New System.Drawing.Point(86, 96)
        Me.SteelBoxF.MantieniColore = False
        Me.SteelBoxF.Multiline = True
        Me.SteelBoxF.Name = "cbAree2"
        Me.SteelBoxF.Size = New System.Drawing.Size(120, 18)
        Me.SteelBoxF.TabIndex = 4
        Me.SteelBoxF.Testo = "Area S2"
        Me.SteelBoxF.Text = "0"
        Me.SteelBoxF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SteelBoxG
        '
        Me.SteelBoxG.BackColor = System.Drawing.Color.PaleTurquoise
        Me.SteelBoxG.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.SteelBoxG.Diametri = " da 8 a 25   "
        Me.SteelBoxG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelBoxG.Location = New System.Drawing.Point(86, 78)
        Me.SteelBoxG.MantieniColore = False
        Me.SteelBoxG.Multiline = True
        Me.SteelBoxG.Name = "cbAree6"
        Me.SteelBoxG.Size = New System.Drawing.Size(120, 18)
        Me.SteelBoxG.TabIndex = 2
        Me.SteelBoxG.Testo = "Area S1"
        Me.SteelBoxG.Text = "0"
        Me.SteelBoxG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SteelBoxH
        '
        Me.SteelBoxH.BackColor = System.Drawing.Color.PaleTurquoise
        Me.SteelBoxH.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.SteelBoxH.Diametri = " da 8 a 25   "
        Me.SteelBoxH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelBoxH.Location = New System.Drawing.Point(86, 60)
        Me.SteelBoxH.MantieniColore = False
        Me.SteelBoxH.Multiline = True
        Me.SteelBoxH.Name = "cbAree7"
        Me.SteelBoxH.Size = New System.Drawing.Size(120, 18)
        Me.SteelBoxH.TabIndex = 0
        Me.SteelBoxH.Testo = "Area I1"
        Me.SteelBoxH.Text = "0"
        Me.SteelBoxH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblArmature05
        '
        Me.lblArmature05.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature05.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature05.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature05.Location = New System.Drawing.Point(10, 132)
        Me.lblArmature05.Name = "lblArmature05"
        Me.lblArmature05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature05.Size = New System.Drawing.Size(70, 18)
        Me.lblArmature05.TabIndex = 22
        Me.lblArmature05.Text = "Lato A - 2"
        Me.lblArmature05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature06
        '
        Me.lblArmature06.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature06.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature06.Location = New System.Drawing.Point(10, 150)
        Me.lblArmature06.Name = "lblArmature06"
        Me.lblArmature06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature06.Size = New System.Drawing.Size(70, 18)
        Me.lblArmature06.TabIndex = 23
        Me.lblArmature06.Text = "Lato B - 1"
        Me.lblArmature06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature07
        '
        Me.lblArmature07.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature07.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature07.Location = New System.Drawing.Point(10, 168)
        Me.lblArmature07.Name = "lblArmature07"
        Me.lblArmature07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature07.Size = New System.Drawing.Size(70, 18)
        Me.lblArmature07.TabIndex = 24
        Me.lblArmature07.Text = "Lato B - 2"
        Me.lblArmature07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature08
        '
        Me.lblArmature08.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature08.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature08.Location = New System.Drawing.Point(10, 186)
        Me.lblArmature08.Name = "lblArmature08"
        Me.lblArmature08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature08.Size = New System.Drawing.Size(70, 18)
        Me.lblArmature08.TabIndex = 25
        Me.lblArmature08.Text = "Lato B - 3"
        Me.lblArmature08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature04
        '
        Me.lblArmature04.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature04.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature04.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature04.Location = New System.Drawing.Point(10, 114)
        Me.lblArmature04.Name = "lblArmature04"
        Me.lblArmature04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature04.Size = New System.Drawing.Size(70, 18)
        Me.lblArmature04.TabIndex = 21
        Me.lblArmature04.Text = "Lato A - 1"
        Me.lblArmature04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature03
        '
        Me.lblArmature03.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature03.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature03.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature03.Location = New System.Drawing.Point(10, 96)
        Me.lblArmature03.Name = "lblArmature03"
        Me.lblArmature03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature03.Size = New System.Drawing.Size(70, 18)
        Me.lblArmature03.TabIndex = 20
        Me.lblArmature03.Text = "Lato S - 2"
        Me.lblArmature03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature02
        '
        Me.lblArmature02.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature02.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature02.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature02.Location = New System.Drawing.Point(10, 78)
        Me.lblArmature02.Name = "lblArmature02"
        Me.lblArmature02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature02.Size = New System.Drawing.Size(70, 18)
        Me.lblArmature02.TabIndex = 19
        Me.lblArmature02.Text = "Lato S - 1"
        Me.lblArmature02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature01
        '
        Me.lblArmature01.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature01.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature01.Location = New System.Drawing.Point(10, 60)
        Me.lblArmature01.Name = "lblArmature01"
        Me.lblArmature01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature01.Size = New System.Drawing.Size(70, 18)
        Me.lblArmature01.TabIndex = 18
        Me.lblArmature01.Text = "Lato I"
        Me.lblArmature01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraGeometria
        '
        Me.fraGeometria.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraGeometria.Controls.Add(Me.InputBox1)
        Me.fraGeometria.Controls.Add(Me.InputBox2)
        Me.fraGeometria.Controls.Add(Me.InputBox3)
        Me.fraGeometria.Controls.Add(Me.InputBox4)
        Me.fraGeometria.Controls.Add(Me.InputBox5)
        Me.fraGeometria.Controls.Add(Me.InputBox6)
        Me.fraGeometria.Controls.Add(Me.Group6Label)
        Me.fraGeometria.Controls.Add(Me.Group5Label)
        Me.fraGeometria.Controls.Add(Me.Group4Label)
        Me.fraGeometria.Controls.Add(Me.Group3Label)
        Me.fraGeometria.Controls.Add(Me.Group2Label)
        Me.fraGeometria.Controls.Add(Me.Group1Label)
        Me.fraGeometria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGeometria.ForeColor = System.Drawing.Color.Blue
        Me.fraGeometria.Location = New System.Drawing.Point(125, 93)
        Me.fraGeometria.Name = "fraGeometria"
        Me.fraGeometria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGeometria.Size = New System.Drawing.Size(342, 161)
        Me.fraGeometria.TabIndex = 1
        Me.fraGeometria.TabStop = False
        Me.fraGeometria.Text = " Geometria sezione:  (mm) "
        '
        'InputBox1
        '
        Me.InputBox1.AcceptsReturn = True
        Me.InputBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InputBox1.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox1.ConsentiZero = True
        Me.InputBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox1.ForeColor = System.Drawing.Color.Black
        Me.InputBox1.Location = New System.Drawing.Point(168, 112)
        Me.InputBox1.MantieniColore = False
        Me.InputBox1.Multiline = True
        Me.InputBox1.Name = "txtGeoB"
        Me.InputBox1.NumeroCifreDecimali = 1
        Me.InputBox1.SempreDecimali = False
        Me.InputBox1.Size = New System.Drawing.Size(72, 18)
        Me.InputBox1.TabIndex = 5
        Me.InputBox1.Text = "0"
        Me.InputBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox1.Valore = 0
        Me.InputBox1.ValoreMassimo = 1000
        Me.InputBox1.ValoreMinimo = 0
        '
        'InputBox2
        '
        Me.InputBox2.AcceptsReturn = True
        Me.InputBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InputBox2.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox2.ConsentiZero = True
        Me.InputBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox2.ForeColor = System.Drawing.Color.Black
        Me.InputBox2.Location = New System.Drawing.Point(168, 94)
        Me.InputBox2.MantieniColore = False
        Me.InputBox2.Multiline = True
        Me.InputBox2.Name = "txtGeoH"
        Me.InputBox2.NumeroCifreDecimali = 1
        Me.InputBox2.SempreDecimali = False
        Me.InputBox2.Size = New System.Drawing.Size(72, 18)
        Me.InputBox2.TabIndex = 4
        Me.InputBox2.Text = "0"
        Me.InputBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox2.Valore = 0
        Me.InputBox2.ValoreMassimo = 1000
        Me.InputBox2.ValoreMinimo = 0
        '
        'InputBox3
        '
        Me.InputBox3.AcceptsReturn = True
        Me.InputBox3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InputBox3.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox3.ConsentiZero = True
        Me.InputBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox3.ForeColor = System.Drawing.Color.Black
        Me.InputBox3.Location = New System.Drawing.Point(168, 76)
        Me.InputBox3.MantieniColore = False
        Me.InputBox3.Multiline = True
        Me.InputBox3.Name = "txtGeoD2"
        Me.InputBox3.NumeroCifreDecimali = 1
        Me.InputBox3.SempreDecimali = False
        Me.InputBox3.Size = New System.Drawing.Size(72, 18)
        Me.InputBox3.TabIndex = 3
        Me.InputBox3.Text = "0"
        Me.InputBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox3.Valore = 0
        Me.InputBox3.ValoreMassimo = 1000
        Me.InputBox3.ValoreMinimo = 0
        '
        'InputBox4
        '
        Me.InputBox4.AcceptsReturn = True
        Me.InputBox4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InputBox4.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox4.ConsentiZero = True
        Me.InputBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox4.ForeColor = System.Drawing.Color.Black
        Me.InputBox4.Location = New System.Drawing.Point(168, 58)
        Me.InputBox4.MantieniColore = False
        Me.InputBox4.Multiline = True
        Me.InputBox4.Name = "txtGeoD1"
        Me.InputBox4.NumeroCifreDecimali = 1
        Me.InputBox4.SempreDecimali = False
        Me.InputBox4.Size = New System.Drawing.Size(72, 18)
        Me.InputBox4.TabIndex = 2
        Me.InputBox4.Text = "0"
        Me.InputBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox4.Valore = 0
        Me.InputBox4.ValoreMassimo = 1000
        Me.InputBox4.ValoreMinimo = 0
        '
        'InputBox5
        '
        Me.InputBox5.AcceptsReturn = True
        Me.InputBox5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InputBox5.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox5.ConsentiZero = True
        Me.InputBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox5.ForeColor = System.Drawing.Color.Black
        Me.InputBox5.Location = New System.Drawing.Point(168, 40)
        Me.InputBox5.MantieniColore = False
        Me.InputBox5.Multiline = True
        Me.InputBox5.Name = "txtGeoB2"
        Me.InputBox5.NumeroCifreDecimali = 1
        Me.InputBox5.SempreDecimali = False
        Me.InputBox5.Size = New System.Drawing.Size(72, 18)
        Me.InputBox5.TabIndex = 1
        Me.InputBox5.Text = "0"
        Me.InputBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox5.Valore = 0
        Me.InputBox5.ValoreMassimo = 1000
        Me.InputBox5.ValoreMinimo = 0
        '
        'InputBox6
        '
        Me.InputBox6.AcceptsReturn = True
        Me.InputBox6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InputBox6.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox6.ConsentiZero = True
        Me.InputBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox6.ForeColor = System.Drawing.Color.Black
        Me.InputBox6.Location = New System.Drawing.Point(168, 22)
        Me.InputBox6.MantieniColore = False
        Me.InputBox6.Multiline = True
        Me.InputBox6.Name = "txtGeoB1"
        Me.InputBox6.NumeroCifreDecimali = 1
        Me.InputBox6.SempreDecimali = False
        Me.InputBox6.Size = New System.Drawing.Size(72, 18)
        Me.InputBox6.TabIndex = 0
        Me.InputBox6.Text = "0"
        Me.InputBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox6.Valore = 0
        Me.InputBox6.ValoreMassimo = 1000
        Me.InputBox6.ValoreMinimo = 0
        '
        'Group6Label
        '
        Me.Group6Label.BackColor = System.Drawing.Color.Transparent
        Me.Group6Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Group6Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group6Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Group6Label.Location = New System.Drawing.Point(4, 112)
        Me.Group6Label.Name = "sG6"
        Me.Group6Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Group6Label.Size = New System.Drawing.Size(156, 18)
        Me.Group6Label.TabIndex = 11
        Me.Group6Label.Text = "Spessore anima:"
        Me.Group6Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Group5Label
        '
        Me.Group5Label.BackColor = System.Drawing.Color.Transparent
        Me.Group5Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Group5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group5Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Group5Label.Location = New System.Drawing.Point(4, 94)
        Me.Group5Label.Name = "sG5"
        Me.Group5Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Group5Label.Size = New System.Drawing.Size(156, 18)
        Me.Group5Label.TabIndex = 10
        Me.Group5Label.Text = "Altezza:"
        Me.Group5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Group4Label
        '
        Me.Group4Label.BackColor = System.Drawing.Color.Transparent
        Me.Group4Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Group4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group4Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Group4Label.Location = New System.Drawing.Point(4, 76)
        Me.Group4Label.Name = "sG4"
        Me.Group4Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Group4Label.Size = New System.Drawing.Size(156, 18)
        Me.Group4Label.TabIndex = 9
        Me.Group4Label.Text = "Spessore piatto sup.:"
        Me.Group4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Group3Label
        '
        Me.Group3Label.BackColor = System.Drawing.Color.Transparent
        Me.Group3Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Group3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group3Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Group3Label.Location = New System.Drawing.Point(4, 58)
        Me.Group3Label.Name = "sG3"
        Me.Group3Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Group3Label.Size = New System.Drawing.Size(156, 18)
        Me.Group3Label.TabIndex = 8
        Me.Group3Label.Text = "Spessore piatto inf.:"
        Me.Group3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Group2Label
        '
        Me.Group2Label.BackColor = System.Drawing.Color.Transparent
        Me.Group2Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Group2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group2Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Group2Label.Location = New System.Drawing.Point(4, 40)
        Me.Group2Label.Name = "sG2"
        Me.Group2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Group2Label.Size = New System.Drawing.Size(156, 18)
        Me.Group2Label.TabIndex = 7
        Me.Group2Label.Text = "Larghezza piatto sup.:"
        Me.Group2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Group1Label
        '
        Me.Group1Label.BackColor = System.Drawing.Color.Transparent
        Me.Group1Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Group1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group1Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Group1Label.Location = New System.Drawing.Point(4, 22)
        Me.Group1Label.Name = "sG1"
        Me.Group1Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Group1Label.Size = New System.Drawing.Size(156, 18)
        Me.Group1Label.TabIndex = 6
        Me.Group1Label.Text = "Larghezza piatto inf.:"
        Me.Group1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraSollecitazioni
        '
        Me.fraSollecitazioni.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraSollecitazioni.Controls.Add(Me.NotaS)
        Me.fraSollecitazioni.Controls.Add(Me.NoteInputBox1)
        Me.fraSollecitazioni.Controls.Add(Me.NoteInputBox2)
        Me.fraSollecitazioni.Controls.Add(Me.AxialForceLabel)
        Me.fraSollecitazioni.Controls.Add(Me.MomentLabel)
        Me.fraSollecitazioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSollecitazioni.ForeColor = System.Drawing.Color.Blue
        Me.fraSollecitazioni.Location = New System.Drawing.Point(489, 169)
        Me.fraSollecitazioni.Name = "fraSollecitazioni"
        Me.fraSollecitazioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSollecitazioni.Size = New System.Drawing.Size(308, 85)
        Me.fraSollecitazioni.TabIndex = 4
        Me.fraSollecitazioni.TabStop = False
        Me.fraSollecitazioni.Text = " Sollecitazioni (con M >0 - sezione tesa sotto):"
        '
        'NotaS
        '
        Me.NotaS.BackColor = System.Drawing.Color.PaleTurquoise
        Me.NotaS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NotaS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotaS.ForeColor = System.Drawing.Color.Black
        Me.NotaS.Location = New System.Drawing.Point(3, 68)
        Me.NotaS.Name = "NotaS"
        Me.NotaS.Size = New System.Drawing.Size(302, 14)
        Me.NotaS.TabIndex = 4
        Me.NotaS.Text = "sollecitazioni di combinaz. rara o frequente: NENs = NcC - NcT"
        Me.NotaS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoteInputBox1
        '
        Me.NoteInputBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NoteInputBox1.ColoreFocus = System.Drawing.Color.Ivory
        Me.NoteInputBox1.ConsentiZero = True
        Me.NoteInputBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteInputBox1.ForeColor = System.Drawing.Color.Black
        Me.NoteInputBox1.Location = New System.Drawing.Point(160, 44)
        Me.NoteInputBox1.MantieniColore = False
        Me.NoteInputBox1.Multiline = True
        Me.NoteInputBox1.Name = "txtSolleN"
        Me.NoteInputBox1.NumeroCifreDecimali = 2
        Me.NoteInputBox1.SempreDecimali = False
        Me.NoteInputBox1.Size = New System.Drawing.Size(80, 18)
        Me.NoteInputBox1.TabIndex = 1
        Me.NoteInputBox1.Text = "0"
        Me.NoteInputBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NoteInputBox1.Valore = 0
        Me.NoteInputBox1.ValoreMassimo = 10000000
        Me.NoteInputBox1.ValoreMinimo = -10000000
        '
        'NoteInputBox2
        '
        Me.NoteInputBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NoteInputBox2.ColoreFocus = System.Drawing.Color.Ivory
        Me.NoteInputBox2.ConsentiZero = True
        Me.NoteInputBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteInputBox2.ForeColor = System.Drawing.Color.Black
        Me.NoteInputBox2.Location = New System.Drawing.Point(160, 22)
        Me.NoteInputBox2.MantieniColore = False
        Me.NoteInputBox2.Multiline = True
        Me.NoteInputBox2.Name = "txtSolleM"
        Me.NoteInputBox2.NumeroCifreDecimali = 2
        Me.NoteInputBox2.SempreDecimali = False
        Me.NoteInputBox2.Size = New System.Drawing.Size(80, 18)
        Me.NoteInputBox2.TabIndex = 0
        Me.NoteInputBox2.Text = "0"
        Me.NoteInputBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NoteInputBox2.Valore = 0
        Me.NoteInputBox2.ValoreMassimo = 100000000
        Me.NoteInputBox2.ValoreMinimo = -100000000
        '
        'AxialForceLabel
        '
        Me.AxialForceLabel.BackColor = System.Drawing.Color.Transparent
        Me.AxialForceLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AxialForceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxialForceLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AxialForceLabel.Location = New System.Drawing.Point(16, 44)
        Me.AxialForceLabel.Name = "sS2"
        Me.AxialForceLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AxialForceLabel.Size = New System.Drawing.Size(140, 18)
        Me.AxialForceLabel.TabIndex = 3
        Me.AxialForceLabel.Text = "Forza sollecitante N (N):"
        Me.AxialForceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MomentLabel
        '
        Me.MomentLabel.BackColor = System.Drawing.Color.Transparent
        Me.MomentLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MomentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MomentLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MomentLabel.Location = New System.Drawing.Point(16, 20)
        Me.MomentLabel.Name = "sS1"
        Me.MomentLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MomentLabel.Size = New System.Drawing.Size(140, 18)
        Me.MomentLabel.TabIndex = 2
        Me.MomentLabel.Text = "Momento flettente M (Nm):"
        Me.MomentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultsTab
        '
        Me.ResultsTab.BackColor = System.Drawing.Color.AliceBlue
        Me.ResultsTab.BackgroundImage = My.Resources.Resources.quadretti
        Me.ResultsTab.Controls.Add(Me.BoxDisegno_Dominio)
        Me.ResultsTab.Controls.Add(Me.fraRisultati)
        Me.ResultsTab.Location = New System.Drawing.Point(4, 23)
        Me.ResultsTab.Name = "pgDisDom"
        Me.ResultsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ResultsTab.Size = New System.Drawing.Size(923, 512)
        Me.ResultsTab.TabIndex = 1
        Me.ResultsTab.Text = "Risultati e Dominio M-N della sezione"
        '
        'BoxDisegno_Dominio
        '
        Me.BoxDisegno_Dominio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BoxDisegno_Dominio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BoxDisegno_Dominio.Cursor = System.Windows.Forms.Cursors.Default
        Me.BoxDisegno_Dominio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BoxDisegno_Dominio.Location = New System.Drawing.Point(267, 6)
        Me.BoxDisegno_Dominio.Name = "BoxDisegno_Dominio"
        Me.BoxDisegno_Dominio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BoxDisegno_Dominio.Size = New System.Drawing.Size(650, 500)
        Me.BoxDisegno_Dominio.TabIndex = 124
        Me.BoxDisegno_Dominio.TabStop = False
        '
        'fraRisultati
        '
        Me.fraRisultati.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRisultati.Controls.Add(Me.Label1)
        Me.fraRisultati.Controls.Add(Me.InputBox7)
        Me.fraRisultati.Controls.Add(Me.MessageLabel)
        Me.fraRisultati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRisultati.ForeColor = System.Drawing.Color.Crimson
        Me.fraRisultati.Location = New System.Drawing.Point(6, 6)
        Me.fraRisultati.Name = "fraRisultati"
        Me.fraRisultati.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRisultati.Size = New System.Drawing.Size(254, 78)
        Me.fraRisultati.TabIndex = 0
        Me.fraRisultati.TabStop = False
        Me.fraRisultati.Text = " Risultati "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "La presenza delle barre non è stata"
        '
        'InputBox7
        '
        Me.InputBox7.BackColor = System.Drawing.Color.Gold
        Me.InputBox7.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox7.ConsentiZero = True
        Me.InputBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox7.ForeColor = System.Drawing.Color.Black
        Me.InputBox7.Location = New System.Drawing.Point(164, 10)
        Me.InputBox7.MantieniColore = False
        Me.InputBox7.Multiline = True
        Me.InputBox7.Name = "txtccyy"
        Me.InputBox7.NumeroCifreDecimali = 2
        Me.InputBox7.ReadOnly = True
        Me.InputBox7.SempreDecimali = False
        Me.InputBox7.Size = New System.Drawing.Size(80, 18)
        Me.InputBox7.TabIndex = 0
        Me.InputBox7.Text = "0"
        Me.InputBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox7.Valore = 0
        Me.InputBox7.ValoreMassimo = 10000000
        Me.InputBox7.ValoreMinimo = 0
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MessageLabel.Location = New System.Drawing.Point(8, 10)
        Me.MessageLabel.Name = "sR1"
        Me.MessageLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MessageLabel.Size = New System.Drawing.Size(150, 18)
        Me.MessageLabel.TabIndex = 1
        Me.MessageLabel.Text = "Luce della barra in cls:"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdEsci
        '
        Me.cmdEsci.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEsci.Image = My.Resources.Resources.WAYOUT
        Me.cmdEsci.Location = New System.Drawing.Point(952, 285)
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEsci.Size = New System.Drawing.Size(64, 48)
        Me.cmdEsci.TabIndex = 5
        Me.cmdEsci.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdEsci.UseVisualStyleBackColor = False
        '
        'cmdCalcola
        '
        Me.cmdCalcola.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCalcola.BackgroundImage = My.Resources.Resources.CALC
        Me.cmdCalcola.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdCalcola.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcola.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcola.Location = New System.Drawing.Point(952, 172)
        Me.cmdCalcola.Name = "cmdCalcola"
        Me.cmdCalcola.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcola.Size = New System.Drawing.Size(64, 48)
        Me.cmdCalcola.TabIndex = 4
        Me.cmdCalcola.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCalcola.UseVisualStyleBackColor = False
        '
        'NoteLabel2
        '
        Me.NoteLabel2.BackColor = System.Drawing.Color.ForestGreen
        Me.NoteLabel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NoteLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.NoteLabel2.Location = New System.Drawing.Point(0, 545)
        Me.NoteLabel2.Name = "lblTitolo"
        Me.NoteLabel2.Size = New System.Drawing.Size(1028, 20)
        Me.NoteLabel2.TabIndex = 8
        Me.NoteLabel2.Text = "[Etichetta]"
        Me.NoteLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ELST_2_VerSezT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1028, 565)
        Me.ControlBox = False
        Me.Controls.Add(Me.NoteLabel2)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.cmdEsci)
        Me.Controls.Add(Me.cmdCalcola)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Commessa GARBETIA ver. 15.0.0.0"
        Me.MainTabs.ResumeLayout(False)
        Me.DetailTab.ResumeLayout(False)
        CType(Me.SectionPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTipoDiSezione.ResumeLayout(False)
        Me.fraMateriali.ResumeLayout(False)
        Me.fraArmature.ResumeLayout(False)
        Me.fraArmature.PerformLayout()
        Me.fraGeometria.ResumeLayout(False)
        Me.fraGeometria.PerformLayout()
        Me.fraSollecitazioni.ResumeLayout(False)
        Me.fraSollecitazioni.PerformLayout()
        Me.ResultsTab.ResumeLayout(False)
        CType(Me.BoxDisegno_Dominio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRisultati.ResumeLayout(False)
        Me.fraRisultati.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
