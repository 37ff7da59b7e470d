Module RutineMultiProcedura

    Public Sub VisitaSito(ByRef pLink As LinkLabel)
        'visita il sito di ELST, se possibile
        Try
            ' The link is marked visited even if opening the site fails.
            pLink.LinkVisited = True
            System.Diagnostics.Process.Start("http://www.softwarehouse.example")
        Catch ex As Exception
            MessageBox.Show("Impossibile accedere al sito.")
        End Try
    End Sub
    Public Function StringaDellaVersione() As String
        'produce la stringa della versione
        Dim stringa As String
        '
        stringa = My.Application.Info.Version.Major.ToString
        ' The minor number is padded to two digits: 1.5 gives "1.05" and 1.12 gives "1.12". Build
        ' and revision are not included.
        If My.Application.Info.Version.Minor.ToString.Length < 2 Then
            stringa = stringa & ".0" & My.Application.Info.Version.Minor.ToString
        Else
            stringa = stringa & "." & My.Application.Info.Version.Minor.ToString
        End If
        StringaDellaVersione = stringa
    End Function
    Public Sub CentraTitolo(ByRef pForm As Form, Optional ByVal LarghezzaCarattere As Double = 5.8)
        'centra il testo del titolo della finestra
        pForm.Text = New String(" ", Math.Max(0, CInt((pForm.Width / LarghezzaCarattere - pForm.Text.Length) / 2))) & pForm.Text
    End Sub
    Public Sub CentraTitoloForm(ByRef pForm As Form, Optional ByVal SchermataIniziale As Boolean = False)
        'centra il titolo del form
        Dim StringaBianca, NomeFont As String
        Dim LarghezzaStringa, LarghezzaCarattere, LarghezzaForm, LarghezzaBordo As Single
        Dim SpazioLibero, NumeroCaratteriSpazio As Integer
        Dim AltezzaFont As Single
        '
        StringaBianca = " " 'carattere singolo per spazio all'inizio riga
        NomeFont = "Segoe UI"
        AltezzaFont = 9
        '
        LarghezzaStringa = RutineMultiProcedura.LunghezzaStringa(pForm.Text, NomeFont, AltezzaFont)
        LarghezzaCarattere = RutineMultiProcedura.LunghezzaStringa(StringaBianca, NomeFont, AltezzaFont)
        LarghezzaBordo = SystemInformation.Border3DSize.Width
        ' Assigning Single to Integer rounds to the nearest value, with halves going to the even
        ' one.
        SpazioLibero = (pForm.Width - 2 * LarghezzaBordo - LarghezzaStringa) / 2
        NumeroCaratteriSpazio = Math.Max(0, CInt(SpazioLibero / LarghezzaCarattere))
        ' The padded title never exceeds 254 characters. Below the limit 12 extra spaces are
        ' added; otherwise the padding is 254 minus the title length.
        If NumeroCaratteriSpazio + pForm.Text.Length < 255 - 12 Then
            pForm.Text = New String(" ", NumeroCaratteriSpazio + 12) & pForm.Text
        Else
            pForm.Text = New String(" ", 242 - pForm.Text.Length + 12) & pForm.Text
        End If
        '
    End Sub
    ''' <summary>
    ''' Finalità must be "L", "P" or "R". Any other value writes neither a font table nor a right
    ''' margin.
    ''' </summary>
    Public Sub Scrivi_HEADERFile(ByVal nFile As Integer, ByVal Finalità As String)
        'scrive la parte iniziale del file di testo
        Dim sTesto As String
        '
        sTesto = ""
        ' The opening brace stays open until Scrivi_FINEFile closes it, so that call must come
        ' last.
        sTesto = sTesto & "{\rtf1" 'in realtà questa stringa potrebbe anche iniziare con {\rtf10 o {\rtf19
        sTesto = sTesto & "\ansi" 'carattere ANSI
        sTesto = sTesto & "\ansicpg1252" 'code page 1252 (Europa occidentale)
        sTesto = sTesto & "\deff0" '1° e unico set di fonts è quello iniziale
        Select Case Finalità
            Case "L"
                sTesto = sTesto & "{\fonttbl{\f0\froman\fprq2\fcharset0 Times New Roman;}{\f1\fswiss\fprq2\fcharset0 Verdana;}}" 'elenco dei fonts utilizzati (ce ne può anche essere un solo)
            Case "P"
                'nei pagamenti è meglio utilizzare Courier New, in modo da lasciare allineati gli importi
                sTesto = sTesto & "{\fonttbl{\f0\fmodern\fprq1\fcharset0 Courier New;}{\f1\fswiss\fprq2\fcharset0 Verdana;}}" 'elenco dei fonts utilizzati (ce ne può anche essere un solo)
            Case "R"
                'nei reclami è meglio utilizzare Courier New, in modo da lasciare allineati gli importi
                sTesto = sTesto & "{\fonttbl{\f0\fmodern\fprq1\fcharset0 Courier New;}{\f1\fswiss\fprq2\fcharset0 Verdana;}}" 'elenco dei fonts utilizzati (ce ne può anche essere un solo)
        End Select
        sTesto = sTesto & "\viewkind1" 'modalità di visualizzazione del documento
        sTesto = sTesto & "\uc1" 'caratteri sostitutivi per i caratteri UNICODE
        sTesto = sTesto & "\pard" 'serve per resettare il PARAGRAFO
        sTesto = sTesto & "\lang1040" 'lingua italiana
        ' \fs is in half-points, so 24 means 12 pt. The \par writes an empty first paragraph.
        sTesto = sTesto & "\f0\fs24\par" 'FONT
        ' At 567 twips per centimetre, 11906 x 16838 is A4. The margins are 2 cm left, 2.5 cm top
        ' and 2 cm bottom.
        sTesto = sTesto & "\paperw11906" 'LARGHEZZA CARTA IN TWIP
        sTesto = sTesto & "\paperh16838" 'ALTEZZA CARTA IN TWIP
        sTesto = sTesto & "\margl1134" 'MARGINE DI SINISTRA
        Select Case Finalità
            Case "L"
                ' 2268 twips is 4 cm; 1701 is 3 cm.
                sTesto = sTesto & "\margr2268" 'MARGINE DI DESTRA
            Case "P"
                sTesto = sTesto & "\margr1701" 'MARGINE DI DESTRA
            Case "R"
                sTesto = sTesto & "\margr1701" 'MARGINE DI DESTRA
        End Select
        sTesto = sTesto & "\margt1417" 'MARGINE DI SOPRA
        sTesto = sTesto & "\margb1134" 'MARGINE DI SOTTO
        sTesto = sTesto & "\hyphauto1\hyphhot284\hyphconsec0\hyphcaps" 'Caratteristiche di Word per gestire lo sfasamento delle righe
        '
        PrintLine(nFile, sTesto)
        '
    End Sub
    Public Sub Scrivi_FINEFile(ByVal nFile As Integer)
        'scrive la parte finale del file di testo
        PrintLine(nFile, "}")
    End Sub
    Public Sub Scrivi_Paragrafo(ByVal nFile As Integer, ByVal Tabulazione As Byte, ByVal Stringa As String, Optional ByVal Grassetto As Boolean = False)
        'scrive la stringa nel file di testo
        If Grassetto Then
            PrintLine(nFile, TAB(Tabulazione), "\b " & Stringa & "\b0 \par")
        Else
            PrintLine(nFile, TAB(Tabulazione), Stringa & "\par")
        End If
    End Sub
    Public Sub Scrivi_ParagrafoMarginato(ByVal nFile As Integer, ByVal ColonnaIniziale As Byte, ByVal Stringa As String, ByVal ColonnaFinale As Integer, Optional ByVal Grassetto As Boolean = False)
        'scrive la stringa nel file di testo, inserendo margini sinistro e destro
        Dim sMarg As String
        Dim nIniziale, nFinale As Integer
        '
        nIniziale = ColonnaIniziale * 100
        ' One column equals 100 twips, so column 5 gives \li500. \ri is measured from the right
        ' margin.
        nFinale = ColonnaFinale * 100
        sMarg = "\li" & (nIniziale + 0 * 100).ToString & "\ri" & nFinale.ToString
        ' Indents are reset before and after so neighbouring paragraphs don't inherit them.
        PrintLine(nFile, "\li0\ri0\ql")
        PrintLine(nFile, sMarg & "\ql")
        'Inserisce la stringa
        Scrivi_Paragrafo(nFile, 0, Stringa, Grassetto)
        PrintLine(nFile, "\li0\ri0\ql")
        '
    End Sub
    Public Sub Scrivi_StringaCentrata(ByVal nFile As Integer, ByVal Stringa As String, Optional ByVal Posizione As Integer = 0, Optional ByVal Grassetto As Boolean = True, Optional ByVal Enfatizzata As Boolean = False, Optional ByVal AltezzaFontPrima As Byte = 20, Optional ByVal AltezzaFontDopo As Byte = 20)
        'scrive una stringa centrata
        Dim sStringa As String
        '
        sStringa = "\pard\li" & Posizione & "\ri0\qc"
        '
        If Enfatizzata Then
            ' Font sizes are in half-points, so the default 20 means 10 pt. Font 1 is Verdana in
            ' the header; the later call returns to font 0.
            Varia_Font(nFile, "\cf1\f1\fs" & AltezzaFontPrima & " ")
        End If
        PrintLine(nFile, sStringa)
        If Grassetto Then
            PrintLine(nFile, "\b " & Stringa & "\b0 \par\pard")
        Else
            PrintLine(nFile, Stringa & "\par\pard")
        End If
        If Enfatizzata Then
            Varia_Font(nFile, "\cf0\f0\fs" & AltezzaFontDopo & " ")
        End If
        '
    End Sub
    Public Sub Scrivi_RigheVuote(ByVal nFile As Integer, Optional ByVal NumeroRighe As Byte = 1)
        'va a capo la stringa fornita (serve anche per creare righe vuote)
        Dim i As Byte
        '
        For i = 1 To NumeroRighe
            PrintLine(nFile, "\par")
        Next i
    End Sub
    Public Sub Varia_Font(ByVal nFile As Integer, ByVal Stringa As String)
        'aggiunge la variazione di font fornita
        Print(nFile, Stringa)
    End Sub
    Public Sub Traccia_Linea(ByVal nFile As Integer, Optional ByVal Inizio As Integer = -1, Optional ByVal Fine As Integer = -1)
        'traccia una linea dalla posizione fornita al termine della riga
        Dim Stringa As String
        Dim NumeroTrattini As Integer
        '
        If Inizio = -1 AndAlso Fine = -1 Then
            Inizio = 0
            Fine = 80
        End If
        If Fine = -1 Then Fine = 80
        NumeroTrattini = Fine - Inizio
        ' Fine-Inizio characters are written, so the default gives 80.
        Stringa = New String(Chr(151), NumeroTrattini) & "\par"
        PrintLine(nFile, TAB(Inizio), Stringa)
    End Sub
    ''' <summary>
    ''' Stringa must not be Nothing, since its Length is read. Decimal alignment counts characters,
    ''' so it holds only with a fixed-width font such as Courier New from the "P" and "R" headers.
    ''' </summary>
    Public Sub Scrivi_StringaeNumero(ByVal nFile As Integer, ByVal ColonnaIniziale As Short, Optional ByVal Stringa As String = Nothing, Optional ByVal Numero As Double = 0, Optional ByVal nDecimali As Short = 0, Optional ByVal ColonnaVirgola As Integer = 50, Optional ByVal ColonnaSimbolo As Short = 40, Optional ByVal Simbolo As Char = " "c, Optional ByVal Grassetto As Boolean = False, Optional ByVal Riempimento As Char = " ")
        'scrive la stringa e la variabile fornita alla colonna fornita
        Dim nRiempimenti, LenParteIntera, i As Integer
        Dim Colonna As Short
        Dim NumeroStr, ParteDecimale As String
        '
        NumeroStr = sTronca(Numero, nDecimali)
        ' An nDecimali above 100 appends a percent sign to the number.
        If nDecimali > 100 Then
            NumeroStr = NumeroStr & "%"
        End If
        ' Only a comma is looked for as the decimal separator; without one the whole string counts
        ' as the integer part.
        i = NumeroStr.IndexOf(",")
        Select Case i
            Case -1
                LenParteIntera = NumeroStr.Length
            Case Else
                LenParteIntera = i
        End Select
        If Simbolo <> " "c Then
            If Stringa.Length + ColonnaIniziale > ColonnaSimbolo Then
                Stringa = Stringa.Substring(0, ColonnaSimbolo - ColonnaIniziale)
            End If
        Else
            ' With ColonnaVirgola 50, ColonnaIniziale 5 and integer part "1234" (4 characters),
            ' Stringa is cut to 50-4-5-3 = 38 characters.
            If Stringa.Length + ColonnaIniziale + LenParteIntera + 1 >= ColonnaVirgola - 1 Then
                Stringa = Stringa.Substring(0, ColonnaVirgola - LenParteIntera - ColonnaIniziale - 3) '- 3 per creare lo spazio per i puntini
            End If
        End If
        ' Same example with Stringa "Totale": 50-5-6-4-1 = 34 fill characters, and the number is
        ' then tabbed to column 50-4 = 46.
        If Simbolo = " "c Then
            'nRiempimenti=numero di blank necessari tra stringa e numero per allineare le virgole
            nRiempimenti = ColonnaVirgola - ColonnaIniziale - Stringa.Length - LenParteIntera - 1
            'aggiunge i puntini dopo la stringa
            Stringa = Stringa & New String(Riempimento, nRiempimenti)
        Else
            'nRiempimenti=numero di puntini necessari tra stringa e numero per allineare le virgole
            nRiempimenti = ColonnaVirgola - ColonnaSimbolo - LenParteIntera - 1
            'aggiunge i puntini dopo il numero
            NumeroStr = NumeroStr & New String(Riempimento, nRiempimenti)
        End If
        Colonna = ColonnaVirgola - LenParteIntera
        ' A negative ColonnaIniziale is replaced only here, after truncation and padding have
        ' already used it. The string then starts 3 columns plus its length before ColonnaSimbolo.
        If ColonnaIniziale < 0 Then ColonnaIniziale = ColonnaSimbolo - 3 - Stringa.Length
        '
        If Grassetto Then
            If Simbolo = " "c Then
                PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(Colonna), "\b " & NumeroStr & "\b0 \par")
            Else
                PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(ColonnaSimbolo), Simbolo, TAB(Colonna), "\b " & NumeroStr & "\b0 \par")
            End If
        Else
            If Simbolo = " "c Then
                PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(Colonna), NumeroStr & "\par")
            Else
                PrintLine(nFile, TAB(ColonnaIniziale), Stringa, TAB(ColonnaSimbolo), Simbolo, TAB(Colonna), NumeroStr & "\par")
            End If
        End If
        '
    End Sub
    Public Sub Scrivi_StringaNumeroStringa(ByVal nFile As Integer, ByVal ColonnaIniziale As Integer, ByVal Stringa1 As String, ByVal Numero As Double, ByVal Stringa2 As String, ByVal PosizioneVirgola As Integer, Optional ByVal NumeroDecimali As Integer = 2, Optional ByVal aCapo As Boolean = True)
        'scrive la stringa, il numero e la stringa fornite, allineando la virgola in fase di stampa
        Dim NumeroStr As String
        Dim PosizioneVirgolaNumero, nSpazi As Integer
        '
        If Stringa1.IndexOf("[") <> -1 Then
            Stringa1 = Stringa1.Substring(0, Stringa1.IndexOf("["))
        End If
        ' N format adds group separators in the current culture, so 1234.5 with 2 decimals gives
        ' "1.234,50" under a comma-decimal culture, and the comma is at index 5.
        NumeroStr = Numero.ToString("N" & NumeroDecimali.ToString("N0"))
        PosizioneVirgolaNumero = NumeroStr.IndexOf(",")
        If PosizioneVirgolaNumero = -1 Then PosizioneVirgolaNumero = NumeroStr.Length
        ' With PosizioneVirgola 30, that comma lands at column 30 because the number starts at
        ' 30-5 = 25.
        nSpazi = PosizioneVirgola - PosizioneVirgolaNumero
        If aCapo Then
            ' Stringa2 starts one column after the last decimal digit.
            PrintLine(nFile, TAB(ColonnaIniziale), Stringa1, TAB(nSpazi), NumeroStr, TAB(PosizioneVirgola + NumeroDecimali + 2), Stringa2 & "\par")
        Else
            ' Without \par the next output continues the same paragraph.
            PrintLine(nFile, TAB(ColonnaIniziale), Stringa1, TAB(nSpazi), NumeroStr, TAB(PosizioneVirgola + NumeroDecimali + 2), Stringa2)
        End If
        '
    End Sub
    Public Sub Scrivi_SequenzaNumeri(ByVal nFile As Integer, ByVal nNumeri As Integer, ByVal ColonnaIniziale As Integer, ByVal Spaziatura As Integer, ByVal Numero1 As Double, ByVal nd1 As Integer, ByVal Numero2 As Double, ByVal nd2 As Integer, Optional ByVal Numero3 As Double = 0, Optional ByVal nd3 As Integer = 2, Optional ByVal Numero4 As Double = 0, Optional ByVal nd4 As Integer = 2, Optional ByVal Numero5 As Double = 0, Optional ByVal nd5 As Integer = 2, Optional ByVal Numero6 As Double = 0, Optional ByVal nd6 As Integer = 2, Optional ByVal Numero7 As Double = 0, Optional ByVal nd7 As Integer = 2, Optional ByVal Numero8 As Double = 0, Optional ByVal nd8 As Integer = 2, Optional ByVal Numero9 As Double = 0, Optional ByVal nd9 As Integer = 2, Optional ByVal Numero10 As Double = 0, Optional ByVal nd10 As Integer = 2)
        'scrive la stringa e la sequenza di numeri fornita
        Dim aNumeri() As Double = {0, Numero1, Numero2, Numero3, Numero4, Numero5, Numero6, Numero7, Numero8, Numero9, Numero10}
        ' Index 0 is unused, so aNumeri(i) and aDicimali(i) match Numero i and nd i. nNumeri must
        ' stay between 1 and 10.
        Dim aDicimali() As Integer = {0, nd1, nd2, nd3, nd4, nd5, nd6, nd7, nd8, nd9, nd10}
        Dim Stringa, NumeroStr, Riga As String
        Dim PosizioneVirgolaNumero, i As Integer
        '
        Riga = ""
        For i = 1 To nNumeri
            NumeroStr = aNumeri(i).ToString("N" & aDicimali(i).ToString("N0"))
            PosizioneVirgolaNumero = NumeroStr.IndexOf(",")
            If PosizioneVirgolaNumero = -1 Then PosizioneVirgolaNumero = NumeroStr.Length
            If i = 1 Then
                NumeroStr = New String(" ", ColonnaIniziale - PosizioneVirgolaNumero) & NumeroStr
            Else
                ' After the first number, Spaziatura counts from the end of the previous number to
                ' the next comma.
                NumeroStr = New String(" ", Spaziatura - PosizioneVirgolaNumero) & NumeroStr
            End If
            Riga = Riga & NumeroStr
        Next i
        PrintLine(nFile, Riga & "\par")
        '
    End Sub
    Public Function Padstrings(ByVal Stringa As String, ByVal LunghezzaFissa As Integer, ByVal AllineamentoaDestra As Integer) As String
        'esegue il vecchio pad da VB6
        Dim Str As String
        ' Longer strings are cut to LunghezzaFissa.
        If (Stringa.Length >= LunghezzaFissa) Then
            Str = Stringa.Substring(0, LunghezzaFissa)
        Else
            ' 0 right-aligns and LunghezzaFissa left-aligns. Any other value right-aligns while
            ' keeping that many trailing spaces if they fit: "abc", 10, 2 gives "     abc  ".
            Select Case AllineamentoaDestra
                Case 0
                    Str = Stringa.PadLeft(LunghezzaFissa)
                Case LunghezzaFissa
                    Str = Stringa.PadRight(LunghezzaFissa)
                Case Else
                    If LunghezzaFissa - Stringa.Length - AllineamentoaDestra > 0 Then
                        Stringa = Stringa & (New String(" ", AllineamentoaDestra))
                        Str = Stringa.PadLeft(LunghezzaFissa)
                    Else
                        Str = Stringa.PadLeft(LunghezzaFissa)
                    End If
            End Select
        End If
        Padstrings = Str
    End Function
    Public Function LunghezzaStringa(ByVal TestoDellaStringa As String, ByVal NomeDelFont As String, ByVal AltezzaDelFont As Single) As Single
        'restituisce la lunghezza dei caratteri della stringa fornita
        Dim Fnt As Font
        Dim Bmap As Bitmap
        Dim Grf As Graphics
        Dim Dimensioni As SizeF
        '
        Fnt = New Font(NomeDelFont, AltezzaDelFont)
        ' The 1x1 bitmap only supplies a Graphics for measuring. The width is in pixels and
        ' includes MeasureString's padding.
        Bmap = New Bitmap(1, 1, Imaging.PixelFormat.Format32bppArgb)
        Grf = Graphics.FromImage(Bmap)
        Dimensioni = Grf.MeasureString(TestoDellaStringa, Fnt)
        Bmap.Dispose()
        Grf.Dispose()
        Fnt.Dispose()
        '
        Return Dimensioni.Width
        '
    End Function

End Module
