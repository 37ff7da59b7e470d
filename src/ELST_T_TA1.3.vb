' Draws a dimensioned sketch of one of four cross-section outlines onto a Graphics surface,
' choosing the outline by comparing _sectionTypeCode with strings fetched from StringTable, and
' provides RenderFrame, which refreshes _pixelScale before calling BuildOutline and DrawChart.
' Each branch builds a closed point outline in local coordinates and hands it to
' Formatting.NumberFormatter.DisegnaSezione with the offset (30,60). It then adds a short thick
' stroke, dimension lines and a labelled arrow whose screen positions are the outline coordinates
' shifted by that same offset. Every label comes from StringTable by numeric id, and both pens are
' created and disposed within a single call.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Partial Public NotInheritable Class ELST_T_TA1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' When _sectionTypeCode is empty, nothing is drawn and the surface is left as it was.
    ''' Otherwise the surface is cleared to Gainsboro first, so a code that matches none of the four
    ''' strings leaves a blank grey area.
    ''' </summary>
    Private Sub PaintShape(ByVal e As System.Drawing.Graphics)
        If _sectionTypeCode = "" Then
            Exit Sub
        End If
        e.Clear(Color.Gainsboro)
        ' Pen1 (width 2) is used only by the DrawLines call in the second branch, while Pen2
        ' (width 5) draws the short stroke in every branch. Y receives the finished outline.
        Dim Pen1 As New Pen(Color.Black, 2), Y() As Point
        Dim Pen2 As New Pen(Color.Black, 5)
        Dim PointArray1() As Point
        If _sectionTypeCode = StringTable.StringTable.GetString(169184) Then
            ' ReDim with upper bound 4 gives five elements, indices 0..4, and the last one repeats
            ' the first to close a rectangle 120 wide by 140 tall.
            ReDim PointArray1(4)
            PointArray1(0) = New Point(0, 0)
            PointArray1(1) = New Point(120, 0)
            PointArray1(2) = New Point(120, 140)
            PointArray1(3) = New Point(0, 140)
            PointArray1(4) = New Point(0, 0)


            Y = PointArray1
            ' With the offset (30,60), the 120 by 140 rectangle covers screen x 30..150 and y
            ' 60..200. The 4 passed is the array's upper index, one less than its length, just as
            ' 8 and 12 are in the other branches.
            Formatting.NumberFormatter.DisegnaSezione(e, New Point(30, 60), 4, Y, Color.White, 0, False)
            ' Removing the (30,60) offset puts this stroke at outline x 50..70, y 40, inside the
            ' rectangle. The same stroke is repeated in every branch, where it falls inside the x
            ' 45..75 web of the other outlines.
            e.DrawLine( _
                Pen2, _
                80, 100, _
                100, 100)


            ' Spans x 30..150, the full 120 width, at y 40, which is 20 above the top edge at y
            ' 60. The arguments 11 and True are the same in every dimension call.
            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension( _
                e, New Point(30, 40), _
                New Point(150, 40), _
                StringTable.StringTable.GetString(169212), _
                StringTable.StringTable.GetString(169224), 11, True, StringTable.StringTable.GetString(169238) _
            )

            ' Placed at x 170, 20 to the right of the right edge at 150, spanning y 60..200, the
            ' full 140 height.
            GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point( _
                170, _
                60), New Point( _
                170, _
                200), _
                StringTable.StringTable.GetString(169248), StringTable.StringTable.GetString(169266), 11, True, StringTable.StringTable.GetString(169282) _
                )


            ' Runs from (60,120) up to (90,100), ending beside the thick stroke; every branch uses
            ' these same points and the size 10.
            GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point( _
                60, _
                120), New Point( _
                90, _
                100), _
                StringTable.StringTable.GetString(169292), StringTable.StringTable.GetString(169324), _
                10, StringTable.StringTable.GetString(169338) _
                )

        ElseIf _sectionTypeCode = StringTable.StringTable.GetString(169354) Then

            ' Nine points trace a T: a top band 120 wide and 20 deep (y 0..20), plus a web from x
            ' 45 to 75 that runs down to y 140, closed back at the origin.
            ReDim PointArray1(8)
            PointArray1(0) = New Point(0, 0)
            PointArray1(1) = New Point(120, 0)
            PointArray1(2) = New Point(120, 20)
            PointArray1(3) = New Point(75, 20)
            PointArray1(4) = New Point(75, 140)
            PointArray1(5) = New Point(45, 140)
            PointArray1(6) = New Point(45, 20)
            PointArray1(7) = New Point(0, 20)
            PointArray1(8) = New Point(0, 0)


            ' Array assignment copies the reference, so Y and PointArray1 are the same array.
            Y = PointArray1
            Formatting.NumberFormatter.DisegnaSezione(e, New Point(30, 60), 8, Y, Color.White, 0, False)
            e.DrawLines(Pen1, Y)
            e.DrawLine( _
                Pen2, _
                80, 100, _
                100, 100)


            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point( _
                30, 40), _
                New Point(150, 40), _
                StringTable.StringTable.GetString(169362), StringTable.StringTable.GetString(169412), 11, True, _
                StringTable.StringTable.GetString(169426) _
                )

            ' Web width: outline x 45..75 plus the 30 offset gives 75..105, drawn at y 150, which
            ' is outline y 90 and so crosses the web.
            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point( _
                75, 150), New Point( _
                105, 150), _
                StringTable.StringTable.GetString(169436), StringTable.StringTable.GetString(169468), 11, True, _
                StringTable.StringTable.GetString(169482) _
                )

            ' Overall height 60..200, with the points given bottom-first.
            GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point( _
                170, _
                200), New Point( _
                170, _
                60), StringTable.StringTable.GetString(169492), StringTable.StringTable.GetString(169524), _
                11, True, StringTable.StringTable.GetString(169540) _
                )

            ' Top band thickness: outline y 0..20 plus the 60 offset gives 60..80, placed at x 120
            ' over the right part of the band.
            GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point( _
                 120, _
                60), New Point( _
                120, _
                80), _
                StringTable.StringTable.GetString(169550), StringTable.StringTable.GetString(169598), 11, True, _
                StringTable.StringTable.GetString(169614) _
                )

            GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point( _
                60, _
                120), New Point( _
                90, _
                100), StringTable.StringTable.GetString(169624), StringTable.StringTable.GetString(169656), _
                10, StringTable.StringTable.GetString(169670) _
                )

        ElseIf _sectionTypeCode = StringTable.StringTable.GetString(169686) Then
            ' The vertical mirror of the previous outline: a web at x 45..75 from y 0 to 120, then
            ' a bottom band 120 wide and 20 deep at y 120..140.
            ReDim PointArray1(8)
            PointArray1(0) = New Point(45, 0)
            PointArray1(1) = New Point(75, 0)
            PointArray1(2) = New Point(75, 120)
            PointArray1(3) = New Point(120, 120)
            PointArray1(4) = New Point(120, 140)
            PointArray1(5) = New Point(0, 140)
            PointArray1(6) = New Point(0, 120)
            PointArray1(7) = New Point(45, 120)
            PointArray1(8) = New Point(45, 0)


            Y = PointArray1
            Formatting.NumberFormatter.DisegnaSezione(e, New Point(30, 60), 8, Y, Color.White, 0, False)
            e.DrawLine( _
                Pen2, _
                80, 100, _
                100, 100)

            ' The overall width dimension sits below the shape at y 210, because the wide band
            ' here is at the bottom (screen y 180..200).
            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point( _
                30, _
                210), New Point( _
                150, _
                210), _
                StringTable.StringTable.GetString(169710), StringTable.StringTable.GetString(169760), 11, True, _
                StringTable.StringTable.GetString(169774) _
                )

            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point( _
                75, _
                150), New Point( _
                105, _
                150), StringTable.StringTable.GetString(169784), StringTable.StringTable.GetString(169816), 11, True, _
                StringTable.StringTable.GetString(169830) _
                )

            GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point( _
                170, _
                200), New Point( _
                170, _
                60), StringTable.StringTable.GetString(169840), StringTable.StringTable.GetString(169872), 11, True, _
                StringTable.StringTable.GetString(169888) _
                )

            ' Bottom band thickness: outline y 120..140 shifted by 60 gives 180..200.
            GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point( _
                120, _
                180), New Point( _
                120, _
                200), StringTable.StringTable.GetString(169898), StringTable.StringTable.GetString(169946), 11, True, _
                StringTable.StringTable.GetString(169962) _
                )


            GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point( _
                60, _
                120), New Point( _
                90, _
                100), StringTable.StringTable.GetString(169972), StringTable.StringTable.GetString(170004), _
                10, StringTable.StringTable.GetString(170018) _
                )

        ElseIf _sectionTypeCode = StringTable.StringTable.GetString(170034) Then
            ' Thirteen points trace a top band (x 0..120, y 0..20), a web at x 45..75 and a
            ' narrower bottom band from x 20 to 100 at y 120..140. The closing point repeats the
            ' origin.
            ReDim PointArray1(12)
            PointArray1(0) = New Point(0, 0)
            PointArray1(1) = New Point(120, 0)
            PointArray1(2) = New Point(120, 20)
            PointArray1(3) = New Point(75, 20)
            PointArray1(4) = New Point(75, 120)
            PointArray1(5) = New Point(100, 120)
            PointArray1(6) = New Point(100, 140)
            PointArray1(7) = New Point(20, 140)
            PointArray1(8) = New Point(20, 120)
            PointArray1(9) = New Point(45, 120)
            PointArray1(10) = New Point(45, 20)
            PointArray1(11) = New Point(0, 20)
            PointArray1(12) = New Point(0, 0)


            Y = PointArray1
            ' 12 is again the upper index, one less than the 13 points.
            Formatting.NumberFormatter.DisegnaSezione(e, New Point(30, 60), 12, Y, Color.White, 0, False)

            e.DrawLine( _
                Pen2, _
                80, 100, _
                100, 100)

            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point( _
                30, _
                40), New Point( _
                150, _
                40), StringTable.StringTable.GetString(170052), StringTable.StringTable.GetString(170102), 11, _
                True, StringTable.StringTable.GetString(170116) _
                )

            ' The bottom flange spans x 20..100; shifted by 30 that gives 50..130.
            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point( _
                50, _
                210), New Point( _
                130, _
                210), StringTable.StringTable.GetString(170126), StringTable.StringTable.GetString(170176), 11, _
                True, StringTable.StringTable.GetString(170190) _
                )

            ' Web width 75..105, the same as in the T outline.
            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point( _
                75, _
                150), New Point( _
                105, _
                150), StringTable.StringTable.GetString(170200), StringTable.StringTable.GetString(170232), 11, _
                True, StringTable.StringTable.GetString(170246) _
                )

            GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point( _
                170, _
                200), New Point( _
                170, _
                60), StringTable.StringTable.GetString(170256), StringTable.StringTable.GetString(170288), 11, _
                True, StringTable.StringTable.GetString(170304) _
                )

            ' Bottom band thickness at screen y 180..200, while the next call measures the top
            ' band at 60..80, both at x 120.
            GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point( _
                 120, _
                180), New Point( _
                120, _
                200), StringTable.StringTable.GetString(170314), StringTable.StringTable.GetString(170362), 11, _
                True, StringTable.StringTable.GetString(170378) _
                )

            GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point( _
                120, _
                60), New Point( _
                120, _
                80), StringTable.StringTable.GetString(170388), StringTable.StringTable.GetString(170436), 11, _
                True, StringTable.StringTable.GetString(170452) _
                )

            GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point( _
                60, _
                120), New Point( _
                90, _
                100), StringTable.StringTable.GetString(170462), StringTable.StringTable.GetString(170494), _
                10, StringTable.StringTable.GetString(170508) _
                )

        End If
        ' Reached after whichever branch ran, including when none matched.
        Pen1.Dispose()
        Pen2.Dispose()

    End Sub
    ''' <summary>
    ''' ComputeScale's result is stored in _pixelScale before BuildOutline, which takes no
    ''' arguments, runs. DrawChart then receives e and o unchanged.
    ''' </summary>
    Private Sub RenderFrame(ByVal e As System.Drawing.Graphics, ByVal o As Short)
        ' _pixelScale is assigned before BuildOutline and DrawChart are called, so both run
        ' after this frame's value is stored.
        _pixelScale = ComputeScale()
        BuildOutline()
        DrawChart(e, o)
    End Sub

End Class
