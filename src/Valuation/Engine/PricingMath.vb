Option Explicit On
Imports GARBETIA
Namespace Global.Valuation.Engine
Module PricingMath
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Public Function SolveForParameter(ByRef CausaErrore As Integer, ByRef Sultima As Double, _
                                ByVal Trapezi(,) As Double, ByVal Armature(,) As Double, _
                                ByVal Ms As Double, ByVal Ns As Double, ByVal sigmaC_max As Double, ByVal sigmaS_max As Double, ByVal ESmodulus As Double, _
                                Optional ByVal ECmodulus As Double = 0.0, Optional ByVal epsSmax As Double = 0.01, _
                                Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002, _
                                Optional ByVal formaC As Integer = 1, Optional ByVal formaS As Integer = 1, _
                                Optional ByVal errore_su_N As Double = 0.01, _
                                Optional ByVal nStriscie As Integer = 40) As Double
        Dim P As Double = 0.0

        ' Ms = 0 integrates at a fixed end of the delta range, and Ms > 0 solves for the level that
        ' matches Ns. Ms < 0, and Ms = 0 with Ns = 0, return 0.0 with CausaErrore untouched.
        Select Case Ms
            Case 0.0
                Select Case Ns
                    Case Is < 0.0
                        ' Only this branch scales sigmaC_max (10 becomes 8) and uses delta 5.
                        sigmaC_max = 0.8 * sigmaC_max
                        ' Sultima is ByRef, so the caller keeps the undivided integral.
                        Sultima = ComputeAxialForce(Trapezi, Armature, sigmaC_max, sigmaS_max, formaC, formaS, 5, nStriscie, _
                                   ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif, CausaErrore)
                        If CausaErrore = 0 Then
                            Return Sultima / Ns
                        Else
                            Return 0.0
                        End If
                    Case Is > 0.0
                        Sultima = ComputeAxialForce(Trapezi, Armature, sigmaC_max, sigmaS_max, formaC, formaS, 0, nStriscie, _
                                   ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif, CausaErrore)
                        If CausaErrore = 0 Then
                            Return Sultima / Ns
                        Else
                            Return 0.0
                        End If
                End Select
            Case Is < 0.0
            Case Is > 0.0
                ' Twice as many strips are used for the moment. The result is scaled by 1/1000
                ' before the division by Ms.
                Sultima = BisectForLevel(Ns, Trapezi, Armature, sigmaC_max, sigmaS_max, formaC, formaS, ECmodulus, ESmodulus, epsSmax, _
                                    epsCmax, epsCrif, errore_su_N, nStriscie * 2, CausaErrore) / 1000.0
                If CausaErrore = 0 Then
                    Return Sultima / Ms
                Else
                    Return 0.0
                End If
        End Select

        Return P
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Public Function ComputeAxialForce(ByVal MatriceTrapezi(,) As Double, ByVal MatriceArmature(,) As Double, _
                              ByVal sigmaC_max As Double, ByVal sigmaS_max As Double, ByVal formaC As Integer, _
                              ByVal formaS As Integer, _
                              ByVal delta As Double, ByVal nStriscie As Integer, _
                              Optional ByVal ECmodulus As Double = 0.0, Optional ByVal ESmodulus As Double = 0.0, _
                              Optional ByVal epsSmax As Double = 0.01, _
                              Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002, _
                              Optional ByRef Errore As Integer = 0) As Double
        Dim i As Integer
        Dim j As Integer
        Dim nTrapezi As Integer
        '
        Dim ii As Integer
        '
        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim d As Double
        Dim eps_y As Double
        Dim EpsBarra As Double
        Dim dFrazInc As Double
        Dim sigmaCls As Double
        Dim sigmaArm As Double
        Dim EE As Double
        Dim Sm As Double
        Dim Htot As Double
        Dim Continua As Boolean
        '
        nTrapezi = MatriceTrapezi.GetUpperBound(0) + 1
        '
        'ottengo area complessiva sezione
        Htot = 0.0
        For i = 0 To nTrapezi - 1
            Htot += MatriceTrapezi(i, 2)    'areaEns
        Next
        '
        'massimo necking
        a = 0.0
        For j = 0 To 7
            If MatriceArmature(j, 1) > a Then a = MatriceArmature(j, 1)
        Next j
        ' a is the distance from the deepest bar to the section bottom: thickness 500 with the
        ' deepest bar at 460 gives 40. A bar deeper than the section gives code 2.
        a = Htot - a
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
        For i = 0 To nTrapezi - 1
            If MatriceTrapezi(i, 2) = 0.0 Then 'areaEns
            Else
                ' Midpoint rule: each layer splits into nStriscie strips sampled at their
                ' centres, and nStriscie = 0 adds nothing.
                dFrazInc = MatriceTrapezi(i, 2) / nStriscie 'areaEns/n
                For ii = 1 To nStriscie
                    b = dFrazInc * (ii - 0.5)
                    eps_y = Eps_Delta(Htot, a, b + d, delta, epsSmax, epsCmax, epsCrif)
                    ' The first strip with positive strain ends the whole layer integration, not
                    ' just this layer, and d stops advancing there too. Strain must therefore stay
                    ' non-positive from the top down to where it turns.
                    If eps_y > 0.0 Then
                        Continua = False
                        Exit For
                    End If
                    sigmaCls = ComputeConcreteStress(eps_y, sigmaC_max, formaC, ECmodulus, epsSmax, epsCmax, epsCrif)
                    ' Width interpolated at the strip centre: widths 300 and 200, thickness 100
                    ' and b = 25 give 275.
                    EE = MatriceTrapezi(i, 0) + (MatriceTrapezi(i, 1) - MatriceTrapezi(i, 0)) * (b / MatriceTrapezi(i, 2))
                    c += EE * dFrazInc * sigmaCls
                Next ii
            End If
            If Not Continua Then Exit For
            d += MatriceTrapezi(i, 2)
        Next i
        '
        Sm = 0.0
        For j = 0 To 7
            ' Zero-area rows are skipped. Bars are not cut off by the positive-strain stop above.
            If MatriceArmature(j, 0) = 0.0 Then
            Else
                EpsBarra = Eps_Delta(Htot, a, MatriceArmature(j, 1), delta, epsSmax, epsCmax, epsCrif)
                sigmaArm = ComputeSteelStress(EpsBarra, sigmaS_max, formaS, ESmodulus, epsSmax, epsCmax, epsCrif)
                Sm = Sm + MatriceArmature(j, 0) * sigmaArm
            End If
        Next j
        '
        ComputeAxialForce = c + Sm
        '
    End Function

    ''' <summary>
    ''' Same integration as ComputeAxialForce, with each force multiplied by its depth from the
    ''' section top. A nonzero Ndato moves the sum to the elastic centroid.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Function ComputeMoment(ByVal Ndato As Double, ByVal MatriceTrapezi(,) As Double, ByVal MatriceArmature(,) As Double, _
                             ByVal sigmaC_max As Double, ByVal sigmaS_max As Double, ByVal formaC As Integer, _
                             ByVal formaS As Integer, _
                             ByVal delta As Double, ByVal nStriscie As Integer, _
                             Optional ByVal ECmodulus As Double = 0.0, _
                             Optional ByVal ESmodulus As Double = 0.0, Optional ByVal epsSmax As Double = 0.01, _
                             Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002,
                             Optional ByRef Errore As Integer = 0) As Double
        Dim i As Integer
        Dim j As Integer
        Dim nTrapezi As Integer
        '
        Dim ii As Integer
        '
        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim d As Double
        Dim r As Double
        Dim eps_y As Double
        Dim EpsBarra As Double
        Dim dFrazInc As Double
        Dim sigmaCls As Double
        Dim sigmaArm As Double
        Dim MCompr As Double
        Dim Sm As Double
        Dim x As Double
        Dim Cn As Double
        Dim YY As Double
        Dim HH As Double
        Dim Htot As Double
        Dim Continua As Boolean
        '
        nTrapezi = MatriceTrapezi.GetUpperBound(0) + 1
        '
        'ottengo area complessiva sezione
        Htot = 0.0
        For i = 0 To nTrapezi - 1
            Htot += MatriceTrapezi(i, 2)    'areaEns
        Next
        '
        'massimo necking
        x = 0.0
        For j = 0 To 7
            If MatriceArmature(j, 1) > x Then x = MatriceArmature(j, 1)
        Next j
        x = Htot - x
        '
        'a negative is an error!
        If x < 0 Then
            Errore = 2
            Return 0.0
        End If
        '
        ' Inizio calcolo asse neutro sezione elastica
        a = 0.0
        b = 0.0
        Cn = 0.0
        '
        For i = 0 To nTrapezi - 1
            a += (MatriceTrapezi(i, 0) + MatriceTrapezi(i, 1)) * MatriceTrapezi(i, 2) / 2.0
        Next
        '
        For i = 0 To nTrapezi - 1
            r = 0.0
            c = 0.0
            r = (MatriceTrapezi(i, 0) + MatriceTrapezi(i, 1)) * MatriceTrapezi(i, 2) / 2.0
            If MatriceTrapezi(i, 0) >= MatriceTrapezi(i, 1) Then
                ' Both branches give the trapezoid centroid depth h(w0+2w1)/(3(w0+w1)) from the
                ' layer top: w0 = 300, w1 = 100, h = 60 gives 25. A layer with w0 + w1 = 0 makes
                ' this NaN.
                c = MatriceTrapezi(i, 2) * (MatriceTrapezi(i, 0) + 2.0 * MatriceTrapezi(i, 1)) / (3.0 * (MatriceTrapezi(i, 0) + MatriceTrapezi(i, 1)))
            Else
                c = MatriceTrapezi(i, 2) - MatriceTrapezi(i, 2) * (MatriceTrapezi(i, 1) + 2.0 * MatriceTrapezi(i, 0)) / (3.0 * (MatriceTrapezi(i, 0) + MatriceTrapezi(i, 1)))
            End If
            b += r * (d + c)
            d += MatriceTrapezi(i, 2)
        Next
        ' A zero total area gives a non-finite Cn.
        Cn = b / a
        'Fine calcolo asse neutro.
        '
        MCompr = 0.0
        Continua = True
        ' Reset because the centroid loop left d at the total thickness.
        d = 0.0
        For i = 0 To nTrapezi - 1
            If MatriceTrapezi(i, 2) = 0.0 Then 'areaEns
            Else
                dFrazInc = MatriceTrapezi(i, 2) / nStriscie 'areaEns/n
                For ii = 1 To nStriscie
                    YY = dFrazInc * (ii - 0.5)
                    eps_y = Eps_Delta(Htot, x, YY + d, delta, epsSmax, epsCmax, epsCrif)
                    If eps_y > 0.0 Then
                        Continua = False
                        Exit For
                    End If
                    sigmaCls = ComputeConcreteStress(eps_y, sigmaC_max, formaC, ECmodulus, epsSmax, epsCmax, epsCrif)
                    HH = MatriceTrapezi(i, 0) + (MatriceTrapezi(i, 1) - MatriceTrapezi(i, 0)) * (YY / MatriceTrapezi(i, 2))
                    MCompr += (d + YY) * HH * dFrazInc * sigmaCls
                Next ii
            End If
            If Not Continua Then Exit For
            d += MatriceTrapezi(i, 2)
        Next i
        '
        Sm = 0.0
        For j = 0 To 7
            If MatriceArmature(j, 0) = 0.0 Then
            Else
                EpsBarra = Eps_Delta(Htot, x, MatriceArmature(j, 1), delta, epsSmax, epsCmax, epsCrif)
                sigmaArm = ComputeSteelStress(EpsBarra, sigmaS_max, formaS, ESmodulus, epsSmax, epsCmax, epsCrif)
                Sm += MatriceArmature(j, 0) * sigmaArm * MatriceArmature(j, 1)
            End If
        Next j
        '
        If Ndato <> 0.0 Then
            ' Equals MCompr + Sm - Cn*Ndato, e.g. 500 - 15*20 = 200.
            ComputeMoment = ((MCompr + Sm) / Ndato - Cn) * Ndato
        Else
            ComputeMoment = MCompr + Sm
        End If
    End Function


    ''' <summary>
    ''' Strain at depth y for level Delta in [0, 5], linear in depth at a fixed level. The pieces
    ''' meet at 1, 2, 3 and 4, and a boundary value goes to the lower case. At 0 every depth gets
    ''' epsSmax; at 5 every depth gets -epsCrif. Outside [0, 5] the result is 0.0.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Function Eps_Delta(ByVal H As Double, ByVal c As Double, ByVal y As Double, ByVal Delta As Double, _
                                       Optional ByVal epsSmax As Double = 0.01, _
                                       Optional ByVal epsCmax As Double = 0.0035, _
                                       Optional ByVal epsCrif As Double = 0.002) As Double
        '
        Select Case Delta
            Case 0.0 To 1.0
                If H = c Then
                    Eps_Delta = epsSmax
                Else
                    Eps_Delta = epsSmax - (H - c - y) / (H - c) * (epsSmax * Delta)
                End If
            Case 1.0 To 2.0
                If H = c Then
                    Eps_Delta = epsSmax
                Else
                    Eps_Delta = epsSmax - (H - c - y) / (H - c) * (epsSmax + epsCmax * (Delta - 1))
                End If
            Case 2.0 To 3.0
                If H = c Then
                    Eps_Delta = 0.0
                Else
                    Eps_Delta = -epsCmax + y / (H - c) * (epsCmax + epsSmax * (3.0 - Delta))
                End If
            Case 3.0 To 4.0
                If H = c Then
                    ' At Delta = 3 exactly the case above matches first, so (Delta - 3) is never
                    ' zero here.
                    Eps_Delta = -epsCmax / ((Delta - 3.0) * H) * ((Delta - 3.0) * H - y)
                Else
                    Eps_Delta = -epsCmax * (H - c - y) / (H - c) * (4.0 - Delta) - epsCmax * (H - y) / H * (Delta - 3.0)
                End If
            Case 4.0 To 5.0
                ' Divides by H, epsCmax and epsCrif, so none may be zero. At Delta = 4
                ' with H = 500, the strain is -epsCmax at y = 0 and 0 at y = 500.
                Eps_Delta = -epsCmax * (H - y) / H + -epsCrif * (y - H * (epsCmax - epsCrif) / epsCmax) / (H * (1 - (epsCmax - epsCrif) / epsCmax)) * (Delta - 4.0)
            Case Else
                Return 0.0
        End Select
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Function ComputeConcreteStress(ByVal eps As Double, ByVal sigma_max As Double, ByVal forma As Integer, _
                           Optional ByVal Emodulus As Double = 0.0, _
                           Optional ByVal epsSmax As Double = 0.01, Optional ByVal epsCmax As Double = 0.0035, _
                           Optional ByVal epsCrif As Double = 0.002) As Double
        'questa funzione restituisce il valore delle tensioni
        Select Case forma
            Case 1
                Select Case eps
                    Case -epsCmax To -epsCrif
                        ComputeConcreteStress = -sigma_max
                    Case -epsCrif To 0.0
                        ' Meets the -sigma_max plateau at -0.002: 1000*0.002*(1 - 0.5) = 1, and at
                        ' -0.001 it gives -0.75*sigma_max. The fixed 250 and 1000 match the plateau
                        ' only when epsCrif = 0.002.
                        ComputeConcreteStress = 1000.0 * Math.Abs(eps) * (250.0 * eps + 1.0) * (-sigma_max)
                    Case Else
                        ComputeConcreteStress = 0.0
                End Select
            Case 2
                If eps < 0.0 Then
                    ' Linear without a cap, so stress goes past -sigma_max beyond -epsCmax.
                    ComputeConcreteStress = eps * (sigma_max / epsCmax)
                Else
                    ComputeConcreteStress = 0.0
                End If
            Case 3
                ' Callers pass ECmodulus as Emodulus. When it is zero, the slope
                ' sigma_max/epsCrif meets the -sigma_max plateau at -epsCrif.
                If Emodulus = 0.0 And epsCrif <> 0.0 Then
                    Emodulus = sigma_max / epsCrif
                End If
                Select Case eps
                    Case -epsCmax To -epsCrif
                        ComputeConcreteStress = -sigma_max
                    Case -epsCrif To 0.0
                        ComputeConcreteStress = eps * Emodulus
                    Case Else
                        ComputeConcreteStress = 0.0
                End Select
            Case Else
                ComputeConcreteStress = 0.0
        End Select
    End Function

    ''' <summary>
    ''' Bar stress. forma 1 is elastic up to epssy = sigma_max/Emodulus, then ±sigma_max up to
    ''' ±epsSmax, then 0. forma 2 is linear with no cap. sigma_max = 400 and Emodulus = 200000 give
    ''' epssy = 0.002, and eps = 0.001 gives 200.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Function ComputeSteelStress(ByVal eps As Double, ByVal sigma_max As Double, ByVal forma As Integer, _
                           Optional ByVal Emodulus As Double = 0.0, _
                           Optional ByVal epsSmax As Double = 0.01, Optional ByVal epsCmax As Double = 0.0035, _
                           Optional ByVal epsCrif As Double = 0.002) As Double
        Dim X As Double
        Dim epssy As Double
        '
        If Emodulus = 0.0 Then
            epssy = 0.0
        Else
            epssy = sigma_max / Emodulus
        End If
        Select Case forma
            Case 1
                Select Case eps
                    ' The first matching range wins. With Emodulus = 0, epssy is 0, so this case
                    ' takes every strain in [-epsSmax, 0] and the law is rigid-plastic.
                    Case -epsSmax To -epssy
                        X = -sigma_max
                    Case -epssy To epssy
                        X = eps * Emodulus
                    Case epssy To epsSmax
                        X = sigma_max
                    Case Else
                        X = 0.0
                End Select
            Case 2
                X = eps * (sigma_max / epsSmax)
            Case Else
                X = 0.0
        End Select
        ComputeSteelStress = X
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Public Function BisectForLevel(ByVal Ndato As Double, ByVal MatriceTrapezi(,) As Double, ByVal MatriceArmature(,) As Double, _
                                ByVal sigmaC_max As Double, ByVal sigmaS_max As Double, ByVal formaC As Integer, _
                                ByVal formaS As Integer, _
                               Optional ByVal ECmodulus As Double = 0.0, Optional ByVal ESmodulus As Double = 0.0, _
                               Optional ByVal epsSmax As Double = 0.01, _
                               Optional ByVal epsCmax As Double = 0.0035, Optional ByVal epsCrif As Double = 0.002, _
                               Optional ByVal errore_su_N As Double = 0.01, _
                               Optional ByVal nStriscie As Integer = 20, Optional ByRef Errore As Integer = 0) As Double
        Dim delta As Double
        Dim deltaB As Double
        Dim deltaA As Double
        Dim Iter As Integer
        Dim Nattuale As Double
        Dim Na As Double
        Dim Nu As Double
        Dim NMaxIterazioni As Integer = 10000
        '
        delta = 0.0
        Nu = ComputeAxialForce(MatriceTrapezi, MatriceArmature, sigmaC_max, sigmaS_max, formaC, formaS, delta, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif)
        deltaA = delta
        delta = 5.0
        Na = ComputeAxialForce(MatriceTrapezi, MatriceArmature, sigmaC_max, sigmaS_max, formaC, formaS, delta, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif)
        deltaB = delta
        ' Bisection needs the result to fall from delta 0 to delta 5, so Ndato must lie in [Na, Nu].
        ' Outside that range the code is 1.
        If Ndato > Nu Or Ndato < Na Then
            'non ammissibile!!
            Errore = 1
            Return 0.0
        End If
        '
        If ESmodulus = 0.0 Then
            ESmodulus = 10000000000.0
        End If
        Iter = 0
        Do
            Iter += 1
            delta = (deltaA + deltaB) / 2.0
            Nattuale = ComputeAxialForce(MatriceTrapezi, MatriceArmature, sigmaC_max, sigmaS_max, formaC, formaS, delta, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif)
            If Nattuale > Ndato Then
                deltaA = delta
                Nu = Nattuale
            End If
            If Nattuale < Ndato Then
                deltaB = delta
                Na = Nattuale
            End If
        Loop Until (Math.Abs(Nattuale - Ndato) < Math.Abs(errore_su_N)) Or (Iter > NMaxIterazioni)
        If Iter > NMaxIterazioni Then
            Errore = 1
            Return 0.0
        End If
        ' Rerun at the converged delta with Ndato, which gives the moment about the
        ' centroid.
        Return ComputeMoment(Ndato, MatriceTrapezi, MatriceArmature, sigmaC_max, sigmaS_max, formaC, formaS, delta, nStriscie, ECmodulus, ESmodulus, epsSmax, epsCmax, epsCrif)
    End Function

End Module
End Namespace
