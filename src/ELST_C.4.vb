Imports Dialogs
Imports Formatting
Imports SectionAnalysis

Partial Public NotInheritable Class ELST_C
    Inherits Form

    Private _results() As Double
    Private _concreteLimit As Double

    ''' <summary>
    ''' isValid stays False on every early exit, including the user answering No and solver errors;
    ''' failureCode is set only after a successful solve.
    ''' </summary>
    Private Sub CalculateSection(ByRef isValid As Boolean, ByRef failureCode As Short)
        Dim t, concreteArea, Dr, u, minDimension As Double
        Dim q As Short
        Dim barDepths(8) As Double


        isValid = False
        failureCode = 0


        ' Only indices 1 to 25 are used; index 0 is never written.
        For q = 1 To 25
            Samples(q) = 0#
        Next
        Samples(1) = GetDiameterBox().Valore
        Samples(2) = 0#

        Samples(3) = _ferroTextBoxes(1).Area
        Samples(4) = _numericBoxesSetB(1).Valore
        Samples(5) = _ferroTextBoxes(2).Area
        Samples(6) = _numericBoxesSetB(2).Valore

        Samples(7) = _ferroBoxes(1).Area
        Samples(8) = _numericBoxesSetA(1).Valore
        Samples(9) = _ferroBoxes(2).Area
        Samples(10) = _numericBoxesSetA(2).Valore
        Samples(11) = _ferroBoxes(3).Area
        Samples(12) = _numericBoxesSetA(3).Valore
        Samples(13) = _ferroBoxes(4).Area
        Samples(14) = _numericBoxesSetA(4).Valore
        Samples(15) = _ferroBoxes(5).Area
        Samples(16) = _numericBoxesSetA(5).Valore
        Samples(17) = _ferroBoxes(6).Area
        Samples(18) = _numericBoxesSetA(6).Valore
        Samples(19) = _ferroBoxes(7).Area
        Samples(20) = _numericBoxesSetA(7).Valore
        Samples(21) = _ferroBoxes(8).Area
        Samples(22) = _numericBoxesSetA(8).Valore

        ' Stored times 100, so the 0.008 check and the solver both see the scaled value.
        Samples(23) = _numericBoxesSetC(1).Valore * 100
        Samples(24) = _numericBoxesSetC(2).Valore
        Samples(25) = _numericBoxesSetC(3).Valore

        ' Total steel area: the two bars from _ferroTextBoxes plus the eight from _ferroBoxes.
        t = Samples(3) + Samples(5) + Samples(7) + Samples(9) + Samples(11) + Samples(13) + Samples(15) + Samples(17) + Samples(19) + Samples(21)

        Select Case _currentMode
            Case "L-T"
                Samples(2) = GetInnerDiameterBox().Valore
            Case Else
                Samples(2) = 0#
        End Select


        ' With no inner diameter, e.g. Samples(1) = 40 gives π·20² ≈ 1256.6; the steel ratio
        ' limits below scale from this value.
        concreteArea = Math.PI * (Samples(1) ^ 2 - Samples(2) ^ 2) / 4
        ' Smaller of Samples(1) and Samples(2); for a solid section Samples(2) is still 0 at this
        ' point.
        minDimension = NumberFormatter.MinValue(Samples, 1, 2)

        If Samples(23) = 0 AndAlso Samples(24) = 0 Then
            MessageDialogs.ShowErrorDetail(5, 1)
            Exit Sub
        End If

        ' Dr is the minimum clearance between a bar and a section edge.
        If Samples(24) = 1 Then
            Dr = 2.25
        Else
            Dr = 3.2
        End If
        For q = 1 To 8
            barDepths(q) = Samples(6 + 2 * q)
        Next
        ' Each of the eight depths must lie within Dr of neither face, i.e. in [Dr, Samples(1) −
        ' Dr]; the user may still go on.
        If NumberFormatter.MinValue(barDepths, 1, 8) < Dr OrElse NumberFormatter.MaxValue(barDepths) > Samples(1) - Dr Then
            If MessageDialogs.AskYesNo(12) = Windows.Forms.DialogResult.No Then Exit Sub
        End If

        ' ReDim clears the array; it now holds only the two depths Samples(4) and Samples(6).
        ReDim barDepths(2)
        barDepths(1) = Samples(4)
        barDepths(2) = Samples(6)
        If Samples(1) - NumberFormatter.MaxValue(barDepths) < Dr Then
            If MessageDialogs.AskYesNo(13) = Windows.Forms.DialogResult.No Then Exit Sub
        End If
        If Samples(2) <> 0 Then
            ' Hollow sections also need Dr clearance from the inner diameter.
            If NumberFormatter.MinValue(barDepths, 1, 2) - Samples(2) < Dr Then
                If MessageDialogs.AskYesNo(13) = Windows.Forms.DialogResult.No Then Exit Sub
            End If
        End If


        ScaleThreshold = NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).AllowableStress
        _concreteLimit = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, Val(cboTipoDiCls.Text)).AllowableStress
        u = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, Val(cboTipoDiCls.Text)).ShearStress

        If Samples(24) <> 1 AndAlso Samples(24) < 0 Then
            ' Minimum steel area from the magnitude of Samples(24) and the bar yield strength.
            If t < ((0.15 * Math.Abs(Samples(24))) * 1.15) / NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).YieldStrength Then
                If MessageDialogs.AskYesNo(5) = Windows.Forms.DialogResult.No Then Exit Sub
            End If
        End If

        If Samples(24) <> 1 AndAlso Samples(24) < 0 Then

            ' Columns allow 0.3%–6% of concreteArea, other members 1%–4%; e.g. 1256.6 gives 3.77
            ' to 75.4 for a column.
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

        If Samples(24) <> 1 AndAlso Samples(23) < 0 AndAlso t < (0.008 * Math.Abs(Samples(23))) / _concreteLimit Then
            If MessageDialogs.AskYesNo(10) = Windows.Forms.DialogResult.No Then Exit Sub
        End If

        GetNumericBoxThirteenth().Valore = NumberFormatter.RoundValue(ScaleThreshold, 0, "")
        ' The reduction applies only when Samples(24) = 1, in "A-A" mode and with Samples(1) −
        ' Samples(2) < 5. Otherwise u drops 3% per unit of minDimension below 25, e.g. 20 gives
        ' 0.7·limit·0.85.
        Select Case Samples(24)
            Case 1
                If _currentMode = "A-A" Then
                    If Samples(1) - Samples(2) < 5 Then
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
        ValueThreshold = _concreteLimit
        GetNumericBoxEleventh().Valore = NumberFormatter.RoundValue(_concreteLimit, 2, "")
        GetShearStressBox().Valore = NumberFormatter.RoundValue(u, 2, "")


        ' The solver reads _savedInputs, whose indices 1 to 25 mirror Samples.
        _savedInputs(1) = Samples(1)
        _savedInputs(2) = Samples(2)
        _savedInputs(3) = Samples(3)
        _savedInputs(4) = Samples(4)
        _savedInputs(5) = Samples(5)
        _savedInputs(6) = Samples(6)
        _savedInputs(7) = Samples(7)
        _savedInputs(8) = Samples(8)
        _savedInputs(9) = Samples(9)
        _savedInputs(10) = Samples(10)
        _savedInputs(11) = Samples(11)
        _savedInputs(12) = Samples(12)
        _savedInputs(13) = Samples(13)
        _savedInputs(14) = Samples(14)
        _savedInputs(15) = Samples(15)
        _savedInputs(16) = Samples(16)
        _savedInputs(17) = Samples(17)
        _savedInputs(18) = Samples(18)
        _savedInputs(19) = Samples(19)
        _savedInputs(20) = Samples(20)
        _savedInputs(21) = Samples(21)
        _savedInputs(22) = Samples(22)
        _savedInputs(23) = Samples(23)
        _savedInputs(24) = Samples(24)
        _savedInputs(25) = Samples(25)
        BeamSectionSolver.SolveAnnularSection(_savedInputs, _results)

        ' _results(0) values 1 to 4 are solver errors; no results are shown.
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
        isValid = True

        ' A negative _results(1) hides both its label and its box.
        If _results(1) >= 0 Then
            ResultLabel.Visible = True
            Me._fluxBoxes(1).Visible = True
            _fluxBoxes(1).Valore = _results(1)
        Else
            ResultLabel.Visible = False
            Me._fluxBoxes(1).Visible = False
        End If
        _fluxBoxes(2).Valore = _results(2)
        _fluxBoxes(3).Valore = _results(3)
        _fluxBoxes(7).Valore = _results(19)

        ' The sign of Samples(23) decides which of _results(16) and (17) goes to box 4 and which
        ' to box 5.
        If Samples(23) > 0 Then
            _fluxBoxes(4).Valore = _results(16)
            _fluxBoxes(5).Valore = _results(17)
        Else
            _fluxBoxes(4).Valore = _results(17)
            _fluxBoxes(5).Valore = _results(16)
        End If



        ' Larger of the two steel results, floored at zero.
        If _results(17) >= _results(16) Then
            _maxResult = _results(17)
        Else
            _maxResult = _results(16)
        End If

        If _maxResult < 0 Then _maxResult = 0

        failureCode = 0
        ' Later checks overwrite earlier ones, so a steel overstress (3) masks concrete overstress
        ' (2), which masks 1.
        If Math.Abs(_results(2)) > _concreteLimit Then failureCode = 1
        If Math.Abs(_results(3)) > _concreteLimit Then failureCode = 2
        If Math.Abs(_maxResult) > ScaleThreshold Then failureCode = 3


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
