Imports System.Reflection

''' <summary>Finishes dialog: the loads of the chosen layers, their total and report text.</summary>
Public Class ELST_00_Carichi_FinitureTests

    Private Shared Function Valore(ByVal numero As Double) As String
        Return Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(numero, -2), 6, 0)
    End Function

    <Fact>
    Public Sub StratiSceltiDannoIlTotale()
        Using d As New ELST_00_Carichi_Finiture
            Modali.Esegui(Sub() d.ShowDialog(),
                          Sub(f)
                              d.option8.Checked = True
                              d.option13.Checked = True
                              d.option29.Checked = True
                              d.OptionC1.Checked = True
                              d.ScreedSlabInput.Text = "5"
                              d.OptionD1.Checked = True
                              d.TileInput1.Text = "3"
                              d.ExitButton.PerformClick()
                          End Sub)
            ' 1.3 + 2 + 0.25 + 0.24 * 5 + 0.2 * 3
            Assert.Equal({1.3, 2.0, 0.25, 1.2, 0.6}, {d.LoadInputA.Valore, d.LoadInputB.Valore, d.LoadInputC.Valore, d.LoadInputD.Valore, d.LoadInputE.Valore})
            Assert.Equal(5.35, d.Carico, 6)
            Assert.Equal("[27212]" & Valore(1.3) & "[27262]  " & d.option8.Text &
                         "[27322][27330]" & Valore(2) & "[27380]  " & d.option13.Text &
                         "[27440][27448]" & Valore(0.25) & "[27498]  " & d.option29.Text &
                         "[27558][27566]" & Valore(1.2) & "[27616]  " & d.OptionC1.Text & "[27638]" & Formatting.NumberFormatter.FormatValue(5, -2) &
                         "[27822][27830]" & Valore(0.6) & "[27880]  " & d.OptionD1.Text & "[27902]" & Formatting.NumberFormatter.FormatValue(3, -2), d.DescrizioneCarichi)
        End Using
    End Sub

    <Fact>
    Public Sub ValoriDigitatiEGruppiNulli()
        Using d As New ELST_00_Carichi_Finiture
            d.Show()
            Assert.Equal(0.0, d.Carico)
            Assert.Equal("", d.DescrizioneCarichi)
            ' The options with a typed value take it as their load and print their own fixed text.
            d.option1.Checked = True
            d.CoatingInput.Text = "0,7"
            d.option10.Checked = True
            d.FloorInput.Text = "0,4"
            Assert.Equal(1.1, d.Carico, 6)
            Assert.Equal("[27212]" & Valore(0.7) & "[27262]  [27284][27322][27330]" & Valore(0.4) & "[27380]  [27402]", d.DescrizioneCarichi)
            ' As the floor window sets it, the thickness 1 leaves C1 at its unit load.
            d.GetCoefficientBox().Valore = 1.0
            d.OptionC1.Checked = True
            Assert.Equal(0.24, d.LoadInputD.Valore, 6)
            ' The screed typed as a load is reported with that load, not with the thickness.
            d.OptionC5.Checked = True
            d.ScreedLoadInput.Text = "0,6"
            Assert.Contains("[27758]" & Formatting.NumberFormatter.FormatValue(0.6, -2), d.DescrizioneCarichi)
            ' A group whose total is zero is left out; the sixth load is typed and reported alone.
            d.CoatingInput.Text = "0"
            d.FloorInput.Text = "0"
            d.LoadInputD.Text = "0"
            d.LoadInputF.Text = "0,9"
            Assert.Equal(0.9, d.Carico, 6)
            Assert.Equal("[27960]  [28012]" & Valore(0.9) & "[28058]", d.DescrizioneCarichi)
        End Using
    End Sub

    <Fact>
    Public Sub EtichetteDeiTipiApronoLaLoroScheda()
        Using d As New ELST_00_Carichi_Finiture
            d.Show()
            Dim clic As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
            clic.Invoke(d.TypeLabel32, {EventArgs.Empty})
            Assert.Equal(3, d.mainTabControl.SelectedIndex)
            ' The label of the sixth load has no page and leaves the current one.
            clic.Invoke(d.TypeLabel52, {EventArgs.Empty})
            Assert.Equal(3, d.mainTabControl.SelectedIndex)
            clic.Invoke(d.TypeLabel12, {EventArgs.Empty})
            Assert.Equal(1, d.mainTabControl.SelectedIndex)
        End Using
    End Sub

End Class
