Imports System.Drawing.Drawing2D

Module StruttureModuloRutine

    Public gsVersione As String           'versione del programma
    Public gHELP As Boolean               'true se è attivo il file di win.help
    Public gsCartellaELST As String       'è la cartella in cui è contenuto l'eseguìbile
    Public gsEDITOR As String             'editor utilizzato nei tabulati del programma
    Public gsEDITORASCII As String             'editor utilizzato nei tabulati del programma
    Public gdN As Double                  'è il rapporto tra modoli El struttura da verifiicare / El_struttura nel quale inserire il modello
    Public gsDataCompilazione As String

    Dim aCapo As String = vbLf & vbLf
    Private Const gdCopriferroMinimo As Double = 2.0  'fattore moltiplicativo per avere il copriferro minimo

    ''' <summary>
    ''' Auto marshals the strings as Unicode. lpReturnedString is a preallocated buffer that the API
    ''' writes into.
    ''' </summary>
    Private Declare Auto Function GetPrivateProfileString Lib "kernel32.dll" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    '*****************************************************
    '*****************************************************
    Public Sub Centreform(ByRef pForm As Form)

        ' Only X and Y are applied, so the 0, 0 size is ignored. The full screen bounds are used,
        ' taskbar included.
        pForm.SetBounds((Screen.PrimaryScreen.Bounds.Width - pForm.Width) / 2,
           (Screen.PrimaryScreen.Bounds.Height - pForm.Height) / 2, 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)

    End Sub

    '*****************************************************
    '******   PROCEDURA DI INVERSIONE DI DUE DATI  *******
    '*****************************************************
    Public Sub Swappa(ByRef PrimaVariabile As Short, ByRef SecondaVariabile As Short)
        Dim Temp As Short
        Temp = PrimaVariabile
        PrimaVariabile = SecondaVariabile
        SecondaVariabile = Temp
    End Sub

    Public Sub Swappa(ByRef PrimaVariabile As Double, ByRef SecondaVariabile As Double)
        Dim Temp As Double
        Temp = PrimaVariabile
        PrimaVariabile = SecondaVariabile
        SecondaVariabile = Temp
    End Sub

    Public Sub Swappa(ByRef PrimaVariabile As String, ByRef SecondaVariabile As String)
        Dim Temp As String
        Temp = PrimaVariabile
        PrimaVariabile = SecondaVariabile
        SecondaVariabile = Temp
    End Sub

    Public Sub Swappa(ByRef PrimaVariabile As Boolean, ByRef SecondaVariabile As Boolean)
        Dim Temp As Boolean
        Temp = PrimaVariabile
        PrimaVariabile = SecondaVariabile
        SecondaVariabile = Temp
    End Sub

    '*****************************************************
    '***   Arrotondamento di un numero double **********
    '*****************************************************
    'dblNumero numero da arrotondare
    'dblArrotondamento è il valore di arrotondamento da utilizzare
    'bytPosizione è utilizzato per arrotondare a dieci, cento, mille ...delle
    'unità del numero, nel caso sia 0 si procede all'arrotondamento per unità,
    'nel caso sia 1 si procede all'arrotondamento per decine, nel caso sia 2
    'si procede all'arrotondamento per centinaia e cosi' via.
    'Per quanto riguarda il suo utilizzo, nel caso in cui occorra arrotondare
    'a 10,20,30,40 etc., allora bytPosizione deve essere = 0 e dblARrotondamento
    '= 10.
    'bytMetodo è relativo al modo in cui il numero venga arrotondato: nel caso sia uguale a 0
    'il numero verrà arrotondato per difetto, nel caso sia 1, il numero verrà arrotondato per eccesso,
    'nel caso sia 2, il numero avrà un arrotondamento commerciale. Il campo può assumere valori
    'da 0 a 5. Nel caso in cui il parametro non venga passato, il programma
    'automaticamente imposta bytMetodo = 1
    Public Function dblArrotonda(ByVal dblNumero As Double, ByVal dblArrotondamento As Double, Optional ByVal bytPosizione As Byte = 0,
       Optional ByVal bytMetodo As Byte = 1) As Double

        'dichiarazione delle variabili locali
        Dim dblArrotondato As Double
        Dim bNonNull As Boolean
        Dim dblArrotondatoRelativo As Double
        Dim SegnoDelNumero As Integer
        Dim MultipliDiUnNumero As Integer
        Dim Resto As Double


        dblArrotondato = 0
        ' bytMetodo is a Byte, so only values above 5 are reset to 0. Values 3 to 5 pass this
        ' check but match no case below: a nonzero remainder returns 0 and an exact multiple is
        ' returned unchanged.
        If bytMetodo < 0 Or bytMetodo > 5 Then
            bytMetodo = 0
        End If
        ' A step above 9 forces position 0, so a step of 10 always means multiples of 10 in the
        ' units, never in the decimals.
        If dblArrotondamento > 9 Then
            If bytPosizione >= 1 Then
                bytPosizione = 0
            End If
        End If

        ' Zero returns 0 at once. A step of zero or less returns the number unchanged in the next
        ' check.
        If dblNumero = 0.0 Then
            dblArrotondato = 0.0
            Return dblArrotondato
        End If

        If dblArrotondamento <= 0 Then
            dblArrotondato = dblNumero
            Return dblArrotondato
        End If

        'inizio procedura di arrotondamento
        'isoliamo il segno del numero
        SegnoDelNumero = CInt(Math.Sign(dblNumero))
        'lavoriamo col numero valore assoluto
        dblNumero = Math.Abs(dblNumero)

        Select Case bytPosizione
            ' The fraction is dropped first and is only remembered in bNonNull, so methods 0 and 2
            ' ignore it. Example: 24.9 with step 10 and method 2 gives 20, since the remainder is
            ' 4 < 5. The quotient of the integer part by the step goes through CInt, so it must
            ' fit in the Integer range.
            Case 0
                'per prima cosa verifichiamo se vi sono numeri decimali
                If dblNumero - Fix(dblNumero) > 0 Then
                    bNonNull = True
                Else
                    bNonNull = False
                End If
                'isoliamo la parte intera del numero
                dblNumero = Fix(dblNumero)
                'verifichiamo quante volte sta l'arrotondamento nella parte intera del numero
                MultipliDiUnNumero = CInt(Fix(dblNumero / dblArrotondamento))
                dblArrotondatoRelativo = MultipliDiUnNumero
                'determiniamo il resto della divisione
                Resto = dblNumero - dblArrotondatoRelativo * dblArrotondamento

                'CASO DEL RESTO UGUALE A ZERO: la parte intera è già un multiplo
                'dell'arrotondamento
                If Resto = 0 Then
                    If bytMetodo = 1 Then
                        'arrotondamento per eccesso: se il numero aveva parte decimale
                        'si passa al multiplo successivo
                        dblArrotondato = SegnoDelNumero * (-dblArrotondatoRelativo * dblArrotondamento * (Not bNonNull) - (dblArrotondatoRelativo + 1) * dblArrotondamento * bNonNull)
                    Else
                        'arrotondamento per difetto o commerciale: il multiplo resta immutato
                        dblArrotondato = SegnoDelNumero * (dblArrotondatoRelativo * dblArrotondamento)
                    End If
                Else
                    'caso in cui il resto è diverso da zero
                    Select Case bytMetodo
                        Case 0
                            dblArrotondato = SegnoDelNumero * (dblArrotondatoRelativo * dblArrotondamento)
                        Case 1
                            dblArrotondato = SegnoDelNumero * ((dblArrotondatoRelativo + 1) * dblArrotondamento)
                        Case 2
                            ' Remainders of half the step or more go up: 25 with step 10 gives 30,
                            ' and 24 gives 20.
                            If Resto < dblArrotondamento / 2.0 Then
                                dblArrotondato = SegnoDelNumero * (dblArrotondatoRelativo * dblArrotondamento)
                            Else
                                dblArrotondato = SegnoDelNumero * ((dblArrotondatoRelativo + 1) * dblArrotondamento)
                            End If
                    End Select
                End If
            Case Else
                'procediamo con l'arrotondamento ai multipli di 10, 100, 1000 ecc.
                dblNumero = dblNumero * (10.0 ^ bytPosizione)
                'qui richiamo questo algoritmo
                dblNumero = dblArrotonda(dblNumero, dblArrotondamento, 0, bytMetodo)
                'e qui lo riporto alla scala iniziale
                dblArrotondato = SegnoDelNumero * dblNumero / (10.0 ^ bytPosizione)
        End Select

        'restituzione del valore arrotondato
        dblArrotonda = dblArrotondato

    End Function

    '****************************************************
    '******   ELIMINA TUTTE LE CIFRE DECIMALI OLTRE  ****
    '******   UN DETERMINATO NUMERO       ***************
    '****************************************************
    'Return Double : restituisce numero troncato
    'Param Numero Double: è il numero da troncare
    'Param Decimali As Integer: numero dei decimali da ottenere
    'Param ParteDecimale AS String: in questa stringa vengono restituite le cifre decimali
    '   del numero troncato
    Public Function Tronca(ByRef Numero As Double, Optional ByVal Decimali As Integer = 2,
                           Optional ByRef ParteDecimale As String = "") As Double

        'dichiarazione delle variabili
        Dim strNumero As String
        Dim ParteIntera As String  'Parte intera del numero iniziale

        ' The decimal separator is searched for as a comma, and Double.Parse below reads the
        ' current culture, so this expects a culture that writes decimals with a comma. The N
        ' format also inserts group separators, which Double.Parse accepts.
        strNumero = Numero.ToString("N" & Decimali.ToString)

        ParteDecimale = ""
        ' With Decimali 0 the N0 text has no comma, so the number is returned rounded to a whole
        ' number, as N0 shows it, and ParteDecimale stays empty.
        If strNumero.IndexOf(","c) = -1 Then
            'numero senza parte decimale
            Tronca = Math.Round(Numero, MidpointRounding.AwayFromZero)
            Exit Function
        Else
            'ricerchiamo la posizione della virgola
            ParteIntera = strNumero.Substring(0, strNumero.IndexOf(","c)) 'parte intera senza la virgola
            'la parte decimale è...
            ParteDecimale = strNumero.Substring(strNumero.IndexOf(","c) + 1)        'non contiene la virgola
        End If
        'troviamo la parte decimale
        If ParteDecimale.Length <= Decimali Then
            'il numero non ha più decimali di quelli richiesti e quindi lo restituiamo
            'identico
            Numero = Double.Parse(ParteIntera & "," & ParteDecimale)
            ' Numero is ByRef, so the caller's variable is replaced by the reparsed value as well
            ' as returned.
            Return Numero
        Else
            'la parte decimale va troncata alle unita richieste
            ParteDecimale = ParteDecimale.Substring(0, Decimali)
            Numero = Double.Parse(ParteIntera & "," & ParteDecimale)
            Return Numero
        End If

    End Function

    '-------------------------------------------------------
    'tronca il numero alle cifre decimali richieste senza arrotondare
    Private Function TroncaDecimali(ByVal Numero As Double, ByVal Decimali As Integer) As Double
        'NaN, infiniti e numeri oltre il campo del Decimal restano come sono
        If Double.IsNaN(Numero) OrElse Math.Abs(Numero) >= 1.0E+28 Then Return Numero
        Dim Valore As Decimal = CDec(Numero)
        Dim Fattore As Decimal = CDec(10 ^ Math.Min(Decimali, 28))
        Dim Intero As Decimal = Decimal.Truncate(Valore)
        Return CDbl(Intero + Decimal.Truncate((Valore - Intero) * Fattore) / Fattore)
    End Function

    '-------------------------------------------------------
    Function sTronca(ByRef Numero As Double, Optional ByVal Decimali As Integer = -2) As String
        ''troncamento di decimali ma restituiti in stringa
        ''numero = -2 indica che occorre restituire il numero di decimali iniziale

        ''dichiarazione delle variabili
        Const INF_DECIMALI As Integer = 100
        Dim StringaDecimale As String
        Dim OutString As String

        StringaDecimale = ""

        'evitiamo un numero maggiore di 100 decimali perchè non sarebbe necessario per il calcolo
        If Decimali > INF_DECIMALI Then Decimali = -Decimali + INF_DECIMALI
        ' Numero is ByRef and is overwritten by the result of Tronca.
        Numero = Tronca(Numero, Math.Abs(Decimali), StringaDecimale)

        ' Zero or a negative value means a fixed count of Abs(Decimali) decimals, so the default
        ' -2 always gives two. A positive count drops the decimals when they are all zero: 2,00
        ' gives "2" but 2,50 gives "2,50".
        If Decimali <= 0 Then
            'è richiesto un livello di decimali fisso
            Decimali = Math.Abs(Decimali)

            OutString = Numero.ToString("N" & Decimali)

            Return OutString

        ElseIf StringaDecimale = "" OrElse Val(StringaDecimale) = 0 Then
            OutString = Numero.ToString("N0")

            Return OutString

        Else

            OutString = Numero.ToString("N" & StringaDecimale.Length)

            Return OutString

        End If

    End Function

    '-------------------------------------------------------
    Public Function Tronca_N(ByRef Numero As Double,               'è il numero da troncare
                             Optional ByVal nDecimali As Integer = 2) As Double    'il numero di decimali da tenere
        'NOTA BENE
        'ATTENZIONE TRONCAMENTO USATO SOLO PER PARAMETRIZZAZIONE NUMERI NON PER I CALCOLI

        'la procedura formatta il numero con un decimale in più e rimuove
        'l'ultima cifra. Il numero passato non viene modificato.

        'dichiarazione delle variabili
        Dim sNumero As String
        Const MAX_DECIMALI As Integer = 13

        ' The cap keeps the format at most N14.
        If nDecimali > MAX_DECIMALI Then nDecimali = MAX_DECIMALI

        ' One extra decimal is formatted and its last character is cut off: 1.2345 with 2 gives
        ' "1,234" and then "1,23". Double.Parse reads the result with the current culture.
        sNumero = TroncaDecimali(Numero, nDecimali + 1).ToString("N" & (nDecimali + 1).ToString)
        sNumero = sNumero.Substring(0, CInt(sNumero.Length - 1))

        Return Double.Parse(sNumero)

    End Function

    '--------------------------------------------------------------
    Function Tronca_S(ByRef Numero As Double, Optional ByVal nDecimali As Integer = -2) As String
        ''troncamento di decimali ma restituiti in stringa
        ''numero = -2 indica che occorre restituire il numero di decimali iniziale

        ''dichiaraizone delle variabili
        Const INF_DECIMALI As Integer = 100
        Dim StringaDecimale As String
        Dim OutString As String

        'evitiamo un numero maggiore di 100 decimali perchè non sarebbe necessario per il calcolo
        If nDecimali > INF_DECIMALI Then nDecimali = -nDecimali + INF_DECIMALI

        StringaDecimale = ""
        Numero = Tronca(Numero, Math.Abs(nDecimali), StringaDecimale)

        ' Zero or negative gives a fixed count; positive drops decimals that are all zero, as in
        ' sTronca.
        If nDecimali <= 0 Then
            'è richiesto un livello di decimali fisso
            nDecimali = Math.Abs(nDecimali)

            OutString = Numero.ToString("N" & nDecimali)

            Return OutString

        ElseIf StringaDecimale = "" OrElse Val(StringaDecimale) = 0 Then
            OutString = Numero.ToString("N0")

            Return OutString

        Else

            OutString = Numero.ToString("N" & StringaDecimale.Length)

            Return OutString

        End If

    End Function

    '**************************************************************
    '****   RICERCA DEL MASSIMO TERMINE DI UN VETTORE ************
    '**************************************************************
    Public Sub Max(ByRef Vettore() As Double, ByVal NumeroTerminiVettore As Short, ByRef MaxPositivo As Double,
           Optional ByRef MaxNegativo As Double = 0.0, Optional ByRef PosizionePositivo As Short = 0, Optional ByRef PosizioneNegativo As Short = 0)
        'dichiarazione delle variabili
        Dim nPositivo As Short      'contatore della componente positiva
        Dim nNegativo As Short         'contatore della componente negativa
        Dim i As Short
        '***  VARIABILI UTILIZZATE PER LO SWAPPE   ****
        Dim Temporaneo As Double
        ' Only indices 1 to 30 are used, so at most 30 negative and 30 non-negative terms fit; one
        ' more raises IndexOutOfRangeException.
        Dim Maxneg(30), Maxpo(30) As Double
        nPositivo = 0 : nNegativo = 0
        MaxPositivo = 0.0 : MaxNegativo = 0.0

        'inizio procedura
        For i = 1 To NumeroTerminiVettore
            ' The vector is read from index 1, so element 0 is ignored. Zero counts as positive.
            If Vettore(i) < 0 Then
                'caso componente negativa
                nNegativo = nNegativo + 1     'conto il numero dei termini negativi
                Maxneg(nNegativo) = Math.Abs(Vettore(i))
            Else
                'caso componente positiva
                nPositivo = nPositivo + 1
                Maxpo(nPositivo) = Vettore(i)
            End If
        Next i

        'ricerca del massimo positivo
        If nPositivo <> 0 Then
            ' A single bubble pass is enough to carry the largest value to the last slot; the rest
            ' stays unsorted.
            For i = 1 To nPositivo - 1   'porto il massimo in ultima posizione
                If Maxpo(i) > Maxpo(i + 1) Then
                    Temporaneo = Maxpo(i)
                    Maxpo(i) = Maxpo(i + 1)
                    Maxpo(i + 1) = Temporaneo
                End If
            Next i
            MaxPositivo = Maxpo(nPositivo)
        End If

        'ricerca del massimo negativo
        If nNegativo <> 0 Then
            For i = 1 To nNegativo - 1   'porto il massimo in ultima posizione
                If Maxneg(i) > Maxneg(i + 1) Then
                    Temporaneo = Maxneg(i)
                    Maxneg(i) = Maxneg(i + 1)
                    Maxneg(i + 1) = Temporaneo
                End If
            Next i
            ' MaxNegativo keeps its sign, for example -7 when the most negative element is -7.
            MaxNegativo = -Maxneg(nNegativo)
        End If

        ' The positions are ByRef and change only on a match, and the last matching index wins.
        ' With no negative terms MaxNegativo is 0, so any zero element sets PosizioneNegativo.
        ' With no match at all the caller's value is left as passed.
        For i = 1 To NumeroTerminiVettore
            'gestione della posizione dei valori massimi
            If Vettore(i) = MaxPositivo Then
                PosizionePositivo = i
            End If
            If Vettore(i) = MaxNegativo Then
                PosizioneNegativo = i
            End If
        Next i

    End Sub

    '******************************************************************************'
    '  RICERCA DEL MASSIMO TERMINE POSITIVO  DI UN VETTORE                        '
    '******************************************************************************'
    Public Function MassimoPositivo(ByVal Vettore() As Double) As Double
        'Questa procedura ordina i termini non negativi del vettore fornito in input
        'e ne sceglie il più grande, non determinando però la posizione all'interno
        'dell'array.

        'Dichiarazione delle variabili
        Dim i As Integer
        Dim MaxArray(0) As Double       'conterrà i termini positivi

        ' Each non-negative term is stored at its own index, and ReDim Preserve fills skipped
        ' slots with 0. The result is therefore 0 when every term is negative or the array is
        ' empty.
        For i = 0 To UBound(Vettore)
            If Vettore(i) >= 0 Then
                ReDim Preserve MaxArray(i)
                MaxArray(i) = Vettore(i)
            End If
        Next

        'inizio procedura
        Array.Sort(MaxArray)
        MassimoPositivo = MaxArray(UBound(MaxArray))

    End Function

    '******************************************************************************'
    '  RICERCA DEL MINIMO TERMINE DI UN VETTORE                                   '
    '******************************************************************************'
    Public Function MinimoAssoluto(ByVal Vettore() As Double) As Double
        'Questa procedura ordina una copia del vettore fornito in input
        'e ne sceglie il più piccolo, non determinando però la posizione all'interno
        'dell'array.

        'Dichiarazione delle variabili
        Dim i As Integer
        'inizio procedura
        Dim ArrayLocale(UBound(Vettore)) As Double
        ' The copy keeps Array.Sort from reordering the caller's array. The result is the smallest
        ' signed value, not the smallest magnitude. An empty array raises
        ' IndexOutOfRangeException.
        For i = 0 To UBound(Vettore)
            ArrayLocale(i) = Vettore(i)
        Next

        Array.Sort(ArrayLocale)
        MinimoAssoluto = ArrayLocale(0)

    End Function

    '******************************************************************************
    '  RICERCA DEL MASSIMO TERMINE POSITIVO E NEGATIVO DI UN VETTORE              '
    ' La ricerca può avvenire a partire dal primo termine del vettore o meno      '
    ' La posizione determinata è la reale posizione interna al vettore            '
    ' PrimoTermineValido: True inserisce anche il primo termine del vettore nella '
    '                     ricerca del valore Massimo. False non inserisce il      '
    '                     primo elemento della serie e inizia a cercare           '
    '                     dalla posizione 1 della serie.                          '
    '                     Le variabili PosizionePositivo e PosizioneNegativo o    '
    '                     sono uguali a -1 (che significa assente) oppure è       '
    '                     l'effettiva posizione all'interno dell'array.           '
    '******************************************************************************'
    Public Sub Massimi(ByVal VettoreVero() As Double, ByRef MaxPositivo As Double,
       Optional ByRef MaxNegativo As Double = 0.0, Optional ByRef PosizionePositivo As Integer = 0,
       Optional ByRef PosizioneNegativo As Integer = 0, Optional ByVal PrimoTermineValido As Boolean = False)

        'Dichiarazione delle variabili
        Dim i As Integer
        Dim MyArray(), MyArrayTemp() As Double 'vettore temporaneo utilizzato per la ricerca

        ' ByVal copies only the array reference, and sorting this copy is what leaves the caller's
        ' order intact.
        ReDim MyArrayTemp(UBound(VettoreVero))
        'INIZIO PROCEDURA

        For i = 0 To UBound(VettoreVero)
            MyArrayTemp(i) = VettoreVero(i)
        Next

        ReDim MyArray(UBound(MyArrayTemp))
        ' Without the first term the working array is one element shorter, so at least two
        ' elements are needed. With one element the array is empty and the index below throws.
        If PrimoTermineValido = False Then
            ReDim MyArray(UBound(MyArrayTemp) - 1)
        End If

        If PrimoTermineValido = True Then
            MyArray = MyArrayTemp
        Else
            For i = 0 To UBound(MyArray)
                MyArray(i) = MyArrayTemp(i + 1)
            Next
        End If

        Array.Sort(MyArray)

        ' Zero counts as positive: an all-zero array gives MaxPositivo 0 together with a real
        ' position.
        If MyArray(UBound(MyArray)) >= 0 Then
            MaxPositivo = MyArray(UBound(MyArray))
        Else
            MaxPositivo = 0 : PosizionePositivo = -1
        End If

        If MyArray(0) < 0 Then
            MaxNegativo = MyArray(0)
        Else
            MaxNegativo = 0 : PosizioneNegativo = -1
        End If

        ' The lookup runs only if the caller's variable is not negative on entry, so pass 0 each
        ' call; a -1 left by an earlier call stays -1. IndexOf returns the first match over the
        ' whole VettoreVero. Index 0 is included even when PrimoTermineValido is False.
        If PosizionePositivo >= 0 Then
            PosizionePositivo = Array.IndexOf(VettoreVero, MaxPositivo)
        End If

        If PosizioneNegativo >= 0 Then
            PosizioneNegativo = Array.IndexOf(VettoreVero, MaxNegativo)
        End If

    End Sub

    '****************************************************
    '******   DISEGNA UN FERRO DELLA SEZIONE   **********
    '****************************************************
    'Parametro g : Graphics -> è la finestra grafica all'interno della quale
    '                 disegnare la circonferenza.
    'Parametro punto : Point -> è il centro della circonferenza
    'Parametro Diametro : Integer -> è il diametro della circonferenza
    Public Sub DisegnaFerro(ByVal g As Graphics, ByVal punto As Point, ByVal Diametro As Integer)

        Dim Pennello As New SolidBrush(Color.Red)
        Dim AngoloX As Integer
        Dim AngoloY As Integer

        ' FillEllipse takes the top-left corner, so half the diameter is subtracted: centre
        ' (50,50) and diameter 10 give a box at (45,45).
        AngoloX = CInt(punto.X - Diametro / 2)
        AngoloY = CInt(punto.Y - Diametro / 2)

        g.FillEllipse(Pennello, AngoloX, AngoloY, Diametro, Diametro)

        Pennello.Dispose()

    End Sub

    '****************************************************
    '******   SCRIVE UN TESTO CENTRATO IN ORIZZONTALE ***
    '****************************************************
    'All'interno della procedura il testo è disegnato centrato
    'orizzontalmente rispetto al punto passato
    Public Sub ScriviTestoCentrato(ByVal g As Graphics, ByVal Punto As Point, ByVal Testo As String)
        'Parametro g : Graphics -> è la finestra grafica all'interno della quale
        '                 scrivere il testo.
        'Parametro Punto : Point -> è il punto rispetto al quale centrare il testo

        'inizio procedura

        Dim FontDedicato As New Font("Tahoma", 8)   'agli elementi di testo è un carattere Tahoma 8
        Dim SizeStampata As SizeF 'oggetto utilizzato per ottenere le dimensioni dell'oggetto grafico

        Dim TestoX As Integer    'Coordinata X dall'oggetto testo sull'oggetto grafico


        ' Only X is centred; Punto.Y is the top of the text, not its middle.
        SizeStampata = g.MeasureString(Testo, FontDedicato)
        'Determinazione dei punti di posizionamento del testo:
        TestoX = CInt(Punto.X - SizeStampata.Width / 2)

        '*** STAMPA DEL TESTO AL CENTRO È A PUNTO.Y
        g.DrawString(Testo, FontDedicato, Brushes.Black, TestoX, Punto.Y)

        ' disposing of our font object
        FontDedicato.Dispose()

    End Sub

    '********************************************************
    'DISEGNO SEZIONE CLS
    ' DISEGNA LE SEZIONI CLS
    '********************************************************
    Public Sub DisegnaSezioneCLS(ByVal g As Graphics, ByVal Punti() As Point, ByVal Campitura As Color,
       Optional ByVal Scala As Integer = 0, Optional ByVal Campita As Boolean = False)
        'g oggetto grafico all'interno del quale viene disegnata la sezione
        'Campitura è il colore della sezione di CLS da disegnare
        'Scala è il rapporto di scala di disegno

        'Dichiarazione delle variabili
        Dim Bordo As New Pen(Color.Black, 2)
        Dim Tratteggio As HatchBrush
        Dim Normale As SolidBrush
        Dim PuntiInScala(UBound(Punti)) As Point
        Dim Ciclo As Integer

        ' With Campita True the polygon is hatched in green and Campitura is not applied.
        Tratteggio = New HatchBrush(HatchStyle.BackwardDiagonal, Color.Green, Color.Transparent)

        '*** determinazione del colore di campitura del CLS
        Normale = New SolidBrush(Campitura)

        'determinazione dei punti del poligono
        For Ciclo = 0 To UBound(Punti)
            ' Coordinates are multiplied by Scala as Integers, so the default Scala 0 puts every
            ' point at the origin; callers must pass a scale.
            PuntiInScala(Ciclo).X = Punti(Ciclo).X * Scala
            PuntiInScala(Ciclo).Y = Punti(Ciclo).Y * Scala
        Next Ciclo

        If Campita Then
            g.FillPolygon(Tratteggio, PuntiInScala)
            g.DrawPolygon(Bordo, PuntiInScala)
        Else
            g.FillPolygon(Normale, PuntiInScala)
            g.DrawPolygon(Bordo, PuntiInScala)
        End If

        Bordo.Dispose()
        Tratteggio.Dispose()
        Normale.Dispose()

    End Sub

    '********************************************************
    'DISEGNO SEZIONE CLS con il bordo tratteggiato
    '********************************************************
    Public Sub DisegnaSezioneBordiTratteggiati(ByVal g As Graphics, ByVal Punti() As Point, Optional ByVal Scala As Integer = 0)
        'g oggetto grafico all'interno del quale viene disegnato il bordo
        'Scala è il rapporto di scala di disegno

        'Dichiarazione delle variabili
        Dim Bordo As New Pen(Color.Black, 1)
        Dim PuntiInScala(UBound(Punti)) As Point
        Dim Ciclo As Integer

        Bordo.DashStyle = Drawing2D.DashStyle.Dash

        For Ciclo = 0 To UBound(Punti)
            PuntiInScala(Ciclo).X = Punti(Ciclo).X * Scala
            PuntiInScala(Ciclo).Y = Punti(Ciclo).Y * Scala
        Next Ciclo

        g.DrawPolygon(Bordo, PuntiInScala)
        Bordo.Dispose()

    End Sub

    '********************************************************
    'DISEGNO SEZIONE CLS
    ' DISEGNA LE SEZIONI CLS
    '********************************************************
    Public Sub DisegnaSezione(ByVal g As Graphics, ByVal Zero As Point, ByVal nPunti As Integer,
        ByVal Punti() As Point, ByVal Campitura As Color, Optional ByVal Scala As Integer = 0, Optional ByVal Campita As Boolean = False)

        'g oggetto grafico all'interno del quale viene disegnata la sezione
        'Zero è l'origine alla quale vengono traslati i punti
        'Campitura è il colore della sezione di CLS da disegnare

        'Dichiarazione delle variabili
        Dim Bordo As New Pen(Color.Black, 2)
        Dim Tratteggio As HatchBrush
        Dim Normale As SolidBrush
        Dim Ciclo As Integer

        Tratteggio = New HatchBrush(HatchStyle.BackwardDiagonal, Color.Green, Color.Transparent)
        '*** determinazione del colore di campitura del CLS
        Normale = New SolidBrush(Campitura)

        'determinazione dei punti del poligono
        For Ciclo = 0 To nPunti
            ' The loop runs to nPunti inclusive, so nPunti is the last index, not the count. The
            ' caller's Punti are shifted in place by Zero, so a second call with the same array
            ' shifts them again.
            Punti(Ciclo).X += Zero.X
            Punti(Ciclo).Y += Zero.Y
        Next Ciclo

        If Campita Then
            g.FillPolygon(Tratteggio, Punti)
            g.DrawPolygon(Bordo, Punti)
        Else
            g.FillPolygon(Normale, Punti)
            g.DrawPolygon(Bordo, Punti)
        End If

        Bordo.Dispose()
        Tratteggio.Dispose()
        Normale.Dispose()

    End Sub

    '********************************************************
    'DISEGNO DELLA ZONA COMPRESSA DELLA SEZIONE CLS
    '********************************************************
    Public Sub DisegnaStressPath(ByVal g As Graphics, ByVal Punti() As Point, ByVal Scala As Integer, ByVal asse As Double, ByVal Sopra As Boolean)
        'g oggetto grafico all'interno del quale viene disegnata la sezione
        'asse è la quota dell'asse neutro che divide la sezione in due parti
        'Sopra = True campisce la parte sopra l'asse, False quella sotto

        'oggetto generale
        Dim Bordo As New Pen(Color.Black, 1)             'bordo nero spesso 1
        Dim Tratteggio As New HatchBrush(System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal, Color.Green, Color.Transparent)
        Dim PathSopra As New GraphicsPath
        Dim PathSotto As New GraphicsPath
        Dim Ciclo As Integer
        Dim PrimoAttraversamento As Boolean = True
        Dim PuntoSuAsse As Point
        Dim PuntiInScala(UBound(Punti)) As Point

        For Ciclo = 0 To UBound(Punti)
            PuntiInScala(Ciclo).X = Punti(Ciclo).X * Scala
            PuntiInScala(Ciclo).Y = Punti(Ciclo).Y * Scala
        Next Ciclo

        ' asse is in the same units as Punti and is scaled together with them.
        asse *= Scala

        PathSopra.StartFigure()
        PathSotto.StartFigure()

        ' Only consecutive pairs are walked. The edge from the last point back to the first is
        ' closed by CloseFigure and is never split at the axis.
        For Ciclo = 0 To UBound(PuntiInScala) - 1

            ' Screen Y grows downward, so Y <= asse is the part drawn above the neutral axis.
            If PuntiInScala(Ciclo).Y <= asse AndAlso PuntiInScala(Ciclo + 1).Y <= asse Then
                PathSopra.AddLine(PuntiInScala(Ciclo).X, PuntiInScala(Ciclo).Y, PuntiInScala(Ciclo + 1).X, PuntiInScala(Ciclo + 1).Y)
            ElseIf PuntiInScala(Ciclo).Y > asse AndAlso PuntiInScala(Ciclo + 1).Y > asse Then
                PathSotto.AddLine(PuntiInScala(Ciclo).X, PuntiInScala(Ciclo).Y, PuntiInScala(Ciclo + 1).X, PuntiInScala(Ciclo + 1).Y)
            Else
                ' An edge crossing the axis is cut at the X of its start vertex, so a sloping
                ' crossing edge is drawn as if it were vertical. PrimoAttraversamento marks the first crossing.
                ' The second crossing joins the axis segment from PuntoSuAsse, so the outline is
                ' expected to cross the axis exactly twice.
                If PrimoAttraversamento Then
                    PathSopra.AddLine(PuntiInScala(Ciclo).X, PuntiInScala(Ciclo).Y, PuntiInScala(Ciclo).X, CInt(asse))
                    PuntoSuAsse.X = PuntiInScala(Ciclo).X
                    PuntoSuAsse.Y = CInt(asse)
                    PathSotto.AddLine(PuntiInScala(Ciclo).X, CInt(asse), PuntiInScala(Ciclo + 1).X, PuntiInScala(Ciclo + 1).Y)
                    PrimoAttraversamento = False
                Else
                    PathSotto.AddLine(PuntiInScala(Ciclo).X, PuntiInScala(Ciclo).Y, PuntiInScala(Ciclo).X, CInt(asse))
                    PathSopra.AddLine(PuntoSuAsse.X, PuntoSuAsse.Y, PuntiInScala(Ciclo).X, CInt(asse))
                    PathSopra.AddLine(PuntiInScala(Ciclo).X, CInt(asse), PuntiInScala(Ciclo + 1).X, PuntiInScala(Ciclo + 1).Y)
                End If
            End If
        Next Ciclo

        PathSopra.CloseFigure()
        PathSotto.CloseFigure()

        If Sopra Then
            g.FillPath(Tratteggio, PathSopra)
            Bordo.DashStyle = Drawing2D.DashStyle.Solid
            g.DrawPath(Bordo, PathSopra)
            Bordo.DashStyle = Drawing2D.DashStyle.Dash
            g.DrawPath(Bordo, PathSotto)
        Else
            Bordo.DashStyle = Drawing2D.DashStyle.Dash
            g.DrawPath(Bordo, PathSopra)
            g.FillPath(Tratteggio, PathSotto)
            Bordo.DashStyle = Drawing2D.DashStyle.Solid
            g.DrawPath(Bordo, PathSotto)
        End If

        'end routine cleanup
        Bordo.Dispose()
        Tratteggio.Dispose()
        PathSopra.Dispose()
        PathSotto.Dispose()

    End Sub

    '**************************************************************
    '******   DISEGNA GLI ANULLARI CIRCOLARI CAVI PER IL CLS  *****
    '******   O PER ELEMENTI DELL'ELEMENTO STRUTTURALE    *********
    '**************************************************************
    'DE è il diametro esterno dell'anullare
    'DI è il diametro interno dell'anullare
    'Campitura : Color è il colore che viene passato per la campitura del pieno dell'elemento
    'Scala : è il rapporto di scala da utilizzare per poter disegnare la sezione
    'g : Graphics è il riferimento all'oggetto grafica sul quale disegnare l'ANULLARE
    'Campita : Boolean determina il tipo di campitura (TRATTEG. O PIENO).
    Public Sub DisegnaAnulare(ByVal g As Graphics, ByVal DE As Double, ByVal DI As Double, ByVal Campitura As Color,
           Optional ByVal Scala As Double = 0, Optional ByVal Campita As Boolean = False)

        'Creazione degli oggetti grafici
        Dim Bordo As New Pen(Color.Black, 2)       'bordo nero spesso 2
        Dim Tratteggio As New HatchBrush(System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal, Color.Green, Color.Transparent)    'tratteggio verde
        Dim Normale As New SolidBrush(Campitura)       'campitura a pieno del CLS
        'dichiarazione di due variabili indispensabili
        Dim rDe As Integer    'Raggio esterno dell'anullare
        Dim rDi As Integer    'Raggio interno dell'anulare

        'procedura di disegno sezione

        rDe = CInt(DE * Scala / 2)
        rDi = CInt(DI * Scala / 2)

        ' The ring is drawn at the origin inside a 2·rDe square, and the core is offset by rDe −
        ' rDi to share its centre. DE 40, DI 20 and Scala 2 give rDe 40, rDi 20 and a core box at
        ' (20,20) of size 40. The default Scala 0 draws nothing visible.
        If Campita Then
            'disegna a tratteggio
            g.FillEllipse(Tratteggio, 0, 0, 2 * rDe, 2 * rDe)
            g.DrawEllipse(Bordo, 0, 0, 2 * rDe, 2 * rDe)
            ' The core is painted over the outer fill in Gainsboro, which is how the hollow is
            ' shown.
            g.FillEllipse(Brushes.Gainsboro, rDe - rDi, rDe - rDi, 2 * rDi, 2 * rDi)
            g.DrawEllipse(Bordo, rDe - rDi, rDe - rDi, 2 * rDi, 2 * rDi)
        Else
            'disegna a tinta piena
            g.FillEllipse(Normale, 0, 0, 2 * rDe, 2 * rDe)
            g.DrawEllipse(Bordo, 0, 0, 2 * rDe, 2 * rDe)
            g.FillEllipse(Brushes.Gainsboro, rDe - rDi, rDe - rDi, 2 * rDi, 2 * rDi)
            g.DrawEllipse(Bordo, rDe - rDi, rDe - rDi, 2 * rDi, 2 * rDi)
        End If

        'end routine cleanup
        Bordo.Dispose()
        Tratteggio.Dispose()
        Normale.Dispose()

    End Sub

    '********************************************************
    '*****  Disegna un anullare pieno diviso per aree    ******
    '********************************************************
    Public Sub DisegnaStressBlockAnulare(ByVal g As Graphics, ByVal DE As Double, ByVal DI As Double, ByVal Scala As Double, ByVal asse As Double, ByVal Sopra As Boolean)
        'Parametro g : Graphics -> è l'area grafica all'interno della quale disegnare
        'Parametro DE : Double -> è il diametro dell'anullare calcestruzzo esterno
        'Parametro DI : Double -> è il diametro dell'anullare calcestruzzo interno
        'Parametro asse è la quota dell'asse neutro.
        'Parametro Scala : Double -> fattore di scala da applicarsi sulle dimensioni
        '  della circonferenza.
        'Se Sopra = True viene tracciata la parte superiore, se False quella inferiore


        'Dichiarazione delle variabili
        Dim Bordo As New Pen(Color.Black, 1)    'bordo nero spesso 1
        Dim Tratteggio As New HatchBrush(System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal, Color.Green, Color.Transparent)

        Dim rP As Integer    'raggio esterno
        Dim rN As Integer    'raggio interno
        Dim rPath As New GraphicsPath
        Dim rRegion As Region

        'rettangolo che verrà escluso dall'intera figura
        Dim rect01 As Rectangle
        Dim rectangle02 As Region
        Dim rectangle03 As Region

        'procedura di disegno sezione

        rP = CInt(DE * Scala / 2)
        rN = CInt(DI * Scala / 2)

        asse = asse * Scala


        ' The region starts from an empty rectangle, so the union yields only the ring.
        rect01 = New Rectangle(0, 0, 0, 0)
        rRegion = New Region(rect01)

        rPath.StartFigure()
        rPath.AddEllipse(0, 0, 2 * rP, 2 * rP)
        rPath.StartFigure()
        ' Two nested ellipses in one path are filled with the default alternate mode, so the inner
        ' one becomes a hole in the region.
        rPath.AddEllipse(rP - rN, rP - rN, 2 * rN, 2 * rN)
        rRegion.Union(rPath)

        ' asse is the depth of the hatched band, measured from the top when Sopra and from the
        ' bottom otherwise. With rP 50 and a scaled asse of 30, Sopra keeps Y 0 to 30 and the
        ' other case keeps Y 70 to 100.
        If Sopra Then
            rect01 = New Rectangle(0, CInt(asse), rP * 2, 2 * rP - CInt(asse))
            rectangle02 = New Region(rect01)
            rRegion.Exclude(rectangle02)
            rectangle02.Dispose()
        Else
            rect01 = New Rectangle(0, 0, rP * 2, 2 * rP - CInt(asse))
            rectangle03 = New Region(rect01)
            rRegion.Exclude(rectangle03)
            rectangle03.Dispose()
        End If

        g.FillRegion(Tratteggio, rRegion)

        g.DrawEllipse(Bordo, 0, 0, 2 * rP, 2 * rP)    'bordo esterno
        ' With DI 0 the inner circle is skipped and the section is drawn solid.
        If rN <> 0 Then
            g.DrawEllipse(Bordo, rP - rN, rP - rN, 2 * rN, 2 * rN) 'bordo interno
        End If

        'end routine cleanup
        Bordo.Dispose()
        Tratteggio.Dispose()
        rPath.Dispose()
        rRegion.Dispose()

    End Sub

    '***********************************************************
    ' DISEGNA UNA TERNA CARTESIANA ALL'INTERNO DI UN OGGETTO GRAFICO *
    '***********************************************************
    Public Sub DisegnaTerna(ByVal RiquadroDisegno As Graphics,
                            ByVal Lterna As Integer, ByVal Hterna As Integer,
                            ByVal Xterna As Integer, ByVal Yterna As Integer, ByVal Bordo As Integer, ByVal Scala As Double)

        Dim xAscissa As Integer
        Dim yOrdinata As Integer
        Dim NumLinee As Integer
        Dim FormaPunta As GraphicsPath
        Dim Punta As CustomLineCap

        ' The matrix flips Y so that positive ordinates go up. The appended translation then puts
        ' the origin at (Xterna, Yterna).
        Dim Ribaltamento As New Matrix(1, 0, 0, -1, 0, 0)
        RiquadroDisegno.Transform = Ribaltamento
        Ribaltamento.Dispose()
        RiquadroDisegno.TranslateTransform(Xterna, Yterna, MatrixOrder.Append)

        ' The cap path is in pen-width units, so the arrow head grows with the 3-pixel pen.
        FormaPunta = New GraphicsPath
        FormaPunta.AddLine(New Point(0, 0), New Point(0, 2))
        FormaPunta.AddLine(New Point(0, 2), New Point(1, 0))
        FormaPunta.AddLine(New Point(1, 0), New Point(-1, 0))
        FormaPunta.AddLine(New Point(-1, 0), New Point(0, 3))
        Punta = New CustomLineCap(Nothing, FormaPunta)

        Dim penne As Pen
        Dim altrapenna As Pen

        penne = New Pen(Color.Red, 3)
        altrapenna = New Pen(Color.Red, 1)
        penne.CustomEndCap = Punta
        RiquadroDisegno.DrawLine(penne, -10, 0, Lterna - Bordo, 0)
        RiquadroDisegno.DrawLine(penne, 0, -10, 0, Hterna - Bordo)

        '*** PER LA X
        NumLinee = 0 : xAscissa = 0
        Dim nDim As Double
        nDim = 5
        ' Ticks come every nDim = 5 model units, spaced 5·Scala pixels: Scala 4 gives a tick every
        ' 20 px, labelled 5, 10, 15. Scala must be positive: with 0 the step stays 0 and this loop
        ' never ends.
        While xAscissa < (Lterna - Bordo - 10)
            If xAscissa <> 0 Then
                RiquadroDisegno.DrawLine(altrapenna, xAscissa, -10, xAscissa, 0)
            End If
            NumLinee += 1
            xAscissa = CInt(NumLinee * nDim * Scala)
        End While

        '*** PER LA Y
        NumLinee = 0
        ' yOrdinata starts from its default of 0.
        While yOrdinata < Hterna - Bordo
            If yOrdinata <> 0 Then
                RiquadroDisegno.DrawLine(altrapenna, -10, yOrdinata, 0, yOrdinata)
            End If
            NumLinee += 1
            yOrdinata = CInt(NumLinee * nDim * Scala)
        End While

        'inserimento delle etichette degli assi cartesiani X e Y
        RiquadroDisegno.ResetTransform()
        ' After the reset the flip is gone and text is drawn upright, so ordinate labels are
        ' placed at -yOrdinata. This translation stays on RiquadroDisegno after return, so later
        ' drawing on it starts from the axes origin.
        RiquadroDisegno.TranslateTransform(Xterna, Yterna, MatrixOrder.Append)
        Dim StaffLetterario As New Font("Courier new", 16, FontStyle.Bold, GraphicsUnit.Pixel)
        RiquadroDisegno.DrawString("O", StaffLetterario, Brushes.Blue, -20, 0)
        RiquadroDisegno.DrawString("x", StaffLetterario, Brushes.Blue, Lterna - Bordo - 10, -20)
        RiquadroDisegno.DrawString("y", StaffLetterario, Brushes.Blue, 5, -Hterna + Bordo)

        'inserimento delle coordinate di X e Y
        Dim staff As New Font("Tahoma", 9, GraphicsUnit.Pixel)    'bisogna impostare la scala a pixel!!!!!!!!!!
        Dim Coordinata As Integer
        Dim Stringa As String
        Dim LarghezzaEtichetta As Integer

        xAscissa = 0 : NumLinee = 0            'Coordinate partenza delle ascisse

        While xAscissa < (Lterna - Bordo - 10)
            If xAscissa <> 0 Then
                Stringa = Coordinata.ToString
                LarghezzaEtichetta = CInt(RiquadroDisegno.MeasureString(Stringa, staff).Width)
                RiquadroDisegno.DrawString(Stringa, staff, Brushes.Red, CInt(xAscissa - LarghezzaEtichetta / 2), 15)
            End If
            NumLinee += 1
            ' Coordinata uses the same NumLinee as xAscissa, so each label shows the model coordinate of its
            ' tick.
            Coordinata = CInt(NumLinee * nDim)
            xAscissa = CInt(NumLinee * nDim * Scala)
        End While

        ' Coordinata is reassigned before the first ordinate label is drawn, so the value left by the
        ' X loop is never shown.
        yOrdinata = 0 : NumLinee = 0
        While yOrdinata < Hterna - Bordo
            If yOrdinata <> 0 Then
                Stringa = Coordinata.ToString
                LarghezzaEtichetta = CInt(RiquadroDisegno.MeasureString(Stringa, staff).Width)
                RiquadroDisegno.DrawString(Stringa, staff, Brushes.Red, -15 - LarghezzaEtichetta, CInt(-yOrdinata - 9 / 2))
            End If
            NumLinee += 1
            Coordinata = CInt(NumLinee * nDim)
            yOrdinata = CInt(NumLinee * nDim * Scala)
        End While

        'end routine cleanup
        altrapenna.Dispose()
        staff.Dispose()
        penne.Dispose()
        Punta.Dispose()
        FormaPunta.Dispose()
        StaffLetterario.Dispose()

    End Sub

    ''' <summary>
    ''' Properties of one beam profile as returned by Putrella, in the units noted there (Base in
    ''' mm, Peso in kg/m, Wx in cm3).
    ''' </summary>
    Public Structure Profilatario
        Dim Altezza As Double
        Dim Base As Double
        Dim Area As Double
        Dim Peso As Double
        Dim Wx As Double
        Dim Anima As Double
        Dim Ala As Double
        Dim Jx As Double

        Public Sub New(Altezza As Double, Base As Double, Area As Double, Peso As Double, Wx As Double, Anima As Double, Ala As Double, Jx As Double)
            Me.Altezza = Altezza
            Me.Base = Base
            Me.Area = Area
            Me.Peso = Peso
            Me.Wx = Wx
            Me.Anima = Anima
            Me.Ala = Ala
            Me.Jx = Jx
        End Sub
    End Structure

    ''' <summary>
    ''' Allowable normal and shear stress and yield stress of a steel grade, as returned by Acciaio.
    ''' </summary>
    Public Structure Metallo
        Dim TensioneN_Amm As Double
        Dim TensioneT_Amm As Double
        Dim TensioneSnervamento As Double

        Public Sub New(TensioneN_Amm As Double, TensioneT_Amm As Double, TensioneSnervamento As Double)
            Me.TensioneN_Amm = TensioneN_Amm
            Me.TensioneT_Amm = TensioneT_Amm
            Me.TensioneSnervamento = TensioneSnervamento
        End Sub
    End Structure

    '********************************************************
    'TIPOLOGIA STRUTTURE PARAMETRICHE A QUALITA FISSA
    '********************************************************

    Public Function Acciaio(Tipo As String) As Metallo
        Dim Metal As Metallo
        ' The grade name must match exactly. Unknown names return zero for every field.
        Select Case Tipo
            Case "FeB 22k"
                Metal.TensioneN_Amm = 1200.0
                Metal.TensioneT_Amm = 1.0
                Metal.TensioneSnervamento = 2200.0        '*** Tensione Snervamento
            Case "FeB 32k"
                Metal.TensioneN_Amm = 1600.0
                Metal.TensioneT_Amm = 1.0
                Metal.TensioneSnervamento = 3200.0        '*** Tensione Snervamento
            Case "FeB 38k"
                Metal.TensioneN_Amm = 2200.0
                Metal.TensioneT_Amm = 1.0
                Metal.TensioneSnervamento = 3800.0        '*** Tensione Snervamento
            Case "FeB 44k"
                Metal.TensioneN_Amm = 2600.0
                Metal.TensioneT_Amm = 1.0
                Metal.TensioneSnervamento = 4400.0        '*** Tensione Snervamento
            ' For these grades the shear value is about the normal one divided by √3: 1600/√3 ≈
            ' 924 and 2400/√3 ≈ 1386. Yield is left at 0.
            Case "Fe 360"
                Metal.TensioneN_Amm = 1600.0
                Metal.TensioneT_Amm = 924.0
                Metal.TensioneSnervamento = 0.0            '*** Tensione Snervamento
            Case "Fe 430"
                Metal.TensioneN_Amm = 1900.0
                Metal.TensioneT_Amm = 1096.0
                Metal.TensioneSnervamento = 0.0            '*** Tensione Snervamento
            Case "Fe 510"
                Metal.TensioneN_Amm = 2400.0
                Metal.TensioneT_Amm = 1386.0
                Metal.TensioneSnervamento = 0.0            '*** Tensione Snervamento
            Case Else
                Metal.TensioneN_Amm = 0.0
                Metal.TensioneT_Amm = 0.0
                Metal.TensioneSnervamento = 0.0            '*** Tensione Snervamento
        End Select

        Return Metal

    End Function

    ''' <summary>
    ''' Allowable stresses and elastic modulus of a concrete class, as returned by Beton.
    ''' </summary>
    Public Structure Calcestruzzo
        Dim TensAmmissibileCompressioneSemplice As Double
        Dim TensAmmissibileGenerica As Double
        Dim TensAmmissibileTraviConSolettaMaggiore5 As Double
        Dim TensAmmissibileTraviConSolettaMinore5 As Double
        Dim TauB0 As Double
        Dim TauB1 As Double
        Dim ModuloElastico As Double

        Public Sub New(TensAmmissibileCompressioneSemplice As Double, TensAmmissibileGenerica As Double, TensAmmissibileTraviconsolettamaggiore5 As Double,
                       TensAmmissibileTraviconsolettaMinore5 As Double, TauB0 As Double, Taub1 As Double, ModuloElastico As Double)
            Me.TensAmmissibileCompressioneSemplice = TensAmmissibileCompressioneSemplice
            Me.TensAmmissibileGenerica = TensAmmissibileGenerica
            Me.TensAmmissibileTraviConSolettaMaggiore5 = TensAmmissibileTraviconsolettamaggiore5
            Me.TensAmmissibileTraviConSolettaMinore5 = TensAmmissibileTraviconsolettaMinore5
            Me.TauB0 = TauB0
            Me.TauB1 = Taub1
            Me.ModuloElastico = ModuloElastico
        End Sub

    End Structure

    '********************************************************
    Public Function Beton(Tipo As String, Optional Resistenza As Double = 0.0) As Calcestruzzo
        Dim CLS As Calcestruzzo
        ' Tipo is matched as text, so "250" selects the table but "250.0" falls through to the
        ' formula with Resistenza.
        Select Case Tipo
            Case "250"
                CLS.TensAmmissibileCompressioneSemplice = 59.5
                CLS.TensAmmissibileGenerica = 85.0    '*** Tensione Normale Ammissibile
                CLS.TensAmmissibileTraviConSolettaMaggiore5 = 76.5  '*** Tensione Normale Ammissibile Travi s>5cm
                CLS.TensAmmissibileTraviConSolettaMinore5 = 59.5  '*** Tensione Normale Ammissibile Travi s<5cm
                CLS.TauB0 = 5.33              '*** Tensione Tangenziale Ammissibile
                CLS.TauB1 = 16.86            '*** Tensione Tangenziale Ammissibile
                CLS.ModuloElastico = 284600
            Case "300"
                CLS.TensAmmissibileCompressioneSemplice = 68.25
                CLS.TensAmmissibileGenerica = 97.5    '*** Tensione Normale Ammissibile
                CLS.TensAmmissibileTraviConSolettaMaggiore5 = 87.75  '*** Tensione Normale Ammissibile Travi s>5cm
                CLS.TensAmmissibileTraviConSolettaMinore5 = 68.25  '*** Tensione Normale Ammissibile Travi s<5cm
                CLS.TauB0 = 6                    '*** Tensione Tangenziale Ammissibile
                CLS.TauB1 = 18.29              '*** Tensione Tangenziale Ammissibile
                CLS.ModuloElastico = 311770
            Case "350"
                CLS.TensAmmissibileCompressioneSemplice = 77.0
                CLS.TensAmmissibileGenerica = 110     '*** Tensione Normale Ammissibile
                CLS.TensAmmissibileTraviConSolettaMaggiore5 = 99  '*** Tensione Normale Ammissibile Travi s>5cm
                CLS.TensAmmissibileTraviConSolettaMinore5 = 77.0  '*** Tensione Normale Ammissibile Travi s<5cm
                CLS.TauB0 = 6.67                '*** Tensione Tangenziale Ammissibile
                CLS.TauB1 = 19.71             '*** Tensione Tangenziale Ammissibile
                CLS.ModuloElastico = 336750
            Case "400"
                CLS.TensAmmissibileCompressioneSemplice = 85.75
                CLS.TensAmmissibileGenerica = 122.5   '*** Tensione Normale Ammissibile
                CLS.TensAmmissibileTraviConSolettaMaggiore5 = 110.25 '*** Tensione Normale Ammissibile Travi s>5cm
                CLS.TensAmmissibileTraviConSolettaMinore5 = 85.75 '*** Tensione Normale Ammissibile Travi s<5cm
                CLS.TauB0 = 7.33            '*** Tensione Tangenziale Ammissibile
                CLS.TauB1 = 21.14         '*** Tensione Tangenziale Ammissibile

                CLS.ModuloElastico = 360000
            Case Else

                ' The fixed classes above equal this formula at their strength. At 250: 60 + 100/4
                ' = 85, 0.7·85 = 59.5, 4 + 100/75 ≈ 5.33, and 18000·√250 ≈ 284600.
                CLS.TensAmmissibileGenerica = 60.0 + (Resistenza - 150.0) / 4.0          '*** Tensione Normale Ammissibile
                CLS.TensAmmissibileCompressioneSemplice = 0.7 * CLS.TensAmmissibileGenerica     '*** Tensione Normale Ammissibile
                CLS.TensAmmissibileTraviConSolettaMaggiore5 = 0.9 * CLS.TensAmmissibileGenerica       '*** Tensione Normale Ammissibile
                CLS.TensAmmissibileTraviConSolettaMinore5 = 0.7 * CLS.TensAmmissibileGenerica       '*** Tensione Normale Ammissibile
                CLS.TauB0 = 4.0 + (Resistenza - 150.0) / 75          '*** Tensione Tangenziale Ammissibile
                CLS.TauB1 = 14.0 + (Resistenza - 150) / 35           '*** Tensione Tangenziale Ammissibile
                ' With Resistenza left at its default of 0 the modulus is 0, while the generic
                ' stress still comes out at 22.5.
                CLS.ModuloElastico = 18000 * Math.Sqrt(Resistenza)      'fornisce il modulo elastico in daN/cmq
        End Select

        Return CLS

    End Function

    '********************************************************
    Public Function Putrella(Tipo As String) As Profilatario
        Dim ProfPut As Profilatario
        Select Case Tipo
            Case "80"
                ' Altezza is taken from the key itself, so it is in mm like Base.
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 42.0       'mm
                ProfPut.Peso = 5.94   'kg/m
                ProfPut.Wx = 19.4     'cm3
                ProfPut.Area = 7.7
                ProfPut.Anima = 3.9
                ProfPut.Ala = 5.9
                ProfPut.Jx = 77.7
            Case "100"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 50.0       'mm
                ProfPut.Peso = 8.34   'kg/m
                ProfPut.Wx = 34.1   'cm3
                ProfPut.Area = 10.6
                ProfPut.Anima = 4.5
                ProfPut.Ala = 6.8
                ProfPut.Jx = 170.0
            Case "120"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 58.0       'mm
                ProfPut.Peso = 11.1   'kg/m
                ProfPut.Wx = 54.5    'cm3
                ProfPut.Area = 14.2
                ProfPut.Anima = 5.1
                ProfPut.Ala = 7.7
                ProfPut.Jx = 327.0
            Case "140"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 66.0       'mm
                ProfPut.Peso = 14.3    'kg/m
                ProfPut.Wx = 81.8   'cm3
                ProfPut.Area = 18.2
                ProfPut.Anima = 5.7
                ProfPut.Ala = 8.6
                ProfPut.Jx = 572.0
            Case "160"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 74.0       'mm
                ProfPut.Peso = 17.9   'kg/m
                ProfPut.Wx = 117.0   'cm3
                ProfPut.Area = 22.8
                ProfPut.Anima = 6.3
                ProfPut.Ala = 9.5
                ProfPut.Jx = 934.0
            Case "180"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 82.0       'mm
                ProfPut.Peso = 21.9    'kg/m
                ProfPut.Wx = 161.0   'cm3
                ProfPut.Area = 27.9
                ProfPut.Anima = 6.9
                ProfPut.Ala = 10.4
                ProfPut.Jx = 1444.0
            Case "200"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 90.0       'mm
                ProfPut.Peso = 26.2     'kg/m
                ProfPut.Wx = 214.0     'cm3
                ProfPut.Area = 33.4
                ProfPut.Anima = 7.5
                ProfPut.Ala = 11.3
                ProfPut.Jx = 2138.0
            Case "220"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 98.0       'mm
                ProfPut.Peso = 31.0     'kg/m
                ProfPut.Wx = 278.0     'cm3
                ProfPut.Area = 39.5
                ProfPut.Anima = 8.1
                ProfPut.Ala = 12.2
                ProfPut.Jx = 3055.0
            Case "240"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 106.0       'mm
                ProfPut.Peso = 36.2    'kg/m
                ProfPut.Wx = 353.0     'cm3
                ProfPut.Area = 46.1
                ProfPut.Anima = 8.7
                ProfPut.Ala = 13.1
                ProfPut.Jx = 4239.0
            Case "250"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 110.0       'mm
                ProfPut.Peso = 39.0     'kg/m
                ProfPut.Wx = 397.0     'cm3
                ProfPut.Area = 49.7
                ProfPut.Anima = 9.0
                ProfPut.Ala = 13.6
                ProfPut.Jx = 4958.0
            Case "260"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 113.0       'mm
                ProfPut.Peso = 41.9     'kg/m
                ProfPut.Wx = 441.0     'cm3
                ProfPut.Area = 53.3
                ProfPut.Anima = 9.4
                ProfPut.Ala = 14.1
                ProfPut.Jx = 5735.0
            Case "280"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 119.0       'mm
                ProfPut.Peso = 47.9   'kg/m
                ProfPut.Wx = 541.0     'cm3
                ProfPut.Area = 61.0
                ProfPut.Anima = 10.1
                ProfPut.Ala = 15.2
                ProfPut.Jx = 7575.0
            Case "300"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 125.0       'mm
                ProfPut.Peso = 54.2    'kg/m
                ProfPut.Wx = 652.0     'cm3
                ProfPut.Area = 69.0
                ProfPut.Anima = 10.8
                ProfPut.Ala = 16.2
                ProfPut.Jx = 9785.0
            Case "320"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 131.0       'mm
                ProfPut.Peso = 61.0     'kg/m
                ProfPut.Wx = 781.0     'cm3
                ProfPut.Area = 77.7
                ProfPut.Anima = 11.5
                ProfPut.Ala = 17.3
                ProfPut.Jx = 12490.0
            Case "340"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 137.0       'mm
                ProfPut.Peso = 68.0     'kg/m
                ProfPut.Wx = 922.0     'cm3
                ProfPut.Area = 86.7
                ProfPut.Anima = 12.2
                ProfPut.Ala = 18.3
                ProfPut.Jx = 15670.0
            Case "360"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 143.0       'mm
                ProfPut.Peso = 76.1     'kg/m
                ProfPut.Wx = 1087.0      'cm3
                ProfPut.Area = 97.0
                ProfPut.Anima = 13.0
                ProfPut.Ala = 19.5
                ProfPut.Jx = 19580.0
            Case "380"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 149.0       'mm
                ProfPut.Peso = 84.0     'kg/m
                ProfPut.Wx = 1262.0      'cm3
                ProfPut.Area = 107.0
                ProfPut.Anima = 13.7
                ProfPut.Ala = 20.5
                ProfPut.Jx = 23980.0
            Case "400"
                ProfPut.Altezza = CDbl(Tipo)
                ProfPut.Base = 155.0       'mm
                ProfPut.Peso = 92.5    'kg/m
                ProfPut.Wx = 1461.0     'cm3
                ProfPut.Area = 118.0
                ProfPut.Anima = 14.4
                ProfPut.Ala = 21.6
                ProfPut.Jx = 29210.0
            ' Unknown sizes get 1.0 in every field rather than zeros.
            Case Else
                ProfPut.Altezza = 1.0       'mm
                ProfPut.Base = 1.0       'mm
                ProfPut.Peso = 1.0    'kg/m
                ProfPut.Wx = 1.0     'cm3
                ProfPut.Area = 1.0
                ProfPut.Anima = 1.0
                ProfPut.Ala = 1.0
                ProfPut.Jx = 1.0

        End Select
        Return ProfPut

    End Function

    '********************************************************
    Public Function PesoTavelloni(Tipo As String) As Double
        Dim Tipologia As Double
        ' Only the last character of Tipo selects the weight, so a name ending in "8" gives 38. An
        ' empty Tipo makes Substring throw ArgumentOutOfRangeException.
        Select Case Tipo.Substring(Tipo.Length - 1, 1)
            Case "3"
                Tipologia = 25       'daN/mq
            Case "4"
                Tipologia = 29       'daN/mq
            Case "6"
                Tipologia = 33       'daN/mq
            Case "8"
                Tipologia = 38       'daN/mq
            Case "0"
                Tipologia = 45       'daN/mq
            Case Else
                Tipologia = 0       'daN/mq
        End Select
        Return Tipologia
    End Function

    '********************************************************
    Public Function Interasse(Tipo As String) As Double
        Dim Parti() As String
        Dim Tipologia As Double

        If Tipo = "" Then
            Tipologia = 0        '**** valore di Tavellone di default su StringBox
        Else
            ' The split is on single spaces, so a double space yields an empty token. The first
            ' token must convert with CDbl in the current culture.
            Parti = Split(Tipo, " ")   '*** Interasse
            Tipologia = CDbl(Parti(0))
        End If
        Return Tipologia

    End Function

    '********************************************************
    Public Function Altezza(Tipo As String) As Double
        Dim Parti() As String
        Dim Tipologia As Double

        If Tipo = "" Then
            Tipologia = 0             '**** valore di Tavellone di default su StringBox
        Else
            Parti = Split(Tipo, " ")
            ' The fourth space-separated token is read. Fewer than four tokens raise
            ' IndexOutOfRangeException, and a double space shifts the index.
            Tipologia = CDbl(Parti(3))
        End If
        Return Tipologia

    End Function

    '********************************************************
    ' RICERCA IL VALORE MAX SUPERIORE E MINORE IN UN VETTORE
    ' VALORI ZERO VENGONO ESCLUSI
    '********************************************************
    Public Sub SUPERIOREINFERIORE(ByRef dPrincipale() As Double, ByRef dSecondario() As Double,
                                  ByRef dSuperiore As Double, ByRef dInferiore As Double)
        '    dSecondario() : Double -> rappresenta il vettore
        '                                secondario (coordinate)
        '    dPrincipale() : Double -> rappresenta
        '                           il vettore principale (azioni)
        '   dSuperiore : Double     -> coordinata del valore minimo delle azioni
        '   dInferiore : Double     -> coordinata del valore massimo delle azioni

        Dim i As Integer
        Dim dInfO As Double  'valore iniziale che verrà aggiornato nel ciclo
        Dim dMax As Double   'valore iniziale che verrà aggiornato nel ciclo

        dSuperiore = 0
        dInferiore = 0
        ' The minimum starts at 1e9, so actions of that size or larger never set dSuperiore.
        dInfO = 1000000000
        dMax = 0

        ' Index 0 is skipped and zero actions are ignored. dSecondario must have at least the same
        ' upper bound.
        For i = 1 To UBound(dPrincipale)

            ' Both tests use <= and >=, so ties resolve to the last index.
            If dPrincipale(i) <> 0 Then

                '*** salvo il valore minimo
                If dPrincipale(i) <= dInfO Then
                    dSuperiore = dSecondario(i)
                    dInfO = dPrincipale(i)
                End If

                '*** salvo il valore massimo
                If dPrincipale(i) >= dMax Then
                    ' dMax starts at 0, so only positive actions update dInferiore; when every
                    ' action is negative it stays 0.
                    dInferiore = dSecondario(i)
                    dMax = dPrincipale(i)
                End If
            End If
        Next

    End Sub

    Public Function ArrayMin0(Arr() As Double, Optional PosizioneIniziale As Integer = 0, Optional PosizioneFinale As Integer = 0) As Double
        'restituisce il minimo valore diverso da zero della serie
        'la procedura considera l'array nella sua interezza
        'oppure in un intervallo determinato dall'utente

        'dichiarazione delle variabili
        Dim ArrayLocale() As Double   ' è la variabile locale dell'array
        Dim i As Integer              'ciclo contatore per lavorare il vettore originale
        Dim PosizioneCorrente As Integer  'è la variabile che ricorda la posizione durante il ciclo

        'inizio procedura

        ReDim ArrayLocale(UBound(Arr))


        'trasferisco i valori tra posizione iniziale e posizione finale all'interno di ArrayLocale(i)
        PosizioneCorrente = 0
        ' PosizioneFinale 0 means up to the end, so a range ending at index 0 alone cannot be
        ' requested.
        If PosizioneFinale = 0 Then
            PosizioneFinale = UBound(Arr)
        End If

        ' Values are packed from index 0. The slots left over keep 0 and are skipped below
        ' together with the real zeros.
        For i = PosizioneIniziale To PosizioneFinale
            ArrayLocale(PosizioneCorrente) = Arr(i)
            PosizioneCorrente += 1
        Next

        'ordinamento del vettore
        Array.Sort(ArrayLocale)

        ' The array is sorted ascending, so negatives come first: {0, 3, -2, 5} gives -2, not 3.
        ' An all-zero range returns 0.
        For i = 0 To UBound(ArrayLocale)
            If ArrayLocale(i) <> 0.0 Then
                ArrayMin0 = ArrayLocale(i)
                Exit Function
            End If
        Next i

        'se si esce fuori vuol dire che il vettore in questione è costituito da soli
        'zeri
        ArrayMin0 = 0 : Exit Function
    End Function

    ''' <summary>
    ''' Sorts the caller's array in place; MaxArray leaves the order alone. An empty array raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Function ArrayMax(ByRef Arr() As Double) As Double

        'ordinamento crescente del vettore
        Array.Sort(Arr)

        ArrayMax = Arr(UBound(Arr))

    End Function

    Public Function MaxArray(ByVal Arr() As Double) As Double
        'restituisce il massimo del vettore senza modificare l'originale

        Dim ArrayLocale(UBound(Arr)) As Double
        Dim i As Integer
        For i = 0 To UBound(Arr)
            ArrayLocale(i) = Arr(i)
        Next

        Array.Sort(ArrayLocale)
        MaxArray = ArrayLocale(UBound(ArrayLocale))

    End Function

    'Funzione per il ricaricamento dal file di INIT dei valori caricati precedentemente
    Public Function ReadINI(ByVal Filename As String, ByVal Section As String, ByVal Key As String) As String
        Dim p As Integer
        ' The buffer holds 255 characters, so longer values come back cut to 254. The return value
        ' counts only the characters copied.
        Dim tmp As String = New String(Chr(32), 255)
        Dim Defa As String = ""

        ' A missing file, section or key yields the empty default, so the result is "".
        p = GetPrivateProfileString(Section, Key, Defa, tmp, tmp.Length, Filename)

        Return tmp.Substring(0, p)

    End Function

    '********************************************************
    ' Intestazioni paragrafi e sottoparagrafi
    '********************************************************
    'la procedura è studiata in modo tale da restituire un valore
    'di testo da inserire in stringa e di passare in Byref
    'i valori di uscita (paragrafo e sottoparagrafo)
    'in modo tale da tenere il conto automatizzato
    Public Function IntestazioneParagrafo(ByRef Paragrafo As Integer, ByVal Intestazione As String) As String

        'dichiarazione delle variabili
        Dim InizioParagrafo As String
        Dim Titolo As String

        'inizio procedura
        InizioParagrafo = vbCrLf

        ' The counter is raised before use, so pass the last number written: 0 gives paragraph 1.
        ' Any subparagraph counter is not reset here.
        Paragrafo = Paragrafo + 1
        Titolo = RutineMultiProcedura.Padstrings(Paragrafo.ToString, 2, 0) & ". "
        Titolo &= Intestazione

        InizioParagrafo &= Titolo & vbCrLf
        ' The underline has exactly the length of the title.
        InizioParagrafo &= New String("-"c, Titolo.Length) & vbCrLf
        IntestazioneParagrafo = InizioParagrafo
    End Function

    '***************************************************
    Public Function IntestazioneSottoparagrafo(ByRef Paragrafo As Integer, ByRef Sottoparagrafo As Integer,
        ByVal Intestazione As String, ByVal ColonnaIniziale As Integer) As String

        'dichiarazione delle variabili
        Dim InizioSottoparagrafo As String
        Dim Titolo As String

        'inizio procedura
        InizioSottoparagrafo = ""
        ' The subparagraph counter is raised before use in the same way, while Paragrafo is only
        ' read.
        Sottoparagrafo = Sottoparagrafo + 1
        Titolo = RutineMultiProcedura.Padstrings(Paragrafo.ToString, 2, 0) & "." & RutineMultiProcedura.Padstrings(Sottoparagrafo.ToString, 1, 0) & " "
        Titolo &= Intestazione

        InizioSottoparagrafo &= New String(" "c, ColonnaIniziale) & Titolo & vbCrLf
        InizioSottoparagrafo &= New String(" "c, ColonnaIniziale) & New String("-"c, Titolo.Length) & vbCrLf

        IntestazioneSottoparagrafo = InizioSottoparagrafo
    End Function

    '****************************************************
    ' Testo allineato al margine sinistro
    '****************************************************
    Public Function Testo_Allineato_Sin(ByVal Testo As String, ByVal Colonna As Integer) As String
        'procedura che parametrizza il testo molto lungo da inviare all'editor

        'Dichiarazione delle variabili
        Dim Parag() As String 'contiene il testo totale
        Dim Parole() As String     'contiene le parole del paragrafo
        Dim Paragrafo As String
        Dim Riga As String
        Dim Separatore() As Char
        Dim stLineaTemp As String
        Dim Parola As String
        Dim Spazio As String

        Parag = Testo.Split(New String() {vbCrLf}, StringSplitOptions.None)
        Paragrafo = New String(CChar(" "), Colonna)

        For Each Riga In Parag
            ' Lines are wrapped at 80 − Colonna characters, for example 75 with Colonna 5; shorter
            ' lines pass unchanged.
            If Riga.Length < 80 - Colonna Then
                Paragrafo &= Riga & vbCrLf
            Else
                stLineaTemp = ""
                Separatore = New Char() {" "c}
                ' Words are split on single spaces and each is followed by a space, so wrapped
                ' lines end with a trailing blank.
                Parole = Riga.Split(Separatore)
                For Each Parola In Parole
                    If stLineaTemp.Length + Parola.Length <= 80 - Colonna Then
                        stLineaTemp &= Parola & " "
                    Else
                        Paragrafo &= stLineaTemp & vbCrLf
                        stLineaTemp = Parola & " "
                    End If
                Next Parola

                If stLineaTemp <> "" Then
                    Paragrafo &= stLineaTemp & vbCrLf
                End If
            End If

        Next Riga

        ' Every line break gets the indent, and the check below removes the indent and CRLF left
        ' after the last line. With Colonna 0 the empty Spazio always matches, so the final CRLF
        ' is always removed.
        Paragrafo = Paragrafo.Replace(vbCrLf, vbCrLf & New String(CChar(" "), Colonna))
        Spazio = New String(CChar(" "), Colonna)

        If Paragrafo.Substring(Paragrafo.Length - Spazio.Length) = Spazio Then
            Paragrafo = Paragrafo.Substring(0, Paragrafo.Length - Spazio.Length - 2)
        End If

        Testo_Allineato_Sin = Paragrafo

    End Function

End Module
