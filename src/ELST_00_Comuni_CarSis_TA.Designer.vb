<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_00_Comuni_CarSis_TA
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupSismico = New System.Windows.Forms.GroupBox()
        Me.Opzione1 = New Opzione.opzione()
        Me.Opzione2 = New Opzione.opzione()
        Me.Opzione3 = New Opzione.opzione()
        Me.GroupCombinazione = New System.Windows.Forms.GroupBox()
        Me.Opzione4 = New Opzione.opzione()
        Me.Opzione5 = New Opzione.opzione()
        Me.Opzione6 = New Opzione.opzione()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.GroupSismico.SuspendLayout()
        Me.GroupCombinazione.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupSismico
        '
        Me.GroupSismico.Controls.Add(Me.Opzione1)
        Me.GroupSismico.Controls.Add(Me.Opzione2)
        Me.GroupSismico.Controls.Add(Me.Opzione3)
        Me.GroupSismico.Location = New System.Drawing.Point(12, 12)
        Me.GroupSismico.Name = "GroupSismico"
        Me.GroupSismico.Size = New System.Drawing.Size(300, 100)
        Me.GroupSismico.TabStop = False
        Me.GroupSismico.Text = "Fattore sismico"
        '
        'Opzione1
        '
        Me.Opzione1.Location = New System.Drawing.Point(16, 20)
        Me.Opzione1.Name = "Opzione1"
        Me.Opzione1.Size = New System.Drawing.Size(260, 22)
        Me.Opzione1.Text = "1,4"
        '
        'Opzione2
        '
        Me.Opzione2.Location = New System.Drawing.Point(16, 44)
        Me.Opzione2.Name = "Opzione2"
        Me.Opzione2.Size = New System.Drawing.Size(260, 22)
        Me.Opzione2.Text = "1,2"
        '
        'Opzione3
        '
        Me.Opzione3.Location = New System.Drawing.Point(16, 68)
        Me.Opzione3.Name = "Opzione3"
        Me.Opzione3.Size = New System.Drawing.Size(260, 22)
        Me.Opzione3.Text = "1"
        '
        'GroupCombinazione
        '
        Me.GroupCombinazione.Controls.Add(Me.Opzione4)
        Me.GroupCombinazione.Controls.Add(Me.Opzione5)
        Me.GroupCombinazione.Controls.Add(Me.Opzione6)
        Me.GroupCombinazione.Location = New System.Drawing.Point(12, 120)
        Me.GroupCombinazione.Name = "GroupCombinazione"
        Me.GroupCombinazione.Size = New System.Drawing.Size(300, 100)
        Me.GroupCombinazione.TabStop = False
        Me.GroupCombinazione.Text = "Fattore di combinazione dei carichi accidentali"
        '
        'Opzione4
        '
        Me.Opzione4.Location = New System.Drawing.Point(16, 20)
        Me.Opzione4.Name = "Opzione4"
        Me.Opzione4.Size = New System.Drawing.Size(260, 22)
        Me.Opzione4.Text = "0,33"
        '
        'Opzione5
        '
        Me.Opzione5.Location = New System.Drawing.Point(16, 44)
        Me.Opzione5.Name = "Opzione5"
        Me.Opzione5.Size = New System.Drawing.Size(260, 22)
        Me.Opzione5.Text = "0,5"
        '
        'Opzione6
        '
        Me.Opzione6.Location = New System.Drawing.Point(16, 68)
        Me.Opzione6.Name = "Opzione6"
        Me.Opzione6.Size = New System.Drawing.Size(260, 22)
        Me.Opzione6.Text = "1"
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(212, 230)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(100, 30)
        Me.cmdOK.Text = "OK"
        '
        'ELST_00_Comuni_CarSis_TA
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 272)
        Me.Controls.Add(Me.GroupSismico)
        Me.Controls.Add(Me.GroupCombinazione)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ELST_00_Comuni_CarSis_TA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Coefficienti sismici e di combinazione"
        Me.GroupSismico.ResumeLayout(False)
        Me.GroupCombinazione.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupSismico As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents GroupCombinazione As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione5 As Opzione.opzione
    Friend WithEvents Opzione6 As Opzione.opzione
    Friend WithEvents cmdOK As System.Windows.Forms.Button
End Class
