Imports System.Drawing
Imports GraphAnnotations

Partial Public NotInheritable Class Solaio_Traliccio
    Inherits System.Windows.Forms.Form

    ' Voce "io" (nessun ferro) di entrambe le scelte dei monconi: senza ferri all'appoggio non c'e'
    ' verifica (RunDesignCalculation).
    Private Const MaterialeCorrente1 As String = "io"
    Private Const MaterialeCorrente2 As String = "io"

#Region "I controlli della finestra sotto i nomi con cui il codice li legge"
    ''' <summary>
    ''' Each getter returns its designer control unchanged, so the control can be read under the
    ''' name the getter gives it; renaming a control means changing only the body of its getter.
    ''' </summary>
    Private Function GetLnetta() As BoxN.BoxN
        Return Lnetta
    End Function
    Private Function GetCR1() As BoxN.BoxN
        Return CR1
    End Function
    Private Function GetCR2() As BoxN.BoxN
        Return CR2
    End Function
    Private Function GetCR3() As BoxN.BoxN
        Return CR3
    End Function
    Private Function GetNota() As Label
        Return Nota
    End Function
    Private Function GetLabelDiametri() As Label
        Return LabelDiametri
    End Function
    Private Function GetPosition1Option() As Opzione.opzione
        Return Posizione1
    End Function
    ' travetto singolo e doppio
    Private Function GetOption1() As Opzione.opzione
        Return Opzione1
    End Function
    Private Function GetOption2() As Opzione.opzione
        Return Opzione2
    End Function
    ' sezione 1 (calcolo) e 5 (verifiche) di fraVisualizzazione
    Private Function GetRadioOption1() As Opzione.opzione
        Return Visualizza1
    End Function
    Private Function GetRadioOption5() As Opzione.opzione
        Return Visualizza5
    End Function

    ' _allowableBoxes 1-11: tensioni ammissibili
    Private Function GetNumericBox06() As BoxNumerico.BoxNumerico
        Return Tataglio
    End Function
    Private Function GetNumericBox05() As BoxNumerico.BoxNumerico
        Return Tas1
    End Function
    Private Function GetNumericBox04() As BoxNumerico.BoxNumerico
        Return Tas2
    End Function
    Private Function GetNumericBox03() As BoxNumerico.BoxNumerico
        Return Tas3
    End Function
    Private Function GetNumericBox02() As BoxNumerico.BoxNumerico
        Return Tas4
    End Function

    ' _resultBoxes 1-4: sollecitazioni
    Private Function GetNumericBox36() As BoxNumerico.BoxNumerico
        Return S1
    End Function
    Private Function GetNumericBox37() As BoxNumerico.BoxNumerico
        Return S2
    End Function
    Private Function GetNumericBox35() As BoxNumerico.BoxNumerico
        Return S3
    End Function
    Private Function GetNumericBox34() As BoxNumerico.BoxNumerico
        Return S4
    End Function
    ' _resultBoxes 5-15: tensioni calcolate
    Private Function GetNumericBox07() As BoxNumerico.BoxNumerico
        Return TcTaglio
    End Function
    Private Function GetNumericBox17() As BoxNumerico.BoxNumerico
        Return Tcs1
    End Function
    Private Function GetNumericBox16() As BoxNumerico.BoxNumerico
        Return Tcs2
    End Function
    Private Function GetNumericBox15() As BoxNumerico.BoxNumerico
        Return Tcs3
    End Function
    Private Function GetNumericBox13() As BoxNumerico.BoxNumerico
        Return Tcd1
    End Function
    Private Function GetNumericBox12() As BoxNumerico.BoxNumerico
        Return Tcd2
    End Function
    Private Function GetNumericBox11() As BoxNumerico.BoxNumerico
        Return Tcd3
    End Function
    Private Function GetNumericBox10() As BoxNumerico.BoxNumerico
        Return Tcd4
    End Function
    Private Function GetNumericBox08() As BoxNumerico.BoxNumerico
        Return Tcm2
    End Function
    ' _resultBoxes 16-22: diametri; 23-31: lunghezze e fasce piene
    Private Function GetNumericBox33() As BoxNumerico.BoxNumerico
        Return D1
    End Function
    Private Function GetNumericBox31() As BoxNumerico.BoxNumerico
        Return D3
    End Function
    Private Function GetNumericBox30() As BoxNumerico.BoxNumerico
        Return D4
    End Function
    Private Function GetNumericBox29() As BoxNumerico.BoxNumerico
        Return D5
    End Function
    Private Function GetNumericBox28() As BoxNumerico.BoxNumerico
        Return D6
    End Function
    Private Function GetNumericBox24() As BoxNumerico.BoxNumerico
        Return L1
    End Function
    Private Function GetNumericBox23() As BoxNumerico.BoxNumerico
        Return L2
    End Function
    Private Function GetNumericBox22() As BoxNumerico.BoxNumerico
        Return L3
    End Function
    Private Function GetNumericBox21() As BoxNumerico.BoxNumerico
        Return L4
    End Function
    Private Function GetNumericBox20() As BoxNumerico.BoxNumerico
        Return L5
    End Function
    Private Function GetNumericBox19() As BoxNumerico.BoxNumerico
        Return L6
    End Function
    Private Function GetNumericBox18() As BoxNumerico.BoxNumerico
        Return L7
    End Function
    Private Function GetNumericBox26() As BoxNumerico.BoxNumerico
        Return L8
    End Function
    Private Function GetNumericBox25() As BoxNumerico.BoxNumerico
        Return L9
    End Function
#End Region

#Region "Lavagna"
    ''' <summary>
    ''' Sezione trasversale del solaio dai dati: soletta, pignatte e travetti (larghezza della
    ''' nervatura e interasse come in RunDesignCalculation: 12 e 50 cm il singolo, 24 e 62 il doppio).
    ''' </summary>
    Private Sub DrawVerificationBoard(ByVal g As Graphics)
        ' Clearing comes first, so when the guard below exits, a repaint shows only the
        ' background.
        g.Clear(Color.Gainsboro)
        ' Drawing needs a class text of at least four characters and a non-empty height before
        ' either value is parsed.
        If ClassCombo.Text.Length < 4 OrElse HeightCombo.Text = "" Then Exit Sub
        Dim soletta As Double = CDbl(HeightCombo.Text)
        Dim pignatta As Double = Formatting.NumberFormatter.GetClassHeight(ClassCombo.Text)
        ' Any state other than Option1 checked is drawn as the double joist.
        Dim nervatura As Double = If(GetOption1().Checked, 12, 24)
        Dim interasse As Double = If(GetOption1().Checked, 50, 62)
        ' The width covers two spacings plus one rib, so three ribs and the two blocks between
        ' them fit exactly: single joist 2 * 50 + 12 = 112 cm.
        Dim larghezza As Double = 2 * interasse + nervatura
        ' The scale is the smaller of the two fits, so the section stays within 460 px wide and
        ' 140 px tall. Single joist, slab 4, block 16: min(460 / 112 ≈ 4.11, 140 / 20 = 7) ≈ 4.11
        ' px per cm.
        Dim s As Double = Math.Min(460 / larghezza, 140 / (soletta + pignatta))
        ' This centres the section on x = 305. For the example above, 305 - 112 * 4.11 / 2 ≈ 75.
        Dim x0 As Integer = CInt(305 - larghezza * s / 2)
        Dim y0 As Integer = 40
        ' ySotto is the underside of the ribs. For the example, 40 + 20 * 4.11 ≈ 122.
        Dim ySotto As Integer = y0 + CInt((soletta + pignatta) * s)
        Dim bordo As New Pen(Color.Black, 1)
        g.FillRectangle(Brushes.LightGray, x0, y0, CInt(larghezza * s), CInt(soletta * s))
        g.DrawRectangle(bordo, x0, y0, CInt(larghezza * s), CInt(soletta * s))
        For k As Integer = 0 To 2
            ' Rib k starts k spacings from the left edge: 0, 50 and 100 cm for the single joist.
            ' The last rib ends at 100 + 12 = 112, which is the full width.
            Dim xn As Integer = x0 + CInt(k * interasse * s)
            g.FillRectangle(Brushes.LightGray, xn, y0 + CInt(soletta * s), CInt(nervatura * s), CInt(pignatta * s))
            g.DrawRectangle(bordo, xn, y0 + CInt(soletta * s), CInt(nervatura * s), CInt(pignatta * s))
            ' i due correnti inferiori di ogni traliccio, a 2 cm dal fondo
            For t As Integer = 1 To If(GetOption1().Checked, 1, 2)
                ' The rib is split into one or two equal parts, with a truss centred in each. A 12
                ' cm rib gets its truss at 6 cm. A 24 cm rib gets trusses at 6 and 18 cm.
                Dim xt As Double = xn + (t - 0.5) * nervatura * s / If(GetOption1().Checked, 1, 2)
                ' The left dot's left edge sits 3 cm before xt, and the right dot's right edge 3
                ' cm after it. Each dot is 4 px, so subtracting 2 px centres it vertically at 2 cm
                ' above the bottom.
                g.FillEllipse(Brushes.Red, CInt(xt - 3 * s), CInt(ySotto - 2 * s - 2), 4, 4)
                g.FillEllipse(Brushes.Red, CInt(xt + 3 * s - 4), CInt(ySotto - 2 * s - 2), 4, 4)
            Next
            ' Blocks fill only the gaps between ribs, so k = 0 and 1 give two blocks. Each is
            ' interasse - nervatura wide: 38 cm for both layouts.
            If k < 2 Then
                g.FillRectangle(Brushes.Tan, xn + CInt(nervatura * s), y0 + CInt(soletta * s), CInt((interasse - nervatura) * s), CInt(pignatta * s))
                g.DrawRectangle(bordo, xn + CInt(nervatura * s), y0 + CInt(soletta * s), CInt((interasse - nervatura) * s), CInt(pignatta * s))
            End If
        Next
        ' The spacing dimension runs from the centre of the first rib to the centre of the second,
        ' so it measures exactly one interasse.
        Dim xc As Integer = x0 + CInt(nervatura * s / 2)
        DrawHorizontalDimension(g, New Point(xc, ySotto + 24), New Point(xc + CInt(interasse * s), ySotto + 24), "i = " & interasse & " cm", "sopra")
        DrawVerticalDimension(g, New Point(x0 + CInt(larghezza * s) + 12, y0), New Point(x0 + CInt(larghezza * s) + 12, ySotto), "h = " & (soletta + pignatta) & " cm")
        DrawVerticalDimension(g, New Point(x0 - 44, y0), New Point(x0 - 44, y0 + CInt(soletta * s)), "s = " & soletta)
        g.DrawString("L = " & GetLnetta().Text & " m", New Font("Arial", 9), Brushes.Black, 8, 210)
        bordo.Dispose()
    End Sub

    ''' <summary>
    ''' Il travetto in prospetto con i risultati: fasce piene agli appoggi, ferri inferiori centrati
    ''' sulla luce e monconi dagli appoggi, ciascuno con diametro e lunghezza.
    ''' </summary>
    Private Sub DrawCalculationBoard(ByVal g As Graphics)
        g.Clear(Color.Gainsboro)
        ' The net span is taken as a number in metres, matching the "m" on the labels below.
        Dim luce As Double = GetLnetta().Valore
        ' Only box 23 is tested for Nothing, yet boxes 16 to 31 are read below.
        If luce <= 0 OrElse _resultBoxes(23) Is Nothing Then Exit Sub
        ' The scale uses the longest of the span and the three lower bars, so a bar longer than
        ' the span still fits in 520 px. Span 5 and bar 5.4 give px = 520 / 5.4 ≈ 96.3.
        Dim estensione As Double = Math.Max(luce, Math.Max(_resultBoxes(23).Valore, Math.Max(_resultBoxes(24).Valore, _resultBoxes(25).Valore)))
        Dim px As Double = 520 / estensione
        ' The beam is centred on x = 305, and the lower bars are centred on the same x.
        Dim xs As Integer = CInt(305 - luce * px / 2)
        Dim xd As Integer = CInt(305 + luce * px / 2)
        Dim carattere As New Font("Arial", 8)
        Dim ferro As New Pen(Color.Red, 2)
        g.FillRectangle(Brushes.LightGray, xs, 70, xd - xs, 36)
        ' Solid strips are drawn inward from each support, with widths from box 30 on the left and
        ' box 31 on the right.
        g.FillRectangle(Brushes.DarkGray, xs, 70, CInt(_resultBoxes(30).Valore * px), 36)
        g.FillRectangle(Brushes.DarkGray, xd - CInt(_resultBoxes(31).Valore * px), 70, CInt(_resultBoxes(31).Valore * px), 36)
        g.DrawRectangle(Pens.Black, xs, 70, xd - xs, 36)
        For Each xa As Integer In New Integer() {xs, xd}
            ' Support triangles hang from the beam's underside, 70 + 36 = 106.
            g.DrawPolygon(Pens.Black, New Point() {New Point(xa, 106), New Point(xa - 8, 120), New Point(xa + 8, 120)})
        Next
        ' ferri inferiori (16-18 con 23-25), centrati sulla luce
        For i As Integer = 0 To 2
            ' A diameter of 0 means no bar, so neither its line nor its label is drawn.
            If _resultBoxes(16 + i).Valore <> 0 Then
                ' Half the bar length is taken on each side of 305, so every lower bar is
                ' symmetric about mid-span.
                Dim mezzo As Integer = CInt(_resultBoxes(23 + i).Valore * px / 2)
                ' The three lower bars get rows at 134, 156 and 178 px.
                Dim y As Integer = 134 + 22 * i
                g.DrawLine(ferro, 305 - mezzo, y, 305 + mezzo, y)
                g.DrawString("fi" & _resultBoxes(16 + i).Valore & "  L = " & _resultBoxes(23 + i).Text & " m", carattere, Brushes.Black, 305 - mezzo, y + 2)
            End If
        Next
        ' monconi: corto (19/21 con 26/28) e lungo (20/22 con 27/29), a sinistra e a destra
        For i As Integer = 0 To 3
            ' Diameter box 19 + i pairs with length box 26 + i. Indices 0 and 1 are the left
            ' support, 2 and 3 the right.
            If _resultBoxes(19 + i).Valore <> 0 Then
                Dim lunghezza As Integer = CInt(_resultBoxes(26 + i).Valore * px)
                ' Even indices sit at y = 58 and odd ones at y = 34, so the two bars at one
                ' support never overlap.
                Dim y As Integer = 58 - 24 * (i Mod 2)
                Dim testo As String = "fi" & _resultBoxes(19 + i).Valore & "  L = " & _resultBoxes(26 + i).Text & " m"
                If i < 2 Then
                    ' A left bar starts 10 px outside the support and runs its length into the
                    ' span.
                    g.DrawLine(ferro, xs - 10, y, xs + lunghezza, y)
                    g.DrawString(testo, carattere, Brushes.Black, xs - 10, y - 14)
                Else
                    g.DrawLine(ferro, xd - lunghezza, y, xd + 10, y)
                    ' Measuring the label lets its right end line up with the bar's outer end at
                    ' xd + 10.
                    g.DrawString(testo, carattere, Brushes.Black, xd + 10 - g.MeasureString(testo, carattere).Width, y - 14)
                End If
            End If
        Next
        ' This dimension covers only the net span, not the wider extent used for the scale.
        DrawHorizontalDimension(g, New Point(xs, 214), New Point(xd, 214), "L = " & GetLnetta().Text & " m")
        carattere.Dispose()
        ferro.Dispose()
    End Sub
#End Region

End Class
