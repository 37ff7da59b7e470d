Partial Public NotInheritable Class ELST_3_4_MensoloniP
    Inherits System.Windows.Forms.Form

    ' i controlli della finestra sotto i nomi con cui il codice li legge
    ' geometria (cm): larghezza, altezza all'incastro, altezza in punta, ammorsamento, sbalzo, tratto rastremato
    Private Function MBox1() As BoxNumerico.BoxNumerico
        Return BoxNumericoG06a
    End Function
    Private Function MBox2() As BoxNumerico.BoxNumerico
        Return BoxNumericoG03
    End Function
    Private Function MBox3() As BoxNumerico.BoxNumerico
        Return BoxNumericoG01a
    End Function
    Private Function MBox4() As BoxNumerico.BoxNumerico
        Return BoxNumericoG04
    End Function
    Private Function MBox5() As BoxNumerico.BoxNumerico
        Return BoxNumericoG03a
    End Function
    Private Function MBox6() As BoxNumerico.BoxNumerico
        Return BoxNumericoG02
    End Function
    ' carichi sul mensolone: distribuito (kg/mq) e azione verticale in punta (kg/m), a valle del muro
    Private Function MBox7() As BoxNumerico.BoxNumerico
        Return BoxNumerico_D2
    End Function
    Private Function MBox8() As BoxNumerico.BoxNumerico
        Return BoxNumerico_C2
    End Function
    ' pietra: peso specifico (t/mc), tensioni ammissibili σ e τ (kg/cmq)
    Private Function PBox1() As BoxNumerico.BoxNumerico
        Return boxPietra_M_x
    End Function
    Private Function PBox2() As BoxNumerico.BoxNumerico
        Return BoxNumerico_A
    End Function
    Private Function PBox3() As BoxNumerico.BoxNumerico
        Return BoxNumerico_B
    End Function
    ' risultati: taglio e momento all'incastro, σ e τ nella pietra, pressione sulla muratura
    Private Function GBox1() As BoxNumerico.BoxNumerico
        Return BoxNumericoS2
    End Function
    Private Function GBox2() As BoxNumerico.BoxNumerico
        Return BoxNumericoS1
    End Function
    Private Function GBox3() As BoxNumerico.BoxNumerico
        Return BoxNumericoR5
    End Function
    Private Function GBox4() As BoxNumerico.BoxNumerico
        Return BoxNumericoR4
    End Function
    Private Function GBox5() As BoxNumerico.BoxNumerico
        Return BoxNumericoR3
    End Function
    ' le stesse caselle come le legge la relazione
    Private Function FirstC1Box() As BoxNumerico.BoxNumerico
        Return BoxNumerico_D1
    End Function
    Private Function FirstC2Box() As BoxNumerico.BoxNumerico
        Return BoxNumerico_D2
    End Function
    Private Function SecondC1Box() As BoxNumerico.BoxNumerico
        Return BoxNumerico_C1
    End Function
    Private Function SecondC2Box() As BoxNumerico.BoxNumerico
        Return BoxNumerico_C2
    End Function
    Private Function HMBox() As BoxNumerico.BoxNumerico
        Return PBox1()
    End Function
    Private Function LMBox() As BoxNumerico.BoxNumerico
        Return PBox2()
    End Function
    Private Function ZMBox() As BoxNumerico.BoxNumerico
        Return PBox3()
    End Function
    Private Function ABox() As BoxNumerico.BoxNumerico
        Return GBox1()
    End Function
    Private Function BBox() As BoxNumerico.BoxNumerico
        Return GBox2()
    End Function
    Private Function CRBox() As BoxNumerico.BoxNumerico
        Return GBox3()
    End Function
    Private Function DRBox() As BoxNumerico.BoxNumerico
        Return GBox4()
    End Function
    Private Function PBox() As BoxNumerico.BoxNumerico
        Return GBox5()
    End Function
    ' pulsanti, esito, dati sismici: rb06 considera l'azione sismica e mostra zona (rb02) e classificazione (rb01)
    Private Function cmdCHIUDI() As Button
        Return cmdUscita
    End Function
    Private Function cmdGuida() As Button
        Return btnHelp
    End Function
    Private Function lblEsito() As Label
        Return lblEsito_Sfilamento
    End Function
    Private Function rb06() As Opzione.opzione
        Return optSismaZ4
    End Function
    Private Function rb01() As Opzione.opzione
        Return optSismaZ3
    End Function
    Private Function rb02() As ComboBox
        Return nAlfa
    End Function
    Private Function Seg_lx() As Control
        Return pnlMisto
    End Function
    Private Function lblSeg_lx() As Control
        Return groupBox1
    End Function

    ' testi delle caselle della geometria e dell'esito
    Private Const TESTO_INCASTRO As String = "Incastro"
    Private Const TESTO_SBALZO As String = "Sbalzo"
    Private Const TESTO_MURO As String = "Muro"
    ' l'esito si colora dagli ultimi caratteri (HighlightStatus): ...20 rosso, ...40 giallo, altri 0 neutro
    Private Const NR_ok As String = "VERIFICA SODDISFATTA"
    Private Const NR_not_satisfied As String = "VERIFICA NON SODDISFATTA - 20"

    ' immagine di fondo della lavagna, nella cartella del programma
    Private Const NomeSfondo As String = "ELST_MensoloniP.png"

    ''' <summary>Nome del catalogo delle pietre: la radice seguita da "PIETRE" (ELSTPI.Z0Z).</summary>
    Private Function NomeCatalogoPietre(ByVal radice As String) As String
        Return radice & "PIETRE"
    End Function

    ''' <summary>Il testo, spazi fino alla colonna e il suffisso da lì: ("HM", 6, "=") dà "HM    =".</summary>
    Private Function PRN_NCOL(ByVal testo As String, ByVal colonna As Integer, ByVal suffisso As String) As String
        Return testo & Space(colonna - testo.Length) & suffisso
    End Function

    ''' <summary>Azzera i risultati, toglie la stampa e ridisegna lo schema con le misure attuali.</summary>
    Private Sub Aggiorna_Lavagna()
        For i As Integer = 1 To 5
            _resultBoxes(i).Valore = 0
        Next
        cmdSTAMPA.Enabled = False
        Dim lavagna As Bitmap = New Bitmap(pbLavagna.Width - 10, pbLavagna.Height - 10)
        Dim grafica As Graphics = Graphics.FromImage(lavagna)
        DisegnaSchema(If(rb06.Checked, 2, 1), grafica)
        grafica.Dispose()
        pbLavagna.Image = lavagna
        _boardBitmap = lavagna
    End Sub

    ''' <summary>Abilita il calcolo solo con geometria (il tratto rastremato può mancare) e pietra diverse da zero.</summary>
    Private Sub Controlla_Dati()
        Dim completi As Boolean = PBox1.Valore <> 0 AndAlso PBox2.Valore <> 0 AndAlso PBox3.Valore <> 0
        For i As Integer = 1 To 5
            If _inputBoxes(i).Valore = 0 Then completi = False
        Next
        If completi Then
            lblEsito.Text = "DATI COMPLETI: ESEGUIRE IL CALCOLO - 00"
        Else
            lblEsito.Text = "DATI INCOMPLETI - 40"
        End If
        btnCalcolo_Teta.Enabled = completi
    End Sub

    Private Sub Segnala_Geometria_Errata()
        lblEsito.Text = "GEOMETRIA NON AMMISSIBILE - 20"
        btnCalcolo_Teta.Enabled = False
    End Sub

    ''' <summary>
    ''' Mensolone in pietra ammorsato nel muro per L e a sbalzo per a: sezione b x H all'incastro,
    ''' che in punta si riduce ad h lungo il tratto rastremato t. Carichi: peso proprio, carico
    ''' distribuito q (kg/mq) sulla larghezza b, azione P (kg/m) in punta sulla larghezza b; con la
    ''' zona sismica tutti crescono dell'azione verticale 4C, C = (S - 2)/100, S = 12, 9, 6 per le
    ''' zone 1, 2, 3. verifica(1) taglio (kg), (2) momento (kgm) all'incastro, (3) σ = 6M/(bH²),
    ''' (4) τ = 3V/(2bH), (5) pressione sulla muratura 2(2V + 3M/L)/(bL), in kg/cmq; verifica(0) vale
    ''' 1 per H &lt; h o a &lt; t, 2 per b, H, L o a nulli.
    ''' </summary>
    Private Sub Check_P(ByRef verifica() As Double)
        Dim b As Double = _inputBoxes(1).Valore / 100
        Dim H As Double = _inputBoxes(2).Valore / 100
        Dim hp As Double = _inputBoxes(3).Valore / 100
        Dim L As Double = _inputBoxes(4).Valore / 100
        Dim a As Double = _inputBoxes(5).Valore / 100
        Dim t As Double = _inputBoxes(6).Valore / 100
        If H < hp OrElse a < t Then verifica(0) = 1 : Exit Sub
        If b = 0 OrElse H = 0 OrElse L = 0 OrElse a = 0 Then verifica(0) = 2 : Exit Sub
        Dim gamma As Double = PBox1.Valore * 1000
        Dim q As Double = MBox7.Valore * b
        Dim P As Double = MBox8.Valore * b
        Dim sismico As Double = 0
        If rb06.Checked Then sismico = 4 * ((12 - 3 * rb02.SelectedIndex) - 2) / 100
        ' la parte alta h corre per tutto lo sbalzo, quella bassa H - h fino al tratto rastremato, dove cala a zero
        Dim gAlto As Double = gamma * b * hp
        Dim gBasso As Double = gamma * b * (H - hp)
        Dim V As Double = gAlto * a + gBasso * (a - t) + 0.5 * gBasso * t + q * a + P
        Dim M As Double = 0.5 * gAlto * a ^ 2 + 0.5 * gBasso * (a - t) ^ 2 + 0.5 * gBasso * t * (a - t + t / 3) + 0.5 * q * a ^ 2 + P * a
        V = (1 + sismico) * V
        M = (1 + sismico) * M
        verifica(1) = V
        verifica(2) = M
        verifica(3) = 6 * M * 10 ^ -4 / (b * H ^ 2)
        verifica(4) = 3 * V * 10 ^ -4 / (2 * b * H)
        verifica(5) = 2 * (2 * V + 3 * M / L) / (b * L * 10 ^ 4)
    End Sub

    ''' <summary>
    ''' Disegna sul fondo il muro e il mensolone in scala con le sue misure e i carichi; tipo 2
    ''' aggiunge l'azione sismica verticale, tipo 0 non disegna nulla.
    ''' </summary>
    Private Sub DisegnaSchema(ByVal tipo As Integer, ByVal g As Graphics)
        If tipo = 0 Then Exit Sub
        g.DrawImage(_backgroundBitmap, 0, 0)
        Dim H As Double = _inputBoxes(2).Valore, hp As Double = _inputBoxes(3).Valore
        Dim L As Double = _inputBoxes(4).Valore, a As Double = _inputBoxes(5).Valore, t As Double = _inputBoxes(6).Valore
        Dim scala As Double = Math.Min(420 / Math.Max(L + a, 1), 95 / Math.Max(H, 1))
        Dim x0 As Integer = CInt(80 + L * scala), y0 As Integer = 62
        Dim xL As Integer = 80, xa As Integer = CInt(x0 + a * scala), xt As Integer = CInt(x0 + (a - t) * scala)
        Dim yBase As Integer = CInt(y0 + H * scala), yPunta As Integer = CInt(y0 + hp * scala)
        Dim tratto As New Pen(Color.Black, 1)
        ' muro
        Dim mattoni As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.HorizontalBrick, Color.BurlyWood, Color.White)
        g.FillRectangle(mattoni, 40, 15, x0 - 40, 170)
        mattoni.Dispose()
        g.DrawRectangle(tratto, 40, 15, x0 - 40, 170)
        ' mensolone
        Dim sagoma As Point() = {New Point(xL, y0), New Point(xa, y0), New Point(xa, yPunta), New Point(xt, yBase), New Point(xL, yBase), New Point(xL, y0)}
        g.FillPolygon(Brushes.LightGray, sagoma)
        g.DrawLines(tratto, sagoma)
        tratto.Dispose()
        GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(g, New Point(xL, y0 - 20), New Point(x0, y0 - 20), L.ToString(), "sotto", 11, True, "red")
        GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(g, New Point(x0, y0 - 20), New Point(xa, y0 - 20), a.ToString(), "sotto", 11, True, "red")
        GraphAnnotations.DrawingHelpers.DrawHorizontalDimension(g, New Point(xt, yBase + 12), New Point(xa, yBase + 12), t.ToString(), "sopra", 11, True, "red")
        GraphAnnotations.DrawingHelpers.DrawVerticalDimension(g, New Point(xL - 12, y0), New Point(xL - 12, yBase), H.ToString(), "sinistra", 11, True, "red")
        GraphAnnotations.DrawingHelpers.DrawVerticalDimension(g, New Point(xa + 12, y0), New Point(xa + 12, yPunta), hp.ToString(), "destra", 11, True, "red")
        ' carichi: distribuito sullo sbalzo e azione in punta
        For x As Integer = x0 + 10 To xa - 5 Step 20
            GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(g, New Point(x, y0 - 14), New Point(x, y0 - 2), "", "sopra", 10, "centro")
        Next
        GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(g, New Point(xa - 3, y0 - 42), New Point(xa - 3, y0 - 2), "P", "sopra", 12, "centro")
        If tipo = 2 Then
            GraphAnnotations.DrawingHelpers.DrawArrowWithLabel(g, New Point(xa + 40, y0 + 20), New Point(xa + 40, y0 + 60), "± 4C", "sopra", 12, "centro")
        End If
    End Sub

End Class
