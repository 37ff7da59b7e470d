Partial Public NotInheritable Class CarichiPermanenti_SLU
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fraSpecificaCarichi_7 = New System.Windows.Forms.GroupBox
        Me.SetBoxValue37(New BoxNumerico.BoxNumerico)
        Me.SetOptionValue36(New Opzione.opzione)
        Me.SetOptionValue32(New Opzione.opzione)
        Me.SetOptionValue33(New Opzione.opzione)
        Me.SetOptionValue34(New Opzione.opzione)
        Me.SetOptionValue35(New Opzione.opzione)
        Me.SetOptionValue31(New Opzione.opzione)
        Me.SetOptionValue30(New Opzione.opzione)
        Me.SetOptionValue29(New Opzione.opzione)
        Me.SetOptionValue28(New Opzione.opzione)
        Me.SetOptionValue27(New Opzione.opzione)
        Me.SetOptionValue26(New Opzione.opzione)
        Me.SetOptionValue25(New Opzione.opzione)
        Me.SetOptionValue22(New Opzione.opzione)
        Me.SetOptionValue21(New Opzione.opzione)
        Me.SetOptionValue20(New Opzione.opzione)
        Me.SetOptionValue24(New Opzione.opzione)
        Me.SetOptionValue23(New Opzione.opzione)
        Me.fraSpecificaCarichi_6 = New System.Windows.Forms.GroupBox
        Me.SetBoxValue19(New BoxNumerico.BoxNumerico)
        Me.SetOptionValue18(New Opzione.opzione)
        Me.SetOptionValue17(New Opzione.opzione)
        Me.SetOptionValue16(New Opzione.opzione)
        Me.fraSpecificaCarichi_2 = New System.Windows.Forms.GroupBox
        Me.SetCdManto(New BoxNumerico.BoxNumerico)
        Me.SetOptionB9(New Opzione.opzione)
        Me.SetOptionB8(New Opzione.opzione)
        Me.SetOptionB7(New Opzione.opzione)
        Me.SetOptionB6(New Opzione.opzione)
        Me.SetOptionB5(New Opzione.opzione)
        Me.SetOptionB4(New Opzione.opzione)
        Me.SetOptionB3(New Opzione.opzione)
        Me.SetOptionB2(New Opzione.opzione)
        Me.SetOptionB1(New Opzione.opzione)
        Me.fraSpecificaCarichi_3 = New System.Windows.Forms.GroupBox
        Me.SetContentPanel(New System.Windows.Forms.Panel)
        Me.lblMassetto0 = New System.Windows.Forms.Label
        Me.SetBoxValue05(New BoxNumerico.BoxNumerico)
        Me.SetBoxValue06(New BoxNumerico.BoxNumerico)
        Me.SetOptionValue04(New Opzione.opzione)
        Me.SetOptionValue03(New Opzione.opzione)
        Me.SetOptionValue02(New Opzione.opzione)
        Me.SetOptionValue01(New Opzione.opzione)
        Me.SetOptionC1(New Opzione.opzione)
        Me.fraSpecificaCarichi_4 = New System.Windows.Forms.GroupBox
        Me.SetBoxValue15(New BoxNumerico.BoxNumerico)
        Me.SetBoxValue11(New BoxNumerico.BoxNumerico)
        Me.SetOptionValue14(New Opzione.opzione)
        Me.SetOptionValue09(New Opzione.opzione)
        Me.SetOptionValue13(New Opzione.opzione)
        Me.SetOptionValue12(New Opzione.opzione)
        Me.SetOptionValue08(New Opzione.opzione)
        Me.SetBoxValue10(New BoxNumerico.BoxNumerico)
        Me.SetOptionValue07(New Opzione.opzione)
        Me.fraRIPARTITI = New System.Windows.Forms.GroupBox
        Me.SetCaricoF(New BoxNumerico.BoxNumerico)
        Me.SetCaricoB(New BoxNumerico.BoxNumerico)
        Me.SetCaricoC(New BoxNumerico.BoxNumerico)
        Me.SetCaricoE(New BoxNumerico.BoxNumerico)
        Me.SetCaricoD(New BoxNumerico.BoxNumerico)
        Me.SetCaricoA(New BoxNumerico.BoxNumerico)
        Me.CaptionLabel8 = New System.Windows.Forms.Label
        Me.CaptionLabel6 = New System.Windows.Forms.Label
        Me.CaptionLabel4 = New System.Windows.Forms.Label
        Me.CaptionLabel3 = New System.Windows.Forms.Label
        Me.CaptionLabel7 = New System.Windows.Forms.Label
        Me.CaptionLabel2 = New System.Windows.Forms.Label
        Me.SetSchedeSovraccarichi(New System.Windows.Forms.TabControl)
        Me.SetTabA(New System.Windows.Forms.TabPage)
        Me.SetTabB(New System.Windows.Forms.TabPage)
        Me.SetTabC(New System.Windows.Forms.TabPage)
        Me.SetTabD(New System.Windows.Forms.TabPage)
        Me.SetTabE(New System.Windows.Forms.TabPage)
        Me.SetCaptionLabel(New System.Windows.Forms.Label)
        Me.SetActionButton(New System.Windows.Forms.Button)
        Me.fraSpecificaCarichi_7.SuspendLayout()
        Me.fraSpecificaCarichi_6.SuspendLayout()
        Me.fraSpecificaCarichi_2.SuspendLayout()
        Me.fraSpecificaCarichi_3.SuspendLayout()
        Me.GetContentPanel().SuspendLayout()
        Me.fraSpecificaCarichi_4.SuspendLayout()
        Me.fraRIPARTITI.SuspendLayout()
        Me.GetSchedeSovraccarichi().SuspendLayout()
        Me.GetTabA().SuspendLayout()
        Me.GetTabB().SuspendLayout()
        Me.GetTabC().SuspendLayout()
        Me.GetTabD().SuspendLayout()
        Me.GetTabE().SuspendLayout()
        Me.SuspendLayout()
        '
        'fraSpecificaCarichi_7
        '
        Me.fraSpecificaCarichi_7.BackColor = System.Drawing.Color.Transparent
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetBoxValue37())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue36())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue32())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue33())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue34())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue35())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue31())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue30())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue29())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue28())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue27())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue26())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue25())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue22())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue21())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue20())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue24())
        Me.fraSpecificaCarichi_7.Controls.Add(Me.GetOptionValue23())
        Me.fraSpecificaCarichi_7.ForeColor = System.Drawing.Color.Blue
        Me.fraSpecificaCarichi_7.Location = New System.Drawing.Point(16, 10)
        Me.fraSpecificaCarichi_7.Name = "fraSpecificaCarichi_7"
        Me.fraSpecificaCarichi_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSpecificaCarichi_7.Size = New System.Drawing.Size(451, 232)
        Me.fraSpecificaCarichi_7.TabIndex = 81
        Me.fraSpecificaCarichi_7.TabStop = False
        Me.fraSpecificaCarichi_7.Text = "Carichi permanenti portati"
        '
        'E_PERM_7_TER
        '
        Me.GetBoxValue37().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxValue37().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxValue37().ConsentiZero = True
        Me.GetBoxValue37().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxValue37().Location = New System.Drawing.Point(241, 166)
        Me.GetBoxValue37().MantieniColore = False
        Me.GetBoxValue37().Multiline = True
        Me.GetBoxValue37().Name = "E_PERM_7_TER"
        Me.GetBoxValue37().NumeroCifreDecimali = 2
        Me.GetBoxValue37().SempreDecimali = False
        Me.GetBoxValue37().Size = New System.Drawing.Size(70, 23)
        Me.GetBoxValue37().TabIndex = 111
        Me.GetBoxValue37().Text = "0.00"
        Me.GetBoxValue37().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxValue37().Valore = 0
        Me.GetBoxValue37().ValoreMassimo = 5
        Me.GetBoxValue37().ValoreMinimo = 0
        '
        'cmbPerm_7_2_t
        '
        Me.GetOptionValue36().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue36().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue36().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue36().Location = New System.Drawing.Point(182, 140)
        Me.GetOptionValue36().Name = "cmbPerm_7_2_t"
        Me.GetOptionValue36().Size = New System.Drawing.Size(272, 20)
        Me.GetOptionValue36().TabIndex = 110
        Me.GetOptionValue36().Text = "Carico permanente non strutturale codice N50 addizionale (Kn/m^2)"
        '
        'cmbPerm_7_1_t
        '
        Me.GetOptionValue32().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue32().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue32().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue32().Location = New System.Drawing.Point(182, 120)
        Me.GetOptionValue32().Name = "cmbPerm_7_1_t"
        Me.GetOptionValue32().Size = New System.Drawing.Size(272, 20)
        Me.GetOptionValue32().TabIndex = 109
        Me.GetOptionValue32().Text = "Carico permanente non strutturale codice N50 base (Kn/m^2)"
        '
        'cmbPerm_23_700
        '
        Me.GetOptionValue33().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue33().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue33().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue33().Location = New System.Drawing.Point(182, 100)
        Me.GetOptionValue33().Name = "cmbPerm_23_700"
        Me.GetOptionValue33().Size = New System.Drawing.Size(272, 20)
        Me.GetOptionValue33().TabIndex = 108
        Me.GetOptionValue33().Text = "Solaio in legno abaco SL700 (kN/m^2)"
        '
        'cmbPerm_23_450
        '
        Me.GetOptionValue34().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue34().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue34().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue34().Location = New System.Drawing.Point(182, 80)
        Me.GetOptionValue34().Name = "cmbPerm_23_450"
        Me.GetOptionValue34().Size = New System.Drawing.Size(272, 20)
        Me.GetOptionValue34().TabIndex = 107
        Me.GetOptionValue34().Text = "Solaio in legno abaco SL450 (kN/m^2)"
        '
        'cmbPerm_Murat_t
        '
        Me.GetOptionValue35().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue35().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue35().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue35().Location = New System.Drawing.Point(182, 60)
        Me.GetOptionValue35().Name = "cmbPerm_Murat_t"
        Me.GetOptionValue35().Size = New System.Drawing.Size(272, 20)
        Me.GetOptionValue35().TabIndex = 106
        Me.GetOptionValue35().Text = "Muratura (Kn/m^2)"
        '
        'cmbPerm_Mattoni_Alveolat_t
        '
        Me.GetOptionValue31().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue31().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue31().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue31().Location = New System.Drawing.Point(182, 40)
        Me.GetOptionValue31().Name = "cmbPerm_Mattoni_Alveolat_t"
        Me.GetOptionValue31().Size = New System.Drawing.Size(272, 20)
        Me.GetOptionValue31().TabIndex = 105
        Me.GetOptionValue31().Text = "Mattoni Alveolati spessore (cm)"
        '
        'cmbPerm_Bl_Cls_t
        '
        Me.GetOptionValue30().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue30().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue30().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue30().Location = New System.Drawing.Point(182, 20)
        Me.GetOptionValue30().Name = "cmbPerm_Bl_Cls_t"
        Me.GetOptionValue30().Size = New System.Drawing.Size(272, 20)
        Me.GetOptionValue30().TabIndex = 104
        Me.GetOptionValue30().Text = "Blocchi in calcestruzzo (cm)"
        '
        'cmbPerm_Bl_Cls_all_t
        '
        Me.GetOptionValue29().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue29().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue29().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue29().Location = New System.Drawing.Point(16, 200)
        Me.GetOptionValue29().Name = "cmbPerm_Bl_Cls_all_t"
        Me.GetOptionValue29().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue29().TabIndex = 103
        Me.GetOptionValue29().Text = "Blocchi in cls e alleggerito"
        '
        'cmbPerm_Acciaio_t
        '
        Me.GetOptionValue28().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue28().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue28().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue28().Location = New System.Drawing.Point(16, 180)
        Me.GetOptionValue28().Name = "cmbPerm_Acciaio_t"
        Me.GetOptionValue28().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue28().TabIndex = 102
        Me.GetOptionValue28().Text = "Acciaio"
        '
        'cmbPerm_controlli_t
        '
        Me.GetOptionValue27().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue27().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue27().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue27().Location = New System.Drawing.Point(16, 120)
        Me.GetOptionValue27().Name = "cmbPerm_controlli_t"
        Me.GetOptionValue27().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue27().TabIndex = 101
        Me.GetOptionValue27().Text = "Intonaco"
        '
        'cmbPerm_amplatamento_t
        '
        Me.GetOptionValue26().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue26().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue26().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue26().Location = New System.Drawing.Point(16, 100)
        Me.GetOptionValue26().Name = "cmbPerm_amplatamento_t"
        Me.GetOptionValue26().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue26().TabIndex = 100
        Me.GetOptionValue26().Text = "Massetto"
        '
        'cmbPerm_Ls_10_N50sp
        '
        Me.GetOptionValue25().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue25().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue25().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue25().Location = New System.Drawing.Point(16, 80)
        Me.GetOptionValue25().Name = "cmbPerm_Ls_10_N50sp"
        Me.GetOptionValue25().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue25().TabIndex = 99
        Me.GetOptionValue25().Text = "Laterizio spessore cm10"
        '
        'cmbPerm_Ls_7_N50sp
        '
        Me.GetOptionValue22().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue22().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue22().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue22().Location = New System.Drawing.Point(16, 60)
        Me.GetOptionValue22().Name = "cmbPerm_Ls_7_N50sp"
        Me.GetOptionValue22().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue22().TabIndex = 98
        Me.GetOptionValue22().Text = "Laterizio spessore cm7"
        Me.GetOptionValue21().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue21().Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue21().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue21().Location = New System.Drawing.Point(16, 40)
        Me.GetOptionValue21().Name = ""
        Me.GetOptionValue21().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue21().TabIndex = 97
        Me.GetOptionValue21().Text = ""
        Me.GetOptionValue20().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue20().Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue20().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue20().Location = New System.Drawing.Point(16, 20)
        Me.GetOptionValue20().Name = ""
        Me.GetOptionValue20().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue20().TabIndex = 96
        Me.GetOptionValue20().Text = ""
        Me.GetOptionValue24().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue24().Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue24().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue24().Location = New System.Drawing.Point(16, 160)
        Me.GetOptionValue24().Name = ""
        Me.GetOptionValue24().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue24().TabIndex = 95
        Me.GetOptionValue24().Text = ""
        Me.GetOptionValue23().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue23().Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue23().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue23().Location = New System.Drawing.Point(16, 140)
        Me.GetOptionValue23().Name = ""
        Me.GetOptionValue23().Size = New System.Drawing.Size(168, 20)
        Me.GetOptionValue23().TabIndex = 94
        Me.GetOptionValue23().Text = ""
        '
        'fraSpecificaCarichi_6
        '
        Me.fraSpecificaCarichi_6.BackColor = System.Drawing.Color.Transparent
        Me.fraSpecificaCarichi_6.Controls.Add(Me.GetBoxValue19())
        Me.fraSpecificaCarichi_6.Controls.Add(Me.GetOptionValue18())
        Me.fraSpecificaCarichi_6.Controls.Add(Me.GetOptionValue17())
        Me.fraSpecificaCarichi_6.Controls.Add(Me.GetOptionValue16())
        Me.fraSpecificaCarichi_6.ForeColor = System.Drawing.Color.Blue
        Me.fraSpecificaCarichi_6.Location = New System.Drawing.Point(21, 49)
        Me.fraSpecificaCarichi_6.Name = "fraSpecificaCarichi_6"
        Me.fraSpecificaCarichi_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSpecificaCarichi_6.Size = New System.Drawing.Size(408, 154)
        Me.fraSpecificaCarichi_6.TabIndex = 78
        Me.fraSpecificaCarichi_6.TabStop = False
        Me.fraSpecificaCarichi_6.Text = "CARICHI PERMANENTI PORTATI"
        '
        'E_PERM_6_TER
        '
        Me.GetBoxValue19().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxValue19().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxValue19().ConsentiZero = True
        Me.GetBoxValue19().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxValue19().Location = New System.Drawing.Point(240, 76)
        Me.GetBoxValue19().MantieniColore = False
        Me.GetBoxValue19().Multiline = True
        Me.GetBoxValue19().Name = "E_PERM_6_TER"
        Me.GetBoxValue19().NumeroCifreDecimali = 2
        Me.GetBoxValue19().SempreDecimali = False
        Me.GetBoxValue19().Size = New System.Drawing.Size(70, 23)
        Me.GetBoxValue19().TabIndex = 59
        Me.GetBoxValue19().Text = "0.00"
        Me.GetBoxValue19().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxValue19().Valore = 0
        Me.GetBoxValue19().ValoreMassimo = 2
        Me.GetBoxValue19().ValoreMinimo = 0
        '
        'cmbPerm_6_2_t
        '
        Me.GetOptionValue18().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue18().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue18().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue18().Location = New System.Drawing.Point(16, 76)
        Me.GetOptionValue18().Name = "cmbPerm_6_2_t"
        Me.GetOptionValue18().Size = New System.Drawing.Size(228, 23)
        Me.GetOptionValue18().TabIndex = 55
        Me.GetOptionValue18().Text = "Tramezze codice N42 (kN/m^2)"
        '
        'cmbPerm_6_1_t
        '
        Me.GetOptionValue17().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue17().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue17().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue17().Location = New System.Drawing.Point(16, 53)
        Me.GetOptionValue17().Name = "cmbPerm_6_1_t"
        Me.GetOptionValue17().Size = New System.Drawing.Size(240, 23)
        Me.GetOptionValue17().TabIndex = 54
        Me.GetOptionValue17().Text = "Tavolato di legno codice N41 (kN/m^2)"
        Me.GetOptionValue16().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue16().Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue16().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue16().Location = New System.Drawing.Point(16, 30)
        Me.GetOptionValue16().Name = ""
        Me.GetOptionValue16().Size = New System.Drawing.Size(240, 23)
        Me.GetOptionValue16().TabIndex = 53
        Me.GetOptionValue16().Text = ""
        '
        'fraSpecificaCarichi_2
        '
        Me.fraSpecificaCarichi_2.BackColor = System.Drawing.Color.Transparent
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetCdManto())
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetOptionB9())
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetOptionB8())
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetOptionB7())
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetOptionB6())
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetOptionB5())
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetOptionB4())
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetOptionB3())
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetOptionB2())
        Me.fraSpecificaCarichi_2.Controls.Add(Me.GetOptionB1())
        Me.fraSpecificaCarichi_2.ForeColor = System.Drawing.Color.Blue
        Me.fraSpecificaCarichi_2.Location = New System.Drawing.Point(21, 14)
        Me.fraSpecificaCarichi_2.Name = "fraSpecificaCarichi_2"
        Me.fraSpecificaCarichi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSpecificaCarichi_2.Size = New System.Drawing.Size(374, 224)
        Me.fraSpecificaCarichi_2.TabIndex = 77
        Me.fraSpecificaCarichi_2.TabStop = False
        Me.fraSpecificaCarichi_2.Text = "CARICHI PERMANENTI PORTATI"
        '
        'E_PERM_2_TER
        '
        Me.GetCdManto().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetCdManto().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetCdManto().ConsentiZero = True
        Me.GetCdManto().Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCdManto().Location = New System.Drawing.Point(157, 180)
        Me.GetCdManto().MantieniColore = False
        Me.GetCdManto().Multiline = True
        Me.GetCdManto().Name = "E_PERM_2_TER"
        Me.GetCdManto().NumeroCifreDecimali = 2
        Me.GetCdManto().SempreDecimali = False
        Me.GetCdManto().Size = New System.Drawing.Size(80, 22)
        Me.GetCdManto().TabIndex = 65
        Me.GetCdManto().Text = "0.00"
        Me.GetCdManto().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetCdManto().Valore = 0
        Me.GetCdManto().ValoreMassimo = 5
        Me.GetCdManto().ValoreMinimo = 0
        '
        'cmbPerm_2_23_2_t
        '
        Me.GetOptionB9().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionB9().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionB9().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionB9().Location = New System.Drawing.Point(8, 180)
        Me.GetOptionB9().Name = "cmbPerm_2_23_2_t"
        Me.GetOptionB9().Size = New System.Drawing.Size(208, 23)
        Me.GetOptionB9().TabIndex = 64
        Me.GetOptionB9().Text = "Solaio in laterizio armato"
        '
        'cmbPerm_2_2_t
        '
        Me.GetOptionB8().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionB8().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionB8().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionB8().Location = New System.Drawing.Point(8, 160)
        Me.GetOptionB8().Name = "cmbPerm_2_2_t"
        Me.GetOptionB8().Size = New System.Drawing.Size(360, 23)
        Me.GetOptionB8().TabIndex = 63
        Me.GetOptionB8().Text = "Solai in laterizio su travetti latero-cementizii"
        '
        'cmbPerm_2_23_t
        '
        Me.GetOptionB7().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionB7().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionB7().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionB7().Location = New System.Drawing.Point(8, 140)
        Me.GetOptionB7().Name = "cmbPerm_2_23_t"
        Me.GetOptionB7().Size = New System.Drawing.Size(360, 23)
        Me.GetOptionB7().TabIndex = 62
        Me.GetOptionB7().Text = "Solai di legno (abachi SL 450/700 CNR-UNI10074)"
        '
        'cmbPerm_2_1c_t
        '
        Me.GetOptionB6().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionB6().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionB6().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionB6().Location = New System.Drawing.Point(8, 120)
        Me.GetOptionB6().Name = "cmbPerm_2_1c_t"
        Me.GetOptionB6().Size = New System.Drawing.Size(360, 23)
        Me.GetOptionB6().TabIndex = 61
        Me.GetOptionB6().Text = "Mattone pieno unif. asi. a faccia vista foratura inf. 15%"
        '
        'cmbPerm_2_1b_t
        '
        Me.GetOptionB5().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionB5().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionB5().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionB5().Location = New System.Drawing.Point(8, 100)
        Me.GetOptionB5().Name = "cmbPerm_2_1b_t"
        Me.GetOptionB5().Size = New System.Drawing.Size(360, 23)
        Me.GetOptionB5().TabIndex = 60
        Me.GetOptionB5().Text = "Mattone forato Nor. sconosc. foratura sup. 45%"
        '
        'cmbPerm_2_12_t
        '
        Me.GetOptionB4().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionB4().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionB4().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionB4().Location = New System.Drawing.Point(8, 80)
        Me.GetOptionB4().Name = "cmbPerm_2_12_t"
        Me.GetOptionB4().Size = New System.Drawing.Size(360, 23)
        Me.GetOptionB4().TabIndex = 59
        Me.GetOptionB4().Text = "Gesso spess. min. 15 mmq. lt 14 kg/mq 1 cm"
        '
        'cmbPerm_2_11_t
        '
        Me.GetOptionB3().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionB3().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionB3().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionB3().Location = New System.Drawing.Point(8, 60)
        Me.GetOptionB3().Name = "cmbPerm_2_11_t"
        Me.GetOptionB3().Size = New System.Drawing.Size(360, 23)
        Me.GetOptionB3().TabIndex = 58
        Me.GetOptionB3().Text = "Dimidio mattone per rintrancatura"
        '
        'cmbPerm_2_10b_t
        '
        Me.GetOptionB2().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionB2().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionB2().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionB2().Location = New System.Drawing.Point(8, 40)
        Me.GetOptionB2().Name = "cmbPerm_2_10b_t"
        Me.GetOptionB2().Size = New System.Drawing.Size(360, 23)
        Me.GetOptionB2().TabIndex = 57
        Me.GetOptionB2().Text = "Blocchi in calcestruzzo 25 kg/cm3. cm. 25x38"
        '
        'cmbPerm_2_10a_t
        '
        Me.GetOptionB1().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionB1().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionB1().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionB1().Location = New System.Drawing.Point(8, 20)
        Me.GetOptionB1().Name = "cmbPerm_2_10a_t"
        Me.GetOptionB1().Size = New System.Drawing.Size(360, 23)
        Me.GetOptionB1().TabIndex = 56
        Me.GetOptionB1().Text = "Blocchi in cls. cellulare autoclavato lt<800 cm 20"
        '
        'fraSpecificaCarichi_3
        '
        Me.fraSpecificaCarichi_3.BackColor = System.Drawing.Color.Transparent
        Me.fraSpecificaCarichi_3.Controls.Add(Me.GetBoxValue06())
        Me.fraSpecificaCarichi_3.Controls.Add(Me.GetOptionValue04())
        Me.fraSpecificaCarichi_3.Controls.Add(Me.GetOptionValue03())
        Me.fraSpecificaCarichi_3.Controls.Add(Me.GetOptionValue02())
        Me.fraSpecificaCarichi_3.Controls.Add(Me.GetOptionValue01())
        Me.fraSpecificaCarichi_3.Controls.Add(Me.GetOptionC1())
        Me.fraSpecificaCarichi_3.ForeColor = System.Drawing.Color.Blue
        Me.fraSpecificaCarichi_3.Location = New System.Drawing.Point(13, 32)
        Me.fraSpecificaCarichi_3.Name = "fraSpecificaCarichi_3"
        Me.fraSpecificaCarichi_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSpecificaCarichi_3.Size = New System.Drawing.Size(305, 153)
        Me.fraSpecificaCarichi_3.TabIndex = 76
        Me.fraSpecificaCarichi_3.TabStop = False
        Me.fraSpecificaCarichi_3.Text = "CARICHI PERMANENTI PORTATI"
        '
        'Panel11
        '
        Me.GetContentPanel().BackColor = System.Drawing.Color.Azure
        Me.GetContentPanel().Controls.Add(Me.lblMassetto0)
        Me.GetContentPanel().Controls.Add(Me.GetBoxValue05())
        Me.GetContentPanel().Location = New System.Drawing.Point(324, 37)
        Me.GetContentPanel().Name = "Panel11"
        Me.GetContentPanel().Size = New System.Drawing.Size(129, 85)
        Me.GetContentPanel().TabIndex = 42
        '
        'lblMassetto0
        '
        Me.lblMassetto0.BackColor = System.Drawing.Color.Transparent
        Me.lblMassetto0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMassetto0.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMassetto0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMassetto0.Location = New System.Drawing.Point(8, 7)
        Me.lblMassetto0.Name = "lblMassetto0"
        Me.lblMassetto0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMassetto0.Size = New System.Drawing.Size(94, 39)
        Me.lblMassetto0.TabIndex = 25
        Me.lblMassetto0.Text = "perm_3_0 (daN/m^2)"
        Me.lblMassetto0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E_PERM_3_0
        '
        Me.GetBoxValue05().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxValue05().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxValue05().ConsentiZero = True
        Me.GetBoxValue05().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxValue05().Location = New System.Drawing.Point(41, 49)
        Me.GetBoxValue05().MantieniColore = False
        Me.GetBoxValue05().Multiline = True
        Me.GetBoxValue05().Name = "E_PERM_3_0"
        Me.GetBoxValue05().NumeroCifreDecimali = 2
        Me.GetBoxValue05().SempreDecimali = False
        Me.GetBoxValue05().Size = New System.Drawing.Size(47, 23)
        Me.GetBoxValue05().TabIndex = 35
        Me.GetBoxValue05().Text = "0.00"
        Me.GetBoxValue05().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxValue05().Valore = 0
        Me.GetBoxValue05().ValoreMassimo = 1000
        Me.GetBoxValue05().ValoreMinimo = 0
        '
        'PERM_3_C
        '
        Me.GetBoxValue06().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxValue06().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxValue06().ConsentiZero = True
        Me.GetBoxValue06().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxValue06().Location = New System.Drawing.Point(182, 113)
        Me.GetBoxValue06().MantieniColore = False
        Me.GetBoxValue06().Multiline = True
        Me.GetBoxValue06().Name = "PERM_3_C"
        Me.GetBoxValue06().NumeroCifreDecimali = 2
        Me.GetBoxValue06().SempreDecimali = False
        Me.GetBoxValue06().Size = New System.Drawing.Size(72, 23)
        Me.GetBoxValue06().TabIndex = 41
        Me.GetBoxValue06().Text = "0.00"
        Me.GetBoxValue06().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxValue06().Valore = 0
        Me.GetBoxValue06().ValoreMassimo = 2
        Me.GetBoxValue06().ValoreMinimo = 0
        '
        'cmbPerm_3_5_t
        '
        Me.GetOptionValue04().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue04().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue04().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue04().Location = New System.Drawing.Point(19, 113)
        Me.GetOptionValue04().Name = "cmbPerm_3_5_t"
        Me.GetOptionValue04().Size = New System.Drawing.Size(224, 20)
        Me.GetOptionValue04().TabIndex = 40
        Me.GetOptionValue04().Text = "Elemento aggiuntivo (kN/m)"
        '
        'cmbPerm_3_4_t
        '
        Me.GetOptionValue03().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue03().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue03().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue03().Location = New System.Drawing.Point(19, 90)
        Me.GetOptionValue03().Name = "cmbPerm_3_4_t"
        Me.GetOptionValue03().Size = New System.Drawing.Size(288, 23)
        Me.GetOptionValue03().TabIndex = 39
        Me.GetOptionValue03().Text = "Intonaco di calce e gesso (Kn/m^2)"
        '
        'cmbPerm_3_3_t
        '
        Me.GetOptionValue02().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue02().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue02().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue02().Location = New System.Drawing.Point(19, 67)
        Me.GetOptionValue02().Name = "cmbPerm_3_3_t"
        Me.GetOptionValue02().Size = New System.Drawing.Size(288, 23)
        Me.GetOptionValue02().TabIndex = 38
        Me.GetOptionValue02().Text = "Massetto (Kn/m^2)"
        '
        'cmbPerm_3_2_t
        '
        Me.GetOptionValue01().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue01().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue01().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue01().Location = New System.Drawing.Point(19, 44)
        Me.GetOptionValue01().Name = "cmbPerm_3_2_t"
        Me.GetOptionValue01().Size = New System.Drawing.Size(288, 23)
        Me.GetOptionValue01().TabIndex = 37
        Me.GetOptionValue01().Text = "Pavimento in pietra (Kn/m^2)"
        '
        'cmbPerm_3_1_t
        '
        Me.GetOptionC1().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionC1().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionC1().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionC1().Location = New System.Drawing.Point(19, 21)
        Me.GetOptionC1().Name = "cmbPerm_3_1_t"
        Me.GetOptionC1().Size = New System.Drawing.Size(288, 23)
        Me.GetOptionC1().TabIndex = 36
        Me.GetOptionC1().Text = "Pavimento in terracotta (Kn/m^2)"
        '
        'fraSpecificaCarichi_4
        '
        Me.fraSpecificaCarichi_4.BackColor = System.Drawing.Color.Transparent
        Me.fraSpecificaCarichi_4.Controls.Add(Me.GetBoxValue15())
        Me.fraSpecificaCarichi_4.Controls.Add(Me.GetBoxValue11())
        Me.fraSpecificaCarichi_4.Controls.Add(Me.GetOptionValue14())
        Me.fraSpecificaCarichi_4.Controls.Add(Me.GetOptionValue09())
        Me.fraSpecificaCarichi_4.Controls.Add(Me.GetOptionValue13())
        Me.fraSpecificaCarichi_4.Controls.Add(Me.GetOptionValue12())
        Me.fraSpecificaCarichi_4.Controls.Add(Me.GetOptionValue08())
        Me.fraSpecificaCarichi_4.Controls.Add(Me.GetBoxValue10())
        Me.fraSpecificaCarichi_4.Controls.Add(Me.GetOptionValue07())
        Me.fraSpecificaCarichi_4.ForeColor = System.Drawing.Color.Blue
        Me.fraSpecificaCarichi_4.Location = New System.Drawing.Point(21, 16)
        Me.fraSpecificaCarichi_4.Name = "fraSpecificaCarichi_4"
        Me.fraSpecificaCarichi_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSpecificaCarichi_4.Size = New System.Drawing.Size(413, 220)
        Me.fraSpecificaCarichi_4.TabIndex = 75
        Me.fraSpecificaCarichi_4.TabStop = False
        Me.fraSpecificaCarichi_4.Text = "CARICHI PERMANENTI PORTATI"
        '
        'E_PERM_4_TER
        '
        Me.GetBoxValue15().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxValue15().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxValue15().ConsentiZero = True
        Me.GetBoxValue15().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxValue15().Location = New System.Drawing.Point(240, 139)
        Me.GetBoxValue15().MantieniColore = False
        Me.GetBoxValue15().Multiline = True
        Me.GetBoxValue15().Name = "E_PERM_4_TER"
        Me.GetBoxValue15().NumeroCifreDecimali = 2
        Me.GetBoxValue15().SempreDecimali = False
        Me.GetBoxValue15().Size = New System.Drawing.Size(80, 23)
        Me.GetBoxValue15().TabIndex = 41
        Me.GetBoxValue15().Text = "0.00"
        Me.GetBoxValue15().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxValue15().Valore = 0
        Me.GetBoxValue15().ValoreMassimo = 5000
        Me.GetBoxValue15().ValoreMinimo = 0
        '
        'PERM_4
        '
        Me.GetBoxValue11().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxValue11().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxValue11().ConsentiZero = True
        Me.GetBoxValue11().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxValue11().Location = New System.Drawing.Point(304, 47)
        Me.GetBoxValue11().MantieniColore = False
        Me.GetBoxValue11().Multiline = True
        Me.GetBoxValue11().Name = "PERM_4"
        Me.GetBoxValue11().NumeroCifreDecimali = 2
        Me.GetBoxValue11().SempreDecimali = False
        Me.GetBoxValue11().Size = New System.Drawing.Size(72, 23)
        Me.GetBoxValue11().TabIndex = 40
        Me.GetBoxValue11().Text = "0.00"
        Me.GetBoxValue11().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxValue11().Valore = 0
        Me.GetBoxValue11().ValoreMassimo = 100
        Me.GetBoxValue11().ValoreMinimo = 0
        '
        'cmbPerm_4_2_t
        '
        Me.GetOptionValue14().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue14().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue14().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue14().Location = New System.Drawing.Point(16, 139)
        Me.GetOptionValue14().Name = "cmbPerm_4_2_t"
        Me.GetOptionValue14().Size = New System.Drawing.Size(224, 23)
        Me.GetOptionValue14().TabIndex = 39
        Me.GetOptionValue14().Text = "Altezza elemento < 50 cm"
        '
        'cmbPerm_4_1_t
        '
        Me.GetOptionValue09().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue09().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue09().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue09().Location = New System.Drawing.Point(16, 70)
        Me.GetOptionValue09().Name = "cmbPerm_4_1_t"
        Me.GetOptionValue09().Size = New System.Drawing.Size(432, 23)
        Me.GetOptionValue09().TabIndex = 38
        Me.GetOptionValue09().Text = "Barriera stradale di sicurezza (kN/ml)"
        '
        'cmbPerm_4_3_t
        '
        Me.GetOptionValue13().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue13().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue13().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue13().Location = New System.Drawing.Point(16, 116)
        Me.GetOptionValue13().Name = "cmbPerm_4_3_t"
        Me.GetOptionValue13().Size = New System.Drawing.Size(432, 23)
        Me.GetOptionValue13().TabIndex = 37
        Me.GetOptionValue13().Text = "Marciapiede e relativa soletta in cls (kN/m)"
        Me.GetOptionValue12().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue12().Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue12().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue12().Location = New System.Drawing.Point(16, 93)
        Me.GetOptionValue12().Name = ""
        Me.GetOptionValue12().Size = New System.Drawing.Size(432, 23)
        Me.GetOptionValue12().TabIndex = 36
        Me.GetOptionValue12().Text = ""
        Me.GetOptionValue08().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue08().Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue08().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue08().Location = New System.Drawing.Point(16, 47)
        Me.GetOptionValue08().Name = ""
        Me.GetOptionValue08().Size = New System.Drawing.Size(288, 23)
        Me.GetOptionValue08().TabIndex = 35
        Me.GetOptionValue08().Text = ""
        '
        'E_PERM_4_1_t
        '
        Me.GetBoxValue10().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetBoxValue10().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetBoxValue10().ConsentiZero = True
        Me.GetBoxValue10().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetBoxValue10().Location = New System.Drawing.Point(304, 24)
        Me.GetBoxValue10().MantieniColore = False
        Me.GetBoxValue10().Multiline = True
        Me.GetBoxValue10().Name = "E_PERM_4_1_t"
        Me.GetBoxValue10().NumeroCifreDecimali = 2
        Me.GetBoxValue10().SempreDecimali = False
        Me.GetBoxValue10().Size = New System.Drawing.Size(72, 23)
        Me.GetBoxValue10().TabIndex = 34
        Me.GetBoxValue10().Text = "0.00"
        Me.GetBoxValue10().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetBoxValue10().Valore = 0
        Me.GetBoxValue10().ValoreMassimo = 100
        Me.GetBoxValue10().ValoreMinimo = 0
        '
        'cmbPerm_4_t
        '
        Me.GetOptionValue07().ColoreEvidenza = System.Drawing.Color.Maroon
        Me.GetOptionValue07().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetOptionValue07().ForeColor = System.Drawing.Color.Blue
        Me.GetOptionValue07().Location = New System.Drawing.Point(16, 24)
        Me.GetOptionValue07().Name = "cmbPerm_4_t"
        Me.GetOptionValue07().Size = New System.Drawing.Size(288, 23)
        Me.GetOptionValue07().TabIndex = 33
        Me.GetOptionValue07().Text = "Pietra di copertura (kN/m^2)"
        '
        'fraRIPARTITI
        '
        Me.fraRIPARTITI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRIPARTITI.Controls.Add(Me.GetCaricoF())
        Me.fraRIPARTITI.Controls.Add(Me.GetCaricoB())
        Me.fraRIPARTITI.Controls.Add(Me.GetCaricoC())
        Me.fraRIPARTITI.Controls.Add(Me.GetCaricoE())
        Me.fraRIPARTITI.Controls.Add(Me.GetCaricoD())
        Me.fraRIPARTITI.Controls.Add(Me.GetCaricoA())
        Me.fraRIPARTITI.Controls.Add(Me.CaptionLabel8)
        Me.fraRIPARTITI.Controls.Add(Me.CaptionLabel6)
        Me.fraRIPARTITI.Controls.Add(Me.CaptionLabel4)
        Me.fraRIPARTITI.Controls.Add(Me.CaptionLabel3)
        Me.fraRIPARTITI.Controls.Add(Me.CaptionLabel7)
        Me.fraRIPARTITI.Controls.Add(Me.CaptionLabel2)
        Me.fraRIPARTITI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRIPARTITI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fraRIPARTITI.Location = New System.Drawing.Point(23, 16)
        Me.fraRIPARTITI.Name = "fraRIPARTITI"
        Me.fraRIPARTITI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRIPARTITI.Size = New System.Drawing.Size(600, 110)
        Me.fraRIPARTITI.TabIndex = 83
        Me.fraRIPARTITI.TabStop = False
        Me.fraRIPARTITI.Text = "Carichi permanenti ripartiti"
        '
        'E_PERM_7_1_t
        '
        Me.GetCaricoF().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetCaricoF().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetCaricoF().ConsentiZero = True
        Me.GetCaricoF().Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCaricoF().Location = New System.Drawing.Point(487, 69)
        Me.GetCaricoF().MantieniColore = False
        Me.GetCaricoF().Multiline = True
        Me.GetCaricoF().Name = "E_PERM_7_1_t"
        Me.GetCaricoF().NumeroCifreDecimali = 2
        Me.GetCaricoF().SempreDecimali = False
        Me.GetCaricoF().Size = New System.Drawing.Size(70, 22)
        Me.GetCaricoF().TabIndex = 0
        Me.GetCaricoF().Text = "0.00"
        Me.GetCaricoF().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetCaricoF().Valore = 0
        Me.GetCaricoF().ValoreMassimo = 50
        Me.GetCaricoF().ValoreMinimo = 0
        '
        'E_PERM_7_2_t
        '
        Me.GetCaricoB().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetCaricoB().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetCaricoB().ConsentiZero = True
        Me.GetCaricoB().Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCaricoB().Location = New System.Drawing.Point(182, 47)
        Me.GetCaricoB().MantieniColore = False
        Me.GetCaricoB().Multiline = True
        Me.GetCaricoB().Name = "E_PERM_7_2_t"
        Me.GetCaricoB().NumeroCifreDecimali = 2
        Me.GetCaricoB().SempreDecimali = False
        Me.GetCaricoB().Size = New System.Drawing.Size(70, 22)
        Me.GetCaricoB().TabIndex = 64
        Me.GetCaricoB().Text = "0.00"
        Me.GetCaricoB().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetCaricoB().Valore = 0
        Me.GetCaricoB().ValoreMassimo = 50
        Me.GetCaricoB().ValoreMinimo = 0
        '
        'E_PERM_4_3_t
        '
        Me.GetCaricoC().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetCaricoC().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetCaricoC().ConsentiZero = True
        Me.GetCaricoC().Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCaricoC().Location = New System.Drawing.Point(182, 69)
        Me.GetCaricoC().MantieniColore = False
        Me.GetCaricoC().Multiline = True
        Me.GetCaricoC().Name = "E_PERM_4_3_t"
        Me.GetCaricoC().NumeroCifreDecimali = 2
        Me.GetCaricoC().SempreDecimali = False
        Me.GetCaricoC().Size = New System.Drawing.Size(70, 22)
        Me.GetCaricoC().TabIndex = 63
        Me.GetCaricoC().Text = "0.00"
        Me.GetCaricoC().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetCaricoC().Valore = 0
        Me.GetCaricoC().ValoreMassimo = 50
        Me.GetCaricoC().ValoreMinimo = 0
        '
        'E_PERM_4_2_t
        '
        Me.GetCaricoE().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetCaricoE().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetCaricoE().ConsentiZero = True
        Me.GetCaricoE().Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCaricoE().Location = New System.Drawing.Point(487, 47)
        Me.GetCaricoE().MantieniColore = False
        Me.GetCaricoE().Multiline = True
        Me.GetCaricoE().Name = "E_PERM_4_2_t"
        Me.GetCaricoE().NumeroCifreDecimali = 2
        Me.GetCaricoE().SempreDecimali = False
        Me.GetCaricoE().Size = New System.Drawing.Size(70, 22)
        Me.GetCaricoE().TabIndex = 61
        Me.GetCaricoE().Text = "0.00"
        Me.GetCaricoE().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetCaricoE().Valore = 0
        Me.GetCaricoE().ValoreMassimo = 50
        Me.GetCaricoE().ValoreMinimo = 0
        '
        'E_PERM_4_4_t
        '
        Me.GetCaricoD().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetCaricoD().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetCaricoD().ConsentiZero = True
        Me.GetCaricoD().Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCaricoD().Location = New System.Drawing.Point(487, 25)
        Me.GetCaricoD().MantieniColore = False
        Me.GetCaricoD().Multiline = True
        Me.GetCaricoD().Name = "E_PERM_4_4_t"
        Me.GetCaricoD().NumeroCifreDecimali = 2
        Me.GetCaricoD().SempreDecimali = False
        Me.GetCaricoD().Size = New System.Drawing.Size(70, 22)
        Me.GetCaricoD().TabIndex = 60
        Me.GetCaricoD().Text = "0.00"
        Me.GetCaricoD().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetCaricoD().Valore = 0
        Me.GetCaricoD().ValoreMassimo = 50
        Me.GetCaricoD().ValoreMinimo = 0
        '
        'E_PERM_4_5_t
        '
        Me.GetCaricoA().BackColor = System.Drawing.Color.LightSkyBlue
        Me.GetCaricoA().ColoreFocus = System.Drawing.Color.Ivory
        Me.GetCaricoA().ConsentiZero = True
        Me.GetCaricoA().Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCaricoA().Location = New System.Drawing.Point(182, 25)
        Me.GetCaricoA().MantieniColore = False
        Me.GetCaricoA().Multiline = True
        Me.GetCaricoA().Name = "E_PERM_4_5_t"
        Me.GetCaricoA().NumeroCifreDecimali = 2
        Me.GetCaricoA().SempreDecimali = False
        Me.GetCaricoA().Size = New System.Drawing.Size(70, 22)
        Me.GetCaricoA().TabIndex = 59
        Me.GetCaricoA().Text = "0.00"
        Me.GetCaricoA().TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GetCaricoA().Valore = 0
        Me.GetCaricoA().ValoreMassimo = 50
        Me.GetCaricoA().ValoreMinimo = 0
        '
        'sCS8
        '
        Me.CaptionLabel8.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel8.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel8.Location = New System.Drawing.Point(271, 69)
        Me.CaptionLabel8.Name = "sCS8"
        Me.CaptionLabel8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel8.Size = New System.Drawing.Size(200, 23)
        Me.CaptionLabel8.TabIndex = 57
        Me.CaptionLabel8.Text = "Ringheira Impalcato (kN/m)"
        Me.CaptionLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCS6
        '
        Me.CaptionLabel6.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel6.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel6.Location = New System.Drawing.Point(15, 69)
        Me.CaptionLabel6.Name = "sCS6"
        Me.CaptionLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel6.Size = New System.Drawing.Size(162, 22)
        Me.CaptionLabel6.TabIndex = 47
        Me.CaptionLabel6.Text = "Strutture parapetto (kN/m)"
        Me.CaptionLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCS4
        '
        Me.CaptionLabel4.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel4.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel4.Location = New System.Drawing.Point(271, 47)
        Me.CaptionLabel4.Name = "sCS4"
        Me.CaptionLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel4.Size = New System.Drawing.Size(186, 22)
        Me.CaptionLabel4.TabIndex = 5
        Me.CaptionLabel4.Text = "Marciapiede e soletta (kN/m)"
        Me.CaptionLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCS3
        '
        Me.CaptionLabel3.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel3.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel3.Location = New System.Drawing.Point(271, 25)
        Me.CaptionLabel3.Name = "sCS3"
        Me.CaptionLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel3.Size = New System.Drawing.Size(210, 22)
        Me.CaptionLabel3.TabIndex = 4
        Me.CaptionLabel3.Text = "Pietrame di copertura (kN/m^2)"
        Me.CaptionLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCS7
        '
        Me.CaptionLabel7.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel7.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel7.Location = New System.Drawing.Point(14, 47)
        Me.CaptionLabel7.Name = "sCS7"
        Me.CaptionLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel7.Size = New System.Drawing.Size(162, 22)
        Me.CaptionLabel7.TabIndex = 3
        Me.CaptionLabel7.Text = "Barriera laterali (kN/m)"
        Me.CaptionLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCS2
        '
        Me.CaptionLabel2.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel2.ForeColor = System.Drawing.Color.Black
        Me.CaptionLabel2.Location = New System.Drawing.Point(14, 25)
        Me.CaptionLabel2.Name = "sCS2"
        Me.CaptionLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel2.Size = New System.Drawing.Size(162, 22)
        Me.CaptionLabel2.TabIndex = 2
        Me.CaptionLabel2.Text = "Impermeabilizzazione kn/m^2"
        Me.CaptionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTipologie
        '
        Me.GetSchedeSovraccarichi().Controls.Add(Me.GetTabA())
        Me.GetSchedeSovraccarichi().Controls.Add(Me.GetTabB())
        Me.GetSchedeSovraccarichi().Controls.Add(Me.GetTabC())
        Me.GetSchedeSovraccarichi().Controls.Add(Me.GetTabD())
        Me.GetSchedeSovraccarichi().Controls.Add(Me.GetTabE())
        Me.GetSchedeSovraccarichi().Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetSchedeSovraccarichi().Location = New System.Drawing.Point(23, 132)
        Me.GetSchedeSovraccarichi().Name = "tbTipologie"
        Me.GetSchedeSovraccarichi().SelectedIndex = 0
        Me.GetSchedeSovraccarichi().Size = New System.Drawing.Size(481, 280)
        Me.GetSchedeSovraccarichi().TabIndex = 84
        '
        'tbpPermanenti_1
        '
        Me.GetTabA().Controls.Add(Me.fraSpecificaCarichi_2)
        Me.GetTabA().Location = New System.Drawing.Point(4, 23)
        Me.GetTabA().Name = "tbpPermanenti_1"
        Me.GetTabA().Size = New System.Drawing.Size(473, 253)
        Me.GetTabA().TabIndex = 1
        Me.GetTabA().Text = "Solai pieni"
        Me.GetTabA().UseVisualStyleBackColor = True
        '
        'tbpPermanenti_2
        '
        Me.GetTabB().Controls.Add(Me.fraSpecificaCarichi_7)
        Me.GetTabB().Location = New System.Drawing.Point(4, 23)
        Me.GetTabB().Name = "tbpPermanenti_2"
        Me.GetTabB().Size = New System.Drawing.Size(473, 253)
        Me.GetTabB().TabIndex = 6
        Me.GetTabB().Text = "Carichi non strutturali"
        Me.GetTabB().UseVisualStyleBackColor = True
        '
        'tbpPermanenti_7
        '
        Me.GetTabC().Controls.Add(Me.fraSpecificaCarichi_6)
        Me.GetTabC().Location = New System.Drawing.Point(4, 23)
        Me.GetTabC().Name = "tbpPermanenti_7"
        Me.GetTabC().Size = New System.Drawing.Size(473, 253)
        Me.GetTabC().TabIndex = 5
        Me.GetTabC().Text = "Carichi portati"
        Me.GetTabC().UseVisualStyleBackColor = True
        '
        'tbpPermanenti_6
        '
        Me.GetTabD().Controls.Add(Me.GetContentPanel())
        Me.GetTabD().Controls.Add(Me.fraSpecificaCarichi_3)
        Me.GetTabD().Location = New System.Drawing.Point(4, 23)
        Me.GetTabD().Name = "tbpPermanenti_6"
        Me.GetTabD().Size = New System.Drawing.Size(473, 253)
        Me.GetTabD().TabIndex = 2
        Me.GetTabD().Text = "Massetto/Pavimentodi piano"
        Me.GetTabD().UseVisualStyleBackColor = True
        '
        'tbpPermanenti_3
        '
        Me.GetTabE().Controls.Add(Me.fraSpecificaCarichi_4)
        Me.GetTabE().Location = New System.Drawing.Point(4, 23)
        Me.GetTabE().Name = "tbpPermanenti_3"
        Me.GetTabE().Size = New System.Drawing.Size(473, 253)
        Me.GetTabE().TabIndex = 3
        Me.GetTabE().Text = "Protezioni"
        Me.GetTabE().UseVisualStyleBackColor = True
        '
        'lblInfo
        '
        Me.GetCaptionLabel().BackColor = System.Drawing.Color.Moccasin
        Me.GetCaptionLabel().Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GetCaptionLabel().Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCaptionLabel().Location = New System.Drawing.Point(0, 427)
        Me.GetCaptionLabel().Name = "lblInfo"
        Me.GetCaptionLabel().Size = New System.Drawing.Size(646, 24)
        Me.GetCaptionLabel().TabIndex = 85
        Me.GetCaptionLabel().Text = "I valori contrassegnati col colore giallo sono ripartiti automaticamente ai dati s" & _
            "alvati "
        Me.GetCaptionLabel().TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActionButton
        '
        Me.GetActionButton().BackColor = System.Drawing.Color.LightGreen
        Me.GetActionButton().Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetActionButton().ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GetActionButton().Location = New System.Drawing.Point(510, 349)
        Me.GetActionButton().Name = "ActionButton"
        Me.GetActionButton().Size = New System.Drawing.Size(130, 50)
        Me.GetActionButton().TabIndex = 136
        Me.GetActionButton().Text = "INDIETRO "
        Me.GetActionButton().UseVisualStyleBackColor = False
        '
        'CarichiPermanenti_SLU
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(646, 451)
        Me.ControlBox = False
        Me.Controls.Add(Me.GetActionButton())
        Me.Controls.Add(Me.GetCaptionLabel())
        Me.Controls.Add(Me.GetSchedeSovraccarichi())
        Me.Controls.Add(Me.fraRIPARTITI)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "CarichiPermanenti_SLU"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carichi Permanenti"
        Me.fraSpecificaCarichi_7.ResumeLayout(False)
        Me.fraSpecificaCarichi_7.PerformLayout()
        Me.fraSpecificaCarichi_6.ResumeLayout(False)
        Me.fraSpecificaCarichi_6.PerformLayout()
        Me.fraSpecificaCarichi_2.ResumeLayout(False)
        Me.fraSpecificaCarichi_2.PerformLayout()
        Me.fraSpecificaCarichi_3.ResumeLayout(False)
        Me.fraSpecificaCarichi_3.PerformLayout()
        Me.GetContentPanel().ResumeLayout(False)
        Me.GetContentPanel().PerformLayout()
        Me.fraSpecificaCarichi_4.ResumeLayout(False)
        Me.fraSpecificaCarichi_4.PerformLayout()
        Me.fraRIPARTITI.ResumeLayout(False)
        Me.fraRIPARTITI.PerformLayout()
        Me.GetSchedeSovraccarichi().ResumeLayout(False)
        Me.GetTabA().ResumeLayout(False)
        Me.GetTabB().ResumeLayout(False)
        Me.GetTabC().ResumeLayout(False)
        Me.GetTabD().ResumeLayout(False)
        Me.GetTabE().ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
