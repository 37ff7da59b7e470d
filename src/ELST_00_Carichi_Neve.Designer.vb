<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_00_Carichi_Neve
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.AngoloFalda = New BoxN.BoxN
        Me.cbEsposizione = New System.Windows.Forms.ComboBox
        Me.lblEsposizione = New System.Windows.Forms.Label
        Me.LblTermico = New System.Windows.Forms.Label
        Me.cTermico = New BoxN.BoxN
        Me.gb_zonaneve = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CaricoNeveSuolo = New BoxN.BoxN
        Me.Zona0 = New Opzione.opzione
        Me.Zona1m = New Opzione.opzione
        Me.Zona3 = New Opzione.opzione
        Me.Zona1a = New Opzione.opzione
        Me.Zona2 = New Opzione.opzione
        Me.LblNeve = New System.Windows.Forms.Label
        Me.lblAltitudine = New System.Windows.Forms.Label
        Me.Altezzaslm = New BoxN.BoxN
        Me.ESCI = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PeriodoRitorno = New BoxN.BoxN
        Me.GroupBox1.SuspendLayout()
        Me.gb_zonaneve.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.AngoloFalda)
        Me.GroupBox1.Controls.Add(Me.cbEsposizione)
        Me.GroupBox1.Controls.Add(Me.lblEsposizione)
        Me.GroupBox1.Controls.Add(Me.LblTermico)
        Me.GroupBox1.Controls.Add(Me.cTermico)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(17, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 107)
        Me.GroupBox1.TabIndex = 152
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DEFINIZIONE CARICHI"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(303, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(50, 21)
        Me.Label4.TabIndex = 153
        Me.Label4.Text = "(gradi)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(29, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(211, 21)
        Me.Label3.TabIndex = 151
        Me.Label3.Text = "Angolo inclinazione Falda"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AngoloFalda
        '
        Me.AngoloFalda.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AngoloFalda.ColoreFocus = System.Drawing.Color.Ivory
        Me.AngoloFalda.ConsentiZero = True
        Me.AngoloFalda.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AngoloFalda.Location = New System.Drawing.Point(246, 75)
        Me.AngoloFalda.MantieniColore = False
        Me.AngoloFalda.Multiline = True
        Me.AngoloFalda.Name = "AngoloFalda"
        Me.AngoloFalda.NumeroCifreDecimali = 1
        Me.AngoloFalda.SempreDecimali = False
        Me.AngoloFalda.Size = New System.Drawing.Size(51, 21)
        Me.AngoloFalda.TabIndex = 152
        Me.AngoloFalda.Text = "10,0"
        Me.AngoloFalda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AngoloFalda.Tronca = True
        Me.AngoloFalda.Valore = 0
        Me.AngoloFalda.ValoreMassimo = 90
        Me.AngoloFalda.ValoreMinimo = 0
        '
        'cbEsposizione
        '
        Me.cbEsposizione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cbEsposizione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEsposizione.FormattingEnabled = True
        Me.cbEsposizione.Items.AddRange(New Object() {"1,10 BASSO", "1,00 MEDIO", "0,90 ALTO"})
        Me.cbEsposizione.Location = New System.Drawing.Point(137, 22)
        Me.cbEsposizione.Name = "cbEsposizione"
        Me.cbEsposizione.Size = New System.Drawing.Size(231, 22)
        Me.cbEsposizione.TabIndex = 150
        '
        'lblEsposizione
        '
        Me.lblEsposizione.BackColor = System.Drawing.Color.Transparent
        Me.lblEsposizione.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEsposizione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsposizione.ForeColor = System.Drawing.Color.Black
        Me.lblEsposizione.Location = New System.Drawing.Point(29, 22)
        Me.lblEsposizione.Name = "lblEsposizione"
        Me.lblEsposizione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEsposizione.Size = New System.Drawing.Size(102, 22)
        Me.lblEsposizione.TabIndex = 127
        Me.lblEsposizione.Text = "Esposizione"
        Me.lblEsposizione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTermico
        '
        Me.LblTermico.BackColor = System.Drawing.Color.Transparent
        Me.LblTermico.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTermico.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTermico.ForeColor = System.Drawing.Color.Black
        Me.LblTermico.Location = New System.Drawing.Point(29, 48)
        Me.LblTermico.Name = "LblTermico"
        Me.LblTermico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTermico.Size = New System.Drawing.Size(211, 21)
        Me.LblTermico.TabIndex = 128
        Me.LblTermico.Text = "Fattore termico"
        Me.LblTermico.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cTermico
        '
        Me.cTermico.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cTermico.ColoreFocus = System.Drawing.Color.Ivory
        Me.cTermico.ConsentiZero = True
        Me.cTermico.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTermico.Location = New System.Drawing.Point(245, 48)
        Me.cTermico.MantieniColore = False
        Me.cTermico.Multiline = True
        Me.cTermico.Name = "cTermico"
        Me.cTermico.NumeroCifreDecimali = 1
        Me.cTermico.SempreDecimali = False
        Me.cTermico.Size = New System.Drawing.Size(51, 21)
        Me.cTermico.TabIndex = 147
        Me.cTermico.Text = "1,0"
        Me.cTermico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cTermico.Tronca = True
        Me.cTermico.Valore = 1
        Me.cTermico.ValoreMassimo = 1
        Me.cTermico.ValoreMinimo = 0
        '
        'gb_zonaneve
        '
        Me.gb_zonaneve.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gb_zonaneve.Controls.Add(Me.Label2)
        Me.gb_zonaneve.Controls.Add(Me.Label1)
        Me.gb_zonaneve.Controls.Add(Me.CaricoNeveSuolo)
        Me.gb_zonaneve.Controls.Add(Me.Zona0)
        Me.gb_zonaneve.Controls.Add(Me.Zona1m)
        Me.gb_zonaneve.Controls.Add(Me.Zona3)
        Me.gb_zonaneve.Controls.Add(Me.Zona1a)
        Me.gb_zonaneve.Controls.Add(Me.Zona2)
        Me.gb_zonaneve.Controls.Add(Me.LblNeve)
        Me.gb_zonaneve.Controls.Add(Me.lblAltitudine)
        Me.gb_zonaneve.Controls.Add(Me.Altezzaslm)
        Me.gb_zonaneve.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_zonaneve.ForeColor = System.Drawing.Color.Red
        Me.gb_zonaneve.Location = New System.Drawing.Point(17, 12)
        Me.gb_zonaneve.Name = "gb_zonaneve"
        Me.gb_zonaneve.Size = New System.Drawing.Size(384, 84)
        Me.gb_zonaneve.TabIndex = 151
        Me.gb_zonaneve.TabStop = False
        Me.gb_zonaneve.Text = "CARICHI DA NEVE SUL SUOLO"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(276, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 17)
        Me.Label2.TabIndex = 152
        Me.Label2.Text = "[kN/mq]"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(276, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 17)
        Me.Label1.TabIndex = 151
        Me.Label1.Text = "[m]"
        '
        'CaricoNeveSuolo
        '
        Me.CaricoNeveSuolo.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CaricoNeveSuolo.ColoreFocus = System.Drawing.Color.Ivory
        Me.CaricoNeveSuolo.ConsentiZero = True
        Me.CaricoNeveSuolo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaricoNeveSuolo.Location = New System.Drawing.Point(195, 57)
        Me.CaricoNeveSuolo.MantieniColore = False
        Me.CaricoNeveSuolo.Multiline = True
        Me.CaricoNeveSuolo.Name = "CaricoNeveSuolo"
        Me.CaricoNeveSuolo.NumeroCifreDecimali = 2
        Me.CaricoNeveSuolo.ReadOnly = True
        Me.CaricoNeveSuolo.SempreDecimali = False
        Me.CaricoNeveSuolo.Size = New System.Drawing.Size(70, 18)
        Me.CaricoNeveSuolo.TabIndex = 150
        Me.CaricoNeveSuolo.Text = "0,00"
        Me.CaricoNeveSuolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CaricoNeveSuolo.Tronca = True
        Me.CaricoNeveSuolo.Valore = 0
        Me.CaricoNeveSuolo.ValoreMassimo = 1000
        Me.CaricoNeveSuolo.ValoreMinimo = 0
        '
        'Zona0
        '
        Me.Zona0.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona0.ForeColor = System.Drawing.Color.Blue
        Me.Zona0.Location = New System.Drawing.Point(290, 12)
        Me.Zona0.Name = "Zona0"
        Me.Zona0.Size = New System.Drawing.Size(70, 18)
        Me.Zona0.TabIndex = 127
        Me.Zona0.Text = "Zona 3A"
        '
        'Zona1m
        '
        Me.Zona1m.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona1m.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona1m.ForeColor = System.Drawing.Color.Blue
        Me.Zona1m.Location = New System.Drawing.Point(90, 12)
        Me.Zona1m.Name = "Zona1m"
        Me.Zona1m.Size = New System.Drawing.Size(110, 18)
        Me.Zona1m.TabIndex = 126
        Me.Zona1m.Text = "Zona 1a (m.O.)"
        '
        'Zona3
        '
        Me.Zona3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona3.ForeColor = System.Drawing.Color.Blue
        Me.Zona3.Location = New System.Drawing.Point(245, 12)
        Me.Zona3.Name = "Zona3"
        Me.Zona3.Size = New System.Drawing.Size(35, 18)
        Me.Zona3.TabIndex = 125
        Me.Zona3.Text = "III"
        '
        'Zona1a
        '
        Me.Zona1a.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona1a.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona1a.ForeColor = System.Drawing.Color.Blue
        Me.Zona1a.Location = New System.Drawing.Point(9, 12)
        Me.Zona1a.Name = "Zona1a"
        Me.Zona1a.Size = New System.Drawing.Size(75, 18)
        Me.Zona1a.TabIndex = 121
        Me.Zona1a.Text = "Zona 1a"
        '
        'Zona2
        '
        Me.Zona2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona2.ForeColor = System.Drawing.Color.Blue
        Me.Zona2.Location = New System.Drawing.Point(205, 12)
        Me.Zona2.Name = "Zona2"
        Me.Zona2.Size = New System.Drawing.Size(35, 18)
        Me.Zona2.TabIndex = 122
        Me.Zona2.Text = "II"
        '
        'LblNeve
        '
        Me.LblNeve.BackColor = System.Drawing.Color.Transparent
        Me.LblNeve.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNeve.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNeve.ForeColor = System.Drawing.Color.DimGray
        Me.LblNeve.Location = New System.Drawing.Point(26, 57)
        Me.LblNeve.Name = "LblNeve"
        Me.LblNeve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNeve.Size = New System.Drawing.Size(167, 18)
        Me.LblNeve.TabIndex = 137
        Me.LblNeve.Text = "Carico NEVE q [kN/mq] :"
        Me.LblNeve.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAltitudine
        '
        Me.lblAltitudine.BackColor = System.Drawing.Color.Transparent
        Me.lblAltitudine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAltitudine.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltitudine.ForeColor = System.Drawing.Color.Black
        Me.lblAltitudine.Location = New System.Drawing.Point(26, 33)
        Me.lblAltitudine.Name = "lblAltitudine"
        Me.lblAltitudine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAltitudine.Size = New System.Drawing.Size(167, 18)
        Me.lblAltitudine.TabIndex = 116
        Me.lblAltitudine.Text = "Altitudine s.l.m. altezza z :"
        Me.lblAltitudine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Altezzaslm
        '
        Me.Altezzaslm.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Altezzaslm.ColoreFocus = System.Drawing.Color.Ivory
        Me.Altezzaslm.ConsentiZero = True
        Me.Altezzaslm.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Altezzaslm.Location = New System.Drawing.Point(195, 33)
        Me.Altezzaslm.MantieniColore = False
        Me.Altezzaslm.Multiline = True
        Me.Altezzaslm.Name = "Altezzaslm"
        Me.Altezzaslm.NumeroCifreDecimali = 2
        Me.Altezzaslm.SempreDecimali = False
        Me.Altezzaslm.Size = New System.Drawing.Size(70, 18)
        Me.Altezzaslm.TabIndex = 145
        Me.Altezzaslm.Text = "0,00"
        Me.Altezzaslm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Altezzaslm.Tronca = True
        Me.Altezzaslm.Valore = 0
        Me.Altezzaslm.ValoreMassimo = 1500
        Me.Altezzaslm.ValoreMinimo = 0
        '
        'ESCI
        '
        Me.ESCI.BackColor = System.Drawing.Color.LightGreen
        Me.ESCI.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESCI.Image = My.Resources.Resources.WAYOUT
        Me.ESCI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ESCI.Location = New System.Drawing.Point(152, 280)
        Me.ESCI.Name = "ESCI"
        Me.ESCI.Size = New System.Drawing.Size(130, 40)
        Me.ESCI.TabIndex = 153
        Me.ESCI.Text = "&ESCI"
        Me.ESCI.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.PeriodoRitorno)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(17, 218)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(384, 56)
        Me.GroupBox2.TabIndex = 154
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "VALORE PERIOD IN ANNI PER RETURN"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(231, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(50, 21)
        Me.Label5.TabIndex = 156
        Me.Label5.Text = "(anni)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(17, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(143, 21)
        Me.Label6.TabIndex = 154
        Me.Label6.Text = "Periodo di Ritorno:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PeriodoRitorno
        '
        Me.PeriodoRitorno.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PeriodoRitorno.ColoreFocus = System.Drawing.Color.Ivory
        Me.PeriodoRitorno.ConsentiZero = True
        Me.PeriodoRitorno.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodoRitorno.Location = New System.Drawing.Point(175, 22)
        Me.PeriodoRitorno.MantieniColore = False
        Me.PeriodoRitorno.Multiline = True
        Me.PeriodoRitorno.Name = "PeriodoRitorno"
        Me.PeriodoRitorno.NumeroCifreDecimali = 0
        Me.PeriodoRitorno.SempreDecimali = False
        Me.PeriodoRitorno.Size = New System.Drawing.Size(51, 21)
        Me.PeriodoRitorno.TabIndex = 155
        Me.PeriodoRitorno.Text = "50"
        Me.PeriodoRitorno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PeriodoRitorno.Tronca = True
        Me.PeriodoRitorno.Valore = 50
        Me.PeriodoRitorno.ValoreMassimo = 1000
        Me.PeriodoRitorno.ValoreMinimo = 20
        '
        'ELST_00_Carichi_Neve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(419, 330)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ESCI)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gb_zonaneve)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ELST_00_Carichi_Neve"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carichi di NEVE"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gb_zonaneve.ResumeLayout(False)
        Me.gb_zonaneve.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents cbEsposizione As System.Windows.Forms.ComboBox
    Public WithEvents lblEsposizione As System.Windows.Forms.Label
    Public WithEvents LblTermico As System.Windows.Forms.Label
    Friend WithEvents cTermico As BoxN.BoxN
    Friend WithEvents gb_zonaneve As System.Windows.Forms.GroupBox
    Friend WithEvents CaricoNeveSuolo As BoxN.BoxN
    Friend WithEvents Zona0 As Opzione.opzione
    Friend WithEvents Zona1m As Opzione.opzione
    Friend WithEvents Zona3 As Opzione.opzione
    Friend WithEvents Zona1a As Opzione.opzione
    Friend WithEvents Zona2 As Opzione.opzione
    Public WithEvents LblNeve As System.Windows.Forms.Label
    Public WithEvents lblAltitudine As System.Windows.Forms.Label
    Friend WithEvents Altezzaslm As BoxN.BoxN
    Friend WithEvents ESCI As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AngoloFalda As BoxN.BoxN
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PeriodoRitorno As BoxN.BoxN
End Class
