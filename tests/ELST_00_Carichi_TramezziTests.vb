''' <summary>Partition-wall load dialog: the chosen or typed load and its report text.</summary>
Public Class ELST_00_Carichi_TramezziTests

    <Fact>
    Public Sub CaricoDigitatoTornaAllaFinestra()
        Using d As New ELST_00_Carichi_Tramezzi
            Modali.Esegui(Sub() d.ShowDialog(),
                          Sub(f)
                              d.Opzione7.Checked = True
                              d.CaricoRipartitoTramezzatura.Text = "1,25"
                              d.ESCI.PerformClick()
                          End Sub)
            Assert.Equal(1.25, d.carico)
            Assert.Equal("Valore Inserito di " & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(1.25, -2), 4, 0) & " KN/mq", d.DescrizioneCarichi)
            ' The load page is the one shown on opening.
            Assert.Equal(1, d.Schede_Tramezzatura.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub OpzioniFisseEPesoPerMetro()
        Using d As New ELST_00_Carichi_Tramezzi
            d.Show()
            Assert.Equal(0.0, d.carico)
            Assert.Equal("", d.DescrizioneCarichi)
            d.Opzione4.Checked = True
            Assert.Equal(1.2, d.carico)
            Assert.StartsWith("Carico <= 1.2 KN/mq", d.DescrizioneCarichi)
            d.Opzione1.Checked = True
            Assert.Equal(0.0, d.carico)
            Assert.Equal(" Nessun carico", d.DescrizioneCarichi)
            ' Weight per metre = weight per square metre x height, on every typed change.
            d.PesoMQ.Text = "2,5"
            d.Altezza.Text = "3"
            Assert.Equal(7.5, d.PesoML.Valore, 6)
        End Using
    End Sub

End Class
