' Writes a plain-text reinforcement table to the open file _fileNumber, using VB Print, PrintLine
' and TAB to place text in columns. PrintReport drives the output: it prints headings and column
' captions, then one row per index from 0 to _spanCount, copying values from the two-dimensional
' load and moment arrays into a buffer that it hands to the value printers. Column positions come
' from two layouts: the narrow one (_leftMargin, _cellWidth, _cellGap) and the wide one
' (_wideMargin, _wideWidth1 to _wideWidth4, _columnStep), which the caption methods select when
' Stampato is True. In the narrow layout, span columns sit half a cell gap right of support
' columns. All helpers write to the same current line, so a helper that uses Print without
' PrintLine, or one called with noad_CR True, leaves the line open for the next call.
Partial Public NotInheritable Class ELST_5_SolaiUNIC_SLU
    Inherits Form

#Region "STAMPA TABELLA TASSEROTTURE UNICO ORTO"

    Private Sub PrintReport()

        Dim r As Integer
        ' The buffer has eleven slots, indices 0 to 10, and each section reuses it, so _spanCount
        ' and _columnCount must stay at or below 11.
        Dim e(10) As Double

        PrintLine(_fileNumber, "")

        PrintLine(_fileNumber, "ARMATURA SUPERIORE")
        PrintLine(_fileNumber, "   Sollecitazione Positiva")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")

        PrintLine(_fileNumber, "N DIAM  LUNGH    PASSO")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        ' No line break here, so the column labels from PrintSpanCaptions continue the current line.
        Print(_fileNumber, "", TAB(40), "")
        Call PrintSpanCaptions(False)

        ' The bound simplifies to _spanCount, so there is one row more than there are spans: with
        ' 3 spans, rows ARM.1. to ARM.4. are printed.
        For r = 0 To 2 + _spanCount - 1 - 1
            Print(_fileNumber, "ARM." & (r + 1).ToString() & ". ")

            For j As Integer = 0 To _spanCount - 1
                ' The first index of the array is the row and the second is the span.
                e(j) = _serviceDistributedLoads(r, j)
            Next

            ' The decimals argument of -2 is passed unchanged to FormatValue for every value in
            ' the row.
            Call PrintValues(e, -2, False)

        Next

        Print(_fileNumber, "   Sollecitazione Negativa", TAB(40), "")
        Call PrintSpanCaptions(False)

        ' Same row count as the positive section, but the values come from _servicePointLoads.
        For r = 0 To 2 + _spanCount - 1 - 1
            Print(_fileNumber, "ARM." & (r + 1).ToString() & ". ")

            For j As Integer = 0 To _spanCount - 1
                e(j) = _servicePointLoads(r, j)
            Next

            Call PrintValues(e, -2, False)

        Next

        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "ARMATURA INFERIORE")
        PrintLine(_fileNumber, "")
        Print(_fileNumber, "", TAB(40), "")

        ' The lower reinforcement is laid out by support, so its captions and values use
        ' _columnCount columns instead of _spanCount.
        Call PrintSupportCaptions(False)

        For r = 0 To 2 + _spanCount - 1 - 1

            Print(_fileNumber, "ARM." & (r + 1).ToString() & ". ")

            For j As Integer = 0 To _columnCount - 1
                ' The indices are swapped compared with the upper sections: the support j comes
                ' first and the row r comes second.
                e(j) = _serviceSupportMoments(j, r)
            Next

            Call PrintRow(e, -3)

        Next

    End Sub

#End Region

#Region "STAMPA INTESTAZIONE - FOOTER - REPORT"

    ''' <summary>
    ''' When Stampato is False, each label is centred on the cell gap of span j. With margin 5, width
    ''' 10 and gap 4, span 1 centres on 17. "Ø1 h°" has length 5, so TAB(CShort(14.5)) rounds to
    ''' even and gives 14.
    ''' </summary>
    Private Sub PrintSpanCaptions(ByVal Stampato As Boolean)

        For j As Integer = 1 To _spanCount

            Dim testo As String = "Ø" + j.ToString + " h°"

            If Stampato Then
                ' Wide layout: the label is centred on half of _wideWidth4 after the first three
                ' widths. For example, with margin 2, widths 4, 6 and 8, width4 10 and step 12,
                ' span 1 starts at 2+4+6+8+5-2 = 23, because CShort(2.5) rounds to 2.
                Print(_fileNumber, TAB(_wideMargin + _wideWidth1 + _wideWidth2 + _wideWidth3 + CInt(_wideWidth4 / 2) + _columnStep * (j - 1) - CShort(testo.Length / 2)), testo)
            Else
                Print(_fileNumber, TAB(CShort(_leftMargin + _cellWidth + _cellGap / 2 + (_cellWidth + _cellGap) * (j - 1) - testo.Length / 2)), testo)
            End If
        Next

        ' Ends the caption line so that the first ARM row starts on a fresh line.
        PrintLine(_fileNumber, "")

    End Sub

    ''' <summary>
    ''' Labels are centred on the middle of each cell (margin + width / 2). This sits half a cell gap
    ''' left of where PrintSpanCaptions centres its labels, so supports and spans alternate.
    ''' </summary>
    Private Sub PrintSupportCaptions(ByVal Stampato As Boolean)


        ' Makes one label per support, so there is one label more than PrintSpanCaptions makes.
        For j As Integer = 1 To _columnCount

            Dim testo As String = "Ø" + j.ToString + " h°"

            If Stampato Then
                ' Wide layout: the label is centred on half of _wideWidth2, which places support
                ' labels ahead of the span labels that are centred on _wideWidth4.
                Print(_fileNumber, TAB(_wideMargin + _wideWidth1 + CShort(_wideWidth2 / 2) + CShort(_columnStep * (j - 1)) - CShort(testo.Length / 2)), testo)
            Else
                Print(_fileNumber, TAB(CShort(_leftMargin + _cellWidth / 2 + (_cellWidth + _cellGap) * (j - 1) - testo.Length / 2)), testo)
            End If
        Next

        PrintLine(_fileNumber, "")

    End Sub

    Private Sub PrintBorder(Optional ByVal spazio As Boolean = False, Optional ByVal stampato As Boolean = True)

        ' _cantileverSides 0 prints nothing, not even an empty line.
        If _cantileverSides = 0 Then Exit Sub

        Dim s As String = ""
        Dim i As Integer
        Dim x5 As String
        Dim cns As String
        Dim x6 As String
        Dim x7 As String

        ' The stampato flag chooses between two sets of fixed border strings. x7 is empty in both
        ' sets.
        If stampato Then
            cns = "Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Å Ä "
            x5 = "Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä"
            x6 = "Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä Ä"
            x7 = ""
        Else
            cns = "´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ´ ÅÄ"
            x5 = "ÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÂÄ"
            x6 = "ÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄÄ"
            x7 = ""
        End If

        ' With spazio True, middle supports add nothing, so the last-support piece follows the
        ' first-support piece directly.
        If spazio Then
            For i = 1 To _columnCount
                ' A value of 1 or 3 adds a piece at the first support, and 2 or 3 adds one at the
                ' last. With a single support, only the first branch can match because of the
                ' ElseIf.
                If i = 1 AndAlso (_cantileverSides = 1 Or _cantileverSides = 3) Then
                    s = s & cns
                ElseIf i = _columnCount AndAlso (_cantileverSides = 2 Or _cantileverSides = 3) Then
                    s = s & x5
                Else
                    s = s & ""
                End If
            Next
            PrintLine(_fileNumber, TAB(_leftMargin), s)
        Else
            For i = 1 To _columnCount
                If i = 1 AndAlso (_cantileverSides = 1 Or _cantileverSides = 3) Then
                    s = s & x6
                ElseIf i = _columnCount AndAlso (_cantileverSides = 2 Or _cantileverSides = 3) Then
                    ' Each middle support adds one full cell of spaces (width + gap) so that the
                    ' last piece lines up with its own column.
                    s = s & New String(" "c, _cellGap) & x7
                Else
                    s = s & New String(" "c, _cellWidth + _cellGap)
                End If
            Next
            PrintLine(_fileNumber, TAB(_leftMargin), s)
        End If

    End Sub

#End Region

#Region "STAMPA SPAZIO"

    ''' <summary>
    ''' e is read from index 0 to _spanCount - 1. When noad_CR is True, the line stays open for
    ''' another Print.
    ''' </summary>
    Private Sub PrintValues(ByRef e() As Double, _
                            ByVal decimali As Short, _
                            Optional ByVal noad_CR As Boolean = False)

        For i As Integer = 0 To _spanCount - 1

            Dim Stringa As String = Formatting.NumberFormatter.FormatValue(e(i), decimali)
            ' Right-aligned so the text ends just before margin + width + gap + step * i. With 5,
            ' 10 and 4, span 1 ends before column 32.
            Print(_fileNumber, TAB(_leftMargin + _cellWidth + _cellGap - 1 + (_cellWidth + _cellGap) * i - Stringa.Length), Stringa)

        Next

        If noad_CR = False Then PrintLine(_fileNumber, "")

    End Sub

    ''' <summary>
    ''' Prints each span as two values in one right-aligned field. The right end is three columns
    ''' further right than in PrintValues.
    ''' </summary>
    Private Sub PrintValuePairs(ByVal e() As Double, _
                                ByVal o() As Double, _
                                ByVal decimali As Short, _
                                Optional ByVal noad_CR As Boolean = False)

        For i As Integer = 0 To _spanCount - 1

            Dim Stringa As String = Formatting.NumberFormatter.FormatValue(e(i), decimali)
            Dim band As String = Formatting.NumberFormatter.FormatValue(o(i), decimali)

            ' The second value is left-padded to eight characters. If FormatValue returns "1.5"
            ' and "20", the field is "1.5" plus six spaces plus "20", 11 characters. A second
            ' value longer than eight characters gives a negative count, and New String throws.
            Dim padding As New String(" "c, 8 - band.Length)

            Stringa = Stringa & padding & band

            Print(_fileNumber, TAB(_leftMargin + _cellWidth + _cellGap - 1 + (_cellWidth + _cellGap) * i + 3 - Stringa.Length), Stringa)

        Next

        If noad_CR = False Then PrintLine(_fileNumber, "")

    End Sub

    Private Sub PrintSpans(ByVal e() As Campata, _
                           ByVal c As String, _
                           ByVal decimali As Short, _
                           Optional ByVal noad_CR As Boolean = False)

        Dim i As Integer
        Dim stringa As String

        Dim aRR(_spanCount - 1) As Double

        For i = 0 To _spanCount - 1
            ' The key "LungTot" prints Lunghezza and "Lunghezza" prints LunghezzaNetta. Any other
            ' key leaves the zeros from the array declaration.
            Select Case c
                Case "LungTot"
                    aRR(i) = e(i).Lunghezza
                Case "Lunghezza"
                    aRR(i) = e(i).LunghezzaNetta
            End Select
        Next

        For i = 0 To _spanCount - 1
            stringa = Formatting.NumberFormatter.FormatValue(aRR(i), decimali)
            Print(_fileNumber, TAB(_leftMargin + _cellWidth + _cellGap - 1 + (_cellWidth + _cellGap) * i - stringa.Length), stringa)
        Next

        If noad_CR = False Then PrintLine(_fileNumber, "")

    End Sub

    ''' <summary>
    ''' Unlike PrintValues, this always ends the line, whatever the caller does next.
    ''' </summary>
    Private Sub PrintRow(ByRef e() As Double, _
                         decimali As Short)

        Dim i As Integer
        Dim stringa As String

        For i = 0 To _columnCount - 1
            stringa = Formatting.NumberFormatter.FormatValue(e(i), decimali)
            ' This ends gap columns to the left of PrintValues, aligning values under the
            ' supports rather than the spans.
            Print(_fileNumber, TAB(_leftMargin + _cellWidth - 1 + (_cellWidth + _cellGap) * i - stringa.Length), stringa)

        Next

        PrintLine(_fileNumber, "")

    End Sub

    Private Sub PrintSupports(ByVal e() As Appoggio, _
                              ByVal c As String, _
                              ByVal decimali As Short)

        Dim i As Integer
        Dim stringa As String

        Dim bp(_columnCount - 1) As Double

        For i = 0 To _columnCount - 1
            ' "Larghezza" is the only key handled. Any other key prints the default zeros.
            Select Case c
                Case "Larghezza"
                    bp(i) = e(i).Larghezza
            End Select
        Next

        For i = 0 To _columnCount - 1
            stringa = Formatting.NumberFormatter.FormatValue(bp(i), decimali)
            Print(_fileNumber, TAB(_leftMargin + _cellWidth - 1 + (_cellWidth + _cellGap) * i - stringa.Length), stringa)
        Next

        PrintLine(_fileNumber, "")

    End Sub

    Private Sub PrintLoads(ByRef e() As Double, _
                           decimali As Short, _
                           Optional ByVal vinc3 As Boolean = False)

        Dim i As Integer
        Dim s As String = ""

        ' Nothing is printed, and no line is ended, when there are no cantilever sides.
        If _cantileverSides = 0 Then Exit Sub

        If vinc3 Then
            For i = 0 To _columnCount - 1
                If i = 0 AndAlso (_cantileverSides = 1 Or _cantileverSides = 3) Then
                    ' Only e(1) and e(2) are read, for the first and last support. Other indices
                    ' of e are never used.
                    s = s & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(e(1), decimali), 10, 3)
                ElseIf i = _columnCount - 1 AndAlso (_cantileverSides = 2 Or _cantileverSides = 3) Then
                    s = s & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(e(2), decimali), 10, 3)
                Else
                    s = s & ""
                End If
            Next
            ' Middle supports add nothing, so the two fitted fields follow each other from the
            ' left margin.
            Print(_fileNumber, TAB(_leftMargin), s)
        Else
            For i = 0 To _columnCount - 1
                If i = 0 AndAlso (_cantileverSides = 1 Or _cantileverSides = 3) Then
                    s = Formatting.NumberFormatter.FormatValue(e(1), decimali)
                ElseIf i = _columnCount - 1 AndAlso (_cantileverSides = 2 Or _cantileverSides = 3) Then
                    s = Formatting.NumberFormatter.FormatValue(e(2), decimali)
                Else
                    ' In this branch every support gets a cell. For example, with 3 supports and
                    ' _cantileverSides 1, the row is e(1), "Filo Rif.", "Filo Rif.".
                    s = "Filo Rif."
                End If
                ' The right end is one column left of where PrintRow ends its values.
                Print(_fileNumber, TAB(_leftMargin + _cellWidth - 2 + (_cellWidth + _cellGap) * i - s.Length), s)
            Next
        End If

        PrintLine(_fileNumber, "")

    End Sub

    Private Sub PrintConstraints(ByVal e() As Appoggio)

        Dim i As Integer
        Dim s As String = ""

        If _cantileverSides = 0 Then Exit Sub

        ' Once _cantileverSides is non-zero, the markers depend only on Vincolo of the first and
        ' last supports, not on which sides are set.
        For i = 0 To _columnCount - 1
            If i = 0 Then
                If e(0).Vincolo = 0 Then
                    s = s & "(|)"
                Else
                    s = s & "(|+)"
                End If
            ElseIf i = _columnCount - 1 Then
                If e(_columnCount - 1).Vincolo = 0 Then
                    ' The gap spaces move the last marker from the end of the previous cell into
                    ' the gap before its own column.
                    s = s & New String(" "c, _cellGap) & "(+|)"
                Else
                    s = s & New String(" "c, _cellGap) & "(+|+)"
                End If
            Else
                s = s & New String(" "c, _cellWidth + _cellGap)
            End If
        Next

        PrintLine(_fileNumber, TAB(_leftMargin), s)

    End Sub

    Private Sub PrintNonZeroValues(ByRef e() As Double, _
                                   ByVal decimali As Short)

        Dim i As Integer
        Dim s As String

        ' One-based: reads e(1) to e(_columnCount), so e needs at least _columnCount + 1 elements.
        For i = 1 To _columnCount
            ' Zero prints as an empty string, leaving that column blank.
            If e(i) = 0 Then s = "" Else s = Formatting.NumberFormatter.FormatValue(e(i), decimali)
            s = Trim(s)
            ' Wide-layout support column: the right end falls two columns before the end of
            ' _wideWidth2, plus one _columnStep per support.
            Print(_fileNumber, TAB(_wideMargin + _wideWidth1 + _wideWidth2 - 2 + CShort(_columnStep * (i - 1)) - CShort(s.Length)), s)
        Next

        PrintLine(_fileNumber, "")

    End Sub

    Private Sub PrintOffsetRow(ByRef e() As Double, _
                               decimali As Short)

        Dim i As Integer
        Dim stringa As String

        ' One-based like PrintNonZeroValues, but over spans: it reads e(1) to e(_spanCount) and
        ' leaves zeros blank.
        For i = 1 To _spanCount
            If e(i) = 0 Then stringa = "" Else stringa = Formatting.NumberFormatter.FormatValue(e(i), decimali)
            ' The right end falls three columns before the end of _wideWidth4. This is the same
            ' reference point that PrintSpanCaptions uses when Stampato is True.
            Print(_fileNumber, TAB(_wideMargin + _wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4 - 3 + CShort(_columnStep * (i - 1)) - CShort(stringa.Length)), stringa)
        Next

        PrintLine(_fileNumber, "")

    End Sub

#End Region

End Class
