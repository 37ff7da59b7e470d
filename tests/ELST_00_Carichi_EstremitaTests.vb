''' <summary>End-load dialog: parapet weight and thrust, summed with the typed permanent values.</summary>
Public Class ELST_00_Carichi_EstremitaTests

    <Fact>
    Public Sub CaricoECoppiaDaScelteEValoriDigitati()
        Using d As New ELST_00_Carichi_Estremità
            d.NuoveNorme = True
            d.Permanente = False
            Modali.Esegui(Sub() d.ShowDialog(),
                          Sub(f)
                              d.ParapetWeightOption2.Checked = True
                              d.LoadBox2.Text = "0,5"
                              d.SpintaOption11.Checked = True
                              d.ParapetHeightBox.Text = "1,5"
                              d.ExitButton.PerformClick()
                          End Sub)
            ' 0.18 + 0.5; the height is read on exit: 0.8 x 1.5.
            Assert.Equal(0.68, d.Carico, 6)
            Assert.Equal(1.2, d.Coppia, 6)
            Dim testo As String = d.DescrizioneCarichi
            Assert.StartsWith(" Cp. ", testo)
            Assert.Contains(d.ParapetWeightOption2.Text & "; Cp. Perm. ", testo)
            Assert.Contains(" Lungh.= ", testo)
            Assert.EndsWith(" " & d.SpintaOption11.Text, testo)
        End Using
    End Sub

    <Fact>
    Public Sub VecchiaNormaPerCentoEPresceltiDiSbalzoPutrelle()
        Using d As New ELST_00_Carichi_Estremità
            ' As Sbalzo_Putrelle presets it, without showing it: kg under the old code.
            d.NuoveNorme = False
            DirectCast(d.O17(), RadioButton).Checked = True
            d.gamma().Valore = 1.1
            DirectCast(d.C18(), RadioButton).Checked = True
            Assert.Equal(10.0, d.Carico, 6)
            Assert.Equal(132.0, d.Coppia, 6)
            ' The free weight counts only with its own option, and its typing recalculates.
            d.ParapetWeightOption9.Checked = True
            d.ParapetWeightBox.Text = "0,75"
            Assert.Equal(75.0, d.Carico, 6)
        End Using
    End Sub

    <Fact>
    Public Sub PermanenteTogliePaginaSpinta()
        Using d As New ELST_00_Carichi_Estremità
            d.Permanente = True
            d.NuoveNorme = True
            d.Show()
            Assert.False(d.fraCOPPIA.Visible)
            Assert.False(d.CommentLabel.Visible)
            Assert.Equal(1, d.LoadTabs.TabPages.Count)
            Assert.Same(d.LoadTabPage1, d.LoadTabs.TabPages(0))
        End Using
    End Sub

End Class
