<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_00_Carichi_Tramezzi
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ESCI = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Opzione4 = New Opzione.opzione()
        Me.Opzione3 = New Opzione.opzione()
        Me.Opzione2 = New Opzione.opzione()
        Me.Opzione1 = New Opzione.opzione()
        Me.Nota_E = New System.Windows.Forms.Label()
        Me.Schede_Tramezzatura = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PesoML = New BoxN.BoxN()
        Me.Altezza = New BoxN.BoxN()
        Me.PesoMQ = New BoxN.BoxN()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CaricoRipartitoTramezzatura = New BoxN.BoxN()
        Me.Opzione7 = New Opzione.opzione()
        Me.Opzione6 = New Opzione.opzione()
        Me.Opzione5 = New Opzione.opzione()
        Me.Schede_Tramezzatura.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ESCI
        '
        Me.ESCI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ESCI.BackColor = System.Drawing.Color.LightGreen
        Me.ESCI.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(49862), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESCI.Image = My.Resources.Resources.WAYOUT
        Me.ESCI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ESCI.Location = New System.Drawing.Point(237, 311)
        Me.ESCI.Name = Global.StringTable.StringTable.GetString(49876)
        Me.ESCI.Size = New System.Drawing.Size(120, 40)
        Me.ESCI.TabIndex = 135
        Me.ESCI.Text = Global.StringTable.StringTable.GetString(49888)
        Me.ESCI.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(49916), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(11, 15)
        Me.Label1.Name = Global.StringTable.StringTable.GetString(49932)
        Me.Label1.Size = New System.Drawing.Size(317, 181)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = Global.StringTable.StringTable.GetString(49948)
        '
        'Opzione4
        '
        Me.Opzione4.BackColor = System.Drawing.Color.Transparent
        Me.Opzione4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione4.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(50182), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione4.ForeColor = System.Drawing.Color.Blue
        Me.Opzione4.Location = New System.Drawing.Point(33, 107)
        Me.Opzione4.Name = Global.StringTable.StringTable.GetString(50198)
        Me.Opzione4.Size = New System.Drawing.Size(330, 20)
        Me.Opzione4.TabIndex = 119
        Me.Opzione4.TabStop = True
        Me.Opzione4.Text = Global.StringTable.StringTable.GetString(50218)
        Me.Opzione4.UseVisualStyleBackColor = False
        '
        'Opzione3
        '
        Me.Opzione3.BackColor = System.Drawing.Color.Transparent
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(50326), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(33, 78)
        Me.Opzione3.Name = Global.StringTable.StringTable.GetString(50342)
        Me.Opzione3.Size = New System.Drawing.Size(330, 20)
        Me.Opzione3.TabIndex = 118
        Me.Opzione3.TabStop = True
        Me.Opzione3.Text = Global.StringTable.StringTable.GetString(50362)
        Me.Opzione3.UseVisualStyleBackColor = False
        '
        'Opzione2
        '
        Me.Opzione2.BackColor = System.Drawing.Color.Transparent
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(50470), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(33, 52)
        Me.Opzione2.Name = Global.StringTable.StringTable.GetString(50486)
        Me.Opzione2.Size = New System.Drawing.Size(330, 20)
        Me.Opzione2.TabIndex = 117
        Me.Opzione2.TabStop = True
        Me.Opzione2.Text = Global.StringTable.StringTable.GetString(50506)
        Me.Opzione2.UseVisualStyleBackColor = False
        '
        'Opzione1
        '
        Me.Opzione1.BackColor = System.Drawing.Color.Transparent
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(50588), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(33, 26)
        Me.Opzione1.Name = Global.StringTable.StringTable.GetString(50604)
        Me.Opzione1.Size = New System.Drawing.Size(330, 20)
        Me.Opzione1.TabIndex = 116
        Me.Opzione1.TabStop = True
        Me.Opzione1.Text = Global.StringTable.StringTable.GetString(50624)
        Me.Opzione1.UseVisualStyleBackColor = False
        '
        'Nota_E
        '
        Me.Nota_E.BackColor = System.Drawing.Color.Aquamarine
        Me.Nota_E.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Nota_E.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(50670), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nota_E.Location = New System.Drawing.Point(3, 245)
        Me.Nota_E.Name = Global.StringTable.StringTable.GetString(50686)
        Me.Nota_E.Size = New System.Drawing.Size(555, 22)
        Me.Nota_E.TabIndex = 110
        Me.Nota_E.Text = Global.StringTable.StringTable.GetString(50702)
        Me.Nota_E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Schede_Tramezzatura
        '
        Me.Schede_Tramezzatura.Controls.Add(Me.TabPage1)
        Me.Schede_Tramezzatura.Controls.Add(Me.TabPage2)
        Me.Schede_Tramezzatura.Location = New System.Drawing.Point(13, 12)
        Me.Schede_Tramezzatura.Name = Global.StringTable.StringTable.GetString(50718)
        Me.Schede_Tramezzatura.SelectedIndex = 0
        Me.Schede_Tramezzatura.Size = New System.Drawing.Size(569, 296)
        Me.Schede_Tramezzatura.TabIndex = 137
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Nota_E)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = Global.StringTable.StringTable.GetString(50760)
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(561, 270)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = Global.StringTable.StringTable.GetString(50780)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.PesoML)
        Me.GroupBox2.Controls.Add(Me.Altezza)
        Me.GroupBox2.Controls.Add(Me.PesoMQ)
        Me.GroupBox2.Location = New System.Drawing.Point(346, 17)
        Me.GroupBox2.Name = Global.StringTable.StringTable.GetString(50804)
        Me.GroupBox2.Size = New System.Drawing.Size(209, 211)
        Me.GroupBox2.TabIndex = 122
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = Global.StringTable.StringTable.GetString(50826)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Location = New System.Drawing.Point(15, 125)
        Me.Label4.Name = Global.StringTable.StringTable.GetString(50890)
        Me.Label4.Size = New System.Drawing.Size(179, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = Global.StringTable.StringTable.GetString(50906)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(15, 82)
        Me.Label3.Name = Global.StringTable.StringTable.GetString(50986)
        Me.Label3.Size = New System.Drawing.Size(179, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = Global.StringTable.StringTable.GetString(51002)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Location = New System.Drawing.Point(15, 34)
        Me.Label2.Name = Global.StringTable.StringTable.GetString(51092)
        Me.Label2.Size = New System.Drawing.Size(179, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = Global.StringTable.StringTable.GetString(51108)
        '
        'PesoML
        '
        Me.PesoML.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PesoML.ColoreFocus = System.Drawing.Color.Ivory
        Me.PesoML.ConsentiZero = True
        Me.PesoML.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(51182), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PesoML.Location = New System.Drawing.Point(74, 141)
        Me.PesoML.MantieniColore = False
        Me.PesoML.Multiline = True
        Me.PesoML.Name = Global.StringTable.StringTable.GetString(51198)
        Me.PesoML.NumeroCifreDecimali = 2
        Me.PesoML.ReadOnly = True
        Me.PesoML.SempreDecimali = True
        Me.PesoML.Size = New System.Drawing.Size(60, 20)
        Me.PesoML.TabIndex = 2
        Me.PesoML.Text = Global.StringTable.StringTable.GetString(51214)
        Me.PesoML.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PesoML.Tronca = True
        Me.PesoML.Valore = 0.0R
        Me.PesoML.ValoreMassimo = 20.0R
        Me.PesoML.ValoreMinimo = 0.0R
        '
        'Altezza
        '
        Me.Altezza.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Altezza.ColoreFocus = System.Drawing.Color.Ivory
        Me.Altezza.ConsentiZero = True
        Me.Altezza.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(51226), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Altezza.Location = New System.Drawing.Point(74, 98)
        Me.Altezza.MantieniColore = False
        Me.Altezza.Multiline = True
        Me.Altezza.Name = Global.StringTable.StringTable.GetString(51242)
        Me.Altezza.NumeroCifreDecimali = 2
        Me.Altezza.SempreDecimali = True
        Me.Altezza.Size = New System.Drawing.Size(60, 20)
        Me.Altezza.TabIndex = 1
        Me.Altezza.Text = Global.StringTable.StringTable.GetString(51260)
        Me.Altezza.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Altezza.Tronca = True
        Me.Altezza.Valore = 0.0R
        Me.Altezza.ValoreMassimo = 5.0R
        Me.Altezza.ValoreMinimo = 0.0R
        '
        'PesoMQ
        '
        Me.PesoMQ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PesoMQ.ColoreFocus = System.Drawing.Color.Ivory
        Me.PesoMQ.ConsentiZero = True
        Me.PesoMQ.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(51272), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PesoMQ.Location = New System.Drawing.Point(74, 52)
        Me.PesoMQ.MantieniColore = False
        Me.PesoMQ.Multiline = True
        Me.PesoMQ.Name = Global.StringTable.StringTable.GetString(51288)
        Me.PesoMQ.NumeroCifreDecimali = 2
        Me.PesoMQ.SempreDecimali = True
        Me.PesoMQ.Size = New System.Drawing.Size(60, 20)
        Me.PesoMQ.TabIndex = 0
        Me.PesoMQ.Text = Global.StringTable.StringTable.GetString(51304)
        Me.PesoMQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PesoMQ.Tronca = True
        Me.PesoMQ.Valore = 0.0R
        Me.PesoMQ.ValoreMassimo = 4.0R
        Me.PesoMQ.ValoreMinimo = 0.0R
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox1.Name = Global.StringTable.StringTable.GetString(51316)
        Me.GroupBox1.Size = New System.Drawing.Size(334, 211)
        Me.GroupBox1.TabIndex = 121
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = Global.StringTable.StringTable.GetString(51338)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CaricoRipartitoTramezzatura)
        Me.TabPage2.Controls.Add(Me.Opzione7)
        Me.TabPage2.Controls.Add(Me.Opzione6)
        Me.TabPage2.Controls.Add(Me.Opzione5)
        Me.TabPage2.Controls.Add(Me.Opzione1)
        Me.TabPage2.Controls.Add(Me.Opzione4)
        Me.TabPage2.Controls.Add(Me.Opzione2)
        Me.TabPage2.Controls.Add(Me.Opzione3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = Global.StringTable.StringTable.GetString(51400)
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(561, 270)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = Global.StringTable.StringTable.GetString(51420)
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CaricoRipartitoTramezzatura
        '
        Me.CaricoRipartitoTramezzatura.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CaricoRipartitoTramezzatura.ColoreFocus = System.Drawing.Color.Ivory
        Me.CaricoRipartitoTramezzatura.ConsentiZero = True
        Me.CaricoRipartitoTramezzatura.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(51436), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaricoRipartitoTramezzatura.Location = New System.Drawing.Point(263, 184)
        Me.CaricoRipartitoTramezzatura.MantieniColore = False
        Me.CaricoRipartitoTramezzatura.Multiline = True
        Me.CaricoRipartitoTramezzatura.Name = Global.StringTable.StringTable.GetString(51452)
        Me.CaricoRipartitoTramezzatura.NumeroCifreDecimali = 2
        Me.CaricoRipartitoTramezzatura.SempreDecimali = True
        Me.CaricoRipartitoTramezzatura.Size = New System.Drawing.Size(60, 20)
        Me.CaricoRipartitoTramezzatura.TabIndex = 123
        Me.CaricoRipartitoTramezzatura.Text = Global.StringTable.StringTable.GetString(51510)
        Me.CaricoRipartitoTramezzatura.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CaricoRipartitoTramezzatura.Tronca = True
        Me.CaricoRipartitoTramezzatura.Valore = 0.0R
        Me.CaricoRipartitoTramezzatura.ValoreMassimo = 4.0R
        Me.CaricoRipartitoTramezzatura.ValoreMinimo = 0.0R
        '
        'Opzione7
        '
        Me.Opzione7.BackColor = System.Drawing.Color.Transparent
        Me.Opzione7.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione7.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(51522), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione7.ForeColor = System.Drawing.Color.Blue
        Me.Opzione7.Location = New System.Drawing.Point(33, 185)
        Me.Opzione7.Name = Global.StringTable.StringTable.GetString(51538)
        Me.Opzione7.Size = New System.Drawing.Size(212, 20)
        Me.Opzione7.TabIndex = 122
        Me.Opzione7.TabStop = True
        Me.Opzione7.Text = Global.StringTable.StringTable.GetString(51558)
        Me.Opzione7.UseVisualStyleBackColor = False
        '
        'Opzione6
        '
        Me.Opzione6.BackColor = System.Drawing.Color.Transparent
        Me.Opzione6.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione6.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(51636), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione6.ForeColor = System.Drawing.Color.Blue
        Me.Opzione6.Location = New System.Drawing.Point(33, 159)
        Me.Opzione6.Name = Global.StringTable.StringTable.GetString(51652)
        Me.Opzione6.Size = New System.Drawing.Size(330, 20)
        Me.Opzione6.TabIndex = 121
        Me.Opzione6.TabStop = True
        Me.Opzione6.Text = Global.StringTable.StringTable.GetString(51672)
        Me.Opzione6.UseVisualStyleBackColor = False
        '
        'Opzione5
        '
        Me.Opzione5.BackColor = System.Drawing.Color.Transparent
        Me.Opzione5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione5.Font = New System.Drawing.Font(Global.StringTable.StringTable.GetString(51780), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione5.ForeColor = System.Drawing.Color.Blue
        Me.Opzione5.Location = New System.Drawing.Point(33, 133)
        Me.Opzione5.Name = Global.StringTable.StringTable.GetString(51796)
        Me.Opzione5.Size = New System.Drawing.Size(330, 20)
        Me.Opzione5.TabIndex = 120
        Me.Opzione5.TabStop = True
        Me.Opzione5.Text = Global.StringTable.StringTable.GetString(51816)
        Me.Opzione5.UseVisualStyleBackColor = False
        '
        'ELST_00_Carichi_Tramezzi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(595, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.Schede_Tramezzatura)
        Me.Controls.Add(Me.ESCI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = Global.StringTable.StringTable.GetString(51924)
        Me.Text = Global.StringTable.StringTable.GetString(51976)
        Me.Schede_Tramezzatura.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ESCI As System.Windows.Forms.Button
    Friend WithEvents Nota_E As System.Windows.Forms.Label
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Schede_Tramezzatura As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Opzione6 As Opzione.opzione
    Friend WithEvents Opzione5 As Opzione.opzione
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PesoML As BoxN.BoxN
    Friend WithEvents Altezza As BoxN.BoxN
    Friend WithEvents PesoMQ As BoxN.BoxN
    Friend WithEvents CaricoRipartitoTramezzatura As BoxN.BoxN
    Friend WithEvents Opzione7 As Opzione.opzione
End Class
