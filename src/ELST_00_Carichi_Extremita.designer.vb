<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_00_Carichi_Estremità
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.fraCARICO = New System.Windows.Forms.GroupBox()
        Me.LoadBox2 = New BoxN.BoxN()
        Me.LoadBox1 = New BoxN.BoxN()
        Me.LoadLabel2 = New System.Windows.Forms.Label()
        Me.LoadLabel1 = New System.Windows.Forms.Label()
        Me.fraCOPPIA = New System.Windows.Forms.GroupBox()
        Me.TorqueBox2 = New BoxN.BoxN()
        Me.TorqueBox1 = New BoxN.BoxN()
        Me.TorqueLabel1 = New System.Windows.Forms.Label()
        Me.TorqueLabel2 = New System.Windows.Forms.Label()
        Me.LoadTabs = New System.Windows.Forms.TabControl()
        Me.LoadTabPage1 = New System.Windows.Forms.TabPage()
        Me.fraPesoPARAPETTO = New System.Windows.Forms.GroupBox()
        Me.ParapetWeightBox = New BoxN.BoxN()
        Me.ParapetWeightOption9 = New Opzione.opzione()
        Me.ParapetWeightOption8 = New Opzione.opzione()
        Me.ParapetWeightOption7 = New Opzione.opzione()
        Me.ParapetWeightOption6 = New Opzione.opzione()
        Me.ParapetWeightOption5 = New Opzione.opzione()
        Me.ParapetWeightOption4 = New Opzione.opzione()
        Me.ParapetWeightOption3 = New Opzione.opzione()
        Me.ParapetWeightOption2 = New Opzione.opzione()
        Me.ParapetWeightOption1 = New Opzione.opzione()
        Me.LoadTabPage2 = New System.Windows.Forms.TabPage()
        Me.fraSPINTAsuPARAPETTO = New System.Windows.Forms.GroupBox()
        Me.SpintaBox = New BoxN.BoxN()
        Me.ParapetHeightBox = New BoxN.BoxN()
        Me.SpintaOption12 = New Opzione.opzione()
        Me.SpintaOption11 = New Opzione.opzione()
        Me.SpintaOption10 = New Opzione.opzione()
        Me.SpintaLabel1 = New System.Windows.Forms.Label()
        Me.CommentLabel = New System.Windows.Forms.Label()
        Me.fraCARICO.SuspendLayout()
        Me.fraCOPPIA.SuspendLayout()
        Me.LoadTabs.SuspendLayout()
        Me.LoadTabPage1.SuspendLayout()
        Me.fraPesoPARAPETTO.SuspendLayout()
        Me.LoadTabPage2.SuspendLayout()
        Me.fraSPINTAsuPARAPETTO.SuspendLayout()
        Me.SuspendLayout()
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.LightGreen
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Image = Global.GARBETIA.My.Resources.Resources.WAYOUT
        Me.ExitButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExitButton.Location = New System.Drawing.Point(461, 374)
        Me.ExitButton.Name = "ESCI"
        Me.ExitButton.Size = New System.Drawing.Size(130, 45)
        Me.ExitButton.TabIndex = 138
        Me.ExitButton.Text = "ESCI   "
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'fraCARICO
        '
        Me.fraCARICO.BackColor = System.Drawing.Color.LightCyan
        Me.fraCARICO.Controls.Add(Me.LoadBox2)
        Me.fraCARICO.Controls.Add(Me.LoadBox1)
        Me.fraCARICO.Controls.Add(Me.LoadLabel2)
        Me.fraCARICO.Controls.Add(Me.LoadLabel1)
        Me.fraCARICO.ForeColor = System.Drawing.Color.Blue
        Me.fraCARICO.Location = New System.Drawing.Point(14, 14)
        Me.fraCARICO.Name = "fraCARICO"
        Me.fraCARICO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCARICO.Size = New System.Drawing.Size(240, 84)
        Me.fraCARICO.TabIndex = 139
        Me.fraCARICO.TabStop = False
        Me.fraCARICO.Text = "CARICO kg/m"
        '
        'LoadBox2
        '
        Me.LoadBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LoadBox2.ColoreFocus = System.Drawing.Color.Ivory
        Me.LoadBox2.ConsentiZero = True
        Me.LoadBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadBox2.Location = New System.Drawing.Point(128, 46)
        Me.LoadBox2.MantieniColore = False
        Me.LoadBox2.Multiline = True
        Me.LoadBox2.Name = "Carico1"
        Me.LoadBox2.NumeroCifreDecimali = 2
        Me.LoadBox2.SempreDecimali = True
        Me.LoadBox2.Size = New System.Drawing.Size(64, 22)
        Me.LoadBox2.TabIndex = 79
        Me.LoadBox2.Text = "0,00"
        Me.LoadBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LoadBox2.Tronca = True
        Me.LoadBox2.Valore = 0R
        Me.LoadBox2.ValoreMassimo = 1000R
        Me.LoadBox2.ValoreMinimo = 0R
        '
        'LoadBox1
        '
        Me.LoadBox1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LoadBox1.ColoreFocus = System.Drawing.Color.Ivory
        Me.LoadBox1.ConsentiZero = True
        Me.LoadBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadBox1.Location = New System.Drawing.Point(128, 24)
        Me.LoadBox1.MantieniColore = False
        Me.LoadBox1.Multiline = True
        Me.LoadBox1.Name = "Carico2"
        Me.LoadBox1.NumeroCifreDecimali = 2
        Me.LoadBox1.SempreDecimali = True
        Me.LoadBox1.Size = New System.Drawing.Size(64, 22)
        Me.LoadBox1.TabIndex = 78
        Me.LoadBox1.Text = "0,00"
        Me.LoadBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LoadBox1.Tronca = True
        Me.LoadBox1.Valore = 0R
        Me.LoadBox1.ValoreMassimo = 1000R
        Me.LoadBox1.ValoreMinimo = 0R
        '
        'LoadLabel2
        '
        Me.LoadLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel2.Location = New System.Drawing.Point(8, 46)
        Me.LoadLabel2.Name = "lblCARICO_2"
        Me.LoadLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel2.Size = New System.Drawing.Size(120, 22)
        Me.LoadLabel2.TabIndex = 3
        Me.LoadLabel2.Text = "Permanente"
        '
        'LoadLabel1
        '
        Me.LoadLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LoadLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel1.ForeColor = System.Drawing.Color.Blue
        Me.LoadLabel1.Location = New System.Drawing.Point(8, 24)
        Me.LoadLabel1.Name = "lblCARICO_1"
        Me.LoadLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel1.Size = New System.Drawing.Size(120, 22)
        Me.LoadLabel1.TabIndex = 1
        Me.LoadLabel1.Text = "Non Permanente"
        '
        'fraCOPPIA
        '
        Me.fraCOPPIA.BackColor = System.Drawing.Color.LightCyan
        Me.fraCOPPIA.Controls.Add(Me.TorqueBox2)
        Me.fraCOPPIA.Controls.Add(Me.TorqueBox1)
        Me.fraCOPPIA.Controls.Add(Me.TorqueLabel1)
        Me.fraCOPPIA.Controls.Add(Me.TorqueLabel2)
        Me.fraCOPPIA.ForeColor = System.Drawing.Color.Blue
        Me.fraCOPPIA.Location = New System.Drawing.Point(351, 14)
        Me.fraCOPPIA.Name = "fraCOPPIA"
        Me.fraCOPPIA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCOPPIA.Size = New System.Drawing.Size(240, 84)
        Me.fraCOPPIA.TabIndex = 140
        Me.fraCOPPIA.TabStop = False
        Me.fraCOPPIA.Text = "COPPIA ORIZZONTALE kg m l"
        '
        'TorqueBox2
        '
        Me.TorqueBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TorqueBox2.ColoreFocus = System.Drawing.Color.Ivory
        Me.TorqueBox2.ConsentiZero = True
        Me.TorqueBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TorqueBox2.Location = New System.Drawing.Point(152, 46)
        Me.TorqueBox2.MantieniColore = False
        Me.TorqueBox2.Multiline = True
        Me.TorqueBox2.Name = "Coppia2"
        Me.TorqueBox2.NumeroCifreDecimali = 2
        Me.TorqueBox2.SempreDecimali = True
        Me.TorqueBox2.Size = New System.Drawing.Size(64, 22)
        Me.TorqueBox2.TabIndex = 80
        Me.TorqueBox2.Text = "0,00"
        Me.TorqueBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TorqueBox2.Tronca = True
        Me.TorqueBox2.Valore = 0R
        Me.TorqueBox2.ValoreMassimo = 1000R
        Me.TorqueBox2.ValoreMinimo = 0R
        '
        'TorqueBox1
        '
        Me.TorqueBox1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TorqueBox1.ColoreFocus = System.Drawing.Color.Ivory
        Me.TorqueBox1.ConsentiZero = True
        Me.TorqueBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TorqueBox1.Location = New System.Drawing.Point(152, 24)
        Me.TorqueBox1.MantieniColore = False
        Me.TorqueBox1.Multiline = True
        Me.TorqueBox1.Name = "Coppia1"
        Me.TorqueBox1.NumeroCifreDecimali = 2
        Me.TorqueBox1.SempreDecimali = True
        Me.TorqueBox1.Size = New System.Drawing.Size(64, 22)
        Me.TorqueBox1.TabIndex = 79
        Me.TorqueBox1.Text = "0,00"
        Me.TorqueBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TorqueBox1.Tronca = True
        Me.TorqueBox1.Valore = 0R
        Me.TorqueBox1.ValoreMassimo = 1000R
        Me.TorqueBox1.ValoreMinimo = 0R
        '
        'TorqueLabel1
        '
        Me.TorqueLabel1.BackColor = System.Drawing.Color.Transparent
        Me.TorqueLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TorqueLabel1.ForeColor = System.Drawing.Color.Blue
        Me.TorqueLabel1.Location = New System.Drawing.Point(8, 24)
        Me.TorqueLabel1.Name = "lblCOPPIA_1"
        Me.TorqueLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TorqueLabel1.Size = New System.Drawing.Size(120, 22)
        Me.TorqueLabel1.TabIndex = 6
        Me.TorqueLabel1.Text = "Non Permanente"
        '
        'TorqueLabel2
        '
        Me.TorqueLabel2.BackColor = System.Drawing.Color.Transparent
        Me.TorqueLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TorqueLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TorqueLabel2.Location = New System.Drawing.Point(8, 48)
        Me.TorqueLabel2.Name = "lblCOPPIA_2"
        Me.TorqueLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TorqueLabel2.Size = New System.Drawing.Size(120, 22)
        Me.TorqueLabel2.TabIndex = 8
        Me.TorqueLabel2.Text = "Permanente"
        '
        'LoadTabs
        '
        Me.LoadTabs.Controls.Add(Me.LoadTabPage1)
        Me.LoadTabs.Controls.Add(Me.LoadTabPage2)
        Me.LoadTabs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadTabs.Location = New System.Drawing.Point(14, 104)
        Me.LoadTabs.Name = "SchedeCarichi"
        Me.LoadTabs.SelectedIndex = 0
        Me.LoadTabs.Size = New System.Drawing.Size(577, 265)
        Me.LoadTabs.TabIndex = 141
        '
        'LoadTabPage1
        '
        Me.LoadTabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LoadTabPage1.Controls.Add(Me.fraPesoPARAPETTO)
        Me.LoadTabPage1.Location = New System.Drawing.Point(4, 24)
        Me.LoadTabPage1.Name = "TabPage1"
        Me.LoadTabPage1.Size = New System.Drawing.Size(569, 237)
        Me.LoadTabPage1.TabIndex = 0
        Me.LoadTabPage1.Text = "PESO PARAPETTO"
        '
        'fraPesoPARAPETTO
        '
        Me.fraPesoPARAPETTO.BackColor = System.Drawing.Color.Transparent
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightBox)
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightOption9)
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightOption8)
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightOption7)
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightOption6)
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightOption5)
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightOption4)
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightOption3)
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightOption2)
        Me.fraPesoPARAPETTO.Controls.Add(Me.ParapetWeightOption1)
        Me.fraPesoPARAPETTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPesoPARAPETTO.ForeColor = System.Drawing.Color.Maroon
        Me.fraPesoPARAPETTO.Location = New System.Drawing.Point(15, 14)
        Me.fraPesoPARAPETTO.Name = "fraPesoPARAPETTO"
        Me.fraPesoPARAPETTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPesoPARAPETTO.Size = New System.Drawing.Size(541, 210)
        Me.fraPesoPARAPETTO.TabIndex = 11
        Me.fraPesoPARAPETTO.TabStop = False
        Me.fraPesoPARAPETTO.Text = "PESO DEL PARAPETTO kg/m2"
        '
        'ParapetWeightBox
        '
        Me.ParapetWeightBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ParapetWeightBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.ParapetWeightBox.ConsentiZero = True
        Me.ParapetWeightBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightBox.Location = New System.Drawing.Point(210, 181)
        Me.ParapetWeightBox.MantieniColore = False
        Me.ParapetWeightBox.Multiline = True
        Me.ParapetWeightBox.Name = "PesoParapetto"
        Me.ParapetWeightBox.NumeroCifreDecimali = 2
        Me.ParapetWeightBox.SempreDecimali = True
        Me.ParapetWeightBox.Size = New System.Drawing.Size(64, 22)
        Me.ParapetWeightBox.TabIndex = 83
        Me.ParapetWeightBox.Text = "0,00"
        Me.ParapetWeightBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ParapetWeightBox.Tronca = True
        Me.ParapetWeightBox.Valore = 0R
        Me.ParapetWeightBox.ValoreMassimo = 100R
        Me.ParapetWeightBox.ValoreMinimo = 0R
        '
        'ParapetWeightOption9
        '
        Me.ParapetWeightOption9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ParapetWeightOption9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightOption9.ForeColor = System.Drawing.Color.Blue
        Me.ParapetWeightOption9.Location = New System.Drawing.Point(16, 182)
        Me.ParapetWeightOption9.Name = "Opzione9"
        Me.ParapetWeightOption9.Size = New System.Drawing.Size(188, 20)
        Me.ParapetWeightOption9.TabIndex = 30
        Me.ParapetWeightOption9.Text = "Altro (specificare) Kg/m2"
        '
        'ParapetWeightOption8
        '
        Me.ParapetWeightOption8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ParapetWeightOption8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightOption8.ForeColor = System.Drawing.Color.Blue
        Me.ParapetWeightOption8.Location = New System.Drawing.Point(16, 162)
        Me.ParapetWeightOption8.Name = "Opzione8"
        Me.ParapetWeightOption8.Size = New System.Drawing.Size(519, 20)
        Me.ParapetWeightOption8.TabIndex = 29
        Me.ParapetWeightOption8.Text = "Parapetto metallico corredato con Interasse dei pilastri minore o uguale a m 1,0 " & _
    "e riempimento interposto del peso di Kg 3 al m2 = 34 KG/m2"
        '
        'ParapetWeightOption7
        '
        Me.ParapetWeightOption7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ParapetWeightOption7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightOption7.ForeColor = System.Drawing.Color.Blue
        Me.ParapetWeightOption7.Location = New System.Drawing.Point(16, 142)
        Me.ParapetWeightOption7.Name = "Opzione7"
        Me.ParapetWeightOption7.Size = New System.Drawing.Size(519, 20)
        Me.ParapetWeightOption7.TabIndex = 28
        Me.ParapetWeightOption7.Text = "Parapetto costituito da Pilastri Opportunamente distanziati e riempimento in cris" & _
    "tallo (kg3 al m2) o, in alternativa, vetro stratificato, National Standard, Spes" & _
    "sore 7 mm."
        '
        'ParapetWeightOption6
        '
        Me.ParapetWeightOption6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ParapetWeightOption6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightOption6.ForeColor = System.Drawing.Color.Blue
        Me.ParapetWeightOption6.Location = New System.Drawing.Point(16, 122)
        Me.ParapetWeightOption6.Name = "Opzione6"
        Me.ParapetWeightOption6.Size = New System.Drawing.Size(519, 20)
        Me.ParapetWeightOption6.TabIndex = 27
        Me.ParapetWeightOption6.Text = "Parapetto in lamiera metallica(acciaio o altro) o legno (kg 5 al m2)"
        '
        'ParapetWeightOption5
        '
        Me.ParapetWeightOption5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ParapetWeightOption5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightOption5.ForeColor = System.Drawing.Color.Blue
        Me.ParapetWeightOption5.Location = New System.Drawing.Point(16, 102)
        Me.ParapetWeightOption5.Name = "Opzione5"
        Me.ParapetWeightOption5.Size = New System.Drawing.Size(519, 20)
        Me.ParapetWeightOption5.TabIndex = 26
        Me.ParapetWeightOption5.Text = "Parapetto pieno di solo cristallo (kg/m2 pari a 35 per spessore 8 mm e kg/m2 42 p" & _
    "er spessore 10 mm)"
        '
        'ParapetWeightOption4
        '
        Me.ParapetWeightOption4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ParapetWeightOption4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightOption4.ForeColor = System.Drawing.Color.Blue
        Me.ParapetWeightOption4.Location = New System.Drawing.Point(16, 82)
        Me.ParapetWeightOption4.Name = "Opzione4"
        Me.ParapetWeightOption4.Size = New System.Drawing.Size(519, 20)
        Me.ParapetWeightOption4.TabIndex = 25
        Me.ParapetWeightOption4.Text = "Parapetto murario e pareti tamponamento vetrate"
        '
        'ParapetWeightOption3
        '
        Me.ParapetWeightOption3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ParapetWeightOption3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightOption3.ForeColor = System.Drawing.Color.Blue
        Me.ParapetWeightOption3.Location = New System.Drawing.Point(16, 62)
        Me.ParapetWeightOption3.Name = "Opzione3"
        Me.ParapetWeightOption3.Size = New System.Drawing.Size(519, 20)
        Me.ParapetWeightOption3.TabIndex = 24
        Me.ParapetWeightOption3.Text = "parapetto in carpenteria metallica e riempimento interposto con pesi minori o ugu" & _
    "ali di (kg2,5 al m2)"
        '
        'ParapetWeightOption2
        '
        Me.ParapetWeightOption2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ParapetWeightOption2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightOption2.ForeColor = System.Drawing.Color.Blue
        Me.ParapetWeightOption2.Location = New System.Drawing.Point(16, 42)
        Me.ParapetWeightOption2.Name = "Opzione2"
        Me.ParapetWeightOption2.Size = New System.Drawing.Size(519, 20)
        Me.ParapetWeightOption2.TabIndex = 23
        Me.ParapetWeightOption2.Text = "Parapetto murario e copertina con profilo rettangolare (h cm 12 L cm 30), con ele" & _
    "menti in laterizio posati a mattone (kg 55 al m2)"
        '
        'ParapetWeightOption1
        '
        Me.ParapetWeightOption1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ParapetWeightOption1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetWeightOption1.ForeColor = System.Drawing.Color.Blue
        Me.ParapetWeightOption1.Location = New System.Drawing.Point(16, 20)
        Me.ParapetWeightOption1.Name = "Opzione1"
        Me.ParapetWeightOption1.Size = New System.Drawing.Size(519, 20)
        Me.ParapetWeightOption1.TabIndex = 22
        Me.ParapetWeightOption1.Text = "Parapetto murario e copertina con profilo a piatto L 40(kg 70 al m2)"
        '
        'LoadTabPage2
        '
        Me.LoadTabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LoadTabPage2.Controls.Add(Me.fraSPINTAsuPARAPETTO)
        Me.LoadTabPage2.Location = New System.Drawing.Point(4, 24)
        Me.LoadTabPage2.Name = "TabPage2"
        Me.LoadTabPage2.Size = New System.Drawing.Size(569, 237)
        Me.LoadTabPage2.TabIndex = 1
        Me.LoadTabPage2.Text = "SPINTA SU PARAPETTO"
        '
        'fraSPINTAsuPARAPETTO
        '
        Me.fraSPINTAsuPARAPETTO.BackColor = System.Drawing.Color.Transparent
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.SpintaBox)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.ParapetHeightBox)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.SpintaOption12)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.SpintaOption11)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.SpintaOption10)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.SpintaLabel1)
        Me.fraSPINTAsuPARAPETTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSPINTAsuPARAPETTO.ForeColor = System.Drawing.Color.Maroon
        Me.fraSPINTAsuPARAPETTO.Location = New System.Drawing.Point(44, 35)
        Me.fraSPINTAsuPARAPETTO.Name = "fraSPINTAsuPARAPETTO"
        Me.fraSPINTAsuPARAPETTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSPINTAsuPARAPETTO.Size = New System.Drawing.Size(440, 168)
        Me.fraSPINTAsuPARAPETTO.TabIndex = 23
        Me.fraSPINTAsuPARAPETTO.TabStop = False
        Me.fraSPINTAsuPARAPETTO.Text = "SPINTA SU PARAPETTO kN/m (forza) =kg/m(massa)"
        '
        'SpintaBox
        '
        Me.SpintaBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SpintaBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SpintaBox.ConsentiZero = True
        Me.SpintaBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpintaBox.Location = New System.Drawing.Point(334, 120)
        Me.SpintaBox.MantieniColore = False
        Me.SpintaBox.Multiline = True
        Me.SpintaBox.Name = "SpintaUnitaria"
        Me.SpintaBox.NumeroCifreDecimali = 2
        Me.SpintaBox.SempreDecimali = True
        Me.SpintaBox.Size = New System.Drawing.Size(64, 22)
        Me.SpintaBox.TabIndex = 82
        Me.SpintaBox.Text = "0,00"
        Me.SpintaBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SpintaBox.Tronca = True
        Me.SpintaBox.Valore = 0R
        Me.SpintaBox.ValoreMassimo = 15R
        Me.SpintaBox.ValoreMinimo = 0R
        '
        'ParapetHeightBox
        '
        Me.ParapetHeightBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ParapetHeightBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.ParapetHeightBox.ConsentiZero = True
        Me.ParapetHeightBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParapetHeightBox.Location = New System.Drawing.Point(198, 24)
        Me.ParapetHeightBox.MantieniColore = False
        Me.ParapetHeightBox.Multiline = True
        Me.ParapetHeightBox.Name = "AltezzaCorrimano"
        Me.ParapetHeightBox.NumeroCifreDecimali = 2
        Me.ParapetHeightBox.SempreDecimali = True
        Me.ParapetHeightBox.Size = New System.Drawing.Size(64, 22)
        Me.ParapetHeightBox.TabIndex = 81
        Me.ParapetHeightBox.Text = "0,00"
        Me.ParapetHeightBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ParapetHeightBox.Tronca = True
        Me.ParapetHeightBox.Valore = 0R
        Me.ParapetHeightBox.ValoreMassimo = 5R
        Me.ParapetHeightBox.ValoreMinimo = 0R
        '
        'SpintaOption12
        '
        Me.SpintaOption12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SpintaOption12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpintaOption12.ForeColor = System.Drawing.Color.Blue
        Me.SpintaOption12.Location = New System.Drawing.Point(48, 120)
        Me.SpintaOption12.Name = "Opzione12"
        Me.SpintaOption12.Size = New System.Drawing.Size(280, 24)
        Me.SpintaOption12.TabIndex = 36
        Me.SpintaOption12.Text = "Area risulta ""affollata"" "
        '
        'SpintaOption11
        '
        Me.SpintaOption11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SpintaOption11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpintaOption11.ForeColor = System.Drawing.Color.Blue
        Me.SpintaOption11.Location = New System.Drawing.Point(48, 88)
        Me.SpintaOption11.Name = "Opzione11"
        Me.SpintaOption11.Size = New System.Drawing.Size(280, 24)
        Me.SpintaOption11.TabIndex = 35
        Me.SpintaOption11.Text = "Area ""a rischio""  (sale, palestre)"
        '
        'SpintaOption10
        '
        Me.SpintaOption10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SpintaOption10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpintaOption10.ForeColor = System.Drawing.Color.Blue
        Me.SpintaOption10.Location = New System.Drawing.Point(48, 56)
        Me.SpintaOption10.Name = "Opzione10"
        Me.SpintaOption10.Size = New System.Drawing.Size(280, 24)
        Me.SpintaOption10.TabIndex = 34
        Me.SpintaOption10.Text = "Area normale (abitazione, negozi)"
        '
        'SpintaLabel1
        '
        Me.SpintaLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SpintaLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpintaLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpintaLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SpintaLabel1.Location = New System.Drawing.Point(41, 24)
        Me.SpintaLabel1.Name = "lblSPINTA_1"
        Me.SpintaLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpintaLabel1.Size = New System.Drawing.Size(151, 20)
        Me.SpintaLabel1.TabIndex = 24
        Me.SpintaLabel1.Text = "tipo di area"
        '
        'CommentLabel
        '
        Me.CommentLabel.BackColor = System.Drawing.Color.AliceBlue
        Me.CommentLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CommentLabel.Location = New System.Drawing.Point(14, 375)
        Me.CommentLabel.Name = "lblComunicazione"
        Me.CommentLabel.Size = New System.Drawing.Size(441, 45)
        Me.CommentLabel.TabIndex = 142
        Me.CommentLabel.Text = "Per considerare anche le azioni sismiche effettuare le relative verifiche a secon" & _
    "da della sottostante normativa vigente"
        Me.CommentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ELST_00_Carichi_Estremità
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(603, 435)
        Me.ControlBox = False
        Me.Controls.Add(Me.CommentLabel)
        Me.Controls.Add(Me.LoadTabs)
        Me.Controls.Add(Me.fraCOPPIA)
        Me.Controls.Add(Me.fraCARICO)
        Me.Controls.Add(Me.ExitButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_00_Carichi_Estremità"
        Me.Text = "FORM ELST_00_Carichi_Estremità"
        Me.fraCARICO.ResumeLayout(False)
        Me.fraCARICO.PerformLayout()
        Me.fraCOPPIA.ResumeLayout(False)
        Me.fraCOPPIA.PerformLayout()
        Me.LoadTabs.ResumeLayout(False)
        Me.LoadTabPage1.ResumeLayout(False)
        Me.fraPesoPARAPETTO.ResumeLayout(False)
        Me.fraPesoPARAPETTO.PerformLayout()
        Me.LoadTabPage2.ResumeLayout(False)
        Me.fraSPINTAsuPARAPETTO.ResumeLayout(False)
        Me.fraSPINTAsuPARAPETTO.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Public WithEvents fraCARICO As System.Windows.Forms.GroupBox
    Public WithEvents LoadLabel2 As System.Windows.Forms.Label
    Public WithEvents LoadLabel1 As System.Windows.Forms.Label
    Public WithEvents fraCOPPIA As System.Windows.Forms.GroupBox
    Public WithEvents TorqueLabel1 As System.Windows.Forms.Label
    Public WithEvents TorqueLabel2 As System.Windows.Forms.Label
    Friend WithEvents LoadTabs As System.Windows.Forms.TabControl
    Friend WithEvents LoadTabPage1 As System.Windows.Forms.TabPage
    Public WithEvents fraPesoPARAPETTO As System.Windows.Forms.GroupBox
    Friend WithEvents ParapetWeightOption9 As Opzione.opzione
    Friend WithEvents ParapetWeightOption8 As Opzione.opzione
    Friend WithEvents ParapetWeightOption7 As Opzione.opzione
    Friend WithEvents ParapetWeightOption6 As Opzione.opzione
    Friend WithEvents ParapetWeightOption5 As Opzione.opzione
    Friend WithEvents ParapetWeightOption4 As Opzione.opzione
    Friend WithEvents ParapetWeightOption3 As Opzione.opzione
    Friend WithEvents ParapetWeightOption2 As Opzione.opzione
    Friend WithEvents ParapetWeightOption1 As Opzione.opzione
    Friend WithEvents LoadTabPage2 As System.Windows.Forms.TabPage
    Public WithEvents fraSPINTAsuPARAPETTO As System.Windows.Forms.GroupBox
    Friend WithEvents SpintaOption12 As Opzione.opzione
    Friend WithEvents SpintaOption11 As Opzione.opzione
    Friend WithEvents SpintaOption10 As Opzione.opzione
    Public WithEvents SpintaLabel1 As System.Windows.Forms.Label
    Friend WithEvents CommentLabel As System.Windows.Forms.Label
    Friend WithEvents LoadBox1 As BoxN.BoxN
    Friend WithEvents TorqueBox1 As BoxN.BoxN
    Friend WithEvents LoadBox2 As BoxN.BoxN
    Friend WithEvents TorqueBox2 As BoxN.BoxN
    Friend WithEvents ParapetWeightBox As BoxN.BoxN
    Friend WithEvents SpintaBox As BoxN.BoxN
    Friend WithEvents ParapetHeightBox As BoxN.BoxN
End Class
