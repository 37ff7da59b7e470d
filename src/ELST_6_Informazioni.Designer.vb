<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_6_Informazioni
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELST_6_Informazioni))
        Me.cmdRingraziamenti = New System.Windows.Forms.Button
        Me.lbl_NumeroVersione = New System.Windows.Forms.Label
        Me.lbl_Versione = New System.Windows.Forms.Label
        Me.pnl_Immagine = New System.Windows.Forms.Panel
        Me.lbl_ruttali = New System.Windows.Forms.Label
        Me.lbl_ST = New System.Windows.Forms.Label
        Me.lbl_ementi = New System.Windows.Forms.Label
        Me.lbl_EL = New System.Windows.Forms.Label
        Me.pb_01 = New System.Windows.Forms.PictureBox
        Me.pnl_Indirizzo = New System.Windows.Forms.Panel
        Me.lbl_Sito = New System.Windows.Forms.Label
        Me.Sito_Valvirex = New System.Windows.Forms.LinkLabel
        Me.lbl_Inf01 = New System.Windows.Forms.Label
        Me.lbl_Nome = New System.Windows.Forms.Label
        Me.lbl_Email = New System.Windows.Forms.Label
        Me.lbl_telefono = New System.Windows.Forms.Label
        Me.lbl_Citta = New System.Windows.Forms.Label
        Me.lbl_Via = New System.Windows.Forms.Label
        Me.lbl_Bottom = New System.Windows.Forms.Label
        Me.pnl_Immagine.SuspendLayout()
        CType(Me.pb_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Indirizzo.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdRingraziamenti
        '
        Me.cmdRingraziamenti.BackColor = System.Drawing.Color.Azure
        Me.cmdRingraziamenti.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdRingraziamenti.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg4, 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRingraziamenti.ForeColor = System.Drawing.Color.Navy
        Me.cmdRingraziamenti.Location = New System.Drawing.Point(222, 145)
        Me.cmdRingraziamenti.Name = "cmdRingraziamenti"
        Me.cmdRingraziamenti.Size = New System.Drawing.Size(177, 40)
        Me.cmdRingraziamenti.TabIndex = 1
        Me.cmdRingraziamenti.Text = "Informazioni varie"
        Me.cmdRingraziamenti.UseVisualStyleBackColor = False
        '
        'lbl_NumeroVersione
        '
        Me.lbl_NumeroVersione.BackColor = System.Drawing.Color.LightGray
        Me.lbl_NumeroVersione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_NumeroVersione.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg81, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_NumeroVersione.ForeColor = System.Drawing.Color.Navy
        Me.lbl_NumeroVersione.Location = New System.Drawing.Point(42, 160)
        Me.lbl_NumeroVersione.Name = "lbl_NumeroVersione"
        Me.lbl_NumeroVersione.Size = New System.Drawing.Size(110, 26)
        Me.lbl_NumeroVersione.TabIndex = 0
        Me.lbl_NumeroVersione.Text = "numero versione"
        Me.lbl_NumeroVersione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Versione
        '
        Me.lbl_Versione.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Versione.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg82, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Versione.ForeColor = System.Drawing.Color.Navy
        Me.lbl_Versione.Location = New System.Drawing.Point(42, 140)
        Me.lbl_Versione.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_Versione.Name = "lbl_Versione"
        Me.lbl_Versione.Size = New System.Drawing.Size(110, 14)
        Me.lbl_Versione.TabIndex = 16
        Me.lbl_Versione.Text = "Versione n°"
        Me.lbl_Versione.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnl_Immagine
        '
        Me.pnl_Immagine.BackColor = System.Drawing.Color.Gainsboro
        Me.pnl_Immagine.BackgroundImage = My.Resources.Resources.quadretti
        Me.pnl_Immagine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_Immagine.Controls.Add(Me.lbl_ruttali)
        Me.pnl_Immagine.Controls.Add(Me.lbl_ST)
        Me.pnl_Immagine.Controls.Add(Me.lbl_ementi)
        Me.pnl_Immagine.Controls.Add(Me.lbl_EL)
        Me.pnl_Immagine.Controls.Add(Me.pb_01)
        Me.pnl_Immagine.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnl_Immagine.ForeColor = System.Drawing.Color.Blue
        Me.pnl_Immagine.Location = New System.Drawing.Point(210, 5)
        Me.pnl_Immagine.Name = "pnl_Immagine"
        Me.pnl_Immagine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnl_Immagine.Size = New System.Drawing.Size(200, 130)
        Me.pnl_Immagine.TabIndex = 33
        '
        'lbl_ruttali
        '
        Me.lbl_ruttali.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ruttali.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg85, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ruttali.Location = New System.Drawing.Point(122, 15)
        Me.lbl_ruttali.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ruttali.Name = "lbl_ruttali"
        Me.lbl_ruttali.Size = New System.Drawing.Size(72, 18)
        Me.lbl_ruttali.TabIndex = 19
        Me.lbl_ruttali.Text = "truttali"
        Me.lbl_ruttali.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lbl_ST
        '
        Me.lbl_ST.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ST.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg86, 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ST.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_ST.Location = New System.Drawing.Point(90, 9)
        Me.lbl_ST.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ST.Name = "lbl_ST"
        Me.lbl_ST.Size = New System.Drawing.Size(40, 24)
        Me.lbl_ST.TabIndex = 18
        Me.lbl_ST.Text = "ST"
        Me.lbl_ST.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ementi
        '
        Me.lbl_ementi.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ementi.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg83, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ementi.Location = New System.Drawing.Point(32, 15)
        Me.lbl_ementi.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_ementi.Name = "lbl_ementi"
        Me.lbl_ementi.Size = New System.Drawing.Size(62, 18)
        Me.lbl_ementi.TabIndex = 17
        Me.lbl_ementi.Text = "ementi"
        Me.lbl_ementi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lbl_EL
        '
        Me.lbl_EL.BackColor = System.Drawing.Color.Transparent
        Me.lbl_EL.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg84, 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_EL.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_EL.Location = New System.Drawing.Point(2, 9)
        Me.lbl_EL.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_EL.Name = "lbl_EL"
        Me.lbl_EL.Size = New System.Drawing.Size(40, 24)
        Me.lbl_EL.TabIndex = 16
        Me.lbl_EL.Text = "EL"
        Me.lbl_EL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pb_01
        '
        Me.pb_01.BackColor = System.Drawing.Color.Transparent
        Me.pb_01.Image = My.Resources.Resources.Solaio_tralicciato
        Me.pb_01.Location = New System.Drawing.Point(18, 52)
        Me.pb_01.Name = "pb_01"
        Me.pb_01.Size = New System.Drawing.Size(160, 60)
        Me.pb_01.TabIndex = 15
        Me.pb_01.TabStop = False
        '
        'pnl_Indirizzo
        '
        Me.pnl_Indirizzo.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Indirizzo.Controls.Add(Me.lbl_Sito)
        Me.pnl_Indirizzo.Controls.Add(Me.Sito_Valvirex)
        Me.pnl_Indirizzo.Controls.Add(Me.lbl_Inf01)
        Me.pnl_Indirizzo.Controls.Add(Me.lbl_Nome)
        Me.pnl_Indirizzo.Controls.Add(Me.lbl_Email)
        Me.pnl_Indirizzo.Controls.Add(Me.lbl_telefono)
        Me.pnl_Indirizzo.Controls.Add(Me.lbl_Citta)
        Me.pnl_Indirizzo.Controls.Add(Me.lbl_Via)
        Me.pnl_Indirizzo.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnl_Indirizzo.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg87, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnl_Indirizzo.ForeColor = System.Drawing.Color.Maroon
        Me.pnl_Indirizzo.Location = New System.Drawing.Point(5, 5)
        Me.pnl_Indirizzo.Name = "pnl_Indirizzo"
        Me.pnl_Indirizzo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnl_Indirizzo.Size = New System.Drawing.Size(200, 130)
        Me.pnl_Indirizzo.TabIndex = 32
        '
        'lbl_Sito
        '
        Me.lbl_Sito.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Sito.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg82, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Sito.ForeColor = System.Drawing.Color.MediumBlue
        Me.lbl_Sito.Location = New System.Drawing.Point(11, 94)
        Me.lbl_Sito.Name = "lbl_Sito"
        Me.lbl_Sito.Size = New System.Drawing.Size(60, 16)
        Me.lbl_Sito.TabIndex = 16
        Me.lbl_Sito.Text = "Sito:"
        '
        'Sito_Valvirex
        '
        Me.Sito_Valvirex.BackColor = System.Drawing.Color.Transparent
        Me.Sito_Valvirex.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg88, 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sito_Valvirex.ForeColor = System.Drawing.Color.MediumBlue
        Me.Sito_Valvirex.LinkColor = System.Drawing.Color.MediumBlue
        Me.Sito_Valvirex.Location = New System.Drawing.Point(69, 94)
        Me.Sito_Valvirex.Name = "Sito_Valvirex"
        Me.Sito_Valvirex.Size = New System.Drawing.Size(112, 18)
        Me.Sito_Valvirex.TabIndex = 15
        Me.Sito_Valvirex.TabStop = True
        Me.Sito_Valvirex.Text = "WWW.software-esempio.example"
        Me.Sito_Valvirex.VisitedLinkColor = System.Drawing.Color.Fuchsia
        '
        'lbl_Inf01
        '
        Me.lbl_Inf01.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Inf01.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg87, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Inf01.ForeColor = System.Drawing.Color.Navy
        Me.lbl_Inf01.Location = New System.Drawing.Point(5, 5)
        Me.lbl_Inf01.Name = "lbl_Inf01"
        Me.lbl_Inf01.Size = New System.Drawing.Size(190, 16)
        Me.lbl_Inf01.TabIndex = 14
        Me.lbl_Inf01.Text = "Scopi di questo grandioso prodotto con:"
        Me.lbl_Inf01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Nome
        '
        Me.lbl_Nome.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Nome.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Nome.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg89, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Nome.ForeColor = System.Drawing.Color.Crimson
        Me.lbl_Nome.Location = New System.Drawing.Point(5, 21)
        Me.lbl_Nome.Name = "lbl_Nome"
        Me.lbl_Nome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Nome.Size = New System.Drawing.Size(190, 24)
        Me.lbl_Nome.TabIndex = 13
        Me.lbl_Nome.Text = "Copyright @ 1986 - 2015"
        Me.lbl_Nome.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Email
        '
        Me.lbl_Email.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Email.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Email.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg90, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Email.ForeColor = System.Drawing.Color.MediumBlue
        Me.lbl_Email.Location = New System.Drawing.Point(5, 110)
        Me.lbl_Email.Name = "lbl_Email"
        Me.lbl_Email.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Email.Size = New System.Drawing.Size(190, 18)
        Me.lbl_Email.TabIndex = 11
        Me.lbl_Email.Text = "e_mail:  autore@posta.example"
        '
        'lbl_telefono
        '
        Me.lbl_telefono.BackColor = System.Drawing.Color.Transparent
        Me.lbl_telefono.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_telefono.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg91, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_telefono.ForeColor = System.Drawing.Color.Navy
        Me.lbl_telefono.Location = New System.Drawing.Point(5, 77)
        Me.lbl_telefono.Name = "lbl_telefono"
        Me.lbl_telefono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_telefono.Size = New System.Drawing.Size(190, 14)
        Me.lbl_telefono.TabIndex = 10
        Me.lbl_telefono.Text = "Tel.  +39 000-0000000"
        Me.lbl_telefono.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Citta
        '
        Me.lbl_Citta.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Citta.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Citta.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg92, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Citta.ForeColor = System.Drawing.Color.Navy
        Me.lbl_Citta.Location = New System.Drawing.Point(5, 61)
        Me.lbl_Citta.Name = "lbl_Citta"
        Me.lbl_Citta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Citta.Size = New System.Drawing.Size(190, 14)
        Me.lbl_Citta.TabIndex = 9
        Me.lbl_Citta.Text = "00000 Cittadina (Provincia)"
        Me.lbl_Citta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Via
        '
        Me.lbl_Via.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Via.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Via.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg93, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Via.ForeColor = System.Drawing.Color.Navy
        Me.lbl_Via.Location = New System.Drawing.Point(5, 45)
        Me.lbl_Via.Name = "lbl_Via"
        Me.lbl_Via.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Via.Size = New System.Drawing.Size(190, 14)
        Me.lbl_Via.TabIndex = 8
        Me.lbl_Via.Text = "Via Esempio, 1"
        Me.lbl_Via.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Bottom
        '
        Me.lbl_Bottom.BackColor = System.Drawing.Color.SkyBlue
        Me.lbl_Bottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_Bottom.Font = New System.Drawing.Font(My.Resources.Messaggi_1.msg94, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Bottom.ForeColor = System.Drawing.Color.Black
        Me.lbl_Bottom.Location = New System.Drawing.Point(0, 199)
        Me.lbl_Bottom.Name = "lbl_Bottom"
        Me.lbl_Bottom.Size = New System.Drawing.Size(419, 34)
        Me.lbl_Bottom.TabIndex = 38
        Me.lbl_Bottom.Text = "Dati personali del licenziatario."
        Me.lbl_Bottom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ELST_6_Informazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Blocchi_cemento
        Me.ClientSize = New System.Drawing.Size(419, 233)
        Me.Controls.Add(Me.lbl_NumeroVersione)
        Me.Controls.Add(Me.lbl_Bottom)
        Me.Controls.Add(Me.lbl_Versione)
        Me.Controls.Add(Me.cmdRingraziamenti)
        Me.Controls.Add(Me.pnl_Immagine)
        Me.Controls.Add(Me.pnl_Indirizzo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ELST_6_Informazioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informazioni generali su questo software"
        Me.pnl_Immagine.ResumeLayout(False)
        CType(Me.pb_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Indirizzo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdRingraziamenti As System.Windows.Forms.Button
    Friend WithEvents lbl_NumeroVersione As System.Windows.Forms.Label
    Friend WithEvents lbl_Versione As System.Windows.Forms.Label
    Public WithEvents pnl_Immagine As System.Windows.Forms.Panel
    Public WithEvents pnl_Indirizzo As System.Windows.Forms.Panel
    Friend WithEvents lbl_Sito As System.Windows.Forms.Label
    Friend WithEvents Sito_Valvirex As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Inf01 As System.Windows.Forms.Label
    Public WithEvents lbl_Nome As System.Windows.Forms.Label
    Public WithEvents lbl_Email As System.Windows.Forms.Label
    Public WithEvents lbl_telefono As System.Windows.Forms.Label
    Public WithEvents lbl_Citta As System.Windows.Forms.Label
    Public WithEvents lbl_Via As System.Windows.Forms.Label
    Friend WithEvents pb_01 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_ementi As System.Windows.Forms.Label
    Friend WithEvents lbl_EL As System.Windows.Forms.Label
    Friend WithEvents lbl_ruttali As System.Windows.Forms.Label
    Friend WithEvents lbl_ST As System.Windows.Forms.Label
    Friend WithEvents lbl_Bottom As System.Windows.Forms.Label
End Class
