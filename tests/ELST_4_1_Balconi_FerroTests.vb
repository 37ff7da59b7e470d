Imports System.IO

''' <summary>
''' ELST_4_1_Balconi_Ferro (Balconi > In Pressione): sbalzo su profilati in acciaio, taglio e momento
''' di progetto all'incastro (S.L.U., inviluppo delle combinazioni), frecce e relazione. Le voci del
''' profilato sono testi nascosti che il catalogo delle sezioni non conosce: peso proprio 1 kN/m,
''' resistenze nulle, frecce NaN e periodo proprio infinito (accelerazione sismica nulla).
''' </summary>
Public Class ELST_4_1_Balconi_FerroTests

    Private Shared Function Apri() As ELST_4_1_Balconi_Ferro
        Dim f As New ELST_4_1_Balconi_Ferro()
        f.Show()
        Return f
    End Function

    ' sbalzo 1,5 m, interasse dei profilati 0,5 m
    Private Shared Sub Geometria(ByVal f As ELST_4_1_Balconi_Ferro)
        f.BoxGeometria.Valore = 1.5
        f.BoxPutrella.Valore = 0.5
    End Sub

    Private Shared Function Calcola(ByVal f As ELST_4_1_Balconi_Ferro) As List(Of String)
        Return Modali.Esegui(Sub() f.CALCOLARE.PerformClick())
    End Function

    ''' <summary>Apre la finestra dei carichi dal suo pulsante e la compila.</summary>
    Private Shared Function Dialogo(ByVal pulsante As Button, ByVal compila As Action(Of Form)) As List(Of String)
        Dim aperti As New List(Of Form)
        Dim messaggi = Modali.Esegui(Sub() pulsante.PerformClick(),
                                     Sub(d)
                                         aperti.Add(d)
                                         compila(d)
                                     End Sub)
        Assert.Single(aperti)
        Return messaggi
    End Function

    Private Shared Function Arrotonda(ByVal ParamArray caselle() As BoxN.BoxN) As Double()
        Return caselle.Select(Function(c) Math.Round(c.Valore, 9)).ToArray()
    End Function

    <Fact>
    Public Sub AzioniAllIncastroDaiCarichiDigitati()
        Dim f = Apri()
        Try
            ' sbalzo e interasse nulli: pulsanti spenti e il loro avviso
            Assert.False(f.CALCOLARE.Enabled)
            Assert.False(f.STAMPARE.Enabled)
            Assert.Equal("[233954]", f.StatusLabel.Text)
            Geometria(f)
            Assert.True(f.CALCOLARE.Enabled)
            Assert.Equal("[234098]", f.StatusLabel.Text)
            ' frecce ammissibili sulla luce doppia (cm): 2·150/250 e 2·150/300
            Assert.Equal({1.2, 1.0}, {f.BoxAmmessoD1.Valore, f.BoxAmmessoD2.Valore})
            Assert.Equal(1.0, f.Box01.Valore)
            ' permanenti: lungo il profilato 1 kN/m, altri 2 kN/mq; variabili: lungo il profilato
            ' 1 kN/m, altro 4 kN/mq (psi0 0,7)
            f.Box02.Valore = 1
            f.Box07.Valore = 2
            f.Box18.Valore = 1
            f.Box6.Valore = 4
            Assert.Empty(Calcola(f))
            ' G1 = 1, G2 = 1 + 2·0,5 = 2 kN/m; guida l'altro variabile (2 kN/m):
            ' V = 1,3·1,5 + 1,5·2·1,5 + 1,5·0,7·1,5 + 1,5·3 = 12,525
            ' M = 1,3·1,125 + 1,5·2,25 + 1,5·0,7·1,125 + 1,5·2,25 = 9,39375
            Assert.Equal(12.525, f.BoxCalcolato2.Valore, 9)
            Assert.Equal(9.39375, f.BoxCalcolato1.Valore, 9)
            Assert.Equal(4, f.TabControl2.SelectedIndex)
            ' il profilato sconosciuto al catalogo non ha rigidezza: freccia NaN, nessun rapporto L/f,
            ' resistenze nulle, esiti rossi
            Assert.True(Double.IsNaN(f.BoxCalcolatoD1.Valore))
            Assert.Equal("", f.FirstResultLabel.Text)
            Assert.Equal("", f.SecondResultLabel.Text)
            Assert.Equal({0.0, 0.0}, {f.BoxAmmesso1.Valore, f.BoxAmmesso2.Valore})
            Assert.Equal(Color.Tomato, f.LabelNota2.BackColor)
            Assert.Equal(Color.Tomato, f.LabelNota1.BackColor)
            ' gamma G2 1,3, psi0 dell'altro 0,5, lungo il profilato 5 kN/m: ora guida questo
            ' V = 1,3·1,5 + 1,3·3 + 1,5·7,5 + 1,5·0,5·3 = 19,35
            ' M = 1,4625 + 1,3·2,25 + 1,5·5,625 + 1,5·0,5·2,25 = 14,5125
            f.BoxCoeffSicurezza.Valore = 1.3
            f.BoxCoeffC1.Valore = 0.5
            f.Box18.Valore = 5
            Calcola(f)
            Assert.Equal(19.35, f.BoxCalcolato2.Valore, 9)
            Assert.Equal(14.5125, f.BoxCalcolato1.Valore, 9)
            ' sbalzo nullo: di nuovo spenti
            f.BoxGeometria.Valore = 0
            Assert.False(f.CALCOLARE.Enabled)
            Assert.Equal("[233954]", f.StatusLabel.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IDialoghiDeiCarichiEntranoNelCalcolo()
        Dim f = Apri()
        Try
            Geometria(f)
            f.TabControl2.SelectedTab = f.TabPage1
            f.TabControl1.SelectedTab = f.TabPage2
            ' permanente in punta: parapetto (0,18) e 0,5 digitato
            Dialogo(f.btnScelta03, Sub(d)
                                       Dim e = DirectCast(d, ELST_00_Carichi_Estremità)
                                       e.ParapetWeightOption2.Checked = True
                                       e.LoadBox2.Text = "0,5"
                                       e.ExitButton.PerformClick()
                                   End Sub)
            Dialogo(f.btnScelta04, Sub(d)
                                       Dim e = DirectCast(d, ELST_00_Carichi_StrutturaRipartizione)
                                       e.Opzione3.Checked = True
                                       e.Spessore.Text = "4"
                                       e.ESCI.PerformClick()
                                   End Sub)
            ' nessun tavellone entra con il profilato scelto: il riempimento avvisa, poi soletta 2,5
            Dim avvisi = Dialogo(f.btnScelta05, Sub(d)
                                                    Dim e = DirectCast(d, ELST_00_Carichi_Riempimento)
                                                    e.GetEleventhOption().Checked = True
                                                    e.GetEighthTextBox().Text = "2,5"
                                                    e.GetActionButton().PerformClick()
                                                End Sub)
            Assert.Equal({"[411290][410566][411428]"}, avvisi)
            Dialogo(f.btnScelta06, Sub(d)
                                       Dim e = DirectCast(d, ELST_00_Carichi_Finiture)
                                       e.option8.Checked = True
                                       e.ExitButton.PerformClick()
                                   End Sub)
            Assert.Equal({0.68, 0.8, 2.5, 1.3}, Arrotonda(f.Box03, f.Box04, f.Box05, f.Box06))
            f.TabControl1.SelectedTab = f.TabPage9
            ' parapetto: carico 0,68 e coppia 0,8·1,5 per m di bordo
            Dialogo(f.btnSceltaCE, Sub(d)
                                       Dim e = DirectCast(d, ELST_00_Carichi_Estremità)
                                       e.ParapetWeightOption2.Checked = True
                                       e.LoadBox2.Text = "0,5"
                                       e.SpintaOption11.Checked = True
                                       e.ParapetHeightBox.Text = "1,5"
                                       e.ExitButton.PerformClick()
                                   End Sub)
            ' accidentale 1B + 0,5 (psi0 1)
            Dialogo(f.btnScelta10, Sub(d)
                                       Dim e = DirectCast(d, ELST_00_Carichi_Accidentali)
                                       e.CATEGORIA_Interpiano.SelectedIndex = 1
                                       e.AltriSovraccarichi.Text = "0,5"
                                       e.ESCI.PerformClick()
                                   End Sub)
            Assert.Equal({0.68, 1.2, 2.5}, Arrotonda(f.BoxCE1, f.BoxCE2, f.Box10))
            f.TabControl1.SelectedTab = f.TabPage5
            f.TabControl3.SelectedTab = f.TabPage7
            ' neve: zona II a 500 m, falda 45° (psi0 0,5)
            Dialogo(f.btnOpzione2, Sub(d)
                                       Dim e = DirectCast(d, ELST_00_Carichi_Neve)
                                       e.Zona2.Checked = True
                                       e.Altezzaslm.Text = "500"
                                       e.AngoloFalda.Text = "45"
                                       e.ESCI.PerformClick()
                                   End Sub)
            Dim neve As Double = 0.4 * 0.85 * (1 + (500 / 481) ^ 2)
            Assert.Equal(neve, f.Box1.Valore, 4)
            f.TabControl3.SelectedTab = f.TabPage6
            ' sisma: ag 0,25 g, letta al periodo non ancora calcolato (0)
            Dialogo(f.btnOpzione1, Sub(d)
                                       Dim e = DirectCast(d, ELST_00_Carichi_Sisma)
                                       e.AccelerazioneSuolo.Text = "0,25"
                                       e.ESCI.PerformClick()
                                   End Sub)
            Assert.Equal(0.25 * 9.806, f.Box12.Valore, 6)

            Assert.Empty(Calcola(f))
            ' il periodo proprio del profilato senza rigidezza e' infinito: nessuna accelerazione
            Assert.Equal(0.0, f.Box12.Valore)
            ' G2 = (0,8 + 2,5 + 1,3)·0,5 = 2,3 kN/m, in punta 0,68·0,5 = 0,34 kN; le azioni per m di
            ' bordo e per mq per l'interasse 0,5
            Dim s As Double = f.Box1.Valore * 0.5
            Dim baseV As Double = 1.3 * 1.5 + 1.5 * (2.3 * 1.5 + 0.34)
            Dim baseM As Double = 1.3 * 1.125 + 1.5 * (0.5 * 2.3 * 2.25 + 0.34 * 1.5)
            ' il taglio e' massimo con la neve che guida, il momento con il parapetto (coppia 0,6)
            Assert.Equal(baseV + 1.5 * s * 1.5 + 1.5 * 0.7 * 0.34 + 1.5 * 1.25 * 1.5, f.BoxCalcolato2.Valore, 9)
            Assert.Equal(baseM + 1.5 * 0.5 * s * 1.125 + 1.5 * (0.34 * 1.5 + 0.6) + 1.5 * 1.25 * 1.125, f.BoxCalcolato1.Valore, 9)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaStampaScriveLaRelazioneEAccodaLeSuccessive()
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "balconiferro_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(cartella)
        Dim vecchiaCartella As String = Formatting.NumberFormatter.directoryPgm
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorASCII
        Dim f = Apri()
        Try
            Formatting.NumberFormatter.directoryPgm = cartella
            Formatting.NumberFormatter.EditorASCII = "/bin/true"
            Geometria(f)
            f.Box18.Valore = 1
            Assert.Empty(Modali.Esegui(Sub() f.STAMPARE.PerformClick()))
            Dim relazione As String = File.ReadAllText(cartella & "[234548]")
            Assert.StartsWith("[234212][234374]", relazione)
            Assert.Contains("[235918][224256][235990][235998]    50[236070]", relazione)
            ' una sola azione variabile (lungo il profilato, la seconda): una riga numerata 1 con la
            ' sua combinazione, V = 1,95 + 1,5·1,5 = 4,2 e M = 1,4625 + 1,5·1,125 = 3,15
            Dim riga As String = "1" & Printing.ReportPrinter.FitString((4.2).ToString(""), 6, 0) & Printing.ReportPrinter.FitString((3.15).ToString(""), 6, 0)
            Assert.Contains(riga, relazione)
            Assert.DoesNotContain("[234364]", relazione)
            ' la seconda stampa accoda una nuova relazione alla prima
            Modali.Esegui(Sub() f.STAMPARE.PerformClick())
            relazione = File.ReadAllText(cartella & "[234548]")
            Assert.Contains("[234364][234374]", relazione)
            Assert.Equal(2, relazione.Split({"[234374]"}, StringSplitOptions.None).Length - 1)
        Finally
            f.Close()
            Formatting.NumberFormatter.directoryPgm = vecchiaCartella
            Formatting.NumberFormatter.EditorASCII = vecchioEditor
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Class
