' Computes a safety coefficient for a section built from concrete layers and eight bar rows under
' an axial force and a bending moment, and draws its interaction domain as an image.
' RunCalculation drives the sequence: VisualizzaCds reads bars, layer geometry, material grades
' and the two actions from the form, converts lengths to millimetres and calls the solver,
' mirroring the section when the moment is negative. The result sets the message labels, and
' ComputeSectionGrids is then called on the curve and result tables that DrawCurves renders.
' BarData, LayerData, ConcreteStrength and SteelStrength are form fields written by VisualizzaCds
' before each solver call, and _diagramBitmap5 holds the image currently shown in
' BoxDisegno_Dominio.
Imports System.Math
Imports System.Drawing.Imaging

Partial Public Class ELST_2_VerSezT
    Inherits System.Windows.Forms.Form

    '== Variabili per la visualizzazione ferri


    Private Sub DrawCurves(ByVal g As Graphics, ByVal curve1 As Double(,), ByVal curve2 As Double(,), ByVal planes1 As Double(,), ByVal planes2 As Double(,), ByVal curve3 As Double(,), ByVal curve4 As Double(,))
        ' Draws the domain chart. In every curve array, column 0 is x and column 1 is y, and
        ' points run from row 1 to the last row, so row 0 is never read. A point maps to pixels as
        ' originX + x * scaleX and originY - y * scaleY, with y flipped because screen y grows
        ' downward. The loop bounds for curve3 and curve4 come from curve1, so those arrays need
        ' at least as many rows as curve1.
        Dim x, x2, x1, margin As Integer
        Dim axisFont, labelFont, tickFont As Font
        Dim padding, boxHeight, drawHeight, i As Integer
        Dim boxWidth As Integer = BoxDisegno_Dominio.Width
        boxHeight = BoxDisegno_Dominio.Height
        margin = 25
        Dim textWidth As Integer
        Dim drawWidth As Integer = boxWidth - 2 * margin
        drawHeight = boxHeight - 2 * margin
        padding = 50
        Dim rangeX, minY, maxY, xAtMinY, xAtMaxY As Double
        Dim lastIndex As Integer = curve1.GetUpperBound(0)
        g.Clear(Color.Gainsboro)
        ' The first row is taken as the rightmost point and the last row as the leftmost. For
        ' example, x running from 800 down to -3200 gives rangeX = 4000. The wider of the two
        ' curves sets the horizontal scale.
        rangeX = Math.Max(curve1(1, 0) - curve1(lastIndex, 0), curve2(1, 0) - curve2(lastIndex, 0))
        Dim numTicks, tickValue, y, y2, y1 As Integer
        Dim axisPen, curvePen, linePen, dashPen, tickPen As Pen
        ' With a 600-pixel-wide box, drawWidth = 550 and 450 pixels are left after padding. For
        ' rangeX = 4000 that gives scaleX = 0.1125.
        Dim scaleX As Double = (drawWidth - 2 * padding) / rangeX
        maxY = 0
        minY = 0
        xAtMaxY = 0
        xAtMinY = 0
        Dim scaleY As Double
        Dim caption As String
        Dim stepValue As Double
        Dim originX, originY As Integer
        ' Both extremes start at 0, so the vertical range always contains the x axis. Because the
        ' comparisons use >= and <=, the last of several equal extremes supplies xAtMaxY or
        ' xAtMinY.
        For i = 1 To lastIndex
            If curve1(i, 1) >= maxY Then
                maxY = curve1(i, 1)
                xAtMaxY = curve1(i, 0)
            End If
            If curve2(i, 1) <= minY Then
                minY = curve2(i, 1)
                xAtMinY = curve2(i, 0)
            End If
        Next i
        scaleY = (drawHeight - 2 * padding) / (maxY - minY)
        ' This places the first point of curve1 at padding inside the right margin. Continuing the
        ' example, originX = 600 - 90 - 25 - 50 = 435, and the leftmost point (-3200) lands at 435
        ' - 360 = 75, which is margin + padding.
        originX = boxWidth - CInt(curve1(1, 0) * scaleX) - margin - padding
        ' This puts maxY at margin + padding from the top, so the curves fill the vertical space
        ' between the paddings.
        originY = margin + padding + CInt(maxY * scaleY)

        '=== Assi
        axisPen = New Pen(Color.Black, 3)
        axisPen.EndCap = Drawing2D.LineCap.ArrowAnchor
        axisFont = New Font(StringTable.StringTable.GetString(160404), 12, GraphicsUnit.Pixel)
        ' The horizontal axis spans the full drawing width at originY. The vertical axis is drawn
        ' from drawHeight up to margin, so the arrow cap, which goes on the second point, ends up
        ' at the top.
        g.DrawLine(axisPen, margin, originY, margin + drawWidth, originY)
        g.DrawString(StringTable.StringTable.GetString(160420), axisFont, Brushes.Red, margin + drawWidth - 25, originY - 35)
        g.DrawLine(axisPen, originX, drawHeight, originX, margin)
        g.DrawString(StringTable.StringTable.GetString(160436), axisFont, Brushes.Red, originX + 5, margin - 10)
        axisPen.Dispose()
        axisFont.Dispose()

        '=== Tacche sull'asse orizzontale
        tickPen = New Pen(Color.Red, 1)
        tickFont = New Font(StringTable.StringTable.GetString(160456), 9, GraphicsUnit.Pixel)
        numTicks = 8
        ' The step is an eighth of the leftmost x, rounded up to the next value in the table. For
        ' example, -3200 gives 400, which stays 400 and is 45 pixels at scaleX 0.1125.
        stepValue = -curve1(lastIndex, 0) / numTicks
        Select Case stepValue
            Case Is <= 10
                stepValue = 10
            Case Is <= 100
                stepValue = 100
            Case Is <= 200
                stepValue = 200
            Case Is <= 400
                stepValue = 400
            Case Is <= 500
                stepValue = 500
            Case Is <= 800
                stepValue = 800
            Case Is <= 1000
                stepValue = 1000
            Case Is <= 2000
                stepValue = 2000
            Case Is <= 5000
                stepValue = 5000
            Case Else
                stepValue = 10000
        End Select
        ' Coarser steps until the pixel step is at least 1.
        Do While CInt(stepValue * scaleX) < 1
            stepValue = stepValue * 10
        Loop
        x = originX
        Dim textSize As SizeF
        ' Ticks run right from the origin; tickValue starts at the Integer default of 0. The
        ' origin is skipped so that no "0" label is drawn over the axis crossing, and each label
        ' is centred on its tick using its measured width.
        Do While x < boxWidth - margin
            If x <> originX Then
                g.DrawLine(tickPen, x, originY - 5, x, originY + 5)
                caption = tickValue.ToString()
                textSize = g.MeasureString(caption, tickFont)
                textWidth = CInt(textSize.Width)
                g.DrawString(caption, tickFont, Brushes.Red, CInt(x - textWidth / 2), originY + 5)
            End If
            tickValue = tickValue + CInt(stepValue)
            x = x + CInt(stepValue * scaleX)
        Loop
        x = originX
        tickValue = 0
        ' The leftward loop counts negative values and stops 50 pixels inside the left margin,
        ' leaving room for the axis labels there.
        Do While x > margin + 50
            If x <> originX Then
                g.DrawLine(tickPen, x, originY - 5, x, originY + 5)
                caption = tickValue.ToString()
                textSize = g.MeasureString(caption, tickFont)
                textWidth = CInt(textSize.Width)
                g.DrawString(caption, tickFont, Brushes.Red, CInt(x - textWidth / 2), originY + 5)
            End If
            tickValue = tickValue - CInt(stepValue)
            x = x - CInt(stepValue * scaleX)
        Loop

        '=== Tacche sull'asse verticale
        stepValue = Math.Max(maxY, -minY) / numTicks
        Select Case stepValue
            Case Is <= 10
                stepValue = 10
            Case Is <= 50
                stepValue = 50
            Case Is <= 100
                stepValue = 100
            Case Is <= 200
                stepValue = 200
            Case Is <= 400
                stepValue = 400
            Case Is <= 500
                stepValue = 500
            Case Is <= 800
                stepValue = 800
            Case Is <= 1000
                stepValue = 1000
            Case Is <= 2000
                stepValue = 2000
            Case Is <= 5000
                stepValue = 5000
            Case Else
                stepValue = 10000
        End Select
        Do While CInt(stepValue * scaleY) < 1
            stepValue = stepValue * 10
        Loop
        y = originY
        tickValue = 0
        ' Moving up reduces y while the labelled value grows, so the two counters change in
        ' opposite directions. The same 1-pixel guard above keeps the loop moving.
        Do While y >= margin
            If y <> originY Then
                g.DrawLine(tickPen, originX - 5, y, originX + 5, y)
                caption = tickValue.ToString()
                g.DrawString(caption, tickFont, Brushes.Red, originX + 5, y)
            End If
            y = y - CInt(stepValue * scaleY)
            tickValue = tickValue + CInt(stepValue)
        Loop
        tickValue = 0
        y = originY
        ' The downward ticks stop 25 pixels above the bottom margin, clear of the legend lines
        ' drawn near the bottom edge.
        Do While y < boxHeight - margin - 25
            If y <> originY Then
                g.DrawLine(tickPen, originX - 5, y, originX + 5, y)
                caption = tickValue.ToString()
                g.DrawString(caption, tickFont, Brushes.Red, originX + 5, y)
            End If
            tickValue = tickValue - CInt(stepValue)
            y = y + CInt(stepValue * scaleY)
        Loop
        tickPen.Dispose()
        tickFont.Dispose()

        '=== Curve del dominio
        curvePen = New Pen(Color.Blue, 2)
        ' Each loop joins consecutive rows, so lastIndex points give lastIndex - 1 segments.
        For i = 1 To lastIndex - 1
            x1 = CInt(originX + curve1(i, 0) * scaleX)
            x2 = CInt(originX + curve1(i + 1, 0) * scaleX)
            y1 = CInt(originY - curve1(i, 1) * scaleY)
            y2 = CInt(originY - curve1(i + 1, 1) * scaleY)
            g.DrawLine(curvePen, x1, y1, x2, y2)
        Next i
        For i = 1 To lastIndex - 1
            x1 = CInt(originX + curve2(i, 0) * scaleX)
            x2 = CInt(originX + curve2(i + 1, 0) * scaleX)
            y1 = CInt(originY - curve2(i, 1) * scaleY)
            y2 = CInt(originY - curve2(i + 1, 1) * scaleY)
            g.DrawLine(curvePen, x1, y1, x2, y2)
        Next i
        ' Only the colour changes, so curve3 and curve4 are drawn with the same 2-pixel pen in a
        ' second colour.
        curvePen.Color = Color.DarkSeaGreen
        For i = 1 To lastIndex - 1
            x1 = CInt(originX + curve3(i, 0) * scaleX)
            x2 = CInt(originX + curve3(i + 1, 0) * scaleX)
            y1 = CInt(originY - curve3(i, 1) * scaleY)
            y2 = CInt(originY - curve3(i + 1, 1) * scaleY)
            g.DrawLine(curvePen, x1, y1, x2, y2)
        Next i
        For i = 1 To lastIndex - 1
            x1 = CInt(originX + curve4(i, 0) * scaleX)
            x2 = CInt(originX + curve4(i + 1, 0) * scaleX)
            y1 = CInt(originY - curve4(i, 1) * scaleY)
            y2 = CInt(originY - curve4(i + 1, 1) * scaleY)
            g.DrawLine(curvePen, x1, y1, x2, y2)
        Next i
        curvePen.Dispose()

        '=== Limiti superiori
        linePen = New Pen(Color.Black, 2)
        labelFont = New Font(StringTable.StringTable.GetString(160472), 9, GraphicsUnit.Pixel)
        linePen.DashStyle = Drawing2D.DashStyle.Dot
        ' Rows 0 and 5 of planes1 give only x positions for dotted verticals, rows 1 to 4 give end
        ' points of rays from the origin, and row 6 is handled separately below.
        x = CInt(originX + planes1(0, 0) * scaleX)
        g.DrawLine(linePen, x, originY, x, margin)
        x = CInt(originX + planes1(5, 0) * scaleX)
        g.DrawLine(linePen, x, originY, x, margin)
        For i = 1 To 4
            x = CInt(originX + planes1(i, 0) * scaleX)
            y = CInt(originY - planes1(i, 1) * scaleY)
            g.DrawLine(linePen, originX, originY, x, y)
        Next i
        ' Row 6 becomes a solid blue line from mid-height to the top margin. It is labelled with
        ' its x value, formatted with a format string from the string table.
        x = CInt(originX + planes1(6, 0) * scaleX)
        linePen.Color = Color.Blue
        linePen.Width = 2
        g.DrawLine(linePen, x, CInt(boxHeight / 2), x, margin)
        caption = planes1(6, 0).ToString(StringTable.StringTable.GetString(160488))
        textSize = g.MeasureString(caption, labelFont)
        textWidth = CInt(textSize.Width)
        g.DrawString(caption, labelFont, Brushes.Blue, CInt(x - textWidth / 2), margin - 15)

        '=== Limiti inferiori
        linePen.Color = Color.Black
        linePen.DashStyle = Drawing2D.DashStyle.Dot
        linePen.Width = 2
        ' planes2 uses the same row layout as planes1, but its lines go down to drawHeight. Its
        ' row 6 label is still placed at the top, at margin - 15.
        x = CInt(originX + planes2(0, 0) * scaleX)
        g.DrawLine(linePen, x, originY, x, drawHeight)
        x = CInt(originX + planes2(5, 0) * scaleX)
        g.DrawLine(linePen, x, originY, x, drawHeight)
        For i = 1 To 4
            x = CInt(originX + planes2(i, 0) * scaleX)
            y = CInt(originY - planes2(i, 1) * scaleY)
            g.DrawLine(linePen, originX, originY, x, y)
        Next i
        x = CInt(originX + planes2(6, 0) * scaleX)
        linePen.Color = Color.Blue
        linePen.Width = 2
        g.DrawLine(linePen, x, CInt(boxHeight / 2), x, drawHeight)
        caption = planes2(6, 0).ToString(StringTable.StringTable.GetString(160494))
        textSize = g.MeasureString(caption, labelFont)
        textWidth = CInt(textSize.Width)
        g.DrawString(caption, labelFont, Brushes.Blue, CInt(x - textWidth / 2), margin - 15)

        '=== Frecce e legenda
        linePen.Width = 2
        linePen.DashStyle = Drawing2D.DashStyle.Solid
        linePen.StartCap = Drawing2D.LineCap.ArrowAnchor
        linePen.EndCap = Drawing2D.LineCap.ArrowAnchor
        linePen.Color = Color.Chartreuse
        ' The chartreuse arrows span rows 2 to 0 of each limit table, at margin + 10 above and at
        ' drawHeight below. A third copy at the bottom left serves as the legend sample beside its
        ' caption.
        x2 = CInt(originX + planes1(0, 0) * scaleX)
        x1 = CInt(originX + planes1(2, 0) * scaleX)
        g.DrawLine(linePen, x1, margin + 10, x2, margin + 10)
        x2 = CInt(originX + planes2(0, 0) * scaleX)
        x1 = CInt(originX + planes2(2, 0) * scaleX)
        g.DrawLine(linePen, x1, drawHeight, x2, drawHeight)
        g.DrawLine(linePen, margin, boxHeight - 10, margin + 100, boxHeight - 10)
        g.DrawString(StringTable.StringTable.GetString(160500), labelFont, Brushes.Black, margin + 110, boxHeight - 15)
        linePen.Color = Color.Yellow
        ' The yellow arrows span rows 5 to 2 in the same way, with their legend sample 10 pixels
        ' above the chartreuse one.
        x1 = CInt(originX + planes1(5, 0) * scaleX)
        x2 = CInt(originX + planes1(2, 0) * scaleX)
        g.DrawLine(linePen, x1, margin + 10, x2, margin + 10)
        x1 = CInt(originX + planes2(5, 0) * scaleX)
        x2 = CInt(originX + planes2(2, 0) * scaleX)
        g.DrawLine(linePen, x1, drawHeight, x2, drawHeight)
        g.DrawLine(linePen, margin, boxHeight - 20, margin + 100, boxHeight - 20)
        g.DrawString(StringTable.StringTable.GetString(160554), labelFont, Brushes.Black, margin + 110, boxHeight - 25)

        '=== Valori estremi
        linePen.Color = Color.Blue
        ' Short ticks mark the first and last x of curve1 on the axis. The last label is shifted
        ' left by its own width so that it ends at its tick.
        x = CInt(originX + curve1(1, 0) * scaleX)
        g.DrawLine(linePen, x, originY - 5, x, originY + 5)
        caption = curve1(1, 0).ToString(StringTable.StringTable.GetString(160598))
        g.DrawString(caption, labelFont, Brushes.Blue, x, originY - 15)
        x = CInt(originX + curve1(lastIndex, 0) * scaleX)
        g.DrawLine(linePen, x, originY - 5, x, originY + 5)
        caption = curve1(lastIndex, 0).ToString(StringTable.StringTable.GetString(160604))
        textSize = g.MeasureString(caption, labelFont)
        textWidth = CInt(textSize.Width)
        g.DrawString(caption, labelFont, Brushes.Blue, x - textWidth, originY - 15)
        linePen.Color = Color.Red
        ' The maxY label goes 15 pixels above its point and the minY label 5 pixels below, so that
        ' each sits outside the curve.
        x = CInt(originX + xAtMaxY * scaleX)
        y = CInt(originY - maxY * scaleY)
        caption = maxY.ToString(StringTable.StringTable.GetString(160610))
        g.DrawString(caption, labelFont, Brushes.Blue, x, y - 15)
        x = CInt(originX + xAtMinY * scaleX)
        y = CInt(originY - minY * scaleY)
        caption = minY.ToString(StringTable.StringTable.GetString(160616))
        g.DrawString(caption, labelFont, Brushes.Blue, x, y + 5)
        linePen.Dispose()
        labelFont.Dispose()

        '=== Punto di sollecitazione
        dashPen = New Pen(Color.Red, 1)
        dashPen.DashStyle = Drawing2D.DashStyle.Dash
        ' The load point uses NoteInputBox1 on x and NoteInputBox2 on y, the same values
        ' VisualizzaCds reads as N_a and M_a. Dashed lines project the point onto both axes, and a
        ' dot 8 pixels wide marks it.
        x = CInt(originX + GetNoteInputBox1().Valore * scaleX)
        y = CInt(originY - GetNoteInputBox2().Valore * scaleY)
        g.DrawLine(dashPen, x, originY, x, y)
        g.DrawLine(dashPen, x, y, originX, y)
        g.FillEllipse(Brushes.Blue, x - 4, y - 4, 8, 8)
        dashPen.Dispose()
    End Sub

    Private Sub RunCalculation()
        '-----------
        ' Calcola il coefficiente di sicurezza e disegna il dominio
        '-----------
        Dim causaErrore As Integer = 0
        Dim g As Graphics
        Dim cds As Double
        ' When VisualizzaCds returns early (both actions zero), cds keeps its initial 0, so
        ' _hasResults stays False below.
        TargetValue = VisualizzaCds(causaErrore, cds)
        _isCalculated = True
        _hasResults = False
        ' The three branches set the same value and the same cds test and differ only in the
        ' message chosen by the sign of the moment. _hasResults is set only when cds >= 1.
        Select Case GetNoteInputBox2().Valore
            Case 0
                GetInputBox7().Valore = TargetValue
                MessageLabel.Text = StringTable.StringTable.GetString(160622)
                If cds >= 1 Then
                    _hasResults = True
                End If
            Case Is < 0
                GetInputBox7().Valore = TargetValue
                MessageLabel.Text = StringTable.StringTable.GetString(160688)
                If cds >= 1 Then
                    _hasResults = True
                End If
            Case Is > 0
                GetInputBox7().Valore = TargetValue
                MessageLabel.Text = StringTable.StringTable.GetString(160754)
                If cds >= 1 Then
                    _hasResults = True
                End If
        End Select

        ' When the coefficient is below 1, the result box and the message are hidden and Label1
        ' turns red.
        If _hasResults Then
            CType(GetInputBox7(), Control).Visible = True
            MessageLabel.Visible = True
            Label1.ForeColor = Color.Blue
            Label1.Text = StringTable.StringTable.GetString(160820)
        Else
            CType(GetInputBox7(), Control).Visible = False
            MessageLabel.Visible = False
            Label1.ForeColor = Color.Red
            Label1.Text = StringTable.StringTable.GetString(160874)
        End If

        ' Both calls receive the same two result tables; the second passes curve tables 3 and 4
        ' and True.
        ComputeSectionGrids(_curveTable1, _curveTable2, _resultTable1, _resultTable2, False)
        ComputeSectionGrids(_curveTable3, _curveTable4, _resultTable1, _resultTable2, True)
        ' The new bitmap is assigned to the PictureBox before the old one is disposed, so the
        ' control never shows a disposed image.
        Dim previousBitmap As Image = _diagramBitmap5
        _diagramBitmap5 = New Bitmap(BoxDisegno_Dominio.Width, BoxDisegno_Dominio.Height, Imaging.PixelFormat.Format32bppPArgb)
        g = Graphics.FromImage(_diagramBitmap5)
        DrawCurves(g, _curveTable1, _curveTable2, _resultTable1, _resultTable2, _curveTable3, _curveTable4)
        g.Dispose()
        BoxDisegno_Dominio.Image = _diagramBitmap5            'strumento stampa su Picturebox
        If previousBitmap IsNot Nothing Then previousBitmap.Dispose()
        '------------
        My.Computer.Clipboard.SetImage(_diagramBitmap5)        'Copio l'immagine negli appunti
        ' Switches the tab control to index 1 after each run.
        MainTabs.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Returns the solver's result value and passes cds and causaErrore back through ByRef. It
    ''' returns 0, leaving cds unchanged, when both actions are zero.
    ''' </summary>
    Private Function VisualizzaCds(ByRef causaErrore As Integer, ByRef cds As Double) As Double
        '---------------
        ' Routine di calcolo coeff. di sicurezza
        '---------------
        Dim dummy, E_cu2, E_c2, Eu_max, TOL, fcd As Double
        Dim formaC, formaS As Integer
        Dim fyd, fyk As Double
        Dim i, j As Integer
        Dim M_a, N_a As Double
        Dim nStriscie As Integer
        Dim A, risultato As Double

        '=== Impostazione geometria
        For i = 0 To 7
            BarData(i, 0) = _ferriBoxes(i).Area * 100       'converto area in mm
            BarData(i, 1) = _numericBoxes(i).Valore * 10    'converto in mm
        Next i

        '=== GEOMETRIA STRATI
        Dim barreRibaltate As Double(,)
        Dim altezzaTot As Double
        Dim stratiRibaltati As Double(,)

        ' In every case, the last column of the layer heights adds up to InputBox3 × 10. Each
        ' layer's first two columns hold the same value. A _selectedType matching none of the
        ' cases leaves LayerData as it was.
        Select Case _selectedType
            Case "Rettangolare"
                ReDim LayerData(0, 2)           '1 solo strato
                LayerData(0, 0) = GetInputBox5().Valore * 10
                LayerData(0, 1) = GetInputBox5().Valore * 10
                LayerData(0, 2) = GetInputBox3().Valore * 10
            Case "Bretella doppia"
                ReDim LayerData(1, 2)    '2 strati
                LayerData(0, 0) = GetInputBox6().Valore * 10
                LayerData(0, 1) = GetInputBox6().Valore * 10
                LayerData(0, 2) = GetInputBox2().Valore * 10
                LayerData(1, 0) = GetInputBox5().Valore * 10
                LayerData(1, 1) = GetInputBox5().Valore * 10
                ' For example, InputBox3 = 50 and InputBox2 = 12 give a 120 mm first layer and a
                ' 380 mm second layer, 500 mm in total.
                LayerData(1, 2) = (GetInputBox3().Valore - GetInputBox2().Valore) * 10
            Case "Bretella singola"
                ReDim LayerData(1, 2)   '2 strati
                LayerData(0, 0) = GetInputBox5().Valore * 10
                LayerData(0, 1) = GetInputBox5().Valore * 10
                LayerData(0, 2) = (GetInputBox3().Valore - GetInputBox1().Valore) * 10
                LayerData(1, 0) = GetInputBox4().Valore * 10
                LayerData(1, 1) = GetInputBox4().Valore * 10
                LayerData(1, 2) = GetInputBox1().Valore * 10
            Case "Triplo filare"
                ReDim LayerData(2, 2)   '3 strati
                LayerData(0, 0) = GetInputBox6().Valore * 10
                LayerData(0, 1) = GetInputBox6().Valore * 10
                LayerData(0, 2) = GetInputBox2().Valore * 10
                LayerData(1, 0) = GetInputBox5().Valore * 10
                LayerData(1, 1) = GetInputBox5().Valore * 10
                LayerData(1, 2) = (GetInputBox3().Valore - GetInputBox2().Valore - GetInputBox1().Valore) * 10
                LayerData(2, 0) = GetInputBox4().Valore * 10
                LayerData(2, 1) = GetInputBox4().Valore * 10
                LayerData(2, 2) = GetInputBox1().Valore * 10
        End Select


        '=== Sollecitazioni
        M_a = GetNoteInputBox2().Valore
        N_a = GetNoteInputBox1().Valore
        '== Calcolo Resistenza di progetto
        A = CDbl(cboTipoDiCls.Text.Substring(4, 2))
        ' Example: A = 25 gives fcd = 0.7055 × 25 / 1.6 ≈ 11.02, so ConcreteStrength ≈ 0.01102.
        fcd = 0.7054999999999999 * A / 1.6
        ConcreteStrength = fcd / 1000
        fyk = LookupFactor(cboTipoDiFerro.Text)
        ' Example: fyk = 450 gives fyd ≈ 391.3 and SteelStrength ≈ 0.3913.
        fyd = fyk / 1.15
        SteelStrength = fyd / 1000
        ' With no action at all, only the error dialog is shown and the solver is skipped.
        If M_a = 0 AndAlso N_a = 0 Then
            Dialogs.MessageDialogs.ShowErrorDetail(5, 1)
        Else
            '
            dummy = 0
            Eu_max = 0.01
            E_cu2 = 0.0035
            E_c2 = 0.002
            '==========================================================================
            '                       IMPOSTAZIONE CAMPIONATURA
            '==========================================================================
            formaC = 1
            formaS = 1
            '
            TOL = 0.01              'tolleranza
            '
            nStriscie = 40
            risultato = 0
            '==========================================================================
            If M_a >= 0 Then
                ' A non-negative moment uses the section as entered. The solver's return value
                ' becomes cds, and risultato is what this function returns.
                cds = Valuation.Engine.PricingMath.SolveForParameter(causaErrore, risultato, LayerData, BarData, M_a, N_a, ConcreteStrength, SteelStrength, SteelModulus, dummy, Eu_max, E_cu2, E_c2, formaC, formaS, TOL, nStriscie)
            ElseIf M_a < 0 Then
                '=== Momento negativo: sezione ribaltata
                M_a = -M_a
                ' For a negative moment, the section is turned over: the layers are copied in
                ' reverse order and the moment is made positive.
                stratiRibaltati = New Double(LayerData.GetUpperBound(0), 2) {}
                j = 0
                For i = LayerData.GetUpperBound(0) To 0 Step -1
                    stratiRibaltati(j, 0) = LayerData(i, 0)
                    stratiRibaltati(j, 1) = LayerData(i, 1)
                    stratiRibaltati(j, 2) = LayerData(i, 2)
                    j = j + 1
                Next i
                altezzaTot = 0
                For i = 0 To LayerData.GetUpperBound(0)
                    altezzaTot = altezzaTot + LayerData(i, 2)
                Next i
                barreRibaltate = New Double(7, 1) {}
                j = 0
                ' Bar rows are copied in reverse, so row 0 here comes from row 7 of BarData.
                For i = 7 To 0 Step -1
                    barreRibaltate(j, 0) = BarData(i, 0)
                    ' Bar positions are measured from the other face. For example, a bar at 40 mm
                    ' in a 500 mm section moves to 460 mm.
                    barreRibaltate(j, 1) = altezzaTot - BarData(i, 1)
                    j = j + 1
                Next i
                For i = 0 To 3
                    ' Each pass pairs row i with row 7 - i, so i = 0 to 3 reaches each of the
                    ' eight rows exactly once.
                    Formatting.NumberFormatter.Swap(barreRibaltate(i, 0), barreRibaltate(7 - i, 0))
                    Formatting.NumberFormatter.Swap(barreRibaltate(i, 1), barreRibaltate(7 - i, 1))
                Next i
                cds = Valuation.Engine.PricingMath.SolveForParameter(causaErrore, risultato, stratiRibaltati, barreRibaltate, M_a, N_a, ConcreteStrength, SteelStrength, SteelModulus, dummy, Eu_max, E_cu2, E_c2, formaC, formaS, TOL, nStriscie)
                ' The result is negated so that its sign matches the original negative moment.
                risultato = -risultato
            End If
            Return risultato
        End If
        Return 0
    End Function

End Class
