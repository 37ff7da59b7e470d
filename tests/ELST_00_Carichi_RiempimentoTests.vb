''' <summary>Filling-load dialog, driven as its callers join it (new norms as ELST_5_Solai_Ferro, old as Solaio_Putrelle).</summary>
Public Class ELST_00_Carichi_RiempimentoTests

    Private Shared Function Nuove(ByVal interasse As Double, ByRef messaggi As List(Of String)) As ELST_00_Carichi_Riempimento
        Dim d As New ELST_00_Carichi_Riempimento
        d.NuoveNorme = True
        d.GetTwelfthOption().Checked = True
        d.PutrellaUsata = "412"
        d.Interasse = interasse
        messaggi = Modali.Esegui(Sub() d.Show())
        Return d
    End Function

    Private Shared Function Pagine(ByVal d As ELST_00_Carichi_Riempimento) As TabPage()
        Return d.GetMainTabControl().TabPages.Cast(Of TabPage)().ToArray()
    End Function

    <Fact>
    Public Sub StratoDiRiempimentoDigitatoTornaAlChiamante()
        Dim messaggi As List(Of String) = Nothing
        Dim d As ELST_00_Carichi_Riempimento = Nuove(0.93, messaggi)
        Assert.Equal({d.GetFourthTabPage()}, Pagine(d))
        Assert.Equal(0, d.Carico)

        d.GetEleventhOption().Checked = True
        Assert.Equal({d.GetThirdTabPage()}, Pagine(d))
        d.GetEighthTextBox().Text = "2,5"
        d.GetActionButton().PerformClick()

        Assert.False(d.Visible)
        Assert.Equal(2.5, d.Carico)
        Assert.Equal(2.5, d.GetBoxTotalLoad().Valore)
        Assert.Contains("sp. = 2,5cm", d.CaratteristicheRiempimento)
        d.Dispose()
    End Sub

    <Fact>
    Public Sub PesoDeiTavelloniSecondoIlTipoDiRiempimento()
        Dim messaggi As List(Of String) = Nothing
        Dim d As ELST_00_Carichi_Riempimento = Nuove(0.93, messaggi)
        ' Profile 412: Altezza 412 mm, flange 8.6 mm; the catalogue tile has no height (0) and weighs 0.46 kN/m².
        Dim hLibera As Double = 0.412 - 0.0086

        ' Single special tile with the 12 kN/m³ topping: 0.46 + 12 * 0.4034
        d.cbTavelloneUnico.Items.Add("UNIVE1415N22")
        d.cbTavelloneUnico.SelectedIndex = 0
        d.GetFifthOption().Checked = True
        d.GetFirstOption().Checked = True
        Assert.Equal({d.GetFirstTabPage()}, Pagine(d))
        Assert.Equal(0.46 + 12 * hLibera, d.Carico, 6)

        ' Double tiles: first tile, 4 cm slab at 0.3, the rest filled at 24 kN/m³ (the default option).
        d.cbTavellone1.Items.Add("UNIVE1415N22")
        d.cbTavellone1.SelectedIndex = 0
        d.GetFourthOption().Checked = True
        Assert.Equal({d.GetSecondTabPage()}, Pagine(d))
        d.GetThirdTextBox().Valore = 4
        Assert.Equal(0.46 + 4 / 100 * 0.3 + 24 * (hLibera - 0.04), d.Carico, 6)

        ' A second tile instead of the slab: its weight is added and its height taken off the filling.
        d.GetSixthOption().Checked = True
        Assert.False(d.GetThirdTextBox().Enabled)
        Assert.Equal(0.46 + 0.46 + 24 * hLibera, d.Carico, 6)

        ' The filling layer replaces any tile weight.
        d.GetEighthTextBox().Valore = 1.5
        d.GetEleventhOption().Checked = True
        Assert.Equal(1.5, d.Carico)
        d.Dispose()
    End Sub

    <Fact>
    Public Sub InterasseNulloNessunTavelloneEntra()
        Dim messaggi As List(Of String) = Nothing
        Dim d As ELST_00_Carichi_Riempimento = Nuove(0, messaggi)
        Assert.Equal({"[411290][410566][411428]"}, messaggi)
        Assert.False(d.GetFifthOption().Visible)
        Assert.False(d.GetFourthOption().Visible)
        Assert.Equal(0, d.cbTavelloneUnico.Items.Count)
        d.Dispose()
    End Sub

    <Fact>
    Public Sub VecchieNormeSoloLaPaginaDelRiempimentoETavelloneTroppoLungo()
        Dim d As New ELST_00_Carichi_Riempimento
        d.NuoveNorme = False
        d.C3().Checked = True
        Dim campata As Formatting.NumberFormatter.JoistRecord = Formatting.NumberFormatter.CapacitaPutrella("IPE 140")
        campata.MaxL = 100
        d.PutrellaUsataOLD = campata
        d.TavelloneUsatoOld = "N.0.50"
        ' No element text reaches the dialog, so the old-norms load is 0.
        Assert.Equal(0, d.Carico)
        Modali.Esegui(Sub() d.Show())
        Assert.Equal({d.GetTabPageFour()}, Pagine(d))
        Assert.False(d.GetThirdGroupBox().Visible)
        Assert.True(d.GetThirdOption().Checked)

        ' Each filling type shows its own frame.
        d.GetRadioOldTwo().Checked = True
        Assert.Equal({False, True, False}, {d.fraNormale.Visible, d.fraAllegerito.Visible, d.fraMISTO.Visible})

        ' Mixed filling: a 120 tile on a span that takes 100 is refused and the dialog stays open.
        d.GetRadioOldThree().Checked = True
        d.cboTavellone.Items.Add("8; 25; 120")
        d.cboTavellone.SelectedIndex = d.cboTavellone.Items.Count - 1
        Dim messaggi As List(Of String) = Modali.Esegui(Sub() d.GetActionButton().PerformClick())
        Assert.Single(messaggi)
        Assert.True(d.Visible)
        ' A tile that fits is taken, with no element thickness to compare it with.
        d.cboTavellone.Items.Add("8; 25; 90")
        d.cboTavellone.SelectedIndex = d.cboTavellone.Items.Count - 1
        Assert.Empty(Modali.Esegui(Sub() d.GetActionButton().PerformClick()))
        Assert.False(d.Visible)
        d.Dispose()
    End Sub

End Class
