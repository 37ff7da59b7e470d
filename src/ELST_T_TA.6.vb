' Checks a reinforced-concrete beam section entered on a form and builds the outline used to draw
' it. RunCheck copies the geometry, the eight bar layers and the forces from the form boxes into
' _reinforcementValues. It then warns about cover and steel ratios, sets the concrete and steel
' stress limits, runs BeamSectionSolver.SolveCompositeSection into _resultValues, and reports the
' outcome through ValRit, NumErr, the result boxes and the subtitle. ComputeDrawScale and
' BuildOutline read geometry indices 1 to 6, which RunCheck writes, so RunCheck needs to run first
' for them to reflect the current inputs.
Imports GARBETIA.cpDefinizioneTipi
Imports GARBETIA.cpCostanti
Imports GARBETIA.cpRoutineDiVar
Imports GARBETIA.cDicitura
Imports GARBETIA.cMath
Imports GARBETIA.ELST_T_Modulo
Imports GARBETIA.ELST_T_Var
Imports GARBETIA.ELST_T_Traduzioni
Imports Dialogs
Imports Formatting
Imports SectionAnalysis

Partial Public Class ELST_T_TA
    Inherits Form

#Region "Variables declaration"

    'RIFERIMENTO ALLA TRAVE CORRENTE

    'PARAMETRI DI INPUT

    'VARIABILI GLOBALI

#End Region

    ''' <summary>
    ''' ValRit turns True only when the solver returns a status outside 1 to 4, so every earlier
    ''' Exit Sub leaves it False. NumErr ends as 0 when all is well, 1 or 2 when a concrete stress
    ''' result exceeds _limitStress, 3 for steel stress, 4 when result 15 exceeds reducedStrength,
    ''' and 16 when tension steel is below the minimum.
    ''' </summary>
    Private Sub RunCheck(ByRef ValRit As Boolean, ByRef NumErr As Int16)
        Dim coverLimit As Double
        Dim totalSteelArea As Double
        Dim tensionSteel As Double
        Dim concreteArea As Double
        Dim minDimension As Double
        Dim reducedStrength As Double

        ValRit = False
        NumErr = 0
        ' Index 23 takes force box 1 times 100, and index 24 takes box 2. When index 24 equals 1,
        ' later branches use the 2.25 cover limit, the flange-based stress reduction and the
        ' tension steel check. Any other value selects the other branches.
        _reinforcementValues(23) = _forceBoxes(1).Valore * 100

        _reinforcementValues(24) = _forceBoxes(2).Valore
        _reinforcementValues(25) = _forceBoxes(3).Valore

        ' Odd indices 7 to 21 hold the areas of the eight bar layers, and the even index after
        ' each holds that layer's value box, which later code treats as its depth.
        _reinforcementValues(7) = _ferriBoxes(1).Area
        _reinforcementValues(8) = _valueBoxes(1).Valore
        _reinforcementValues(9) = _ferriBoxes(2).Area
        _reinforcementValues(10) = _valueBoxes(2).Valore
        _reinforcementValues(11) = _ferriBoxes(3).Area
        _reinforcementValues(12) = _valueBoxes(3).Valore
        _reinforcementValues(13) = _ferriBoxes(4).Area
        _reinforcementValues(14) = _valueBoxes(4).Valore
        _reinforcementValues(15) = _ferriBoxes(5).Area
        _reinforcementValues(16) = _valueBoxes(5).Valore
        _reinforcementValues(17) = _ferriBoxes(6).Area
        _reinforcementValues(18) = _valueBoxes(6).Valore
        _reinforcementValues(19) = _ferriBoxes(7).Area
        _reinforcementValues(20) = _valueBoxes(7).Valore
        _reinforcementValues(21) = _ferriBoxes(8).Area
        _reinforcementValues(22) = _valueBoxes(8).Valore

        ' Adds the eight layer areas; for example, four layers of 3.08 and four empty layers give
        ' 12.32.
        totalSteelArea = _reinforcementValues(7) + _reinforcementValues(9) + _reinforcementValues(11) + _reinforcementValues(13) + _reinforcementValues(15) + _reinforcementValues(17) + _reinforcementValues(19) + _reinforcementValues(21)

        Select Case _sectionTypeCode
            Case SEZIONE_RETTANGOLARE
                ' All three widths take the same box, so the section is a rectangle of that
                ' width. Indices 5 and 6 are zeroed so no flange enters concreteArea or the
                ' outline.
                _reinforcementValues(1) = GeometryBox2.Valore
                _reinforcementValues(2) = GeometryBox2.Valore
                _reinforcementValues(3) = GeometryBox2.Valore
                _reinforcementValues(4) = GeometryBox4.Valore
                _reinforcementValues(5) = 0
                _reinforcementValues(6) = 0
                ' Width times height, e.g. 30 * 50 = 1500.
                concreteArea = _reinforcementValues(1) * _reinforcementValues(4)
                minDimension = NumberFormatter.MinValue(_reinforcementValues, 1, 6)
            Case SEZIONE_T_SEMPLICE
                _reinforcementValues(1) = GeometryBox1.Valore
                _reinforcementValues(2) = GeometryBox2.Valore
                _reinforcementValues(3) = GeometryBox3.Valore
                _reinforcementValues(4) = GeometryBox4.Valore
                _reinforcementValues(5) = GeometryBox5.Valore
                _reinforcementValues(6) = 0
                ' Web over the full height plus the flange overhang: with widths 60 and 20, height
                ' 50 and flange 10, the area is 20*50 + 40*10 = 1400.
                concreteArea = _reinforcementValues(2) * _reinforcementValues(4) + (_reinforcementValues(1) - _reinforcementValues(2)) * _reinforcementValues(5)
                minDimension = NumberFormatter.MinValue(_reinforcementValues, 1, 6)
            Case SEZIONE_TRAPEZIA_IN_BASSO
                _reinforcementValues(1) = GeometryBox2.Valore
                _reinforcementValues(2) = GeometryBox2.Valore
                _reinforcementValues(3) = GeometryBox3.Valore
                _reinforcementValues(4) = GeometryBox4.Valore
                _reinforcementValues(5) = 0
                _reinforcementValues(6) = FirstNumeric.Valore
                ' Narrow width over the full height plus the bottom overhang: with widths 20 and
                ' 60, height 50 and flange 10, the area is 1000 + 400 = 1400.
                concreteArea = _reinforcementValues(2) * _reinforcementValues(4) + (_reinforcementValues(3) - _reinforcementValues(2)) * _reinforcementValues(6)
                minDimension = NumberFormatter.MinValue(_reinforcementValues, 1, 6)
            Case SEZIONE_GENERICA_PREDEFINITA
                _reinforcementValues(1) = GeometryBox1.Valore
                _reinforcementValues(2) = GeometryBox2.Valore
                _reinforcementValues(3) = GeometryBox3.Valore
                _reinforcementValues(4) = GeometryBox4.Valore
                _reinforcementValues(5) = GeometryBox5.Valore
                _reinforcementValues(6) = FirstNumeric.Valore
                ' Adds both overhangs to the web, each with its own flange thickness at index 5 or
                ' 6.
                concreteArea = _reinforcementValues(2) * _reinforcementValues(4) + (_reinforcementValues(1) - _reinforcementValues(2)) * _reinforcementValues(5) + (_reinforcementValues(3) - _reinforcementValues(2)) * _reinforcementValues(6)
                minDimension = NumberFormatter.MinValue(_reinforcementValues, 1, 6)
        End Select

        ' Both index 23 and index 24 at zero stop the check with a message, leaving ValRit False
        ' and NumErr 0.
        If _reinforcementValues(23) = 0 AndAlso _reinforcementValues(24) = 0 Then
            MessageDialogs.ShowTextMessage(10, CStr(1), "")
            Exit Sub
        ElseIf _reinforcementValues(24) = 1 Then
            coverLimit = 2.25
        Else
            coverLimit = 3.2
        End If

        Dim i As Int16
        Dim barDepths(8) As Double
        ' Takes the even indices 8 to 22. Slot 0 of barDepths is never assigned and stays 0.
        For i = 1 To 8
            barDepths(i) = _reinforcementValues(6 + 2 * i)
        Next i

        ' A layer closer than coverLimit to either face asks before going on; answering No
        ' abandons the check.
        If NumberFormatter.MinValue(barDepths, 0, 0) < coverLimit OrElse NumberFormatter.MaxValue(barDepths) > _reinforcementValues(4) - coverLimit Then
            If MessageDialogs.AskYesNo(11) = DialogResult.No Then
                Exit Sub
            End If
        End If

        ' _steelStressLimit holds the Fyd of the chosen steel and _limitStress the Fcd of the
        ' chosen concrete class, both looked up from the combo text.
        _steelStressLimit = NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).Fyd

        ' Val reads the leading number of the concrete combo text, and the same lookup is done
        ' again for FcdAxial.
        _limitStress = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, Val(cboTipoDiCls.Text)).Fcd
        reducedStrength = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, Val(cboTipoDiCls.Text)).FcdAxial

        ' The second test already implies the first, so this block runs only for a negative index
        ' 24. Example: index 24 = -100000 with Fyk 4500 gives a minimum of 0.15*100000*1.15/4500 ≈
        ' 3.83.
        If _reinforcementValues(24) <> 1 AndAlso _reinforcementValues(24) < 0 Then
            If totalSteelArea < 0.15 * Math.Abs(_reinforcementValues(24)) * 1.15 / NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).Fyk Then
                If MessageDialogs.AskYesNo(5) = DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If

        If _reinforcementValues(24) <> 1 AndAlso _reinforcementValues(24) < 0 Then
            ' With the no-zone option checked the total area must lie between 0.3% and 6% of
            ' concreteArea, otherwise between 1% and 4%. Each bound only warns, and No abandons
            ' the check.
            If CType(NoZoneOption, RadioButton).Checked = True Then
                ' With concreteArea 1500, the warnings fire below 4.5 or above 90.
                If totalSteelArea < 0.003 * concreteArea Then
                    If MessageDialogs.AskYesNo(6) = DialogResult.No Then
                        Exit Sub
                    End If
                End If
                If totalSteelArea > 0.06 * concreteArea Then
                    If MessageDialogs.AskYesNo(7) = DialogResult.No Then
                        Exit Sub
                    End If
                End If
            Else
                ' With concreteArea 1500, the warnings fire below 15 or above 60.
                If totalSteelArea < 0.01 * concreteArea Then
                    If MessageDialogs.AskYesNo(8) = DialogResult.No Then
                        Exit Sub
                    End If
                End If
                If totalSteelArea > 0.04 * concreteArea Then
                    If MessageDialogs.AskYesNo(9) = DialogResult.No Then
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' Runs only for a negative index 23 with index 24 not 1. For example, index 23 = -500000
        ' and Fcd 110 give a minimum of 0.008*500000/110 ≈ 36.4.
        If _reinforcementValues(24) <> 1 AndAlso _reinforcementValues(23) < 0 Then
            If totalSteelArea < 0.008 * Math.Abs(_reinforcementValues(23)) / _limitStress Then
                If MessageDialogs.AskYesNo(10) = DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If

        ' Shows Fyd rounded to whole units.
        InputBox13.Valore = NumberFormatter.RoundValue(_steelStressLimit, 0, "")

        ' _limitStress was just reloaded from Fcd above, so the scaling here does not compound
        ' across repeated runs.
        Select Case _reinforcementValues(24)
            Case 1
                Select Case _sectionTypeCode
                    Case SEZIONE_T_SEMPLICE
                        ' A flange thinner than 5 takes 0.7 of Fcd and a thicker one 0.9; for
                        ' example, Fcd 110 gives 77 or 99.
                        If _reinforcementValues(5) < 5 Then
                            _limitStress = 0.7 * _limitStress
                        Else
                            _limitStress = 0.9 * _limitStress
                        End If

                    Case SEZIONE_TRAPEZIA_IN_BASSO
                        If _reinforcementValues(6) < 5 Then
                            _limitStress = 0.7 * _limitStress
                        Else
                            _limitStress = 0.9 * _limitStress
                        End If

                    Case SEZIONE_GENERICA_PREDEFINITA
                        ' Either flange under 5 is enough to select the 0.7 factor.
                        If _reinforcementValues(5) < 5 OrElse _reinforcementValues(6) < 5 Then
                            _limitStress = 0.7 * _limitStress
                        Else
                            _limitStress = 0.9 * _limitStress
                        End If

                    Case Else
                        ' The rectangle keeps the full Fcd unless its height is under 5.
                        If _reinforcementValues(4) < 5 Then
                            _limitStress = 0.7 * _limitStress
                        End If
                End Select
            Case Else
                ' Below 25 the factor loses 3% per unit. With minDimension = 20,
                ' reducedStrength = 0.7 * Fcd * 0.85 = 0.595 * Fcd. This replaces the FcdAxial
                ' read earlier, which is kept only when index 24 is 1.
                If minDimension < 25 Then
                    reducedStrength = 0.7 * _limitStress * (1 - 0.03 * (25 - minDimension))
                Else
                    reducedStrength = 0.7 * _limitStress
                End If

        End Select

        InputBox11.Valore = NumberFormatter.RoundValue(_limitStress, 2, "")

        InputBox12.Valore = NumberFormatter.RoundValue(reducedStrength, 2, "")

        'PARAMETRI CALCOLATI
        Call BeamSectionSolver.SolveCompositeSection(_reinforcementValues, _resultValues)

        ' Statuses 1 to 4 show messages 2 to 5 and abandon the check with ValRit still False.
        Select Case _resultValues(0)
            Case 1
                MessageDialogs.ShowTextMessage(10, CStr(2), "")
                Exit Sub
            Case 2
                MessageDialogs.ShowTextMessage(10, CStr(3), "")
                Exit Sub
            Case 3
                MessageDialogs.ShowTextMessage(10, CStr(4), "")
                Exit Sub
            Case 4
                MessageDialogs.ShowTextMessage(10, CStr(5), "")
                Exit Sub
            Case Else
                ValRit = True
        End Select

        ' A negative result 1 hides its label and box instead of showing the value.
        If _resultValues(1) >= 0 Then
            ResultLabel.Visible = True
            CType(_resultBoxes(1), Control).Visible = True
            _resultBoxes(1).Valore = _resultValues(1)
        Else
            ResultLabel.Visible = False
            CType(_resultBoxes(1), Control).Visible = False
        End If

        _resultBoxes(2).Valore = _resultValues(2)
        _resultBoxes(3).Valore = _resultValues(3)
        _resultBoxes(4).Valore = _resultValues(12)
        _resultBoxes(5).Valore = _resultValues(13)
        _resultBoxes(6).Valore = _resultValues(14)
        _resultBoxes(7).Valore = _resultValues(15)
        ' Takes the larger of results 12 and 13 and clamps it at zero; for example, -1500 and -300
        ' give -300, which becomes 0.
        If _resultValues(12) >= _resultValues(13) Then
            _maxBarStress = _resultValues(12)
        Else
            _maxBarStress = _resultValues(13)
        End If

        If _maxBarStress < 0 Then
            _maxBarStress = 0
        End If

        NumErr = 0
        ' The checks run in order and each overwrites NumErr, so when several fail the last one
        ' wins: 3 over 2 over 1 over 4, and 16 below over all of them.
        If _reinforcementValues(24) <> 1 Then
            If Math.Abs(_resultValues(15)) > reducedStrength Then
                NumErr = 4
            End If
        End If

        If Math.Abs(_resultValues(2)) > _limitStress Then NumErr = 1

        If Math.Abs(_resultValues(3)) > _limitStress Then NumErr = 2

        If Math.Abs(_maxBarStress) > _steelStressLimit Then NumErr = 3

        ' Rewrites the box only when code 4 survived the later checks.
        If NumErr = 4 Then
            InputBox12.Valore = NumberFormatter.RoundValue(reducedStrength, 2, "")
        End If

        If _reinforcementValues(24) = 1 Then
            ' tensionSteel restarts from 0 on every run, since it is a local that only the layer
            ' loops add to.
            tensionSteel = 0
            If _reinforcementValues(23) >= 0 Then
                ' Even indices 8 to 22 hold layer depths and the index just below each holds
                ' that layer's area. With a non-negative value at index 23 the areas at depths
                ' not less than result 1 are summed; otherwise the areas
                ' above it.
                For i = 8 To 22 Step 2
                    If _reinforcementValues(i) >= _resultValues(1) Then
                        tensionSteel = tensionSteel + _reinforcementValues(i - 1)
                    End If
                Next
            Else
                For i = 8 To 22 Step 2
                    If _reinforcementValues(i) < _resultValues(1) Then
                        tensionSteel = tensionSteel + _reinforcementValues(i - 1)
                    End If
                Next
            End If

            ' CShort(True) is -1 and CShort(False) is 0, so only one term survives and the
            ' bound is 0.0025*concreteArea when Fyd is below 1900 and 0.0015*concreteArea
            ' otherwise. With concreteArea = 1500 that is 3.75 or 2.25, and NumErr 16 is set when
            ' tensionSteel falls below it.
            If tensionSteel < -0.0025 * concreteArea * CShort(_steelStressLimit < 1900) - 0.0015 * concreteArea * CShort(_steelStressLimit >= 1900) Then NumErr = 16
        End If
        ' Maps the final code to the subtitle text; 0 and any unlisted code share the last text.
        Select Case NumErr
            Case 1, 2
                SubtitleLabel.Text = T(156222)
            Case 3, 16
                SubtitleLabel.Text = T(156224)
            Case 4
                SubtitleLabel.Text = T(156225)
            Case Else
                SubtitleLabel.Text = T(156226)
        End Select

    End Sub

    ''' <summary>
    ''' Returns an integer drawing scale, limited both by the section height and by the widest of
    ''' the three widths.
    ''' </summary>
    Private Function ComputeDrawScale() As Integer

        Const PercIntGrande As Double = 200
        Const PerIntArm As Double = 300

        Dim lMin As Double
        Dim hin As Double
        ' Example: height 50 gives 200/50 = 4. With widths 30, 30 and 30, 300/30 = 10, so the
        ' scale is 4.
        lMin = PercIntGrande / _reinforcementValues(4)

        If _reinforcementValues(1) >= _reinforcementValues(2) Then
            hin = _reinforcementValues(1)
        Else
            hin = _reinforcementValues(2)
        End If
        If _reinforcementValues(3) > hin Then hin = _reinforcementValues(3)

        ' CInt rounds to the nearest integer, with halves going to the even value.
        ComputeDrawScale = CInt(Math.Min(PerIntArm / hin, lMin))
    End Function

    ''' <summary>
    ''' Fills _cornerPoints with a closed outline for the current section type, with X across the
    ''' width and Y from the Y = 0 edge down the height.
    ''' </summary>
    Private Sub BuildOutline()
        Dim NumeroDiVertici As Integer
        Select Case _sectionTypeCode
            Case SEZIONE_RETTANGOLARE
                NumeroDiVertici = 4
                ' ReDim takes the upper bound, so there are N+1 points, and the last repeats the
                ' first to close the outline.
                ReDim _cornerPoints(NumeroDiVertici)
                _cornerPoints(0).X = 0
                _cornerPoints(0).Y = 0
                _cornerPoints(1).X = CInt(_reinforcementValues(1))
                _cornerPoints(1).Y = 0
                _cornerPoints(2).X = _cornerPoints(1).X
                _cornerPoints(2).Y = CInt(_reinforcementValues(4))
                _cornerPoints(3).X = 0
                _cornerPoints(3).Y = _cornerPoints(2).Y
                _cornerPoints(4).X = 0
                _cornerPoints(4).Y = 0
            Case SEZIONE_T_SEMPLICE
                NumeroDiVertici = 8
                ReDim _cornerPoints(NumeroDiVertici)
                _cornerPoints(0).X = 0
                _cornerPoints(0).Y = 0
                _cornerPoints(1).X = CInt(_reinforcementValues(1))
                _cornerPoints(1).Y = 0
                _cornerPoints(2).X = _cornerPoints(1).X
                _cornerPoints(2).Y = CInt(_reinforcementValues(5))

                ' The web is centered under the flange. With widths 60 and 20, height 50 and
                ' flange 10, the points run (0,0) (60,0) (60,10) (40,10) (40,50) (20,50) (20,10)
                ' (0,10) (0,0).
                _cornerPoints(3).X = CInt(_reinforcementValues(1) / 2 + _reinforcementValues(2) / 2)
                _cornerPoints(3).Y = _cornerPoints(2).Y
                _cornerPoints(4).X = _cornerPoints(3).X
                _cornerPoints(4).Y = CInt(_reinforcementValues(4))
                _cornerPoints(5).X = CInt(_reinforcementValues(1) / 2 - _reinforcementValues(2) / 2)
                _cornerPoints(5).Y = _cornerPoints(4).Y
                _cornerPoints(6).X = _cornerPoints(5).X
                _cornerPoints(6).Y = _cornerPoints(2).Y
                _cornerPoints(7).X = 0
                _cornerPoints(7).Y = _cornerPoints(2).Y
                _cornerPoints(8).X = 0
                _cornerPoints(8).Y = 0
            Case SEZIONE_TRAPEZIA_IN_BASSO
                NumeroDiVertici = 8
                ReDim _cornerPoints(NumeroDiVertici)
                ' The narrow part of width index 2 is centered on the bottom width at index 3, and
                ' the flange occupies the last index-6 units of height. With 20, 60, 50 and 10,
                ' the outline starts at (20,0) and (40,0) and widens at Y = 40.
                _cornerPoints(0).X = CInt(_reinforcementValues(3) / 2 - _reinforcementValues(2) / 2)
                _cornerPoints(0).Y = 0
                _cornerPoints(1).X = _cornerPoints(0).X + CInt(_reinforcementValues(2))
                _cornerPoints(1).Y = 0
                _cornerPoints(2).X = _cornerPoints(1).X
                _cornerPoints(2).Y = CInt(_reinforcementValues(4) - _reinforcementValues(6))
                _cornerPoints(3).X = CInt(_reinforcementValues(3))
                _cornerPoints(3).Y = _cornerPoints(2).Y
                _cornerPoints(4).X = _cornerPoints(3).X
                _cornerPoints(4).Y = CInt(_reinforcementValues(4))
                _cornerPoints(5).X = 0
                _cornerPoints(5).Y = _cornerPoints(4).Y
                _cornerPoints(6).X = 0
                _cornerPoints(6).Y = _cornerPoints(2).Y
                _cornerPoints(7).X = _cornerPoints(0).X
                _cornerPoints(7).Y = _cornerPoints(2).Y
                _cornerPoints(8).X = _cornerPoints(0).X
                _cornerPoints(8).Y = _cornerPoints(0).Y
            Case Else
                NumeroDiVertici = 12
                ReDim _cornerPoints(NumeroDiVertici)
                Dim d As Double
                ' Both flanges and the web are centered on half of the wider flange width d, so
                ' the narrower flange starts at (d - width)/2.
                d = Math.Max(_reinforcementValues(1), _reinforcementValues(3))
                _cornerPoints(0).X = CInt((d - _reinforcementValues(1)) / 2)
                _cornerPoints(0).Y = 0
                _cornerPoints(1).X = _cornerPoints(0).X + CInt(_reinforcementValues(1))
                _cornerPoints(1).Y = 0
                _cornerPoints(2).X = _cornerPoints(1).X
                _cornerPoints(2).Y = CInt(_reinforcementValues(5))
                _cornerPoints(3).X = CInt(d / 2 + _reinforcementValues(2) / 2)
                _cornerPoints(3).Y = _cornerPoints(2).Y
                _cornerPoints(4).X = _cornerPoints(3).X
                _cornerPoints(4).Y = CInt(_reinforcementValues(4) - _reinforcementValues(6))
                _cornerPoints(5).X = CInt(d / 2 + _reinforcementValues(3) / 2)
                _cornerPoints(5).Y = _cornerPoints(4).Y
                _cornerPoints(6).X = _cornerPoints(5).X
                _cornerPoints(6).Y = CInt(_reinforcementValues(4))
                _cornerPoints(7).X = CInt(d / 2 - _reinforcementValues(3) / 2)
                _cornerPoints(7).Y = _cornerPoints(6).Y
                _cornerPoints(8).X = _cornerPoints(7).X
                _cornerPoints(8).Y = _cornerPoints(4).Y

                _cornerPoints(9).X = CInt(d / 2 - _reinforcementValues(2) / 2)
                _cornerPoints(9).Y = _cornerPoints(4).Y
                _cornerPoints(10).X = _cornerPoints(9).X
                _cornerPoints(10).Y = _cornerPoints(2).Y
                _cornerPoints(11).X = _cornerPoints(0).X
                _cornerPoints(11).Y = _cornerPoints(2).Y
                _cornerPoints(12).X = _cornerPoints(0).X
                _cornerPoints(12).Y = 0
        End Select
    End Sub

End Class
