' Drives a form that takes a polygonal cross-section, reinforcing bars and three force values,
' keeps its controls consistent, and runs a verification and a report from them. Count boxes
' decide which vertex and bar rows show and which section option can be chosen. The chosen option
' decides which dimension boxes show, and the coordinate button turns those dimensions into vertex
' coordinates. Each input-change handler clears shown results and resets _isCalculated, while
' UpdateCalculateState enables the buttons only for usable input. Calculation copies the boxes
' into the contour, bar and force fields through CollectInputs, then checks the polygon and bar
' positions before RunVerification.
Partial Public Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the three force values, filled in CollectInputs from GetNumericBox6, GetNumericBox5
    ''' and GetNumericBox7 in that order.
    ''' </summary>
    Dim Ci(0 To 2) As Double

#Region " SUB AGGIORNAMENTO GUI"

    ''' <summary>
    ''' Returns the form to an empty case: the vertex count, bar count and three force boxes go to
    ''' zero, and every vertex and bar row is cleared.
    ''' </summary>
    Private Sub ResetInputs(ByVal sender As Object, ByVal e As EventArgs) Handles newCaseButton.Click

        GetNumericBox9().Valore = 0
        GetNumericBox8().Valore = 0
        GetNumericBox6().Valore = 0
        GetNumericBox5().Valore = 0
        GetNumericBox7().Valore = 0

        Dim i As Integer
        For i = 1 To MaxVertexCount
            _vertexXBoxes(i).Valore = 0
            _vertexYBoxes(i).Valore = 0
        Next

        ' Each bar row gets the same fixed text from the string table, with both coordinates set
        ' to zero.
        For i = 1 To MaxBarCount
            _ferriBoxes(i).Testo = StringTable.StringTable.rString(143568)
            _barXBoxes(i).Valore = 0
            _barYBoxes(i).Valore = 0
        Next

        ' With the counts now zero, UpdateVertexRows hides every vertex row and falls into its
        ' Case Else, unchecking all section options. UpdateCalculateState then disables both
        ' buttons, because the vertex count is below 3.
        UpdateVertexRows()
        UpdateRowVisibility()
        _isCalculated = False

        UpdateCalculateState()
    End Sub

    ' ###########################
    '     GESTIONE DEL FOCUS
    ' ###########################
    Private Sub ShowControlHelp(ByVal sender As Object, ByVal e As EventArgs) Handles stressBox1.Enter, stressBox2.Enter, stressBox3.Enter
        ' The help label is highlighted, and its text is chosen by matching the entering box's
        ' Name against fixed string-table entries. A box whose name matches none of them leaves
        ' the old text in place.
        GetLabel1().BackColor = Color.LightGreen
        Select Case CType(sender, BoxNumerico.BoxNumerico).Name
            Case StringTable.StringTable.rString(143574)
                GetLabel1().Text = StringTable.StringTable.rString(143582)
            Case StringTable.StringTable.rString(143632)
                GetLabel1().Text = StringTable.StringTable.rString(143640)
            Case StringTable.StringTable.rString(143718)
                GetLabel1().Text = StringTable.StringTable.rString(143726)
        End Select
    End Sub

    ''' <summary>
    ''' Leaving a force box may have changed a force, so earlier results are cleared and marked
    ''' stale before the buttons are re-evaluated.
    ''' </summary>
    Private Sub ClearControlHelp(ByVal sender As Object, ByVal e As EventArgs) Handles stressBox1.Leave, stressBox2.Leave, stressBox3.Leave
        GetLabel1().BackColor = Color.Transparent
        GetLabel1().Text = ""
        ClearResults()
        _isCalculated = False

        UpdateCalculateState()
    End Sub

    '  ############################
    ' GESTIONE DISEGNI SCELTE 
    ' ############################
    Private Sub OnSizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vertexCountBox.Leave

        ' A new vertex count invalidates results and redraws the vertex rows and option states.
        ClearResults()
        _isCalculated = False

        UpdateVertexRows()
        UpdateCalculateState()
    End Sub

    ''' <summary>
    ''' Besides refreshing the rows, this enables the geometry group only for a nonzero vertex count
    ''' and the reinforcement group only for a nonzero bar count.
    ''' </summary>
    Private Sub UpdateGroupEnabled(ByVal sender As Object, ByVal e As EventArgs) Handles vertexCountBox.Leave, barCountBox.Leave, TabsControl.SelectedIndexChanged
        UpdateVertexRows()
        UpdateRowVisibility()
        If GetNumericBox9().ValoreIntero = 0 Then
            fraGeometria.Enabled = False
        Else
            fraGeometria.Enabled = True
        End If
        If GetNumericBox8().ValoreIntero = 0 Then
            fraArmature.Enabled = False
        Else
            fraArmature.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A change of steel, class or modular ratio makes any computed result stale, so results are
    ''' cleared and the flag reset.
    ''' </summary>
    Private Sub OnMaterialChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbAcciaio.SelectedIndexChanged, cbClasse.SelectedIndexChanged, modularRatioComboBox.SelectedIndexChanged

        ClearResults()
        _isCalculated = False
        UpdateVertexRows()
        UpdateCalculateState()
    End Sub

    ''' <summary>
    ''' Maps the clicked option's Name to a layout key. An unmatched name leaves the key empty,
    ''' which ShowLayoutLabels treats through its Case Else.
    ''' </summary>
    Private Sub OnSectionTypeClick(ByVal sender As Object, ByVal e As EventArgs) Handles option1.Click, option2.Click, option3.Click, option4.Click

        Dim FC As String = ""
        Select Case CType(sender, Opzione.opzione).Name
            Case StringTable.StringTable.rString(143802)
                FC = StringTable.StringTable.rString(143822)
            Case StringTable.StringTable.rString(143850)
                FC = StringTable.StringTable.rString(143870)
            Case StringTable.StringTable.rString(143878)
                FC = StringTable.StringTable.rString(143898)
            Case StringTable.StringTable.rString(143922)
                FC = StringTable.StringTable.rString(143942)
        End Select
        ' The key selects which dimension boxes stay visible.
        ShowLayoutLabels(FC)
    End Sub

    ''' <summary>
    ''' Writes vertex coordinates computed from the dimension boxes for the currently checked
    ''' section option.
    ''' </summary>
    Private Sub ApplyLayout(ByVal sender As Object, ByVal e As EventArgs) Handles coordinateCalcButton.Click

        Dim sez As String = ""
        ' The checks run in sequence, so if more than one option is checked, the last checked one
        ' in this order wins, with GetTypeOptionA taking priority. If none is checked, sez stays
        ' empty and no vertex is written.
        If GetSectionOption().Checked Then sez = StringTable.StringTable.rString(143960)
        If GetTypeOptionC().Checked Then sez = StringTable.StringTable.rString(143988)
        If GetTypeOptionB().Checked Then sez = StringTable.StringTable.rString(143996)
        If GetTypeOptionA().Checked Then sez = StringTable.StringTable.rString(144020)

        ' Boxes that copy another box are set after that box in each case. For example,
        ' vertexX2 copies vertexX1, so moving a copy above its source would copy the old value.
        Select Case sez
            ' A rectangle of web width by height, with its corners listed from the origin up the
            ' left side.
            Case StringTable.StringTable.rString(144038)
                vertexX1.Valore = 0
                vertexY1.Valore = 0
                vertexX2.Valore = 0
                vertexY2.Valore = GetHeightBox().Valore
                vertexX3.Valore = GetWebWidthBox().Valore
                vertexY3.Valore = GetHeightBox().Valore
                vertexX4.Valore = GetWebWidthBox().Valore
                vertexY4.Valore = 0
            ' A T shape: the web stands on y = 0, and a flange of top width spans from height
            ' minus top thickness to the full height.
            Case StringTable.StringTable.rString(144066)
                ' Half-difference and half-sum of the two widths. With top width 60 and web width
                ' 30, vertexX1 is 15 and vertexX7 is 45.
                vertexX1.Valore = GetTopWidthBox().Valore / 2 - GetWebWidthBox().Valore / 2
                vertexY1.Valore = 0
                vertexX2.Valore = vertexX1.Valore
                vertexY2.Valore = GetHeightBox().Valore - GetTopThicknessBox().Valore
                vertexX3.Valore = 0
                vertexY3.Valore = vertexY2.Valore
                vertexX4.Valore = 0
                vertexY4.Valore = GetHeightBox().Valore
                vertexX5.Valore = GetTopWidthBox().Valore
                vertexY5.Valore = GetHeightBox().Valore
                vertexX6.Valore = GetTopWidthBox().Valore
                vertexY6.Valore = vertexY2.Valore
                vertexX7.Valore = GetTopWidthBox().Valore / 2 + GetWebWidthBox().Valore / 2
                vertexY7.Valore = vertexY2.Valore
                vertexX8.Valore = vertexX7.Valore
                vertexY8.Valore = 0
            ' An inverted T: a flange of bottom width from y = 0 to the bottom thickness, with the
            ' web centred on it up to the full height.
            Case StringTable.StringTable.rString(144074)
                vertexX1.Valore = 0
                vertexY1.Valore = 0
                vertexX2.Valore = 0
                vertexY2.Valore = GetBottomThicknessBox().Valore
                ' With bottom width 60 and web width 30, vertexX3 is 15, vertexX5 is 45 and
                ' vertexX7 is 60.
                vertexX3.Valore = GetBottomWidthBox().Valore / 2 - GetWebWidthBox().Valore / 2
                vertexY3.Valore = vertexY2.Valore
                vertexX4.Valore = vertexX3.Valore
                vertexY4.Valore = GetHeightBox().Valore
                vertexX5.Valore = GetBottomWidthBox().Valore / 2 + GetWebWidthBox().Valore / 2
                vertexY5.Valore = vertexY4.Valore
                vertexX6.Valore = vertexX5.Valore
                vertexY6.Valore = vertexY2.Valore
                vertexX7.Valore = GetBottomWidthBox().Valore
                vertexY7.Valore = vertexY2.Valore
                vertexX8.Valore = vertexX7.Valore
                vertexY8.Valore = 0

            ' A section with both flanges, using ten vertex boxes plus GetNumericBox4,
            ' GetNumericBox3, GetNumericBox2 and GetNumericBox15.
            Case StringTable.StringTable.rString(144098)
                ' The branch is chosen so that the half-difference of the top and bottom widths is
                ' never negative. With top 40 and bottom 30, vertexX9 is 5. With top 30 and bottom
                ' 40, vertexX5 is 5.
                If GetTopWidthBox().Valore >= GetBottomWidthBox().Valore Then
                    vertexX1.Valore = 0
                    vertexY1.Valore = GetHeightBox().Valore - GetTopThicknessBox().Valore
                    vertexX2.Valore = 0
                    vertexY2.Valore = GetHeightBox().Valore
                    vertexX3.Valore = GetTopWidthBox().Valore
                    vertexY3.Valore = vertexY2.Valore
                    vertexX4.Valore = vertexX3.Valore
                    vertexY4.Valore = vertexY1.Valore
                    vertexX5.Valore = GetTopWidthBox().Valore / 2 + GetWebWidthBox().Valore / 2
                    vertexY5.Valore = vertexY4.Valore
                    vertexX6.Valore = vertexX5.Valore
                    vertexY6.Valore = GetBottomThicknessBox().Valore
                    vertexX7.Valore = GetTopWidthBox().Valore / 2 + GetBottomWidthBox().Valore / 2
                    vertexY7.Valore = vertexY6.Valore
                    vertexX8.Valore = vertexX7.Valore
                    vertexY8.Valore = 0

                    ' The narrower bottom flange is centred under the wider top, so its left edge
                    ' is offset by half the width difference.
                    vertexX9.Valore = GetTopWidthBox().Valore / 2 - GetBottomWidthBox().Valore / 2
                    GetVertexY9Box().Valore = 0
                    vertexX10.Valore = vertexX9.Valore

                    vertexY10.Valore = vertexY6.Valore
                    ' These four boxes take further x and y values in the same pattern. With top
                    ' 40 and web 20, GetNumericBox4 and GetNumericBox2 become 10, at heights
                    ' vertexY6 and vertexY1.
                    GetNumericBox4().Valore = GetTopWidthBox().Valore / 2 - GetWebWidthBox().Valore / 2
                    GetNumericBox3().Valore = vertexY6.Valore
                    GetNumericBox2().Valore = GetNumericBox4().Valore
                    GetNumericBox15().Valore = vertexY1.Valore
                Else
                    ' Here the bottom flange is the wider one, so it starts at the origin and the
                    ' top flange is centred above it.
                    vertexX1.Valore = 0
                    vertexY1.Valore = 0
                    vertexX2.Valore = 0
                    vertexY2.Valore = GetBottomThicknessBox().Valore
                    vertexX3.Valore = GetBottomWidthBox().Valore / 2 - GetWebWidthBox().Valore / 2
                    vertexY3.Valore = vertexY2.Valore
                    vertexX4.Valore = vertexX3.Valore
                    vertexY4.Valore = GetHeightBox().Valore - GetTopThicknessBox().Valore
                    ' With bottom 40 and top 30, vertexX5 is 5 and vertexX7 is 35.
                    vertexX5.Valore = GetBottomWidthBox().Valore / 2 - GetTopWidthBox().Valore / 2
                    vertexY5.Valore = vertexY4.Valore
                    vertexX6.Valore = vertexX5.Valore
                    vertexY6.Valore = GetHeightBox().Valore
                    vertexX7.Valore = GetBottomWidthBox().Valore / 2 + GetTopWidthBox().Valore / 2
                    vertexY7.Valore = vertexY6.Valore
                    vertexX8.Valore = vertexX7.Valore
                    vertexY8.Valore = vertexY4.Valore

                    vertexX9.Valore = GetBottomWidthBox().Valore / 2 + GetWebWidthBox().Valore / 2
                    GetVertexY9Box().Valore = vertexY4.Valore
                    vertexX10.Valore = vertexX9.Valore

                    vertexY10.Valore = vertexY2.Valore
                    GetNumericBox4().Valore = GetBottomWidthBox().Valore
                    GetNumericBox3().Valore = vertexY2.Valore
                    GetNumericBox2().Valore = GetNumericBox4().Valore
                    GetNumericBox15().Valore = 0
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Every dimension label and box is first made visible, so each call starts from the same state
    ''' whichever layout came before.
    ''' </summary>
    Private Sub ShowLayoutLabels(ByVal e As String)
        DimensionLabel1.Visible = True
        GetTopWidthBox().Visible = True
        DimensionLabel2.Visible = True
        GetWebWidthBox().Visible = True
        DimensionLabel3.Visible = True
        GetBottomWidthBox().Visible = True
        DimensionLabel4.Visible = True
        GetHeightBox().Visible = True
        DimensionLabel5.Visible = True
        GetTopThicknessBox().Visible = True
        DimensionLabel6.Visible = True
        GetBottomThicknessBox().Visible = True

        ' The first key keeps only web width and height, the second hides the bottom-flange pair,
        ' and the third hides the top-flange pair. The relabelled DimensionLabel2 and
        ' DimensionLabel4 get case-specific text.
        Select Case e
            Case StringTable.StringTable.rString(144116)
                DimensionLabel1.Visible = False
                GetTopWidthBox().Visible = False
                DimensionLabel3.Visible = False
                GetBottomWidthBox().Visible = False
                DimensionLabel5.Visible = False
                GetTopThicknessBox().Visible = False
                DimensionLabel6.Visible = False
                GetBottomThicknessBox().Visible = False
                DimensionLabel2.Text = StringTable.StringTable.rString(144144)
                DimensionLabel4.Text = StringTable.StringTable.rString(144166)
            Case StringTable.StringTable.rString(144194)
                DimensionLabel3.Visible = False
                GetBottomWidthBox().Visible = False
                DimensionLabel6.Visible = False
                GetBottomThicknessBox().Visible = False
                DimensionLabel2.Text = StringTable.StringTable.rString(144202)
                DimensionLabel4.Text = StringTable.StringTable.rString(144244)
            Case StringTable.StringTable.rString(144286)
                DimensionLabel1.Visible = False
                GetTopWidthBox().Visible = False
                DimensionLabel5.Visible = False
                GetTopThicknessBox().Visible = False
                DimensionLabel2.Text = StringTable.StringTable.rString(144310)
                DimensionLabel4.Text = StringTable.StringTable.rString(144352)
            ' Any other key, including the empty one, leaves all six dimensions visible.
            Case Else
                DimensionLabel2.Text = StringTable.StringTable.rString(144394)
                DimensionLabel4.Text = StringTable.StringTable.rString(144436)
        End Select

    End Sub


    'Utilizzo delle routine
    Private Sub ClearResults()
        ' Blanks the result label and zeroes the three result boxes.
        Label1.Text = ""
        resultBox1.Valore = 0
        GetNumericBox72().Valore = 0
        GetNumericBox70().Valore = 0
    End Sub
    ''' <summary>
    ''' Shows the first N vertex rows and hides the rest, where N is the vertex count in
    ''' GetNumericBox9.
    ''' </summary>
    Private Sub UpdateVertexRows()
        Dim i As Integer
        For i = 1 To GetNumericBox9().ValoreIntero
            _vertexXBoxes(i).Visible = True
            _vertexYBoxes(i).Visible = True
        Next

        ' When N is 0, the first loop does nothing and this loop hides every row up to
        ' MaxVertexCount.
        For i = (GetNumericBox9().ValoreIntero + 1) To MaxVertexCount
            _vertexXBoxes(i).Visible = False
            _vertexYBoxes(i).Visible = False
        Next

        ' Only counts of 4, 8 and 12 enable the options group. Each count enables just the options
        ' that fit it and clicks a default one.
        Select Case GetNumericBox9().ValoreIntero
            Case 4
                GetOptionsGroup().Enabled = True
                GetSectionOption().Enabled = True
                GetTypeOptionC().Enabled = False
                GetTypeOptionB().Enabled = False
                GetTypeOptionA().Enabled = False
                GetSectionOption().PerformClick()
            Case 8
                GetOptionsGroup().Enabled = True
                GetSectionOption().Enabled = False
                GetTypeOptionC().Enabled = True
                GetTypeOptionB().Enabled = True
                GetTypeOptionA().Enabled = False
                GetTypeOptionC().PerformClick()
            Case 12
                GetOptionsGroup().Enabled = True
                GetSectionOption().Enabled = False
                GetTypeOptionC().Enabled = False
                GetTypeOptionB().Enabled = False
                GetTypeOptionA().Enabled = True
                GetTypeOptionA().PerformClick()
            ' Any other count unchecks every option and disables the group, so ApplyLayout then
            ' finds no checked option.
            Case Else
                GetSectionOption().Checked = False
                GetTypeOptionC().Checked = False
                GetTypeOptionB().Checked = False
                GetTypeOptionA().Checked = False
                GetOptionsGroup().Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Shows the first N bar rows, where N is the bar count in GetNumericBox8, and hides the rows
    ''' from N+1 to MaxBarCount.
    ''' </summary>
    Private Sub UpdateRowVisibility()
        Dim i As Integer
        For i = 1 To GetNumericBox8().ValoreIntero
            _ferriBoxes(i).Visible = True
            _barXBoxes(i).Visible = True
            _barYBoxes(i).Visible = True
        Next

        For i = (GetNumericBox8().ValoreIntero + 1) To MaxBarCount
            _ferriBoxes(i).Visible = False
            _barXBoxes(i).Visible = False
            _barYBoxes(i).Visible = False
        Next
    End Sub
    ''' <summary>
    ''' Sets the enabled state and colour of the calculate and report buttons together.
    ''' </summary>
    Private Sub UpdateCalculateState()

        ' Both buttons are disabled when there are fewer than 3 vertices or all three forces are
        ' zero. For example, 4 vertices with forces 0, 0 and 5 enables them, while 2 vertices
        ' disables them whatever the forces are.
        If (GetNumericBox9().ValoreIntero < 3) OrElse (GetNumericBox6().Valore = 0 And GetNumericBox5().Valore = 0 And GetNumericBox7().Valore = 0) Then
            cmdCalcola.BackColor = Color.WhiteSmoke
            cmdCalcola.Enabled = False
            ActionButton.BackColor = Color.WhiteSmoke
            ActionButton.Enabled = False
        Else
            cmdCalcola.BackColor = Color.LightYellow
            cmdCalcola.Enabled = True
            ActionButton.BackColor = Color.BlanchedAlmond
            ActionButton.Enabled = True
        End If
    End Sub

#End Region

#Region " CALCOLA "

    ''' <summary>
    ''' Runs the geometry check and then RunVerification. A failed check has already shown its own
    ''' message, so only a failed verification shows message 8.
    ''' </summary>
    Private Sub OnCalculateClick(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCalcola.Click

        If ValidateGeometry() = True Then
            If RunVerification() = False Then
                Dialogs.MessageDialogs.ShowOptionMessage(1, 8)
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub

    Private Sub OnReportClick(ByVal sender As Object, ByVal e As EventArgs) Handles ActionButton.Click
        ' Reuses existing results only while _isCalculated is True. Each input handler here sets
        ' it to False, which forces validation and verification to run again before the report.
        If _isCalculated = True Then
            GenerateReport()
        Else
            If ValidateGeometry() = False Then Exit Sub
            If RunVerification() = False Then
                Dialogs.MessageDialogs.ShowOptionMessage(1, 8)
                Exit Sub
            End If
            GenerateReport()
        End If
    End Sub

    Private Sub CloseForm(ByVal sender As Object, ByVal e As EventArgs) Handles cmdEsci.Click
        Close()
    End Sub

    ''' <summary>
    ''' Copies the form's boxes into the contour, bar, force and material fields and builds
    ''' _boundaryPolygon. ValidateGeometry and PointsClearOfEdges rely on what it fills.
    ''' </summary>
    Private Sub CollectInputs()
        '********************************************************
        '     primo step: INPUT DATI SEZIONE DA VERIFICARE
        '********************************************************
        Dim i As Integer

        'Numero punti
        _vertexCount = GetNumericBox9().ValoreIntero

        'Dimensioni archi sezione
        For i = 1 To _vertexCount
            ' The contour arrays are 1-based, and index _vertexCount + 1 must also exist for the
            ' closing copy made below.
            _contourX(i) = _vertexXBoxes(i).Valore
            _contourY(i) = _vertexYBoxes(i).Valore
        Next

        ' The loops below fill the 1-based arrays up to the vertex count and the bar count.
        _barCount = GetNumericBox8().ValoreIntero

        'Caratteristiche e numero armatura elastica
        For i = 1 To _barCount
            ' The bar area is read from the bar row's Area, not from a typed value.
            _barArea(i) = _ferriBoxes(i).Area
            _barX(i) = _barXBoxes(i).Valore
            _barY(i) = _barYBoxes(i).Valore
        Next

        'Caratteristiche di sollecitazione
        Ci(0) = GetNumericBox6().Valore
        Ci(1) = GetNumericBox5().Valore
        Ci(2) = GetNumericBox7().Valore
        ' la verifica e il disegno leggono le stesse sollecitazioni
        _targetForces = Ci : _stressResultants = Ci : _momentValues = Ci

        ' CDbl parses the combo text using the current culture and raises an InvalidCastException
        ' if the text is not numeric.
        _modularRatio = CDbl(modularRatioComboBox.Text)
        _coverDepth = GetCoverBox().Valore
        '----------------------------------------------------

        ' creazione array punti per il poligono chiuso
        _contourX(_vertexCount + 1) = _contourX(1)
        _contourY(_vertexCount + 1) = _contourY(1)
        ' The polygon's point array is 0-based, so point j takes vertex j + 1. Without this shift,
        ' the first vertex would be dropped.
        Dim Poly(0 To _vertexCount - 1) As geoPoint
        Dim j As Integer
        For j = 0 To _vertexCount - 1
            Poly(j) = New geoPoint(_contourX(j + 1), _contourY(j + 1))
        Next j
        ' definizione poligono
        _boundaryPolygon = New geoPolygon(Poly)

    End Sub
    ''' <summary>
    ''' Returns True only when the polygon has a negative signed area and every bar lies inside it
    ''' and clear of the edges. Each failure shows its own message and stops at the first problem.
    ''' </summary>
    Private Function ValidateGeometry() As Boolean
        CollectInputs()

        ' A zero signed area means a degenerate polygon, and a positive one is rejected
        ' separately, so only the negative orientation passes.
        If GetPolygonOrientation(_boundaryPolygon) = 0 Then
            Call Dialogs.MessageDialogs.ShowOptionMessage(1, 6)
            Return False
        End If
        If GetPolygonOrientation(_boundaryPolygon) = 1 Then
            Call Dialogs.MessageDialogs.ShowOptionMessage(1, 7)
            Return False
        End If
        ' Bar containment is checked only after the orientation checks pass.
        If AllPointsInsidePolygon(_boundaryPolygon) = False Then
            Call Dialogs.MessageDialogs.ShowOptionMessage(1, 4)
            Return False
        End If
        If PointsClearOfEdges() = False Then
            Call Dialogs.MessageDialogs.ShowOptionMessage(1, 5)
            Return False
        End If
        Return True ' costruzione poligono ok

    End Function

    ''' <summary>
    ''' Returns 0 for zero signed area, 2 for negative and 1 for positive.
    ''' </summary>
    Private Function GetPolygonOrientation(ByVal poly As geoPolygon) As Byte
        Dim signedArea As Double = poly.AreaConSegno()
        If signedArea = 0 Then
            Return 0
        End If
        If signedArea < 0 Then
            Return 2
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Returns True when there are no bars, and False at the first bar that PtInPolygon does not
    ''' accept.
    ''' </summary>
    Private Function AllPointsInsidePolygon(ByVal poly As geoPolygon) As Boolean
        Dim i As Integer
        Dim pt As geoPoint
        For i = 1 To _barCount
            ' A bar's position is taken from _barX and _barY, the same pair used in
            ' PointsClearOfEdges.
            pt = New geoPoint(_barX(i), _barY(i))
            If Not poly.PtInPolygon(pt, True) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Checks every bar against every contour edge, stopping at the first bar too close to an edge.
    ''' </summary>
    Private Function PointsClearOfEdges() As Boolean
        Dim i, j As Integer
        Dim pt As geoPoint
        For i = 1 To _barCount
            pt = New geoPoint(_barX(i), _barY(i))
            For j = 1 To _vertexCount
                ' A bar fails when ContainsEdge is False for that edge and DistToSegment gives
                ' less than 3. For example, a bar at (5, 2) against an edge from (0, 0) to (30, 0)
                ' gives 2 and fails. ContainsEdge receives the edge endpoints truncated by CInt.
                If Not ContainsEdge(CInt(_contourX(j)), CInt(_contourY(j)), CInt(_contourX(j + 1)), CInt(_contourY(j + 1)), _vertexCount, _contourX, _contourY) AndAlso DistToSegment(_barX(i), _barY(i), _contourX(j), _contourY(j), _contourX(j + 1), _contourY(j + 1)) < 3 Then
                    Return False
                End If
            Next
        Next
        Return True
    End Function

#End Region

End Class
