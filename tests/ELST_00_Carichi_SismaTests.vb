''' <summary>Vertical seismic action: the design spectrum read at the period the window sets.</summary>
Public Class ELST_00_Carichi_SismaTests

    <Fact>
    Public Sub AccelerazioneVerticaleDaiDatiDelSito()
        Using d As New ELST_00_Carichi_Sisma
            Modali.Esegui(Sub() d.ShowDialog(),
                          Sub(f)
                              d.AccelerazioneSuolo.Text = "0,25"
                              d.FattoreF0.Text = "2,5"
                              d.Topografia2.Checked = True
                              d.ESCI.PerformClick()
                          End Sub)
            ' As ELST_5_Solai_Ferro does after the dialog: Fv = 1.35 x 2.5 x 0.5 = 1.6875, and on
            ' the plateau 0.25 x 1.2 x 1.6875 / 1.5 = 0.3375 g = 3.309525 m/s2.
            d.PeriodoProprio = 0.1
            Assert.Equal(3.309525, d.AccelerazioneSismicaV, 6)
            Assert.Equal(1.6875, d.FattoreFv.Valore, 6)
            Assert.Equal(3.309525, d.AccelerazioneVerticale.Valore, 6)
            Assert.Equal(0.1, d.Periodo.Valore, 6)
            Dim testo As String = d.DescrizioneCarichi
            Assert.Contains(Printing.ReportPrinter.FitString((0.25).ToString("0.000"), 6, 0), testo)
            Assert.Contains(Printing.ReportPrinter.FitString((1.2).ToString("0.00"), 6, 0), testo)
            Assert.Equal(5, testo.Split(New String() {vbCrLf}, StringSplitOptions.None).Length)
        End Using
    End Sub

    <Fact>
    Public Sub RamiDelloSpettroVerticale()
        Using d As New ELST_00_Carichi_Sisma
            d.AccelerazioneSuolo.Valore = 0.25
            d.FattoreF0.Valore = 2.5
            ' T = 0 gives ag S; halfway to TB the line to the plateau: 0.25 x (0.5625 + 0.5).
            For Each caso As Double() In {({0.0, 0.25}), ({0.025, 0.265625}), ({0.15, 0.28125}), ({0.3, 0.140625}), ({2.0, 0.010546875})}
                d.PeriodoProprio = caso(0)
                Assert.Equal(caso(1) * 9.806, d.AccelerazioneSismicaV, 6)
            Next
            ' Topography T4 and the elastic spectrum with q = 1.
            d.Topografia4.Checked = True
            d.FattoreStruttura.Valore = 1
            d.PeriodoProprio = 0.1
            Assert.Equal(0.25 * 1.4 * 1.6875 * 9.806, d.AccelerazioneSismicaV, 6)
            ' No ground acceleration, no vertical action at any period.
            d.AccelerazioneSuolo.Valore = 0
            Assert.Equal(0.0, d.AccelerazioneSismicaV)
            d.PeriodoProprio = 0.01
            Assert.Equal(0.0, d.AccelerazioneSismicaV)
        End Using
    End Sub

End Class
