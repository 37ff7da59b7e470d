Option Strict Off
Option Explicit On

Partial Public Class ELST_C
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Zona_Inferiore and Zona_Superiore are the only two controls inside fraZona.
    ''' </summary>
    Friend WithEvents Zona_Inferiore As Opzione.opzione
    ''' <summary>
    ''' Zona_Superiore sits left of Zona_Inferiore, with tab index 3 against 4, so it is reached
    ''' first.
    ''' </summary>
    Friend WithEvents Zona_Superiore As Opzione.opzione
    ''' <summary>
    ''' Both geometry boxes accept 0 to 1000 with one decimal, and zero is allowed, so a zero
    ''' dimension can reach the calculation.
    ''' </summary>
    Friend WithEvents GeometryBox2 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' GeometryBox1 sits above GeometryBox2 and comes first in tab order.
    ''' </summary>
    Friend WithEvents GeometryBox1 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' Option2 sits below [Option] in fraTipoDiSezione, yet its lower tab index (75 against 79)
    ''' gives it focus first.
    ''' </summary>
    Friend WithEvents Option2 As Opzione.opzione

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELST_C))
        Me.cmdEsci = New System.Windows.Forms.Button()
        Me.cmdCalcola = New System.Windows.Forms.Button()
        Me.fraZona = New System.Windows.Forms.GroupBox()
        Me.Zona_Inferiore = New Opzione.opzione()
        Me.Zona_Superiore = New Opzione.opzione()
        Me.fraRisultati = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericBoxTenth = New BoxNumerico.BoxNumerico()
        Me.NumericBoxNinth = New BoxNumerico.BoxNumerico()
        Me.NumericBoxEighth = New BoxNumerico.BoxNumerico()
        Me.NumericBoxSeventh = New BoxNumerico.BoxNumerico()
        Me.NumericBoxSixth = New BoxNumerico.BoxNumerico()
        Me.NumericBoxFifth = New BoxNumerico.BoxNumerico()
        Me.NumericBoxFourth = New BoxNumerico.BoxNumerico()
        Me.ScoreLabel7 = New System.Windows.Forms.Label()
        Me.ScoreLabel6 = New System.Windows.Forms.Label()
        Me.ScoreLabel3 = New System.Windows.Forms.Label()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.ScoreLabel2 = New System.Windows.Forms.Label()
        Me.ScoreLabel4 = New System.Windows.Forms.Label()
        Me.ScoreLabel5 = New System.Windows.Forms.Label()
        Me.fraGeometria = New System.Windows.Forms.GroupBox()
        Me.GeometryBox2 = New BoxNumerico.BoxNumerico()
        Me.GeometryBox1 = New BoxNumerico.BoxNumerico()
        Me.SecondaryLabel = New System.Windows.Forms.Label()
        Me.PrimaryLabel = New System.Windows.Forms.Label()
        Me.fraTipoDiSezione = New System.Windows.Forms.GroupBox()
        Me.[Option] = New Opzione.opzione()
        Me.Option2 = New Opzione.opzione()
        Me.NotaS = New System.Windows.Forms.Label()
        Me.fraArmature = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Ad8 = New BoxNumerico.BoxNumerico()
        Me.Ad4 = New BoxNumerico.BoxNumerico()
        Me.Ad3 = New BoxNumerico.BoxNumerico()
        Me.Ad7 = New BoxNumerico.BoxNumerico()
        Me.Ad2 = New BoxNumerico.BoxNumerico()
        Me.Ad1 = New BoxNumerico.BoxNumerico()
        Me.Ad6 = New BoxNumerico.BoxNumerico()
        Me.FerriBoxFourth = New FerriBox.ferribox()
        Me.FerriBoxEighth = New FerriBox.ferribox()
        Me.FerriBoxThird = New FerriBox.ferribox()
        Me.Ad5 = New BoxNumerico.BoxNumerico()
        Me.FerriBoxSeventh = New FerriBox.ferribox()
        Me.FerriBoxSecond = New FerriBox.ferribox()
        Me.FerriBoxFirst = New FerriBox.ferribox()
        Me.lblArmature4 = New System.Windows.Forms.Label()
        Me.lblArmature07 = New System.Windows.Forms.Label()
        Me.lblArmature04 = New System.Windows.Forms.Label()
        Me.lblArmature08 = New System.Windows.Forms.Label()
        Me.lblArmature03 = New System.Windows.Forms.Label()
        Me.lblArmature02 = New System.Windows.Forms.Label()
        Me.lblArmature2 = New System.Windows.Forms.Label()
        Me.lblArmature01 = New System.Windows.Forms.Label()
        Me.FerriBoxFifth = New FerriBox.ferribox()
        Me.lblArmature05 = New System.Windows.Forms.Label()
        Me.lblArmature06 = New System.Windows.Forms.Label()
        Me.FerriBoxSixth = New FerriBox.ferribox()
        Me.fraSollecitazioni = New System.Windows.Forms.GroupBox()
        Me.NumericBoxThird = New BoxNumerico.BoxNumerico()
        Me.NumericBoxSecond = New BoxNumerico.BoxNumerico()
        Me.NumericBoxFirst = New BoxNumerico.BoxNumerico()
        Me.StatusLabel3 = New System.Windows.Forms.Label()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.StatusLabel1 = New System.Windows.Forms.Label()
        Me.fraMateriali = New System.Windows.Forms.GroupBox()
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox()
        Me.cboTipoDiCls = New System.Windows.Forms.ComboBox()
        Me.lblMateriali2_2 = New System.Windows.Forms.Label()
        Me.lblMateriali1 = New System.Windows.Forms.Label()
        Me.Lavagna = New System.Windows.Forms.PictureBox()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumericBoxThirteenth = New BoxNumerico.BoxNumerico()
        Me.NumericBoxTwelfth = New BoxNumerico.BoxNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.NumericBoxEleventh = New BoxNumerico.BoxNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Ad10 = New BoxNumerico.BoxNumerico()
        Me.Ad9 = New BoxNumerico.BoxNumerico()
        Me.Ferribox10 = New FerriBox.ferribox()
        Me.Ferribox9 = New FerriBox.ferribox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.fraZona.SuspendLayout()
        Me.fraRisultati.SuspendLayout()
        Me.fraGeometria.SuspendLayout()
        Me.fraTipoDiSezione.SuspendLayout()
        Me.fraArmature.SuspendLayout()
        Me.fraSollecitazioni.SuspendLayout()
        Me.fraMateriali.SuspendLayout()
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        Me.cmdEsci.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.cmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEsci.Image = CType(resources.GetObject(""), System.Drawing.Image)
        Me.cmdEsci.Location = New System.Drawing.Point(784, 422)
        Me.cmdEsci.Name = ""
        Me.cmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEsci.Size = New System.Drawing.Size(64, 48)
        Me.cmdEsci.TabIndex = 77
        Me.cmdEsci.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdEsci.UseVisualStyleBackColor = False
        Me.cmdCalcola.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.cmdCalcola.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcola.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcola.Image = CType(resources.GetObject(""), System.Drawing.Image)
        Me.cmdCalcola.Location = New System.Drawing.Point(784, 335)
        Me.cmdCalcola.Name = ""
        Me.cmdCalcola.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcola.Size = New System.Drawing.Size(64, 48)
        Me.cmdCalcola.TabIndex = 76
        Me.cmdCalcola.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCalcola.UseVisualStyleBackColor = False
        Me.fraZona.BackColor = System.Drawing.Color.Transparent
        Me.fraZona.Controls.Add(Me.Zona_Inferiore)
        Me.fraZona.Controls.Add(Me.Zona_Superiore)
        Me.fraZona.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraZona.ForeColor = System.Drawing.Color.Blue
        Me.fraZona.Location = New System.Drawing.Point(718, 4)
        Me.fraZona.Name = ""
        Me.fraZona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraZona.Size = New System.Drawing.Size(170, 40)
        Me.fraZona.TabIndex = 83
        Me.fraZona.TabStop = False
        Me.fraZona.Text = ""
        Me.Zona_Inferiore.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona_Inferiore.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona_Inferiore.ForeColor = System.Drawing.Color.Blue
        Me.Zona_Inferiore.Location = New System.Drawing.Point(84, 12)
        Me.Zona_Inferiore.Name = ""
        Me.Zona_Inferiore.Size = New System.Drawing.Size(46, 24)
        Me.Zona_Inferiore.TabIndex = 4
        Me.Zona_Inferiore.Text = ""
        Me.Zona_Superiore.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Zona_Superiore.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zona_Superiore.ForeColor = System.Drawing.Color.Blue
        Me.Zona_Superiore.Location = New System.Drawing.Point(8, 12)
        Me.Zona_Superiore.Name = ""
        Me.Zona_Superiore.Size = New System.Drawing.Size(40, 24)
        Me.Zona_Superiore.TabIndex = 3
        Me.Zona_Superiore.Text = ""
        Me.fraRisultati.BackColor = System.Drawing.Color.Transparent
        Me.fraRisultati.Controls.Add(Me.Label2)
        Me.fraRisultati.Controls.Add(Me.NumericBoxTenth)
        Me.fraRisultati.Controls.Add(Me.NumericBoxNinth)
        Me.fraRisultati.Controls.Add(Me.NumericBoxEighth)
        Me.fraRisultati.Controls.Add(Me.NumericBoxSeventh)
        Me.fraRisultati.Controls.Add(Me.NumericBoxSixth)
        Me.fraRisultati.Controls.Add(Me.NumericBoxFifth)
        Me.fraRisultati.Controls.Add(Me.NumericBoxFourth)
        Me.fraRisultati.Controls.Add(Me.ScoreLabel7)
        Me.fraRisultati.Controls.Add(Me.ScoreLabel6)
        Me.fraRisultati.Controls.Add(Me.ScoreLabel3)
        Me.fraRisultati.Controls.Add(Me.ResultLabel)
        Me.fraRisultati.Controls.Add(Me.ScoreLabel2)
        Me.fraRisultati.Controls.Add(Me.ScoreLabel4)
        Me.fraRisultati.Controls.Add(Me.ScoreLabel5)
        Me.fraRisultati.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRisultati.ForeColor = System.Drawing.Color.Crimson
        Me.fraRisultati.Location = New System.Drawing.Point(5, 205)
        Me.fraRisultati.Name = ""
        Me.fraRisultati.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRisultati.Size = New System.Drawing.Size(880, 90)
        Me.fraRisultati.TabIndex = 84
        Me.fraRisultati.TabStop = False
        Me.fraRisultati.Text = ""
        Me.Label2.BackColor = System.Drawing.Color.PaleGreen
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(707, 17)
        Me.Label2.Name = ""
        Me.Label2.Size = New System.Drawing.Size(170, 70)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericBoxTenth.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxTenth.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxTenth.ConsentiZero = True
        Me.NumericBoxTenth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxTenth.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxTenth.Location = New System.Drawing.Point(608, 66)
        Me.NumericBoxTenth.MantieniColore = False
        Me.NumericBoxTenth.Multiline = True
        Me.NumericBoxTenth.Name = ""
        Me.NumericBoxTenth.NumeroCifreDecimali = 2
        Me.NumericBoxTenth.ReadOnly = True
        Me.NumericBoxTenth.SempreDecimali = False
        Me.NumericBoxTenth.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxTenth.TabIndex = 98
        Me.NumericBoxTenth.Text = ""
        Me.NumericBoxTenth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxTenth.Valore = 0.0R
        Me.NumericBoxTenth.ValoreMassimo = 10000000.0R
        Me.NumericBoxTenth.ValoreMinimo = 0.0R
        Me.NumericBoxNinth.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxNinth.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxNinth.ConsentiZero = True
        Me.NumericBoxNinth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxNinth.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxNinth.Location = New System.Drawing.Point(608, 48)
        Me.NumericBoxNinth.MantieniColore = False
        Me.NumericBoxNinth.Multiline = True
        Me.NumericBoxNinth.Name = ""
        Me.NumericBoxNinth.NumeroCifreDecimali = 2
        Me.NumericBoxNinth.ReadOnly = True
        Me.NumericBoxNinth.SempreDecimali = False
        Me.NumericBoxNinth.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxNinth.TabIndex = 97
        Me.NumericBoxNinth.Text = ""
        Me.NumericBoxNinth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxNinth.Valore = 0.0R
        Me.NumericBoxNinth.ValoreMassimo = 10000000.0R
        Me.NumericBoxNinth.ValoreMinimo = 0.0R
        Me.NumericBoxEighth.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxEighth.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxEighth.ConsentiZero = True
        Me.NumericBoxEighth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxEighth.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxEighth.Location = New System.Drawing.Point(608, 30)
        Me.NumericBoxEighth.MantieniColore = False
        Me.NumericBoxEighth.Multiline = True
        Me.NumericBoxEighth.Name = ""
        Me.NumericBoxEighth.NumeroCifreDecimali = 2
        Me.NumericBoxEighth.ReadOnly = True
        Me.NumericBoxEighth.SempreDecimali = False
        Me.NumericBoxEighth.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxEighth.TabIndex = 96
        Me.NumericBoxEighth.Text = ""
        Me.NumericBoxEighth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxEighth.Valore = 0.0R
        Me.NumericBoxEighth.ValoreMassimo = 10000000.0R
        Me.NumericBoxEighth.ValoreMinimo = 0.0R
        Me.NumericBoxSeventh.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxSeventh.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxSeventh.ConsentiZero = True
        Me.NumericBoxSeventh.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxSeventh.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxSeventh.Location = New System.Drawing.Point(608, 12)
        Me.NumericBoxSeventh.MantieniColore = False
        Me.NumericBoxSeventh.Multiline = True
        Me.NumericBoxSeventh.Name = ""
        Me.NumericBoxSeventh.NumeroCifreDecimali = 2
        Me.NumericBoxSeventh.ReadOnly = True
        Me.NumericBoxSeventh.SempreDecimali = False
        Me.NumericBoxSeventh.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxSeventh.TabIndex = 95
        Me.NumericBoxSeventh.Text = ""
        Me.NumericBoxSeventh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxSeventh.Valore = 0.0R
        Me.NumericBoxSeventh.ValoreMassimo = 10000000.0R
        Me.NumericBoxSeventh.ValoreMinimo = 0.0R
        Me.NumericBoxSixth.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxSixth.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxSixth.ConsentiZero = True
        Me.NumericBoxSixth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxSixth.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxSixth.Location = New System.Drawing.Point(256, 66)
        Me.NumericBoxSixth.MantieniColore = False
        Me.NumericBoxSixth.Multiline = True
        Me.NumericBoxSixth.Name = ""
        Me.NumericBoxSixth.NumeroCifreDecimali = 2
        Me.NumericBoxSixth.ReadOnly = True
        Me.NumericBoxSixth.SempreDecimali = False
        Me.NumericBoxSixth.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxSixth.TabIndex = 94
        Me.NumericBoxSixth.Text = ""
        Me.NumericBoxSixth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxSixth.Valore = 0.0R
        Me.NumericBoxSixth.ValoreMassimo = 10000000.0R
        Me.NumericBoxSixth.ValoreMinimo = 0.0R
        Me.NumericBoxFifth.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxFifth.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxFifth.ConsentiZero = True
        Me.NumericBoxFifth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxFifth.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxFifth.Location = New System.Drawing.Point(256, 48)
        Me.NumericBoxFifth.MantieniColore = False
        Me.NumericBoxFifth.Multiline = True
        Me.NumericBoxFifth.Name = ""
        Me.NumericBoxFifth.NumeroCifreDecimali = 2
        Me.NumericBoxFifth.ReadOnly = True
        Me.NumericBoxFifth.SempreDecimali = False
        Me.NumericBoxFifth.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxFifth.TabIndex = 93
        Me.NumericBoxFifth.Text = ""
        Me.NumericBoxFifth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxFifth.Valore = 0.0R
        Me.NumericBoxFifth.ValoreMassimo = 10000000.0R
        Me.NumericBoxFifth.ValoreMinimo = 0.0R
        Me.NumericBoxFourth.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxFourth.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxFourth.ConsentiZero = True
        Me.NumericBoxFourth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxFourth.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxFourth.Location = New System.Drawing.Point(256, 12)
        Me.NumericBoxFourth.MantieniColore = False
        Me.NumericBoxFourth.Multiline = True
        Me.NumericBoxFourth.Name = ""
        Me.NumericBoxFourth.NumeroCifreDecimali = 2
        Me.NumericBoxFourth.ReadOnly = True
        Me.NumericBoxFourth.SempreDecimali = False
        Me.NumericBoxFourth.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxFourth.TabIndex = 92
        Me.NumericBoxFourth.Text = ""
        Me.NumericBoxFourth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxFourth.Valore = 0.0R
        Me.NumericBoxFourth.ValoreMassimo = 10000000.0R
        Me.NumericBoxFourth.ValoreMinimo = 0.0R
        Me.ScoreLabel7.BackColor = System.Drawing.Color.Transparent
        Me.ScoreLabel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScoreLabel7.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScoreLabel7.Location = New System.Drawing.Point(8, 66)
        Me.ScoreLabel7.Name = ""
        Me.ScoreLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScoreLabel7.Size = New System.Drawing.Size(240, 18)
        Me.ScoreLabel7.TabIndex = 76
        Me.ScoreLabel7.Text = ""
        Me.ScoreLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ScoreLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ScoreLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScoreLabel6.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScoreLabel6.Location = New System.Drawing.Point(8, 48)
        Me.ScoreLabel6.Name = ""
        Me.ScoreLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScoreLabel6.Size = New System.Drawing.Size(240, 18)
        Me.ScoreLabel6.TabIndex = 65
        Me.ScoreLabel6.Text = ""
        Me.ScoreLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ScoreLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ScoreLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScoreLabel3.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScoreLabel3.Location = New System.Drawing.Point(352, 30)
        Me.ScoreLabel3.Name = ""
        Me.ScoreLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScoreLabel3.Size = New System.Drawing.Size(234, 18)
        Me.ScoreLabel3.TabIndex = 58
        Me.ScoreLabel3.Text = ""
        Me.ScoreLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel.Location = New System.Drawing.Point(8, 12)
        Me.ResultLabel.Name = ""
        Me.ResultLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel.Size = New System.Drawing.Size(240, 18)
        Me.ResultLabel.TabIndex = 54
        Me.ResultLabel.Text = ""
        Me.ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ScoreLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ScoreLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScoreLabel2.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScoreLabel2.Location = New System.Drawing.Point(352, 12)
        Me.ScoreLabel2.Name = ""
        Me.ScoreLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScoreLabel2.Size = New System.Drawing.Size(234, 18)
        Me.ScoreLabel2.TabIndex = 56
        Me.ScoreLabel2.Text = ""
        Me.ScoreLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ScoreLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ScoreLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScoreLabel4.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScoreLabel4.Location = New System.Drawing.Point(352, 48)
        Me.ScoreLabel4.Name = ""
        Me.ScoreLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScoreLabel4.Size = New System.Drawing.Size(234, 18)
        Me.ScoreLabel4.TabIndex = 60
        Me.ScoreLabel4.Text = ""
        Me.ScoreLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ScoreLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ScoreLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScoreLabel5.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScoreLabel5.Location = New System.Drawing.Point(352, 66)
        Me.ScoreLabel5.Name = ""
        Me.ScoreLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScoreLabel5.Size = New System.Drawing.Size(234, 18)
        Me.ScoreLabel5.TabIndex = 62
        Me.ScoreLabel5.Text = ""
        Me.ScoreLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fraGeometria.BackColor = System.Drawing.Color.Transparent
        Me.fraGeometria.Controls.Add(Me.GeometryBox2)
        Me.fraGeometria.Controls.Add(Me.GeometryBox1)
        Me.fraGeometria.Controls.Add(Me.SecondaryLabel)
        Me.fraGeometria.Controls.Add(Me.PrimaryLabel)
        Me.fraGeometria.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGeometria.ForeColor = System.Drawing.Color.Blue
        Me.fraGeometria.Location = New System.Drawing.Point(8, 4)
        Me.fraGeometria.Name = ""
        Me.fraGeometria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGeometria.Size = New System.Drawing.Size(264, 50)
        Me.fraGeometria.TabIndex = 77
        Me.fraGeometria.TabStop = False
        Me.fraGeometria.Text = ""
        Me.GeometryBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GeometryBox2.ColoreFocus = System.Drawing.Color.Ivory
        Me.GeometryBox2.ConsentiZero = True
        Me.GeometryBox2.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeometryBox2.ForeColor = System.Drawing.Color.Black
        Me.GeometryBox2.Location = New System.Drawing.Point(168, 30)
        Me.GeometryBox2.MantieniColore = False
        Me.GeometryBox2.Multiline = True
        Me.GeometryBox2.Name = ""
        Me.GeometryBox2.NumeroCifreDecimali = 1
        Me.GeometryBox2.SempreDecimali = False
        Me.GeometryBox2.Size = New System.Drawing.Size(72, 18)
        Me.GeometryBox2.TabIndex = 14
        Me.GeometryBox2.Text = ""
        Me.GeometryBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GeometryBox2.Valore = 0.0R
        Me.GeometryBox2.ValoreMassimo = 1000.0R
        Me.GeometryBox2.ValoreMinimo = 0.0R
        Me.GeometryBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GeometryBox1.ColoreFocus = System.Drawing.Color.Ivory
        Me.GeometryBox1.ConsentiZero = True
        Me.GeometryBox1.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeometryBox1.ForeColor = System.Drawing.Color.Black
        Me.GeometryBox1.Location = New System.Drawing.Point(168, 12)
        Me.GeometryBox1.MantieniColore = False
        Me.GeometryBox1.Multiline = True
        Me.GeometryBox1.Name = ""
        Me.GeometryBox1.NumeroCifreDecimali = 1
        Me.GeometryBox1.SempreDecimali = False
        Me.GeometryBox1.Size = New System.Drawing.Size(72, 18)
        Me.GeometryBox1.TabIndex = 13
        Me.GeometryBox1.Text = ""
        Me.GeometryBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GeometryBox1.Valore = 0.0R
        Me.GeometryBox1.ValoreMassimo = 1000.0R
        Me.GeometryBox1.ValoreMinimo = 0.0R
        Me.SecondaryLabel.BackColor = System.Drawing.Color.Transparent
        Me.SecondaryLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SecondaryLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondaryLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondaryLabel.Location = New System.Drawing.Point(4, 30)
        Me.SecondaryLabel.Name = ""
        Me.SecondaryLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondaryLabel.Size = New System.Drawing.Size(156, 18)
        Me.SecondaryLabel.TabIndex = 4
        Me.SecondaryLabel.Text = ""
        Me.SecondaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrimaryLabel.BackColor = System.Drawing.Color.Transparent
        Me.PrimaryLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrimaryLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrimaryLabel.Location = New System.Drawing.Point(4, 12)
        Me.PrimaryLabel.Name = ""
        Me.PrimaryLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrimaryLabel.Size = New System.Drawing.Size(156, 18)
        Me.PrimaryLabel.TabIndex = 2
        Me.PrimaryLabel.Text = ""
        Me.PrimaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fraTipoDiSezione.BackColor = System.Drawing.Color.Transparent
        Me.fraTipoDiSezione.Controls.Add(Me.[Option])
        Me.fraTipoDiSezione.Controls.Add(Me.Option2)
        Me.fraTipoDiSezione.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTipoDiSezione.ForeColor = System.Drawing.Color.Blue
        Me.fraTipoDiSezione.Location = New System.Drawing.Point(536, 4)
        Me.fraTipoDiSezione.Name = ""
        Me.fraTipoDiSezione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTipoDiSezione.Size = New System.Drawing.Size(176, 86)
        Me.fraTipoDiSezione.TabIndex = 89
        Me.fraTipoDiSezione.TabStop = False
        Me.fraTipoDiSezione.Text = ""
        Me.[Option].ColoreEvidenza = System.Drawing.Color.Maroon
        Me.[Option].Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.[Option].ForeColor = System.Drawing.Color.Blue
        Me.[Option].Location = New System.Drawing.Point(8, 22)
        Me.[Option].Name = "Option"
        Me.[Option].Size = New System.Drawing.Size(110, 20)
        Me.[Option].TabIndex = 79
        Me.[Option].Text = ""
        Me.Option2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Option2.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.ForeColor = System.Drawing.Color.Blue
        Me.Option2.Location = New System.Drawing.Point(8, 42)
        Me.Option2.Name = "Option2"
        Me.Option2.Size = New System.Drawing.Size(110, 20)
        Me.Option2.TabIndex = 75
        Me.Option2.Text = ""
        Me.NotaS.BackColor = System.Drawing.Color.PaleGreen
        Me.NotaS.Cursor = System.Windows.Forms.Cursors.Default
        Me.NotaS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NotaS.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotaS.ForeColor = System.Drawing.Color.Crimson
        Me.NotaS.Location = New System.Drawing.Point(3, 69)
        Me.NotaS.Name = ""
        Me.NotaS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NotaS.Size = New System.Drawing.Size(241, 14)
        Me.NotaS.TabIndex = 90
        Me.NotaS.Text = ""
        Me.NotaS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.fraArmature.BackColor = System.Drawing.Color.Transparent
        Me.fraArmature.Controls.Add(Me.Label11)
        Me.fraArmature.Controls.Add(Me.Label12)
        Me.fraArmature.Controls.Add(Me.Label10)
        Me.fraArmature.Controls.Add(Me.Label8)
        Me.fraArmature.Controls.Add(Me.Label9)
        Me.fraArmature.Controls.Add(Me.Label7)
        Me.fraArmature.Controls.Add(Me.Label6)
        Me.fraArmature.Controls.Add(Me.Ad8)
        Me.fraArmature.Controls.Add(Me.Ad4)
        Me.fraArmature.Controls.Add(Me.Ad3)
        Me.fraArmature.Controls.Add(Me.Ad7)
        Me.fraArmature.Controls.Add(Me.Ad2)
        Me.fraArmature.Controls.Add(Me.Ad1)
        Me.fraArmature.Controls.Add(Me.Ad6)
        Me.fraArmature.Controls.Add(Me.FerriBoxFourth)
        Me.fraArmature.Controls.Add(Me.FerriBoxEighth)
        Me.fraArmature.Controls.Add(Me.FerriBoxThird)
        Me.fraArmature.Controls.Add(Me.Ad5)
        Me.fraArmature.Controls.Add(Me.FerriBoxSeventh)
        Me.fraArmature.Controls.Add(Me.FerriBoxSecond)
        Me.fraArmature.Controls.Add(Me.FerriBoxFirst)
        Me.fraArmature.Controls.Add(Me.lblArmature4)
        Me.fraArmature.Controls.Add(Me.lblArmature07)
        Me.fraArmature.Controls.Add(Me.lblArmature04)
        Me.fraArmature.Controls.Add(Me.lblArmature08)
        Me.fraArmature.Controls.Add(Me.lblArmature03)
        Me.fraArmature.Controls.Add(Me.lblArmature02)
        Me.fraArmature.Controls.Add(Me.lblArmature2)
        Me.fraArmature.Controls.Add(Me.lblArmature01)
        Me.fraArmature.Controls.Add(Me.FerriBoxFifth)
        Me.fraArmature.Controls.Add(Me.lblArmature05)
        Me.fraArmature.Controls.Add(Me.lblArmature06)
        Me.fraArmature.Controls.Add(Me.FerriBoxSixth)
        Me.fraArmature.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArmature.ForeColor = System.Drawing.Color.Blue
        Me.fraArmature.Location = New System.Drawing.Point(8, 130)
        Me.fraArmature.Name = ""
        Me.fraArmature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArmature.Size = New System.Drawing.Size(880, 75)
        Me.fraArmature.TabIndex = 87
        Me.fraArmature.TabStop = False
        Me.fraArmature.Text = ""
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(540, 11)
        Me.Label11.Name = ""
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(108, 16)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = ""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(650, 11)
        Me.Label12.Name = ""
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(50, 16)
        Me.Label12.TabIndex = 92
        Me.Label12.Text = ""
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.BackColor = System.Drawing.Color.PaleGreen
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label10.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Crimson
        Me.Label10.Location = New System.Drawing.Point(707, 17)
        Me.Label10.Name = ""
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(170, 55)
        Me.Label10.TabIndex = 91
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(364, 12)
        Me.Label8.Name = ""
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(108, 16)
        Me.Label8.TabIndex = 66
        Me.Label8.Text = ""
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(474, 12)
        Me.Label9.Name = ""
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(50, 16)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(192, 12)
        Me.Label7.Name = ""
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(108, 16)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = ""
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(20, 12)
        Me.Label6.Name = ""
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(108, 16)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ad8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad8.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad8.ConsentiZero = True
        Me.Ad8.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad8.ForeColor = System.Drawing.Color.Black
        Me.Ad8.Location = New System.Drawing.Point(648, 48)
        Me.Ad8.MantieniColore = False
        Me.Ad8.Multiline = True
        Me.Ad8.Name = ""
        Me.Ad8.NumeroCifreDecimali = 1
        Me.Ad8.SempreDecimali = False
        Me.Ad8.Size = New System.Drawing.Size(50, 18)
        Me.Ad8.TabIndex = 62
        Me.Ad8.Text = ""
        Me.Ad8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad8.Valore = 0.0R
        Me.Ad8.ValoreMassimo = 1000.0R
        Me.Ad8.ValoreMinimo = 0.0R
        Me.Ad4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad4.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad4.ConsentiZero = True
        Me.Ad4.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad4.ForeColor = System.Drawing.Color.Black
        Me.Ad4.Location = New System.Drawing.Point(300, 48)
        Me.Ad4.MantieniColore = False
        Me.Ad4.Multiline = True
        Me.Ad4.Name = ""
        Me.Ad4.NumeroCifreDecimali = 1
        Me.Ad4.SempreDecimali = False
        Me.Ad4.Size = New System.Drawing.Size(50, 18)
        Me.Ad4.TabIndex = 58
        Me.Ad4.Text = ""
        Me.Ad4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad4.Valore = 0.0R
        Me.Ad4.ValoreMassimo = 1000.0R
        Me.Ad4.ValoreMinimo = 0.0R
        Me.Ad3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad3.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad3.ConsentiZero = True
        Me.Ad3.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad3.ForeColor = System.Drawing.Color.Black
        Me.Ad3.Location = New System.Drawing.Point(300, 30)
        Me.Ad3.MantieniColore = False
        Me.Ad3.Multiline = True
        Me.Ad3.Name = ""
        Me.Ad3.NumeroCifreDecimali = 1
        Me.Ad3.SempreDecimali = False
        Me.Ad3.Size = New System.Drawing.Size(50, 18)
        Me.Ad3.TabIndex = 57
        Me.Ad3.Text = ""
        Me.Ad3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad3.Valore = 0.0R
        Me.Ad3.ValoreMassimo = 1000.0R
        Me.Ad3.ValoreMinimo = 0.0R
        Me.Ad7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad7.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad7.ConsentiZero = True
        Me.Ad7.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad7.ForeColor = System.Drawing.Color.Black
        Me.Ad7.Location = New System.Drawing.Point(648, 30)
        Me.Ad7.MantieniColore = False
        Me.Ad7.Multiline = True
        Me.Ad7.Name = ""
        Me.Ad7.NumeroCifreDecimali = 1
        Me.Ad7.SempreDecimali = False
        Me.Ad7.Size = New System.Drawing.Size(50, 18)
        Me.Ad7.TabIndex = 61
        Me.Ad7.Text = ""
        Me.Ad7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad7.Valore = 0.0R
        Me.Ad7.ValoreMassimo = 1000.0R
        Me.Ad7.ValoreMinimo = 0.0R
        Me.Ad2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad2.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad2.ConsentiZero = True
        Me.Ad2.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad2.ForeColor = System.Drawing.Color.Black
        Me.Ad2.Location = New System.Drawing.Point(128, 48)
        Me.Ad2.MantieniColore = False
        Me.Ad2.Multiline = True
        Me.Ad2.Name = ""
        Me.Ad2.NumeroCifreDecimali = 1
        Me.Ad2.SempreDecimali = False
        Me.Ad2.Size = New System.Drawing.Size(50, 18)
        Me.Ad2.TabIndex = 56
        Me.Ad2.Text = ""
        Me.Ad2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad2.Valore = 0.0R
        Me.Ad2.ValoreMassimo = 1000.0R
        Me.Ad2.ValoreMinimo = 0.0R
        Me.Ad1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad1.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad1.ConsentiZero = True
        Me.Ad1.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad1.ForeColor = System.Drawing.Color.Black
        Me.Ad1.Location = New System.Drawing.Point(128, 30)
        Me.Ad1.MantieniColore = False
        Me.Ad1.Multiline = True
        Me.Ad1.Name = ""
        Me.Ad1.NumeroCifreDecimali = 1
        Me.Ad1.SempreDecimali = False
        Me.Ad1.Size = New System.Drawing.Size(50, 18)
        Me.Ad1.TabIndex = 55
        Me.Ad1.Text = ""
        Me.Ad1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad1.Valore = 0.0R
        Me.Ad1.ValoreMassimo = 1000.0R
        Me.Ad1.ValoreMinimo = 0.0R
        Me.Ad6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad6.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad6.ConsentiZero = True
        Me.Ad6.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad6.ForeColor = System.Drawing.Color.Black
        Me.Ad6.Location = New System.Drawing.Point(474, 48)
        Me.Ad6.MantieniColore = False
        Me.Ad6.Multiline = True
        Me.Ad6.Name = ""
        Me.Ad6.NumeroCifreDecimali = 1
        Me.Ad6.SempreDecimali = False
        Me.Ad6.Size = New System.Drawing.Size(50, 18)
        Me.Ad6.TabIndex = 60
        Me.Ad6.Text = ""
        Me.Ad6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad6.Valore = 0.0R
        Me.Ad6.ValoreMassimo = 1000.0R
        Me.Ad6.ValoreMinimo = 0.0R
        Me.FerriBoxFourth.BackColor = System.Drawing.Color.PaleTurquoise
        Me.FerriBoxFourth.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.FerriBoxFourth.Diametri = ""
        Me.FerriBoxFourth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FerriBoxFourth.Location = New System.Drawing.Point(192, 48)
        Me.FerriBoxFourth.MantieniColore = False
        Me.FerriBoxFourth.Multiline = True
        Me.FerriBoxFourth.Name = ""
        Me.FerriBoxFourth.Size = New System.Drawing.Size(108, 18)
        Me.FerriBoxFourth.TabIndex = 50
        Me.FerriBoxFourth.Testo = ""
        Me.FerriBoxFourth.Text = ""
        Me.FerriBoxFourth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FerriBoxEighth.BackColor = System.Drawing.Color.PaleTurquoise
        Me.FerriBoxEighth.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.FerriBoxEighth.Diametri = ""
        Me.FerriBoxEighth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FerriBoxEighth.Location = New System.Drawing.Point(540, 48)
        Me.FerriBoxEighth.MantieniColore = False
        Me.FerriBoxEighth.Multiline = True
        Me.FerriBoxEighth.Name = ""
        Me.FerriBoxEighth.Size = New System.Drawing.Size(108, 18)
        Me.FerriBoxEighth.TabIndex = 54
        Me.FerriBoxEighth.Testo = ""
        Me.FerriBoxEighth.Text = ""
        Me.FerriBoxEighth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FerriBoxThird.BackColor = System.Drawing.Color.PaleTurquoise
        Me.FerriBoxThird.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.FerriBoxThird.Diametri = ""
        Me.FerriBoxThird.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FerriBoxThird.Location = New System.Drawing.Point(192, 30)
        Me.FerriBoxThird.MantieniColore = False
        Me.FerriBoxThird.Multiline = True
        Me.FerriBoxThird.Name = ""
        Me.FerriBoxThird.Size = New System.Drawing.Size(108, 18)
        Me.FerriBoxThird.TabIndex = 49
        Me.FerriBoxThird.Testo = ""
        Me.FerriBoxThird.Text = ""
        Me.FerriBoxThird.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad5.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad5.ConsentiZero = True
        Me.Ad5.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad5.ForeColor = System.Drawing.Color.Black
        Me.Ad5.Location = New System.Drawing.Point(474, 30)
        Me.Ad5.MantieniColore = False
        Me.Ad5.Multiline = True
        Me.Ad5.Name = ""
        Me.Ad5.NumeroCifreDecimali = 1
        Me.Ad5.SempreDecimali = False
        Me.Ad5.Size = New System.Drawing.Size(50, 18)
        Me.Ad5.TabIndex = 59
        Me.Ad5.Text = ""
        Me.Ad5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad5.Valore = 0.0R
        Me.Ad5.ValoreMassimo = 1000.0R
        Me.Ad5.ValoreMinimo = 0.0R
        Me.FerriBoxSeventh.BackColor = System.Drawing.Color.PaleTurquoise
        Me.FerriBoxSeventh.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.FerriBoxSeventh.Diametri = ""
        Me.FerriBoxSeventh.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FerriBoxSeventh.Location = New System.Drawing.Point(540, 30)
        Me.FerriBoxSeventh.MantieniColore = False
        Me.FerriBoxSeventh.Multiline = True
        Me.FerriBoxSeventh.Name = ""
        Me.FerriBoxSeventh.Size = New System.Drawing.Size(108, 18)
        Me.FerriBoxSeventh.TabIndex = 53
        Me.FerriBoxSeventh.Testo = ""
        Me.FerriBoxSeventh.Text = ""
        Me.FerriBoxSeventh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FerriBoxSecond.BackColor = System.Drawing.Color.PaleTurquoise
        Me.FerriBoxSecond.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.FerriBoxSecond.Diametri = ""
        Me.FerriBoxSecond.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FerriBoxSecond.Location = New System.Drawing.Point(20, 48)
        Me.FerriBoxSecond.MantieniColore = False
        Me.FerriBoxSecond.Multiline = True
        Me.FerriBoxSecond.Name = ""
        Me.FerriBoxSecond.Size = New System.Drawing.Size(108, 18)
        Me.FerriBoxSecond.TabIndex = 48
        Me.FerriBoxSecond.Testo = ""
        Me.FerriBoxSecond.Text = ""
        Me.FerriBoxSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FerriBoxFirst.BackColor = System.Drawing.Color.PaleTurquoise
        Me.FerriBoxFirst.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.FerriBoxFirst.Diametri = ""
        Me.FerriBoxFirst.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FerriBoxFirst.Location = New System.Drawing.Point(20, 30)
        Me.FerriBoxFirst.MantieniColore = False
        Me.FerriBoxFirst.Multiline = True
        Me.FerriBoxFirst.Name = ""
        Me.FerriBoxFirst.Size = New System.Drawing.Size(108, 18)
        Me.FerriBoxFirst.TabIndex = 47
        Me.FerriBoxFirst.Testo = ""
        Me.FerriBoxFirst.Text = ""
        Me.FerriBoxFirst.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblArmature4.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature4.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblArmature4.Location = New System.Drawing.Point(300, 12)
        Me.lblArmature4.Name = ""
        Me.lblArmature4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature4.Size = New System.Drawing.Size(50, 16)
        Me.lblArmature4.TabIndex = 24
        Me.lblArmature4.Text = ""
        Me.lblArmature4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblArmature07.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature07.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature07.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature07.Location = New System.Drawing.Point(528, 30)
        Me.lblArmature07.Name = ""
        Me.lblArmature07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature07.Size = New System.Drawing.Size(12, 18)
        Me.lblArmature07.TabIndex = 43
        Me.lblArmature07.Text = ""
        Me.lblArmature07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblArmature04.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature04.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature04.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature04.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature04.Location = New System.Drawing.Point(180, 48)
        Me.lblArmature04.Name = ""
        Me.lblArmature04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature04.Size = New System.Drawing.Size(14, 18)
        Me.lblArmature04.TabIndex = 34
        Me.lblArmature04.Text = ""
        Me.lblArmature04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblArmature08.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature08.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature08.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature08.Location = New System.Drawing.Point(528, 48)
        Me.lblArmature08.Name = ""
        Me.lblArmature08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature08.Size = New System.Drawing.Size(14, 18)
        Me.lblArmature08.TabIndex = 46
        Me.lblArmature08.Text = ""
        Me.lblArmature08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblArmature03.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature03.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature03.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature03.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature03.Location = New System.Drawing.Point(180, 30)
        Me.lblArmature03.Name = ""
        Me.lblArmature03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature03.Size = New System.Drawing.Size(14, 18)
        Me.lblArmature03.TabIndex = 31
        Me.lblArmature03.Text = ""
        Me.lblArmature03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblArmature02.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature02.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature02.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature02.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature02.Location = New System.Drawing.Point(8, 48)
        Me.lblArmature02.Name = ""
        Me.lblArmature02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature02.Size = New System.Drawing.Size(14, 18)
        Me.lblArmature02.TabIndex = 28
        Me.lblArmature02.Text = ""
        Me.lblArmature02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblArmature2.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature2.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblArmature2.Location = New System.Drawing.Point(128, 12)
        Me.lblArmature2.Name = ""
        Me.lblArmature2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature2.Size = New System.Drawing.Size(50, 16)
        Me.lblArmature2.TabIndex = 22
        Me.lblArmature2.Text = ""
        Me.lblArmature2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblArmature01.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature01.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature01.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature01.Location = New System.Drawing.Point(8, 30)
        Me.lblArmature01.Name = ""
        Me.lblArmature01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature01.Size = New System.Drawing.Size(14, 18)
        Me.lblArmature01.TabIndex = 25
        Me.lblArmature01.Text = ""
        Me.lblArmature01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FerriBoxFifth.BackColor = System.Drawing.Color.PaleTurquoise
        Me.FerriBoxFifth.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.FerriBoxFifth.Diametri = ""
        Me.FerriBoxFifth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FerriBoxFifth.Location = New System.Drawing.Point(366, 30)
        Me.FerriBoxFifth.MantieniColore = False
        Me.FerriBoxFifth.Multiline = True
        Me.FerriBoxFifth.Name = ""
        Me.FerriBoxFifth.Size = New System.Drawing.Size(108, 18)
        Me.FerriBoxFifth.TabIndex = 51
        Me.FerriBoxFifth.Testo = ""
        Me.FerriBoxFifth.Text = ""
        Me.FerriBoxFifth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblArmature05.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature05.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature05.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature05.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature05.Location = New System.Drawing.Point(352, 30)
        Me.lblArmature05.Name = ""
        Me.lblArmature05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature05.Size = New System.Drawing.Size(14, 18)
        Me.lblArmature05.TabIndex = 37
        Me.lblArmature05.Text = ""
        Me.lblArmature05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblArmature06.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature06.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature06.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature06.Location = New System.Drawing.Point(352, 48)
        Me.lblArmature06.Name = ""
        Me.lblArmature06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature06.Size = New System.Drawing.Size(14, 18)
        Me.lblArmature06.TabIndex = 40
        Me.lblArmature06.Text = ""
        Me.lblArmature06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FerriBoxSixth.BackColor = System.Drawing.Color.PaleTurquoise
        Me.FerriBoxSixth.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.FerriBoxSixth.Diametri = ""
        Me.FerriBoxSixth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FerriBoxSixth.Location = New System.Drawing.Point(366, 48)
        Me.FerriBoxSixth.MantieniColore = False
        Me.FerriBoxSixth.Multiline = True
        Me.FerriBoxSixth.Name = ""
        Me.FerriBoxSixth.Size = New System.Drawing.Size(108, 18)
        Me.FerriBoxSixth.TabIndex = 52
        Me.FerriBoxSixth.Testo = ""
        Me.FerriBoxSixth.Text = ""
        Me.FerriBoxSixth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fraSollecitazioni.BackColor = System.Drawing.Color.Transparent
        Me.fraSollecitazioni.Controls.Add(Me.NumericBoxThird)
        Me.fraSollecitazioni.Controls.Add(Me.NumericBoxSecond)
        Me.fraSollecitazioni.Controls.Add(Me.NumericBoxFirst)
        Me.fraSollecitazioni.Controls.Add(Me.StatusLabel3)
        Me.fraSollecitazioni.Controls.Add(Me.StatusLabel2)
        Me.fraSollecitazioni.Controls.Add(Me.StatusLabel1)
        Me.fraSollecitazioni.Controls.Add(Me.NotaS)
        Me.fraSollecitazioni.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSollecitazioni.ForeColor = System.Drawing.Color.Blue
        Me.fraSollecitazioni.Location = New System.Drawing.Point(280, 4)
        Me.fraSollecitazioni.Name = ""
        Me.fraSollecitazioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSollecitazioni.Size = New System.Drawing.Size(247, 86)
        Me.fraSollecitazioni.TabIndex = 85
        Me.fraSollecitazioni.TabStop = False
        Me.fraSollecitazioni.Text = ""
        Me.NumericBoxThird.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxThird.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxThird.ConsentiZero = True
        Me.NumericBoxThird.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxThird.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxThird.Location = New System.Drawing.Point(160, 48)
        Me.NumericBoxThird.MantieniColore = False
        Me.NumericBoxThird.Multiline = True
        Me.NumericBoxThird.Name = ""
        Me.NumericBoxThird.NumeroCifreDecimali = 0
        Me.NumericBoxThird.SempreDecimali = False
        Me.NumericBoxThird.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxThird.TabIndex = 93
        Me.NumericBoxThird.Text = ""
        Me.NumericBoxThird.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxThird.Valore = 0.0R
        Me.NumericBoxThird.ValoreMassimo = 1000000.0R
        Me.NumericBoxThird.ValoreMinimo = 0.0R
        Me.NumericBoxSecond.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxSecond.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxSecond.ConsentiZero = True
        Me.NumericBoxSecond.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxSecond.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxSecond.Location = New System.Drawing.Point(160, 30)
        Me.NumericBoxSecond.MantieniColore = False
        Me.NumericBoxSecond.Multiline = True
        Me.NumericBoxSecond.Name = ""
        Me.NumericBoxSecond.NumeroCifreDecimali = 0
        Me.NumericBoxSecond.SempreDecimali = False
        Me.NumericBoxSecond.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxSecond.TabIndex = 92
        Me.NumericBoxSecond.Text = ""
        Me.NumericBoxSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxSecond.Valore = 0.0R
        Me.NumericBoxSecond.ValoreMassimo = 10000000.0R
        Me.NumericBoxSecond.ValoreMinimo = -10000000.0R
        Me.NumericBoxFirst.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericBoxFirst.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxFirst.ConsentiZero = True
        Me.NumericBoxFirst.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxFirst.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxFirst.Location = New System.Drawing.Point(160, 12)
        Me.NumericBoxFirst.MantieniColore = False
        Me.NumericBoxFirst.Multiline = True
        Me.NumericBoxFirst.Name = ""
        Me.NumericBoxFirst.NumeroCifreDecimali = 0
        Me.NumericBoxFirst.SempreDecimali = False
        Me.NumericBoxFirst.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxFirst.TabIndex = 91
        Me.NumericBoxFirst.Text = ""
        Me.NumericBoxFirst.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxFirst.Valore = 0.0R
        Me.NumericBoxFirst.ValoreMassimo = 100000000.0R
        Me.NumericBoxFirst.ValoreMinimo = -100000000.0R
        Me.StatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel3.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel3.Location = New System.Drawing.Point(16, 48)
        Me.StatusLabel3.Name = ""
        Me.StatusLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel3.Size = New System.Drawing.Size(140, 18)
        Me.StatusLabel3.TabIndex = 67
        Me.StatusLabel3.Text = ""
        Me.StatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.StatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel2.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel2.Location = New System.Drawing.Point(16, 30)
        Me.StatusLabel2.Name = ""
        Me.StatusLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel2.Size = New System.Drawing.Size(140, 18)
        Me.StatusLabel2.TabIndex = 17
        Me.StatusLabel2.Text = ""
        Me.StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.StatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel1.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel1.Location = New System.Drawing.Point(16, 12)
        Me.StatusLabel1.Name = ""
        Me.StatusLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel1.Size = New System.Drawing.Size(140, 18)
        Me.StatusLabel1.TabIndex = 15
        Me.StatusLabel1.Text = ""
        Me.StatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fraMateriali.BackColor = System.Drawing.Color.Transparent
        Me.fraMateriali.Controls.Add(Me.cboTipoDiFerro)
        Me.fraMateriali.Controls.Add(Me.cboTipoDiCls)
        Me.fraMateriali.Controls.Add(Me.lblMateriali2_2)
        Me.fraMateriali.Controls.Add(Me.lblMateriali1)
        Me.fraMateriali.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMateriali.ForeColor = System.Drawing.Color.Blue
        Me.fraMateriali.Location = New System.Drawing.Point(718, 50)
        Me.fraMateriali.Name = ""
        Me.fraMateriali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMateriali.Size = New System.Drawing.Size(170, 80)
        Me.fraMateriali.TabIndex = 86
        Me.fraMateriali.TabStop = False
        Me.fraMateriali.Text = ""
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"FeB22k", "FeB32k", "FeB38k", "FeB44k"})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(90, 45)
        Me.cboTipoDiFerro.Name = ""
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(72, 21)
        Me.cboTipoDiFerro.TabIndex = 82
        Me.cboTipoDiCls.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cboTipoDiCls.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiCls.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiCls.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiCls.Items.AddRange(New Object() {"250", "300", "350", "400"})
        Me.cboTipoDiCls.Location = New System.Drawing.Point(90, 15)
        Me.cboTipoDiCls.Name = ""
        Me.cboTipoDiCls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiCls.Size = New System.Drawing.Size(72, 21)
        Me.cboTipoDiCls.TabIndex = 81
        Me.lblMateriali2_2.BackColor = System.Drawing.Color.Transparent
        Me.lblMateriali2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMateriali2_2.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMateriali2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMateriali2_2.Location = New System.Drawing.Point(5, 45)
        Me.lblMateriali2_2.Name = ""
        Me.lblMateriali2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMateriali2_2.Size = New System.Drawing.Size(80, 21)
        Me.lblMateriali2_2.TabIndex = 84
        Me.lblMateriali2_2.Text = ""
        Me.lblMateriali2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMateriali1.BackColor = System.Drawing.Color.Transparent
        Me.lblMateriali1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMateriali1.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMateriali1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMateriali1.Location = New System.Drawing.Point(5, 15)
        Me.lblMateriali1.Name = ""
        Me.lblMateriali1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMateriali1.Size = New System.Drawing.Size(60, 21)
        Me.lblMateriali1.TabIndex = 83
        Me.lblMateriali1.Text = ""
        Me.lblMateriali1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lavagna.BackColor = System.Drawing.Color.Gainsboro
        Me.Lavagna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lavagna.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lavagna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lavagna.Location = New System.Drawing.Point(6, 300)
        Me.Lavagna.Name = ""
        Me.Lavagna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lavagna.Size = New System.Drawing.Size(700, 240)
        Me.Lavagna.TabIndex = 124
        Me.Lavagna.TabStop = False
        Me.HeaderLabel.BackColor = System.Drawing.Color.Moccasin
        Me.HeaderLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HeaderLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Blue
        Me.HeaderLabel.Location = New System.Drawing.Point(0, 543)
        Me.HeaderLabel.Name = ""
        Me.HeaderLabel.Size = New System.Drawing.Size(892, 16)
        Me.HeaderLabel.TabIndex = 125
        Me.HeaderLabel.Text = ""
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.NumericBoxThirteenth)
        Me.GroupBox1.Controls.Add(Me.NumericBoxTwelfth)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CaptionLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TitleLabel)
        Me.GroupBox1.Controls.Add(Me.NumericBoxEleventh)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.UnitLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(280, 90)
        Me.GroupBox1.Name = ""
        Me.GroupBox1.Size = New System.Drawing.Size(432, 42)
        Me.GroupBox1.TabIndex = 126
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        Me.NumericBoxThirteenth.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxThirteenth.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxThirteenth.ConsentiZero = True
        Me.NumericBoxThirteenth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxThirteenth.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxThirteenth.Location = New System.Drawing.Point(349, 14)
        Me.NumericBoxThirteenth.MantieniColore = False
        Me.NumericBoxThirteenth.Multiline = True
        Me.NumericBoxThirteenth.Name = "NumericBoxThirteenth"
        Me.NumericBoxThirteenth.NumeroCifreDecimali = 2
        Me.NumericBoxThirteenth.ReadOnly = True
        Me.NumericBoxThirteenth.SempreDecimali = False
        Me.NumericBoxThirteenth.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxThirteenth.TabIndex = 99
        Me.NumericBoxThirteenth.Text = ""
        Me.NumericBoxThirteenth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxThirteenth.Valore = 0.0R
        Me.NumericBoxThirteenth.ValoreMassimo = 10000000.0R
        Me.NumericBoxThirteenth.ValoreMinimo = 0.0R
        Me.NumericBoxTwelfth.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxTwelfth.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxTwelfth.ConsentiZero = True
        Me.NumericBoxTwelfth.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxTwelfth.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxTwelfth.Location = New System.Drawing.Point(221, 14)
        Me.NumericBoxTwelfth.MantieniColore = False
        Me.NumericBoxTwelfth.Multiline = True
        Me.NumericBoxTwelfth.Name = "NumericBoxTwelfth"
        Me.NumericBoxTwelfth.NumeroCifreDecimali = 2
        Me.NumericBoxTwelfth.ReadOnly = True
        Me.NumericBoxTwelfth.SempreDecimali = False
        Me.NumericBoxTwelfth.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxTwelfth.TabIndex = 98
        Me.NumericBoxTwelfth.Text = ""
        Me.NumericBoxTwelfth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxTwelfth.Valore = 0.0R
        Me.NumericBoxTwelfth.ValoreMassimo = 10000000.0R
        Me.NumericBoxTwelfth.ValoreMinimo = 0.0R
        Me.Label4.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(328, 24)
        Me.Label4.Name = ""
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = ""
        Me.CaptionLabel.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel.Location = New System.Drawing.Point(316, 16)
        Me.CaptionLabel.Name = ""
        Me.CaptionLabel.Size = New System.Drawing.Size(48, 16)
        Me.CaptionLabel.TabIndex = 96
        Me.CaptionLabel.Text = ""
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(130, 24)
        Me.Label1.Name = ""
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = ""
        Me.TitleLabel.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(118, 16)
        Me.TitleLabel.Name = ""
        Me.TitleLabel.Size = New System.Drawing.Size(48, 16)
        Me.TitleLabel.TabIndex = 94
        Me.TitleLabel.Text = ""
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NumericBoxEleventh.BackColor = System.Drawing.Color.Gold
        Me.NumericBoxEleventh.ColoreFocus = System.Drawing.Color.Ivory
        Me.NumericBoxEleventh.ConsentiZero = True
        Me.NumericBoxEleventh.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericBoxEleventh.ForeColor = System.Drawing.Color.Black
        Me.NumericBoxEleventh.Location = New System.Drawing.Point(32, 16)
        Me.NumericBoxEleventh.MantieniColore = False
        Me.NumericBoxEleventh.Multiline = True
        Me.NumericBoxEleventh.Name = "NumericBoxEleventh"
        Me.NumericBoxEleventh.NumeroCifreDecimali = 2
        Me.NumericBoxEleventh.ReadOnly = True
        Me.NumericBoxEleventh.SempreDecimali = False
        Me.NumericBoxEleventh.Size = New System.Drawing.Size(80, 18)
        Me.NumericBoxEleventh.TabIndex = 93
        Me.NumericBoxEleventh.Text = ""
        Me.NumericBoxEleventh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericBoxEleventh.Valore = 0.0R
        Me.NumericBoxEleventh.ValoreMassimo = 10000000.0R
        Me.NumericBoxEleventh.ValoreMinimo = 0.0R
        Me.Label3.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 24)
        Me.Label3.Name = ""
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = ""
        Me.UnitLabel.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitLabel.ForeColor = System.Drawing.Color.Black
        Me.UnitLabel.Location = New System.Drawing.Point(8, 16)
        Me.UnitLabel.Name = ""
        Me.UnitLabel.Size = New System.Drawing.Size(48, 16)
        Me.UnitLabel.TabIndex = 0
        Me.UnitLabel.Text = ""
        Me.UnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Ad10)
        Me.GroupBox2.Controls.Add(Me.Ad9)
        Me.GroupBox2.Controls.Add(Me.Ferribox10)
        Me.GroupBox2.Controls.Add(Me.Ferribox9)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox2.Name = ""
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(264, 75)
        Me.GroupBox2.TabIndex = 127
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(40, 12)
        Me.Label5.Name = ""
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ad10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad10.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad10.ConsentiZero = True
        Me.Ad10.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad10.ForeColor = System.Drawing.Color.Black
        Me.Ad10.Location = New System.Drawing.Point(160, 48)
        Me.Ad10.MantieniColore = False
        Me.Ad10.Multiline = True
        Me.Ad10.Name = ""
        Me.Ad10.NumeroCifreDecimali = 1
        Me.Ad10.SempreDecimali = False
        Me.Ad10.Size = New System.Drawing.Size(81, 18)
        Me.Ad10.TabIndex = 56
        Me.Ad10.Text = ""
        Me.Ad10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad10.Valore = 0.0R
        Me.Ad10.ValoreMassimo = 1000.0R
        Me.Ad10.ValoreMinimo = 0.0R
        Me.Ad9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Ad9.ColoreFocus = System.Drawing.Color.Ivory
        Me.Ad9.ConsentiZero = True
        Me.Ad9.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ad9.ForeColor = System.Drawing.Color.Black
        Me.Ad9.Location = New System.Drawing.Point(160, 30)
        Me.Ad9.MantieniColore = False
        Me.Ad9.Multiline = True
        Me.Ad9.Name = ""
        Me.Ad9.NumeroCifreDecimali = 1
        Me.Ad9.SempreDecimali = False
        Me.Ad9.Size = New System.Drawing.Size(81, 18)
        Me.Ad9.TabIndex = 55
        Me.Ad9.Text = ""
        Me.Ad9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ad9.Valore = 0.0R
        Me.Ad9.ValoreMassimo = 1000.0R
        Me.Ad9.ValoreMinimo = 0.0R
        Me.Ferribox10.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ferribox10.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.Ferribox10.Diametri = ""
        Me.Ferribox10.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox10.Location = New System.Drawing.Point(40, 48)
        Me.Ferribox10.MantieniColore = False
        Me.Ferribox10.Multiline = True
        Me.Ferribox10.Name = ""
        Me.Ferribox10.Size = New System.Drawing.Size(120, 18)
        Me.Ferribox10.TabIndex = 48
        Me.Ferribox10.Testo = ""
        Me.Ferribox10.Text = ""
        Me.Ferribox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ferribox9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ferribox9.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.Ferribox9.Diametri = ""
        Me.Ferribox9.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox9.Location = New System.Drawing.Point(40, 30)
        Me.Ferribox9.MantieniColore = False
        Me.Ferribox9.Multiline = True
        Me.Ferribox9.Name = ""
        Me.Ferribox9.Size = New System.Drawing.Size(120, 18)
        Me.Ferribox9.TabIndex = 47
        Me.Ferribox9.Testo = ""
        Me.Ferribox9.Text = ""
        Me.Ferribox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(20, 48)
        Me.Label14.Name = ""
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(16, 18)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = ""
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(160, 12)
        Me.Label15.Name = ""
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(81, 16)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = ""
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(20, 30)
        Me.Label16.Name = ""
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(16, 18)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = ""
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(892, 559)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.HeaderLabel)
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
        Me.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Crimson
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = ""
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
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
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
