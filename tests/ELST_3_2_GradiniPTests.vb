Imports System.IO

''' <summary>
''' ELST_3_2_GradiniP (Scale > In Pressione): stone steps in four schemes, sigma and tau against the
''' limits of the stone chosen from the table [188978] (Granito: 2700, 150 / 10, 60 / 5 / 2).
''' </summary>
Public Class ELST_3_2_GradiniPTests

    ' carichi: concentrato 100, finiture 100, accidentale qp
    Private Shared Function Apri(ByVal qp As Double) As ELST_3_2_GradiniP
        Dim f As New ELST_3_2_GradiniP()
        f.Show()
        ' The point load, finishes and live load are set after Show and before any data, so every
        ' test starts from the same loads.
        f.bnC1.Valore = 100
        f.bnC4.Valore = 100
        f.bnC2.Valore = qp
        Return f
    End Function

    ''' <summary>
    ''' This fills the bnI boxes in order, but only as many as the values given. Boxes beyond them
    ''' keep their values, and more than six values would go past the array.
    ''' </summary>
    Private Shared Sub Dati(ByVal f As ELST_3_2_GradiniP, ByVal ParamArray k() As Double)
        Dim caselle() As BoxNumerico.BoxNumerico = {f.bnI01, f.bnI02, f.bnI03, f.bnI04, f.bnI05, f.bnI06}
        For i As Integer = 0 To k.Length - 1
            caselle(i).Valore = k(i)
        Next
    End Sub

    <Fact>
    Public Sub GradinoASbalzoIncastrato()
        ' schema 1, spessori 20 e 10, incastro 40, sbalzo 140, rastremazione 120, larghezza 30:
        ' taglio 81·1,4 + 81·0,2 + 40,5·1,2 + 60·1,4 + 120·1,4 + 30 = 460,2,
        ' momento 110,16 + 58,8 + 117,6 + 42 = 328,56, sigma = 6·328,56e-4 / (0,3·0,2²) = 16,43
        Dim f = Apri(400)
        Try
            Dati(f, 20, 10, 40, 140, 120, 30)
            Assert.Empty(Modali.Esegui(Sub() f.cmdCALCOLA.PerformClick()))
            Assert.Equal(460.2, f.bnR04.Valore, 2)
            Assert.Equal(328.56, f.bnR05.Valore, 2)
            ' The traced 16.43 is above granite's 15, so this case fails and printing stays off.
            Assert.Equal(16.43, f.bnR01.Valore, 2)
            Assert.Equal(3.45, f.bnR02.Valore, 2)
            Assert.Equal(6.02, f.bnR03.Valore, 2)
            Assert.Equal("VERIFICA NON SODDISFATTA", f.lblNota.Text)
            Assert.False(f.cmdSTAMPA.Enabled)
            ' accidentale 200: sigma 13,49 entro 15, tau 2,82 entro 10
            f.bnC2.Valore = 200
            ' Changing the live load clears the result before any new calculation.
            Assert.Equal(0, f.bnR01.Valore)
            f.cmdCALCOLA.PerformClick()
            Assert.Equal(13.49, f.bnR01.Valore, 2)
            Assert.Equal(2.82, f.bnR02.Valore, 2)
            Assert.Equal("VERIFICA SODDISFATTA", f.lblNota.Text)
            ' Print is enabled only after a passing check.
            Assert.True(f.cmdSTAMPA.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ZonaSismicaConAccidentaleMassimoORidotto()
        ' bp = 0,4 e riduzione 0,1: col massimo sigma 20,88 e tau 4,38, col ridotto 15,59 e 3,24
        Dim f = Apri(400)
        Try
            Dati(f, 20, 10, 40, 140, 120, 30)
            ' Choosing the seismic zone shows the criteria group with 0,1 preselected as the
            ' reduction.
            f.opZonaSi.Checked = True
            Assert.True(f.gbCriteri.Visible)
            Assert.Equal("0,1", f.cboDelta.Text)
            f.cmdCALCOLA.PerformClick()
            Assert.Equal(20.88, f.bnR01.Valore, 2)
            Assert.Equal(4.38, f.bnR02.Valore, 2)
            ' Switching to the reduced live load lowers σ from 20.88 to 15.59.
            f.opQaccidentaleridotto.Checked = True
            f.cmdCALCOLA.PerformClick()
            Assert.Equal(15.59, f.bnR01.Valore, 2)
            Assert.Equal(3.24, f.bnR02.Valore, 2)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub GradinoSuDueAppoggiConSbalzoEdEquilibrio()
        ' schema 2, spessore 10, larghezza 30, lunghezza 240, luce 175, appoggio 10: sbalzo 0,275,
        ' momento in campata 97,29 (sigma 19,46), equilibrio 182,88 / 16,98 = 10,77
        Dim f = Apri(400)
        Try
            ' Scheme 2 hides the sixth box and shows the equilibrium group, so Dati gets only five
            ' values.
            f.opTipo2.PerformClick()
            Assert.False(f.bnI06.Visible)
            Assert.True(f.gbEquilibrio.Visible)
            Dati(f, 10, 30, 240, 175, 10)
            Assert.Empty(Modali.Esegui(Sub() f.cmdCALCOLA.PerformClick()))
            Assert.Equal(97.29, f.bnR05.Valore, 2)
            Assert.Equal(215.33, f.bnR04.Valore, 2)
            ' 6 × 97.29 × 0.0001 / (0.3 × 0.1²) = 0.058374 / 0.003 = 19.46.
            Assert.Equal(19.46, f.bnR01.Valore, 2)
            ' 182.88 / 16.98 = 10.77.
            Assert.Equal(10.77, f.bnR06.Valore, 2)
            ' un carico di 10000 all'estremo rovescia il rapporto: la risposta No ferma il calcolo
            f.bnC1.Valore = 10000
            ' The No answer gives exactly one message. The ratio 0.22 stays shown, σ returns to 0,
            ' and the calculate button is disabled.
            Dim messaggi = Modali.Esegui(Sub() f.cmdCALCOLA.PerformClick(), risposta:=DialogResult.No)
            Assert.Single(messaggi)
            Assert.Equal(0.22, f.bnR06.Valore, 2)
            Assert.Equal(0, f.bnR01.Valore)
            Assert.Equal("[205788]", f.lblNota.Text)
            Assert.False(f.cmdCALCOLA.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DatiMancantiEPietraScelta()
        Dim f = Apri(400)
        Try
            ' schema 1 vuole anche il sesto dato, la rastremazione può mancare
            Dati(f, 20, 10, 40, 140, 0, 0)
            Assert.Equal("[205108]", f.lblNota.Text)
            Assert.False(f.cmdCALCOLA.Enabled)
            f.bnI06.Valore = 30
            Assert.Equal("[205236]", f.lblNota.Text)
            Assert.True(f.cmdCALCOLA.Enabled)
            ' lo schema 4 legge quattro dati
            f.opTipo4.PerformClick()
            Assert.False(f.bnI05.Visible)
            Assert.Equal("[205746]", f.lblNota.Text)
            ' In scheme 4 the box bnI05 is hidden, and a zero in bnI03 turns the note to its
            ' incomplete text.
            f.bnI03.Valore = 0
            Assert.Equal("[205618]", f.lblNota.Text)
            ' Pietra di Luserna: sigma 200 / 10, tau 80 / 5 / 2
            f.cboPietra_Lastra.SelectedIndex = 1
            ' Index 1 is Pietra di Luserna: 20 = 200 / 10 and 8 = 80 / 5 / 2.
            Assert.Equal(20, f.bnM2.Valore)
            Assert.Equal(8, f.bnM1.Valore)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaStampaScriveLaRelazione()
        Modali.NellaCartellaDiProva(Sub(cartella)
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "[188978]"), cartella & "[188978]")
            Dim f = Apri(200)
            Try
                ' schema 4, incastrato ai due estremi: w = 81 + 30 + 60, taglio w·2,2/2 = 188,1,
                ' momento w·2,2²/12 = 68,97, sigma 13,79
                f.opTipo4.PerformClick()
                ' The span is 2.2 m, so w = 81 + 30 + 60 = 171. Shear is 171 × 1.1 = 188.1, moment
                ' is 171 × 4.84 / 12 = 68.97, and 6 × 68.97 × 0.0001 / 0.003 = 13.79.
                Dati(f, 10, 30, 220, 40)
                f.cmdCALCOLA.PerformClick()
                Assert.Equal(13.79, f.bnR01.Valore, 2)
                Assert.Equal(1.65, f.bnR03.Valore, 2)
                f.cmdSTAMPA.PerformClick()
                ' The report is written as Elab.erd in the work folder.
                Dim relazione As String = File.ReadAllText(cartella & "Elab.erd")
                Assert.Contains("Materiali: Granito", relazione)
                Assert.Matches("Spess\. Pedana \(cm\) +cm +40,00", relazione)
                Assert.Matches("Momento +68,97", relazione)
                Assert.Contains("VERIFICA SODDISFATTA", relazione)
                ' The scheme-4 report has no parapet line.
                Assert.DoesNotContain("H Parapetto", relazione)
            Finally
                f.Close()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub SenzaTabellaDellePietreLaFinestraSiChiude()
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "gradinip_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(cartella)
        Dim vecchiaCartella As String = Formatting.NumberFormatter.directoryPgm
        ' The work folder is pointed at an empty directory, so the stone table cannot be found;
        ' the old value is restored in Finally.
        Formatting.NumberFormatter.directoryPgm = cartella
        Dim f As New ELST_3_2_GradiniP()
        Try
            ' The missing table gives one message naming the file, and the form closes itself
            ' instead of staying visible.
            Dim messaggi = Modali.Esegui(Sub() f.Show())
            Assert.Single(messaggi)
            Assert.Contains("[188978]", messaggi(0))
            Assert.False(f.Visible)
        Finally
            f.Close()
            Formatting.NumberFormatter.directoryPgm = vecchiaCartella
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Class
