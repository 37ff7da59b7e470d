Partial Public NotInheritable Class CarichiEstremità
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents fraCARICO As System.Windows.Forms.GroupBox
    Public WithEvents LoadLabel2 As System.Windows.Forms.Label
    Public WithEvents LoadLabel1 As System.Windows.Forms.Label
    Public WithEvents fraCOPPIA As System.Windows.Forms.GroupBox
    Public WithEvents TorqueLabel1 As System.Windows.Forms.Label
    Public WithEvents TorqueLabel2 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents fraPesoPARAPETTO As System.Windows.Forms.GroupBox
    Public WithEvents fraSPINTAsuPARAPETTO As System.Windows.Forms.GroupBox
    Public WithEvents ThrustLabel1 As System.Windows.Forms.Label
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
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Carico2 As BoxNumerico.BoxNumerico
    Friend WithEvents Carico1 As BoxNumerico.BoxNumerico
    Friend WithEvents Coppia2 As BoxNumerico.BoxNumerico
    Friend WithEvents Coppia1 As BoxNumerico.BoxNumerico
    Friend WithEvents SchedeCarichi As System.Windows.Forms.TabControl
    Friend WithEvents PesoParapetto As BoxNumerico.BoxNumerico
    Friend WithEvents AltezzaCorrimano As BoxNumerico.BoxNumerico
    Friend WithEvents SpintaUnitaria As BoxNumerico.BoxNumerico
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CarichiEstremità))
        Me.fraCARICO = New System.Windows.Forms.GroupBox()
        Me.Carico2 = New BoxNumerico.BoxNumerico()
        Me.Carico1 = New BoxNumerico.BoxNumerico()
        Me.LoadLabel2 = New System.Windows.Forms.Label()
        Me.LoadLabel1 = New System.Windows.Forms.Label()
        Me.fraCOPPIA = New System.Windows.Forms.GroupBox()
        Me.Coppia2 = New BoxNumerico.BoxNumerico()
        Me.Coppia1 = New BoxNumerico.BoxNumerico()
        Me.TorqueLabel1 = New System.Windows.Forms.Label()
        Me.TorqueLabel2 = New System.Windows.Forms.Label()
        Me.SchedeCarichi = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.fraPesoPARAPETTO = New System.Windows.Forms.GroupBox()
        Me.PesoParapetto = New BoxNumerico.BoxNumerico()
        Me.Opzione9 = New Opzione.opzione()
        Me.Opzione8 = New Opzione.opzione()
        Me.Opzione7 = New Opzione.opzione()
        Me.Opzione6 = New Opzione.opzione()
        Me.Opzione5 = New Opzione.opzione()
        Me.Opzione4 = New Opzione.opzione()
        Me.Opzione3 = New Opzione.opzione()
        Me.Opzione2 = New Opzione.opzione()
        Me.Opzione1 = New Opzione.opzione()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.fraSPINTAsuPARAPETTO = New System.Windows.Forms.GroupBox()
        Me.SpintaUnitaria = New BoxNumerico.BoxNumerico()
        Me.AltezzaCorrimano = New BoxNumerico.BoxNumerico()
        Me.Opzione12 = New Opzione.opzione()
        Me.Opzione11 = New Opzione.opzione()
        Me.Opzione10 = New Opzione.opzione()
        Me.ThrustLabel1 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.fraCARICO.SuspendLayout()
        Me.fraCOPPIA.SuspendLayout()
        Me.SchedeCarichi.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.fraPesoPARAPETTO.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.fraSPINTAsuPARAPETTO.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraCARICO
        '
        Me.fraCARICO.BackColor = System.Drawing.SystemColors.Control
        Me.fraCARICO.Controls.Add(Me.Carico2)
        Me.fraCARICO.Controls.Add(Me.Carico1)
        Me.fraCARICO.Controls.Add(Me.LoadLabel2)
        Me.fraCARICO.Controls.Add(Me.LoadLabel1)
        Me.fraCARICO.ForeColor = System.Drawing.Color.Blue
        Me.fraCARICO.Location = New System.Drawing.Point(8, 8)
        Me.fraCARICO.Name = "fraCARICO"
        Me.fraCARICO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCARICO.Size = New System.Drawing.Size(240, 84)
        Me.fraCARICO.TabIndex = 1
        Me.fraCARICO.TabStop = False
        Me.fraCARICO.Text = "CARICO"
        '
        'Carico2
        '
        Me.Carico2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Carico2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Carico2.ConsentiZero = True
        Me.Carico2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Carico2.Location = New System.Drawing.Point(128, 46)
        Me.Carico2.MantieniColore = False
        Me.Carico2.Name = "Carico2"
        Me.Carico2.NumeroCifreDecimali = 2
        Me.Carico2.SempreDecimali = False
        Me.Carico2.Size = New System.Drawing.Size(64, 22)
        Me.Carico2.TabIndex = 77
        Me.Carico2.Text = "0"
        Me.Carico2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Carico2.Valore = 0R
        Me.Carico2.ValoreMassimo = 1000R
        Me.Carico2.ValoreMinimo = 0R
        '
        'Carico1
        '
        Me.Carico1.BackColor = System.Drawing.Color.Chartreuse
        Me.Carico1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Carico1.ConsentiZero = True
        Me.Carico1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Carico1.Location = New System.Drawing.Point(128, 24)
        Me.Carico1.MantieniColore = False
        Me.Carico1.Name = "Carico1"
        Me.Carico1.NumeroCifreDecimali = 2
        Me.Carico1.ReadOnly = True
        Me.Carico1.SempreDecimali = False
        Me.Carico1.Size = New System.Drawing.Size(64, 22)
        Me.Carico1.TabIndex = 76
        Me.Carico1.Text = "0"
        Me.Carico1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Carico1.Valore = 0R
        Me.Carico1.ValoreMassimo = 1000R
        Me.Carico1.ValoreMinimo = 0R
        '
        'LoadLabel2
        '
        Me.LoadLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.LoadLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLabel2.Location = New System.Drawing.Point(8, 46)
        Me.LoadLabel2.Name = "lblCARICO_2"
        Me.LoadLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel2.Size = New System.Drawing.Size(120, 22)
        Me.LoadLabel2.TabIndex = 3
        Me.LoadLabel2.Text = "Parapetto [t/ml]"
        '
        'LoadLabel1
        '
        Me.LoadLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.LoadLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoadLabel1.ForeColor = System.Drawing.Color.Blue
        Me.LoadLabel1.Location = New System.Drawing.Point(8, 24)
        Me.LoadLabel1.Name = "lblCARICO_1"
        Me.LoadLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadLabel1.Size = New System.Drawing.Size(120, 22)
        Me.LoadLabel1.TabIndex = 1
        Me.LoadLabel1.Text = "Massetto [t/ml]"
        '
        'fraCOPPIA
        '
        Me.fraCOPPIA.BackColor = System.Drawing.SystemColors.Control
        Me.fraCOPPIA.Controls.Add(Me.Coppia2)
        Me.fraCOPPIA.Controls.Add(Me.Coppia1)
        Me.fraCOPPIA.Controls.Add(Me.TorqueLabel1)
        Me.fraCOPPIA.Controls.Add(Me.TorqueLabel2)
        Me.fraCOPPIA.ForeColor = System.Drawing.Color.Blue
        Me.fraCOPPIA.Location = New System.Drawing.Point(256, 8)
        Me.fraCOPPIA.Name = "fraCOPPIA"
        Me.fraCOPPIA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCOPPIA.Size = New System.Drawing.Size(240, 84)
        Me.fraCOPPIA.TabIndex = 6
        Me.fraCOPPIA.TabStop = False
        Me.fraCOPPIA.Text = "COPPIA"
        '
        'Coppia2
        '
        Me.Coppia2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Coppia2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Coppia2.ConsentiZero = True
        Me.Coppia2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coppia2.Location = New System.Drawing.Point(152, 46)
        Me.Coppia2.MantieniColore = False
        Me.Coppia2.Name = "Coppia2"
        Me.Coppia2.NumeroCifreDecimali = 2
        Me.Coppia2.SempreDecimali = False
        Me.Coppia2.Size = New System.Drawing.Size(64, 22)
        Me.Coppia2.TabIndex = 78
        Me.Coppia2.Text = "0"
        Me.Coppia2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Coppia2.Valore = 0R
        Me.Coppia2.ValoreMassimo = 1000R
        Me.Coppia2.ValoreMinimo = 0R
        '
        'Coppia1
        '
        Me.Coppia1.BackColor = System.Drawing.Color.Chartreuse
        Me.Coppia1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Coppia1.ConsentiZero = True
        Me.Coppia1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coppia1.Location = New System.Drawing.Point(152, 24)
        Me.Coppia1.MantieniColore = False
        Me.Coppia1.Name = "Coppia1"
        Me.Coppia1.NumeroCifreDecimali = 2
        Me.Coppia1.ReadOnly = True
        Me.Coppia1.SempreDecimali = False
        Me.Coppia1.Size = New System.Drawing.Size(64, 22)
        Me.Coppia1.TabIndex = 77
        Me.Coppia1.Text = "0"
        Me.Coppia1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Coppia1.Valore = 0R
        Me.Coppia1.ValoreMassimo = 1000R
        Me.Coppia1.ValoreMinimo = 0R
        '
        'TorqueLabel1
        '
        Me.TorqueLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.TorqueLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TorqueLabel1.ForeColor = System.Drawing.Color.Blue
        Me.TorqueLabel1.Location = New System.Drawing.Point(8, 24)
        Me.TorqueLabel1.Name = "lblCOPPIA_1"
        Me.TorqueLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TorqueLabel1.Size = New System.Drawing.Size(120, 22)
        Me.TorqueLabel1.TabIndex = 6
        Me.TorqueLabel1.Text = "Massetto [t*m/ml]"
        '
        'TorqueLabel2
        '
        Me.TorqueLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.TorqueLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TorqueLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TorqueLabel2.Location = New System.Drawing.Point(8, 48)
        Me.TorqueLabel2.Name = "lblCOPPIA_2"
        Me.TorqueLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TorqueLabel2.Size = New System.Drawing.Size(120, 22)
        Me.TorqueLabel2.TabIndex = 8
        Me.TorqueLabel2.Text = "Parapetto [t*m/ml] "
        '
        'SchedeCarichi
        '
        Me.SchedeCarichi.Controls.Add(Me.TabPage1)
        Me.SchedeCarichi.Controls.Add(Me.TabPage2)
        Me.SchedeCarichi.Location = New System.Drawing.Point(16, 120)
        Me.SchedeCarichi.Name = "SchedeCarichi"
        Me.SchedeCarichi.SelectedIndex = 0
        Me.SchedeCarichi.Size = New System.Drawing.Size(488, 400)
        Me.SchedeCarichi.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.fraPesoPARAPETTO)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(480, 373)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Peso Parapetto"
        '
        'fraPesoPARAPETTO
        '
        Me.fraPesoPARAPETTO.BackColor = System.Drawing.SystemColors.Control
        Me.fraPesoPARAPETTO.Controls.Add(Me.PesoParapetto)
        Me.fraPesoPARAPETTO.Controls.Add(Me.Opzione9)
        Me.fraPesoPARAPETTO.Controls.Add(Me.Opzione8)
        Me.fraPesoPARAPETTO.Controls.Add(Me.Opzione7)
        Me.fraPesoPARAPETTO.Controls.Add(Me.Opzione6)
        Me.fraPesoPARAPETTO.Controls.Add(Me.Opzione5)
        Me.fraPesoPARAPETTO.Controls.Add(Me.Opzione4)
        Me.fraPesoPARAPETTO.Controls.Add(Me.Opzione3)
        Me.fraPesoPARAPETTO.Controls.Add(Me.Opzione2)
        Me.fraPesoPARAPETTO.Controls.Add(Me.Opzione1)
        Me.fraPesoPARAPETTO.ForeColor = System.Drawing.Color.Blue
        Me.fraPesoPARAPETTO.Location = New System.Drawing.Point(16, 16)
        Me.fraPesoPARAPETTO.Name = "fraPesoPARAPETTO"
        Me.fraPesoPARAPETTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPesoPARAPETTO.Size = New System.Drawing.Size(448, 344)
        Me.fraPesoPARAPETTO.TabIndex = 11
        Me.fraPesoPARAPETTO.TabStop = False
        Me.fraPesoPARAPETTO.Text = "Peso Parapetto"
        '
        'PesoParapetto
        '
        Me.PesoParapetto.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PesoParapetto.ColoreFocus = System.Drawing.Color.Ivory
        Me.PesoParapetto.ConsentiZero = True
        Me.PesoParapetto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PesoParapetto.Location = New System.Drawing.Point(240, 300)
        Me.PesoParapetto.MantieniColore = False
        Me.PesoParapetto.Name = "PesoParapetto"
        Me.PesoParapetto.NumeroCifreDecimali = 2
        Me.PesoParapetto.SempreDecimali = False
        Me.PesoParapetto.Size = New System.Drawing.Size(64, 22)
        Me.PesoParapetto.TabIndex = 78
        Me.PesoParapetto.Text = "0"
        Me.PesoParapetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PesoParapetto.Valore = 0R
        Me.PesoParapetto.ValoreMassimo = 1000R
        Me.PesoParapetto.ValoreMinimo = 0R
        '
        'Opzione9
        '
        Me.Opzione9.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione9.ForeColor = System.Drawing.Color.Blue
        Me.Opzione9.Location = New System.Drawing.Point(16, 300)
        Me.Opzione9.Name = "Opzione9"
        Me.Opzione9.Size = New System.Drawing.Size(200, 22)
        Me.Opzione9.TabIndex = 30
        Me.Opzione9.Text = "Paraspigolo"
        '
        'Opzione8
        '
        Me.Opzione8.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione8.ForeColor = System.Drawing.Color.Blue
        Me.Opzione8.Location = New System.Drawing.Point(16, 260)
        Me.Opzione8.Name = "Opzione8"
        Me.Opzione8.Size = New System.Drawing.Size(400, 40)
        Me.Opzione8.TabIndex = 29
        Me.Opzione8.Text = "cordolino laterale"
        '
        'Opzione7
        '
        Me.Opzione7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione7.ForeColor = System.Drawing.Color.Blue
        Me.Opzione7.Location = New System.Drawing.Point(16, 220)
        Me.Opzione7.Name = "Opzione7"
        Me.Opzione7.Size = New System.Drawing.Size(400, 40)
        Me.Opzione7.TabIndex = 28
        Me.Opzione7.Text = "parapetto appogiato su cordolo perimetrale"
        '
        'Opzione6
        '
        Me.Opzione6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione6.ForeColor = System.Drawing.Color.Blue
        Me.Opzione6.Location = New System.Drawing.Point(16, 180)
        Me.Opzione6.Name = "Opzione6"
        Me.Opzione6.Size = New System.Drawing.Size(400, 40)
        Me.Opzione6.TabIndex = 27
        Me.Opzione6.Text = "parapetto movibile moDulare sagomato, vincolato a gradini"
        '
        'Opzione5
        '
        Me.Opzione5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione5.ForeColor = System.Drawing.Color.Blue
        Me.Opzione5.Location = New System.Drawing.Point(16, 140)
        Me.Opzione5.Name = "Opzione5"
        Me.Opzione5.Size = New System.Drawing.Size(400, 40)
        Me.Opzione5.TabIndex = 26
        Me.Opzione5.Text = "parapetto fiSSo moDulare, vincolato a gradini"
        '
        'Opzione4
        '
        Me.Opzione4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione4.ForeColor = System.Drawing.Color.Blue
        Me.Opzione4.Location = New System.Drawing.Point(16, 100)
        Me.Opzione4.Name = "Opzione4"
        Me.Opzione4.Size = New System.Drawing.Size(400, 40)
        Me.Opzione4.TabIndex = 25
        Me.Opzione4.Text = "parapetto per zanche immaGinato in continuità con i montanti"
        '
        'Opzione3
        '
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(16, 60)
        Me.Opzione3.Name = "Opzione3"
        Me.Opzione3.Size = New System.Drawing.Size(400, 40)
        Me.Opzione3.TabIndex = 24
        Me.Opzione3.Text = "scala in soluzione di continuità"
        '
        'Opzione2
        '
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(16, 42)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(368, 20)
        Me.Opzione2.TabIndex = 23
        Me.Opzione2.Text = "rampa ascendente"
        '
        'Opzione1
        '
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(16, 20)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(368, 22)
        Me.Opzione1.TabIndex = 22
        Me.Opzione1.Text = "rampa discendente"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.fraSPINTAsuPARAPETTO)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(480, 373)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Spinta su Parapetto"
        '
        'fraSPINTAsuPARAPETTO
        '
        Me.fraSPINTAsuPARAPETTO.BackColor = System.Drawing.SystemColors.Control
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.SpintaUnitaria)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.AltezzaCorrimano)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.Opzione12)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.Opzione11)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.Opzione10)
        Me.fraSPINTAsuPARAPETTO.Controls.Add(Me.ThrustLabel1)
        Me.fraSPINTAsuPARAPETTO.ForeColor = System.Drawing.Color.Blue
        Me.fraSPINTAsuPARAPETTO.Location = New System.Drawing.Point(16, 16)
        Me.fraSPINTAsuPARAPETTO.Name = "fraSPINTAsuPARAPETTO"
        Me.fraSPINTAsuPARAPETTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSPINTAsuPARAPETTO.Size = New System.Drawing.Size(440, 168)
        Me.fraSPINTAsuPARAPETTO.TabIndex = 23
        Me.fraSPINTAsuPARAPETTO.TabStop = False
        Me.fraSPINTAsuPARAPETTO.Text = "Spinta su Parapetto"
        '
        'SpintaUnitaria
        '
        Me.SpintaUnitaria.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SpintaUnitaria.ColoreFocus = System.Drawing.Color.Ivory
        Me.SpintaUnitaria.ConsentiZero = True
        Me.SpintaUnitaria.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpintaUnitaria.Location = New System.Drawing.Point(328, 120)
        Me.SpintaUnitaria.MantieniColore = False
        Me.SpintaUnitaria.Name = "SpintaUnitaria"
        Me.SpintaUnitaria.NumeroCifreDecimali = 2
        Me.SpintaUnitaria.SempreDecimali = False
        Me.SpintaUnitaria.Size = New System.Drawing.Size(72, 23)
        Me.SpintaUnitaria.TabIndex = 80
        Me.SpintaUnitaria.Text = "0"
        Me.SpintaUnitaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SpintaUnitaria.Valore = 0R
        Me.SpintaUnitaria.ValoreMassimo = 100000R
        Me.SpintaUnitaria.ValoreMinimo = 0R
        '
        'AltezzaCorrimano
        '
        Me.AltezzaCorrimano.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AltezzaCorrimano.ColoreFocus = System.Drawing.Color.Ivory
        Me.AltezzaCorrimano.ConsentiZero = True
        Me.AltezzaCorrimano.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltezzaCorrimano.Location = New System.Drawing.Point(208, 24)
        Me.AltezzaCorrimano.MantieniColore = False
        Me.AltezzaCorrimano.Name = "AltezzaCorrimano"
        Me.AltezzaCorrimano.NumeroCifreDecimali = 2
        Me.AltezzaCorrimano.SempreDecimali = False
        Me.AltezzaCorrimano.Size = New System.Drawing.Size(64, 22)
        Me.AltezzaCorrimano.TabIndex = 79
        Me.AltezzaCorrimano.Text = "0"
        Me.AltezzaCorrimano.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AltezzaCorrimano.Valore = 0R
        Me.AltezzaCorrimano.ValoreMassimo = 1000R
        Me.AltezzaCorrimano.ValoreMinimo = 0R
        '
        'Opzione12
        '
        Me.Opzione12.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione12.ForeColor = System.Drawing.Color.Blue
        Me.Opzione12.Location = New System.Drawing.Point(48, 120)
        Me.Opzione12.Name = "Opzione12"
        Me.Opzione12.Size = New System.Drawing.Size(280, 24)
        Me.Opzione12.TabIndex = 36
        Me.Opzione12.Text = "area soggetta a folla disordinata"
        '
        'Opzione11
        '
        Me.Opzione11.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione11.ForeColor = System.Drawing.Color.Blue
        Me.Opzione11.Location = New System.Drawing.Point(48, 88)
        Me.Opzione11.Name = "Opzione11"
        Me.Opzione11.Size = New System.Drawing.Size(280, 24)
        Me.Opzione11.TabIndex = 35
        Me.Opzione11.Text = "area soggetta a folla ordinata"
        '
        'Opzione10
        '
        Me.Opzione10.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione10.ForeColor = System.Drawing.Color.Blue
        Me.Opzione10.Location = New System.Drawing.Point(48, 56)
        Me.Opzione10.Name = "Opzione10"
        Me.Opzione10.Size = New System.Drawing.Size(280, 24)
        Me.Opzione10.TabIndex = 34
        Me.Opzione10.Text = "area non soggetta a folla"
        '
        'ThrustLabel1
        '
        Me.ThrustLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ThrustLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThrustLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ThrustLabel1.Location = New System.Drawing.Point(56, 24)
        Me.ThrustLabel1.Name = "lblSPINTA_1"
        Me.ThrustLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThrustLabel1.Size = New System.Drawing.Size(151, 20)
        Me.ThrustLabel1.TabIndex = 24
        Me.ThrustLabel1.Text = "altezza corrimano [m]"
        '
        'cmdOK
        '
        Me.cmdOK.Image = CType(resources.GetObject("cmdOK.Image"), System.Drawing.Image)
        Me.cmdOK.Location = New System.Drawing.Point(192, 528)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(145, 32)
        Me.cmdOK.TabIndex = 87
        '
        'CarichiEstremità
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(528, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.SchedeCarichi)
        Me.Controls.Add(Me.fraCOPPIA)
        Me.Controls.Add(Me.fraCARICO)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CarichiEstremità"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rampe e Scale - Dati Complementari : ELST 15"
        Me.fraCARICO.ResumeLayout(False)
        Me.fraCARICO.PerformLayout()
        Me.fraCOPPIA.ResumeLayout(False)
        Me.fraCOPPIA.PerformLayout()
        Me.SchedeCarichi.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.fraPesoPARAPETTO.ResumeLayout(False)
        Me.fraPesoPARAPETTO.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.fraSPINTAsuPARAPETTO.ResumeLayout(False)
        Me.fraSPINTAsuPARAPETTO.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
