<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarichiPermanentiAleatori_SLU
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

    Public WithEvents fraCaricoA As System.Windows.Forms.GroupBox
    Public WithEvents PartitionLabel4 As System.Windows.Forms.Label
    Public WithEvents PartitionLabel3 As System.Windows.Forms.Label
    Public WithEvents PartitionLabel2 As System.Windows.Forms.Label
    Public WithEvents PartitionLabel1 As System.Windows.Forms.Label
    Public WithEvents fraRIPARTITI As System.Windows.Forms.GroupBox
    Friend WithEvents Carico_a As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_b As BoxNumerico.BoxNumerico
    Friend WithEvents Nota_E As System.Windows.Forms.Label
    Friend WithEvents cdTramezzi2 As BoxNumerico.BoxNumerico
    Friend WithEvents cdTramezzi1 As BoxNumerico.BoxNumerico
    Friend WithEvents cdTramezzi3 As BoxNumerico.BoxNumerico
    Friend WithEvents cdTramezzi4 As BoxNumerico.BoxNumerico
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents CaricoA As Opzione.opzione
    Friend WithEvents CaricoB As Opzione.opzione
    Friend WithEvents CaricoC As Opzione.opzione
    Public WithEvents fraCaricoB As System.Windows.Forms.GroupBox
    Friend WithEvents Qk As BoxNumerico.BoxNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Carico_c As BoxNumerico.BoxNumerico

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CarichiPermanentiAleatori_SLU))
        Me.fraCaricoA = New System.Windows.Forms.GroupBox()
        Me.cdTramezzi4 = New BoxNumerico.BoxNumerico()
        Me.cdTramezzi3 = New BoxNumerico.BoxNumerico()
        Me.cdTramezzi1 = New BoxNumerico.BoxNumerico()
        Me.cdTramezzi2 = New BoxNumerico.BoxNumerico()
        Me.Nota_E = New System.Windows.Forms.Label()
        Me.PartitionLabel4 = New System.Windows.Forms.Label()
        Me.PartitionLabel3 = New System.Windows.Forms.Label()
        Me.PartitionLabel2 = New System.Windows.Forms.Label()
        Me.PartitionLabel1 = New System.Windows.Forms.Label()
        Me.fraRIPARTITI = New System.Windows.Forms.GroupBox()
        Me.CaricoB = New Opzione.opzione()
        Me.CaricoC = New Opzione.opzione()
        Me.CaricoA = New Opzione.opzione()
        Me.Carico_c = New BoxNumerico.BoxNumerico()
        Me.Carico_b = New BoxNumerico.BoxNumerico()
        Me.Carico_a = New BoxNumerico.BoxNumerico()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.fraCaricoB = New System.Windows.Forms.GroupBox()
        Me.Qk = New BoxNumerico.BoxNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fraCaricoA.SuspendLayout()
        Me.fraRIPARTITI.SuspendLayout()
        Me.fraCaricoB.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraCaricoA
        '
        Me.fraCaricoA.BackColor = System.Drawing.Color.Transparent
        Me.fraCaricoA.Controls.Add(Me.cdTramezzi4)
        Me.fraCaricoA.Controls.Add(Me.cdTramezzi3)
        Me.fraCaricoA.Controls.Add(Me.cdTramezzi1)
        Me.fraCaricoA.Controls.Add(Me.cdTramezzi2)
        Me.fraCaricoA.Controls.Add(Me.Nota_E)
        Me.fraCaricoA.Controls.Add(Me.PartitionLabel4)
        Me.fraCaricoA.Controls.Add(Me.PartitionLabel3)
        Me.fraCaricoA.Controls.Add(Me.PartitionLabel2)
        Me.fraCaricoA.Controls.Add(Me.PartitionLabel1)
        Me.fraCaricoA.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCaricoA.ForeColor = System.Drawing.Color.Blue
        Me.fraCaricoA.Location = New System.Drawing.Point(16, 115)
        Me.fraCaricoA.Name = "fraCaricoA"
        Me.fraCaricoA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCaricoA.Size = New System.Drawing.Size(384, 179)
        Me.fraCaricoA.TabIndex = 80
        Me.fraCaricoA.TabStop = False
        Me.fraCaricoA.Text = "Carico distribuito sul traverso"
        '
        'cdTramezzi4
        '
        Me.cdTramezzi4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdTramezzi4.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdTramezzi4.ConsentiZero = True
        Me.cdTramezzi4.Font = New System.Drawing.Font("MS Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdTramezzi4.Location = New System.Drawing.Point(297, 87)
        Me.cdTramezzi4.MantieniColore = False
        Me.cdTramezzi4.Multiline = True
        Me.cdTramezzi4.Name = "cdTramezzi4"
        Me.cdTramezzi4.NumeroCifreDecimali = 2
        Me.cdTramezzi4.SempreDecimali = False
        Me.cdTramezzi4.Size = New System.Drawing.Size(54, 23)
        Me.cdTramezzi4.TabIndex = 114
        Me.cdTramezzi4.Text = "1"
        Me.cdTramezzi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdTramezzi4.Valore = 1.0R
        Me.cdTramezzi4.ValoreMassimo = 500.0R
        Me.cdTramezzi4.ValoreMinimo = 1.0R
        '
        'cdTramezzi3
        '
        Me.cdTramezzi3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdTramezzi3.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdTramezzi3.ConsentiZero = True
        Me.cdTramezzi3.Font = New System.Drawing.Font("MS Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdTramezzi3.Location = New System.Drawing.Point(297, 64)
        Me.cdTramezzi3.MantieniColore = False
        Me.cdTramezzi3.Multiline = True
        Me.cdTramezzi3.Name = "cdTramezzi3"
        Me.cdTramezzi3.NumeroCifreDecimali = 2
        Me.cdTramezzi3.SempreDecimali = False
        Me.cdTramezzi3.Size = New System.Drawing.Size(54, 23)
        Me.cdTramezzi3.TabIndex = 113
        Me.cdTramezzi3.Text = "0"
        Me.cdTramezzi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdTramezzi3.Valore = 0.0R
        Me.cdTramezzi3.ValoreMassimo = 100.0R
        Me.cdTramezzi3.ValoreMinimo = 0.0R
        '
        'cdTramezzi1
        '
        Me.cdTramezzi1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdTramezzi1.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdTramezzi1.ConsentiZero = True
        Me.cdTramezzi1.Font = New System.Drawing.Font("MS Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdTramezzi1.Location = New System.Drawing.Point(297, 18)
        Me.cdTramezzi1.MantieniColore = False
        Me.cdTramezzi1.Multiline = True
        Me.cdTramezzi1.Name = "cdTramezzi1"
        Me.cdTramezzi1.NumeroCifreDecimali = 2
        Me.cdTramezzi1.SempreDecimali = False
        Me.cdTramezzi1.Size = New System.Drawing.Size(54, 23)
        Me.cdTramezzi1.TabIndex = 112
        Me.cdTramezzi1.Text = "0"
        Me.cdTramezzi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdTramezzi1.Valore = 0.0R
        Me.cdTramezzi1.ValoreMassimo = 1.5R
        Me.cdTramezzi1.ValoreMinimo = 0.0R
        '
        'cdTramezzi2
        '
        Me.cdTramezzi2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdTramezzi2.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdTramezzi2.ConsentiZero = True
        Me.cdTramezzi2.Font = New System.Drawing.Font("MS Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdTramezzi2.Location = New System.Drawing.Point(297, 41)
        Me.cdTramezzi2.MantieniColore = False
        Me.cdTramezzi2.Multiline = True
        Me.cdTramezzi2.Name = "cdTramezzi2"
        Me.cdTramezzi2.NumeroCifreDecimali = 2
        Me.cdTramezzi2.SempreDecimali = False
        Me.cdTramezzi2.Size = New System.Drawing.Size(54, 23)
        Me.cdTramezzi2.TabIndex = 111
        Me.cdTramezzi2.Text = "0"
        Me.cdTramezzi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdTramezzi2.Valore = 0.0R
        Me.cdTramezzi2.ValoreMassimo = 8.0R
        Me.cdTramezzi2.ValoreMinimo = 0.0R
        '
        'Nota_E
        '
        Me.Nota_E.BackColor = System.Drawing.Color.Azure
        Me.Nota_E.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Nota_E.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nota_E.Location = New System.Drawing.Point(3, 120)
        Me.Nota_E.Name = "Nota_E"
        Me.Nota_E.Size = New System.Drawing.Size(378, 56)
        Me.Nota_E.TabIndex = 110
        Me.Nota_E.Text = "Valore m정mo"
        '
        'PartitionLabel4
        '
        Me.PartitionLabel4.BackColor = System.Drawing.Color.Transparent
        Me.PartitionLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PartitionLabel4.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartitionLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PartitionLabel4.Location = New System.Drawing.Point(9, 87)
        Me.PartitionLabel4.Name = "lbltramezzi_4"
        Me.PartitionLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PartitionLabel4.Size = New System.Drawing.Size(288, 16)
        Me.PartitionLabel4.TabIndex = 100
        Me.PartitionLabel4.Text = "Distanza del carico dall'estremo di tributo del traverso, a [m]"
        '
        'PartitionLabel3
        '
        Me.PartitionLabel3.BackColor = System.Drawing.Color.Transparent
        Me.PartitionLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PartitionLabel3.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartitionLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PartitionLabel3.Location = New System.Drawing.Point(9, 64)
        Me.PartitionLabel3.Name = "lbltramezzi_3"
        Me.PartitionLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PartitionLabel3.Size = New System.Drawing.Size(288, 20)
        Me.PartitionLabel3.TabIndex = 99
        Me.PartitionLabel3.Text = "Larghezza di tributo, It  [m]"
        Me.PartitionLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PartitionLabel2
        '
        Me.PartitionLabel2.BackColor = System.Drawing.Color.Transparent
        Me.PartitionLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PartitionLabel2.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartitionLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PartitionLabel2.Location = New System.Drawing.Point(9, 41)
        Me.PartitionLabel2.Name = "lbltramezzi_2"
        Me.PartitionLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PartitionLabel2.Size = New System.Drawing.Size(288, 23)
        Me.PartitionLabel2.TabIndex = 97
        Me.PartitionLabel2.Text = "Interasse traversi, a b v [m]"
        Me.PartitionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PartitionLabel1
        '
        Me.PartitionLabel1.BackColor = System.Drawing.Color.Transparent
        Me.PartitionLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PartitionLabel1.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartitionLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PartitionLabel1.Location = New System.Drawing.Point(9, 18)
        Me.PartitionLabel1.Name = "lbltramezzi_1"
        Me.PartitionLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PartitionLabel1.Size = New System.Drawing.Size(288, 23)
        Me.PartitionLabel1.TabIndex = 95
        Me.PartitionLabel1.Text = "Interasse trave principale [m]"
        Me.PartitionLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fraRIPARTITI
        '
        Me.fraRIPARTITI.BackColor = System.Drawing.Color.Transparent
        Me.fraRIPARTITI.Controls.Add(Me.CaricoB)
        Me.fraRIPARTITI.Controls.Add(Me.CaricoC)
        Me.fraRIPARTITI.Controls.Add(Me.CaricoA)
        Me.fraRIPARTITI.Controls.Add(Me.Carico_c)
        Me.fraRIPARTITI.Controls.Add(Me.Carico_b)
        Me.fraRIPARTITI.Controls.Add(Me.Carico_a)
        Me.fraRIPARTITI.Font = New System.Drawing.Font("MS Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRIPARTITI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fraRIPARTITI.Location = New System.Drawing.Point(16, 16)
        Me.fraRIPARTITI.Name = "fraRIPARTITI"
        Me.fraRIPARTITI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRIPARTITI.Size = New System.Drawing.Size(648, 93)
        Me.fraRIPARTITI.TabIndex = 83
        Me.fraRIPARTITI.TabStop = False
        Me.fraRIPARTITI.Text = "Sistema strutturale"
        '
        'CaricoB
        '
        Me.CaricoB.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.CaricoB.Font = New System.Drawing.Font("MS Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaricoB.ForeColor = System.Drawing.Color.Blue
        Me.CaricoB.Location = New System.Drawing.Point(12, 42)
        Me.CaricoB.Name = "CaricoB"
        Me.CaricoB.Size = New System.Drawing.Size(300, 22)
        Me.CaricoB.TabIndex = 68
        Me.CaricoB.TabStop = True
        Me.CaricoB.Text = "1 Trave principale"
        Me.CaricoB.UseVisualStyleBackColor = True
        '
        'CaricoC
        '
        Me.CaricoC.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.CaricoC.Font = New System.Drawing.Font("MS Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaricoC.ForeColor = System.Drawing.Color.Blue
        Me.CaricoC.Location = New System.Drawing.Point(12, 64)
        Me.CaricoC.Name = "CaricoC"
        Me.CaricoC.Size = New System.Drawing.Size(300, 22)
        Me.CaricoC.TabIndex = 67
        Me.CaricoC.TabStop = True
        Me.CaricoC.Text = "2 Traversi su modello di trave continua v >= 3.5 m"
        Me.CaricoC.UseVisualStyleBackColor = True
        '
        'CaricoA
        '
        Me.CaricoA.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.CaricoA.Font = New System.Drawing.Font("MS Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaricoA.ForeColor = System.Drawing.Color.Blue
        Me.CaricoA.Location = New System.Drawing.Point(12, 20)
        Me.CaricoA.Name = "CaricoA"
        Me.CaricoA.Size = New System.Drawing.Size(300, 22)
        Me.CaricoA.TabIndex = 66
        Me.CaricoA.TabStop = True
        Me.CaricoA.Text = "3 Traversi su modello di trave semplicemente appoggiata"
        Me.CaricoA.UseVisualStyleBackColor = True
        '
        'Carico_c
        '
        Me.Carico_c.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Carico_c.ColoreFocus = System.Drawing.Color.Ivory
        Me.Carico_c.ConsentiZero = True
        Me.Carico_c.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Carico_c.Location = New System.Drawing.Point(314, 64)
        Me.Carico_c.MantieniColore = False
        Me.Carico_c.Multiline = True
        Me.Carico_c.Name = "Carico_c"
        Me.Carico_c.NumeroCifreDecimali = 2
        Me.Carico_c.SempreDecimali = False
        Me.Carico_c.Size = New System.Drawing.Size(70, 22)
        Me.Carico_c.TabIndex = 65
        Me.Carico_c.Text = "0"
        Me.Carico_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Carico_c.Valore = 0.0R
        Me.Carico_c.ValoreMassimo = 5000.0R
        Me.Carico_c.ValoreMinimo = 0.0R
        '
        'Carico_b
        '
        Me.Carico_b.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Carico_b.ColoreFocus = System.Drawing.Color.Ivory
        Me.Carico_b.ConsentiZero = True
        Me.Carico_b.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Carico_b.Location = New System.Drawing.Point(314, 42)
        Me.Carico_b.MantieniColore = False
        Me.Carico_b.Multiline = True
        Me.Carico_b.Name = "Carico_b"
        Me.Carico_b.NumeroCifreDecimali = 2
        Me.Carico_b.ReadOnly = True
        Me.Carico_b.SempreDecimali = False
        Me.Carico_b.Size = New System.Drawing.Size(70, 22)
        Me.Carico_b.TabIndex = 0
        Me.Carico_b.Text = "0"
        Me.Carico_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Carico_b.Valore = 0.0R
        Me.Carico_b.ValoreMassimo = 5000.0R
        Me.Carico_b.ValoreMinimo = 0.0R
        '
        'Carico_a
        '
        Me.Carico_a.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Carico_a.ColoreFocus = System.Drawing.Color.Ivory
        Me.Carico_a.ConsentiZero = True
        Me.Carico_a.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Carico_a.Location = New System.Drawing.Point(314, 20)
        Me.Carico_a.MantieniColore = False
        Me.Carico_a.Multiline = True
        Me.Carico_a.Name = "Carico_a"
        Me.Carico_a.NumeroCifreDecimali = 2
        Me.Carico_a.ReadOnly = True
        Me.Carico_a.SempreDecimali = False
        Me.Carico_a.Size = New System.Drawing.Size(70, 22)
        Me.Carico_a.TabIndex = 62
        Me.Carico_a.Text = "0"
        Me.Carico_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Carico_a.Valore = 0.0R
        Me.Carico_a.ValoreMassimo = 5000.0R
        Me.Carico_a.ValoreMinimo = 0.0R
        '
        'cmdOK
        '
        Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
        Me.cmdOK.Location = New System.Drawing.Point(268, 309)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(145, 32)
        Me.cmdOK.TabIndex = 86
        '
        'fraCaricoB
        '
        Me.fraCaricoB.BackColor = System.Drawing.Color.Transparent
        Me.fraCaricoB.Controls.Add(Me.Qk)
        Me.fraCaricoB.Controls.Add(Me.Label1)
        Me.fraCaricoB.Controls.Add(Me.Label5)
        Me.fraCaricoB.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCaricoB.ForeColor = System.Drawing.Color.Blue
        Me.fraCaricoB.Location = New System.Drawing.Point(406, 115)
        Me.fraCaricoB.Name = "fraCaricoB"
        Me.fraCaricoB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCaricoB.Size = New System.Drawing.Size(258, 179)
        Me.fraCaricoB.TabIndex = 87
        Me.fraCaricoB.TabStop = False
        Me.fraCaricoB.Text = "Carico distribuito sulla trave longitudinalmente"
        '
        'Qk
        '
        Me.Qk.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Qk.ColoreFocus = System.Drawing.Color.Ivory
        Me.Qk.ConsentiZero = True
        Me.Qk.Font = New System.Drawing.Font("MS Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qk.Location = New System.Drawing.Point(177, 48)
        Me.Qk.MantieniColore = False
        Me.Qk.Multiline = True
        Me.Qk.Name = "Qk"
        Me.Qk.NumeroCifreDecimali = 2
        Me.Qk.SempreDecimali = False
        Me.Qk.Size = New System.Drawing.Size(63, 23)
        Me.Qk.TabIndex = 112
        Me.Qk.Text = "0"
        Me.Qk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Qk.Valore = 0.0R
        Me.Qk.ValoreMassimo = 3.0R
        Me.Qk.ValoreMinimo = 0.0R
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Azure
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(252, 56)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "Valore m정mo"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("MS Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(165, 23)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Lunghezza di carico, Lc [m]"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CarichiPermanentiAleatori_SLU
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(674, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.fraCaricoB)
        Me.Controls.Add(Me.fraCaricoA)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.fraRIPARTITI)
        Me.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CarichiPermanentiAleatori_SLU"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "<CalviTor> Carichi permanenti e variabili aleatori allo Stato Limite Ultimo"
        Me.fraCaricoA.ResumeLayout(False)
        Me.fraCaricoA.PerformLayout()
        Me.fraRIPARTITI.ResumeLayout(False)
        Me.fraRIPARTITI.PerformLayout()
        Me.fraCaricoB.ResumeLayout(False)
        Me.fraCaricoB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
