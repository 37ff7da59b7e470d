Partial Public NotInheritable Class ELST_T_TA1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fraZona = New System.Windows.Forms.GroupBox
        Me.SetZonaNo(New Opzione.opzione)
        Me.SetZonaSi(New Opzione.opzione)
        Me.fraRisultati = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TenthInputBox = New BoxNumerico.BoxNumerico
        Me.NinthInputBox = New BoxNumerico.BoxNumerico
        Me.EighthInputBox = New BoxNumerico.BoxNumerico
        Me.SeventhInputBox = New BoxNumerico.BoxNumerico
        Me.SixthInputBox = New BoxNumerico.BoxNumerico
        Me.FifthInputBox = New BoxNumerico.BoxNumerico
        Me.FourthInputBox = New BoxNumerico.BoxNumerico
        Me.ResultLabel7 = New System.Windows.Forms.Label
        Me.ResultLabel6 = New System.Windows.Forms.Label
        Me.ResultLabel3 = New System.Windows.Forms.Label
        Me.ResultLabel = New System.Windows.Forms.Label
        Me.ResultLabel2 = New System.Windows.Forms.Label
        Me.ResultLabel4 = New System.Windows.Forms.Label
        Me.ResultLabel5 = New System.Windows.Forms.Label
        Me.fraGeometria = New System.Windows.Forms.GroupBox
        Me.SecondNumericBox = New BoxNumerico.BoxNumerico
        Me.FirstNumericBox = New BoxNumerico.BoxNumerico
        Me.ThirdNumericBox = New BoxNumerico.BoxNumerico
        Me.SetValueBox3(New BoxNumerico.BoxNumerico)
        Me.SetValueBox2(New BoxNumerico.BoxNumerico)
        Me.SetValueBox1(New BoxNumerico.BoxNumerico)
        Me.FieldLabel6 = New System.Windows.Forms.Label
        Me.FieldLabel5 = New System.Windows.Forms.Label
        Me.FieldLabel4 = New System.Windows.Forms.Label
        Me.FieldLabel3 = New System.Windows.Forms.Label
        Me.FieldLabel2 = New System.Windows.Forms.Label
        Me.FieldLabel1 = New System.Windows.Forms.Label
        Me.fraTipoDiSezione = New System.Windows.Forms.GroupBox
        Me.FourthOptionButton = New Opzione.opzione
        Me.ThirdOptionButton = New Opzione.opzione
        Me.SecondOptionButton = New Opzione.opzione
        Me.FirstOptionButton = New Opzione.opzione
        Me.NotaS = New System.Windows.Forms.Label
        Me.fraArmature = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SetAD8(New BoxNumerico.BoxNumerico)
        Me.SetAD7(New BoxNumerico.BoxNumerico)
        Me.SetAD6(New BoxNumerico.BoxNumerico)
        Me.SetAD5(New BoxNumerico.BoxNumerico)
        Me.SetAD4(New BoxNumerico.BoxNumerico)
        Me.SetAD3(New BoxNumerico.BoxNumerico)
        Me.SetAD2(New BoxNumerico.BoxNumerico)
        Me.SetAD1(New BoxNumerico.BoxNumerico)
        Me.SetFerribox8(New FerriBox.ferribox)
        Me.SetFerribox7(New FerriBox.ferribox)
        Me.SetFerribox6(New FerriBox.ferribox)
        Me.SetFerribox5(New FerriBox.ferribox)
        Me.SetFerribox4(New FerriBox.ferribox)
        Me.ThirdFerriBox = New FerriBox.ferribox
        Me.SecondFerriBox = New FerriBox.ferribox
        Me.PrimaryFerriBox = New FerriBox.ferribox
        Me.lblArmature05 = New System.Windows.Forms.Label
        Me.lblArmature06 = New System.Windows.Forms.Label
        Me.lblArmature07 = New System.Windows.Forms.Label
        Me.lblArmature08 = New System.Windows.Forms.Label
        Me.lblArmature04 = New System.Windows.Forms.Label
        Me.lblArmature03 = New System.Windows.Forms.Label
        Me.lblArmature02 = New System.Windows.Forms.Label
        Me.lblArmature01 = New System.Windows.Forms.Label
        Me.fraSollecitazioni = New System.Windows.Forms.GroupBox
        Me.ThirdInputBox = New BoxNumerico.BoxNumerico
        Me.SecondInputBox = New BoxNumerico.BoxNumerico
        Me.FirstInputBox = New BoxNumerico.BoxNumerico
        Me.StatusLabel3 = New System.Windows.Forms.Label
        Me.StatusLabel2 = New System.Windows.Forms.Label
        Me.StatusLabel1 = New System.Windows.Forms.Label
        Me.fraMateriali = New System.Windows.Forms.GroupBox
        Me.lblMateriali2_2 = New System.Windows.Forms.Label
        Me.lblMateriali1 = New System.Windows.Forms.Label
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox
        Me.cboTipoDiCls = New System.Windows.Forms.ComboBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ResultBox = New BoxNumerico.BoxNumerico
        Me.TotalBox = New BoxNumerico.BoxNumerico
        Me.Label4 = New System.Windows.Forms.Label
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.ValueBox = New BoxNumerico.BoxNumerico
        Me.Label3 = New System.Windows.Forms.Label
        Me.SectionLabel = New System.Windows.Forms.Label
        Me.Lavagna = New System.Windows.Forms.PictureBox
        Me.cmdEsci = New System.Windows.Forms.Button
        Me.cmdCalcola = New System.Windows.Forms.Button
        Me.fraZona.SuspendLayout()
        Me.fraRisultati.SuspendLayout()
        Me.fraGeometria.SuspendLayout()
        Me.fraTipoDiSezione.SuspendLayout()
        Me.fraArmature.SuspendLayout()
        Me.fraSollecitazioni.SuspendLayout()
        Me.fraMateriali.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraZona
        '
        Me.fraZona.BackColor = System.Drawing.Color.Transparent
        Me.fraZona.Controls.Add(Me.GetZonaNo())
        Me.fraZona.Controls.Add(Me.GetZonaSi())
        Me.fraZona.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraZona.ForeColor = System.Drawing.Color.Blue
        Me.fraZona.Location = New System.Drawing.Point(727, 4)
        Me.fraZona.Name = "fraZona"
        Me.fraZona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraZona.Size = New System.Drawing.Size(156, 48)
        Me.fraZona.TabIndex = 83
        Me.fraZona.TabStop = False
        Me.fraZona.Text = "GEOMETRIA:"
        '
        'OptTipoRettangolare
        '
        Me.GetZonaNo().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetZonaNo().Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetZonaNo().ForeColor = System.Drawing.Color.Blue
        Me.GetZonaNo().Location = New System.Drawing.Point(54, 18)
        Me.GetZonaNo().Name = "OptTipoRettangolare"
        Me.GetZonaNo().Size = New System.Drawing.Size(56, 24)
        Me.GetZonaNo().TabIndex = 4
        Me.GetZonaNo().Text = "Retta."
        '
        'OptTipoCircolare
        '
        Me.GetZonaSi().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetZonaSi().Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetZonaSi().ForeColor = System.Drawing.Color.Blue
        Me.GetZonaSi().Location = New System.Drawing.Point(8, 16)
        Me.GetZonaSi().Name = "OptTipoCircolare"
        Me.GetZonaSi().Size = New System.Drawing.Size(40, 24)
        Me.GetZonaSi().TabIndex = 3
        Me.GetZonaSi().Text = "Circ."
        '
        'fraRisultati
        '
        Me.fraRisultati.BackColor = System.Drawing.Color.Transparent
        Me.fraRisultati.Controls.Add(Me.Label2)
        Me.fraRisultati.Controls.Add(Me.TenthInputBox)
        Me.fraRisultati.Controls.Add(Me.NinthInputBox)
        Me.fraRisultati.Controls.Add(Me.EighthInputBox)
        Me.fraRisultati.Controls.Add(Me.SeventhInputBox)
        Me.fraRisultati.Controls.Add(Me.SixthInputBox)
        Me.fraRisultati.Controls.Add(Me.FifthInputBox)
        Me.fraRisultati.Controls.Add(Me.FourthInputBox)
        Me.fraRisultati.Controls.Add(Me.ResultLabel7)
        Me.fraRisultati.Controls.Add(Me.ResultLabel6)
        Me.fraRisultati.Controls.Add(Me.ResultLabel3)
        Me.fraRisultati.Controls.Add(Me.ResultLabel)
        Me.fraRisultati.Controls.Add(Me.ResultLabel2)
        Me.fraRisultati.Controls.Add(Me.ResultLabel4)
        Me.fraRisultati.Controls.Add(Me.ResultLabel5)
        Me.fraRisultati.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRisultati.ForeColor = System.Drawing.Color.Crimson
        Me.fraRisultati.Location = New System.Drawing.Point(8, 215)
        Me.fraRisultati.Name = "fraRisultati"
        Me.fraRisultati.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRisultati.Size = New System.Drawing.Size(880, 90)
        Me.fraRisultati.TabIndex = 84
        Me.fraRisultati.TabStop = False
        Me.fraRisultati.Text = "RISULTATI:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.PaleGreen
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(710, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 70)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "In corrispondenza della media tra moltiplicatore e Mrd calcolato con lo sforzo as" & _
            "siale minimo."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMedStateRes10
        '
        Me.TenthInputBox.BackColor = System.Drawing.Color.Gold
        Me.TenthInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.TenthInputBox.ConsentiZero = True
        Me.TenthInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TenthInputBox.ForeColor = System.Drawing.Color.Black
        Me.TenthInputBox.Location = New System.Drawing.Point(608, 66)
        Me.TenthInputBox.MantieniColore = False
        Me.TenthInputBox.Multiline = True
        Me.TenthInputBox.Name = "txtMedStateRes10"
        Me.TenthInputBox.NumeroCifreDecimali = CType(2, Short)
        Me.TenthInputBox.ReadOnly = True
        Me.TenthInputBox.SempreDecimali = False
        Me.TenthInputBox.Size = New System.Drawing.Size(80, 18)
        Me.TenthInputBox.TabIndex = 98
        Me.TenthInputBox.Text = "0.00"
        Me.TenthInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TenthInputBox.Valore = 0
        Me.TenthInputBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.TenthInputBox.ValoreMinimo = 0
        '
        'txtMedStateRes06
        '
        Me.NinthInputBox.BackColor = System.Drawing.Color.Gold
        Me.NinthInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.NinthInputBox.ConsentiZero = True
        Me.NinthInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthInputBox.ForeColor = System.Drawing.Color.Black
        Me.NinthInputBox.Location = New System.Drawing.Point(608, 48)
        Me.NinthInputBox.MantieniColore = False
        Me.NinthInputBox.Multiline = True
        Me.NinthInputBox.Name = "txtMedStateRes06"
        Me.NinthInputBox.NumeroCifreDecimali = CType(2, Short)
        Me.NinthInputBox.ReadOnly = True
        Me.NinthInputBox.SempreDecimali = False
        Me.NinthInputBox.Size = New System.Drawing.Size(80, 18)
        Me.NinthInputBox.TabIndex = 97
        Me.NinthInputBox.Text = "0.00"
        Me.NinthInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NinthInputBox.Valore = 0
        Me.NinthInputBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.NinthInputBox.ValoreMinimo = 0
        '
        'txtMedStateRes09
        '
        Me.EighthInputBox.BackColor = System.Drawing.Color.Gold
        Me.EighthInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.EighthInputBox.ConsentiZero = True
        Me.EighthInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthInputBox.ForeColor = System.Drawing.Color.Black
        Me.EighthInputBox.Location = New System.Drawing.Point(608, 30)
        Me.EighthInputBox.MantieniColore = False
        Me.EighthInputBox.Multiline = True
        Me.EighthInputBox.Name = "txtMedStateRes09"
        Me.EighthInputBox.NumeroCifreDecimali = CType(2, Short)
        Me.EighthInputBox.ReadOnly = True
        Me.EighthInputBox.SempreDecimali = False
        Me.EighthInputBox.Size = New System.Drawing.Size(80, 18)
        Me.EighthInputBox.TabIndex = 96
        Me.EighthInputBox.Text = "0.00"
        Me.EighthInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EighthInputBox.Valore = 0
        Me.EighthInputBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.EighthInputBox.ValoreMinimo = 0
        '
        'txtMedStateRes08
        '
        Me.SeventhInputBox.BackColor = System.Drawing.Color.Gold
        Me.SeventhInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SeventhInputBox.ConsentiZero = True
        Me.SeventhInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhInputBox.ForeColor = System.Drawing.Color.Black
        Me.SeventhInputBox.Location = New System.Drawing.Point(608, 12)
        Me.SeventhInputBox.MantieniColore = False
        Me.SeventhInputBox.Multiline = True
        Me.SeventhInputBox.Name = "txtMedStateRes08"
        Me.SeventhInputBox.NumeroCifreDecimali = CType(2, Short)
        Me.SeventhInputBox.ReadOnly = True
        Me.SeventhInputBox.SempreDecimali = False
        Me.SeventhInputBox.Size = New System.Drawing.Size(80, 18)
        Me.SeventhInputBox.TabIndex = 95
        Me.SeventhInputBox.Text = "0.00"
        Me.SeventhInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SeventhInputBox.Valore = 0
        Me.SeventhInputBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.SeventhInputBox.ValoreMinimo = 0
        '
        'txtMedStateRes07
        '
        Me.SixthInputBox.BackColor = System.Drawing.Color.Gold
        Me.SixthInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SixthInputBox.ConsentiZero = True
        Me.SixthInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthInputBox.ForeColor = System.Drawing.Color.Black
        Me.SixthInputBox.Location = New System.Drawing.Point(256, 66)
        Me.SixthInputBox.MantieniColore = False
        Me.SixthInputBox.Multiline = True
        Me.SixthInputBox.Name = "txtMedStateRes07"
        Me.SixthInputBox.NumeroCifreDecimali = CType(2, Short)
        Me.SixthInputBox.ReadOnly = True
        Me.SixthInputBox.SempreDecimali = False
        Me.SixthInputBox.Size = New System.Drawing.Size(80, 18)
        Me.SixthInputBox.TabIndex = 94
        Me.SixthInputBox.Text = "0.00"
        Me.SixthInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SixthInputBox.Valore = 0
        Me.SixthInputBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.SixthInputBox.ValoreMinimo = 0
        '
        'txtMedStateRes05
        '
        Me.FifthInputBox.BackColor = System.Drawing.Color.Gold
        Me.FifthInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.FifthInputBox.ConsentiZero = True
        Me.FifthInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthInputBox.ForeColor = System.Drawing.Color.Black
        Me.FifthInputBox.Location = New System.Drawing.Point(256, 48)
        Me.FifthInputBox.MantieniColore = False
        Me.FifthInputBox.Multiline = True
        Me.FifthInputBox.Name = "txtMedStateRes05"
        Me.FifthInputBox.NumeroCifreDecimali = CType(2, Short)
        Me.FifthInputBox.ReadOnly = True
        Me.FifthInputBox.SempreDecimali = False
        Me.FifthInputBox.Size = New System.Drawing.Size(80, 18)
        Me.FifthInputBox.TabIndex = 93
        Me.FifthInputBox.Text = "0.00"
        Me.FifthInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FifthInputBox.Valore = 0
        Me.FifthInputBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.FifthInputBox.ValoreMinimo = 0
        '
        'txtMedStateRes04
        '
        Me.FourthInputBox.BackColor = System.Drawing.Color.Gold
        Me.FourthInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.FourthInputBox.ConsentiZero = True
        Me.FourthInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthInputBox.ForeColor = System.Drawing.Color.Black
        Me.FourthInputBox.Location = New System.Drawing.Point(256, 12)
        Me.FourthInputBox.MantieniColore = False
        Me.FourthInputBox.Multiline = True
        Me.FourthInputBox.Name = "txtMedStateRes04"
        Me.FourthInputBox.NumeroCifreDecimali = CType(2, Short)
        Me.FourthInputBox.ReadOnly = True
        Me.FourthInputBox.SempreDecimali = False
        Me.FourthInputBox.Size = New System.Drawing.Size(80, 18)
        Me.FourthInputBox.TabIndex = 92
        Me.FourthInputBox.Text = "0.00"
        Me.FourthInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FourthInputBox.Valore = 0
        Me.FourthInputBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.FourthInputBox.ValoreMinimo = 0
        '
        'sR7
        '
        Me.ResultLabel7.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel7.Location = New System.Drawing.Point(8, 66)
        Me.ResultLabel7.Name = "sR7"
        Me.ResultLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel7.Size = New System.Drawing.Size(240, 18)
        Me.ResultLabel7.TabIndex = 76
        Me.ResultLabel7.Text = "Minimo moltiplicatore alla flessione deviata"
        Me.ResultLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sR6
        '
        Me.ResultLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel6.Location = New System.Drawing.Point(8, 48)
        Me.ResultLabel6.Name = "sR6"
        Me.ResultLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel6.Size = New System.Drawing.Size(240, 18)
        Me.ResultLabel6.TabIndex = 65
        Me.ResultLabel6.Text = "Minimo moltiplicatore alla pres & flessione"
        Me.ResultLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sR3
        '
        Me.ResultLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel3.Location = New System.Drawing.Point(352, 30)
        Me.ResultLabel3.Name = "sR3"
        Me.ResultLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel3.Size = New System.Drawing.Size(234, 18)
        Me.ResultLabel3.TabIndex = 58
        Me.ResultLabel3.Text = "Sforzo P. Min. "
        Me.ResultLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sR1
        '
        Me.ResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel.Location = New System.Drawing.Point(8, 12)
        Me.ResultLabel.Name = "sR1"
        Me.ResultLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel.Size = New System.Drawing.Size(240, 18)
        Me.ResultLabel.TabIndex = 54
        Me.ResultLabel.Text = "Minimo moltiplicatore alla P. Max"
        Me.ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sR2
        '
        Me.ResultLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel2.Location = New System.Drawing.Point(352, 12)
        Me.ResultLabel2.Name = "sR2"
        Me.ResultLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel2.Size = New System.Drawing.Size(234, 18)
        Me.ResultLabel2.TabIndex = 56
        Me.ResultLabel2.Text = "Sforzo P. Max (compressione pura)"
        Me.ResultLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sR4
        '
        Me.ResultLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel4.Location = New System.Drawing.Point(352, 48)
        Me.ResultLabel4.Name = "sR4"
        Me.ResultLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel4.Size = New System.Drawing.Size(234, 18)
        Me.ResultLabel4.TabIndex = 60
        Me.ResultLabel4.Text = "M_rd alto sforzo normale"
        Me.ResultLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sR5
        '
        Me.ResultLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel5.Location = New System.Drawing.Point(352, 66)
        Me.ResultLabel5.Name = "sR5"
        Me.ResultLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel5.Size = New System.Drawing.Size(234, 18)
        Me.ResultLabel5.TabIndex = 62
        Me.ResultLabel5.Text = "M_rd alta pressione"
        Me.ResultLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraGeometria
        '
        Me.fraGeometria.BackColor = System.Drawing.Color.Transparent
        Me.fraGeometria.Controls.Add(Me.SecondNumericBox)
        Me.fraGeometria.Controls.Add(Me.FirstNumericBox)
        Me.fraGeometria.Controls.Add(Me.GetValueBox4())
        Me.fraGeometria.Controls.Add(Me.GetValueBox3())
        Me.fraGeometria.Controls.Add(Me.GetValueBox2())
        Me.fraGeometria.Controls.Add(Me.GetValueBox1())
        Me.fraGeometria.Controls.Add(Me.FieldLabel6)
        Me.fraGeometria.Controls.Add(Me.FieldLabel5)
        Me.fraGeometria.Controls.Add(Me.FieldLabel4)
        Me.fraGeometria.Controls.Add(Me.FieldLabel3)
        Me.fraGeometria.Controls.Add(Me.FieldLabel2)
        Me.fraGeometria.Controls.Add(Me.FieldLabel1)
        Me.fraGeometria.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGeometria.ForeColor = System.Drawing.Color.Blue
        Me.fraGeometria.Location = New System.Drawing.Point(8, 4)
        Me.fraGeometria.Name = "fraGeometria"
        Me.fraGeometria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGeometria.Size = New System.Drawing.Size(264, 136)
        Me.fraGeometria.TabIndex = 77
        Me.fraGeometria.TabStop = False
        Me.fraGeometria.Text = "Sezione (in cm):"
        '
        'txtDiaMatriceStaffe
        '
        Me.SecondNumericBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SecondNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SecondNumericBox.ConsentiZero = True
        Me.SecondNumericBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondNumericBox.ForeColor = System.Drawing.Color.Black
        Me.SecondNumericBox.Location = New System.Drawing.Point(168, 108)
        Me.SecondNumericBox.MantieniColore = False
        Me.SecondNumericBox.Multiline = True
        Me.SecondNumericBox.Name = "txtDiaMatriceStaffe"
        Me.SecondNumericBox.NumeroCifreDecimali = CType(1, Short)
        Me.SecondNumericBox.SempreDecimali = False
        Me.SecondNumericBox.Size = New System.Drawing.Size(72, 18)
        Me.SecondNumericBox.TabIndex = 18
        Me.SecondNumericBox.Text = "0.0"
        Me.SecondNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SecondNumericBox.Valore = 0
        Me.SecondNumericBox.ValoreMassimo = CType(1000.0!, Single)
        Me.SecondNumericBox.ValoreMinimo = 0
        '
        'txtDiaAngolari
        '
        Me.FirstNumericBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FirstNumericBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.FirstNumericBox.ConsentiZero = True
        Me.FirstNumericBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNumericBox.ForeColor = System.Drawing.Color.Black
        Me.FirstNumericBox.Location = New System.Drawing.Point(168, 90)
        Me.FirstNumericBox.MantieniColore = False
        Me.FirstNumericBox.Multiline = True
        Me.FirstNumericBox.Name = "txtDiaAngolari"
        Me.FirstNumericBox.NumeroCifreDecimali = CType(1, Short)
        Me.FirstNumericBox.SempreDecimali = False
        Me.FirstNumericBox.Size = New System.Drawing.Size(72, 18)
        Me.FirstNumericBox.TabIndex = 17
        Me.FirstNumericBox.Text = "0.0"
        Me.FirstNumericBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FirstNumericBox.Valore = 0
        Me.FirstNumericBox.ValoreMassimo = CType(1000.0!, Single)
        Me.FirstNumericBox.ValoreMinimo = 0
        '
        'txtDiaEsterne
        '
        Me.GetValueBox4().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetValueBox4().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetValueBox4().ConsentiZero = True
        Me.GetValueBox4().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetValueBox4().ForeColor = System.Drawing.Color.Black
        Me.GetValueBox4().Location = New System.Drawing.Point(168, 72)
        Me.GetValueBox4().MantieniColore = False
        Me.GetValueBox4().Multiline = True
        Me.GetValueBox4().Name = "txtDiaEsterne"
        Me.GetValueBox4().NumeroCifreDecimali = CType(1, Short)
        Me.GetValueBox4().SempreDecimali = False
        Me.GetValueBox4().Size = New System.Drawing.Size(72, 18)
        Me.GetValueBox4().TabIndex = 16
        Me.GetValueBox4().Text = "0.0"
        Me.GetValueBox4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetValueBox4().Valore = 0
        Me.GetValueBox4().ValoreMassimo = CType(1000.0!, Single)
        Me.GetValueBox4().ValoreMinimo = 0
        '
        'txtAltezza_Hc
        '
        Me.GetValueBox3().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetValueBox3().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetValueBox3().ConsentiZero = True
        Me.GetValueBox3().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetValueBox3().ForeColor = System.Drawing.Color.Black
        Me.GetValueBox3().Location = New System.Drawing.Point(168, 54)
        Me.GetValueBox3().MantieniColore = False
        Me.GetValueBox3().Multiline = True
        Me.GetValueBox3().Name = "txtAltezza_Hc"
        Me.GetValueBox3().NumeroCifreDecimali = CType(1, Short)
        Me.GetValueBox3().SempreDecimali = False
        Me.GetValueBox3().Size = New System.Drawing.Size(72, 18)
        Me.GetValueBox3().TabIndex = 15
        Me.GetValueBox3().Text = "0.0"
        Me.GetValueBox3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetValueBox3().Valore = 0
        Me.GetValueBox3().ValoreMassimo = CType(1000.0!, Single)
        Me.GetValueBox3().ValoreMinimo = 0
        '
        'txtInterasse_h
        '
        Me.GetValueBox2().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetValueBox2().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetValueBox2().ConsentiZero = True
        Me.GetValueBox2().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetValueBox2().ForeColor = System.Drawing.Color.Black
        Me.GetValueBox2().Location = New System.Drawing.Point(168, 36)
        Me.GetValueBox2().MantieniColore = False
        Me.GetValueBox2().Multiline = True
        Me.GetValueBox2().Name = "txtInterasse_h"
        Me.GetValueBox2().NumeroCifreDecimali = CType(1, Short)
        Me.GetValueBox2().SempreDecimali = False
        Me.GetValueBox2().Size = New System.Drawing.Size(72, 18)
        Me.GetValueBox2().TabIndex = 14
        Me.GetValueBox2().Text = "0.0"
        Me.GetValueBox2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetValueBox2().Valore = 0
        Me.GetValueBox2().ValoreMassimo = CType(1000.0!, Single)
        Me.GetValueBox2().ValoreMinimo = 0
        '
        'txtLarghezza_b
        '
        Me.GetValueBox1().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetValueBox1().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetValueBox1().ConsentiZero = True
        Me.GetValueBox1().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetValueBox1().ForeColor = System.Drawing.Color.Black
        Me.GetValueBox1().Location = New System.Drawing.Point(168, 18)
        Me.GetValueBox1().MantieniColore = False
        Me.GetValueBox1().Multiline = True
        Me.GetValueBox1().Name = "txtLarghezza_b"
        Me.GetValueBox1().NumeroCifreDecimali = CType(1, Short)
        Me.GetValueBox1().SempreDecimali = False
        Me.GetValueBox1().Size = New System.Drawing.Size(72, 18)
        Me.GetValueBox1().TabIndex = 13
        Me.GetValueBox1().Text = "0.0"
        Me.GetValueBox1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetValueBox1().Valore = 0
        Me.GetValueBox1().ValoreMassimo = CType(1000.0!, Single)
        Me.GetValueBox1().ValoreMinimo = 0
        '
        'sG6
        '
        Me.FieldLabel6.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel6.Location = New System.Drawing.Point(4, 108)
        Me.FieldLabel6.Name = "sG6"
        Me.FieldLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel6.Size = New System.Drawing.Size(156, 18)
        Me.FieldLabel6.TabIndex = 12
        Me.FieldLabel6.Text = "Diam. Staffe:"
        Me.FieldLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sG5
        '
        Me.FieldLabel5.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel5.Location = New System.Drawing.Point(4, 90)
        Me.FieldLabel5.Name = "sG5"
        Me.FieldLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel5.Size = New System.Drawing.Size(156, 18)
        Me.FieldLabel5.TabIndex = 10
        Me.FieldLabel5.Text = "Diametro ferri angolari:"
        Me.FieldLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sG4
        '
        Me.FieldLabel4.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel4.Location = New System.Drawing.Point(4, 72)
        Me.FieldLabel4.Name = "sG4"
        Me.FieldLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel4.Size = New System.Drawing.Size(156, 18)
        Me.FieldLabel4.TabIndex = 8
        Me.FieldLabel4.Text = "Diametro esternnavata:"
        Me.FieldLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sG3
        '
        Me.FieldLabel3.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel3.Location = New System.Drawing.Point(4, 54)
        Me.FieldLabel3.Name = "sG3"
        Me.FieldLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel3.Size = New System.Drawing.Size(156, 18)
        Me.FieldLabel3.TabIndex = 6
        Me.FieldLabel3.Text = "Altezza:"
        Me.FieldLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sG2
        '
        Me.FieldLabel2.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel2.Location = New System.Drawing.Point(4, 36)
        Me.FieldLabel2.Name = "sG2"
        Me.FieldLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel2.Size = New System.Drawing.Size(156, 18)
        Me.FieldLabel2.TabIndex = 4
        Me.FieldLabel2.Text = "Interasse (h):"
        Me.FieldLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sG1
        '
        Me.FieldLabel1.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel1.Location = New System.Drawing.Point(4, 18)
        Me.FieldLabel1.Name = "sG1"
        Me.FieldLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel1.Size = New System.Drawing.Size(156, 18)
        Me.FieldLabel1.TabIndex = 2
        Me.FieldLabel1.Text = "Larghezza:"
        Me.FieldLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraTipoDiSezione
        '
        Me.fraTipoDiSezione.BackColor = System.Drawing.Color.Transparent
        Me.fraTipoDiSezione.Controls.Add(Me.FourthOptionButton)
        Me.fraTipoDiSezione.Controls.Add(Me.ThirdOptionButton)
        Me.fraTipoDiSezione.Controls.Add(Me.SecondOptionButton)
        Me.fraTipoDiSezione.Controls.Add(Me.FirstOptionButton)
        Me.fraTipoDiSezione.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTipoDiSezione.ForeColor = System.Drawing.Color.Blue
        Me.fraTipoDiSezione.Location = New System.Drawing.Point(536, 4)
        Me.fraTipoDiSezione.Name = "fraTipoDiSezione"
        Me.fraTipoDiSezione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTipoDiSezione.Size = New System.Drawing.Size(176, 90)
        Me.fraTipoDiSezione.TabIndex = 89
        Me.fraTipoDiSezione.TabStop = False
        Me.fraTipoDiSezione.Text = "In base al tipo di sezione:"
        '
        'OptTipoGenerale
        '
        Me.FourthOptionButton.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FourthOptionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthOptionButton.ForeColor = System.Drawing.Color.Blue
        Me.FourthOptionButton.Location = New System.Drawing.Point(8, 18)
        Me.FourthOptionButton.Name = "OptTipoGenerale"
        Me.FourthOptionButton.Size = New System.Drawing.Size(110, 18)
        Me.FourthOptionButton.TabIndex = 79
        Me.FourthOptionButton.Text = "Generico"
        '
        'OptTipoCostola
        '
        Me.ThirdOptionButton.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.ThirdOptionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdOptionButton.ForeColor = System.Drawing.Color.Blue
        Me.ThirdOptionButton.Location = New System.Drawing.Point(8, 70)
        Me.ThirdOptionButton.Name = "OptTipoCostola"
        Me.ThirdOptionButton.Size = New System.Drawing.Size(110, 18)
        Me.ThirdOptionButton.TabIndex = 77
        Me.ThirdOptionButton.Text = "Costola"
        '
        'OptTipoNervatura
        '
        Me.SecondOptionButton.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.SecondOptionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondOptionButton.ForeColor = System.Drawing.Color.Blue
        Me.SecondOptionButton.Location = New System.Drawing.Point(8, 54)
        Me.SecondOptionButton.Name = "OptTipoNervatura"
        Me.SecondOptionButton.Size = New System.Drawing.Size(110, 18)
        Me.SecondOptionButton.TabIndex = 76
        Me.SecondOptionButton.Text = "Nervatura"
        '
        'OptTipoStaffaCirc
        '
        Me.FirstOptionButton.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.FirstOptionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstOptionButton.ForeColor = System.Drawing.Color.Blue
        Me.FirstOptionButton.Location = New System.Drawing.Point(8, 36)
        Me.FirstOptionButton.Name = "OptTipoStaffaCirc"
        Me.FirstOptionButton.Size = New System.Drawing.Size(110, 18)
        Me.FirstOptionButton.TabIndex = 75
        Me.FirstOptionButton.Text = "Staffe circolar."
        '
        'NotaS
        '
        Me.NotaS.BackColor = System.Drawing.Color.PaleGreen
        Me.NotaS.Cursor = System.Windows.Forms.Cursors.Default
        Me.NotaS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NotaS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotaS.ForeColor = System.Drawing.Color.Crimson
        Me.NotaS.Location = New System.Drawing.Point(3, 73)
        Me.NotaS.Name = "NotaS"
        Me.NotaS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NotaS.Size = New System.Drawing.Size(241, 14)
        Me.NotaS.TabIndex = 90
        Me.NotaS.Text = "N.B.: stabilita una delle due coordinate, l'altra viene calcolata di conseguenza."
        Me.NotaS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraArmature
        '
        Me.fraArmature.BackColor = System.Drawing.Color.Transparent
        Me.fraArmature.Controls.Add(Me.Label13)
        Me.fraArmature.Controls.Add(Me.Label11)
        Me.fraArmature.Controls.Add(Me.Label12)
        Me.fraArmature.Controls.Add(Me.Label9)
        Me.fraArmature.Controls.Add(Me.Label10)
        Me.fraArmature.Controls.Add(Me.Label8)
        Me.fraArmature.Controls.Add(Me.Label7)
        Me.fraArmature.Controls.Add(Me.Label6)
        Me.fraArmature.Controls.Add(Me.Label5)
        Me.fraArmature.Controls.Add(Me.GetAD8())
        Me.fraArmature.Controls.Add(Me.GetAD7())
        Me.fraArmature.Controls.Add(Me.GetAD6())
        Me.fraArmature.Controls.Add(Me.GetAD5())
        Me.fraArmature.Controls.Add(Me.GetAD4())
        Me.fraArmature.Controls.Add(Me.GetAD3())
        Me.fraArmature.Controls.Add(Me.GetAD2())
        Me.fraArmature.Controls.Add(Me.GetAD1())
        Me.fraArmature.Controls.Add(Me.GetFerribox8())
        Me.fraArmature.Controls.Add(Me.GetFerribox7())
        Me.fraArmature.Controls.Add(Me.GetFerribox6())
        Me.fraArmature.Controls.Add(Me.GetFerribox5())
        Me.fraArmature.Controls.Add(Me.GetFerribox4())
        Me.fraArmature.Controls.Add(Me.ThirdFerriBox)
        Me.fraArmature.Controls.Add(Me.SecondFerriBox)
        Me.fraArmature.Controls.Add(Me.PrimaryFerriBox)
        Me.fraArmature.Controls.Add(Me.lblArmature05)
        Me.fraArmature.Controls.Add(Me.lblArmature06)
        Me.fraArmature.Controls.Add(Me.lblArmature07)
        Me.fraArmature.Controls.Add(Me.lblArmature08)
        Me.fraArmature.Controls.Add(Me.lblArmature04)
        Me.fraArmature.Controls.Add(Me.lblArmature03)
        Me.fraArmature.Controls.Add(Me.lblArmature02)
        Me.fraArmature.Controls.Add(Me.lblArmature01)
        Me.fraArmature.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArmature.ForeColor = System.Drawing.Color.Blue
        Me.fraArmature.Location = New System.Drawing.Point(8, 140)
        Me.fraArmature.Name = "fraArmature"
        Me.fraArmature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArmature.Size = New System.Drawing.Size(880, 75)
        Me.fraArmature.TabIndex = 87
        Me.fraArmature.TabStop = False
        Me.fraArmature.Text = "Armature:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.PaleGreen
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Crimson
        Me.Label13.Location = New System.Drawing.Point(707, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(170, 55)
        Me.Label13.TabIndex = 92
        Me.Label13.Text = "Inserire il diametro delle singole armature o della coppia dove necessario."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(540, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(108, 18)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "Braccio LATO 07"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(650, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(50, 18)
        Me.Label12.TabIndex = 69
        Me.Label12.Text = "Lato 08"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(364, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(108, 18)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "Braccio LATO 03"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(474, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(50, 18)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "Lato 04"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(192, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(108, 18)
        Me.Label8.TabIndex = 66
        Me.Label8.Text = "Braccio LATO 02"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(20, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(108, 16)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "Braccio LATO 01"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(300, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(50, 18)
        Me.Label6.TabIndex = 64
        Me.Label6.Text = "Lato 05"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(128, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(50, 18)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Lato 06"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtArmature04_As
        '
        Me.GetAD8().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetAD8().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetAD8().ConsentiZero = True
        Me.GetAD8().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAD8().ForeColor = System.Drawing.Color.Black
        Me.GetAD8().Location = New System.Drawing.Point(650, 48)
        Me.GetAD8().MantieniColore = False
        Me.GetAD8().Multiline = True
        Me.GetAD8().Name = "txtArmature04_As"
        Me.GetAD8().NumeroCifreDecimali = CType(1, Short)
        Me.GetAD8().SempreDecimali = False
        Me.GetAD8().Size = New System.Drawing.Size(50, 18)
        Me.GetAD8().TabIndex = 62
        Me.GetAD8().Text = "0.0"
        Me.GetAD8().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetAD8().Valore = 0
        Me.GetAD8().ValoreMassimo = CType(1000.0!, Single)
        Me.GetAD8().ValoreMinimo = 0
        '
        'txtArmature06_As
        '
        Me.GetAD7().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetAD7().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetAD7().ConsentiZero = True
        Me.GetAD7().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAD7().ForeColor = System.Drawing.Color.Black
        Me.GetAD7().Location = New System.Drawing.Point(650, 30)
        Me.GetAD7().MantieniColore = False
        Me.GetAD7().Multiline = True
        Me.GetAD7().Name = "txtArmature06_As"
        Me.GetAD7().NumeroCifreDecimali = CType(1, Short)
        Me.GetAD7().SempreDecimali = False
        Me.GetAD7().Size = New System.Drawing.Size(50, 18)
        Me.GetAD7().TabIndex = 61
        Me.GetAD7().Text = "0.0"
        Me.GetAD7().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetAD7().Valore = 0
        Me.GetAD7().ValoreMassimo = CType(1000.0!, Single)
        Me.GetAD7().ValoreMinimo = 0
        '
        'txtArmature03_As
        '
        Me.GetAD6().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetAD6().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetAD6().ConsentiZero = True
        Me.GetAD6().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAD6().ForeColor = System.Drawing.Color.Black
        Me.GetAD6().Location = New System.Drawing.Point(474, 48)
        Me.GetAD6().MantieniColore = False
        Me.GetAD6().Multiline = True
        Me.GetAD6().Name = "txtArmature03_As"
        Me.GetAD6().NumeroCifreDecimali = CType(1, Short)
        Me.GetAD6().SempreDecimali = False
        Me.GetAD6().Size = New System.Drawing.Size(50, 18)
        Me.GetAD6().TabIndex = 60
        Me.GetAD6().Text = "0.0"
        Me.GetAD6().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetAD6().Valore = 0
        Me.GetAD6().ValoreMassimo = CType(1000.0!, Single)
        Me.GetAD6().ValoreMinimo = 0
        '
        'txtArmature05_As
        '
        Me.GetAD5().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetAD5().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetAD5().ConsentiZero = True
        Me.GetAD5().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAD5().ForeColor = System.Drawing.Color.Black
        Me.GetAD5().Location = New System.Drawing.Point(474, 30)
        Me.GetAD5().MantieniColore = False
        Me.GetAD5().Multiline = True
        Me.GetAD5().Name = "txtArmature05_As"
        Me.GetAD5().NumeroCifreDecimali = CType(1, Short)
        Me.GetAD5().SempreDecimali = False
        Me.GetAD5().Size = New System.Drawing.Size(50, 18)
        Me.GetAD5().TabIndex = 59
        Me.GetAD5().Text = "0.0"
        Me.GetAD5().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetAD5().Valore = 0
        Me.GetAD5().ValoreMassimo = CType(1000.0!, Single)
        Me.GetAD5().ValoreMinimo = 0
        '
        'txtArmature02_As
        '
        Me.GetAD4().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetAD4().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetAD4().ConsentiZero = True
        Me.GetAD4().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAD4().ForeColor = System.Drawing.Color.Black
        Me.GetAD4().Location = New System.Drawing.Point(300, 48)
        Me.GetAD4().MantieniColore = False
        Me.GetAD4().Multiline = True
        Me.GetAD4().Name = "txtArmature02_As"
        Me.GetAD4().NumeroCifreDecimali = CType(1, Short)
        Me.GetAD4().SempreDecimali = False
        Me.GetAD4().Size = New System.Drawing.Size(50, 18)
        Me.GetAD4().TabIndex = 58
        Me.GetAD4().Text = "0.0"
        Me.GetAD4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetAD4().Valore = 0
        Me.GetAD4().ValoreMassimo = CType(1000.0!, Single)
        Me.GetAD4().ValoreMinimo = 0
        '
        'txtArmature08_As
        '
        Me.GetAD3().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetAD3().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetAD3().ConsentiZero = True
        Me.GetAD3().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAD3().ForeColor = System.Drawing.Color.Black
        Me.GetAD3().Location = New System.Drawing.Point(300, 30)
        Me.GetAD3().MantieniColore = False
        Me.GetAD3().Multiline = True
        Me.GetAD3().Name = "txtArmature08_As"
        Me.GetAD3().NumeroCifreDecimali = CType(1, Short)
        Me.GetAD3().SempreDecimali = False
        Me.GetAD3().Size = New System.Drawing.Size(50, 18)
        Me.GetAD3().TabIndex = 57
        Me.GetAD3().Text = "0.0"
        Me.GetAD3().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetAD3().Valore = 0
        Me.GetAD3().ValoreMassimo = CType(1000.0!, Single)
        Me.GetAD3().ValoreMinimo = 0
        '
        'txtArmature01_As
        '
        Me.GetAD2().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetAD2().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetAD2().ConsentiZero = True
        Me.GetAD2().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAD2().ForeColor = System.Drawing.Color.Black
        Me.GetAD2().Location = New System.Drawing.Point(128, 48)
        Me.GetAD2().MantieniColore = False
        Me.GetAD2().Multiline = True
        Me.GetAD2().Name = "txtArmature01_As"
        Me.GetAD2().NumeroCifreDecimali = CType(1, Short)
        Me.GetAD2().SempreDecimali = False
        Me.GetAD2().Size = New System.Drawing.Size(50, 18)
        Me.GetAD2().TabIndex = 56
        Me.GetAD2().Text = "0.0"
        Me.GetAD2().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetAD2().Valore = 0
        Me.GetAD2().ValoreMassimo = CType(1000.0!, Single)
        Me.GetAD2().ValoreMinimo = 0
        '
        'txtArmature07_As
        '
        Me.GetAD1().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetAD1().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetAD1().ConsentiZero = True
        Me.GetAD1().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetAD1().ForeColor = System.Drawing.Color.Black
        Me.GetAD1().Location = New System.Drawing.Point(128, 30)
        Me.GetAD1().MantieniColore = False
        Me.GetAD1().Multiline = True
        Me.GetAD1().Name = "txtArmature07_As"
        Me.GetAD1().NumeroCifreDecimali = CType(1, Short)
        Me.GetAD1().SempreDecimali = False
        Me.GetAD1().Size = New System.Drawing.Size(50, 18)
        Me.GetAD1().TabIndex = 55
        Me.GetAD1().Text = "0.0"
        Me.GetAD1().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetAD1().Valore = 0
        Me.GetAD1().ValoreMassimo = CType(1000.0!, Single)
        Me.GetAD1().ValoreMinimo = 0
        '
        'dd01_Lato08
        '
        Me.GetFerribox8().BackColor = System.Drawing.Color.PaleTurquoise
        Me.GetFerribox8().ColoreFocus = System.Drawing.Color.Aquamarine
        Me.GetFerribox8().Diametri = "xF08" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.GetFerribox8().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFerribox8().Location = New System.Drawing.Point(540, 48)
        Me.GetFerribox8().MantieniColore = False
        Me.GetFerribox8().Multiline = True
        Me.GetFerribox8().Name = "dd01_Lato08"
        Me.GetFerribox8().Size = New System.Drawing.Size(108, 18)
        Me.GetFerribox8().TabIndex = 54
        Me.GetFerribox8().Testo = "LATO 08"
        Me.GetFerribox8().Text = "Ø10/200"
        Me.GetFerribox8().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dd01_Lato07
        '
        Me.GetFerribox7().BackColor = System.Drawing.Color.PaleTurquoise
        Me.GetFerribox7().ColoreFocus = System.Drawing.Color.Aquamarine
        Me.GetFerribox7().Diametri = "xF07" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.GetFerribox7().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFerribox7().Location = New System.Drawing.Point(540, 30)
        Me.GetFerribox7().MantieniColore = False
        Me.GetFerribox7().Multiline = True
        Me.GetFerribox7().Name = "dd01_Lato07"
        Me.GetFerribox7().Size = New System.Drawing.Size(108, 18)
        Me.GetFerribox7().TabIndex = 53
        Me.GetFerribox7().Testo = "LATO 07"
        Me.GetFerribox7().Text = "octf2030"
        Me.GetFerribox7().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dd01_Lato01
        '
        Me.GetFerribox6().BackColor = System.Drawing.Color.PaleTurquoise
        Me.GetFerribox6().ColoreFocus = System.Drawing.Color.Aquamarine
        Me.GetFerribox6().Diametri = "xF01" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.GetFerribox6().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFerribox6().Location = New System.Drawing.Point(364, 48)
        Me.GetFerribox6().MantieniColore = False
        Me.GetFerribox6().Multiline = True
        Me.GetFerribox6().Name = "dd01_Lato01"
        Me.GetFerribox6().Size = New System.Drawing.Size(108, 18)
        Me.GetFerribox6().TabIndex = 52
        Me.GetFerribox6().Testo = "LATO 01"
        Me.GetFerribox6().Text = "1214"
        Me.GetFerribox6().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dd01_Lato06
        '
        Me.GetFerribox5().BackColor = System.Drawing.Color.PaleTurquoise
        Me.GetFerribox5().ColoreFocus = System.Drawing.Color.Aquamarine
        Me.GetFerribox5().Diametri = "xF06" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.GetFerribox5().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFerribox5().Location = New System.Drawing.Point(364, 30)
        Me.GetFerribox5().MantieniColore = False
        Me.GetFerribox5().Multiline = True
        Me.GetFerribox5().Name = "dd01_Lato06"
        Me.GetFerribox5().Size = New System.Drawing.Size(108, 18)
        Me.GetFerribox5().TabIndex = 51
        Me.GetFerribox5().Testo = "LATO 06"
        Me.GetFerribox5().Text = "1214"
        Me.GetFerribox5().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dd01_Lato02
        '
        Me.GetFerribox4().BackColor = System.Drawing.Color.PaleTurquoise
        Me.GetFerribox4().ColoreFocus = System.Drawing.Color.Aquamarine
        Me.GetFerribox4().Diametri = "xF02" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.GetFerribox4().Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetFerribox4().Location = New System.Drawing.Point(192, 48)
        Me.GetFerribox4().MantieniColore = False
        Me.GetFerribox4().Multiline = True
        Me.GetFerribox4().Name = "dd01_Lato02"
        Me.GetFerribox4().Size = New System.Drawing.Size(108, 18)
        Me.GetFerribox4().TabIndex = 50
        Me.GetFerribox4().Testo = "LATO 02"
        Me.GetFerribox4().Text = "2214"
        Me.GetFerribox4().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dd01_Lato05
        '
        Me.ThirdFerriBox.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ThirdFerriBox.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.ThirdFerriBox.Diametri = "xF05" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ThirdFerriBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdFerriBox.Location = New System.Drawing.Point(192, 30)
        Me.ThirdFerriBox.MantieniColore = False
        Me.ThirdFerriBox.Multiline = True
        Me.ThirdFerriBox.Name = "dd01_Lato05"
        Me.ThirdFerriBox.Size = New System.Drawing.Size(108, 18)
        Me.ThirdFerriBox.TabIndex = 49
        Me.ThirdFerriBox.Testo = "LATO 05"
        Me.ThirdFerriBox.Text = "2214"
        Me.ThirdFerriBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dd01_Lato03
        '
        Me.SecondFerriBox.BackColor = System.Drawing.Color.PaleTurquoise
        Me.SecondFerriBox.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.SecondFerriBox.Diametri = "xF03" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SecondFerriBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondFerriBox.Location = New System.Drawing.Point(20, 48)
        Me.SecondFerriBox.MantieniColore = False
        Me.SecondFerriBox.Multiline = True
        Me.SecondFerriBox.Name = "dd01_Lato03"
        Me.SecondFerriBox.Size = New System.Drawing.Size(108, 18)
        Me.SecondFerriBox.TabIndex = 48
        Me.SecondFerriBox.Testo = "LATO 03"
        Me.SecondFerriBox.Text = "1214"
        Me.SecondFerriBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dd01_Lato04
        '
        Me.PrimaryFerriBox.BackColor = System.Drawing.Color.PaleTurquoise
        Me.PrimaryFerriBox.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.PrimaryFerriBox.Diametri = "xF04" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PrimaryFerriBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryFerriBox.Location = New System.Drawing.Point(20, 30)
        Me.PrimaryFerriBox.MantieniColore = False
        Me.PrimaryFerriBox.Multiline = True
        Me.PrimaryFerriBox.Name = "dd01_Lato04"
        Me.PrimaryFerriBox.Size = New System.Drawing.Size(108, 18)
        Me.PrimaryFerriBox.TabIndex = 47
        Me.PrimaryFerriBox.Testo = "LATO 04"
        Me.PrimaryFerriBox.Text = "2214"
        Me.PrimaryFerriBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblArmature05
        '
        Me.lblArmature05.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature05.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature05.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature05.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature05.Location = New System.Drawing.Point(352, 30)
        Me.lblArmature05.Name = "lblArmature05"
        Me.lblArmature05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature05.Size = New System.Drawing.Size(16, 18)
        Me.lblArmature05.TabIndex = 37
        Me.lblArmature05.Text = "5°"
        Me.lblArmature05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature06
        '
        Me.lblArmature06.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature06.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature06.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature06.Location = New System.Drawing.Point(352, 48)
        Me.lblArmature06.Name = "lblArmature06"
        Me.lblArmature06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature06.Size = New System.Drawing.Size(16, 18)
        Me.lblArmature06.TabIndex = 40
        Me.lblArmature06.Text = "6°"
        Me.lblArmature06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature07
        '
        Me.lblArmature07.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature07.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature07.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature07.Location = New System.Drawing.Point(528, 30)
        Me.lblArmature07.Name = "lblArmature07"
        Me.lblArmature07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature07.Size = New System.Drawing.Size(16, 18)
        Me.lblArmature07.TabIndex = 43
        Me.lblArmature07.Text = "7°"
        Me.lblArmature07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature08
        '
        Me.lblArmature08.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature08.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature08.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature08.Location = New System.Drawing.Point(528, 48)
        Me.lblArmature08.Name = "lblArmature08"
        Me.lblArmature08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature08.Size = New System.Drawing.Size(16, 18)
        Me.lblArmature08.TabIndex = 46
        Me.lblArmature08.Text = "8°"
        Me.lblArmature08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature04
        '
        Me.lblArmature04.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature04.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature04.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature04.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature04.Location = New System.Drawing.Point(180, 48)
        Me.lblArmature04.Name = "lblArmature04"
        Me.lblArmature04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature04.Size = New System.Drawing.Size(16, 18)
        Me.lblArmature04.TabIndex = 34
        Me.lblArmature04.Text = "4°"
        Me.lblArmature04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature03
        '
        Me.lblArmature03.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature03.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature03.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature03.Location = New System.Drawing.Point(180, 30)
        Me.lblArmature03.Name = "lblArmature03"
        Me.lblArmature03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature03.Size = New System.Drawing.Size(16, 18)
        Me.lblArmature03.TabIndex = 31
        Me.lblArmature03.Text = "3°"
        Me.lblArmature03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature02
        '
        Me.lblArmature02.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature02.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature02.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature02.Location = New System.Drawing.Point(6, 48)
        Me.lblArmature02.Name = "lblArmature02"
        Me.lblArmature02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature02.Size = New System.Drawing.Size(16, 18)
        Me.lblArmature02.TabIndex = 28
        Me.lblArmature02.Text = "2°"
        Me.lblArmature02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature01
        '
        Me.lblArmature01.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature01.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature01.Location = New System.Drawing.Point(6, 30)
        Me.lblArmature01.Name = "lblArmature01"
        Me.lblArmature01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature01.Size = New System.Drawing.Size(14, 18)
        Me.lblArmature01.TabIndex = 25
        Me.lblArmature01.Text = "1°"
        Me.lblArmature01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraSollecitazioni
        '
        Me.fraSollecitazioni.BackColor = System.Drawing.Color.Transparent
        Me.fraSollecitazioni.Controls.Add(Me.ThirdInputBox)
        Me.fraSollecitazioni.Controls.Add(Me.SecondInputBox)
        Me.fraSollecitazioni.Controls.Add(Me.FirstInputBox)
        Me.fraSollecitazioni.Controls.Add(Me.StatusLabel3)
        Me.fraSollecitazioni.Controls.Add(Me.StatusLabel2)
        Me.fraSollecitazioni.Controls.Add(Me.StatusLabel1)
        Me.fraSollecitazioni.Controls.Add(Me.NotaS)
        Me.fraSollecitazioni.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSollecitazioni.ForeColor = System.Drawing.Color.Blue
        Me.fraSollecitazioni.Location = New System.Drawing.Point(280, 4)
        Me.fraSollecitazioni.Name = "fraSollecitazioni"
        Me.fraSollecitazioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSollecitazioni.Size = New System.Drawing.Size(247, 90)
        Me.fraSollecitazioni.TabIndex = 85
        Me.fraSollecitazioni.TabStop = False
        Me.fraSollecitazioni.Text = "Sollecitazioni di calcolo (kN - kN.m)"
        '
        'Cs_Min
        '
        Me.ThirdInputBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ThirdInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.ThirdInputBox.ConsentiZero = True
        Me.ThirdInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdInputBox.ForeColor = System.Drawing.Color.Black
        Me.ThirdInputBox.Location = New System.Drawing.Point(160, 54)
        Me.ThirdInputBox.MantieniColore = False
        Me.ThirdInputBox.Multiline = True
        Me.ThirdInputBox.Name = "Cs_Min"
        Me.ThirdInputBox.NumeroCifreDecimali = CType(0, Short)
        Me.ThirdInputBox.SempreDecimali = False
        Me.ThirdInputBox.Size = New System.Drawing.Size(80, 18)
        Me.ThirdInputBox.TabIndex = 93
        Me.ThirdInputBox.Text = "00"
        Me.ThirdInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ThirdInputBox.Valore = 0
        Me.ThirdInputBox.ValoreMassimo = CType(1000000.0!, Single)
        Me.ThirdInputBox.ValoreMinimo = 0
        '
        'Nsd_min
        '
        Me.SecondInputBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SecondInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.SecondInputBox.ConsentiZero = True
        Me.SecondInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondInputBox.ForeColor = System.Drawing.Color.Black
        Me.SecondInputBox.Location = New System.Drawing.Point(160, 36)
        Me.SecondInputBox.MantieniColore = False
        Me.SecondInputBox.Multiline = True
        Me.SecondInputBox.Name = "Nsd_min"
        Me.SecondInputBox.NumeroCifreDecimali = CType(0, Short)
        Me.SecondInputBox.SempreDecimali = False
        Me.SecondInputBox.Size = New System.Drawing.Size(80, 18)
        Me.SecondInputBox.TabIndex = 92
        Me.SecondInputBox.Text = "00"
        Me.SecondInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SecondInputBox.Valore = 0
        Me.SecondInputBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.SecondInputBox.ValoreMinimo = CType(-10000000.0!, Single)
        '
        'Msd_min
        '
        Me.FirstInputBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FirstInputBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.FirstInputBox.ConsentiZero = True
        Me.FirstInputBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstInputBox.ForeColor = System.Drawing.Color.Black
        Me.FirstInputBox.Location = New System.Drawing.Point(160, 18)
        Me.FirstInputBox.MantieniColore = False
        Me.FirstInputBox.Multiline = True
        Me.FirstInputBox.Name = "Msd_min"
        Me.FirstInputBox.NumeroCifreDecimali = CType(0, Short)
        Me.FirstInputBox.SempreDecimali = False
        Me.FirstInputBox.Size = New System.Drawing.Size(80, 18)
        Me.FirstInputBox.TabIndex = 91
        Me.FirstInputBox.Text = "00"
        Me.FirstInputBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FirstInputBox.Valore = 0
        Me.FirstInputBox.ValoreMassimo = CType(100000000.0!, Single)
        Me.FirstInputBox.ValoreMinimo = CType(-100000000.0!, Single)
        '
        'sS3
        '
        Me.StatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel3.Location = New System.Drawing.Point(16, 54)
        Me.StatusLabel3.Name = "sS3"
        Me.StatusLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel3.Size = New System.Drawing.Size(140, 18)
        Me.StatusLabel3.TabIndex = 67
        Me.StatusLabel3.Text = "Ciclo"
        Me.StatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sS2
        '
        Me.StatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel2.Location = New System.Drawing.Point(16, 36)
        Me.StatusLabel2.Name = "sS2"
        Me.StatusLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel2.Size = New System.Drawing.Size(140, 18)
        Me.StatusLabel2.TabIndex = 17
        Me.StatusLabel2.Text = "S. Ass."
        Me.StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sS1
        '
        Me.StatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel1.Location = New System.Drawing.Point(16, 18)
        Me.StatusLabel1.Name = "sS1"
        Me.StatusLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel1.Size = New System.Drawing.Size(140, 18)
        Me.StatusLabel1.TabIndex = 15
        Me.StatusLabel1.Text = "M"
        Me.StatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraMateriali
        '
        Me.fraMateriali.BackColor = System.Drawing.Color.Transparent
        Me.fraMateriali.Controls.Add(Me.lblMateriali2_2)
        Me.fraMateriali.Controls.Add(Me.lblMateriali1)
        Me.fraMateriali.Controls.Add(Me.cboTipoDiFerro)
        Me.fraMateriali.Controls.Add(Me.cboTipoDiCls)
        Me.fraMateriali.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMateriali.ForeColor = System.Drawing.Color.Blue
        Me.fraMateriali.Location = New System.Drawing.Point(727, 66)
        Me.fraMateriali.Name = "fraMateriali"
        Me.fraMateriali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMateriali.Size = New System.Drawing.Size(161, 72)
        Me.fraMateriali.TabIndex = 86
        Me.fraMateriali.TabStop = False
        Me.fraMateriali.Text = "Materiali scelti:"
        '
        'lblMateriali2_2
        '
        Me.lblMateriali2_2.BackColor = System.Drawing.Color.Transparent
        Me.lblMateriali2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMateriali2_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMateriali2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMateriali2_2.Location = New System.Drawing.Point(4, 41)
        Me.lblMateriali2_2.Name = "lblMateriali2_2"
        Me.lblMateriali2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMateriali2_2.Size = New System.Drawing.Size(80, 21)
        Me.lblMateriali2_2.TabIndex = 85
        Me.lblMateriali2_2.Text = "Acciaio: "
        Me.lblMateriali2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMateriali1
        '
        Me.lblMateriali1.BackColor = System.Drawing.Color.Transparent
        Me.lblMateriali1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMateriali1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMateriali1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMateriali1.Location = New System.Drawing.Point(4, 16)
        Me.lblMateriali1.Name = "lblMateriali1"
        Me.lblMateriali1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMateriali1.Size = New System.Drawing.Size(60, 21)
        Me.lblMateriali1.TabIndex = 84
        Me.lblMateriali1.Text = "Cls: "
        Me.lblMateriali1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboTipoDiFerro
        '
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"Ferro 38K", "Ferro 40K", "Ferro 38Kh", "Ferro 40Kh"})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(92, 44)
        Me.cboTipoDiFerro.Name = "cboTipoDiFerro"
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(64, 21)
        Me.cboTipoDiFerro.TabIndex = 82
        '
        'cboTipoDiCls
        '
        Me.cboTipoDiCls.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cboTipoDiCls.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiCls.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiCls.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiCls.Items.AddRange(New Object() {"C25/30", "C32/40", "C40/50", "C50/60"})
        Me.cboTipoDiCls.Location = New System.Drawing.Point(92, 17)
        Me.cboTipoDiCls.Name = "cboTipoDiCls"
        Me.cboTipoDiCls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiCls.Size = New System.Drawing.Size(64, 21)
        Me.cboTipoDiCls.TabIndex = 81
        Me.cboTipoDiCls.Text = "C25/30"
        '
        'Label19
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Moccasin
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(0, 552)
        Me.TitleLabel.Name = "Label19"
        Me.TitleLabel.Size = New System.Drawing.Size(901, 18)
        Me.TitleLabel.TabIndex = 125
        Me.TitleLabel.Text = "Le dimensioni calcolate sono al minimo rispetto il tipo di spostamento che si è e" & _
            "ffettuato."
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ResultBox)
        Me.GroupBox1.Controls.Add(Me.TotalBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FooterLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.HeaderLabel)
        Me.GroupBox1.Controls.Add(Me.ValueBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.SectionLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(280, 98)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 42)
        Me.GroupBox1.TabIndex = 126
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resistense materiali (in N/mm^2)"
        '
        'txtFcdFs
        '
        Me.ResultBox.BackColor = System.Drawing.Color.Gold
        Me.ResultBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.ResultBox.ConsentiZero = True
        Me.ResultBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultBox.ForeColor = System.Drawing.Color.Black
        Me.ResultBox.Location = New System.Drawing.Point(346, 16)
        Me.ResultBox.MantieniColore = False
        Me.ResultBox.Multiline = True
        Me.ResultBox.Name = "txtFcdFs"
        Me.ResultBox.NumeroCifreDecimali = CType(2, Short)
        Me.ResultBox.ReadOnly = True
        Me.ResultBox.SempreDecimali = False
        Me.ResultBox.Size = New System.Drawing.Size(80, 18)
        Me.ResultBox.TabIndex = 99
        Me.ResultBox.Text = "0.00"
        Me.ResultBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ResultBox.Valore = 0
        Me.ResultBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.ResultBox.ValoreMinimo = 0
        '
        'txtFckFs
        '
        Me.TotalBox.BackColor = System.Drawing.Color.Gold
        Me.TotalBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.TotalBox.ConsentiZero = True
        Me.TotalBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBox.ForeColor = System.Drawing.Color.Black
        Me.TotalBox.Location = New System.Drawing.Point(226, 14)
        Me.TotalBox.MantieniColore = False
        Me.TotalBox.Multiline = True
        Me.TotalBox.Name = "txtFckFs"
        Me.TotalBox.NumeroCifreDecimali = CType(2, Short)
        Me.TotalBox.ReadOnly = True
        Me.TotalBox.SempreDecimali = False
        Me.TotalBox.Size = New System.Drawing.Size(80, 18)
        Me.TotalBox.TabIndex = 98
        Me.TotalBox.Text = "0.00"
        Me.TotalBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TotalBox.Valore = 0
        Me.TotalBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.TotalBox.ValoreMinimo = 0
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(327, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = "Fcd: "
        '
        'Label21
        '
        Me.FooterLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.ForeColor = System.Drawing.Color.Black
        Me.FooterLabel.Location = New System.Drawing.Point(314, 16)
        Me.FooterLabel.Name = "Label21"
        Me.FooterLabel.Size = New System.Drawing.Size(48, 16)
        Me.FooterLabel.TabIndex = 96
        Me.FooterLabel.Text = "/"
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(133, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "fck/fs = "
        '
        'Label20
        '
        Me.HeaderLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Black
        Me.HeaderLabel.Location = New System.Drawing.Point(121, 16)
        Me.HeaderLabel.Name = "Label20"
        Me.HeaderLabel.Size = New System.Drawing.Size(48, 16)
        Me.HeaderLabel.TabIndex = 94
        Me.HeaderLabel.Text = "/"
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRis02
        '
        Me.ValueBox.BackColor = System.Drawing.Color.Gold
        Me.ValueBox.ColoreFocus = System.Drawing.Color.Ivory
        Me.ValueBox.ConsentiZero = True
        Me.ValueBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueBox.ForeColor = System.Drawing.Color.Black
        Me.ValueBox.Location = New System.Drawing.Point(39, 16)
        Me.ValueBox.MantieniColore = False
        Me.ValueBox.Multiline = True
        Me.ValueBox.Name = "txtRis02"
        Me.ValueBox.NumeroCifreDecimali = CType(2, Short)
        Me.ValueBox.ReadOnly = True
        Me.ValueBox.SempreDecimali = False
        Me.ValueBox.Size = New System.Drawing.Size(80, 18)
        Me.ValueBox.TabIndex = 93
        Me.ValueBox.Text = "0.00"
        Me.ValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ValueBox.Valore = 0
        Me.ValueBox.ValoreMassimo = CType(10000000.0!, Single)
        Me.ValueBox.ValoreMinimo = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Fc/Fs: "
        '
        'Label18
        '
        Me.SectionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionLabel.ForeColor = System.Drawing.Color.Black
        Me.SectionLabel.Location = New System.Drawing.Point(8, 16)
        Me.SectionLabel.Name = "Label18"
        Me.SectionLabel.Size = New System.Drawing.Size(48, 16)
        Me.SectionLabel.TabIndex = 0
        Me.SectionLabel.Text = "fck: "
        Me.SectionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lavagna
        '
        Me.Lavagna.BackColor = System.Drawing.Color.Gainsboro
        Me.Lavagna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lavagna.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lavagna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lavagna.Location = New System.Drawing.Point(8, 310)
        Me.Lavagna.Name = "Lavagna"
        Me.Lavagna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lavagna.Size = New System.Drawing.Size(700, 240)
        Me.Lavagna.TabIndex = 124
        Me.Lavagna.TabStop = False
        '
        'cmdEsci
        '
        Me.cmdEsci.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEsci.Image = My.Resources.Resources.WAYOUT
        Me.cmdEsci.Location = New System.Drawing.Point(781, 352)
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEsci.Size = New System.Drawing.Size(56, 48)
        Me.cmdEsci.TabIndex = 77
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
        Me.cmdCalcola.Location = New System.Drawing.Point(773, 434)
        Me.cmdCalcola.Name = "cmdCalcola"
        Me.cmdCalcola.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcola.Size = New System.Drawing.Size(64, 48)
        Me.cmdCalcola.TabIndex = 76
        Me.cmdCalcola.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCalcola.UseVisualStyleBackColor = False
        '
        'ELST_T_TA1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(901, 570)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.Lavagna)
        Me.Controls.Add(Me.fraTipoDiSezione)
        Me.Controls.Add(Me.fraArmature)
        Me.Controls.Add(Me.fraSollecitazioni)
        Me.Controls.Add(Me.fraMateriali)
        Me.Controls.Add(Me.fraRisultati)
        Me.Controls.Add(Me.fraZona)
        Me.Controls.Add(Me.cmdEsci)
        Me.Controls.Add(Me.cmdCalcola)
        Me.Controls.Add(Me.fraGeometria)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Crimson
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_T_TA1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calcolo del Tavolo.."
        Me.fraZona.ResumeLayout(False)
        Me.fraRisultati.ResumeLayout(False)
        Me.fraRisultati.PerformLayout()
        Me.fraGeometria.ResumeLayout(False)
        Me.fraGeometria.PerformLayout()
        Me.fraTipoDiSezione.ResumeLayout(False)
        Me.fraArmature.ResumeLayout(False)
        Me.fraArmature.PerformLayout()
        Me.fraSollecitazioni.ResumeLayout(False)
        Me.fraSollecitazioni.PerformLayout()
        Me.fraMateriali.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
