' Formats rows of per-column numbers into a report file opened elsewhere as _fileNumber, and
' provides matrix inversion and multiplication helpers. Each print routine walks the columns in
' order, turns each value into text with NumberFormatter.ConvNumDinG, and places it with TAB at a
' column computed from the shared width fields, then ends the row with PrintLine. The starting
' column is the target position minus the text length, so each value ends at a fixed place. The
' matrix routines work on zero-based arrays; the print routines read vectors from index 1.
Imports System.Math
Imports Formatting

Partial Public Class ELST_5_SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills only the first and last columns: the first shows vettore(1) and the last shows
    ''' vettore(2), with blanks in between. Select Case takes the first matching case, so when
    ''' _columnCount is 1 only vettore(1) is printed.
    ''' </summary>
    Private Sub PrintThreeColumnVector(ByRef vettore() As Double, ByVal formato As Short)
        Dim GG As Integer
        Dim testo_riga As String
        For GG = 1 To _columnCount
            Select Case GG
                Case 1
                    testo_riga = NumberFormatter.ConvNumDinG(vettore(1), formato)
                Case _columnCount
                    testo_riga = NumberFormatter.ConvNumDinG(vettore(2), formato)
                Case Else
                    testo_riga = ""
            End Select
            ' Right-aligns the text: with a base of 30 and "12.5" (4 characters), printing starts
            ' at column 26 and ends at column 29.
            Print(_fileNumber, TAB(_wideMargin + _wideWidth1 + _wideWidth2 - 2 + (_columnStep * (GG - 1)) - testo_riga.Length), testo_riga)
        Next
        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Prints vettore(1) to vettore(_spanCount), so the array needs an upper bound of at least
    ''' _spanCount; exact zeros print as blank cells.
    ''' </summary>
    Private Sub PrintVectorValues(ByRef vettore() As Double, ByVal formato As Short)
        Dim GG As Integer
        Dim testo_riga As String
        For GG = 1 To _spanCount
            If vettore(GG) = 0 Then
                testo_riga = ""
            Else
                testo_riga = NumberFormatter.ConvNumDinG(vettore(GG), formato)
            End If
            Print(_fileNumber, TAB(_wideMargin + _wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4 - 3 + (_columnStep * (GG - 1)) - testo_riga.Length), testo_riga)
        Next
        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Each span gets a pair from vettore(GG,1) and vettore(GG,2), scaled by 100 (0.012 becomes 1.2
    ''' before formatting) and joined into one "cm; cinf= --&gt; csup=" line.
    ''' </summary>
    Private Sub PrintPercentPairs(ByRef vettore(,) As Double, ByVal formato As Short)
        Dim GG As Integer
        Dim testo_riga, testocinf, testocsup, testo As String
        Dim num As Double
        For GG = 1 To _spanCount
            num = vettore(GG, 1) * 100
            testo_riga = NumberFormatter.ConvNumDinG(num, formato)
            ' Replaces the text a negative zero would format to, so it prints unsigned.
            If testo_riga = "-0.0000" Then testo_riga = "0.0000"
            testocinf = "cinf= "
            testo_riga = Trim(testo_riga) & " cm; " & testocinf
            testocsup = "csup= "
            num = vettore(GG, 2) * 100
            testo = NumberFormatter.ConvNumDinG(num, formato)
            If testo = "-0.0000" Then testo = "0.0000"
            ' The labels are swapped through the two variables, so the printed text reads "<first>
            ' cm; cinf=  --> csup=  <second>".
            testocinf = testocsup & " " & Trim(testo)
            testocsup = testo_riga & " --> " & testocinf
            ' The start column is based on the first part plus five characters, not on the full
            ' printed string, so the second value runs to the right of the column.
            Print(_fileNumber, TAB(_wideMargin + _wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4 - 3 + (_columnStep * (GG - 1)) - (testo_riga & " mm^2").Length), testocsup)
        Next
        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Only the first and last columns get values; each gets two values side by side. The columns
    ''' are spaced by the sum of the four wide widths instead of _columnStep.
    ''' </summary>
    Private Sub PrintPercentPairsWithHeaders(ByRef matrice(,) As Double, ByVal formato As Short)
        Dim GG As Integer
        Dim testo_riga As String
        Dim num As Double
        For GG = 1 To _columnCount
            Select Case GG
                Case 1
                    num = matrice(GG, 1) * 100
                    testo_riga = NumberFormatter.ConvNumDinG(num, formato)
                    ' When the formatted text equals one table string, it is replaced by another
                    ' before printing; the same check repeats for each value.
                    If testo_riga = StringTable.StringTable.GetString(349358) Then testo_riga = StringTable.StringTable.GetString(349364)
                    Print(_fileNumber, TAB(_wideMargin + _wideWidth1 - 1 + ((_wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4) * (GG - 1)) - testo_riga.Length), testo_riga)
                    num = matrice(GG, 2) * 100
                    testo_riga = NumberFormatter.ConvNumDinG(num, formato)
                    If testo_riga = StringTable.StringTable.GetString(349376) Then testo_riga = StringTable.StringTable.GetString(349382)
                    ' The second value sits _wideWidth2 plus half of _wideWidth3 further
                    ' right; CShort rounds halves to even, e.g. 5/2 gives 2 and 7/2 gives 4.
                    Print(_fileNumber, TAB(_wideMargin + _wideWidth1 - 1 + _wideWidth2 + CShort(_wideWidth3 / 2) + ((_wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4) * (GG - 1)) - testo_riga.Length), testo_riga)
                Case _columnCount
                    num = matrice(GG, 1) * 100
                    testo_riga = NumberFormatter.ConvNumDinG(num, formato)
                    If testo_riga = StringTable.StringTable.GetString(349394) Then testo_riga = StringTable.StringTable.GetString(349400)
                    Print(_fileNumber, TAB(_wideMargin + _wideWidth1 - 1 + ((_wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4) * (GG - 1)) - testo_riga.Length), testo_riga)
                    num = matrice(GG, 2) * 100
                    testo_riga = NumberFormatter.ConvNumDinG(num, formato)
                    If testo_riga = StringTable.StringTable.GetString(349412) Then testo_riga = StringTable.StringTable.GetString(349418)
                    Print(_fileNumber, TAB(_wideMargin + _wideWidth1 - 1 + _wideWidth2 + CShort(_wideWidth3 / 2) + ((_wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4) * (GG - 1)) - testo_riga.Length), testo_riga)
                Case Else
                    testo_riga = ""
                    ' Empty strings still move the print position to each TAB column, so the
                    ' middle cells take up their width.
                    Print(_fileNumber, TAB(_wideMargin + _wideWidth1 - 1 + ((_wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4) * (GG - 1)) - testo_riga.Length), testo_riga)
                    testo_riga = ""
                    Print(_fileNumber, TAB(_wideMargin + _wideWidth1 - 1 + _wideWidth2 + CShort(_wideWidth3 / 2) + ((_wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4) * (GG - 1)) - testo_riga.Length), testo_riga)
            End Select
        Next
        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Each span has four values scaled by 100. The first two and the last two are joined with
    ''' table separators, and the two groups are then joined into one printed string.
    ''' </summary>
    Private Sub PrintPercentQuads(ByRef matrice(,) As Double, ByVal formato As Short)
        Dim GG As Integer
        Dim testo_riga, testo2, testo3, testo4 As String
        Dim num As Double
        For GG = 1 To _spanCount
            num = matrice(GG, 1) * 100
            testo_riga = NumberFormatter.ConvNumDinG(num, formato)
            If testo_riga = StringTable.StringTable.GetString(349430) Then testo_riga = StringTable.StringTable.GetString(349436)
            num = matrice(GG, 2) * 100
            testo2 = NumberFormatter.ConvNumDinG(num, formato)
            If testo2 = StringTable.StringTable.GetString(349448) Then testo2 = StringTable.StringTable.GetString(349454)
            testo_riga = Trim(testo_riga) & StringTable.StringTable.GetString(349466) & Trim(testo2)
            num = matrice(GG, 3) * 100
            testo3 = NumberFormatter.ConvNumDinG(num, formato)
            If testo3 = StringTable.StringTable.GetString(349472) Then testo3 = StringTable.StringTable.GetString(349478)
            num = matrice(GG, 4) * 100
            testo4 = NumberFormatter.ConvNumDinG(num, formato)
            If testo4 = StringTable.StringTable.GetString(349490) Then testo4 = StringTable.StringTable.GetString(349496)
            testo2 = Trim(testo3) & StringTable.StringTable.GetString(349508) & Trim(testo4)
            testo3 = testo_riga & StringTable.StringTable.GetString(349514) & testo2
            ' As in PrintPercentPairs, the alignment uses only the first group plus a table
            ' suffix, so the second group extends past the column position.
            Print(_fileNumber, TAB(_wideMargin + _wideWidth1 + _wideWidth2 + _wideWidth3 + _wideWidth4 - 3 + (_columnStep * (GG - 1)) - (testo_riga & StringTable.StringTable.GetString(349522)).Length), testo3)
        Next
        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' One cell per column, holding the first value, a table separator and the second value or its
    ''' label.
    ''' </summary>
    Private Sub PrintPercentCombinedLabels(ByRef matrice(,) As Double, ByVal formato As Short)
        Dim GG As Integer
        Dim testo_riga, testo As String
        Dim num As Double
        For GG = 1 To _columnCount
            num = matrice(GG, 1) * 100
            testo_riga = NumberFormatter.ConvNumDinG(num, formato)
            If testo_riga = "-0.0000" Then testo_riga = "0.0000"
            num = matrice(GG, 2) * 100
            testo = NumberFormatter.ConvNumDinG(num, formato)
            If testo = "-0.0000" Then testo = "0.0000"
            ' A second value equal to zero is printed as a failure label instead.
            If testo = "0.0000" Then testo = "NO VERIFICA"
            testo = Trim(testo_riga) & StringTable.StringTable.GetString(349558) & Trim(testo)
            ' Subtracting the first value's length plus one right-aligns only that value, so the
            ' separator and the second value follow to its right.
            Print(_fileNumber, TAB(_wideMargin + _wideWidth1 + _wideWidth2 - 2 + (_columnStep * (GG - 1)) - (testo_riga.Length + 1)), testo)
        Next
        PrintLine(_fileNumber, "")
    End Sub

    ''' <summary>
    ''' Replaces matrice with its inverse by Gauss-Jordan elimination without row swaps. The array
    ''' must be square: ReDim Preserve can only change the last dimension, so B keeps matrice's row
    ''' count.
    ''' </summary>
    Private Sub InvertMatrix(ByRef matrice(,) As Double)

        Dim B(,) As Double, C As Double
        Dim NP As Integer
        Dim I, J, K As Integer
        NP = matrice.GetUpperBound(1)
        ReDim B(NP, NP)
        ' B first refers to matrice, but ReDim Preserve then allocates a new, wider array and
        ' copies into it, so matrice stays unchanged until the final copy.
        B = matrice
        ReDim Preserve B(NP, 2 * NP + 1)
        ' Fills the right half with the identity, giving the augmented block [A | I].
        For J = 0 To NP
            For K = NP + 1 To 2 * NP + 1
                B(J, K) = 0
                If K - (NP + 1) = J Then B(J, K) = 1
            Next K
        Next J
        For I = 0 To NP
            For J = 0 To NP
                If J <> I Then
                    C = B(J, I) / B(I, I)
                    For K = 0 To 2 * NP + 1
                        B(J, K) = B(J, K) - C * B(I, K)
                    Next K
                End If
            Next J

        Next I
        ' The left block is now diagonal, so dividing each right-half row by its diagonal entry
        ' gives the inverse: diag(2,4) gives 0.5 and 0.25. A zero diagonal shows a message and
        ' leaves that row unscaled.
        For J = 0 To NP
            For K = NP + 1 To 2 * NP + 1
                If B(J, J) <> 0 Then
                    B(J, K) = B(J, K) / B(J, J)
                Else
                    MsgBox("divisione per zero", MsgBoxStyle.Information, "AllocaMatrice")
                End If
            Next K
        Next J
        ' Copies the right half back into matrice's columns 0 to NP.
        For J = 0 To NP
            For K = NP + 1 To 2 * NP + 1
                matrice(J, K - (NP + 1)) = B(J, K)
            Next K
        Next J

    End Sub

    ''' <summary>
    ''' Computes inversa_per_B = inversaL × B with zero-based bounds. The result array must already
    ''' be allocated with at least righeA+1 rows and mA+1 columns, and B needs at least nA+1 rows.
    ''' </summary>
    Private Sub MultiplyMatrices(ByRef inversaL(,) As Double, ByRef B(,) As Double, ByRef inversa_per_B(,) As Double)
        Dim righeA, nA, mA As Integer
        Dim I, J, K As Integer
        righeA = inversaL.GetUpperBound(0)
        nA = inversaL.GetUpperBound(1)
        mA = B.GetUpperBound(1)
        For I = 0 To righeA
            For K = 0 To mA
                ' Each entry is cleared before summing, so stale contents in the output array do
                ' not leak into the product.
                inversa_per_B(I, K) = 0
                For J = 0 To nA
                    inversa_per_B(I, K) = inversa_per_B(I, K) + inversaL(I, J) * B(J, K)
                Next J
            Next K
        Next I
    End Sub

End Class
