Module ELST_Matrici

    Public Sub AzzeraVettore(ByRef Vettore() As Double)

        Dim r As Integer

        For r = 0 To Vettore.GetUpperBound(0)
            Vettore(r) = 0.0
        Next
    End Sub

    Public Sub AzzeraMatrice(ByRef Matrice(,) As Double)

        Dim r, c As Integer

        For r = 0 To Matrice.GetUpperBound(0)
            For c = 0 To Matrice.GetUpperBound(1)
                Matrice(r, c) = 0.0
            Next
        Next
    End Sub

    ''' <summary>
    ''' Matrice must be square, because Matrice(r, r) is written for every row index; each row is
    ''' zeroed before its diagonal is set to 1.
    ''' </summary>
    Public Sub MatriceIdentità(ByRef Matrice(,) As Double)

        Dim r, c As Integer

        For r = 0 To Matrice.GetUpperBound(0)
            For c = 0 To Matrice.GetUpperBound(1)
                Matrice(r, c) = 0.0
            Next
            Matrice(r, r) = 1.0
        Next
    End Sub
    ''' <summary>
    ''' MatriceT must be sized by the caller to at least (columns, rows) of MatriceI, because its
    ''' bounds are never checked or changed.
    ''' </summary>
    Public Sub MatriceTrasposta(ByRef MatriceI(,) As Double, ByRef MatriceT(,) As Double)

        'Calcola la trasposta della matrice MatriceI nella matrice Trasposta MatriceT, quest'ultima da dimensionare all'esterno

        Dim r, c As Integer

        For r = 0 To MatriceI.GetUpperBound(0)
            For c = 0 To MatriceI.GetUpperBound(1)
                MatriceT(c, r) = MatriceI(r, c)
            Next
        Next
    End Sub
    ''' <summary>
    ''' The bounds come only from Matrice1, so Matrice2 and MatriceS must be at least that large.
    ''' </summary>
    Public Sub MatriceSomma(ByRef Matrice1(,) As Double, ByRef Matrice2(,) As Double, ByRef MatriceS(,) As Double)

        'Calcola la somma delle matrici Matrice1 e Matrice2 da sommare, le due matrici devono avere le stesse dimensioni.

        Dim r, c As Integer

        For r = 0 To Matrice1.GetUpperBound(0)
            For c = 0 To Matrice1.GetUpperBound(1)
                MatriceS(r, c) = Matrice1(r, c) + Matrice2(r, c) ' Esegue la somma punto-punto delle matrici
            Next
        Next
    End Sub
    ''' <summary>
    ''' The bounds come only from Matrice1, so Matrice2 and MatriceD must be at least that large.
    ''' </summary>
    Public Sub MatriceDifferenza(ByRef Matrice1(,) As Double, ByRef Matrice2(,) As Double, ByRef MatriceD(,) As Double)

        'Calcola la differenza tra le matrici Matrice1 e Matrice2, le due matrici devono avere le stesse dimensioni.

        Dim r, c As Integer

        For r = 0 To Matrice1.GetUpperBound(0)
            For c = 0 To Matrice1.GetUpperBound(1)
                MatriceD(r, c) = Matrice1(r, c) - Matrice2(r, c) ' Esegue la differenza punto-punto delle matrici
            Next
        Next
    End Sub
    ''' <summary>
    ''' MatriceP may be the same array as Matrice, because each element is read before it is
    ''' overwritten.
    ''' </summary>
    Public Sub MatriceProdottoPerScalare(ByRef Matrice(,) As Double, ByVal Scalare As Double, ByRef MatriceP(,) As Double)

        'Calcola il prodotto della matrice Matrice per lo scalare Scalare e lo pone in MatriceP, quest'ultima da dimensionare all'esterno

        Dim r, c As Integer

        For r = 0 To Matrice.GetUpperBound(0)
            For c = 0 To Matrice.GetUpperBound(1)
                MatriceP(r, c) = Matrice(r, c) * Scalare
            Next
        Next
    End Sub
    Public Function MatriceProdotto(ByRef Matrice1(,) As Double, ByRef Matrice2(,) As Double, ByRef Matrice(,) As Double) As Boolean

        'Calcola il prodotto della matrice Matrice1 per la matrice Matrice2 e lo pone nella matrice Matrice.
        'Per potere essere moltiplicate la matrice Matrice1 deve avere lo stesso numero di colonne delle matrice Matrice2
        'Se la moltiplicazione è andata a buon fine la funzione restituisce TRUE, altrimenti FALSE e la Matrice.Prodotto non viene calcolata

        Dim r, c, Righe_M1, Col_M1_Righe_M2, Col_M2 As Integer

        ' These are upper bounds, one less than the counts. A 3x4 Matrice1 gives Righe_M1 = 2 and
        ' Col_M1_Righe_M2 = 3.
        Righe_M1 = Matrice1.GetUpperBound(0)
        Col_M1_Righe_M2 = Matrice1.GetUpperBound(1)
        Col_M2 = Matrice2.GetUpperBound(1)

        ' The column bound of Matrice1 is compared with the row bound of Matrice2. The inner
        ' loop takes its length from the columns of Matrice1, so Matrice2 needs that many
        ' rows.
        If Col_M1_Righe_M2 <> Matrice2.GetUpperBound(0) Then ' Se la moltiplicazione non è possibile restituisce FALSE
            Return False
        Else
            For r = 0 To Righe_M1
                For c = 0 To Col_M2
                    ' Each element is zeroed before it accumulates, so earlier contents of Matrice
                    ' do not matter. The caller must size Matrice to (Righe_M1 + 1, Col_M2 + 1).
                    Matrice(r, c) = 0.0
                    For i As Integer = 0 To Col_M1_Righe_M2
                        Matrice(r, c) += Matrice1(r, i) * Matrice2(i, c)
                    Next
                Next
            Next
            Return True
        End If

    End Function
    Public Function VettoreProdotto_MatricePerVettore(ByRef Matrice(,) As Double, ByRef Vettore() As Double, ByRef Vettore_Prodotto() As Double) As Boolean

        'Calcola il Vettore ottenuto moltiplicando la matrice a n colonne Matrice per il vettore colonna (n,1) Vettore
        'Il numero di componenti colonna del vettore colonna deve essere di n, uguale che quello delle
        'colonne della matrice. Questa condizione garantisce la moltiplicabilità, perchè il prodotto matrice*vettore sia permesso.
        'Questa condizione è garantita dalla numerazione di TuttiGlielementi che devono essere almeno il numero delle colonne

        Dim r, c, Righe_M1, Col_M1_Righe_M2, Col_M2 As Integer

        Righe_M1 = Matrice.GetUpperBound(0)
        Col_M1_Righe_M2 = Matrice.GetUpperBound(1)
        Col_M2 = Vettore.GetUpperBound(0)

        ' Vettore must have exactly as many elements as Matrice has columns. Vettore_Prodotto must
        ' be sized by the caller to the row count.
        If Col_M2 <> Col_M1_Righe_M2 Then ' Se la moltiplicazione non è possibile restituisce FALSE
            Return False
        Else
            For r = 0 To Righe_M1
                Vettore_Prodotto(r) = 0.0
                For c = 0 To Col_M1_Righe_M2
                    Vettore_Prodotto(r) += Matrice(r, c) * Vettore(c)
                Next
            Next
            Return True
        End If

    End Function
    ''' <summary>
    ''' This is Gauss-Jordan elimination, swapping rows when a diagonal element is zero. Matrice is read as square from its
    ''' column bound and is overwritten only when the function returns True.
    ''' </summary>
    Public Function MatriceInversa(ByRef Matrice(,) As Double) As Boolean

        'Calcola la matrice inversa della matrice Matrice, se possibile

        Dim r, c, j, Dimensione As Integer
        Dim K As Double
        Dim P(,) As Double

        Dimensione = Matrice.GetUpperBound(1)

        ReDim P(Dimensione, Dimensione)

        P = Matrice

        ' ReDim Preserve allocates a new array and copies into it, so elimination works on P and
        ' not on Matrice. For a 3x3 input, Dimensione = 2 and P becomes 3x6, with the right half
        ' in columns 3 to 5.
        ReDim Preserve P(Dimensione, 2 * Dimensione + 1)

        For r = 0 To Dimensione
            For c = Dimensione + 1 To 2 * Dimensione + 1
                P(r, c) = 0.0
                ' This places 1 where the right-half column offset equals the row, which builds
                ' the identity beside the copied matrix.
                If c - (Dimensione + 1) = r Then
                    P(r, c) = 1.0
                End If
            Next
        Next

        ' The pivot row r is subtracted from every other row, which clears column r above and
        ' below the diagonal. The left half ends up diagonal rather than the identity.
        For r = 0 To Dimensione
            If P(r, r) = 0.0 Then
                For c = r + 1 To Dimensione
                    If P(c, r) <> 0.0 Then
                        For j = 0 To 2 * Dimensione + 1
                            K = P(r, j)
                            P(r, j) = P(c, j)
                            P(c, j) = K
                        Next
                        Exit For
                    End If
                Next
                If P(r, r) = 0.0 Then
                    MsgBox("NON E' POSSIBILE INVERTIRE LA MATRICE !", vbInformation, "  ATTENZIONE !! ")
                    Return False
                End If
            End If
            For c = 0 To Dimensione
                If c <> r Then
                    K = P(c, r) / P(r, r)
                    For j = 0 To 2 * Dimensione + 1
                        P(c, j) -= K * P(r, j)
                    Next
                End If
            Next
        Next

        ' Each right-half row is divided by the diagonal element left in that row. A zero diagonal
        ' shows a message and returns False before Matrice is touched.
        For r = 0 To Dimensione
            For c = Dimensione + 1 To 2 * Dimensione + 1
                If P(r, r) <> 0.0 Then
                    P(r, c) /= P(r, r)
                Else
                    MsgBox("NON E' POSSIBILE INVERTIRE LA MATRICE !", vbInformation, "  ATTENZIONE !! ")
                    Return False
                End If
            Next
        Next

        For r = 0 To Dimensione
            For c = Dimensione + 1 To 2 * Dimensione + 1
                Matrice(r, c - (Dimensione + 1)) = P(r, c)
            Next
        Next

        Return True

    End Function
End Module
