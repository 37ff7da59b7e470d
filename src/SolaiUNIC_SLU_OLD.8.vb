' Writes rows of a fixed-column text report to the file open under _fileNumber, with one method
' per row shape: plain value rows, trial labels and header values chosen by _displayMode, rows
' with zeros left blank, and rows of fractions shown times 100. Each method formats numbers
' through Tronca_S with the caller's decimals. It then places each text with TAB at a column
' computed from shared layout fields minus the text's length, so values line up on a common right
' edge. Every method ends its line with PrintLine, except PrintValueRows when noNewLine is True,
' which lets the caller continue the same line. The file must already be open for output and the
' layout fields set before any call.
Partial Public NotInheritable Class SolaiUNIC_SLU_OLD
    Inherits Form

    ''' <summary>
    ''' Prints _matrixSize pairs, putting firstValues(i) and secondValues(i) in one cell; both
    ''' arrays are read from index 0, so each needs at least _matrixSize elements.
    ''' </summary>
    Private Sub PrintValueRows(ByVal firstValues() As Double, ByVal secondValues() As Double,
                            ByVal decimals As Short, Optional ByVal noNewLine As Boolean = False)


        Dim index As Integer
        Dim valueText As String
        Dim secondText As String
        For index = 0 To _matrixSize - 1
            valueText = Formatting.NumberFormatter.Tronca_S(firstValues(index), decimals)
            secondText = Formatting.NumberFormatter.Tronca_S(secondValues(index), decimals)
            ' Pads the second text on its left to eight characters so the pair's right edge stays
            ' fixed; "1.5" and "2.25" give "1.5    2.25". A second text longer than eight
            ' characters makes Space's count negative, and Space rejects that with an exception.
            valueText = valueText & Space(8 - secondText.Length) & secondText
            ' Right-aligns the pair against the cell edge plus three columns: with _leftMargin 5,
            ' _cellWidth 10, _cellGap 2 and index 1, an 11-character text starts at
            ' 5+10+2-1+12+3-11 = 20.
            Print(_fileNumber, TAB(_leftMargin + _cellWidth + _cellGap - 1 + (_cellWidth + _cellGap) * index + 3 - valueText.Length), valueText)
        Next

        If Not noNewLine Then
            PrintLine(_fileNumber, "")
        End If

    End Sub

    ''' <summary>
    ''' Prints one value per column for indexes 0 to _columnCount - 1, each placed so it ends at the
    ''' same column whatever its length.
    ''' </summary>
    Private Sub PrintValueColumn(ByRef values() As Double, ByVal decimals As Short)



        Dim index As Integer
        Dim valueText As String
        For index = 0 To _columnCount - 1
            valueText = Formatting.NumberFormatter.Tronca_S(values(index), decimals)
            Print(_fileNumber, TAB(_leftMargin + _cellWidth - 1 + (_cellWidth + _cellGap) * index - valueText.Length), valueText)
        Next


        PrintLine(_fileNumber, "")

    End Sub

    Private Sub PrintTrialLabels()


        Dim index As Integer
        Dim label As String
        ' Mode 0 prints nothing, not even the line break. Mode 1 labels the first column as trial
        ' 1, mode 2 labels the last column as trial 2, mode 3 labels both, and every other column
        ' gets the placeholder.
        If _displayMode = 0 Then Return
        For index = 1 To _columnCount
            'Vengono stampate le prove
            If index = 1 AndAlso (_displayMode = 1 Or _displayMode = 3) Then
                label = "PROVA n.1"
            ElseIf index = _columnCount AndAlso (_displayMode = 2 Or _displayMode = 3) Then
                ' A single column in mode 3 never reaches this branch, so it shows only the trial
                ' 1 label.
                label = "PROVA n.2"
            Else
                label = "     n."
            End If
            ' Centers the label in its cell. CShort rounds halves to even, both for half the cell
            ' width (9 gives 4, 11 gives 6) and for the final position: margin 5, width 10, first
            ' column and "PROVA n.1" give 5+5-4.5 = 5.5, printed at 6.
            Print(_fileNumber, TAB(CShort(_leftMargin + CShort(_cellWidth / 2) + (_cellWidth + _cellGap) * (index - 1) - label.Length / 2)), label)
        Next

        PrintLine(_fileNumber, "")
    End Sub

    Private Sub PrintHeaderRow(ByRef values() As Double, ByVal decimals As Short)

        Dim index As Integer
        Dim valueText As String
        ' Uses the same mode rules as PrintTrialLabels, but the first column shows values(1) and
        ' the last shows values(2) whatever the column count, so those two indexes must exist.
        If _displayMode = 0 Then Return
        For index = 0 To _columnCount - 1
            If index = 0 AndAlso (_displayMode = 1 Or _displayMode = 3) Then
                valueText = Formatting.NumberFormatter.Tronca_S(values(1), decimals)
            ElseIf index = _columnCount - 1 AndAlso (_displayMode = 2 Or _displayMode = 3) Then
                valueText = Formatting.NumberFormatter.Tronca_S(values(2), decimals)
            Else
                valueText = "     n."
            End If
            ' Subtracting two from the cell edge places these texts one column further left than
            ' PrintValueColumn's.
            Print(_fileNumber, TAB(_leftMargin + _cellWidth - 2 + (_cellWidth + _cellGap) * index - valueText.Length), valueText)
        Next

        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Reads values(1) to values(_columnCount), so the array needs _columnCount + 1 elements; a
    ''' value of exactly zero prints as an empty string and leaves its cell blank.
    ''' </summary>
    Private Sub PrintTrimmedRow(ByRef values() As Double, ByVal decimals As Short)




        Dim index As Integer
        Dim valueText As String
        For index = 1 To _columnCount
            If values(index) = 0 Then
                valueText = ""
            Else
                valueText = Formatting.NumberFormatter.Tronca_S(values(index), decimals)
            End If
            ' Trimming lets the length subtraction right-align the visible characters rather than
            ' any surrounding spaces.
            valueText = Trim(valueText)
            ' Columns here sit _columnStep apart from a base of _headerOffset + _firstSpacing +
            ' _classIndex - 2, a separate grid from the _cellWidth methods.
            Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex - 2 + _columnStep * (index - 1) - valueText.Length), valueText)
        Next

        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Works like PrintTrimmedRow but over _matrixSize entries and without trimming, on a grid
    ''' shifted _fourthSpacing + _rowHeight - 1 columns to the right.
    ''' </summary>
    Private Sub PrintWideRow(ByRef values() As Double, ByVal decimals As Short)

        Dim index As Integer
        Dim valueText As String
        For index = 1 To _matrixSize
            If values(index) = 0 Then
                valueText = ""
            Else
                valueText = Formatting.NumberFormatter.Tronca_S(values(index), decimals)
            End If
            Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex + _fourthSpacing + _rowHeight - 3 + _columnStep * (index - 1) - valueText.Length), valueText)
        Next

        PrintLine(_fileNumber, "")

    End Sub

    Private Sub PrintSplitRow(ByRef values() As Double, ByVal decimals As Short)


        Dim index As Integer
        Dim valueText As String
        ' Only the first and last columns carry values, taken from values(1) and values(2) rather
        ' than by column index. Middle columns print an empty string, which still moves the print
        ' position through TAB. A single column prints only values(1), because Case 1 is tested
        ' first.
        For index = 1 To _columnCount
            Select Case index
                Case 1
                    valueText = Formatting.NumberFormatter.Tronca_S(values(1), decimals)
                    Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex - 2 + _columnStep * (index - 1) - valueText.Length), valueText)
                Case _columnCount
                    valueText = Formatting.NumberFormatter.Tronca_S(values(2), decimals)
                    Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex - 2 + _columnStep * (index - 1) - valueText.Length), valueText)
                Case Else
                    valueText = ""
                    Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex - 2 + _columnStep * (index - 1) - valueText.Length), valueText)
            End Select
        Next

        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Uses the same layout and zero-blanking as PrintWideRow, over indexes 1 to _matrixSize.
    ''' </summary>
    Private Sub PrintSecondWideRow(ByRef values() As Double, ByVal decimals As Short)

        Dim index As Integer
        Dim valueText As String
        For index = 1 To _matrixSize
            If values(index) = 0 Then
                valueText = ""
            Else
                valueText = Formatting.NumberFormatter.Tronca_S(values(index), decimals)
            End If
            Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex + _fourthSpacing + _rowHeight - 3 + _columnStep * (index - 1) - valueText.Length), valueText)
        Next

        PrintLine(_fileNumber, "")

    End Sub


    ''' <summary>
    ''' Reads values(row, 1) and values(row, 2) for rows 1 to _matrixSize; each fraction is
    ''' multiplied by 100 first, so 0.125 reaches Tronca_S as 12.5.
    ''' </summary>
    Private Sub PrintPercentPairs(ByRef values(,) As Double, ByVal decimals As Short)


        Dim index As Integer
        Dim firstText As String
        Dim secondText As String
        Dim lineText As String
        Dim unitText As String
        Dim percent As Double
        For index = 1 To _matrixSize
            percent = values(index, 1) * 100
            firstText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
            ' A formatted result of exactly "-0" is replaced by "  X", which the Trim below
            ' reduces to "X".
            If firstText = "-" & "0" Then
                firstText = "  X"
            End If
            unitText = "       mm"
            firstText = Trim(firstText) & "       " & unitText
            lineText = "       "
            percent = values(index, 2) * 100
            secondText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
            If secondText = "-" & "0" Then
                secondText = "  X"
            End If
            ' lineText and unitText are reused. The second part becomes fourteen spaces plus the
            ' trimmed second value, and the full line is the first value, fourteen spaces, "mm",
            ' five spaces, then that part.
            unitText = lineText & "       " & Trim(secondText)
            lineText = firstText & "     " & unitText
            ' Moves the start left by firstText's length plus nine: for a first value "12.5",
            ' firstText is 20 characters, so the line starts 29 columns before the base.
            Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex + _fourthSpacing + _rowHeight - 3 + _columnStep * (index - 1) - (firstText & "       mm").Length), lineText)
        Next

        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Steps through columns with a stride of _firstSpacing + _classIndex + _fourthSpacing +
    ''' _rowHeight instead of _columnStep. The first and last columns print values(index, 1) and
    ''' values(index, 2) as percentages, the second _classIndex + CShort(_fourthSpacing / 2) columns
    ''' further right, while middle columns print empty strings at both spots.
    ''' </summary>
    Private Sub PrintPercentByMode(ByRef values(,) As Double, ByVal decimals As Short)

        Dim index As Integer
        Dim valueText As String
        Dim percent As Double
        For index = 1 To _columnCount
            Select Case index
                Case 1
                    percent = values(index, 1) * 100
                    valueText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
                    If valueText = "-" & "0" Then
                        valueText = "  X"
                    End If
                    Print(_fileNumber, TAB(_headerOffset + _firstSpacing - 1 + (_firstSpacing + _classIndex + _fourthSpacing + _rowHeight) * (index - 1) - valueText.Length), valueText)
                    percent = values(index, 2) * 100
                    valueText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
                    If valueText = "-" & "0" Then
                        valueText = "  X"
                    End If
                    Print(_fileNumber, TAB(_headerOffset + _firstSpacing - 1 + _classIndex + CShort(_fourthSpacing / 2) + (_firstSpacing + _classIndex + _fourthSpacing + _rowHeight) * (index - 1) - valueText.Length), valueText)
                ' A single column matches Case 1 first, so this branch runs only when _columnCount
                ' is at least 2.
                Case _columnCount
                    percent = values(index, 1) * 100
                    valueText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
                    If valueText = "-" & "0" Then
                        valueText = "  X"
                    End If
                    Print(_fileNumber, TAB(_headerOffset + _firstSpacing - 1 + (_firstSpacing + _classIndex + _fourthSpacing + _rowHeight) * (index - 1) - valueText.Length), valueText)
                    percent = values(index, 2) * 100
                    valueText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
                    If valueText = "-" & "0" Then
                        valueText = "  X"
                    End If
                    Print(_fileNumber, TAB(_headerOffset + _firstSpacing - 1 + _classIndex + CShort(_fourthSpacing / 2) + (_firstSpacing + _classIndex + _fourthSpacing + _rowHeight) * (index - 1) - valueText.Length), valueText)
                Case Else
                    valueText = ""
                    Print(_fileNumber, TAB(_headerOffset + _firstSpacing - 1 + (_firstSpacing + _classIndex + _fourthSpacing + _rowHeight) * (index - 1) - valueText.Length), valueText)
                    valueText = ""
                    Print(_fileNumber, TAB(_headerOffset + _firstSpacing - 1 + _classIndex + CShort(_fourthSpacing / 2) + (_firstSpacing + _classIndex + _fourthSpacing + _rowHeight) * (index - 1) - valueText.Length), valueText)
            End Select

        Next

        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' For each of _matrixSize rows, formats four fractions as percentages, with "-0" shown as "
    ''' X". It joins each pair with seven spaces and the two pairs with five, then prints the result
    ''' as one text.
    ''' </summary>
    Private Sub PrintFourPercentColumns(ByRef values(,) As Double, ByVal decimals As Short)


        Dim index As Integer
        Dim firstText As String
        Dim secondText As String
        Dim thirdText As String
        Dim fourthText As String
        Dim percent As Double
        For index = 1 To _matrixSize
            percent = values(index, 1) * 100
            firstText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
            If firstText = "-0" Then firstText = "  X"
            percent = values(index, 2) * 100
            secondText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
            If secondText = "-" & "0" Then
                secondText = "  X"
            End If
            firstText = Trim(firstText) & "       " & Trim(secondText)
            percent = values(index, 3) * 100
            thirdText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
            If thirdText = "-" & "0" Then
                thirdText = "  X"
            End If
            percent = values(index, 4) * 100
            fourthText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
            If fourthText = "-" & "0" Then
                fourthText = "  X"
            End If
            secondText = Trim(thirdText) & "       " & Trim(fourthText)
            thirdText = firstText & "     " & secondText
            ' The start column subtracts the first pair's length plus nine, the same offset
            ' PrintPercentPairs uses.
            Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex + _fourthSpacing + _rowHeight - 3 + _columnStep * (index - 1) - (firstText & "       mm").Length), thirdText)
        Next

        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' For each column, prints values(index, 1) and values(index, 2) as percentages joined by seven
    ''' spaces.
    ''' </summary>
    Private Sub PrintCombinedPercent(ByRef values(,) As Double, ByVal decimals As Short)

        Dim index As Integer
        Dim firstText As String
        Dim secondText As String
        Dim percent As Double
        For index = 1 To _columnCount
            percent = values(index, 1) * 100
            firstText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
            If firstText = "-0" Then firstText = "  X"
            percent = values(index, 2) * 100
            secondText = Formatting.NumberFormatter.Tronca_S(percent, decimals)
            If secondText = "-" & "0" Then
                secondText = "  X"
            End If
            secondText = Trim(firstText) & "       " & Trim(secondText)
            If secondText = "-0" & "-" & "0" & "-" & "0" Then secondText = "    0       0       0"
            ' Subtracts the untrimmed first text's length plus one, so a first value with no
            ' surrounding spaces ends two columns before the base column.
            Print(_fileNumber, TAB(_headerOffset + _firstSpacing + _classIndex - 2 + _columnStep * (index - 1) - (firstText.Length + 1)), secondText)
        Next

        PrintLine(_fileNumber, "")

    End Sub

End Class
