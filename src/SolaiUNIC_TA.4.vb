Imports System.Math

' Accessors, handlers and report columns of the window; the same members of its twin
' SolaiUNIC_SLU (same controls, same report layout) are the model.
Partial Public NotInheritable Class SolaiUNIC_TA
    Inherits System.Windows.Forms.Form

#Region "Controlli"
    ' The designer's accessors stand for the declared controls; NumericField2..7 follow the
    ' declaration order BoxL1, BoxL3, BoxL5, BoxL6, BoxL2, BoxL4 (spans 1..6 left to right).
    Private Sub SetNumericField1(ByVal c As BoxNumerico.BoxNumerico)
        ' Each setter and getter in this region only stores or returns one designer field. The
        ' number in an accessor's name is its slot, not a span or bay number, so check which field
        ' it touches.
        BoxNCampate = c
    End Sub
    Private Sub SetNumericField2(ByVal c As BoxNumerico.BoxNumerico)
        BoxL1 = c
    End Sub
    Private Sub SetNumericField3(ByVal c As BoxNumerico.BoxNumerico)
        BoxL3 = c
    End Sub
    Private Sub SetNumericField4(ByVal c As BoxNumerico.BoxNumerico)
        BoxL5 = c
    End Sub
    Private Sub SetNumericField5(ByVal c As BoxNumerico.BoxNumerico)
        BoxL6 = c
    End Sub
    Private Sub SetNumericField6(ByVal c As BoxNumerico.BoxNumerico)
        BoxL2 = c
    End Sub
    Private Sub SetNumericField7(ByVal c As BoxNumerico.BoxNumerico)
        BoxL4 = c
    End Sub
    Private Sub SetNumericField8(ByVal c As BoxNumerico.BoxNumerico)
        BoxB1 = c
    End Sub
    Private Sub SetNumericField9(ByVal c As BoxNumerico.BoxNumerico)
        BoxB2 = c
    End Sub
    Private Sub SetNumericField10(ByVal c As BoxNumerico.BoxNumerico)
        BoxB3 = c
    End Sub
    Private Sub SetNumericField11(ByVal c As BoxNumerico.BoxNumerico)
        BoxB4 = c
    End Sub
    Private Sub SetNumericField12(ByVal c As BoxNumerico.BoxNumerico)
        BoxB5 = c
    End Sub
    Private Sub SetNumericField13(ByVal c As BoxNumerico.BoxNumerico)
        BoxB6 = c
    End Sub
    Private Sub SetNumericField14(ByVal c As BoxNumerico.BoxNumerico)
        BoxB7 = c
    End Sub
    Private Sub SetNumericField15(ByVal c As BoxNumerico.BoxNumerico)
        ' Slot 15 is CR2 and slot 16 is CR1, the reverse of the numbering used by _loadBoxes.
        CR2 = c
    End Sub
    Private Sub SetNumericField16(ByVal c As BoxNumerico.BoxNumerico)
        CR1 = c
    End Sub
    Private Sub SetCr3(ByVal c As BoxNumerico.BoxNumerico)
        CR3 = c
    End Sub
    Private Sub SetCr4(ByVal c As BoxNumerico.BoxNumerico)
        CR4 = c
    End Sub
    Private Sub SetBoxSd1(ByVal c As BoxNumerico.BoxNumerico)
        BoxSD1 = c
    End Sub
    Private Sub SetBoxSd2(ByVal c As BoxNumerico.BoxNumerico)
        BoxSD2 = c
    End Sub
    Private Sub SetBoxSd3(ByVal c As BoxNumerico.BoxNumerico)
        BoxSD3 = c
    End Sub
    Private Sub SetBoxSd4(ByVal c As BoxNumerico.BoxNumerico)
        BoxSD4 = c
    End Sub
    Private Sub SetBoxSs1(ByVal c As BoxNumerico.BoxNumerico)
        BoxSS1 = c
    End Sub
    Private Sub SetBoxSs2(ByVal c As BoxNumerico.BoxNumerico)
        BoxSS2 = c
    End Sub
    Private Sub SetBoxSs3(ByVal c As BoxNumerico.BoxNumerico)
        BoxSS3 = c
    End Sub
    Private Sub SetBoxSs4(ByVal c As BoxNumerico.BoxNumerico)
        BoxSS4 = c
    End Sub
    Private Sub SetButton3(ByVal c As System.Windows.Forms.Button)
        button3 = c
    End Sub
    Private Sub SetButton4(ByVal c As System.Windows.Forms.Button)
        Button4 = c
    End Sub
    Private Sub SetButton2(ByVal c As System.Windows.Forms.Button)
        button2 = c
    End Sub
    Private Sub SetButton0(ByVal c As System.Windows.Forms.Button)
        button0 = c
    End Sub
    Private Sub SetRadioOptionA(ByVal c As Opzione.opzione)
        ' Option A is ZonaNo and option B is ZonaSi; OnFormLoad checks A, so the window opens on
        ' the No choice.
        ZonaNo = c
    End Sub
    Private Sub SetRadioOptionB(ByVal c As Opzione.opzione)
        ZonaSi = c
    End Sub
    Private Sub SetNoteLabel(ByVal c As System.Windows.Forms.Label)
        Nota = c
    End Sub

    ''' <summary>
    ''' The getters mirror the setters slot for slot, so a slot reassigned above must be changed
    ''' here too.
    ''' </summary>
    Private Function GetNumericField1() As BoxNumerico.BoxNumerico
        Return BoxNCampate
    End Function
    Private Function GetNumericField2() As BoxNumerico.BoxNumerico
        Return BoxL1
    End Function
    Private Function GetNumericField3() As BoxNumerico.BoxNumerico
        Return BoxL3
    End Function
    Private Function GetNumericField4() As BoxNumerico.BoxNumerico
        Return BoxL5
    End Function
    Private Function GetNumericField5() As BoxNumerico.BoxNumerico
        Return BoxL6
    End Function
    Private Function GetNumericField6() As BoxNumerico.BoxNumerico
        Return BoxL2
    End Function
    Private Function GetNumericField7() As BoxNumerico.BoxNumerico
        Return BoxL4
    End Function
    Private Function GetNumericField8() As BoxNumerico.BoxNumerico
        Return BoxB1
    End Function
    Private Function GetNumericField9() As BoxNumerico.BoxNumerico
        Return BoxB2
    End Function
    Private Function GetNumericField10() As BoxNumerico.BoxNumerico
        Return BoxB3
    End Function
    Private Function GetNumericField11() As BoxNumerico.BoxNumerico
        Return BoxB4
    End Function
    Private Function GetNumericField12() As BoxNumerico.BoxNumerico
        Return BoxB5
    End Function
    Private Function GetNumericField13() As BoxNumerico.BoxNumerico
        Return BoxB6
    End Function
    Private Function GetNumericField14() As BoxNumerico.BoxNumerico
        Return BoxB7
    End Function
    Private Function GetNumericField15() As BoxNumerico.BoxNumerico
        Return CR2
    End Function
    Private Function GetNumericField16() As BoxNumerico.BoxNumerico
        Return CR1
    End Function
    Private Function GetCr3() As BoxNumerico.BoxNumerico
        Return CR3
    End Function
    Private Function GetCr4() As BoxNumerico.BoxNumerico
        Return CR4
    End Function
    Private Function GetBoxSd1() As BoxNumerico.BoxNumerico
        Return BoxSD1
    End Function
    Private Function GetBoxSd2() As BoxNumerico.BoxNumerico
        Return BoxSD2
    End Function
    Private Function GetBoxSd3() As BoxNumerico.BoxNumerico
        Return BoxSD3
    End Function
    Private Function GetBoxSd4() As BoxNumerico.BoxNumerico
        Return BoxSD4
    End Function
    Private Function GetBoxSs1() As BoxNumerico.BoxNumerico
        Return BoxSS1
    End Function
    Private Function GetBoxSs2() As BoxNumerico.BoxNumerico
        Return BoxSS2
    End Function
    Private Function GetBoxSs3() As BoxNumerico.BoxNumerico
        Return BoxSS3
    End Function
    Private Function GetBoxSs4() As BoxNumerico.BoxNumerico
        Return BoxSS4
    End Function
    Private Function GetButton3() As System.Windows.Forms.Button
        Return button3
    End Function
    Private Function GetButton4() As System.Windows.Forms.Button
        Return Button4
    End Function
    Private Function GetButton2() As System.Windows.Forms.Button
        Return button2
    End Function
    Private Function GetButton0() As System.Windows.Forms.Button
        Return button0
    End Function
    Private Function GetRadioOptionA() As Opzione.opzione
        Return ZonaNo
    End Function
    Private Function GetRadioOptionB() As Opzione.opzione
        Return ZonaSi
    End Function
    Private Function GetNoteLabel() As System.Windows.Forms.Label
        Return Nota
    End Function
#End Region

#Region "Gestione form"
    ''' <summary>
    ''' Runs once when the window loads. It builds the 1-based control arrays that the handlers and
    ''' the report code index, then sets the combos and the starting loads.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The arrays are used from index 1; they must be filled before the combos below raise
        ' RecalculateSelfWeight.
        _lengthBoxes(1) = BoxL1
        _lengthBoxes(2) = BoxL2
        _lengthBoxes(3) = BoxL3
        _lengthBoxes(4) = BoxL4
        _lengthBoxes(5) = BoxL5
        _lengthBoxes(6) = BoxL6
        ' There are seven width boxes but only six length boxes.
        _widthBoxes(1) = BoxB1
        _widthBoxes(2) = BoxB2
        _widthBoxes(3) = BoxB3
        _widthBoxes(4) = BoxB4
        _widthBoxes(5) = BoxB5
        _widthBoxes(6) = BoxB6
        _widthBoxes(7) = BoxB7
        _sdBoxes(1) = BoxSD1
        _sdBoxes(2) = BoxSD2
        _sdBoxes(3) = BoxSD3
        _sdBoxes(4) = BoxSD4
        _ssBoxes(1) = BoxSS1
        _ssBoxes(2) = BoxSS2
        _ssBoxes(3) = BoxSS3
        _ssBoxes(4) = BoxSS4
        ' Index n of _loadBoxes is CRn: load 1 is the self weight filled by RecalculateSelfWeight,
        ' and loads 2 to 4 mirror the three load dialogs.
        _loadBoxes(1) = CR1
        _loadBoxes(2) = CR2
        _loadBoxes(3) = CR3
        _loadBoxes(4) = CR4

        ' Each SelectedIndex must exist in its combo or ArgumentOutOfRangeException is raised; the
        ' highest index used here, 4, needs five items.
        cboTipoDiCls.SelectedIndex = 1
        cboTipoDiFerro.SelectedIndex = 3
        ' Setting this index, when it changes, raises RecalculateSelfWeight while cboSolettina may
        ' still hold its earlier entry. The next line raises the event again, so CR1 ends up
        ' computed from both final choices.
        cboTavellone.SelectedIndex = 2
        cboSolettina.SelectedIndex = 1
        cboSolettina_Sbalzo_D.SelectedIndex = 4
        cboSolettina_Sbalzo_S.SelectedIndex = 4
        cboTavellone_Sbalzo_D.SelectedIndex = 2
        cboTavellone_Sbalzo_S.SelectedIndex = 2
        ' The window starts with the non-seismic option selected.
        GetRadioOptionA().Checked = True

        ' The loads shown come from each dialog's current carico before any dialog has been
        ' opened.
        _loadBoxes(2).Valore = _deadLoadsA.carico
        _loadBoxes(3).Valore = _deadLoadsB.carico
        _loadBoxes(4).Valore = _liveLoadsLegacy.carico
        ' A single span is the starting configuration.
        GetNumericField1().Valore = 1
    End Sub

    ' Peso proprio del solaio (CR1) dal tavellone e dalla soletta scelti.
    Private Sub RecalculateSelfWeight(ByVal sender As Object, ByVal e As EventArgs) Handles cboTavellone.SelectedIndexChanged, cboSolettina.SelectedIndexChanged
        ' If the event fires before OnFormLoad has filled _loadBoxes, the box is Nothing and the
        ' handler returns without computing anything.
        If _loadBoxes(1) Is Nothing Then Exit Sub
        ' Both combo texts go to the shared SolaiUNIC_SLU routine. The four-argument RoundValue
        ' then rounds the result with step 5, position 0 and method 1 before it is shown in CR1.
        _loadBoxes(1).Valore = Formatting.NumberFormatter.RoundValue(SolaiUNIC_SLU.ComputeSectionLoad(cboTavellone.Text, cboSolettina.Text), 5, 0, 1)
    End Sub

    Private Sub OpenDeadLoadsADialog(ByVal sender As Object, ByVal e As EventArgs) Handles button2.Click
        ' ShowDialog blocks until the dialog closes, and carico is then copied back whichever
        ' button closed it, so the box always matches the dialog's value. The same dialog object
        ' is reopened each time, so it keeps its state between uses.
        _deadLoadsA.ShowDialog()
        _loadBoxes(2).Valore = _deadLoadsA.carico
    End Sub
    Private Sub OpenDeadLoadsBDialog(ByVal sender As Object, ByVal e As EventArgs) Handles button3.Click
        _deadLoadsB.ShowDialog()
        _loadBoxes(3).Valore = _deadLoadsB.carico
    End Sub
    Private Sub OpenLiveLoadsDialog(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        _liveLoadsLegacy.ShowDialog()
        _loadBoxes(4).Valore = _liveLoadsLegacy.carico
    End Sub
    Private Sub OpenCommonDataDialog(ByVal sender As Object, ByVal e As EventArgs) Handles button0.Click
        ' No load box depends on this dialog, so nothing is copied back after it closes.
        _commonLoads.ShowDialog()
    End Sub

    Private Sub OnCalculateClick(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCalcola.Click
        GenerateReport()
    End Sub
    Private Sub OnExitClick(ByVal sender As Object, ByVal e As EventArgs) Handles cmdEsci.Click
        ' The dialogs live as long as the window and are released here.
        _liveLoadsLegacy.Dispose()
        _deadLoadsA.Dispose()
        _deadLoadsB.Dispose()
        _commonLoads.Dispose()
        Me.Close()
    End Sub
#End Region

#Region "Funzioni"
    ' Momento (negativo) e taglio all'incastro di uno sbalzo di luce L con carico permanente g,
    ' accidentale q e carico d'estremità P; Mv e Mh sono il momento con e senza l'accidentale.
    ' In zona sismica si aggiungono 0.4 dei carichi verticali (l'accidentale per un terzo).
    Private Sub ComputeCantilever(ByVal g As Double, ByVal q As Double, ByVal P As Double, ByVal L As Double, ByRef M As Double, ByRef T As Double, ByRef Mv As Double, ByRef Mh As Double)
        ' _seismicZone picks the formulas. For non-negative loads and length, both branches give a
        ' negative M and a positive T.
        If _seismicZone Then
            ' Example: g=3, q=2, P=1, L=2 gives the static part 5·4/2 + 1·2 = 12 before the
            ' seismic share is added.
            M = (g + q) * Pow(L, 2) / 2 + P * L
            ' The seismic share takes 0.4 of g plus a third of q: 0.4·(3+0.667)·4/2 + 0.4·2 =
            ' 3.73, so M becomes -15.73 in the example.
            M = M + 0.4 * (g + q / 3) * Pow(L, 2) / 2 + 0.4 * P * L
            ' Mv always holds the same value as M, in both branches.
            M = -M : Mv = M
            ' Here the 0.4 terms are subtracted, not added: in the example Mh = -(6 + 2 - 2.4 -
            ' 0.8) = -4.8.
            Mh = -(g * Pow(L, 2) / 2 + P * L - 0.4 * g * Pow(L, 2) / 2 - 0.4 * P * L)
            ' Shear gets the same seismic share: 11 + 0.4·3.667·2 + 0.4 = 14.33 in the example.
            T = (g + q) * L + P + 0.4 * (g + q / 3) * L + 0.4 * P
        Else
            ' Same example without seismic action: M = Mv = -12.
            M = -((g + q) * Pow(L, 2) / 2 + P * L) : Mv = M
            ' Mh keeps only g and P: -(3·4/2 + 2) = -8, and T is then 5·2 + 1 = 11.
            Mh = -(g * Pow(L, 2) / 2 + P * L)
            T = (g + q) * L + P
        End If
    End Sub

    ' Divisore di q·L² del momento minimo di campata secondo la luce.
    Private Function MomentCoefficient(ByVal L As Double) As Double
        ' The divisor comes from the table of the twin SolaiUNIC_SLU, so both windows use the same
        ' values.
        Return SolaiUNIC_SLU.GetTableValue(L)
    End Function
#End Region

#Region "Colonne della relazione"
    ' Titoli delle campate; True per la tabella dei ferri.
    Private Sub PrintHeader(ByVal ferri As Boolean)
        ' Str puts a leading space before a positive number, so span 1's title is the table text
        ' followed by " 1".
        Dim I As Short, Titolo As String
        For I = 1 To SpanCount
            Titolo = StringTable.StringTable.GetString(400314) & Str(I)
            If ferri Then
                ' Each title is centred on its column: the centre position minus half the title
                ' length. CShort rounds halves to even, so a length of 5 takes off 2 and a length
                ' of 7 takes off 4.
                Print(OutputFile, TAB(MarginLeft + ColumnWidth + ColumnGap + CellPadding + CShort(RowOffset / 2) + ColumnStep * (I - 1) - CShort(Titolo.Length / 2)), Titolo)
            Else
                Print(OutputFile, TAB(_baseX + _cellWidth + CShort(_cellGap / 2) + (_cellWidth + _cellGap) * (I - 1) - CShort(Titolo.Length / 2)), Titolo)
            End If
        Next I
        ' Ends the header line. TAB in the Visual Basic file Print moves to the next line when the
        ' target column is already passed, so overlapping titles break the row.
        PrintLine(OutputFile, "")
    End Sub

    ' Titoli degli appoggi.
    Private Sub PrintColumnTitles(ByVal ferri As Boolean)
        Dim I As Short, Titolo As String
        For I = 1 To SupportCount
            Titolo = StringTable.StringTable.GetString(400332) & Str(I)
            If ferri Then
                Print(OutputFile, TAB(MarginLeft + ColumnWidth + CShort(ColumnGap / 2) + ColumnStep * (I - 1) - CShort(Titolo.Length / 2)), Titolo)
            Else
                ' In the plain layout each support centres on its own cell; with the sample
                ' numbers above, support 1 centres at column 15 and support 2 at column 29.
                Print(OutputFile, TAB(_baseX + CShort(_cellWidth / 2) + (_cellWidth + _cellGap) * (I - 1) - CShort(Titolo.Length / 2)), Titolo)
            End If
        Next I
        PrintLine(OutputFile, "")
    End Sub

    ' Un valore per campata; con aCapo <> 0 la riga resta aperta.
    Private Sub PrintRow(ByRef Valori() As Double, ByVal NDec As Short, ByVal aCapo As Short)
        Dim I As Short, Valore As String
        For I = 1 To SpanCount
            ' Values are right-aligned: TAB goes to the column end minus the text length, so the
            ' last character always lands just before that end.
            Valore = Formatting.NumberFormatter.Tronca_S(Valori(I), NDec)
            Print(OutputFile, TAB(_baseX + _cellWidth + _cellGap - 1 + (_cellWidth + _cellGap) * (I - 1) - Valore.Length), Valore)
        Next I
        ' A non-zero aCapo leaves the line open so the caller can print more on it.
        If aCapo = 0 Then PrintLine(OutputFile, "")
    End Sub

    ' Un valore per appoggio.
    Private Sub PrintSupportRow(ByRef Valori() As Double, ByVal NDec As Short)
        Dim I As Short, Valore As String
        For I = 1 To SupportCount
            Valore = Formatting.NumberFormatter.Tronca_S(Valori(I), NDec)
            ' The right edge is the end of support I's cell, not the gap after it as in PrintRow.
            Print(OutputFile, TAB(_baseX + _cellWidth - 1 + (_cellWidth + _cellGap) * (I - 1) - Valore.Length), Valore)
        Next I
        PrintLine(OutputFile, "")
    End Sub

    ' Titoli degli sbalzi: sul primo appoggio (1), sull'ultimo (2) o su entrambi (3).
    Private Sub PrintCantileverHeader()
        ' With no cantilever not even the line break is written, so the report gains no empty
        ' line.
        If _cantileverSides = 0 Then Exit Sub
        Dim I As Short, Titolo As String
        For I = 1 To SupportCount
            ' When SupportCount is 1 and _cantileverSides is 2, this test fails and the ElseIf
            ' below gives the single support the end-cantilever title.
            If I = 1 And (_cantileverSides = 1 Or _cantileverSides = 3) Then
                Titolo = StringTable.StringTable.GetString(400352)
            ElseIf I = SupportCount And (_cantileverSides = 2 Or _cantileverSides = 3) Then
                Titolo = StringTable.StringTable.GetString(400382)
            Else
                Titolo = StringTable.StringTable.GetString(400412)
            End If
            Print(OutputFile, TAB(_baseX + CShort(_cellWidth / 2) + (_cellWidth + _cellGap) * (I - 1) - CShort(Titolo.Length / 2)), Titolo)
        Next I
        PrintLine(OutputFile, "")
    End Sub

    ' Valori(1) e Valori(2) sotto i titoli degli sbalzi.
    Private Sub PrintCantileverRow(ByRef Valori() As Double, ByVal NDec As Short)
        If _cantileverSides = 0 Then Exit Sub
        Dim I As Short, Valore As String
        For I = 1 To SupportCount
            If I = 1 And (_cantileverSides = 1 Or _cantileverSides = 3) Then
                ' Valori(1) belongs to the first support and Valori(2) to the last; supports
                ' between them get table text 400418.
                Valore = Formatting.NumberFormatter.Tronca_S(Valori(1), NDec)
            ElseIf I = SupportCount And (_cantileverSides = 2 Or _cantileverSides = 3) Then
                Valore = Formatting.NumberFormatter.Tronca_S(Valori(2), NDec)
            Else
                Valore = StringTable.StringTable.GetString(400418)
            End If
            ' Aligned one column further left than PrintSupportRow.
            Print(OutputFile, TAB(_baseX + _cellWidth - 2 + (_cellWidth + _cellGap) * (I - 1) - Valore.Length), Valore)
        Next I
        PrintLine(OutputFile, "")
    End Sub

    ' Tabella dei ferri: un valore per appoggio, vuoto se nullo.
    Private Sub PrintSupportValues(ByRef Valori() As Double, ByVal NDec As Short)
        Dim I As Short, Valore As String
        For I = 1 To SupportCount
            ' An exact zero prints nothing, so supports without bars stay blank in the bar table.
            If Valori(I) = 0 Then
                Valore = ""
            Else
                ' Trim removes any surrounding spaces, so the right alignment counts only visible
                ' characters.
                Valore = Trim(Formatting.NumberFormatter.Tronca_S(Valori(I), NDec))
            End If
            Print(OutputFile, TAB(MarginLeft + ColumnWidth + ColumnGap - 2 + ColumnStep * (I - 1) - Valore.Length), Valore)
        Next I
        PrintLine(OutputFile, "")
    End Sub

    ' Tabella dei ferri: un valore per campata, vuoto se nullo.
    Private Sub PrintSpanValues(ByRef Valori() As Double, ByVal NDec As Short)
        Dim I As Short, Valore As String
        For I = 1 To SpanCount
            If Valori(I) = 0 Then
                Valore = ""
            Else
                Valore = Formatting.NumberFormatter.Tronca_S(Valori(I), NDec)
            End If
            Print(OutputFile, TAB(MarginLeft + ColumnWidth + ColumnGap + CellPadding + RowOffset - 3 + ColumnStep * (I - 1) - Valore.Length), Valore)
        Next I
        PrintLine(OutputFile, "")
    End Sub

    Private Sub PrintSpanLengths(ByRef Valori() As Double, ByVal NDec As Short)
        ' Identical to PrintSpanValues, including the blank cells for zero.
        PrintSpanValues(Valori, NDec)
    End Sub

    ' Tabella dei ferri: le due lunghezze (m, stampate in cm) di ciascuna campata.
    Private Sub PrintSpanTwoValueRows(ByRef Risul As Double(,), ByVal NDec As Short)
        Dim I As Short, Ris1, Ris2, Ris3 As String
        For I = 1 To SpanCount
            ' Risul holds metres, and multiplying by 100 turns them into centimetres, so 0.35
            ' becomes 35 before formatting.
            Ris1 = Formatting.NumberFormatter.Tronca_S(Risul(I, 1) * 100, NDec)
            If Ris1 = StringTable.StringTable.GetString(400424) Then Ris1 = StringTable.StringTable.GetString(400430)
            Ris1 = Trim(Ris1) & StringTable.StringTable.GetString(400446) & StringTable.StringTable.GetString(400438)
            Ris2 = Formatting.NumberFormatter.Tronca_S(Risul(I, 2) * 100, NDec)
            If Ris2 = StringTable.StringTable.GetString(400462) Then Ris2 = StringTable.StringTable.GetString(400468)
            Ris2 = StringTable.StringTable.GetString(400452) & StringTable.StringTable.GetString(400476) & Trim(Ris2)
            ' Ris3 puts the first value, a table separator and the second value on one string.
            Ris3 = Ris1 & StringTable.StringTable.GetString(400482) & Ris2
            ' Alignment is computed from Ris1 plus the length of text 400490, not from Ris3. The
            ' point after the first value therefore sits at a fixed column, and the second value
            ' extends to the right.
            Print(OutputFile, TAB(MarginLeft + ColumnWidth + ColumnGap + CellPadding + RowOffset - 3 + ColumnStep * (I - 1) - (Ris1 & StringTable.StringTable.GetString(400490)).Length), Ris3)
        Next I
        PrintLine(OutputFile, "")
    End Sub

    ' Tabella dei ferri: Valori(1) sul primo appoggio, Valori(2) sull'ultimo.
    Private Sub PrintCantileverValues(ByRef Valori() As Double, ByVal NDec As Short)
        Dim I As Short, Valore As String
        For I = 1 To SupportCount
            ' Select Case tests its cases in order, so when SupportCount is 1 only Case 1 matches
            ' and Valori(2) is never printed.
            Select Case I
                Case 1
                    ' Unlike PrintCantileverRow, this does not read _cantileverSides; it always
                    ' prints both end values, zeros included.
                    Valore = Formatting.NumberFormatter.Tronca_S(Valori(1), NDec)
                Case SupportCount
                    Valore = Formatting.NumberFormatter.Tronca_S(Valori(2), NDec)
                Case Else
                    Valore = ""
            End Select
            Print(OutputFile, TAB(MarginLeft + ColumnWidth + ColumnGap - 2 + ColumnStep * (I - 1) - Valore.Length), Valore)
        Next I
        PrintLine(OutputFile, "")
    End Sub
#End Region

End Class
