' Paints one of three annotated balcony cross-section sketches onto a supplied Graphics, picked by
' the integer e, on top of the SlabBitmap background and under two fixed titles. Each case builds
' closed point outlines and rectangles in local coordinates, moves them into place with
' TranslateTransform, and labels them with dimension lines and arrows from
' GraphAnnotations.DrawingHelpers. All labels are looked up in StringTable by numeric id. A shared
' pen and two hatch brushes serve every case and are disposed after the Select; case-only tools
' are disposed inside their own case.
Partial Public NotInheritable Class ELST_3_1_BalconiP
    Inherits Form

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''UTILITA DIS---------------------------------------
    Private Sub DrawBalconySketches(ByVal e As Integer, ByVal o As Graphics)

        ' A zero selector leaves the surface untouched, not even the background. Values other than
        ' 0 to 3 still get the background and titles, then fall through the Select with nothing
        ' more drawn.
        If e = 0 Then Exit Sub

        ' The background goes first, at the unscaled origin, so every later shape paints over it.
        o.DrawImage(SlabBitmap, 0, 0)
        ' Font size is in pixels, so the 14 px titles keep the same size whatever the display DPI;
        ' Using disposes each font as soon as its one string is drawn.
        Using f1 As New Font(StringTable.StringTable.GetString(192484), 14, FontStyle.Bold, GraphicsUnit.Pixel)
            o.DrawString(StringTable.StringTable.GetString(192462), f1, Brushes.Blue, 100, 10)
        End Using
        Using f2 As New Font(StringTable.StringTable.GetString(192518), 14, FontStyle.Bold, GraphicsUnit.Pixel)
            o.DrawString(StringTable.StringTable.GetString(192500), f2, Brushes.Blue, 400, 10)
        End Using

        ' The 1 px black pen and the two hatch brushes are shared by all cases and disposed
        ' together after the Select.
        Dim p As Pen
        Dim hBrush1 As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.BackwardDiagonal, Color.Green, Color.White)
        Dim hBrush2 As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.HorizontalBrick, Color.BurlyWood, Color.White)
        p = New Pen(Color.Black, 1)

        '' Sgroncio prima ripresa
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Select Case e
            ' Case 1 draws three groups: a wide outline at (20,60), two stacked strips at (40,90),
            ' and on the right a brick-hatched block with a sloped hatched slab under it.
            Case 1 ''' LST 1.0

                ' Each outline array repeats its first point as its last (punti has 21 points for
                ' 20 edges), because DrawLines, unlike FillPolygon, does not close a figure by
                ' itself.
                Dim punti(20) As Point
                Dim punti2(12) As Point
                Dim punti3(5) As Point

                '-SWITCH COL SUO
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                o.TranslateTransform(20, 60)

                ''' SGROCCIO
                punti(0) = New Point(0, 0)
                ' Points 1 to 4 put a zigzag kink into the top edge between x 140 and 170, rising
                ' to y -10; points 7 to 9, 12 to 14 and 17 to 19 put similar kinks into the right,
                ' bottom and left edges.
                punti(1) = New Point(140, 0)
                punti(2) = New Point(150, 10)
                punti(3) = New Point(160, -10)
                punti(4) = New Point(170, 0)
                punti(5) = New Point(310, 0)
                punti(6) = New Point(310, 30)
                punti(7) = New Point(310, 40)
                punti(8) = New Point(290, 50)
                punti(9) = New Point(300, 60)
                punti(10) = New Point(300, 80)
                punti(11) = New Point(80, 80)
                punti(12) = New Point(70, 70)
                punti(13) = New Point(60, 90)
                punti(14) = New Point(50, 80)
                punti(15) = New Point(0, 80)
                punti(16) = New Point(0, 70)
                punti(17) = New Point(10, 60)
                punti(18) = New Point(-10, 50)
                punti(19) = New Point(0, 40)
                ' The outline spans x 0 to 310 and y 0 to 80 apart from the kinks; with the
                ' (20,60) shift it covers about x 20 to 330 and y 60 to 140 on screen.
                punti(20) = New Point(0, 0)

                ' The fill comes first and the outline second, so the black edge is not covered by
                ' the fill colour.
                o.FillPolygon(Brushes.BurlyWood, punti) '-DISEGNA
                o.DrawLines(p, punti)
                ' TranslateTransform adds to whatever transform is current, so a reset is needed
                ' before each new group is placed by absolute offsets.
                o.ResetTransform()

                '-MANIGLIE
                o.TranslateTransform(40, 90)
                ' The two 260 by 10 strips sit one on top of the other from local y 0 to 20, that
                ' is screen y 90 to 110, inside the outline drawn above.
                o.FillRectangle(Brushes.White, 0, 0, 260, 10)
                o.FillRectangle(Brushes.White, 0, 10, 260, 10)
                o.DrawRectangle(p, 0, 0, 260, 10)
                o.DrawRectangle(p, 0, 10, 260, 10)

                ' The dimension line lies 10 px above the strips and runs from 0 to 260, matching
                ' their width.
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, -10), New Point(260, -10), StringTable.StringTable.GetString(192534), StringTable.StringTable.GetString(192542), 11, True, StringTable.StringTable.GetString(192556))
                ' The arrow runs from a point above and left of the strips down to local (40,5),
                ' which lies inside the upper strip.
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(10, -40), New Point(40, 5), StringTable.StringTable.GetString(192566), StringTable.StringTable.GetString(192582), 12, StringTable.StringTable.GetString(192596))
                o.ResetTransform()

                '-TAVANELLA
                o.TranslateTransform(390, 60)

                ' This block is 80 by 80 with the same kink pattern on its top and bottom edges;
                ' it is drawn at (390,60) and filled with the brick hatch.
                punti2(0) = New Point(0, 0)
                punti2(1) = New Point(20, 0)
                punti2(2) = New Point(25, -10)
                punti2(3) = New Point(30, 10)
                punti2(4) = New Point(35, 0)
                punti2(5) = New Point(80, 0)
                punti2(6) = New Point(80, 80)
                punti2(7) = New Point(50, 80)
                punti2(8) = New Point(45, 70)
                punti2(9) = New Point(40, 90)
                punti2(10) = New Point(35, 80)
                punti2(11) = New Point(0, 80)
                punti2(12) = New Point(0, 0)

                ' hBrush2 is the HorizontalBrick hatch, BurlyWood on white.
                o.FillPolygon(hBrush2, punti2) '-DISEGNA
                o.DrawLines(p, punti2)

                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(70, -20), New Point(40, 10), StringTable.StringTable.GetString(192612), StringTable.StringTable.GetString(192624), 12, StringTable.StringTable.GetString(192638))

                ''' PIANO
                punti3(0) = New Point(0, 0)
                ' The slab outline is 180 wide, 20 tall on the left edge and 10 tall on the right
                ' edge, with a sloped edge from (180,10) down to (50,20) and a flat part from x 50
                ' to 0.
                punti3(1) = New Point(180, 0)
                punti3(2) = New Point(180, 10)
                punti3(3) = New Point(50, 20)
                punti3(4) = New Point(0, 20)
                punti3(5) = New Point(0, 0)

                ' No reset comes before this call, so the offset adds to the (390,60) already in
                ' force and the slab lands at screen (430,90), 30 px below the brick block's top.
                o.TranslateTransform(40, 30)
                o.FillPolygon(hBrush1, punti3) '-DISEGNA
                o.DrawLines(p, punti3)

                ' The two vertical dimensions measure the slab's edge heights: 0 to 20 on the left
                ' at x -25 and 0 to 10 on the right at x 200.
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(o, New Point(-25, 0), New Point(-25, 20), StringTable.StringTable.GetString(192654), StringTable.StringTable.GetString(192662), 11, True, StringTable.StringTable.GetString(192678))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(o, New Point(200, 0), New Point(200, 10), StringTable.StringTable.GetString(192688), StringTable.StringTable.GetString(192696), 11, True, StringTable.StringTable.GetString(192712))
                ' Horizontal dimensions split the slab width: 0 to 40 and 60 to 180 below it at y
                ' 35, and 40 to 180 above it at y -10.
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, 35), New Point(40, 35), StringTable.StringTable.GetString(192722), StringTable.StringTable.GetString(192730), 11, True, StringTable.StringTable.GetString(192744))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(40, -10), New Point(180, -10), StringTable.StringTable.GetString(192754), StringTable.StringTable.GetString(192760), 11, True, StringTable.StringTable.GetString(192774))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(60, 35), New Point(180, 35), StringTable.StringTable.GetString(192784), StringTable.StringTable.GetString(192792), 11, True, StringTable.StringTable.GetString(192806))
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(100, -40), New Point(70, 10), StringTable.StringTable.GetString(192816), StringTable.StringTable.GetString(192832), 12, StringTable.StringTable.GetString(192846))
                o.ResetTransform()

                '' Zoz prima ripresa
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            Case 2 ''' LST 2.0


                ' Case 2 draws the same kinked outline made taller, a top strip with two legs, a
                ' brick block, a hatched beam and a tapered slab; case 3 reuses most of these
                ' positions.
                Dim punti(20) As Point
                Dim punti2(12) As Point
                Dim punti4(5) As Point

                '-SWITCH COL SUO
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                o.TranslateTransform(50, 40)

                ''' SGROCCIO
                punti(0) = New Point(0, 0)
                punti(1) = New Point(140, 0)
                punti(2) = New Point(150, 10)
                punti(3) = New Point(160, -10)
                punti(4) = New Point(170, 0)
                ' Compared with case 1, the right edge moves from x 310 to 200 and the bottom from
                ' y 80 to 120, making a 200 by 120 outline placed at (50,40).
                punti(5) = New Point(200, 0)
                punti(6) = New Point(200, 30)
                punti(7) = New Point(210, 40)
                punti(8) = New Point(190, 50)
                punti(9) = New Point(200, 60)
                ' The left-edge kink moves to y 80 to 100 so it still sits near the bottom of the
                ' taller outline.
                punti(10) = New Point(200, 120)
                punti(11) = New Point(80, 120)
                punti(12) = New Point(70, 110)
                punti(13) = New Point(60, 130)
                punti(14) = New Point(50, 120)
                punti(15) = New Point(0, 120)
                punti(16) = New Point(0, 110)
                punti(17) = New Point(10, 100)
                punti(18) = New Point(-10, 90)
                punti(19) = New Point(0, 80)
                punti(20) = New Point(0, 0)

                o.FillPolygon(Brushes.BurlyWood, punti) '-DISEGNA
                o.DrawLines(p, punti)
                o.ResetTransform()

                '-MANIGLIE
                o.TranslateTransform(70, 70)
                ' The top strip is 160 by 15; the two 20 by 40 legs hang from it at x 20 and x
                ' 120, leaving an 80 px gap between them.
                o.FillRectangle(Brushes.White, 0, 0, 160, 15)
                o.FillRectangle(Brushes.White, 20, 15, 20, 40)
                o.FillRectangle(Brushes.White, 120, 15, 20, 40)

                o.DrawRectangle(p, 0, 0, 160, 15)
                o.DrawRectangle(p, 20, 15, 20, 40)
                o.DrawRectangle(p, 120, 15, 20, 40)
                ' A short line across each leg at local y 30 splits it into two parts.
                o.DrawLine(p, 20, 30, 40, 30)
                o.DrawLine(p, 120, 30, 140, 30)

                ' The chain of dimensions at y 65 splits the width 160 into 20 + 20 + 80 + 20 +
                ' 20, marking the margins, the legs and the gap in between.
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, -6), New Point(160, -6), StringTable.StringTable.GetString(192862), StringTable.StringTable.GetString(192870), 11, True, StringTable.StringTable.GetString(192884))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, 65), New Point(20, 65), StringTable.StringTable.GetString(192894), StringTable.StringTable.GetString(192902), 11, True, StringTable.StringTable.GetString(192916))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(20, 65), New Point(40, 65), StringTable.StringTable.GetString(192926), StringTable.StringTable.GetString(192932), 11, True, StringTable.StringTable.GetString(192946))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(40, 65), New Point(120, 65), StringTable.StringTable.GetString(192956), StringTable.StringTable.GetString(192964), 11, True, StringTable.StringTable.GetString(192978))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(120, 65), New Point(140, 65), StringTable.StringTable.GetString(192988), StringTable.StringTable.GetString(192994), 11, True, StringTable.StringTable.GetString(193008))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(140, 65), New Point(160, 65), StringTable.StringTable.GetString(193018), StringTable.StringTable.GetString(193026), 11, True, StringTable.StringTable.GetString(193040))

                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(5, -15), New Point(60, 5), StringTable.StringTable.GetString(193050), StringTable.StringTable.GetString(193066), 12, StringTable.StringTable.GetString(193080))
                ' Both leg arrows start from the same point (80,30) in the gap and end inside the
                ' left and right leg at y 40.
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(80, 30), New Point(30, 40), StringTable.StringTable.GetString(193096), StringTable.StringTable.GetString(193114), 12, StringTable.StringTable.GetString(193128))
                ' This second arrow passes an empty first string, so only its other label strings
                ' differ from the arrow above.
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(80, 30), New Point(130, 40), "", StringTable.StringTable.GetString(193144), 12, StringTable.StringTable.GetString(193158))

                o.ResetTransform()

                '-TAVANELLA
                o.TranslateTransform(300, 40)

                ' The brick block is now 80 by 120, the same height as the outline, with its
                ' bottom kink moved to y 110 to 130.
                punti2(0) = New Point(0, 0)
                punti2(1) = New Point(20, 0)
                punti2(2) = New Point(25, -10)
                punti2(3) = New Point(30, 10)
                punti2(4) = New Point(35, 0)
                punti2(5) = New Point(80, 0)
                punti2(6) = New Point(80, 120)
                punti2(7) = New Point(50, 120)
                punti2(8) = New Point(45, 110)
                punti2(9) = New Point(40, 130)
                punti2(10) = New Point(35, 120)
                punti2(11) = New Point(0, 120)
                punti2(12) = New Point(0, 0)

                o.FillPolygon(hBrush2, punti2) '-DISEGNA
                o.DrawLines(p, punti2)

                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(70, -20), New Point(40, 10), StringTable.StringTable.GetString(193174), StringTable.StringTable.GetString(193186), 12, StringTable.StringTable.GetString(193200))
                '-GRONDA
                o.ResetTransform()

                ' The 220 by 15 hatched beam at (380,70) ends at screen y 85, the same line where
                ' the slab below begins.
                o.TranslateTransform(380, 70)
                o.FillRectangle(hBrush1, 0, 0, 220, 15)
                o.DrawRectangle(p, 0, 0, 220, 15)
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(20, -20), New Point(60, 5), StringTable.StringTable.GetString(193216), StringTable.StringTable.GetString(193232), 12, StringTable.StringTable.GetString(193246))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, -10), New Point(220, -10), StringTable.StringTable.GetString(193262), StringTable.StringTable.GetString(193270), 11, True, StringTable.StringTable.GetString(193284))
                ' Dimensions give the beam's length 220 above it and its thickness 15 at x 230,
                ' just past its right end.
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(o, New Point(230, 0), New Point(230, 15), StringTable.StringTable.GetString(193294), StringTable.StringTable.GetString(193300), 11, True, StringTable.StringTable.GetString(193316))

                '-PIANO
                o.ResetTransform()
                ' The slab starts at screen (340,85), 40 px left of the beam, so the two overlap
                ' from x 380 to 520 along the line y 85.
                o.TranslateTransform(340, 85)

                punti4(0) = New Point(0, 0)
                punti4(1) = New Point(180, 0)
                punti4(2) = New Point(180, 15)
                ' The slab is 180 wide, 45 tall on the left and 15 on the right, with a slope from
                ' (180,15) down to (50,45).
                punti4(3) = New Point(50, 45)
                punti4(4) = New Point(0, 45)
                punti4(5) = New Point(0, 0)

                ' The SmallConfetti brush serves only this fill, so it is created here and
                ' disposed right after use, apart from the shared brushes.
                Dim hBrush As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.SmallConfetti, Color.Green, Color.White) '-COLORAZIONE PIANO

                o.FillPolygon(hBrush, punti4)
                ' The brush is no longer needed once the fill is done; the outline uses the shared
                ' pen.
                hBrush.Dispose()
                o.DrawLines(p, punti4)
                ' Below the slab, the 0 to 40 and 40 to 180 dimensions share y 60, and 50 to 180
                ' sits lower at y 80 so its text does not overlap them.
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, 60), New Point(40, 60), StringTable.StringTable.GetString(193326), StringTable.StringTable.GetString(193334), 11, True, StringTable.StringTable.GetString(193348))

                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(40, 60), New Point(180, 60), StringTable.StringTable.GetString(193358), StringTable.StringTable.GetString(193364), 11, True, StringTable.StringTable.GetString(193378))

                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(50, 80), New Point(180, 80), StringTable.StringTable.GetString(193388), StringTable.StringTable.GetString(193396), 11, True, StringTable.StringTable.GetString(193410))

                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(o, New Point(-25, 0), New Point(-25, 45), StringTable.StringTable.GetString(193420), StringTable.StringTable.GetString(193428), 11, True, StringTable.StringTable.GetString(193444))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(o, New Point(200, 0), New Point(200, 15), StringTable.StringTable.GetString(193454), StringTable.StringTable.GetString(193462), 11, True, StringTable.StringTable.GetString(193478))
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(200, 40), New Point(110, 20), StringTable.StringTable.GetString(193488), StringTable.StringTable.GetString(193506), 12, StringTable.StringTable.GetString(193520))

                o.ResetTransform()

                '' Prima ripresa
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            Case 3

                ' Case 3 keeps the case 2 outline, brick block and beam, but draws the parts under
                ' the top strip as thick I-shaped profiles and the slab as a plain rectangle.
                Dim punti(20) As Point
                Dim punti2(12) As Point
                ' punti4 has five points here because the slab is a rectangle: four corners plus
                ' the repeated start.
                Dim punti4(4) As Point

                '-SWITCH COL SUO
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                o.TranslateTransform(50, 40)

                ''' SGROCCIO
                punti(0) = New Point(0, 0)
                punti(1) = New Point(140, 0)
                punti(2) = New Point(150, 10)
                punti(3) = New Point(160, -10)
                punti(4) = New Point(170, 0)
                punti(5) = New Point(200, 0)
                punti(6) = New Point(200, 30)
                punti(7) = New Point(210, 40)
                punti(8) = New Point(190, 50)
                punti(9) = New Point(200, 60)
                punti(10) = New Point(200, 120)
                punti(11) = New Point(80, 120)
                punti(12) = New Point(70, 110)
                punti(13) = New Point(60, 130)
                punti(14) = New Point(50, 120)
                punti(15) = New Point(0, 120)
                punti(16) = New Point(0, 110)
                punti(17) = New Point(10, 100)
                punti(18) = New Point(-10, 90)
                punti(19) = New Point(0, 80)
                punti(20) = New Point(0, 0)

                o.FillPolygon(Brushes.BurlyWood, punti) '-DISEGNA
                o.DrawLines(p, punti)
                o.ResetTransform()

                '-MANIGLIE
                o.TranslateTransform(70, 70)
                ' Only the 160 by 15 top strip is filled; the legs of case 2 are replaced by the
                ' lines drawn below.
                o.FillRectangle(Brushes.White, 0, 0, 160, 15)

                o.DrawRectangle(p, 0, 0, 160, 15)

                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, -6), New Point(160, -6), StringTable.StringTable.GetString(193536), StringTable.StringTable.GetString(193544), 11, True, StringTable.StringTable.GetString(193558))

                ' The 4 px pen is owned by this case alone; it is used again for the slab edges
                ' and disposed only after that.
                Dim blackPen As New Pen(Color.Black, 4)
                ' Each profile is two horizontal flanges, at y 16 just under the strip and at y
                ' 40, over x 20 to 40 and 120 to 140.
                o.DrawLine(blackPen, 20, 16, 40, 16)
                o.DrawLine(blackPen, 120, 16, 140, 16)

                o.DrawLine(blackPen, 20, 40, 40, 40)
                o.DrawLine(blackPen, 120, 40, 140, 40)

                o.DrawLine(blackPen, 30, 16, 30, 40)
                o.DrawLine(blackPen, 130, 16, 130, 40)

                ' The dimension chain sits at y 55 rather than the 65 of case 2, since the
                ' profiles end at y 40 instead of y 55.
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, 55), New Point(20, 55), StringTable.StringTable.GetString(193568), StringTable.StringTable.GetString(193576), 11, True, StringTable.StringTable.GetString(193590))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(20, 55), New Point(40, 55), StringTable.StringTable.GetString(193600), StringTable.StringTable.GetString(193606), 11, True, StringTable.StringTable.GetString(193620))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(40, 55), New Point(120, 55), StringTable.StringTable.GetString(193630), StringTable.StringTable.GetString(193638), 11, True, StringTable.StringTable.GetString(193652))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(120, 55), New Point(140, 55), StringTable.StringTable.GetString(193662), StringTable.StringTable.GetString(193668), 11, True, StringTable.StringTable.GetString(193682))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(140, 55), New Point(160, 55), StringTable.StringTable.GetString(193692), StringTable.StringTable.GetString(193700), 11, True, StringTable.StringTable.GetString(193714))

                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(5, -15), New Point(60, 5), StringTable.StringTable.GetString(193724), StringTable.StringTable.GetString(193740), 12, StringTable.StringTable.GetString(193754))
                ' The arrows end at y 35, inside the span of the profiles, instead of y 40 as in
                ' case 2.
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(80, 30), New Point(30, 35), StringTable.StringTable.GetString(193770), StringTable.StringTable.GetString(193790), 12, StringTable.StringTable.GetString(193804))
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(80, 30), New Point(130, 35), "", StringTable.StringTable.GetString(193820), 12, StringTable.StringTable.GetString(193834))
                o.ResetTransform()

                '-TAVANELLA
                o.TranslateTransform(300, 40)

                ' The brick block has the same 80 by 120 shape and (300,40) placement as in case
                ' 2.
                punti2(0) = New Point(0, 0)
                punti2(1) = New Point(20, 0)
                punti2(2) = New Point(25, -10)
                punti2(3) = New Point(30, 10)
                punti2(4) = New Point(35, 0)
                punti2(5) = New Point(80, 0)
                punti2(6) = New Point(80, 120)
                punti2(7) = New Point(50, 120)
                punti2(8) = New Point(45, 110)
                punti2(9) = New Point(40, 130)
                punti2(10) = New Point(35, 120)
                punti2(11) = New Point(0, 120)
                punti2(12) = New Point(0, 0)

                o.FillPolygon(hBrush2, punti2) '-DISEGNA
                o.DrawLines(p, punti2)

                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(70, -20), New Point(40, 10), StringTable.StringTable.GetString(193850), StringTable.StringTable.GetString(193862), 12, StringTable.StringTable.GetString(193876))

                '-GRONDA
                o.ResetTransform()

                ' The beam has the same size, placement and dimensions as in case 2.
                o.TranslateTransform(380, 70)
                o.FillRectangle(hBrush1, 0, 0, 220, 15)
                o.DrawRectangle(p, 0, 0, 220, 15)
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(20, -20), New Point(60, 5), StringTable.StringTable.GetString(193892), StringTable.StringTable.GetString(193908), 12, StringTable.StringTable.GetString(193922))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, -10), New Point(220, -10), StringTable.StringTable.GetString(193938), StringTable.StringTable.GetString(193946), 11, True, StringTable.StringTable.GetString(193960))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(o, New Point(230, 0), New Point(230, 15), StringTable.StringTable.GetString(193970), StringTable.StringTable.GetString(193976), 11, True, StringTable.StringTable.GetString(193992))


                '-PIANO
                o.ResetTransform()
                ' The slab starts at the same point as in case 2 so it again meets the beam's
                ' bottom edge at y 85.
                o.TranslateTransform(340, 85)

                punti4(0) = New Point(0, 0)
                punti4(1) = New Point(180, 0)
                ' The slab is a plain 180 by 40 rectangle with no slope or taper.
                punti4(2) = New Point(180, 40)
                punti4(3) = New Point(0, 40)
                punti4(4) = New Point(0, 0)

                ' The Gainsboro fill goes down before any edges so the thick lines stay visible on
                ' top of it.
                o.FillPolygon(Brushes.Gainsboro, punti4)
                ' The top and bottom edges are drawn with the 4 px pen and the sides with the 1 px
                ' shared pen, so the two long faces stand out.
                o.DrawLine(blackPen, 0, 0, 180, 0)
                o.DrawLine(blackPen, 0, 40, 180, 40)
                ' The thick pen is disposed after its last use; no later step in this case draws
                ' with it.
                blackPen.Dispose()
                o.DrawLine(p, 0, 0, 0, 40)
                o.DrawLine(p, 180, 0, 180, 40)

                ' The slab width is split as 0 to 40 and 40 to 180 at y 60, the same split as the
                ' first two slab dimensions in case 2.
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(0, 60), New Point(40, 60), StringTable.StringTable.GetString(194002), StringTable.StringTable.GetString(194010), 11, True, StringTable.StringTable.GetString(194024))

                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(o, New Point(40, 60), New Point(180, 60), StringTable.StringTable.GetString(194034), StringTable.StringTable.GetString(194040), 11, True, StringTable.StringTable.GetString(194054))

                ' The arrow runs from right of the slab, at local (200,40), to a point inside it
                ' at (110,20).
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(o, New Point(200, 40), New Point(110, 20), StringTable.StringTable.GetString(194064), StringTable.StringTable.GetString(194084), 12, StringTable.StringTable.GetString(194098))

                '' Seconda ripresa
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                o.ResetTransform()
        End Select
        ' The shared brushes and pen are released here once, after whichever case ran, including
        ' the cases that drew nothing.
        hBrush1.Dispose()
        hBrush2.Dispose()
        p.Dispose()

    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
End Class
