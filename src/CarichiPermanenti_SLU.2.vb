' Collects permanent-load choices from option buttons and text boxes and turns them into rounded
' group totals. Each check or text change on the handled controls calls RecalculateLoads, which
' rebuilds the totals from fixed weights and entered values and writes each one into its own
' control. The carico property reruns that calculation on every read, adds up the group controls
' and keeps the sum in _sumValue. Clicking ESCI recomputes once more and then closes the form.
Partial Public NotInheritable Class CarichiPermanenti_SLU
    Inherits System.Windows.Forms.Form

    Public ReadOnly Property carico() As Double
        Get
            ' Recomputing here means the result never depends on whether an earlier change event
            ' fired.
            RecalculateLoads()
            _sumValue = GetCaricoA().Valore + GetCaricoD().Valore + GetCaricoE().Valore + GetCaricoC().Valore + GetCaricoB().Valore + GetCaricoF().Valore
            Return _sumValue
        End Get
    End Property

    ''' <summary>
    ''' Any toggle of the listed option buttons refreshes all group totals, not just the group the
    ''' button belongs to.
    ''' </summary>
    Private Sub OnInputChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
OpB1.CheckedChanged, OpB2.CheckedChanged, OpB3.CheckedChanged, OpB4.CheckedChanged, OpB5.CheckedChanged, OpB6.CheckedChanged, OpB7.CheckedChanged, OpB8.CheckedChanged, _
OpB9.CheckedChanged, OpC1.CheckedChanged, OpC2.CheckedChanged, OpC3.CheckedChanged, OpC4.CheckedChanged, OpC5.CheckedChanged, OpD1.CheckedChanged, OpD2.CheckedChanged, _
OpD3.CheckedChanged, OpD4.CheckedChanged, OpD5.CheckedChanged, OpD6.CheckedChanged, OpF1.CheckedChanged, OpF2.CheckedChanged, OpF3.CheckedChanged, OpG1.CheckedChanged, _
OpG2.CheckedChanged, OpG3.CheckedChanged, OpG4.CheckedChanged, OpG5.CheckedChanged, OpG6.CheckedChanged, OpG7.CheckedChanged, OpG8.CheckedChanged, OpG9.CheckedChanged, _
OpG10.CheckedChanged, OpG11.CheckedChanged, OpG12.CheckedChanged, OpG13.CheckedChanged, OpG14.CheckedChanged, OpG15.CheckedChanged, OpG16.CheckedChanged, OpG17.CheckedChanged
        RecalculateLoads()
    End Sub

    ''' <summary>
    ''' Typed values feed the options that use an entered amount, so each text change also refreshes
    ''' the totals.
    ''' </summary>
    Private Sub OnValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
cdManto.TextChanged, cdHMassetto.TextChanged, caricoMassetto.TextChanged, cdIntonaco1.TextChanged, cdIntonaco2.TextChanged, cdIntonaco3.TextChanged, cdImper.TextChanged, cdPavimento.TextChanged
        RecalculateLoads()
    End Sub

    Private Sub RecalculateLoads()

        ' In VB, CInt(True) is -1 and CInt(False) is 0, so a negated weight adds that weight when
        ' its option is checked. With B1 and B2 checked and the rest cleared, this is 0.8 + 1.3 =
        ' 2.1. B9 adds the value read through GetCdManto instead of a fixed weight.
        Dim SommaSLU_5 As Double = -0.8 * CInt(GetOptionB1().Checked) - 1.3 * CInt(GetOptionB2().Checked) - 0.45 * CInt(GetOptionB3().Checked) - 0.9 * CInt(GetOptionB4().Checked) - 0.1 * CInt(GetOptionB5().Checked) _
                                   - 0.05 * CInt(GetOptionB6().Checked) - 0.1 * CInt(GetOptionB7().Checked) - 0.2 * CInt(GetOptionB8().Checked) _
                                   - GetCdManto().Valore * CInt(GetOptionB9().Checked)
        GetCaricoA().Valore = Formatting.NumberFormatter.RoundValue(SommaSLU_5, 2, "")

        ' The same sign rule applies here. Value36 adds the entered value from GetBoxValue37.
        Dim SommaSLU_4 As Double = -0.4 * CInt(GetOptionValue20().Checked) - 0.45 * CInt(GetOptionValue21().Checked) - 0.6 * CInt(GetOptionValue22().Checked) _
                                   - 0.65 * CInt(GetOptionValue25().Checked) - 0.45 * CInt(GetOptionValue26().Checked) _
                                   - 0.8 * CInt(GetOptionValue27().Checked) _
                                   - 0.25 * CInt(GetOptionValue23().Checked) - 1 * CInt(GetOptionValue24().Checked) _
                                   - 0.35 * CInt(GetOptionValue28().Checked) - 0.3 * CInt(GetOptionValue29().Checked) _
                                   - 0.6 * CInt(GetOptionValue30().Checked) _
                                   - 0.6 * CInt(GetOptionValue31().Checked) - 1 * CInt(GetOptionValue35().Checked) - 2 * CInt(GetOptionValue34().Checked) _
                                   - 0.7 * CInt(GetOptionValue33().Checked) - 2.7 * CInt(GetOptionValue32().Checked) _
                                   - GetBoxValue37().Valore * CInt(GetOptionValue36().Checked)
        GetCaricoB().Valore = Formatting.NumberFormatter.RoundValue(SommaSLU_4, 2, "")

        ' If Value16 and Value18 are checked and GetBoxValue19 holds 0.5, this is 0.25 + 0.5 =
        ' 0.75.
        Dim SommaSLU_3 As Double = -0.25 * CInt(GetOptionValue16().Checked) - 0.1 * CInt(GetOptionValue17().Checked) - GetBoxValue19().Valore * CInt(GetOptionValue18().Checked)
        GetCaricoC().Valore = Formatting.NumberFormatter.RoundValue(SommaSLU_3, 2, "")

        ' The first four weights are per unit and are scaled by GetBoxValue05. With C1 checked and
        ' that box at 3, the total is 0.24 × 3 = 0.72. Value04 adds GetBoxValue06 as it stands.
        Dim SommaSLU As Double = -0.24 * CInt(GetOptionC1().Checked) * GetBoxValue05().Valore - 0.13 * CInt(GetOptionValue01().Checked) * GetBoxValue05().Valore - 0.08 * CInt(GetOptionValue02().Checked) * GetBoxValue05().Valore _
                                 - 0.04 * CInt(GetOptionValue03().Checked) * GetBoxValue05().Valore - GetBoxValue06().Valore * CInt(GetOptionValue04().Checked)
        GetCaricoD().Valore = Formatting.NumberFormatter.RoundValue(SommaSLU, 2, "")

        ' Value07 and Value08 scale their weights by separate boxes, GetBoxValue10 and
        ' GetBoxValue11. The other options add fixed weights or GetBoxValue15.
        Dim SommaSLU_2 As Double = -0.2 * CInt(GetOptionValue07().Checked) * GetBoxValue10().Valore - 0.12 * CInt(GetOptionValue08().Checked) * GetBoxValue11().Valore _
                                   - 0.4 * CInt(GetOptionValue09().Checked) - 0.5 * CInt(GetOptionValue12().Checked) - 0.65 * CInt(GetOptionValue13().Checked) _
                                   - GetBoxValue15().Valore * CInt(GetOptionValue14().Checked)
        GetCaricoE().Valore = Formatting.NumberFormatter.RoundValue(SommaSLU_2, 2, "")

    End Sub

    Private Sub OnCloseClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles ESCI.Click
        ' Recalculating first makes the stored group totals match the final inputs at the moment
        ' the dialog closes.
        RecalculateLoads()
        ' Closing a modal dialog does not dispose it, so carico can still be read afterwards.
        Me.Close()
    End Sub

End Class
