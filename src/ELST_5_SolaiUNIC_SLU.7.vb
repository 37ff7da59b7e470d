Partial Public NotInheritable Class ELST_5_SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

#Region "CALCOLO"
    ''' <summary>
    ''' Trave continua allo SLU: momenti sugli appoggi per i casi unitari (ComputeUnitCases), carichi
    ''' delle combinazioni (FillLoadTables), momenti sugli appoggi di ogni combinazione allo SLU
    ''' (_ultimateSupportMoments) e in esercizio (_serviceSupportMoments); poi la relazione, passata all'editor.
    ''' </summary>
    Private Sub cmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcola.Click
        Dim i, c As Integer
        Dim moments(,) As Double
        Dim momentPairs(,,) As Double

        ' colonne della relazione
        _leftMargin = 40 : _cellWidth = 8 : _cellGap = 8
        _wideMargin = 26 : _wideWidth1 = 6 : _wideWidth2 = 4 : _wideWidth3 = 6 : _wideWidth4 = 8
        _columnStep = _wideWidth4 + _wideWidth1 + _wideWidth2 + _wideWidth3

        _spanCount = spanCountBox.ValoreIntero
        If _spanCount < 1 OrElse _spanCount > _maxSpans Then
            MsgBox("Solai insufficienti per il modello prescelto.", MsgBoxStyle.Exclamation, "Attenzione!")
            Exit Sub
        End If
        _columnCount = _spanCount + 1
        _seismicZone = GetSecondaryOption().Checked

        For i = 0 To _spanCount
            _supports(i) = New Appoggio With {.Larghezza = _supportWidthBoxes(i).Valore}
        Next
        ' estremi: Incastro sinistro (GetOption2) e destro (GetOption3)
        _supports(0).Vincolo = If(_constraintOptions(1).Checked, 1, 0)
        _supports(_spanCount).Vincolo = If(_constraintOptions(2).Checked, 1, 0)
        For i = 0 To _spanCount - 1
            ' luce netta tra i fili: 5 m tra appoggi di 30 e 40 cm danno 4,65 m
            _spans(i) = New Campata With {.Lunghezza = _spanLengthBoxes(i).Valore, _
                                          .LunghezzaNetta = _spanLengthBoxes(i).Valore - (_supportWidthBoxes(i).Valore + _supportWidthBoxes(i + 1).Valore) / 200}
        Next

        _brickHeight = Val(cboAltezzaLaterizio.Text)
        _brickLength = Val(cboLunghezzaLaterizio.Text)
        _slabThickness = Val(cboSpessoreSolettina.Text)
        _joistWidth = Val(cboLarghezzaTravetto.Text)
        _joistSpacing = Val(cboInterasseTravetti.Text) / 100

        ' sbalzi: indice 1 sinistro, 2 destro
        _cantileverLengths(1) = _leftCantileverBoxes(1).Valore : _cantileverLengths(2) = _rightCantileverBoxes(1).Valore
        _cantileverHeights(1) = Val(cboAltezzaLaterizio_Sbalzo_S.Text) : _cantileverHeights(2) = Val(cboAltezzaLaterizio_Sbalzo_D.Text)
        _cantileverSlabs(1) = Val(cboSolettina_Sbalzo_S.Text) : _cantileverSlabs(2) = Val(cboSolettina_Sbalzo_D.Text)
        _cantileverSelfWeights(1) = GetNumericBox34().Valore : _cantileverSelfWeights(2) = GetNumericBox33().Valore
        _cantileverExtraLoadsA(1) = _leftCantileverBoxes(2).Valore : _cantileverExtraLoadsA(2) = _rightCantileverBoxes(2).Valore
        _cantileverExtraLoadsB(1) = _leftCantileverBoxes(3).Valore : _cantileverExtraLoadsB(2) = _rightCantileverBoxes(3).Valore
        _cantileverExtraLoadsC(1) = _leftCantileverBoxes(4).Valore : _cantileverExtraLoadsC(2) = _rightCantileverBoxes(4).Valore
        ' 1 sbalzo sinistro, 2 destro, 3 entrambi
        _cantileverSides = If(_cantileverLengths(1) <> 0, 1, 0) + If(_cantileverLengths(2) <> 0, 2, 0)

        ComputeUnitCases(moments, momentPairs)
        FillLoadTables()
        For c = 0 To _spanCount
            For i = 0 To _spanCount
                _ultimateSupportMoments(i, c) = SupportMoment(moments, i, c, _ultimateDistributedLoads, _ultimatePointLoads, 1.4, 1.5)
                _serviceSupportMoments(i, c) = SupportMoment(moments, i, c, _serviceDistributedLoads, _servicePointLoads, 1, 1)
            Next
        Next

        WriteReportFile()
        PrintLoadReport()
        WriteReactionSummary()
        WriteSupportSummary()
        PrintVectorReport()
        WriteMomentTable(moments, momentPairs)
        PrintMatrixReport()
        PrintReport()
        FileClose(_fileNumber)
        ' la prima relazione e' scritta in [338282], le successive vi si accodano sotto [338460]
        Shell(Formatting.NumberFormatter.Percorso & StringTable.StringTable.GetString(If(_reportCount = 1, 338282, 338460)), AppWinStyle.NormalFocus, False)
    End Sub

    ''' <summary>
    ''' Momenti sugli appoggi 0.._spanCount (righe) per i casi unitari (colonne): 0..n-1 carico
    ''' ripartito 1 sulla campata, n..2n-1 carico 1 in mezzeria, 2n e 2n+1 momento 1 che tende le
    ''' fibre superiori al primo e all'ultimo appoggio (sbalzo). Tre momenti, positivo se tende le
    ''' fibre inferiori: L1/6 M0 + (L1+L2)/3 M1 + L2/6 M2 = -q L1^3/24 - q L2^3/24, -P L^2/16 in
    ''' mezzeria; un estremo appoggiato porta il momento dello sbalzo, uno incastrato ha rotazione
    ''' nulla. Due campate di 4 m e ripartito 1 sulla prima: M1 = -1. momentPairs(campata, caso,
    ''' 0/1): reazioni all'estremo sinistro e destro della campata.
    ''' </summary>
    Private Sub ComputeUnitCases(ByRef moments(,) As Double, ByRef momentPairs(,,) As Double)
        Dim n As Integer = _spanCount
        Dim m As Integer = 2 * n + 2
        Dim flex(n, n), rhs(n, m - 1), L(n - 1) As Double
        Dim i, k As Integer
        ReDim moments(n, m - 1), momentPairs(n - 1, m - 1, 1)

        For i = 0 To n - 1
            L(i) = _spans(i).Lunghezza
        Next
        For i = 0 To n
            If (i = 0 OrElse i = n) AndAlso _supports(i).Vincolo = 0 Then
                flex(i, i) = 1
                rhs(i, If(i = 0, 2 * n, 2 * n + 1)) = -1
            Else
                If i > 0 Then
                    flex(i, i - 1) = L(i - 1) / 6 : flex(i, i) += L(i - 1) / 3
                    rhs(i, i - 1) = -L(i - 1) ^ 3 / 24 : rhs(i, n + i - 1) = -L(i - 1) ^ 2 / 16
                End If
                If i < n Then
                    flex(i, i + 1) = L(i) / 6 : flex(i, i) += L(i) / 3
                    rhs(i, i) = -L(i) ^ 3 / 24 : rhs(i, n + i) = -L(i) ^ 2 / 16
                End If
            End If
        Next
        InvertMatrix(flex)
        MultiplyMatrices(flex, rhs, moments)

        For i = 0 To n - 1
            For k = 0 To m - 1
                ' carico della campata nel caso k: L per il ripartito, 1 per il concentrato
                Dim carico As Double = If(k = i, L(i), 0) + If(k = n + i, 1, 0)
                momentPairs(i, k, 0) = carico / 2 + (moments(i + 1, k) - moments(i, k)) / L(i)
                momentPairs(i, k, 1) = carico - momentPairs(i, k, 0)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Carichi per campata delle _spanCount + 1 combinazioni (righe): 0 campate 1a, 3a, 5a caricate,
    ''' 1 campate 2a, 4a, 6a, dalla 2 in poi le coppie di campate adiacenti. Caricata: 1,4 G + 1,5 Q
    ''' allo SLU (_ultimateDistributedLoads ripartiti, _ultimatePointLoads concentrati), G + Q in esercizio
    ''' (_serviceDistributedLoads, _servicePointLoads); scarica 0,9 G allo SLU e G in esercizio.
    ''' G: peso proprio, finiture e ripartito permanente; Q: aleatori, variabili e ripartito variabile.
    ''' </summary>
    Private Sub FillLoadTables()
        Dim c, i As Integer
        Dim caricata As Boolean
        Dim g, q, gc, qc As Double
        For c = 0 To _spanCount
            For i = 0 To _spanCount - 1
                If c < 2 Then caricata = (i Mod 2 = c) Else caricata = (i = c - 2 OrElse i = c - 1)
                g = GetFourteenthNumericBox().Valore + GetThirteenthNumericBox().Valore + _extraPermanentBoxes(i).Valore
                q = GetEleventhNumericBox().Valore + GetTwelfthNumericBox().Valore + _extraLiveBoxes(i).Valore
                gc = _pointPermanentBoxes(i).Valore
                qc = _pointLiveBoxes(i).Valore
                If caricata Then
                    _ultimateDistributedLoads(c, i) = 1.4 * g + 1.5 * q : _ultimatePointLoads(c, i) = 1.4 * gc + 1.5 * qc
                    _serviceDistributedLoads(c, i) = g + q : _servicePointLoads(c, i) = gc + qc
                Else
                    _ultimateDistributedLoads(c, i) = 0.9 * g : _ultimatePointLoads(c, i) = 0.9 * gc
                    _serviceDistributedLoads(c, i) = g : _servicePointLoads(c, i) = gc
                End If
            Next
        Next
    End Sub

    ''' <summary>Momento sull'appoggio s nella combinazione c, dai casi unitari.</summary>
    Private Function SupportMoment(ByVal moments(,) As Double, ByVal s As Integer, ByVal c As Integer, ByVal ripartiti(,) As Double, _
                                   ByVal concentrati(,) As Double, ByVal gammaG As Double, ByVal gammaQ As Double) As Double
        Dim i As Integer
        Dim momento As Double
        For i = 0 To _spanCount - 1
            momento += moments(s, i) * ripartiti(c, i) + moments(s, _spanCount + i) * concentrati(c, i)
        Next
        Return momento + moments(s, 2 * _spanCount) * CantileverMoment(1, gammaG, gammaQ) _
                       + moments(s, 2 * _spanCount + 1) * CantileverMoment(2, gammaG, gammaQ)
    End Function

    ''' <summary>
    ''' Momento all'incastro dello sbalzo k (1 sinistro, 2 destro): peso proprio e permanente per
    ''' gammaG, variabile per gammaQ su C^2/2, carico all'estremita' per gammaG su C.
    ''' </summary>
    Private Function CantileverMoment(ByVal k As Integer, ByVal gammaG As Double, ByVal gammaQ As Double) As Double
        Dim c As Double = _cantileverLengths(k)
        Return (gammaG * (_cantileverSelfWeights(k) + _cantileverExtraLoadsA(k)) + gammaQ * _cantileverExtraLoadsB(k)) * c ^ 2 / 2 _
               + gammaG * _cantileverExtraLoadsC(k) * c
    End Function

    ''' <summary>
    ''' Peso proprio del solaio in kN/m2 dalle voci di sezione in cm: soletta 25 s, travetti 25 h b/i,
    ''' laterizi (1 - b/i) h per il peso di LaterizioPeso. Es. h 16, s 4, b 8, i 50: 1 + 0,64 +
    ''' 0,84 x 0,16 x 5,4 = 2,366. Le voci non numeriche valgono 0; senza interasse resta la soletta.
    ''' </summary>
    Private Function ComputeSlabWeight(ByVal altezza As String, ByVal solettina As String, ByVal larghezza As String, ByVal interasse As String) As Double
        Dim hp As Double = Val(altezza) / 100
        Dim soletta As Double = Val(solettina) / 100 * 25
        Dim psi As Double
        If Val(interasse) = 0 Then Return soletta
        psi = Val(larghezza) / Val(interasse)
        Return soletta + psi * hp * 25 + (1 - psi) * hp * LaterizioPeso(hp * 100)
    End Function

    ''' <summary>Peso del laterizio in kN/m3: 18 per i pieni della foratura secondo l'altezza in cm.</summary>
    Private Function LaterizioPeso(ByVal altezza As Double) As Double
        Dim foratura As Double
        Select Case altezza
            Case Is <= 12 : foratura = 0.675
            Case Is <= 14 : foratura = 0.687
            Case Is <= 16 : foratura = 0.7
            Case Is <= 18 : foratura = 0.712
            Case Is <= 20 : foratura = 0.725
            Case Is <= 22 : foratura = 0.737
            Case Else : foratura = 0.75
        End Select
        Return 18 * (1 - foratura)
    End Function

    ''' <summary>
    ''' Calcolo abilitato con il primo appoggio e, per ogni campata in uso, luce e appoggio successivo
    ''' diversi da zero; altrimenti la nota lo segnala.
    ''' </summary>
    Private Sub UpdateCalculateButtonState()
        Dim completo As Boolean = True
        Dim i As Integer
        ' i gestori arrivano anche prima che LoadDefaults abbia riempito le schiere
        If _supportWidthBoxes(_maxSupports - 1) Is Nothing OrElse _spanLengthBoxes(_maxSpans - 1) Is Nothing Then Exit Sub
        If _supportWidthBoxes(0).Valore = 0 Then completo = False
        For i = 0 To Math.Min(spanCountBox.ValoreIntero, _maxSpans) - 1
            If _spanLengthBoxes(i).Valore = 0 Then completo = False
            If _supportWidthBoxes(i + 1).Valore = 0 Then completo = False
        Next
        If completo Then
            StatusLabel.Text = ""
            cmdCalcola.BackColor = Color.LemonChiffon
            cmdCalcola.Enabled = True
        Else
            StatusLabel.Text = "Dati di input incompleti"
            cmdCalcola.BackColor = Color.WhiteSmoke
            cmdCalcola.Enabled = False
        End If
    End Sub
#End Region

#Region "CARICHI E USCITA"
    Private Sub OnOpenLiveLoadDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liveLoadsButton.Click
        _accidentalLoads.ShowDialog()
        GetTwelfthNumericBox.Valore = _accidentalLoads.carico
    End Sub

    Private Sub OnOpenSeismicDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seismicDataButton.Click
        _commonLoads.ShowDialog()
    End Sub

    Private Sub OnExit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub
#End Region

End Class
