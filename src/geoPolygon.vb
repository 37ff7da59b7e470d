Imports System.Math

Public Class geoPolygon
    Implements ICloneable
    Private _Points As ArrayList


    'Costruttori-------------------------------------
    Sub New()
        _Points = New ArrayList
    End Sub

    Sub New(ByVal Points() As geoPoint)
        _Points = New ArrayList
        For i As Integer = 0 To Points.GetUpperBound(0)
            ' Each point is stored through its own Clone, unlike AddPoint, which stores the object
            ' given. Clone relies on this constructor for its copies.
            _Points.Add(Points(i).Clone)
        Next
    End Sub
    'Controlla se il poligono è semplice
    'Complessità: quadratica
    Function IsSimple() As Boolean
        Dim i, j As Integer
        Dim L1, L2 As geoLine
        Dim Ptx As geoPoint
        Dim Bx As Boolean

        ' The inner loop starts at i + 2, so adjacent edges, which share a vertex, are never
        ' compared. For i = 0 the last edge is also skipped, because it closes onto vertex 0. Only
        ' crossings strictly inside both segments count, so touching at an endpoint is not
        ' reported. Three or fewer points never enter the inner loop and are always simple.
        For i = 0 To PointCount() - 3
            'Costruisco primo segmento 
            L1 = New geoLine(GetPoint(i), GetPoint(i + 1))
            'Ciclo i segmenti successivi
            For j = i + 2 To PointCount() - 1 - IIf(i = 0, 1, 0)
                'Costruisco secondo segmento
                L2 = New geoLine(GetPoint(j), GetPoint((j + 1) Mod PointCount()))
                'Trovo intersezione
                Ptx = L1.Intersect(L2, Bx)
                'Se truova intersezione interna
                If Bx = True AndAlso (L1.OnSegmentExclusive(Ptx) And L2.OnSegmentExclusive(Ptx)) Then
                    Return False
                End If
            Next
        Next

        Return True
    End Function

    'Controllo se il poligono è convesso
    'Lemma: Un poligono è convesso se e solo se il prodotto vettoriale tra punti consecutivi si mantiene 
    'tutti positivi o tutti negativi


    Function IsConvex() As Boolean
        Dim CP As Double 'Cross Product
        Dim Sign As Integer
        If Me.IsSimple() = False Then
            Return False 'Se il poligono non è semplice, sicuramente non è convesso.
        End If
        'Poligoni con meno di 3 punti sono sempre convessi
        If PointCount() <= 2 Then Return True

        Sign = 0
        For Ind As Integer = 0 To PointCount() - 1
            'Cross product of the vectors
            CP = GetPoint((Ind + 1) Mod PointCount()).CrossProduct(GetPoint(Ind), GetPoint((Ind + 2) Mod PointCount()))
            ' Zero cross products (collinear consecutive vertices) are ignored, so a polygon whose
            ' vertices all lie on one line counts as convex. The first nonzero sign fixes the
            ' direction, and any later opposite sign fails.
            If CP <> 0 Then
                If CP > 0 Then
                    If Sign = -1 Then Return False
                    Sign = 1
                Else
                    If Sign = 1 Then Return False
                    Sign = -1
                End If
            End If
        Next
        'If doesn't exist change of sign then polygon is convex
        Return True
    End Function
    'Calcola area
    Function Area() As Double
        If IsSimple() = False Then Return 0            'Se il poligono non è semplice allora forfettariamente assumiamo Area uguale a 0
        Dim RetVal As Double = 0
        Dim i As Integer
        ' Fan of triangles sharing vertex 0. The sign of the sum follows the vertex order; Area
        ' discards it and AreaConSegno keeps it. Fewer than three points give 0.
        For i = 1 To PointCount() - 2
            RetVal += GetPoint(0).CrossProduct(GetPoint(i), GetPoint(i + 1))
        Next
        Return (Math.Abs(RetVal) / 2)

    End Function
    'Calcola area con segno
    Public Function AreaConSegno() As Double
        If Me.IsSimple() = False Then Return 0            'Se il poligono non è semplice allora forfettariamente assumiamo Area uguale a 0
        Dim RetVal As Double = 0
        Dim i As Integer

        For i = 1 To Me.PointCount() - 2
            RetVal += Me.GetPoint(0).CrossProduct(Me.GetPoint(i), Me.GetPoint(i + 1))
        Next
        Return (RetVal / 2)
    End Function

    ''' <summary>
    ''' Sums the integral of y²/2 dx along each edge y = m·x + q, ending with the edge from the last
    ''' vertex back to vertex 0. By Green's theorem this is the static moment about the X axis. It
    ''' is positive when the vertices run clockwise and negated when they run counterclockwise. An
    ''' empty polygon gives 0.
    ''' </summary>
    Function MomentoStaticoX() As Double
        Dim i As Integer
        Dim m(), q() As Double
        Dim Int As Double = 0
        Dim pA As Integer = PointCount()
        ReDim m(pA), q(pA)
        For i = 0 To pA - 1
            Select Case i
                'ultimo punto di ritorno al primo
                Case pA - 1
                    If GetPoint(0).X = GetPoint(i).X Then
                        ' m and q are placeholders for a vertical edge. Both x ends are equal, so
                        ' every term of its integral is multiplied by zero and the edge adds
                        ' nothing.
                        m(i) = 1
                        q(i) = 1
                    Else
                        m(i) = (GetPoint(0).Y - GetPoint(i).Y) / (GetPoint(0).X - GetPoint(i).X)
                        q(i) = (GetPoint(i).Y * (GetPoint(0).X - GetPoint(i).X) - (GetPoint(i).X * (GetPoint(0).Y - GetPoint(i).Y))) / (GetPoint(0).X - GetPoint(i).X)
                    End If

                    'seconda op
                Case Else

                    If GetPoint(i + 1).X = GetPoint(i).X Then
                        m(i) = 1
                        q(i) = 1

                    Else


                        m(i) = (GetPoint(i + 1).Y - GetPoint(i).Y) / (GetPoint(i + 1).X - GetPoint(i).X)

                        q(i) = (GetPoint(i).Y * (GetPoint(i + 1).X - GetPoint(i).X) - (GetPoint(i).X * (GetPoint(i + 1).Y - GetPoint(i).Y))) / (GetPoint(i + 1).X - GetPoint(i).X)
                    End If
            End Select


        Next

        'calcolare
        For i = 0 To pA - 1
            Select Case i
                Case pA - 1
                    Int = Int + ((m(i) ^ 2 * (GetPoint(0).X ^ 3 - GetPoint(i).X ^ 3)) / 6 + (q(i) ^ 2 * (GetPoint(0).X - GetPoint(i).X)) / 2 + m(i) * q(i) * (GetPoint(0).X ^ 2 - GetPoint(i).X ^ 2) / 2)


                Case Else

                    Int = Int + (m(i) ^ 2 * (GetPoint(i + 1).X ^ 3 - GetPoint(i).X ^ 3)) / 6 + (q(i) ^ 2 * (GetPoint(i + 1).X - GetPoint(i).X)) / 2 + m(i) * q(i) * (GetPoint(i + 1).X ^ 2 - GetPoint(i).X ^ 2) / 2
            End Select
        Next

        Return Int

    End Function

    ''' <summary>
    ''' Same edge-by-edge scheme as MomentoStaticoX, but integrating x·y dx. This gives the static
    ''' moment about the Y axis, with the same rule on vertex order.
    ''' </summary>
    Function MomentoStaticoY() As Double
        Dim i As Integer
        Dim m(), q() As Double
        Dim Int As Double = 0
        Dim pA As Integer = PointCount()
        ReDim m(pA), q(pA)
        For i = 0 To pA - 1
            Select Case i
                'ultimo punto di ritorno al primo
                Case pA - 1
                    If GetPoint(0).X = GetPoint(i).X Then
                        m(i) = 1
                        q(i) = 1
                    Else
                        m(i) = (GetPoint(0).Y - GetPoint(i).Y) / (GetPoint(0).X - GetPoint(i).X)
                        q(i) = (GetPoint(i).Y * (GetPoint(0).X - GetPoint(i).X) - (GetPoint(i).X * (GetPoint(0).Y - GetPoint(i).Y))) / (GetPoint(0).X - GetPoint(i).X)
                    End If

                    'seconda op
                Case Else

                    If GetPoint(i + 1).X = GetPoint(i).X Then
                        m(i) = 1
                        q(i) = 1

                    Else


                        m(i) = (GetPoint(i + 1).Y - GetPoint(i).Y) / (GetPoint(i + 1).X - GetPoint(i).X)

                        q(i) = (GetPoint(i).Y * (GetPoint(i + 1).X - GetPoint(i).X) - (GetPoint(i).X * (GetPoint(i + 1).Y - GetPoint(i).Y))) / (GetPoint(i + 1).X - GetPoint(i).X)
                    End If
            End Select


        Next

        'calcolare
        For i = 0 To pA - 1
            Select Case i
                Case pA - 1
                    Int = Int + (m(i) * (GetPoint(0).X ^ 3 - GetPoint(i).X ^ 3)) / 3 + (q(i) * (GetPoint(0).X ^ 2 - GetPoint(i).X ^ 2)) / 2


                Case Else

                    Int = Int + (m(i) * (GetPoint(i + 1).X ^ 3 - GetPoint(i).X ^ 3)) / 3 + (q(i) * (GetPoint(i + 1).X ^ 2 - GetPoint(i).X ^ 2)) / 2
            End Select
        Next

        Return Int

    End Function


    Function ConvexHull(Optional ByVal OnBorder As Boolean = False) As geoPolygon
        'La funzione restituisce l'inviluppo convesso del poligono
        If Me.PointCount <= 3 Then Return Me.Clone  'Se non c'è almeno un punto interno ritorniamo lo stesso poligono

        Dim RetVal As New geoPolygon 'Inizializziamo il valore di ritorno
        ' Gift wrapping starts from the lowest of the leftmost points, which always lies on the
        ' hull. Three or fewer points were returned unchanged, in their given order.
        Dim LeftMost As Integer = 0
        For i As Long = 1 To Me.PointCount - 1
            If Me.GetPoint(i).X < Me.GetPoint(LeftMost).X Then
                LeftMost = i
            ElseIf Me.GetPoint(i).X = Me.GetPoint(LeftMost).X Then
                If Me.GetPoint(i).Y < Me.GetPoint(LeftMost).Y Then
                    LeftMost = i
                End If
            End If
        Next
        'Inizio creazione inviluppo convesso (Giftwrap algoritm)
        Dim InVHull(Me.PointCount - 1) As Boolean 'Lista che contiene i punti appartenenti all'inviluppo
        Dim L As Integer = LeftMost         'Ragionamento sulla sinistra
        Dim MaxCP As Integer 'Max Cross Product value
        Dim CrossP As Double 'Cross Product value
        Do
            ' -1 means no candidate yet. Points already on the hull are never reconsidered. The
            ' start point stays unmarked until it is chosen again, which ends the loop, so the
            ' result lists it last.
            MaxCP = -1
            For i As Long = 0 To Me.PointCount - 1
                If (InVHull(i) = False) And (i <> L) Then
                    If MaxCP = -1 Then
                        MaxCP = i
                    Else
                        CrossP = Me.GetPoint(i).CrossProduct(Me.GetPoint(L), Me.GetPoint(MaxCP))

                        ' Collinear candidates are decided by DotProduct: the smaller value is
                        ' kept when OnBorder is set, the larger otherwise.
                        If CrossP = 0 Then

                            If OnBorder = True Then
                                If Me.GetPoint(L).DotProduct(Me.GetPoint(i), Me.GetPoint(i)) < Me.GetPoint(L).DotProduct(Me.GetPoint(MaxCP), Me.GetPoint(MaxCP)) Then
                                    MaxCP = i
                                End If
                            Else
                                If Me.GetPoint(L).DotProduct(Me.GetPoint(i), Me.GetPoint(i)) > Me.GetPoint(L).DotProduct(Me.GetPoint(MaxCP), Me.GetPoint(MaxCP)) Then
                                    MaxCP = i
                                End If
                            End If

                        ElseIf CrossP < 0 Then
                            MaxCP = i
                        End If
                    End If
                End If
            Next
            L = MaxCP
            InVHull(L) = True
            RetVal.AddPoint(Me.GetPoint(L))
        Loop Until L = LeftMost 'Termina quando arriviamo al punto iniziale.
        Return RetVal
    End Function
    'Punto nel poligono
    Function PtInPolygon(ByVal pt As geoPoint, Optional ByVal OnBorder As Boolean = True) As Boolean

        If PointCount() = 0 Then Return False

        'Caso speciale, poligono composto da un solo punto.
        If PointCount() = 1 And OnBorder = True Then
            Return (pt.X = GetPoint(0).X And pt.Y = GetPoint(0).Y)

        ElseIf PointCount() = 1 Then
            Return False
        End If
        'Caso speciale, poligono composto da due punti .
        If PointCount() = 2 Then
            If OnBorder = True Then
                Dim L As New geoLine(GetPoint(0), GetPoint(1))
                If L.OnSegment(pt) = True Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End If

        'Caso poligono generico (almeno tre punti.-
        'Caso poligono convesso-.
        If Me.IsConvex = True Then
            Dim Sign As Integer = 0 'Segno del prodotto vettoriale (1 se i punti sono in senso orario, -1 se
            'in senso antiorario.)
            Dim CP As Double
            For Ind As Integer = 0 To PointCount() - 1
                'Cross product of the vectors
                CP = pt.CrossProduct(GetPoint(Ind), GetPoint((Ind + 1) Mod PointCount())) 'CP è > 0 se XP è a sinist.
                'della retta. 
                If CP <> 0 Then
                    If CP > 0 Then
                        If Sign = -1 Then Return False
                        Sign = 1
                    Else
                        If Sign = 1 Then Return False
                        Sign = -1
                    End If
                Else
                    If OnBorder = False Then Return False
                End If
            Next
            Return True
        End If
        'Caso poligono generico-.
        Dim m, q, c, x As Double
        Dim Intersections As Integer
        Dim i, B, k As Integer

        'Verifico che il punto non sia sul bordo-.
        For i = 0 To PointCount() - 1
            Dim L As New geoLine(GetPoint(i), GetPoint((i + 1) Mod PointCount())) 'Creo la retta passante 
            'per due punti successivi.
            If L.OnSegment(pt) = True Then
                If OnBorder = True Then
                    Return True
                Else
                    Return False
                End If
            End If
        Next

        Intersections = 0
        For i = 0 To PointCount() - 1
            B = (i + 1) Mod PointCount()

            If Math.Min(GetPoint(B).Y, GetPoint(i).Y) <= pt.Y And Math.Max(GetPoint(B).Y, GetPoint(i).Y) >= pt.Y Then
                'Computing line 2 equation-.
                m = GetPoint(B).Y - GetPoint(i).Y
                q = GetPoint(i).X - GetPoint(B).X
                c = m * GetPoint(i).X + q * GetPoint(i).Y
                If m <> 0 Then
                    x = (c - q * pt.Y) / m
                    If x >= pt.X Then
                        'CASI PARTICOLARI DI INTERSEZIONE CON UN ESTREMO DELLE RETTE.-
                        'Case 1-. Intersection in A
                        If GetPoint(i).X = x AndAlso Not (GetPoint(B).X = x AndAlso GetPoint(B).Y = pt.Y) Then
                            If GetPoint(B).X = x Then 'Lato verticale
                                Intersections += 1
                            End If
                        ElseIf GetPoint(B).X = x Then 'Intersection in B
                            'Intersection in one single point. We Iterate from B to A in order to 
                            'determine if lines cross each other or not in X
                            k = i
                            ' Walks forward from B past vertices lying at the ray's height, then
                            ' compares vertex A with the first vertex off it. Opposite sides means
                            ' a real crossing, counted once; the same side means a touch, counted
                            ' zero.
                            For j As Integer = 0 To PointCount() - 2
                                B = (B + 1) Mod PointCount()
                                i = (i + 1) Mod PointCount()
                                If GetPoint(B).Y = pt.Y Then Continue For

                                If GetPoint(k).Y < pt.Y And GetPoint(B).Y > pt.Y Then
                                    Intersections += 1
                                    Exit For
                                ElseIf GetPoint(k).Y > pt.Y And GetPoint(B).Y < pt.Y Then
                                    Intersections += 1
                                    Exit For
                                Else
                                    Exit For
                                End If
                            Next
                            ' i was advanced inside the walk, so the outer loop skips the edges
                            ' just examined and the shared vertex is not counted again. Once the
                            ' walk wraps below its start, the remaining edges are already covered.
                            If i < k Then Exit For
                        Else 'Normal case
                            Intersections += 1
                        End If
                    End If
                Else 'Case 1.-m=0 (impossible to intersects) 
                    'No intersection
                End If
            End If 
        Next
        ' An odd number of crossings means inside.
        Return (Intersections Mod 2 = 1)
    End Function
    Function Overlap(ByRef PolyTest As geoPolygon) As geoPolygon
        'Ritorna il poligono risultato dell'intersezione tra questo poligono ed il poligono Polytest
        'Polytest deve necessariamente essere un poligono convesso
        If (Me.IsConvex = False Or PolyTest.IsConvex = False) Then Return New geoPolygon

        ' Collects each polygon's vertices lying in or on the other, plus every point where two
        ' edges meet. ConvexHull then orders them as the convex overlap. With three or fewer
        ' points they come back in collection order.
        Dim RetVal As New geoPolygon
        'Compongo l'array dei vertici del Polygono risultante.
        'Prima, tutti i punti di questo poligono appartenenti a Polytest
        For i As Integer = 0 To PointCount() - 1
            If PolyTest.PtInPolygon(GetPoint(i), True) = True Then RetVal.AddPoint(GetPoint(i).Clone)
        Next
        'Tutti i punti di Polytest appartenenti a questo poligono
        For i As Integer = 0 To PolyTest.PointCount() - 1
            If PtInPolygon(PolyTest.GetPoint(i), True) = True Then RetVal.AddPoint(PolyTest.GetPoint(i).Clone)
        Next
        'Tutti i punti di intersezione tra i due poligoni.
        For i As Integer = 0 To PointCount() - 1
            Dim L1 As New geoLine(GetPoint(i), GetPoint((i + 1) Mod PointCount()))
            Dim L2 As geoLine
            Dim Bx As Boolean
            Dim PtIntersect As geoPoint
            For j As Integer = 0 To PolyTest.PointCount() - 1
                L2 = New geoLine(PolyTest.GetPoint(j), PolyTest.GetPoint((j + 1) Mod PolyTest.PointCount))
                PtIntersect = L1.Intersect(L2, Bx)

                If Bx = True AndAlso (L1.OnSegment(PtIntersect) And L2.OnSegment(PtIntersect)) Then
                    RetVal.AddPoint(PtIntersect.Clone)
                End If
            Next
        Next
        'Faccio diventare l'array dei vertici un inviluppo convesso.
        Return RetVal.ConvexHull(False)
    End Function

    Function OffsetX(ByVal Distance As Double) As geoPolygon
        'Traslo lungo l'asse delle X
        Dim RetVal As New geoPolygon
        For i As Integer = 0 To Me.PointCount - 1
            RetVal.AddPoint(New geoPoint(Me.GetPoint(i).X + Distance, Me.GetPoint(i).Y))
        Next
        Return RetVal
    End Function
    Function OffsetY(ByVal Distance As Double) As geoPolygon

        Dim RetVal As New geoPolygon
        For i As Integer = 0 To Me.PointCount - 1
            RetVal.AddPoint(New geoPoint(Me.GetPoint(i).X, Me.GetPoint(i).Y + Distance))
        Next
        Return RetVal
    End Function

    'Ruota un poligono
    Function Rotate(ByVal Degrees As Double, Optional ByRef Axis As geoPoint = Nothing) As geoPolygon 'Ruota il poligono(in senso orario) di angolo Degrees (in gradi sessagesimali) con centro Axis.
        Dim RetVal As New geoPolygon
        For i As Integer = 0 To PointCount() - 1
            RetVal.AddPoint(GetPoint(i).Rotate(Degrees, Axis))
        Next i
        Return RetVal

    End Function

    Function Baricentro() As geoPoint
        Dim RetVal As New geoPoint
        ' X comes from the moment about Y, and Y from the moment about X. Example: the unit square
        ' listed clockwise as (0,0),(0,1),(1,1),(0,1)... listed as (0,0),(0,1),(1,1),(1,0) gives
        ' both moments 0.5 and area 1, so the centroid is (0.5, 0.5). Listed counterclockwise,
        ' both moments become -0.5 while Area stays positive. AreaConSegno always has the sign
        ' opposite to the moments, so the negated moments are divided by it. A polygon with Area 0
        ' makes these divisions yield NaN or infinity instead of throwing.
        RetVal.X = -MomentoStaticoY() / AreaConSegno()
        RetVal.Y = -MomentoStaticoX() / AreaConSegno()
        Return RetVal
    End Function
    'Interfaccia ICloneable
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim f As Integer
        ' For an empty polygon this declares P(0 To -1), an empty array, so the constructor loop
        ' runs zero times.
        Dim P(0 To PointCount() - 1) As geoPoint
        For f = 0 To PointCount() - 1
            P(f) = GetPoint(f)
        Next
        Return New geoPolygon(P)
    End Function


    '------Proprietà------
    Sub AddPoint(ByVal Pt As geoPoint)
        _Points.Add(Pt)
    End Sub
    Sub RemovePoint(ByVal Index As Integer)
        ' Out-of-range indexes are ignored silently here. GetPoint passes them to the ArrayList,
        ' which throws ArgumentOutOfRangeException.
        If Index >= 0 AndAlso Index < _Points.Count Then _Points.RemoveAt(Index)
    End Sub
    Function GetPoint(ByVal Index As Integer) As geoPoint
        Return CType(_Points(Index), geoPoint)
    End Function
    Function PointCount() As Integer
        Return _Points.Count
    End Function
End Class
