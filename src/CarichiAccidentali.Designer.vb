<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarichiAccidentali
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents fraALTRICARICHI As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione5 As Opzione.opzione
    Friend WithEvents Opzione6 As Opzione.opzione
    Friend WithEvents Opzione7 As Opzione.opzione
    Friend WithEvents Opzione8 As Opzione.opzione
    Friend WithEvents Opzione9 As Opzione.opzione
    Friend WithEvents Opzione10 As Opzione.opzione
    Friend WithEvents Opzione11 As Opzione.opzione
    Friend WithEvents Opzione12 As Opzione.opzione
    Friend WithEvents Opzione13 As Opzione.opzione
    Friend WithEvents Opzione14 As Opzione.opzione
    Friend WithEvents Opzione15 As Opzione.opzione
    Friend WithEvents Opzione16 As Opzione.opzione
    Friend WithEvents Opzione17 As Opzione.opzione
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents FrameRimesse As System.Windows.Forms.GroupBox
    Public WithEvents FrameCoperture As System.Windows.Forms.GroupBox
    Friend WithEvents cdAltriCarichi As BoxNumerico.BoxNumerico
    Friend WithEvents cdArchivi As BoxNumerico.BoxNumerico
    Friend WithEvents CdRimesse As BoxNumerico.BoxNumerico
    Friend WithEvents cdCoperture As BoxNumerico.BoxNumerico
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CarichiAccidentali))
        Me.fraALTRICARICHI = New System.Windows.Forms.GroupBox()
        Me.cdAltriCarichi = New BoxNumerico.BoxNumerico()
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.fraALTRICARICHI.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.FrameRimesse.SuspendLayout()
        Me.FrameCoperture.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraALTRICARICHI
        '
        Me.fraALTRICARICHI.BackColor = System.Drawing.SystemColors.Control
        Me.fraALTRICARICHI.Controls.Add(Me.cdAltriCarichi)
        Me.fraALTRICARICHI.ForeColor = System.Drawing.Color.Crimson
        Me.fraALTRICARICHI.Location = New System.Drawing.Point(16, 480)
        Me.fraALTRICARICHI.Name = "fraALTRICARICHI"
        Me.fraALTRICARICHI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraALTRICARICHI.Size = New System.Drawing.Size(240, 56)
        Me.fraALTRICARICHI.TabIndex = 43
        Me.fraALTRICARICHI.TabStop = False
        Me.fraALTRICARICHI.Text = "Sovrac.mobili(danar.localil)"
        '
        'cdAltriCarichi
        '
        Me.cdAltriCarichi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdAltriCarichi.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdAltriCarichi.ConsentiZero = True
        Me.cdAltriCarichi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdAltriCarichi.Location = New System.Drawing.Point(79, 17)
        Me.cdAltriCarichi.MantieniColore = False
        Me.cdAltriCarichi.Multiline = True
        Me.cdAltriCarichi.Name = "cdAltriCarichi"
        Me.cdAltriCarichi.NumeroCifreDecimali = 2
        Me.cdAltriCarichi.SempreDecimali = False
        Me.cdAltriCarichi.Size = New System.Drawing.Size(82, 23)
        Me.cdAltriCarichi.TabIndex = 50
        Me.cdAltriCarichi.Text = "0.00"
        Me.cdAltriCarichi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdAltriCarichi.Valore = 0.0R
        Me.cdAltriCarichi.ValoreMassimo = 10000.0R
        Me.cdAltriCarichi.ValoreMinimo = 0.0R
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
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Crimson
        Me.GroupBox1.Location = New System.Drawing.Point(11, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(661, 464)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Altri Carichi accidentali:"
        '
        'cdArchivi
        '
        Me.cdArchivi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdArchivi.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdArchivi.ConsentiZero = True
        Me.cdArchivi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdArchivi.Location = New System.Drawing.Point(560, 424)
        Me.cdArchivi.MantieniColore = False
        Me.cdArchivi.Multiline = True
        Me.cdArchivi.Name = "cdArchivi"
        Me.cdArchivi.NumeroCifreDecimali = 2
        Me.cdArchivi.SempreDecimali = False
        Me.cdArchivi.Size = New System.Drawing.Size(80, 23)
        Me.cdArchivi.TabIndex = 48
        Me.cdArchivi.Text = "0.00"
        Me.cdArchivi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdArchivi.Valore = 0.0R
        Me.cdArchivi.ValoreMassimo = 10000.0R
        Me.cdArchivi.ValoreMinimo = 0.0R
        '
        'Opzione9
        '
        Me.Opzione9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione9.ForeColor = System.Drawing.Color.Blue
        Me.Opzione9.Location = New System.Drawing.Point(8, 424)
        Me.Opzione9.Name = "Opzione9"
        Me.Opzione9.Size = New System.Drawing.Size(552, 32)
        Me.Opzione9.TabIndex = 47
        Me.Opzione9.Text = "Pannelli flexlam-lunghezza superiore a 3.0 ml."
        '
        'Opzione8
        '
        Me.Opzione8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione8.ForeColor = System.Drawing.Color.Blue
        Me.Opzione8.Location = New System.Drawing.Point(8, 376)
        Me.Opzione8.Name = "Opzione8"
        Me.Opzione8.Size = New System.Drawing.Size(144, 24)
        Me.Opzione8.TabIndex = 46
        Me.Opzione8.Text = "Macchinari Pesanti"
        '
        'Opzione7
        '
        Me.Opzione7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione7.ForeColor = System.Drawing.Color.Blue
        Me.Opzione7.Location = New System.Drawing.Point(8, 280)
        Me.Opzione7.Name = "Opzione7"
        Me.Opzione7.Size = New System.Drawing.Size(96, 30)
        Me.Opzione7.TabIndex = 45
        Me.Opzione7.Text = "Altre Controsoffittature"
        '
        'Opzione6
        '
        Me.Opzione6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione6.ForeColor = System.Drawing.Color.Blue
        Me.Opzione6.Location = New System.Drawing.Point(8, 170)
        Me.Opzione6.Name = "Opzione6"
        Me.Opzione6.Size = New System.Drawing.Size(48, 30)
        Me.Opzione6.TabIndex = 44
        Me.Opzione6.Text = "Neve#4"
        '
        'Opzione5
        '
        Me.Opzione5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione5.ForeColor = System.Drawing.Color.Blue
        Me.Opzione5.Location = New System.Drawing.Point(8, 140)
        Me.Opzione5.Name = "Opzione5"
        Me.Opzione5.Size = New System.Drawing.Size(48, 30)
        Me.Opzione5.TabIndex = 43
        Me.Opzione5.Text = "Vento#3"
        '
        'Opzione4
        '
        Me.Opzione4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione4.ForeColor = System.Drawing.Color.Blue
        Me.Opzione4.Location = New System.Drawing.Point(8, 110)
        Me.Opzione4.Name = "Opzione4"
        Me.Opzione4.Size = New System.Drawing.Size(48, 30)
        Me.Opzione4.TabIndex = 42
        Me.Opzione4.Text = "Sisma#2"
        '
        'Opzione3
        '
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(8, 80)
        Me.Opzione3.Name = "Opzione3"
        Me.Opzione3.Size = New System.Drawing.Size(48, 30)
        Me.Opzione3.TabIndex = 41
        Me.Opzione3.Text = "Neve#2"
        '
        'Opzione2
        '
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(8, 50)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(48, 30)
        Me.Opzione2.TabIndex = 40
        Me.Opzione2.Text = "Sisma#3"
        '
        'Opzione1
        '
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(8, 20)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(48, 30)
        Me.Opzione1.TabIndex = 39
        Me.Opzione1.Text = "Vento#4"
        '
        'FrameRimesse
        '
        Me.FrameRimesse.BackColor = System.Drawing.SystemColors.Control
        Me.FrameRimesse.Controls.Add(Me.CdRimesse)
        Me.FrameRimesse.Controls.Add(Me.Opzione11)
        Me.FrameRimesse.Controls.Add(Me.Opzione10)
        Me.FrameRimesse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameRimesse.Location = New System.Drawing.Point(152, 352)
        Me.FrameRimesse.Name = "FrameRimesse"
        Me.FrameRimesse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameRimesse.Size = New System.Drawing.Size(456, 56)
        Me.FrameRimesse.TabIndex = 31
        Me.FrameRimesse.TabStop = False
        '
        'CdRimesse
        '
        Me.CdRimesse.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CdRimesse.ColoreFocus = System.Drawing.Color.Ivory
        Me.CdRimesse.ConsentiZero = True
        Me.CdRimesse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CdRimesse.Location = New System.Drawing.Point(376, 28)
        Me.CdRimesse.MantieniColore = False
        Me.CdRimesse.Multiline = True
        Me.CdRimesse.Name = "CdRimesse"
        Me.CdRimesse.NumeroCifreDecimali = 2
        Me.CdRimesse.SempreDecimali = False
        Me.CdRimesse.Size = New System.Drawing.Size(56, 23)
        Me.CdRimesse.TabIndex = 49
        Me.CdRimesse.Text = "0.00"
        Me.CdRimesse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CdRimesse.Valore = 0.0R
        Me.CdRimesse.ValoreMassimo = 5000.0R
        Me.CdRimesse.ValoreMinimo = 0.0R
        '
        'Opzione11
        '
        Me.Opzione11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione11.ForeColor = System.Drawing.Color.Blue
        Me.Opzione11.Location = New System.Drawing.Point(8, 30)
        Me.Opzione11.Name = "Opzione11"
        Me.Opzione11.Size = New System.Drawing.Size(360, 20)
        Me.Opzione11.TabIndex = 37
        Me.Opzione11.Text = "-autorimesse con esclusione dei fabbricati monopiano a destinazione principale-ve" & _
            "icolare(Kgf/mq)"
        '
        'Opzione10
        '
        Me.Opzione10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione10.ForeColor = System.Drawing.Color.Blue
        Me.Opzione10.Location = New System.Drawing.Point(8, 10)
        Me.Opzione10.Name = "Opzione10"
        Me.Opzione10.Size = New System.Drawing.Size(352, 20)
        Me.Opzione10.TabIndex = 36
        Me.Opzione10.Text = "Rimesse,parcheggi,fabbricati monopiano a destinazione principale-veicolare(Kgf/mq" & _
            ")"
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
        Me.FrameCoperture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameCoperture.Location = New System.Drawing.Point(152, 208)
        Me.FrameCoperture.Name = "FrameCoperture"
        Me.FrameCoperture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCoperture.Size = New System.Drawing.Size(456, 136)
        Me.FrameCoperture.TabIndex = 15
        Me.FrameCoperture.TabStop = False
        '
        'cdCoperture
        '
        Me.cdCoperture.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdCoperture.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdCoperture.ConsentiZero = True
        Me.cdCoperture.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdCoperture.Location = New System.Drawing.Point(288, 104)
        Me.cdCoperture.MantieniColore = False
        Me.cdCoperture.Multiline = True
        Me.cdCoperture.Name = "cdCoperture"
        Me.cdCoperture.NumeroCifreDecimali = 2
        Me.cdCoperture.SempreDecimali = False
        Me.cdCoperture.Size = New System.Drawing.Size(60, 23)
        Me.cdCoperture.TabIndex = 50
        Me.cdCoperture.Text = "0.00"
        Me.cdCoperture.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdCoperture.Valore = 0.0R
        Me.cdCoperture.ValoreMassimo = 5000.0R
        Me.cdCoperture.ValoreMinimo = 0.0R
        '
        'Opzione17
        '
        Me.Opzione17.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione17.ForeColor = System.Drawing.Color.Blue
        Me.Opzione17.Location = New System.Drawing.Point(8, 112)
        Me.Opzione17.Name = "Opzione17"
        Me.Opzione17.Size = New System.Drawing.Size(272, 20)
        Me.Opzione17.TabIndex = 42
        Me.Opzione17.Text = "Coperture-manutenzione(Kgf/mq)"
        '
        'Opzione16
        '
        Me.Opzione16.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione16.ForeColor = System.Drawing.Color.Blue
        Me.Opzione16.Location = New System.Drawing.Point(8, 92)
        Me.Opzione16.Name = "Opzione16"
        Me.Opzione16.Size = New System.Drawing.Size(272, 20)
        Me.Opzione16.TabIndex = 41
        Me.Opzione16.Text = "Altre Opzioni-valutazione diretta"
        '
        'Opzione15
        '
        Me.Opzione15.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione15.ForeColor = System.Drawing.Color.Blue
        Me.Opzione15.Location = New System.Drawing.Point(8, 72)
        Me.Opzione15.Name = "Opzione15"
        Me.Opzione15.Size = New System.Drawing.Size(272, 20)
        Me.Opzione15.TabIndex = 40
        Me.Opzione15.Text = "Coperture da cantiere-manutenzione(Kgf/mq)"
        '
        'Opzione14
        '
        Me.Opzione14.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione14.ForeColor = System.Drawing.Color.Blue
        Me.Opzione14.Location = New System.Drawing.Point(8, 52)
        Me.Opzione14.Name = "Opzione14"
        Me.Opzione14.Size = New System.Drawing.Size(272, 20)
        Me.Opzione14.TabIndex = 39
        Me.Opzione14.Text = "Accesso con esclusione di gatti delle nevi(Kgf/mq)"
        '
        'Opzione13
        '
        Me.Opzione13.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione13.ForeColor = System.Drawing.Color.Blue
        Me.Opzione13.Location = New System.Drawing.Point(8, 32)
        Me.Opzione13.Name = "Opzione13"
        Me.Opzione13.Size = New System.Drawing.Size(272, 20)
        Me.Opzione13.TabIndex = 38
        Me.Opzione13.Text = "Accessibili-privata(solo solaio copertura)(Kgf/mq)"
        '
        'Opzione12
        '
        Me.Opzione12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione12.ForeColor = System.Drawing.Color.Blue
        Me.Opzione12.Location = New System.Drawing.Point(8, 12)
        Me.Opzione12.Name = "Opzione12"
        Me.Opzione12.Size = New System.Drawing.Size(272, 20)
        Me.Opzione12.TabIndex = 37
        Me.Opzione12.Text = "Opzione12"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(72, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(576, 30)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Neve: Amm.a quota 4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(72, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(576, 30)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Vento: Amm.a quota 3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(72, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(576, 30)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Sisma: Amm.a quota 2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(72, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(576, 30)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Neve: Amm.a quota 2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(72, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(576, 30)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Sisma: Amm.a quota 3"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(72, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(576, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Vento: Amm.a quota 4"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdOK
        '
        Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
        Me.cmdOK.Location = New System.Drawing.Point(360, 488)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(145, 32)
        Me.cmdOK.TabIndex = 46
        '
        'CarichiAccidentali
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(685, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fraALTRICARICHI)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CarichiAccidentali"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carichi Accidentali"
        Me.fraALTRICARICHI.ResumeLayout(False)
        Me.fraALTRICARICHI.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.FrameRimesse.ResumeLayout(False)
        Me.FrameRimesse.PerformLayout()
        Me.FrameCoperture.ResumeLayout(False)
        Me.FrameCoperture.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
