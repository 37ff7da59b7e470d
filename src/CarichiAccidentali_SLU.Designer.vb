<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarichiAccidentali_SLU
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form"
    'Il Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Public WithEvents fraALTRICARICHI As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Sovraccarico1 As Opzione.opzione
    Friend WithEvents Sovraccarico2 As Opzione.opzione
    Friend WithEvents Sovraccarico3 As Opzione.opzione
    Friend WithEvents Sovraccarico4 As Opzione.opzione
    Friend WithEvents Sovraccarico5 As Opzione.opzione
    Friend WithEvents Sovraccarico6 As Opzione.opzione
    Friend WithEvents Sovraccarico7 As Opzione.opzione
    Friend WithEvents Sovraccarico8 As Opzione.opzione
    Friend WithEvents Sovraccarico9 As Opzione.opzione
    Friend WithEvents Sovraccarico8_1 As Opzione.opzione
    Friend WithEvents Sovraccarico8_2 As Opzione.opzione
    Friend WithEvents Sovraccarico7_1 As Opzione.opzione
    Friend WithEvents Sovraccarico7_2 As Opzione.opzione
    Friend WithEvents Sovraccarico7_3 As Opzione.opzione
    Friend WithEvents Sovraccarico7_4 As Opzione.opzione
    Friend WithEvents Sovraccarico7_5 As Opzione.opzione
    Friend WithEvents Sovraccarico7_6 As Opzione.opzione
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents FrameRimesse As System.Windows.Forms.GroupBox
    Public WithEvents FrameCoperture As System.Windows.Forms.GroupBox
    Friend WithEvents AltriSovraccarichi As BoxNumerico.BoxNumerico
    Friend WithEvents SovraccaricoRimesse As BoxNumerico.BoxNumerico
    Friend WithEvents SovraccaricoCopertureSpeciali As BoxNumerico.BoxNumerico
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxNeve As System.Windows.Forms.GroupBox
    Friend WithEvents Altezzaslm As BoxNumerico.BoxNumerico
    Public WithEvents lblCARICHIPERMANENTI5_1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cEsposizione As BoxNumerico.BoxNumerico
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cTermico As BoxNumerico.BoxNumerico
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Classe2 As Opzione.opzione
    Friend WithEvents Classe1 As Opzione.opzione
    Public WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Riduzione As BoxNumerico.BoxNumerico
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SovraccaricoArchivi As BoxNumerico.BoxNumerico
    Friend WithEvents Panel_Zone As System.Windows.Forms.Panel
    Friend WithEvents Zona3 As Opzione.opzione
    Friend WithEvents Zona2 As Opzione.opzione
    Friend WithEvents Zona1 As Opzione.opzione
    Friend WithEvents cmdOK As Button

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CarichiAccidentali_SLU))
        Me.fraALTRICARICHI = New System.Windows.Forms.GroupBox()
        Me.AltriSovraccarichi = New BoxNumerico.BoxNumerico()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SovraccaricoArchivi = New BoxNumerico.BoxNumerico()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Sovraccarico9 = New Opzione.opzione()
        Me.Sovraccarico8 = New Opzione.opzione()
        Me.Sovraccarico7 = New Opzione.opzione()
        Me.Sovraccarico6 = New Opzione.opzione()
        Me.Sovraccarico5 = New Opzione.opzione()
        Me.Sovraccarico4 = New Opzione.opzione()
        Me.Sovraccarico3 = New Opzione.opzione()
        Me.Sovraccarico2 = New Opzione.opzione()
        Me.Sovraccarico1 = New Opzione.opzione()
        Me.FrameRimesse = New System.Windows.Forms.GroupBox()
        Me.SovraccaricoRimesse = New BoxNumerico.BoxNumerico()
        Me.Sovraccarico8_2 = New Opzione.opzione()
        Me.Sovraccarico8_1 = New Opzione.opzione()
        Me.FrameCoperture = New System.Windows.Forms.GroupBox()
        Me.GroupBoxNeve = New System.Windows.Forms.GroupBox()
        Me.Panel_Zone = New System.Windows.Forms.Panel()
        Me.Zona3 = New Opzione.opzione()
        Me.Zona2 = New Opzione.opzione()
        Me.Zona1 = New Opzione.opzione()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Riduzione = New BoxNumerico.BoxNumerico()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Classe2 = New Opzione.opzione()
        Me.Classe1 = New Opzione.opzione()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cTermico = New BoxNumerico.BoxNumerico()
        Me.cEsposizione = New BoxNumerico.BoxNumerico()
        Me.Altezzaslm = New BoxNumerico.BoxNumerico()
        Me.lblCARICHIPERMANENTI5_1 = New System.Windows.Forms.Label()
        Me.SovraccaricoCopertureSpeciali = New BoxNumerico.BoxNumerico()
        Me.Sovraccarico7_6 = New Opzione.opzione()
        Me.Sovraccarico7_5 = New Opzione.opzione()
        Me.Sovraccarico7_4 = New Opzione.opzione()
        Me.Sovraccarico7_3 = New Opzione.opzione()
        Me.Sovraccarico7_2 = New Opzione.opzione()
        Me.Sovraccarico7_1 = New Opzione.opzione()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraALTRICARICHI.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.FrameRimesse.SuspendLayout()
        Me.FrameCoperture.SuspendLayout()
        Me.GroupBoxNeve.SuspendLayout()
        Me.Panel_Zone.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraALTRICARICHI
        '
        Me.fraALTRICARICHI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraALTRICARICHI.Controls.Add(Me.AltriSovraccarichi)
        Me.fraALTRICARICHI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraALTRICARICHI.ForeColor = System.Drawing.Color.Crimson
        Me.fraALTRICARICHI.Location = New System.Drawing.Point(20, 464)
        Me.fraALTRICARICHI.Name = "fraALTRICARICHI"
        Me.fraALTRICARICHI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraALTRICARICHI.Size = New System.Drawing.Size(580, 59)
        Me.fraALTRICARICHI.TabIndex = 43
        Me.fraALTRICARICHI.TabStop = False
        Me.fraALTRICARICHI.Text = ""
        '
        'AltriSovraccarichi
        '
        Me.AltriSovraccarichi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AltriSovraccarichi.ColoreFocus = System.Drawing.Color.Ivory
        Me.AltriSovraccarichi.ConsentiZero = True
        Me.AltriSovraccarichi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltriSovraccarichi.Location = New System.Drawing.Point(349, 23)
        Me.AltriSovraccarichi.MantieniColore = False
        Me.AltriSovraccarichi.Multiline = True
        Me.AltriSovraccarichi.Name = "AltriSovraccarichi"
        Me.AltriSovraccarichi.NumeroCifreDecimali = 2
        Me.AltriSovraccarichi.SempreDecimali = False
        Me.AltriSovraccarichi.Size = New System.Drawing.Size(82, 22)
        Me.AltriSovraccarichi.TabIndex = 50
        Me.AltriSovraccarichi.Text = ""
        Me.AltriSovraccarichi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AltriSovraccarichi.Valore = 0.0R
        Me.AltriSovraccarichi.ValoreMassimo = 20.0R
        Me.AltriSovraccarichi.ValoreMinimo = 0.0R
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.SovraccaricoArchivi)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Sovraccarico9)
        Me.GroupBox1.Controls.Add(Me.Sovraccarico8)
        Me.GroupBox1.Controls.Add(Me.Sovraccarico7)
        Me.GroupBox1.Controls.Add(Me.Sovraccarico6)
        Me.GroupBox1.Controls.Add(Me.Sovraccarico5)
        Me.GroupBox1.Controls.Add(Me.Sovraccarico4)
        Me.GroupBox1.Controls.Add(Me.Sovraccarico3)
        Me.GroupBox1.Controls.Add(Me.Sovraccarico2)
        Me.GroupBox1.Controls.Add(Me.Sovraccarico1)
        Me.GroupBox1.Controls.Add(Me.FrameRimesse)
        Me.GroupBox1.Controls.Add(Me.FrameCoperture)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Crimson
        Me.GroupBox1.Location = New System.Drawing.Point(20, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(788, 433)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'SovraccaricoArchivi
        '
        Me.SovraccaricoArchivi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SovraccaricoArchivi.ColoreFocus = System.Drawing.Color.Ivory
        Me.SovraccaricoArchivi.ConsentiZero = True
        Me.SovraccaricoArchivi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SovraccaricoArchivi.Location = New System.Drawing.Point(576, 401)
        Me.SovraccaricoArchivi.MantieniColore = False
        Me.SovraccaricoArchivi.Multiline = True
        Me.SovraccaricoArchivi.Name = "SovraccaricoArchivi"
        Me.SovraccaricoArchivi.NumeroCifreDecimali = 2
        Me.SovraccaricoArchivi.SempreDecimali = False
        Me.SovraccaricoArchivi.Size = New System.Drawing.Size(56, 22)
        Me.SovraccaricoArchivi.TabIndex = 53
        Me.SovraccaricoArchivi.Text = ""
        Me.SovraccaricoArchivi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SovraccaricoArchivi.Valore = 0.0R
        Me.SovraccaricoArchivi.ValoreMassimo = 20.0R
        Me.SovraccaricoArchivi.ValoreMinimo = 6.0R
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 20)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 20)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 20)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = ""
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = ""
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Sovraccarico9
        '
        Me.Sovraccarico9.BackColor = System.Drawing.Color.Transparent
        Me.Sovraccarico9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico9.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico9.Location = New System.Drawing.Point(9, 401)
        Me.Sovraccarico9.Name = "Sovraccarico9"
        Me.Sovraccarico9.Size = New System.Drawing.Size(597, 22)
        Me.Sovraccarico9.TabIndex = 47
        Me.Sovraccarico9.Text = ""
        Me.Sovraccarico9.UseVisualStyleBackColor = False
        '
        'Sovraccarico8
        '
        Me.Sovraccarico8.BackColor = System.Drawing.Color.Transparent
        Me.Sovraccarico8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico8.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico8.Location = New System.Drawing.Point(9, 357)
        Me.Sovraccarico8.Name = "Sovraccarico8"
        Me.Sovraccarico8.Size = New System.Drawing.Size(144, 24)
        Me.Sovraccarico8.TabIndex = 46
        Me.Sovraccarico8.Text = ""
        Me.Sovraccarico8.UseVisualStyleBackColor = False
        '
        'Sovraccarico7
        '
        Me.Sovraccarico7.BackColor = System.Drawing.Color.Transparent
        Me.Sovraccarico7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico7.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico7.Location = New System.Drawing.Point(11, 199)
        Me.Sovraccarico7.Name = "Sovraccarico7"
        Me.Sovraccarico7.Size = New System.Drawing.Size(86, 30)
        Me.Sovraccarico7.TabIndex = 45
        Me.Sovraccarico7.Text = ""
        Me.Sovraccarico7.UseVisualStyleBackColor = False
        '
        'Sovraccarico6
        '
        Me.Sovraccarico6.BackColor = System.Drawing.Color.Transparent
        Me.Sovraccarico6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico6.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico6.Location = New System.Drawing.Point(50, 120)
        Me.Sovraccarico6.Name = "Sovraccarico6"
        Me.Sovraccarico6.Size = New System.Drawing.Size(50, 20)
        Me.Sovraccarico6.TabIndex = 44
        Me.Sovraccarico6.Text = ""
        Me.Sovraccarico6.UseVisualStyleBackColor = False
        '
        'Sovraccarico5
        '
        Me.Sovraccarico5.BackColor = System.Drawing.Color.Transparent
        Me.Sovraccarico5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico5.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico5.Location = New System.Drawing.Point(50, 100)
        Me.Sovraccarico5.Name = "Sovraccarico5"
        Me.Sovraccarico5.Size = New System.Drawing.Size(50, 20)
        Me.Sovraccarico5.TabIndex = 43
        Me.Sovraccarico5.Text = ""
        Me.Sovraccarico5.UseVisualStyleBackColor = False
        '
        'Sovraccarico4
        '
        Me.Sovraccarico4.BackColor = System.Drawing.Color.Transparent
        Me.Sovraccarico4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico4.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico4.Location = New System.Drawing.Point(50, 80)
        Me.Sovraccarico4.Name = "Sovraccarico4"
        Me.Sovraccarico4.Size = New System.Drawing.Size(50, 20)
        Me.Sovraccarico4.TabIndex = 42
        Me.Sovraccarico4.Text = ""
        Me.Sovraccarico4.UseVisualStyleBackColor = False
        '
        'Sovraccarico3
        '
        Me.Sovraccarico3.BackColor = System.Drawing.Color.Transparent
        Me.Sovraccarico3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico3.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico3.Location = New System.Drawing.Point(50, 60)
        Me.Sovraccarico3.Name = "Sovraccarico3"
        Me.Sovraccarico3.Size = New System.Drawing.Size(50, 20)
        Me.Sovraccarico3.TabIndex = 41
        Me.Sovraccarico3.Text = ""
        Me.Sovraccarico3.UseVisualStyleBackColor = False
        '
        'Sovraccarico2
        '
        Me.Sovraccarico2.BackColor = System.Drawing.Color.Transparent
        Me.Sovraccarico2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico2.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico2.Location = New System.Drawing.Point(50, 40)
        Me.Sovraccarico2.Name = "Sovraccarico2"
        Me.Sovraccarico2.Size = New System.Drawing.Size(50, 20)
        Me.Sovraccarico2.TabIndex = 40
        Me.Sovraccarico2.Text = ""
        Me.Sovraccarico2.UseVisualStyleBackColor = False
        '
        'Sovraccarico1
        '
        Me.Sovraccarico1.BackColor = System.Drawing.Color.Transparent
        Me.Sovraccarico1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico1.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico1.Location = New System.Drawing.Point(50, 20)
        Me.Sovraccarico1.Name = "Sovraccarico1"
        Me.Sovraccarico1.Size = New System.Drawing.Size(50, 20)
        Me.Sovraccarico1.TabIndex = 39
        Me.Sovraccarico1.Text = ""
        Me.Sovraccarico1.UseVisualStyleBackColor = False
        '
        'FrameRimesse
        '
        Me.FrameRimesse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FrameRimesse.Controls.Add(Me.SovraccaricoRimesse)
        Me.FrameRimesse.Controls.Add(Me.Sovraccarico8_2)
        Me.FrameRimesse.Controls.Add(Me.Sovraccarico8_1)
        Me.FrameRimesse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameRimesse.Location = New System.Drawing.Point(153, 336)
        Me.FrameRimesse.Name = "FrameRimesse"
        Me.FrameRimesse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameRimesse.Size = New System.Drawing.Size(413, 56)
        Me.FrameRimesse.TabIndex = 31
        Me.FrameRimesse.TabStop = False
        '
        'SovraccaricoRimesse
        '
        Me.SovraccaricoRimesse.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SovraccaricoRimesse.ColoreFocus = System.Drawing.Color.Ivory
        Me.SovraccaricoRimesse.ConsentiZero = True
        Me.SovraccaricoRimesse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SovraccaricoRimesse.Location = New System.Drawing.Point(347, 30)
        Me.SovraccaricoRimesse.MantieniColore = False
        Me.SovraccaricoRimesse.Multiline = True
        Me.SovraccaricoRimesse.Name = "SovraccaricoRimesse"
        Me.SovraccaricoRimesse.NumeroCifreDecimali = 2
        Me.SovraccaricoRimesse.SempreDecimali = False
        Me.SovraccaricoRimesse.Size = New System.Drawing.Size(56, 22)
        Me.SovraccaricoRimesse.TabIndex = 49
        Me.SovraccaricoRimesse.Text = ""
        Me.SovraccaricoRimesse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SovraccaricoRimesse.Valore = 0.0R
        Me.SovraccaricoRimesse.ValoreMassimo = 10.0R
        Me.SovraccaricoRimesse.ValoreMinimo = 2.5R
        '
        'Sovraccarico8_2
        '
        Me.Sovraccarico8_2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico8_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico8_2.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico8_2.Location = New System.Drawing.Point(8, 30)
        Me.Sovraccarico8_2.Name = "Sovraccarico8_2"
        Me.Sovraccarico8_2.Size = New System.Drawing.Size(352, 22)
        Me.Sovraccarico8_2.TabIndex = 37
        Me.Sovraccarico8_2.Text = ""
        '
        'Sovraccarico8_1
        '
        Me.Sovraccarico8_1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico8_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico8_1.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico8_1.Location = New System.Drawing.Point(8, 10)
        Me.Sovraccarico8_1.Name = "Sovraccarico8_1"
        Me.Sovraccarico8_1.Size = New System.Drawing.Size(352, 22)
        Me.Sovraccarico8_1.TabIndex = 36
        Me.Sovraccarico8_1.Text = ""
        '
        'FrameCoperture
        '
        Me.FrameCoperture.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FrameCoperture.Controls.Add(Me.GroupBoxNeve)
        Me.FrameCoperture.Controls.Add(Me.SovraccaricoCopertureSpeciali)
        Me.FrameCoperture.Controls.Add(Me.Sovraccarico7_6)
        Me.FrameCoperture.Controls.Add(Me.Sovraccarico7_5)
        Me.FrameCoperture.Controls.Add(Me.Sovraccarico7_4)
        Me.FrameCoperture.Controls.Add(Me.Sovraccarico7_3)
        Me.FrameCoperture.Controls.Add(Me.Sovraccarico7_2)
        Me.FrameCoperture.Controls.Add(Me.Sovraccarico7_1)
        Me.FrameCoperture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameCoperture.Location = New System.Drawing.Point(100, 146)
        Me.FrameCoperture.Name = "FrameCoperture"
        Me.FrameCoperture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCoperture.Size = New System.Drawing.Size(670, 184)
        Me.FrameCoperture.TabIndex = 15
        Me.FrameCoperture.TabStop = False
        '
        'GroupBoxNeve
        '
        Me.GroupBoxNeve.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBoxNeve.Controls.Add(Me.Panel_Zone)
        Me.GroupBoxNeve.Controls.Add(Me.Label16)
        Me.GroupBoxNeve.Controls.Add(Me.Riduzione)
        Me.GroupBoxNeve.Controls.Add(Me.Label15)
        Me.GroupBoxNeve.Controls.Add(Me.Classe2)
        Me.GroupBoxNeve.Controls.Add(Me.Classe1)
        Me.GroupBoxNeve.Controls.Add(Me.Label14)
        Me.GroupBoxNeve.Controls.Add(Me.Label13)
        Me.GroupBoxNeve.Controls.Add(Me.Label12)
        Me.GroupBoxNeve.Controls.Add(Me.Label11)
        Me.GroupBoxNeve.Controls.Add(Me.cTermico)
        Me.GroupBoxNeve.Controls.Add(Me.cEsposizione)
        Me.GroupBoxNeve.Controls.Add(Me.Altezzaslm)
        Me.GroupBoxNeve.Controls.Add(Me.lblCARICHIPERMANENTI5_1)
        Me.GroupBoxNeve.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNeve.ForeColor = System.Drawing.Color.Blue
        Me.GroupBoxNeve.Location = New System.Drawing.Point(380, 10)
        Me.GroupBoxNeve.Name = "GroupBoxNeve"
        Me.GroupBoxNeve.Size = New System.Drawing.Size(280, 165)
        Me.GroupBoxNeve.TabIndex = 53
        Me.GroupBoxNeve.TabStop = False
        Me.GroupBoxNeve.Text = ""
        '
        'Panel_Zone
        '
        Me.Panel_Zone.Controls.Add(Me.Zona3)
        Me.Panel_Zone.Controls.Add(Me.Zona2)
        Me.Panel_Zone.Controls.Add(Me.Zona1)
        Me.Panel_Zone.Location = New System.Drawing.Point(20, 16)
        Me.Panel_Zone.Name = "Panel_Zone"
        Me.Panel_Zone.Size = New System.Drawing.Size(240, 20)
        Me.Panel_Zone.TabIndex = 54
        '
        'Zona3
        '
        Me.Zona3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona3.ForeColor = System.Drawing.Color.Blue
        Me.Zona3.Location = New System.Drawing.Point(160, 0)
        Me.Zona3.Name = "Zona3"
        Me.Zona3.Size = New System.Drawing.Size(80, 20)
        Me.Zona3.TabIndex = 125
        Me.Zona3.Text = ""
        Me.ToolTip1.SetToolTip(Me.Zona3, "")
        '
        'Zona2
        '
        Me.Zona2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona2.ForeColor = System.Drawing.Color.Blue
        Me.Zona2.Location = New System.Drawing.Point(80, 0)
        Me.Zona2.Name = "Zona2"
        Me.Zona2.Size = New System.Drawing.Size(80, 20)
        Me.Zona2.TabIndex = 122
        Me.Zona2.Text = ""
        Me.ToolTip1.SetToolTip(Me.Zona2, "")
        '
        'Zona1
        '
        Me.Zona1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona1.ForeColor = System.Drawing.Color.Blue
        Me.Zona1.Location = New System.Drawing.Point(0, 0)
        Me.Zona1.Name = "Zona1"
        Me.Zona1.Size = New System.Drawing.Size(80, 20)
        Me.Zona1.TabIndex = 121
        Me.Zona1.Text = ""
        Me.ToolTip1.SetToolTip(Me.Zona1, "")
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(230, 137)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(40, 22)
        Me.Label16.TabIndex = 135
        Me.Label16.Text = ""
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Riduzione
        '
        Me.Riduzione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Riduzione.ColoreFocus = System.Drawing.Color.Ivory
        Me.Riduzione.ConsentiZero = True
        Me.Riduzione.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Riduzione.Location = New System.Drawing.Point(160, 137)
        Me.Riduzione.MantieniColore = False
        Me.Riduzione.Multiline = True
        Me.Riduzione.Name = "Riduzione"
        Me.Riduzione.NumeroCifreDecimali = 2
        Me.Riduzione.SempreDecimali = False
        Me.Riduzione.Size = New System.Drawing.Size(70, 22)
        Me.Riduzione.TabIndex = 134
        Me.Riduzione.Text = ""
        Me.Riduzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Riduzione.Valore = 100.0R
        Me.Riduzione.ValoreMassimo = 100.0R
        Me.Riduzione.ValoreMinimo = 0.0R
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 138)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(155, 22)
        Me.Label15.TabIndex = 133
        Me.Label15.Text = ""
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Classe2
        '
        Me.Classe2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Classe2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classe2.ForeColor = System.Drawing.Color.Blue
        Me.Classe2.Location = New System.Drawing.Point(155, 115)
        Me.Classe2.Name = "Classe2"
        Me.Classe2.Size = New System.Drawing.Size(75, 20)
        Me.Classe2.TabIndex = 132
        Me.Classe2.Text = ""
        Me.ToolTip1.SetToolTip(Me.Classe2, "")
        '
        'Classe1
        '
        Me.Classe1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Classe1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Classe1.ForeColor = System.Drawing.Color.Blue
        Me.Classe1.Location = New System.Drawing.Point(72, 115)
        Me.Classe1.Name = "Classe1"
        Me.Classe1.Size = New System.Drawing.Size(75, 20)
        Me.Classe1.TabIndex = 131
        Me.Classe1.Text = ""
        Me.ToolTip1.SetToolTip(Me.Classe1, "")
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(60, 20)
        Me.Label14.TabIndex = 130
        Me.Label14.Text = ""
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(230, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(40, 22)
        Me.Label13.TabIndex = 129
        Me.Label13.Text = ""
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(5, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(155, 22)
        Me.Label12.TabIndex = 128
        Me.Label12.Text = ""
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(5, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(155, 22)
        Me.Label11.TabIndex = 127
        Me.Label11.Text = ""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cTermico
        '
        Me.cTermico.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cTermico.ColoreFocus = System.Drawing.Color.Ivory
        Me.cTermico.ConsentiZero = True
        Me.cTermico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTermico.Location = New System.Drawing.Point(160, 86)
        Me.cTermico.MantieniColore = False
        Me.cTermico.Multiline = True
        Me.cTermico.Name = "cTermico"
        Me.cTermico.NumeroCifreDecimali = 2
        Me.cTermico.SempreDecimali = False
        Me.cTermico.Size = New System.Drawing.Size(70, 22)
        Me.cTermico.TabIndex = 126
        Me.cTermico.Text = ""
        Me.cTermico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cTermico.Valore = 1.0R
        Me.cTermico.ValoreMassimo = 100.0R
        Me.cTermico.ValoreMinimo = 0.0R
        '
        'cEsposizione
        '
        Me.cEsposizione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cEsposizione.ColoreFocus = System.Drawing.Color.Ivory
        Me.cEsposizione.ConsentiZero = True
        Me.cEsposizione.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cEsposizione.Location = New System.Drawing.Point(160, 64)
        Me.cEsposizione.MantieniColore = False
        Me.cEsposizione.Multiline = True
        Me.cEsposizione.Name = "cEsposizione"
        Me.cEsposizione.NumeroCifreDecimali = 2
        Me.cEsposizione.SempreDecimali = False
        Me.cEsposizione.Size = New System.Drawing.Size(70, 22)
        Me.cEsposizione.TabIndex = 125
        Me.cEsposizione.Text = ""
        Me.cEsposizione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.cEsposizione, "")
        Me.cEsposizione.Valore = 1.0R
        Me.cEsposizione.ValoreMassimo = 1.2R
        Me.cEsposizione.ValoreMinimo = 1.0R
        '
        'Altezzaslm
        '
        Me.Altezzaslm.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Altezzaslm.ColoreFocus = System.Drawing.Color.Ivory
        Me.Altezzaslm.ConsentiZero = True
        Me.Altezzaslm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Altezzaslm.Location = New System.Drawing.Point(160, 42)
        Me.Altezzaslm.MantieniColore = False
        Me.Altezzaslm.Multiline = True
        Me.Altezzaslm.Name = "Altezzaslm"
        Me.Altezzaslm.NumeroCifreDecimali = 2
        Me.Altezzaslm.SempreDecimali = False
        Me.Altezzaslm.Size = New System.Drawing.Size(70, 22)
        Me.Altezzaslm.TabIndex = 122
        Me.Altezzaslm.Text = ""
        Me.Altezzaslm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Altezzaslm.Valore = 0.0R
        Me.Altezzaslm.ValoreMassimo = 5000.0R
        Me.Altezzaslm.ValoreMinimo = 0.0R
        '
        'lblCARICHIPERMANENTI5_1
        '
        Me.lblCARICHIPERMANENTI5_1.BackColor = System.Drawing.Color.Transparent
        Me.lblCARICHIPERMANENTI5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCARICHIPERMANENTI5_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCARICHIPERMANENTI5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCARICHIPERMANENTI5_1.Location = New System.Drawing.Point(5, 42)
        Me.lblCARICHIPERMANENTI5_1.Name = "lblCARICHIPERMANENTI5_1"
        Me.lblCARICHIPERMANENTI5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCARICHIPERMANENTI5_1.Size = New System.Drawing.Size(155, 22)
        Me.lblCARICHIPERMANENTI5_1.TabIndex = 116
        Me.lblCARICHIPERMANENTI5_1.Text = ""
        Me.lblCARICHIPERMANENTI5_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SovraccaricoCopertureSpeciali
        '
        Me.SovraccaricoCopertureSpeciali.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SovraccaricoCopertureSpeciali.ColoreFocus = System.Drawing.Color.Ivory
        Me.SovraccaricoCopertureSpeciali.ConsentiZero = True
        Me.SovraccaricoCopertureSpeciali.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SovraccaricoCopertureSpeciali.Location = New System.Drawing.Point(306, 145)
        Me.SovraccaricoCopertureSpeciali.MantieniColore = False
        Me.SovraccaricoCopertureSpeciali.Multiline = True
        Me.SovraccaricoCopertureSpeciali.Name = "SovraccaricoCopertureSpeciali"
        Me.SovraccaricoCopertureSpeciali.NumeroCifreDecimali = 2
        Me.SovraccaricoCopertureSpeciali.SempreDecimali = False
        Me.SovraccaricoCopertureSpeciali.Size = New System.Drawing.Size(60, 22)
        Me.SovraccaricoCopertureSpeciali.TabIndex = 50
        Me.SovraccaricoCopertureSpeciali.Text = ""
        Me.SovraccaricoCopertureSpeciali.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SovraccaricoCopertureSpeciali.Valore = 0.0R
        Me.SovraccaricoCopertureSpeciali.ValoreMassimo = 50.0R
        Me.SovraccaricoCopertureSpeciali.ValoreMinimo = 0.0R
        '
        'Sovraccarico7_6
        '
        Me.Sovraccarico7_6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico7_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico7_6.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico7_6.Location = New System.Drawing.Point(8, 145)
        Me.Sovraccarico7_6.Name = "Sovraccarico7_6"
        Me.Sovraccarico7_6.Size = New System.Drawing.Size(333, 22)
        Me.Sovraccarico7_6.TabIndex = 42
        Me.Sovraccarico7_6.Text = ""
        '
        'Sovraccarico7_5
        '
        Me.Sovraccarico7_5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico7_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico7_5.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico7_5.Location = New System.Drawing.Point(8, 118)
        Me.Sovraccarico7_5.Name = "Sovraccarico7_5"
        Me.Sovraccarico7_5.Size = New System.Drawing.Size(392, 22)
        Me.Sovraccarico7_5.TabIndex = 41
        Me.Sovraccarico7_5.Text = ""
        '
        'Sovraccarico7_4
        '
        Me.Sovraccarico7_4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico7_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico7_4.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico7_4.Location = New System.Drawing.Point(8, 91)
        Me.Sovraccarico7_4.Name = "Sovraccarico7_4"
        Me.Sovraccarico7_4.Size = New System.Drawing.Size(392, 22)
        Me.Sovraccarico7_4.TabIndex = 40
        Me.Sovraccarico7_4.Text = ""
        '
        'Sovraccarico7_3
        '
        Me.Sovraccarico7_3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico7_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico7_3.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico7_3.Location = New System.Drawing.Point(8, 64)
        Me.Sovraccarico7_3.Name = "Sovraccarico7_3"
        Me.Sovraccarico7_3.Size = New System.Drawing.Size(392, 22)
        Me.Sovraccarico7_3.TabIndex = 39
        Me.Sovraccarico7_3.Text = ""
        '
        'Sovraccarico7_2
        '
        Me.Sovraccarico7_2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico7_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico7_2.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico7_2.Location = New System.Drawing.Point(8, 37)
        Me.Sovraccarico7_2.Name = "Sovraccarico7_2"
        Me.Sovraccarico7_2.Size = New System.Drawing.Size(392, 22)
        Me.Sovraccarico7_2.TabIndex = 38
        Me.Sovraccarico7_2.Text = ""
        '
        'Sovraccarico7_1
        '
        Me.Sovraccarico7_1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico7_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico7_1.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico7_1.Location = New System.Drawing.Point(8, 10)
        Me.Sovraccarico7_1.Name = "Sovraccarico7_1"
        Me.Sovraccarico7_1.Size = New System.Drawing.Size(272, 22)
        Me.Sovraccarico7_1.TabIndex = 37
        Me.Sovraccarico7_1.Text = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(100, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(674, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(100, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(674, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(100, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(674, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(100, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(674, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(100, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(674, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(100, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(674, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdOK
        '
        Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
        Me.cmdOK.Location = New System.Drawing.Point(338, 547)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(145, 32)
        Me.cmdOK.TabIndex = 46
        '
        'CarichiAccidentali_SLU
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(820, 594)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fraALTRICARICHI)
        Me.Controls.Add(Me.cmdOK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CarichiAccidentali_SLU"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.fraALTRICARICHI.ResumeLayout(False)
        Me.fraALTRICARICHI.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.FrameRimesse.ResumeLayout(False)
        Me.FrameRimesse.PerformLayout()
        Me.FrameCoperture.ResumeLayout(False)
        Me.FrameCoperture.PerformLayout()
        Me.GroupBoxNeve.ResumeLayout(False)
        Me.GroupBoxNeve.PerformLayout()
        Me.Panel_Zone.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
