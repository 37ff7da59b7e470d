''' <summary>Permanent loads dialog of the T.A. floors: each group's load from the chosen options and typed values, and their total.</summary>
Public Class CarichiPermanenti_TATests

    <Fact>
    Public Sub TotaleDeiCarichiSceltiEDigitati()
        Dim dialogo As New CarichiPermanenti_TA()
        ' As Solaio_Putrelle does before opening it.
        dialogo.GetLoad8Box().Valore = 100
        ' The second action gets the open form as f. Each load group has its own tab, which is
        ' selected before its option is clicked. Groups A, C, D and E also get typed values that
        ' enter their loads.
        Modali.Esegui(Sub() dialogo.ShowDialog(),
            Sub(f)
                Dim d As CarichiPermanenti_TA = DirectCast(f, CarichiPermanenti_TA)
                d.SchedeSovraccarichi.SelectedTab = d.TabA
                d.OpA2.PerformClick()
                d.Altezzaslm.Text = "350"
                d.Inclinazione.Text = "32"
                d.SchedeSovraccarichi.SelectedTab = d.TabB
                d.OpB2.PerformClick()
                d.SchedeSovraccarichi.SelectedTab = d.tabC
                d.OpC1.PerformClick()
                d.cdHMassetto.Text = "5"
                d.SchedeSovraccarichi.SelectedTab = d.tabD
                d.OpD1.PerformClick()
                d.cdIntonaco1.Text = "1,5"
                d.SchedeSovraccarichi.SelectedTab = d.tabE
                d.OpE1.PerformClick()
                d.cdTramezzi1.Text = "3"
                d.cdTramezzi2.Text = "2"
                d.cdTramezzi3.Text = "100"
                d.cdTramezzi4.Text = "20"
                d.SchedeSovraccarichi.SelectedTab = d.tabF
                d.OpF2.PerformClick()
                d.SchedeSovraccarichi.SelectedTab = d.tabG
                d.OpG3.PerformClick()
                d.cmdOK.PerformClick()
            End Sub)
        ' (60 + 0.15 * 50) * (1 - 0.025 * 12) = 47.25; 24 * 5 = 120; 20 * 1.5 = 30; 1.5 * 3 * 2 * 100 / 20 = 45.
        Assert.Equal(47.25, dialogo.GetLoad1Box().Valore, 6)
        ' Groups B, F and G get only an option and no typed value, so 130, 10 and 60 come from the
        ' chosen options alone.
        Assert.Equal(130.0, dialogo.GetLoad2Box().Valore, 6)
        Assert.Equal(120.0, dialogo.GetLoad3Box().Valore, 6)
        Assert.Equal(30.0, dialogo.GetLoad4Box().Valore, 6)
        Assert.Equal(45.0, dialogo.GetLoad5Box().Valore, 6)
        Assert.Equal(10.0, dialogo.GetLoad6Box().Valore, 6)
        Assert.Equal(60.0, dialogo.GetLoad7Box().Valore, 6)
        ' The total is the sum of all eight group loads, including the preset 100 of group eight:
        ' 47.25 + 130 + 120 + 30 + 45 + 10 + 60 + 100 = 542.25.
        Assert.Equal(542.25, dialogo.carico, 6)
        dialogo.Dispose()
    End Sub

    <Fact>
    Public Sub SoglieEValoriDigitatiRicalcolatiMentreSiScrive()
        Dim d As New CarichiPermanenti_TA()
        ' The dialog is shown without blocking, so each edit can be checked at once against the
        ' recomputed loads.
        d.Show()
        ' Altitude up to 300 and inclination up to 20 add nothing.
        d.OpA1.PerformClick()
        d.Altezzaslm.Text = "300"
        d.Inclinazione.Text = "20"
        Assert.Equal(90.0, d.GetLoad1Box().Valore, 6)
        d.Altezzaslm.Text = "400"
        d.Inclinazione.Text = "40"
        ' The same rule as in the first test, now with base 90: (90 + 0.15 x 100) x (1 - 0.025 x
        ' 20) = 105 x 0.5 = 52.5.
        Assert.Equal(52.5, d.GetLoad1Box().Valore, 6)
        ' The last option of a group takes the typed value; another option of the group replaces it.
        d.SchedeSovraccarichi.SelectedTab = d.TabB
        d.OpB9.PerformClick()
        d.cdManto.Text = "33"
        Assert.Equal(33.0, d.GetLoad2Box().Valore, 6)
        d.OpB1.PerformClick()
        Assert.Equal(80.0, d.GetLoad2Box().Valore, 6)
        d.SchedeSovraccarichi.SelectedTab = d.tabG
        d.OpG17.PerformClick()
        d.cdPavimento.Text = "12,5"
        Assert.Equal(12.5, d.GetLoad7Box().Valore, 6)
        ' Load eight is not preset here and only groups A, B and G have a choice, so the other
        ' groups add 0 and the total is 52.5 + 80 + 12.5 = 145.
        Assert.Equal(52.5 + 80 + 12.5, d.carico, 6)
        d.Close()
        d.Dispose()
    End Sub

End Class
