Imports GARBETIA

Namespace Global.Formatting
    ''' <summary>
    ''' Numeric part: rounding, number-to-text formatting and extreme values. Each member hands on to
    ''' the routine of StruttureModuloRutine that does the same job under its Italian name.
    ''' </summary>
    Partial Public NotInheritable Class NumberFormatter

        ''' <summary>Third argument of RoundUp: the position of the rounding step (0 units, 2 hundredths).</summary>
        Public Enum EnumGDL As Byte
            ''' <summary>
            ''' Zero as bytPosizione selects the units position, which is also RoundUp's default
            ''' when the argument is left out.
            ''' </summary>
            GDL_Tronca = 0
            ''' <summary>
            ''' Two as bytPosizione selects the hundredths position; the enum has Byte as its base
            ''' type, the same type as RoundUp's position parameter.
            ''' </summary>
            GDL_Arrotonda = 2
        End Enum

#Region "Arrotondamenti"

        '(numero, decimali, "") : numero ridotto ai decimali richiesti (Tronca)
        Public Shared Function RoundValue(ByVal Numero As Double, Optional ByVal Decimali As Integer = 2,
                                          Optional ByRef ParteDecimale As String = "") As Double
            ' Decimali defaults to two. ParteDecimale is ByRef, so whatever Tronca stores in it
            ' reaches the caller's variable; when it is omitted, Visual Basic passes a hidden
            ' temporary and that text is lost.
            Return StruttureModuloRutine.Tronca(Numero, Decimali, ParteDecimale)
        End Function

        '(numero, passo, posizione, metodo) : arrotondamento al passo (dblArrotonda)
        Public Shared Function RoundValue(ByVal dblNumero As Double, ByVal dblArrotondamento As Double,
                                          ByVal bytPosizione As Byte, Optional ByVal bytMetodo As Byte = 1) As Double
            ' Any four-argument call resolves here, because the other overload takes only three
            ' parameters. RoundValue(peso, 5, 0, 1) lands here with step 5, position 0 and method
            ' 1, and the integer constants narrow to Byte at compile time.
            Return StruttureModuloRutine.dblArrotonda(dblNumero, dblArrotondamento, bytPosizione, bytMetodo)
        End Function

        ''' <summary>
        ''' Same contract as the four-parameter RoundValue, except that the position may be left
        ''' out; the EnumGDL members are the positions meant for it.
        ''' </summary>
        Public Shared Function RoundUp(ByVal dblNumero As Double, ByVal dblArrotondamento As Double,
                                       Optional ByVal bytPosizione As Byte = 0, Optional ByVal bytMetodo As Byte = 1) As Double
            ' The routine and every argument are forwarded unchanged, so RoundUp(n, s) returns the
            ' same as RoundValue(n, s, 0, 1). Any direction of rounding comes from bytMetodo, not
            ' from this method.
            Return StruttureModuloRutine.dblArrotonda(dblNumero, dblArrotondamento, bytPosizione, bytMetodo)
        End Function

        Public Shared Function Arrotonda_Allo_STEP(ByVal Numero As Double, Optional ByVal Decimali As Integer = 2,
                                                   Optional ByRef ParteDecimale As String = "") As Double
            ' Forwards to Tronca exactly as the first RoundValue does, so both return the same
            ' number for the same arguments.
            Return StruttureModuloRutine.Tronca(Numero, Decimali, ParteDecimale)
        End Function

        Public Shared Function cFormat(ByVal Numero As Double, Optional ByVal Decimali As Integer = 2,
                                       Optional ByRef ParteDecimale As String = "") As Double
            ' Returns a Double rather than a formatted string; it is one more entry to Tronca,
            ' with the same defaults as RoundValue.
            Return StruttureModuloRutine.Tronca(Numero, Decimali, ParteDecimale)
        End Function

#End Region

#Region "Numeri in stringa"

        'Decimali come in sTronca: -2 = sempre due decimali, positivo = decimali nulli omessi
        Public Shared Function FormatValue(ByVal Numero As Double, Optional ByVal Decimali As Integer = -2) As String
            ' Each member of this region passes both arguments untouched to sTronca with the same
            ' default, so they are interchangeable. A change to the default has to be made in
            ' every one of them.
            Return StruttureModuloRutine.sTronca(Numero, Decimali)
        End Function

        Public Shared Function FormatDouble(ByVal Numero As Double, Optional ByVal Decimali As Integer = -2) As String
            Return StruttureModuloRutine.sTronca(Numero, Decimali)
        End Function

        Public Shared Function ConvNumDinG(ByVal Numero As Double, Optional ByVal Decimali As Integer = -2) As String
            Return StruttureModuloRutine.sTronca(Numero, Decimali)
        End Function

        Public Shared Function NUMERO20(ByVal Numero As Double, Optional ByVal Decimali As Integer = -2) As String
            Return StruttureModuloRutine.sTronca(Numero, Decimali)
        End Function

        Public Shared Function troncaDecDXaSX(ByVal Numero As Double, Optional ByVal Decimali As Integer = -2) As String
            Return StruttureModuloRutine.sTronca(Numero, Decimali)
        End Function

#End Region

#Region "Massimi e minimi"

        '(vettore da 1 a NumeroTermini, max positivo, max negativo, posizioni) come Max
        Public Shared Sub FindExtremes(ByRef Vettore() As Double, ByVal NumeroTerminiVettore As Integer, ByRef MaxPositivo As Double,
                                       Optional ByRef MaxNegativo As Double = 0.0, Optional ByRef PosizionePositivo As Short = 0,
                                       Optional ByRef PosizioneNegativo As Short = 0)
            ' CShort narrows the count before the call, so a count above 32767 raises
            ' OverflowException here. Positions come back as Short, unlike the Integer positions
            ' of the overload below.
            StruttureModuloRutine.Max(Vettore, CShort(NumeroTerminiVettore), MaxPositivo, MaxNegativo, PosizionePositivo, PosizioneNegativo)
        End Sub

        '(vettore intero, max positivo, max negativo, posizioni, primo termine valido) come Massimi
        Public Shared Sub FindExtremes(ByVal VettoreVero() As Double, ByRef MaxPositivo As Double,
                                       Optional ByRef MaxNegativo As Double = 0.0, Optional ByRef PosizionePositivo As Integer = 0,
                                       Optional ByRef PosizioneNegativo As Integer = 0, Optional ByVal PrimoTermineValido As Boolean = False)
            ' Overload choice depends on the second argument: a Double variable there selects this
            ' whole-array form through Massimi, and an integer count selects the Max form above.
            StruttureModuloRutine.Massimi(VettoreVero, MaxPositivo, MaxNegativo, PosizionePositivo, PosizioneNegativo, PrimoTermineValido)
        End Sub

        'inviluppo delle combinazioni 1..NumeroTermini: massimo positivo e massimo negativo
        Public Shared Sub GetEnvelope(ByRef Vettore() As Double, ByVal NumeroTerminiVettore As Short, ByRef MaxPositivo As Double,
                                      Optional ByRef MaxNegativo As Double = 0.0, Optional ByRef PosizionePositivo As Short = 0,
                                      Optional ByRef PosizioneNegativo As Short = 0)
            ' Same call as FindExtremes with a count, but the count is already Short, so no
            ' narrowing happens.
            StruttureModuloRutine.Max(Vettore, NumeroTerminiVettore, MaxPositivo, MaxNegativo, PosizionePositivo, PosizioneNegativo)
        End Sub

        Public Shared Sub FindMaximum(ByRef Vettore() As Double, ByVal NumeroTerminiVettore As Short, ByRef MaxPositivo As Double,
                                      Optional ByRef MaxNegativo As Double = 0.0, Optional ByRef PosizionePositivo As Short = 0,
                                      Optional ByRef PosizioneNegativo As Short = 0)
            StruttureModuloRutine.Max(Vettore, NumeroTerminiVettore, MaxPositivo, MaxNegativo, PosizionePositivo, PosizioneNegativo)
        End Sub

        'armatura richiesta: la maggiore delle aree del vettore
        Public Shared Sub TolleranzaArmatura(ByRef Vettore() As Double, ByVal NumeroTerminiVettore As Short, ByRef MaxPositivo As Double,
                                             Optional ByRef MaxNegativo As Double = 0.0, Optional ByRef PosizionePositivo As Short = 0,
                                             Optional ByRef PosizioneNegativo As Short = 0)
            ' Shares Max with GetEnvelope and FindMaximum; a caller that needs only the largest
            ' area can omit the three optional outputs.
            StruttureModuloRutine.Max(Vettore, NumeroTerminiVettore, MaxPositivo, MaxNegativo, PosizionePositivo, PosizioneNegativo)
        End Sub

        '(ordinate, tensioni, tensione all'ordinata minima, tensione all'ordinata massima), zeri esclusi
        Public Shared Sub ExtremeValues(ByRef dPrincipale() As Double, ByRef dSecondario() As Double,
                                        ByRef dSuperiore As Double, ByRef dInferiore As Double)
            ' Both arrays are ByRef, so SUPERIOREINFERIORE can replace either array as well as
            ' change its elements.
            StruttureModuloRutine.SUPERIOREINFERIORE(dPrincipale, dSecondario, dSuperiore, dInferiore)
        End Sub

        Public Shared Function MaxValue(ByVal Arr() As Double) As Double
            ' MaxValue and GetMaximum both forward to MaxArray and are interchangeable.
            Return StruttureModuloRutine.MaxArray(Arr)
        End Function

        Public Shared Function GetMaximum(ByVal Arr() As Double) As Double
            Return StruttureModuloRutine.MaxArray(Arr)
        End Function

        Public Shared Function GetPeak(ByVal Vettore() As Double) As Double
            ' Forwards to MassimoPositivo, not to the MaxArray routine behind MaxValue, so the two
            ' members are not aliases of each other.
            Return StruttureModuloRutine.MassimoPositivo(Vettore)
        End Function

        'minimo diverso da zero tra le posizioni date (0, 0 = tutto il vettore)
        Public Shared Function MinValue(ByVal Arr() As Double, Optional ByVal PosizioneIniziale As Integer = 0,
                                        Optional ByVal PosizioneFinale As Integer = 0) As Double
            ' With the default positions 0 and 0 the whole array is covered; MinNonZero makes the
            ' same call.
            Return StruttureModuloRutine.ArrayMin0(Arr, PosizioneIniziale, PosizioneFinale)
        End Function

        Public Shared Function MinNonZero(ByVal Arr() As Double, Optional ByVal PosizioneIniziale As Integer = 0,
                                          Optional ByVal PosizioneFinale As Integer = 0) As Double
            Return StruttureModuloRutine.ArrayMin0(Arr, PosizioneIniziale, PosizioneFinale)
        End Function

        'massimo valore assoluto del vettore
        Public Shared Function MaxAbsValue(ByVal Arr() As Double) As Double
            ' Starting from zero means an empty array, or one holding only zeros, returns 0; the
            ' result is never negative.
            Dim Massimo As Double = 0.0
            ' For Each visits every element from index 0, unlike the 1-based routines above, so
            ' element 0 is included. A Nothing array raises NullReferenceException.
            For Each Valore As Double In Arr
                ' For example, {-7.5, 3, 6} gives 7.5 and the sign is dropped. A NaN never
                ' compares greater, so it is skipped.
                If Math.Abs(Valore) > Massimo Then Massimo = Math.Abs(Valore)
            Next
            Return Massimo
        End Function

        Public Shared Sub Swap(ByRef PrimaVariabile As Double, ByRef SecondaVariabile As Double)
            ' Both arguments are ByRef, so the exchange Swappa makes reaches the caller's
            ' variables.
            StruttureModuloRutine.Swappa(PrimaVariabile, SecondaVariabile)
        End Sub

#End Region

    End Class
End Namespace
