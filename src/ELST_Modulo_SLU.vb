Imports System.Math
Module ELST_Modulo_SLU


    ''' <summary>
    ''' Calcola il fattore di sicurezza a partire dai paramenti di sollecitazione (Ms, Ns)
    ''' </summary>
    ''' <param name="CausaErrore">Codice di errore (1 o 2): in caso di errore il fattore di sicurezza ritornato è 0</param>
    ''' <param name="Sultima">Ritorna il momento ultimo o lo sforzo normale ultimo (se Ms = 0)</param>
    ''' <param name="Trapezi">Matrice dei trapezi base maggiore, base minore ,altezza</param>
    ''' <param name="Armature">Matrice dell'armatura Area, distanza dal lembo compresso</param>
    ''' <param name="Ms">Momento sollecitante la sezione</param>
    ''' <param name="Ns">Sforzo normale sollecitante la sezione</param>
    ''' <param name="sigmaC_max">Modulo della resistenza massima di calcolo del CLS a compressione</param>
    ''' <param name="sigmaS_max">Modulo della resistenza massima di calcolo delle barre di acciaio allo stato limite</param>
    ''' <param name="ESmodulus">Modulo longitudinale di deformazione dell'acciaio delle barre d'armatura</param>
    ''' <param name="ECmodulus">Modulo longitudinale di deformazione del CLS per il diagramma approssimato</param>
    ''' <param name="epsSmax">Deformazione massima dell'acciaio allo stato limite, nel diagramma bilineare σ-ε, e nel diafgramma parabola-rettangolo.
    ''' Valore ammesso dal'NTC 2008 = 0.01</param>
    ''' <param name="epsCmax">Deformazione massima del calcestruzzo, assunta nel diagramma parabola-rettangolo. Valore ammesso = 0.0035 </param>
    ''' <param name="epsCrif">Deformazione per cui il diagramma parabola-rettangolo del calcestruzzo viene approssimato al diagramma bilineare. ammesso impostare = allo 0.6 del valore di epsCmax </param>
    ''' <param name="formaC">1 parabola - rettangolo 2 nessun diagramma
    ''' 3 legame bilineare approssimato</param>
    ''' <param name="formaS">1 legame costitutivo bilineare 2 nessun diagramma
    ''' 3 legame elastico perfettamente plastico</param>
    ''' <param name="errore_su_N">Valore assoluto massimo tollerato di errore sula tensione normale</param>
    ''' <param name="nStriscie">Numero di striscie in cui viene suddiviso il calcestruzzo</param>
    ''' <returns>Fattore di sicurezza a pressoflessione retta</returns>
    ''' <remarks></remarks>
    Public Function FattoreSicurezza(ByRef CausaErrore As Integer, ByRef Sultima As Double, ByVal Trapezi(,) As Double, ByVal Armature(,) As Double, ByVal Ms As Double, ByVal Ns As Double, ByVal sigmaC_max As Double, ByVal sigmaS_max As Double, ByVal ESmodulus As Double, Optional ByVal ECmodulus As Double = 0, Optional ByVal epsSmax As Double = 0.01, Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002, Optional ByVal formaC As Integer = 1, Optional ByVal formaS As Integer = 1, Optional ByVal errore_su_N As Double = 0.01, Optional ByVal nStriscie As Integer = 40) As Double

        'Calcola il fattore di sicurezza a partire 
        'dai paramenti di sollecitazione (Ms, Ns)


        Select Case Ms

            ' With Ms = 0 and Ns = 0 no Case matches. The function then returns 0 and Sultima is
            ' left as passed in.
            Case Is = 0

                Select Case Ns

                    Case Is < 0

                        ' sigmaC_max is ByVal, so the 0.8 reduction affects only this
                        ' pure-compression check.
                        sigmaC_max = 0.8 * sigmaC_max
                        ' Delta 5 is uniform compression.
                        Sultima = Calcolo_N(Trapezi, Armature, sigmaC_max, sigmaS_max, formaC, formaS, 5, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif, CausaErrore)

                        If CausaErrore = 0 Then

                            ' Both values are negative in compression, so the factor comes out
                            ' positive.
                            FattoreSicurezza = Sultima / Ns

                        Else

                            FattoreSicurezza = 0

                        End If


                    Case Is > 0

                        ' Delta 0 is uniform tension.
                        Sultima = Calcolo_N(Trapezi, Armature, sigmaC_max, sigmaS_max, formaC, formaS, 0, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif, CausaErrore)

                        If CausaErrore = 0 Then

                            FattoreSicurezza = Sultima / Ns

                        Else

                            FattoreSicurezza = 0

                        End If

                End Select

            Case Is < 0

                ' The section is given from its compressed edge, so a hogging moment is checked by its size.
                FattoreSicurezza = FattoreSicurezza(CausaErrore, Sultima, Trapezi, Armature, -Ms, Ns, sigmaC_max, sigmaS_max, ESmodulus, ECmodulus, epsSmax, epsCmax, epsCrif, formaC, formaS, errore_su_N, nStriscie)

            Case Is > 0

                ' Twice as many strips are used for the moment. The division by 1000 means Ms must
                ' be given in units 1000 times those returned by Calcolo_MdiN.
                Sultima = Calcolo_MdiN(Ns, Trapezi, Armature, sigmaC_max, sigmaS_max, formaC, formaS, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif, errore_su_N, nStriscie * 2, CausaErrore) / 1000

                ' CausaErrore is only ever set here, never cleared, so it must come in as 0 for
                ' this check to pass.
                If CausaErrore = 0 Then

                    FattoreSicurezza = Sultima / Ms

                Else

                    FattoreSicurezza = 0

                End If

        End Select


    End Function
    ''' <summary>
    ''' Calcola lo sforzo normale sollecitante la sezione
    ''' </summary>
    ''' <param name="MatriceTrapezi">Matrice dei trapezi base maggiore, base minore ,altezza</param>
    ''' <param name="MatriceArmature">Matrice dell'armatura Area, distanza dal lembo compresso</param>
    ''' <param name="sigmaC_max">Modulo della resistenza massima di calcolo del CLS a compressione</param>
    ''' <param name="SigmaS_max">Modulo della resistenza massima di calcolo delle barre di acciaio allo stato limite</param>
    ''' <param name="formaC">1 parabola - rettangolo 2 nessun diagramma
    ''' 3 legame bilineare approssimato</param>
    ''' <param name="formaS">1 legame costitutivo bilineare 2 nessun diagramma
    ''' 3 legame elastico perfettamente plastico</param>
    ''' <param name="delta">Grado di libertà</param>
    ''' <param name="nStriscie">Numero di striscie in cui viene suddiviso il calcestruzzo</param>
    ''' <param name="ESmodulus">Modulo longitudinale di deformazione dell'acciaio delle barre d'armatura</param>
    ''' <param name="ECmodulus">Modulo longitudinale di deformazione del CLS per il diagramma approssimato</param>
    ''' <param name="epsSmax">Deformazione massima dell'acciaio allo stato limite, nel diagramma bilineare σ-ε, e nel diafgramma parabola-rettangolo.
    ''' Valore ammesso dal'NTC 2008 = 0.01</param>
    ''' <param name="epsCmax">Deformazione massima del calcestruzzo, assunta nel diagramma parabola-rettangolo. Valore ammesso = 0.0035 </param>
    ''' <param name="epsCrif">Deformazione per cui il diagramma parabola-rettangolo del calcestruzzo viene approssimato al diagramma bilineare. ammesso impostare = allo 0.6 del valore di epsCmax </param>
    ''' <param name="Errore">Codici di errore: 0 nessun errore; 2 limite di sezione reagente</param>
    ''' <returns>Sforzo normale limite(N)</returns>
    ''' <remarks></remarks>

    Public Function Calcolo_N(ByVal MatriceTrapezi(,) As Double, ByVal MatriceArmature(,) As Double, ByVal sigmaC_max As Double, ByVal SigmaS_max As Double, ByVal formaC As Integer, ByVal formaS As Integer, ByVal delta As Double, ByVal nStriscie As Integer, Optional ByVal ECmodulus As Double = 0, Optional ByVal ESmodulus As Double = 0, Optional ByVal epsSmax As Double = 0.01, Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002, Optional ByRef Errore As Integer = 0) As Double

        Dim sigmaArm, sigmaCls, eps_y, Htot, sumH, Area_reagente, x, s, Sn, Sm, Kh As Double
        Dim i, ii As Integer
        Dim go_ahead As Boolean

        Dim nTrapezi As Integer = MatriceTrapezi.GetUpperBound(0) + 1


        'Calcola la Altezza totale
        Htot = 0
        For i = 0 To nTrapezi - 1

            Htot = Htot + MatriceTrapezi(i, 2)

        Next

        'Calcola  la massima altezza reagente
        x = 0
        ' Exactly eight bar rows are read, so Armature must have at least eight rows. Rows with
        ' zero area are skipped below.
        For i = 0 To 7

            If MatriceArmature(i, 1) > x Then x = MatriceArmature(i, 1)

        Next

        ' x is the distance from the deepest bar to the bottom edge, and H - x is the lever used
        ' for the bar pivot in VariazioneEpsilon.
        x = Htot - x

        ' A bar deeper than the total height makes x negative and is reported as error 2.
        If x < 0 Then

            Errore = 2
            Calcolo_N = 0
            Exit Function

        End If
        'Calcola il valore dello sforzo di compressione Cn

        Sn = 0              'Inizializza la sommatoria degli sforzi dell'Area
        go_ahead = True
        sumH = 0
        For i = 0 To nTrapezi - 1

            ' A zero-height trapezoid is skipped, which avoids dividing by zero in the width step.
            ' sumH is unaffected because its height is 0.
            If MatriceTrapezi(i, 2) = 0 Then GoTo 500

            s = MatriceTrapezi(i, 2) / nStriscie

            For ii = 1 To nStriscie

                ' Strips are sampled at their mid-height. For example height 40 and 40 strips give
                ' s = 1 and depths 0.5, 1.5 and so on, measured within the trapezoid.
                Kh = s * (ii - 0.5)
                eps_y = VariazioneEpsilon(Htot, x, Kh + sumH, delta, epsSmax, epsCmax, epsCrif)      'Calcola la deformazione longitudinale di compressione in funzione del grado di libertà delta

                ' Tension is positive and compression negative. Strain grows with depth, so from
                ' the first tensile strip down everything is tensile and the concrete sum stops
                ' there.
                If eps_y > 0 Then           'controlla che la deformazione sia nel segno di trazione

                    go_ahead = False       'impedisce che la funzione vada avanti
                    Exit For
                End If

                sigmaCls = SigmaC(eps_y, sigmaC_max, formaC, ECmodulus, epsSmax, epsCmax, epsCrif)      'Calcola la tensione di compressione in funzione della deformazione

                ' Index 0 is the width at the top of the trapezoid and index 1 the width at its
                ' bottom. For example 30 to 20 over 40 gives 27.5 at Kh = 10.
                Area_reagente = MatriceTrapezi(i, 0) + (MatriceTrapezi(i, 1) - MatriceTrapezi(i, 0)) * (Kh / MatriceTrapezi(i, 2))     'Calcola la base dell'Area in funzione della sua altezza

                Sn = Sn + Area_reagente * s * sigmaCls               'Sommatoria degli sforzi di compressione dell'Area

            Next

500:        If go_ahead = False Then Exit For

            sumH = sumH + MatriceTrapezi(i, 2)
        Next

        'Calcola il contributo delle Armature
        Sm = 0
        For i = 0 To 7

            If MatriceArmature(i, 0) = 0 Then GoTo 200

            eps_y = VariazioneEpsilon(Htot, x, MatriceArmature(i, 1), delta, epsSmax, epsCmax, epsCrif)         'Calcola la deformazione longitudinale
            sigmaArm = SigmaS(eps_y, SigmaS_max, formaS, ESmodulus, epsSmax, epsCmax, epsCrif)        'Calcola la tensione nelle barre di armatura
            Sm = Sm + MatriceArmature(i, 0) * sigmaArm


200:    Next



        ' Compression is negative, so a fully compressed section returns a negative N.
        Calcolo_N = Sn + Sm                'Calcola lo sforzo normale reagente 

    End Function
    ''' <summary>
    ''' Calcola il Momento limite conoscendo lo sforzo normale limite
    ''' </summary>
    ''' <param name="MatriceTrapezi">Matrice dei trapezi base maggiore, base minore ,altezza</param>
    ''' <param name="MatriceArmature">Matrice dell'armatura Area, distanza dal lembo compresso</param>
    ''' <param name="sigmaC_max">Modulo della resistenza massima di calcolo del CLS a compressione</param>
    ''' <param name="SigmaS_max">Modulo della resistenza massima di calcolo delle barre di acciaio allo stato limite</param>
    ''' <param name="formaC">1 parabola - rettangolo 2 nessun diagramma
    ''' 3 legame bilineare approssimato</param>
    ''' <param name="formaS">1 legame costitutivo bilineare 2 nessun diagramma
    ''' 3 legame elastico perfettamente plastico</param>
    ''' <param name="delta">Grado di libertà</param>
    ''' <param name="nStriscie">Numero di striscie in cui viene suddiviso il calcestruzzo</param>
    ''' <param name="ESmodulus">Modulo longitudinale di deformazione dell'acciaio delle barre d'armatura</param>
    ''' <param name="ECmodulus">Modulo longitudinale di deformazione del CLS per il diagramma approssimato</param>
    ''' <param name="epsSmax">Deformazione massima dell'acciaio allo stato limite, nel diagramma bilineare σ-ε, e nel diafgramma parabola-rettangolo.
    ''' Valore ammesso dal'NTC 2008 = 0.01</param>
    ''' <param name="epsCmax">Deformazione massima del calcestruzzo, assunta nel diagramma parabola-rettangolo. Valore ammesso = 0.0035 </param>
    ''' <param name="epsCrif">Deformazione per cui il diagramma parabola-rettangolo del calcestruzzo viene approssimato al diagramma bilineare. ammesso impostare = allo 0.6 del valore di epsCmax </param>
    ''' <param name="Ndato">Sforzo normale sollecitante la sezione</param>
    ''' <param name="Errore">Codici di errore: 0 nessun errore
    '''2 limite di sezione reagente</param>
    ''' <returns>Momento flettente limite</returns>
    ''' <remarks></remarks>
    Public Function Calcolo_M(ByVal Ndato As Double, ByVal MatriceTrapezi(,) As Double, ByVal MatriceArmature(,) As Double, ByVal sigmaC_max As Double, ByVal SigmaS_max As Double, ByVal formaC As Integer, ByVal formaS As Integer, ByVal delta As Double, ByVal nStriscie As Integer, Optional ByVal ECmodulus As Double = 0, Optional ByVal ESmodulus As Double = 0, Optional ByVal epsSmax As Double = 0.01, Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002, Optional ByRef Errore As Integer = 0) As Double


        'Calcola il valore massimo del momento resistente Mu
        'Se NON è definito N, Ndato=0 , calcola solo il momento a sforzo normale nullo
        'se definito N, calcola il momento per lo sforzo normale Ndato

        Dim AreaCls, MomStatCls, Area_reagente As Double
        Dim s, Kh, eps_y, Htot, sumH, x, Cn, Sn, Sm, sigmaArm, sigmaCls, bx, xs As Double
        Dim i, ii As Integer
        Dim go_ahead As Boolean

        Dim nTrapezi As Integer = MatriceTrapezi.GetUpperBound(0) + 1



        'Calcola l'altezza totale 
        Htot = 0
        For i = 0 To nTrapezi - 1

            Htot = Htot + MatriceTrapezi(i, 2)

        Next

        'Calcola  la massima altezza reagente
        x = 0
        For i = 0 To 7

            If MatriceArmature(i, 1) > x Then x = MatriceArmature(i, 1)

        Next

        x = Htot - x

        If x < 0 Then

            Errore = 2
            Calcolo_M = 0
            Exit Function

        End If


        'Calcola l'area del calcestruzzo AreaCls
        AreaCls = 0
        MomStatCls = 0
        Cn = 0

        For i = 0 To nTrapezi - 1

            AreaCls = AreaCls + (MatriceTrapezi(i, 0) + MatriceTrapezi(i, 1)) * MatriceTrapezi(i, 2) / 2

        Next

        'Calcola il momento statico del Calcestruzzo rispetto all'asse orizzontale condotto dalla sommità del calcestruzzo

        For i = 0 To nTrapezi - 1

            bx = 0
            xs = 0
            bx = (MatriceTrapezi(i, 0) + MatriceTrapezi(i, 1)) * MatriceTrapezi(i, 2) / 2

            If MatriceTrapezi(i, 0) >= MatriceTrapezi(i, 1) Then

                ' Centroid depth from the top of the trapezoid. For example bases 30 and 20 with
                ' height 40 give 40 * 70 / 150 = 18.67.
                xs = MatriceTrapezi(i, 2) * (MatriceTrapezi(i, 0) + 2 * MatriceTrapezi(i, 1)) / (3 * (MatriceTrapezi(i, 0) + MatriceTrapezi(i, 1)))

            Else

                ' Both branches reduce to the same expression h * (b0 + 2*b1) / (3 * (b0 + b1)).
                xs = MatriceTrapezi(i, 2) - MatriceTrapezi(i, 2) * (MatriceTrapezi(i, 1) + 2 * MatriceTrapezi(i, 0)) / (3 * (MatriceTrapezi(i, 0) + MatriceTrapezi(i, 1)))


            End If

            ' sumH starts at 0 from its declaration and places each trapezoid below the ones above
            ' it.
            MomStatCls = MomStatCls + bx * (sumH + xs)

            sumH = sumH + MatriceTrapezi(i, 2)

        Next

        ' AreaCls is the gross concrete area, so Cn is the centroid depth from the top edge.
        Cn = MomStatCls / AreaCls 'distanza del baricentro del CLS dalla sommità del calcestruzzo

        'Calcola il momento degli sforzi di compressione del Calcestruzzo

        Sn = 0
        go_ahead = True
        ' The centroid loop left sumH at Htot, so it must be reset before the strip loop.
        sumH = 0

        For i = 0 To nTrapezi - 1

            If MatriceTrapezi(i, 2) = 0 Then GoTo 900

            s = MatriceTrapezi(i, 2) / nStriscie

            For ii = 1 To nStriscie

                Kh = s * (ii - 0.5)
                eps_y = VariazioneEpsilon(Htot, x, Kh + sumH, delta, epsSmax, epsCmax, epsCrif)      'Calcola la deformazione longitudinale di compressione in funzione del grado di libertà delta

                If eps_y > 0 Then           'controlla che la deformazione sia nel segno di trazione

                    go_ahead = False       'impedisce che la funzione vada avanti
                    Exit For
                End If

                sigmaCls = SigmaC(eps_y, sigmaC_max, formaC, ECmodulus, epsSmax, epsCmax, epsCrif)      'Calcola la tensione di compressione in funzione della deformazione

                Area_reagente = MatriceTrapezi(i, 0) + (MatriceTrapezi(i, 1) - MatriceTrapezi(i, 0)) * (Kh / MatriceTrapezi(i, 2))     'Calcola la base dell'Area in funzione della sua altezza

                ' The lever arm is measured from the top edge, the same reference as the bar
                ' moments below.
                Sn = Sn + (sumH + Kh) * Area_reagente * s * sigmaCls               'Sommatoria dei momenti degli sforzi di compressione dell'Area
            Next

900:        If go_ahead = False Then Exit For

            sumH = sumH + MatriceTrapezi(i, 2)

        Next

        'Calcola il contributo delle Armature

        Sm = 0
        For i = 0 To 7

            If MatriceArmature(i, 0) = 0 Then GoTo 1000

            eps_y = VariazioneEpsilon(Htot, x, MatriceArmature(i, 1), delta, epsSmax, epsCmax, epsCrif)         'Calcola la deformazione longitudinale
            sigmaArm = SigmaS(eps_y, SigmaS_max, formaS, ESmodulus, epsSmax, epsCmax, epsCrif)        'Calcola la tensione nelle barre di armatura
            ' Bar forces also take their moment about the top edge, using their depth as the lever
            ' arm.
            Sm = Sm + MatriceArmature(i, 0) * sigmaArm * MatriceArmature(i, 1)

1000:   Next

        If Ndato Then

            ' This reduces to Sn + Sm - Cn * Ndato, moving the moment from the top edge to the
            ' concrete centroid. With Ndato = 0 the moment stays about the top edge.
            Calcolo_M = ((Sn + Sm) / Ndato - Cn) * Ndato

        Else

            Calcolo_M = Sn + Sm

        End If


    End Function
    ''' <summary>
    ''' Calcola la variazione di deformazione (ε) dell'armatura e del baricentro del Calcestruzzo in funzione del grado di libertà δ  e della posizione dell'asse neutro
    ''' </summary>
    ''' <param name="H">Deve essere passato il valore complessivo della sezione in trazione</param>
    ''' <param name="C">Deve essere passato il valore della parte compressa del cls (x0 < h)</param>
    ''' <param name="Y">Distanza dell'armatura rispetto dal asse delle armature</param>
    ''' <param name="epsSmax">Deformazione massima dell'acciaio allo stato limite, nel diagramma bilineare σ-ε, e nel diafgramma parabola-rettangolo.
    ''' Valore ammesso dal'NTC 2008 = 0.01</param>
    ''' <param name="epsCmax">Deformazione massima del calcestruzzo, assunta nel diagramma parabola-rettangolo. Valore ammesso = 0.0035 </param>
    ''' <param name="epsCrif">Deformazione per cui il diagramma parabola-rettangolo del calcestruzzo viene approssimato al diagramma bilineare. 
    ''' ammesso impostare = allo 0.6 del valore di epsCmax </param>
    ''' <returns>Variazione della deformazione.</returns>
    ''' <remarks></remarks>
    Private Function VariazioneEpsilon(ByVal H As Double, ByVal c As Double, ByVal y As Double, ByVal Delta As Double, Optional ByVal epsSmax As Double = 0.01, Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002) As Double


        ' Delta runs from 0 to 5 through the strain states, from uniform tension at epsSmax to
        ' uniform compression at -epsCrif. Each range starts where the previous one ends, so
        ' strain is continuous in Delta. Overlapping bounds go to the first matching Case, and any
        ' Delta outside 0..5 gives zero strain.
        Select Case Delta          'Calcola la variazione della deformazione longitudinale in funzione del grado di libertà Delta

            Case 0 To 1

                If H = c Then

                    VariazioneEpsilon = epsSmax

                Else

                    ' H - c is the depth of the deepest bar, which is held at epsSmax. The top
                    ' edge goes from epsSmax at Delta = 0 to zero at Delta = 1.
                    VariazioneEpsilon = epsSmax - ((H - c - y) / (H - c)) * (epsSmax * Delta)

                End If

            Case 1 To 2

                If H = c Then

                    VariazioneEpsilon = epsSmax

                Else

                    ' Still pivoting on the deepest bar at epsSmax, the top edge goes from 0 at
                    ' Delta = 1 to -epsCmax at Delta = 2.
                    VariazioneEpsilon = epsSmax - ((H - c - y) / (H - c)) * (epsSmax + epsCmax * (Delta - 1))

                End If

            Case 2 To 3

                If H = c Then

                    VariazioneEpsilon = 0

                Else

                    ' Now pivoting on the top edge at -epsCmax, the deepest bar goes from epsSmax
                    ' at Delta = 2 to zero at Delta = 3.
                    VariazioneEpsilon = -epsCmax + ((y) / (H - c)) * (epsCmax + epsSmax * (3 - Delta))

                End If

            Case 3 To 4

                If H = c Then

                    ' Delta = 3 is caught by the previous Case, so Delta - 3 is never zero here.
                    ' The neutral axis sits at depth (Delta - 3) * H and moves down to the bottom
                    ' edge as Delta nears 4.
                    VariazioneEpsilon = -epsCmax / ((Delta - 3) * H) * ((Delta - 3) * H - y)

                Else

                    ' This is a linear blend between the Delta = 3 state (deepest bar at zero) and
                    ' the Delta = 4 state (bottom edge at zero), with the top held at -epsCmax.
                    VariazioneEpsilon = -epsCmax * (H - c - y) / (H - c) * (4 - Delta) - epsCmax * (H - y) / H * (Delta - 3)

                End If

            Case 4 To 5

                ' With epsCmax 0.0035 and epsCrif 0.002 the pivot sits at 3/7 of H from the top.
                ' At Delta = 4 the top is at -epsCmax and the bottom edge at zero. At Delta = 5
                ' every depth reaches -epsCrif, so the section is in uniform compression.
                VariazioneEpsilon = -epsCmax * (H - y) / H + -epsCrif * (y - H * (epsCmax - epsCrif) / epsCmax) / (H * (1 - (epsCmax - epsCrif) / epsCmax)) * (Delta - 4)

            Case Else

                Return 0

        End Select


    End Function
    ''' <summary>
    ''' Ritorna il valore della tensione calcestruzzo in funzione della deformazione 
    ''' </summary>
    ''' <param name="eps">Deformazione</param>
    ''' <param name="sigma_max">Modulo della resistenza massima di calcolo</param>
    ''' <param name="forma">1 parabola - rettangolo 2 nessun diagramma
    ''' 3 legame bilineare approssimato</param>
    ''' <param name="Emodulus">Modulo longitudinale di elasticità del CLS (ammessa per il legame bilineare σ-ε)</param>
    ''' <param name="epsSmax">Deformazione massima dell'acciaio allo stato limite, nel diagramma bilineare σ-ε, e nel diafgramma parabola-rettangolo.
    ''' Valore ammesso dal'NTC 2008 = 0.01</param>
    ''' <param name="epsCmax">Deformazione massima del calcestruzzo, assunta nel diagramma parabola-rettangolo. Valore ammesso = 0.0035 </param>
    ''' <param name="epsCrif">Deformazione per cui il diagramma parabola-rettangolo del calcestruzzo viene approssimato al diagramma bilineare. 
    ''' ammesso impostare = allo 0.6 del valore di epsCmax </param>
    ''' <returns>Tensione in MPa</returns>
    ''' <remarks></remarks>
    Public Function SigmaC(ByVal eps As Double, ByVal sigma_max As Double, ByVal forma As Integer, Optional ByVal Emodulus As Double = 0, Optional ByVal epsSmax As Double = 0.01, Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002) As Double


        'Calcola la tensione in MPa 


        If forma = 1 Then 'diagramma parabola rettangolo

            Select Case eps

                Case -epsCmax To -epsCrif

                    SigmaC = -sigma_max
                    Exit Function 'esce dalla funzione

                Case -epsCrif To 0

                    ' The constants put the parabola's vertex at eps = -0.002, whatever epsCrif
                    ' is. For example eps = -0.001 gives 1000 * 0.001 * 0.75 = 0.75 of -sigma_max,
                    ' and eps = -0.002 gives exactly -sigma_max.
                    SigmaC = 1000 * Abs(eps) * (250 * eps + 1) * -sigma_max
                    Exit Function 'esce dalla funzione

                Case Else

                    ' Tension, and compression beyond -epsCmax, both carry no concrete stress.
                    SigmaC = 0
                    Exit Function 'esce dalla funzione

            End Select

        End If


        'bilineare NTC
        If forma = 2 Then

            If eps < 0 Then

                ' Linear through the origin, reaching -sigma_max at -epsCmax. There is no cap for
                ' strains beyond that.
                SigmaC = eps * (sigma_max / epsCmax)

            Else

                SigmaC = 0

            End If

            Exit Function

        End If

        If forma = 3 Then

            If Emodulus = 0 And Not (epsCrif = 0) Then

                ' By default the elastic branch meets the plateau exactly at -epsCrif. Emodulus is
                ' ByVal, so the caller's value is unchanged. A nonzero Emodulus that is passed in
                ' is used as is.
                Emodulus = (sigma_max / epsCrif)

            End If


            Select Case eps

                Case -epsCmax To -epsCrif

                    SigmaC = -sigma_max
                    Exit Function 'esce dalla funzione


                Case -epsCrif To 0

                    SigmaC = eps * Emodulus
                    Exit Function 'esce dalla funzione

                Case Else

                    SigmaC = 0
                    Exit Function

            End Select

        Else


            SigmaC = 0
            Exit Function

        End If

    End Function
    ''' <summary>
    ''' Calcola la tensione delle barre d'armatura
    ''' </summary>
    ''' <param name="eps">Deformazione unitaria longitudinale</param>
    ''' <param name="sigma_max">Modulo della resistenza massima di calcolo della barra</param>
    ''' <param name="forma">1 :“elastico perfettamente plastico” e “finito con incrudimento” , 
    ''' 2 diagramma deformazione-tensione di tipo lineare-elastico senza resistenza di snervamento</param>
    ''' <param name="Emodulus">Modulo longitudinale di elasticità dell'acciaio delle barre d'armatura</param>
    ''' <param name="epsSmax">Deformazione massima dell'acciaio allo stato limite, nel diagramma bilineare σ-ε, e nel diafgramma parabola-rettangolo.
    ''' Valore ammesso dal'NTC 2008 = 0.01</param>
    ''' <param name="epsCmax">Deformazione massima del calcestruzzo, assunta nel diagramma parabola-rettangolo. Valore ammesso = 0.0035 </param>
    ''' <param name="epsCrif">Deformazione per cui il diagramma parabola-rettangolo del calcestruzzo viene approssimato al diagramma bilineare. 
    ''' ammesso impostare = allo 0.6 del valore di epsCmax </param>
    ''' <returns>Tensione s in MPa</returns>
    ''' <remarks></remarks>
    Public Function SigmaS(ByVal eps As Double, ByVal sigma_max As Double, ByVal forma As Integer, Optional ByVal Emodulus As Double = 0, Optional ByVal epsSmax As Double = 0.01, Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002) As Double

        Dim epssy As Double

        ' A zero modulus gives a zero yield strain, so the elastic branch collapses to eps = 0.
        If Emodulus Then

            epssy = sigma_max / Emodulus

        Else

            epssy = 0

        End If

        'bilineare Elastico perfetttamente plastico
        If forma = 1 Then

            Select Case eps

                Case -epsSmax To -epssy

                    SigmaS = -sigma_max
                    Exit Function 'esce dalla funzione


                Case -epssy To epssy

                    SigmaS = eps * Emodulus
                    Exit Function 'esce dalla funzione

                Case epssy To epsSmax

                    SigmaS = sigma_max
                    Exit Function 'esce dalla funzione

                ' Bars strained beyond ±epsSmax carry zero stress.
                Case Else

                    SigmaS = 0
                    Exit Function

            End Select

            'bilineare NTC
        ElseIf forma = 2 Then

            ' Linear through the origin, reaching sigma_max at epsSmax.
            SigmaS = eps * (sigma_max / epsSmax)

        Else

            SigmaS = 0

        End If

    End Function
    ''' <summary>
    ''' Calcola il momento M resistente per lo sforzo normale Ndato, 
    ''' ricercando per bisezione il grado di libertà δ tra 0 e 5 (tecnica della ricerca A B C)
    ''' </summary>
    ''' <param name="MatriceTrapezi">Matrice dei trapezi base maggiore, base minore ,altezza</param>
    ''' <param name="MatriceArmature">Matrice dell'armatura Area, distanza dal lembo compresso</param>
    ''' <param name="sigmaC_max">Modulo della resistenza massima di calcolo del CLS a compressione</param>
    ''' <param name="SigmaS_max">Modulo della resistenza massima di calcolo delle barre di acciaio allo stato limite</param>
    ''' <param name="formaC">1 parabola - rettangolo 2 nessun diagramma
    ''' 3 legame bilineare approssimato</param>
    ''' <param name="formaS">1 legame costitutivo bilineare 2 nessun diagramma
    ''' 3 legame elastico perfettamente plastico</param>
    ''' <param name="ESmodulus">Modulo longitudinale di deformazione dell'acciaio delle barre d'armatura</param>
    ''' <param name="ECmodulus">Modulo longitudinale di deformazione del CLS per il diagramma approssimato</param>
    ''' <param name="epsSmax">Deformazione massima dell'acciaio allo stato limite, nel diagramma bilineare σ-ε, e nel diafgramma parabola-rettangolo.
    ''' Valore ammesso dal'NTC 2008 = 0.01</param>
    ''' <param name="epsCmax">Deformazione massima del calcestruzzo, assunta nel diagramma parabola-rettangolo. Valore ammesso = 0.0035 </param>
    ''' <param name="epsCrif">Deformazione per cui il diagramma parabola-rettangolo del calcestruzzo viene approssimato al diagramma bilineare. 
    ''' ammesso impostare = allo 0.6 del valore di epsCmax </param>
    ''' <param name="Ndato">Sforzo normale sollecitante la sezione</param>
    ''' <param name="errore_su_N">Valore assoluto massimo tollerato di errore sula tensione normale</param>
    ''' <param name="nStriscie">Numero di striscie in cui viene suddiviso il calcestruzzo</param>
    ''' <param name="Errore">1 errore: Ndato fuori dal campo resistente o numero di cicli > nmax</param>
    ''' <returns> momento resistente in (Nm)</returns>
    ''' <remarks></remarks>
    Public Function Calcolo_MdiN(ByVal Ndato As Double, ByVal MatriceTrapezi(,) As Double, ByVal MatriceArmature(,) As Double, ByVal sigmaC_max As Double, ByVal sigmaS_max As Double, ByVal formaC As Integer, ByVal formaS As Integer, Optional ByVal ECmodulus As Double = 0, Optional ByVal ESmodulus As Double = 0, Optional ByVal epsSmax As Double = 0.01, Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002, Optional ByVal errore_su_N As Double = 0.01, Optional ByVal nStriscie As Integer = 20, Optional ByRef Errore As Integer = 0) As Double

        'Calcola il momento M resistente
        'Con La tecnica della ricerca A B C
        'dimezza l'intervallo del grado di libertà finché lo sforzo normale
        'di tentativo non coincide con Ndato

        Dim Nu, Na, Nattuale, deltaA, deltaB, deltaC As Double
        Dim i As Integer
        Dim nmax As Integer = 10000             'Numero massimo di cicli 

        'Impostazione valori di default
        deltaB = 0                  'Valore minimo ammissibile


        'Calcolo dello sforzo normale max
        Nu = Calcolo_N(MatriceTrapezi, MatriceArmature, sigmaC_max, sigmaS_max, formaC, formaS, deltaB, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif)

        deltaA = deltaB


        'Impostazione valori arbitrari
        deltaB = 5


        'Calcolo dello sforzo assiale minimo
        Na = Calcolo_N(MatriceTrapezi, MatriceArmature, sigmaC_max, sigmaS_max, formaC, formaS, deltaB, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif)

        deltaC = deltaB


        ' Ndato must lie between the two extremes, otherwise no Delta can balance it.
        If Ndato > Nu Or Ndato < Na Then

            Errore = 1
            Return 0

        Else

            ' This replacement applies only to the calls below. A very large modulus makes the
            ' yield strain almost zero, so bars in forma 1 act as rigid-plastic.
            If ESmodulus = 0 Then ESmodulus = 1 * 10 ^ 10

            i = 0
            Do

                i = i + 1
                ' This is bisection on Delta, which relies on N falling as Delta rises. A result
                ' above Ndato moves the lower bound up, and a result below moves the upper bound
                ' down.
                deltaB = (deltaA + deltaC) / 2
                Nattuale = Calcolo_N(MatriceTrapezi, MatriceArmature, sigmaC_max, sigmaS_max, formaC, formaS, deltaB, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif)

                If Nattuale > Ndato Then

                    deltaA = deltaB

                    Nu = Nattuale

                End If

                If Nattuale < Ndato Then

                    deltaC = deltaB
                    Na = Nattuale

                End If

            Loop Until Abs(Nattuale - Ndato) < Abs(errore_su_N) Or i > nmax

        End If


        If i > nmax Then

            Errore = 1
            Return 0

        Else

            ' The moment is taken at the last Delta tried, which is the one that met the
            ' tolerance.
            Return Calcolo_M(Ndato, MatriceTrapezi, MatriceArmature, sigmaC_max, sigmaS_max, formaC, formaS, deltaB, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif, Errore)

        End If


    End Function
End Module
