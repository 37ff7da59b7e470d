Imports Printing

Partial Public NotInheritable Class ELST_3_2_GradiniP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the control arrays, reads the stone table into cboPietra_Lastra and starts with scheme 1.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shared loop counter: it walks the header fields, the stone records, the combo items and
        ' the input boxes in turn.
        Dim i As Integer
        Dim fileNum As Integer
        Dim nPietre As Integer
        ' Receives the header fields and the section marker, which are read and thrown away, and
        ' also each stone name.
        Dim messaggio2 As String = ""
        ' Every numeric field of a stone record passes through this variable before it goes to its
        ' setter.
        Dim valore As Double

        lblSigma2.Text = ChrW(&H3C3) 'sigma
        Tau2Label.Text = ChrW(&H3C4) 'tau
        lblSigma1.Text = ChrW(&H3C3) 'sigma
        Tau1Label.Text = ChrW(&H3C4) 'tau
        ' The footer label shows eta; the report prints it beside result box 6, and only for
        ' scheme 2.
        GetFooterLabel().Text = ChrW(&H3B7) 'eta
        lblGamma.Text = ChrW(&H3B3) 'gamma
        ' sollecitazioni da cui il calcolo ricava le tensioni: M(8) e M(9)
        R08Label.Text = "Taglio"
        R09Label.Text = "Momento"

        ' dati e risultati dall'indice 1, come li legge il calcolo
        _inputBoxes(1) = bnI01
        _inputBoxes(2) = bnI02
        _inputBoxes(3) = bnI03
        _inputBoxes(4) = bnI04
        _inputBoxes(5) = bnI05
        _inputBoxes(6) = bnI06
        _resultBoxes(1) = bnR01
        _resultBoxes(2) = bnR02
        _resultBoxes(3) = bnR03
        _resultBoxes(4) = bnR04
        _resultBoxes(5) = bnR05
        _resultBoxes(6) = bnR06
        ' Labels 1 to 6 name the six input boxes and labels 7 to 12 go with the same boxes. Both
        ' OnTypeClick and the report reach the second label of box i as index i + 6.
        _inputLabels(1) = G01Label
        _inputLabels(2) = G02Label
        _inputLabels(3) = G03Label
        _inputLabels(4) = G04Label
        _inputLabels(5) = G05Label
        _inputLabels(6) = G06Label
        _inputLabels(7) = G01aLabel
        _inputLabels(8) = G02aLabel
        _inputLabels(9) = G03aLabel
        _inputLabels(10) = G04aLabel
        _inputLabels(11) = G05aLabel
        _inputLabels(12) = G06aLabel
        ' nessuna immagine di fondo per gli schemi: un foglio vuoto delle misure della lavagna
        _backgroundBitmap = New Bitmap(pbLavagna.Width - 10, pbLavagna.Height - 10)

        ' tabella delle pietre: 10 campi di intestazione, il numero delle pietre, il segno di fine
        ' sezione, poi per ogni pietra nome, peso, resistenza a taglio, a flessione e tre coefficienti
        Try
            ' FreeFile returns a file number that is not in use, so the table does not clash with
            ' other files the program has open.
            fileNum = FreeFile()
            FileOpen(fileNum, Formatting.NumberFormatter.PathAuxF & StringTable.StringTable.GetString(188978), OpenMode.Input)
            ' The ten header fields are read in order and discarded, because Input reads the file
            ' strictly in sequence.
            For i = 1 To 10
                Input(fileNum, messaggio2)
            Next
            Input(fileNum, nPietre)
            Input(fileNum, messaggio2)
            ' ReDim with nPietre gives slots 0 to nPietre. Slot 0 stays empty, so stones occupy 1
            ' to nPietre, the same base that the combo handler's i + 1 relies on.
            ReDim _stones(nPietre)
            For i = 1 To nPietre
                _stones(i) = New SteelCatalog.SectionCatalog.SectionRecord
                ' Fields are read in the table's order and stored as follows: name to label,
                ' weight to width, shear strength to height, bending strength to depth, and the
                ' three coefficients to radius, perimeter and ratio.
                Input(fileNum, messaggio2) : _stones(i).SetLabel(messaggio2)
                Input(fileNum, valore) : _stones(i).SetWidth(valore)
                Input(fileNum, valore) : _stones(i).SetHeight(valore)
                Input(fileNum, valore) : _stones(i).SetDepth(valore)
                Input(fileNum, valore) : _stones(i).SetRadius(valore)
                Input(fileNum, valore) : _stones(i).SetPerimeter(valore)
                Input(fileNum, valore) : _stones(i).SetRatio(valore)
            Next
            FileClose(fileNum)
        Catch ex As Exception
            ' A read error closes the file, reports the table name with the error text, closes the
            ' form through the exit button, and leaves before any combo item or handler is set up.
            FileClose(fileNum)
            Dialogs.MessageDialogs.ShowFormattedMessage(2, StringTable.StringTable.GetString(188978), ex.Message)
            cmdESCI.PerformClick()
            Exit Sub
        End Try
        For i = 1 To nPietre
            ' Names longer than 32 characters are cut to 32 in the record itself, so the combo and
            ' the report's material line both show the shortened name.
            If _stones(i).GetLabel().Length > 32 Then _stones(i).SetLabel(_stones(i).GetLabel().Substring(0, 32))
            cboPietra_Lastra.Items.Add(_stones(i).GetLabel())
        Next

        cboDelta.SelectedIndex = 0
        ' Selecting item 0 runs the combo handler, which loads the allowable stresses of stone 1.
        cboPietra_Lastra.SelectedIndex = 0
        opZonaNo.Checked = True
        opQaccidentalemax.Checked = True
        ' Printing stays off until a check passes in cmdCALCOLA_Click.
        cmdSTAMPA.Enabled = False

        ' ogni dato cambiato cancella i risultati e riesamina i dati
        For i = 1 To 6
            AddHandler _inputBoxes(i).TextChanged, AddressOf OnDataChanged
        Next
        AddHandler bnC1.TextChanged, AddressOf OnDataChanged
        AddHandler bnC2.TextChanged, AddressOf OnDataChanged
        AddHandler bnC3.TextChanged, AddressOf OnDataChanged
        AddHandler bnC4.TextChanged, AddressOf OnDataChanged
        AddHandler bnM1.TextChanged, AddressOf OnDataChanged
        AddHandler bnM2.TextChanged, AddressOf OnDataChanged
        AddHandler cboDelta.SelectedIndexChanged, AddressOf OnDataChanged
        AddHandler opQaccidentalemax.CheckedChanged, AddressOf OnDataChanged

        ' Raising the click selects scheme 1, draws it and validates the data, so the form opens
        ' on the first scheme.
        opTipo1.PerformClick()
    End Sub

    ''' <summary>
    ''' Scheme 1 to 4 (the order of DrawScene and ComputeResults); shows the dimensions it reads.
    ''' </summary>
    Private Sub OnTypeClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opTipo1.Click, opTipo2.Click, opTipo3.Click, opTipo4.Click
        Dim i As Integer
        Dim nDati As Integer
        If sender Is opTipo1 Then
            ' nDati is how many dimensions the scheme reads. With scheme 4 (nDati = 4), boxes 1 to
            ' 4 and labels 1 to 4 and 7 to 10 stay visible. The hidden boxes are also left out of
            ' the report, which checks Visible.
            _activeIndex = 1 : nDati = 6
        ElseIf sender Is opTipo2 Then
            _activeIndex = 2 : nDati = 5
        ElseIf sender Is opTipo3 Then
            _activeIndex = 3 : nDati = 6
        Else
            _activeIndex = 4 : nDati = 4
        End If
        For i = 1 To 6
            _inputBoxes(i).Visible = (i <= nDati)
            _inputLabels(i).Visible = (i <= nDati)
            _inputLabels(i + 6).Visible = (i <= nDati)
        Next
        ' solo lo schema 2 calcola il rapporto di equilibrio
        gbEquilibrio.Visible = (_activeIndex = 2)

        ' Each scheme change draws on a fresh bitmap sized 10 pixels smaller than the board, which
        ' then replaces the picture box image.
        _outputBitmap = New Bitmap(pbLavagna.Width - 10, pbLavagna.Height - 10)
        Dim g As Graphics = Graphics.FromImage(_outputBitmap)
        Call DrawScene(_activeIndex, g)
        g.Dispose()
        pbLavagna.Image = _outputBitmap
        ' Switching scheme changes which data are read, so any shown results are cleared and the
        ' data checked again.
        Call OnDataChanged(sender, e)
    End Sub

    Private Sub OnDataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' After any change, a report needs a new passing check, so stale results cannot be
        ' printed.
        cmdSTAMPA.Enabled = False
        Call ClearResults()
        Call UpdateValidityStatus()
    End Sub

    ''' <summary>
    ''' With a seismic zone the reduction (cboDelta) and the live load criterion apply.
    ''' </summary>
    Private Sub OnSeismicZoneChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opZonaSi.CheckedChanged, opZonaNo.CheckedChanged
        pnlRiduzione.Visible = opZonaSi.Checked
        gbCriteri.Visible = opZonaSi.Checked
        Call OnDataChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Stone records are indexed from 1, so combo item 0 reads _stones(1).
    ''' </summary>
    Private Sub cboPietra_Lastra_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPietra_Lastra.SelectedIndexChanged
        Dim i As Integer = cboPietra_Lastra.SelectedIndex
        GetNumericBox3().Valore = _stones(i + 1).GetWidth()
        ' tensioni ammissibili: sigma = resistenza a flessione / coefficiente, tau = resistenza a
        ' taglio / due coefficienti
        GetNumericBox2().Valore = _stones(i + 1).GetDepth() / _stones(i + 1).GetRadius()
        GetNumericBox1().Valore = _stones(i + 1).GetHeight() / _stones(i + 1).GetPerimeter() / _stones(i + 1).GetRatio()
        Call OnDataChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Shows M(1), M(2), M(5), M(8) and M(9) and checks sigma and tau against the stone's limits.
    ''' </summary>
    Private Sub cmdCALCOLA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCALCOLA.Click
        ' Indices 0 to 9. M(0) is a flag that starts at 1, and indices 1 to 9 receive the results
        ' of ComputeResults.
        Dim M(9) As Double
        ' M(0) torna 0 solo se, nello schema 2, si risponde No alla domanda sull'equilibrio
        M(0) = 1
        Call ComputeResults(M)
        If M(0) = 0 Then
            Call ShowInvalidStatus()
            Exit Sub
        End If
        ' Result boxes 1 to 5 hold sigma, tau, M(5), shear and moment, the order the report reads
        ' them in.
        _resultBoxes(1).Valore = M(1)
        _resultBoxes(2).Valore = M(2)
        _resultBoxes(3).Valore = M(5)
        _resultBoxes(4).Valore = M(8)
        _resultBoxes(5).Valore = M(9)
        ' Both stresses are compared in absolute value, and a value equal to its limit passes.
        ' With sigma limit 24, a sigma of -24 passes and 24.1 fails.
        If Math.Abs(M(1)) <= GetNumericBox2().Valore AndAlso Math.Abs(M(2)) <= GetNumericBox1().Valore Then
            GetStatusLabel().Text = "VERIFICA SODDISFATTA"
            cmdSTAMPA.Enabled = True
        Else
            GetStatusLabel().Text = "VERIFICA NON SODDISFATTA"
            cmdSTAMPA.Enabled = False
        End If
    End Sub

    Private Sub cmdESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdESCI.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the report of the current scheme to the program folder and hands it to the editor.
    ''' </summary>
    Private Sub cmdSTAMPA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSTAMPA.Click
        Dim N, i As Integer
        ' Output mode truncates this fixed file, so each print replaces the previous report.
        Dim nomeFile As String = Formatting.NumberFormatter.drnPC & "Elab.erd"
        ' The option button of the active scheme provides the scheme name written in the report.
        Dim schema As Opzione.opzione = opTipo1
        If _activeIndex = 2 Then schema = opTipo2
        If _activeIndex = 3 Then schema = opTipo3
        If _activeIndex = 4 Then schema = opTipo4

        N = FreeFile()
        FileOpen(N, nomeFile, OpenMode.Output)
        ReportPrinter.PrintHeader(N, "")
        ReportPrinter.PrintLabeledLine(N, Me.Text, 0, True, False, 20, 20)
        ReportPrinter.scriviRigaVuota(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, gbTipo.Text & ": " & schema.Text, True)
        ReportPrinter.scriviRigaVuota(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, gbGeometria.Text, True)
        For i = 1 To 6
            If _inputBoxes(i).Visible Then
                ' The box label is padded with spaces to 26 columns, and the second label of the
                ' same box follows it.
                PrintValueLine(N, _inputLabels(i).Text & Space(26 - _inputLabels(i).Text.Length) & _inputLabels(i + 6).Text, _inputBoxes(i).Valore)
            End If
        Next i
        ReportPrinter.scriviRigaVuota(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, gbMateriali.Text & ": " & cboPietra_Lastra.Text, True)
        PrintValueLine(N, lblGamma.Text, GetNumericBox3().Valore)
        PrintValueLine(N, lblSigma1.Text, GetNumericBox2().Valore)
        PrintValueLine(N, Tau1Label.Text, GetNumericBox1().Valore)
        ReportPrinter.scriviRigaVuota(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, gbCarichi.Text, True)
        PrintValueLine(N, C1Label.Text, GetNumericBox5().Valore)
        PrintValueLine(N, C4Label.Text, GetTotalNumericBox().Valore)
        PrintValueLine(N, C2Label.Text, GetNumericBox4().Valore)
        If opZonaSi.Checked Then
            ReportPrinter.scriviRigaVuota(N, 1)
            ReportPrinter.PrintIndentedLine(N, 0, gbZonaSismica.Text, True)
            ' The reduction is printed by converting the combo text to a number with CDbl, which
            ' uses the current culture.
            PrintValueLine(N, lblZS1.Text, CDbl(cboDelta.Text))
        End If
        ReportPrinter.scriviRigaVuota(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, gbTensioni.Text, True)
        PrintValueLine(N, R01Label.Text & " " & lblSigma2.Text, _resultBoxes(1).Valore)
        PrintValueLine(N, R01Label.Text & " " & Tau2Label.Text, _resultBoxes(2).Valore)
        ' The M(5) line is skipped in scheme 2, which prints the eta line at the end instead.
        If _activeIndex <> 2 Then PrintValueLine(N, R05Label.Text, _resultBoxes(3).Valore)
        PrintValueLine(N, R08Label.Text, _resultBoxes(4).Valore)
        PrintValueLine(N, R09Label.Text, _resultBoxes(5).Valore)
        If _activeIndex = 2 Then PrintValueLine(N, GetFooterLabel().Text, _resultBoxes(6).Valore)
        ReportPrinter.scriviRigaVuota(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, GetStatusLabel().Text, True)
        ReportPrinter.scriviRigaVuota(N, 2)
        ReportPrinter.PrintSeparator(N)
        FileClose(N)

        ' Shell starts the editor path joined directly to the file name with normal focus, and
        ' returns without waiting for the editor.
        Shell(Formatting.NumberFormatter.EditorPath & nomeFile, AppWinStyle.NormalFocus)
    End Sub

    Private Sub PrintValueLine(ByVal N As Integer, ByVal testo As String, ByVal valore As Double)
        ' Each value line is indented 4. The text goes through FormatLine with 32, then one space,
        ' then the number formatted by FormatValue and passed to FitString with 8.
        ReportPrinter.PrintIndentedLine(N, 4, FormatLine(testo, 32, "") & Space(1) & ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(valore, -2), 8, 0), False)
    End Sub

End Class
