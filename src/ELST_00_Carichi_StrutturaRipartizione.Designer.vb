<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_00_Carichi_StrutturaRipartizione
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Opzione3 = New Opzione.opzione
        Me.Peso = New BoxN.BoxN
        Me.Spessore = New BoxN.BoxN
        Me.Opzione5 = New Opzione.opzione
        Me.Opzione4 = New Opzione.opzione
        Me.Opzione2 = New Opzione.opzione
        Me.Opzione1 = New Opzione.opzione
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.ESCI = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.Opzione3)
        Me.Panel1.Controls.Add(Me.Peso)
        Me.Panel1.Controls.Add(Me.Spessore)
        Me.Panel1.Controls.Add(Me.Opzione5)
        Me.Panel1.Controls.Add(Me.Opzione4)
        Me.Panel1.Controls.Add(Me.Opzione2)
        Me.Panel1.Controls.Add(Me.Opzione1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(429, 175)
        Me.Panel1.TabIndex = 0
        '
        'Opzione3
        '
        Me.Opzione3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione3.ForeColor = System.Drawing.Color.Blue
        Me.Opzione3.Location = New System.Drawing.Point(12, 88)
        Me.Opzione3.Name = "Opzione3"
        Me.Opzione3.Size = New System.Drawing.Size(175, 20)
        Me.Opzione3.TabIndex = 94
        Me.Opzione3.TabStop = True
        Me.Opzione3.Text = "CEMENTO ARMATO"
        Me.Opzione3.UseVisualStyleBackColor = True
        '
        'Peso
        '
        Me.Peso.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Peso.ColoreFocus = System.Drawing.Color.Ivory
        Me.Peso.ConsentiZero = True
        Me.Peso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Peso.Location = New System.Drawing.Point(342, 74)
        Me.Peso.MantieniColore = False
        Me.Peso.Multiline = True
        Me.Peso.Name = "Peso"
        Me.Peso.NumeroCifreDecimali = 2
        Me.Peso.SempreDecimali = True
        Me.Peso.Size = New System.Drawing.Size(64, 22)
        Me.Peso.TabIndex = 93
        Me.Peso.Text = "0,00"
        Me.Peso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Peso.Tronca = True
        Me.Peso.Valore = 0
        Me.Peso.ValoreMassimo = 200
        Me.Peso.ValoreMinimo = 0
        '
        'Spessore
        '
        Me.Spessore.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Spessore.ColoreFocus = System.Drawing.Color.Ivory
        Me.Spessore.ConsentiZero = True
        Me.Spessore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spessore.Location = New System.Drawing.Point(242, 74)
        Me.Spessore.MantieniColore = False
        Me.Spessore.Multiline = True
        Me.Spessore.Name = "Spessore"
        Me.Spessore.NumeroCifreDecimali = 2
        Me.Spessore.SempreDecimali = True
        Me.Spessore.Size = New System.Drawing.Size(64, 22)
        Me.Spessore.TabIndex = 92
        Me.Spessore.Text = "0,00"
        Me.Spessore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Spessore.Tronca = True
        Me.Spessore.Valore = 0
        Me.Spessore.ValoreMassimo = 20
        Me.Spessore.ValoreMinimo = 0
        '
        'Opzione5
        '
        Me.Opzione5.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione5.ForeColor = System.Drawing.Color.Blue
        Me.Opzione5.Location = New System.Drawing.Point(12, 138)
        Me.Opzione5.Name = "Opzione5"
        Me.Opzione5.Size = New System.Drawing.Size(175, 20)
        Me.Opzione5.TabIndex = 91
        Me.Opzione5.TabStop = True
        Me.Opzione5.Text = "ALLUMINIO ESTRUSO"
        Me.Opzione5.UseVisualStyleBackColor = True
        '
        'Opzione4
        '
        Me.Opzione4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione4.ForeColor = System.Drawing.Color.Blue
        Me.Opzione4.Location = New System.Drawing.Point(12, 112)
        Me.Opzione4.Name = "Opzione4"
        Me.Opzione4.Size = New System.Drawing.Size(175, 20)
        Me.Opzione4.TabIndex = 90
        Me.Opzione4.TabStop = True
        Me.Opzione4.Text = "VERIFICHE MECCANICHE"
        Me.Opzione4.UseVisualStyleBackColor = True
        '
        'Opzione2
        '
        Me.Opzione2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione2.ForeColor = System.Drawing.Color.Blue
        Me.Opzione2.Location = New System.Drawing.Point(12, 62)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(175, 20)
        Me.Opzione2.TabIndex = 89
        Me.Opzione2.TabStop = True
        Me.Opzione2.Text = "CARICHI VERTICALI"
        Me.Opzione2.UseVisualStyleBackColor = True
        '
        'Opzione1
        '
        Me.Opzione1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Opzione1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opzione1.ForeColor = System.Drawing.Color.Blue
        Me.Opzione1.Location = New System.Drawing.Point(12, 36)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(175, 20)
        Me.Opzione1.TabIndex = 88
        Me.Opzione1.TabStop = True
        Me.Opzione1.Text = "Opzione1"
        Me.Opzione1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Gainsboro
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(328, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 31)
        Me.Label13.TabIndex = 87
        Me.Label13.Text = "g (kN/mc)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gainsboro
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(218, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 31)
        Me.Label21.TabIndex = 86
        Me.Label21.Text = "SPESSORE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(cm)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Gainsboro
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(9, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(198, 32)
        Me.Label20.TabIndex = 85
        Me.Label20.Text = "TIPO STRUTTURA DI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RIPARTIZIONE"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ESCI
        '
        Me.ESCI.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ESCI.BackColor = System.Drawing.Color.LightGreen
        Me.ESCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESCI.Image = My.Resources.Resources.WAYOUT
        Me.ESCI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ESCI.Location = New System.Drawing.Point(311, 208)
        Me.ESCI.Name = "ESCI"
        Me.ESCI.Size = New System.Drawing.Size(130, 45)
        Me.ESCI.TabIndex = 139
        Me.ESCI.Text = "ESCI"
        Me.ESCI.UseVisualStyleBackColor = False
        '
        'ELST_00_Carichi_StrutturaRipartizione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(449, 254)
        Me.ControlBox = False
        Me.Controls.Add(Me.ESCI)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_00_Carichi_StrutturaRipartizione"
        Me.Text = "FORM_INPUT_CARICHI_STRUTTURA"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ESCI As System.Windows.Forms.Button
    Friend WithEvents Opzione5 As Opzione.opzione
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Peso As BoxN.BoxN
    Friend WithEvents Spessore As BoxN.BoxN
    Friend WithEvents Opzione3 As Opzione.opzione
End Class
