' Chooses bar diameters for a required steel area, builds support-moment and end-value tables for
' a chain of spans, assembles factored load-combination tables, and sizes tensile and compressed
' steel for a rectangular or flanged section. Several members share form-level state.
' ComputeSplineBasis reads _spanLengths. FillLoadMatrices fills _loadMatrixA, _loadMatrixB,
' _loadMatrixC and _deflectionTable from the input boxes. AccumulateStiffnessA and
' AccumulateStiffnessB read those tables, so FillLoadMatrices must run before them. The remaining
' routines are self-contained formulas fed through their arguments.
Imports System.Math

Partial Public NotInheritable Class SolaiUNIC_SLU_OLD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks two diameters whose combined area reaches AreaFerri and returns that area in
    ''' AreaVeraFerri. Diameters are in tenths of the area's length unit and rounded up to even
    ''' values. Example AreaFerri=4: soglia=15. Case 1 gives 16 and 16 with area 4.021. Case 2 gives
    ''' 18 and 14 with area 4.084. The difference 18-14=4 is not above 4, so the smaller area wins
    ''' and the result is 16, 16, 4.021.
    ''' </summary>
    Public Sub DIAMETRI(ByVal AreaFerri As Double, ByRef D1 As Double, ByRef D2 As Double, ByRef AreaVeraFerri As Double)
        Dim Ris1 As Double, Ris2 As Double
        Dim soglia As Double
        Dim lato1 As Double, Area1 As Double, lato2 As Double, Area2 As Double

        ' Below 1.57 the fixed pair 10/10 is returned, since (1²+1²)·π/4 ≈ 1.5708; pi resolves to
        ' Math.PI through the Imports.
        If AreaFerri < 1.57 Then D1 = 10 : D2 = 10 : AreaVeraFerri = 1.57 : Exit Sub
        'UNIVERSALE
        'CASO 1
        soglia = Int(Sqrt(2 * AreaFerri / pi) * 10)
        ' Even values get +2 and odd values +1, so Ris1 is the smallest even number strictly above
        ' soglia.
        If Int(soglia / 2) * 2 = soglia Then Ris1 = soglia + 2 Else Ris1 = soglia + 1
        ' The second diameter covers the remaining squared diameter 4A/π − (Ris1/10)², floored and
        ' then rounded up to even like the first.
        Ris2 = Int(Sqrt(4 * AreaFerri / pi - ((Ris1 ^ 2) / 100)) * 10)
        If Int(Ris2 / 2) * 2 = Ris2 Then Ris2 = Ris2 + 2 Else Ris2 = Ris2 + 1
        ' The second diameter never goes below 10.
        If Ris2 <= 8 Then Ris2 = 10
        'CASO 2
        If Int(soglia / 2) * 2 = soglia Then lato1 = soglia + 4 Else lato1 = soglia + 3
        lato2 = Int(Sqrt(4 * AreaFerri / pi - ((lato1 ^ 2) / 100)) * 10)
        If Int(lato2 / 2) * 2 = lato2 Then lato2 = lato2 + 2 Else lato2 = lato2 + 1
        If lato2 <= 8 Then lato2 = 10
        Area1 = ((Ris1 / 10) ^ 2 + (Ris2 / 10) ^ 2) * pi / 4
        Area2 = ((lato1 / 10) ^ 2 + (lato2 / 10) ^ 2) * pi / 4
        ' If the case-2 pair differs by more than 4, case 1 is taken without comparing areas.
        If lato1 - lato2 > 4 Then
            D1 = Ris1 : D2 = Ris2 : AreaVeraFerri = Area1
            Exit Sub
        End If
        ' Otherwise the smaller total area is used, and a tie goes to case 1.
        If Area1 <= Area2 Then
            D1 = Ris1 : D2 = Ris2 : AreaVeraFerri = Area1
            Exit Sub
        Else
            D1 = lato1 : D2 = lato2 : AreaVeraFerri = Area2
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' For n spans, builds B with one row per support (n+1) and M=2n+2 load columns. Columns 0..n-1
    ''' carry L²/24 terms, columns n..2n-1 carry L/16 terms, and the last two are unit end terms. BB
    ''' holds, per span and column, two end values derived from the moment difference across the
    ''' span.
    ''' </summary>
    Private Sub ComputeSplineBasis(ByVal n As Integer, ByRef B(,) As Double, ByRef BB(,,) As Double)
        Dim i As Integer, k As Integer, N_1 As Integer, M As Integer
        Dim MA(,) As Double, MC(,) As Double, NN As Integer, V() As Double
        Dim MD(,) As Double, oi As Integer, P(,,) As Double
        Dim ok As Integer, a() As Double, alfa As Double

        N_1 = n - 1
        M = 2 * n + 2
        ReDim MD(N_1 - 1, M - 1)
        ' With a single span B is filled only at indices 1..2 and 1..3, and BB is not assigned.
        If n = 1 Then
            ReDim B(2, M)
            B(1, 1) = -(_spanLengths(0) ^ 2) / 16
            B(2, 1) = -(_spanLengths(0) ^ 2) / 16
            B(1, 2) = -1
            B(2, 2) = 0
            B(1, 3) = 0
            B(2, 3) = -1
        Else
            'Trovo Matrice dei carichi distribuiti
            ReDim B(n, M - 1)
            ReDim V(n - 1)
            ' V is all ones, so a(i) equals the span length.
            For i = 0 To n - 1
                V(i) = 1
            Next
            ReDim a(n - 1)
            For i = 0 To n - 1
                a(i) = _spanLengths(i) / V(i)
            Next
            NN = N_1
            ' MA is the tridiagonal three-moment matrix over the n-1 interior supports:
            ' (a_k+a_{k+1})/3 on the diagonal and a/6 beside it.
            ReDim MA(NN - 1, N_1 - 1)
            For i = 0 To NN - 1
                For k = 0 To N_1 - 1
                    If Abs(i - k) > 1 Then
                        MA(i, k) = 0
                    Else
                        If i = k Then MA(i, k) = (a(k) + a(k + 1)) / 3
                        If i < k Then MA(i, k) = a(k) / 6
                        If i > k Then MA(i, k) = a(k + 1) / 6
                    End If
                Next
            Next
            'MC matrice colonna termini noti MD matrice intermedia
            ReDim MC(N_1 - 1, M - 1)
            For i = 0 To N_1 - 1
                ' This loop runs once with oi=i, so row i fills only columns i and i+1.
                For oi = i To i
                    MC(i, oi) = -1 * a(oi) * (_spanLengths(oi) ^ 2) / 24
                    MC(i, oi + 1) = -1 * a(oi + 1) * (_spanLengths(oi + 1) ^ 2) / 24
                Next
            Next
            For i = 0 To N_1 - 1
                For oi = i To i
                    MC(i, oi + n) = -1 * a(oi) * (_spanLengths(oi)) / 16
                    MC(i, oi + n + 1) = -1 * a(oi + 1) * (_spanLengths(oi + 1)) / 16
                Next
            Next
            ' The first and last interior rows get the end-moment terms in columns 2n and 2n+1.
            MC(0, 2 * n) = -1 * (a(0)) / 6
            MC(N_1 - 1, 2 * n + 1) = -1 * (a(N_1)) / 6
            ' MD is the product MA·MC after the inversion call. Example n=2, spans 4 and 6:
            ' MA=[3.333], MC row=[-2.667, -9], so MD row ≈ [-0.8, -2.7].
            MatrixMath.MatrixOps.InvertMatrix(MA)
            MatrixMath.MatrixOps.MultiplyMatrices(MA, MC, MD)

            'Reimposto le condizioni al contorno
            For ok = 0 To M - 1
                For i = 0 To n
                    Select Case i
                        Case 0
                            ' Outer supports get -1 only in their own end column and 0 elsewhere;
                            ' interior rows come from MD shifted by one.
                            If ok = M - 2 Then B(i, ok) = -1 Else B(i, ok) = 0
                        Case n
                            If ok = M - 1 Then B(i, ok) = -1 Else B(i, ok) = 0
                        Case Else
                            B(i, ok) = MD(i - 1, ok)
                    End Select
                Next
            Next
            ' P pairs each span's left (index 0) and right (index 1) support values.
            ReDim P(n - 1, M - 1, 1)
            For i = 0 To n - 1
                For ok = 0 To M - 1
                    P(i, ok, 0) = B(i, ok)
                    P(i, ok, 1) = B(i + 1, ok)
                Next
            Next
            ReDim BB(n - 1, M - 1, 1)
            For i = 0 To n - 1
                For ok = 0 To n - 1
                    alfa = 0
                    If i = ok Then alfa = 1
                    ' The two values for a span's own distributed-load column sum to alfa·L, and
                    ' (Pright−Pleft)/L shifts the split.
                    BB(i, ok, 0) = alfa * _spanLengths(i) / 2 + (P(i, ok, 1) - P(i, ok, 0)) / _spanLengths(i)
                    BB(i, ok, 1) = alfa * _spanLengths(i) - BB(i, ok, 0)
                Next
            Next
            For i = 0 To n - 1
                For ok = n To 2 * n - 1
                    alfa = 0
                    If i = ok - n Then alfa = 1
                    ' In the L/16 columns the two values sum to alfa, which is 1 only on the
                    ' span's own column.
                    BB(i, ok, 0) = alfa + (P(i, ok, 1) - P(i, ok, 0)) / _spanLengths(i)
                    BB(i, ok, 1) = alfa - BB(i, ok, 0)
                Next
            Next
            For i = 0 To n - 1
                For ok = 2 * n To 2 * n + 1
                    ' The end-moment columns contribute only the moment gradient, so the pair sums
                    ' to zero.
                    BB(i, ok, 0) = (P(i, ok, 1) - P(i, ok, 0)) / _spanLengths(i)
                    BB(i, ok, 1) = -BB(i, ok, 0)
                Next
            Next
        End If
    End Sub
    ''' <summary>
    ''' Fills the 2×2 Bc and Bd from the distances D(0) and D(1); the caller must size both arrays
    ''' to at least 2×2. Bc rows hold −D²/2 and −D, and Bd rows have opposite signs for the two
    ''' distances.
    ''' </summary>
    Private Sub BuildTwoNodeMatrices(ByVal D() As Double, ByRef Bc(,) As Double, ByRef Bd(,) As Double)
        Bc(0, 0) = -1 * D(0) ^ 2 / 2
        Bc(0, 1) = -1 * D(0)
        Bc(1, 0) = -1 * D(1) ^ 2 / 2
        Bc(1, 1) = -1 * D(1)

        Bd(0, 0) = -1 * D(0)
        Bd(0, 1) = -1
        Bd(1, 0) = 1 * D(1)
        Bd(1, 1) = 1
    End Sub
    ''' <summary>
    ''' Builds _matrixSize+1 combination rows per table. Example with _matrixSize=3, where F is full
    ''' and U is 0.9·P: row 0 is F,U,F; row 1 is U,F,U; row 2 is F,F,U; row 3 is U,F,F. Tables A and
    ''' C use full = 1.4P+1.5M, while B and the deflection table use P+M.
    ''' </summary>
    Private Sub FillLoadMatrices()
        Dim intForzeP() As Double, intForzeM() As Double
        Dim npi, p1, ncomb, i As Integer
        ReDim intForzeP(_matrixSize - 1), intForzeM(_matrixSize - 1)

        For i = 0 To _matrixSize - 1
            ' The first load set adds two shared box values to the per-position boxes.
            intForzeP(i) = GetSeventhNumericBox().Valore + GetSixthNumericBox().Valore + _loadBoxes(i).Valore
            intForzeM(i) = GetEighthNumericBox().Valore + GetNinthNumericBox().Valore + _bottomBarInputs(i).Valore
        Next
        ncomb = 0
        For i = 0 To _matrixSize - 1
            Select Case i
                ' Only the fixed indices 0, 2 and 4 form this group, so any index above 5 falls in
                ' the alternate group.
                Case 0, 2, 4 'coppie
                    _loadMatrixA(ncomb, i) = intForzeP(i) * 1.4 + intForzeM(i) * 1.5
                Case Else
                    _loadMatrixA(ncomb, i) = intForzeP(i) * 0.9
            End Select
        Next
        ncomb = ncomb + 1
        For i = 0 To _matrixSize - 1
            Select Case i
                Case 0, 2, 4 'coppie
                    _loadMatrixA(ncomb, i) = intForzeP(i) * 0.9
                Case Else
                    _loadMatrixA(ncomb, i) = intForzeP(i) * 1.4 + intForzeM(i) * 1.5
            End Select
        Next
        p1 = -1
        ' Rows 2.._matrixSize load each adjacent pair p1 and p1+1 fully, with p1 running from 0 to
        ' _matrixSize−2.
        For npi = 2 To 2 + _matrixSize - 1 - 1
            p1 = p1 + 1
            For i = 0 To _matrixSize - 1
                If p1 = i OrElse i - p1 = 1 Then
                    _loadMatrixA(npi, i) = intForzeP(i) * 1.4 + intForzeM(i) * 1.5
                Else
                    _loadMatrixA(npi, i) = intForzeP(i) * 0.9
                End If
            Next
        Next
        ncomb = 0
        For i = 0 To _matrixSize - 1
            Select Case i
                Case 0, 2, 4 'coppie
                    _loadMatrixB(ncomb, i) = intForzeP(i) + intForzeM(i)
                Case Else
                    _loadMatrixB(ncomb, i) = intForzeP(i) * 0.9
            End Select
        Next
        ncomb = ncomb + 1
        For i = 0 To _matrixSize - 1
            Select Case i
                Case 0, 2, 4 'coppie
                    _loadMatrixB(ncomb, i) = intForzeP(i) * 0.9
                Case Else
                    _loadMatrixB(ncomb, i) = intForzeP(i) + intForzeM(i)
            End Select
        Next
        p1 = -1
        For npi = 2 To 2 + _matrixSize - 1 - 1
            p1 = p1 + 1
            For i = 0 To _matrixSize - 1
                If p1 = i OrElse i - p1 = 1 Then
                    _loadMatrixB(npi, i) = intForzeP(i) + intForzeM(i)
                Else
                    _loadMatrixB(npi, i) = intForzeP(i) * 0.9
                End If
            Next
        Next
        ' The second load set replaces both arrays before tables C and the deflection table are
        ' built with the same patterns.
        For i = 0 To _matrixSize - 1
            intForzeP(i) = _fifthInputBoxes(i).Valore
            intForzeM(i) = _heightBoxes(i).Valore
        Next
        ncomb = 0


        For i = 0 To _matrixSize - 1
            Select Case i
                Case 0, 2, 4 'coppie
                    _loadMatrixC(ncomb, i) = intForzeP(i) * 1.4 + intForzeM(i) * 1.5
                Case Else
                    _loadMatrixC(ncomb, i) = intForzeP(i) * 0.9
            End Select
        Next
        ncomb = ncomb + 1
        For i = 0 To _matrixSize - 1
            Select Case i
                Case 0, 2, 4 'coppie
                    _loadMatrixC(ncomb, i) = intForzeP(i) * 0.9
                Case Else
                    _loadMatrixC(ncomb, i) = intForzeP(i) * 1.4 + intForzeM(i) * 1.5
            End Select
        Next
        p1 = -1
        For npi = 2 To 2 + _matrixSize - 1 - 1
            p1 = p1 + 1
            For i = 0 To _matrixSize - 1
                If p1 = i OrElse i - p1 = 1 Then
                    _loadMatrixC(npi, i) = intForzeP(i) * 1.4 + intForzeM(i) * 1.5
                Else
                    _loadMatrixC(npi, i) = intForzeP(i) * 0.9
                End If
            Next
        Next
        ncomb = 0
        For i = 0 To _matrixSize - 1
            Select Case i
                Case 0, 2, 4 'coppie
                    _deflectionTable(ncomb, i) = intForzeP(i) + intForzeM(i)
                Case Else
                    _deflectionTable(ncomb, i) = intForzeP(i) * 0.9
            End Select
        Next
        ncomb = ncomb + 1
        For i = 0 To _matrixSize - 1
            Select Case i
                Case 0, 2, 4 'coppie
                    _deflectionTable(ncomb, i) = intForzeP(i) * 0.9
                Case Else
                    _deflectionTable(ncomb, i) = (intForzeP(i) * 1) + (intForzeM(i) * 1)
            End Select
        Next
        p1 = -1
        For npi = 2 To 2 + _matrixSize - 1 - 1
            p1 = p1 + 1
            For i = 0 To _matrixSize - 1
                If p1 = i OrElse i - p1 = 1 Then
                    _deflectionTable(npi, i) = (intForzeP(i) * 1) + (intForzeM(i) * 1)
                Else
                    _deflectionTable(npi, i) = intForzeP(i) * 0.9
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Adds Bc × transposeof(_loadMatrixA) over all _matrixSize+1 combinations. Values are added to
    ''' existing contents and never reset here, so repeated calls accumulate.
    ''' </summary>
    Private Sub AccumulateStiffnessA(ByVal Bc(,) As Double)
        Dim ns, nc, i As Integer
        For ns = 0 To _columnCount - 1
            For nc = 0 To _matrixSize - 1
                For i = 0 To 2 + _matrixSize - 1 - 1
                    _accumulatedStiffnessA(ns, i) = _accumulatedStiffnessA(ns, i) + Bc(ns, nc) * _loadMatrixA(i, nc)
                Next
            Next
        Next
    End Sub
    ''' <summary>
    ''' Same accumulation as the A version, reading _loadMatrixB and writing _accumulatedStiffnessB.
    ''' </summary>
    Private Sub AccumulateStiffnessB(ByVal Bc(,) As Double)
        Dim ns, nc, i As Integer
        For ns = 0 To _columnCount - 1
            For nc = 0 To _matrixSize - 1
                For i = 0 To 2 + _matrixSize - 1 - 1
                    _accumulatedStiffnessB(ns, i) = _accumulatedStiffnessB(ns, i) + Bc(ns, nc) * _loadMatrixB(i, nc)
                Next
            Next
        Next

    End Sub
    ''' <summary>
    ''' Returns 25·(diametri/100) + 25·Lambda·hp + (1−Lambda)·hp·factor, with Lambda=0.08/bc.
    ''' Example: conf starting "50" and ending "20", diametri "4": 1 + 0.8 + 0.84·0.2·4.95 ≈ 2.632.
    ''' An empty input returns 0. Non-numeric text makes CDbl throw, and conf shorter than two
    ''' characters makes Substring throw.
    ''' </summary>
    Private Function ComputeReinforcementRatio(ByVal conf As String, ByVal diametri As String) As Double
        Dim DeltaP As Double
        Dim hp As Double
        Dim kappaZ As Double
        Dim SC1 As Double
        Dim bc As Double
        Dim Lambda As Double
        Dim Weta As Double
        Dim SC3 As Double
        Dim ss As Double
        Dim CmSoletta As Double

        If conf = "" OrElse diametri = "" Then Return 0
        ss = 0.08
        bc = CDbl(conf.Substring(0, 2)) / 100
        hp = CDbl(conf.Substring(conf.Length - 2)) / 100
        CmSoletta = CDbl(diametri) / 100
        SC1 = CmSoletta * 25
        kappaZ = 1 / bc
        Lambda = ss * kappaZ 'trovo coeff di ripartizione psi
        Weta = Lambda * hp * 25
        DeltaP = 1 - Lambda
        SC3 = DeltaP * hp * LookupReductionFactor(hp * 100)
        Return SC1 + Weta + SC3
    End Function
    Private Function LookupReductionFactor(ByVal percento As Double) As Double
        Dim Spessore As Double
        Dim V As Double

        ' The value is rounded to six decimals; a value between two even steps takes the factor
        ' of the next even step.
        Select Case Round(percento, 6)
            Case Is <= 12 : V = 0.675
            Case Is <= 14 : V = 0.687
            Case Is <= 16 : V = 0.7
            Case Is <= 18 : V = 0.712
            Case Is <= 20 : V = 0.725
            Case Is <= 22 : V = 0.737
            Case Is <= 24 : V = 0.75
            Case Is > 24 : V = 0.75
        End Select
        ' The result is 18·(1−V): 5.85 at 12 or below, falling to 4.5 from 24 upward.
        Spessore = 18 * (1 - V)
        Return Spessore
    End Function
    ''' <summary>
    ''' Split uses a space delimiter, so repeated spaces yield empty tokens. Fewer than three tokens
    ''' throws, and the third token is converted to Double on return.
    ''' </summary>
    Private Function ParseThirdField(ByVal campata As String) As Double
        Dim a() As String
        a = Split(campata)
        Return a(2)
    End Function
    ''' <summary>
    ''' Computes end moment, vertical force and partial moment from P1, P2, V and the length C; Mx
    ''' always equals Mx0. Example without _isComputed, P1=2, P2=1, V=3, C=1.5: Mx0=−7.875,
    ''' Vx=−6.75, Px=7.5.
    ''' </summary>
    Private Sub ComputeEndForces(ByVal P1 As Double, ByVal P2 As Double, ByVal V As Double, ByVal C As Double, ByRef Mx0 As Double, ByRef Px As Double, ByRef Mx As Double, ByRef Vx As Double)
        ' When set, a 40% increment of (P1+P2/3) and V is added to Mx0 and Px, and Vx drops those
        ' P1 and V parts by 40%.
        If _isComputed Then
            Mx0 = (P1 + P2) * C ^ 2 / 2 + V * C
            Mx0 = Mx0 + (0.4 * (P1 + P2 / 3) * C ^ 2 / 2 + 0.4 * V * C)
            Mx0 = -Mx0
            Mx = Mx0
            Vx = -(P1 * C ^ 2 / 2 + V * C - 0.4 * P1 * C ^ 2 / 2 - 0.4 * V * C)
            Px = (P1 + P2) * C + V + 0.4 * (P1 + P2 / 3) * C + 0.4 * V
        Else
            Mx0 = (P1 + P2) * C ^ 2 / 2 + V * C
            Mx0 = -Mx0
            Mx = Mx0
            Vx = -(P1 * C ^ 2 / 2 + V * C)
            Px = (P1 + P2) * C + V
        End If
    End Sub
    Private Function LookupCoefficient(ByVal x As Double) As Double
        Dim coeff As Double

        ' Exactly 3 falls in the first band, and the other bands exclude their upper bound; 7 and
        ' above give 9.
        If x <= 3 Then
            coeff = 14
        ElseIf x < 4 Then
            coeff = 12
        ElseIf x < 5 Then
            coeff = 11
        ElseIf x < 6 Then
            coeff = 10
        ElseIf x < 7 Then
            coeff = 9.5
        ElseIf x < 8 Then
            coeff = 9
        Else
            coeff = 9
        End If
        Return coeff
    End Function
    ''' <summary>
    ''' Enables the calculate button only when every required value is nonzero. If any input box is
    ''' not created yet, it returns without touching the button or the note.
    ''' </summary>
    Private Sub ValidateInputs()
        Dim completo As Boolean
        Dim i As Integer

        For i = 0 To _firstInputCount - 1
            If _firstInputBoxes(i) Is Nothing Then Exit Sub
        Next
        For i = 0 To _secondInputCount - 1
            If _secondInputBoxes(i) Is Nothing Then Exit Sub
        Next
        completo = True
        If _secondInputBoxes(0).Valore = 0 Then completo = False
        ' The count comes from CInt, which rounds to nearest. Box i of the first set pairs with
        ' box i+1 of the second, so the count must stay within both arrays.
        For i = 0 To CInt(GetNumericBox9().Valore) - 1
            If _firstInputBoxes(i).Valore = 0 Then completo = False
            If _secondInputBoxes(i + 1).Valore = 0 Then completo = False
        Next
        If completo Then
            GetNoteLabel().Text = ""
            cmdCalcola.BackColor = Color.LemonChiffon
            cmdCalcola.Enabled = True
        Else
            GetNoteLabel().Text = "Dati di input incompleti"
            cmdCalcola.BackColor = Color.WhiteSmoke
            cmdCalcola.Enabled = False
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Always returns the roots in ascending order, x1 ≤ x2. A negative discriminant gives x1=x2=0,
    ''' and Ax must be nonzero. Example 1, −5, 6: roots 3 and 2, so x1=2 and x2=3.
    ''' </summary>
    Private Sub SolveQuadraticRoots(ByVal Ax As Double, ByVal bx As Double, ByVal cx As Double, ByRef x1 As Double, ByRef x2 As Double)
        Dim ABC As Double
        Dim RIS1 As Double, ris2 As Double

        ABC = System.Math.Pow(bx, 2) - 4 * Ax * cx

        Select Case ABC
            Case Is >= 0

                RIS1 = (-bx + Math.Sqrt(System.Math.Pow(bx, 2) - 4 * Ax * cx)) / (2 * Ax)
                ris2 = (-bx - Math.Sqrt(System.Math.Pow(bx, 2) - 4 * Ax * cx)) / (2 * Ax)
            Case Else
                RIS1 = 0
                ris2 = 0
        End Select

        If RIS1 < 0 AndAlso ris2 < 0 Then
            ' Both roots negative: the larger magnitude is the smaller value, so it goes to x1.
            If Math.Abs(RIS1) >= Math.Abs(ris2) Then
                x1 = RIS1
                x2 = ris2
                Exit Sub
            End If
            x1 = ris2
            x2 = RIS1
            Exit Sub
        End If
        If RIS1 > 0 AndAlso ris2 > 0 Then
            If RIS1 >= ris2 Then
                x1 = ris2
                x2 = RIS1
                Exit Sub
            End If
            x1 = RIS1
            x2 = ris2
            Exit Sub
        End If
        If RIS1 >= ris2 Then
            x1 = ris2
            x2 = RIS1
        Else
            x1 = RIS1
            x2 = ris2
        End If
    End Sub
    ''' <summary>
    ''' Checks indices 1..N and ignores index 0, so vettore needs length above N; N ≤ 0 returns
    ''' True.
    ''' </summary>
    Private Function IsVectorZero(ByVal N As Int16, ByRef vettore As Double()) As Boolean
        Dim i As Int16
        Dim Gestito As Boolean

        Gestito = True
        For i = 1 To N
            If vettore(i) <> 0 Then Gestito = False : Exit For
        Next
        Return Gestito
    End Function
    ''' <summary>
    ''' Finds the neutral-axis depth x from a cubic and sizes tensile and compressed steel. A
    ''' flange-depth x is handled as a rectangle of width bAla, otherwise as a flanged section.
    ''' </summary>
    Private Sub SolveCubicSection(ByVal bAnima As Double, ByVal bAla As Double, ByVal altezza As Double, ByVal copriferro As Double, ByVal spessoreAla As Double, ByVal nOmog As Double, ByVal sigmaF As Double, ByVal sigmaC As Double, ByVal momento As Double, ByRef areaTesa As Double, ByRef areaCompressa As Double)
        Dim bAlaSalvata, invertito, scambio As Double
        Dim deltaTesa, deltaCompr, coefA, coefB, coefC, coefD, pCub, qCub, tCub, deltaB As Double
        Dim fX, fMin, altUtile, inerzia, forzaAla, forzaAnima, momLimite, sigmaAla, sigmaCalc, sigmaCompr As Double
        Dim angolo, x, xMin, xMax, braccio, denom As Double

        ' A negative moment is handled as positive with the flange width replaced by the web width
        ' and the two areas swapped; the swap is undone at the end.
        If momento < 0 Then
            bAlaSalvata = bAla
            bAla = bAnima
            momento = -momento
            invertito = 1
            scambio = areaTesa
            areaTesa = areaCompressa
            areaCompressa = scambio
        End If
        deltaB = bAla - bAnima
        altUtile = altezza - copriferro
        coefA = bAnima * sigmaF
        coefB = -(3 * bAnima * sigmaF * altUtile)
        coefC = -(6 * momento * nOmog + 6 * deltaB * spessoreAla * sigmaF * altUtile - 3 * deltaB * spessoreAla ^ 2 * sigmaF)
        coefD = 6 * momento * nOmog * altUtile + 3 * deltaB * spessoreAla ^ 2 * altUtile * sigmaF - 2 * deltaB * spessoreAla ^ 3 * sigmaF
        pCub = (3 * coefA * coefC - coefB ^ 2) / (9 * coefA ^ 2)
        qCub = (2 * coefB ^ 3 - 9 * coefA * coefB * coefC + 27 * coefA ^ 2 * coefD) / (54 * coefA ^ 3)
        ' This is the reduced cubic t = −q/(p·√−p); pCub must be negative for the square root.
        tCub = -qCub / (pCub * Sqrt(-pCub))
        ' When |t| is 1 or more, the tiny denominator drives the angle toward π/2 instead of
        ' dividing by zero. Otherwise the angle equals asin(|t|), with the sign taken from q.
        If 1 - tCub ^ 2 < 1.0E-10 Then
            denom = 1.0E-37
        Else
            denom = 1 - tCub ^ 2
        End If
        angolo = Atan(Sqrt(tCub ^ 2 / denom))
        If qCub < 0 Then angolo = -angolo
        x = 2 * Sqrt(-pCub) * Sin(angolo / 3) - coefB / (3 * coefA)
        If x <= spessoreAla Then
            ' x becomes the balanced depth n·σc·d/(σf+n·σc). Example n=15, σc=10, σf=200, d=50: x
            ' ≈ 21.43.
            x = nOmog * sigmaC * altUtile / (sigmaF + nOmog * sigmaC)
            areaTesa = bAla * x ^ 2 / (2 * nOmog * (altUtile - x))
            inerzia = bAla * x ^ 3 / 3 + nOmog * areaTesa * (altUtile - x) ^ 2
            momLimite = sigmaC * inerzia / x
            ' Above the moment this balanced section carries, the excess is split into added
            ' tensile steel and compressed steel, using the lever arm d − copriferro.
            If momento >= momLimite Then
                deltaTesa = (momento - momLimite) / (sigmaF * (altUtile - copriferro))
                deltaCompr = deltaTesa * (altUtile - x) / (x - copriferro)
                areaTesa = areaTesa + deltaTesa
                areaCompressa = areaCompressa + deltaCompr
                sigmaCalc = sigmaF * x / (nOmog * (altUtile - x))
            Else
                xMin = 0
                ' Bisection on [0, altezza] for f(x) = bAla·x²(3d−x)/6 − n·M(d−x)/σf. f(0) is
                ' negative for a positive moment, and the loop stops when |f| ≤ 0.01.
                fMin = bAla * xMin ^ 2 * (3 * altUtile - xMin) / 6 - nOmog * momento * (altUtile - xMin) / sigmaF
                xMax = altezza
                Do
                    x = (xMin + xMax) / 2
                    fX = bAla * x ^ 2 * (3 * altUtile - x) / 6 - nOmog * momento * (altUtile - x) / sigmaF
                    If Abs(fX) <= 0.01 Then Exit Do
                    Select Case Sign(fX * fMin)
                        Case -1
                            xMax = x
                        Case 0
                            Exit Do
                        Case 1
                            xMin = x
                            fMin = bAla * xMin ^ 2 * (3 * altUtile - xMin) / 6 - nOmog * momento * (altUtile - xMin) / sigmaF
                    End Select
                Loop
                areaTesa = bAla * x ^ 2 / (2 * nOmog * (altUtile - x))
                areaCompressa = 0
                sigmaCalc = sigmaF * x / (nOmog * (altUtile - x))
            End If
        Else
            areaTesa = (bAla * x ^ 2 - deltaB * (x - spessoreAla) ^ 2) / (2 * nOmog * (altUtile - x))
            sigmaCalc = sigmaF * x / (nOmog * (altUtile - x))
            ' If concrete stress exceeds σc, x is fixed at the balanced depth and the flange and
            ' web compression forces set both areas.
            If sigmaCalc > sigmaC Then
                sigmaCalc = sigmaC
                x = nOmog * altUtile * sigmaC / (sigmaF + nOmog * sigmaC)
                sigmaAla = sigmaC * (1 - spessoreAla / x)
                forzaAla = deltaB * spessoreAla * (sigmaAla + sigmaC) / 2
                forzaAnima = bAnima * x * sigmaC / 2
                braccio = forzaAla * (spessoreAla - copriferro - (sigmaAla + 2 * sigmaC) * spessoreAla / (3 * (sigmaAla + sigmaC)))
                braccio = (braccio + forzaAnima * (x / 3 - copriferro)) / (forzaAla + forzaAnima)
                areaTesa = (momento + (forzaAla + forzaAnima) * braccio) / (sigmaF * (altUtile - copriferro))
                sigmaCompr = nOmog * sigmaC * (1 - copriferro / x)
                areaCompressa = (momento - (forzaAla + forzaAnima) * (altUtile - braccio - copriferro)) / (sigmaCompr * (altUtile - copriferro))
            End If
        End If
        ' bAla and momento are ByVal, so only the area swap affects what the caller sees.
        If invertito = 1 Then
            invertito = 0
            bAla = bAlaSalvata
            momento = -momento
            scambio = areaTesa
            areaTesa = areaCompressa
            areaCompressa = scambio
        End If
    End Sub

End Class
