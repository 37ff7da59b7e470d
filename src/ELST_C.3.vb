Imports System.Drawing.Drawing2D
Imports Formatting
Imports GraphAnnotations

Partial Public NotInheritable Class ELST_C
    Inherits System.Windows.Forms.Form

    Private Results() As Double
    Private ConcreteStressLimit As Double
    Private DrawOrigin As Point


    ''' <summary>
    ''' Draws the cross-section, its dimensions, the level line and the concrete and steel stress
    ''' bars. A mode of 0 gives a Gainsboro background; any other mode gives LightGoldenrodYellow.
    ''' </summary>
    Private Sub DrawChart(ByVal e As System.Drawing.Graphics, ByVal mode As Short)

        Dim labelValues(8) As Double, labelY(8) As Integer
        Dim p1 As Point, p2 As Point
        Dim i As Integer, j As Integer, centerX As Integer, linePen As Pen, halfSize As Integer
        Dim concreteScale As Double, steelScale As Double, topEdgeStressed As Boolean, radiusB As Integer, radiusL As Integer
        Dim levelPen As Pen, steelDepth As Double

        'Imposta origine della canalina al centro del disegno
        halfSize = SectionData(1) / 2 * PixelScale

        'sfonda tutto
        If mode = 0 Then
            e.Clear(Drawing.Color.Gainsboro)
        Else
            e.Clear(Drawing.Color.LightGoldenrodYellow)
        End If

        'sposta l'origine del sistema di coordinate
        e.TranslateTransform(DrawOrigin.X, DrawOrigin.Y)

        '----- Separatore ------------------------------
        linePen = New Pen(Drawing.Color.Brown, 1)
        ' Separator at x = 500. The concrete stress bars start here and go right, and the steel
        ' stress bar ends here from the left. Its height is the section width in pixels, e.g.
        ' SectionData(1)=200 at PixelScale 1.5 gives 300.
        e.DrawLine(linePen, 500, 0, 500, halfSize * 2)
        '-----------------------------------------------


        '----- area -----------------------------------
        If Results(1) = -1.0# Then
            'scatolato rettangolare
            If Results(2) <> 0.0# Then
                ' A Results(1) of -1 means there is no level, and the section is drawn as a
                ' rectangular box.
                NumberFormatter.DisegnaAnulare(e, SectionData(1), SectionData(2), Drawing.Color.White, PixelScale, True)
            End If
        Else
            If Results(2) <> 0.0# Then
                ' A nonzero Results(2) marks the top edge as stressed. This flag later chooses
                ' between Results(2) and Results(3) for the concrete stress bar.
                topEdgeStressed = True
            Else
                topEdgeStressed = False
            End If
            NumberFormatter.DisegnaStressBlockAnulare(e, SectionData(1), SectionData(2), PixelScale, Results(1), topEdgeStressed)
        End If
        '----------------------------------------------

        'imposta  origine
        centerX = SectionData(1) / 2 * PixelScale

        '--- porta in array locali 7 quote y e una x poco significative ------
        j = 0
        ' Eight pairs from SectionData(7..22): odd indices hold the values and even indices hold
        ' their y positions. j runs 1..8, so slot 0 of the local arrays is never used.
        For i = 7 To 21 Step 2
            j = j + 1
            labelY(j) = SectionData(i + 1) * PixelScale
            labelValues(j) = SectionData(i)
        Next

        'quote --------------------------------------------
        For j = 1 To 8
            If labelValues(j) <> 0.0# Then
                ' 2 * centerX is the section width in pixels. The label sits 10 px to the right of
                ' the section, with its arrow pointing back to the centreline.
                p1 = New Point(2 * centerX + 10, labelY(j))
                p2 = New Point(centerX, labelY(j))
                ' A 5 px tick across the centreline marks the dimension height.
                e.DrawLine(New Pen(Drawing.Color.Black, 5), centerX - 10, labelY(j), centerX + 10, labelY(j))
                DrawingHelpers.DrawArrowWithLabel(e, p1, p2, labelValues(j).ToString("0.00"), "", 10, "")
            End If
        Next
        '------------------------------------------------------

        'lato b (ad P6)---------------------------------------------
        If SectionData(3) <> 0.0# Then
            radiusB = SectionData(4) / 2 * PixelScale
            linePen.Color = Drawing.Color.Blue
            linePen.Width = 3
            linePen.DashStyle = DashStyle.Dot
            ' The circle is centred at (halfSize, halfSize), which equals centerX, with radius
            ' radiusB.
            e.DrawEllipse(linePen, halfSize - radiusB, halfSize - radiusB, 2 * radiusB, 2 * radiusB)
            linePen.Color = Drawing.Color.Black
            linePen.Width = 2
            ' Put the pen back to solid. The stress bars after this reuse linePen without setting
            ' its dash style.
            linePen.DashStyle = DashStyle.Solid
            p1 = New Point(centerX + 125, halfSize + radiusB)
            p2 = New Point(centerX, halfSize + radiusB)
            DrawingHelpers.DrawArrowWithLabel(e, p1, p2, SectionData(3).ToString("0.00"), "", 10, "")
        End If
        '------------------------------------------------------

        If SectionData(5) <> 0.0# Then 'Lato L interno
            radiusL = SectionData(6) / 2 * PixelScale
            linePen.Color = Drawing.Color.Blue
            linePen.Width = 3
            linePen.DashStyle = DashStyle.Dot
            e.DrawEllipse(linePen, halfSize - radiusL, halfSize - radiusL, 2 * radiusL, 2 * radiusL)
            linePen.Color = Drawing.Color.Black
            linePen.Width = 2
            ' Same reset as for side b, so later bars are not drawn dotted.
            linePen.DashStyle = DashStyle.Solid
            p1 = New Point(centerX + 125, halfSize + radiusL)
            p2 = New Point(centerX, halfSize + radiusL)
            DrawingHelpers.DrawArrowWithLabel(e, p1, p2, SectionData(5).ToString("0.00"), "", 10, "")
        End If

        'linea di livello----------------------------------------------------------
        If Results(1) >= 0.0# Then
            levelPen = New Pen(Drawing.Color.Red, 2)
            levelPen.DashStyle = DashStyle.Dash
            ' The line runs from x = -15 to 650, so it crosses both the section and the bars
            ' beyond the separator.
            e.DrawLine(levelPen, -15, CInt(Results(1) * PixelScale), 650, CInt(Results(1) * PixelScale))
            p1 = New Point(620, CInt(Results(1) * PixelScale) - 20)
            p2 = New Point(620, CInt(Results(1) * PixelScale))
            DrawingHelpers.DrawArrowWithLabel(e, p1, p2, "Yeq", "Yeq", 9, "")
        End If

        'VISUALIZZAZIONE Q e Delta -------------------------------
        concreteScale = 150 / System.Math.Max(System.Math.Abs(Results(2)), System.Math.Abs(Results(3)))
        ' Results(17) * steelScale is 150 unless Results(17) is 0. The steel stress bar therefore has a fixed length,
        ' and only its colour and label show the value.
        steelScale = 150 / Results(17)
        If Results(17) = 0.0# Then steelScale = 0.0#
        If Results(1) >= 0.0# Then
            linePen.Width = 2
            If topEdgeStressed = True Then
                If System.Math.Abs(Results(2)) <= ConcreteStressLimit Then
                    linePen.Color = System.Drawing.Color.Black
                Else
                    linePen.Color = System.Drawing.Color.Red
                End If
                e.DrawLine(linePen, 500, 0, 500 + CInt(System.Math.Abs(Results(2)) * concreteScale), 0)
                linePen.Color = System.Drawing.Color.Blue
                linePen.Width = 2
                linePen.DashStyle = DashStyle.Dash
                ' A dashed link joins the tip of the concrete stress bar to the level height on the
                ' separator.
                e.DrawLine(linePen, 500 + CInt(System.Math.Abs(Results(2)) * concreteScale), 0, 500, CInt(Results(1) * PixelScale))
                p1 = New Point(500, 0)
                p2 = New Point(500 + CInt(System.Math.Abs(Results(2)) * concreteScale), 0)
                DrawingHelpers.DrawHorizontalDimension(e, p1, p2, Results(2).ToString("0.000"), "0.000", 9, False, "")
            Else
                If System.Math.Abs(Results(3)) <= ConcreteStressLimit Then
                    linePen.Color = System.Drawing.Color.Black
                Else
                    linePen.Color = System.Drawing.Color.Red
                End If
                e.DrawLine(linePen, 500, CInt(SectionData(4) * PixelScale), 500 + CInt(System.Math.Abs(Results(3)) * concreteScale), CInt(SectionData(4) * PixelScale))
                linePen.Color = System.Drawing.Color.Blue
                linePen.Width = 2
                linePen.DashStyle = DashStyle.Dash
                e.DrawLine(linePen, 500 + CInt(System.Math.Abs(Results(3)) * concreteScale), CInt(SectionData(4) * PixelScale), 500, CInt(Results(1) * PixelScale))
                p1 = New Point(500, CInt(SectionData(4) * PixelScale))
                p2 = New Point(500 + CInt(System.Math.Abs(Results(3)) * concreteScale), CInt(SectionData(4) * PixelScale))
                DrawingHelpers.DrawHorizontalDimension(e, p1, p2, Results(3).ToString("0.000"), "-0.000", 9, False, "")
            End If
        Else
            ' With no level, the concrete stress bars appear only when SectionData(24) is negative.
            ' The steel stress bar appears only when it is not negative, so the two are never shown
            ' together.
            If SectionData(24) < 0.0# Then
                linePen.Width = 2
                If System.Math.Abs(Results(2)) <= ConcreteStressLimit Then
                    linePen.Color = System.Drawing.Color.Black
                Else
                    linePen.Color = System.Drawing.Color.Red
                End If
                e.DrawLine(linePen, 500, 0, 500 + CInt(System.Math.Abs(Results(2)) * concreteScale), 0)
                If System.Math.Abs(Results(3)) <= ConcreteStressLimit Then
                    linePen.Color = System.Drawing.Color.Black
                Else
                    linePen.Color = System.Drawing.Color.Red
                End If
                e.DrawLine(linePen, 500, CInt(SectionData(4) * PixelScale), 500 + CInt(System.Math.Abs(Results(3)) * concreteScale), CInt(SectionData(4) * PixelScale))
                linePen.Color = System.Drawing.Color.Blue
                linePen.Width = 2
                linePen.DashStyle = DashStyle.Dash
                e.DrawLine(linePen, 500 + CInt(System.Math.Abs(Results(3)) * concreteScale), CInt(SectionData(4) * PixelScale), 500 + CInt(System.Math.Abs(Results(2)) * concreteScale), 0)
                If Results(2) <> 0.0# Then
                    p1 = New Point(500, 0)
                    p2 = New Point(500 + CInt(System.Math.Abs(Results(2)) * concreteScale), 0)
                    DrawingHelpers.DrawHorizontalDimension(e, p1, p2, Results(2).ToString("0.000"), "0.000", 9, False, "")
                End If
                If Results(3) <> 0.0# Then
                    p1 = New Point(500, CInt(SectionData(4) * PixelScale))
                    p2 = New Point(500 + CInt(System.Math.Abs(Results(3)) * concreteScale), CInt(SectionData(4) * PixelScale))
                    DrawingHelpers.DrawHorizontalDimension(e, p1, p2, Results(3).ToString("0.000"), "0.000", 9, False, "")
                End If
            End If
        End If
        ' Clear the dash left by the link lines, so the steel stress bar is drawn solid.
        linePen.DashStyle = DashStyle.Solid

        'VISUALIZZAZIONE Area e Delta A-------------------------
        If Results(1) >= 0.0# Then
            Dim depths(12) As Double
            For i = 1 To 8
                depths(i) = SectionData(6 + 2 * i)
            Next
            ' These are the edge x positions of the width SectionData(4) centred in SectionData(1).
            ' For example, 200 and 80 give 60 and 140.
            depths(9) = (SectionData(1) - SectionData(4)) / 2
            depths(10) = (SectionData(1) + SectionData(4)) / 2
            depths(11) = (SectionData(1) - SectionData(6)) / 2
            depths(12) = (SectionData(1) + SectionData(6)) / 2
            If topEdgeStressed = False Then
                steelDepth = NumberFormatter.MinValue(depths, 0, 0)
            Else
                steelDepth = NumberFormatter.MaxValue(depths)
            End If
            ' The steel stress bar is checked against SteelStressLimit, while the concrete stress
            ' bars use ConcreteStressLimit.
            If System.Math.Abs(Results(17)) <= SteelStressLimit Then
                linePen.Color = System.Drawing.Color.Black
            Else
                linePen.Color = System.Drawing.Color.Red
            End If
            e.DrawLine(linePen, 500 - CInt(Results(17) * steelScale), CInt(steelDepth * PixelScale), 500, CInt(steelDepth * PixelScale))
            p1 = New Point(500 - CInt(Results(17) * steelScale), CInt(steelDepth * PixelScale))
            p2 = New Point(500, CInt(steelDepth * PixelScale))
            DrawingHelpers.DrawHorizontalDimension(e, p1, p2, Results(17).ToString("0.000"), "0.000", 11, True, "")
        ElseIf SectionData(24) >= 0.0# Then
            Dim depths(12) As Double
            For i = 1 To 8
                depths(i) = SectionData(6 + 2 * i)
            Next
            depths(9) = (SectionData(1) - SectionData(4)) / 2
            depths(10) = (SectionData(1) + SectionData(4)) / 2
            depths(11) = (SectionData(1) - SectionData(6)) / 2
            depths(12) = (SectionData(1) + SectionData(6)) / 2
            ' Without a level, SectionData(23) decides between the smallest and the largest depth,
            ' instead of topEdgeStressed.
            If SectionData(23) > 0.0# Then 'sezione V aperta
                steelDepth = NumberFormatter.MinValue(depths, 0, 0)
            Else
                steelDepth = NumberFormatter.MaxValue(depths)
            End If
            If System.Math.Abs(Results(17)) <= SteelStressLimit Then
                linePen.Color = System.Drawing.Color.Black
            Else
                linePen.Color = System.Drawing.Color.Red
            End If
            e.DrawLine(linePen, 500 - CInt(Results(17) * steelScale), CInt(steelDepth * PixelScale), 500, CInt(steelDepth * PixelScale))
            p1 = New Point(500 - CInt(Results(17) * steelScale), CInt(steelDepth * PixelScale))
            p2 = New Point(500, CInt(steelDepth * PixelScale))
            DrawingHelpers.DrawHorizontalDimension(e, p1, p2, Results(17).ToString("0.000"), "0.000", 9, False, "")
        End If

        ' Undo the DrawOrigin shift, so later drawing on the same Graphics is not offset.
        e.ResetTransform()

    End Sub

End Class
