' Runs a strength check of a reinforced concrete section and derives the geometry used to draw it.
' All three methods share the _sectionData array. RunSectionCheck fills it from the form's input
' boxes and computes steel and concrete areas. It asks yes/no questions on limit breaches, passes
' the array to SolveCompositeSection, and turns the _readings it gets back into output boxes, a
' failure code and a title text. ComputeScale and BuildOutline only read geometry slots 1 to 6, so
' their results follow the section that RunSectionCheck stored last.
Partial Public NotInheritable Class ELST_T_TA1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses slots from 1 upward. Slots 1 to 6 hold the geometry, as b, bw, b1, h, d1 and d2. Slots
    ''' 7 to 22 hold eight pairs: an area in each odd slot, followed by its value in the next even
    ''' slot. Slots 23 to 25 hold the three input box values.
    ''' </summary>
    Private _sectionData() As Double

    ''' <summary>
    ''' On any early exit, success stays False and failureCode stays 0. Answering No to any yes/no
    ''' dialog also ends the check this way. Once the solver reports no error, success is True and
    ''' failureCode holds the last failing check, or 16 from the tension check.
    ''' </summary>
    Private Sub RunSectionCheck( _
                           ByRef success As Boolean, _
                           ByRef failureCode As Short)
        '******************************************************************************
        '
        '   Elaborazione OUTPUT e TABULATI (Generala)
        '
        '******************************************************************************
        Dim totalSteelArea As Double
        ' Stays 0 when _sectionTypeCode matches none of the four cases below.
        Dim concreteArea As Double
        Dim tensionSteel As Double
        Dim coverLimit As Double
        Dim minDimension As Double
        Dim i As Short
        Dim barDepths(8) As Double
        Dim reducedStrength As Double

        ' These are reset first, so every Exit Sub below reports an unfinished check.
        success = False
        failureCode = 0

        ' carica il vettore Input
        _sectionData(23) = _inputBoxes(1).Valore * 100   ' Carrabilita'
        _sectionData(24) = _inputBoxes(2).Valore           ' Sezione di verifica (0=+/ 1= - )
        _sectionData(25) = _inputBoxes(3).Valore           ' Terreno ad elevata sismicita'
        ' Each of the eight rows writes its area to an odd slot and its value to the following
        ' even slot. The loops further down rely on that pairing.
        _sectionData(7) = _areaBoxes(1).Area                      '          As1
        _sectionData(8) = _valueBoxes(1).Valore                    'phi_1
        _sectionData(9) = _areaBoxes(2).Area                      '          A's2
        _sectionData(10) = _valueBoxes(2).Valore                   'phi_2
        _sectionData(11) = _areaBoxes(3).Area                     '          As3
        _sectionData(12) = _valueBoxes(3).Valore                   'phi_3
        _sectionData(13) = _areaBoxes(4).Area                     '          As4
        _sectionData(14) = _valueBoxes(4).Valore                   'phi_4
        _sectionData(15) = _areaBoxes(5).Area                     '          As5
        _sectionData(16) = _valueBoxes(5).Valore                   'phi_5
        _sectionData(17) = _areaBoxes(6).Area                     '          As6
        _sectionData(18) = _valueBoxes(6).Valore                   'phi_6
        _sectionData(19) = _areaBoxes(7).Area                     '          As7
        _sectionData(20) = _valueBoxes(7).Valore                   'phi_7
        _sectionData(21) = _areaBoxes(8).Area                     '          As8
        _sectionData(22) = _valueBoxes(8).Valore                   'phi_8
        ' Sums only the odd area slots. For example, four areas of 2.0 and four of 0 give 8.0.
        totalSteelArea = _sectionData(7) + _sectionData(9) + _sectionData(11) + _sectionData(13) _
           + _sectionData(15) + _sectionData(17) + _sectionData(19) + _sectionData(21)
        ' Inizializza colonne vincolate a ZERO
        Select Case _sectionTypeCode
            ' For any code other than these four, slots 1 to 6 keep their previous values, and
            ' concreteArea and minDimension stay 0.
            Case "MN"                                     'MN
                _sectionData(1) = GetValueBox2().Valore      'b
                _sectionData(2) = GetValueBox2().Valore      'bw
                _sectionData(3) = GetValueBox2().Valore      'b1
                _sectionData(4) = GetValueBox4().Valore      'h
                _sectionData(5) = 0                           'd1
                _sectionData(6) = 0                           'd2
                concreteArea = _sectionData(1) * _sectionData(4)          'Ac
                ' Takes the geometry slots 1 to 6 as its range. The thickness slots that a case
                ' sets to 0 are among them.
                minDimension = Formatting.NumberFormatter.MinNonZero(_sectionData, 1, 6)
            Case "MI sx"                                  ' MI
                _sectionData(1) = GetValueBox1().Valore   'b
                _sectionData(2) = GetValueBox2().Valore      'bw
                _sectionData(3) = GetValueBox3().Valore      'b1
                _sectionData(4) = GetValueBox4().Valore      'h
                _sectionData(5) = FirstNumericBox.Valore      'd1
                _sectionData(6) = 0                           'd2
                concreteArea = _sectionData(2) * _sectionData(4) + (_sectionData(1) - _sectionData(2)) * _sectionData(5)      'Ac
                minDimension = Formatting.NumberFormatter.MinNonZero(_sectionData, 1, 6)
            Case "MJ sx"                                  'MJ
                _sectionData(1) = GetValueBox2().Valore      'b
                _sectionData(2) = GetValueBox2().Valore      'bw
                _sectionData(3) = GetValueBox3().Valore      'b1
                _sectionData(4) = GetValueBox4().Valore      'h
                _sectionData(5) = 0                           'd1
                _sectionData(6) = SecondNumericBox.Valore      'd2
                concreteArea = _sectionData(2) * _sectionData(4) + (_sectionData(3) - _sectionData(2)) * _sectionData(6) 'Ac
                minDimension = Formatting.NumberFormatter.MinNonZero(_sectionData, 1, 6)
            Case "MIJ sx"                                 'MIJ
                _sectionData(1) = GetValueBox1().Valore   'b
                _sectionData(2) = GetValueBox2().Valore      'bw
                _sectionData(3) = GetValueBox3().Valore      'b1
                _sectionData(4) = GetValueBox4().Valore      'h
                _sectionData(5) = FirstNumericBox.Valore      'd1
                _sectionData(6) = SecondNumericBox.Valore      'd2
                ' Adds the web and both flange overhangs. With bw = 20, h = 80, b = 40, d1 = 10,
                ' b1 = 60 and d2 = 15, that gives 1600 + 200 + 600 = 2400.
                concreteArea = _sectionData(2) * _sectionData(4) + (_sectionData(1) - _sectionData(2)) * _sectionData(5) _
                  + (_sectionData(3) - _sectionData(2)) * _sectionData(6)       'Ac
                minDimension = Formatting.NumberFormatter.MinNonZero(_sectionData, 1, 6)
        End Select
        ' Verifica Armatura Diffusa Ast = Zero   controllo solo per SISMICO
        If _sectionData(23) = 0 AndAlso _sectionData(24) = 0 Then
            ' Slot 23 is the first input times 100, so this branch is taken only when that input
            ' and slot 24 are both exactly 0.
            Call Dialogs.MessageDialogs.ShowErrorDetail(5, 1)
            Exit Sub
        End If
        ' Limite sviluppo armatura Longitudinale (Diam. Barra pari a dieci (10) grado di aderenza buono)
        If _sectionData(24) = 1 Then
            ' This margin is measured against each end of the height h. For example, with h = 30
            ' and a margin of 3.2, any bar value above 26.8 triggers the question.
            coverLimit = 2.25
        Else
            coverLimit = 3.2
        End If
        ' Tondini Traversali, ogni bigatto deve avere almeno 1 tondino
        For i = 1 To 8
            ' i = 1..8 maps to slots 8, 10 … 22. Index 0 of barDepths stays 0.
            barDepths(i) = _sectionData(6 + 2 * i)
        Next
        ' Compares the even-slot values gathered above with the margin at both ends of slot 4.
        ' Answering No abandons the check.
        If Formatting.NumberFormatter.MinNonZero(barDepths, 0, 0) < coverLimit OrElse Formatting.NumberFormatter.MaxValue(barDepths) > (_sectionData(4) - coverLimit) Then
            If Dialogs.MessageDialogs.AskYesNo(11) = DialogResult.No Then Exit Sub
        End If
        ' riassegna resistenze materiali
        _steelStressLimit = Formatting.NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).DesignYield          'fyd
        ' Val parses the leading number of the combo text, which is passed along with the full
        ' text.
        _classStressLimit = Formatting.NumberFormatter.GetClassProperties(cboTipoDiCls.Text, Val(cboTipoDiCls.Text)).DesignStrength 'fcd
        reducedStrength = Formatting.NumberFormatter.GetClassProperties(cboTipoDiCls.Text, Val(cboTipoDiCls.Text)).ReducedStrength 'fcd500
        ' Resistenze Limite
        ' Resistenza limite As di diffusa
        If _sectionData(24) <> 1 AndAlso _sectionData(24) < 0 Then
            ' This branch runs only when slot 24 is negative. For example, with slot 24 = -1000
            ' and a CharacteristicYield of 4500, the minimum area is 0.15 × 1000 × 1.15 / 4500,
            ' about 0.038.
            If totalSteelArea < (0.15 * Math.Abs(_sectionData(24)) * 1.15) / Formatting.NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).CharacteristicYield Then
                If Dialogs.MessageDialogs.AskYesNo(5) = DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If

        ' Resistenza limite As di spigolo 
        Dim isZonaNo As Boolean
        If _sectionData(24) <> 1 AndAlso _sectionData(24) < 0 Then
            ' The radio button chooses between two ratio bands for total steel over concrete area:
            ' 0.3% to 6% when checked, and 1% to 4% otherwise.
            isZonaNo = CType(GetZonaNo(), RadioButton).Checked
            If isZonaNo = True Then  'MN
                ' For example, with Ac = 1200 the checked band runs from 3.6 to 72. The other band
                ' runs from 12 to 48.
                If totalSteelArea < 0.003 * concreteArea Then If Dialogs.MessageDialogs.AskYesNo(6) = DialogResult.No Then Exit Sub
                If totalSteelArea > 0.06 * concreteArea Then If Dialogs.MessageDialogs.AskYesNo(7) = DialogResult.No Then Exit Sub
            Else 'MT
                If totalSteelArea < 0.01 * concreteArea Then If Dialogs.MessageDialogs.AskYesNo(8) = DialogResult.No Then Exit Sub
                If totalSteelArea > 0.04 * concreteArea Then If Dialogs.MessageDialogs.AskYesNo(9) = DialogResult.No Then Exit Sub
            End If
        End If
        ' resistenza di pilastro rivestito in 
        If _sectionData(24) <> 1 AndAlso _sectionData(23) < 0 Then
            ' Slot 23 already carries the factor of 100 applied on load. A larger concrete limit
            ' therefore lowers the required area.
            If totalSteelArea < (0.008 * Math.Abs(_sectionData(23))) / _classStressLimit Then
                If Dialogs.MessageDialogs.AskYesNo(10) = DialogResult.No Then Exit Sub
            End If
        End If
        ' riporta
        ResultBox.Valore = Formatting.NumberFormatter.RoundValue(_steelStressLimit, 0, "")
        ' When slot 24 is 1, only the concrete limit is reduced. Otherwise, only reducedStrength
        ' is replaced, and the value read from GetClassProperties is discarded.
        Select Case _sectionData(24)
            Case 1
                Select Case _sectionTypeCode
                    Case "MI sx"
                        ' The factor depends on the flange thickness for each type. A value under
                        ' 5 gives 0.7, and anything else gives 0.9. Under Case Else the limit
                        ' changes only when h is under 5.
                        If _sectionData(5) < 5 Then _classStressLimit = 0.7 * _classStressLimit Else _classStressLimit = 0.9 * _classStressLimit
                    Case "MJ sx"
                        If _sectionData(6) < 5 Then _classStressLimit = 0.7 * _classStressLimit Else _classStressLimit = 0.9 * _classStressLimit
                    Case "MIJ sx"
                        If _sectionData(5) < 5 OrElse _sectionData(6) < 5 Then _classStressLimit = 0.7 * _classStressLimit Else _classStressLimit = 0.9 * _classStressLimit
                    Case Else
                        If _sectionData(4) < 5 Then _classStressLimit = 0.7 * _classStressLimit
                End Select

            Case Else
                ' pilastri circolari
                If minDimension < 25 Then
                    ' Each unit of minDimension below 25 removes 3%. For example, with
                    ' minDimension = 20 and fcd = 14, this gives 0.7 × 14 × 0.85 = 8.33.
                    reducedStrength = 0.7 * _classStressLimit * (1 - 0.03 * (25 - minDimension))
                Else
                    reducedStrength = 0.7 * _classStressLimit
                End If
        End Select
        ValueBox.Valore = Formatting.NumberFormatter.RoundValue(_classStressLimit, 2, "")
        TotalBox.Valore = Formatting.NumberFormatter.RoundValue(reducedStrength, 2, "")
        ' CHIAMATA SUBROUTINE SOLUZIONE
        SectionAnalysis.BeamSectionSolver.SolveCompositeSection(_sectionData, _readings)
        ' Errori nella soluzione
        Select Case _readings(0)
            ' Solver codes 1 to 4 each map to detail 2 to 5 of error group 5. All of them leave
            ' success False.
            Case 1
                Call Dialogs.MessageDialogs.ShowErrorDetail(5, 2)
                Exit Sub
            Case 2
                Call Dialogs.MessageDialogs.ShowErrorDetail(5, 3)
                Exit Sub
            Case 3
                Call Dialogs.MessageDialogs.ShowErrorDetail(5, 4)
                Exit Sub
            Case 4
                Call Dialogs.MessageDialogs.ShowErrorDetail(5, 5)
                Exit Sub
            Case Else
        End Select
        ' y0 soluzione zona compressa (c=height- y0)
        success = True
        ' A negative first reading hides both its label and its box, instead of showing a value.
        If _readings(1) >= 0 Then
            ResultLabel.Visible = True
            _outputBoxes(1).Visible = True
            _outputBoxes(1).Valore = _readings(1)
        Else
            ResultLabel.Visible = False
            _outputBoxes(1).Visible = False
        End If
        _outputBoxes(2).Valore = _readings(2) 'SLE rara eccentrica  asse X verifica Compressione
        _outputBoxes(3).Valore = _readings(3) 'SLE rara eccentrica  asse Y verifica Compressione
        _outputBoxes(4).Valore = _readings(12) 'SLU verifica Sn soggezione eccentrica SIN  max(0,N4,N5,N7)<0,3fd*Ac
        _outputBoxes(5).Valore = _readings(13) 'SLU verifica Sn soggezione eccentrica DES  max(0,N8,N9,N11)<0,3fd*Ac
        _outputBoxes(6).Valore = _readings(14) 'SLU verifica Sn soggezione con trazione di pilastro inflesso  min(0,N12,N13,N15)>-0,3f.Ats
        _outputBoxes(7).Valore = _readings(15) 'SLE verifica Sn soggezione Trazione f.Ats  min(0,N14,N16,N17)>-1,2f.Ats
        ' rigo VERIFICA per riportare nomi
        If _readings(12) >= _readings(13) Then
            _maxBarStress = _readings(12) 'Max N4,N5,N7
        Else
            _maxBarStress = _readings(13) 'Max N8,N9,N11
        End If
        ' The larger of the two readings is kept. A negative result is raised to 0, so it can
        ' never exceed the steel limit.
        If _maxBarStress < 0 Then _maxBarStress = 0
        ' The checks run in order, and each one overwrites the previous result. So 3 outranks 2,
        ' which outranks 1, which outranks 4. For example, a compression overrun together with a
        ' steel overrun ends as 3.
        failureCode = 0
        If _sectionData(24) <> 1 AndAlso Math.Abs(_readings(15)) > reducedStrength Then failureCode = 4
        If Math.Abs(_readings(2)) > _classStressLimit Then failureCode = 1  'compressione semplice
        If Math.Abs(_readings(3)) > _classStressLimit Then failureCode = 2  'compressione semplice
        If Math.Abs(_maxBarStress) > _steelStressLimit Then failureCode = 3     'sn con normale
        If failureCode = 4 Then
            TotalBox.Valore = Formatting.NumberFormatter.RoundValue(reducedStrength, 2, "")
        End If
        ' Verifica Trazione calcestruzzo
        If _sectionData(24) = 1 Then
            tensionSteel = 0
            If _sectionData(23) >= 0 Then
                ' Each even slot is compared with the first reading, and the area in the odd slot
                ' before it is summed. The sign of _sectionData(23) decides which side of that value
                ' counts.
                For i = 8 To 22 Step 2     'Nt SLE
                    If _sectionData(i) >= _readings(1) Then tensionSteel = tensionSteel + _sectionData(i - 1)
                Next
            Else
                For i = 8 To 22 Step 2     'Nt SLE
                    If _sectionData(i) < _readings(1) Then tensionSteel = tensionSteel + _sectionData(i - 1)
                Next
            End If
            ' CShort(True) is -1 and CShort(False) is 0, so the threshold is 0.0025*Ac when
            ' _steelStressLimit is below 1900 and 0.0015*Ac otherwise. With Ac = 1200 that gives 3.0
            ' or 1.8. Code 16 overrides every earlier code, and the Select below then gives it the
            ' title of code 3.
            If tensionSteel < -0.0025 * concreteArea * CShort(_steelStressLimit < 1900) - 0.0015 * concreteArea * CShort(_steelStressLimit >= 1900) Then failureCode = 16
        End If
        ' Codes 3 and 16 share one message. Code 0, or any other value, clears the title.
        Select Case failureCode
            Case 1, 2
                TitleLabel.Text = " DA INCREMENTARE LE BARRE LONGITUDINALI IN MASSA O DIFFUSE"
            Case 3, 16
                TitleLabel.Text = "%%c TROPPA POCA LA RESISTENZA DEL FERRO O TROPPO POCHE LE BARRE LONGITUDINALI"
            Case 4
                TitleLabel.Text = "%%c RIDONDANTE LA VERIFICA: PILASTRO A COMPRESSIONE SEMPLICE"
            Case Else
                TitleLabel.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Returns the smaller of two pixel-per-unit factors. One fits height h into 200, and the other
    ''' fits the widest of b, bw and b1 into 300. CInt then rounds the result to an integer.
    ''' </summary>
    Private Function ComputeScale() As Integer
        Dim verticalScale As Double
        Dim maxWidth As Double
        Dim horizontalScale As Double
        ' *****************************************************************************
        ' *  Calcola il Valore di ottimizzazione della scala delle aree ferri          *
        ' *****************************************************************************
        verticalScale = 200 / _sectionData(4)
        ' A zero height gives an infinite vertical factor, so the horizontal factor then decides
        ' the result.
        If _sectionData(1) >= _sectionData(2) Then
            maxWidth = _sectionData(1)
        Else
            maxWidth = _sectionData(2)
        End If
        If _sectionData(3) > maxWidth Then maxWidth = _sectionData(3)
        horizontalScale = 300 / maxWidth
        ' For example, with h = 50 and widths 30, 20 and 40, the factors are 4 and 7.5, so the
        ' result is 4.
        Return CInt(Math.Min(horizontalScale, verticalScale))
    End Function

    ''' <summary>
    ''' Rebuilds _curvePoints as a closed outline of the section, with y growing from 0 at one face
    ''' to h at the other. The last point always repeats the first.
    ''' </summary>
    Private Sub BuildOutline()
        Dim maxWidth As Double
        '****************************************************************************
        '*  Schematizzazione Schema della sezione in cm                            *
        '****************************************************************************
        Select Case _sectionTypeCode
            ' ReDim without Preserve drops any earlier points. The sizes give 5, 9 or 13 points.
            ' Any code other than MN, M4 and M5 falls to the 13-point shape, including the other
            ' codes handled in RunSectionCheck.
            Case "MN"
                ReDim _curvePoints(4)
            Case "M4"
                ReDim _curvePoints(8)
            Case "M5"
                ReDim _curvePoints(8)
            Case Else
                ReDim _curvePoints(12)
        End Select
        Select Case _sectionTypeCode
            Case "MN"
                ' A plain rectangle of width b and height h.
                _curvePoints(0).X = 0
                _curvePoints(0).Y = 0
                _curvePoints(1).X = _sectionData(1)
                _curvePoints(1).Y = 0
                _curvePoints(2).X = _curvePoints(1).X
                _curvePoints(2).Y = _sectionData(4)
                _curvePoints(3).X = 0
                _curvePoints(3).Y = _curvePoints(2).Y
                _curvePoints(4).X = 0
                _curvePoints(4).Y = 0
            Case "M4"
                ' A flange of width b and depth d1 at y = 0, with a web of width bw centred under
                ' it down to h.
                _curvePoints(0).X = 0
                _curvePoints(0).Y = 0
                _curvePoints(1).X = _sectionData(1)
                _curvePoints(1).Y = 0
                _curvePoints(2).X = _curvePoints(1).X
                _curvePoints(2).Y = _sectionData(5)
                _curvePoints(3).X = _sectionData(1) / 2 + _sectionData(2) / 2
                _curvePoints(3).Y = _curvePoints(2).Y
                _curvePoints(4).X = _curvePoints(3).X
                _curvePoints(4).Y = _sectionData(4)
                _curvePoints(5).X = _sectionData(1) / 2 - _sectionData(2) / 2
                _curvePoints(5).Y = _curvePoints(4).Y
                _curvePoints(6).X = _curvePoints(5).X
                _curvePoints(6).Y = _curvePoints(2).Y
                _curvePoints(7).X = 0
                _curvePoints(7).Y = _curvePoints(2).Y
                _curvePoints(8).X = 0
                _curvePoints(8).Y = 0
            Case "M5"
                ' A web of width bw centred on b1 runs down to h - d2. Below it, a flange of full
                ' width b1 reaches h.
                _curvePoints(0).X = _sectionData(3) / 2 - _sectionData(2) / 2
                _curvePoints(0).Y = 0
                ' Only the web width is rounded here by CInt. For example, with bw = 20.4, point 1
                ' lands 20 units from point 0.
                _curvePoints(1).X = _curvePoints(0).X + CInt(_sectionData(2))
                _curvePoints(1).Y = 0
                _curvePoints(2).X = _curvePoints(1).X
                _curvePoints(2).Y = _sectionData(4) - _sectionData(6)
                _curvePoints(3).X = _sectionData(3)
                _curvePoints(3).Y = _curvePoints(2).Y
                _curvePoints(4).X = _curvePoints(3).X
                _curvePoints(4).Y = _sectionData(4)
                _curvePoints(5).X = 0
                _curvePoints(5).Y = _curvePoints(4).Y
                _curvePoints(6).X = 0
                _curvePoints(6).Y = _curvePoints(2).Y
                _curvePoints(7).X = _curvePoints(0).X
                _curvePoints(7).Y = _curvePoints(2).Y
                _curvePoints(8).X = _curvePoints(0).X
                _curvePoints(8).Y = _curvePoints(0).Y
            Case Else ' MIJ
                ' Both flanges are centred on the wider of b and b1. For example, with b = 40, bw
                ' = 20, b1 = 60, h = 80, d1 = 10 and d2 = 15, the top flange spans x = 10 to 50,
                ' the web spans 20 to 40, and the bottom flange spans 0 to 60 from y = 65 to 80.
                maxWidth = Math.Max(_sectionData(1), _sectionData(3))
                _curvePoints(0).X = (maxWidth - _sectionData(1)) / 2
                _curvePoints(0).Y = 0
                _curvePoints(1).X = _curvePoints(0).X + CInt(_sectionData(1))
                _curvePoints(1).Y = 0
                _curvePoints(2).X = _curvePoints(1).X
                _curvePoints(2).Y = _sectionData(5)
                _curvePoints(3).X = maxWidth / 2 + _sectionData(2) / 2
                _curvePoints(3).Y = _curvePoints(2).Y
                _curvePoints(4).X = _curvePoints(3).X
                _curvePoints(4).Y = _sectionData(4) - _sectionData(6)
                _curvePoints(5).X = maxWidth / 2 + _sectionData(3) / 2
                _curvePoints(5).Y = _curvePoints(4).Y
                _curvePoints(6).X = _curvePoints(5).X
                _curvePoints(6).Y = _sectionData(4)
                _curvePoints(7).X = maxWidth / 2 - _sectionData(3) / 2
                _curvePoints(7).Y = _curvePoints(6).Y
                _curvePoints(8).X = _curvePoints(7).X
                _curvePoints(8).Y = _curvePoints(4).Y
                _curvePoints(9).X = maxWidth / 2 - _sectionData(2) / 2
                _curvePoints(9).Y = _curvePoints(4).Y
                _curvePoints(10).X = _curvePoints(9).X
                _curvePoints(10).Y = _curvePoints(2).Y
                _curvePoints(11).X = _curvePoints(0).X
                _curvePoints(11).Y = _curvePoints(2).Y
                _curvePoints(12).X = _curvePoints(0).X
                _curvePoints(12).Y = 0
        End Select
    End Sub

End Class
