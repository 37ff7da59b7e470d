' Writes the SLU floor load sections of a plain-text report to the file opened under _fileNumber,
' using the Visual Basic Print and PrintLine file statements. PrintLoadReport lists the area loads
' read from the form's numeric boxes, PrintVectorReport spreads those loads across the spans, and
' PrintMatrixReport prints the distributed, point and support-moment tables. The three methods
' share _fileNumber and _spanCount, and the first two also read _cantileverSides to decide whether
' cantilever loads appear. Captions come from PrintSpanCaptions or PrintSupportCaptions, and
' values go through PrintValues, PrintLoads or PrintRow.
Partial Public NotInheritable Class ELST_5_SolaiUNIC_SLU
    Inherits Form


#Region "Campi"


#End Region

#Region "Metodi"

    ''' <summary>
    ''' Prints one labelled line per load. Each value is formatted with precision argument -2 and
    ''' fitted to width 6 by FitString, so the numbers line up under each other.
    ''' </summary>
    Private Sub PrintLoadReport()

        PrintLine(_fileNumber, "=========================================")
        PrintLine(_fileNumber, "PESI AGENTI SUI SOLAI IN FASE SLU...")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "Carichi Strutturali")

        ' G1k comes from the fourteenth box and G2k from the thirteenth, the reverse of their
        ' numbering. PrintVectorReport reads the same two boxes in this same order.
        PrintLine(_fileNumber, "G1k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetFourteenthNumericBox().Valore, -2), 6, 0))
        PrintLine(_fileNumber, "G2k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetThirteenthNumericBox().Valore, -2), 6, 0))

        '-----------------------------------------------------------------------------------
        '   Permanenti Portati
        '-----------------------------------------------------------------------------------
        PrintLine(_fileNumber, _finishLoads.DescrizioneCarichi)
        PrintLine(_fileNumber, "")
        ' G3k and G4k come from the eleventh and twelfth boxes. In PrintVectorReport these two
        ' boxes head the Variabili rows rather than the permanent rows.
        PrintLine(_fileNumber, "G3k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetEleventhNumericBox().Valore, -2), 6, 0))
        PrintLine(_fileNumber, "G4k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetTwelfthNumericBox().Valore, -2), 6, 0))

        '-----------------------------------------------------------------------------------
        '   Variabili
        '-----------------------------------------------------------------------------------
        PrintLine(_fileNumber, _accidentalLoads.DescrizioneCarichi)

        ' _cantileverSides 1 adds Q1k–Q4k, 2 adds Q5k–Q8k, 3 adds both, and 0 adds neither. The box
        ' feeding each label is not in numeric order, so keep the label and box pairs together
        ' when editing.
        If _cantileverSides = 1 OrElse _cantileverSides = 3 Then
            PrintLine(_fileNumber, "")
            PrintLine(_fileNumber, "")
            PrintLine(_fileNumber, "Q1k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetNumericBox34().Valore, -2), 6, 0))
            PrintLine(_fileNumber, "Q2k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetNumericBox32().Valore, -2), 6, 0))
            PrintLine(_fileNumber, "")
            PrintLine(_fileNumber, "Q3k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetNumericBox31().Valore, -2), 6, 0))
            PrintLine(_fileNumber, "Q4k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetNumericBox30().Valore, -2), 6, 0))
        End If

        If _cantileverSides = 2 OrElse _cantileverSides = 3 Then
            PrintLine(_fileNumber, "")
            PrintLine(_fileNumber, "")
            PrintLine(_fileNumber, "Q5k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetNumericBox33().Valore, -2), 6, 0))
            PrintLine(_fileNumber, "Q6k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetNumericBox29().Valore, -2), 6, 0))
            PrintLine(_fileNumber, "")
            PrintLine(_fileNumber, "Q7k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetNumericBox28().Valore, -2), 6, 0))
            PrintLine(_fileNumber, "Q8k [N/m2] = " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(GetNumericBox27().Valore, -2), 6, 0))
        End If

        ' Ends the section with a blank line whatever value _cantileverSides has.
        PrintLine(_fileNumber, "")

    End Sub

    ''' <summary>
    ''' Prints one row per load source, repeating each single value across every span. It then
    ''' prints the four extra load vectors when _cantileverSides is not 0.
    ''' </summary>
    Private Sub PrintVectorReport()

        ' Eleven slots, indices 0 to 10, so a _spanCount above 11 raises an index error in the
        ' loops below. Every loop fills the same indices 0 to _spanCount - 1, so no value from an
        ' earlier row is left in a slot that gets printed.
        Dim A(10) As Double

        '********************************************************************************
        '   Scrittura Appoggi 
        '********************************************************************************
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "Appoggio finale dei carichi...")
        ' TAB(40) moves the write position to column 40, so the span captions start in the same
        ' column as the value columns below them.
        Print(_fileNumber, "Permanenti Portati:", TAB(40), "")

        PrintSpanCaptions(False)

        PrintLine(_fileNumber, "")
        Print(_fileNumber, "")

        For i = 0 To _spanCount - 1

            ' Every span gets the same single box value, so a row with three spans shows one
            ' number three times.
            A(i) = GetFourteenthNumericBox().Valore

        Next

        PrintValues(A, -2, False)

        Print(_fileNumber, "")

        For i = 0 To _spanCount - 1

            A(i) = GetThirteenthNumericBox().Valore

        Next

        PrintValues(A, -2, False)

        Print(_fileNumber, "")

        For i = 0 To _spanCount - 1

            ' Unlike the rows above, this row reads one box per span, so _extraPermanentBoxes
            ' needs at least _spanCount entries.
            A(i) = _extraPermanentBoxes(i).Valore

        Next

        PrintValues(A, -2, False)

        Print(_fileNumber, "")

        For i = 0 To _spanCount - 1

            ' Per-span values again, so _extraLiveBoxes also needs at least _spanCount entries.
            A(i) = _extraLiveBoxes(i).Valore

        Next

        PrintValues(A, -2, False)

        PrintLine(_fileNumber, "")
        ' Print leaves the line open, so the label and the first Variabili row share a line.
        Print(_fileNumber, "Variabili:")

        For i = 0 To _spanCount - 1

            A(i) = GetEleventhNumericBox().Valore

        Next

        PrintValues(A, -2, False)

        Print(_fileNumber, "")

        For i = 0 To _spanCount - 1

            A(i) = GetTwelfthNumericBox().Valore

        Next

        PrintValues(A, -2, False)

        Print(_fileNumber, "")

        For i = 0 To _spanCount - 1

            ' Per-span values read from _pointPermanentBoxes, one box for each span.
            A(i) = _pointPermanentBoxes(i).Valore

        Next

        PrintValues(A, -2, False)

        Print(_fileNumber, "")

        For i = 0 To _spanCount - 1

            ' Per-span values read from _pointLiveBoxes, one box for each span.
            A(i) = _pointLiveBoxes(i).Valore

        Next

        PrintValues(A, -2, False)

        ' Any nonzero _cantileverSides prints all four vectors. Mode 1 does not restrict this block to
        ' the first pair.
        If _cantileverSides <> 0 Then
            ' Moves to column 40 before the border, in the same way as the caption line at the top
            ' of the method.
            Print(_fileNumber, "", TAB(40), "")

            PrintBorder(False, True)

            PrintLine(_fileNumber, "")
            Print(_fileNumber, "")

            ' Unlike the rows above, the cantilever rows pass whole vectors to PrintLoads instead
            ' of filling A.
            PrintLoads(_cantileverSelfWeights, -2, False)
            Print(_fileNumber, "")

            PrintLoads(_cantileverExtraLoadsA, -2, False)
            PrintLine(_fileNumber, "")
            Print(_fileNumber, "")

            PrintLoads(_cantileverExtraLoadsB, -2, False)
            Print(_fileNumber, "")

            PrintLoads(_cantileverExtraLoadsC, -2, False)

        End If

        PrintLine(_fileNumber, "")

    End Sub

    ''' <summary>
    ''' Prints the two per-support tables and the support moments. Each table has _spanCount + 1
    ''' rows.
    ''' </summary>
    Private Sub PrintMatrixReport()

        ' Holds _spanCount + 1 values. The support-moment table puts _columnCount values into it,
        ' so _columnCount must not exceed _spanCount + 1.
        Dim A(_spanCount) As Double

        PrintLine(_fileNumber, "")

        PrintLine(_fileNumber, "Appoggio seconda fase SLU dei carichi...")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "Appoggio Primo Solaio:")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")

        '--------------------------------------------
        'Solaio Precedente in spalla (Appoggio)
        '--------------------------------------------
        Print(_fileNumber, "Solaio Precedente:", TAB(40), "")

        ' Same column heading as the per-span rows in PrintVectorReport.
        PrintSpanCaptions(False)

        ' Runs from row 0 to _spanCount, labelled G1 to G(_spanCount + 1). For example, _spanCount
        ' = 3 prints G1 to G4. _ultimateDistributedLoads therefore needs at least _spanCount + 1 rows and
        ' _spanCount columns.
        For row = 0 To 2 + _spanCount - 1 - 1
            ' Print keeps the line open, so the row's values follow the label on the same line.
            Print(_fileNumber, "G" & (row + 1).ToString() & " [N/m]")
            For col = 0 To _spanCount - 1
                A(col) = _ultimateDistributedLoads(row, col)
            Next
            PrintValues(A, -2, False)
        Next

        '-----------------------------------------------------------------------------------
        '   Finiture portate
        '-----------------------------------------------------------------------------------
        Print(_fileNumber, "Finiture portate:", TAB(40), "")

        PrintSpanCaptions(False)

        ' _ultimatePointLoads has the same row and column requirements as _ultimateDistributedLoads.
        For row = 0 To 2 + _spanCount - 1 - 1
            Print(_fileNumber, "G" & (row + 1).ToString() & " [N/m]")
            For col = 0 To _spanCount - 1
                A(col) = _ultimatePointLoads(row, col)
            Next
            PrintValues(A, -2, False)
        Next

        '--------------------------------------------
        'Solaio Successivo campata (Campata)
        '--------------------------------------------
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        Print(_fileNumber, "Solaio Successivo:", TAB(40), "")

        ' This table is keyed by supports, not spans, so its column count comes from _columnCount.
        PrintSupportCaptions(False)

        ' Prints the same _spanCount + 1 rows, labelled G1 to G(_spanCount + 1), as the two tables
        ' above.
        For row = 0 To 2 + _spanCount - 1 - 1
            Print(_fileNumber, "G" & (row + 1).ToString() & " [N/m]")
            For col = 0 To _columnCount - 1
                ' The indices are swapped compared with the tables above. The first index is the
                ' column and the second is the row, so _ultimateSupportMoments needs _columnCount
                ' by _spanCount + 1 entries.
                A(col) = _ultimateSupportMoments(col, row)
            Next
            ' Printed through PrintRow with precision argument -3, unlike the -2 that PrintValues
            ' gets in the other tables.
            PrintRow(A, -3)
        Next

    End Sub

#End Region

End Class
