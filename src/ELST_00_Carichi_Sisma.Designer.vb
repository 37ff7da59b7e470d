<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_00_Carichi_Sisma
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
        Me.GroupSito = New System.Windows.Forms.GroupBox()
        Me.LabelAg = New System.Windows.Forms.Label()
        Me.AccelerazioneSuolo = New BoxN.BoxN()
        Me.LabelF0 = New System.Windows.Forms.Label()
        Me.FattoreF0 = New BoxN.BoxN()
        Me.LabelQ = New System.Windows.Forms.Label()
        Me.FattoreStruttura = New BoxN.BoxN()
        Me.GroupTopografia = New System.Windows.Forms.GroupBox()
        Me.Topografia1 = New Opzione.opzione()
        Me.Topografia2 = New Opzione.opzione()
        Me.Topografia3 = New Opzione.opzione()
        Me.Topografia4 = New Opzione.opzione()
        Me.GroupSpettro = New System.Windows.Forms.GroupBox()
        Me.LabelPeriodo = New System.Windows.Forms.Label()
        Me.Periodo = New BoxN.BoxN()
        Me.LabelFv = New System.Windows.Forms.Label()
        Me.FattoreFv = New BoxN.BoxN()
        Me.LabelSv = New System.Windows.Forms.Label()
        Me.AccelerazioneVerticale = New BoxN.BoxN()
        Me.ESCI = New System.Windows.Forms.Button()
        Me.GroupSito.SuspendLayout()
        Me.GroupTopografia.SuspendLayout()
        Me.GroupSpettro.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupSito
        '
        Me.GroupSito.Controls.Add(Me.LabelAg)
        Me.GroupSito.Controls.Add(Me.AccelerazioneSuolo)
        Me.GroupSito.Controls.Add(Me.LabelF0)
        Me.GroupSito.Controls.Add(Me.FattoreF0)
        Me.GroupSito.Controls.Add(Me.LabelQ)
        Me.GroupSito.Controls.Add(Me.FattoreStruttura)
        Me.GroupSito.Location = New System.Drawing.Point(12, 12)
        Me.GroupSito.Name = "GroupSito"
        Me.GroupSito.Size = New System.Drawing.Size(436, 104)
        Me.GroupSito.TabIndex = 0
        Me.GroupSito.TabStop = False
        Me.GroupSito.Text = "Parametri sismici del sito"
        '
        'FattoreStruttura
        '
        Me.FattoreStruttura.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FattoreStruttura.ColoreFocus = System.Drawing.Color.Ivory
        Me.FattoreStruttura.ConsentiZero = True
        Me.FattoreStruttura.Location = New System.Drawing.Point(346, 70)
        Me.FattoreStruttura.MantieniColore = False
        Me.FattoreStruttura.Name = "FattoreStruttura"
        Me.FattoreStruttura.NumeroCifreDecimali = 2
        Me.FattoreStruttura.SempreDecimali = True
        Me.FattoreStruttura.Size = New System.Drawing.Size(70, 20)
        Me.FattoreStruttura.TabIndex = 3
        Me.FattoreStruttura.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FattoreStruttura.ValoreMinimo = 1.0R
        Me.FattoreStruttura.ValoreMassimo = 5.0R
        Me.FattoreStruttura.Valore = 1.5R
        '
        'LabelAg
        '
        Me.LabelAg.Location = New System.Drawing.Point(12, 22)
        Me.LabelAg.Name = "LabelAg"
        Me.LabelAg.Size = New System.Drawing.Size(320, 20)
        Me.LabelAg.TabIndex = 10
        Me.LabelAg.Text = "Accelerazione orizzontale massima al sito  ag/g"
        Me.LabelAg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AccelerazioneSuolo
        '
        Me.AccelerazioneSuolo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AccelerazioneSuolo.ColoreFocus = System.Drawing.Color.Ivory
        Me.AccelerazioneSuolo.ConsentiZero = True
        Me.AccelerazioneSuolo.Location = New System.Drawing.Point(346, 22)
        Me.AccelerazioneSuolo.MantieniColore = False
        Me.AccelerazioneSuolo.Name = "AccelerazioneSuolo"
        Me.AccelerazioneSuolo.NumeroCifreDecimali = 3
        Me.AccelerazioneSuolo.SempreDecimali = True
        Me.AccelerazioneSuolo.Size = New System.Drawing.Size(70, 20)
        Me.AccelerazioneSuolo.TabIndex = 1
        Me.AccelerazioneSuolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AccelerazioneSuolo.ValoreMinimo = 0.0R
        Me.AccelerazioneSuolo.ValoreMassimo = 0.5R
        Me.AccelerazioneSuolo.Valore = 0.0R
        '
        'LabelF0
        '
        Me.LabelF0.Location = New System.Drawing.Point(12, 46)
        Me.LabelF0.Name = "LabelF0"
        Me.LabelF0.Size = New System.Drawing.Size(320, 20)
        Me.LabelF0.TabIndex = 11
        Me.LabelF0.Text = "Fattore di amplificazione spettrale  F0"
        Me.LabelF0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FattoreF0
        '
        Me.FattoreF0.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FattoreF0.ColoreFocus = System.Drawing.Color.Ivory
        Me.FattoreF0.ConsentiZero = True
        Me.FattoreF0.Location = New System.Drawing.Point(346, 46)
        Me.FattoreF0.MantieniColore = False
        Me.FattoreF0.Name = "FattoreF0"
        Me.FattoreF0.NumeroCifreDecimali = 2
        Me.FattoreF0.SempreDecimali = True
        Me.FattoreF0.Size = New System.Drawing.Size(70, 20)
        Me.FattoreF0.TabIndex = 2
        Me.FattoreF0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FattoreF0.ValoreMinimo = 0.0R
        Me.FattoreF0.ValoreMassimo = 5.0R
        Me.FattoreF0.Valore = 2.5R
        '
        'LabelQ
        '
        Me.LabelQ.Location = New System.Drawing.Point(12, 70)
        Me.LabelQ.Name = "LabelQ"
        Me.LabelQ.Size = New System.Drawing.Size(320, 20)
        Me.LabelQ.TabIndex = 12
        Me.LabelQ.Text = "Fattore di struttura per la componente verticale  q"
        Me.LabelQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupTopografia
        '
        Me.GroupTopografia.Controls.Add(Me.Topografia1)
        Me.GroupTopografia.Controls.Add(Me.Topografia2)
        Me.GroupTopografia.Controls.Add(Me.Topografia3)
        Me.GroupTopografia.Controls.Add(Me.Topografia4)
        Me.GroupTopografia.Location = New System.Drawing.Point(12, 122)
        Me.GroupTopografia.Name = "GroupTopografia"
        Me.GroupTopografia.Size = New System.Drawing.Size(436, 54)
        Me.GroupTopografia.TabIndex = 4
        Me.GroupTopografia.TabStop = False
        Me.GroupTopografia.Text = "Categoria topografica"
        '
        'Topografia1
        '
        Me.Topografia1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Topografia1.ForeColor = System.Drawing.Color.Blue
        Me.Topografia1.Location = New System.Drawing.Point(12, 22)
        Me.Topografia1.Name = "Topografia1"
        Me.Topografia1.Size = New System.Drawing.Size(100, 20)
        Me.Topografia1.TabIndex = 5
        Me.Topografia1.TabStop = True
        Me.Topografia1.Text = "T1  ST = 1,0"
        Me.Topografia1.Checked = True
        '
        'Topografia2
        '
        Me.Topografia2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Topografia2.ForeColor = System.Drawing.Color.Blue
        Me.Topografia2.Location = New System.Drawing.Point(118, 22)
        Me.Topografia2.Name = "Topografia2"
        Me.Topografia2.Size = New System.Drawing.Size(100, 20)
        Me.Topografia2.TabIndex = 6
        Me.Topografia2.TabStop = True
        Me.Topografia2.Text = "T2  ST = 1,2"
        '
        'Topografia3
        '
        Me.Topografia3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Topografia3.ForeColor = System.Drawing.Color.Blue
        Me.Topografia3.Location = New System.Drawing.Point(224, 22)
        Me.Topografia3.Name = "Topografia3"
        Me.Topografia3.Size = New System.Drawing.Size(100, 20)
        Me.Topografia3.TabIndex = 7
        Me.Topografia3.TabStop = True
        Me.Topografia3.Text = "T3  ST = 1,2"
        '
        'Topografia4
        '
        Me.Topografia4.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Topografia4.ForeColor = System.Drawing.Color.Blue
        Me.Topografia4.Location = New System.Drawing.Point(330, 22)
        Me.Topografia4.Name = "Topografia4"
        Me.Topografia4.Size = New System.Drawing.Size(100, 20)
        Me.Topografia4.TabIndex = 8
        Me.Topografia4.TabStop = True
        Me.Topografia4.Text = "T4  ST = 1,4"
        '
        'GroupSpettro
        '
        Me.GroupSpettro.Controls.Add(Me.LabelPeriodo)
        Me.GroupSpettro.Controls.Add(Me.Periodo)
        Me.GroupSpettro.Controls.Add(Me.LabelFv)
        Me.GroupSpettro.Controls.Add(Me.FattoreFv)
        Me.GroupSpettro.Controls.Add(Me.LabelSv)
        Me.GroupSpettro.Controls.Add(Me.AccelerazioneVerticale)
        Me.GroupSpettro.Location = New System.Drawing.Point(12, 182)
        Me.GroupSpettro.Name = "GroupSpettro"
        Me.GroupSpettro.Size = New System.Drawing.Size(436, 104)
        Me.GroupSpettro.TabIndex = 9
        Me.GroupSpettro.TabStop = False
        Me.GroupSpettro.Text = "Spettro di progetto verticale"
        '
        'LabelPeriodo
        '
        Me.LabelPeriodo.Location = New System.Drawing.Point(12, 22)
        Me.LabelPeriodo.Name = "LabelPeriodo"
        Me.LabelPeriodo.Size = New System.Drawing.Size(320, 20)
        Me.LabelPeriodo.TabIndex = 13
        Me.LabelPeriodo.Text = "Periodo proprio  T [s]"
        Me.LabelPeriodo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Periodo
        '
        Me.Periodo.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Periodo.ColoreFocus = System.Drawing.Color.Ivory
        Me.Periodo.ConsentiZero = True
        Me.Periodo.Location = New System.Drawing.Point(346, 22)
        Me.Periodo.MantieniColore = False
        Me.Periodo.Name = "Periodo"
        Me.Periodo.NumeroCifreDecimali = 3
        Me.Periodo.ReadOnly = True
        Me.Periodo.SempreDecimali = True
        Me.Periodo.Size = New System.Drawing.Size(70, 20)
        Me.Periodo.TabIndex = 14
        Me.Periodo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Periodo.ValoreMinimo = 0.0R
        Me.Periodo.ValoreMassimo = 100.0R
        Me.Periodo.Valore = 0.0R
        '
        'LabelFv
        '
        Me.LabelFv.Location = New System.Drawing.Point(12, 46)
        Me.LabelFv.Name = "LabelFv"
        Me.LabelFv.Size = New System.Drawing.Size(320, 20)
        Me.LabelFv.TabIndex = 15
        Me.LabelFv.Text = "Fattore di amplificazione verticale  Fv"
        Me.LabelFv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FattoreFv
        '
        Me.FattoreFv.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.FattoreFv.ColoreFocus = System.Drawing.Color.Ivory
        Me.FattoreFv.ConsentiZero = True
        Me.FattoreFv.Location = New System.Drawing.Point(346, 46)
        Me.FattoreFv.MantieniColore = False
        Me.FattoreFv.Name = "FattoreFv"
        Me.FattoreFv.NumeroCifreDecimali = 2
        Me.FattoreFv.ReadOnly = True
        Me.FattoreFv.SempreDecimali = True
        Me.FattoreFv.Size = New System.Drawing.Size(70, 20)
        Me.FattoreFv.TabIndex = 16
        Me.FattoreFv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FattoreFv.ValoreMinimo = 0.0R
        Me.FattoreFv.ValoreMassimo = 100.0R
        Me.FattoreFv.Valore = 0.0R
        '
        'LabelSv
        '
        Me.LabelSv.Location = New System.Drawing.Point(12, 70)
        Me.LabelSv.Name = "LabelSv"
        Me.LabelSv.Size = New System.Drawing.Size(320, 20)
        Me.LabelSv.TabIndex = 17
        Me.LabelSv.Text = "Accelerazione verticale  Sv [m/s2]"
        Me.LabelSv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AccelerazioneVerticale
        '
        Me.AccelerazioneVerticale.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.AccelerazioneVerticale.ColoreFocus = System.Drawing.Color.Ivory
        Me.AccelerazioneVerticale.ConsentiZero = True
        Me.AccelerazioneVerticale.Location = New System.Drawing.Point(346, 70)
        Me.AccelerazioneVerticale.MantieniColore = False
        Me.AccelerazioneVerticale.Name = "AccelerazioneVerticale"
        Me.AccelerazioneVerticale.NumeroCifreDecimali = 3
        Me.AccelerazioneVerticale.ReadOnly = True
        Me.AccelerazioneVerticale.SempreDecimali = True
        Me.AccelerazioneVerticale.Size = New System.Drawing.Size(70, 20)
        Me.AccelerazioneVerticale.TabIndex = 18
        Me.AccelerazioneVerticale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AccelerazioneVerticale.ValoreMinimo = 0.0R
        Me.AccelerazioneVerticale.ValoreMassimo = 100.0R
        Me.AccelerazioneVerticale.Valore = 0.0R
        '
        'ESCI
        '
        Me.ESCI.BackColor = System.Drawing.Color.LightGreen
        Me.ESCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESCI.Image = My.Resources.Resources.WAYOUT
        Me.ESCI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ESCI.Location = New System.Drawing.Point(170, 296)
        Me.ESCI.Name = "ESCI"
        Me.ESCI.Size = New System.Drawing.Size(120, 40)
        Me.ESCI.TabIndex = 19
        Me.ESCI.Text = "ESCI"
        Me.ESCI.UseVisualStyleBackColor = False
        '
        'ELST_00_Carichi_Sisma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(460, 346)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupSito)
        Me.Controls.Add(Me.GroupTopografia)
        Me.Controls.Add(Me.GroupSpettro)
        Me.Controls.Add(Me.ESCI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_00_Carichi_Sisma"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carichi sismici: componente verticale"
        Me.GroupSito.ResumeLayout(False)
        Me.GroupSito.PerformLayout()
        Me.GroupTopografia.ResumeLayout(False)
        Me.GroupSpettro.ResumeLayout(False)
        Me.GroupSpettro.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupSito As System.Windows.Forms.GroupBox
    Friend WithEvents LabelAg As System.Windows.Forms.Label
    Friend WithEvents AccelerazioneSuolo As BoxN.BoxN
    Friend WithEvents LabelF0 As System.Windows.Forms.Label
    Friend WithEvents FattoreF0 As BoxN.BoxN
    Friend WithEvents LabelQ As System.Windows.Forms.Label
    Friend WithEvents FattoreStruttura As BoxN.BoxN
    Friend WithEvents GroupTopografia As System.Windows.Forms.GroupBox
    Friend WithEvents Topografia1 As Opzione.opzione
    Friend WithEvents Topografia2 As Opzione.opzione
    Friend WithEvents Topografia3 As Opzione.opzione
    Friend WithEvents Topografia4 As Opzione.opzione
    Friend WithEvents GroupSpettro As System.Windows.Forms.GroupBox
    Friend WithEvents LabelPeriodo As System.Windows.Forms.Label
    Friend WithEvents Periodo As BoxN.BoxN
    Friend WithEvents LabelFv As System.Windows.Forms.Label
    Friend WithEvents FattoreFv As BoxN.BoxN
    Friend WithEvents LabelSv As System.Windows.Forms.Label
    Friend WithEvents AccelerazioneVerticale As BoxN.BoxN
    Friend WithEvents ESCI As System.Windows.Forms.Button
End Class
