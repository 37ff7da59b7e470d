' Draws an explanatory diagram of a slab and its cross-section, checks that the required inputs
' are filled in, and computes slab shear and moment. ComputeSectionProperties reads the input
' boxes. For step 1 it builds the section polygon with BuildPolygon, sums distributed and tip
' loads into shear and moment, and stores the moment in LoadVector. It then calls
' ComputeStressRange, which centres the vertices on the centroid, inverts a 3×3 section matrix,
' solves for three coefficients, finds the extreme vertex values, and redraws the section. Step 2
' uses closed-form formulas for a unit strip instead. UpdateButtonState enables the calculate
' button only while the required inputs are nonzero.
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class ELST_3_test

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Input boxes are read by index: 1 is the length or span, 3 is the width, and 2 is only
    ''' checked for zero.
    ''' </summary>
    Private DimensionInputs() As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' Holds three entries. Step 1 fills them, and ComputeStressRange multiplies them by the
    ''' inverted section matrix.
    ''' </summary>
    Private LoadVector() As Double
    ''' <summary>
    ''' Shows the bitmap that ComputeStressRange renders. The previous image is disposed each time
    ''' it is replaced.
    ''' </summary>
    Public WithEvents pbLavagnaSezione As PictureBox

#Region "Disegno della sezione"
    ''' <summary>
    ''' A diagramType of 0 draws nothing. Type 1 draws the slab with one hatched support on the
    ''' left. Type 2 adds a mirrored hatched support at the right end. Both types then draw the same
    ''' trapezoidal cross-section and a curved arrow.
    ''' </summary>
    Private Sub DrawProfileDiagram(ByVal diagramType As Integer, ByVal g As Graphics)
        If diagramType = 0 Then Exit Sub
        ' The background image is drawn first, so every line after it is painted on top.
        g.DrawImage(ProfileImage, 0, 0)
        Dim mirror As Drawing2D.Matrix
        Dim linePen As New Pen(Color.Black, 1)
        Dim thickPen As New Pen(Color.Black, 3)
        Dim titleFont As New Font(My.Resources.Strings.ArialNarrow, 12, FontStyle.Regular, GraphicsUnit.Pixel)
        Dim labelFont As New Font(My.Resources.Strings.ArialNarrow, 10, FontStyle.Regular, GraphicsUnit.Pixel)
        Dim pointFont As New Font(My.Resources.Strings.ArialNarrow, 10, FontStyle.Bold, GraphicsUnit.Pixel)
        g.DrawString(My.Resources.ELST_3_StringDisegnoModuloSoletta, titleFont, Brushes.Blue, 10, 5)
        Select Case diagramType
            Case 1
                ' TranslateTransform composes with the current transform, so each block resets
                ' before it moves the origin. The six diagonals are spaced 5 px along the 30 px
                ' wall, and the thick slab line sits at mid-height, y=15.
                g.TranslateTransform(20, 20)
                g.DrawLine(linePen, New Point(0, 0), New Point(0, 30))
                g.DrawLine(linePen, New Point(0, 0), New Point(-5, 5))
                g.DrawLine(linePen, New Point(0, 5), New Point(-5, 10))
                g.DrawLine(linePen, New Point(0, 10), New Point(-5, 15))
                g.DrawLine(linePen, New Point(0, 15), New Point(-5, 20))
                g.DrawLine(linePen, New Point(0, 20), New Point(-5, 25))
                g.DrawLine(linePen, New Point(0, 25), New Point(-5, 30))
                g.DrawLine(thickPen, New Point(0, 15), New Point(120, 15))
                g.ResetTransform()
                g.TranslateTransform(20, 60)
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(g, New Point(0, 0), New Point(120, 0), My.Resources.Misure.ELST_3_MisuraSoletta, My.Resources.Misure.ELST_3_MisuraSezioneSoletta, 11, True, My.Resources.Misure.ELST_3_FontMisureSoletta)
                g.ResetTransform()
            Case 2
                g.TranslateTransform(20, 20)
                g.DrawLine(linePen, New Point(0, 0), New Point(0, 30))
                g.DrawLine(linePen, New Point(0, 0), New Point(-5, 5))
                g.DrawLine(linePen, New Point(0, 5), New Point(-5, 10))
                g.DrawLine(linePen, New Point(0, 10), New Point(-5, 15))
                g.DrawLine(linePen, New Point(0, 15), New Point(-5, 20))
                g.DrawLine(linePen, New Point(0, 20), New Point(-5, 25))
                g.DrawLine(linePen, New Point(0, 25), New Point(-5, 30))
                g.DrawLine(thickPen, New Point(0, 15), New Point(120, 15))
                g.DrawLine(linePen, New Point(120, 0), New Point(120, 30))
                g.DrawLine(linePen, New Point(120, 0), New Point(125, 5))
                g.DrawLine(linePen, New Point(120, 5), New Point(125, 10))
                g.DrawLine(linePen, New Point(120, 10), New Point(125, 15))
                g.DrawLine(linePen, New Point(120, 15), New Point(125, 20))
                g.DrawLine(linePen, New Point(120, 20), New Point(125, 25))
                g.DrawLine(linePen, New Point(120, 25), New Point(125, 30))
                g.ResetTransform()
                g.TranslateTransform(20, 60)
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(g, New Point(0, 0), New Point(120, 0), My.Resources.Misure.ELST_3_MisuraSoletta, My.Resources.Misure.ELST_3_MisuraSezioneSoletta, 11, True, My.Resources.Misure.ELST_3_FontMisureSoletta)
                g.ResetTransform()
        End Select
        g.DrawString(My.Resources.ELST_3_StringaSezioneTrasversale, titleFont, Brushes.Blue, 10, 80)
        ' The matrix flips y so that positive y points up, and the appended translation puts the
        ' origin at pixel (20,180). For example, point (20,50) maps to (20,−50) and then to pixel
        ' (40,130).
        mirror = New Drawing2D.Matrix(1, 0, 0, -1, 0, 0)
        g.Transform = mirror
        g.TranslateTransform(20, 180, MatrixOrder.Append)
        g.DrawLine(linePen, New Point(-5, 0), New Point(100, 0))
        g.DrawLine(linePen, New Point(0, -5), New Point(0, 80))
        ' The trapezoid has a top edge from x=20 to x=80 at y=50 and a narrower bottom edge from
        ' x=30 to x=70 at y=10.
        g.DrawLine(linePen, New Point(20, 50), New Point(80, 50))
        g.DrawLine(linePen, New Point(80, 50), New Point(70, 10))
        g.DrawLine(linePen, New Point(70, 10), New Point(30, 10))
        g.DrawLine(linePen, New Point(30, 10), New Point(20, 50))

        ' The last two arguments repeat the (20,180) origin that the mirrored frame uses.
        GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(g, My.Resources.Formule.ELST_1_StringaTestoLb, labelFont, Brushes.Red, 10, 62, 20, 180)
        GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(g, My.Resources.Formule.ELST_1_StringaTestoLt, labelFont, Brushes.Red, 80, 62, 20, 180)
        GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(g, My.Resources.Formule.ELST_1_StringaTestoSp, labelFont, Brushes.Red, 72, 18, 20, 180)
        GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(g, My.Resources.Formule.ELST_1_StringaTestoSs, labelFont, Brushes.Red, 18, 18, 20, 180)

        GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(g, My.Resources.Formule.ELST_1_StringaPuntoC, pointFont, Brushes.Blue, -10, 12, 20, 180)
        GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(g, My.Resources.Formule.ELST_1_StringaPuntoB, pointFont, Brushes.Blue, 2, 83, 20, 180)
        GraphAnnotations.DrawingHelpers.DrawTextAtOrigin(g, My.Resources.Formule.ELST_1_StringaPuntoA, pointFont, Brushes.Blue, 90, 12, 20, 180)
        g.ResetTransform()

        ' This is drawn in plain pixel coordinates after the reset. The 30 px circle is centred at
        ' (70,150), and the arc sweeps 305° from angle 0. It ends near (78.6,137.7), which is
        ' where the two arrowhead lines start at (78,138).
        g.DrawArc(linePen, New Rectangle(55, 135, 30, 30), 0, 305)
        g.DrawLine(linePen, New Point(78, 138), New Point(75, 131))
        g.DrawLine(linePen, New Point(78, 138), New Point(73, 142))
        ' Only the pens, fonts and matrix created here are disposed. The Graphics object comes
        ' from the caller and is left open.
        linePen.Dispose()
        thickPen.Dispose()
        titleFont.Dispose()
        labelFont.Dispose()
        pointFont.Dispose()
        mirror.Dispose()


    End Sub
#End Region

#Region "Reset spessori"

    ' Dopo ogni cambio dei dati i risultati mostrati non valgono più: si azzerano.
    Private Sub ClearResults()
        ' Clearing is delegated entirely to ResetResults.
        ResetResults()
    End Sub

    ''' <summary>
    ''' Zeroes result boxes 1 to 5. Index 0 is never touched.
    ''' </summary>
    Private Sub ResetResults()
        Dim index As Integer
        For index = 1 To 5
            ' Resetting stops at the first missing box, so later boxes keep their values.
            If ResultBoxes(index) Is Nothing Then Exit Sub
            ResultBoxes(index).Valore = 0
        Next
    End Sub
#End Region

#Region "Verifiche al passaggio"

    ''' <summary>
    ''' Both steps test the same six inputs, and a zero in any of them disables calculation. The
    ''' steps differ only in which message they show. The label font is rebuilt on every call.
    ''' </summary>
    Private Sub UpdateButtonState()
        lblMessage.Font = New Font(My.Resources.Strings.ArialNarrow, 11.25, FontStyle.Regular)
        Select Case [Step]
            Case 1
                If DimensionInputs(1).Valore = 0 OrElse
                    DimensionInputs(2).Valore = 0 OrElse
                    DimensionInputs(3).Valore = 0 OrElse
                    nbUnitWeight.Valore = 0 OrElse
                    nbCheckValue1.Valore = 0 OrElse
                    nbCheckValue2.Valore = 0 Then
                    lblMessage.Text = My.Resources.ELST_3_MessaggioVerifiche1
                    btnCalculate.Enabled = False
                Else
                    lblMessage.Text = My.Resources.ELST_3_MessaggioVerifiche2
                    btnCalculate.Enabled = True
                End If
            Case 2
                If DimensionInputs(1).Valore = 0 OrElse
                    DimensionInputs(2).Valore = 0 OrElse
                    DimensionInputs(3).Valore = 0 OrElse
                    nbUnitWeight.Valore = 0 OrElse
                    nbCheckValue1.Valore = 0 OrElse
                    nbCheckValue2.Valore = 0 Then
                    lblMessage.Text = My.Resources.ELST_3_MessaggioVerifiche3
                    btnCalculate.Enabled = False
                Else
                    lblMessage.Text = My.Resources.ELST_3_MessaggioVerifiche4
                    btnCalculate.Enabled = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Disables calculation and shows the invalid-state message, whatever the inputs hold.
    ''' </summary>
    Private Sub ShowInvalidState()
        lblMessage.Text = My.Resources.ELST_3_MessaggioVerifiche5
        btnCalculate.Enabled = False
    End Sub
#End Region

#Region "Funzioni varie"

    Private Function FormatColumn(ByVal text As String, ByVal width As Integer, ByVal suffix As String) As String
        ' Pads so the text and suffix fill exactly width characters. For "M", width 10 and " kNm":
        ' 1 + 5 spaces + 4. If text and suffix are longer than width, they are joined with no
        ' padding.
        Return text & Space(Math.Max(0, width - text.Length - suffix.Length)) & suffix
    End Function

    ''' <summary>
    ''' Writes shear to results(8) and moment to results(9). Step 1 also writes the largest positive
    ''' vertex value to results(1). With rbApplyFactor checked, coefficient is 0.4 and factor is
    ''' parsed with CDbl, so non-numeric text in txtFactor throws. When it is unchecked, both are 0,
    ''' which removes the inertial terms.
    ''' </summary>
    Private Sub ComputeSectionProperties(ByRef results() As Double)
        Dim factor As Double
        Dim minStress As Double, unitWeight, coefficient As Double
        If rbApplyFactor.Checked Then
            coefficient = 0.4
            factor = CDbl(txtFactor.Text)
        Else
            coefficient = 0
            factor = 0
        End If
        Dim moment, liveLoad, finishLoad As Double

        Select Case [Step]
            Case 1
                Dim edgeLoad, shear, area As Double
                ' Dimensions are divided by 100. The area is scaled by 0.0001, the square of that
                ' factor, so the units stay consistent.
                Dim length As Double = DimensionInputs(1).Valore / 100
                Dim width As Double
                width = DimensionInputs(3).Valore / 100
                BuildPolygon()
                edgeLoad = nbEdgeLoad.Valore
                liveLoad = nbLiveLoad.Valore
                unitWeight = nbUnitWeight.Valore
                finishLoad = nbFinishLoad.Valore
                area = Section.Area
                Dim momentSelf, momentFinish, momentLive, momentInertial, momentEdge, momentEdgeInertial, edgeWeight, edgeInertial As Double
                ' Example: an area of 2500 with a unit weight of 25 gives 25 × 0.25 = 6.25 per
                ' unit length.
                Dim selfWeight As Double = unitWeight * area * 0.0001
                ' The finish load is counted twice over the width.
                Dim finishWeight As Double = 2 * width * finishLoad
                Dim liveWeight As Double = width * liveLoad
                ' The inertial load is 0.4 times the sum of self weight, finish load and the
                ' factored live load. When the coefficient is 0, it is zero.
                Dim inertialLoad As Double = coefficient * (selfWeight + finishWeight + (factor * liveWeight))
                edgeWeight = width * edgeLoad
                edgeInertial = coefficient * width * edgeLoad
                Dim shearSelf As Double = selfWeight * length
                Dim shearFinish As Double = finishWeight * length
                Dim shearLive As Double
                ' The live load counts in full when no coefficient applies or rbFullLiveLoad is
                ' checked. Otherwise it is reduced by factor.
                If coefficient = 0 Then
                    shearLive = liveWeight * length
                ElseIf rbFullLiveLoad.Checked = True Then
                    shearLive = liveWeight * length
                Else
                    shearLive = factor * liveWeight * length
                End If
                Dim shearInertial As Double = inertialLoad * length
                ' Edge loads act as point loads at the tip: shear equals the load and moment
                ' equals load × length. Distributed loads give wL for shear and wL²/2 for moment.
                ' Example: w=6.25 and L=2 give a shear of 12.5 and a moment of 12.5.
                Dim shearEdge As Double = edgeWeight
                Dim shearEdgeInertial As Double = edgeInertial
                shear = shearSelf + shearFinish + shearLive + shearInertial + shearEdge + shearEdgeInertial
                results(8) = shear
                momentSelf = 0.5 * selfWeight * (length ^ 2)
                momentFinish = 0.5 * finishWeight * (length ^ 2)
                If coefficient = 0 Then
                    momentLive = 0.5 * liveWeight * (length ^ 2)
                ElseIf rbFullLiveLoad.Checked = True Then
                    momentLive = 0.5 * liveWeight * (length ^ 2)
                Else
                    momentLive = factor * 0.5 * liveWeight * (length ^ 2)
                End If
                momentInertial = 0.5 * inertialLoad * (length ^ 2)
                momentEdge = edgeWeight * length
                momentEdgeInertial = edgeInertial * length
                moment = momentSelf + momentFinish + momentLive + momentInertial + momentEdge + momentEdgeInertial
                ' IsNonNegative is only ever set to False in this code, never back to True.
                If moment < 0 Then IsNonNegative = False
                results(9) = moment
                ' The moment is multiplied by 100 to return it to the scale of the raw inputs. For
                ' example, a moment of 12.5 becomes 1250.
                LoadVector(0) = -0.000001
                LoadVector(1) = moment * 100
                LoadVector(2) = 0
                ' The minimum is written to a local variable and then dropped. Only the maximum
                ' reaches results(1).
                ComputeStressRange(minStress, results(1))
            Case 2
                Dim stripArea As Double
                ' The strip area is 1, so self weight equals unit weight. With total load q, shear
                ' is qL/2 and moment is qL²/12. Example: q=10 and L=6 give 30 for both. No polygon
                ' is built and results(1) is left unchanged.
                Dim span As Double = DimensionInputs(1).Valore / 100
                Dim width As Double
                width = DimensionInputs(3).Valore / 100
                liveLoad = nbLiveLoad.Valore
                unitWeight = nbUnitWeight.Valore
                finishLoad = nbFinishLoad.Valore
                stripArea = 1
                Dim fixedMoment As Double
                Dim selfWeight As Double = unitWeight * stripArea
                Dim finishWeight As Double = finishLoad * width
                Dim liveWeight As Double = liveLoad * width
                Dim supportShear As Double = ((selfWeight + finishWeight + liveWeight) * span) / 2
                fixedMoment = ((selfWeight + finishWeight + liveWeight) * (span ^ 2)) / 12
                results(9) = fixedMoment
                results(8) = supportShear
        End Select

    End Sub
#End Region

#Region "Realizzazione della sezione"
    ''' <summary>
    ''' Reads points from index 1 until a point after index 3 repeats point 1. That closing point is
    ''' excluded from PointCount. The loop's only exit is this repeat, so the input must contain it.
    ''' Example: a square entered as points 1–4 plus a copy of point 1 gives PointCount=4 and
    ''' vertices 0–3.
    ''' </summary>
    Private Sub BuildPolygon()
        Dim index, lastIndex As Integer
        index = 0
        Do
            index = index + 1
            PointsX(index) = PointXInputs(index).Valore
            PointsY(index) = PointYInputs(index).Valore
            ' The index > 3 test requires at least three vertices before closing, so the earliest
            ' accepted repeat is point 4.
            If index > 3 And PointsX(index) = PointsX(1) And PointsY(index) = PointsY(1) Then
                PointCount = index - 1
                Exit Do
            End If
        Loop
        lastIndex = PointCount - 1
        Dim vertices(lastIndex) As geoPoint
        For index = 0 To lastIndex
            vertices(index) = New geoPoint(PointsX(index + 1), PointsY(index + 1))
        Next
        Section = New geoPolygon(vertices)
    End Sub
#End Region

#Region "Trasformazione dell'ellisse"
    ''' <summary>
    ''' Returns False and sets IsSolvable to False when the matrix cannot be inverted. In that case
    ''' the bounds and the picture are left untouched. Otherwise it solves, scans the vertices,
    ''' redraws, and returns True.
    ''' </summary>
    Private Function ComputeStressRange(ByRef minStress As Double, ByRef maxStress As Double) As Boolean
        Dim sectionImage As Bitmap, index As Integer, sectionMatrix As Double(,)
        Dim sectionGraphics As Graphics
        Dim solution(2), stress As Double
        CentroidX = Section.Baricentro.X
        CentroidY = Section.Baricentro.Y
        ReDim RelativeX(PointCount + 1)
        ReDim RelativeY(PointCount + 1)
        ' The loop runs to PointCount+1, so the repeated closing point is also centred and passed
        ' to ComputeSectionMatrix.
        For index = 1 To PointCount + 1
            RelativeX(index) = PointsX(index) - CentroidX
            RelativeY(index) = PointsY(index) - CentroidY
        Next

        ReDim sectionMatrix(2, 2)

        ComputeSectionMatrix(PointCount, RelativeX, RelativeY, sectionMatrix)
        If Not MatrixMath.MatrixOps.InvertMatrix(sectionMatrix) Then
            IsSolvable = False
            Return False
        End If
        MatrixMath.MatrixOps.MultiplyMatrixVector(sectionMatrix, LoadVector, solution)
        SolutionA = solution(0)
        SolutionB = solution(1)
        SolutionC = solution(2)
        minStress = 0
        maxStress = 0
        ' The scan covers only the distinct vertices. Both bounds start at 0, so if every value is
        ' positive, minStress stays 0. A value of exactly 0 falls into the first case.
        For index = 1 To PointCount
            stress = EvaluateStress(SolutionA, SolutionB, SolutionC, RelativeX(index), RelativeY(index))
            Select Case stress
                Case Is >= 0
                    If stress > maxStress Then maxStress = stress
                Case Is < 0
                    If Abs(stress) > Abs(minStress) Then minStress = stress
            End Select
        Next index

        ' The bitmap matches the picture box size. The old image is disposed only after the new
        ' one is assigned, so the box never shows a disposed image.
        sectionImage = New Bitmap(pbLavagnaSezione.Width, pbLavagnaSezione.Height, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
        sectionGraphics = Graphics.FromImage(sectionImage)

        DrawSection(sectionGraphics)
        sectionGraphics.Dispose()

        Dim previousImage As Image = pbLavagnaSezione.Image
        pbLavagnaSezione.Image = sectionImage
        If previousImage IsNot Nothing Then previousImage.Dispose()


        '07_04_2017 Copia su memoria x altri programmi
        My.Computer.Clipboard.SetImage(sectionImage)

        Return True
    End Function

    ''' <summary>
    ''' A linear function of the centred coordinates, a + b·y − c·x. Example: a=1, b=2, c=3, x=1,
    ''' y=1 gives 1 + 2 − 3 = 0.
    ''' </summary>
    Private Function EvaluateStress(ByVal solutionA As Double, ByVal solutionB As Double, ByVal solutionC As Double, ByVal x As Double, ByVal y As Double) As Double
        Return (-solutionC * x) + (solutionB * y) + solutionA
    End Function


#End Region

End Class
