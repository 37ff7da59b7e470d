' Fills the dialog's inputs with fixed example data, clears its output controls, and draws or
' shows a picture of the chosen cross-section. ApplyPresetValues writes numbers into the numbered
' input boxes and the paired _ferriBoxes/_numericBoxes rows. The set it writes depends on
' _selectedType. DrawSectionShape paints one of four closed polygon outlines with dimension and
' arrow annotations onto a supplied Graphics. ShowDiagram places one of four bitmap fields into a
' PictureBox. Every branch compares a string with texts from Localization.getString at run time,
' so a branch is taken only when the caller's string equals the localized text for the current
' language.
Partial Public Class ELST_2_VerSezT
    Inherits System.Windows.Forms.Form

#Region "Variabili private della Form"

#End Region

#Region "Procedure Private della Form"

    ''' <summary>
    ''' Carica tutti i dati Caso Default di Esempio
    ''' </summary>
    Private Sub ApplyPresetValues()

        ' The text is written through a TextBox cast, while the branches below use the Testo
        ' property of the same element.
        CType(_ferriBoxes(1), TextBox).Text = Localization.getString("ST_Default")

        ' Values set before the Select act as fallbacks that a branch may leave in place: the
        ' ST_PosEsempio2 branch leaves InputBox4 at 30, and the ST_PosEsempio3 branch leaves
        ' InputBox2 at 80.
        GetInputBox4().Valore = 30
        GetInputBox2().Valore = 80

        ' Every branch below assigns element 1 again (0, 0, 0 or 45), so this 3 is always replaced
        ' before the method returns.
        _numericBoxes(1).Valore = 3

        'inizio select case TIPO DI SEZIONE (caso default)
        Select Case _selectedType
            ' Case labels are localized strings, not constants, so a preset matches only when
            ' _selectedType holds the same text the current language returns; any other value,
            ' including an empty one, falls to Case Else.
            Case Localization.getString("ST_PosEsempio1")
                ' This branch sets InputBox1 to 5 but never InputBox6, which keeps whatever it
                ' held before the call; only bar rows 0 and 3 receive a text and a count.
                GetNoteInputBox2().Valore = -150
                GetNoteInputBox1().Valore = -3000
                GetInputBox5().Valore = 40
                GetInputBox4().Valore = 0
                GetInputBox3().Valore = 50
                GetInputBox2().Valore = 40
                GetInputBox1().Valore = 0

                _ferriBoxes(0).Testo = Localization.getString("ST_12")
                _numericBoxes(0).Valore = 4

                _ferriBoxes(1).Testo = Nothing
                _numericBoxes(1).Valore = 0

                _ferriBoxes(2).Testo = Nothing
                _numericBoxes(2).Valore = 0

                _ferriBoxes(3).Testo = Localization.getString("ST_60")
                _numericBoxes(3).Valore = 46
                ' Only this branch changes cboTipoDiCls and cboTipoDiFerro; the other presets
                ' leave their selections as they were. Index 3 requires each list to hold at least
                ' four items.
                cboTipoDiCls.SelectedIndex = 3
                cboTipoDiFerro.SelectedIndex = 3

            ' InputBox4 is not reassigned here, so it keeps the 30 set before the Select.
            Case Localization.getString("ST_PosEsempio2")
                GetNoteInputBox2().Valore = 40
                GetNoteInputBox1().Valore = 0
                GetInputBox6().Valore = 40
                GetInputBox5().Valore = 16
                GetInputBox3().Valore = 26
                GetInputBox2().Valore = 4
                GetInputBox1().Valore = 0

                _ferriBoxes(0).Testo = Localization.getString("ST_PosEsempio2a")
                _numericBoxes(0).Valore = 0

                _ferriBoxes(1).Testo = ""
                _numericBoxes(1).Valore = 0

                _ferriBoxes(2).Testo = Nothing
                _numericBoxes(2).Valore = 0

                _ferriBoxes(3).Testo = Localization.getString("ST_12a")
                _numericBoxes(3).Valore = 23

            ' InputBox2 (80 from above) and InputBox6 are not reassigned here.
            Case Localization.getString("ST_PosEsempio3")
                GetNoteInputBox2().Valore = 300
                GetNoteInputBox1().Valore = -500
                GetInputBox5().Valore = 30
                GetInputBox4().Valore = 90
                GetInputBox3().Valore = 80
                GetInputBox1().Valore = 15

                _ferriBoxes(0).Testo = Localization.getString("ST_PosEsempio3a")
                _numericBoxes(0).Valore = 3

                _ferriBoxes(1).Testo = Nothing
                _numericBoxes(1).Valore = 0

                _ferriBoxes(2).Testo = Localization.getString("ST_60")
                _numericBoxes(2).Valore = 68

                _ferriBoxes(3).Testo = Localization.getString("ST_PosEsempio3c")
                _numericBoxes(3).Valore = 77

            ' This branch sets all six input boxes and clears rows 2 to 7. It therefore needs
            ' _ferriBoxes and _numericBoxes to hold at least eight entries. Rows 4 to 7 are
            ' cleared only here, so the named presets leave them unchanged.
            Case Else
                GetNoteInputBox2().Valore = 4000
                GetNoteInputBox1().Valore = -10000
                GetInputBox6().Valore = 50
                GetInputBox5().Valore = 36
                GetInputBox4().Valore = 50
                GetInputBox3().Valore = 50
                GetInputBox2().Valore = 14
                GetInputBox1().Valore = 14

                _ferriBoxes(0).Testo = Localization.getString("ST_PosEsempio3a")
                _numericBoxes(0).Valore = 5

                _ferriBoxes(1).Testo = Localization.getString("ST_PosEsempio1b")
                _numericBoxes(1).Valore = 45

                _ferriBoxes(2).Testo = Nothing
                _numericBoxes(2).Valore = 0

                _ferriBoxes(3).Testo = Nothing
                _numericBoxes(3).Valore = 0

                _ferriBoxes(4).Testo = Nothing
                _numericBoxes(4).Valore = 0

                _ferriBoxes(5).Testo = Nothing
                _numericBoxes(5).Valore = 0

                _ferriBoxes(6).Testo = Nothing
                _numericBoxes(6).Valore = 0

                _ferriBoxes(7).Testo = Nothing
                _numericBoxes(7).Valore = 0

        End Select
    End Sub

    ''' <summary>
    ''' Pulisce tutti i campi delle form
    ''' </summary>
    Private Sub ClearResults()
        ' The status label shows a localized text, the result box is set to 0, and Label1 is
        ' emptied.
        MessageLabel.Text = Localization.getString("ST_Beta")
        GetInputBox7().Valore = 0
        Label1.Text = ""
    End Sub

    ''' <summary>
    ''' Each branch builds a closed point list and passes it with an origin offset to
    ''' DisegnaSezione. It then draws the same short thick stroke from (80,100) to (100,100) and
    ''' places dimension and arrow annotations whose coordinates are fixed, not computed from the
    ''' points.
    ''' </summary>
    Private Sub DrawSectionShape(ByVal e As System.Drawing.Graphics, ByVal o As String)
        ' An empty key returns before Clear, so the previous drawing remains. A non-empty key that
        ' matches no case clears to WhiteSmoke and draws nothing else.
        If o = "" Then Exit Sub

        e.Clear(Color.WhiteSmoke)

        Dim pointCount As Integer
        ' Both pens are disposed together at the end of the method, after the Select.
        Dim outlinePen As New System.Drawing.Pen(Color.Black, 2)
        Dim axisPen As New System.Drawing.Pen(Color.Black, 5)

        Dim rectangleShape As Point()
        Dim tShape As Point()
        Dim invertedTShape As Point()
        Dim doubleTShape As Point()

        Select Case o
            Case Localization.getString("ST_Dis1")
                pointCount = 4
                ' Bounds 0 To pointCount give pointCount + 1 slots. The extra last slot repeats
                ' the first corner so the outline closes: 4 corners plus the return to (0,0) make
                ' 5 points.
                Dim rectanglePoints(0 To pointCount) As Point
                rectanglePoints(0) = New Point(0, 0)
                rectanglePoints(1) = New Point(120, 0)
                rectanglePoints(2) = New Point(120, 140)
                rectanglePoints(3) = New Point(0, 140)
                rectanglePoints(4) = New Point(0, 0)
                rectangleShape = rectanglePoints

                ' With origin (30,30) the annotations below line up with the 120 by 140 rectangle:
                ' the width dimension runs from x 30 to 150 (30 + 120) and the height dimension
                ' from y 30 to 170 (30 + 140).
                Formatting.NumberFormatter.DisegnaSezione(e, New Point(30, 30), pointCount, _
                                                                    rectangleShape, Color.White, 0, False)

                'disegna l'asse neutro
                e.DrawLine(axisPen, 80, 100, 100, 100)
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(30, 15), New Point(150, 15), Localization.getString("ST_Dis2a"), Localization.getString("ST_Dis2b"), 11, True, Localization.getString("ST_Dis2c"))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point(170, 30), New Point(170, 170), Localization.getString("ST_Dis3a"), Localization.getString("ST_Dis3b"), 11, True, Localization.getString("ST_Dis3c"))
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point(70, 80), New Point(90, 100), Localization.getString("ST_Dis4a"), Localization.getString("ST_Dis4b"), 10, Localization.getString("ST_Dis4c"))

            Case Localization.getString("ST_Dis6")
                ' Eight corners form a T: a flange 120 wide and 20 deep on top, and a web 30 wide
                ' between x 45 and 75 running down to y 140.
                pointCount = 8
                Dim tPoints(0 To pointCount) As Point
                tPoints(0) = New Point(0, 0)
                tPoints(1) = New Point(120, 0)
                tPoints(2) = New Point(120, 20)
                tPoints(3) = New Point(75, 20)
                tPoints(4) = New Point(75, 140)
                tPoints(5) = New Point(45, 140)
                tPoints(6) = New Point(45, 20)
                tPoints(7) = New Point(0, 20)
                tPoints(8) = New Point(0, 0)
                tShape = tPoints

                Formatting.NumberFormatter.DisegnaSezione(e, New Point(30, 60), pointCount, _
                                                                    tShape, Color.White, 0, False)
                ' Only this branch also strokes the raw point list with the 2-pixel outlinePen;
                ' the other shapes are drawn solely through DisegnaSezione.
                e.DrawLines(outlinePen, tShape)

                'disegna l'asse neutro
                e.DrawLine(axisPen, 80, 100, 100, 100)
                ' The offsets follow origin (30,60). The web dimension at x 75 to 105 is the web's
                ' x 45 to 75 shifted by 30. The flange dimension at y 60 to 80 is the 20-unit
                ' flange shifted by 60. The overall height runs from y 200 down to 60.
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(30, 40), New Point(150, 40), Localization.getString("ST_Dis5a"), Localization.getString("ST_Dis5b"), 11, True, Localization.getString("ST_Dis5c"))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(75, 150), New Point(105, 150), Localization.getString("ST_Dis5d"), Localization.getString("ST_Dis5e"), 11, True, Localization.getString("ST_Dis5f"))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point(170, 200), New Point(170, 60), Localization.getString("ST_Dis5g"), Localization.getString("ST_Dis5h"), 11, True, Localization.getString("ST_Dis5i"))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point(120, 60), New Point(120, 80), Localization.getString("ST_Dis5l"), Localization.getString("ST_Dis5m"), 11, True, Localization.getString("ST_Dis5n"))
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point(60, 120), New Point(90, 100), Localization.getString("ST_Dis5o"), Localization.getString("ST_Dis5p"), 10, Localization.getString("ST_Dis5q"))


            Case Localization.getString("ST_Dis7")
                ' These points mirror the T vertically: the 30-wide web sits on top, and the
                ' 120-wide, 20-deep flange lies between y 120 and 140.
                pointCount = 8
                Dim invertedTPoints(0 To pointCount) As Point
                invertedTPoints(0) = New Point(45, 0)
                invertedTPoints(1) = New Point(75, 0)
                invertedTPoints(2) = New Point(75, 120)
                invertedTPoints(3) = New Point(120, 120)
                invertedTPoints(4) = New Point(120, 140)
                invertedTPoints(5) = New Point(0, 140)
                invertedTPoints(6) = New Point(0, 120)
                invertedTPoints(7) = New Point(45, 120)
                invertedTPoints(8) = New Point(45, 0)
                invertedTShape = invertedTPoints

                Formatting.NumberFormatter.DisegnaSezione(e, New Point(30, 30), pointCount, _
                                                                    invertedTShape, Color.White, 0, False)

                'disegna l'asse neutro
                e.DrawLine(axisPen, 80, 100, 100, 100)
                ' With origin (30,30) the flange-depth dimension at y 150 to 170 equals the
                ' flange's y 120 to 140 plus 30. The overall width is placed below the section at
                ' y 190.
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(30, 190), New Point(150, 190), Localization.getString("ST_Dis8a"), Localization.getString("ST_Dis8b"), 11, True, Localization.getString("ST_Dis8c"))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(75, 120), New Point(105, 120), Localization.getString("ST_Dis8d"), Localization.getString("ST_Dis8e"), 11, True, Localization.getString("ST_Dis8f"))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point(170, 170), New Point(170, 30), Localization.getString("ST_Dis8g"), Localization.getString("ST_Dis8h"), 11, True, Localization.getString("ST_Dis8i"))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point(120, 150), New Point(120, 170), Localization.getString("ST_Dis8l"), Localization.getString("ST_Dis8m"), 11, True, Localization.getString("ST_Dis8n"))
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point(60, 70), New Point(90, 100), Localization.getString("ST_Dis8o"), Localization.getString("ST_Dis8p"), 10, Localization.getString("ST_Dis8q"))

            Case Localization.getString("ST_Dis9")
                ' Twelve corners form a double T: a top flange 120 wide from y 0 to 20, a web
                ' between x 45 and 75, and a bottom flange from x 20 to 100 between y 120 and 140.
                pointCount = 12
                Dim doubleTPoints(0 To pointCount) As Point
                doubleTPoints(0) = New Point(0, 0)
                doubleTPoints(1) = New Point(120, 0)
                doubleTPoints(2) = New Point(120, 20)
                doubleTPoints(3) = New Point(75, 20)
                doubleTPoints(4) = New Point(75, 120)
                doubleTPoints(5) = New Point(100, 120)
                doubleTPoints(6) = New Point(100, 140)
                doubleTPoints(7) = New Point(20, 140)
                doubleTPoints(8) = New Point(20, 120)
                doubleTPoints(9) = New Point(45, 120)
                doubleTPoints(10) = New Point(45, 20)
                doubleTPoints(11) = New Point(0, 20)
                doubleTPoints(12) = New Point(0, 0)
                doubleTShape = doubleTPoints

                Formatting.NumberFormatter.DisegnaSezione(e, New Point(30, 40), pointCount, _
                                                                    doubleTShape, Color.White, 0, False)

                'disegna l'asse neutro
                e.DrawLine(axisPen, 80, 100, 100, 100)
                ' Origin (30,40) puts the top flange at y 40 to 60 and the bottom flange at y 160
                ' to 180. These are the two 20-unit vertical dimensions drawn at x 120 below.
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(30, 20), New Point(150, 20), Localization.getString("ST_Dis10a"), Localization.getString("ST_Dis10b"), 11, True, Localization.getString("ST_Dis10c"))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(30, 190), New Point(150, 190), Localization.getString("ST_Dis10d"), Localization.getString("ST_Dis10e"), 11, True, Localization.getString("ST_Dis10f"))
                GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(75, 130), New Point(105, 130), Localization.getString("ST_Dis10g"), Localization.getString("ST_Dis10h"), 11, True, Localization.getString("ST_Dis10i"))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point(170, 180), New Point(170, 40), Localization.getString("ST_Dis10l"), Localization.getString("ST_Dis10m"), 11, True, Localization.getString("ST_Dis10n"))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point(120, 160), New Point(120, 180), Localization.getString("ST_Dis10o"), Localization.getString("ST_Dis10p"), 11, True, Localization.getString("ST_Dis10q"))
                GraphAnnotations.DrawingHelpers.DrawVerticalDimension(e, New Point(120, 40), New Point(120, 60), Localization.getString("ST_Dis10r"), Localization.getString("ST_Dis10s"), 11, True, Localization.getString("ST_Dis10t"))
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point(60, 110), New Point(90, 100), Localization.getString("ST_Dis10u"), Localization.getString("ST_Dis10v"), 10, Localization.getString("ST_Dis10z"))

        End Select
        axisPen.Dispose()
        outlinePen.Dispose()
    End Sub

    ''' <summary>
    ''' Carica la sezione
    ''' </summary>
    ''' <param name="pictureBox"></param>
    Private Sub ShowDiagram(ByVal pictureBox As PictureBox)
        ' An empty type leaves the PictureBox untouched. A type matching none of the four keys
        ' also leaves its current Image in place.
        If _selectedType = "" Then Exit Sub

        ' The keys are the same four localized texts that DrawSectionShape uses. Each case assigns
        ' whatever the matching _diagramBitmap field holds at call time, so that field must be
        ' filled before this runs.
        Select Case _selectedType
            Case Localization.getString("ST_Dis1")
                pictureBox.Image = _diagramBitmap1
            Case Localization.getString("ST_Dis6")
                pictureBox.Image = _diagramBitmap2
            Case Localization.getString("ST_Dis7")
                pictureBox.Image = _diagramBitmap3
            Case Localization.getString("ST_Dis9")
                pictureBox.Image = _diagramBitmap4
        End Select
    End Sub

#End Region

End Class
