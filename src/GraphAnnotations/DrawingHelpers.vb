' Draws GDI+ annotations onto a Graphics supplied by the caller: dimension lines with centred
' labels, a labelled arrow, coordinate axes with numbered ticks, and text placed relative to an
' origin. The dimension and arrow routines draw in whatever coordinates the Graphics already uses
' and leave its transform alone. DrawAxes replaces the transform and, on return, leaves only a
' translation to (Xo, Yo) and anti-aliasing on. DrawTextAtOrigin takes upward-positive Y offsets
' from such an origin and restores the caller's state. Each routine disposes the pens, fonts and
' brushes it creates, but not the shared Brushes objects or caller-supplied ones.
Imports GARBETIA
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Math


Namespace Global.GraphAnnotations
Module DrawingHelpers

    Public Sub DrawHorizontalDimension(ByVal Gra As Graphics, ByVal P1 As Point, ByVal P2 As Point, _
           ByVal Testo As String, Optional ByVal Pos As String = "sotto", _
           Optional ByVal Sizefont As Integer = 11, _
           Optional ByVal Dima As Boolean = True, _
           Optional ByVal Colore As String = "red")
        ' Pos può essere sopra o sotto
        Dim X As Single
        Dim Y As Single

        Dim Pe1 As New Pen(Color.Blue, 1)
        Dim Fo1 As New Font("arial", Sizefont, GraphicsUnit.Pixel)

        Dim pI As Point
        Dim pF As Point

        ' The points are ordered by X so the extension, end ticks and label centring work
        ' whichever way the caller passes them.
        If P1.X <= P2.X Then
            pI = P1
            pF = P2
        Else
            pI = P2
            pF = P1
        End If

        If Dima Then

            ' The line runs 4 pixels past each end, with 8-pixel ticks and 4-pixel dots at the
            ' ends. It joins pI and pF as given, so it slants if their Y values differ.
            Gra.DrawLine(Pe1, pI.X - 4, pI.Y, pF.X + 4, pF.Y)

            Gra.DrawLine(Pe1, pI.X, pI.Y - 4, pI.X, pI.Y + 4)
            Gra.DrawLine(Pe1, pF.X, pF.Y - 4, pF.X, pF.Y + 4)

            Gra.FillEllipse(Brushes.Red, pI.X - 2, pI.Y - 2, 4, 4)
            Gra.FillEllipse(Brushes.Red, pF.X - 2, pF.Y - 2, 4, 4)

        End If

        ' Any value other than "sopra", including the default, puts the top of the text Sizefont +
        ' 2 at lower Y than pI.Y. "sopra" puts it 2 at higher Y. Only pI.Y is used.
        If Pos <> "sopra" Then
            Y = pI.Y - Sizefont - 2
        Else
            Y = pI.Y + 2
        End If

        Dim MisStringa As SizeF = Gra.MeasureString(Testo, Fo1)
        ' The label is centred on the midpoint. For example, pI.X = 100, pF.X = 300 and a text
        ' width of 40 give X = 200 - 20 = 180.
        X = CInt(pI.X + (pF.X - pI.X) / 2 - MisStringa.Width / 2)

        ' An unrecognised colour name gives a fully transparent colour, so the text would not
        ' show.
        Dim aCol As Color = Color.FromName(Colore)
        Dim Br As New SolidBrush(aCol)

        Gra.DrawString(Testo, Fo1, Br, X, Y)


        Br.Dispose()
        Pe1.Dispose()
        Fo1.Dispose()

    End Sub


    Public Sub DrawVerticalDimension(ByVal Gra As Graphics, ByVal P1 As Point, ByVal P2 As Point, ByVal Testo As String, _
                  Optional ByVal Pos As String = "destra", _
                  Optional ByVal Sizefont As Integer = 11, _
                  Optional ByVal Dima As Boolean = True, _
                  Optional ByVal Colore As String = "red")

        ' Pos può essere destra o sinistra
        Dim X As Single
        Dim Y As Single

        Dim Pe1 As New Pen(Color.Blue, 1)
        Dim Fo1 As New Font("arial", Sizefont, GraphicsUnit.Pixel)

        Dim pI As Point
        Dim pF As Point

        ' The points are ordered by Y, so pI is always the end with the smaller Y.
        If P1.Y <= P2.Y Then
            pI = P1
            pF = P2
        Else
            pI = P2
            pF = P1
        End If

        If Dima Then

            Gra.DrawLine(Pe1, pI.X, pI.Y - 4, pF.X, pF.Y + 4)

            Gra.DrawLine(Pe1, pI.X - 4, pI.Y, pI.X + 4, pI.Y)
            Gra.DrawLine(Pe1, pF.X - 4, pF.Y, pF.X + 4, pF.Y)

            Gra.FillEllipse(Brushes.Red, pI.X - 2, pI.Y - 2, 4, 4)
            Gra.FillEllipse(Brushes.Red, pF.X - 2, pF.Y - 2, 4, 4)

        End If

        Dim MisStringa As SizeF = Gra.MeasureString(Testo, Fo1)
        ' Only the exact string "destra" starts the text 5 pixels right; any other value ends it
        ' 5 pixels left.
        If Pos = "destra" Then
            X = pI.X + 5
        Else
            X = pI.X - 5 - MisStringa.Width
        End If

        ' The label is centred vertically. For example, pI.Y = 50, pF.Y = 150 and a text height of
        ' 14 give Y = 100 - 7 = 93.
        Y = pI.Y + (pF.Y - pI.Y) / 2 - MisStringa.Height / 2

        Dim aCol As Color = Color.FromName(Colore)
        Dim Br As New SolidBrush(aCol)

        Gra.DrawString(Testo, Fo1, Br, X, Y)


        Br.Dispose()
        Pe1.Dispose()
        Fo1.Dispose()


    End Sub

    Public Sub DrawArrowWithLabel(ByVal Gra As Graphics, _
                             ByVal P1 As Point, ByVal P2 As Point, _
                             ByVal Testo As String, Optional Pos As String = "sopra", _
                             Optional ByVal Sizefont As Integer = 12, _
                             Optional ByVal PosOrRiz As String = "centro")

        Dim X As Single
        Dim Y As Single


        Dim p As New Pen(Color.Red, 1)
        Dim F As New Font("arial", Sizefont, GraphicsUnit.Pixel)


        ' The arrowhead sits at P2. The label below is positioned from P1, not from the midpoint.
        p.EndCap = LineCap.ArrowAnchor

        Gra.DrawLine(p, P1.X, P1.Y, P2.X, P2.Y)

        ' il testo   solo Pos = sopra o sotto in verticale

        If Pos = "sopra" Then
            Y = P1.Y - Sizefont - 2
        Else
            Y = P1.Y + 2
        End If

        Dim Misu As SizeF = Gra.MeasureString(Testo, F)

        ' "centro" centres the text on P1.X. Any other value starts it 2 pixels to the right of
        ' P1.X.
        If PosOrRiz = "centro" Then
            X = CInt(P1.X - Misu.Width / 2)
        Else
            X = P1.X + 2
        End If

        Gra.DrawString(Testo, F, Brushes.Black, X, Y)


        p.Dispose()
        F.Dispose()

    End Sub

    Public Sub DrawAxes(ByVal Gra As Graphics, ByVal LunghezzaX As Integer, ByVal LunghezzaY As Integer, ByVal Xo As Integer, ByVal Yo As Integer, ByVal scala As Double)

        Dim Maglie As Integer = 5
        Dim Dimfreccia As Integer = 2

        ' Axis lengths add two tick spacings to the base length, e.g. LunghezzaX = 200 and scala = 10 give
        ' 300.
        Dim XDim As Integer = LunghezzaX + Dimfreccia * Maglie * scala
        Dim YDim As Integer = LunghezzaY + Dimfreccia * Maglie * scala

        Gra.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias


        '       L'Origine di sistema
        Dim sistema As New Drawing2D.Matrix(1, 0, 0, -1, 0, 0)
        Gra.Transform = sistema


        ' Append applies the translation after the flip, so (Xo, Yo) is a device position and
        ' becomes the axis origin.
        Gra.TranslateTransform(Xo, Yo, Drawing2D.MatrixOrder.Append)

        '       Creiamo il custom line cap
        Dim myPath As New Drawing2D.GraphicsPath()
        myPath.AddLine(New Point(0, 0), New Point(0, 2))
        myPath.AddLine(New Point(0, 2), New Point(1, 0))
        myPath.AddLine(New Point(1, 0), New Point(-1, 0))
        myPath.AddLine(New Point(-1, 0), New Point(0, 3))

        ' The path is the stroke path of the end cap, drawn at the far end of each axis.
        Dim CustomCap As New Drawing2D.CustomLineCap(Nothing, myPath)

        Dim Pe1 As New Pen(Color.Red, 1)
        Dim Pe2 As New Pen(Color.Blue, 1)

        Pe1.CustomEndCap = CustomCap

        ' Both axes start at -10, so they cross a little past the origin.
        Gra.DrawLine(Pe1, -10, 0, XDim, 0)  ' asse x
        Gra.DrawLine(Pe1, 0, -10, 0, YDim)   ' asse y

        Dim TaccaX As Integer
        Dim TaccaY As Integer
        Dim NumMaglia As Integer
        Dim Maglia As Integer

        ' Ticks are Maglie * scala pixels apart. scala must be greater than zero, or TaccaX never
        ' reaches XDim. TaccaX starts at 0 and the origin gets no tick.
        While TaccaX < XDim  ' X
            If TaccaX <> 0 Then
                Gra.DrawLine(Pe2, TaccaX, -10, TaccaX, 0)
            End If
            NumMaglia += 1
            TaccaX = NumMaglia * Maglie * scala

        End While

        ' Only NumMaglia needs resetting; TaccaY is still 0.
        NumMaglia = 0

        While TaccaY < YDim  ' Y
            If TaccaY <> 0 Then
                Gra.DrawLine(Pe2, -10, TaccaY, 0, TaccaY)
            End If
            NumMaglia += 1
            TaccaY = NumMaglia * Maglie * scala
        End While

        '     i numeri.


        Gra.ResetTransform()
        Gra.TranslateTransform(Xo, Yo, Drawing2D.MatrixOrder.Append)

        Dim F2 As Font
        Dim F3 As Font

        F2 = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Pixel)
        F3 = New Font("Arial", 12, FontStyle.Italic, GraphicsUnit.Pixel)

        ' una simbologia CSYS

        Gra.DrawString("Y", F2, Brushes.Blue, -20, 0)
        Gra.DrawString("X", F2, Brushes.Blue, XDim, -20)
        Gra.DrawString("O", F2, Brushes.Blue, 5, -YDim - 10)


        Gra.DrawString("y", F3, Brushes.Blue, XDim, 0)
        Gra.DrawString("x", F3, Brushes.Blue, -20, -YDim - 10)


        Dim F1 As New Font("Arial", 9, GraphicsUnit.Pixel)
        Dim Str As String
        Dim StrSiz As Integer


        TaccaX = 0
        NumMaglia = 0

        ' Labels are in tick units, not pixels: the first tick at 50 pixels reads "5", and the
        ' next reads "10". Maglia is updated after the check, so each label shows the value
        ' computed on the previous pass.
        While TaccaX < XDim  ' X
            If TaccaX <> 0 Then
                Str = Maglia.ToString
                StrSiz = Gra.MeasureString(Str, F1).Width
                ' X labels are centred under each tick, 15 pixels below the axis in screen terms.
                Gra.DrawString(Str, F1, Brushes.Red, CInt(TaccaX - StrSiz / 2), 15)
            End If
            NumMaglia += 1
            Maglia = NumMaglia * Maglie
            TaccaX = NumMaglia * Maglie * scala

        End While

        ' Maglia is not reset, but the first pass skips drawing and then recomputes it, so the
        ' leftover value is never shown.
        TaccaY = 0
        NumMaglia = 0

        While TaccaY < YDim  ' Y
            If TaccaY <> 0 Then
                Str = Maglia.ToString
                StrSiz = Gra.MeasureString(Str, F1).Width
                ' Y labels end 15 pixels left of the axis, raised by half of the 9-pixel font
                ' height to line up with the tick.
                Gra.DrawString(Str, F1, Brushes.Red, -15 - StrSiz, CInt(-TaccaY - 9 / 2))
            End If
            NumMaglia += 1
            Maglia = NumMaglia * Maglie
            TaccaY = NumMaglia * Maglie * scala
        End While

        Pe2.Dispose()
        F1.Dispose()
        Pe1.Dispose()
        F2.Dispose()
        F3.Dispose()
        CustomCap.Dispose()
        myPath.Dispose()
        sistema.Dispose()

    End Sub


    Public Sub DrawTextAtOrigin(ByVal Gra As Graphics, ByVal Testo As String, ByVal Font As Font, _
                            ByVal Pennello As SolidBrush, ByVal X As Integer, ByVal Y As Integer, _
                            ByVal XO As Integer, ByVal YO As Integer)   ' X e Y residuo rispetto all'origine

        ' Saving and restoring the state leaves the caller's transform, such as a flipped one,
        ' unchanged after the call.
        Dim GState As System.Drawing.Drawing2D.GraphicsState = Gra.Save
        Gra.ResetTransform()
        Gra.TranslateTransform(XO, YO, Drawing2D.MatrixOrder.Append)
        ' Y is negated so it counts upward from the origin. For example, XO = 50, YO = 400, X = 10
        ' and Y = 30 draw at pixel (60, 370). The font and brush belong to the caller and are not
        ' disposed here.
        Gra.DrawString(Testo, Font, Pennello, X, 0 - Y)
        Gra.Restore(GState)

    End Sub


End Module
End Namespace
