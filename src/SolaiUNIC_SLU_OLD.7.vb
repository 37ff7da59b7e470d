' Writes report tables to the file open under _fileNumber using the Visual Basic Print and
' PrintLine calls, placing each value with TAB column positions. PrintStagedSolution,
' PrintFirstMatrixPasses and PrintSecondMatrixPasses each print a titled section. In each table, a
' "Coordinata X:" header line is followed by label rows, and every row's values come from one of
' the module's arrays. The column headers and the value rows get their positions from the same
' layout fields, _leftMargin, _cellWidth and _cellGap, so the numbers line up under their headers.
' A file must already be open at _fileNumber before any of these methods runs.
Imports Formatting

Partial Public NotInheritable Class SolaiUNIC_SLU_OLD
    Inherits Form

    Private Sub PrintStagedSolution(ByVal MXc(,) As Double, ByVal cs(,,) As Double, ByVal maxBQ(,) As Double, ByVal maxMQ(,) As Double)

        ' Scratch buffers indexed 0 to 10 are refilled from index 0 before each row is printed, so
        ' the loops below expect _columnCount and _matrixSize to be no larger than 11.
        Dim ArrayNumero(10), ArraySuffix(10) As Double, i, j, k As Integer

        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "        ARMATURE")
        ' After the label, TAB(40) with an empty string moves the print position to where the
        ' header numbers start, and the header helper then ends the line.
        Print(_fileNumber, "Coordinata X:", TAB(40), "")
        PrintRowHeaders(False)
        ' MXc's second index holds 2*_matrixSize+2 entries in a fixed order: Campata rows, then
        ' Sbalzo rows, then two Appoggio rows. With _matrixSize 3 these are Campata 0–2, Sbalzo
        ' 3–5, and Appoggio 6 and 7.
        For j = 0 To _matrixSize - 1
            Print(_fileNumber, "Campata n." + (j + 1).ToString + " ---> ")
            For i = 0 To _columnCount - 1
                ArrayNumero(i) = MXc(i, j)
            Next i
            PrintValueColumn(ArrayNumero, -3)
        Next j
        For j = _matrixSize To 2 * _matrixSize - 1
            ' Subtracting _matrixSize restarts the numbering at 1, so j = _matrixSize prints
            ' "Sbalzo n.1".
            Print(_fileNumber, "Sbalzo n." + (j - _matrixSize + 1).ToString + " --> ")
            For i = 0 To _columnCount - 1
                ArrayNumero(i) = MXc(i, j)
            Next i
            PrintValueColumn(ArrayNumero, -3)
        Next j
        ' The two Appoggio entries are always the two slots right after all the Campata and Sbalzo
        ' entries.
        Print(_fileNumber, "Appoggio n° 1 ---> ")
        For i = 0 To _columnCount - 1
            ArrayNumero(i) = MXc(i, 2 * _matrixSize)
        Next i
        PrintValueColumn(ArrayNumero, -3)
        Print(_fileNumber, "Appoggio n° 2 ---> ")
        For i = 0 To _columnCount - 1
            ArrayNumero(i) = MXc(i, 2 * _matrixSize + 1)
        Next i
        PrintValueColumn(ArrayNumero, -3)

        Print(_fileNumber, "Coordinata X:", TAB(40), "")
        PrintColumnHeaders(False)
        ' The cs table uses the same row order but spans _matrixSize columns. Third index 0 gives
        ' the value and third index 1 gives its paired suffix, and PrintValueRows receives both
        ' together.
        For j = 0 To _matrixSize - 1

            Print(_fileNumber, "Campata n." + (j + 1).ToString + " ---> ")
            For k = 0 To _matrixSize - 1
                ArrayNumero(k) = cs(k, j, 0)
                ArraySuffix(k) = cs(k, j, 1)
            Next k
            PrintValueRows(ArrayNumero, ArraySuffix, -3, False)
        Next j
        For j = _matrixSize To 2 * _matrixSize - 1
            Print(_fileNumber, "Sbalzo n." + (j - _matrixSize + 1).ToString + " ---> ")
            For k = 0 To _matrixSize - 1
                ArrayNumero(k) = cs(k, j, 0)
                ArraySuffix(k) = cs(k, j, 1)
            Next k
            PrintValueRows(ArrayNumero, ArraySuffix, -3, False)
        Next j
        Print(_fileNumber, "Appoggio n° 1 ---> ")
        For k = 0 To _matrixSize - 1
            ArrayNumero(k) = cs(k, 2 * _matrixSize, 0)
            ArraySuffix(k) = cs(k, 2 * _matrixSize, 1)
        Next k
        PrintValueRows(ArrayNumero, ArraySuffix, -3, False)

        Print(_fileNumber, "Appoggio n° 2 ---> ")
        For k = 0 To _matrixSize - 1
            ArrayNumero(k) = cs(k, 2 * _matrixSize + 1, 0)
            ArraySuffix(k) = cs(k, 2 * _matrixSize + 1, 1)
        Next k
        PrintValueRows(ArrayNumero, ArraySuffix, -3, False)

        ' The maxBQ and maxMQ blocks print only when _displayMode is nonzero. Each line takes the
        ' first two entries of a single column: second index 0 for the SLU line and 1 for the
        ' SLE-RA line.
        If _displayMode <> 0 Then
            Print(_fileNumber, "Coordinata X:", TAB(40), "")
            PrintSupportHeaders()
            Print(_fileNumber, "Appoggio elastico n° 1 (SLU)")
            ArrayNumero(0) = maxBQ(0, 0)
            ArrayNumero(1) = maxBQ(1, 0)
            PrintHeaderRow(ArrayNumero, -3)

            Print(_fileNumber, "Appoggio elastico n° 1 (SLE-RA)")
            ArrayNumero(0) = maxBQ(0, 1)
            ArrayNumero(1) = maxBQ(1, 1)
            PrintHeaderRow(ArrayNumero, -3)

            Print(_fileNumber, "Coordinata X:", TAB(40), "")
            PrintSupportHeaders()
            Print(_fileNumber, "Appoggio elastico n° 2 (SLU)")
            ArrayNumero(0) = maxMQ(0, 0)
            ArrayNumero(1) = maxMQ(1, 0)
            PrintHeaderRow(ArrayNumero, -3)

            Print(_fileNumber, "Appoggio elastico n° 2 (SLE-RA)")
            ArrayNumero(0) = maxMQ(0, 1)
            ArrayNumero(1) = maxMQ(1, 1)
            PrintHeaderRow(ArrayNumero, -3)
        End If
    End Sub

    Private Sub PrintFirstMatrixPasses()
        ' The buffer here is sized at call time to _matrixSize + 1 slots, not fixed at 11.
        Dim ArrayNumero(_matrixSize) As Double, i, j, k As Integer

        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "        STAFFATURA")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        Print(_fileNumber, "Coordinata X:", TAB(40), "")
        PrintColumnHeaders(False)

        ' The bound 2 + _matrixSize - 1 - 1 reduces to _matrixSize, so j covers _matrixSize + 1
        ' rows. With _matrixSize 3 this prints Campata n.1 to n.4, each reading _matrixSize
        ' entries from row j of _loadMatrixA.
        For j = 0 To 2 + _matrixSize - 1 - 1
            Print(_fileNumber, "Campata n." + (j + 1).ToString + " --> ")
            For i = 0 To _matrixSize - 1
                ArrayNumero(i) = _loadMatrixA(j, i)
            Next i
            PrintVector(ArrayNumero, -2, False)
        Next j
        Print(_fileNumber, "Coordinata X:", TAB(40), "")
        PrintColumnHeaders(False)
        For j = 0 To 2 + _matrixSize - 1 - 1
            Print(_fileNumber, "Sbalzo n." + (j + 1).ToString + " --> ")
            For i = 0 To _matrixSize - 1
                ArrayNumero(i) = _loadMatrixC(j, i)
            Next i
            PrintVector(ArrayNumero, -2, False)
        Next j
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        Print(_fileNumber, "Coordinata X:", TAB(40), "")
        PrintRowHeaders(False)
        ' These rows read down column j of _accumulatedStiffnessA, taking _columnCount entries by
        ' the first index. This is the transposed access compared with the row-wise reads of
        ' _loadMatrixA and _loadMatrixC above.
        For j = 0 To 2 + _matrixSize - 1 - 1
            Print(_fileNumber, "Appoggio n° " + (j + 1).ToString + " ---> ")
            For k = 0 To _columnCount - 1
                ArrayNumero(k) = _accumulatedStiffnessA(k, j)
            Next k
            PrintValueColumn(ArrayNumero, -3)
        Next j

    End Sub

    ''' <summary>
    ''' Has the same layout as PrintFirstMatrixPasses, but reads _loadMatrixB, _deflectionTable and
    ''' _accumulatedStiffnessB into a fixed 11-slot buffer.
    ''' </summary>
    Private Sub PrintSecondMatrixPasses()
        Dim i, j, k As Integer
        Dim ArrayNumero(10) As Double

        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "        INCLINAZIONI")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        Print(_fileNumber, "Coordinata X:", TAB(40), "")
        PrintColumnHeaders(False)

        For j = 0 To 2 + _matrixSize - 1 - 1
            Print(_fileNumber, "Campata n." + (j + 1).ToString + " ---> ")
            For i = 0 To _matrixSize - 1
                ArrayNumero(i) = _loadMatrixB(j, i)
            Next i
            PrintVector(ArrayNumero, -2, False)
        Next j
        Print(_fileNumber, "Coordinata X:", TAB(40), "")
        PrintColumnHeaders(False)
        For j = 0 To 2 + _matrixSize - 1 - 1
            Print(_fileNumber, "Sbalzo n° " + (j + 1).ToString + " ---> ")
            For i = 0 To _matrixSize - 1
                ArrayNumero(i) = _deflectionTable(j, i)
            Next i
            PrintVector(ArrayNumero, -2, False)
        Next j
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        Print(_fileNumber, "Coordinata X:", TAB(40), "")
        PrintRowHeaders(False)
        For j = 0 To 2 + _matrixSize - 1 - 1
            Print(_fileNumber, "Appoggio n° " + (j + 1).ToString + " ---> ")
            For k = 0 To _columnCount - 1
                ArrayNumero(k) = _accumulatedStiffnessB(k, j)
            Next k
            PrintValueColumn(ArrayNumero, -3)
        Next j
    End Sub

    ''' <summary>
    ''' Prints one centred label per column, from 1 to _matrixSize. With num True, positions come
    ''' from _headerOffset, _firstSpacing, _classIndex, _fourthSpacing, _rowHeight and _columnStep;
    ''' with num False, they come from the cell grid that PrintVector also uses.
    ''' </summary>
    Private Sub PrintColumnHeaders(ByVal num As Boolean)
        '__________________________________
        '  stampa le coordinate delle colonne

        Dim j As Integer    'contatore delle colonne
        Dim valore As String    'stringa, nella quale viene inserito il valore della coordinata da stampare

        For j = 1 To _matrixSize
            valore = "  " + j.ToString + "  "

            If num Then
                Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex + _fourthSpacing + CInt(_rowHeight / 2) + _columnStep * (j - 1) - CShort(valore.Length / 2)), valore)
            Else
                ' The label is centred on the gap after cell j. For example, with _leftMargin 10,
                ' _cellWidth 8, _cellGap 4 and j 2: 10+8+2+12 = 32, minus half of the 5-character
                ' label gives 29.5, which CShort rounds half to even to 30.
                Print(_fileNumber, TAB(CShort(_leftMargin + _cellWidth + _cellGap / 2 + (_cellWidth + _cellGap) * (j - 1) - valore.Length / 2)), valore)
            End If
        Next j
        PrintLine(_fileNumber, "")
    End Sub

    Private Sub PrintRowHeaders(ByVal num As Boolean)
        '__________________________________
        '  stampa le coordinate                

        Dim j As Integer    'contatore delle colonne
        Dim valore As String    'stringa, nella quale viene inserito il valore della coordinata da stampare

        For j = 1 To _columnCount
            valore = "  " + j.ToString + "  "

            If num Then
                Print(_fileNumber, TAB(_headerOffset + _firstSpacing + CShort(_classIndex / 2) + CShort(_columnStep * (j - 1)) - CShort(valore.Length / 2)), valore)
            Else
                ' Uses _cellWidth / 2 in place of _cellWidth + _cellGap / 2, so each label is
                ' centred on the cell itself, which places it half a cell plus half a gap left of
                ' the matching column header.
                Print(_fileNumber, TAB(CShort(_leftMargin + _cellWidth / 2 + (_cellWidth + _cellGap) * (j - 1) - valore.Length / 2)), valore)
            End If
        Next j
        PrintLine(_fileNumber, "")
    End Sub

    '_____________________________________

    Private Sub PrintVector(ByRef array1() As Double, ByVal Suffix As Short, Optional ByVal flag As Boolean = False)
        ' stampa un array, un valore per campata
        Dim formattato As String
        Dim j As Integer

        For j = 0 To _matrixSize - 1
            ' Subtracting the formatted length right-aligns each value, so its last character
            ' falls on the same column whatever its width. With _leftMargin 10, _cellWidth 8,
            ' _cellGap 4, j 0 and a 6-character string, printing starts at column 10+8+4-1-6 = 15.
            formattato = NumberFormatter.ConversioneStr(array1(j), Suffix)
            Print(_fileNumber, TAB(_leftMargin + _cellWidth + _cellGap - 1 + (_cellWidth + _cellGap) * j - formattato.Length), formattato)
        Next j
        ' When flag is True the line is left open so the caller can append more on the same line;
        ' every call shown passes False.
        If flag = False Then PrintLine(_fileNumber, "")
    End Sub

End Class
