' DrawChart paints a section chart onto the supplied Graphics. It clears the background and moves
' the origin to _anchorPoint. It then draws the section outline through Formatting.NumberFormatter
' and marks up to eight layers read in value/position pairs from TA. Finally it overlays two
' stress diagrams on a vertical axis at x = 500. Which parts appear depends on _readings(1), on
' whether _readings(2) is zero and on the sign of TA(24). Bars are red when their magnitude
' exceeds _classStressLimit or _steelStressLimit, and black otherwise.
Imports System.Drawing.Drawing2D
Imports System.Math

Partial Public NotInheritable Class ELST_T_TA1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DrawChart reads TA only at indices 1 to 24: TA(1) and TA(3) centre the layer marks, TA(4)
    ''' gives the lower edge depth, TA(7) to TA(22) hold eight value/position pairs, and the sign of
    ''' TA(24) picks the deformed-plane layout.
    ''' </summary>
    Private TA() As Double

    ''' <summary>
    ''' Bkg = 0 gives a Gainsboro background and any other value gives LightGoldenrodYellow; the
    ''' surface is cleared before the transform is applied.
    ''' </summary>
    Private Sub DrawChart(ByVal e As System.Drawing.Graphics, ByVal Bkg As Short)
        'Eseguo il grafico
        Dim Appmz() As Integer = New Integer(0 To 8) {}
        Dim Apppz() As Double = New Double(0 To 8) {}
        Dim n As Integer

        ' ColorMny is set only when _readings(1) is not -1; for -1 it keeps its default False, and
        ' that case goes to Case Else below anyway.
        Dim ColorMny As Boolean
        If Bkg = 0 Then 'SfondoB
            e.Clear(Color.Gainsboro)
        Else 'SfondoN
            e.Clear(Color.LightGoldenrodYellow)
        End If
        ' Everything below is drawn relative to the anchor point and is undone by ResetTransform
        ' at the end. All section coordinates are multiplied by _pixelScale to get pixels.
        e.TranslateTransform(_anchorPoint.X, _anchorPoint.Y)

        Dim kk As Integer
        Dim i As Integer
        Dim j As Integer

        Dim pn As New Pen(Color.Brown, 1.0)
        ' This brown line, from y = 0 down to the lower edge, is the zero axis of both diagrams:
        ' edge bars grow to the right of x = 500, and positive layer values grow to the left.
        e.DrawLine(pn, 500, 0, 500, CSng(TA(4) * _pixelScale))

        ' When _readings(1) = -1, only the outline is drawn, filled white if _readings(2) is
        ' non-zero; any other value is passed to DrawSectionWithAxis as the axis depth.
        If _readings(1) = -1 Then
            If _readings(2) = 0 Then
                Formatting.NumberFormatter.DrawSection(e, _curvePoints, _pixelScale)
            Else
                Formatting.NumberFormatter.DrawSectionColored(e, _curvePoints, Color.White, _pixelScale, True)
            End If
        Else
            If _readings(2) <> 0 Then
                ColorMny = True
            Else
                ColorMny = False
            End If
            Formatting.NumberFormatter.DrawSectionWithAxis(e, _curvePoints, _pixelScale, _readings(1), ColorMny)
        End If

        ' Assigning to an Integer rounds the result. For example, TA(1) = 30, TA(3) = 40 and
        ' _pixelScale = 2 give n = 40, so each tick spans x = 30 to 50 and its label arrow runs
        ' from x = 90 to 40.
        n = Math.Max(TA(1), TA(3)) / 2 * _pixelScale
        kk = 0
        ' i takes the odd values 7 to 21, so kk runs from 1 to 8: layer 1 reads its value from
        ' TA(7) and its scaled depth from TA(8), and layer 8 reads TA(21) and TA(22).
        For i = 7 To 21 Step 2
            kk = kk + 1
            Appmz(kk) = TA(i + 1) * _pixelScale
            Apppz(kk) = TA(i)
        Next i
        For j = 1 To 8
            ' A layer whose value is zero gets neither a tick nor a label.
            If Apppz(j) <> 0 Then
                Using pnLayer As New Pen(Color.Black, 5.0)
                    e.DrawLine(pnLayer, n - 10, Appmz(j), n + 10, Appmz(j))
                End Using
                GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point(2 * n + 10, Appmz(j)), New Point(n, Appmz(j)), Apppz(j).ToString(StringTable.StringTable.GetString(170524)), StringTable.StringTable.GetString(170530), 10, StringTable.StringTable.GetString(170544))
            End If
        Next j

        Dim penRed As Pen = Nothing
        ' The dashed red line and its label mark the depth _readings(1); otherwise penRed stays
        ' Nothing, which the disposal at the end checks.
        If _readings(1) >= 0 Then
            penRed = New Pen(Color.Red, 2.0)
            penRed.DashStyle = DashStyle.Dash
            e.DrawLine(penRed, -15, CSng(_readings(1) * _pixelScale), 650, CSng(_readings(1) * _pixelScale))
            GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(e, New Point(620, CInt(_readings(1) * _pixelScale) - 20), New Point(620, _readings(1) * _pixelScale), StringTable.StringTable.GetString(170562), StringTable.StringTable.GetString(170588), 9, StringTable.StringTable.GetString(170602))
        End If

        Dim maxFx As Double = Math.Max(Abs(_readings(2)), Abs(_readings(3)))
        ' The larger edge magnitude always maps to 150 pixels. For example, _readings(2) = -20 and
        ' _readings(3) = 60 give ScalFx = 2.5, so the bars are 50 and 150 pixels long. If both are
        ' zero, the scale is 0 and the bars have no length.
        Dim ScalFx As Double = If(maxFx > 0, 150 / maxFx, 0.0)
        ' A layer value equal in magnitude to _readings(13) draws a 150-pixel bar; the sign is
        ' kept, so negative values extend to the right of the axis.
        Dim ScalMy As Double = 150 / Abs(_readings(13))
        Select Case _readings(1)
            ' Only one edge bar is drawn here: the top one from _readings(2) when ColorMny is set,
            ' otherwise the bottom one from _readings(3). A dashed blue line then joins its tip to
            ' the axis at depth _readings(1).
            Case Is >= 0 'piano rigido

                pn.Width = 2.0
                If ColorMny Then
                    If Abs(_readings(2)) <= _classStressLimit Then
                        pn.Color = Color.Black
                    Else
                        pn.Color = Color.Red
                    End If
                    ' The same pen is reused throughout, so the width, colour and dash style set
                    ' here carry into later drawing until they are changed.
                    e.DrawLine(pn, 500, 0, CSng(500 + Abs(_readings(2)) * ScalFx), 0)

                    pn.Color = Color.Blue
                    pn.Width = 2.0
                    pn.DashStyle = DashStyle.Dash
                    e.DrawLine(pn, CSng(500 + Abs(_readings(2)) * ScalFx), 0, 500, CSng(_readings(1) * _pixelScale))
                    GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500, 0), New Point(500 + Abs(_readings(2)) * ScalFx, 0), _readings(2).ToString(StringTable.StringTable.GetString(170618)), StringTable.StringTable.GetString(170624), 9, False, StringTable.StringTable.GetString(170638))
                Else
                    If Abs(_readings(3)) <= _classStressLimit Then
                        pn.Color = Color.Black
                    Else
                        pn.Color = Color.Red
                    End If
                    e.DrawLine(pn, 500, CSng(TA(4) * _pixelScale), CSng(500 + Abs(_readings(3)) * ScalFx), CSng(TA(4) * _pixelScale))

                    pn.Color = Color.Blue
                    pn.Width = 2.0
                    pn.DashStyle = DashStyle.Dash
                    e.DrawLine(pn, CSng(500 + Abs(_readings(3)) * ScalFx), CSng(TA(4) * _pixelScale), 500, CSng(_readings(1) * _pixelScale))
                    GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500, TA(4) * _pixelScale), New Point(500 + Abs(_readings(3)) * ScalFx, TA(4) * _pixelScale), _readings(3).ToString(StringTable.StringTable.GetString(170648)), StringTable.StringTable.GetString(170654), 9, False, StringTable.StringTable.GetString(170668))
                End If
            Case Else 'piano deformato
                ' In the deformed case, both edge bars and the dashed line between their tips are
                ' drawn only when TA(24) is negative; a zero value gets no dimension label.
                If TA(24) < 0 Then
                    pn.Width = 2.0
                    If Abs(_readings(2)) <= _classStressLimit Then
                        pn.Color = Color.Black
                    Else
                        pn.Color = Color.Red
                    End If
                    e.DrawLine(pn, 500, 0, CSng(500 + Abs(_readings(2)) * ScalFx), 0)
                    If Abs(_readings(3)) <= _classStressLimit Then
                        pn.Color = Color.Black
                    Else
                        pn.Color = Color.Red
                    End If
                    e.DrawLine(pn, 500, CSng(TA(4) * _pixelScale), CSng(500 + Abs(_readings(3)) * ScalFx), CSng(TA(4) * _pixelScale))
                    pn.Color = Color.Blue
                    pn.Width = 2.0
                    pn.DashStyle = DashStyle.Dash
                    e.DrawLine(pn, CSng(500 + Abs(_readings(3)) * ScalFx), CSng(TA(4) * _pixelScale), CSng(500 + Abs(_readings(2)) * ScalFx), 0)
                    If _readings(2) <> 0 Then
                        GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500, 0), New Point(500 + Abs(_readings(2)) * ScalFx, 0), _readings(2).ToString(StringTable.StringTable.GetString(170678)), StringTable.StringTable.GetString(170684), 9, False, StringTable.StringTable.GetString(170698))
                    End If
                    If _readings(3) <> 0 Then
                        GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500, TA(4) * _pixelScale), New Point(500 + Abs(_readings(3)) * ScalFx, TA(4) * _pixelScale), _readings(3).ToString(StringTable.StringTable.GetString(170708)), StringTable.StringTable.GetString(170714), 9, False, StringTable.StringTable.GetString(170728))
                    End If
                End If

        End Select

        ' The edge diagram left the pen dashed, so it is made solid again before the layer bars
        ' are drawn.
        pn.DashStyle = DashStyle.Solid
        Select Case _readings(1)
            Case Is >= 0 'piano rigido

                'Diagramma Mx
                For i = 1 To 8
                    ' In this case a layer is drawn only if its value exactly equals
                    ' _maxBarStress. Its colour then depends on _maxBarStress, not on the
                    ' layer value.
                    If _readings(3 + i) = _maxBarStress Then
                        If Abs(_maxBarStress) <= _steelStressLimit Then
                            pn.Color = Color.Black
                        Else
                            pn.Color = Color.Red
                        End If
                        ' When i = 1, the value comes from TA(7) and the depth from TA(8), the
                        ' same pairs used for the layer marks.
                        If TA(2 * i + 5) <> 0 Then
                            e.DrawLine(pn, CSng(500 - _readings(3 + i) * ScalMy), CSng(TA(2 * i + 6) * _pixelScale), 500, CSng(TA(2 * i + 6) * _pixelScale))
                            GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500 - _readings(3 + i) * ScalMy, TA(2 * i + 6) * _pixelScale), New Point(500, TA(2 * i + 6) * _pixelScale), _readings(3 + i).ToString(StringTable.StringTable.GetString(170738)), StringTable.StringTable.GetString(170744), 9, False, StringTable.StringTable.GetString(170758))
                        End If
                    End If
                Next
            Case Else 'piano deformato
                ' This test is the complement of the TA(24) test above, so in the deformed case
                ' either the edge bars or the layer bars are drawn, never both.
                If TA(24) < 0 Then Exit Select
                'Diagramma Mx
                For i = 1 To 8
                    If TA(2 * i + 5) <> 0 Then
                        ' Each layer is coloured by comparing its own magnitude with
                        ' _steelStressLimit.
                        If Abs(_readings(3 + i)) <= _steelStressLimit Then
                            pn.Color = Color.Black
                        Else
                            pn.Color = Color.Red
                        End If
                        e.DrawLine(pn, CSng(500 - _readings(3 + i) * ScalMy), CSng(TA(2 * i + 6) * _pixelScale), 500, CSng(TA(2 * i + 6) * _pixelScale))
                        GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(e, New Point(500 - _readings(3 + i) * ScalMy, TA(2 * i + 6) * _pixelScale), New Point(500, TA(2 * i + 6) * _pixelScale), _readings(3 + i).ToString(StringTable.StringTable.GetString(170768)), StringTable.StringTable.GetString(170774), 9, False, StringTable.StringTable.GetString(170788))
                    End If
                Next

        End Select
        e.ResetTransform()
        pn.Dispose()
        If penRed IsNot Nothing Then penRed.Dispose()

    End Sub

End Class
