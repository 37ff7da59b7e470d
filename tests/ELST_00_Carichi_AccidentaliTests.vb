''' <summary>Live-load dialog: the load of the chosen floor position, its combination factors and report text.</summary>
Public Class ELST_00_Carichi_AccidentaliTests

    <Fact>
    Public Sub CaricoDellaCategoriaPiuAltriTornaAllaFinestra()
        Using d As New ELST_00_Carichi_Accidentali
            Modali.Esegui(Sub() d.ShowDialog(),
                          Sub(f)
                              d.CATEGORIA_Interpiano.SelectedIndex = 1
                              d.AltriSovraccarichi.Text = "0,5"
                              d.ESCI.PerformClick()
                          End Sub)
            ' Interpiano with 1B: 2 + 0.5.
            Assert.Equal(2.5, d.carico, 6)
            Assert.Equal(2.5, d.CaricoTotale.Valore, 6)
            Assert.Equal({1.0, 0.5, 0.3}, {d.PSI_0, d.PSI_1, d.PSI_2})
            Assert.Equal("kN/mq Categoria ambiente: 1B - Uffici aperti al pubblico" & vbCrLf & "3,00 kN/m²   (punto 3.1.4.1.2)" & vbCrLf &
                         vbCrLf & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(0.5, -2), 6, 0), d.DescrizioneCarichi)
            ' Opened again, the dialog keeps the user's choices.
            Modali.Esegui(Sub() d.ShowDialog(), Sub(f) d.ESCI.PerformClick())
            Assert.Equal(1, d.CATEGORIA_Interpiano.SelectedIndex)
            Assert.Equal(2.5, d.carico, 6)
        End Using
    End Sub

    <Fact>
    Public Sub PosizioniEFattoriDiCombinazione()
        Using d As New ELST_00_Carichi_Accidentali
            d.Show()
            ' Category 3 is told apart by its letter: 3A gives 0.7 / 0.7 / 0.6.
            d.CATEGORIA_Interpiano.SelectedIndex = 4
            Assert.Equal({3.0, 0.7, 0.7, 0.6}, {d.carico, d.PSI_0, d.PSI_1, d.PSI_2})
            ' 4C leaves the load editable and the typed value counts.
            d.CATEGORIA_Interpiano.SelectedIndex = 10
            Assert.False(d.CaricoInterpiano.ReadOnly)
            d.CaricoInterpiano.Text = "7,5"
            Assert.Equal(7.5, d.carico, 6)
            ' Sottotetto not in use: 0.5 and no combination factors; its page alone is shown.
            d.PosizioneImpalcato_2.Checked = True
            d.Sovraccarico_I1.Checked = True
            Assert.Equal({0.5, 0.0, 0.0, 0.0}, {d.carico, d.PSI_0, d.PSI_1, d.PSI_2})
            Assert.Same(d.Sottotetto, d.TabdellePosizioni.TabPages(0))
            Assert.Equal(1, d.TabdellePosizioni.TabPages.Count)
            ' Back to the category: 2 gives 3 and 0.7 / 0.5 / 0.3.
            d.Sovraccarico_I2.Checked = True
            d.Categoria_Sottotetto.SelectedIndex = 3
            Assert.Equal({3.0, 0.7, 0.5, 0.3}, {d.carico, d.PSI_0, d.PSI_1, d.PSI_2})
            ' 3C on the attic gives 5 and 0.7 / 0.9 / 0.8.
            d.Categoria_Sottotetto.SelectedIndex = 6
            Assert.Equal({5.0, 0.7, 0.9, 0.8}, {d.carico, d.PSI_0, d.PSI_1, d.PSI_2})
            ' Roof: snow 0.5, other loads 6 (editable); the factors are always 0.
            d.PosizioneImpalcato_3.Checked = True
            d.Sovraccarico_H1.Checked = True
            Assert.Equal(0.5, d.carico, 6)
            Assert.Equal("Neve su copertura" & vbCrLf, d.DescrizioneCarichi)
            d.Sovraccarico_H3.Checked = True
            Assert.Equal({6.0, 0.0, 0.0, 0.0}, {d.carico, d.PSI_0, d.PSI_1, d.PSI_2})
        End Using
    End Sub

    <Fact>
    Public Sub CaricoNulloChiedeConferma()
        Using d As New ELST_00_Carichi_Accidentali
            d.Show()
            ' 1A on an intermediate floor gives 0, so leaving asks first.
            Assert.Equal(0.0, d.carico)
            Dim messaggi = Modali.Esegui(Sub() d.ESCI.PerformClick(), risposta:=DialogResult.No)
            Assert.Equal({"[427218][423802][427272]"}, messaggi)
            Assert.True(d.Visible)
            Modali.Esegui(Sub() d.ESCI.PerformClick(), risposta:=DialogResult.Yes)
            Assert.False(d.Visible)
        End Using
    End Sub

End Class
