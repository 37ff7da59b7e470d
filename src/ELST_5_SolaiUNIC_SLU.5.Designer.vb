Partial Public NotInheritable Class ELST_5_SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    ' I controlli che il codice usa, sotto i nomi con cui li legge; schede: sezione, schema,
    ' carichi, sbalzi.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()

        Me.TabHost = New System.Windows.Forms.TabControl With {.Location = New Point(8, 8), .Size = New Size(764, 500)}
        Me.FirstTab = New System.Windows.Forms.TabPage("Sezione")
        Me.SecondTab = New System.Windows.Forms.TabPage("Schema")
        Me.ThirdTab = New System.Windows.Forms.TabPage("Carichi")
        Me.FourthTab = New System.Windows.Forms.TabPage("Sbalzi")
        Me.TabHost.TabPages.AddRange(New TabPage() {Me.FirstTab, Me.SecondTab, Me.ThirdTab, Me.FourthTab})

        'SEZIONE
        Me.LayoutGroup = NuovoGruppo(Me.FirstTab, "Solaio", 8, 8, 368, 300)
        Me.gp_tp0_Sezioni_1 = NuovoGruppo(Me.LayoutGroup, "Campata", 8, 20, 352, 176)
        Me.Label01 = NuovaEtichetta(Me.gp_tp0_Sezioni_1, "Altezza laterizio [cm]", 8, 22, 160)
        Me.cboAltezzaLaterizio = NuovoElenco(Me.gp_tp0_Sezioni_1, 176, 20, 168)
        Me.Label02 = NuovaEtichetta(Me.gp_tp0_Sezioni_1, "Lunghezza laterizio [cm]", 8, 48, 160)
        Me.cboLunghezzaLaterizio = NuovoElenco(Me.gp_tp0_Sezioni_1, 176, 46, 168, "25", "30", "40")
        Me.Label8 = NuovaEtichetta(Me.gp_tp0_Sezioni_1, "Spessore soletta [cm]", 8, 74, 160)
        Me.cboSpessoreSolettina = NuovoElenco(Me.gp_tp0_Sezioni_1, 176, 72, 168, "3", "4", "5", "6")
        Me.Label5 = NuovaEtichetta(Me.gp_tp0_Sezioni_1, "Larghezza travetto [cm]", 8, 100, 160)
        Me.cboLarghezzaTravetto = NuovoElenco(Me.gp_tp0_Sezioni_1, 176, 98, 168)
        Me.Label7 = NuovaEtichetta(Me.gp_tp0_Sezioni_1, "Interasse travetti [cm]", 8, 126, 160)
        Me.cboInterasseTravetti = NuovoElenco(Me.gp_tp0_Sezioni_1, 176, 124, 168)
        Me.GetStatusLabel = NuovaEtichetta(Me.gp_tp0_Sezioni_1, "", 8, 152, 336)
        Me.gp_tp0_Sezioni_2 = NuovoGruppo(Me.LayoutGroup, "Sbalzo sinistro", 8, 200, 172, 92)
        Me.Label03 = NuovaEtichetta(Me.gp_tp0_Sezioni_2, "Laterizio", 8, 24, 60)
        Me.cboAltezzaLaterizio_Sbalzo_S = NuovoElenco(Me.gp_tp0_Sezioni_2, 68, 22, 96)
        Me.Label04 = NuovaEtichetta(Me.gp_tp0_Sezioni_2, "Soletta", 8, 54, 60)
        Me.cboSolettina_Sbalzo_S = NuovoElenco(Me.gp_tp0_Sezioni_2, 68, 52, 96, "3", "4", "5", "6")
        Me.gp_tp0_Sezioni_3 = NuovoGruppo(Me.LayoutGroup, "Sbalzo destro", 188, 200, 172, 92)
        Me.Label05 = NuovaEtichetta(Me.gp_tp0_Sezioni_3, "Laterizio", 8, 24, 60)
        Me.cboAltezzaLaterizio_Sbalzo_D = NuovoElenco(Me.gp_tp0_Sezioni_3, 68, 22, 96)
        Me.Label06 = NuovaEtichetta(Me.gp_tp0_Sezioni_3, "Soletta", 8, 54, 60)
        Me.cboSolettina_Sbalzo_D = NuovoElenco(Me.gp_tp0_Sezioni_3, 68, 52, 96, "3", "4", "5", "6")
        Me.ConfigGroupOne = NuovoGruppo(Me.FirstTab, "Classe", 388, 8, 180, 72)
        Me.FirstOption = NuovaOpzione(Me.ConfigGroupOne, "Classe 2", 12, 20)
        Me.SecondOption = NuovaOpzione(Me.ConfigGroupOne, "Classe 1", 12, 44)
        Me.ConfigGroupTwo = NuovoGruppo(Me.FirstTab, "Tecnologia esecutiva", 576, 8, 172, 72)
        Me.ThirdOption = NuovaOpzione(Me.ConfigGroupTwo, "Tecnologia 2", 12, 20)
        Me.FourthOption = NuovaOpzione(Me.ConfigGroupTwo, "Tecnologia 1", 12, 44)
        Me.gb_tp0_Materiali = NuovoGruppo(Me.FirstTab, "Materiali", 388, 88, 360, 80)
        Me.Label07 = NuovaEtichetta(Me.gb_tp0_Materiali, "Calcestruzzo", 8, 22, 100)
        Me.cboTipoDiCls = NuovoElenco(Me.gb_tp0_Materiali, 112, 20, 160, "C20/25", "C25/30", "C28/35", "C32/40")
        Me.Label08 = NuovaEtichetta(Me.gb_tp0_Materiali, "Acciaio", 8, 50, 100)
        Me.cboTipoDiFerro = NuovoElenco(Me.gb_tp0_Materiali, 112, 48, 160, "FeB32k", "FeB38k", "FeB44k", "B450C")

        'SCHEMA
        Me.gb_tp1_Schema = NuovoGruppo(Me.SecondTab, "Schema statico", 8, 8, 740, 56)
        Me.Label11 = NuovaEtichetta(Me.gb_tp1_Schema, "Numero campate (1-6)", 8, 24, 140)
        Me.spanCountBox = NuovaCasella(Me.gb_tp1_Schema, 152, 22, 40)
        Me.spanCountBox.NumeroCifreDecimali = 0
        Me.spanCountBox.ValoreMinimo = 0
        Me.spanCountBox.ValoreMassimo = 6
        Me.SchemeAGroup = NuovoGruppo(Me.SecondTab, "Appoggi: larghezza [cm]", 8, 72, 740, 76)
        Me.nA1 = NuovaEtichetta(Me.SchemeAGroup, "A1", 24, 22, 60)
        Me.nA2 = NuovaEtichetta(Me.SchemeAGroup, "A2", 124, 22, 60)
        Me.nA3 = NuovaEtichetta(Me.SchemeAGroup, "A3", 224, 22, 60)
        Me.nA4 = NuovaEtichetta(Me.SchemeAGroup, "A4", 324, 22, 60)
        Me.nA5 = NuovaEtichetta(Me.SchemeAGroup, "A5", 424, 22, 60)
        Me.nA6 = NuovaEtichetta(Me.SchemeAGroup, "A6", 524, 22, 60)
        Me.nA7 = NuovaEtichetta(Me.SchemeAGroup, "A7", 624, 22, 60)
        Me.SupportA1Box = NuovaCasella(Me.SchemeAGroup, 24, 44)
        Me.SupportA2Box = NuovaCasella(Me.SchemeAGroup, 124, 44)
        Me.SupportA3Box = NuovaCasella(Me.SchemeAGroup, 224, 44)
        Me.secondNumericBox = NuovaCasella(Me.SchemeAGroup, 324, 44)
        Me.fourthNumericBox = NuovaCasella(Me.SchemeAGroup, 424, 44)
        Me.thirdNumericBox = NuovaCasella(Me.SchemeAGroup, 524, 44)
        Me.primaryNumericBox = NuovaCasella(Me.SchemeAGroup, 624, 44)
        Me.spanGroupBox = NuovoGruppo(Me.SecondTab, "Campate: luce [m]", 8, 156, 740, 76)
        Me.SpanLabel1 = NuovaEtichetta(Me.spanGroupBox, "L1", 74, 22, 60)
        Me.SpanLabel2 = NuovaEtichetta(Me.spanGroupBox, "L2", 174, 22, 60)
        Me.SpanLabel3 = NuovaEtichetta(Me.spanGroupBox, "L3", 274, 22, 60)
        Me.SpanLabel4 = NuovaEtichetta(Me.spanGroupBox, "L4", 374, 22, 60)
        Me.SpanLabel5 = NuovaEtichetta(Me.spanGroupBox, "L5", 474, 22, 60)
        Me.SpanLabel6 = NuovaEtichetta(Me.spanGroupBox, "L6", 574, 22, 60)
        Me.fifthNumericBox = NuovaCasella(Me.spanGroupBox, 74, 44)
        Me.ninthNumericBox = NuovaCasella(Me.spanGroupBox, 174, 44)
        Me.sixthNumericBox = NuovaCasella(Me.spanGroupBox, 274, 44)
        Me.seventhNumericBox = NuovaCasella(Me.spanGroupBox, 374, 44)
        Me.eighthNumericBox = NuovaCasella(Me.spanGroupBox, 474, 44)
        Me.tenthNumericBox = NuovaCasella(Me.spanGroupBox, 574, 44)

        'CARICHI
        Me.gb_tp3_CarichiCampate_1 = NuovoGruppo(Me.ThirdTab, "Permanenti [kN/m2]", 8, 8, 368, 84)
        Me.LoadLabel1 = NuovaEtichetta(Me.gb_tp3_CarichiCampate_1, "G1 peso proprio solaio", 8, 24, 180)
        Me.fourteenthNumericBox = NuovaCasella(Me.gb_tp3_CarichiCampate_1, 192, 22)
        Me.LoadLabel2 = NuovaEtichetta(Me.gb_tp3_CarichiCampate_1, "G2 finiture", 8, 54, 180)
        Me.thirteenthNumericBox = NuovaCasella(Me.gb_tp3_CarichiCampate_1, 192, 52)
        Me.finishLoadsButton = NuovoPulsante(Me.gb_tp3_CarichiCampate_1, "...", 260, 50, 32)
        Me.gb_tp3_CarichiCampate_2 = NuovoGruppo(Me.ThirdTab, "Aleatori e variabili [kN/m2]", 384, 8, 364, 84)
        Me.LoadLabel4 = NuovaEtichetta(Me.gb_tp3_CarichiCampate_2, "Permanenti aleatori", 8, 24, 180)
        Me.eleventhNumericBox = NuovaCasella(Me.gb_tp3_CarichiCampate_2, 192, 22)
        Me.permanentLoadsButton = NuovoPulsante(Me.gb_tp3_CarichiCampate_2, "...", 260, 20, 32)
        Me.LoadLabel3 = NuovaEtichetta(Me.gb_tp3_CarichiCampate_2, "Variabili", 8, 54, 180)
        Me.twelfthNumericBox = NuovaCasella(Me.gb_tp3_CarichiCampate_2, 192, 52)
        Me.liveLoadsButton = NuovoPulsante(Me.gb_tp3_CarichiCampate_2, "...", 260, 50, 32)
        Me.gb_tp3_ZonaSismica = NuovoGruppo(Me.ThirdTab, "Zona sismica", 8, 100, 368, 56)
        Me.primaryOption = NuovaOpzione(Me.gb_tp3_ZonaSismica, "No", 12, 22, 60)
        Me.secondaryOption = NuovaOpzione(Me.gb_tp3_ZonaSismica, "Si", 84, 22, 60)
        Me.seismicDataButton = NuovoPulsante(Me.gb_tp3_ZonaSismica, "Dati sismici", 192, 18, 120)
        Me.gb_tp3_CarichiAggiuntivi = NuovoGruppo(Me.ThirdTab, "Carichi aggiuntivi per campata", 8, 164, 740, 220)
        Me.Label2 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Ripartito perm. [kN/m]", 120, 20, 140)
        Me.Label3 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Ripartito var. [kN/m]", 270, 20, 140)
        Me.Label4 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Concentrato perm. [kN]", 420, 20, 140)
        Me.Label13 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Concentrato var. [kN]", 570, 20, 140)
        Me.LoadRowLabel1 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Campata 1", 8, 46, 100)
        Me.LoadRowLabel2 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Campata 2", 8, 74, 100)
        Me.LoadRowLabel3 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Campata 3", 8, 102, 100)
        Me.LoadRowLabel4 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Campata 4", 8, 130, 100)
        Me.LoadRowLabel5 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Campata 5", 8, 158, 100)
        Me.LoadRowLabel6 = NuovaEtichetta(Me.gb_tp3_CarichiAggiuntivi, "Campata 6", 8, 186, 100)
        ' righe: ripartito permanente e variabile, concentrato permanente e variabile
        Me.carF1Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 120, 44) : Me.carV1Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 270, 44)
        Me.cacF1Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 420, 44) : Me.cacV1Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 570, 44)
        Me.carF2Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 120, 72) : Me.carV2Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 270, 72)
        Me.cacF2Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 420, 72) : Me.cacV2Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 570, 72)
        Me.carF3Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 120, 100) : Me.carV3Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 270, 100)
        Me.cacF3Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 420, 100) : Me.cacV3Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 570, 100)
        Me.carF4Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 120, 128) : Me.carV4Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 270, 128)
        Me.cacF4Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 420, 128) : Me.cacV4Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 570, 128)
        Me.carF5Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 120, 156) : Me.carV5Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 270, 156)
        Me.cacF5Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 420, 156) : Me.cacV5Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 570, 156)
        Me.carF6Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 120, 184) : Me.carV6Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 270, 184)
        Me.cacF6Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 420, 184) : Me.cacV6Box = NuovaCasella(Me.gb_tp3_CarichiAggiuntivi, 570, 184)

        'SBALZI
        Me.GroupBox10 = NuovoGruppo(Me.FourthTab, "Sbalzi", 8, 8, 400, 196)
        Me.Label32 = NuovaEtichetta(Me.GroupBox10, "Sinistro", 200, 20, 80)
        Me.Label33 = NuovaEtichetta(Me.GroupBox10, "Destro", 300, 20, 80)
        Me.Label34 = NuovaEtichetta(Me.GroupBox10, "Lunghezza [m]", 8, 46, 180)
        Me.Label35 = NuovaEtichetta(Me.GroupBox10, "Peso proprio [kN/m2]", 8, 74, 180)
        Me.Label36 = NuovaEtichetta(Me.GroupBox10, "Permanente [kN/m2]", 8, 102, 180)
        Me.Label37 = NuovaEtichetta(Me.GroupBox10, "Variabile [kN/m2]", 8, 130, 180)
        Me.Label38 = NuovaEtichetta(Me.GroupBox10, "All'estremita' [kN/m]", 8, 158, 180)
        Me.lengthSsBox = NuovaCasella(Me.GroupBox10, 200, 44) : Me.lengthSdBox = NuovaCasella(Me.GroupBox10, 300, 44)
        Me.ppSsBox = NuovaCasella(Me.GroupBox10, 200, 72) : Me.ppSdBox = NuovaCasella(Me.GroupBox10, 300, 72)
        Me.pSsBox = NuovaCasella(Me.GroupBox10, 200, 100) : Me.pSdBox = NuovaCasella(Me.GroupBox10, 300, 100)
        Me.aSsBox = NuovaCasella(Me.GroupBox10, 200, 128) : Me.aSdBox = NuovaCasella(Me.GroupBox10, 300, 128)
        Me.eSsBox = NuovaCasella(Me.GroupBox10, 200, 156) : Me.eSdBox = NuovaCasella(Me.GroupBox10, 300, 156)
        Me.GetGroupBox2 = NuovoGruppo(Me.FourthTab, "Vincolo sinistro", 8, 212, 196, 76)
        Me.GetOption1 = NuovaOpzione(Me.GetGroupBox2, "Appoggio", 12, 20)
        Me.GetOption2 = NuovaOpzione(Me.GetGroupBox2, "Incastro", 12, 46)
        Me.GetGroupBox3 = NuovoGruppo(Me.FourthTab, "Vincolo destro", 212, 212, 196, 76)
        Me.GetOption3 = NuovaOpzione(Me.GetGroupBox3, "Incastro", 12, 20)
        Me.GetOption4 = NuovaOpzione(Me.GetGroupBox3, "Appoggio", 12, 46)

        'COMANDI
        Me.StatusLabel = New System.Windows.Forms.Label With {.Location = New Point(8, 520), .Size = New Size(520, 24), _
                                                             .TextAlign = ContentAlignment.MiddleLeft}
        Me.cmdCalcola = New System.Windows.Forms.Button With {.Text = "Calcola", .Location = New Point(560, 516), .Size = New Size(100, 30)}
        Me.ExitButton = New System.Windows.Forms.Button With {.Text = "Esci", .Location = New Point(672, 516), .Size = New Size(100, 30)}
        Me.Controls.AddRange(New Control() {Me.TabHost, Me.StatusLabel, Me.cmdCalcola, Me.ExitButton})

        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New Size(780, 556)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solaio di P.C.A. Stato limite Ultimo"
        Me.ResumeLayout(False)
    End Sub

    Private Shared Function NuovoGruppo(ByVal padre As Control, ByVal testo As String, ByVal x As Integer, ByVal y As Integer, ByVal larghezza As Integer, ByVal altezza As Integer) As GroupBox
        Dim g As New GroupBox With {.Text = testo, .Location = New Point(x, y), .Size = New Size(larghezza, altezza)}
        padre.Controls.Add(g)
        Return g
    End Function

    Private Shared Function NuovaEtichetta(ByVal padre As Control, ByVal testo As String, ByVal x As Integer, ByVal y As Integer, ByVal larghezza As Integer) As Label
        Dim l As New Label With {.Text = testo, .Location = New Point(x, y), .Size = New Size(larghezza, 18)}
        padre.Controls.Add(l)
        Return l
    End Function

    Private Shared Function NuovoElenco(ByVal padre As Control, ByVal x As Integer, ByVal y As Integer, ByVal larghezza As Integer, ByVal ParamArray voci() As String) As ComboBox
        Dim c As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(x, y), .Size = New Size(larghezza, 21)}
        c.Items.AddRange(voci)
        padre.Controls.Add(c)
        Return c
    End Function

    Private Shared Function NuovaCasella(ByVal padre As Control, ByVal x As Integer, ByVal y As Integer, Optional ByVal larghezza As Integer = 60) As BoxNumerico.BoxNumerico
        Dim b As New BoxNumerico.BoxNumerico With {.Location = New Point(x, y), .Size = New Size(larghezza, 20), .TextAlign = HorizontalAlignment.Right}
        padre.Controls.Add(b)
        Return b
    End Function

    Private Shared Function NuovaOpzione(ByVal padre As Control, ByVal testo As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal larghezza As Integer = 150) As Opzione.opzione
        Dim o As New Opzione.opzione With {.Text = testo, .Location = New Point(x, y), .Size = New Size(larghezza, 22)}
        padre.Controls.Add(o)
        Return o
    End Function

    Private Shared Function NuovoPulsante(ByVal padre As Control, ByVal testo As String, ByVal x As Integer, ByVal y As Integer, ByVal larghezza As Integer) As Button
        Dim p As New Button With {.Text = testo, .Location = New Point(x, y), .Size = New Size(larghezza, 24)}
        padre.Controls.Add(p)
        Return p
    End Function

    ' i controlli della finestra sotto i nomi con cui il codice li legge
    Private Function GetPrimaryNumericBox() As BoxNumerico.BoxNumerico
        Return primaryNumericBox
    End Function
    Private Function GetSecondNumericBox() As BoxNumerico.BoxNumerico
        Return secondNumericBox
    End Function
    Private Function GetThirdNumericBox() As BoxNumerico.BoxNumerico
        Return thirdNumericBox
    End Function
    Private Function GetFourthNumericBox() As BoxNumerico.BoxNumerico
        Return fourthNumericBox
    End Function
    Private Function GetFifthNumericBox() As BoxNumerico.BoxNumerico
        Return fifthNumericBox
    End Function
    Private Function GetSixthNumericBox() As BoxNumerico.BoxNumerico
        Return sixthNumericBox
    End Function
    Private Function GetSeventhNumericBox() As BoxNumerico.BoxNumerico
        Return seventhNumericBox
    End Function
    Private Function GetEighthNumericBox() As BoxNumerico.BoxNumerico
        Return eighthNumericBox
    End Function
    Private Function GetNinthNumericBox() As BoxNumerico.BoxNumerico
        Return ninthNumericBox
    End Function
    Private Function GetTenthNumericBox() As BoxNumerico.BoxNumerico
        Return tenthNumericBox
    End Function
    Private Function GetEleventhNumericBox() As BoxNumerico.BoxNumerico
        Return eleventhNumericBox
    End Function
    Private Function GetTwelfthNumericBox() As BoxNumerico.BoxNumerico
        Return twelfthNumericBox
    End Function
    Private Function GetThirteenthNumericBox() As BoxNumerico.BoxNumerico
        Return thirteenthNumericBox
    End Function
    Private Function GetFourteenthNumericBox() As BoxNumerico.BoxNumerico
        Return fourteenthNumericBox
    End Function
    Private Function GetSecondaryOption() As Opzione.opzione
        Return secondaryOption
    End Function
    Private Function GetSeismicDataButton() As Button
        Return seismicDataButton
    End Function
    ' GetNumericBox01 - 24: carichi per campata dalla 6 alla 1 (concentrato var., concentrato perm.,
    ' ripartito var., ripartito perm.); 25 - 34: sbalzi
    Private Function GetNumericBox01() As BoxNumerico.BoxNumerico
        Return cacV6Box
    End Function
    Private Function GetNumericBox02() As BoxNumerico.BoxNumerico
        Return cacF6Box
    End Function
    Private Function GetNumericBox03() As BoxNumerico.BoxNumerico
        Return carV6Box
    End Function
    Private Function GetNumericBox04() As BoxNumerico.BoxNumerico
        Return carF6Box
    End Function
    Private Function GetNumericBox05() As BoxNumerico.BoxNumerico
        Return cacV5Box
    End Function
    Private Function GetNumericBox06() As BoxNumerico.BoxNumerico
        Return cacF5Box
    End Function
    Private Function GetNumericBox07() As BoxNumerico.BoxNumerico
        Return carV5Box
    End Function
    Private Function GetNumericBox08() As BoxNumerico.BoxNumerico
        Return carF5Box
    End Function
    Private Function GetNumericBox09() As BoxNumerico.BoxNumerico
        Return cacV4Box
    End Function
    Private Function GetNumericBox10() As BoxNumerico.BoxNumerico
        Return cacF4Box
    End Function
    Private Function GetNumericBox11() As BoxNumerico.BoxNumerico
        Return carV4Box
    End Function
    Private Function GetNumericBox12() As BoxNumerico.BoxNumerico
        Return carF4Box
    End Function
    Private Function GetNumericBox13() As BoxNumerico.BoxNumerico
        Return cacV3Box
    End Function
    Private Function GetNumericBox14() As BoxNumerico.BoxNumerico
        Return cacF3Box
    End Function
    Private Function GetNumericBox15() As BoxNumerico.BoxNumerico
        Return carV3Box
    End Function
    Private Function GetNumericBox16() As BoxNumerico.BoxNumerico
        Return carF3Box
    End Function
    Private Function GetNumericBox17() As BoxNumerico.BoxNumerico
        Return cacV2Box
    End Function
    Private Function GetNumericBox18() As BoxNumerico.BoxNumerico
        Return cacF2Box
    End Function
    Private Function GetNumericBox19() As BoxNumerico.BoxNumerico
        Return carV2Box
    End Function
    Private Function GetNumericBox20() As BoxNumerico.BoxNumerico
        Return carF2Box
    End Function
    Private Function GetNumericBox21() As BoxNumerico.BoxNumerico
        Return cacV1Box
    End Function
    Private Function GetNumericBox22() As BoxNumerico.BoxNumerico
        Return cacF1Box
    End Function
    Private Function GetNumericBox23() As BoxNumerico.BoxNumerico
        Return carV1Box
    End Function
    Private Function GetNumericBox24() As BoxNumerico.BoxNumerico
        Return carF1Box
    End Function
    Private Function GetNumericBox25() As BoxNumerico.BoxNumerico
        Return lengthSdBox
    End Function
    Private Function GetNumericBox26() As BoxNumerico.BoxNumerico
        Return lengthSsBox
    End Function
    Private Function GetNumericBox27() As BoxNumerico.BoxNumerico
        Return eSdBox
    End Function
    Private Function GetNumericBox28() As BoxNumerico.BoxNumerico
        Return aSdBox
    End Function
    Private Function GetNumericBox29() As BoxNumerico.BoxNumerico
        Return pSdBox
    End Function
    Private Function GetNumericBox30() As BoxNumerico.BoxNumerico
        Return eSsBox
    End Function
    Private Function GetNumericBox31() As BoxNumerico.BoxNumerico
        Return aSsBox
    End Function
    Private Function GetNumericBox32() As BoxNumerico.BoxNumerico
        Return pSsBox
    End Function
    Private Function GetNumericBox33() As BoxNumerico.BoxNumerico
        Return ppSdBox
    End Function
    Private Function GetNumericBox34() As BoxNumerico.BoxNumerico
        Return ppSsBox
    End Function

End Class
