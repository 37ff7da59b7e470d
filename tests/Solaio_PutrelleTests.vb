Imports System.IO

''' <summary>
''' Solaio_Putrelle (Solai > Putrelle Prefabbricate T.A.): joist 140 (h 140, anima 5,7, ala 8,6,
''' A 18,2, W 81,8, J 572, peso 14,3), tavellone 90 x 25 x 8 (interasse 90, peso 38), FeB38k
''' (sigma 2200, tau 1).
''' </summary>
Public Class Solaio_PutrelleTests

    ' luce 500, solettina s, accidentale 200, permanente 150
    Private Shared Function Apri(ByVal s As Double) As Solaio_Putrelle
        ' LengthBox is filled through Text, as a user would type it, while the loads are set
        ' through Valore.
        Dim f As New Solaio_Putrelle()
        f.Show()
        f.LengthBox.Text = "500"
        ' CStr of a whole number carries no decimal separator, so the thickness reads the same
        ' under any culture.
        f.NinthNumericBox.Text = CStr(s)
        f.SixthNumericBox.Valore = 200
        f.FifthNumericBox.Valore = 150
        Return f
    End Function

    <Fact>
    Public Sub VerificaDellaPutrellaDaiDatiDigitati()
        ' carico (150 + 25·6 + 38)·0,9 + 200·0,9 + 14,3 = 498,5; V = 0,5·498,5·5 = 1246,25;
        ' luce di calcolo 5,5: M = 498,5·5,5²/10 = 1507,96; sigma = M·100/81,8 = 1843,47;
        ' tau = V·100/(5,7·(140 - 17,2)) = 178,05; frecce 1,138 e 0,7271 contro 1 e 0,5 (arrotondati)
        Dim f = Apri(6)
        Try
            Assert.Equal("90 x 25 x 8", f.cboTavellone.Text)
            ' The slab weight follows the thickness: 25·6 = 150 here and 25·4 = 100 in the next
            ' test.
            Assert.Equal(150, f.FourthNumericBox.Valore)
            Assert.Equal(38, f.ThirdNumericBox.Valore)
            Assert.Equal(14.3, f.EighthNumericBox.Valore)
            Assert.Equal(2200, f.NinthNumericInput.Valore)
            Assert.Equal(1, f.TenthNumericInput.Valore)
            Assert.Equal(1, f.ThirdNumericInput.Valore)
            Assert.Equal(0.5, f.SecondNumericInput.Valore)
            ' The first run raises no message; the later repeat click is not wrapped in
            ' Modali.Esegui, so it depends on the same input raising none again.
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            ' The third argument rounds both values to that many decimals before comparing them.
            Assert.Equal(1246.25, f.EighthNumericInput.Valore, 2)
            Assert.Equal(1507.96, f.SeventhNumericInput.Valore, 2)
            Assert.Equal(1843.47, f.SixthNumericInput.Valore, 2)
            Assert.Equal(178.05, f.FifthNumericInput.Valore, 2)
            Assert.Equal(1.138, f.FirstNumericInput.Valore, 4)
            Assert.Equal(0.7271, f.FourthNumericInput.Valore, 4)
            Assert.False(f.Attenzione1.Visible)
            Assert.True(f.Attenzione2.Visible)
            Assert.True(f.Attenzione3.Visible)
            Assert.True(f.Attenzione4.Visible)
            Assert.Equal("[312712]", f.StatusLabel.Text)
            ' lo stesso calcolo ripetuto lascia gli avvisi
            f.cmdCalcola.PerformClick()
            Assert.True(f.Attenzione4.Visible)
            ' un dato cambiato azzera i risultati; con FeB44k (sigma 2600) e incastro 12 il momento è 1/12
            f.cboTipoDiFerro.SelectedIndex = 0
            Assert.Equal(0, f.SeventhNumericInput.Valore)
            Assert.Equal(2600, f.NinthNumericInput.Valore)
            f.MidspanBox.Valore = 16
            f.FixedEndBox.Valore = 12
            ' 498,5·5,5²/12 = 1256,64, against 1507,96 with the divisor 10 used before.
            f.cmdCalcola.PerformClick()
            Assert.Equal(1256.64, f.SeventhNumericInput.Valore, 2)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SolettinaEPutrellaBassePerLaLuce()
        ' 4 + 140/10 < 500/25: in opera si chiede se proseguire, a vetta no
        Dim f = Apri(4)
        Try
            Assert.Equal(100, f.FourthNumericBox.Valore)
            ' Answering No stops the calculation after its single question, so the shear stays 0;
            ' the same click answered Yes goes on.
            Dim messaggi = Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.No)
            Assert.Single(messaggi)
            Assert.Equal(0, f.EighthNumericInput.Valore)
            Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            ' (150 + 100 + 38)·0,9 + 180 + 14,3 = 453,5; V = 0,5·453,5·5
            Assert.Equal(1133.75, f.EighthNumericInput.Valore, 2)
            ' After the position is switched, the run asks nothing, and it gives the same shear
            ' because the loads and the span are unchanged.
            f.Position2Radio.Checked = True
            Assert.Equal("[312686]", f.CoefPropostoI.Text)
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Assert.Equal(1133.75, f.EighthNumericInput.Valore, 2)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SenzaLuceNienteCalcoloELimitiDallaLuce()
        ' The form is built without Apri, so the span is empty, which is what the disabled buttons
        ' depend on.
        Dim f As New Solaio_Putrelle()
        f.Show()
        Try
            Assert.False(f.cmdCalcola.Enabled)
            Assert.False(f.cmdSTAMPA.Enabled)
            Assert.Equal("[313856]", f.StatusLabel.Text)
            f.LengthBox.Text = "300"
            Assert.True(f.cmdCalcola.Enabled)
            Assert.Equal("", f.StatusLabel.Text)
            ' The deflection limits follow the span: 300/500 = 0.6 and 300/1000 = 0.3, just as 500
            ' gives 1 and 0.5 in the first test.
            Assert.Equal(0.6, f.ThirdNumericInput.Valore, 4)
            Assert.Equal(0.3, f.SecondNumericInput.Valore, 4)
            ' profilo e tavellone danno peso della putrella e del tavellone
            f.cboPutrella.Text = "200"
            Assert.Equal(26.2, f.EighthNumericBox.Valore)
            f.cboTavellone.Text = "100 x 25 x 6"
            Assert.Equal(33, f.ThirdNumericBox.Valore)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IDialoghiDeiCarichiRiportanoIlLoroCarico()
        Dim f As New Solaio_Putrelle()
        f.Show()
        Try
            Modali.Esegui(Sub() f.FirstButton.PerformClick(),
                Sub(d)
                    Dim a As ELST_00_Carichi_Accidentali_OLD = DirectCast(d, ELST_00_Carichi_Accidentali_OLD)
                    a.Opzione7.PerformClick()
                    a.Opzione14.PerformClick()
                    a.cdAltriCarichi.Text = "50"
                    a.ESCI.PerformClick()
                End Sub)
            ' The two options give 300, as in the one-way floor test, plus the 50 typed as other
            ' loads.
            Assert.Equal(350, f.SixthNumericBox.Valore)
            ' ai 100 che la finestra mette nell'ottava casella del permanente si aggiunge il massetto 24·5
            Modali.Esegui(Sub() f.SecondButton.PerformClick(),
                Sub(d)
                    Dim p As CarichiPermanenti_TA = DirectCast(d, CarichiPermanenti_TA)
                    p.SchedeSovraccarichi.SelectedTab = p.tabC
                    p.OpC1.PerformClick()
                    p.cdHMassetto.Text = "5"
                    p.cmdOK.PerformClick()
                End Sub)
            Assert.Equal(220, f.FifthNumericBox.Valore)
            ' il riempimento, confermato col suo pulsante, lascia la finestra di nuovo attiva
            Modali.Esegui(Sub() f.ThirdButton.PerformClick(),
                Sub(d) DirectCast(d, ELST_00_Carichi_Riempimento).GetActionButton().PerformClick())
            Assert.Equal(0, f.SecondNumericBox.Valore)
            Assert.True(f.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaStampaScriveLaRelazione()
        ' The isolation is the same as in the other report tests, but this form opens its report
        ' with EditorASCII, so that setting is the one redirected.
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "putrelle_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Dim vecchiaCorrente As String = Environment.CurrentDirectory
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorASCII
        Environment.CurrentDirectory = cartella
        Formatting.NumberFormatter.EditorASCII = "/bin/true"
        Dim f = Apri(6)
        Try
            Assert.Empty(Modali.Esegui(Sub() f.cmdSTAMPA.PerformClick()))
            Dim relazione As String = File.ReadAllText(Path.Combine(cartella, "[312852]"))
            Assert.Contains("[312876]", relazione)
            ' The brackets are escaped because Regex would read them as a character class, and
            ' \r?\n accepts either line ending.
            Assert.Matches("\[313022\]5\r?\n", relazione)
            Assert.Matches("\[313108\]20\r?\n", relazione)
            Assert.Contains("[313194]140", relazione)
            Assert.Contains("[313366]90 x 25 x 8", relazione)
            ' " +" accepts any padding width between the value and the next label.
            Assert.Matches("\[313658\]2200 +\[313682\]", relazione)
            Assert.Matches("1843,47", relazione)
            ' la seconda stampa avverte prima e si accoda
            Assert.Single(Modali.Esegui(Sub() f.cmdSTAMPA.PerformClick()))
            ' The second print raised exactly one message before appending to the other file,
            ' whose run number is 2.
            Assert.Contains("[312996]2", File.ReadAllText(Path.Combine(cartella, "[312972]")))
        Finally
            ' The form is closed first and the directory restored next, so nothing stands in the
            ' folder when it is deleted.
            f.Close()
            Environment.CurrentDirectory = vecchiaCorrente
            Formatting.NumberFormatter.EditorASCII = vecchioEditor
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Class
