' Draws one of four fixed diagrams onto a supplied Graphics, chosen by an integer selector: a
' background bitmap first, then two blue titles and two groups of outlined, filled shapes with
' dimension lines and labelled arrows. Each group is placed by moving the Graphics origin with
' TranslateTransform, so every shape is written in local coordinates starting at 0,0. A
' ResetTransform before each new group and at the end of each case keeps offsets from adding up
' across groups and leaves the caller's Graphics untransformed. The pen, the two hatch brushes and
' the font are created once per call, shared by all cases and disposed at the end.
Imports GraphAnnotations

Partial Public NotInheritable Class ELST_3_2_GradiniP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints the whole scene for the chosen layout; values 1 to 4 each have a case, and any
    ''' other non-zero value draws only the background bitmap before the resources are released.
    ''' </summary>
    Private Sub DrawScene(VanoSel As Integer, ByVal g As System.Drawing.Graphics)

        ' Returning here, before any pen, brush or font exists, means a zero selector allocates
        ' nothing and does not even draw the background.
        If VanoSel = 0 Then Exit Sub
        ' Drawn first so every later shape and label sits on top of the bitmap instead of being
        ' covered by it.
        g.DrawImage(_backgroundBitmap, 0, 0)
        Dim ptr As Drawing.Pen
        ' Green diagonal hatch used for the horizontal strips in every case.
        Dim brh As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.BackwardDiagonal, Color.Green, Color.White)
        ' Brick-pattern hatch used only for the "appoggio" outlines in cases 1, 3 and 4.
        Dim brhA As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.HorizontalBrick, Color.BurlyWood, Color.White)
        ptr = New Drawing.Pen(Color.Black, 1)
        ' Sized in pixels, so the titles keep the same on-screen height whatever the device
        ' resolution.
        Dim titleFont As New Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Pixel)
        Dim ptf1, ptf3, ptf4, ptf6, ptf7 As Point()

        ' Each case draws its titles in untransformed coordinates, then builds its shapes in local
        ' coordinates under a translated origin.
        Select Case VanoSel
            Case 1
                g.DrawString("A SBALZO", titleFont, Brushes.Blue, 100, 10)
                g.DrawString("SU DUE APPOGDI", titleFont, Brushes.Blue, 400, 10)
                ' Puts the origin of the first outline at 20,60, so the point 0,0 in ptf1 lands
                ' there on screen.
                g.TranslateTransform(20, 60)

                'vano 1
                ptf1 = New Drawing.Point() {New Point(0, 0), New Point(140, 0), New Point(150, 10), New Point(160, -10), New Point(170, 0), _
                                            New Point(310, 0), New Point(310, 30), New Point(310, 40), New Point(290, 50), _
                                            New Point(300, 60), New Point(300, 80), New Point(80, 80), New Point(70, 70), New Point(60, 90), _
                                            New Point(50, 80), New Point(0, 80), New Point(0, 70), New Point(10, 60), New Point(-10, 50), New Point(0, 40), _
                                            New Point(0, 0)}

                ' The outline arrays repeat their first point at the end so that DrawLines, which
                ' does not close a figure, still traces the full outline that FillPolygon filled.
                g.FillPolygon(Brushes.BurlyWood, ptf1)
                g.DrawLines(ptr, ptf1)
                '**************
                g.ResetTransform()
                ' Reset first because TranslateTransform adds to the current offset; without the
                ' reset this group would land at 170,150 instead of 150,90.
                g.TranslateTransform(150, 90)

                ' Two stacked bands, hatched from y 0 to 13 and plain from 13 to 20, give a
                ' section 20 pixels tall in total.
                g.FillRectangle(brh, 0, 0, 60, 13)
                g.FillRectangle(Brushes.AntiqueWhite, 0, 13, 60, 7)
                g.DrawRectangle(ptr, 0, 0, 60, 13)
                g.DrawRectangle(ptr, 0, 13, 60, 7)

                ' Labels passed to the helpers are literal strings, not computed from the point
                ' spans, so moving a coordinate leaves the printed value unchanged.
                DrawingHelpers.DrawHorizontalDimension(g, New Point(0, -10), New Point(60, -10), "70", "", 11, True, "")

                DrawingHelpers.DrawArrowWithLabel(g, New Point(5, -40), New Point(20, 5), "20", "", 12, "")


                'disegna appoggio
                g.ResetTransform()
                ' Moves the right-hand group to 390,60; the strip below is drawn relative to this
                ' origin.
                g.TranslateTransform(390, 60)
                ptf3 = New Point() {New Point(0, 0), New Point(20, 0), New Point(25, -10), New Point(30, 10), New Point(35, 0), _
                                    New Point(80, 0), New Point(80, 80), New Point(50, 80), New Point(45, 70), New Point(40, 90), _
                                    New Point(35, 80), New Point(0, 80), New Point(0, 0)}

                g.FillPolygon(brhA, ptf3)
                g.DrawLines(ptr, ptf3)

                DrawingHelpers.DrawArrowWithLabel(g, New Point(70, -20), New Point(40, 10), "40", "", 12, "")

                '**************'disegna vano
                '*************
                ptf4 = New Point() {New Point(0, 0), New Point(180, 0), New Point(180, 10), New Point(50, 20), New Point(0, 20), _
                                    New Point(0, 0)}
                ' Added on top of the 390,60 offset with no reset, so the strip's origin is
                ' 430,90; its first 40 pixels end at 470, the right edge of the outline above.
                g.TranslateTransform(40, 30)
                g.FillPolygon(brh, ptf4)
                g.DrawLines(ptr, ptf4)
                ' Dimension lines are placed just outside the strip, at x -25 and x 200, so their
                ' graphics do not overlap the filled shape.
                DrawingHelpers.DrawVerticalDimension(g, New Point(-25, 0), New Point(-25, 20), "20", "", 11, True, "")

                DrawingHelpers.DrawVerticalDimension(g, New Point(200, 0), New Point(200, 10), "10", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(0, 35), New Point(40, 35), "40", "", 11, True, "")
                ' The top dimension runs from 40 to 180 while the bottom ones split at 40 and 60,
                ' giving separate spans for the upper and lower labels.
                DrawingHelpers.DrawHorizontalDimension(g, New Point(40, -10), New Point(180, -10), "140", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(60, 35), New Point(180, 35), "120", "", 11, True, "")

                ' The arrow's first point lies 40 pixels above the strip and its second on the
                ' strip, linking the label to that part of the strip.
                DrawingHelpers.DrawArrowWithLabel(g, New Point(100, -40), New Point(70, 10), "30", "", 12, "")
                '******************************************
                g.ResetTransform()

            ' Same structure as case 1, but the left group has a silver block under its strip and
            ' the right group is a flat strip on two small silver blocks.
            Case 2
                g.DrawString("SBALZO E APPOGGIO", titleFont, Brushes.Blue, 70, 10)
                g.DrawString("SU DUE APPOGDI", titleFont, Brushes.Blue, 400, 10)
                g.TranslateTransform(60, 40)

                'vano 1
                ptf1 = New Drawing.Point() {New Point(0, 0), New Point(140, 0), New Point(150, 10), New Point(160, -10), New Point(170, 0), _
                                            New Point(210, 0), New Point(210, 30), New Point(220, 40), New Point(190, 50), _
                                            New Point(210, 60), New Point(210, 100), New Point(80, 100), New Point(70, 90), New Point(60, 110), _
                                            New Point(50, 100), New Point(0, 100), New Point(0, 90), New Point(10, 80), New Point(-10, 70), New Point(0, 60), _
                                            New Point(0, 0)}

                g.FillPolygon(Brushes.BurlyWood, ptf1)
                g.DrawLines(ptr, ptf1)
                '**************
                g.ResetTransform()
                ' The strip spans x 90 to 210 and y 80 to 90 on screen.
                g.TranslateTransform(90, 80)

                g.FillRectangle(brh, 0, 0, 120, 10)
                g.DrawRectangle(ptr, 0, 0, 120, 10)

                DrawingHelpers.DrawArrowWithLabel(g, New Point(20, -20), New Point(60, 5), "40", "", 12, "")

                DrawingHelpers.DrawHorizontalDimension(g, New Point(0, -10), New Point(120, -10), "120", "", 11, True, "")


                DrawingHelpers.DrawVerticalDimension(g, New Point(130, 0), New Point(130, 10), "10", "", 11, True, "")


                'disegna appoggio
                g.ResetTransform()

                ' Starts the silver block at y 90, the bottom of the strip drawn just above, so
                ' the two touch with no gap.
                g.TranslateTransform(110, 90)

                ' A closed five-point rectangle 80 by 10, drawn as a polygon so it shares the
                ' fill-then-outline pattern of the other shapes.
                ptf3 = New Point() {New Point(0, 0), New Point(80, 0), New Point(80, 10), New Point(0, 10), New Point(0, 0)}

                g.FillPolygon(Brushes.Silver, ptf3)
                g.DrawLines(ptr, ptf3)
                DrawingHelpers.DrawArrowWithLabel(g, New Point(80, 30), New Point(40, 5), "40", "", 12, "")

                '**************'disegna vano
                '*************
                g.ResetTransform()
                ' The strip here is 240 pixels wide; the two 10-by-10 blocks beneath it start at x
                ' 20 and x 205.
                g.TranslateTransform(380, 80)
                g.FillRectangle(brh, 0, 0, 240, 10)
                g.FillRectangle(Brushes.Silver, 20, 10, 10, 10)
                g.FillRectangle(Brushes.Silver, 205, 10, 10, 10)
                g.DrawRectangle(ptr, 0, 0, 240, 10)
                g.DrawRectangle(ptr, 20, 10, 10, 10)
                g.DrawRectangle(ptr, 205, 10, 10, 10)

                ' The top dimension covers the whole 240-pixel width.
                DrawingHelpers.DrawHorizontalDimension(g, New Point(0, -6), New Point(240, -6), "240", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(0, 55), New Point(20, 55), "20", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(20, 55), New Point(30, 55), "10", "", 11, True, "")
                ' The five bottom dimensions are chained end to start at 0, 20, 30, 205, 220 and
                ' 240, so they cover the width without gaps or overlaps.
                DrawingHelpers.DrawHorizontalDimension(g, New Point(30, 55), New Point(205, 55), "175", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(205, 55), New Point(220, 55), "15", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(220, 55), New Point(240, 55), "20", "", 11, True, "")

                DrawingHelpers.DrawArrowWithLabel(g, New Point(5, -15), New Point(60, 5), "55", "", 12, "")
                DrawingHelpers.DrawArrowWithLabel(g, New Point(80, 30), New Point(30, 15), "50", "", 12, "")
                ' Unlike the other arrows, this one passes its text as the second string argument
                ' with the first left empty.
                DrawingHelpers.DrawArrowWithLabel(g, New Point(80, 30), New Point(205, 15), "", "125", 12, "")


                g.ResetTransform()
                '******************************************

            Case 3

                ' Case 3 repeats the layout of case 1 with a different left outline and a single
                ' silver block under the right strip.
                g.DrawString("A SBALZO", titleFont, Brushes.Blue, 50, 10)
                g.DrawString("DOPPIO A SBALZO", titleFont, Brushes.Blue, 360, 10)
                g.TranslateTransform(50, 60)

                'vano 1
                ptf1 = New Drawing.Point() {New Point(0, 0), New Point(50, 0), New Point(60, 10), New Point(70, -10), New Point(80, 0), _
                                            New Point(160, 0), New Point(160, 30), New Point(150, 40), New Point(170, 50), _
                                            New Point(160, 60), New Point(160, 80), New Point(80, 80), New Point(70, 70), New Point(60, 90), _
                                            New Point(50, 80), New Point(0, 80), New Point(0, 50), New Point(10, 40), New Point(-10, 30), New Point(0, 20), _
                                            New Point(0, 0)}

                g.FillPolygon(Brushes.BurlyWood, ptf1)
                g.DrawLines(ptr, ptf1)
                '**************
                g.ResetTransform()
                ' Strip from x 100 to 160; the silver block beneath it is inset by 10 on the left
                ' and runs 40 wide.
                g.TranslateTransform(100, 90)

                g.FillRectangle(brh, 0, 0, 60, 10)
                g.FillRectangle(Brushes.Silver, 10, 10, 40, 10)
                g.DrawRectangle(ptr, 0, 0, 60, 10)
                g.DrawRectangle(ptr, 10, 10, 40, 10)

                DrawingHelpers.DrawHorizontalDimension(g, New Point(0, -10), New Point(60, -10), "60", "", 11, True, "")

                DrawingHelpers.DrawArrowWithLabel(g, New Point(5, -40), New Point(20, 5), "20", "", 12, "")


                'disegna appoggio
                g.ResetTransform()
                ' The right-hand outline reuses the ptf3 point set from case 1, only shifted to
                ' 320,60.
                g.TranslateTransform(320, 60)
                ptf3 = New Point() {New Point(0, 0), New Point(20, 0), New Point(25, -10), New Point(30, 10), New Point(35, 0), _
                                    New Point(80, 0), New Point(80, 80), New Point(50, 80), New Point(45, 70), New Point(40, 90), _
                                    New Point(35, 80), New Point(0, 80), New Point(0, 0)}

                g.FillPolygon(brhA, ptf3)
                g.DrawLines(ptr, ptf3)
                DrawingHelpers.DrawArrowWithLabel(g, New Point(70, -20), New Point(40, 10), "40", "", 12, "")

                '**************'disegna vano
                '*************

                ptf7 = New Point() {New Point(0, 0), New Point(240, 0), New Point(240, 10), New Point(0, 10), New Point(0, 0)}
                ' Stacks on the 320,60 offset, so the 240-pixel strip begins at 360,90 and the
                ' silver block at local x 200 sits at 560 on screen.
                g.TranslateTransform(40, 30)
                g.FillPolygon(brh, ptf7)
                g.DrawLines(ptr, ptf7)
                g.FillRectangle(Brushes.Silver, 200, 10, 10, 10)
                g.DrawRectangle(ptr, 200, 10, 10, 10)

                DrawingHelpers.DrawVerticalDimension(g, New Point(250, 0), New Point(250, 10), "10", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(0, 35), New Point(40, 35), "40", "", 11, True, "")
                ' The bottom dimensions chain at 0, 40, 200, 210 and 240, matching the edges of
                ' the outline and of the silver block.
                DrawingHelpers.DrawHorizontalDimension(g, New Point(40, 35), New Point(200, 35), "160", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(200, 35), New Point(210, 35), "10", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(210, 35), New Point(240, 35), "30", "", 11, True, "")


                DrawingHelpers.DrawHorizontalDimension(g, New Point(40, -10), New Point(240, -10), "200", "", 11, True, "")

                DrawingHelpers.DrawArrowWithLabel(g, New Point(100, -40), New Point(70, 5), "30", "", 12, "")
                '******************************************
                g.ResetTransform()

            ' Case 4 draws the same left outline as case 3 but with no silver block, and places
            ' one strip across two identical outlines.
            Case 4

                g.DrawString("A SBALZO", titleFont, Brushes.Blue, 50, 10)
                g.DrawString("DOPPIO A SBALZO", titleFont, Brushes.Blue, 360, 10)
                ' ptf6 holds the same points as ptf1 in case 3, so the left outline is identical
                ' between the two cases.
                g.TranslateTransform(50, 60)

                'vano 1
                ptf6 = New Drawing.Point() {New Point(0, 0), New Point(50, 0), New Point(60, 10), New Point(70, -10), New Point(80, 0), _
                                            New Point(160, 0), New Point(160, 30), New Point(150, 40), New Point(170, 50), _
                                            New Point(160, 60), New Point(160, 80), New Point(80, 80), New Point(70, 70), New Point(60, 90), _
                                            New Point(50, 80), New Point(0, 80), New Point(0, 50), New Point(10, 40), New Point(-10, 30), New Point(0, 20), _
                                            New Point(0, 0)}

                g.FillPolygon(Brushes.BurlyWood, ptf6)
                g.DrawLines(ptr, ptf6)
                '**************
                g.ResetTransform()
                g.TranslateTransform(100, 90)

                g.FillRectangle(brh, 0, 0, 60, 10)
                g.DrawRectangle(ptr, 0, 0, 60, 10)

                DrawingHelpers.DrawHorizontalDimension(g, New Point(0, -10), New Point(60, -10), "60", "", 11, True, "")

                DrawingHelpers.DrawArrowWithLabel(g, New Point(5, -40), New Point(20, 5), "20", "", 12, "")


                'disegna appoggio
                g.ResetTransform()
                ' First of two identical outlines, at x 260; the second is drawn 300 pixels
                ' further right.
                g.TranslateTransform(260, 60)
                ptf3 = New Point() {New Point(0, 0), New Point(20, 0), New Point(25, -10), New Point(30, 10), New Point(35, 0), _
                                    New Point(80, 0), New Point(80, 80), New Point(50, 80), New Point(45, 70), New Point(40, 90), _
                                    New Point(35, 80), New Point(0, 80), New Point(0, 0)}

                g.FillPolygon(brhA, ptf3)
                g.DrawLines(ptr, ptf3)
                DrawingHelpers.DrawArrowWithLabel(g, New Point(70, -20), New Point(40, 10), "40", "", 12, "")
                'secondo appoggio

                g.ResetTransform()
                ' A reset is needed here as well, because this outline is positioned absolutely at
                ' 560,60, not relative to the first one.
                g.TranslateTransform(560, 60)
                ptf7 = New Point() {New Point(0, 0), New Point(20, 0), New Point(25, -10), New Point(30, 10), New Point(35, 0), _
                                    New Point(80, 0), New Point(80, 80), New Point(50, 80), New Point(45, 70), New Point(40, 90), _
                                    New Point(35, 80), New Point(0, 80), New Point(0, 0)}

                g.FillPolygon(brhA, ptf7)
                g.DrawLines(ptr, ptf7)
                DrawingHelpers.DrawArrowWithLabel(g, New Point(70, -20), New Point(40, 10), "40", "", 12, "")

                '**************'disegna vano
                '*************

                g.ResetTransform()
                ' A 300-pixel strip, long enough to reach from the first outline to the second.
                ptf4 = New Point() {New Point(0, 0), New Point(300, 0), New Point(300, 10), New Point(0, 10), _
                                    New Point(0, 0)}
                g.TranslateTransform(260, 60)
                ' The two translations add to 300,90, so the strip runs from x 300 to 600,
                ' starting inside the first outline (260 to 340) and ending inside the second (560
                ' to 640).
                g.TranslateTransform(40, 30)
                g.FillPolygon(brh, ptf4)
                g.DrawLines(ptr, ptf4)

                DrawingHelpers.DrawVerticalDimension(g, New Point(220, 0), New Point(220, 10), "10", "", 11, True, "")
                DrawingHelpers.DrawHorizontalDimension(g, New Point(0, 35), New Point(40, 35), "40", "", 11, True, "")
                ' With the strip origin at 300, these bottom spans cover 300 to 340 and 560 to
                ' 600, the overlap of the strip with each outline.
                DrawingHelpers.DrawHorizontalDimension(g, New Point(260, 35), New Point(300, 35), "40", "", 11, True, "")

                ' The top span from 40 to 260 covers the stretch between the two overlaps.
                DrawingHelpers.DrawHorizontalDimension(g, New Point(40, -10), New Point(260, -10), "220", "", 11, True, "")

                DrawingHelpers.DrawArrowWithLabel(g, New Point(100, -40), New Point(70, 5), "30", "", 12, "")
                '******************************************
                g.ResetTransform()

        End Select

        ' Released in one place after the Select so all four cases, and the no-match path, share a
        ' single cleanup.
        titleFont.Dispose()
        ptr.Dispose()
        brh.Dispose()
        brhA.Dispose()

    End Sub

End Class
