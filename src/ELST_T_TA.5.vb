' Paints a cross-section diagram onto a Graphics surface: the background, the section outline,
' horizontal markers for eight area/depth entries, an optional dashed reference line, and stress
' profiles scaled to fixed pixel lengths. Its inputs are the form fields _reinforcementValues
' (geometry, areas and depths), _resultValues (reference depth, edge and bar stresses),
' _pixelScale and _drawOrigin. Colours come from comparing stresses with _limitStress and
' _steelStressLimit. The origin shift made at the start is undone at the end. One pen is reused
' and restyled across the stress sections, so the order of those sections matters.
Partial Public Class ELST_T_TA
    Inherits Form

    Private Sub DrawChart(ByVal e As System.Drawing.Graphics, ByVal s As Short)
        Dim ApprSolo As Boolean
        Dim Quota(8) As Integer
        Dim Aree(8) As Double

        ' s = 0 picks a grey background; any other value picks a pale yellow one.
        If s = 0 Then e.Clear(Color.Gainsboro) Else e.Clear(Color.LightGoldenrodYellow)
        ' All later coordinates are relative to _drawOrigin; the ResetTransform at the end undoes
        ' this shift.
        e.TranslateTransform(Me._drawOrigin.X, Me._drawOrigin.Y)

        'asta mistura
        Dim PenAsta As New System.Drawing.Pen(Color.Brown, 1.0F)
        ' The vertical axis at x = 500 runs from the top edge down to the depth
        ' _reinforcementValues(4) in pixels, and every stress profile below is measured from this
        ' line.
        e.DrawLine(PenAsta, 500, 0, 500, CInt(_reinforcementValues(4) * _pixelScale))
        'asta reazione
        If _resultValues(1) = -1 Then
            Select Case _resultValues(2)
                Case 0
                    Formatting.NumberFormatter.DrawSection(e, _cornerPoints, _pixelScale)
                Case Else
                    Formatting.NumberFormatter.DrawSectionColored(e, _cornerPoints, Color.White, _pixelScale, True)
            End Select
        Else
            ' ApprSolo is set only here, so it stays False on the -1 path; the edge-stress branch
            ' for a non-negative _resultValues(1) depends on it.
            If _resultValues(2) <> 0 Then ApprSolo = True Else ApprSolo = False
            Formatting.NumberFormatter.DrawSectionWithAxis(e, _cornerPoints, _pixelScale, _resultValues(1), ApprSolo)
        End If

        ' Half the larger of _reinforcementValues(1) and (3), in pixels: widths 30 and 40 at scale
        ' 5 give 100, so each marker spans x = 90 to 110 and its arrow starts at 210.
        Dim centerX As Integer = Math.Max(_reinforcementValues(1), _reinforcementValues(3)) / 2 * _pixelScale

        'carichi orrizontale
        Dim k As Integer = 0
        ' Eight area/depth pairs: the area sits at odd index i and its depth at i + 1, so i = 7
        ' reads indices 7 and 8. Element 0 of Quota and Aree stays unused.
        For i As Integer = 7 To 21 Step 2
            k += 1
            ' Depths are converted to pixels here, while areas keep their raw value because they
            ' become label text.
            Quota(k) = _reinforcementValues(i + 1) * _pixelScale
            Aree(k) = _reinforcementValues(i)
        Next i

        Dim ordCar As Integer = 1
        Do While ordCar <= 8
            ' A zero area skips the entry, so unused slots draw nothing.
            If Aree(ordCar) <> 0 Then
                Using LoadPen As New System.Drawing.Pen(Color.Black, 5.0F)
                    e.DrawLine(LoadPen, centerX - 10, Quota(ordCar), centerX + 10, Quota(ordCar))
                End Using
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point(2 * centerX + 10, Quota(ordCar)), New Point(centerX, Quota(ordCar)), Aree(ordCar).ToString(StringTable.StringTable.GetString(180132)), True, 10, True)
            End If
            ordCar += 1
        Loop

        '------------ RECALL
        If _resultValues(1) >= 0 Then
            Dim Recall As New System.Drawing.Pen(Color.Red, 2.0F)
            Recall.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
            ' The line runs from x = -15 to 650, so it crosses both the section and the stress
            ' profiles around x = 500.
            e.DrawLine(Recall, -15, CInt(_resultValues(1) * _pixelScale), 650, CInt(_resultValues(1) * _pixelScale))
            GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point(620, CInt(_resultValues(1) * _pixelScale) - 20), New Point(620, CInt(_resultValues(1) * _pixelScale)), StringTable.StringTable.GetString(180138), True, 9, StringTable.StringTable.GetString(180164))
            Recall.Dispose()
        End If
        '------------------------------------------------------------------------------

        'N verticali
        Dim maxN As Double = Math.Max(Math.Abs(_resultValues(2)), Math.Abs(_resultValues(3)))
        ' scalaN makes the larger edge value 150 px long: edges -6 and 3 give scalaN = 25, hence
        ' bars of 150 and 75 px. If both edges are zero, every bar has zero length.
        Dim scalaN As Double = If(maxN > 0, 150.0 / maxN, 0.0)
        'carico verticale di mistura
        Dim scalaBT As Double = 150.0 / (Math.Abs(_resultValues(13)))

        Select Case _resultValues(1)
            Case Is >= 0
                PenAsta.Width = 2.0F
                ' With ApprSolo the top-edge value is drawn and joined by a dashed line back to
                ' the axis at the reference depth, which gives a triangle; otherwise the
                ' bottom-edge value is used in the same way.
                If ApprSolo = True Then
                    If Math.Abs(_resultValues(2)) <= _limitStress Then PenAsta.Color = Color.Black Else PenAsta.Color = Color.Red
                    e.DrawLine(PenAsta, 500, 0, 500 + CInt(Math.Abs(_resultValues(2)) * scalaN), 0)
                    PenAsta.Color = Color.Blue
                    PenAsta.Width = 2.0F
                    PenAsta.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                    e.DrawLine(PenAsta, 500 + CInt(Math.Abs(_resultValues(2)) * scalaN), 0, 500, CInt(_resultValues(1) * _pixelScale))
                    GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500, 0), New Point(500 + CInt(Math.Abs(_resultValues(2)) * scalaN), 0), _resultValues(2).ToString(StringTable.StringTable.GetString(180180)), True, 9, False, StringTable.StringTable.GetString(180186))
                Else
                    If Math.Abs(_resultValues(3)) <= _limitStress Then PenAsta.Color = Color.Black Else PenAsta.Color = Color.Red
                    e.DrawLine(PenAsta, 500, CInt(_reinforcementValues(4) * _pixelScale), 500 + CInt(Math.Abs(_resultValues(3)) * scalaN), CInt(_reinforcementValues(4) * _pixelScale))
                    PenAsta.Color = Color.Blue
                    PenAsta.Width = 2.0F
                    PenAsta.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                    e.DrawLine(PenAsta, 500 + CInt(Math.Abs(_resultValues(3)) * scalaN), CInt(_reinforcementValues(4) * _pixelScale), 500, CInt(_resultValues(1) * _pixelScale))
                    GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500, _reinforcementValues(4) * _pixelScale), New Point(500 + CInt(Math.Abs(_resultValues(3)) * scalaN), _reinforcementValues(4) * _pixelScale), _resultValues(3).ToString(StringTable.StringTable.GetString(180196)), False, 9, False, StringTable.StringTable.GetString(180202))
                End If
            Case Else
                ' With no reference depth, the edge profile is drawn only when
                ' _reinforcementValues(24) is negative. The bar-stress section below uses the
                ' opposite test, so exactly one of the two appears.
                If _reinforcementValues(24) >= 0 Then Exit Select
                PenAsta.Width = 2.0F
                If Math.Abs(_resultValues(2)) <= _limitStress Then PenAsta.Color = Color.Black Else PenAsta.Color = Color.Red
                e.DrawLine(PenAsta, 500, 0, 500 + CInt(Math.Abs(_resultValues(2)) * scalaN), 0)
                If Math.Abs(_resultValues(3)) <= _limitStress Then PenAsta.Color = Color.Black Else PenAsta.Color = Color.Red
                e.DrawLine(PenAsta, 500, CInt(_reinforcementValues(4) * _pixelScale), 500 + CInt(Math.Abs(_resultValues(3)) * scalaN), CInt(_reinforcementValues(4) * _pixelScale))
                PenAsta.Color = Color.Blue
                PenAsta.Width = 2.0F
                PenAsta.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                ' The dashed line joins the ends of the bottom and top bars, closing a trapezoid
                ' instead of returning to the axis.
                e.DrawLine(PenAsta, 500 + CInt(Math.Abs(_resultValues(3)) * scalaN), CInt(_reinforcementValues(4) * _pixelScale), 500 + CInt(Math.Abs(_resultValues(2)) * scalaN), 0)
                ' Zero edge values get no dimension, so zero-length bars carry no label.
                If _resultValues(2) <> 0 Then GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500, 0), New Point(500 + CInt(Math.Abs(_resultValues(2)) * scalaN), 0), _resultValues(2).ToString(StringTable.StringTable.GetString(180212)), True, 9, False, StringTable.StringTable.GetString(180218))
                If _resultValues(3) <> 0 Then GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500, _reinforcementValues(4) * _pixelScale), New Point(500 + CInt(Math.Abs(_resultValues(3)) * scalaN), _reinforcementValues(4) * _pixelScale), _resultValues(3).ToString(StringTable.StringTable.GetString(180228)), False, 9, False, StringTable.StringTable.GetString(180234))
        End Select

        ' Both branches above leave PenAsta dashed, so resetting it here keeps the bar lines
        ' solid. Its width stays 2 after either profile, but it is still 1 when the profile was
        ' skipped by Exit Select.
        PenAsta.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid


        'carichi verticali
        Select Case _resultValues(1) 'Deflusso
            Case Is >= 0           'deflusso 1
                For i As Integer = 1 To 8
                    ' With a reference level, a bar stress is drawn only when it equals
                    ' _maxBarStress exactly, and its colour is judged from _maxBarStress against
                    ' _steelStressLimit.
                    If _resultValues(3 + i) = _maxBarStress Then
                        If Math.Abs(_maxBarStress) <= _steelStressLimit Then _
                             PenAsta.Color = Color.Black Else PenAsta.Color = Color.Red
                        ' Index 2*i+5 is the area and 2*i+6 the depth of the pair read into Aree
                        ' and Quota earlier (i = 1 uses 7 and 8); bar stresses sit at 3+i, that is
                        ' 4 to 11.
                        If _reinforcementValues(2 * i + 5) <> 0 Then
                            e.DrawLine(PenAsta, 500 - CInt(_resultValues(3 + i) * scalaBT), CInt(_reinforcementValues(2 * i + 6) * _pixelScale), 500, CInt(_reinforcementValues(2 * i + 6) * _pixelScale))
                            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500 - CInt(_resultValues(3 + i) * scalaBT), _reinforcementValues(2 * i + 6) * _pixelScale), New Point(500, _reinforcementValues(2 * i + 6) * _pixelScale), _resultValues(3 + i).ToString(StringTable.StringTable.GetString(180244)), True, 9, False, StringTable.StringTable.GetString(180250))
                        End If
                    End If
                Next i
            Case Else           'deflusso 0
                If _reinforcementValues(24) < 0 Then Exit Select
                For i As Integer = 1 To 8
                    If _reinforcementValues(2 * i + 5) <> 0 Then
                        ' In this branch every bar with a nonzero area is drawn and coloured by
                        ' its own stress, not by _maxBarStress.
                        If Math.Abs(_resultValues(3 + i)) <= _steelStressLimit Then _
                            PenAsta.Color = Color.Black Else PenAsta.Color = Color.Red
                        e.DrawLine(PenAsta, 500 - CInt(_resultValues(3 + i) * scalaBT), CInt(_reinforcementValues(2 * i + 6) * _pixelScale), 500, CInt(_reinforcementValues(2 * i + 6) * _pixelScale))
                        GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500 - CInt(_resultValues(3 + i) * scalaBT), _reinforcementValues(2 * i + 6) * _pixelScale), New Point(500, _reinforcementValues(2 * i + 6) * _pixelScale), _resultValues(3 + i).ToString(StringTable.StringTable.GetString(180260)), True, 9, False, StringTable.StringTable.GetString(180266))
                    End If
                Next i
        End Select

        ' PenAsta is not in a Using block, so it is released explicitly once all sections are
        ' drawn.
        PenAsta.Dispose()

        ' Restores the untranslated transform so later drawing on the same Graphics is not offset
        ' by _drawOrigin.
        e.ResetTransform()
    End Sub

End Class
