' Formats rows of matrix values for a text report and provides numeric helpers: a matrix product,
' an in-place matrix inverse, ordered quadratic roots, a zero test, a neutral-axis solver, a
' bar-diameter chooser and bar areas. The three print routines write to the file open on
' OutputFileNumber. They place text with TAB columns built from MarginLeft and the column offset
' fields, and each ends its line with PrintLine. The matrix helpers use 1-based indices and leave
' row and column 0 unused. Importing System.Math lets ComputeCubicSection call Sqrt, Sin and Sign
' unqualified.
Imports System.Math
Partial Public Class SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints one line with two columns of values per support, but only the first and last supports
    ''' get numbers; each value is multiplied by 100, formatted with CoeffCopri digits and
    ''' right-aligned against a computed column.
    ''' </summary>
    Private Sub PrintStressTable(ByRef MatriceFerri(,) As Double, ByVal CoeffCopri As Short)
        Dim Riga As Short
        Dim stringa As String
        Dim Diametro As Double


        For Riga = 1 To SupportCount

            ' Select Case takes the first match, so when SupportCount is 1 only Case 1 runs.
            Select Case Riga
                Case 1
                    ' Column 1 of the row is scaled by 100 before formatting, so 0.125 is
                    ' formatted from 12.5.
                    Diametro = MatriceFerri(Riga, 1) * 100
                    stringa = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)

                    ' When the formatted text equals one table string it is swapped for another
                    ' before printing.
                    If stringa = StringTable.StringTable.GetString(400498) Then stringa = StringTable.StringTable.GetString(400504)
                    ' Subtracting stringa.Length makes the text end at the column, so numbers of
                    ' different widths line up on the right; each later support moves the column
                    ' right by ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA.
                    Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA - 1 + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA) * (Riga - 1) - stringa.Length), stringa)

                    Diametro = MatriceFerri(Riga, 2) * 100
                    stringa = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)

                    If stringa = StringTable.StringTable.GetString(400516) Then stringa = StringTable.StringTable.GetString(400522)
                    ' The second value sits ColumnOffsetB plus half of ColumnOffsetC further
                    ' right; CShort rounds that half, so an odd ColumnOffsetC of 5 adds 2.
                    Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA - 1 + ColumnOffsetB + CShort(ColumnOffsetC / 2) + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA) * (Riga - 1) - stringa.Length), stringa)

                Case SupportCount

                    Diametro = MatriceFerri(Riga, 1) * 100
                    stringa = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)

                    If stringa = StringTable.StringTable.GetString(400534) Then stringa = StringTable.StringTable.GetString(400540)
                    Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA - 1 + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA) * (Riga - 1) - stringa.Length), stringa)

                    Diametro = MatriceFerri(Riga, 2) * 100
                    stringa = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)

                    If stringa = StringTable.StringTable.GetString(400552) Then stringa = StringTable.StringTable.GetString(400558)
                    Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA - 1 + ColumnOffsetB + CShort(ColumnOffsetC / 2) + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA) * (Riga - 1) - stringa.Length), stringa)

                ' Middle supports print empty strings at the same two columns, which moves the
                ' print position without writing any numbers.
                Case Else
                    stringa = ""
                    Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA - 1 + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA) * (Riga - 1) - stringa.Length), stringa)
                    stringa = ""
                    Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA - 1 + ColumnOffsetB + CShort(ColumnOffsetC / 2) + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA) * (Riga - 1) - stringa.Length), stringa)
            End Select

        Next Riga

        ' All supports share one line, so it is ended only once, after the loop.
        PrintLine(OutputFileNumber, "")


    End Sub
    ''' <summary>
    ''' Each row joins four values into two pairs and prints them with a single Print. The row's
    ''' column moves by ColumnStep per row, and all rows share one line ended by PrintLine.
    ''' </summary>
    Private Sub PrintCombinedTable(ByRef MatriceFerri(,) As Double, ByVal CoeffCopri As Short)
        Dim Riga As Short
        Dim stringa, stringasup, stringainf As String
        Dim Diametro As Double
        ' Rows run over SpanCount, not SupportCount, and each row reads four columns of
        ' MatriceFerri.
        For Riga = 1 To SpanCount
            Diametro = MatriceFerri(Riga, 1) * 100

            stringa = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)
            If stringa = StringTable.StringTable.GetString(400570) Then stringa = StringTable.StringTable.GetString(400576)

            Diametro = MatriceFerri(Riga, 2) * 100
            stringasup = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)
            If stringasup = StringTable.StringTable.GetString(400588) Then stringasup = StringTable.StringTable.GetString(400594)

            ' Columns 1 and 2 become one trimmed pair joined by a table separator.
            stringa = Trim(stringa) & StringTable.StringTable.GetString(400606) & Trim(stringasup)

            Diametro = MatriceFerri(Riga, 3) * 100
            stringainf = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)
            If stringainf = StringTable.StringTable.GetString(400612) Then stringainf = StringTable.StringTable.GetString(400618)

            Diametro = MatriceFerri(Riga, 4) * 100
            stringasup = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)
            If stringasup = StringTable.StringTable.GetString(400630) Then stringasup = StringTable.StringTable.GetString(400636)

            ' Columns 3 and 4 form the second pair in the same way.
            stringainf = Trim(stringainf) & StringTable.StringTable.GetString(400648) & Trim(stringasup)
            stringasup = stringa & StringTable.StringTable.GetString(400654) & stringainf
            ' The start column is pulled left by the length of the first pair plus a table string,
            ' so the text is anchored near the end of that first pair rather than at its start.
            Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA - 3 + (ColumnStep * (Riga - 1)) - (stringa & StringTable.StringTable.GetString(400662)).Length), stringasup)

        Next Riga
        PrintLine(OutputFileNumber, "")
    End Sub
    ''' <summary>
    ''' Prints one line with a joined pair of values per support, from columns 1 and 2 scaled by
    ''' 100, each row moved right by ColumnStep.
    ''' </summary>
    Private Sub PrintSummaryTable(ByRef MatriceFerri(,) As Double, ByVal CoeffCopri As Short)
        Dim Riga As Short
        Dim stringa, Stringadisup As String
        Dim Diametro As Double
        For Riga = 1 To SupportCount
            Diametro = MatriceFerri(Riga, 1) * 100
            stringa = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)

            If stringa = StringTable.StringTable.GetString(400670) Then stringa = StringTable.StringTable.GetString(400676)

            Diametro = MatriceFerri(Riga, 2) * 100
            Stringadisup = Formatting.NumberFormatter.Tronca_S(Diametro, CoeffCopri)

            If Stringadisup = StringTable.StringTable.GetString(400684) Then Stringadisup = StringTable.StringTable.GetString(400690)


            Stringadisup = Trim(stringa) & StringTable.StringTable.GetString(400698) & Trim(Stringadisup)

            ' The whole joined pair is compared as well, so one specific combined text can be
            ' replaced by a single table string.
            If Stringadisup = StringTable.StringTable.GetString(400704) Then Stringadisup = StringTable.StringTable.GetString(400710)

            ' The column is reduced by the first value's length plus one, which keeps the point
            ' where the two values join close to a fixed column per row.
            Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB - 2 + (ColumnStep * (Riga - 1)) - (stringa.Length + 1)), Stringadisup)
        Next Riga
        PrintLine(OutputFileNumber, "")

    End Sub
    ''' <summary>
    ''' Computes MatriceC = MatriceA × MatriceB for a RigaA × ColA_Rigab matrix times a ColA_Rigab ×
    ''' ColBcRiga matrix; MatriceC must already be at least RigaA by ColBcRiga. For example, [[1,2]]
    ''' times [[3],[4]] gives 1·3 + 2·4 = 11.
    ''' </summary>
    Private Sub MultiplyMatrices(ByVal RigaA As Short, ByVal ColA_Rigab As Short, ByVal ColBcRiga As Short, ByRef MatriceA(,) As Double, ByRef MatriceB(,) As Double, ByRef MatriceC(,) As Double)
        Dim col, riga As Short
        Dim sommaProdotti As Short
        For riga = 1 To RigaA

            For col = 1 To ColBcRiga
                'calcolo del valore nella cella i, j della matrice prodotto
                MatriceC(riga, col) = 0
                ' Each cell is cleared first, so any old content of MatriceC is not added in.
                For sommaProdotti = 1 To ColA_Rigab
                    MatriceC(riga, col) = MatriceC(riga, col) + MatriceA(riga, sommaProdotti) * MatriceB(sommaProdotti, col)
                Next sommaProdotti

            Next col
        Next riga
    End Sub
    ''' <summary>
    ''' Replaces the leading numerogradilibertà × numerogradilibertà block of matrice with its
    ''' inverse by compact Gauss-Jordan elimination. Each pivot step shifts a row one column left
    ''' and puts the new inverse column last, so no separate identity matrix is needed. For
    ''' [[2,0],[0,4]] the two passes leave [[0.5,0],[0,0.25]].
    ''' </summary>
    Private Sub InvertMatrix(ByVal numerogradilibertà As Short, ByRef matrice(,) As Double)
        Dim riga, col, rigaP, colP, i, j As Short
        Dim pivot, temp As Double
        ' The working copy has indices 0 to 10, which limits the size to 10.
        Dim MatriceC(10, 10) As Double
        Dim eseguitoscambiorighe(10) As Short

        'copia dei coefficienti della matrice di partenza
        For riga = 1 To numerogradilibertà
            For col = 1 To numerogradilibertà
                MatriceC(riga, col) = matrice(riga, col)
            Next col
        Next riga

        ' rigaP = n − 1 is the number of columns shifted left in each step; with n = 1 no shift
        ' happens and the result is just 1/pivot.
        rigaP = numerogradilibertà - 1

        For riga = 1 To numerogradilibertà
            eseguitoscambiorighe(riga) = 0
            Do


                'calcolo del coefficiente pivot della riga riga del sistema
                pivot = MatriceC(riga, 1)
                ' A zero pivot is replaced by exchanging this row with a later row whose first
                ' column is not zero.
                If pivot = 0 Then
                    'eseguire lo scambio delle righe
                    For i = riga + 1 To numerogradilibertà
                        ' The row that was exchanged is recorded so the exchange can be undone on
                        ' the inverse's columns later.
                        eseguitoscambiorighe(riga) = i
                        If MatriceC(i, 1) <> 0 Then
                            'scambiare le righe
                            For j = 1 To numerogradilibertà
                                temp = MatriceC(riga, j)
                                MatriceC(riga, j) = MatriceC(i, j)
                                MatriceC(i, j) = temp
                            Next j
                            ' Continue Do reads the pivot again from the row just swapped in.
                            Continue Do
                        End If
                    Next i
                    ' When no later row has a nonzero first column the matrix cannot be inverted
                    ' this way; a message is shown and End stops the whole application.
                    MsgBox(StringTable.StringTable.GetString(400716), MsgBoxStyle.Information, StringTable.StringTable.GetString(400798))
                    End
                Else
                    Exit Do
                End If
            Loop
            'calcolo dei coefficienti della riga del pivot
            For i = 1 To rigaP
                MatriceC(riga, i) = MatriceC(riga, i + 1) / pivot
            Next i
            MatriceC(riga, numerogradilibertà) = 1 / pivot
            ' Every other row removes its first-column term using the scaled pivot row, shifting
            ' left in the same way so the columns stay aligned.
            For i = 1 To numerogradilibertà
                If i <> riga Then
                    temp = MatriceC(i, 1)
                    For j = 1 To rigaP
                        MatriceC(i, j) = MatriceC(i, j + 1) - temp * MatriceC(riga, j)
                    Next j
                    MatriceC(i, numerogradilibertà) = -temp * MatriceC(riga, numerogradilibertà)


                End If
            Next i

        Next riga


        ' Row exchanges during elimination show up as column exchanges in the inverse, so they are
        ' undone on columns in reverse order. The last row never swaps because no row lies below
        ' it.
        For riga = rigaP To 1 Step -1
            If eseguitoscambiorighe(riga) <> 0 Then
                colP = eseguitoscambiorighe(riga)
                For i = 1 To numerogradilibertà
                    temp = MatriceC(i, riga)
                    MatriceC(i, riga) = MatriceC(i, colP)
                    MatriceC(i, colP) = temp
                Next i
            End If

        Next riga

        ' The result is copied back only after elimination has finished, so matrice is left
        ' unchanged when the routine stops with End.
        For riga = 1 To numerogradilibertà
            For col = 1 To numerogradilibertà
                matrice(riga, col) = MatriceC(riga, col)
            Next col
        Next riga

    End Sub


    ''' <summary>
    ''' Solves a·x² + b·x + c = 0 and returns the smaller root in app and the larger in app2. For
    ''' a=1, b=−3, c=2 the roots are 2 and 1, giving app=1 and app2=2.
    ''' </summary>
    Private Sub SolveQuadratic(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByRef app As Double, ByRef app2 As Double)
        Dim delta As Double
        Dim x1, x2 As Double
        delta = (b ^ 2) - (4 * a * c)
        Select Case delta

            ' A negative discriminant gives no real roots, and both outputs become 0.
            Case Is >= 0
                x1 = ((-b + Math.Sqrt(b ^ 2 - 4 * a * c)) / (2 * a))
                x2 = ((-b - Math.Sqrt(b ^ 2 - 4 * a * c)) / (2 * a))
            Case Else
                x1 = 0
                x2 = 0
        End Select
        ' In every branch the outputs end in the same order: for two negative roots the one with
        ' the larger magnitude is the smaller value, so app ≤ app2 holds throughout.
        If x1 < 0 And x2 < 0 Then
            If Math.Abs(x1) >= Math.Abs(x2) Then
                app = x1
                app2 = x2
            Else
                app = x2
                app2 = x1
            End If
        Else
            If x1 > 0 And x2 > 0 Then
                If x1 >= x2 Then
                    app = x2
                    app2 = x1
                Else
                    app = x1
                    app2 = x2
                End If
            Else

                If x1 >= x2 Then
                    app = x2
                    app2 = x1
                Else
                    app = x1
                    app2 = x2
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns True when elements 1 to numeroElementi are all zero, and also when numeroElementi is
    ''' 0 or less; element 0 is never checked.
    ''' </summary>
    Private Function AllZero(ByVal numeroElementi As Short, ByRef vettore() As Double) As Boolean
        Dim indice As Short
        Dim nullo As Boolean = True
        For indice = 1 To numeroElementi
            If vettore(indice) <> 0 Then
                nullo = False
                Exit For
            End If
        Next indice
        Return nullo
    End Function
    ''' <summary>
    ''' Finds a depth xlambda by the trigonometric solution of a cubic and, depending on how it
    ''' compares with a, derives xa and xb from closed formulas, a limit value mc or a bisection. A
    ''' negative m is handled by mirroring to the positive case and swapping xa and xb at the end.
    ''' The xa and xb values passed in are read only on the negative path, where they are swapped.
    ''' </summary>
    Private Sub ComputeCubicSection(ByVal x As Double, ByVal y As Double, ByVal z As Double, ByVal h As Double, ByVal a As Double, ByVal a1 As Double, ByVal s2 As Double, ByVal s1 As Double, ByVal m As Double, ByRef xa As Double, ByRef xb As Double)
        Dim ma, mb, ba, bb, ca, cb, a2, ySalvato, scambio As Double
        Dim ksi, dksi, nc, mc As Double
        Dim x3, x4, nc1, mx, a3, a4, a5, a6 As Double
        ' Working with positive m lets one set of formulas serve both signs; a2 = 1 marks that the
        ' outputs must be swapped back.
        If m < 0 Then
            'si convertirà la situazione di momento negativo in positivo
            ySalvato = y
            y = x
            m = -m
            a2 = 1
            scambio = xa
            xa = xb
            xb = scambio
        End If
        ba = y - x
        bb = z - h
        mb = x * s2
        ca = -(3 * x * s2 * bb)
        ma = -(6 * m * a1 + 6 * ba * a * s2 * bb - 3 * ba * a ^ 2 * s2)
        cb = 6 * m * a1 * bb + 3 * ba * a ^ 2 * bb * s2 - 2 * ba * a ^ 3 * s2
        'risolvo l'equazione di terzo grado per calcolare l'altezza del blocco rettangolare di cls compresso
        Dim p, q, f2, y1 As Double
        ' p and q are the depressed-cubic terms of mb·t³ + ca·t² + ma·t + cb = 0; the
        ' trigonometric form below needs p < 0, since otherwise Sqrt(−p) is NaN.
        p = (3 * mb * ma - ca ^ 2) / (9 * mb ^ 2)
        q = (2 * ca ^ 3 - 9 * mb * ca * ma + 27 * mb ^ 2 * cb) / (54 * mb ^ 3)
        f2 = -q / (p * Sqrt(-p))
        ' Keeping 1 − f2² above zero avoids dividing by zero when |f2| is near 1; the tiny value
        ' pushes the angle towards π/2.
        If (1 - f2 ^ 2) < 1.0E-10 Then
            y1 = 1.0E-37
        Else
            y1 = 1 - f2 ^ 2
        End If
        Dim xlambda, fi1 As Double
        fi1 = Math.Atan(Math.Sqrt(f2 ^ 2 / y1))

        ' atan(√(f2²/(1−f2²))) equals arcsin|f2|, so the sign of q gives it back the sign of
        ' arcsin(f2).
        If q < 0 Then fi1 = -fi1

        ' This takes one real root: 2√(−p)·sin(φ/3) minus ca/(3·mb).
        xlambda = 2 * Sqrt(-p) * Sin(fi1 / 3) - ca / (3 * mb)
        'cerco di calcolare la dimensione effettiva dell'asse neutro nella struttura
        If xlambda <= a Then
            ' In this case the depth is reset to a1·s1·bb/(s2 + a1·s1), and mc is the value of m
            ' reached at that depth.
            xlambda = a1 * s1 * bb / (s2 + a1 * s1)
            xa = y * xlambda ^ 2 / (2 * a1 * (bb - xlambda))
            nc = y * xlambda ^ 3 / 3 + a1 * xa * (bb - xlambda) ^ 2
            mc = s1 * nc / xlambda
            ' When m reaches mc the excess m − mc is added to xa, and xb grows by the same amount
            ' times (bb − xlambda)/(xlambda − h).
            If m >= mc Then
                ksi = (m - mc) / (s2 * (bb - h))
                dksi = ksi * (bb - xlambda) / (xlambda - h)
                xa = xa + ksi
                xb = xb + dksi
                ksi = s2 * xlambda / (a1 * (bb - xlambda))
            Else
                ' Below mc the depth is found by bisection between 0 and z on a5; nc1 keeps the
                ' function value at the lower end x3.
                x3 = 0
                nc1 = y * x3 ^ 2 * (3 * bb - x3) / 6 - a1 * m * (bb - x3) / s2
                x4 = z

Label5:
                xlambda = (x3 + x4) / 2
                a5 = y * xlambda ^ 2 * (3 * bb - xlambda) / 6 - a1 * m * (bb - xlambda) / s2

                ' Stops when |a5| ≤ 0.01 or when the product's sign is 0.
                If Math.Abs(a5) <= 0.01 Then
                    GoTo Label6
                End If
                ' The same sign as at x3 moves the lower end up, and the opposite sign moves the
                ' upper end down, so the root stays bracketed.
                Select Case Sign(a5 * nc1)
                    Case 1
                        x3 = xlambda
                        nc1 = y * x3 ^ 2 * (3 * bb - x3) / 6 - a1 * m * (bb - x3) / s2
                    Case 0
                        GoTo Label6
                    Case -1
                        x4 = xlambda
                End Select
                GoTo Label5

Label6:
                ' With the converged depth only xa is needed, and xb is set to 0.
                xa = y * xlambda ^ 2 / (2 * a1 * (bb - xlambda))
                xb = 0
                ksi = s2 * xlambda / (a1 * (bb - xlambda))
            End If
        Else
            ' Above a, the formula subtracts the (y − x)·(xlambda − a)² part from the y·xlambda²
            ' term.
            xa = (y * xlambda ^ 2 - ba * (xlambda - a) ^ 2) / (2 * a1 * (bb - xlambda))
            ksi = s2 * xlambda / (a1 * (bb - xlambda))

            ' When ksi exceeds the s1 limit the depth is fixed at a1·bb·s1/(s2 + a1·s1), and xa
            ' and xb are rebuilt from the resultants a5 and a6 and their lever arm mx.
            If ksi > s1 Then
                ksi = s1
                xlambda = a1 * bb * s1 / (s2 + a1 * s1)
                a4 = s1 * (1 - a / xlambda)
                a5 = ba * a * (a4 + s1) / 2
                a6 = x * xlambda * s1 / 2
                mx = a5 * (a - h - (a4 + 2 * s1) * a / (3 * (a4 + s1)))
                mx = (mx + a6 * (xlambda / 3 - h)) / (a5 + a6)
                xa = (m + (a5 + a6) * mx) / (s2 * (bb - h))
                a3 = a1 * s1 * (1 - h / xlambda)
                xb = (m - (a5 + a6) * (bb - mx - h)) / (a3 * (bb - h))
            End If
        End If
        ' Undoes the mirroring from the start so the caller gets xa and xb in the orientation of
        ' the original sign of m.
        If a2 = 1 Then
            a2 = 0
            y = ySalvato
            m = -m
            scambio = xa
            xa = xb
            xb = scambio
        End If
    End Sub
    ''' <summary>
    ''' Chooses two bar diameters whose combined area covers AreaFerri and returns the actual area
    ''' of the pair. For AreaFerri = 10: Diam1 = 25, giving a pair of 26/26 (10.62) or 28/24
    ''' (10.68). Diam4 − Diam5 = 4, so the smaller area wins: D1 = 26, D2 = 26.
    ''' </summary>
    Public Sub DIAMETRI(ByVal AreaFerri As Double, ByRef D1 As Double, ByRef D2 As Double, ByRef AreaVeraFerri As Double)
        If AreaFerri < 1.57 Then
            D1 = 10
            D2 = 10
            AreaVeraFerri = 1.57
        Else

            Const PI As Double = 3.141592653589793
            Dim AreaVeraFerri1, AreaVeraFerri2 As Double

            Dim Diam1, Diam2, Diam3, Diam4, Diam5 As Double
            ' The diameter of one bar carrying half the area, times 10, cut to an integer.
            Diam1 = Int(Math.Sqrt(2 * AreaFerri / Math.PI) * 10)

            ' The first bar goes to the next even value strictly above Diam1: an even value adds 2
            ' and an odd one adds 1.
            If (Int(Diam1 / 2) * 2) = Diam1 Then
                Diam2 = Diam1 + 2
            Else
                Diam2 = Diam1 + 1
            End If
            ' The second bar covers what the first leaves of the total and is then raised to the
            ' next even value, with a minimum of 10.
            Diam3 = Int(Math.Sqrt(4 * AreaFerri / Math.PI - Diam2 ^ 2 / 100) * 10)
            If (Int(Diam3 / 2) * 2) = Diam3 Then
                Diam3 = Diam3 + 2
            Else
                Diam3 = Diam3 + 1
            End If
            If Diam3 <= 8 Then
                Diam3 = 10
            End If

            If (Int(Diam1 / 2) * 2) = Diam1 Then
                Diam4 = Diam1 + 4
            Else
                Diam4 = Diam1 + 3
            End If
            Diam5 = Int(Math.Sqrt(4 * AreaFerri / Math.PI - Diam4 ^ 2 / 100) * 10)
            If (Int(Diam5 / 2) * 2) = Diam5 Then
                Diam5 = Diam5 + 2
            Else
                Diam5 = Diam5 + 1
            End If
            If Diam5 <= 8 Then
                Diam5 = 10
            End If
            AreaVeraFerri1 = ((Diam2 / 10) ^ 2 + (Diam3 / 10) ^ 2) * PI / 4
            AreaVeraFerri2 = ((Diam4 / 10) ^ 2 + (Diam5 / 10) ^ 2) * PI / 4
            ' A gap above 4 between the two bars of the larger option rules that option out;
            ' otherwise the pair with less area is kept.
            If Diam4 - Diam5 > 4 Then
                D1 = Diam2
                D2 = Diam3
                AreaVeraFerri = AreaVeraFerri1
            Else

                If AreaVeraFerri1 <= AreaVeraFerri2 Then
                    D1 = Diam2
                    D2 = Diam3
                    AreaVeraFerri = AreaVeraFerri1
                Else
                    D1 = Diam4
                    D2 = Diam5
                    AreaVeraFerri = AreaVeraFerri2
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Packs the inputs into fixed slots of a 25-entry array, with slot 0 unused and unused slots
    ''' zero, and calls the external section solver. It then reads nap, xa and xb from fixed slots
    ''' of B.
    ''' </summary>
    Private Sub ComputeSectionResponse(ByVal y As Double, ByVal s2 As Double, ByVal x As Double, ByVal a As Double, ByVal h As Double, ByVal s1 As Double, ByVal z As Double, ByVal a1 As Double, ByVal m As Double, ByRef xa As Double, ByRef xb As Double, ByRef nap As Double)
        Dim sigma(25), B(15) As Double
        sigma(1) = s2
        sigma(2) = y
        sigma(3) = y
        sigma(4) = x
        sigma(5) = h
        sigma(6) = 0
        sigma(7) = a1
        sigma(8) = a
        sigma(9) = 0
        sigma(10) = 0
        sigma(11) = 0
        sigma(12) = 0
        sigma(13) = 0
        sigma(14) = 0
        sigma(15) = 0
        sigma(16) = 0
        sigma(17) = 0
        sigma(18) = 0
        sigma(19) = 0
        sigma(20) = 0
        sigma(21) = z
        sigma(22) = x - a
        sigma(23) = m
        sigma(24) = 1
        sigma(25) = 0
        If y = s2 Then sigma(6) = 0
        ' B needs at least 13 entries because slot 12 is read; it is declared with 16.
        SectionAnalysis.BeamSectionSolver.SolveCompositeSection(sigma, B)
        nap = B(1)
        ' The sign of m chooses which of B(2) or B(3) becomes xb, and the sign is reversed.
        If m < 0 Then
            xb = -B(3)
        Else
            xb = -B(2)
        End If
        xa = B(12)

    End Sub
    ''' <summary>
    ''' Returns rounded table areas for the usual diameters. Any other value, including
    ''' non-integers, uses d²·π/400, so 20 gives 3.1416, listed as 3.14.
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
                ' The listed values are this formula rounded to two decimals; for example 16 gives
                ' 2.0106, listed as 2.01.
                Area = Diametro ^ 2 * Math.PI / 400

        End Select

    End Function

End Class
