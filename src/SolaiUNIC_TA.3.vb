' Part of a form class with report and numeric helpers. Three routines write rows of results to
' the open OutputFile. Each value is scaled by 100, truncated to NDec decimals and placed with TAB
' using the form's shared layout fields, and each call ends its row with PrintLine. A matrix
' product and an in-place Gauss-Jordan inverse work on 1-based arrays, and a quadratic solver
' returns ascending roots. Two routines find two areas for a flanged section under a moment: one
' solves a cubic for the neutral-axis depth, the other fills a slot array for
' SectionAnalysis.BeamSectionSolver. DIAMETRI and Area convert between required areas and even
' diameters.
Option Strict Off
Option Explicit On
Imports System.Math

Partial Public NotInheritable Class SolaiUNIC_TA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only rows 1 and SupportCount get values. Rows in between print empty strings at the same TAB
    ''' positions, so every column slot is still visited in order.
    ''' </summary>
    Private Sub PrintTwoValueRows(ByRef Risul As Double(,), ByVal NDec As Short)
        ' DESCRIZIONE:
        '   Scrive i risultati su file
        ' PARAMETRI:
        '   Risul() - matrice dei risultati
        '   NDec - numero di decimali
        ' RITORNA:
        '   Nothing
        Dim I As Short, Valore As String
        For I = 1 To SupportCount
            ' If SupportCount is 1, Case 1 matches first, so that single row is printed once with
            ' its values.
            Select Case I
                Case 1
                    Valore = Formatting.NumberFormatter.Tronca_S(Risul(I, 1) * 100, NDec)
                    ' A formatted result equal to one string-table entry is replaced by another
                    ' before printing; the same check recurs for every value in these routines.
                    If Valore = StringTable.StringTable.GetString(385686) Then Valore = StringTable.StringTable.GetString(385692)
                    ' Subtracting Valore.Length right-aligns the value so it ends at a fixed
                    ' column whatever its length. Each later row moves that column by one stride
                    ' of ColumnWidth + ColumnGap + CellPadding + RowOffset.
                    Print(OutputFile, TAB(MarginLeft + ColumnWidth - 1 + (ColumnWidth + ColumnGap + CellPadding + RowOffset) * (I - 1) - Valore.Length), Valore)
                    Valore = Formatting.NumberFormatter.Tronca_S(Risul(I, 2) * 100, NDec)
                    If Valore = StringTable.StringTable.GetString(385704) Then Valore = StringTable.StringTable.GetString(385710)
                    ' The second value ends ColumnGap + CShort(CellPadding / 2) further right.
                    ' CShort rounds halves to even, so CellPadding 5 adds 2 and CellPadding 7 adds
                    ' 4.
                    Print(OutputFile, TAB(MarginLeft + ColumnWidth - 1 + ColumnGap + CShort(CellPadding / 2) + (ColumnWidth + ColumnGap + CellPadding + RowOffset) * (I - 1) - Valore.Length), Valore)
                Case SupportCount
                    Valore = Formatting.NumberFormatter.Tronca_S(Risul(I, 1) * 100, NDec)
                    If Valore = StringTable.StringTable.GetString(385722) Then Valore = StringTable.StringTable.GetString(385728)
                    Print(OutputFile, TAB(MarginLeft + ColumnWidth - 1 + (ColumnWidth + ColumnGap + CellPadding + RowOffset) * (I - 1) - Valore.Length), Valore)
                    Valore = Formatting.NumberFormatter.Tronca_S(Risul(I, 2) * 100, NDec)
                    If Valore = StringTable.StringTable.GetString(385740) Then Valore = StringTable.StringTable.GetString(385746)
                    Print(OutputFile, TAB(MarginLeft + ColumnWidth - 1 + ColumnGap + CShort(CellPadding / 2) + (ColumnWidth + ColumnGap + CellPadding + RowOffset) * (I - 1) - Valore.Length), Valore)
                Case Else
                    Valore = ""
                    Print(OutputFile, TAB(MarginLeft + ColumnWidth - 1 + (ColumnWidth + ColumnGap + CellPadding + RowOffset) * (I - 1) - Valore.Length), Valore)
                    Valore = ""
                    Print(OutputFile, TAB(MarginLeft + ColumnWidth - 1 + ColumnGap + CShort(CellPadding / 2) + (ColumnWidth + ColumnGap + CellPadding + RowOffset) * (I - 1) - Valore.Length), Valore)
            End Select
        Next I
        PrintLine(OutputFile, "")
    End Sub
    ''' <summary>
    ''' Rows run over SpanCount. Four values per row become two trimmed pairs, each joined by a
    ''' table string, and the pairs are joined by another.
    ''' </summary>
    Private Sub PrintFourValueRows(ByRef Risul As Double(,), ByVal NDec As Short)
        ' DESCRIZIONE:
        '   Scrive i risultati su file
        ' PARAMETRI:
        '   Risul() - matrice dei risultati
        '   NDec - numero di decimali
        ' RITORNA:
        '   Nothing
        Dim I As Short, _
                Ris1 As String, _
                Ris2 As String, _
                Ris3 As String, _
         Ris4 As String
        For I = 1 To SpanCount
            Ris1 = Formatting.NumberFormatter.Tronca_S(Risul(I, 1) * 100, NDec)
            If Ris1 = StringTable.StringTable.GetString(385758) Then Ris1 = StringTable.StringTable.GetString(385764)
            Ris2 = Formatting.NumberFormatter.Tronca_S(Risul(I, 2) * 100, NDec)
            If Ris2 = StringTable.StringTable.GetString(385776) Then Ris2 = StringTable.StringTable.GetString(385782)
            ' Ris1 is overwritten with the first pair here and Ris2 is reused below, so the order
            ' of these assignments matters.
            Ris1 = Trim(Ris1) + StringTable.StringTable.GetString(385794) + Trim(Ris2)
            Ris3 = Formatting.NumberFormatter.Tronca_S(Risul(I, 3) * 100, NDec)
            If Ris3 = StringTable.StringTable.GetString(385800) Then Ris3 = StringTable.StringTable.GetString(385806)
            Ris4 = Formatting.NumberFormatter.Tronca_S(Risul(I, 4) * 100, NDec)
            If Ris4 = StringTable.StringTable.GetString(385818) Then Ris4 = StringTable.StringTable.GetString(385824)
            Ris2 = Trim(Ris3) + StringTable.StringTable.GetString(385836) + Trim(Ris4)
            Ris3 = Ris1 + StringTable.StringTable.GetString(385842) + Ris2
            ' The column subtracts the first pair's length plus a separator string, so the join
            ' between the two pairs lands at the same column on every row, stepped by ColumnStep.
            Print(OutputFile, TAB(MarginLeft + ColumnWidth + ColumnGap + CellPadding + RowOffset - 3 + ColumnStep * (I - 1) - (Ris1 + StringTable.StringTable.GetString(385850)).Length), Ris3)
        Next I
        PrintLine(OutputFile, "")
    End Sub
    Private Sub PrintThreeValueRows(ByRef Risul As Double(,), ByVal NDec As Short)
        ' DESCRIZIONE:
        '   Scrive i risultati su file
        ' PARAMETRI:
        '   Risul() - matrice dei risultati
        '   NDec - numero di decimali
        ' RITORNA:
        '   Nothing
        Dim I As Short, Ris1 As String, Ris2 As String
        For I = 1 To SupportCount
            Ris1 = Formatting.NumberFormatter.Tronca_S(Risul(I, 1) * 100, NDec)
            If Ris1 = StringTable.StringTable.GetString(385858) Then Ris1 = StringTable.StringTable.GetString(385864)
            Ris2 = Formatting.NumberFormatter.Tronca_S(Risul(I, 2) * 100, NDec)
            If Ris2 = StringTable.StringTable.GetString(385872) Then Ris2 = StringTable.StringTable.GetString(385878)
            ' The whole joined text is checked again below, so a combination matching one table
            ' entry is replaced as a unit.
            Ris2 = Trim(Ris1) + StringTable.StringTable.GetString(385886) + Trim(Ris2)
            If Ris2 = StringTable.StringTable.GetString(385892) Then Ris2 = StringTable.StringTable.GetString(385898)
            ' The column uses the untrimmed length of Ris1 plus one, placing the separator at a
            ' fixed column per row.
            Print(OutputFile, TAB(MarginLeft + ColumnWidth + ColumnGap - 2 + ColumnStep * (I - 1) - (Ris1.Length + 1)), Ris2)
        Next I
        PrintLine(OutputFile, "")
    End Sub
    ''' <summary>
    ''' Indices start at 1. Example: NR1 = 2, NC1 = 3, NC2 = 2 gives a 2 by 2 C with C(1,1) =
    ''' A(1,1)B(1,1) + A(1,2)B(2,1) + A(1,3)B(3,1).
    ''' </summary>
    Private Sub MultiplyMatrices(ByVal NR1 As Short, ByVal NC1 As Short, ByVal NC2 As Short, ByRef A As Double(,), ByRef B As Double(,), ByRef C As Double(,))
        ' DESCRIZIONE:
        '   prodotto tra 2 matrici
        ' PARAMETRI:
        '   NR1 - numero di righe della prima matrice
        '   NC1 - numero di colonne della prima matrice/righe della seconda matrice
        '   NC2 - numero di colonne della seconda matrice
        '   RITORNA:
        '   A*B in C
        Dim J As Short, K As Short, I As Short

        For I = 1 To NR1
            For J = 1 To NC2
                ' C(I,J) is reset before summing, so earlier contents of C are discarded. C is
                ' written while A and B are still read, so C must be a different array from A and
                ' B.
                C(I, J) = 0
                For K = 1 To NC1
                    C(I, J) = C(I, J) + A(I, K) * B(K, J)
                Next K
            Next J
        Next I
    End Sub
    ''' <summary>
    ''' Compact in-place Gauss-Jordan: each step shifts every row one column left and puts the new
    ''' inverse entry in the freed last column, so the pivot is always in column 1. Example A =
    ''' [[2,1],[1,1]]: step 1 gives W = [[0.5,0.5],[0.5,-0.5]], step 2 gives [[1,-1],[-1,2]], the
    ''' inverse.
    ''' </summary>
    Private Sub InvertMatrix(ByVal NR As Short, ByRef A As Double(,))
        ' DESCRIZIONE:
        '   Calcola l'inversa della matrice con Gauss-Jordan
        ' PARAMETRI:
        '   NR = numero di righe
        '   A() = matrice da invertire
        ' RITORNA:
        '   l'inversa è memorizzata al posto della matrice originale
        Dim W(10, 10) As Double
        Dim I As Short, J As Short, K As Short, Nm1 As Short
        ' W and Scambi are indexed from 1 up to 10, so NR must not exceed 10.
        Dim Scambi(10) As Short
        Dim Pivot As Double, Temp As Double
        ' matrice di lavoro
        For I = 1 To NR
            For J = 1 To NR
                W(I, J) = A(I, J)
            Next J
        Next I
        Nm1 = NR - 1
        For K = 1 To NR
            ' inizializza con 0 il vettore degli scambi
            Scambi(K) = 0
            ' trova il pivot e scambia la riga
            Do While True
                Pivot = W(K, 1)
                If Pivot <> 0 Then
                    Exit Do
                End If
                For I = K + 1 To NR
                    ' Scambi(K) ends holding the row actually swapped in. After the swap, the loop
                    ' restarts and rereads the pivot from the new row K.
                    Scambi(K) = I
                    If W(I, 1) <> 0 Then
                        ' scambia le righe
                        For J = 1 To NR
                            Temp = W(K, J)
                            W(K, J) = W(I, J)
                            W(I, J) = Temp
                        Next J
                        Continue Do
                    End If
                Next I
                ' Reached only when column 1 is zero in row K and every row below it. End stops
                ' the whole application, and A is never overwritten.
                MsgBox(StringTable.StringTable.GetString(385904), MsgBoxStyle.Information, StringTable.StringTable.GetString(385986))
                End
            Loop
            ' Risolve la riga
            ' divide la riga per il pivot
            For J = 1 To Nm1
                ' Row K is divided by the pivot while shifting left, and its last column gets
                ' 1/Pivot. With NR = 1 the loop is empty and A(1,1) becomes 1/A(1,1).
                W(K, J) = W(K, J + 1) / Pivot
            Next J
            W(K, NR) = 1 / Pivot
            ' esegue per le altre righe
            For I = 1 To NR
                If I <> K Then
                    ' Temp keeps the row's column-1 entry before it is overwritten. The row then
                    ' loses Temp times the new pivot row, and its last column becomes -Temp times
                    ' the pivot row's last entry.
                    Temp = W(I, 1)
                    For J = 1 To Nm1
                        W(I, J) = W(I, J + 1) - Temp * W(K, J)
                    Next J
                    W(I, NR) = -Temp * W(K, NR)
                End If
            Next I
        Next K
        'scambio le colonne
        For K = Nm1 To 1 Step -1
            ' Row swaps made during elimination appear as swapped columns of the inverse, so they
            ' are undone as column swaps in reverse step order. Row NR has no rows below it, so
            ' Scambi(NR) is not needed.
            If Scambi(K) <> 0 Then
                For I = 1 To NR
                    Temp = W(I, K)
                    W(I, K) = W(I, Scambi(K))
                    W(I, Scambi(K)) = Temp
                Next I
            End If
        Next K

        ' riversa l'inversa nella matrice di partenza
        For I = 1 To NR
            For J = 1 To NR
                A(I, J) = W(I, J)
            Next J
        Next I
    End Sub

    ''' <summary>
    ''' Every branch leaves X1 as the smaller root, since between two negatives the larger magnitude
    ''' is the smaller value. Example: A = 1, B = -3, C = 2 gives R1 = 2, R2 = 1, so X1 = 1 and X2 =
    ''' 2. A negative discriminant gives 0 for both.
    ''' </summary>
    Private Sub SolveQuadratic(ByVal A As Double, ByVal B As Double, ByVal C As Double, ByRef X1 As Double, ByRef X2 As Double)
        Dim Delta, R1, R2 As Double

        Delta = B ^ 2 - 4 * A * C
        Select Case Delta
            Case Is >= 0
                R1 = (-B + Sqrt(B ^ 2 - 4 * A * C)) / (2 * A)
                R2 = (-B - Sqrt(B ^ 2 - 4 * A * C)) / (2 * A)
            Case Else
                R1 = 0
                R2 = 0
        End Select
        If R1 < 0 And R2 < 0 Then
            If Abs(R1) >= Abs(R2) Then
                X1 = R1
                X2 = R2
            Else
                X1 = R2
                X2 = R1
            End If
        ElseIf R1 > 0 And R2 > 0 Then
            If R1 >= R2 Then
                X1 = R2
                X2 = R1
            Else
                X1 = R1
                X2 = R2
            End If
        Else
            If R1 >= R2 Then
                X1 = R2
                X2 = R1
            Else
                X1 = R1
                X2 = R2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Compares exactly against 0 from index 1 to N. Element 0 is ignored, and N of 0 or less
    ''' returns True because the loop never runs.
    ''' </summary>
    Private Function AllZero(ByVal N As Short, ByRef V As Double()) As Boolean
        ' DESCRIZIONE:
        '   Controlla se il vettore e' nullo o no
        ' PARAMETRI:
        '   N = numero di valori
        '   V(N) = vettore
        ' RITORNA:
        '   .t.= vettore nullo
        Dim I As Short, Nullo As Boolean
        Nullo = True
        For I = 1 To N
            If V(I) <> 0 Then
                Nullo = False
                Exit For
            End If
        Next I
        Return Nullo
    End Function
    ''' <summary>
    ''' Finds the neutral-axis depth X from a cubic and derives Af and Af1 from it, using ratio
    ''' CoeffN and stress limits SigmaF and SigmaC. For a negative moment, Bw serves as the
    ''' compressed width, the moment's magnitude is used, and Af and Af1 are swapped on entry and
    ''' exit.
    ''' </summary>
    Private Sub ComputeCubicSection(ByVal Bw As Double, ByVal Bf As Double, ByVal H As Double, ByVal Copri As Double, ByVal Sf As Double, ByVal CoeffN As Double, ByVal SigmaF As Double, ByVal SigmaC As Double, ByVal Mom As Double, ByRef Af As Double, ByRef Af1 As Double)
        Dim BfSalva, Inverti, Temp As Double
        Dim DeltaAf, DeltaAf1, C3, P, T, DiffB, C2, Q, C1, C0, FMed, FMin, Hu, Inerzia, RisAla, RisAnima, MomRes, SigmaInf, SigmaCls, SigmaComp As Double
        Dim Phi, X, XMin, XMax, YBar, Den As Double

        If Mom < 0 Then
            BfSalva = Bf
            Bf = Bw
            Mom = -Mom
            Inverti = 1
            Temp = Af
            Af = Af1
            Af1 = Temp
        End If

        ' DiffB is the flange overhang width and only matters once X exceeds Sf; Hu is H - Copri.
        DiffB = Bf - Bw
        Hu = H - Copri
        C3 = Bw * SigmaF
        C2 = -(3 * Bw * SigmaF * Hu)
        C1 = -(6 * Mom * CoeffN + 6 * DiffB * Sf * SigmaF * Hu - 3 * DiffB * Sf ^ 2 * SigmaF)
        C0 = 6 * Mom * CoeffN * Hu + 3 * DiffB * Sf ^ 2 * Hu * SigmaF - 2 * DiffB * Sf ^ 3 * SigmaF
        ' P and Q are the reduced coefficients after substituting X = Y - C2 / (3 * C3). The
        ' trigonometric root that follows needs P negative, because Sqrt(-P) is taken.
        P = (3 * C3 * C1 - C2 ^ 2) / (9 * C3 ^ 2)
        Q = (2 * C2 ^ 3 - 9 * C3 * C2 * C1 + 27 * C3 ^ 2 * C0) / (54 * C3 ^ 3)
        T = -Q / (P * Sqrt(-P))
        ' When T squared is within 1e-10 of 1 or above, a tiny positive denominator is used
        ' instead of zero. The Atan argument then becomes huge and Phi approaches pi/2.
        If 1 - T ^ 2 < 0.0000000001 Then
            Den = 1.0E-37
        Else
            Den = 1 - T ^ 2
        End If
        ' Atan(Sqrt(T^2 / (1 - T^2))) equals ArcSin of |T|, and the sign of Q restores the sign of
        ' T.
        Phi = Atan(Sqrt(T ^ 2 / Den))
        If Q < 0 Then Phi = -Phi

        X = 2 * Sqrt(-P) * Sin(Phi / 3) - C2 / (3 * C3)
        ' With X inside the flange, the section is treated as width Bf. X is reset to the depth
        ' where both stress limits are reached together: CoeffN * SigmaC * Hu / (SigmaF + CoeffN *
        ' SigmaC).
        If X <= Sf Then
            X = (CoeffN * SigmaC * Hu) / (SigmaF + CoeffN * SigmaC)
            ' Af comes from equal first moments about the axis, Bf X^2 / 2 = CoeffN Af (Hu - X).
            ' MomRes is the moment that brings the top stress to SigmaC at that X.
            Af = Bf * X ^ 2 / (2 * CoeffN * (Hu - X))
            Inerzia = Bf * X ^ 3 / 3 + CoeffN * Af * (Hu - X) ^ 2
            MomRes = SigmaC * Inerzia / X
            ' The moment above MomRes is carried by added areas over the lever arm Hu - Copri.
            ' DeltaAf1 is scaled by (Hu - X) / (X - Copri) from the linear strain profile.
            If Mom >= MomRes Then
                DeltaAf = (Mom - MomRes) / (SigmaF * (Hu - Copri))
                DeltaAf1 = DeltaAf * (Hu - X) / (X - Copri)
                Af = Af + DeltaAf
                Af1 = Af1 + DeltaAf1
                SigmaCls = SigmaF * X / (CoeffN * (Hu - X))
            Else
                ' Below MomRes, X is found by bisection between 0 and H. At X = 0, FMin is -CoeffN
                ' Mom Hu / SigmaF, which is negative for a positive moment.
                XMin = 0
                FMin = Bf * XMin ^ 2 * (3 * Hu - XMin) / 6 - CoeffN * Mom * (Hu - XMin) / SigmaF
                XMax = H
                ' There is no iteration limit. The loop stops only when |FMed| is at most 0.01 or
                ' FMed times FMin is exactly zero.
                Do
                    X = (XMin + XMax) / 2
                    FMed = Bf * X ^ 2 * (3 * Hu - X) / 6 - CoeffN * Mom * (Hu - X) / SigmaF
                    If Abs(FMed) <= 0.01 Then
                        Exit Do
                    End If
                    ' A sign change between XMin and the midpoint moves XMax down; otherwise XMin
                    ' moves up and FMin is recomputed there.
                    Select Case Sign(FMed * FMin)
                        Case -1
                            XMax = X
                        Case 0
                            Exit Do
                        Case 1
                            XMin = X
                            FMin = Bf * XMin ^ 2 * (3 * Hu - XMin) / 6 - CoeffN * Mom * (Hu - XMin) / SigmaF
                    End Select
                Loop
                Af = Bf * X ^ 2 / (2 * CoeffN * (Hu - X))
                Af1 = 0
                SigmaCls = SigmaF * X / (CoeffN * (Hu - X))
            End If
        Else
            ' Below the flange, the compressed area is width Bf down to X minus the overhang below
            ' Sf, which gives Bf X^2 - DiffB (X - Sf)^2.
            Af = (Bf * X ^ 2 - DiffB * (X - Sf) ^ 2) / (2 * CoeffN * (Hu - X))
            SigmaCls = SigmaF * X / (CoeffN * (Hu - X))
            ' If the top stress exceeds SigmaC, it is capped and X is reset to the balanced depth.
            ' RisAla is the trapezoidal stress resultant over the overhang, from SigmaInf at depth
            ' Sf to SigmaC at the top. RisAnima is the triangular resultant over the web.
            If SigmaCls > SigmaC Then
                SigmaCls = SigmaC
                X = (CoeffN * Hu * SigmaC) / (SigmaF + CoeffN * SigmaC)
                SigmaInf = SigmaC * (1 - Sf / X)
                RisAla = (DiffB * Sf * (SigmaInf + SigmaC)) / 2
                RisAnima = (Bw * X * SigmaC) / 2
                ' YBar is the resultants' weighted centroid measured from depth Copri. The flange
                ' term places its trapezoid centroid at Sf (SigmaInf + 2 SigmaC) / (3 (SigmaInf +
                ' SigmaC)) above depth Sf, and the web term uses X / 3.
                YBar = RisAla * (Sf - Copri - (SigmaInf + 2 * SigmaC) * Sf / (3 * (SigmaInf + SigmaC)))
                YBar = (YBar + RisAnima * (X / 3 - Copri)) / (RisAla + RisAnima)
                ' Af balances moments about depth Copri and Af1 balances moments about depth Hu.
                ' SigmaComp scales SigmaC by CoeffN and the strain ratio 1 - Copri / X.
                Af = (Mom + (RisAla + RisAnima) * YBar) / (SigmaF * (Hu - Copri))
                SigmaComp = CoeffN * SigmaC * (1 - Copri / X)
                Af1 = (Mom - (RisAla + RisAnima) * (Hu - YBar - Copri)) / (SigmaComp * (Hu - Copri))
            End If
        End If

        ' The swap returns Af and Af1 in the caller's orientation. Bf and Mom are ByVal, so
        ' restoring them stays local.
        If Inverti = 1 Then
            Inverti = 0
            Bf = BfSalva
            Mom = -Mom
            Temp = Af
            Af = Af1
            Af1 = Temp
        End If

    End Sub
    ''' <summary>
    ''' A diameter d gives area (d / 10)^2 * pi / 4. Example: AreaFerri = 5 gives F1 = 17 and the
    ''' pair 18 and 18 (area 5.089), against 20 and 16 (area 5.152). The second pair's gap is
    ''' exactly 4, so the smaller area wins: D1 = D2 = 18.
    ''' </summary>
    Public Sub DIAMETRI(ByVal AreaFerri As Double, ByRef D1 As Double, ByRef D2 As Double, ByRef AreaVeraFerri As Double)
        Dim A1Vero, A2Vero, F1, F1Hopt, F1hOptPause, F2, F2Pause As Double
        Dim D1Vero As Double
        Dim D2Vero As Double
        '#################################################################
        '# Calcolo dei diametri dei ferri a partire dall'area richiesta
        '#################################################################
        If AreaFerri < 1.57 Then
            ' Two diameters of 10 give 1.5708 by that formula, reported as 1.57.
            D1Vero = 10
            D2Vero = 10
            AreaVeraFerri = 1.57
        Else
            ' F1 is ten times the diameter of one bar carrying half the area, truncated.
            F1 = Int(Sqrt(2 * AreaFerri / 3.141592653589793) * 10)
            ' An even F1 is raised by 2 and an odd one by 1, so F1Hopt is the next even value
            ' above F1: 14 and 15 both become 16.
            If Int(F1 / 2) * 2 = F1 Then
                F1Hopt = F1 + 2
            Else
                F1Hopt = F1 + 1
            End If
            ' F2 sizes the second diameter for the area left after F1Hopt. It is rounded up to
            ' even the same way and never falls below 10.
            F2 = Int(Sqrt(4 * AreaFerri / 3.141592653589793 - F1Hopt ^ 2 / 100) * 10)
            If Int(F2 / 2) * 2 = F2 Then
                F2 = F2 + 2
            Else
                F2 = F2 + 1
            End If
            If F2 <= 8 Then
                F2 = 10
            End If
            ' The alternative pair raises the first diameter one more even step and resizes the
            ' second for what remains.
            If Int(F1 / 2) * 2 = F1 Then
                F1hOptPause = F1 + 4
            Else
                F1hOptPause = F1 + 3
            End If
            F2Pause = Int(Sqrt(4 * AreaFerri / 3.141592653589793 - F1hOptPause ^ 2 / 100) * 10)
            If Int(F2Pause / 2) * 2 = F2Pause Then
                F2Pause = F2Pause + 2
            Else
                F2Pause = F2Pause + 1
            End If
            If F2Pause <= 8 Then
                F2Pause = 10
            End If

            A1Vero = ((F1Hopt / 10) ^ 2 + (F2 / 10) ^ 2) * 3.141592653589793 / 4
            A2Vero = ((F1hOptPause / 10) ^ 2 + (F2Pause / 10) ^ 2) * 3.141592653589793 / 4

            ' A gap of more than 4 rejects the alternative pair. Otherwise the pair with the
            ' smaller actual area is kept, and ties go to the first pair.
            If F1hOptPause - F2Pause > 4 Then
                D1Vero = F1Hopt
                D2Vero = F2
                AreaVeraFerri = A1Vero
            Else
                If A1Vero <= A2Vero Then
                    D1Vero = F1Hopt
                    D2Vero = F2
                    AreaVeraFerri = A1Vero
                Else
                    D1Vero = F1hOptPause
                    D2Vero = F2Pause
                    AreaVeraFerri = A2Vero
                End If
            End If
        End If
        D1 = D1Vero
        D2 = D2Vero
    End Sub

    Private Sub ComputeSectionResponse(ByVal Bw As Double, ByVal Bf As Double, ByVal H As Double, ByVal Copri As Double, ByVal Sf As Double, ByVal CoeffN As Double, ByVal SigmaF As Double, _
             ByVal SigmaC As Double, ByVal Mom As Double, ByRef Af As Double, ByRef Af1 As Double, ByRef Xn As Double)
        ' The solver reads its inputs by fixed 1-based slot in Dati, and unset slots pass zero.
        ' Results are read back from MD slots 1, 2 or 3, and 12.
        Dim Dati(25), MD(15) As Double
        Dati(1) = Bf
        Dati(2) = Bw
        Dati(3) = Bw
        Dati(4) = H
        Dati(5) = Sf
        Dati(6) = 0
        Dati(7) = SigmaC
        Dati(8) = Copri
        Dati(9) = 0
        Dati(10) = 0
        Dati(11) = 0
        Dati(12) = 0
        Dati(13) = 0
        Dati(14) = 0
        Dati(15) = 0
        Dati(16) = 0
        Dati(17) = 0
        Dati(18) = 0
        Dati(19) = 0
        Dati(20) = 0
        Dati(21) = SigmaF
        Dati(22) = H - Copri
        Dati(23) = Mom
        Dati(24) = 1
        Dati(25) = 0
        If Bw = Bf Then Dati(6) = 0
        SectionAnalysis.BeamSectionSolver.SolveCompositeSection(Dati, MD)
        Xn = MD(1)
        ' Which slot holds the second area depends on the sign of Mom, and the value is negated.
        If Mom < 0 Then
            Af1 = -MD(3)
        Else
            Af1 = -MD(2)
        End If
        Af = MD(12)
    End Sub
    ''' <summary>
    ''' The listed diameters return Diametro^2 * pi / 400 rounded to two decimals: 12 gives 1.131,
    ''' listed as 1.13, and 7 gives 0.3848, listed as 0.38. Other values use the formula directly,
    ''' so 32 gives about 8.04.
    ''' </summary>
    Public Function Area(ByVal Diametro As Double) As Double

        Select Case Diametro
            Case 6
                Area = 0.28
            Case 7
                Area = 0.38
            Case 8
                Area = 0.5
            Case 10
                Area = 0.79
            Case 12
                Area = 1.13
            Case 14
                Area = 1.54
            Case 16
                Area = 2.01
            Case 18
                Area = 2.54
            Case 20
                Area = 3.14
            Case 22
                Area = 3.8
            Case 24
                Area = 4.52
            Case 26
                Area = 5.31
            Case 28
                Area = 6.16
            Case 30
                Area = 7.07
            Case Else
                Area = Diametro ^ 2 * 3.141592653589793 / 400
        End Select

    End Function

End Class
