<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_0_Main_Presentazione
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
        Me.components = New System.ComponentModel.Container()
        Me.picImmagine = New System.Windows.Forms.PictureBox()
        Me.lblVersione = New System.Windows.Forms.Label()
        Me.lblDomanda = New System.Windows.Forms.Label()
        Me.cmdSi = New System.Windows.Forms.Button()
        Me.cmdNo = New System.Windows.Forms.Button()
        Me.tmrChiusura = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picImmagine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picImmagine
        '
        Me.picImmagine.BackgroundImage = My.Resources.Blocchi_cemento
        Me.picImmagine.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picImmagine.Location = New System.Drawing.Point(12, 12)
        Me.picImmagine.Name = "picImmagine"
        Me.picImmagine.Size = New System.Drawing.Size(376, 150)
        Me.picImmagine.TabStop = False
        '
        'lblVersione
        '
        Me.lblVersione.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblVersione.Location = New System.Drawing.Point(12, 170)
        Me.lblVersione.Name = "lblVersione"
        Me.lblVersione.Size = New System.Drawing.Size(376, 28)
        Me.lblVersione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDomanda
        '
        Me.lblDomanda.Location = New System.Drawing.Point(12, 204)
        Me.lblDomanda.Name = "lblDomanda"
        Me.lblDomanda.Size = New System.Drawing.Size(376, 22)
        Me.lblDomanda.Text = "Uscire dal programma?"
        Me.lblDomanda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSi
        '
        Me.cmdSi.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdSi.Location = New System.Drawing.Point(110, 232)
        Me.cmdSi.Name = "cmdSi"
        Me.cmdSi.Size = New System.Drawing.Size(80, 26)
        Me.cmdSi.Text = "Sì"
        '
        'cmdNo
        '
        Me.cmdNo.DialogResult = System.Windows.Forms.DialogResult.No
        Me.cmdNo.Location = New System.Drawing.Point(210, 232)
        Me.cmdNo.Name = "cmdNo"
        Me.cmdNo.Size = New System.Drawing.Size(80, 26)
        Me.cmdNo.Text = "No"
        '
        'tmrChiusura
        '
        Me.tmrChiusura.Interval = 2000
        '
        'ELST_0_Main_Presentazione
        '
        Me.AcceptButton = Me.cmdSi
        Me.CancelButton = Me.cmdNo
        Me.ClientSize = New System.Drawing.Size(400, 270)
        Me.Controls.Add(Me.picImmagine)
        Me.Controls.Add(Me.lblVersione)
        Me.Controls.Add(Me.lblDomanda)
        Me.Controls.Add(Me.cmdSi)
        Me.Controls.Add(Me.cmdNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ELST_0_Main_Presentazione"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GARBETIA"
        CType(Me.picImmagine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents picImmagine As System.Windows.Forms.PictureBox
    Friend WithEvents lblVersione As System.Windows.Forms.Label
    Friend WithEvents lblDomanda As System.Windows.Forms.Label
    Friend WithEvents cmdSi As System.Windows.Forms.Button
    Friend WithEvents cmdNo As System.Windows.Forms.Button
    Friend WithEvents tmrChiusura As System.Windows.Forms.Timer
End Class
