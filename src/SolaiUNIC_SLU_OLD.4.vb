' Reads the floor-slab inputs from the form, checks them, fills the shared span, joint and
' coefficient fields, and then runs the report steps in a fixed order. Spline states and slopes
' are built first, then two-node matrices, then load matrices, then the two stiffness
' accumulations, each followed by its print step. End forces are computed last, for index 1 and
' then index 2. The report file number is then closed, and a shell command that includes
' Soletta.txt is launched.
Partial Public NotInheritable Class SolaiUNIC_SLU_OLD
    Inherits Form

    Private Sub PrintBeamDesignReport()
        Dim i As Integer
        Dim stateCount As Integer
        Dim states(,) As Double
        Dim stateSlopes(,,) As Double
        Dim matrixA(,) As Double
        Dim matrixB(,) As Double
        Dim cantileverMoments(2) As Double
        Dim cantileverShears(2) As Double

        _cellWidth = 8
        _cellGap = 8
        _leftMargin = 40
        _headerOffset = 26
        _firstSpacing = 6
        _classIndex = 4
        _fourthSpacing = 6
        _rowHeight = 8
        ' Row height plus the three spacing values gives the column step: 8 + 6 + 4 + 6 = 24.
        _columnStep = _rowHeight + _firstSpacing + _classIndex + _fourthSpacing
        _jointLoad = 0.4
        _effectiveDepth = 8

        _matrixSize = GetNumericBox9().ValoreIntero
        _columnCount = _matrixSize + 1

        ' A count of zero stops here, before any array is sized or any report step is called.
        If _matrixSize = 0 Then
            MsgBox("Solai insufficienti per il modello prescelto.", MsgBoxStyle.Exclamation, "Attenzione!")
            Exit Sub
        End If
        _isComputed = CType(GetRadioOption(), RadioButton).Checked

        ReDim _spanLengths(_matrixSize - 1)
        ReDim _jointPositions(_matrixSize)
        ReDim _momentValues2(_matrixSize - 1)
        ReDim _deflections(_matrixSize - 1)
        ReDim _momentValues(_matrixSize - 1)
        ReDim _auxiliaryValues(_matrixSize - 1)
        ReDim _widths(_matrixSize - 1)
        ReDim _loadMatrixA(2 + _matrixSize - 1 - 1, _matrixSize - 1)
        ReDim _loadMatrixC(2 + _matrixSize - 1 - 1, _matrixSize - 1)
        ReDim _loadMatrixB(2 + _matrixSize - 1 - 1, _matrixSize - 1)
        ReDim _deflectionTable(2 + _matrixSize - 1 - 1, _matrixSize - 1)
        ReDim _accumulatedStiffnessA(_columnCount - 1, 2 + _matrixSize - 1 - 1)
        ReDim _accumulatedStiffnessB(_columnCount - 1, 2 + _matrixSize - 1 - 1)

        For i = 0 To _matrixSize - 1
            _spanLengths(i) = _firstInputBoxes(i).Valore
            ' A zero span leaves the routine before any report step runs. Spans read before it
            ' stay stored in the fields.
            If _spanLengths(i) = 0 Then
                MsgBox("Inserire dato L1.", MsgBoxStyle.Exclamation, "Attenzione!")
                Exit Sub
            End If
            _jointPositions(i) = _secondInputBoxes(i).Valore
            ' Half of this support's box value is divided by 100. For example, 30 gives 0.15.
            _momentValues2(i) = _secondInputBoxes(i).Valore / 2 / 100
            ' The span minus half of the next support's box value over 100. This reads box i + 1,
            ' so the loop needs _matrixSize + 1 boxes. For example, span 5 with a next value of 40
            ' gives 4.8.
            _deflections(i) = _spanLengths(i) - _secondInputBoxes(i + 1).Valore / 2 / 100
        Next
        _jointPositions(_matrixSize) = _secondInputBoxes(_matrixSize).Valore

        _bendingMoment = CDbl(cboSolettina.Text)
        ' Only the last two characters of the combo text are parsed. CDbl throws on non-numeric
        ' text, and Substring throws on text shorter than two characters. For example, text ending
        ' in "12" with a value of 4 gives 16.
        _shearForce = CDbl(cboTavellone.Text.Substring(cboTavellone.Text.Length - 2, 2)) + _bendingMoment

        ' Index 1 of each coefficient array pairs with the _S combos and box 1. Index 2 pairs with
        ' the _D combos and box 2.
        _coefficientsA(1) = _reactionBoxes(1).Valore
        _coefficientsA(2) = _momentBoxes(1).Valore
        _coefficientsB(1) = CDbl(cboTavellone_Sbalzo_S.Text.Substring(cboTavellone_Sbalzo_S.Text.Length - 2, 2))
        _coefficientsB(2) = CDbl(cboTavellone_Sbalzo_D.Text.Substring(cboTavellone_Sbalzo_D.Text.Length - 2, 2))
        _coefficientsC(1) = CDbl(cboSolettina_Sbalzo_S.Text)
        _coefficientsC(2) = CDbl(cboSolettina_Sbalzo_D.Text)

        _crackValues(1) = _reactionBoxes(2).Valore
        _crackValues(2) = _momentBoxes(2).Valore
        _loadValues(1) = _reactionBoxes(3).Valore
        _loadValues(2) = _momentBoxes(3).Valore
        _capacityValues(1) = _reactionBoxes(4).Valore
        _capacityValues(2) = _momentBoxes(4).Valore

        For i = 0 To _matrixSize - 1
            ' Continuing the examples above, 4.8 - 0.15 = 4.65.
            _momentValues(i) = _deflections(i) - _momentValues2(i)
        Next
        _deflectionValues(1) = Formatting.NumberFormatter.RoundUp(ComputeReinforcementRatio(cboTavellone_Sbalzo_S.Text, cboSolettina_Sbalzo_S.Text), 5, 2, 1)
        _deflectionValues(2) = Formatting.NumberFormatter.RoundUp(ComputeReinforcementRatio(cboTavellone_Sbalzo_D.Text, cboSolettina_Sbalzo_D.Text), 5, 2, 1)

        ' A True comparison converts to -1 in Visual Basic, so this yields bit flags: 1 if the
        ' index 1 value is nonzero, 2 if the index 2 value is nonzero, and 3 if both are.
        _displayMode = -1 * (_coefficientsA(1) <> 0) - 2 * (_coefficientsA(2) <> 0)

        ' Two states per span plus two more. For example, three spans give 8 states.
        stateCount = _matrixSize + _matrixSize + 2
        ReDim states(_columnCount, stateCount - 1)
        ReDim stateSlopes(_matrixSize - 1, stateCount - 1, 1)
        WriteReportFile()
        WriteReportHeader()
        WriteReportValues()
        ComputeSplineBasis(_matrixSize, states, stateSlopes)
        ReDim matrixA(1, 1)
        ReDim matrixB(1, 1)
        BuildTwoNodeMatrices(_coefficientsA, matrixA, matrixB)
        PrintStagedSolution(states, stateSlopes, matrixA, matrixB)
        FillLoadMatrices()
        AccumulateStiffnessA(states)
        PrintFirstMatrixPasses()
        AccumulateStiffnessB(states)
        PrintSecondMatrixPasses()

        ComputeEndForces(_crackValues(1), _loadValues(1), _capacityValues(1), _coefficientsA(1), cantileverMoments(1), cantileverShears(1), _gammaFactor, _alphaFactor)
        ComputeEndForces(_crackValues(2), _loadValues(2), _capacityValues(2), _coefficientsA(2), cantileverMoments(2), cantileverShears(2), _betaFactor, _thicknessValue)

        ' FileClose runs only after every report step has finished.
        FileClose(_fileNumber)
        ' Shell is called with Wait set to False, so the routine returns without waiting for the
        ' launched program to exit.
        Shell(Formatting.NumberFormatter.CPYB3cGafjB + "  Soletta.txt" + Formatting.NumberFormatter.qXDB38f64gT + " ", AppWinStyle.NormalFocus, False, -1)
    End Sub

End Class
