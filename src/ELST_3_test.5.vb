' Computes a polygonal section's area, static moments and second moments by integrating each side,
' then draws it. The drawing splits the outline where the stress function changes sign, hatches
' the negative zone, traces the neutral line across the square plot area and marks the centroid. A
' helper tests whether a segment matches a polygon side. DrawSection reads form state (PointsX/Y,
' RelativeX/Y, SolutionA/B/C, CentroidX/Y, _neutralLineC, Section), so that state must be filled
' before drawing.
#Region "Imports"

Imports System.Drawing.Drawing2D

#End Region

Partial Public NotInheritable Class ELST_3_test
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calcola la matrice delle caratteristiche geometriche della sezione
    ''' </summary>
    ''' <param name="n">numero di lati del contorno</param>
    ''' <param name="x">ascisse dei vertici</param>
    ''' <param name="y">ordinate dei vertici</param>
    ''' <param name="matrice">matrice 3x3 da riempire con area, momenti statici e momenti d'inerzia</param>
    ''' <remarks></remarks>
    Private Sub ComputeSectionMatrix(ByVal n As Integer, ByVal x() As Double, ByVal y() As Double, ByVal matrice(,) As Double)
        ' Each side is stored as y = pendenza·x + quota, indexed 1..n, so n may not exceed 31.
        Dim pendenza(31) As Double 'coefficiente angolare di ogni lato
        Dim area As Double
        Dim quota(31) As Double 'termine noto di ogni lato
        Dim i As Integer
        Dim Jxx, Jxy, Jyy, Sx, Sy As Double

        ' Side i runs from vertex i to vertex i+1, so x and y must hold index n+1 as the end of
        ' the last side.
        For i = 1 To n
            ' A vertical side gets placeholder values 1 and 1. Every later term multiplies them by
            ' a difference of powers of the two x ends, which is near zero, so such sides add
            ' almost nothing.
            If Math.Abs(x(i + 1) - x(i)) < 0.001 Then
                pendenza(i) = 1.0
                quota(i) = 1.0
            Else
                pendenza(i) = (y(i + 1) - y(i)) / (x(i + 1) - x(i))
                ' This is the intercept y(i) − pendenza·x(i), written over the common denominator
                ' dx.
                quota(i) = y(i) * (x(i + 1) - x(i)) - x(i) * (y(i + 1) - y(i))
                quota(i) = quota(i) / (x(i + 1) - x(i))
            End If
        Next

        ' Sums ∫(m·x+q)dx over all sides, so the sign follows the direction of travel. Square
        ' (0,0),(0,1),(1,1),(1,0) taken clockwise: only the top side (m=0, q=1) counts, giving +1.
        area = 0.0
        For i = 1 To n
            area += 0.5 * pendenza(i) * (x(i + 1) ^ 2 - x(i) ^ 2) + quota(i) * (x(i + 1) - x(i))
        Next

        ' Sx integrates y²/2 and Sy integrates x·y along each side, giving ∫∫y dA and ∫∫x dA. For
        ' the clockwise unit square both come to 0.5.
        Sx = 0.0
        Sy = 0.0
        For i = 1 To n
            Sx += (x(i + 1) ^ 3 - x(i) ^ 3) * pendenza(i) ^ 2 / 6
            Sx += (x(i + 1) - x(i)) * quota(i) ^ 2 / 2
            Sx += pendenza(i) * quota(i) * (x(i + 1) ^ 2 - x(i) ^ 2) / 2
            Sy += (x(i + 1) ^ 3 - x(i) ^ 3) * pendenza(i) / 3
            Sy += (x(i + 1) ^ 2 - x(i) ^ 2) * quota(i) / 2
        Next

        ' Jxx integrates y³/3, Jyy integrates x²·y and Jxy integrates x·y²/2 along each side,
        ' expanding (m·x+q)^k term by term. For the unit square this gives 1/3, 1/3 and 1/4, all
        ' about the origin.
        Jxx = 0.0
        Jyy = 0.0
        Jxy = 0.0
        For i = 1 To n
            Jxx += (x(i + 1) ^ 4 - x(i) ^ 4) * pendenza(i) ^ 3 / 12
            Jxx += (x(i + 1) - x(i)) * quota(i) ^ 3 / 3
            Jxx += (x(i + 1) ^ 3 - x(i) ^ 3) * pendenza(i) ^ 2 * quota(i) / 3
            Jxx += (x(i + 1) ^ 2 - x(i) ^ 2) * pendenza(i) * quota(i) ^ 2 / 2
            Jyy += (x(i + 1) ^ 4 - x(i) ^ 4) * pendenza(i) / 4
            Jyy += (x(i + 1) ^ 3 - x(i) ^ 3) * quota(i) / 3
            Jxy += (x(i + 1) ^ 4 - x(i) ^ 4) * pendenza(i) ^ 2 / 8
            Jxy += (x(i + 1) ^ 2 - x(i) ^ 2) * quota(i) ^ 2 / 4
            Jxy += (x(i + 1) ^ 3 - x(i) ^ 3) * pendenza(i) * quota(i) / 3
        Next

        ' The symmetric matrix equals ∫∫ v·vᵀ dA with v = (1, y, −x), which is why every term with
        ' a single x is negated. Arrays are references, so the caller sees these writes.
        matrice(0, 0) = area
        matrice(0, 1) = Sx
        matrice(0, 2) = -Sy
        matrice(1, 0) = Sx
        matrice(1, 1) = Jxx
        matrice(1, 2) = -Jxy
        matrice(2, 0) = -Sy
        matrice(2, 1) = -Jxy
        matrice(2, 2) = Jyy
    End Sub

    ''' <summary>
    ''' Disegna la sezione e il diagramma delle tensioni
    ''' </summary>
    '''  Il disegno mantiene anche le proporzioni altezza-larghezza facendoc occupare tutto lo spazio consentito dalla Picturebox.
    '''  Tensioni di compressione considerate positive.
    ''' <param name="e">lavagna su cui disegnare</param>
    ''' <remarks></remarks>
    Private Sub DrawSection(ByVal e As Graphics)
        ' slave is the margin on every side and Piccolotto the extra room kept at left and bottom
        ' for the axes.
        Dim slave As Integer = 20
        Dim MainY As HatchBrush 'Pennello per il riempimento

        Dim Disegno As GraphicsPath 'prepara il grafico
        Dim sezione As GraphicsPath 'Oggetto grafico

        Dim a, b, V As Integer  'indici
        Dim Sfondo As System.Drawing.Drawing2D.GraphicsState

        Dim pp, pt, pu As Pen 'Penne per il sistema di coordinate e per il tratteggio della sezione
        Dim UU, VV As Integer 'Variabili per il disegno
        Dim Piccolotto As Integer = 20
        Dim nuovoH, nuovoB As Integer 'parametri per il disegno
        Dim Scala As Double  'parametri per il disegno
        Dim i, k, W, X, Y As Integer
        Dim x1, y1 As Integer 'Coordinate per disegnare
        Dim conta As Integer
        Dim veriY, vertici() As Integer 'Numero e indici dei punti di intersezione sezione-tensioniNeutre
        Dim Xpg, Zpg, Npg, Dpg, XInt, ZInt As Double   'Proiezioni dei lati e coordinate del punto di passaggio dell'asse neutro

        Dim BB As Double 'trovano la dimensione della Y 

        nuovoB = pbLavagnaSezione.Width - 2 * slave - Piccolotto
        nuovoH = pbLavagnaSezione.Height - 2 * slave - Piccolotto
        X = slave + Piccolotto
        Y = pbLavagnaSezione.Height - slave - Piccolotto

        ' BB, the largest x or y of any point, also sets the side of the square in which the
        ' neutral line is traced later.
        BB = Math.Max(Formatting.NumberFormatter.MaxValue(PointsX), Formatting.NumberFormatter.MaxValue(PointsY))

        ' Dividing the smaller free dimension by BB preserves proportions. A 300×200 box gives
        ' 240×140 free pixels; with BB = 50, Scala = 2.8.
        Scala = Math.Min(nuovoB, nuovoH) / BB
        nuovoB = CType(Math.Round(Formatting.NumberFormatter.MaxValue(PointsX) * Scala), Integer)
        nuovoH = CType(Math.Round(Formatting.NumberFormatter.MaxValue(PointsY) * Scala), Integer)

        'Imposta l'antialiasing
        e.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        'Pulisce lo sfondo
        e.Clear(Color.Gainsboro)

        'Disegna il prospetto
        e.DrawImage(ProfileImage, 0, 0)

        'Disegna il sistema di coordinate origine in pxX, pxY e asse X verso destra, asse Y verso l'alto
        GraphAnnotations.DrawingHelpers.DrawAxes(e, nuovoB, nuovoH, X, Y, Scala)

        'crea matrice di rotazione
        Dim PreambolosciaX As New System.Drawing.Drawing2D.Matrix(1.0, 0.0, 0.0, -1.0, 0.0, 0.0)
        ' The matrix (1,0,0,−1) flips y so it points up, then the origin moves to the axes corner.
        ' This frame is saved for the legend, neutral line and centroid.
        e.Transform = PreambolosciaX
        e.TranslateTransform(X, Y, Drawing2D.MatrixOrder.Append)
        Sfondo = e.Save

        Disegno = New GraphicsPath
        sezione = New GraphicsPath
        ' The section frame puts its origin at the centroid pixel, so RelativeX/RelativeY are
        ' drawn offset from CentroidX/CentroidY.
        e.ResetTransform()
        e.Transform = PreambolosciaX
        e.TranslateTransform(X + CType(Math.Round(Me.CentroidX * Scala), Integer), Y - CType(Math.Round(Me.CentroidY * Scala), Integer), Drawing2D.MatrixOrder.Append)

        pu = New Pen(Color.Black, 1)
        'disegna i lati del poligono divisi dall'asse neutro
        For b = 1 To Me.PointCount
            ' Point PointCount+1 is read as the end of the last side. k and W are the stress signs
            ' (−1, 0 or 1) at the two ends of side b.
            k = Math.Sign(EvaluateStress(SolutionA, Me.SolutionB, Me.SolutionC, Me.RelativeX(b), Me.RelativeY(b)))
            W = Math.Sign(EvaluateStress(Me.SolutionA, Me.SolutionB, Me.SolutionC, Me.RelativeX(b + 1), Me.RelativeY(b + 1)))
            ' A side with both ends of one sign stays whole: sign 0 or 1 goes to sezione, −1 to
            ' Disegno.
            If k = W Then
                'allora estremi sullo stesso lato
                Select Case k
                    'sopra o sul confine asse neutro
                    Case 0, 1
                        If b = 1 Then
                            V = 2
                        Else
                            V += 1
                        End If
                        sezione.AddLine(CType(Math.Round(Me.RelativeX(b) * Scala), Integer), CType(Math.Round(Me.RelativeY(b) * Scala), Integer), CType(Math.Round(Me.RelativeX(b + 1) * Scala), Integer), CType(Math.Round(Me.RelativeY(b + 1) * Scala), Integer))
                    Case Else
                        If b = 1 Then
                            V = 2
                        Else
                            a += 1
                        End If
                        Disegno.AddLine(CType(Math.Round(Me.RelativeX(b) * Scala), Integer), CType(Math.Round(Me.RelativeY(b) * Scala), Integer), CType(Math.Round(Me.RelativeX(b + 1) * Scala), Integer), CType(Math.Round(Me.RelativeY(b + 1) * Scala), Integer))
                End Select
            Else
                'Allora discordi devo calcolare il punto di intersezione
                Xpg = Me.RelativeX(b + 1) - Me.RelativeX(b)   'B-A
                Zpg = Me.RelativeY(b + 1) - Me.RelativeY(b) 'd-c

                ' With Npg the side's line is Zpg·x − Xpg·y + Npg = 0. XInt and ZInt solve it
                ' together with A + B·y − C·x = 0, giving the neutral-axis crossing on the side.
                Npg = Xpg * Me.RelativeY(b) - Zpg * Me.RelativeX(b)
                Dpg = Me.SolutionB * Zpg - Xpg * Me.SolutionC

                ZInt = (-Me.SolutionA * Zpg - Npg * Me.SolutionC) / Dpg

                XInt = (-Npg * Me.SolutionB - Xpg * SolutionA) / Dpg

                a += 1
                V += 1
                ' The piece at the end with the higher sign goes to sezione and the other piece to
                ' Disegno, so each zone stays closed.
                If k > W Then
                    sezione.AddLine(CType(Math.Round(Me.RelativeX(b) * Scala), Integer), CType(Math.Round(Me.RelativeY(b) * Scala), Integer), CType(Math.Round(XInt * Scala), Integer), CType(Math.Round(ZInt * Scala), Integer))
                    Disegno.AddLine(CType(Math.Round(XInt * Scala), Integer), CType(Math.Round(ZInt * Scala), Integer), CType(Math.Round(Me.RelativeX(b + 1) * Scala), Integer), CType(Math.Round(Me.RelativeY(b + 1) * Scala), Integer))
                Else
                    Disegno.AddLine(CType(Math.Round(Me.RelativeX(b) * Scala), Integer), CType(Math.Round(Me.RelativeY(b) * Scala), Integer), CType(Math.Round(XInt * Scala), Integer), CType(Math.Round(ZInt * Scala), Integer))
                    sezione.AddLine(CType(Math.Round(XInt * Scala), Integer), CType(Math.Round(ZInt * Scala), Integer), CType(Math.Round(Me.RelativeX(b + 1) * Scala), Integer), CType(Math.Round(Me.RelativeY(b + 1) * Scala), Integer))
                End If
            End If
        Next
        ' Only Disegno, the negative-sign zone, is filled; FillPath closes the open chain of
        ' lines. sezione is only outlined.
        MainY = New HatchBrush(HatchStyle.DiagonalCross, Color.Chocolate, Color.Beige)
        e.FillPath(MainY, Disegno)
        e.DrawPath(pu, Disegno)

        e.DrawPath(pu, sezione)
        ' Restoring the saved state returns to the y-up frame at the axes origin for the remaining
        ' drawing.
        e.Restore(Sfondo)

        Dim etichetta As New GraphicsPath
        ' The legend square sits 10·Scala beyond the scaled extents, is 25 pixels wide, and uses
        ' the same hatch as the negative zone.
        UU = CType(Math.Round(nuovoB + 10 * Scala), Integer)
        VV = CType(Math.Round(nuovoH + 10 * Scala), Integer)


        etichetta.AddLine(UU, VV, UU, VV + 25)
        etichetta.AddLine(UU, VV + 25, UU + 25, VV + 25)
        etichetta.AddLine(UU + 25, VV + 25, UU + 25, VV)
        etichetta.AddLine(UU + 25, VV, UU, VV)
        e.FillPath(MainY, etichetta)
        e.DrawPath(pu, etichetta)

        Using fnt As New Font(StringTable.StringTable.GetString(223038), 8)
            GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, StringTable.StringTable.GetString(223004), fnt, Brushes.Red, UU + 35, VV + 20, X, Y)
        End Using

        pu.Dispose()
        MainY.Dispose()
        etichetta.Dispose()
        Disegno.Dispose()
        sezione.Dispose()

        pt = New Pen(Color.Maroon, 1)

        ' Flags in slots 1..4 mark which edges of the square [0,BB]×[0,BB] change sign: left, top,
        ' right, bottom. A corner evaluating to exactly 0 differs from both neighbours, so both
        ' edges meeting there are flagged.
        ReDim vertici(4)
        'Calcola i punti di intersezione

        'interseca con la faccia di base
        If Math.Sign(EvaluateStress(Me._neutralLineC, Me.SolutionB, Me.SolutionC, 0, 0)) <> Math.Sign(EvaluateStress(Me._neutralLineC, Me.SolutionB, Me.SolutionC, 0, BB)) Then
            vertici(1) = 1
        End If

        If Math.Sign(EvaluateStress(Me._neutralLineC, Me.SolutionB, Me.SolutionC, 0, BB)) <> Math.Sign(EvaluateStress(Me._neutralLineC, Me.SolutionB, Me.SolutionC, BB, BB)) Then
            vertici(2) = 1
        End If

        If Math.Sign(EvaluateStress(Me._neutralLineC, Me.SolutionB, Me.SolutionC, BB, BB)) <> Math.Sign(EvaluateStress(Me._neutralLineC, Me.SolutionB, Me.SolutionC, BB, 0)) Then
            vertici(3) = 1
        End If

        If Math.Sign(EvaluateStress(Me._neutralLineC, Me.SolutionB, Me.SolutionC, BB, 0)) <> Math.Sign(EvaluateStress(Me._neutralLineC, Me.SolutionB, Me.SolutionC, 0, 0)) Then
            vertici(4) = 1
        End If

        veriY = vertici(1) + vertici(2) + vertici(3) + vertici(4)
        'se i punti di intersezione non sono esattamente due scrive un avviso
        Dim RipX(2), RipY(2) As Double
        Select Case veriY
            ' Crossings fill RipX/RipY slots 1 and 2 in edge order. Each formula solves
            ' _neutralLineC + B·y − C·x = 0 on its edge. With _neutralLineC = −10, B = C = 1, BB =
            ' 50, the left and top edges give (0,10) and (40,50).
            Case Is = 2
                conta = 0
                For i = 1 To 4
                    If vertici(i) <> 0 Then
                        conta += 1
                        Select Case i
                            Case 1
                                RipX(conta) = 0
                                RipY(conta) = -Me._neutralLineC / Me.SolutionB
                            Case 2
                                RipX(conta) = (Me._neutralLineC + Me.SolutionB * BB) / Me.SolutionC
                                RipY(conta) = BB
                            Case 3
                                RipX(conta) = BB
                                RipY(conta) = (-Me._neutralLineC + Me.SolutionC * BB) / Me.SolutionB
                            Case 4
                                RipX(conta) = Me._neutralLineC / Me.SolutionC
                                RipY(conta) = 0
                        End Select

                    End If
                Next
                ' The segment is drawn in the axes frame, not the centroid frame, so it uses
                ' absolute section coordinates.
                e.DrawLine(pt, CType(Math.Round(RipX(1) * Scala), Integer), CType(Math.Round((RipY(1) * Scala)), Integer), CType(Math.Round((RipX(2) * Scala)), Integer), CType(Math.Round(RipY(2) * Scala), Integer))
            Case Else
                ' Zero, one, three or four flagged edges draw no line; instead a text is placed 40
                ' pixels from the axes origin.
                Using fnt As New Font(StringTable.StringTable.GetString(223122), 8)
                    GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, StringTable.StringTable.GetString(223052), fnt, Brushes.Red, 0, -40, X, Y)
                End Using
        End Select

        pt.Dispose()

        pp = New Pen(Color.Blue, 1)
        ' The centroid gets a 12-pixel cross and a 4-pixel red dot, scaled like the rest of the
        ' axes-frame drawing.
        x1 = CType(Math.Round(Me.Section.Baricentro.X * Scala), Integer)
        y1 = CType(Math.Round(Me.Section.Baricentro.Y * Scala), Integer)
        e.DrawLine(pp, x1 - 6, y1, x1 + 6, y1)
        e.DrawLine(pp, x1, y1 - 6, x1, y1 + 6)
        e.FillEllipse(Brushes.Red, x1 - 2, y1 - 2, 4, 4)

        ' IsNonNegative only swaps the label offsets, putting the first label above or below the
        ' centroid and the second on the opposite side.
        If IsNonNegative Then
            Using fnt As New Font(StringTable.StringTable.GetString(223142), 8)
                GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, StringTable.StringTable.GetString(223136), fnt, Brushes.Red, x1 + 3, y1 - 3, X, Y)
            End Using
            Using fnt As New Font(StringTable.StringTable.GetString(223182), 8)
                GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, StringTable.StringTable.GetString(223156), fnt, Brushes.Red, x1 + 6, y1 + 12, X, Y)
            End Using
        Else
            Using fnt As New Font(StringTable.StringTable.GetString(223202), 8)
                GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, StringTable.StringTable.GetString(223196), fnt, Brushes.Red, x1 + 3, y1 + 3, X, Y)
            End Using
            Using fnt As New Font(StringTable.StringTable.GetString(223242), 8)
                GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, StringTable.StringTable.GetString(223216), fnt, Brushes.Red, x1 + 6, y1 - 12, X, Y)
            End Using
        End If

        pp.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True when the segment (x1,y1)-(x2,y2) equals some side i run backwards, from vertex
    ''' i+1 to vertex i, after rounding the vertices to integers. Otherwise it returns False,
    ''' including when n &lt; 1.
    ''' </summary>
    Private Function MatchesCellBoundary(ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer, ByVal n As Integer, ByVal x() As Double, ByVal y() As Double) As Boolean
        Dim i, j As Integer
        Dim temp1, temp2 As Integer
        Dim xx, yy As Integer


        MatchesCellBoundary = False
        For i = 1 To n
            For j = 1 To n
                ' Math.Round rounds halves to even by default, so a vertex at 2.5 matches 2 and
                ' one at 3.5 matches 4.
                temp2 = CType(Math.Round(x(i + 1)), Integer)
                temp1 = CType(Math.Round(x(i)), Integer)
                xx = CType(Math.Round(y(i + 1)), Integer)
                yy = CType(Math.Round(y(i)), Integer)
                ' Only the reversed direction matches; a segment given in the same order as the
                ' side is not found.
                If x1 = temp2 AndAlso y1 = xx AndAlso x2 = temp1 AndAlso y2 = yy Then
                    MatchesCellBoundary = True
                    Exit Function
                End If
            Next
        Next

    End Function

End Class
