Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_00_Carichi_Accidentali_OLD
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
        Me.components = New System.ComponentModel.Container()
        Me.ESCI = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cdArchivi = New BoxNumerico.BoxNumerico()
        Me.Opzione9 = New Opzione.opzione()
        Me.Opzione8 = New Opzione.opzione()
        Me.Opzione7 = New Opzione.opzione()
        Me.Opzione6 = New Opzione.opzione()
        Me.Opzione5 = New Opzione.opzione()
        Me.Opzione4 = New Opzione.opzione()
        Me.Opzione3 = New Opzione.opzione()
        Me.Opzione2 = New Opzione.opzione()
        Me.Opzione1 = New Opzione.opzione()
        Me.FrameRimesse = New System.Windows.Forms.GroupBox()
        Me.CdRimesse = New BoxNumerico.BoxNumerico()
        Me.Opzione11 = New Opzione.opzione()
        Me.Opzione10 = New Opzione.opzione()
        Me.FrameCoperture = New System.Windows.Forms.GroupBox()
        Me.cdCoperture = New BoxNumerico.BoxNumerico()
        Me.Opzione17 = New Opzione.opzione()
        Me.Opzione16 = New Opzione.opzione()
        Me.Opzione15 = New Opzione.opzione()
        Me.Opzione14 = New Opzione.opzione()
        Me.Opzione13 = New Opzione.opzione()
        Me.Opzione12 = New Opzione.opzione()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cdAltriCarichi = New BoxNumerico.BoxNumerico()
        Me.GroupBox1.SuspendLayout()
        Me.FrameRimesse.SuspendLayout()
        Me.FrameCoperture.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ESCI
        '
        Me.ESCI.BackColor = System.Drawing.Color.LightGreen
        Me.ESCI.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESCI.Image = My.Resources.Resources.WAYOUT
        Me.ESCI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ESCI.Location = New System.Drawing.Point(532, 397)
        Me.ESCI.Name = "ESCI"
        Me.ESCI.Size = New System.Drawing.Size(130, 40)
        Me.ESCI.TabIndex = 139
        Me.ESCI.Text = "    ESCI"
        Me.ESCI.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.cdArchivi)
        Me.GroupBox1.Controls.Add(Me.Opzione9)
        Me.GroupBox1.Controls.Add(Me.Opzione8)
        Me.GroupBox1.Controls.Add(Me.Opzione7)
        Me.GroupBox1.Controls.Add(Me.Opzione6)
        Me.GroupBox1.Controls.Add(Me.Opzione5)
        Me.GroupBox1.Controls.Add(Me.Opzione4)
        Me.GroupBox1.Controls.Add(Me.Opzione3)
        Me.GroupBox1.Controls.Add(Me.Opzione2)
        Me.GroupBox1.Controls.Add(Me.Opzione1)
        Me.GroupBox1.Controls.Add(Me.FrameRimesse)
        Me.GroupBox1.Controls.Add(Me.FrameCoperture)
        Me.GroupBox1.Controls.Add(Me.Label106)
        Me.GroupBox1.Controls.Add(Me.Label105)
        Me.GroupBox1.Controls.Add(Me.Label104)
        Me.GroupBox1.Controls.Add(Me.Label103)
        Me.GroupBox1.Controls.Add(Me.Label102)
        Me.GroupBox1.Controls.Add(Me.Label101)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Crimson
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(650, 360)
        Me.GroupBox1.TabIndex = 143
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Coeff. di combinazione della parziale: "
        '
        'cdArchivi
        '
        Me.cdArchivi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdArchivi.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdArchivi.ConsentiZero = True
        Me.cdArchivi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdArchivi.Location = New System.Drawing.Point(530, 330)
        Me.cdArchivi.MantieniColore = False
        Me.cdArchivi.Multiline = True
        Me.cdArchivi.Name = "cdArchivi"
        Me.cdArchivi.NumeroCifreDecimali = 2
        Me.cdArchivi.SempreDecimali = False
        Me.cdArchivi.Size = New System.Drawing.Size(80, 20)
        Me.cdArchivi.TabIndex = 48
        Me.cdArchivi.Text = "1.40"
        Me.cdArchivi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdArchivi.Valore = 0.0R
        Me.cdArchivi.ValoreMassimo = 10000.0R
        Me.cdArchivi.ValoreMinimo = 0.0R
        '
        'Opzione9
        '
        Me.Opzione9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione9.ForeColor = System.Drawing.Color.Blue
        Me.Opzione9.Location = New System.Drawing.Point(16, 324)
        Me.Opzione9.Name = "Opzione9"
        Me.Opzione9.Size = New System.Drawing.Size(552, 32)
        Me.Opzione9.TabIndex = 47
        Me.Opzione9.Text = "Archivi e biblioteche, magazzini, negozi all'ingrosso, depositi, laboratori etc."
        '
        'Opzione8
        '
        Me.Opzione8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione8.ForeColor = System.Drawing.Color.Blue
        Me.Opzione8.Location = New System.Drawing.Point(16, 274)
        Me.Opzione8.Name = "Opzione8"
        Me.Opzione8.Size = New System.Drawing.Size(132, 24)
        Me.Opzione8.TabIndex = 46
        Me.Opzione8.Text = "Rimesse e Parcheggi"
        '
        'Opzione7
        '
        Me.Opzione7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione7.ForeColor = System.Drawing.Color.Blue
        Me.Opzione7.Location = New System.Drawing.Point(10, 198)
        Me.Opzione7.Name = "Opzione7"
        Me.Opzione7.Size = New System.Drawing.Size(96, 30)
        Me.Opzione7.TabIndex = 45
        Me.Opzione7.Text = "I categoria"
        '
        'Opzione6
        '
        Me.Opzione6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione6.ForeColor = System.Drawing.Color.Blue
        Me.Opzione6.Location = New System.Drawing.Point(8, 158)
        Me.Opzione6.Name = "Opzione6"
        Me.Opzione6.Size = New System.Drawing.Size(48, 20)
        Me.Opzione6.TabIndex = 44
        Me.Opzione6.Text = "G"
        '
        'Opzione5
        '
        Me.Opzione5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione5.ForeColor = System.Drawing.Color.Blue
        Me.Opzione5.Location = New System.Drawing.Point(8, 138)
        Me.Opzione5.Name = "Opzione5"
        Me.Opzione5.Size = New System.Drawing.Size(48, 20)
        Me.Opzione5.TabIndex = 43
        Me.Opzione5.Text = "F"
        '
        'Opzione4
        '
        Me.Opzione4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione4.ForeColor = System.Drawing.Color.Blue
        Me.Opzione4.Location = New System.Drawing.Point(8, 110)
        Me.Opzione4.Name = "Opzione4"
        Me.Opzione4.Size = New System.Drawing.Size(48, 30)
        Me.Opzione4.TabIndex = 42
        Me.Opzione4.Text = "E"
        '
        'Opzione3
        '
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(8, 80)
        Me.Opzione3.Name = "Opzione3"
        Me.Opzione3.Size = New System.Drawing.Size(48, 30)
        Me.Opzione3.TabIndex = 41
        Me.Opzione3.Text = "C"
        '
        'Opzione2
        '
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(8, 50)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(48, 30)
        Me.Opzione2.TabIndex = 40
        Me.Opzione2.Text = "B"
        '
        'Opzione1
        '
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(8, 20)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(48, 30)
        Me.Opzione1.TabIndex = 39
        Me.Opzione1.Text = "A"
        '
        'FrameRimesse
        '
        Me.FrameRimesse.BackColor = System.Drawing.SystemColors.Control
        Me.FrameRimesse.Controls.Add(Me.CdRimesse)
        Me.FrameRimesse.Controls.Add(Me.Opzione11)
        Me.FrameRimesse.Controls.Add(Me.Opzione10)
        Me.FrameRimesse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameRimesse.Location = New System.Drawing.Point(154, 259)
        Me.FrameRimesse.Name = "FrameRimesse"
        Me.FrameRimesse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameRimesse.Size = New System.Drawing.Size(456, 60)
        Me.FrameRimesse.TabIndex = 31
        Me.FrameRimesse.TabStop = False
        '
        'CdRimesse
        '
        Me.CdRimesse.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CdRimesse.ColoreFocus = System.Drawing.Color.Ivory
        Me.CdRimesse.ConsentiZero = True
        Me.CdRimesse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CdRimesse.Location = New System.Drawing.Point(292, 36)
        Me.CdRimesse.MantieniColore = False
        Me.CdRimesse.Multiline = True
        Me.CdRimesse.Name = "CdRimesse"
        Me.CdRimesse.NumeroCifreDecimali = 2
        Me.CdRimesse.SempreDecimali = False
        Me.CdRimesse.Size = New System.Drawing.Size(56, 20)
        Me.CdRimesse.TabIndex = 49
        Me.CdRimesse.Text = "0.7"
        Me.CdRimesse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CdRimesse.Valore = 0.0R
        Me.CdRimesse.ValoreMassimo = 5000.0R
        Me.CdRimesse.ValoreMinimo = 0.0R
        '
        'Opzione11
        '
        Me.Opzione11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione11.ForeColor = System.Drawing.Color.Blue
        Me.Opzione11.Location = New System.Drawing.Point(8, 36)
        Me.Opzione11.Name = "Opzione11"
        Me.Opzione11.Size = New System.Drawing.Size(360, 20)
        Me.Opzione11.TabIndex = 37
        Me.Opzione11.Text = "Pubbliche, private e condominiali"
        '
        'Opzione10
        '
        Me.Opzione10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione10.ForeColor = System.Drawing.Color.Blue
        Me.Opzione10.Location = New System.Drawing.Point(8, 15)
        Me.Opzione10.Name = "Opzione10"
        Me.Opzione10.Size = New System.Drawing.Size(352, 20)
        Me.Opzione10.TabIndex = 36
        Me.Opzione10.Text = "F"
        '
        'FrameCoperture
        '
        Me.FrameCoperture.BackColor = System.Drawing.SystemColors.Control
        Me.FrameCoperture.Controls.Add(Me.cdCoperture)
        Me.FrameCoperture.Controls.Add(Me.Opzione17)
        Me.FrameCoperture.Controls.Add(Me.Opzione16)
        Me.FrameCoperture.Controls.Add(Me.Opzione15)
        Me.FrameCoperture.Controls.Add(Me.Opzione14)
        Me.FrameCoperture.Controls.Add(Me.Opzione13)
        Me.FrameCoperture.Controls.Add(Me.Opzione12)
        Me.FrameCoperture.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameCoperture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameCoperture.Location = New System.Drawing.Point(104, 178)
        Me.FrameCoperture.Name = "FrameCoperture"
        Me.FrameCoperture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCoperture.Size = New System.Drawing.Size(540, 75)
        Me.FrameCoperture.TabIndex = 15
        Me.FrameCoperture.TabStop = False
        '
        'cdCoperture
        '
        Me.cdCoperture.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdCoperture.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdCoperture.ConsentiZero = True
        Me.cdCoperture.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdCoperture.Location = New System.Drawing.Point(474, 48)
        Me.cdCoperture.MantieniColore = False
        Me.cdCoperture.Multiline = True
        Me.cdCoperture.Name = "cdCoperture"
        Me.cdCoperture.NumeroCifreDecimali = 2
        Me.cdCoperture.SempreDecimali = False
        Me.cdCoperture.Size = New System.Drawing.Size(60, 18)
        Me.cdCoperture.TabIndex = 50
        Me.cdCoperture.Text = "0.0"
        Me.cdCoperture.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdCoperture.Valore = 0.0R
        Me.cdCoperture.ValoreMassimo = 5000.0R
        Me.cdCoperture.ValoreMinimo = 0.0R
        '
        'Opzione17
        '
        Me.Opzione17.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione17.ForeColor = System.Drawing.Color.Blue
        Me.Opzione17.Location = New System.Drawing.Point(226, 48)
        Me.Opzione17.Name = "Opzione17"
        Me.Opzione17.Size = New System.Drawing.Size(242, 16)
        Me.Opzione17.TabIndex = 42
        Me.Opzione17.Text = "I e L"
        '
        'Opzione16
        '
        Me.Opzione16.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione16.ForeColor = System.Drawing.Color.Blue
        Me.Opzione16.Location = New System.Drawing.Point(226, 30)
        Me.Opzione16.Name = "Opzione16"
        Me.Opzione16.Size = New System.Drawing.Size(224, 16)
        Me.Opzione16.TabIndex = 41
        Me.Opzione16.Text = "F,G e K non accessibili"
        '
        'Opzione15
        '
        Me.Opzione15.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione15.ForeColor = System.Drawing.Color.Blue
        Me.Opzione15.Location = New System.Drawing.Point(226, 12)
        Me.Opzione15.Name = "Opzione15"
        Me.Opzione15.Size = New System.Drawing.Size(224, 16)
        Me.Opzione15.TabIndex = 40
        Me.Opzione15.Text = "H"
        '
        'Opzione14
        '
        Me.Opzione14.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione14.ForeColor = System.Drawing.Color.Blue
        Me.Opzione14.Location = New System.Drawing.Point(8, 48)
        Me.Opzione14.Name = "Opzione14"
        Me.Opzione14.Size = New System.Drawing.Size(224, 16)
        Me.Opzione14.TabIndex = 39
        Me.Opzione14.Text = "A,B,C,D,E"
        '
        'Opzione13
        '
        Me.Opzione13.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione13.ForeColor = System.Drawing.Color.Blue
        Me.Opzione13.Location = New System.Drawing.Point(8, 30)
        Me.Opzione13.Name = "Opzione13"
        Me.Opzione13.Size = New System.Drawing.Size(224, 16)
        Me.Opzione13.TabIndex = 38
        Me.Opzione13.Text = "M"
        '
        'Opzione12
        '
        Me.Opzione12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione12.ForeColor = System.Drawing.Color.Blue
        Me.Opzione12.Location = New System.Drawing.Point(8, 12)
        Me.Opzione12.Name = "Opzione12"
        Me.Opzione12.Size = New System.Drawing.Size(224, 16)
        Me.Opzione12.TabIndex = 37
        Me.Opzione12.Text = "N"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.SystemColors.Control
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Blue
        Me.Label106.Location = New System.Drawing.Point(72, 158)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(576, 20)
        Me.Label106.TabIndex = 11
        Me.Label106.Text = "q) Scale e passerelle, soprattutto se fuori sagoma (Specificare):"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.SystemColors.Control
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Blue
        Me.Label105.Location = New System.Drawing.Point(72, 138)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(576, 20)
        Me.Label105.TabIndex = 9
        Me.Label105.Text = "n) Terrazze a tasca:"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Blue
        Me.Label104.Location = New System.Drawing.Point(72, 110)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(576, 30)
        Me.Label104.TabIndex = 7
        Me.Label104.Text = "d) Aree e sottofondi per impianti tecnologici, anche all'aperto:"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.SystemColors.Control
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Blue
        Me.Label103.Location = New System.Drawing.Point(72, 80)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(576, 30)
        Me.Label103.TabIndex = 5
        Me.Label103.Text = "c) Aree il cui affollamento e' limitato o da destinare solo a occasionale riparo " & _
            "o sosta:"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.SystemColors.Control
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Blue
        Me.Label102.Location = New System.Drawing.Point(72, 50)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(576, 30)
        Me.Label102.TabIndex = 3
        Me.Label102.Text = "b) Balconi, ballatoi e Scale comuni:"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Blue
        Me.Label101.Location = New System.Drawing.Point(72, 20)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(576, 30)
        Me.Label101.TabIndex = 1
        Me.Label101.Text = "a) Ambienti suscettibili di affollamento:"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.cdAltriCarichi)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Crimson
        Me.GroupBox5.Location = New System.Drawing.Point(12, 391)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(240, 40)
        Me.GroupBox5.TabIndex = 144
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Altri carichi permanenti "
        '
        'cdAltriCarichi
        '
        Me.cdAltriCarichi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdAltriCarichi.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdAltriCarichi.ConsentiZero = True
        Me.cdAltriCarichi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdAltriCarichi.Location = New System.Drawing.Point(79, 17)
        Me.cdAltriCarichi.MantieniColore = False
        Me.cdAltriCarichi.Multiline = True
        Me.cdAltriCarichi.Name = "cdAltriCarichi"
        Me.cdAltriCarichi.NumeroCifreDecimali = 2
        Me.cdAltriCarichi.SempreDecimali = False
        Me.cdAltriCarichi.Size = New System.Drawing.Size(82, 20)
        Me.cdAltriCarichi.TabIndex = 50
        Me.cdAltriCarichi.Text = "0.0"
        Me.cdAltriCarichi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdAltriCarichi.Valore = 0.0R
        Me.cdAltriCarichi.ValoreMassimo = 10000.0R
        Me.cdAltriCarichi.ValoreMinimo = 0.0R
        '
        'ELST_00_Carichi_Accidentali_OLD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(679, 445)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ESCI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_00_Carichi_Accidentali_OLD"
        Me.Text = "VERIFICA NUOVI CARICHI ACCIDENTALI SECONDO CIRCOLARE 2937 DEL 05.06.2011"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.FrameRimesse.ResumeLayout(False)
        Me.FrameRimesse.PerformLayout()
        Me.FrameCoperture.ResumeLayout(False)
        Me.FrameCoperture.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ESCI As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cdArchivi As BoxNumerico.BoxNumerico
    Friend WithEvents Opzione9 As Opzione.opzione
    Friend WithEvents Opzione8 As Opzione.opzione
    Friend WithEvents Opzione7 As Opzione.opzione
    Friend WithEvents Opzione6 As Opzione.opzione
    Friend WithEvents Opzione5 As Opzione.opzione
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Public WithEvents FrameRimesse As System.Windows.Forms.GroupBox
    Friend WithEvents CdRimesse As BoxNumerico.BoxNumerico
    Friend WithEvents Opzione11 As Opzione.opzione
    Friend WithEvents Opzione10 As Opzione.opzione
    Public WithEvents FrameCoperture As System.Windows.Forms.GroupBox
    Friend WithEvents cdCoperture As BoxNumerico.BoxNumerico
    Friend WithEvents Opzione17 As Opzione.opzione
    Friend WithEvents Opzione16 As Opzione.opzione
    Friend WithEvents Opzione15 As Opzione.opzione
    Friend WithEvents Opzione14 As Opzione.opzione
    Friend WithEvents Opzione13 As Opzione.opzione
    Friend WithEvents Opzione12 As Opzione.opzione
    Public WithEvents Label106 As System.Windows.Forms.Label
    Public WithEvents Label105 As System.Windows.Forms.Label
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents Label103 As System.Windows.Forms.Label
    Public WithEvents Label102 As System.Windows.Forms.Label
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cdAltriCarichi As BoxNumerico.BoxNumerico
End Class
