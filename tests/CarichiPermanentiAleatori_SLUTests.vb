''' <summary>Random permanent loads at the ultimate limit state: the load of the chosen structural system.</summary>
Public Class CarichiPermanentiAleatori_SLUTests

    ''' <summary>
    ''' The dialog is opened modally through Modali.Esegui. The second action does the typing while
    ''' the dialog is up, with commas as decimal separators, then presses OK so that carico can be
    ''' read after ShowDialog returns.
    ''' </summary>
    <Fact>
    Public Sub CaricoSulTraversoDaiDatiDigitati()
        Using d As New CarichiPermanentiAleatori_SLU
            ' As the floor windows preset it.
            d.GetDefaultOption().Checked = True
            d.GetCoefficientBox().Valore = 1.0
            Modali.Esegui(Sub() d.ShowDialog(),
                          Sub(f)
                              d.cdTramezzi1.Text = "1,2"
                              d.cdTramezzi2.Text = "2"
                              d.cdTramezzi3.Text = "3"
                              d.cdTramezzi4.Text = "1"
                              d.cmdOK.PerformClick()
                          End Sub)
            ' 1.5 x 1.2 x 2 x 3 / 1
            Assert.Equal(10.8, d.carico, 6)
            Assert.Equal(10.8, d.Carico_a.Valore, 6)
            ' The result is kept to two decimals: 1.5 x 1 x 1 x 1 / 7 = 0.2142...
            d.cdTramezzi1.Text = "1" : d.cdTramezzi2.Text = "1" : d.cdTramezzi3.Text = "1" : d.cdTramezzi4.Text = "7"
            ' No OK is pressed here: setting the four texts alone changes carico, so the load
            ' follows each edit even after the dialog has closed.
            Assert.Equal(0.21, d.carico, 6)
        End Using
    End Sub

    <Fact>
    Public Sub GradiniDellaTraveEValoreDigitato()
        Using d As New CarichiPermanentiAleatori_SLU
            d.Show()
            ' Before any option is chosen, the load reads 0.
            Assert.Equal(0.0, d.carico)
            d.CaricoB.Checked = True
            Assert.True(d.fraCaricoB.Visible)
            Assert.False(d.fraCaricoA.Visible)
            ' Each pair is a Qk value and the carico it must give. The load rises in steps: 1.0
            ' still gives 0.5 like 0.5 does, 1.5 and 2.0 both give 0.8, and 2.5 gives 1.2.
            For Each passo As Double() In {({0.0, 0.0}), ({0.5, 0.5}), ({1.0, 0.5}), ({1.5, 0.8}), ({2.0, 0.8}), ({2.5, 1.2})}
                d.Qk.Valore = passo(0)
                Assert.Equal(passo(1), d.carico)
            Next
            d.CaricoC.Checked = True
            Assert.False(d.fraCaricoB.Visible)
            ' With option C the typed value itself is the load, and "3,4" is read with the comma
            ' as its decimal separator.
            d.Carico_c.Text = "3,4"
            Assert.Equal(3.4, d.carico, 6)
        End Using
    End Sub

End Class
