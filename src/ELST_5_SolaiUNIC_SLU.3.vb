' Writes the calculation report for the slab form to a text file through Visual Basic file-number
' I/O. WriteReportFile must run first: it opens the file, stores the handle in _fileNumber and
' writes the heading with material, brick, joist and slab data. WriteSupportSummary,
' WriteMomentTable and WriteReactionSummary then write their sections through that same open
' handle. Rows are built by writing a caption with Print, which leaves the line open, and letting
' a shared helper such as PrintSpans, PrintLoads or PrintRow complete the row.
Imports GARBETIA.Strutture
Imports GARBETIA.Costanti
Imports GARBETIA.General
Imports GARBETIA.MATEMAT
Imports Printing

Partial Public NotInheritable Class ELST_5_SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form


#Region "Variabili Globali"
    ''' <summary>
    ''' Chooses which of two lines the report heading prints after the note.
    ''' </summary>
    Dim _seismicZone As Boolean

#End Region


#Region "STAMPA RELAZIONE DI CALCOLO"
    ''' <summary>
    ''' Opens the report file and writes its heading; every other section writer depends on the
    ''' _fileNumber this leaves open.
    ''' </summary>
    Private Sub WriteReportFile()
        ' _reportCount counts calls to this method, so only the first call starts a new file and
        ' later calls continue one.
        _reportCount = CByte(_reportCount + 1)
        ' The first call opens the path from one string entry in Output mode, which truncates, and
        ' writes the two title lines. Every later call opens the path from a different entry in
        ' Append mode and skips the title.
        If _reportCount = 1 Then
            _fileNumber = FreeFile()
            FileOpen(_fileNumber, StringTable.StringTable.GetString(338282), OpenMode.Output)
            PrintLine(_fileNumber, StringTable.StringTable.GetString(338312))
            PrintLine(_fileNumber, "")
        Else
            _fileNumber = FreeFile()
            FileOpen(_fileNumber, StringTable.StringTable.GetString(338460), OpenMode.Append)
        End If
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, TAB(10), StringTable.StringTable.GetString(338490))
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, StringTable.StringTable.GetString(338562))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(338680))
        ' _checkResult is compared with a fixed string entry to choose one of two lines, so any
        ' other value prints the second line.
        If _checkResult = StringTable.StringTable.GetString(338798) Then
            PrintLine(_fileNumber, StringTable.StringTable.GetString(338804))
        Else
            PrintLine(_fileNumber, StringTable.StringTable.GetString(338876))
        End If
        PrintLine(_fileNumber, StringTable.StringTable.GetString(338958) & _note)
        If _seismicZone Then
            PrintLine(_fileNumber, StringTable.StringTable.GetString(339014))
        Else
            PrintLine(_fileNumber, StringTable.StringTable.GetString(339054))
        End If
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, StringTable.StringTable.GetString(339102))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(339230))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(339358) & cboTipoDiCls.Text)
        PrintLine(_fileNumber, StringTable.StringTable.GetString(339414) & cboTipoDiFerro.Text)
        PrintLine(_fileNumber, StringTable.StringTable.GetString(339470))
        ' This is the only call that uses 6 as the third FitString argument; every other heading
        ' value uses 0.
        PrintLine(_fileNumber, StringTable.StringTable.GetString(339604) & ReportPrinter.FitString(_brickLength.ToString(), 6, 6))
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, StringTable.StringTable.GetString(339660))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(339766))
        ' A cantilever on either side prints the per-support height and slab tables. Zero prints the
        ' single-value brick and joist block instead.
        If _cantileverSides <> 0 Then
            PrintLine(_fileNumber, StringTable.StringTable.GetString(339872))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(339958) & ReportPrinter.FitString(_joistWidth.ToString(), 6, 0))
            ' The spacing is multiplied by 100 before printing, so a value of 0.5 prints as 50.
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340040) & ReportPrinter.FitString((_joistSpacing * 100).ToString(), 6, 0))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340122))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340146) & ReportPrinter.FitString(_brickHeight.ToString(), 6, 0))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340228) & ReportPrinter.FitString(_slabThickness.ToString(), 6, 0))
            ' Print leaves the line open so PrintBorder can write the rest of the row.
            Print(_fileNumber, StringTable.StringTable.GetString(340310))
            PrintBorder(True, True)
            Print(_fileNumber, StringTable.StringTable.GetString(340390))
            ' The height and slab rows go through PrintLoads with 0 as its second argument and
            ' True as its third.
            PrintLoads(_cantileverHeights, 0, True)
            Print(_fileNumber, StringTable.StringTable.GetString(340470))
            PrintLoads(_cantileverSlabs, 0, True)
        Else
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340550))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340606) & ReportPrinter.FitString(_brickLength.ToString(), 6, 0))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340688) & ReportPrinter.FitString(_joistWidth.ToString(), 6, 0))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340770) & ReportPrinter.FitString((_joistSpacing * 100).ToString(), 6, 0))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340852) & ReportPrinter.FitString(_brickHeight.ToString(), 6, 0))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(340934) & ReportPrinter.FitString(_slabThickness.ToString(), 6, 0))
        End If
        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Writes the span row and the constraint row under one header. Each caption is written with
    ''' Print so that the helper after it completes the same line.
    ''' </summary>
    Private Sub WriteSupportSummary()
        PrintLine(_fileNumber, StringTable.StringTable.GetString(341016))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(341164))
        Print(_fileNumber, StringTable.StringTable.GetString(341312))
        PrintSpanCaptions(False)
        Print(_fileNumber, StringTable.StringTable.GetString(341336))
        ' The span values are printed with -2 as the PrintSpans numeric argument;
        ' WriteReactionSummary prints its span row the same way.
        PrintSpans(_spans, StringTable.StringTable.GetString(341416), -2, False)
        Print(_fileNumber, StringTable.StringTable.GetString(341438))
        PrintBorder(False, False)
        Print(_fileNumber, StringTable.StringTable.GetString(341466))
        PrintConstraints(_supports)
        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Prints two moment tables from arrays the caller fills. moments is indexed (support, column)
    ''' and momentPairs is indexed (span, column, 0 or 1). Both need a column dimension of at least
    ''' 2*_spanCount+2. With _spanCount = 3, columns 0–2 form the first block labelled 1–3, columns
    ''' 3–5 form the second block also labelled 1–3, and columns 6 and 7 are the two closing rows.
    ''' </summary>
    Private Sub WriteMomentTable(moments As Double(,), momentPairs As Double(,,))
        Dim row As Integer
        ' The buffers hold 11 values and are reused for every row, so _columnCount and _spanCount
        ' must not exceed 11.
        Dim values(10) As Double
        Dim values2(10) As Double
        Dim col As Integer, span As Integer

        PrintLine(_fileNumber, StringTable.StringTable.GetString(341546))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(341740))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(341934))
        ' TAB(40) moves the output to column 40 so that the support captions line up over the
        ' value columns.
        Print(_fileNumber, StringTable.StringTable.GetString(342090), TAB(40), "")
        PrintSupportCaptions(False)
        For span = 0 To _spanCount - 1
            Print(_fileNumber, StringTable.StringTable.GetString(342142) & (span + 1).ToString() & StringTable.StringTable.GetString(342200))
            For row = 0 To _columnCount - 1
                values(row) = moments(row, span)
            Next
            PrintRow(values, -3)
        Next
        For span = _spanCount To 2 * _spanCount - 1
            ' Subtracting _spanCount restarts the printed numbering at 1 for the second block of
            ' columns.
            Print(_fileNumber, StringTable.StringTable.GetString(342224) & (span - _spanCount + 1).ToString() & StringTable.StringTable.GetString(342288))
            For row = 0 To _columnCount - 1
                values(row) = moments(row, span)
            Next
            PrintRow(values, -3)
        Next
        Print(_fileNumber, StringTable.StringTable.GetString(342306))
        ' The last two rows of the first table read the single columns 2*_spanCount and
        ' 2*_spanCount+1.
        For row = 0 To _columnCount - 1
            values(row) = moments(row, 2 * _spanCount)
        Next
        PrintRow(values, -3)
        Print(_fileNumber, StringTable.StringTable.GetString(342386))
        For row = 0 To _columnCount - 1
            values(row) = moments(row, 2 * _spanCount + 1)
        Next
        PrintRow(values, -3)

        ' The second table is laid out by span instead of by support. Each cell combines the two
        ' values stored under third index 0 and third index 1 of momentPairs.
        Print(_fileNumber, StringTable.StringTable.GetString(342466), TAB(40), "")
        PrintSpanCaptions(False)
        For span = 0 To _spanCount - 1
            Print(_fileNumber, StringTable.StringTable.GetString(342530) & (span + 1).ToString() & StringTable.StringTable.GetString(342588))
            For col = 0 To _spanCount - 1
                values(col) = momentPairs(col, span, 0)
                values2(col) = momentPairs(col, span, 1)
            Next
            PrintValuePairs(values, values2, -3, False)
        Next
        For span = _spanCount To 2 * _spanCount - 1
            Print(_fileNumber, StringTable.StringTable.GetString(342612) & (span - _spanCount + 1).ToString() & StringTable.StringTable.GetString(342676))
            For col = 0 To _spanCount - 1
                values(col) = momentPairs(col, span, 0)
                values2(col) = momentPairs(col, span, 1)
            Next
            PrintValuePairs(values, values2, -3, False)
        Next
        Print(_fileNumber, StringTable.StringTable.GetString(342694))
        For col = 0 To _spanCount - 1
            values(col) = momentPairs(col, 2 * _spanCount, 0)
            values2(col) = momentPairs(col, 2 * _spanCount, 1)
        Next
        PrintValuePairs(values, values2, -3, False)
        Print(_fileNumber, StringTable.StringTable.GetString(342774))
        For col = 0 To _spanCount - 1
            values(col) = momentPairs(col, 2 * _spanCount + 1, 0)
            values2(col) = momentPairs(col, 2 * _spanCount + 1, 1)
        Next
        PrintValuePairs(values, values2, -3, False)
        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Writes the support row and the span row of the reaction section. It uses the same
    ''' caption-then-helper pattern and the same open file as the other section writers.
    ''' </summary>
    Private Sub WriteReactionSummary()
        PrintLine(_fileNumber, StringTable.StringTable.GetString(342854))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(342932))
        Print(_fileNumber, StringTable.StringTable.GetString(343010))
        PrintSupportCaptions(False)
        Print(_fileNumber, StringTable.StringTable.GetString(343034))
        ' The support values are printed with 0 as the PrintSupports numeric argument, while the
        ' span rows in this file use -2.
        PrintSupports(_supports, StringTable.StringTable.GetString(343114), 0)
        Print(_fileNumber, StringTable.StringTable.GetString(343136))
        PrintSpanCaptions(False)
        Print(_fileNumber, StringTable.StringTable.GetString(343160))
        PrintSpans(_spans, StringTable.StringTable.GetString(343240), -2, False)
        ' The cantilever length row appears only in the same mode that printed the cantilever data
        ' in the report heading.
        If _cantileverSides <> 0 Then
            Print(_fileNumber, StringTable.StringTable.GetString(343272))
            PrintBorder(False, True)
            Print(_fileNumber, StringTable.StringTable.GetString(343320))
            PrintLoads(_cantileverLengths, -2, False)
        End If
        PrintLine(_fileNumber, "")
    End Sub
#End Region


End Class
