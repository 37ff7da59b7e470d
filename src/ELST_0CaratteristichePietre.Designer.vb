Partial Class ELST_0CaratteristichePietre
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents lblSpegazione As System.Windows.Forms.Label
    Public WithEvents lblPIETRE5 As System.Windows.Forms.Label
    Public WithEvents lblPIETRE4 As System.Windows.Forms.Label
    Public WithEvents lblPIETRE3 As System.Windows.Forms.Label
    Public WithEvents lblPIETRE2 As System.Windows.Forms.Label
    Public WithEvents lblPIETRE1 As System.Windows.Forms.Label
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione5 As Opzione.opzione
    Friend WithEvents Opzione6 As Opzione.opzione
    Friend WithEvents Opzione7 As Opzione.opzione
    Friend WithEvents cdSigma As BoxNumerico.BoxNumerico
    Friend WithEvents cdTau As BoxNumerico.BoxNumerico
    Friend WithEvents S1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents S2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents S3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents S4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents S5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents S6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents T1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents T2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents T3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents T4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents T5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents T6 As System.Windows.Forms.NumericUpDown
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdOK = New System.Windows.Forms.Button
        Me.lblSpegazione = New System.Windows.Forms.Label
        Me.lblPIETRE5 = New System.Windows.Forms.Label
        Me.lblPIETRE4 = New System.Windows.Forms.Label
        Me.lblPIETRE3 = New System.Windows.Forms.Label
        Me.lblPIETRE2 = New System.Windows.Forms.Label
        Me.lblPIETRE1 = New System.Windows.Forms.Label
        Me.Opzione1 = New Opzione.opzione
        Me.Opzione2 = New Opzione.opzione
        Me.Opzione3 = New Opzione.opzione
        Me.Opzione4 = New Opzione.opzione
        Me.Opzione5 = New Opzione.opzione
        Me.Opzione6 = New Opzione.opzione
        Me.Opzione7 = New Opzione.opzione
        Me.S1 = New System.Windows.Forms.NumericUpDown
        Me.S2 = New System.Windows.Forms.NumericUpDown
        Me.S3 = New System.Windows.Forms.NumericUpDown
        Me.S4 = New System.Windows.Forms.NumericUpDown
        Me.S5 = New System.Windows.Forms.NumericUpDown
        Me.S6 = New System.Windows.Forms.NumericUpDown
        Me.T1 = New System.Windows.Forms.NumericUpDown
        Me.T2 = New System.Windows.Forms.NumericUpDown
        Me.T3 = New System.Windows.Forms.NumericUpDown
        Me.T4 = New System.Windows.Forms.NumericUpDown
        Me.T5 = New System.Windows.Forms.NumericUpDown
        Me.T6 = New System.Windows.Forms.NumericUpDown
        Me.cdSigma = New BoxNumerico.BoxNumerico
        Me.cdTau = New BoxNumerico.BoxNumerico
        CType(Me.S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font(StringTable.StringTable.GetString(82496), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(143, 256)
        Me.cmdOK.Name = StringTable.StringTable.GetString(82510)
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(81, 40)
        Me.cmdOK.TabIndex = 43
        Me.cmdOK.Text = StringTable.StringTable.GetString(82524)
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'lblSpegazione
        '
        Me.lblSpegazione.BackColor = System.Drawing.Color.Moccasin
        Me.lblSpegazione.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpegazione.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblSpegazione.ForeColor = System.Drawing.Color.Blue
        Me.lblSpegazione.Location = New System.Drawing.Point(0, 314)
        Me.lblSpegazione.Name = StringTable.StringTable.GetString(82538)
        Me.lblSpegazione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpegazione.Size = New System.Drawing.Size(423, 24)
        Me.lblSpegazione.TabIndex = 44
        Me.lblSpegazione.Text = StringTable.StringTable.GetString(82568)
        Me.lblSpegazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPIETRE5
        '
        Me.lblPIETRE5.BackColor = System.Drawing.SystemColors.Control
        Me.lblPIETRE5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIETRE5.Font = New System.Drawing.Font(StringTable.StringTable.GetString(82770), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIETRE5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPIETRE5.Location = New System.Drawing.Point(184, 56)
        Me.lblPIETRE5.Name = StringTable.StringTable.GetString(82784)
        Me.lblPIETRE5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIETRE5.Size = New System.Drawing.Size(72, 17)
        Me.lblPIETRE5.TabIndex = 42
        Me.lblPIETRE5.Text = StringTable.StringTable.GetString(82808)
        Me.lblPIETRE5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPIETRE4
        '
        Me.lblPIETRE4.BackColor = System.Drawing.SystemColors.Control
        Me.lblPIETRE4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIETRE4.Font = New System.Drawing.Font(StringTable.StringTable.GetString(82834), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIETRE4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPIETRE4.Location = New System.Drawing.Point(272, 40)
        Me.lblPIETRE4.Name = StringTable.StringTable.GetString(82848)
        Me.lblPIETRE4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIETRE4.Size = New System.Drawing.Size(72, 17)
        Me.lblPIETRE4.TabIndex = 41
        Me.lblPIETRE4.Text = StringTable.StringTable.GetString(82872)
        Me.lblPIETRE4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPIETRE3
        '
        Me.lblPIETRE3.BackColor = System.Drawing.SystemColors.Control
        Me.lblPIETRE3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIETRE3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(82894), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIETRE3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPIETRE3.Location = New System.Drawing.Point(184, 40)
        Me.lblPIETRE3.Name = StringTable.StringTable.GetString(82908)
        Me.lblPIETRE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIETRE3.Size = New System.Drawing.Size(72, 17)
        Me.lblPIETRE3.TabIndex = 40
        Me.lblPIETRE3.Text = StringTable.StringTable.GetString(82932)
        Me.lblPIETRE3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPIETRE2
        '
        Me.lblPIETRE2.BackColor = System.Drawing.SystemColors.Control
        Me.lblPIETRE2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIETRE2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(82954), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIETRE2.ForeColor = System.Drawing.Color.Blue
        Me.lblPIETRE2.Location = New System.Drawing.Point(272, 8)
        Me.lblPIETRE2.Name = StringTable.StringTable.GetString(82970)
        Me.lblPIETRE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIETRE2.Size = New System.Drawing.Size(72, 20)
        Me.lblPIETRE2.TabIndex = 39
        Me.lblPIETRE2.Text = StringTable.StringTable.GetString(82994)
        Me.lblPIETRE2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPIETRE1
        '
        Me.lblPIETRE1.BackColor = System.Drawing.SystemColors.Control
        Me.lblPIETRE1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPIETRE1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83000), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIETRE1.ForeColor = System.Drawing.Color.Blue
        Me.lblPIETRE1.Location = New System.Drawing.Point(184, 8)
        Me.lblPIETRE1.Name = StringTable.StringTable.GetString(83016)
        Me.lblPIETRE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPIETRE1.Size = New System.Drawing.Size(72, 20)
        Me.lblPIETRE1.TabIndex = 38
        Me.lblPIETRE1.Text = StringTable.StringTable.GetString(83040)
        Me.lblPIETRE1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Opzione1
        '
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83046), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(16, 80)
        Me.Opzione1.Name = StringTable.StringTable.GetString(83062)
        Me.Opzione1.Size = New System.Drawing.Size(152, 23)
        Me.Opzione1.TabIndex = 48
        Me.Opzione1.Text = StringTable.StringTable.GetString(83082)
        '
        'Opzione2
        '
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83100), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(16, 104)
        Me.Opzione2.Name = StringTable.StringTable.GetString(83116)
        Me.Opzione2.Size = New System.Drawing.Size(152, 23)
        Me.Opzione2.TabIndex = 49
        Me.Opzione2.Text = StringTable.StringTable.GetString(83136)
        '
        'Opzione3
        '
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83154), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(16, 128)
        Me.Opzione3.Name = StringTable.StringTable.GetString(83170)
        Me.Opzione3.Size = New System.Drawing.Size(152, 23)
        Me.Opzione3.TabIndex = 50
        Me.Opzione3.Text = StringTable.StringTable.GetString(83190)
        '
        'Opzione4
        '
        Me.Opzione4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione4.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83208), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione4.ForeColor = System.Drawing.Color.Blue
        Me.Opzione4.Location = New System.Drawing.Point(16, 152)
        Me.Opzione4.Name = StringTable.StringTable.GetString(83224)
        Me.Opzione4.Size = New System.Drawing.Size(152, 23)
        Me.Opzione4.TabIndex = 51
        Me.Opzione4.Text = StringTable.StringTable.GetString(83244)
        '
        'Opzione5
        '
        Me.Opzione5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione5.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83264), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione5.ForeColor = System.Drawing.Color.Blue
        Me.Opzione5.Location = New System.Drawing.Point(16, 176)
        Me.Opzione5.Name = StringTable.StringTable.GetString(83280)
        Me.Opzione5.Size = New System.Drawing.Size(152, 23)
        Me.Opzione5.TabIndex = 52
        Me.Opzione5.Text = StringTable.StringTable.GetString(83300)
        '
        'Opzione6
        '
        Me.Opzione6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione6.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83314), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione6.ForeColor = System.Drawing.Color.Blue
        Me.Opzione6.Location = New System.Drawing.Point(16, 200)
        Me.Opzione6.Name = StringTable.StringTable.GetString(83330)
        Me.Opzione6.Size = New System.Drawing.Size(152, 23)
        Me.Opzione6.TabIndex = 53
        Me.Opzione6.Text = StringTable.StringTable.GetString(83350)
        '
        'Opzione7
        '
        Me.Opzione7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione7.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83374), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione7.ForeColor = System.Drawing.Color.Blue
        Me.Opzione7.Location = New System.Drawing.Point(16, 224)
        Me.Opzione7.Name = StringTable.StringTable.GetString(83390)
        Me.Opzione7.Size = New System.Drawing.Size(152, 23)
        Me.Opzione7.TabIndex = 54
        Me.Opzione7.Text = StringTable.StringTable.GetString(83410)
        '
        'S1
        '
        Me.S1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.S1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83444), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1.Location = New System.Drawing.Point(184, 80)
        Me.S1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.S1.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.S1.Name = StringTable.StringTable.GetString(83460)
        Me.S1.Size = New System.Drawing.Size(72, 23)
        Me.S1.TabIndex = 68
        Me.S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'S2
        '
        Me.S2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.S2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83468), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2.Location = New System.Drawing.Point(184, 104)
        Me.S2.Maximum = New Decimal(New Integer() {22, 0, 0, 0})
        Me.S2.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.S2.Name = StringTable.StringTable.GetString(83484)
        Me.S2.Size = New System.Drawing.Size(72, 23)
        Me.S2.TabIndex = 69
        Me.S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'S3
        '
        Me.S3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.S3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83492), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3.Location = New System.Drawing.Point(184, 128)
        Me.S3.Maximum = New Decimal(New Integer() {22, 0, 0, 0})
        Me.S3.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.S3.Name = StringTable.StringTable.GetString(83508)
        Me.S3.Size = New System.Drawing.Size(72, 23)
        Me.S3.TabIndex = 70
        Me.S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S3.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'S4
        '
        Me.S4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.S4.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83516), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S4.Location = New System.Drawing.Point(184, 152)
        Me.S4.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.S4.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.S4.Name = StringTable.StringTable.GetString(83532)
        Me.S4.Size = New System.Drawing.Size(72, 23)
        Me.S4.TabIndex = 71
        Me.S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'S5
        '
        Me.S5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.S5.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83540), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S5.Location = New System.Drawing.Point(184, 176)
        Me.S5.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.S5.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.S5.Name = StringTable.StringTable.GetString(83556)
        Me.S5.Size = New System.Drawing.Size(72, 23)
        Me.S5.TabIndex = 72
        Me.S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S5.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'S6
        '
        Me.S6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.S6.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83564), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S6.Location = New System.Drawing.Point(184, 200)
        Me.S6.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.S6.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.S6.Name = StringTable.StringTable.GetString(83580)
        Me.S6.Size = New System.Drawing.Size(72, 23)
        Me.S6.TabIndex = 73
        Me.S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'T1
        '
        Me.T1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.T1.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83588), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.Location = New System.Drawing.Point(272, 80)
        Me.T1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.T1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.T1.Name = StringTable.StringTable.GetString(83604)
        Me.T1.Size = New System.Drawing.Size(72, 23)
        Me.T1.TabIndex = 74
        Me.T1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'T2
        '
        Me.T2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.T2.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83612), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2.Location = New System.Drawing.Point(272, 104)
        Me.T2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.T2.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.T2.Name = StringTable.StringTable.GetString(83628)
        Me.T2.Size = New System.Drawing.Size(72, 23)
        Me.T2.TabIndex = 75
        Me.T2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T2.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'T3
        '
        Me.T3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.T3.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83636), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3.Location = New System.Drawing.Point(272, 128)
        Me.T3.Maximum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.T3.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.T3.Name = StringTable.StringTable.GetString(83652)
        Me.T3.Size = New System.Drawing.Size(72, 23)
        Me.T3.TabIndex = 76
        Me.T3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T3.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'T4
        '
        Me.T4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.T4.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83660), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4.Location = New System.Drawing.Point(272, 152)
        Me.T4.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.T4.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.T4.Name = StringTable.StringTable.GetString(83676)
        Me.T4.Size = New System.Drawing.Size(72, 23)
        Me.T4.TabIndex = 77
        Me.T4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T4.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'T5
        '
        Me.T5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.T5.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83684), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T5.Location = New System.Drawing.Point(272, 176)
        Me.T5.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.T5.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.T5.Name = StringTable.StringTable.GetString(83700)
        Me.T5.Size = New System.Drawing.Size(72, 23)
        Me.T5.TabIndex = 78
        Me.T5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T5.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'T6
        '
        Me.T6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.T6.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83708), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T6.Location = New System.Drawing.Point(272, 200)
        Me.T6.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.T6.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.T6.Name = StringTable.StringTable.GetString(83724)
        Me.T6.Size = New System.Drawing.Size(72, 23)
        Me.T6.TabIndex = 79
        Me.T6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T6.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'cdSigma
        '
        Me.cdSigma.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdSigma.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdSigma.ConsentiZero = True
        Me.cdSigma.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83732), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdSigma.Location = New System.Drawing.Point(184, 224)
        Me.cdSigma.MantieniColore = False
        Me.cdSigma.Multiline = True
        Me.cdSigma.Name = StringTable.StringTable.GetString(83748)
        Me.cdSigma.NumeroCifreDecimali = 2
        Me.cdSigma.SempreDecimali = False
        Me.cdSigma.Size = New System.Drawing.Size(72, 23)
        Me.cdSigma.TabIndex = 80
        Me.cdSigma.Text = StringTable.StringTable.GetString(83766)
        Me.cdSigma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdSigma.Valore = 0
        Me.cdSigma.ValoreMassimo = 100
        Me.cdSigma.ValoreMinimo = 0
        '
        'cdTau
        '
        Me.cdTau.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cdTau.ColoreFocus = System.Drawing.Color.Ivory
        Me.cdTau.ConsentiZero = True
        Me.cdTau.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83778), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdTau.Location = New System.Drawing.Point(272, 224)
        Me.cdTau.MantieniColore = False
        Me.cdTau.Multiline = True
        Me.cdTau.Name = StringTable.StringTable.GetString(83794)
        Me.cdTau.NumeroCifreDecimali = 2
        Me.cdTau.SempreDecimali = False
        Me.cdTau.Size = New System.Drawing.Size(72, 23)
        Me.cdTau.TabIndex = 81
        Me.cdTau.Text = StringTable.StringTable.GetString(83808)
        Me.cdTau.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cdTau.Valore = 0
        Me.cdTau.ValoreMassimo = 100
        Me.cdTau.ValoreMinimo = 0
        '
        'ELST_0CaratteristichePietre
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(423, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.cdTau)
        Me.Controls.Add(Me.cdSigma)
        Me.Controls.Add(Me.T6)
        Me.Controls.Add(Me.T5)
        Me.Controls.Add(Me.T4)
        Me.Controls.Add(Me.T3)
        Me.Controls.Add(Me.T2)
        Me.Controls.Add(Me.T1)
        Me.Controls.Add(Me.S6)
        Me.Controls.Add(Me.S5)
        Me.Controls.Add(Me.S4)
        Me.Controls.Add(Me.S3)
        Me.Controls.Add(Me.S2)
        Me.Controls.Add(Me.S1)
        Me.Controls.Add(Me.Opzione7)
        Me.Controls.Add(Me.Opzione6)
        Me.Controls.Add(Me.Opzione5)
        Me.Controls.Add(Me.Opzione4)
        Me.Controls.Add(Me.Opzione3)
        Me.Controls.Add(Me.Opzione2)
        Me.Controls.Add(Me.Opzione1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblSpegazione)
        Me.Controls.Add(Me.lblPIETRE5)
        Me.Controls.Add(Me.lblPIETRE4)
        Me.Controls.Add(Me.lblPIETRE3)
        Me.Controls.Add(Me.lblPIETRE2)
        Me.Controls.Add(Me.lblPIETRE1)
        Me.Font = New System.Drawing.Font(StringTable.StringTable.GetString(83820), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = StringTable.StringTable.GetString(83836)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.StringTable.GetString(83894)
        CType(Me.S1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
