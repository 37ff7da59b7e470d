''' <summary>Snow dialog: ground load of the zone and altitude, roof load and combination factors.</summary>
Public Class ELST_00_Carichi_NeveTests

    <Fact>
    Public Sub CaricoSullaFaldaTornaAllaFinestra()
        Using d As New ELST_00_Carichi_Neve
            Modali.Esegui(Sub() d.ShowDialog(),
                          Sub(f)
                              d.Zona2.Checked = True
                              d.Altezzaslm.Text = "500"
                              d.AngoloFalda.Text = "45"
                              d.ESCI.PerformClick()
                          End Sub)
            ' Zone II at 500 m: 0.85 * (1 + (500 / 481)^2); pitch 45° gives 0.4; exposure, thermal
            ' factor and the 50-year return period give 1.
            Dim suolo As Double = 0.85 * (1 + (500 / 481) ^ 2)
            Assert.Equal(suolo, d.CaricoNeveSuolo.Valore, 6)
            Assert.Equal(0.4 * suolo, d.Carico, 4)
            Assert.Equal({0.5, 0.2, 0.0}, {d.PSI_0, d.PSI_1, d.PSI_2})
            Assert.Contains("- zona:  1,00 MEDIO" & vbCrLf, d.DescrizioneCarichi)
            Assert.Contains("Carico NEVE sul suolo qk [kN/mq]:" & Printing.ReportPrinter.FitString(suolo.ToString("0.00"), 6, 0), d.DescrizioneCarichi)
        End Using
    End Sub

    <Fact>
    Public Sub RegoleDelleZone()
        Using d As New ELST_00_Carichi_Neve
            ' As the floor window does before the first opening: the zone without snow.
            d.GetZone0Option().Checked = True
            d.Show()
            Assert.Equal(0.0, d.Carico)
            Assert.Equal("", d.DescrizioneCarichi)
            ' At sea level each zone gives its floor value.
            Dim zone = {d.Zona1a, d.Zona1m, d.Zona2, d.Zona3}
            Dim minimi = {1.5, 1.5, 1.0, 0.6}
            For i As Integer = 0 To 3
                zone(i).Checked = True
                Assert.Equal(minimi(i), d.CaricoNeveSuolo.Valore, 6)
            Next
            ' Above the floor the load grows with the square of the altitude.
            d.Zona1a.Checked = True
            d.Altezzaslm.Text = "728"
            Assert.Equal(2.78, d.CaricoNeveSuolo.Valore, 6)
            d.Zona1m.Checked = True
            Assert.Equal(1.35 * (1 + (728 / 602) ^ 2), d.CaricoNeveSuolo.Valore, 6)
            ' Up to 1000 m the factors stay low; above, they rise.
            d.Altezzaslm.Text = "1000"
            Assert.Equal({0.5, 0.2, 0.0}, {d.PSI_0, d.PSI_1, d.PSI_2})
            d.Altezzaslm.Text = "1001"
            Assert.Equal({0.7, 0.5, 0.2}, {d.PSI_0, d.PSI_1, d.PSI_2})
        End Using
    End Sub

    <Fact>
    Public Sub FaldaEsposizioneEPeriodoDiRitorno()
        Using d As New ELST_00_Carichi_Neve
            d.Show()
            d.Zona3.Checked = True
            ' Up to 30° the pitch coefficient is 0.8; from 60° on the roof holds no snow.
            d.AngoloFalda.Text = "30"
            Assert.Equal(0.8 * 0.6, d.Carico, 4)
            d.AngoloFalda.Text = "60"
            Assert.Equal(0.0, d.Carico)
            d.AngoloFalda.Text = "0"
            ' The exposure factor is read from the start of the chosen item.
            Dim esposizione = DirectCast(d.Controls.Find("cbEsposizione", True)(0), ComboBox)
            esposizione.SelectedIndex = 0
            Assert.Equal(0.8 * 0.6 * 1.1, d.Carico, 4)
            ' The thermal factor multiplies; a longer return period raises the load.
            esposizione.SelectedIndex = 1
            d.cTermico.Text = "0,9"
            Assert.Equal(0.8 * 0.6 * 0.9, d.Carico, 4)
            d.PeriodoRitorno.Text = "100"
            Assert.Equal(0.8 * 0.6 * 0.9 * 0.273 * (1 - 0.5 * Math.Log(-Math.Log(1 - 1 / 100))) / 0.80561, d.Carico, 6)
        End Using
    End Sub

End Class
