' Draws a cross-section diagram on a Graphics surface sized to the Lavagna control. DrawDiagram
' scales model coordinates by one zoom factor and flips Y so model units map to pixels. It then
' draws, in order: the section outline, an optional hatched region placed at the centroid, the
' point located from the stress resultants, the bars coloured by sign, a dashed line where a plane
' function changes sign, and dotted offset polygons. Everything it reads comes from fields of the
' partial class that must be filled before painting, and DrawPolygon does the closed-outline
' drawing for the last step.
Imports System.Math
Partial Public Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs at least three entries: index 0 divides indices 1 and 2 to place the marked point, and
    ''' its magnitude decides whether that point is drawn at all.
    ''' </summary>
    Private _stressResultants() As Double

    Private Sub DrawDiagram(ByVal e As System.Drawing.Graphics)
        Dim a As geoPolygon
        Dim MargineGeneraleBordi As Integer = 20
        Dim MargineGeneraleBase As Integer = 20
        'Parametri di disegno
        Dim Ymax As Double
        ' Example: a 500x400 Lavagna gives a width of 460 and a height of 340; the extra base
        ' margin is taken only from the height.
        Dim LarghezzaDisegno As Integer = Me.Lavagna.Width - 2 * MargineGeneraleBordi
        Dim AltezzaDisegno As Integer = Me.Lavagna.Height - 2 * MargineGeneraleBordi - MargineGeneraleBase
        Dim Base As Integer
        Dim NumPoligoni As Integer
        Dim RapportoXY As Drawing.Drawing2D.Matrix
        Dim PenLinea1 As Drawing.Pen
        Dim PenLinea2 As Drawing.Pen
        Dim PenLinea3 As Drawing.Pen
        Dim PenLinea4 As Drawing.Pen
        Dim PenLinea5 As Drawing.Pen
        Dim PenLinea6 As Drawing.Pen
        Dim PenLinea7 As Drawing.Pen
        Dim ZoomFactor As Double
        Dim StatoGrafico As Drawing.Drawing2D.GraphicsState
        Dim Q() As Integer
        Dim MQ() As Double
        Dim MQY() As Double
        Dim Q34 As Integer
        'Margine su X origine del sistema di riferimento
        Dim MX_Orig As Integer = MargineGeneraleBordi + MargineGeneraleBase
        Dim MY_Orig As Integer
        Dim xpM As Double
        Dim ypM As Double
        ' With a height of 400, the origin sits at pixel row 400-20-20-20 = 340, leaving room
        ' below the axes.
        MY_Orig = Lavagna.Height - MargineGeneraleBordi - MargineGeneraleBase - 20
        ' Largest absolute contour coordinate on either axis; it scales the drawing and sets the
        ' side of the square used for the sign test further down. A zero here makes ZoomFactor
        ' infinite.
        Ymax = Math.Max(Global.Formatting.NumberFormatter.MaxAbsValue(_contourX), Global.Formatting.NumberFormatter.MaxAbsValue(_contourY))
        'Rapporto dimensione max disegno su massima dimensione geometria
        ZoomFactor = Min(LarghezzaDisegno, AltezzaDisegno) - 2 * MargineGeneraleBase
        ' Continuing the example: Min(460,340)-40 = 300, and with Ymax = 50 the factor is 6 pixels
        ' per model unit.
        ZoomFactor = ZoomFactor / Ymax
        'Disegna bordino mappa
        e.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        e.Clear(Color.Gainsboro)
        Global.Formatting.NumberFormatter.DisegnaTerna(e, LarghezzaDisegno, AltezzaDisegno, MX_Orig, MY_Orig, MargineGeneraleBordi, ZoomFactor)
        'Matrice attiva per le trasformazioni
        RapportoXY = New Drawing.Drawing2D.Matrix(1, 0, 0, -1, 0, 0)
        'Trasformazione al pixel
        e.Transform = RapportoXY
        'Trasla per nuova posizione origine
        e.TranslateTransform(MX_Orig, MY_Orig, Drawing.Drawing2D.MatrixOrder.Append)
        ' Saves the flipped and translated state so the centroid translation below can be undone
        ' with Restore.
        StatoGrafico = e.Save
        'Disegna i contorni della sezione con la linea corrispondente se il punto è interno alle linee
        PenLinea1 = New Pen(Color.Black, 2)
        ' Mode 1 draws the outline solid; every other mode draws it dashed.
        If _drawMode = 1 Then
            PenLinea1.DashStyle = Drawing2D.DashStyle.Solid
        Else
            PenLinea1.DashStyle = Drawing2D.DashStyle.Dash
        End If
        'Disegna profilo sezione attenuato
        For i = 1 To _vertexCount
            ' Reading index i+1 means the contour arrays are 1-based and need _vertexCount+1
            ' entries, with the last one closing the outline.
            If Not ContainsEdge(_contourX(i), _contourY(i), _contourX(i + 1), _contourY(i + 1), _vertexCount, _contourX, _contourY) Then
                ' Coordinates are multiplied by ZoomFactor by hand, because the transform only
                ' flips and translates and does not scale.
                e.DrawLine(PenLinea1, CSng(_contourX(i) * ZoomFactor), CSng(_contourY(i) * ZoomFactor), CSng(_contourX(i + 1) * ZoomFactor), CSng(_contourY(i + 1) * ZoomFactor))
            End If
        Next
        PenLinea1.Dispose()
        'Cedimento pieno o parziale
        If _drawMode = 0 OrElse _drawMode = 1 Then
            ' Rebuilds the transform so the clip polygon is drawn relative to the centroid: model
            ' (0,0) lands at the pixel of (_centroidX, _centroidY).
            e.ResetTransform()
            e.Transform = RapportoXY
            'Trasla per nuova posizione origine
            e.TranslateTransform(MX_Orig + CInt(_centroidX * ZoomFactor), MY_Orig - CInt(_centroidY * ZoomFactor), Drawing.Drawing2D.MatrixOrder.Append)
            PenLinea2 = New Pen(Color.Black, 2)
            If _drawMode = 1 Then
                ' Color.Empty is fully transparent, so in mode 1 only the hatch fill shows,
                ' without an outline.
                PenLinea2.Color = Drawing.Color.Empty
            End If
            Dim PercorsoCorda As Drawing.Drawing2D.GraphicsPath = New Drawing.Drawing2D.GraphicsPath()
            'Disegna profilo sezione attenuato
            For i = 1 To _clipVertexCount
                If Not ContainsEdge(_clipX(i), _clipY(i), _clipX(i + 1), _clipY(i + 1), _clipVertexCount, _clipX, _clipY) Then
                    PercorsoCorda.AddLine(CSng(_clipX(i) * ZoomFactor), CSng(_clipY(i) * ZoomFactor), CSng(_clipX(i + 1) * ZoomFactor), CSng(_clipY(i + 1) * ZoomFactor))
                End If
            Next
            Dim Tratteggio As Drawing2D.HatchBrush = New Drawing2D.HatchBrush(Drawing2D.HatchStyle.DiagonalCross, Color.Chocolate, Color.Beige)
            e.FillPath(Tratteggio, PercorsoCorda)
            e.DrawPath(PenLinea2, PercorsoCorda)
            PenLinea2.Dispose()
            Tratteggio.Dispose()
            PercorsoCorda.Dispose()
            ' Returns to the origin-based transform, so the marker and bars are not shifted by the
            ' centroid.
            e.Restore(StatoGrafico)
        End If
        'Disegna momento della sollecitazione agente nel sistema di riferimento globale
        xpM = -_stressResultants(2) / _stressResultants(0) + _centroidX
        ypM = _stressResultants(1) / _stressResultants(0) + _centroidY
        'Aggiorna campi numerici con il punto individuato
        GetNumericBox76().Valore = xpM
        GetNumericBox74().Valore = ypM
        'Sistema facendo la verifica sul bordo del disegno
        PenLinea3 = New Pen(Color.Blue, 2)
        PenLinea4 = New Pen(Color.Red, 2)
        'A voler essere corretti il baricentro va messo nel baricentro delle due aree
        'ech,resid = ech*Atot/(Aresid)
        'we = Ain/(Ain+Aout) e sommando si ottiene Aresid
        'Per il momento mantiene area intera
        Dim DisegnaMomento As Boolean = Abs(_stressResultants(0)) > 1
        ' The four checks reject a point whose pixel position falls outside 0..LarghezzaDisegno
        ' horizontally or 0..AltezzaDisegno vertically.
        If DisegnaMomento AndAlso (CInt(xpM * ZoomFactor) + MX_Orig) < 0 Then DisegnaMomento = False
        If DisegnaMomento AndAlso (CInt(xpM * ZoomFactor) + MX_Orig) > LarghezzaDisegno Then DisegnaMomento = False
        If DisegnaMomento AndAlso (MY_Orig - CInt(ypM * ZoomFactor)) < 0 Then DisegnaMomento = False
        If DisegnaMomento AndAlso (MY_Orig - CInt(ypM * ZoomFactor)) > AltezzaDisegno Then DisegnaMomento = False
        Dim FontSegno As New Font("Arial", 20, FontStyle.Bold, GraphicsUnit.Pixel)
        Dim FontMessaggio As New Font("Arial", 8)
        ' A negative index 0 draws a blue marker labelled "+", a positive one a red marker
        ' labelled "-". Magnitudes up to 1 show only the parallel-action message.
        If Abs(_stressResultants(0)) > 1 Then
            If _stressResultants(0) < 0 Then
                If DisegnaMomento Then
                    e.DrawEllipse(PenLinea3, CInt(xpM * ZoomFactor) - 2, CInt(ypM * ZoomFactor) - 2, 4, 4)
                    e.DrawEllipse(Pens.Blue, CInt(xpM * ZoomFactor) - 5, CInt(ypM * ZoomFactor) - 5, 10, 10)
                    GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, "+", FontSegno, Brushes.Blue, xpM * ZoomFactor + 2, ypM * ZoomFactor, MX_Orig, MY_Orig)
                Else
                    GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, "Momento fuori campo", FontMessaggio, Brushes.Red, 0, -40, MX_Orig, MY_Orig)
                End If
            Else
                If DisegnaMomento Then
                    e.DrawEllipse(PenLinea4, CInt(xpM * ZoomFactor) - 2, CInt(ypM * ZoomFactor) - 2, 4, 4)
                    e.DrawEllipse(Pens.Red, CInt(xpM * ZoomFactor) - 5, CInt(ypM * ZoomFactor) - 5, 10, 10)
                    GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, "-", FontSegno, Brushes.Blue, xpM * ZoomFactor + 2, ypM * ZoomFactor, MX_Orig, MY_Orig)
                Else
                    GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, "Momento fuori campo", FontMessaggio, Brushes.Red, 0, -40, MX_Orig, MY_Orig)
                End If
            End If
        Else
            GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, "Azione parallela al piano", FontMessaggio, Brushes.Red, 0, -40, MX_Orig, MY_Orig)
        End If
        FontSegno.Dispose()
        PenLinea3.Dispose()
        PenLinea4.Dispose()
        PenLinea5 = New Pen(Color.Black, 3)
        PenLinea6 = New Pen(Color.Red, 3)
        For i = 1 To _barCount
            ' Position comes from _barX/_barY, but the sign test uses _barU/_barV. A product of
            ' exactly zero falls to the red branch.
            If _modularRatio * PlaneValue(_planeA, _planeB, _planeC, _barU(i), _barV(i)) < 0 Then
                e.DrawEllipse(PenLinea5, CSng(_barX(i) * ZoomFactor), CSng(_barY(i) * ZoomFactor), 3, 3)
            Else
                e.DrawEllipse(PenLinea6, CSng(_barX(i) * ZoomFactor), CSng(_barY(i) * ZoomFactor), 3, 3)
            End If
        Next
        PenLinea5.Dispose()
        PenLinea6.Dispose()
        PenLinea7 = New Pen(Color.MediumBlue, 2)
        PenLinea7.DashStyle = Drawing2D.DashStyle.Dash
        ' Only entries 1 to 4 are used, one per side of the square from (0,0) to (Ymax,Ymax).
        ReDim Q(0 To 4)
        'Determinazione del segno della funzione che descrive l'azione della corrente in termine della quota di monte
        If (Sign(PlaneValue(_planeA0, _planeB, _planeC, 0, 0)) <> Sign(PlaneValue(_planeA0, _planeB, _planeC, 0, Ymax))) Then Q(1) = 1
        If (Sign(PlaneValue(_planeA0, _planeB, _planeC, 0, Ymax)) <> Sign(PlaneValue(_planeA0, _planeB, _planeC, Ymax, Ymax))) Then Q(2) = 1
        If (Sign(PlaneValue(_planeA0, _planeB, _planeC, Ymax, Ymax)) <> Sign(PlaneValue(_planeA0, _planeB, _planeC, Ymax, 0))) Then Q(3) = 1
        If (Sign(PlaneValue(_planeA0, _planeB, _planeC, Ymax, 0)) <> Sign(PlaneValue(_planeA0, _planeB, _planeC, 0, 0))) Then Q(4) = 1
        Q34 = Q(1) + Q(2) + Q(3) + Q(4)
        ReDim MQ(2)
        ReDim MQY(2)
        ' A line segment is drawn only when exactly two sides are marked, giving one entry point
        ' and one exit point. Any other count shows a message instead.
        Select Case Q34
            Case 2
                Base = 0
                For i = 1 To 4
                    ' Q holds 0 or 1; a nonzero Integer converts to True.
                    If Q(i) Then
                        ' Base counts marked sides in order, so the two endpoints always fill
                        ' MQ(1)/MQY(1) and then MQ(2)/MQY(2).
                        Base = Base + 1
                        Select Case i
                            Case 1
                                MQ(Base) = 0
                                MQY(Base) = (-_planeA0) / _planeB
                            Case 2
                                MQ(Base) = (_planeA0 + _planeB * Ymax) / _planeC
                                MQY(Base) = Ymax
                            Case 3
                                MQ(Base) = Ymax
                                MQY(Base) = (-_planeA0 + _planeC * Ymax) / _planeB
                            Case 4
                                MQ(Base) = (_planeA0) / _planeC
                                MQY(Base) = 0
                        End Select
                    End If
                Next i
                Dim PenSfondo As New Pen(Color.Gainsboro, 2)
                ' A background-coloured solid line is drawn first so the gaps of the dashed line
                ' on top show the background, not what lies underneath.
                e.DrawLine(PenSfondo, CSng(MQ(1) * ZoomFactor), CSng(MQY(1) * ZoomFactor), CSng(MQ(2) * ZoomFactor), CSng(MQY(2) * ZoomFactor))
                PenSfondo.Dispose()
                e.DrawLine(PenLinea7, CSng(MQ(1) * ZoomFactor), CSng(MQY(1) * ZoomFactor), CSng(MQ(2) * ZoomFactor), CSng(MQY(2) * ZoomFactor))
            Case Else
                GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(e, "Grafico della funzione non disponibile", FontMessaggio, Brushes.Red, 0, -40, MX_Orig, MY_Orig)
        End Select
        FontMessaggio.Dispose()
        PenLinea7.Dispose()
        a = New geoPolygon
        ' Indices 1 to 10 are usable, so SplitAtRepeatedVertex must return NumPoligoni no greater
        ' than 10.
        Dim aMosto(10) As geoPolygon
        'Nuovo momento che tiene conto dell'incidenza del cedimento sulle superfici
        Call SplitAtRepeatedVertex(_boundaryPolygon, a, NumPoligoni, aMosto)
        Dim Tratteggio1 As Drawing.Pen = New Pen(Color.Black, 1)
        Tratteggio1.DashStyle = Drawing2D.DashStyle.Dot
        ' The main polygon and each piece are offset by _coverDepth and drawn dotted on the
        ' origin-based transform.
        DrawPolygon(e, OffsetPolygon(a, _coverDepth), ZoomFactor, Tratteggio1)
        For i = 1 To NumPoligoni
            DrawPolygon(e, OffsetPolygon(aMosto(i), _coverDepth), ZoomFactor, Tratteggio1)
        Next
        Tratteggio1.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the polygon as a closed outline: segments join consecutive points, then a final
    ''' segment runs from the last point back to point 0. Coordinates are multiplied by scale, and
    ''' the current transform of e supplies the flip and the origin. The polygon needs at least one
    ''' point, because the closing segment reads both index PointCount-1 and index 0.
    ''' </summary>
    Private Sub DrawPolygon(ByVal e As System.Drawing.Graphics, ByVal polygon As geoPolygon, ByVal scale As Double, ByVal pen As Pen)
        For idx = 0 To polygon.PointCount() - 2
            e.DrawLine(pen, CSng(polygon.GetPoint(idx).X * scale), CSng(polygon.GetPoint(idx).Y * scale), CSng(polygon.GetPoint(idx + 1).X * scale), CSng(polygon.GetPoint(idx + 1).Y * scale))
        Next
        e.DrawLine(pen, CSng(polygon.GetPoint(polygon.PointCount() - 1).X * scale), CSng(polygon.GetPoint(polygon.PointCount() - 1).Y * scale), CSng(polygon.GetPoint(0).X * scale), CSng(polygon.GetPoint(0).Y * scale))
    End Sub
End Class
