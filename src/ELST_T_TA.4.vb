' Draws a schematic cross-section for the selected section type onto a Graphics surface, and runs
' the diagram drawing sequence. DrawSelectedShape picks one of four outlines by _sectionTypeCode
' and passes its vertices to NumberFormatter.DisegnaSezione at a fixed origin. It then overlays a
' thick bearing line, dimension lines and a labelled arrow through DrawingHelpers. PaintDiagram
' stores a new pixel scale in _pixelScale, then calls BuildOutline and DrawChart in that order.
Imports Formatting
Imports GraphAnnotations

Partial Public Class ELST_T_TA
    Inherits System.Windows.Forms.Form

#Region "Variabili"

#End Region

    ''' <summary>
    ''' Clears the surface and draws the sketch for _sectionTypeCode. A code that matches no case
    ''' leaves only the Gainsboro background.
    ''' </summary>
    Private Sub DrawSelectedShape(ByVal e As System.Drawing.Graphics)

        ' With no section type set nothing is drawn, not even the clear, so the surface keeps what
        ' it showed before.
        If _sectionTypeCode = "" Then Exit Sub

        e.Clear(Color.Gainsboro)
        Dim puntiMezzaPiastra As Point()
        Dim puntiPiastra As Point()
        Dim puntiSbalzo As Point()
        Dim puntiTestata As Point()
        Dim NPuntiPiastra As Integer

        ' Both pens are black. They are disposed after the Select, whichever case runs.
        Dim blu As New Pen(Color.Black, 2)
        Dim spessa As New Pen(Color.Black, 5)

        Select Case _sectionTypeCode

            Case NOME_T1

                ' Each outline array holds NPuntiPiastra + 1 points, because the last point
                ' repeats the first to close the polygon. Here 4 corners plus the closing point
                ' fill indices 0..4.
                NPuntiPiastra = 4

                puntiTestata = New Point(4) {}

                puntiTestata(0) = New Point(0, 0)
                puntiTestata(1) = New Point(120, 0)
                puntiTestata(2) = New Point(120, 140)
                puntiTestata(3) = New Point(0, 140)
                puntiTestata(4) = New Point(0, 0)

                ' Array assignment copies the reference, so puntiPiastra and puntiTestata are the
                ' same array.
                puntiPiastra = puntiTestata

                ' The dimension coordinates match an outline offset by (30, 60). The 120 by 140
                ' rectangle lands at x 30..150 and y 60..200, which the "i" line at y 40 and the
                ' "wpt" line at x 170 span.
                NumberFormatter.DisegnaSezione(e, New Point(30, 60), NPuntiPiastra, puntiPiastra, Color.White, 0, False)

                ' The same segment from x 80 to 100 at y 100 is drawn in all four cases.
                e.DrawLine(spessa, 80, 100, 100, 100)  ' tavola su cui poggia la mezza piastra

                DrawingHelpers.DrawHorizontalDimension(e, New Point(30, 40), New Point(150, 40), "i", True, 11, True, T(16))  ' distanza pasta 1
                DrawingHelpers.DrawVerticalDimension(e, New Point(170, 60), New Point(170, 200), "wpt", True, 11, True, T(13)) ' lato piastra meoo
                DrawingHelpers.DrawArrowWithLabel(e, New Point(60, 120), New Point(90, 100), "D0", False, 10, T(17)) ' profondità da disegnare

            Case NOME_T1_1

                NPuntiPiastra = 8

                puntiTestata = New Point(8) {}

                ' A top flange 120 wide and 20 deep, with a 30-wide web at x 45..75 running down
                ' to y 140.
                puntiTestata(0) = New Point(0, 0)
                puntiTestata(1) = New Point(120, 0)
                puntiTestata(2) = New Point(120, 20)
                puntiTestata(3) = New Point(75, 20)
                puntiTestata(4) = New Point(75, 140)

                puntiTestata(5) = New Point(45, 140)
                puntiTestata(6) = New Point(45, 20)
                puntiTestata(7) = New Point(0, 20)
                puntiTestata(8) = New Point(0, 0)

                puntiMezzaPiastra = puntiTestata

                NumberFormatter.DisegnaSezione(e, New Point(30, 60), NPuntiPiastra, puntiMezzaPiastra, Color.White, 0, False)

                ' Only this case also strokes the vertex list with a pen; the nine points give
                ' eight connected segments.
                e.DrawLines(blu, puntiMezzaPiastra)

                e.DrawLine(spessa, 80, 100, 100, 100)  ' tavola su cui poggia la mezza piastra

                DrawingHelpers.DrawHorizontalDimension(e, New Point(30, 40), New Point(150, 40), "i", True, 11, True, T(16))  ' distanza pasta 1
                ' The web at x 45..75, shifted by 30, gives 75..105, the span of the "d"
                ' dimension.
                DrawingHelpers.DrawHorizontalDimension(e, New Point(75, 150), New Point(105, 150), "d", T(14), 11, True, T(14))  ' larghezza dente
                DrawingHelpers.DrawVerticalDimension(e, New Point(170, 200), New Point(170, 60), "wpt", True, 11, True, T(13)) ' lato piastra meoo

                ' "i*" covers the top flange depth: y 0..20 shifted by 60 gives 60..80.
                DrawingHelpers.DrawVerticalDimension(e, New Point(120, 60), New Point(120, 80), "i*", True, 11, True, T(16))
                DrawingHelpers.DrawArrowWithLabel(e, New Point(60, 120), New Point(90, 100), "D0", False, 10, T(17))

            Case NOME_T10_1

                NPuntiPiastra = 8

                puntiTestata = New Point(8) {}

                ' The inverted shape: a 30-wide web at x 45..75 from y 0, standing on a 120-wide
                ' bottom flange at y 120..140.
                puntiTestata(0) = New Point(45, 0)
                puntiTestata(1) = New Point(75, 0)
                puntiTestata(2) = New Point(75, 120)
                puntiTestata(3) = New Point(120, 120)
                puntiTestata(4) = New Point(120, 140)

                puntiTestata(5) = New Point(0, 140)
                puntiTestata(6) = New Point(0, 120)
                puntiTestata(7) = New Point(45, 120)
                puntiTestata(8) = New Point(45, 0)

                puntiMezzaPiastra = puntiTestata

                NumberFormatter.DisegnaSezione(e, New Point(30, 60), NPuntiPiastra, puntiMezzaPiastra, Color.White, 0, False)

                e.DrawLine(spessa, 80, 100, 100, 100)  ' tavola su cui poggia la mezza piastra

                ' "b" spans the full bottom flange: x 0..120 shifted to 30..150.
                DrawingHelpers.DrawHorizontalDimension(e, New Point(30, 210), New Point(150, 210), "b", T(15), 11, True, NOME_VARIABILE_K)  ' larghezza dente ai fini del calcolo
                DrawingHelpers.DrawHorizontalDimension(e, New Point(75, 150), New Point(105, 150), "d", T(14), 11, True, NOME_VARIABILE_K)  ' larghezza dente
                DrawingHelpers.DrawVerticalDimension(e, New Point(170, 200), New Point(170, 60), "wpt", True, 11, True, T(13)) ' lato piastra meoo

                ' "i**" covers the bottom flange depth: y 120..140 shifted to 180..200.
                DrawingHelpers.DrawVerticalDimension(e, New Point(120, 180), New Point(120, 200), "i**", True, 11, True, T(16))
                DrawingHelpers.DrawArrowWithLabel(e, New Point(60, 120), New Point(90, 100), "D0", False, 10, T(17))

            Case NOME_T1_2

                NPuntiPiastra = 12

                puntiTestata = New Point(12) {}

                ' Combines both flanges. A 120-wide top flange, the web at x 45..75 and an 80-wide
                ' bottom flange at x 20..100, y 120..140 give 12 corners.
                puntiTestata(0) = New Point(0, 0)
                puntiTestata(1) = New Point(120, 0)
                puntiTestata(2) = New Point(120, 20)
                puntiTestata(3) = New Point(75, 20)
                puntiTestata(4) = New Point(75, 120)

                puntiTestata(5) = New Point(100, 120)
                puntiTestata(6) = New Point(100, 140)
                puntiTestata(7) = New Point(20, 140)
                puntiTestata(8) = New Point(20, 120)
                puntiTestata(9) = New Point(45, 120)

                puntiTestata(10) = New Point(45, 20)
                puntiTestata(11) = New Point(0, 20)
                puntiTestata(12) = New Point(0, 0)

                puntiMezzaPiastra = puntiTestata

                NumberFormatter.DisegnaSezione(e, New Point(30, 60), NPuntiPiastra, puntiMezzaPiastra, Color.White, 0, False)

                e.DrawLine(spessa, 80, 100, 100, 100)  ' tavola su cui poggia la mezza piastra

                DrawingHelpers.DrawHorizontalDimension(e, New Point(30, 40), New Point(150, 40), "i", True, 11, True, T(16))  ' distanza pasta 1

                ' The bottom flange spans x 20..100; shifted by 30 that gives 50..130.
                DrawingHelpers.DrawHorizontalDimension(e, New Point(50, 210), New Point(130, 210), "b", T(15), 11, True, NOME_VARIABILE_K)  ' larghezza dente ai fini del calcolo
                DrawingHelpers.DrawHorizontalDimension(e, New Point(75, 150), New Point(105, 150), "d", T(14), 11, True, NOME_VARIABILE_K)  ' larghezza dente
                DrawingHelpers.DrawVerticalDimension(e, New Point(170, 200), New Point(170, 60), "wpt", True, 11, True, T(13)) ' lato piastra meoo
                DrawingHelpers.DrawVerticalDimension(e, New Point(120, 180), New Point(120, 200), "i**", True, 11, True, T(16))

                ' Both flange depths are dimensioned here at x 120, "i**" at y 180..200 and "i*"
                ' at y 60..80, as in the two single-flange cases.
                DrawingHelpers.DrawVerticalDimension(e, New Point(120, 60), New Point(120, 80), "i*", True, 11, True, T(16))
                DrawingHelpers.DrawArrowWithLabel(e, New Point(60, 120), New Point(90, 100), "D0", False, 10, T(17))

        End Select

        blu.Dispose()
        spessa.Dispose()

    End Sub

    ''' <summary>
    ''' The parameter o is passed to DrawChart unchanged.
    ''' </summary>
    Private Sub PaintDiagram(ByVal e As System.Drawing.Graphics, ByVal o As Int16)
        ' _pixelScale is assigned before BuildOutline and DrawChart run, so both calls come after
        ' the field holds the newly computed value.
        _pixelScale = ComputeDrawScale()
        BuildOutline()
        DrawChart(e, o)
    End Sub

End Class
