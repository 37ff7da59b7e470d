<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_ProgrammiInterfaccia
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblWordProcessor = New System.Windows.Forms.Label()
        Me.txtWordProcessor = New System.Windows.Forms.TextBox()
        Me.lblEditorASCII = New System.Windows.Forms.Label()
        Me.txtEditorASCII = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdAnnulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblWordProcessor
        '
        Me.lblWordProcessor.Location = New System.Drawing.Point(12, 12)
        Me.lblWordProcessor.Name = "lblWordProcessor"
        Me.lblWordProcessor.Size = New System.Drawing.Size(460, 18)
        Me.lblWordProcessor.Text = "Word Processor"
        '
        'txtWordProcessor
        '
        Me.txtWordProcessor.Location = New System.Drawing.Point(12, 32)
        Me.txtWordProcessor.Name = "txtWordProcessor"
        Me.txtWordProcessor.Size = New System.Drawing.Size(460, 20)
        Me.txtWordProcessor.TabIndex = 0
        '
        'lblEditorASCII
        '
        Me.lblEditorASCII.Location = New System.Drawing.Point(12, 62)
        Me.lblEditorASCII.Name = "lblEditorASCII"
        Me.lblEditorASCII.Size = New System.Drawing.Size(460, 18)
        Me.lblEditorASCII.Text = "Editor ASCII"
        '
        'txtEditorASCII
        '
        Me.txtEditorASCII.Location = New System.Drawing.Point(12, 82)
        Me.txtEditorASCII.Name = "txtEditorASCII"
        Me.txtEditorASCII.Size = New System.Drawing.Size(460, 20)
        Me.txtEditorASCII.TabIndex = 1
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(296, 116)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(84, 26)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "Conferma"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAnnulla.Location = New System.Drawing.Point(388, 116)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(84, 26)
        Me.cmdAnnulla.TabIndex = 3
        Me.cmdAnnulla.Text = "Annulla"
        '
        'ELST_ProgrammiInterfaccia
        '
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdAnnulla
        Me.ClientSize = New System.Drawing.Size(484, 154)
        Me.Controls.Add(Me.lblWordProcessor)
        Me.Controls.Add(Me.txtWordProcessor)
        Me.Controls.Add(Me.lblEditorASCII)
        Me.Controls.Add(Me.txtEditorASCII)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdAnnulla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ELST_ProgrammiInterfaccia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Definizione Caratteristiche Prodotto"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblWordProcessor As System.Windows.Forms.Label
    Friend WithEvents txtWordProcessor As System.Windows.Forms.TextBox
    Friend WithEvents lblEditorASCII As System.Windows.Forms.Label
    Friend WithEvents txtEditorASCII As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdAnnulla As System.Windows.Forms.Button
End Class
