' Reads a circular or ring-shaped section from the form's controls into SectionData and checks bar
' positions and steel ratios, asking yes/no questions that let the user stop. It then sets the
' allowable stresses from the chosen steel and concrete types, passes the inputs to
' BeamSectionSolver.SolveAnnularSection and shows the results in _resultBoxes. Shared state flows
' through SectionData, _savedInputs, _results, _concreteLimit, SteelStressLimit,
' ConcreteStressLimit and _maxBarStress. isValid is set to True only after the solver returns a
' status other than 1 to 4.
Imports Dialogs
Imports Formatting
Imports SectionAnalysis

Partial Public NotInheritable Class ELST_C
    Inherits Form

    ''' <summary>
    ''' Filled by the solver. Index 0 is a status code, and indices 1, 2, 3, 16, 17 and 19 are read
    ''' back into the result boxes.
    ''' </summary>
    Private _results() As Double
    ''' <summary>
    ''' Allowable concrete stress for the selected class. It may be cut to 70% before it is
    ''' published, and it is then used both to derive u and to test _results(2) and (3).
    ''' </summary>
    Private _concreteLimit As Double

    ''' <summary>
    ''' Every early Exit Sub leaves isValid False. failureCode ends as 0 to 3 only when the solver
    ''' succeeds.
    ''' </summary>
    Private Sub CalculateSection(ByRef isValid As Boolean, ByRef failureCode As Short)
        Dim t, concreteArea, Dr, u, minDimension As Double
        Dim q As Short
        Dim barDepths(8) As Double


        isValid = False
        failureCode = 0


        For q = 1 To 25
            SectionData(q) = 0#
        Next
        ' SectionData(1) is the outer diameter and SectionData(2) the inner one. Odd slots 3 to 21
        ' hold the ten bar areas, even slots 4 to 22 their depths, and 23 to 25 the three values
        ' from set C.
        SectionData(1) = GetDiameterBox().Valore
        SectionData(2) = 0#

        ' These two bars, from _ferroTextBoxes and set B, are checked separately against the outer
        ' and inner faces once the eight-bar check is done.
        SectionData(3) = _ferroTextBoxes(1).Area
        SectionData(4) = _numericBoxesSetB(1).Valore
        SectionData(5) = _ferroTextBoxes(2).Area
        SectionData(6) = _numericBoxesSetB(2).Valore

        SectionData(7) = _ferroBoxes(1).Area
        SectionData(8) = _numericBoxesSetA(1).Valore
        SectionData(9) = _ferroBoxes(2).Area
        SectionData(10) = _numericBoxesSetA(2).Valore
        SectionData(11) = _ferroBoxes(3).Area
        SectionData(12) = _numericBoxesSetA(3).Valore
        SectionData(13) = _ferroBoxes(4).Area
        SectionData(14) = _numericBoxesSetA(4).Valore
        SectionData(15) = _ferroBoxes(5).Area
        SectionData(16) = _numericBoxesSetA(5).Valore
        SectionData(17) = _ferroBoxes(6).Area
        SectionData(18) = _numericBoxesSetA(6).Valore
        SectionData(19) = _ferroBoxes(7).Area
        SectionData(20) = _numericBoxesSetA(7).Valore
        SectionData(21) = _ferroBoxes(8).Area
        SectionData(22) = _numericBoxesSetA(8).Valore

        ' The sign of SectionData(23) later selects a steel check and the result box order.
        ' SectionData(24) = 1 selects the smaller cover and the branch that reduces the concrete
        ' limit.
        SectionData(23) = _numericBoxesSetC(1).Valore * 100
        SectionData(24) = _numericBoxesSetC(2).Valore
        SectionData(25) = _numericBoxesSetC(3).Valore

        ' Total steel area over all ten bars. For example, ten bars of 2 give t = 20.
        t = SectionData(3) + SectionData(5) + SectionData(7) + SectionData(9) + SectionData(11) + SectionData(13) + SectionData(15) + SectionData(17) + SectionData(19) + SectionData(21)

        ' Only "L-T" mode reads an inner diameter. Any other mode keeps the section solid, so the
        ' ring formula reduces to the full circle.
        Select Case _currentMode
            Case "L-T"
                SectionData(2) = GetInnerDiameterBox().Valore
            Case Else
                SectionData(2) = 0#
        End Select


        ' With no inner diameter, e.g. SectionData(1) = 40 gives π·20² ≈ 1256.6; the steel ratio
        ' limits below scale from this value.
        concreteArea = Math.PI * (SectionData(1) ^ 2 - SectionData(2) ^ 2) / 4
        ' Smaller of SectionData(1) and SectionData(2); for a solid section SectionData(2) is still
        ' 0 at this point.
        minDimension = NumberFormatter.MinValue(SectionData, 1, 2)

        ' With both values zero there is nothing to check, so an error is shown and isValid stays
        ' False.
        If SectionData(23) = 0 AndAlso SectionData(24) = 0 Then
            MessageDialogs.ShowErrorDetail(5, 1)
            Exit Sub
        End If

        ' Dr is the minimum distance a bar depth must keep from a face.
        If SectionData(24) = 1 Then
            Dr = 2.25
        Else
            Dr = 3.2
        End If
        ' For q = 1 the index is 6 + 2 = 8, so the loop collects the eight set-A depths from slots
        ' 8, 10, …, 22.
        For q = 1 To 8
            barDepths(q) = SectionData(6 + 2 * q)
        Next
        ' Each of the eight depths must lie within Dr of neither face, i.e. in [Dr, SectionData(1) −
        ' Dr]; the user may still go on.
        If NumberFormatter.MinValue(barDepths, 1, 8) < Dr OrElse NumberFormatter.MaxValue(barDepths) > SectionData(1) - Dr Then
            If MessageDialogs.AskYesNo(12) = Windows.Forms.DialogResult.No Then Exit Sub
        End If

        ' ReDim clears the array; it now holds only the two depths SectionData(4) and
        ' SectionData(6).
        ReDim barDepths(2)
        barDepths(1) = SectionData(4)
        barDepths(2) = SectionData(6)
        ' The deepest of the two set-B bars must stay at least Dr inside the outer diameter.
        If SectionData(1) - NumberFormatter.MaxValue(barDepths) < Dr Then
            If MessageDialogs.AskYesNo(13) = Windows.Forms.DialogResult.No Then Exit Sub
        End If
        ' For a hollow section, the shallowest set-B depth must exceed the inner diameter by Dr.
        ' For example, inner 20, depth 22 and Dr 3.2 give 2 < 3.2, so the user is prompted.
        If SectionData(2) <> 0 Then
            If NumberFormatter.MinValue(barDepths, 1, 2) - SectionData(2) < Dr Then
                If MessageDialogs.AskYesNo(13) = Windows.Forms.DialogResult.No Then Exit Sub
            End If
        End If


        ' The concrete class is passed both as its text and as the number Val reads from that
        ' text.
        SteelStressLimit = NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).AllowableStress
        _concreteLimit = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, Val(cboTipoDiCls.Text)).AllowableStress
        ' u keeps this reduced strength only when SectionData(24) = 1. The Select below overwrites
        ' it otherwise.
        u = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, Val(cboTipoDiCls.Text)).ReducedStrength

        ' Minimum steel check from the magnitude of SectionData(24). For example, −100 gives
        ' 0.15·100·1.15 = 17.25, divided by the yield strength.
        If SectionData(24) <> 1 AndAlso SectionData(24) < 0 Then
            ' Minimum steel area from the magnitude of SectionData(24) and the bar yield strength.
            If t < ((0.15 * Math.Abs(SectionData(24))) * 1.15) / NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).YieldStrength Then
                If MessageDialogs.AskYesNo(5) = Windows.Forms.DialogResult.No Then Exit Sub
            End If
        End If

        If SectionData(24) <> 1 AndAlso SectionData(24) < 0 Then

            ' The column option allows 0.3% to 6% of concreteArea, and the other option 1% to 4%.
            ' For concreteArea 1256.6 the column range is about 3.77 to 75.4.
            If GetColumnRadio().Checked Then
                If t < (0.003 * concreteArea) Then
                    If MessageDialogs.AskYesNo(6) = Windows.Forms.DialogResult.No Then Exit Sub

                End If
                If t > (0.06 * concreteArea) Then
                    If MessageDialogs.AskYesNo(7) = Windows.Forms.DialogResult.No Then Exit Sub

                End If
            Else
                If t < (0.01 * concreteArea) Then
                    If MessageDialogs.AskYesNo(8) = Windows.Forms.DialogResult.No Then Exit Sub
                End If
                If t > (0.04 * concreteArea) Then
                    If MessageDialogs.AskYesNo(9) = Windows.Forms.DialogResult.No Then Exit Sub

                End If
            End If
        End If

        ' Minimum steel when SectionData(23) is negative: 0.008·|SectionData(23)| divided by the
        ' allowable concrete stress.
        If SectionData(24) <> 1 AndAlso SectionData(23) < 0 AndAlso t < (0.008 * Math.Abs(SectionData(23))) / _concreteLimit Then
            If MessageDialogs.AskYesNo(10) = Windows.Forms.DialogResult.No Then Exit Sub
        End If

        ' Shows the steel limit rounded to whole units.
        GetNumericBoxThirteenth().Valore = NumberFormatter.RoundValue(SteelStressLimit, 0, "")
        ' The reduction applies only when SectionData(24) = 1, in "A-A" mode and with SectionData(1)
        ' − SectionData(2) < 5. Otherwise u drops 3% per unit of minDimension below 25, e.g. 20
        ' gives 0.7·limit·0.85.
        Select Case SectionData(24)
            Case 1
                If _currentMode = "A-A" Then
                    If SectionData(1) - SectionData(2) < 5 Then
                        _concreteLimit = 0.7 * _concreteLimit

                    End If
                End If
            Case Else
                If minDimension < 25 Then
                    u = 0.7 * _concreteLimit * (1 - 0.03 * (25 - minDimension))
                Else
                    u = 0.7 * _concreteLimit
                End If
        End Select
        ' Published only after the possible 70% cut, so other code sees the reduced value.
        ConcreteStressLimit = _concreteLimit
        GetNumericBoxEleventh().Valore = NumberFormatter.RoundValue(_concreteLimit, 2, "")
        GetReducedStressBox().Valore = NumberFormatter.RoundValue(u, 2, "")


        ' The solver reads _savedInputs, whose indices 1 to 25 mirror SectionData.
        _savedInputs(1) = SectionData(1)
        _savedInputs(2) = SectionData(2)
        _savedInputs(3) = SectionData(3)
        _savedInputs(4) = SectionData(4)
        _savedInputs(5) = SectionData(5)
        _savedInputs(6) = SectionData(6)
        _savedInputs(7) = SectionData(7)
        _savedInputs(8) = SectionData(8)
        _savedInputs(9) = SectionData(9)
        _savedInputs(10) = SectionData(10)
        _savedInputs(11) = SectionData(11)
        _savedInputs(12) = SectionData(12)
        _savedInputs(13) = SectionData(13)
        _savedInputs(14) = SectionData(14)
        _savedInputs(15) = SectionData(15)
        _savedInputs(16) = SectionData(16)
        _savedInputs(17) = SectionData(17)
        _savedInputs(18) = SectionData(18)
        _savedInputs(19) = SectionData(19)
        _savedInputs(20) = SectionData(20)
        _savedInputs(21) = SectionData(21)
        _savedInputs(22) = SectionData(22)
        _savedInputs(23) = SectionData(23)
        _savedInputs(24) = SectionData(24)
        _savedInputs(25) = SectionData(25)
        ' The solver reads _savedInputs and fills _results. Statuses 1 to 4 each show their own
        ' detail message and exit before isValid is set.
        BeamSectionSolver.SolveAnnularSection(_savedInputs, _results)

        Select Case _results(0)
            Case 1
                MessageDialogs.ShowErrorDetail(6, 1)
                Exit Sub
            Case 2
                MessageDialogs.ShowErrorDetail(6, 2)
                Exit Sub
            Case 3
                MessageDialogs.ShowErrorDetail(6, 3)
                Exit Sub
            Case 4
                MessageDialogs.ShowErrorDetail(6, 4)
                Exit Sub
        End Select
        ' Any other status counts as a solved section.
        isValid = True

        ' A negative _results(1) hides both the label and result box 1 instead of showing the
        ' value.
        If _results(1) >= 0 Then
            ResultLabel.Visible = True
            Me._resultBoxes(1).Visible = True
            _resultBoxes(1).Valore = _results(1)
        Else
            ResultLabel.Visible = False
            Me._resultBoxes(1).Visible = False
        End If
        _resultBoxes(2).Valore = _results(2)
        _resultBoxes(3).Valore = _results(3)
        _resultBoxes(7).Valore = _results(19)

        ' The sign of SectionData(23) decides which of _results(16) and (17) goes to box 4 and which
        ' to box 5.
        If SectionData(23) > 0 Then
            _resultBoxes(4).Valore = _results(16)
            _resultBoxes(5).Valore = _results(17)
        Else
            _resultBoxes(4).Valore = _results(17)
            _resultBoxes(5).Valore = _results(16)
        End If



        ' _maxBarStress is the larger of _results(16) and (17), with negative values clamped to 0.
        If _results(17) >= _results(16) Then
            _maxBarStress = _results(17)
        Else
            _maxBarStress = _results(16)
        End If

        If _maxBarStress < 0 Then _maxBarStress = 0

        ' The checks run in order and a later one replaces an earlier code. For example, if both
        ' concrete values and the steel exceed their limits, failureCode ends as 3.
        failureCode = 0
        If Math.Abs(_results(2)) > _concreteLimit Then failureCode = 1
        If Math.Abs(_results(3)) > _concreteLimit Then failureCode = 2
        If Math.Abs(_maxBarStress) > SteelStressLimit Then failureCode = 3


        ' Codes 1 and 2 share the positive-moment message, 3 shows the negative-moment message,
        ' and code 0 reports the check as satisfied.
        Select Case failureCode
            Case 1, 2
                GetHeaderLabel().Text = "Verfica non soddisfatta per sezione parzializzata a momento positivo"
            Case 3
                GetHeaderLabel().Text = "Verfica non soddisfatta per sezione parzializzata a momento negativo"
            Case 4
                GetHeaderLabel().Text = "Verfica non soddisfatta per sezione parzializzata a momento positivo e negativo"
            Case Else
                GetHeaderLabel().Text = "Verfica soddisfatta"
        End Select

    End Sub

End Class
