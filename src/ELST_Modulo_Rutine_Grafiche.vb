Imports System.Drawing.Drawing2D
Imports System.Drawing
Module ELST_Modulo_Rutine_Grafiche

    Public Sub QUOTAORIZZONTALE(ByVal g As Graphics, ByVal Punto1 As Point, ByVal Punto2 As Point, ByVal Testo As String, Optional ByVal Dove As String = "sotto", Optional ByVal Altezza As Integer = 11, Optional ByVal QuotaConLinea As Boolean = True, Optional ByVal ColoreTesto As String = "red")

        ' I punti Punto1 e Punto2 indicano gli estremi della quotatura, Dove può assumere i valori "sopra" o "sotto", Testo la scritta della quota
        Dim Penna As New Pen(Drawing.Color.Blue, 1.0)
        Dim Carattere As New Font("Tahoma", Altezza, GraphicsUnit.Pixel)
        Dim StartX, StartY As Single
        Dim Colore As Drawing.Color
        Dim M1, M2 As Point
        Dim Dimensione As SizeF

        ' M1 is always the left end, so the text can be centred on M2.X - M1.X without depending
        ' on argument order.
        If Punto1.X <= Punto2.X Then M1 = Punto1 : M2 = Punto2 Else M1 = Punto2 : M2 = Punto1

        If QuotaConLinea Then
            ' The line extends 4 px past each end. Each end gets an 8 px tick and a 4 px red dot
            ' centred on the point.
            g.DrawLine(Penna, M1.X - 4, M1.Y, M2.X + 4, M2.Y)
            g.DrawLine(Penna, M1.X, M1.Y - 4, M1.X, M1.Y + 4)
            g.DrawLine(Penna, M2.X, M2.Y - 4, M2.X, M2.Y + 4)
            g.FillEllipse(Brushes.Red, M1.X - 2, M1.Y - 2, 4, 4)
            g.FillEllipse(Brushes.Red, M2.X - 2, M2.Y - 2, 4, 4)
        End If

        ' Any value other than "sotto" places the text above. It is raised by the font's pixel
        ' height plus a 2 px gap.
        If Dove <> "sotto" Then StartY = M1.Y - Altezza - 2 Else StartY = M1.Y + 2

        Dimensione = g.MeasureString(Testo, Carattere)
        ' This centres the text on the span. For M1.X = 100, M2.X = 300 and a 40 px text width,
        ' StartX = 100 + 100 - 20 = 180.
        StartX = CInt(M1.X + (M2.X - M1.X) / 2 - Dimensione.Width / 2)
        Colore = System.Drawing.Color.FromName(ColoreTesto)
        Using Pennello As New SolidBrush(Colore)
            g.DrawString(Testo, Carattere, Pennello, StartX, StartY)
        End Using

        Penna.Dispose()
        Carattere.Dispose()

    End Sub
    Public Sub QUOTAVERTICALE(ByVal g As Graphics, ByVal Punto1 As Point, ByVal Punto2 As Point, ByVal Stringa As String, Optional ByVal Dove As String = "destra", Optional ByVal Altezza As Integer = 11, Optional ByVal QuotaConLinea As Boolean = True, Optional ByVal ColoreTesto As String = "red")

        ' I punti Punto1 e Punto2 indicano gli estremi della quotatura, Dove può assumere i valori "sinistra" o "destra", Testo la scritta della quota
        Dim Penna As New Pen(System.Drawing.Color.Blue, 1.0)
        Dim Carattere As New Font("Tahoma", Altezza, GraphicsUnit.Pixel)
        Dim StartY, StartX As Single
        Dim Colore As Drawing.Color
        Dim M1, M2 As Point
        Dim Dimensione As SizeF

        ' M1 is always the upper end, which has the smaller Y in screen coordinates.
        If Punto1.Y <= Punto2.Y Then M1 = Punto1 : M2 = Punto2 Else M1 = Punto2 : M2 = Punto1

        If QuotaConLinea Then
            g.DrawLine(Penna, M1.X, M1.Y - 4, M2.X, M2.Y + 4)
            g.DrawLine(Penna, M1.X - 4, M1.Y, M1.X + 4, M1.Y)
            g.DrawLine(Penna, M2.X - 4, M2.Y, M2.X + 4, M2.Y)
            g.FillEllipse(Brushes.Red, M1.X - 2, M1.Y - 2, 4, 4)
            g.FillEllipse(Brushes.Red, M2.X - 2, M2.Y - 2, 4, 4)
        End If

        Dimensione = g.MeasureString(Stringa, Carattere)
        ' Any value other than "destra" ends the text 5 px left of M1.X.
        If Dove = "destra" Then StartX = M1.X + 5 Else StartX = M1.X - 5 - Dimensione.Width

        ' This centres the text vertically on the span. For Y from 100 to 200 and a 14 px text
        ' height, StartY = 143.
        StartY = M1.Y + (M2.Y - M1.Y) / 2 - Dimensione.Height / 2
        Colore = System.Drawing.Color.FromName(ColoreTesto)
        Using Pennello As New SolidBrush(Colore)
            g.DrawString(Stringa, Carattere, Pennello, StartX, StartY)
        End Using

        Penna.Dispose()
        Carattere.Dispose()

    End Sub
    Public Sub INDICA(ByVal g As Graphics, ByVal PuntoIndicazione As Point, ByVal PuntoIndicato As Point, ByVal Testo As String, Optional ByVal Dove As String = "sopra", Optional ByVal Altezza As Integer = 12, Optional ByVal InizioTesto As String = "centro")

        ' Il punto Puntoindicazione é la punta della freccia, Dove può assumere i valori "sopra" o "sotto" a seconda dell'altezza a cui viene scritto il Testo
        'Inizio testo individua se il testo comincia o centrato o con l'inizio sul punto puntoindicazione
        Dim Penna As New Pen(System.Drawing.Color.Red, 1.0)
        Dim Carattere As New Font("Tahoma", Altezza, GraphicsUnit.Pixel)
        Dim Estremi As System.Drawing.SizeF
        Dim StartY, StartX As Single

        ' The arrowhead is drawn at the end of the line, which is PuntoIndicato. The text is
        ' anchored to PuntoIndicazione.
        Penna.EndCap = LineCap.ArrowAnchor

        g.DrawLine(Penna, PuntoIndicazione.X, PuntoIndicazione.Y, PuntoIndicato.X, PuntoIndicato.Y)

        If Dove = "sopra" Then StartY = PuntoIndicazione.Y - Altezza - 2 Else StartY = PuntoIndicazione.Y + 2

        Estremi = g.MeasureString(Testo, Carattere)

        If InizioTesto <> "centro" Then
            StartX = PuntoIndicazione.X + 2
        Else
            StartX = CInt(PuntoIndicazione.X - Estremi.Width / 2)
        End If

        g.DrawString(Testo, Carattere, Drawing.Brushes.Black, StartX, StartY)

        Penna.Dispose()
        Carattere.Dispose()

    End Sub
    Public Sub DisegnaAssi(ByVal Disegno As System.Drawing.Graphics, ByVal Lterna As Integer, ByVal Hterna As Integer, ByVal Xterna As Integer, ByVal Yterna As Integer, ByVal Scala As Double)

        Dim x, Etichetta, LTesto, LMassima, HMassima, Incremento, Espansione, Passo, Quota As Integer
        Dim Stringa As String

        Incremento = 5

        Espansione = 2
        ' The axes run 2 ticks past the requested size. With Lterna = 300 and Scala = 10, LMassima
        ' = 300 + 2 * 5 * 10 = 400.
        LMassima = Lterna + Espansione * Incremento * Scala
        HMassima = Hterna + Espansione * Incremento * Scala
        Disegno.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' This flips Y so that positive values go up. The translation is appended after the flip,
        ' so the origin lands at (Xterna, Yterna) in screen coordinates without negating Yterna.
        Dim Trasformazione As New Drawing2D.Matrix(1, 0, 0, -1, 0, 0)
        Disegno.Transform = Trasformazione
        Disegno.TranslateTransform(Xterna, Yterna, Drawing2D.MatrixOrder.Append)
        ' Disegna punta freccia di inizio e fine assi
        Dim Frecciainizio As New Drawing2D.GraphicsPath
        Frecciainizio.AddLine(New Point(0, 0), New Point(0, 2))
        Frecciainizio.AddLine(New Point(0, 2), New Point(1, 0))
        Frecciainizio.AddLine(New Point(1, 0), New Point(-1, 0))
        Frecciainizio.AddLine(New Point(-1, 0), New Point(0, 3))
        'Crea una piuma customizzata punta frecce 
        Dim Puntafreccia As New CustomLineCap(Nothing, Frecciainizio)
        Dim Penna As New Pen(Drawing.Color.Red, 1)
        Dim GriglieAsse As New Pen(Drawing.Color.Blue, 1)
        Penna.CustomEndCap = Puntafreccia

        Disegno.DrawLine(Penna, -10, 0, LMassima, 0) ' Disegna l'asse delle x
        Disegno.DrawLine(Penna, 0, -10, 0, HMassima) ' Disegna l'asse delle y
        'Disegna griglie asse x
        While (x < LMassima)
            If (x <> 0) Then
                Disegno.DrawLine(GriglieAsse, x, -10, x, 0)
            End If
            Passo += 1
            x = Passo * Incremento * Scala
        End While

        'Disegna griglie asse y
        Passo = 0
        While (Quota < HMassima)
            If (Quota <> 0) Then
                Disegno.DrawLine(GriglieAsse, -10, Quota, 0, Quota)
            End If
            Passo += 1
            Quota = Passo * Incremento * Scala
        End While


        ' The flip is removed before the text is drawn, so the text is not mirrored. This is why
        ' every y position below is negated by hand.
        Disegno.ResetTransform()
        Disegno.TranslateTransform(Xterna, Yterna, Drawing2D.MatrixOrder.Append)

        Dim CarattereOrigine As New Font("Courier new", 16, FontStyle.Bold, GraphicsUnit.Pixel)
        Dim CarattereUnitàdiMisura As New Font("Courier new", 12, FontStyle.Italic, GraphicsUnit.Pixel)
        Disegno.DrawString("O", CarattereOrigine, Brushes.Blue, -20, 0)
        Disegno.DrawString("x", CarattereOrigine, Brushes.Blue, LMassima, -20)
        Disegno.DrawString("y", CarattereOrigine, Brushes.Blue, 5, 0 - HMassima - 10)
        Disegno.DrawString("cm", CarattereUnitàdiMisura, Brushes.Blue, LMassima, 0)
        Disegno.DrawString("cm", CarattereUnitàdiMisura, Brushes.Blue, -20, 0 - HMassima - 10)

        Dim FontReferenze As New Font("Tahoma", 9, GraphicsUnit.Pixel)

        'Referenze asse x
        x = 0 : Passo = 0
        ' Labels show the unscaled value Passo * Incremento. With Scala = 10, the tick at 50 px
        ' reads "5". Each label is centred on its tick and placed 15 px below the axis.
        While (x < LMassima)
            If (x <> 0) Then
                Stringa = Etichetta.ToString
                LTesto = Disegno.MeasureString(Stringa, FontReferenze).Width
                Disegno.DrawString(Stringa, FontReferenze, Brushes.Red, CInt(x - LTesto / 2), 15)
            End If
            Passo += 1
            Etichetta = Passo * Incremento
            x = Passo * Incremento * Scala
        End While

        'Referenze asse y
        Quota = 0 : Passo = 0
        While (Quota < HMassima)
            If (Quota <> 0) Then
                Stringa = Etichetta.ToString
                LTesto = Disegno.MeasureString(Stringa, FontReferenze).Width
                ' Labels are right-aligned 15 px left of the axis and raised by half the 9 px
                ' font. For Quota = 50, the top is at CInt(-54.5) = -54.
                Disegno.DrawString(Stringa, FontReferenze, Brushes.Red, -15 - LTesto, CInt(0 - Quota - 9 / 2))
            End If
            Passo += 1
            Etichetta = Passo * Incremento
            Quota = Passo * Incremento * Scala
        End While
        ' The translation to (Xterna, Yterna) stays on Disegno after return.
        GriglieAsse.Dispose()
        FontReferenze.Dispose()
        Penna.Dispose()
        CarattereOrigine.Dispose()
        CarattereUnitàdiMisura.Dispose()
        Puntafreccia.Dispose()
        Frecciainizio.Dispose()
        Trasformazione.Dispose()

    End Sub
    Public Sub DisegnaTesto(ByVal RiquadroDisegno As System.Drawing.Graphics, ByVal Testo As String, ByVal Carattere As System.Drawing.Font, ByVal Colore As System.Drawing.SolidBrush, ByVal X As Integer, ByVal Y As Integer, ByVal Xterna As Integer, ByVal Yterna As Integer)


        ' This expects the same origin and upward Y as DisegnaAssi. Y is negated because the text
        ' is drawn without the flip, so it is not mirrored.
        Dim Stato As System.Drawing.Drawing2D.GraphicsState
        'Cambiando la trmasformazione è possibile dichiarare un totale arbitrio
        'nell'uso degli assi, determinando nel contempo anche le coordinate attraverso cui inserire i testi
        Stato = RiquadroDisegno.Save() 'Salva  le caratteristiche dell'oggetto grafico attuale 
        RiquadroDisegno.ResetTransform()
        RiquadroDisegno.TranslateTransform(Xterna, Yterna, System.Drawing.Drawing2D.MatrixOrder.Append) 'Trasferisce l'origine degli assi nel punto Xterna e Yterna
        RiquadroDisegno.DrawString(Testo, Carattere, Colore, X, 0 - Y) 'Disegna il testo usando gli assi trasferiti
        RiquadroDisegno.Restore(Stato) ' Ripristina la trasformazione di default

    End Sub

End Module
