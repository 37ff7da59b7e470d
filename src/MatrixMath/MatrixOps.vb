Imports GARBETIA
Namespace Global.MatrixMath
Module MatrixOps

    Public Sub ClearVector(ByRef V() As Double)
        '  Setta i valori 0 del Vettore

        Dim Col As Integer
        ' V must already be allocated; every element is zeroed.
        For Col = 0 To V.GetUpperBound(0)
            V(Col) = 0
        Next Col

    End Sub

    Public Sub ClearMatrix(ByRef M(,) As Double)
        '  Setta i valori 0 della matrice

        Dim Col As Integer, Rig As Integer
        For Rig = 0 To M.GetUpperBound(0)
            For Col = 0 To M.GetUpperBound(1)
                M(Rig, Col) = 0
            Next Col
        Next Rig

    End Sub

    Public Sub SetIdentityMatrix(ByRef M(,) As Double)
        '  Setta i valori 0 della matrice
        ' eccetto la diagonale principale posta ad 1

        Dim Col As Integer, Rig As Integer
        For Rig = 0 To M.GetUpperBound(0)
            For Col = 0 To M.GetUpperBound(1)
                M(Rig, Col) = 0
            Next Col
            M(Rig, Rig) = 1
        Next Rig

    End Sub

    ''' <summary>
    ''' M2 must already have the bounds of M1 swapped.
    ''' </summary>
    Public Sub TransposeMatrix(ByRef M1(,) As Double, _
                         ByRef M2(,) As Double)
        '  Trasforma la matrice in M2 trasposta di M1
        ' Rstituisce M2

        Dim C As Integer, R As Integer

        For C = 0 To M1.GetUpperBound(0)
            For R = 0 To M1.GetUpperBound(1)
                M2(R, C) = M1(C, R)
            Next R
        Next C

    End Sub

    Public Sub AddMatrices(ByRef M1(,) As Double, _
                        ByRef M2(,) As Double, _
                        ByRef M3(,) As Double)
        '  Esegue la somma di M1 ed M2 e la assegna ad M3
        ' Non eseguo il controllo della dimensione delle matrici
        'Rstituisce M3

        Dim C As Integer, R As Integer

        ' Only M1's bounds drive the loops, so M2 and M3 must be at least that large.
        For C = 0 To M1.GetUpperBound(0)
            For R = 0 To M1.GetUpperBound(1)
                M3(C, R) = M1(C, R) + M2(C, R)
            Next R
        Next C

    End Sub

    Public Sub SubtractMatrices(ByRef M1(,) As Double, _
                        ByRef M2(,) As Double, _
                        ByRef M3(,) As Double)
        '  Esegue la sottrazione di M1 ed M2 e la assegna ad M3
        ' Non eseguo il controllo della dimensione delle matrici
        'Rstituisce M3

        Dim C As Integer, R As Integer

        For C = 0 To M1.GetUpperBound(0)
            For R = 0 To M1.GetUpperBound(1)
                M3(C, R) = M1(C, R) - M2(C, R)
            Next R
        Next C

    End Sub

    Public Sub ScaleMatrix(ByRef M(,) As Double, _
                       ByVal K As Double, _
                       ByRef MK(,) As Double)
        '  Esegue il prodotto di M per K e lo assegna ad MK
        ' Non eseguo il controllo della dimensione delle matrici
        'Rstituisce MK

        Dim C As Integer, R As Integer

        ' MK must be at least as large as M.
        For C = 0 To M.GetUpperBound(0)
            For R = 0 To M.GetUpperBound(1)
                MK(C, R) = M(C, R) * K
            Next R
        Next C

    End Sub

    Public Function MultiplyMatrices(ByRef M1(,) As Double, _
                               ByRef M2(,) As Double, _
                               ByRef M3(,) As Double) As Boolean
        '  Esegue il prodotto di M1 per M2 e lo assegna ad M3
        ' M1 & M2  ----deve essere montrata C-R
        '  Controlla che il numero di colonne di M1 sia uguale al numero di righe di M2

        Dim C1, R1, R2 As Integer
        ' For square matrices of equal size the check below always passes.
        C1 = M1.GetUpperBound(0) : R1 = M1.GetUpperBound(1)
        R2 = M2.GetUpperBound(1)


        If R1 <> M2.GetUpperBound(0) Then
            ' On False, M3 is left untouched.
            Return False
        End If


        Dim C, R, Pr As Integer
        For C = 0 To C1
            For R = 0 To R2
                M3(C, R) = 0
                ' M2's first dimension must reach R1, and M3 needs bounds (C1, R2).
                For Pr = 0 To R1
                    M3(C, R) += M1(C, Pr) * M2(Pr, R)
                Next Pr
            Next R
        Next C

        Return True
    End Function

    Public Function MultiplyMatrixVector(ByRef M1(,) As Double, _
                              ByRef V2() As Double, _
                              ByRef V3() As Double) As Boolean
        '  Esegue il prodotto  matriciale M1 x V2 & V3   ( quindi Colonna)
        ' Controlla che il numero di colonne di M1 sia uguale al numero di righe di V2
        ' Se tutto OK torna True
        Dim C1, C2, R1 As Integer
        C1 = M1.GetUpperBound(0) : R1 = M1.GetUpperBound(1)
        C2 = V2.GetUpperBound(0)

        ' On False, V3 is left untouched; otherwise V3 needs C1 + 1 elements.
        If R1 <> C2 Then
            Return False
        End If


        Dim C, Pr As Integer
        For C = 0 To C1
            V3(C) = 0
            For Pr = 0 To R1
                V3(C) += M1(C, Pr) * V2(Pr)
            Next Pr

        Next C

        Return True
    End Function

    Public Function InvertMatrix(ByRef M(,) As Double) As Boolean
        ' Inverte la Matrice
        ' Trova matrice inversa jordan-gauss (inserito ReDim presever
        'un elemento nullo della diagonale principale viene scambiato con una riga sottostante
        Dim Mo(,) As Double, Pivot As Double, Nr As Integer, R, R1 As Integer, C As Integer
        ' M is taken as square with size Nr + 1.
        Nr = M.GetUpperBound(1)
        ReDim Mo(Nr, Nr)
        Mo = M

        ' ReDim Preserve gives Mo a new, wider array holding [M | I]. For a 3x3 matrix, Nr = 2 and
        ' the identity fills columns 3 to 5. Elimination therefore works on Mo, and M is written
        ' only in the final loop.
        ReDim Preserve Mo(Nr, 2 * Nr + 1)
        For R = 0 To Nr
            For C = Nr + 1 To 2 * Nr + 1
                Mo(R, C) = 0
                If C - (Nr + 1) = R Then Mo(R, C) = 1
            Next C
        Next R

        'Loop through all the columns
        For R = 0 To Nr
            '   R is the pivot row
            '   A zero pivot is swapped with the first row below that is nonzero in column R;
            '   with none the matrix is singular and the division loop below reports it
            If Mo(R, R) = 0 Then
                For R1 = R + 1 To Nr
                    If Mo(R1, R) <> 0 Then
                        For C = 0 To 2 * Nr + 1
                            Pivot = Mo(R, C) : Mo(R, C) = Mo(R1, C) : Mo(R1, C) = Pivot
                        Next C
                        Exit For
                    End If
                Next R1
                If Mo(R, R) = 0 Then Exit For
            End If
            '   For all rows except the pivot row
            For R1 = 0 To Nr
                If R1 <> R Then
                    Pivot = Mo(R1, R) / Mo(R, R)
                    'Now we add a multiple of the pivot row to the current row
                    For C = 0 To 2 * Nr + 1
                        Mo(R1, C) = Mo(R1, C) - Pivot * Mo(R, C)
                    Next C
                End If
            Next R1
        Next R

        'Divide the R-th row by a[R,R]
        For R = 0 To Nr
            ' Only the right half is divided, so Mo(R, R) stays the divisor for every column of
            ' the row.
            For C = Nr + 1 To 2 * Nr + 1
                If Mo(R, R) <> 0 Then
                    Mo(R, C) = Mo(R, C) / Mo(R, R)
                Else
                    '  Matrice Singolare
                    MsgBox("Matrice singolare. " & _
                           "Non è possibile invertire la matrice.", MsgBoxStyle.Information, "Errore matrice singolare")
                    ' M has not been changed at this point.
                    Return False
                End If
            Next C
        Next R

        'Reproduce in M only the square matrix in Mo
        For R = 0 To Nr
            For C = Nr + 1 To 2 * Nr + 1
                ' Copy the right half, which now holds the inverse, back into columns 0 to Nr.
                M(R, C - (Nr + 1)) = Mo(R, C)
            Next
        Next

        Return True
    End Function

End Module
End Namespace
