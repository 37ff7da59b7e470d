<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_00_Carichi_Accidentali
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
        Me.components = New System.ComponentModel.Container()
        Me.lbAttenzione1 = New System.Windows.Forms.Label()
        Me.gbALTRICARICHI = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AltriSovraccarichi = New BoxN.BoxN()
        Me.gbCaricoTotale = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CaricoTotale = New BoxN.BoxN()
        Me.ESCI = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbPosizioni = New System.Windows.Forms.GroupBox()
        Me.PosizioneImpalcato_3 = New Opzione.opzione()
        Me.PosizioneImpalcato_2 = New Opzione.opzione()
        Me.PosizioneImpalcato_1 = New Opzione.opzione()
        Me.TabdellePosizioni = New System.Windows.Forms.TabControl()
        Me.Interpiano = New System.Windows.Forms.TabPage()
        Me.CaricoInterpiano = New BoxN.BoxN()
        Me.lbAmbiente = New System.Windows.Forms.Label()
        Me.CATEGORIA_Interpiano = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Sottotetto = New System.Windows.Forms.TabPage()
        Me.CaricoSottotetto = New BoxN.BoxN()
        Me.lbAttenzione2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblAmbiente_Sottotetto = New System.Windows.Forms.Label()
        Me.Categoria_Sottotetto = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Sovraccarico_I1 = New Opzione.opzione()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Sovraccarico_I2 = New Opzione.opzione()
        Me.Copertura = New System.Windows.Forms.TabPage()
        Me.Sovraccarico_H3 = New Opzione.opzione()
        Me.lblAmbiente_Copertura = New System.Windows.Forms.Label()
        Me.CaricoCopertura = New BoxN.BoxN()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbAttenzione3 = New System.Windows.Forms.Label()
        Me.CATEGORIA_COPERTURA = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Sovraccarico_H2 = New Opzione.opzione()
        Me.Sovraccarico_H1 = New Opzione.opzione()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gbALTRICARICHI.SuspendLayout()
        Me.gbCaricoTotale.SuspendLayout()
        Me.gbPosizioni.SuspendLayout()
        Me.TabdellePosizioni.SuspendLayout()
        Me.Interpiano.SuspendLayout()
        Me.Sottotetto.SuspendLayout()
        Me.Copertura.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbAttenzione1
        '
        Me.lbAttenzione1.BackColor = System.Drawing.Color.Transparent
        Me.lbAttenzione1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAttenzione1.ForeColor = System.Drawing.Color.Black
        Me.lbAttenzione1.Location = New System.Drawing.Point(202, 195)
        Me.lbAttenzione1.Name = "lbAttenzione1"
        Me.lbAttenzione1.Size = New System.Drawing.Size(140, 18)
        Me.lbAttenzione1.TabIndex = 54
        Me.lbAttenzione1.Text = "carico interpiano"
        Me.lbAttenzione1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbALTRICARICHI
        '
        Me.gbALTRICARICHI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gbALTRICARICHI.Controls.Add(Me.Label4)
        Me.gbALTRICARICHI.Controls.Add(Me.AltriSovraccarichi)
        Me.gbALTRICARICHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbALTRICARICHI.ForeColor = System.Drawing.Color.Crimson
        Me.gbALTRICARICHI.Location = New System.Drawing.Point(24, 319)
        Me.gbALTRICARICHI.Name = "gbALTRICARICHI"
        Me.gbALTRICARICHI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbALTRICARICHI.Size = New System.Drawing.Size(220, 40)
        Me.gbALTRICARICHI.TabIndex = 47
        Me.gbALTRICARICHI.TabStop = False
        Me.gbALTRICARICHI.Text = "carichi accidentali"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(40, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 20)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "q = "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AltriSovraccarichi
        '
        Me.AltriSovraccarichi.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AltriSovraccarichi.ColoreFocus = System.Drawing.Color.Ivory
        Me.AltriSovraccarichi.ConsentiZero = True
        Me.AltriSovraccarichi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltriSovraccarichi.Location = New System.Drawing.Point(101, 15)
        Me.AltriSovraccarichi.MantieniColore = False
        Me.AltriSovraccarichi.Multiline = True
        Me.AltriSovraccarichi.Name = "AltriSovraccarichi"
        Me.AltriSovraccarichi.NumeroCifreDecimali = 2
        Me.AltriSovraccarichi.SempreDecimali = True
        Me.AltriSovraccarichi.Size = New System.Drawing.Size(82, 20)
        Me.AltriSovraccarichi.TabIndex = 51
        Me.AltriSovraccarichi.Text = "0,00"
        Me.AltriSovraccarichi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AltriSovraccarichi.Tronca = True
        Me.AltriSovraccarichi.Valore = 0.0R
        Me.AltriSovraccarichi.ValoreMassimo = 20.0R
        Me.AltriSovraccarichi.ValoreMinimo = 0.0R
        '
        'gbCaricoTotale
        '
        Me.gbCaricoTotale.BackColor = System.Drawing.Color.LightCyan
        Me.gbCaricoTotale.Controls.Add(Me.Label1)
        Me.gbCaricoTotale.Controls.Add(Me.CaricoTotale)
        Me.gbCaricoTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCaricoTotale.ForeColor = System.Drawing.Color.Blue
        Me.gbCaricoTotale.Location = New System.Drawing.Point(24, 365)
        Me.gbCaricoTotale.Name = "gbCaricoTotale"
        Me.gbCaricoTotale.Size = New System.Drawing.Size(220, 40)
        Me.gbCaricoTotale.TabIndex = 140
        Me.gbCaricoTotale.TabStop = False
        Me.gbCaricoTotale.Text = "TOTALE"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(40, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 20)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "q = "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CaricoTotale
        '
        Me.CaricoTotale.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CaricoTotale.ColoreFocus = System.Drawing.Color.Ivory
        Me.CaricoTotale.ConsentiZero = True
        Me.CaricoTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaricoTotale.Location = New System.Drawing.Point(101, 15)
        Me.CaricoTotale.MantieniColore = False
        Me.CaricoTotale.Multiline = True
        Me.CaricoTotale.Name = "CaricoTotale"
        Me.CaricoTotale.NumeroCifreDecimali = 2
        Me.CaricoTotale.ReadOnly = True
        Me.CaricoTotale.SempreDecimali = True
        Me.CaricoTotale.Size = New System.Drawing.Size(82, 20)
        Me.CaricoTotale.TabIndex = 67
        Me.CaricoTotale.Text = "0,00"
        Me.CaricoTotale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CaricoTotale.Tronca = True
        Me.CaricoTotale.Valore = 0.0R
        Me.CaricoTotale.ValoreMassimo = 100.0R
        Me.CaricoTotale.ValoreMinimo = 0.0R
        '
        'ESCI
        '
        Me.ESCI.BackColor = System.Drawing.Color.LightGreen
        Me.ESCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESCI.Image = Global.GARBETIA.My.Resources.Resources.WAYOUT
        Me.ESCI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ESCI.Location = New System.Drawing.Point(260, 319)
        Me.ESCI.Name = "ESCI"
        Me.ESCI.Size = New System.Drawing.Size(110, 86)
        Me.ESCI.TabIndex = 139
        Me.ESCI.Text = "ESCI"
        Me.ESCI.UseVisualStyleBackColor = False
        '
        'gbPosizioni
        '
        Me.gbPosizioni.BackColor = System.Drawing.Color.LightCyan
        Me.gbPosizioni.Controls.Add(Me.PosizioneImpalcato_3)
        Me.gbPosizioni.Controls.Add(Me.PosizioneImpalcato_2)
        Me.gbPosizioni.Controls.Add(Me.PosizioneImpalcato_1)
        Me.gbPosizioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPosizioni.ForeColor = System.Drawing.Color.Red
        Me.gbPosizioni.Location = New System.Drawing.Point(20, 10)
        Me.gbPosizioni.Name = "gbPosizioni"
        Me.gbPosizioni.Size = New System.Drawing.Size(350, 40)
        Me.gbPosizioni.TabIndex = 141
        Me.gbPosizioni.TabStop = False
        Me.gbPosizioni.Text = "impalcato"
        '
        'PosizioneImpalcato_3
        '
        Me.PosizioneImpalcato_3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.PosizioneImpalcato_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosizioneImpalcato_3.ForeColor = System.Drawing.Color.Blue
        Me.PosizioneImpalcato_3.Location = New System.Drawing.Point(210, 13)
        Me.PosizioneImpalcato_3.Name = "PosizioneImpalcato_3"
        Me.PosizioneImpalcato_3.Size = New System.Drawing.Size(100, 21)
        Me.PosizioneImpalcato_3.TabIndex = 2
        Me.PosizioneImpalcato_3.TabStop = True
        Me.PosizioneImpalcato_3.Text = "copertura"
        Me.PosizioneImpalcato_3.UseVisualStyleBackColor = True
        '
        'PosizioneImpalcato_2
        '
        Me.PosizioneImpalcato_2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.PosizioneImpalcato_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosizioneImpalcato_2.ForeColor = System.Drawing.Color.Blue
        Me.PosizioneImpalcato_2.Location = New System.Drawing.Point(110, 13)
        Me.PosizioneImpalcato_2.Name = "PosizioneImpalcato_2"
        Me.PosizioneImpalcato_2.Size = New System.Drawing.Size(100, 21)
        Me.PosizioneImpalcato_2.TabIndex = 1
        Me.PosizioneImpalcato_2.TabStop = True
        Me.PosizioneImpalcato_2.Text = "sottotetto"
        Me.PosizioneImpalcato_2.UseVisualStyleBackColor = True
        '
        'PosizioneImpalcato_1
        '
        Me.PosizioneImpalcato_1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.PosizioneImpalcato_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PosizioneImpalcato_1.ForeColor = System.Drawing.Color.Blue
        Me.PosizioneImpalcato_1.Location = New System.Drawing.Point(10, 15)
        Me.PosizioneImpalcato_1.Name = "PosizioneImpalcato_1"
        Me.PosizioneImpalcato_1.Size = New System.Drawing.Size(100, 21)
        Me.PosizioneImpalcato_1.TabIndex = 0
        Me.PosizioneImpalcato_1.TabStop = True
        Me.PosizioneImpalcato_1.Text = "interpiano"
        Me.PosizioneImpalcato_1.UseVisualStyleBackColor = True
        '
        'TabdellePosizioni
        '
        Me.TabdellePosizioni.Controls.Add(Me.Interpiano)
        Me.TabdellePosizioni.Controls.Add(Me.Sottotetto)
        Me.TabdellePosizioni.Controls.Add(Me.Copertura)
        Me.TabdellePosizioni.Location = New System.Drawing.Point(20, 60)
        Me.TabdellePosizioni.Name = "TabdellePosizioni"
        Me.TabdellePosizioni.SelectedIndex = 0
        Me.TabdellePosizioni.Size = New System.Drawing.Size(350, 253)
        Me.TabdellePosizioni.TabIndex = 142
        '
        'Interpiano
        '
        Me.Interpiano.Controls.Add(Me.CaricoInterpiano)
        Me.Interpiano.Controls.Add(Me.lbAmbiente)
        Me.Interpiano.Controls.Add(Me.CATEGORIA_Interpiano)
        Me.Interpiano.Controls.Add(Me.Label13)
        Me.Interpiano.Controls.Add(Me.Label21)
        Me.Interpiano.Controls.Add(Me.Label20)
        Me.Interpiano.Controls.Add(Me.lbAttenzione1)
        Me.Interpiano.ForeColor = System.Drawing.Color.Maroon
        Me.Interpiano.Location = New System.Drawing.Point(4, 22)
        Me.Interpiano.Name = "Interpiano"
        Me.Interpiano.Padding = New System.Windows.Forms.Padding(3)
        Me.Interpiano.Size = New System.Drawing.Size(342, 227)
        Me.Interpiano.TabIndex = 0
        Me.Interpiano.Text = "interpiano"
        Me.Interpiano.UseVisualStyleBackColor = True
        '
        'CaricoInterpiano
        '
        Me.CaricoInterpiano.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CaricoInterpiano.ColoreFocus = System.Drawing.Color.Ivory
        Me.CaricoInterpiano.ConsentiZero = True
        Me.CaricoInterpiano.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaricoInterpiano.Location = New System.Drawing.Point(141, 195)
        Me.CaricoInterpiano.MantieniColore = False
        Me.CaricoInterpiano.Multiline = True
        Me.CaricoInterpiano.Name = "CaricoInterpiano"
        Me.CaricoInterpiano.NumeroCifreDecimali = 2
        Me.CaricoInterpiano.SempreDecimali = False
        Me.CaricoInterpiano.Size = New System.Drawing.Size(60, 18)
        Me.CaricoInterpiano.TabIndex = 88
        Me.CaricoInterpiano.Text = "0.00"
        Me.CaricoInterpiano.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CaricoInterpiano.Tronca = True
        Me.CaricoInterpiano.Valore = 0.0R
        Me.CaricoInterpiano.ValoreMassimo = 20.0R
        Me.CaricoInterpiano.ValoreMinimo = 0.0R
        '
        'lbAmbiente
        '
        Me.lbAmbiente.BackColor = System.Drawing.Color.AliceBlue
        Me.lbAmbiente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbAmbiente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAmbiente.Location = New System.Drawing.Point(117, 39)
        Me.lbAmbiente.Name = "lbAmbiente"
        Me.lbAmbiente.Size = New System.Drawing.Size(180, 60)
        Me.lbAmbiente.TabIndex = 86
        Me.lbAmbiente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CATEGORIA_Interpiano
        '
        Me.CATEGORIA_Interpiano.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CATEGORIA_Interpiano.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CATEGORIA_Interpiano.FormattingEnabled = True
        Me.CATEGORIA_Interpiano.Items.AddRange(New Object() {"1A - Ambienti ad uso residenziale", "1B - Uffici aperti al pubblico", "1C - Ambienti suscettibili di affollamento", "2 - Balconi e scale comuni", "3A - Ospedali, prigioni ecc.", "3B - Bagni pubblici", "3C - Tribune con posti fissi", "3D - Tribune senza posti fissi", "4A - Rimesse di automezzi di peso < 30 KN", "4B - Rimesse di automezzi di peso > 30 KN", "4C - Corsie di manovra", "4D - Strutture in copertura", "6 - Solai a terrazze non praticabili"})
        Me.CATEGORIA_Interpiano.Location = New System.Drawing.Point(30, 59)
        Me.CATEGORIA_Interpiano.Name = "CATEGORIA_Interpiano"
        Me.CATEGORIA_Interpiano.Size = New System.Drawing.Size(50, 22)
        Me.CATEGORIA_Interpiano.TabIndex = 85
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Gainsboro
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(11, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(320, 18)
        Me.Label13.TabIndex = 84
        Me.Label13.Text = "Categoria ambiente impalcato sottostante"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gainsboro
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(85, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(245, 19)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "Fenomeni variabili esistenti sull'impalcato"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Gainsboro
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(10, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 20)
        Me.Label20.TabIndex = 74
        Me.Label20.Text = "Tipo"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sottotetto
        '
        Me.Sottotetto.Controls.Add(Me.CaricoSottotetto)
        Me.Sottotetto.Controls.Add(Me.lbAttenzione2)
        Me.Sottotetto.Controls.Add(Me.Label5)
        Me.Sottotetto.Controls.Add(Me.lblAmbiente_Sottotetto)
        Me.Sottotetto.Controls.Add(Me.Categoria_Sottotetto)
        Me.Sottotetto.Controls.Add(Me.Label3)
        Me.Sottotetto.Controls.Add(Me.Label2)
        Me.Sottotetto.Controls.Add(Me.Label28)
        Me.Sottotetto.Controls.Add(Me.Sovraccarico_I1)
        Me.Sottotetto.Controls.Add(Me.Label29)
        Me.Sottotetto.Controls.Add(Me.Sovraccarico_I2)
        Me.Sottotetto.Location = New System.Drawing.Point(4, 22)
        Me.Sottotetto.Name = "Sottotetto"
        Me.Sottotetto.Padding = New System.Windows.Forms.Padding(3)
        Me.Sottotetto.Size = New System.Drawing.Size(342, 227)
        Me.Sottotetto.TabIndex = 1
        Me.Sottotetto.Text = "sottotetto"
        Me.Sottotetto.UseVisualStyleBackColor = True
        '
        'CaricoSottotetto
        '
        Me.CaricoSottotetto.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CaricoSottotetto.ColoreFocus = System.Drawing.Color.Ivory
        Me.CaricoSottotetto.ConsentiZero = True
        Me.CaricoSottotetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaricoSottotetto.Location = New System.Drawing.Point(141, 195)
        Me.CaricoSottotetto.MantieniColore = False
        Me.CaricoSottotetto.Multiline = True
        Me.CaricoSottotetto.Name = "CaricoSottotetto"
        Me.CaricoSottotetto.NumeroCifreDecimali = 2
        Me.CaricoSottotetto.SempreDecimali = False
        Me.CaricoSottotetto.Size = New System.Drawing.Size(60, 19)
        Me.CaricoSottotetto.TabIndex = 91
        Me.CaricoSottotetto.Text = "0.00"
        Me.CaricoSottotetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CaricoSottotetto.Tronca = True
        Me.CaricoSottotetto.Valore = 0.0R
        Me.CaricoSottotetto.ValoreMassimo = 20.0R
        Me.CaricoSottotetto.ValoreMinimo = 0.0R
        '
        'lbAttenzione2
        '
        Me.lbAttenzione2.BackColor = System.Drawing.Color.Transparent
        Me.lbAttenzione2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAttenzione2.ForeColor = System.Drawing.Color.Black
        Me.lbAttenzione2.Location = New System.Drawing.Point(199, 195)
        Me.lbAttenzione2.Name = "lbAttenzione2"
        Me.lbAttenzione2.Size = New System.Drawing.Size(140, 19)
        Me.lbAttenzione2.TabIndex = 89
        Me.lbAttenzione2.Text = "(da Categoria ambiente)"
        Me.lbAttenzione2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(10, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(320, 19)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "Categoria ambiente impalcato sottostante"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAmbiente_Sottotetto
        '
        Me.lblAmbiente_Sottotetto.BackColor = System.Drawing.Color.AliceBlue
        Me.lblAmbiente_Sottotetto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAmbiente_Sottotetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmbiente_Sottotetto.ForeColor = System.Drawing.Color.Maroon
        Me.lblAmbiente_Sottotetto.Location = New System.Drawing.Point(140, 82)
        Me.lblAmbiente_Sottotetto.Name = "lblAmbiente_Sottotetto"
        Me.lblAmbiente_Sottotetto.Size = New System.Drawing.Size(180, 60)
        Me.lblAmbiente_Sottotetto.TabIndex = 87
        Me.lblAmbiente_Sottotetto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Categoria_Sottotetto
        '
        Me.Categoria_Sottotetto.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Categoria_Sottotetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Categoria_Sottotetto.FormattingEnabled = True
        Me.Categoria_Sottotetto.Items.AddRange(New Object() {"1A - Ambienti ad uso residenziale", "1B - Uffici aperti al pubblico", "1C - Ambienti suscettibili di affollamento", "2 - Balconi e scale comuni", "3A - Ospedali, prigioni ecc.", "3B - Bagni pubblici", "3C - Tribune con posti fissi", "3D - Tribune senza posti fissi", "4A - Rimesse di automezzi di peso < 30 KN", "4B - Rimesse di automezzi di peso > 30 KN", "4C - Corsie di manovra", "4D - Strutture in copertura", "6 - Solai a terrazze non praticabili"})
        Me.Categoria_Sottotetto.Location = New System.Drawing.Point(85, 107)
        Me.Categoria_Sottotetto.Name = "Categoria_Sottotetto"
        Me.Categoria_Sottotetto.Size = New System.Drawing.Size(50, 22)
        Me.Categoria_Sottotetto.TabIndex = 86
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(10, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Tipo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(85, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(245, 19)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Fenomeni variabili esistenti sull'impalcato"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Crimson
        Me.Label28.Location = New System.Drawing.Point(27, 60)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 18)
        Me.Label28.TabIndex = 72
        Me.Label28.Text = "q ="
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sovraccarico_I1
        '
        Me.Sovraccarico_I1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico_I1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico_I1.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico_I1.Location = New System.Drawing.Point(85, 36)
        Me.Sovraccarico_I1.Name = "Sovraccarico_I1"
        Me.Sovraccarico_I1.Size = New System.Drawing.Size(245, 18)
        Me.Sovraccarico_I1.TabIndex = 69
        Me.Sovraccarico_I1.Text = "Sovraccarico non permanente impalcato"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Crimson
        Me.Label29.Location = New System.Drawing.Point(27, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 18)
        Me.Label29.TabIndex = 71
        Me.Label29.Text = "q ="
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sovraccarico_I2
        '
        Me.Sovraccarico_I2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico_I2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico_I2.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico_I2.Location = New System.Drawing.Point(85, 60)
        Me.Sovraccarico_I2.Name = "Sovraccarico_I2"
        Me.Sovraccarico_I2.Size = New System.Drawing.Size(245, 19)
        Me.Sovraccarico_I2.TabIndex = 70
        Me.Sovraccarico_I2.Text = "Sovraccarico non permanente sottotetto"
        '
        'Copertura
        '
        Me.Copertura.Controls.Add(Me.Sovraccarico_H3)
        Me.Copertura.Controls.Add(Me.lblAmbiente_Copertura)
        Me.Copertura.Controls.Add(Me.CaricoCopertura)
        Me.Copertura.Controls.Add(Me.Label6)
        Me.Copertura.Controls.Add(Me.Label7)
        Me.Copertura.Controls.Add(Me.lbAttenzione3)
        Me.Copertura.Controls.Add(Me.CATEGORIA_COPERTURA)
        Me.Copertura.Controls.Add(Me.Label23)
        Me.Copertura.Controls.Add(Me.Label24)
        Me.Copertura.Controls.Add(Me.Label25)
        Me.Copertura.Controls.Add(Me.Sovraccarico_H2)
        Me.Copertura.Controls.Add(Me.Sovraccarico_H1)
        Me.Copertura.Controls.Add(Me.Label8)
        Me.Copertura.Location = New System.Drawing.Point(4, 22)
        Me.Copertura.Name = "Copertura"
        Me.Copertura.Size = New System.Drawing.Size(342, 227)
        Me.Copertura.TabIndex = 2
        Me.Copertura.Text = "copertura"
        Me.Copertura.UseVisualStyleBackColor = True
        '
        'Sovraccarico_H3
        '
        Me.Sovraccarico_H3.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico_H3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico_H3.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico_H3.Location = New System.Drawing.Point(85, 150)
        Me.Sovraccarico_H3.Name = "Sovraccarico_H3"
        Me.Sovraccarico_H3.Size = New System.Drawing.Size(245, 18)
        Me.Sovraccarico_H3.TabIndex = 42
        Me.Sovraccarico_H3.Text = "Altri sovraccarichi"
        '
        'lblAmbiente_Copertura
        '
        Me.lblAmbiente_Copertura.BackColor = System.Drawing.Color.AliceBlue
        Me.lblAmbiente_Copertura.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAmbiente_Copertura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmbiente_Copertura.ForeColor = System.Drawing.Color.Maroon
        Me.lblAmbiente_Copertura.Location = New System.Drawing.Point(140, 82)
        Me.lblAmbiente_Copertura.Name = "lblAmbiente_Copertura"
        Me.lblAmbiente_Copertura.Size = New System.Drawing.Size(180, 60)
        Me.lblAmbiente_Copertura.TabIndex = 142
        Me.lblAmbiente_Copertura.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CaricoCopertura
        '
        Me.CaricoCopertura.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CaricoCopertura.ColoreFocus = System.Drawing.Color.Ivory
        Me.CaricoCopertura.ConsentiZero = True
        Me.CaricoCopertura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaricoCopertura.Location = New System.Drawing.Point(141, 195)
        Me.CaricoCopertura.MantieniColore = False
        Me.CaricoCopertura.Multiline = True
        Me.CaricoCopertura.Name = "CaricoCopertura"
        Me.CaricoCopertura.NumeroCifreDecimali = 2
        Me.CaricoCopertura.SempreDecimali = False
        Me.CaricoCopertura.Size = New System.Drawing.Size(60, 19)
        Me.CaricoCopertura.TabIndex = 143
        Me.CaricoCopertura.Text = "0.00"
        Me.CaricoCopertura.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CaricoCopertura.Tronca = True
        Me.CaricoCopertura.Valore = 0.0R
        Me.CaricoCopertura.ValoreMassimo = 20.0R
        Me.CaricoCopertura.ValoreMinimo = 0.0R
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(10, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(320, 19)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "Categoria ambiente impalcato sottostante"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(10, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 20)
        Me.Label7.TabIndex = 137
        Me.Label7.Text = "Tipo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbAttenzione3
        '
        Me.lbAttenzione3.BackColor = System.Drawing.Color.Transparent
        Me.lbAttenzione3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAttenzione3.ForeColor = System.Drawing.Color.Black
        Me.lbAttenzione3.Location = New System.Drawing.Point(199, 195)
        Me.lbAttenzione3.Name = "lbAttenzione3"
        Me.lbAttenzione3.Size = New System.Drawing.Size(140, 19)
        Me.lbAttenzione3.TabIndex = 139
        Me.lbAttenzione3.Text = "(da Categoria ambiente)"
        Me.lbAttenzione3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CATEGORIA_COPERTURA
        '
        Me.CATEGORIA_COPERTURA.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CATEGORIA_COPERTURA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CATEGORIA_COPERTURA.FormattingEnabled = True
        Me.CATEGORIA_COPERTURA.Items.AddRange(New Object() {"1A - Ambienti ad uso residenziale", "1B - Uffici aperti al pubblico", "1C - Ambienti suscettibili di affollamento", "2 - Balconi e scale comuni", "3A - Ospedali, prigioni ecc.", "3B - Bagni pubblici", "3C - Tribune con posti fissi", "3D - Tribune senza posti fissi", "4A - Rimesse di automezzi di peso < 30 KN", "4B - Rimesse di automezzi di peso > 30 KN", "4C - Corsie di manovra", "4D - Strutture in copertura", "6 - Solai a terrazze non praticabili"})
        Me.CATEGORIA_COPERTURA.Location = New System.Drawing.Point(85, 107)
        Me.CATEGORIA_COPERTURA.Name = "CATEGORIA_COPERTURA"
        Me.CATEGORIA_COPERTURA.Size = New System.Drawing.Size(50, 22)
        Me.CATEGORIA_COPERTURA.TabIndex = 141
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Crimson
        Me.Label23.Location = New System.Drawing.Point(27, 36)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 18)
        Me.Label23.TabIndex = 65
        Me.Label23.Text = "q ="
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Crimson
        Me.Label24.Location = New System.Drawing.Point(27, 60)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 18)
        Me.Label24.TabIndex = 66
        Me.Label24.Text = "q ="
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Crimson
        Me.Label25.Location = New System.Drawing.Point(27, 150)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 18)
        Me.Label25.TabIndex = 67
        Me.Label25.Text = "q ="
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sovraccarico_H2
        '
        Me.Sovraccarico_H2.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico_H2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico_H2.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico_H2.Location = New System.Drawing.Point(85, 60)
        Me.Sovraccarico_H2.Name = "Sovraccarico_H2"
        Me.Sovraccarico_H2.Size = New System.Drawing.Size(245, 19)
        Me.Sovraccarico_H2.TabIndex = 38
        Me.Sovraccarico_H2.Text = "Sovraccarico non permanente"
        '
        'Sovraccarico_H1
        '
        Me.Sovraccarico_H1.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.Sovraccarico_H1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sovraccarico_H1.ForeColor = System.Drawing.Color.Blue
        Me.Sovraccarico_H1.Location = New System.Drawing.Point(85, 36)
        Me.Sovraccarico_H1.Name = "Sovraccarico_H1"
        Me.Sovraccarico_H1.Size = New System.Drawing.Size(245, 18)
        Me.Sovraccarico_H1.TabIndex = 37
        Me.Sovraccarico_H1.Text = "Neve su copertura"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(85, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(245, 19)
        Me.Label8.TabIndex = 136
        Me.Label8.Text = "Fenomeni variabili esistenti sulla copertura"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ELST_00_Carichi_Accidentali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(390, 414)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabdellePosizioni)
        Me.Controls.Add(Me.gbPosizioni)
        Me.Controls.Add(Me.ESCI)
        Me.Controls.Add(Me.gbCaricoTotale)
        Me.Controls.Add(Me.gbALTRICARICHI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_00_Carichi_Accidentali"
        Me.Text = "carichi accidentali"
        Me.gbALTRICARICHI.ResumeLayout(False)
        Me.gbALTRICARICHI.PerformLayout()
        Me.gbCaricoTotale.ResumeLayout(False)
        Me.gbCaricoTotale.PerformLayout()
        Me.gbPosizioni.ResumeLayout(False)
        Me.TabdellePosizioni.ResumeLayout(False)
        Me.Interpiano.ResumeLayout(False)
        Me.Interpiano.PerformLayout()
        Me.Sottotetto.ResumeLayout(False)
        Me.Sottotetto.PerformLayout()
        Me.Copertura.ResumeLayout(False)
        Me.Copertura.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents gbALTRICARICHI As System.Windows.Forms.GroupBox
    Friend WithEvents gbCaricoTotale As System.Windows.Forms.GroupBox
    Friend WithEvents ESCI As System.Windows.Forms.Button
    Friend WithEvents lbAttenzione1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gbPosizioni As System.Windows.Forms.GroupBox
    Friend WithEvents PosizioneImpalcato_3 As Opzione.opzione
    Friend WithEvents PosizioneImpalcato_2 As Opzione.opzione
    Friend WithEvents PosizioneImpalcato_1 As Opzione.opzione
    Friend WithEvents TabdellePosizioni As System.Windows.Forms.TabControl
    Friend WithEvents Interpiano As System.Windows.Forms.TabPage
    Friend WithEvents Sottotetto As System.Windows.Forms.TabPage
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Copertura As System.Windows.Forms.TabPage
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Sovraccarico_I1 As Opzione.opzione
    Friend WithEvents Sovraccarico_I2 As Opzione.opzione
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Sovraccarico_H1 As Opzione.opzione
    Friend WithEvents Sovraccarico_H2 As Opzione.opzione
    Friend WithEvents Sovraccarico_H3 As Opzione.opzione
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbAmbiente As System.Windows.Forms.Label
    Friend WithEvents CATEGORIA_Interpiano As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblAmbiente_Sottotetto As System.Windows.Forms.Label
    Friend WithEvents Categoria_Sottotetto As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbAttenzione2 As System.Windows.Forms.Label
    Friend WithEvents lbAttenzione3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblAmbiente_Copertura As System.Windows.Forms.Label
    Friend WithEvents CATEGORIA_COPERTURA As System.Windows.Forms.ComboBox
    Friend WithEvents CaricoInterpiano As BoxN.BoxN
    Friend WithEvents CaricoSottotetto As BoxN.BoxN
    Friend WithEvents CaricoCopertura As BoxN.BoxN
    Friend WithEvents AltriSovraccarichi As BoxN.BoxN
    Friend WithEvents CaricoTotale As BoxN.BoxN
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
