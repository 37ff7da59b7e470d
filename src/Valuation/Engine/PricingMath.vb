Option Explicit On
Imports GARBETIA
Namespace Global.Valuation.Engine
Module PricingMath
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Public Function SolveForParameter(ByRef Cerrore As Integer, ByRef X3 As Double, _
                                ByVal CampoTre1(,) As Double, ByVal CampoTre2(,) As Double, _
                                ByVal k1 As Double, ByVal k2 As Double, ByVal eb As Double, ByVal eNodo As Double, ByVal dNodo As Double, _
                                Optional ByVal SforzoAssiale As Double = 0.0, Optional ByVal Prec As Double = 0.01, _
                                Optional ByVal DeltaULimElastico As Double = 0.0035, Optional ByVal DeltaULimite As Double = 0.002, _
                                Optional ByVal Normalizzazione As Integer = 1, Optional ByVal TipoBarra As Integer = 1, _
                                Optional ByVal IncrementoX As Double = 0.01, _
                                Optional ByVal nMaxIteraz As Integer = 40) As Double
        Dim P As Double = 0.0

        ' k1 = 0 integrates at a fixed end of the Dir range, and k1 > 0 solves for the level that
        ' matches k2. k1 < 0, and k1 = 0 with k2 = 0, return 0.0 with Cerrore untouched.
        Select Case k1
            Case 0.0
                Select Case k2
                    Case Is < 0.0
                        ' Only this branch scales eb (10 becomes 8) and uses Dir 5.
                        eb = 0.8 * eb
                        ' X3 is ByRef, so the caller keeps the undivided integral.
                        X3 = IntegrateExpectedLoss(CampoTre1, CampoTre2, eb, eNodo, Normalizzazione, TipoBarra, 5, nMaxIteraz, _
                                   SforzoAssiale, dNodo, Prec, DeltaULimElastico, DeltaULimite, Cerrore)
                        If Cerrore = 0 Then
                            Return X3 / k2
                        Else
                            Return 0.0
                        End If
                    Case Is > 0.0
                        X3 = IntegrateExpectedLoss(CampoTre1, CampoTre2, eb, eNodo, Normalizzazione, TipoBarra, 0, nMaxIteraz, _
                                   SforzoAssiale, dNodo, Prec, DeltaULimElastico, DeltaULimite, Cerrore)
                        If Cerrore = 0 Then
                            Return X3 / k2
                        Else
                            Return 0.0
                        End If
                End Select
            Case Is < 0.0
            Case Is > 0.0
                ' Arguments bind by position: IncrementoX becomes the bisection tolerance on the
                ' result, and nMaxIteraz*2 becomes the number of strips per layer. The result is
                ' scaled by 1/1000 before the division by k1.
                X3 = BisectForLevel(k2, CampoTre1, CampoTre2, eb, eNodo, Normalizzazione, TipoBarra, SforzoAssiale, dNodo, Prec, _
                                    DeltaULimElastico, DeltaULimite, IncrementoX, nMaxIteraz * 2, Cerrore) / 1000.0
                If Cerrore = 0 Then
                    Return X3 / k1
                Else
                    Return 0.0
                End If
        End Select

        Return P
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Public Function IntegrateExpectedLoss(ByVal CampoEn(,) As Double, ByVal CampoSig(,) As Double, _
                              ByVal Eps As Double, ByVal ENodo As Double, ByVal Normalizzaz As Integer, _
                              ByVal TipoBarr As Integer, _
                              ByVal Dir As Double, ByVal NTransizioni As Integer, _
                              Optional ByVal SfAssiale As Double = 0.0, Optional ByVal dNodo As Double = 0.0, _
                              Optional ByVal Precisione As Double = 0.01, _
                              Optional ByVal DeltaULimElastico As Double = 0.0035, Optional ByVal DeltaULimite As Double = 0.002, _
                              Optional ByRef Errore As Integer = 0) As Double
        Dim i As Integer
        Dim j As Integer
        Dim nLayer As Integer
        '
        Dim iX3 As Integer
        '
        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim d As Double
        Dim EsitoIter As Double
        Dim EpsBarra As Double
        Dim dFrazInc As Double
        Dim x3 As Double
        Dim x3Sig As Double
        Dim EE As Double
        Dim CeppyMNoto As Double
        Dim SommaAreaEns As Double
        Dim Continua As Boolean
        '
        nLayer = CampoEn.GetUpperBound(0) + 1
        '
        'ottengo area complessiva sezione
        SommaAreaEns = 0.0
        For i = 0 To nLayer - 1
            SommaAreaEns += CampoEn(i, 2)    'areaEns
        Next
        '
        'massimo necking
        a = 0.0
        For j = 0 To 7
            If CampoSig(j, 1) > a Then a = CampoSig(j, 1) 'dMaxNec
        Next j
        ' a is the distance from the deepest bar to the section bottom: thickness 500 with the
        ' deepest bar at 460 gives 40. A bar deeper than the section gives code 2.
        a = SommaAreaEns - a
        '
        'a negative is an error!
        If a < 0 Then
            Errore = 2
            Return 0.0
        End If
        '
        c = 0.0
        Continua = True
        d = 0.0
        For i = 0 To nLayer - 1
            If CampoEn(i, 2) = 0.0 Then 'areaEns
            Else
                ' Midpoint rule: each layer splits into NTransizioni strips sampled at their
                ' centres, and NTransizioni = 0 adds nothing.
                dFrazInc = CampoEn(i, 2) / NTransizioni 'areaEns/n
                For iX3 = 1 To NTransizioni
                    b = dFrazInc * (iX3 - 0.5)
                    ' Arguments bind by position: Precisione fills DeltaUlimElastico, and the two
                    ' limits fill DeltaUlimite and DeltaUltimo.
                    EsitoIter = Eps_Delta(SommaAreaEns, a, b + d, Dir, Precisione, DeltaULimElastico, DeltaULimite)
                    ' The first strip with positive strain ends the whole layer integration, not
                    ' just this layer, and d stops advancing there too. Strain must therefore stay
                    ' non-positive from the top down to where it turns.
                    If EsitoIter > 0.0 Then
                        Continua = False
                        Exit For
                    End If
                    ' Arguments bind by position: Eps fills M, SfAssiale fills Modulo, Precisione
                    ' fills DeltaULimElastico, and the two limits fill DeltaULimite and
                    ' DeltaUltimo.
                    x3 = ComputePayoffLeg(EsitoIter, Eps, Normalizzaz, SfAssiale, Precisione, DeltaULimElastico, DeltaULimite)
                    ' Width interpolated at the strip centre: widths 300 and 200, thickness 100
                    ' and b = 25 give 275.
                    EE = CampoEn(i, 0) + (CampoEn(i, 1) - CampoEn(i, 0)) * (b / CampoEn(i, 2))
                    c += EE * dFrazInc * x3
                Next iX3
            End If
            If Not Continua Then Exit For
            d += CampoEn(i, 2)
        Next i
        '
        CeppyMNoto = 0.0
        For j = 0 To 7
            ' Zero-area rows are skipped. Bars are not cut off by the positive-strain stop above.
            If CampoSig(j, 0) = 0.0 Then
            Else
                EpsBarra = Eps_Delta(SommaAreaEns, a, CampoSig(j, 1), Dir, Precisione, DeltaULimElastico, DeltaULimite)
                x3Sig = ComputeSimpleLeg(EpsBarra, ENodo, TipoBarr, dNodo, Precisione, DeltaULimElastico, DeltaULimite)
                CeppyMNoto = CeppyMNoto + CampoSig(j, 0) * x3Sig
            End If
        Next j
        '
        IntegrateExpectedLoss = c + CeppyMNoto
        '
    End Function

    ''' <summary>
    ''' Same integration as IntegrateExpectedLoss, with each force multiplied by its depth from the
    ''' section top. A nonzero MuNoto moves the sum to the elastic centroid.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Function ComputeWeightedPremium(ByVal MuNoto As Double, ByVal CampoEn(,) As Double, ByVal CampoSig(,) As Double, _
                             ByVal Eps As Double, ByVal ENodo As Double, ByVal Normalizzaz As Integer, _
                             ByVal TipoBarr As Integer, _
                             ByVal Dir As Double, ByVal NTransizioni As Integer, _
                             Optional ByVal SfAssiale As Double = 0.0, _
                             Optional ByVal dNodo As Double = 0.0, Optional ByVal Precisione As Double = 0.01, _
                             Optional ByVal DeltaULimElastico As Double = 0.0035, Optional ByVal DeltaULimite As Double = 0.002,
                             Optional ByRef Errore As Integer = 0) As Double
        Dim i As Integer
        Dim j As Integer
        Dim nLayer As Integer
        '
        Dim iX3 As Integer
        '
        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim d As Double
        Dim r As Double
        Dim EsitoIter As Double
        Dim EpsBarra As Double
        Dim dFrazInc As Double
        Dim x3 As Double
        Dim x3Sig As Double
        Dim MCompr As Double
        Dim CeppyMNoto As Double
        Dim dMaxNec As Double
        Dim YEpsMed As Double
        Dim YY As Double
        Dim HH As Double
        Dim SommaAreaEns As Double
        Dim Continua As Boolean
        '
        nLayer = CampoEn.GetUpperBound(0) + 1
        '
        'ottengo area complessiva sezione
        SommaAreaEns = 0.0
        For i = 0 To nLayer - 1
            SommaAreaEns += CampoEn(i, 2)    'areaEns
        Next
        '
        'massimo necking
        dMaxNec = 0.0
        For j = 0 To 7
            If CampoSig(j, 1) > dMaxNec Then dMaxNec = CampoSig(j, 1) 'dMaxNec
        Next j
        dMaxNec = SommaAreaEns - dMaxNec
        '
        'a negative is an error!
        If dMaxNec < 0 Then
            Errore = 2
            Return 0.0
        End If
        '
        ' Inizio calcolo asse neutro sezione elastica
        a = 0.0
        b = 0.0
        YEpsMed = 0.0
        '
        For i = 0 To nLayer - 1
            a += (CampoEn(i, 0) + CampoEn(i, 1)) * CampoEn(i, 2) / 2.0
        Next
        '
        For i = 0 To nLayer - 1
            r = 0.0
            c = 0.0
            r = (CampoEn(i, 0) + CampoEn(i, 1)) * CampoEn(i, 2) / 2.0
            If CampoEn(i, 0) >= CampoEn(i, 1) Then
                ' Both branches give the trapezoid centroid depth h(w0+2w1)/(3(w0+w1)) from the
                ' layer top: w0 = 300, w1 = 100, h = 60 gives 25. A layer with w0 + w1 = 0 makes
                ' this NaN.
                c = CampoEn(i, 2) * (CampoEn(i, 0) + 2.0 * CampoEn(i, 1)) / (3.0 * (CampoEn(i, 0) + CampoEn(i, 1)))
            Else
                c = CampoEn(i, 2) - CampoEn(i, 2) * (CampoEn(i, 1) + 2.0 * CampoEn(i, 0)) / (3.0 * (CampoEn(i, 0) + CampoEn(i, 1)))
            End If
            b += r * (d + c)
            d += CampoEn(i, 2)
        Next
        ' A zero total area gives a non-finite YEpsMed.
        YEpsMed = b / a
        'Fine calcolo asse neutro.
        '
        MCompr = 0.0
        Continua = True
        ' Reset because the centroid loop left d at the total thickness.
        d = 0.0
        For i = 0 To nLayer - 1
            If CampoEn(i, 2) = 0.0 Then 'areaEns
            Else
                dFrazInc = CampoEn(i, 2) / NTransizioni 'areaEns/n
                For iX3 = 1 To NTransizioni
                    YY = dFrazInc * (iX3 - 0.5)
                    EsitoIter = Eps_Delta(SommaAreaEns, dMaxNec, YY + d, Dir, Precisione, DeltaULimElastico, DeltaULimite)
                    If EsitoIter > 0.0 Then
                        Continua = False
                        Exit For
                    End If
                    x3 = ComputePayoffLeg(EsitoIter, Eps, Normalizzaz, SfAssiale, Precisione, DeltaULimElastico, DeltaULimite)
                    HH = CampoEn(i, 0) + (CampoEn(i, 1) - CampoEn(i, 0)) * (YY / CampoEn(i, 2))
                    MCompr += (d + YY) * HH * dFrazInc * x3
                Next iX3
            End If
            If Not Continua Then Exit For
            d += CampoEn(i, 2)
        Next i
        '
        CeppyMNoto = 0.0
        For j = 0 To 7
            If CampoSig(j, 0) = 0.0 Then
            Else
                EpsBarra = Eps_Delta(SommaAreaEns, dMaxNec, CampoSig(j, 1), Dir, Precisione, DeltaULimElastico, DeltaULimite)
                x3Sig = ComputeSimpleLeg(EpsBarra, ENodo, TipoBarr, dNodo, Precisione, DeltaULimElastico, DeltaULimite)
                CeppyMNoto += CampoSig(j, 0) * x3Sig * CampoSig(j, 1)
            End If
        Next j
        '
        If MuNoto <> 0.0 Then
            ' Equals MCompr + CeppyMNoto - YEpsMed*MuNoto, e.g. 500 - 15*20 = 200.
            ComputeWeightedPremium = ((MCompr + CeppyMNoto) / MuNoto - YEpsMed) * MuNoto
        Else
            ComputeWeightedPremium = MCompr + CeppyMNoto
        End If
    End Function


    ''' <summary>
    ''' Strain at depth YEns for level dEps in [0, 5], linear in depth at a fixed level. The pieces
    ''' meet at 1, 2, 3 and 4, and a boundary value goes to the lower case. At 0 every depth gets
    ''' DeltaUlimElastico; at 5 every depth gets -DeltaUltimo. Outside [0, 5] the result is 0.0.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Function Eps_Delta(ByVal U As Double, ByVal eNec As Double, ByVal YEns As Double, ByVal dEps As Double, _
                                       Optional ByVal DeltaUlimElastico As Double = 0.01, _
                                       Optional ByVal DeltaUlimite As Double = 0.0035, _
                                       Optional ByVal DeltaUltimo As Double = 0.002) As Double
        '
        Select Case dEps
            Case 0.0 To 1.0
                If U = eNec Then
                    Eps_Delta = DeltaUlimElastico
                Else
                    Eps_Delta = DeltaUlimElastico - (U - eNec - YEns) / (U - eNec) * (DeltaUlimElastico * dEps)
                End If
            Case 1.0 To 2.0
                If U = eNec Then
                    Eps_Delta = DeltaUlimElastico
                Else
                    Eps_Delta = DeltaUlimElastico - (U - eNec - YEns) / (U - eNec) * (DeltaUlimElastico + DeltaUlimite * (dEps - 1))
                End If
            Case 2.0 To 3.0
                If U = eNec Then
                    Eps_Delta = 0.0
                Else
                    Eps_Delta = -DeltaUlimite + YEns / (U - eNec) * (DeltaUlimite + DeltaUlimElastico * (3.0 - dEps))
                End If
            Case 3.0 To 4.0
                If U = eNec Then
                    ' At dEps = 3 exactly the case above matches first, so (dEps - 3) is never
                    ' zero here.
                    Eps_Delta = -DeltaUlimite / ((dEps - 3.0) * U) * ((dEps - 3.0) * U - YEns)
                Else
                    Eps_Delta = -DeltaUlimite * (U - eNec - YEns) / (U - eNec) * (4.0 - dEps) - DeltaUlimite * (U - YEns) / U * (dEps - 3.0)
                End If
            Case 4.0 To 5.0
                ' Divides by U, DeltaUlimite and DeltaUltimo, so none may be zero. At dEps = 4
                ' with U = 500, the strain is -DeltaUlimite at YEns = 0 and 0 at YEns = 500.
                Eps_Delta = -DeltaUlimite * (U - YEns) / U + -DeltaUltimo * (YEns - U * (DeltaUlimite - DeltaUltimo) / DeltaUlimite) / (U * (1 - (DeltaUlimite - DeltaUltimo) / DeltaUlimite)) * (dEps - 4.0)
            Case Else
                Return 0.0
        End Select
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Function ComputePayoffLeg(ByVal ENotaFunSig As Double, ByVal M As Double, ByVal Cleu As Integer, _
                           Optional ByVal Modulo As Double = 0.0, _
                           Optional ByVal DeltaULimElastico As Double = 0.01, Optional ByVal DeltaULimite As Double = 0.0035, _
                           Optional ByVal DeltaUltimo As Double = 0.002) As Double
        'questa funzione restituisce il valore delle tensioni
        Select Case Cleu
            Case 1
                Select Case ENotaFunSig
                    Case -DeltaULimite To -DeltaUltimo
                        ComputePayoffLeg = -M
                    Case -DeltaUltimo To 0.0
                        ' Meets the -M plateau at -0.002: 1000*0.002*(1 - 0.5) = 1, and at -0.001
                        ' it gives -0.75*M. The fixed 250 and 1000 match the plateau only when
                        ' DeltaUltimo = 0.002.
                        ComputePayoffLeg = 1000.0 * Math.Abs(ENotaFunSig) * (250.0 * ENotaFunSig + 1.0) * (-M)
                    Case Else
                        ComputePayoffLeg = 0.0
                End Select
            Case 2
                If ENotaFunSig < 0.0 Then
                    ' Linear without a cap, so stress goes past -M beyond -DeltaULimite.
                    ComputePayoffLeg = ENotaFunSig * (M / DeltaULimite)
                Else
                    ComputePayoffLeg = 0.0
                End If
            Case 3
                ' Callers pass SfAssiale as Modulo. When it is zero, the slope M/DeltaUltimo meets
                ' the -M plateau at -DeltaUltimo.
                If Modulo = 0.0 And DeltaUltimo <> 0.0 Then
                    Modulo = M / DeltaUltimo
                End If
                Select Case ENotaFunSig
                    Case -DeltaULimite To -DeltaUltimo
                        ComputePayoffLeg = -M
                    Case -DeltaUltimo To 0.0
                        ComputePayoffLeg = ENotaFunSig * Modulo
                    Case Else
                        ComputePayoffLeg = 0.0
                End Select
            Case Else
                ComputePayoffLeg = 0.0
        End Select
    End Function

    ''' <summary>
    ''' Bar stress. NormaM 1 is elastic up to Y = MA/DNodo, then ±MA up to ±CEpsY, then 0. NormaM 2
    ''' is linear with no cap. MA = 400 and DNodo = 200000 give Y = 0.002, and ENota = 0.001 gives
    ''' 200.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Function ComputeSimpleLeg(ByVal ENota As Double, ByVal MA As Double, ByVal NormaM As Integer, _
                           Optional ByVal DNodo As Double = 0.0, _
                           Optional ByVal CEpsY As Double = 0.01, Optional ByVal DeltaULimElastico As Double = 0.0035, _
                           Optional ByVal DeltaULimite As Double = 0.002) As Double
        Dim X As Double
        Dim Y As Double
        '
        If DNodo = 0.0 Then
            Y = 0.0
        Else
            Y = MA / DNodo
        End If
        Select Case NormaM
            Case 1
                Select Case ENota
                    ' The first matching range wins. With DNodo = 0, Y is 0, so this case takes
                    ' every strain in [-CEpsY, 0] and the law is rigid-plastic.
                    Case -CEpsY To -Y
                        X = -MA
                    Case -Y To Y
                        X = ENota * DNodo
                    Case Y To CEpsY
                        X = MA
                    Case Else
                        X = 0.0
                End Select
            Case 2
                X = ENota * (MA / CEpsY)
            Case Else
                X = 0.0
        End Select
        ComputeSimpleLeg = X
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Function BisectForLevel(ByVal Mu As Double, ByVal CampoEn(,) As Double, ByVal CampoSig(,) As Double, _
                                ByVal Eps As Double, ByVal ENodo As Double, ByVal Normalizzaz As Integer, _
                                ByVal TipoBarr As Integer, _
                               Optional ByVal SfAssiale As Double = 0.0, Optional ByVal dNodo As Double = 0.0, _
                               Optional ByVal Precisione As Double = 0.01, _
                               Optional ByVal DeltaULimElastico As Double = 0.0035, Optional ByVal DeltaULimite As Double = 0.002, _
                               Optional ByVal DeltaUPrec As Double = 0.01, _
                               Optional ByVal nMaxIteraz As Integer = 20, Optional ByRef Errore As Integer = 0) As Double
        Dim Eps1 As Double
        Dim EpsB As Double
        Dim EpsA As Double
        Dim Iter As Integer
        Dim MuCorr As Double
        Dim Mu1 As Double
        Dim Mu0 As Double
        Dim NMaxIterazioni As Integer = 10000
        '
        Eps1 = 0.0
        ' nMaxIteraz here is the strip count per layer (NTransizioni), not an iteration limit.
        Mu0 = IntegrateExpectedLoss(CampoEn, CampoSig, Eps, ENodo, Normalizzaz, TipoBarr, Eps1, nMaxIteraz, SfAssiale, dNodo, Precisione, DeltaULimElastico, DeltaULimite)
        EpsA = Eps1
        Eps1 = 5.0
        Mu1 = IntegrateExpectedLoss(CampoEn, CampoSig, Eps, ENodo, Normalizzaz, TipoBarr, Eps1, nMaxIteraz, SfAssiale, dNodo, Precisione, DeltaULimElastico, DeltaULimite)
        EpsB = Eps1
        ' Bisection needs the result to fall from Dir 0 to Dir 5, so Mu must lie in [Mu1, Mu0].
        ' Outside that range the code is 1.
        If Mu > Mu0 Or Mu < Mu1 Then
            'non ammissibile!!
            Errore = 1
            Return 0.0
        End If
        '
        If dNodo = 0.0 Then
            dNodo = 10000000000.0
        End If
        Iter = 0
        Do
            Iter += 1
            Eps1 = (EpsA + EpsB) / 2.0
            MuCorr = IntegrateExpectedLoss(CampoEn, CampoSig, Eps, ENodo, Normalizzaz, TipoBarr, Eps1, nMaxIteraz, SfAssiale, dNodo, Precisione, DeltaULimElastico, DeltaULimite)
            If MuCorr > Mu Then
                EpsA = Eps1
                Mu0 = MuCorr
            End If
            If MuCorr < Mu Then
                EpsB = Eps1
                Mu1 = MuCorr
            End If
        Loop Until (Math.Abs(MuCorr - Mu) < Math.Abs(DeltaUPrec)) Or (Iter > NMaxIterazioni)
        If Iter > NMaxIterazioni Then
            Errore = 1
            Return 0.0
        End If
        ' Rerun at the converged Eps1 with Mu as MuNoto, which gives the moment about the
        ' centroid.
        Return ComputeWeightedPremium(Mu, CampoEn, CampoSig, Eps, ENodo, Normalizzaz, TipoBarr, Eps1, nMaxIteraz, SfAssiale, dNodo, Precisione, DeltaULimElastico, DeltaULimite)
    End Function

End Module
End Namespace
