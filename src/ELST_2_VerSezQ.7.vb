' Computes the elastic stress plane of a polygonal section with point bars under a target axial
' force and two moments, then checks the stresses against material limits and redraws the diagram.
' The bars are weighted by _modularRatio. RunVerification shifts vertices and bars to the centroid
' and then iterates. On each pass it clips the polygon to the side that carries stress under the
' current plane. It then builds the 3x3 section matrix from ComputeSectionMatrix plus the bar
' sums, and solves for a new plane until the matrix times the plane matches the targets.
' PlaneValue is the single definition of the plane, A + B·v − C·u, and the matrix layout must stay
' consistent with it. The results stay in form fields that are set before DrawDiagram is called.
Option Explicit On
Imports System.Math

Partial Public Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

#Region " Variabili private di stato della form "

    ''' <summary>
    ''' Holds three target components. Index 0 is the axial value; indices 1 and 2 pair with the
    ''' second and third matrix rows (∫σ·v and −∫σ·u). RunVerification overwrites a zero at index 0
    ''' with 1.
    ''' </summary>
    Dim _targetForces() As Double

#End Region

    ''' <summary>
    ''' Returns True once a plane converges and the results and diagram are shown. It returns False,
    ''' with _isCalculated cleared, in three cases: no bars under a pure positive axial target, a
    ''' singular matrix, or any exception inside the loop. The loop has no iteration cap, so it ends
    ''' only on convergence or on one of those exits.
    ''' </summary>
    Private Function RunVerification() As Boolean
        Dim ii, segnoV As Integer
        Dim nXO, nXN As Integer
        Dim AcciaioTeso As Integer
        Dim Ym As Double
        Dim SegnoG(2) As Double
        Dim Fu, Fv, Seno, secante, atansecante, teta_r As Double
        Dim pend, interc As Double
        Dim intX1, intY1, intX2, intY2 As Double
        Dim M(,) As Double
        Dim ErrV() As Double
        Dim Err() As Double
        Dim A00 As Double
        Dim ParVar, DistMax, DistCompr, DistTesa As Double
        Dim XMax, YMax, XCompr, YCompr, XTeso, YTeso As Double
        Dim gf As Drawing.Graphics
        Dim BmpStampa As Drawing.Bitmap

        TabsControl.SelectedIndex = 3

        ' Assegna le coordinate del baricentro della sezione in fase I
        _centroidX = _boundaryPolygon.Baricentro.X
        _centroidY = _boundaryPolygon.Baricentro.Y

        ' Dimensiona gli array
        ReDim _vertexU(_vertexCount + 1), _vertexV(_vertexCount + 1), _barU(_barCount), _barV(_barCount)

        ' Calcola le coordinate dei vertici u,v nella fase I
        For ii = 1 To _barCount
            _barU(ii) = _barX(ii) - _centroidX
            _barV(ii) = _barY(ii) - _centroidY
        Next ii

        ' _vertexCount + 1 includes the closing vertex, which repeats the first so that each edge
        ' ii runs to ii + 1.
        For ii = 1 To _vertexCount + 1 ' nel calcolo coinvolto anche il vertice iniziale della spezzata
            _vertexU(ii) = _contourX(ii) - _centroidX
            _vertexV(ii) = _contourY(ii) - _centroidY
        Next ii

        ' Calcola l'intercetta e la pendenza di un asse ausiliario che passa per l'origine del sist. I
        If _targetForces(0) <> 0 Then
            pend = -_targetForces(2) / _targetForces(0)
        ElseIf _targetForces(2) > 0 Then
            pend = -1.0E+15
        Else
            pend = 1.0E+15
        End If
        If _targetForces(0) <> 0 Then
            interc = _targetForces(1) / _targetForces(0)
        ElseIf _targetForces(1) > 0 Then
            interc = 1.0E+15
        Else
            interc = -1.0E+15
        End If

        ' This replacement runs after the reference point has used the real zero. From here on, a
        ' zero axial target takes the positive-axial branches and is also the value the plane is
        ' solved for.
        If _targetForces(0) = 0 Then _targetForces(0) = 1
        Fu = 0
        Fv = 0
        Seno = 0
        secante = 0
        atansecante = 0
        teta_r = 0

        ' The node sums do not depend on the plane, so they are built once and added to each
        ' iteration's matrix. They hold area, first moments in v and u and second moments, each
        ' weighted by _modularRatio, in the layout of ComputeSectionMatrix.
        For ii = 1 To _barCount
            Fu += _modularRatio * _barArea(ii)
            Fv += _modularRatio * _barArea(ii) * _barV(ii)
            Seno += _modularRatio * _barArea(ii) * _barU(ii)
            secante += _modularRatio * _barArea(ii) * Pow(_barV(ii), 2)
            atansecante += _modularRatio * _barArea(ii) * Pow(_barU(ii), 2)
            teta_r += _modularRatio * _barArea(ii) * _barU(ii) * _barV(ii)
        Next

        ' With no bar area and only a positive axial target, the code shows a message and stops
        ' before iterating.
        If Fu = 0 AndAlso _targetForces(0) > 0 AndAlso _targetForces(1) = 0 AndAlso _targetForces(2) = 0 Then
            _isCalculated = False
            Dialogs.MessageDialogs.ShowOptionMessage(1, 9)
            Return False
        End If


        ' Calcola l'asse neutro iniziale
        ReDim M(2, 2), ErrV(2), Err(2)
        ' The plane (−1, 0, 0) marks the first pass, which uses the whole polygon; every other
        ' plane triggers clipping.
        _planeA = -1
        _planeB = 0
        _planeC = 0
        Dim int_v, Aux As Double
        Do
            Try
                If _planeA = -1 And _planeB = 0 And _planeC = 0 Then
                    For ii = 1 To _vertexCount + 1
                        _clipX(ii) = _vertexU(ii)
                        _clipY(ii) = _vertexV(ii)
                    Next ii
                    _clipVertexCount = _vertexCount
                Else
                    _clipVertexCount = 0
                    ' Recomputed for each new plane, since the reference point's sign depends on
                    ' A, B and C.
                    segnoV = Sign(PlaneValue(_planeA, _planeB, _planeC, pend, interc))
                    Select Case _targetForces(0)
                        Case Is <= 0
                            ' For a negative axial target, the kept region is the side whose sign
                            ' matches the reference point. A vertex lying exactly on the line has
                            ' sign 0, so it counts as a crossing against nonzero neighbours.
                            For ii = 1 To _vertexCount
                                nXO = Sign(PlaneValue(_planeA, _planeB, _planeC, _vertexU(ii), _vertexV(ii)))
                                nXN = Sign(PlaneValue(_planeA, _planeB, _planeC, _vertexU(ii + 1), _vertexV(ii + 1)))
                                If nXO <> nXN Then ' Interseca il segmento di concio
                                    intX2 = _vertexU(ii + 1) - _vertexU(ii)
                                    intY2 = _vertexV(ii + 1) - _vertexV(ii)
                                    ' Intersects the edge line dx·v − dy·u = int_v with the
                                    ' neutral line −C·u + B·v = −A by Cramer's rule, where Aux =
                                    ' B·dy − C·dx is the determinant. Example: edge (0,0)→(2,0)
                                    ' and plane A=−1, B=0, C=−1 give Aux = 2, intX1 = 1 and intY1
                                    ' = 0, the point where σ is 0.
                                    int_v = intX2 * _vertexV(ii) - intY2 * _vertexU(ii)
                                    Aux = _planeB * intY2 - intX2 * _planeC
                                    intY1 = (-_planeA * intY2 - int_v * _planeC) / Aux
                                    intX1 = (-int_v * _planeB - intX2 * _planeA) / Aux
                                    ' An edge leaving the kept side adds its start vertex and the
                                    ' crossing point. An edge entering it adds only the crossing
                                    ' point, because its end vertex is added when the next edge
                                    ' starts.
                                    If _targetForces(0) < 0 And nXO = segnoV Then
                                        ' Verso dell'asse opposto al vincolo
                                        _clipVertexCount += 1
                                        _clipX(_clipVertexCount) = _vertexU(ii)
                                        _clipY(_clipVertexCount) = _vertexV(ii)
                                        _clipVertexCount += 1
                                        _clipX(_clipVertexCount) = intX1
                                        _clipY(_clipVertexCount) = intY1
                                    Else
                                        ' Verso del vincolo
                                        _clipVertexCount += 1
                                        _clipX(_clipVertexCount) = intX1
                                        _clipY(_clipVertexCount) = intY1
                                    End If
                                ElseIf nXO = segnoV Then
                                    ' Punto da selezionare!
                                    _clipVertexCount += 1
                                    _clipX(_clipVertexCount) = _vertexU(ii)
                                    _clipY(_clipVertexCount) = _vertexV(ii)
                                End If
                            Next ii
                        Case Else ' Intersezione tra le coppie di vertici
                            ' For a positive axial target, the kept side is the opposite one:
                            ' vertices whose sign differs from the reference point's sign.
                            For ii = 1 To _vertexCount
                                nXO = Sign(PlaneValue(_planeA, _planeB, _planeC, _vertexU(ii), _vertexV(ii)))
                                nXN = Sign(PlaneValue(_planeA, _planeB, _planeC, _vertexU(ii + 1), _vertexV(ii + 1)))
                                If nXO <> nXN Then ' Interseca il segmento di concio
                                    intX2 = _vertexU(ii + 1) - _vertexU(ii)
                                    intY2 = _vertexV(ii + 1) - _vertexV(ii)
                                    int_v = intX2 * _vertexV(ii) - intY2 * _vertexU(ii)
                                    Aux = _planeB * intY2 - intX2 * _planeC
                                    intY1 = (-_planeA * intY2 - int_v * _planeC) / Aux
                                    intX1 = (-int_v * _planeB - intX2 * _planeA) / Aux
                                    If nXO <> segnoV Then
                                        ' Verso dell'asse opposto al vincolo
                                        _clipVertexCount += 1
                                        _clipX(_clipVertexCount) = _vertexU(ii)
                                        _clipY(_clipVertexCount) = _vertexV(ii)
                                        _clipVertexCount += 1
                                        _clipX(_clipVertexCount) = intX1
                                        _clipY(_clipVertexCount) = intY1
                                    Else
                                        ' Verso del vincolo
                                        _clipVertexCount += 1
                                        _clipX(_clipVertexCount) = intX1
                                        _clipY(_clipVertexCount) = intY1
                                    End If
                                Else ' non Interseca il segmento di concio
                                    If nXO <> Sign(PlaneValue(_planeA, _planeB, _planeC, pend, interc)) Then
                                        _clipVertexCount += 1
                                        _clipX(_clipVertexCount) = _vertexU(ii)
                                        _clipY(_clipVertexCount) = _vertexV(ii)
                                    End If
                                End If
                            Next ii
                    End Select

                    ' Completo l'array dei punti selezionati in modo da chiuderlo (poligono)
                    _clipX(_clipVertexCount + 1) = _clipX(1)
                    _clipY(_clipVertexCount + 1) = _clipY(1)

                End If

                ' Calcola i coeff della matrice
                ComputeSectionMatrix(_clipVertexCount, _clipX, _clipY, M)
                ' Bar sums go into the same layout: row 0 is [area, ∫v, −∫u], row 1 is [∫v, ∫v²,
                ' −∫uv], and row 2 is [−∫u, −∫uv, ∫u²]. This way M·(A,B,C) gives the resultants of
                ' σ over both the clipped region and the bars.
                M(0, 0) = M(0, 0) + Fu
                M(0, 1) = M(0, 1) + Fv
                M(1, 0) = M(0, 1)
                M(0, 2) = M(0, 2) - Seno
                M(2, 0) = M(0, 2)
                M(1, 1) = M(1, 1) + secante
                M(1, 2) = M(1, 2) - teta_r
                M(2, 1) = M(1, 2)
                M(2, 2) = M(2, 2) + atansecante

                ' Saved before InvertMatrix replaces M with its inverse, for the mean stress
                ' computed later.
                A00 = M(0, 0)

                ' Calcola la correzzione della matrice
                SegnoG(0) = _planeA
                SegnoG(1) = _planeB
                SegnoG(2) = _planeC
                MatrixMath.MatrixOps.MultiplyMatrixVector(M, SegnoG, ErrV)
                Err(0) = ErrV(0) - _targetForces(0)
                Err(1) = ErrV(1) - _targetForces(1)
                Err(2) = ErrV(2) - _targetForces(2)

                ' Se l'errore e' minore della tolleranza esco dal ciclo do...loop altrimenti correggo la matrice
                If Abs(Err(0)) < 100 And Abs(Err(1)) < 100 And Abs(Err(2)) < 100 Then Exit Do

                If Not MatrixMath.MatrixOps.InvertMatrix(M) Then
                    _isCalculated = False
                    Return False
                End If

                ' The next plane is M⁻¹ times the targets. That plane would meet the targets
                ' exactly if the clipped region stayed the same, so the next pass re-clips with it
                ' and checks again.
                MatrixMath.MatrixOps.MultiplyMatrixVector(M, _targetForces, SegnoG)

                ' Assegna la correzzione
                _planeA = SegnoG(0)
                _planeB = SegnoG(1)
                _planeC = SegnoG(2)

            Catch ex As Exception
                _isCalculated = False
                Dialogs.MessageDialogs.ShowOptionMessage(1, 10)
                Return False
            End Try
        Loop

        ' Coefficients under 0.00001 are zeroed only once the plane has converged: zeroing them
        ' inside the loop would keep a small moment on a large section from ever converging.
        If Abs(_planeA) < 0.00001 Then _planeA = 0
        If Abs(_planeB) < 0.00001 Then _planeB = 0
        If Abs(_planeC) < 0.00001 Then _planeC = 0

        ' Calcola il momento resist. trasf. secondo il sistema di riferim iniziale
        _planeA0 = _planeA + _planeC * _centroidX - _planeB * _centroidY

        ' Calcola il momento resistente e il corrispondente asse neutro nella fase I
        AcciaioTeso = 0

        ' With B = C = 0 the stress is uniform, so every point gives A, and the centroid or bar 1
        ' serves equally. A negative axial target stores A as the concrete stress; otherwise it is
        ' stored as bar tension scaled by _modularRatio.
        If _planeC = 0 And _planeB = 0 Then
            _tensileBarStress = 0 : _compressedBarStress = 0
            If _targetForces(0) < 0 Then
                _concreteStress = PlaneValue(_planeA, _planeB, _planeC, _centroidX, _centroidY)
                resultBox1.Valore = _concreteStress
                AcciaioTeso = 0
                _drawMode = 1
            Else
                _concreteStress = 0
                _tensileBarStress = _modularRatio * PlaneValue(_planeA, _planeB, _planeC, _barU(1), _barV(1))
                AcciaioTeso = 1
                _drawMode = 2
            End If
        Else
            _drawMode = 0
            DistMax = 0
            DistCompr = 0
            DistTesa = 0
            For ii = 1 To _clipVertexCount ' considero solo i vertici
                ' A vertex's distance to the neutral line is |σ|/√(B²+C²). Only clipped vertices
                ' are scanned, because a linear field over a polygon reaches its extremes at
                ' vertices.
                ParVar = Abs(PlaneValue(_planeA, _planeB, _planeC, _clipX(ii), _clipY(ii)) / Sqrt(Pow(_planeC, 2) + Pow(_planeB, 2)))
                If ParVar > DistMax Then
                    ' Salva il punto di distanza massima
                    DistMax = ParVar
                    XMax = _clipX(ii)
                    YMax = _clipY(ii)
                End If
            Next ii

            ' Assegna la distanza del bordo compresso dal baricentro
            _concreteStress = PlaneValue(_planeA, _planeB, _planeC, XMax, YMax)

            ' For a positive axial target, the concrete stress is zeroed when the farthest vertex
            ' lies on the reference point's side.
            If _targetForces(0) > 0 And Sign(PlaneValue(_planeA, _planeB, _planeC, XMax, YMax)) = Sign(PlaneValue(_planeA, _planeB, _planeC, pend, interc)) Then
                _concreteStress = 0
            End If

            resultBox1.Valore = _concreteStress

            ' Calcola la distanza massima dell'asse neutro dai vertici
            Select Case _targetForces(0)
                Case Is <= 0
                    For ii = 1 To _barCount
                        Ym = PlaneValue(_planeA, _planeB, _planeC, _barU(ii), _barV(ii))
                        ParVar = Abs(Ym / Sqrt(Pow(_planeC, 2) + Pow(_planeB, 2)))
                        If Sign(Ym) = segnoV Then
                            If ParVar > DistCompr Then
                                DistCompr = ParVar
                                XCompr = _barU(ii)
                                YCompr = _barV(ii)
                            End If
                        Else
                            If ParVar > DistTesa Then
                                DistTesa = ParVar
                                XTeso = _barU(ii)
                                YTeso = _barV(ii)
                            End If
                        End If
                    Next

                Case Else
                    For ii = 1 To _barCount
                        Ym = PlaneValue(_planeA, _planeB, _planeC, _barU(ii), _barV(ii))
                        ParVar = Abs(Ym / Sqrt(Pow(_planeC, 2) + Pow(_planeB, 2)))
                        If Sign(Ym) <> segnoV Then
                            If ParVar > DistCompr Then
                                DistCompr = ParVar
                                XCompr = _barU(ii)
                                YCompr = _barV(ii)
                            End If
                        Else
                            If ParVar > DistTesa Then
                                DistTesa = ParVar
                                XTeso = _barU(ii)
                                YTeso = _barV(ii)
                            End If
                        End If
                    Next
            End Select

            ' XTeso and YTeso start at 0 and change only when some tension-side bar lies farther
            ' than distance 0. So an unchanged 0,0 pair is read as no tensile bar.
            If XTeso = 0 And YTeso = 0 Then
                AcciaioTeso = 0
            Else
                AcciaioTeso = 1
            End If

            _compressedBarStress = _modularRatio * PlaneValue(_planeA, _planeB, _planeC, XCompr, YCompr)
            GetNumericBox72().Valore = _compressedBarStress
            ' Multiplying by AcciaioTeso forces the tensile stress to 0 when no tensile bar was
            ' found.
            _tensileBarStress = _modularRatio * PlaneValue(_planeA, _planeB, _planeC, XTeso, YTeso) * AcciaioTeso

        End If

        ' Verifica la resistenza della sezione
        If AcciaioTeso = 1 Then
            FirstCaptionLabel.Text = StringTable.StringTable.GetString(144478)
            CType(Me.GetNumericBox70(), Control).Visible = True
            GetNumericBox70().Valore = _tensileBarStress
        Else
            FirstCaptionLabel.Text = StringTable.StringTable.GetString(144550)
            CType(Me.GetNumericBox70(), Control).Visible = False
        End If

        ' Assegna la posizione dell'asse neutro
        Select Case _targetForces(0)
            ' The mean stress applies only to a negative axial target. It is that target divided
            ' by A00, the M(0,0) of the last pass: clipped area plus bar area times the modular
            ' ratio.
            Case Is >= 0
                _meanStress = 0
            Case Is < 0
                _meanStress = _targetForces(0) / A00
        End Select
        GetNumericBox78().Valore = _meanStress
        ' Compressive stresses are negative, so they are negated before being compared with the
        ' positive limits. The label gets string 144600 only when all four checks pass; otherwise
        ' it gets string 144640.
        If -_concreteStress < Formatting.NumberFormatter.GetConcrete(cbClasse.Text, Val(cbClasse.Text)).DesignStrength Then
            If _tensileBarStress < Formatting.NumberFormatter.GetSteel(cbAcciaio.Text).DesignStress Then
                If -_compressedBarStress < Formatting.NumberFormatter.GetSteel(cbAcciaio.Text).DesignStress Then
                    If -_meanStress < Formatting.NumberFormatter.GetConcrete(cbClasse.Text, Val(cbClasse.Text)).ReducedStrength Then
                        Label1.Text = StringTable.StringTable.GetString(144600)
                    Else
                        Label1.Text = StringTable.StringTable.GetString(144640)
                    End If
                Else
                    Label1.Text = StringTable.StringTable.GetString(144640)
                End If
            Else
                Label1.Text = StringTable.StringTable.GetString(144640)
            End If
        Else
            Label1.Text = StringTable.StringTable.GetString(144640)
        End If

        _isCalculated = True


        ' BLOCCO PER STAMPA DEL BOX
        BmpStampa = New Drawing.Bitmap(Lavagna.Width, Lavagna.Height, Drawing.Imaging.PixelFormat.Format32bppPArgb)
        gf = Drawing.Graphics.FromImage(BmpStampa)
        DrawDiagram(gf)
        gf.Dispose()
        Dim oldImage As Drawing.Image = Lavagna.Image
        Lavagna.Image = BmpStampa '<-- Adesso visualizzo il grafico
        If oldImage IsNot Nothing Then oldImage.Dispose()
        My.Computer.Clipboard.SetImage(BmpStampa)

        Return True
    End Function

    ''' <summary>
    ''' Evaluates σ = A + B·vari_2 − C·vari_1. For example, (A,B,C) = (1,2,3) at point (1,1) gives 1
    ''' + 2 − 3 = 0, so that point lies on the neutral line.
    ''' </summary>
    Private Function PlaneValue(ByVal coefA As Double, ByVal coefB As Double, ByVal coefC As Double, ByVal vari_1 As Double, ByVal vari_2 As Double) As Double
        Return -coefC * vari_1 + coefB * vari_2 + coefA
    End Function

    ''' <summary>
    ''' Treats each edge as the line y = y1·x + Sy1 and integrates over x from x(ii) to x(ii+1).
    ''' Summing over the closed contour yields area integrals whose sign follows the traversal
    ''' direction. It fills A as [area, ∫y, −∫x; ∫y, ∫y², −∫xy; −∫x, −∫xy, ∫x²]. The local arrays
    ''' hold indices up to 31, and x and y must hold entry nVertici + 1. Example: the square
    ''' (0,0),(1,0),(1,1),(0,1) in that order gives A(0,0) = −1, and the reversed order gives +1.
    ''' </summary>
    Private Sub ComputeSectionMatrix(ByVal nVertici As Integer, ByVal x() As Double, ByVal y() As Double, ByVal A(,) As Double)
        ' Calcola la matrice rispetto al sistema di riferimento vertici x,y
        Dim y1(31), Sy1(31) As Double
        Dim Sx1, Sx As Double
        Dim Sm, Sy, Sy2 As Double
        Dim ii As Integer
        For ii = 1 To nVertici
            ' Near-vertical edges (|dx| < 0.001) get placeholder slope and intercept 1. Every term
            ' in the sums carries a difference of powers of x, so such an edge adds almost
            ' nothing.
            If Abs(x(ii + 1) - x(ii)) < 0.001 Then '0.001 problema numerico
                y1(ii) = 1
                Sy1(ii) = 1
            Else
                y1(ii) = (y(ii + 1) - y(ii)) / (x(ii + 1) - x(ii))
                ' The intercept works out to (y·dx − x·dy)/dx, which equals y − slope·x.
                Sy1(ii) = y(ii) * (x(ii + 1) - x(ii)) - x(ii) * (y(ii + 1) - y(ii))
                Sy1(ii) = Sy1(ii) / (x(ii + 1) - x(ii))
            End If
        Next
        'Calcolo della matrice
        'Box complementare
        A(0, 0) = 0
        For ii = 1 To nVertici
            ' Sums ∫(y1·x + Sy1) dx over each edge, which gives the signed area.
            A(0, 0) = A(0, 0) + 0.5 * y1(ii) * (Pow(x(ii + 1), 2) - Pow(x(ii), 2)) + Sy1(ii) * (x(ii + 1) - x(ii))
        Next ii
        'Box misto
        Sx1 = 0 : Sx = 0
        For ii = 1 To nVertici
            ' Sx1 accumulates ∫y²/2 dx, which equals ∫y dA; Sx accumulates ∫x·y dx, which equals
            ' ∫x dA.
            Sx1 = Sx1 + (Pow(x(ii + 1), 3) - Pow(x(ii), 3)) * Pow(y1(ii), 2) / 6
            Sx1 = Sx1 + (x(ii + 1) - x(ii)) * Pow(Sy1(ii), 2) / 2
            Sx1 = Sx1 + y1(ii) * Sy1(ii) * (Pow(x(ii + 1), 2) - Pow(x(ii), 2)) / 2
            Sx = Sx + (Pow(x(ii + 1), 3) - Pow(x(ii), 3)) * y1(ii) / 3
            Sx = Sx + (Pow(x(ii + 1), 2) - Pow(x(ii), 2)) * Sy1(ii) / 2
        Next ii
        'Box puro
        Sm = 0 : Sy = 0 : Sy2 = 0
        For ii = 1 To nVertici
            ' Sm is ∫y³/3 dx = ∫y² dA, Sy is ∫x²·y dx = ∫x² dA, and Sy2 is ∫x·y²/2 dx = ∫xy dA.
            ' Each is expanded term by term from the edge's line equation.
            Sm = Sm + (Pow(x(ii + 1), 4) - Pow(x(ii), 4)) * Pow(y1(ii), 3) / 12
            Sm = Sm + (x(ii + 1) - x(ii)) * Pow(Sy1(ii), 3) / 3
            Sm = Sm + (Pow(x(ii + 1), 3) - Pow(x(ii), 3)) * Pow(y1(ii), 2) * Sy1(ii) / 3
            Sm = Sm + (Pow(x(ii + 1), 2) - Pow(x(ii), 2)) * y1(ii) * Pow(Sy1(ii), 2) / 2
            Sy = Sy + (Pow(x(ii + 1), 4) - Pow(x(ii), 4)) * y1(ii) / 4
            Sy = Sy + (Pow(x(ii + 1), 3) - Pow(x(ii), 3)) * Sy1(ii) / 3
            Sy2 = Sy2 + (Pow(x(ii + 1), 4) - Pow(x(ii), 4)) * Pow(y1(ii), 2) / 8
            Sy2 = Sy2 + (Pow(x(ii + 1), 2) - Pow(x(ii), 2)) * Pow(Sy1(ii), 2) / 4
            Sy2 = Sy2 + (Pow(x(ii + 1), 3) - Pow(x(ii), 3)) * y1(ii) * Sy1(ii) / 3
        Next ii
        A(0, 1) = Sx1 : A(0, 2) = -Sx
        A(1, 0) = Sx1 : A(1, 1) = Sm : A(1, 2) = -Sy2
        A(2, 0) = -Sx : A(2, 1) = -Sy2 : A(2, 2) = Sy
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------
    Public Function DistToSegment(ByVal px As Double, ByVal py As Double, ByVal X1 As Double, ByVal Y1 As Double, ByVal X2 As Double, ByVal Y2 As Double) As Double
        'Calcola la distanza del punto px,py dal segmento
        Dim aX, aY, u As Double
        Dim sx As Double
        Dim sy As Double
        ' Projects the point onto the segment with parameter u, clamps u to the ends, and returns
        ' the distance to that foot. A zero-length segment returns the point-to-point distance.
        ' Example: (2,1) against (0,0)–(4,0) gives u = 0.5, foot (2,0) and distance 1; (6,0) gives
        ' u = 1.5, clamps to (4,0), distance 2.
        aY = Y2 - Y1 : aX = X2 - X1
        If aX = 0 And aY = 0 Then
            aX = px - X1 : aY = py - Y1
            sx = X1 : sy = Y1
            Return Sqrt(aX * aX + aY * aY)
        Else
            u = ((px - X1) * (aX) + (py - Y1) * (aY)) / (aX * aX + aY * aY)
        End If

        If u < 0 Then
            aX = px - X1 : aY = py - Y1
            sx = X1 : sy = Y1
        ElseIf u > 1 Then
            aX = px - X2 : aY = py - Y2
            sx = X2 : sy = Y2
        Else
            sx = X1 + u * (aX) : sy = Y1 + u * (aY)
            aX = px - sx : aY = py - sy
        End If
        Return Sqrt(aX * aX + aY * aY)
    End Function

End Class
