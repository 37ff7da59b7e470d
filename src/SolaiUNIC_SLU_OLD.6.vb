' Runs a section solver and writes input data and results to a text report. ComputeSectionResponse
' packs its arguments into fixed slots of a coefficient array and passes it to
' SectionAnalysis.BeamSectionSolver.SolveCompositeSection. It then reads three outputs back from
' result slots. Area gives a bar area from its diameter. The three report writers share the
' channel held in _fileNumber; only WriteReportFile opens it, so it must run before
' WriteReportHeader and WriteReportValues, which just print to it.
Partial Public NotInheritable Class SolaiUNIC_SLU_OLD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts calls to WriteReportFile; the first call creates the report and later calls append to
    ''' it.
    ''' </summary>
    Private _reportPass As Byte

    Private Sub ComputeSectionResponse(ByVal Lung1 As Double, ByVal Lung2 As Double, ByVal Ed As Double, ByVal As1 As Double, ByVal Ei As Double, ByVal q As Double, ByVal Nei As Double, ByVal BarraInf As Double, ByVal Mst As Double, ByRef portata As Double, ByRef Vsolaio As Double, ByRef c_vu As Double)
        ' Only slots 1 to 25 of C are set and only slots 1, 2, 3 and 12 of RIS are read here;
        ' index 0 of each is left untouched by this method.
        Dim C(0 To 25) As Double
        Dim RIS(0 To 15) As Double
        ' Slot order follows the solver's input layout: C(1) takes Lung2 while C(2) and C(3) both
        ' take Lung1, and slots 6 and 9 to 20 are set to zero explicitly.
        C(1) = Lung2
        C(2) = Lung1
        C(3) = Lung1
        C(4) = Ed
        C(5) = Ei
        C(6) = 0
        C(7) = BarraInf
        C(8) = As1
        C(9) = 0
        C(10) = 0
        C(11) = 0
        C(12) = 0
        C(13) = 0
        C(14) = 0
        C(15) = 0
        C(16) = 0
        C(17) = 0
        C(18) = 0
        C(19) = 0
        C(20) = 0
        C(21) = Nei

        ' C(22) is the difference of two inputs, e.g. Ed = 20 and As1 = 3 give 17.
        C(22) = Ed - As1
        C(23) = Mst
        C(24) = 1
        C(25) = 0


        If Lung1 = Lung2 Then C(6) = 0

        ' The solver fills RIS from C, and the three ByRef outputs are read from RIS only after
        ' this call returns.
        SectionAnalysis.BeamSectionSolver.SolveCompositeSection(C, RIS)

        c_vu = RIS(1)
        ' The sign of Mst selects which shear slot is reported, and the value is negated. Mst = -5
        ' gives Vsolaio = -RIS(3), while Mst = 0 or any positive value gives -RIS(2).
        If Mst < 0 Then
            Vsolaio = -RIS(3)
        Else
            Vsolaio = -RIS(2)
        End If

        portata = RIS(12)

    End Sub
    Function Area(ByVal Diametro As Double) As Double
        ' Select Case on a Double matches only exact values, so 6 hits the table but 6.5 falls
        ' through to the formula.
        Select Case Diametro
            Case 6
                Area = 0.28
            Case 7
                Area = 0.38
            Case 8
                Area = 0.5
            Case 10
                Area = 0.79
            Case 12
                Area = 1.13
            Case 14
                Area = 1.54
            Case 16
                Area = 2.01
            Case 18
                Area = 2.54
            Case 20
                Area = 3.14
            Case 22
                Area = 3.8
            Case 24
                Area = 4.52
            Case 26
                Area = 5.31
            Case 28
                Area = 6.16
            Case 30
                Area = 7.07
            Case Else
                ' Diametro² · π / 400 equals π·d²/4 divided by 100, which agrees with the table.
                ' For example, 20 gives 400·π/400 ≈ 3.14, and an unlisted 9 gives about 0.64.
                Area = ((Diametro ^ 2) * Math.PI) / 400
        End Select
    End Function

    Private Sub WriteReportFile()
        Dim app(0 To 10) As Double, i As Integer
        ' The counter is incremented before the test, so the first call sees 1.
        _reportPass = _reportPass + 1
        ' The first pass opens in Output mode, which creates or truncates the file, and writes the
        ' title lines. Later passes open in Append mode, so earlier sections are kept.
        If _reportPass = 1 Then
            _fileNumber = FreeFile()
            FileOpen(_fileNumber, StringTable.StringTable.GetString(363664), OpenMode.Output)
            PrintLine(_fileNumber, "VERIFICHE SLU")
            PrintLine(_fileNumber, "")
        Else
            _fileNumber = FreeFile()
            FileOpen(_fileNumber, StringTable.StringTable.GetString(363842), OpenMode.Append)
        End If
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, TAB(10), "TENSIONI :")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, StringTable.StringTable.GetString(363944))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(364008))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(364072))
        Print(_fileNumber, StringTable.StringTable.GetString(364096))
        ' Each number is right-aligned. TAB moves to column _leftMargin + 6 minus the text length,
        ' so the last character lands at column _leftMargin + 5. With _leftMargin = 30 and "12.5",
        ' printing starts at column 32.
        Print(_fileNumber, TAB(_leftMargin + 6 - (_shearForce - _bendingMoment).ToString.Length), (_shearForce - _bendingMoment).ToString)
        PrintLine(_fileNumber, "")
        Print(_fileNumber, StringTable.StringTable.GetString(364176))
        Print(_fileNumber, TAB(_leftMargin + 6 - _bendingMoment.ToString.Length), _bendingMoment.ToString)
        PrintLine(_fileNumber, "")
        Print(_fileNumber, StringTable.StringTable.GetString(364256))
        ' _jointLoad is printed multiplied by 100, both here and in the optional block below.
        Print(_fileNumber, TAB(_leftMargin + 6 - (_jointLoad * 100).ToString.Length), (_jointLoad * 100).ToString)
        PrintLine(_fileNumber, "")
        Print(_fileNumber, StringTable.StringTable.GetString(364336))
        Print(_fileNumber, TAB(_leftMargin + 6 - _effectiveDepth.ToString.Length), _effectiveDepth.ToString)
        PrintLine(_fileNumber, "")
        ' In the optional block, Omogeneizza is called before the coefficient rows are printed, so
        ' those rows are written after its work.
        If _displayMode <> 0 Then
            Print(_fileNumber, StringTable.StringTable.GetString(364416), TAB(40), "")
            Omogeneizza()
            Print(_fileNumber, StringTable.StringTable.GetString(364484))
            PrintHeaderRow(_coefficientsB, 0)
            Print(_fileNumber, StringTable.StringTable.GetString(364564))
            PrintHeaderRow(_coefficientsC, 0)
            Print(_fileNumber, StringTable.StringTable.GetString(364644))
            ' Only indices 1 and 2 of app get the value; index 0 and indices 3 to 10 stay zero
            ' when the row is printed.
            For i = 1 To 2
                app(i) = _jointLoad * 100
            Next
            PrintHeaderRow(app, 0)
            Print(_fileNumber, StringTable.StringTable.GetString(364724))
            For i = 1 To 2
                app(i) = _effectiveDepth
            Next
            PrintHeaderRow(app, 0)
        End If
        PrintLine(_fileNumber, "")
    End Sub

    Private Sub WriteReportHeader()
        ' This method prints to _fileNumber without opening it, so WriteReportFile must have
        ' opened that channel first.
        PrintLine(_fileNumber, StringTable.StringTable.GetString(364804))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(364868))
        Print(_fileNumber, StringTable.StringTable.GetString(364932), TAB(40), "")
        PrintRowHeaders(False)
        Print(_fileNumber, StringTable.StringTable.GetString(364956))
        PrintValueColumn(_jointPositions, 0)
        Print(_fileNumber, StringTable.StringTable.GetString(365036), TAB(40), "")
        PrintColumnHeaders(False)
        Print(_fileNumber, StringTable.StringTable.GetString(365060))
        PrintVector(_spanLengths, -2, False)
        Print(_fileNumber, StringTable.StringTable.GetString(365140))
        PrintVector(_momentValues, -2, False)
        If _displayMode <> 0 Then
            Print(_fileNumber, StringTable.StringTable.GetString(365220), TAB(40), "")
            Omogeneizza()
            Print(_fileNumber, StringTable.StringTable.GetString(365288))
            PrintHeaderRow(_coefficientsA, -2)
        End If
        PrintLine(_fileNumber, "")
    End Sub

    Private Sub WriteReportValues()
        Dim app(0 To 10) As Double, i As Integer
        PrintLine(_fileNumber, StringTable.StringTable.GetString(365368))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(365444))
        Print(_fileNumber, StringTable.StringTable.GetString(365520), TAB(40), "")
        PrintColumnHeaders(False)
        PrintLine(_fileNumber, StringTable.StringTable.GetString(365544))
        Print(_fileNumber, StringTable.StringTable.GetString(365584))
        ' app has 11 slots, so these loops need _matrixSize to be at most 11. Entries past
        ' _matrixSize - 1 stay zero for every group because each loop covers the same range.
        For i = 0 To _matrixSize - 1
            ' The getter takes no index, so each slot gets the value returned by that call. The
            ' arrays used in later loops supply one box per column instead.
            app(i) = GetSeventhNumericBox().Valore
        Next
        PrintVector(app, -2, False)
        Print(_fileNumber, StringTable.StringTable.GetString(365664))
        For i = 0 To _matrixSize - 1
            app(i) = GetSixthNumericBox().Valore
        Next
        PrintVector(app, -2, False)
        Print(_fileNumber, StringTable.StringTable.GetString(365744))
        For i = 0 To _matrixSize - 1
            app(i) = _loadBoxes(i).Valore
        Next
        PrintVector(app, -2, False)
        Print(_fileNumber, StringTable.StringTable.GetString(365824))
        For i = 0 To _matrixSize - 1
            app(i) = _bottomBarInputs(i).Valore
        Next
        PrintVector(app, -2, False)
        PrintLine(_fileNumber, StringTable.StringTable.GetString(365904))
        Print(_fileNumber, StringTable.StringTable.GetString(365952))
        For i = 0 To _matrixSize - 1
            app(i) = GetEighthNumericBox().Valore
        Next
        PrintVector(app, -2, False)
        Print(_fileNumber, StringTable.StringTable.GetString(366032))
        For i = 0 To _matrixSize - 1
            app(i) = GetNinthNumericBox().Valore
        Next
        PrintVector(app, -2, False)
        Print(_fileNumber, StringTable.StringTable.GetString(366112))
        For i = 0 To _matrixSize - 1
            app(i) = _fifthInputBoxes(i).Valore
        Next
        PrintVector(app, -2, False)
        Print(_fileNumber, StringTable.StringTable.GetString(366192))
        For i = 0 To _matrixSize - 1
            app(i) = _heightBoxes(i).Valore
        Next
        PrintVector(app, -2, False)
        ' This follows the same Omogeneizza-then-print pattern as the other writers, with four
        ' result arrays printed in two labelled groups.
        If _displayMode <> 0 Then
            Print(_fileNumber, StringTable.StringTable.GetString(366272), TAB(40), "")
            Omogeneizza()
            PrintLine(_fileNumber, StringTable.StringTable.GetString(366340))
            Print(_fileNumber, StringTable.StringTable.GetString(366380))
            PrintHeaderRow(_deflectionValues, -2)
            Print(_fileNumber, StringTable.StringTable.GetString(366460))
            PrintHeaderRow(_crackValues, -2)
            PrintLine(_fileNumber, StringTable.StringTable.GetString(366540))
            Print(_fileNumber, StringTable.StringTable.GetString(366588))
            PrintHeaderRow(_loadValues, -2)
            Print(_fileNumber, StringTable.StringTable.GetString(366668))
            PrintHeaderRow(_capacityValues, -2)
        End If
        PrintLine(_fileNumber, "")
    End Sub

End Class
