' Computes the ELU and seismic combinations for a steel floor made of a central span with an
' optional cantilever on the left, the right or both sides, and writes the governing shear and
' moment values to the form's output boxes. ComputeChecks first sets FlagStates from which loads
' are present. It then processes the left cantilever, the right cantilever and the central span in
' that order. The class-level vectors _lineLoads, _pointLoads, _calcMatrix and _calcArray20 are
' reused by each section, so the order matters. The negated cantilever moments in _calcArray02 and
' _calcArray04 become the end moments passed to the span's ComputeFixedEndMoments and
' ComputeSlabStresses calls.
Imports System.Math
Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole check for one floor: it classifies the floor from the two cantilever spans,
    ''' computes the cantilever results on each side, then the span results, and
    ''' writes the extremes to the output boxes. Returns False only when the primary span is zero.
    ''' </summary>
    Private Function ComputeChecks() As Boolean

        ' FindExtremes writes into ValoreMin and ValoreMax in every section, so each section
        ' overwrites the values the previous one left.
        Dim LeftMomentMax, RightMomentMax, ValoreMin, ValoreMax As Double
        Dim EndMomentMax As Double

        ' With a zero central span, only the two output boxes are reset, and the method leaves
        ' before any flag, field or array is touched.
        If Me.SpanCenterC.Valore = 0 Then
            Me.ValueBox03.Valore = 0
            Me.GetMomentoMaxBox().Valore = 0
            Return False
        End If

        ' Most surface inputs below are multiplied by this spacing to give loads on a single line,
        ' but the q01 inputs and ValueBox17 are used as they stand.
        _calcValue01 = Me.ProfileSpacing.Valore

        'Verifica tipologia di solaio
        If Me.SpanLeftS.Valore + Me.SpanRightD.Valore = 0 Then
            ' CantileverSides codes: 0 means no cantilever, 1 left only, 2 right only, 3 both. For
            ' example, a left span of 1.2 with a right span of 0 gives 1, and the reverse gives 2.
            CantileverSides = 0
        Else
            If Me.SpanLeftS.Valore > 0 AndAlso Me.SpanRightD.Valore > 0 Then
                CantileverSides = 3
            Else
                If Me.SpanLeftS.Valore > 0 Then
                    CantileverSides = 1
                Else
                    CantileverSides = 2
                End If
            End If
        End If

        ' ValueBox15 and verticalSeismicAccelD are only assigned further down in this method, so
        ' this test reads whatever they held when the method was entered.
        If CantileverSides > 0 AndAlso Me.ValueBox15.Valore + Me.verticalSeismicAccelD.Valore > 0 Then
            Me.FlagStates(0) = True
        Else
            Me.FlagStates(0) = False
        End If

        ' The nested tests for FlagStates 1 to 4 make each flag True when its action is non-zero
        ' on the left, centre or right, and False only when all three are zero.
        If Me.q01S.Valore = 0.0 Then
            If Me.q01C.Valore <> 0.0 Then
                Me.FlagStates(1) = True
            Else
                If Me.q01D.Valore = 0.0 Then
                    Me.FlagStates(1) = False
                Else
                    Me.FlagStates(1) = True
                End If
            End If
        Else
            Me.FlagStates(1) = True
        End If

        ' On the sides, action 2 is tested as the sum of its a and b parts, while the centre has
        ' the single input q02C.
        If Me.q02aS.Valore + Me.q02bS.Valore = 0.0 Then
            If Me.q02C.Valore <> 0.0 Then
                Me.FlagStates(2) = True
            Else
                If Me.q02aD.Valore + Me.q02bD.Valore = 0.0 Then
                    Me.FlagStates(2) = False
                Else
                    Me.FlagStates(2) = True
                End If
            End If
        Else
            Me.FlagStates(2) = True
        End If


        If Me.q03S.Valore = 0.0 Then
            If Me.q03C.Valore <> 0.0 Then
                Me.FlagStates(3) = True
            Else
                If Me.q03D.Valore = 0.0 Then
                    Me.FlagStates(3) = False
                Else
                    Me.FlagStates(3) = True
                End If
            End If
        Else
            Me.FlagStates(3) = True
        End If

        If Me.q04S.Valore = 0.0 Then
            If Me.q04C.Valore <> 0.0 Then
                Me.FlagStates(4) = True
            Else
                If Me.q04D.Valore = 0.0 Then
                    Me.FlagStates(4) = False
                Else
                    Me.FlagStates(4) = True
                End If
            End If
        Else
            Me.FlagStates(4) = True
        End If

        If Me.ValueBox16.Valore > 0 AndAlso System.Convert.ToDouble(Me.GetChoice3().Checked) + System.Convert.ToDouble(Me.GetChoice2().Checked) + System.Convert.ToDouble(Me.GetChoice1().Checked) > 0 Then
            Me.FlagStates(5) = True
        Else
            Me.FlagStates(5) = False
        End If

        If CantileverSides > 0 Then
            Me.FlagStates(6) = True
        Else
            Me.FlagStates(6) = False
        End If

        ' FlagStates(7) copies FlagStates(0), so the two flags always agree after this call.
        Me.FlagStates(7) = Me.FlagStates(0)


        ' If no variable action is present, FlagStates(1) is forced on, so at least one of flags 1
        ' to 4 is always set.
        If Me.FlagStates(1) = False AndAlso Me.FlagStates(2) = False AndAlso Me.FlagStates(3) = False AndAlso Me.FlagStates(4) = False Then Me.FlagStates(1) = True

        If CantileverSides > 0 Then

            If Me.SpanLeftS.Valore > 0 Then

                ' These vectors are shared by the span and the two cantilevers, so each section
                ' clears them first.
                MatrixMath.MatrixOps.ClearVector(_lineLoads)
                MatrixMath.MatrixOps.ClearVector(_pointLoads)

                ' _calcScalar holds the length of the section now being processed and is passed to
                ' every shear, moment and period call that follows.
                _calcScalar = Me.SpanLeftS.Valore

                ' SecondaryG1 is factored by 1.3 and SecondaryValue by ValueBox14 in the ELU loop
                ' further down; both are used unfactored in slot 6 and in the quasi-permanent
                ' load.
                SecondaryG1 = Me.ValueBox17.Valore + (Me.ValueBox13.Valore + Me.ValueBox12.Valore) * _calcValue01

                SecondaryValue = Me.ValueBox09.Valore + (Me.ValueBox11.Valore + Me.ValueBox10.Valore) * _calcValue01

                'Calcolo della Qs
                _calcValue13 = SecondaryG1 + SecondaryValue + _snowLoad2.PSI_2 * Me.ValueBox16.Valore * _calcValue01 * System.Convert.ToDouble(Me.GetChoice3().Checked) + Me.psi2Q01.Valore * Me.q01S.Valore + Me.psi2Q02.Valore * Me.q02aS.Valore * _calcValue01 + _liveLoadA.PSI_2 * Me.q03S.Valore * _calcValue01 + Me.psi2Q04.Valore * Me.q04S.Valore * _calcValue01

                ' SecondaryExtra is the permanent part that travels in the point-load slot of the
                ' cantilever calls.
                SecondaryExtra = Me.ValueBox08.Valore * _calcValue01

                ' _calcValue17 is the quasi-permanent point-type load: the permanent extra plus
                ' psi2 times the q02b part.
                _calcValue17 = SecondaryExtra + Me.psi2Q02.Valore * Me.q02bS.Valore * _calcValue01

                ' The span is passed multiplied by 100, so a cantilever of 1.5 reaches
                ' CalculatePeriod as 150.
                _calcValue19 = CalculatePeriod(_calcValue13, _calcValue17, _calcScalar * 100)

                ' The period is set before AccelerazioneSismicaV is read, so the value read
                ' belongs to this cantilever's period.
                _seismicLoad.PeriodoProprio = _calcValue19

                Me.ValueBox15.Valore = _seismicLoad.AccelerazioneSismicaV

                ' Each inertial load is a quasi-permanent load divided by 9.806 and multiplied by
                ' the acceleration. For example, 9.806 with an acceleration of 0.5 gives 0.5.
                QuaternaryValue = _calcValue13 / 9.806 * Me.ValueBox15.Valore
                QuaternaryExtra = _calcValue17 / 9.806 * Me.ValueBox15.Valore

                ' After (0,0) is cleared, no entry in row or column 0 is set, so the 1 placed in
                ' slot 0 of the load vectors adds nothing to the products.
                MatrixMath.MatrixOps.SetIdentityMatrix(_calcMatrix)

                _calcMatrix(0, 0) = 0.0
                ' Each off-diagonal entry (j, i) gets the psi0 of action j, and row 6 gets zeros.
                ' After scaling by 1.5, the diagonal is 1.5, and a psi0Q01 of 0.7 gives 1.05 in
                ' row 1.
                For i As Integer = 1 To 1 + 5
                    For j As Integer = 1 To 1 + 5
                        If i <> j Then
                            Select Case j
                                Case 1
                                    _calcMatrix(j, i) = Me.psi0Q01.Valore
                                Case 2
                                    _calcMatrix(j, i) = Me.psi0Q02.Valore
                                Case 3
                                    _calcMatrix(j, i) = _liveLoadA.PSI_0
                                Case 4
                                    _calcMatrix(j, i) = Me.psi0Q04.Valore
                                Case 5
                                    _calcMatrix(j, i) = _snowLoad2.PSI_0
                                Case 6
                                    _calcMatrix(j, i) = 0
                            End Select
                        End If
                    Next
                Next

                'normalizzo a 1,5
                MatrixMath.MatrixOps.ScaleMatrix(_calcMatrix, 1.5, _calcMatrix)


                ' Vector slots follow the action order of the matrix: 1 is q01 (not multiplied by
                ' the spacing), 3 is q03, 4 is q04, and 5 is the ValueBox16 load, which counts
                ' only when Choice3 is checked.
                SecondaryLineLoads(0) = 1
                SecondaryLineLoads(1) = Me.q01S.Valore
                SecondaryLineLoads(2) = 0
                SecondaryLineLoads(3) = Me.q03S.Valore * _calcValue01
                SecondaryLineLoads(4) = Me.q04S.Valore * _calcValue01
                SecondaryLineLoads(5) = Me.ValueBox16.Valore * _calcValue01 * System.Convert.ToDouble(Me.GetChoice3().Checked)
                SecondaryLineLoads(6) = 0

                ' Action 2 is split: q02a enters as a point-type load here, and q02b goes in the
                ' couple vector, whose product feeds the last argument of CantileverMoment.
                SecondaryPointLoads(0) = 1
                SecondaryPointLoads(1) = 0
                SecondaryPointLoads(2) = Me.q02aS.Valore * _calcValue01
                SecondaryPointLoads(3) = 0
                SecondaryPointLoads(4) = 0
                SecondaryPointLoads(5) = 0
                SecondaryPointLoads(6) = 0


                SecondaryCouples(0) = 1
                SecondaryCouples(1) = 0
                SecondaryCouples(2) = Me.q02bS.Valore * _calcValue01
                SecondaryCouples(3) = 0
                SecondaryCouples(4) = 0
                SecondaryCouples(5) = 0
                SecondaryCouples(6) = 0

                MatrixMath.MatrixOps.MultiplyMatrixVector(_calcMatrix, SecondaryLineLoads, _lineLoads)
                MatrixMath.MatrixOps.MultiplyMatrixVector(_calcMatrix, SecondaryPointLoads, _pointLoads)
                MatrixMath.MatrixOps.MultiplyMatrixVector(_calcMatrix, SecondaryCouples, _calcArray20)

                'Creazione delle combinazioni ELU
                For i As Integer = 1 To 5
                    ' Only slots 1 to 5 get the factored permanent loads. Slot 6 is then
                    ' overwritten with the unfactored permanent loads, giving a permanent-only
                    ' case.
                    _lineLoads(i) += (1.3 * SecondaryG1 + Me.ValueBox14.Valore * SecondaryValue)
                    _pointLoads(i) += 1.3 * SecondaryExtra
                Next

                _lineLoads(6) = SecondaryG1 + SecondaryValue
                _pointLoads(6) = SecondaryExtra

                ' Slots 0 to 6 are cleared here, and slot 7 is filled by the seismic calls below.
                For i As Integer = 0 To 6
                    _calcArray02(i) = 0.0
                    _calcArray01(i) = 0.0
                Next

                For i As Integer = 1 To 1 + 5
                    ' Slot 6 is included and uses _calcArray20(6), which is zero because the
                    ' couple vector has zero in slot 6 and the off-diagonal entries of row 6 are
                    ' zero.
                    _calcArray01(i) = CantileverShear(_calcScalar, _lineLoads(i), _pointLoads(i))
                    _calcArray02(i) = CantileverMoment(_calcScalar, _lineLoads(i), _pointLoads(i), _calcArray20(i))
                Next

                ' Slots 0 and 7 hold the two seismic cases: the quasi-permanent loads plus and
                ' minus the inertial loads, with no couple.
                _calcArray01(0) = CantileverShear(_calcScalar, _calcValue13 + QuaternaryValue, _calcValue17 + QuaternaryExtra)
                _calcArray02(0) = CantileverMoment(_calcScalar, _calcValue13 + QuaternaryValue, _calcValue17 + QuaternaryExtra, 0)

                _calcArray01(7) = CantileverShear(_calcScalar, _calcValue13 - QuaternaryValue, _calcValue17 - QuaternaryExtra)
                _calcArray02(7) = CantileverMoment(_calcScalar, _calcValue13 - QuaternaryValue, _calcValue17 - QuaternaryExtra, 0)


                Call Formatting.NumberFormatter.FindExtremes(_calcArray01, ValoreMax, 0, 0, 0, True)
                Call Formatting.NumberFormatter.FindExtremes(_calcArray02, ValoreMin, 0, 0, 0, True)

                ' The extremes above were taken before the sign change and are negated separately.
                ' The negated arrays are what CantileverSides 1 and 3 copy into the span.
                For i As Integer = 0 To 7
                    _calcArray01(i) = -_calcArray01(i)
                    _calcArray02(i) = -_calcArray02(i)
                Next

                ' The output boxes receive the negated extremes, matching the sign of the arrays
                ' after the loop above.
                Me.MaxShearDemandS.Valore = -ValoreMax
                Me.MaxMomentDemandS.Valore = -ValoreMin

            End If


            ' This block repeats the one above for the right cantilever, with its own inputs,
            ' Choice2 and _liveLoadC.
            If Me.SpanRightD.Valore > 0 Then

                _calcScalar = Me.SpanRightD.Valore

                MatrixMath.MatrixOps.ClearVector(_lineLoads)
                MatrixMath.MatrixOps.ClearVector(_pointLoads)

                TertiaryG1 = Me.ValueBox17.Valore + (Me.g11D.Valore + Me.g12D.Valore) * _calcValue01

                TertiaryValue = Me.g21D.Valore + (Me.g23D.Valore + Me.g24D.Valore) * _calcValue01

                'Calcolo della Qs
                _calcValue14 = TertiaryG1 + TertiaryValue + _snowLoad2.PSI_2 * Me.ValueBox16.Valore * _calcValue01 * System.Convert.ToDouble(Me.GetChoice2().Checked) + Me.psi2Q01.Valore * Me.q01D.Valore + Me.psi2Q02.Valore * Me.q02aD.Valore * _calcValue01 + _liveLoadC.PSI_2 * Me.q03D.Valore * _calcValue01 + Me.psi2Q04.Valore * Me.q04D.Valore * _calcValue01

                TertiaryExtra = Me.g22D.Valore * _calcValue01

                _calcValue18 = TertiaryExtra + Me.psi2Q02.Valore * Me.q02bD.Valore * _calcValue01

                _calcValue20 = CalculatePeriod(_calcValue14, _calcValue18, _calcScalar * 100)

                _seismicLoad.PeriodoProprio = _calcValue20

                ' The right cantilever's acceleration is written to its own box, so ValueBox15
                ' keeps the left value.
                Me.verticalSeismicAccelD.Valore = _seismicLoad.AccelerazioneSismicaV

                QuinaryValue = _calcValue14 / 9.806 * Me.verticalSeismicAccelD.Valore
                QuinaryExtra = _calcValue18 / 9.806 * Me.verticalSeismicAccelD.Valore

                MatrixMath.MatrixOps.SetIdentityMatrix(_calcMatrix)

                _calcMatrix(0, 0) = 0.0

                For i As Integer = 1 To 1 + 5
                    For j As Integer = 1 To 1 + 5
                        If i <> j Then
                            Select Case j
                                Case 1
                                    _calcMatrix(j, i) = Me.psi0Q01.Valore
                                Case 2
                                    _calcMatrix(j, i) = Me.psi0Q02.Valore
                                Case 3
                                    _calcMatrix(j, i) = _liveLoadA.PSI_0
                                Case 4
                                    _calcMatrix(j, i) = Me.psi0Q04.Valore
                                Case 5
                                    _calcMatrix(j, i) = _snowLoad2.PSI_0
                            End Select
                        End If
                    Next
                Next

                'normalizzo a 1,5
                MatrixMath.MatrixOps.ScaleMatrix(_calcMatrix, 1.5, _calcMatrix)

                TertiaryLineLoads(0) = 1
                TertiaryLineLoads(1) = Me.q01D.Valore
                TertiaryLineLoads(2) = 0
                TertiaryLineLoads(3) = Me.q03D.Valore * _calcValue01
                TertiaryLineLoads(4) = Me.q04D.Valore * _calcValue01
                TertiaryLineLoads(5) = Me.ValueBox16.Valore * _calcValue01 * System.Convert.ToDouble(Me.GetChoice2().Checked)
                TertiaryLineLoads(6) = 0

                TertiaryPointLoads(0) = 1
                TertiaryPointLoads(1) = 0
                TertiaryPointLoads(2) = Me.q02aD.Valore * _calcValue01
                TertiaryPointLoads(3) = 0
                TertiaryPointLoads(4) = 0
                TertiaryPointLoads(5) = 0
                TertiaryPointLoads(6) = 0

                TertiaryCouples(0) = 1
                TertiaryCouples(1) = 0
                TertiaryCouples(2) = Me.q02bD.Valore * _calcValue01
                TertiaryCouples(3) = 0
                TertiaryCouples(4) = 0
                TertiaryCouples(5) = 0
                TertiaryCouples(6) = 0

                MatrixMath.MatrixOps.MultiplyMatrixVector(_calcMatrix, TertiaryLineLoads, _lineLoads)
                MatrixMath.MatrixOps.MultiplyMatrixVector(_calcMatrix, TertiaryPointLoads, _pointLoads)
                MatrixMath.MatrixOps.MultiplyMatrixVector(_calcMatrix, TertiaryCouples, _calcArray20)

                'Creazione delle combinazioni ELU
                For i As Integer = 1 To 5
                    _lineLoads(i) += (1.3 * TertiaryG1 + Me.ValueBox14.Valore * TertiaryValue)
                    _pointLoads(i) += 1.3 * TertiaryExtra
                Next

                _lineLoads(6) = TertiaryG1 + TertiaryValue
                _pointLoads(6) = TertiaryExtra

                For i As Integer = 0 To 6
                    _calcArray04(i) = 0.0
                    _calcArray03(i) = 0.0
                Next

                For i As Integer = 1 To 1 + 5
                    _calcArray03(i) = CantileverShear(_calcScalar, _lineLoads(i), _pointLoads(i))
                    _calcArray04(i) = CantileverMoment(_calcScalar, _lineLoads(i), _pointLoads(i), _calcArray20(i))
                Next

                _calcArray03(0) = CantileverShear(_calcScalar, _calcValue14 + QuinaryValue, _calcValue18 + QuinaryExtra)
                _calcArray04(0) = CantileverMoment(_calcScalar, _calcValue14 + QuinaryValue, _calcValue18 + QuinaryExtra, 0)


                _calcArray03(7) = CantileverShear(_calcScalar, _calcValue14 - QuinaryValue, _calcValue18 - QuinaryExtra)
                _calcArray04(7) = CantileverMoment(_calcScalar, _calcValue14 - QuinaryValue, _calcValue18 - QuinaryExtra, 0)


                Call Formatting.NumberFormatter.FindExtremes(_calcArray03, ValoreMax, 0, 0, 0, True)
                Call Formatting.NumberFormatter.FindExtremes(_calcArray04, ValoreMin, 0, 0, 0, True)

                ' _calcArray04 is the array that cases 2 and 3 copy into the right end of the
                ' span.
                For i As Integer = 0 To 7
                    _calcArray04(i) = -_calcArray04(i)
                Next

                ' ValueBox07 and ValueBox04 are the right-side counterparts of MaxShearDemandS and
                ' MaxMomentDemandS.
                Me.ValueBox07.Valore = ValoreMax
                Me.ValueBox04.Valore = -ValoreMin
            End If
        End If


        'Parte comune

        _calcScalar = Me.SpanCenterC.Valore
        ' The shared vectors are cleared again, so nothing from the cantilever sections leaks into
        ' the span combinations.
        MatrixMath.MatrixOps.ClearVector(_lineLoads)
        MatrixMath.MatrixOps.ClearVector(_pointLoads)

        ' The central permanent loads use the C inputs but the same ValueBox17 term as both
        ' cantilevers.
        PrimaryG1 = Me.ValueBox17.Valore + (Me.g11C.Valore + Me.g12C.Valore) * _calcValue01

        PrimaryValue = Me.g21C.Valore + (Me.g23C.Valore + Me.g24C.Valore) * _calcValue01

        PrimaryExtra = Me.g22C.Valore * _calcValue01


        MatrixMath.MatrixOps.SetIdentityMatrix(_calcMatrix)

        _calcMatrix(0, 0) = 0.0

        ' The span uses five actions only, with _liveLoadB for action 3.
        For i As Integer = 1 To 1 + 4
            For j As Integer = 1 To 1 + 4
                If i <> j Then
                    Select Case j
                        Case Is = 1
                            _calcMatrix(j, i) = Me.psi0Q01.Valore
                        Case Is = 2
                            _calcMatrix(j, i) = Me.psi0Q02.Valore
                        Case Is = 3
                            _calcMatrix(j, i) = _liveLoadB.PSI_0
                        Case Is = 4
                            _calcMatrix(j, i) = Me.psi0Q04.Valore
                        Case Is = 5
                            _calcMatrix(j, i) = _snowLoad2.PSI_0
                    End Select
                End If
            Next
        Next

        'normalizzo a 1,5
        MatrixMath.MatrixOps.ScaleMatrix(_calcMatrix, 1.5, _calcMatrix)

        ' The centre has no couple vector: q02C enters only as a point-type load, and the span
        ' calls receive no couple.
        PrimaryLineLoads(0) = 1
        PrimaryLineLoads(1) = Me.q01C.Valore
        PrimaryLineLoads(2) = 0
        PrimaryLineLoads(3) = Me.q03C.Valore * _calcValue01
        PrimaryLineLoads(4) = Me.q04C.Valore * _calcValue01
        PrimaryLineLoads(5) = Me.ValueBox16.Valore * _calcValue01 * System.Convert.ToDouble(Me.GetChoice1().Checked)

        PrimaryPointLoads(0) = 1
        PrimaryPointLoads(1) = 0
        PrimaryPointLoads(2) = Me.q02C.Valore * _calcValue01
        PrimaryPointLoads(3) = 0
        PrimaryPointLoads(4) = 0
        PrimaryPointLoads(5) = 0

        MatrixMath.MatrixOps.MultiplyMatrixVector(_calcMatrix, PrimaryLineLoads, _lineLoads)
        MatrixMath.MatrixOps.MultiplyMatrixVector(_calcMatrix, PrimaryPointLoads, _pointLoads)

        'Creazione delle combinazioni ELU
        For i As Integer = 1 To 5
            ' As for the cantilevers, the first five slots become ELU combinations by adding 1.3
            ' times G1 and ValueBox14 times the second permanent load.
            _lineLoads(i) += (1.3 * PrimaryG1 + Me.ValueBox14.Valore * PrimaryValue)
            _pointLoads(i) += 1.3 * PrimaryExtra
        Next

        ' Here FindExtremes writes its result into slot 6 of the same vector, so slot 6 is derived
        ' from slots 0 to 5 after the loop above.
        Call Formatting.NumberFormatter.FindExtremes(_lineLoads, _lineLoads(6), 0, 0, 0, False)
        Call Formatting.NumberFormatter.FindExtremes(_pointLoads, _pointLoads(6), 0, 0, 0, False)

        ' Slots 0 and 7 hold the same quasi-permanent load, because no inertial term is added to
        ' the span here.
        _lineLoads(0) = PrimaryG1 + PrimaryValue + Me.q01C.Valore * Me.psi2Q01.Valore + Me.q03C.Valore * _liveLoadB.PSI_2 + Me.q04C.Valore * Me.psi2Q04.Valore
        _lineLoads(7) = _lineLoads(0)
        _pointLoads(0) = PrimaryExtra + Me.q02C.Valore * Me.psi2Q02.Valore
        _pointLoads(7) = _pointLoads(0)


        ' All five result arrays are zeroed across slots 0 to 7, so slots that a case skips read
        ' as zero in the extremes below.
        For i As Integer = 0 To 7
            _calcArray06(i) = 0
            _calcArray08(i) = 0
            _calcArray05(i) = 0
            _calcArray07(i) = 0
            _calcArray09(i) = 0
        Next

        ' The floor type decides where the end values of the span come from. Case 0 takes
        ' them from the two percentage inputs (/100 turns a percentage into a fraction). Cases 1
        ' to 3 take them from the cantilever results. Case 3 takes both from those results
        ' and skips ComputeFixedEndMoments.
        Select Case CantileverSides
            ' Case 0 computes only slots 1 to 5, so the seismic slots 0 and 7 stay zero. A
            ' FixityLeft of 50 is passed as 0.5.
            Case 0

                For i As Integer = 1 To 1 + 4
                    Call ComputeFixedEndMoments(_calcScalar, _lineLoads(i), _pointLoads(i), Me.FixityLeft.Valore / 100, Me.FixityRight.Valore / 100, _calcArray06(i), _calcArray08(i), 0)
                    Call ComputeSlabStresses(_calcScalar, _lineLoads(i), _pointLoads(i), _calcArray06(i), _calcArray08(i), _calcArray05(i), _calcArray07(i), _calcArray09(i), 0)
                Next
            Case 1

                For i As Integer = 0 To 7

                    _calcArray06(i) = _calcArray02(i)
                    ' The left end starts from the cantilever's negated moment and is passed both
                    ' as the left-end input and as an output. The last argument matches
                    ' CantileverSides.
                    Call ComputeFixedEndMoments(_calcScalar, _lineLoads(i), _pointLoads(i), _calcArray06(i), Me.FixityRight.Valore / 100, _calcArray06(i), _calcArray08(i), 1)
                    Call ComputeSlabStresses(_calcScalar, _lineLoads(i), _pointLoads(i), _calcArray06(i), _calcArray08(i), _calcArray05(i), _calcArray07(i), _calcArray09(i), 0)

                Next

            Case 2
                For i As Integer = 0 To 7
                    _calcArray08(i) = _calcArray04(i)
                    ' This mirrors case 1: the right end comes from _calcArray04, and the left end
                    ' from the FixityLeft percentage.
                    Call ComputeFixedEndMoments(_calcScalar, _lineLoads(i), _pointLoads(i), Me.FixityLeft.Valore / 100, _calcArray08(i), _calcArray06(i), _calcArray08(i), 2)
                    Call ComputeSlabStresses(_calcScalar, _lineLoads(i), _pointLoads(i), _calcArray06(i), _calcArray08(i), _calcArray05(i), _calcArray07(i), _calcArray09(i), 0)
                Next

            Case 3
                For i As Integer = 0 To 7
                    _calcArray06(i) = _calcArray02(i)
                    _calcArray08(i) = _calcArray04(i)

                    ' Both ends are already known from the cantilevers, so only the span's
                    ' internal values are computed.
                    Call ComputeSlabStresses(_calcScalar, _lineLoads(i), _pointLoads(i), _calcArray06(i), _calcArray08(i), _calcArray05(i), _calcArray07(i), _calcArray09(i), 0)

                Next

        End Select

        ' ValueBox03 takes the larger of the maximum of _calcArray05 and the peak of _calcArray07.
        Me.ValueBox03.Valore = Math.Max(Formatting.NumberFormatter.GetMaximum(_calcArray05), Formatting.NumberFormatter.GetPeak(_calcArray07))

        ' ValoreMin is reused here for the span values in _calcArray09. The end moments are read
        ' through the third parameter of FindExtremes instead.
        Call Formatting.NumberFormatter.FindExtremes(_calcArray09, ValoreMin, 0, 0, 0, False)
        Call Formatting.NumberFormatter.FindExtremes(_calcArray06, 0, LeftMomentMax, 0, 0, False)
        Call Formatting.NumberFormatter.FindExtremes(_calcArray08, 0, RightMomentMax, 0, 0, False)

        ' EndMomentMax is the larger of the left and right end values and is compared below
        ' against ValoreMin by magnitude.
        EndMomentMax = Math.Max(LeftMomentMax, RightMomentMax)

        ' The larger magnitude wins. When the end moment wins, the sign of ValueBox01 is
        ' flipped to match.
        If ValoreMin >= Abs(EndMomentMax) Then
            ' Example: a ValoreMin of 40 with an EndMomentMax of -55 gives 40 < 55, so the other
            ' branch writes -55 and flips ValueBox01. With an EndMomentMax of 30, this line writes
            ' 40.
            Me.GetMomentoMaxBox().Valore = ValoreMin
        Else
            Me.GetMomentoMaxBox().Valore = EndMomentMax
            Me.ValueBox01.Valore = -Me.ValueBox01.Valore
        End If


        ' Tab 4 is selected before UpdateIndicators runs, so the indicators refresh with that page
        ' showing.
        Me.GetTabsControl().SelectedIndex = 4
        Call UpdateIndicators()


        ' Every path that gets past the zero-span check ends here, so the function returns True
        ' whenever a span length is set.
        ComputeChecks = True


    End Function

End Class
