Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits System.Windows.Forms.Form

    ' Schede: 0 descrizione, 1 materiali, 2 geometria, 3 carichi, 4 risultati.
    ' Colonne dei carichi e dei risultati: sbalzo sinistro (s), campata (c), sbalzo destro (d).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FloorTabs = New System.Windows.Forms.TabControl()
        Me.TabPageZero = New System.Windows.Forms.TabPage()
        Me.TabPageOne = New System.Windows.Forms.TabPage()
        Me.TabPageTwo = New System.Windows.Forms.TabPage()
        Me.EntryPage01 = New System.Windows.Forms.TabPage()
        Me.TabPageFour = New System.Windows.Forms.TabPage()
        Me.FloorDescriptionBox = New System.Windows.Forms.RichTextBox()
        Me.fraMATERIALI = New System.Windows.Forms.GroupBox()
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox()
        Me.fraGEOMETRIA = New System.Windows.Forms.GroupBox()
        Me.cboPutrella = New System.Windows.Forms.ComboBox()
        Me.SpanLeftS = New BoxN.BoxN()
        Me.SpanCenterC = New BoxN.BoxN()
        Me.SpanRightD = New BoxN.BoxN()
        Me.ProfileSpacing = New BoxN.BoxN()
        Me.FixityLeft = New BoxN.BoxN()
        Me.FixityRight = New BoxN.BoxN()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.EntryPage02 = New System.Windows.Forms.TabPage()
        Me.EntryPage03 = New System.Windows.Forms.TabPage()
        Me.variableLoadsTab = New System.Windows.Forms.TabPage()
        Me.SectionGroup04 = New System.Windows.Forms.GroupBox()
        Me.ValueBox17 = New BoxN.BoxN()
        Me.SectionGroup01 = New System.Windows.Forms.GroupBox()
        Me.ValueBox14 = New BoxN.BoxN()
        Me.SectionGroup03 = New System.Windows.Forms.GroupBox()
        Me.ValueBox13 = New BoxN.BoxN()
        Me.ValueBox12 = New BoxN.BoxN()
        Me.ValueBox09 = New BoxN.BoxN()
        Me.ValueBox11 = New BoxN.BoxN()
        Me.ValueBox10 = New BoxN.BoxN()
        Me.g11C = New BoxN.BoxN()
        Me.g12C = New BoxN.BoxN()
        Me.g21C = New BoxN.BoxN()
        Me.g23C = New BoxN.BoxN()
        Me.g24C = New BoxN.BoxN()
        Me.g11D = New BoxN.BoxN()
        Me.g12D = New BoxN.BoxN()
        Me.g21D = New BoxN.BoxN()
        Me.g23D = New BoxN.BoxN()
        Me.g24D = New BoxN.BoxN()
        Me.ActionButton02 = New System.Windows.Forms.Button()
        Me.ActionButton03 = New System.Windows.Forms.Button()
        Me.ActionButton04 = New System.Windows.Forms.Button()
        Me.buttonG11C = New System.Windows.Forms.Button()
        Me.buttonG12C = New System.Windows.Forms.Button()
        Me.Button_G2_1_c = New System.Windows.Forms.Button()
        Me.buttonG23C = New System.Windows.Forms.Button()
        Me.buttonG11D = New System.Windows.Forms.Button()
        Me.buttonG12D = New System.Windows.Forms.Button()
        Me.buttonG23D = New System.Windows.Forms.Button()
        Me.SectionGroup02 = New System.Windows.Forms.GroupBox()
        Me.ValueBox08 = New BoxN.BoxN()
        Me.g22C = New BoxN.BoxN()
        Me.g22D = New BoxN.BoxN()
        Me.ActionButton01 = New System.Windows.Forms.Button()
        Me.buttonG22D = New System.Windows.Forms.Button()
        Me.DetailTabs = New System.Windows.Forms.TabControl()
        Me.EntryPage04 = New System.Windows.Forms.TabPage()
        Me.EntryPage05 = New System.Windows.Forms.TabPage()
        Me.ActionButton05 = New System.Windows.Forms.Button()
        Me.cantileverSGroup = New System.Windows.Forms.GroupBox()
        Me.ValueBox15 = New BoxN.BoxN()
        Me.cantileverDGroup = New System.Windows.Forms.GroupBox()
        Me.verticalSeismicAccelD = New BoxN.BoxN()
        Me.ValueBox16 = New BoxN.BoxN()
        Me.ActionButton06 = New System.Windows.Forms.Button()
        Me.selectionThree = New Scelta.Scelta()
        Me.selectionOne = New Scelta.Scelta()
        Me.selectionTwo = New Scelta.Scelta()
        Me.q01Group = New System.Windows.Forms.GroupBox()
        Me.q01S = New BoxN.BoxN()
        Me.q01C = New BoxN.BoxN()
        Me.q01D = New BoxN.BoxN()
        Me.buttonQ01C = New System.Windows.Forms.Button()
        Me.psi0Q01 = New BoxN.BoxN()
        Me.psi2Q01 = New BoxN.BoxN()
        Me.gb_Carichitrasversali = New System.Windows.Forms.GroupBox()
        Me.q02aS = New BoxN.BoxN()
        Me.q02bS = New BoxN.BoxN()
        Me.q02C = New BoxN.BoxN()
        Me.q02aD = New BoxN.BoxN()
        Me.q02bD = New BoxN.BoxN()
        Me.buttonQ02S = New System.Windows.Forms.Button()
        Me.buttonQ02D = New System.Windows.Forms.Button()
        Me.psi0Q02 = New BoxN.BoxN()
        Me.psi2Q02 = New BoxN.BoxN()
        Me.groupSection11 = New System.Windows.Forms.GroupBox()
        Me.q03S = New BoxN.BoxN()
        Me.q03C = New BoxN.BoxN()
        Me.q03D = New BoxN.BoxN()
        Me.buttonQ03S = New System.Windows.Forms.Button()
        Me.buttonQ03C = New System.Windows.Forms.Button()
        Me.buttonQ03D = New System.Windows.Forms.Button()
        Me.q04S = New BoxN.BoxN()
        Me.q04C = New BoxN.BoxN()
        Me.q04D = New BoxN.BoxN()
        Me.psi0Q04 = New BoxN.BoxN()
        Me.psi2Q04 = New BoxN.BoxN()
        Me.GroupSection4 = New System.Windows.Forms.GroupBox()
        Me.MaxShearDemandS = New BoxN.BoxN()
        Me.ValueBox03 = New BoxN.BoxN()
        Me.ValueBox07 = New BoxN.BoxN()
        Me.MaxShearResistantS = New BoxN.BoxN()
        Me.ValueBox02 = New BoxN.BoxN()
        Me.ValueBox06 = New BoxN.BoxN()
        Me.MaxMomentDemandS = New BoxN.BoxN()
        Me.MomentoMax_sollecitante_c = New BoxN.BoxN()
        Me.ValueBox04 = New BoxN.BoxN()
        Me.MaxMomentResistantS = New BoxN.BoxN()
        Me.ValueBox01 = New BoxN.BoxN()
        Me.ValueBox05 = New BoxN.BoxN()
        Me.LabelResistance = New System.Windows.Forms.Label()
        Me.deformabilityGroup = New System.Windows.Forms.GroupBox()
        Me.TotalDeflectionLabel = New System.Windows.Forms.Label()
        Me.VariableDeflectionLabel = New System.Windows.Forms.Label()
        Me.totalLoadDeflectionComputedS = New BoxN.BoxN()
        Me.totalLoadDeflectionComputedC = New BoxN.BoxN()
        Me.totalLoadDeflectionComputedD = New BoxN.BoxN()
        Me.totalLoadDeflectionAllowedS = New BoxN.BoxN()
        Me.totalLoadDeflectionAllowedC = New BoxN.BoxN()
        Me.totalLoadDeflectionAllowedD = New BoxN.BoxN()
        Me.variableLoadDeflectionComputedS = New BoxN.BoxN()
        Me.variableLoadDeflectionComputedC = New BoxN.BoxN()
        Me.variableLoadDeflectionComputedD = New BoxN.BoxN()
        Me.variableLoadDeflectionAllowedS = New BoxN.BoxN()
        Me.variableLoadDeflectionAllowedC = New BoxN.BoxN()
        Me.variableLoadDeflectionAllowedD = New BoxN.BoxN()
        Me.deformabilityLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.CALCOLARE = New System.Windows.Forms.Button()
        Me.STAMPARE = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'FloorTabs
        '
        Me.FloorTabs.Location = New System.Drawing.Point(8, 8)
        Me.FloorTabs.Size = New System.Drawing.Size(784, 470)
        Me.FloorTabs.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.TabPageZero, Me.TabPageOne, Me.TabPageTwo, Me.EntryPage01, Me.TabPageFour})
        Me.TabPageZero.Text = "Descrizione"
        Me.TabPageOne.Text = "Materiali"
        Me.TabPageTwo.Text = "Geometria"
        Me.EntryPage01.Text = "Carichi"
        Me.TabPageFour.Text = "Risultati"
        '
        'Descrizione
        '
        Me.FloorDescriptionBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FloorDescriptionBox.ReadOnly = True
        Me.TabPageZero.Controls.Add(Me.FloorDescriptionBox)
        '
        'Materiali
        '
        Me.fraMATERIALI.Text = "Acciaio dei profilati"
        Colloca(Me.TabPageOne, Me.fraMATERIALI, 8, 8, 360, 64)
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"Fe B 38k", "Fe B 44k", "Fe B 50k"})
        Didascalia(Me.fraMATERIALI, "Tipo di acciaio", 8, 28, 150)
        Colloca(Me.fraMATERIALI, Me.cboTipoDiFerro, 160, 24, 120, 21)
        '
        'Geometria
        '
        Me.fraGEOMETRIA.Text = "Geometria del solaio"
        Colloca(Me.TabPageTwo, Me.fraGEOMETRIA, 8, 8, 460, 230)
        Me.cboPutrella.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPutrella.Items.AddRange(New Object() {"406", "408", "410", "412", "414", "416", "418", "420", "422", "424", "426", "428", "430", "432", "434", "436", "438", "440", "450",
                                                    "506", "508", "510", "512", "514", "516", "518", "520", "522", "524", "526", "528", "530", "532", "534", "536", "538", "540"})
        Didascalia(Me.fraGEOMETRIA, "Profilato", 8, 28, 250)
        Colloca(Me.fraGEOMETRIA, Me.cboPutrella, 270, 24, 80, 21)
        Casella(Me.fraGEOMETRIA, "Luce dello sbalzo sinistro [m]", Me.SpanLeftS, 54)
        Casella(Me.fraGEOMETRIA, "Luce della campata [m]", Me.SpanCenterC, 80)
        Casella(Me.fraGEOMETRIA, "Luce dello sbalzo destro [m]", Me.SpanRightD, 106)
        Casella(Me.fraGEOMETRIA, "Interasse dei profilati [m]", Me.ProfileSpacing, 132)
        Casella(Me.fraGEOMETRIA, "Incastro a sinistra, senza sbalzo [%]", Me.FixityLeft, 158)
        Casella(Me.fraGEOMETRIA, "Incastro a destra, senza sbalzo [%]", Me.FixityRight, 184)
        Me.FixityLeft.ValoreMassimo = 100
        Me.FixityRight.ValoreMassimo = 100
        '
        'Carichi
        '
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabs.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.EntryPage02, Me.variableLoadsTab, Me.EntryPage03})
        Me.EntryPage02.Text = "Permanenti"
        Me.variableLoadsTab.Text = "Variabili"
        Me.EntryPage03.Text = "Neve e sisma"
        Me.EntryPage01.Controls.Add(Me.MainTabs)
        '
        'Carichi permanenti
        '
        Me.SectionGroup04.Text = "Peso proprio del profilato"
        Colloca(Me.EntryPage02, Me.SectionGroup04, 8, 4, 370, 50)
        Casella(Me.SectionGroup04, "G1 [kN/m]", Me.ValueBox17, 20)
        Me.SectionGroup01.Text = "Coefficiente parziale dei permanenti non strutturali"
        Colloca(Me.EntryPage02, Me.SectionGroup01, 384, 4, 370, 50)
        Casella(Me.SectionGroup01, "Gamma G2", Me.ValueBox14, 20)
        Me.ValueBox14.Valore = 1.5
        Me.SectionGroup03.Text = "Carichi distribuiti lungo il profilato"
        Colloca(Me.EntryPage02, Me.SectionGroup03, 8, 60, 746, 176)
        Intestazioni(Me.SectionGroup03)
        Riga(Me.SectionGroup03, "G1 struttura di ripartizione [kN/m2]", 40, Me.ValueBox13, Me.ActionButton02, Me.g11C, Me.buttonG11C, Me.g11D, Me.buttonG11D)
        Riga(Me.SectionGroup03, "G1 riempimento [kN/m2]", 66, Me.ValueBox12, Me.ActionButton03, Me.g12C, Me.buttonG12C, Me.g12D, Me.buttonG12D)
        Riga(Me.SectionGroup03, "G2 tramezzi e carichi lineari [kN/m]", 92, Me.ValueBox09, Nothing, Me.g21C, Me.Button_G2_1_c, Me.g21D, Nothing)
        Riga(Me.SectionGroup03, "G2 finiture [kN/m2]", 118, Me.ValueBox11, Me.ActionButton04, Me.g23C, Me.buttonG23C, Me.g23D, Me.buttonG23D)
        Riga(Me.SectionGroup03, "G2 altri permanenti [kN/m2]", 144, Me.ValueBox10, Nothing, Me.g24C, Nothing, Me.g24D, Nothing)
        Me.SectionGroup02.Text = "Carichi ortogonali al profilato: all'estremita' degli sbalzi, in mezzeria della campata"
        Colloca(Me.EntryPage02, Me.SectionGroup02, 8, 242, 746, 74)
        Intestazioni(Me.SectionGroup02)
        Riga(Me.SectionGroup02, "G2 concentrato [kN/m]", 40, Me.ValueBox08, Me.ActionButton01, Me.g22C, Nothing, Me.g22D, Me.buttonG22D)
        '
        'Carichi variabili
        '
        Me.q01Group.Text = "Q01 carichi lineari lungo il profilato"
        Colloca(Me.variableLoadsTab, Me.q01Group, 8, 4, 746, 74)
        Intestazioni(Me.q01Group)
        Riga(Me.q01Group, "Q01 tramezzi e carichi lineari [kN/m]", 40, Me.q01S, Nothing, Me.q01C, Me.buttonQ01C, Me.q01D, Nothing)
        Psi(Me.q01Group, 40, Me.psi0Q01, Me.psi2Q01)
        Me.gb_Carichitrasversali.Text = "Q02 carichi ortogonali al profilato"
        Colloca(Me.variableLoadsTab, Me.gb_Carichitrasversali, 8, 84, 746, 100)
        Intestazioni(Me.gb_Carichitrasversali)
        Riga(Me.gb_Carichitrasversali, "Q02 concentrato [kN/m]", 40, Me.q02aS, Me.buttonQ02S, Me.q02C, Nothing, Me.q02aD, Me.buttonQ02D)
        Riga(Me.gb_Carichitrasversali, "Q02 coppia all'estremita' [kNm/m]", 66, Me.q02bS, Nothing, Nothing, Nothing, Me.q02bD, Nothing)
        Psi(Me.gb_Carichitrasversali, 40, Me.psi0Q02, Me.psi2Q02)
        Me.groupSection11.Text = "Q03 e Q04 carichi distribuiti lungo il profilato"
        Colloca(Me.variableLoadsTab, Me.groupSection11, 8, 190, 746, 100)
        Intestazioni(Me.groupSection11)
        Riga(Me.groupSection11, "Q03 accidentali [kN/m2]", 40, Me.q03S, Me.buttonQ03S, Me.q03C, Me.buttonQ03C, Me.q03D, Me.buttonQ03D)
        Riga(Me.groupSection11, "Q04 altri variabili [kN/m2]", 66, Me.q04S, Nothing, Me.q04C, Nothing, Me.q04D, Nothing)
        Psi(Me.groupSection11, 66, Me.psi0Q04, Me.psi2Q04)
        '
        'Neve e sisma
        '
        Me.DetailTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailTabs.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.EntryPage05, Me.EntryPage04})
        Me.EntryPage04.Text = "Sisma"
        Me.EntryPage05.Text = "Neve"
        Me.EntryPage03.Controls.Add(Me.DetailTabs)
        Casella(Me.EntryPage05, "Carico neve [kN/m2]", Me.ValueBox16, 12)
        Pulsante(Me.EntryPage05, Me.ActionButton06, 342, 10)
        Didascalia(Me.EntryPage05, "La neve grava su:", 8, 44, 250)
        Me.selectionThree.Text = "sbalzo sinistro"
        Colloca(Me.EntryPage05, Me.selectionThree, 8, 66, 130, 24)
        Me.selectionOne.Text = "campata"
        Colloca(Me.EntryPage05, Me.selectionOne, 148, 66, 130, 24)
        Me.selectionTwo.Text = "sbalzo destro"
        Colloca(Me.EntryPage05, Me.selectionTwo, 288, 66, 130, 24)
        Me.ActionButton05.Text = "Accelerazione sismica verticale..."
        Colloca(Me.EntryPage04, Me.ActionButton05, 8, 8, 260, 28)
        Me.cantileverSGroup.Text = "Sbalzo sinistro"
        Colloca(Me.EntryPage04, Me.cantileverSGroup, 8, 44, 360, 50)
        Casella(Me.cantileverSGroup, "Accelerazione verticale [m/s2]", Me.ValueBox15, 20)
        Me.cantileverDGroup.Text = "Sbalzo destro"
        Colloca(Me.EntryPage04, Me.cantileverDGroup, 8, 100, 360, 50)
        Casella(Me.cantileverDGroup, "Accelerazione verticale [m/s2]", Me.verticalSeismicAccelD, 20)
        Me.ValueBox15.ReadOnly = True
        Me.verticalSeismicAccelD.ReadOnly = True
        '
        'Risultati
        '
        Me.GroupSection4.Text = "Verifiche di resistenza"
        Colloca(Me.TabPageFour, Me.GroupSection4, 8, 8, 760, 150)
        Intestazioni(Me.GroupSection4)
        Riga(Me.GroupSection4, "Taglio sollecitante [kN]", 40, Me.MaxShearDemandS, Nothing, Me.ValueBox03, Nothing, Me.ValueBox07, Nothing)
        Riga(Me.GroupSection4, "Taglio resistente [kN]", 66, Me.MaxShearResistantS, Nothing, Me.ValueBox02, Nothing, Me.ValueBox06, Nothing)
        Riga(Me.GroupSection4, "Momento sollecitante [kNm]", 92, Me.MaxMomentDemandS, Nothing, Me.MomentoMax_sollecitante_c, Nothing, Me.ValueBox04, Nothing)
        Riga(Me.GroupSection4, "Momento resistente [kNm]", 118, Me.MaxMomentResistantS, Nothing, Me.ValueBox01, Nothing, Me.ValueBox05, Nothing)
        Esito(Me.GroupSection4, Me.LabelResistance)
        Me.deformabilityGroup.Text = "Verifiche di deformabilita'"
        Colloca(Me.TabPageFour, Me.deformabilityGroup, 8, 164, 760, 150)
        Intestazioni(Me.deformabilityGroup)
        Me.TotalDeflectionLabel.Text = "Freccia carichi totali [cm]"
        Colloca(Me.deformabilityGroup, Me.TotalDeflectionLabel, 8, 44, 160, 20)
        Riga(Me.deformabilityGroup, "calcolata", 40, Me.totalLoadDeflectionComputedS, Nothing, Me.totalLoadDeflectionComputedC, Nothing, Me.totalLoadDeflectionComputedD, Nothing, 170)
        Riga(Me.deformabilityGroup, "ammessa", 66, Me.totalLoadDeflectionAllowedS, Nothing, Me.totalLoadDeflectionAllowedC, Nothing, Me.totalLoadDeflectionAllowedD, Nothing, 170)
        Me.VariableDeflectionLabel.Text = "Freccia carichi variabili [cm]"
        Colloca(Me.deformabilityGroup, Me.VariableDeflectionLabel, 8, 96, 160, 20)
        Riga(Me.deformabilityGroup, "calcolata", 92, Me.variableLoadDeflectionComputedS, Nothing, Me.variableLoadDeflectionComputedC, Nothing, Me.variableLoadDeflectionComputedD, Nothing, 170)
        Riga(Me.deformabilityGroup, "ammessa", 118, Me.variableLoadDeflectionAllowedS, Nothing, Me.variableLoadDeflectionAllowedC, Nothing, Me.variableLoadDeflectionAllowedD, Nothing, 170)
        Esito(Me.deformabilityGroup, Me.deformabilityLabel)
        For Each risultato As Control In New Control() {Me.GroupSection4, Me.deformabilityGroup}
            For Each c As Control In risultato.Controls
                If TypeOf c Is BoxN.BoxN Then CType(c, BoxN.BoxN).ReadOnly = True
            Next
        Next
        '
        'Pulsanti
        '
        Me.NoteLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Colloca(Me, Me.NoteLabel, 8, 490, 400, 30)
        Me.CALCOLARE.Text = "Calcola"
        Colloca(Me, Me.CALCOLARE, 440, 488, 110, 34)
        Me.STAMPARE.Text = "Relazione"
        Colloca(Me, Me.STAMPARE, 560, 488, 110, 34)
        Me.ExitButton.Text = "Esci"
        Colloca(Me, Me.ExitButton, 680, 488, 110, 34)
        '
        'ELST_5_Solai_Ferro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 530)
        Me.Controls.Add(Me.FloorTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ELST_5_Solai_Ferro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solaio con profilati in acciaio: verifica a flessione e taglio"
        Me.ResumeLayout(False)

    End Sub

    Private Sub Colloca(ByVal contenitore As Control, ByVal controllo As Control, ByVal x As Integer, ByVal y As Integer, ByVal larghezza As Integer, ByVal altezza As Integer)
        controllo.Location = New System.Drawing.Point(x, y)
        controllo.Size = New System.Drawing.Size(larghezza, altezza)
        contenitore.Controls.Add(controllo)
    End Sub

    Private Sub Didascalia(ByVal contenitore As Control, ByVal testo As String, ByVal x As Integer, ByVal y As Integer, ByVal larghezza As Integer)
        Colloca(contenitore, New System.Windows.Forms.Label() With {.Text = testo}, x, y, larghezza, 18)
    End Sub

    ' una casella con la sua didascalia a sinistra
    Private Sub Casella(ByVal contenitore As Control, ByVal testo As String, ByVal box As BoxN.BoxN, ByVal y As Integer)
        Didascalia(contenitore, testo, 8, y + 3, 250)
        Colloca(contenitore, box, 270, y, 70, 20)
    End Sub

    Private Sub Pulsante(ByVal contenitore As Control, ByVal pulsante As Button, ByVal x As Integer, ByVal y As Integer)
        pulsante.Text = "..."
        Colloca(contenitore, pulsante, x, y, 26, 22)
    End Sub

    Private Sub Intestazioni(ByVal contenitore As Control)
        Didascalia(contenitore, "Sbalzo sin.", 270, 20, 90)
        Didascalia(contenitore, "Campata", 370, 20, 90)
        Didascalia(contenitore, "Sbalzo des.", 470, 20, 90)
    End Sub

    ' una riga di caselle s, c, d, ciascuna col pulsante del suo dialogo dove c'e'
    Private Sub Riga(ByVal contenitore As Control, ByVal testo As String, ByVal y As Integer,
                     ByVal boxS As BoxN.BoxN, ByVal pulsanteS As Button, ByVal boxC As BoxN.BoxN, ByVal pulsanteC As Button,
                     ByVal boxD As BoxN.BoxN, ByVal pulsanteD As Button, Optional ByVal xTesto As Integer = 8)
        Didascalia(contenitore, testo, xTesto, y + 3, 262 - xTesto)
        Dim x As Integer = 270
        For Each coppia As Object() In {New Object() {boxS, pulsanteS}, New Object() {boxC, pulsanteC}, New Object() {boxD, pulsanteD}}
            If coppia(0) IsNot Nothing Then Colloca(contenitore, CType(coppia(0), Control), x, y, 70, 20)
            If coppia(1) IsNot Nothing Then Pulsante(contenitore, CType(coppia(1), Button), x + 72, y - 1)
            x += 100
        Next
    End Sub

    Private Sub Psi(ByVal contenitore As Control, ByVal y As Integer, ByVal psi0 As BoxN.BoxN, ByVal psi2 As BoxN.BoxN)
        Didascalia(contenitore, "Psi0", 580, 20, 60)
        Didascalia(contenitore, "Psi2", 660, 20, 60)
        Colloca(contenitore, psi0, 580, y, 60, 20)
        Colloca(contenitore, psi2, 660, y, 60, 20)
        psi0.Valore = 0.7
        psi2.Valore = 0.3
    End Sub

    Private Sub Esito(ByVal contenitore As Control, ByVal esito As Label)
        esito.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        esito.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Colloca(contenitore, esito, 580, 40, 160, 40)
    End Sub

    ' i controlli della finestra sotto i nomi con cui il codice li legge
    Private Function GetTabsControl() As TabControl
        Return FloorTabs
    End Function
    Private Function GetNotesBox() As RichTextBox
        Return FloorDescriptionBox
    End Function
    Private Function GetResultLabel() As Label
        Return LabelResistance
    End Function
    Private Function GetLabel1() As Label
        Return deformabilityLabel
    End Function
    Private Function GetGroupBox3() As GroupBox
        Return cantileverSGroup
    End Function
    Private Function GetGroupBox4() As GroupBox
        Return cantileverDGroup
    End Function

    ' neve sulla campata (1), sullo sbalzo destro (2), sullo sbalzo sinistro (3)
    Private Function GetChoice1() As Scelta.Scelta
        Return selectionOne
    End Function
    Private Function GetChoice2() As Scelta.Scelta
        Return selectionTwo
    End Function
    Private Function GetChoice3() As Scelta.Scelta
        Return selectionThree
    End Function

    ' resistenze e sollecitazioni
    Private Function GetMomentoMaxBox() As BoxN.BoxN
        Return MomentoMax_sollecitante_c
    End Function

    ' frecce: variabili calcolata, totali calcolata, totali ammessa, variabili ammessa
    Private Function GetBoxN1() As BoxN.BoxN
        Return variableLoadDeflectionComputedS
    End Function
    Private Function GetBoxN2() As BoxN.BoxN
        Return totalLoadDeflectionComputedS
    End Function
    Private Function GetBoxN3() As BoxN.BoxN
        Return totalLoadDeflectionAllowedS
    End Function
    Private Function GetBoxN4() As BoxN.BoxN
        Return variableLoadDeflectionAllowedS
    End Function
    Private Function GetBoxN5() As BoxN.BoxN
        Return variableLoadDeflectionComputedD
    End Function
    Private Function GetBoxN6() As BoxN.BoxN
        Return totalLoadDeflectionComputedD
    End Function
    Private Function GetBoxN7() As BoxN.BoxN
        Return totalLoadDeflectionAllowedD
    End Function
    Private Function GetBoxN8() As BoxN.BoxN
        Return variableLoadDeflectionAllowedD
    End Function
    Private Function GetBoxN9() As BoxN.BoxN
        Return variableLoadDeflectionComputedC
    End Function
    Private Function GetBoxN10() As BoxN.BoxN
        Return totalLoadDeflectionComputedC
    End Function
    Private Function GetBoxN11() As BoxN.BoxN
        Return totalLoadDeflectionAllowedC
    End Function
    Private Function GetBoxN12() As BoxN.BoxN
        Return variableLoadDeflectionAllowedC
    End Function

End Class
