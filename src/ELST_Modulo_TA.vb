''' <summary>
''' Computes elastic stresses in reinforced concrete sections under combined axial force and
''' bending: one routine for a double-T section and one for an annular section, each reading a Dati
''' vector and writing a Risultati vector. Each routine validates its input into an error code,
''' builds concrete, steel and gdN-weighted ideal-section properties, then picks one of three
''' regimes: all steel in tension, whole ideal section compressed, or cracked section. In the
''' cracked regime the section is mirrored when the compressed side would be at the bottom, the
''' neutral axis is found by bisection using the private first- and second-moment helpers, and the
''' mirror is undone before extreme bar stresses and the neutral-axis depth are written. The
''' double-T routine also samples shear stress across both flanges and the web.
''' </summary>
Module ELST_Modulo_TA
    '******************************************************************************************************************************
    'PressoTensoFlessione     DoppioT
    'Dati(1)=larghezza ala superiore
    'Dati(2)=larghezza nervatura
    'Dati(3)=larghezza ala inferiore
    'Dati(4)=altezza totale
    'Dati(5)=spessore ala superiore
    'Dati(6)=spessore ala inferiore
    'Dati(7)-Dati(22)=armature: area i, Yi i
    'Dati(23)=MSd
    'Dati(24)=NSd
    'Dati(25)=VSd

    'Risultati(0)=codice errore
    'Risultati(1)=asse neutro (-1 sezione interamente reagente)
    'Risultati(2)=sigmac superiore
    'Risultati(3)=sigmac inferiore
    'Risultati(4)-Risultati(11)=sforzo armature 1-8
    'Risultati(12)=sforzo armatura estremo 1
    'Risultati(13)=sforzo armatura estremo 2
    'Risultati(14)=tau massima
    'Risultati(15)=sigma media
    '******************************************************************************************************************************
    Public Sub PressoTensoFlessioneDoppioT(ByRef Dati() As Double, ByRef Risultati() As Double)
        'Dati=Vettore contenente i dati da passare al subroutine 
        'Risultati=Vettore contenente i risultati che ritorneranno 
        'dichiarazione usata come contatori 
        Dim i As Integer, cont As Short
        'dati
        Dim LarghezzaAlaSup As Double, LarghezzaNervatura As Double, LarghezzaAlaInf As Double
        Dim Altezza As Double, SpessoreAlaSup As Double, SpessoreAlaInf As Double
        ' The eight bars live in slots 1 to 8 of ArmAreaInf and ArmYi, matching the 1-to-8 loops
        ' used in this routine and in every helper function; slot 0 is never filled.
        Dim ArmAreaInf(8) As Double
        Dim ArmYi(8) As Double
        Dim MSd As Double, NSd As Double, VSd As Double
        '
        Dim DeltaNeutro As Double, DeltaNeutroIdeale As Double, Area As Double
        Dim AreaConst As Double, AreaIdeale As Double
        Dim Mi As Double, MomentoConst As Double, CCC As Double
        Dim YgAree As Double, AAA As Double
        Dim Ycmax As Double, Ycmin As Double
        Dim Jx As Double, Dx As Double, Dx1 As Double
        Dim swap As Boolean 'serve per scambiare la sezione sopra/sotto
        Dim fd As Double
        Dim aa As Double, bb As Double, c As Double
        Dim MomentoSezZone3 As Double, JxAsseNeutroTrovato As Double, AsseNeutroTrovato As Double
        Dim YgReagente As Double, JxRidotto As Double, Sigma_c2p As Double
        Dim SigmaArm(8) As Double
        ' Each shear array holds 31 samples, indices 1 to 31, across one zone: top flange, web and
        ' bottom flange respectively.
        Dim Sigmaf1(31) As Double, Sigmaf2(31) As Double, Sigmaf3(31) As Double
        Dim smax As Double, smax2 As Double, smax3 As Double, dY As Double

        ' Clears every result except slot 0, so on any early exit the stresses read as zero and
        ' only the error code in Risultati(0) carries information.
        For i = 1 To UBound(Risultati) Step 1
            Risultati(i) = 0
        Next i
        MSd = Dati(23)
        NSd = Dati(24)
        VSd = Dati(25)
        LarghezzaAlaSup = Dati(1)
        LarghezzaNervatura = Dati(2)
        LarghezzaAlaInf = Dati(3)
        Altezza = Dati(4)
        SpessoreAlaSup = Dati(5)
        SpessoreAlaInf = Dati(6)
        ' Bar data are interleaved in Dati: bar k takes its area from Dati(5 + 2k) and its depth,
        ' measured down from the top face, from Dati(6 + 2k). Bar 3, for example, is Dati(11) and
        ' Dati(12).
        ArmAreaInf(1) = Dati(7)
        ArmAreaInf(2) = Dati(9)
        ArmAreaInf(3) = Dati(11)
        ArmAreaInf(4) = Dati(13)
        ArmAreaInf(5) = Dati(15)
        ArmAreaInf(6) = Dati(17)
        ArmAreaInf(7) = Dati(19)
        ArmAreaInf(8) = Dati(21)
        'Yi
        ArmYi(1) = Dati(8)
        ArmYi(2) = Dati(10)
        ArmYi(3) = Dati(12)
        ArmYi(4) = Dati(14)
        ArmYi(5) = Dati(16)
        ArmYi(6) = Dati(18)
        ArmYi(7) = Dati(20)
        ArmYi(8) = Dati(22)
        '
        If Altezza <= 0 Then
            Risultati(0) = 1 : Exit Sub
        End If
        If LarghezzaAlaSup <= 0 Then
            Risultati(0) = 1 : Exit Sub
        End If
        If LarghezzaAlaInf <= 0 Then
            Risultati(0) = 1 : Exit Sub
        End If
        If LarghezzaNervatura <= 0 Then
            Risultati(0) = 1 : Exit Sub
        End If
        If SpessoreAlaSup < 0 Then
            Risultati(0) = 1 : Exit Sub
        End If
        If SpessoreAlaInf < 0 Then
            Risultati(0) = 1 : Exit Sub
        End If
        If Altezza <= SpessoreAlaSup + SpessoreAlaInf Then
            Risultati(0) = 1 : Exit Sub
        End If
        '
        If ArmYi(1) < 0 Then GoTo 200
        If ArmYi(2) < 0 Then GoTo 200
        If ArmYi(3) < 0 Then GoTo 200
        If ArmYi(4) < 0 Then GoTo 200
        If ArmYi(5) < 0 Then GoTo 200
        If ArmYi(6) < 0 Then GoTo 200
        If ArmYi(7) < 0 Then GoTo 200
        If ArmYi(8) < 0 Then GoTo 200
        GoTo 201
200:
        Risultati(0) = 1 : Exit Sub
201:
        ' A negative area in any slot returns code 4, and a total of zero or less returns code 2,
        ' so at least one bar must carry area; that total later divides Mi to give YgAree.
        If ArmAreaInf(1) < 0 Then GoTo 202
        If ArmAreaInf(2) < 0 Then GoTo 202
        If ArmAreaInf(3) < 0 Then GoTo 202
        If ArmAreaInf(4) < 0 Then GoTo 202
        If ArmAreaInf(5) < 0 Then GoTo 202
        If ArmAreaInf(6) < 0 Then GoTo 202
        If ArmAreaInf(7) < 0 Then GoTo 202
        If ArmAreaInf(8) < 0 Then GoTo 202
        GoTo 203
202:
        Risultati(0) = 4 : Exit Sub
203:
        If ArmAreaInf(1) + ArmAreaInf(2) + ArmAreaInf(3) + ArmAreaInf(4) + ArmAreaInf(5) + ArmAreaInf(6) + ArmAreaInf(7) + ArmAreaInf(8) <= 0 Then
            Risultati(0) = 2 : Exit Sub
        End If
        '
        If ArmYi(1) > (Altezza - 2) Then GoTo 204
        If ArmYi(2) > (Altezza - 2) Then GoTo 204
        If ArmYi(3) > (Altezza - 2) Then GoTo 204
        If ArmYi(4) > (Altezza - 2) Then GoTo 204
        If ArmYi(5) > (Altezza - 2) Then GoTo 204
        If ArmYi(6) > (Altezza - 2) Then GoTo 204
        If ArmYi(7) > (Altezza - 2) Then GoTo 204
        If ArmYi(8) > (Altezza - 2) Then GoTo 204
        GoTo 205
204:
        Risultati(0) = 3 : Exit Sub
205:
        ' Depths strictly between 0 and 2 also return code 3, while exactly 0 passes, which is how
        ' an unused slot is written. With Altezza 60 the accepted depths are 0 and the closed
        ' range from 2 to 58.
        If ((ArmYi(1) <> 0) And (ArmYi(1) < 2)) Then GoTo 206
        If ((ArmYi(2) <> 0) And (ArmYi(2) < 2)) Then GoTo 206
        If ((ArmYi(3) <> 0) And (ArmYi(3) < 2)) Then GoTo 206
        If ((ArmYi(4) <> 0) And (ArmYi(4) < 2)) Then GoTo 206
        If ((ArmYi(5) <> 0) And (ArmYi(5) < 2)) Then GoTo 206
        If ((ArmYi(6) <> 0) And (ArmYi(6) < 2)) Then GoTo 206
        If ((ArmYi(7) <> 0) And (ArmYi(7) < 2)) Then GoTo 206
        If ((ArmYi(8) <> 0) And (ArmYi(8) < 2)) Then GoTo 206
        GoTo 207
206:
        Risultati(0) = 3 : Exit Sub
207:
        Risultati(0) = 0
        'armature con area nulla: distanza nulla
        For i = 1 To 8 Step 1
            If ArmAreaInf(i) = 0 Then
                ArmYi(i) = 0
            End If
        Next i
        'nessuna sollecitazione
        If MSd = 0 And NSd = 0 And VSd = 0 Then
            Risultati(1) = 0 'AsseNeutro
            Risultati(2) = 0 'sigmac sup
            Risultati(3) = 0 'sigmac inf
            Risultati(4) = 0 'SigmaARM.1
            Risultati(5) = 0 'SigmaARM.2
            Risultati(6) = 0
            Risultati(7) = 0
            Risultati(8) = 0
            Risultati(9) = 0
            Risultati(10) = 0
            Risultati(11) = 0
            Risultati(12) = 0
            Risultati(13) = 0
            Risultati(14) = 0
            Exit Sub
        End If
        'Calcolo Area e momento fornito dal cls
        MomentoConst = LarghezzaAlaSup * Altezza ^ 2 / 2 - (LarghezzaAlaSup - LarghezzaNervatura) * (Altezza - SpessoreAlaSup - SpessoreAlaInf) * (Altezza - SpessoreAlaInf + SpessoreAlaSup) / 2 - (LarghezzaAlaSup - LarghezzaAlaInf) * SpessoreAlaInf * (Altezza - SpessoreAlaInf / 2)
        ' Same rectangle-minus-voids layout for the area: 6000 - 2940 - 400 = 2660 in the example,
        ' so DeltaNeutro, the concrete centroid depth, is 66460 / 2660 ≈ 24.98.
        AreaConst = LarghezzaAlaSup * Altezza - (LarghezzaAlaSup - LarghezzaNervatura) * (Altezza - SpessoreAlaInf - SpessoreAlaSup) - (LarghezzaAlaSup - LarghezzaAlaInf) * SpessoreAlaInf
        DeltaNeutro = MomentoConst / AreaConst
        'baricentro delle armature
        Area = 0 : Mi = 0
        For i = 1 To 8 Step 1
            Area = Area + ArmAreaInf(i)
            Mi = Mi + ArmAreaInf(i) * ArmYi(i)
        Next i
        YgAree = Mi / Area
        'AAA
        AAA = 0
        ' AAA is the steel second moment about its own centroid; the two bars above give 5·33.33²
        ' + 10·16.67² ≈ 8333.
        For i = 1 To 8 Step 1
            AAA = AAA + ArmAreaInf(i) * (ArmYi(i) - YgAree) ^ 2
        Next i
        'massima distanza delle fibre dalla Yg
        Ycmax = AAA / (Area * (Altezza - YgAree))
        'minima distanza delle fibre dalla Yg
        Ycmin = AAA / (Area * YgAree)
        'sezione ideale
        CCC = MomentoConst + gdN * Mi
        ' Ycmax and Ycmin, just computed, are the eccentricities about YgAree at which NSd/Area +
        ' NSd·e·(y - YgAree)/AAA vanishes at the bottom face and at the top face; the example
        ' gives 8333/(15·21.67) ≈ 25.6 and 8333/(15·38.33) ≈ 14.5. The ideal section adds steel
        ' scaled by gdN to the concrete.
        AreaIdeale = AreaConst + gdN * Area
        DeltaNeutroIdeale = CCC / AreaIdeale
        ' Second moment of the ideal section about DeltaNeutroIdeale, found first about the line y
        ' = SpessoreAlaSup: the top flange above it as width·t³/3, the part below as a block of
        ' bottom-flange width minus the voids beside the web, the steel as gdN·(AAA + Area·(YgAree
        ' - SpessoreAlaSup)²), then the shift AreaIdeale·(DeltaNeutroIdeale - SpessoreAlaSup)²
        ' removed.
        Jx = LarghezzaAlaSup * SpessoreAlaSup ^ 3 / 3 + LarghezzaAlaInf * (Altezza - SpessoreAlaSup) ^ 3 / 3 - (LarghezzaAlaInf - LarghezzaNervatura) * (Altezza - SpessoreAlaInf - SpessoreAlaSup) ^ 3 / 3 + gdN * AAA + gdN * Area * (YgAree - SpessoreAlaSup) ^ 2 - AreaIdeale * (DeltaNeutroIdeale - SpessoreAlaSup) ^ 2
        'massima distanza delle fibre dalla asse neutro
        Dx = Jx / (AreaIdeale * (Altezza - DeltaNeutroIdeale))
        'minima distanza delle fibre dalla asse neutro
        Dx1 = Jx / (AreaIdeale * DeltaNeutroIdeale)

        ' NSd is the axial force, so NSd/Area is a mean stress, and MSd/NSd is its
        ' eccentricity. Shifting by (YgAree - DeltaNeutro) moves that eccentricity from
        ' the concrete centroid to the steel centroid. Inside the steel core [-Ycmax, Ycmin]
        ' with NSd > 0, every bar stays in tension, so the concrete is ignored.
        If NSd > 0 AndAlso MSd / NSd - (YgAree - DeltaNeutro) >= -Ycmax AndAlso MSd / NSd - (YgAree - DeltaNeutro) <= Ycmin Then
            'sezione interamente tesa: reagiscono solo le armature
            Risultati(1) = -1
            ' A neutral axis of -1 flags no axis inside the section; concrete is ignored
            ' throughout, so both concrete stresses and the mean stress are zero.
            Risultati(2) = 0
            Risultati(3) = 0
            Risultati(15) = 0
            For i = 1 To 8 Step 1
                ' Both branches give the same value, NSd/Area + NSd*e*(ArmYi - YgAree)/AAA.
                ' The test only chooses which way the distance is written, so changing it
                ' cannot change a result.
                If ArmYi(i) <= YgAree Then
                    ' Empty slots report zero rather than the stress the linear law would give at
                    ' their zeroed depth.
                    If ArmAreaInf(i) <> 0 Then
                        Risultati(i + 3) = NSd / Area - NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (YgAree - ArmYi(i))
                    Else
                        Risultati(i + 3) = 0
                    End If
                ElseIf ArmAreaInf(i) <> 0 Then
                    Risultati(i + 3) = NSd / Area + NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (ArmYi(i) - YgAree)
                Else
                    Risultati(i + 3) = 0
                End If
            Next i
            ' Risultati(12) and (13) apply the same linear steel law at the depths ArrayMin0 and
            ' ArrayMax return for ArmYi; as in the loop, the branch test only picks how the
            ' distance is written, so both forms give the same value.
            If ArrayMin0(ArmYi, 0, 0) <= DeltaNeutroIdeale Then
                Risultati(12) = NSd / Area - NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (YgAree - ArrayMin0(ArmYi, 0, 0))
            Else
                Risultati(12) = NSd / Area + NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (ArrayMin0(ArmYi, 0, 0) - YgAree)
            End If
            If ArrayMax(ArmYi) <= DeltaNeutroIdeale Then
                Risultati(13) = NSd / Area - NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (YgAree - ArrayMax(ArmYi))
            Else
                Risultati(13) = NSd / Area + NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (ArrayMax(ArmYi) - YgAree)
            End If

            'taglio
            If VSd <> 0 Then
                For i = 1 To 31 Step 1
                    dY = SpessoreAlaSup * (i - 1) / 30
                    Sigmaf1(i) = -VSd * MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezTesa(YgAree, dY, ArmAreaInf, ArmYi) / (AAA * LarghezzaAlaSup)
                Next i
                For i = 1 To 31 Step 1
                    ' Web chords run from the underside of the top flange to the top of the bottom
                    ' flange; with Altezza 60 and flanges 10 and 8 they step by 42/30 = 1.4 from
                    ' 10 to 52. Each flange boundary is sampled twice, once with each width.
                    dY = SpessoreAlaSup + (Altezza - SpessoreAlaSup - SpessoreAlaInf) * (i - 1) / 30
                    Sigmaf2(i) = -VSd * MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezTesa(YgAree, dY, ArmAreaInf, ArmYi) / (AAA * LarghezzaNervatura)
                Next i
                For i = 1 To 31 Step 1
                    dY = Altezza - SpessoreAlaInf + SpessoreAlaInf * (i - 1) / 30
                    Sigmaf3(i) = -VSd * MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezTesa(YgAree, dY, ArmAreaInf, ArmYi) / (AAA * LarghezzaAlaInf)
                Next i
                ' Max fills smax, smax2 and smax3 from the three zones; the largest becomes the
                ' reported shear stress, ties going to the top flange and then the web.
                Max(Sigmaf1, 30, smax, fd, cont, cont)
                Max(Sigmaf2, 30, smax2, fd, cont, cont)
                Max(Sigmaf3, 30, smax3, fd, cont, cont)
                If smax >= smax2 AndAlso smax >= smax3 Then
                    Risultati(14) = smax
                ElseIf smax2 >= smax3 Then
                    Risultati(14) = smax2
                Else
                    Risultati(14) = smax3
                End If
            Else
                Risultati(14) = 0
            End If

        ElseIf NSd < 0 AndAlso MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro) >= -Dx AndAlso MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro) <= Dx1 Then
            'sezione interamente compressa
            Risultati(1) = -1
            ' Top and bottom concrete stresses: NSd/AreaIdeale plus the bending term at
            ' distances -DeltaNeutroIdeale and Altezza - DeltaNeutroIdeale.
            Risultati(2) = NSd / AreaIdeale - NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * DeltaNeutroIdeale
            ' Dx and Dx1 are the kern limits of these two formulas: the top stress vanishes when
            ' the eccentricity about DeltaNeutroIdeale equals Jx/(AreaIdeale·DeltaNeutroIdeale) =
            ' Dx1, the bottom stress when it equals -Dx. With NSd negative and the eccentricity in
            ' [-Dx, Dx1], both faces stay compressed, which is the test of this branch.
            Risultati(3) = NSd / AreaIdeale + NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (Altezza - DeltaNeutroIdeale)
            ' Mean stress over the whole ideal section; negative in this branch because NSd is.
            Risultati(15) = NSd / AreaIdeale
            For i = 1 To 8 Step 1
                ' As in the tension case, both branches reduce to gdN*(NSd/AreaIdeale +
                ' NSd*e*(ArmYi - DeltaNeutroIdeale)/Jx). Stresses are taken at the bar depth
                ' on the ideal section and then scaled by gdN.
                If ArmYi(i) <= DeltaNeutroIdeale Then
                    If ArmAreaInf(i) <> 0 Then
                        Risultati(i + 3) = gdN * (NSd / AreaIdeale - NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (DeltaNeutroIdeale - ArmYi(i)))
                    Else
                        Risultati(i + 3) = 0
                    End If
                ElseIf ArmAreaInf(i) <> 0 Then
                    Risultati(i + 3) = gdN * (NSd / AreaIdeale + NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (ArmYi(i) - DeltaNeutroIdeale))
                Else
                    Risultati(i + 3) = 0
                End If
            Next i
            ' The extreme-depth bar stresses use the same ideal-section law scaled by gdN; both
            ' branch forms are equal, so the DeltaNeutroIdeale test only affects how the distance
            ' is written.
            If ArrayMin0(ArmYi, 0, 0) <= DeltaNeutroIdeale Then
                Risultati(12) = gdN * (NSd / AreaIdeale - NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (DeltaNeutroIdeale - ArrayMin0(ArmYi, 0, 0)))
            Else
                Risultati(12) = gdN * (NSd / AreaIdeale + NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (ArrayMin0(ArmYi, 0, 0) - DeltaNeutroIdeale))
            End If
            If ArrayMax(ArmYi) <= DeltaNeutroIdeale Then
                Risultati(13) = gdN * (NSd / AreaIdeale - NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (DeltaNeutroIdeale - ArrayMax(ArmYi)))
            Else
                Risultati(13) = gdN * (NSd / AreaIdeale + NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (ArrayMax(ArmYi) - DeltaNeutroIdeale))
            End If

            'taglio
            If VSd <> 0 Then
                For i = 1 To 31 Step 1
                    dY = SpessoreAlaSup * (i - 1) / 30
                    Sigmaf1(i) = -VSd * MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezCompressa(DeltaNeutroIdeale, dY, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) / (Jx * LarghezzaAlaSup)
                Next i
                For i = 1 To 31 Step 1
                    dY = SpessoreAlaSup + (Altezza - SpessoreAlaSup - SpessoreAlaInf) * (i - 1) / 30
                    Sigmaf2(i) = -VSd * MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezCompressa(DeltaNeutroIdeale, dY, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) / (Jx * LarghezzaNervatura)
                Next i
                For i = 1 To 31 Step 1
                    dY = Altezza - SpessoreAlaInf + SpessoreAlaInf * (i - 1) / 30
                    Sigmaf3(i) = -VSd * MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezCompressa(DeltaNeutroIdeale, dY, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) / (Jx * LarghezzaAlaInf)
                Next i
                Max(Sigmaf1, 30, smax, fd, cont, cont)
                Max(Sigmaf2, 30, smax2, fd, cont, cont)
                Max(Sigmaf3, 30, smax3, fd, cont, cont)
                If smax >= smax2 AndAlso smax >= smax3 Then
                    Risultati(14) = smax
                ElseIf smax2 >= smax3 Then
                    Risultati(14) = smax2
                Else
                    Risultati(14) = smax3
                End If
            Else
                Risultati(14) = 0
            End If

        Else
            'sezione parzializzata
            ''''''cambiamento di variabili
            swap = False
            ' The section is mirrored top to bottom when the compressed zone would sit at the
            ' bottom, so the neutral-axis search always finds concrete compressed from y = 0
            ' down. The two flips cannot both run, because this one needs NSd < 0 and the next
            ' needs NSd > 0.
            If NSd < 0 AndAlso MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro) > Dx1 Then
                ' NSd negative with eccentricity beyond Dx1 means tension at the top face, so the
                ' compressed zone lies at the bottom and the section is mirrored.
                swap = True
                Swappa(LarghezzaAlaInf, LarghezzaAlaSup)
                Swappa(SpessoreAlaInf, SpessoreAlaSup)
                For i = 1 To 4 Step 1
                    ' Bar order is reversed and each depth becomes Altezza - Yi, so slot i
                    ' ends up holding the mirror of slot 9 - i. Negating MSd flips the sign of
                    ' the eccentricity to match the mirrored axis.
                    Swappa(ArmAreaInf(i), ArmAreaInf(8 - i + 1))
                    fd = ArmYi(i)
                    ArmYi(i) = Altezza - ArmYi(8 - i + 1)
                    ArmYi(8 - i + 1) = Altezza - fd
                Next i
                MSd = -MSd
                ' The rest of this branch reads DeltaNeutro, YgAree, DeltaNeutroIdeale and the
                ' mirrored widths, depths and MSd, so these are rebuilt with the same formulas as
                ' before on the swapped layout.
                MomentoConst = LarghezzaAlaSup * Altezza ^ 2 / 2 - (LarghezzaAlaSup - LarghezzaNervatura) * (Altezza - SpessoreAlaSup - SpessoreAlaInf) * (Altezza - SpessoreAlaInf + SpessoreAlaSup) / 2 - (LarghezzaAlaSup - LarghezzaAlaInf) * SpessoreAlaInf * (Altezza - SpessoreAlaInf / 2)
                AreaConst = LarghezzaAlaSup * Altezza - (LarghezzaAlaSup - LarghezzaNervatura) * (Altezza - SpessoreAlaInf - SpessoreAlaSup) - (LarghezzaAlaSup - LarghezzaAlaInf) * SpessoreAlaInf
                DeltaNeutro = MomentoConst / AreaConst
                Area = 0 : Mi = 0
                For i = 1 To 8 Step 1
                    Area = Area + ArmAreaInf(i)
                    Mi = Mi + ArmAreaInf(i) * ArmYi(i)
                Next i
                YgAree = Mi / Area
                CCC = MomentoConst + gdN * Mi
                AreaIdeale = AreaConst + gdN * Area
                DeltaNeutroIdeale = CCC / AreaIdeale
            End If

            ' Tension with eccentricity below -Ycmax also leaves the compressed zone at the
            ' bottom. The values tested are still the unmirrored ones, since the first mirror
            ' needs NSd < 0.
            If NSd > 0 AndAlso MSd / NSd - (YgAree - DeltaNeutro) < -Ycmax Then
                swap = True
                Swappa(LarghezzaAlaInf, LarghezzaAlaSup)
                Swappa(SpessoreAlaInf, SpessoreAlaSup)
                For i = 1 To 4 Step 1
                    Swappa(ArmAreaInf(i), ArmAreaInf(8 - i + 1))
                    fd = ArmYi(i)
                    ArmYi(i) = Altezza - ArmYi(8 - i + 1)
                    ArmYi(8 - i + 1) = Altezza - fd
                Next i
                MSd = -MSd
                MomentoConst = LarghezzaAlaSup * Altezza ^ 2 / 2 - (LarghezzaAlaSup - LarghezzaNervatura) * (Altezza - SpessoreAlaSup - SpessoreAlaInf) * (Altezza - SpessoreAlaInf + SpessoreAlaSup) / 2 - (LarghezzaAlaSup - LarghezzaAlaInf) * SpessoreAlaInf * (Altezza - SpessoreAlaInf / 2)
                AreaConst = LarghezzaAlaSup * Altezza - (LarghezzaAlaSup - LarghezzaNervatura) * (Altezza - SpessoreAlaInf - SpessoreAlaSup) - (LarghezzaAlaSup - LarghezzaAlaInf) * SpessoreAlaInf
                DeltaNeutro = MomentoConst / AreaConst
                Area = 0 : Mi = 0
                For i = 1 To 8 Step 1
                    Area = Area + ArmAreaInf(i)
                    Mi = Mi + ArmAreaInf(i) * ArmYi(i)
                Next i
                YgAree = Mi / Area
                CCC = MomentoConst + gdN * Mi
                AreaIdeale = AreaConst + gdN * Area
                DeltaNeutroIdeale = CCC / AreaIdeale
            End If
            'fine cambiamento variabili se serve

            'This is called bisection algoritm or something like that
            'It's simple: if there is one 0 in an interval (delimited by a 
            'and b), it means that f(a) and f(b) have opposite signs (or 
            'that f(a)*f(b)<0).

            'tutti i valori possibili dell'asse neutro tra 0 e H 
            aa = 0 : bb = Altezza
            Do
                ' Writing every stress as k·(y - c), axial equilibrium gives NSd = k·S(c) and
                ' moments about the axis give NSd·(yN - c) = k·I(c), with yN = DeltaNeutro +
                ' MSd/NSd the depth of the load; eliminating k leaves (yN - c)·S - I = 0. The
                ' bracket [0, Altezza] is halved each pass: with Altezza 60 the 0.0001 tolerance
                ' is reached after 20 halvings, as 60/2^20 ≈ 0.000057.
                c = (aa + bb) / 2
                If (MSd / NSd + DeltaNeutro - c) * MomentoStaticoSezioneDoppioT(c, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) - MomentoInerziaSezioneDoppioT(c, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) = 0 Then
                    AsseNeutroTrovato = c
                    Exit Do
                ElseIf Math.Abs(bb - aa) <= 0.0001 Then 'tolleranza
                    AsseNeutroTrovato = c
                    Exit Do
                ElseIf ((MSd / NSd + DeltaNeutro - c) * MomentoStaticoSezioneDoppioT(c, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) - MomentoInerziaSezioneDoppioT(c, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi)) * ((MSd / NSd + DeltaNeutro - aa) * MomentoStaticoSezioneDoppioT(aa, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) - MomentoInerziaSezioneDoppioT(aa, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi)) > 0 Then
                    aa = c
                Else
                    bb = c
                End If
            Loop
            MomentoSezZone3 = MomentoStaticoSezioneDoppioT(AsseNeutroTrovato, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi)
            JxAsseNeutroTrovato = MomentoInerziaSezioneDoppioT(AsseNeutroTrovato, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi)

            ' Stresses are scaled by NSd over the first moment S. Only when the axial value is
            ' exactly +1 or -1 does the code scale by MSd over the second moment instead.
            If Math.Abs(NSd) <> 1 Then
                ' Top-fibre concrete stress k·(0 - x): with NSd = -200, x = 20 and S = -1000, k =
                ' 0.2 and the top stress is -4, a compression.
                Sigma_c2p = NSd * -AsseNeutroTrovato / MomentoSezZone3
                ' Mean stress is NSd over the ideal area of the compressed concrete plus all
                ' steel, clipped so a tensile value reports as zero.
                Risultati(15) = NSd / AidSezioneDoppioT(AsseNeutroTrovato, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf)
                If Risultati(15) > 0 Then Risultati(15) = 0
            Else
                Sigma_c2p = MSd * -AsseNeutroTrovato / JxAsseNeutroTrovato
                Risultati(15) = 0
            End If

            ' Bar stress is gdN*NSd*(y - x)/S, which is zero at the neutral axis and positive
            ' below it. Empty slots report 0.
            For i = 1 To 8 Step 1
                If ArmAreaInf(i) <> 0 Then
                    If Math.Abs(NSd) <> 1 Then
                        Risultati(3 + i) = gdN * NSd * (ArmYi(i) - AsseNeutroTrovato) / MomentoSezZone3
                        ' SigmaArm keeps its own copy of the bar stresses so it can be reordered
                        ' and passed to SUPERIOREINFERIORE alongside ArmYi.
                        SigmaArm(i) = Risultati(3 + i)
                    Else
                        Risultati(3 + i) = gdN * MSd * (ArmYi(i) - AsseNeutroTrovato) / JxAsseNeutroTrovato
                        SigmaArm(i) = Risultati(3 + i)
                    End If
                Else
                    Risultati(3 + i) = 0
                    SigmaArm(i) = Risultati(3 + i)
                End If
            Next i

            ' S = Aid*(ybar - x), so x + S/Aid is the centroid depth of the cracked ideal
            ' section.
            YgReagente = AsseNeutroTrovato + MomentoSezZone3 / AidSezioneDoppioT(AsseNeutroTrovato, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf)
            ' Parallel-axis shift from the neutral axis to YgReagente gives the centroidal second
            ' moment of the cracked section, the denominator of the shear formula below.
            JxRidotto = JxAsseNeutroTrovato - AidSezioneDoppioT(AsseNeutroTrovato, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf) * (AsseNeutroTrovato - YgReagente) ^ 2

            'taglio
            If VSd <> 0 Then
                For i = 1 To 31 Step 1
                    dY = SpessoreAlaSup * (i - 1) / 30
                    Sigmaf1(i) = -VSd * MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezParzializzata(AsseNeutroTrovato, YgReagente, dY, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) / (JxRidotto * LarghezzaAlaSup)
                Next i
                For i = 1 To 31 Step 1
                    dY = SpessoreAlaSup + (Altezza - SpessoreAlaSup - SpessoreAlaInf) * (i - 1) / 30
                    Sigmaf2(i) = -VSd * MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezParzializzata(AsseNeutroTrovato, YgReagente, dY, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) / (JxRidotto * LarghezzaNervatura)
                Next i
                For i = 1 To 31 Step 1
                    dY = Altezza - SpessoreAlaInf + SpessoreAlaInf * (i - 1) / 30
                    Sigmaf3(i) = -VSd * MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezParzializzata(AsseNeutroTrovato, YgReagente, dY, LarghezzaAlaSup, LarghezzaNervatura, LarghezzaAlaInf, Altezza, SpessoreAlaSup, SpessoreAlaInf, ArmAreaInf, ArmYi) / (JxRidotto * LarghezzaAlaInf)
                Next i
                Max(Sigmaf1, 30, smax, fd, cont, cont)
                Max(Sigmaf2, 30, smax2, fd, cont, cont)
                Max(Sigmaf3, 30, smax3, fd, cont, cont)
                If smax >= smax2 AndAlso smax >= smax3 Then
                    Risultati(14) = smax
                ElseIf smax2 >= smax3 Then
                    Risultati(14) = smax2
                Else
                    Risultati(14) = smax3
                End If
            Else
                Risultati(14) = 0
            End If

            ' Undoing the mirror puts results back in input slot order: bar stresses and SigmaArm
            ' are reversed and depths mapped back to Altezza - y, swapping pairs (1,8), (2,7),
            ' (3,6) and (4,5).
            If swap Then
                For i = 1 To 4 Step 1
                    Swappa(Risultati(3 + i), Risultati(3 + 8 - i + 1))
                    Swappa(SigmaArm(i), SigmaArm(8 - i + 1))
                    fd = ArmYi(i)
                    ArmYi(i) = Altezza - ArmYi(8 - i + 1)
                    ArmYi(8 - i + 1) = Altezza - fd
                Next i
            End If
            ' SUPERIOREINFERIORE receives depths and stresses in the original orientation; its
            ' last two arguments are the extreme-bar slots Risultati(12) and (13).
            SUPERIOREINFERIORE(ArmYi, SigmaArm, Risultati(12), Risultati(13))
            ' In the mirrored case the axis depth is measured back from the top face as Altezza -
            ' x and the concrete stress belongs to the bottom fibre; otherwise it is the top
            ' fibre.
            If swap = True Then
                Risultati(1) = Altezza - AsseNeutroTrovato
                Risultati(2) = 0
                Risultati(3) = Sigma_c2p
            Else
                Risultati(1) = AsseNeutroTrovato
                Risultati(2) = Sigma_c2p
                Risultati(3) = 0
            End If

        End If

    End Sub


    ''' <summary>
    ''' Ideal area of the cracked section for a neutral axis at depth AsseNeutro: the compressed
    ''' concrete above it, by which zone the axis falls in, plus gdN times every bar area. With
    ''' widths 100 and 30, top flange 10 and axis at 20, the concrete part is 30·20 + 70·10 = 1300.
    ''' </summary>
    Private Function AidSezioneDoppioT(ByVal AsseNeutro As Double, ByVal Las As Double, ByVal Lc As Double, ByVal Lai As Double, ByVal H As Double, ByVal Has As Double, ByVal Hai As Double, ByRef Af() As Double) As Double
        Dim i As Short, area As Double, area2 As Double, Y As Double
        Y = AsseNeutro
        ' An axis exactly at Has is taken by the first case; both formulas agree there, so the
        ' boundary choice does not change the value.
        If Y >= 0 And Y <= Has Then        ' (primo caso) asse neutro all'interno dell'ala
            area = Las * AsseNeutro
        ElseIf Y >= Has And Y <= H - Hai Then  ' (secondo caso) asse neutro all'interno dell'anima
            area = Lc * AsseNeutro + (Las - Lc) * Has
        Else
            ' An axis inside the bottom flange adds the strip beside the web below H - Hai; when
            ' the bottom flange is narrower than the web this term subtracts.
            area = Lc * AsseNeutro + (Las - Lc) * Has + (Lai - Lc) * (AsseNeutro - (H - Hai))
        End If
        area2 = 0
        For i = 1 To 8
            area2 = area2 + gdN * Af(i)
        Next i
        AidSezioneDoppioT = area + area2
    End Function

    ''' <summary>
    ''' Second moment about the line at depth AsseNeutro of the concrete above it plus gdN·Af·(Df -
    ''' x)² for each bar. The x³/3 terms are rectangles with one edge on the axis, and the
    ''' top-flange overhang uses its own Has³/12 plus a parallel-axis term. Zero-area slots add
    ''' nothing.
    ''' </summary>
    Private Function MomentoInerziaSezioneDoppioT(ByVal AsseNeutro As Double, ByVal Las As Double, ByVal Lc As Double, ByVal Lai As Double, ByVal H As Double, ByVal Has As Double, ByVal Hai As Double, ByRef Af() As Double, ByRef Df() As Double) As Double
        Dim i As Short, aa As Double, cc As Double, Y As Double
        Y = AsseNeutro
        If Y >= 0 And Y <= Has Then        ' (primo caso) asse neutro all'interno dell'ala
            aa = Las * AsseNeutro ^ 3 / 3
        ElseIf Y >= Has + 0.000000001 And Y <= H - Hai Then  ' (secondo caso) asse neutro all'interno dell'anima
            aa = Lc * AsseNeutro ^ 3 / 3 + (Las - Lc) * Has ^ 3 / 12 + (Las - Lc) * Has * (AsseNeutro - Has / 2) ^ 2
        Else
            aa = Lc * AsseNeutro ^ 3 / 3 + (Las - Lc) * Has ^ 3 / 12 + (Las - Lc) * Has * (AsseNeutro - Has / 2) ^ 2 + (Lai - Lc) * (AsseNeutro - (H - Hai)) ^ 3 / 3
        End If
        cc = 0
        For i = 1 To 8
            cc = cc + gdN * Af(i) * (Df(i) - AsseNeutro) ^ 2
        Next i
        MomentoInerziaSezioneDoppioT = aa + cc
    End Function
    ''' <summary>
    ''' Signed first moment about the axis: concrete above it lies at y &lt; x and counts negative,
    ''' bars add gdN·Af·(Df - x), so bars below the axis count positive. A zero result means the
    ''' axis passes through the centroid of the cracked ideal section.
    ''' </summary>
    Private Function MomentoStaticoSezioneDoppioT(ByVal AsseNeutro As Double, ByVal Las As Double, ByVal Lc As Double, ByVal Lai As Double, ByVal H As Double, ByVal Has As Double, ByVal Hai As Double, ByRef Af() As Double, ByRef Df() As Double) As Double
        Dim i As Short, aa As Double, cc As Double, Y As Double
        Y = AsseNeutro
        If Y >= 0 And Y <= Has Then        ' (primo caso) asse neutro all'interno dell'ala
            aa = Las * AsseNeutro ^ 2 / 2
        ElseIf Y >= Has And Y <= H - Hai Then  ' (secondo caso) asse neutro all'interno dell'anima
            aa = Lc * AsseNeutro ^ 2 / 2 + (Las - Lc) * Has * (AsseNeutro - Has / 2)
        Else
            aa = Lc * AsseNeutro ^ 2 / 2 + (Las - Lc) * Has * (AsseNeutro - Has / 2) + (Lai - Lc) * (AsseNeutro - (H - Hai)) ^ 2 / 2
        End If
        cc = 0
        For i = 1 To 8
            cc = cc + gdN * Af(i) * (Df(i) - AsseNeutro)
        Next i
        MomentoStaticoSezioneDoppioT = -aa + cc
    End Function
    ''' <summary>
    ''' First moment about the line at depth dAsse of the ideal section above the chord at dCorda:
    ''' all concrete down to the chord, since none is cracked, plus gdN-weighted bars with Df ≤
    ''' dCorda. It is S in the shear formula of the fully compressed case.
    ''' </summary>
    Private Function MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezCompressa(ByVal dAsse As Double, ByVal dCorda As Double, ByVal Las As Double, ByVal Lc As Double, ByVal Lai As Double, ByVal H As Double, ByVal Has As Double, ByVal Hai As Double, ByRef Af() As Double, ByRef Df() As Double) As Double
        Dim i As Short, aa As Double, cc As Double, Y As Double
        Y = dCorda
        If Y >= 0 And Y <= Has Then        ' (primo caso) corda all'interno dell'ala
            aa = -Las * dCorda * (dAsse - dCorda / 2)
        ElseIf Y >= Has And Y <= H - Hai Then  ' (secondo caso) corda all'interno dell'anima
            aa = -Lc * dCorda * (dAsse - dCorda / 2) - (Las - Lc) * Has * (dAsse - Has / 2)
        Else
            ' The bottom-flange strip runs from H - Hai down to the chord, and its centre lies
            ' half that strip above the chord, which is what the inner parentheses compute.
            aa = -Lc * dCorda * (dAsse - dCorda / 2) - (Las - Lc) * Has * (dAsse - Has / 2) - (Lai - Lc) * (dCorda - (H - Hai)) * (dAsse - (dCorda - (dCorda - (H - Hai)) / 2))
        End If
        cc = 0
        For i = 1 To 8
            If Af(i) <> 0 Then
                If Df(i) <= dCorda Then cc = cc - gdN * Af(i) * (dAsse - Df(i))
            End If
        Next i
        MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezCompressa = aa + cc
    End Function
    ''' <summary>
    ''' Fully tensile case: only bars at or above the chord count, without gdN, each as -Af·(dAsse -
    ''' Df) about the steel centroid; concrete adds nothing, so a chord above every bar gives zero.
    ''' </summary>
    Private Function MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezTesa(ByVal dAsse As Double, ByVal dCorda As Double, ByRef Af() As Double, ByRef Df() As Double) As Double
        Dim i As Short, cc As Double
        cc = 0
        For i = 1 To 8
            If Af(i) <> 0 Then
                If Df(i) <= dCorda Then cc = cc - Af(i) * (dAsse - Df(i))
            End If
        Next i
        MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezTesa = cc
    End Function

    ''' <summary>
    ''' Cracked case: concrete is taken down to the chord when the chord is above the neutral axis
    ''' and down to the axis otherwise, since concrete below the axis carries no stress; bars above
    ''' the chord are added with gdN, all about dAsse.
    ''' </summary>
    Private Function MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezParzializzata(ByVal dAsseNeutro As Double, ByVal dAsse As Double, ByVal dCorda As Double, ByVal Las As Double, ByVal Lc As Double, ByVal Lai As Double, ByVal H As Double, ByVal Has As Double, ByVal Hai As Double, ByRef Af() As Double, ByRef Df() As Double) As Double
        Dim i As Short, aa As Double, cc As Double, Y As Double
        If dCorda <= dAsseNeutro Then
            Y = dCorda
            If Y >= 0 And Y <= Has Then        ' (primo caso) corda all'interno dell'ala
                aa = -Las * dCorda * (dAsse - dCorda / 2)
            ElseIf Y >= Has And Y <= H - Hai Then  ' (secondo caso) corda all'interno dell'anima
                aa = -Lc * dCorda * (dAsse - dCorda / 2) - (Las - Lc) * Has * (dAsse - Has / 2)
            Else
                aa = -Lc * dCorda * (dAsse - dCorda / 2) - (Las - Lc) * Has * (dAsse - Has / 2) - (Lai - Lc) * (dCorda - (H - Hai)) * (dAsse - (dCorda - (dCorda - (H - Hai)) / 2))
            End If
        Else
            Y = dAsseNeutro
            If Y >= 0 And Y <= Has Then        ' (primo caso) corda all'interno dell'ala
                aa = -Las * dAsseNeutro * (dAsse - dAsseNeutro / 2)
            ElseIf Y >= Has And Y <= H - Hai Then  ' (secondo caso) corda all'interno dell'anima
                aa = -Lc * dAsseNeutro * (dAsse - dAsseNeutro / 2) - (Las - Lc) * Has * (dAsse - Has / 2)
            Else
                aa = -Lc * dAsseNeutro * (dAsse - dAsseNeutro / 2) - (Las - Lc) * Has * (dAsse - Has / 2) - (Lai - Lc) * (dAsseNeutro - (H - Hai)) * (dAsse - (dAsseNeutro - (dAsseNeutro - (H - Hai)) / 2))
            End If
        End If

        cc = 0
        For i = 1 To 8
            If Af(i) <> 0 Then
                If Df(i) <= dCorda Then cc = cc - gdN * Af(i) * (dAsse - Df(i))
            End If
        Next i
        MomentoStaticoSezioneDoppioTAsseBar_ParteSopraCorda_SezParzializzata = aa + cc
    End Function

    '******************************************************************************************************************************
    'PressoTensoFlessione     ANULARE
    'Dati(1)=diametro esterno
    'Dati(2)=diametro interno
    'Dati(3)=Ac1 armatura distribuita 1
    'Dati(4)=diametro armatura distribuita 1
    'Dati(5)=Ac2 armatura distribuita 2
    'Dati(6)=diametro armatura distribuita 2
    'Dati(7)-Dati(22)=armature concentrate: area i, Yi i
    'Dati(23)=MSd
    'Dati(24)=NSd

    'Risultati(0)=codice errore
    'Risultati(1)=asse neutro (-1 sezione interamente reagente)
    'Risultati(2)=sigmac 1
    'Risultati(3)=sigmac 2
    'Risultati(4)-Risultati(7)=sforzi armature distribuite
    'Risultati(8)-Risultati(15)=sforzi armature concentrate
    'Risultati(16)=sforzo armatura estremo 1
    'Risultati(17)=sforzo armatura estremo 2
    '******************************************************************************************************************************
    Public Sub PressoTensoFlessioneANULARE(ByRef Dati() As Double, ByRef Risultati() As Double)
        'Dati=Vettore contenente i dati da passare al subroutine 
        'Risultati=Vettore contenente i risultati che ritorneranno 
        'dichiarazione usata come contatori 
        Dim i As Integer, cont As Integer
        'dati
        Dim DiametroEsterno As Double, DiametroInterno As Double, Ac(2) As Double, Yiac(2) As Double, MSd As Double, NSd As Double, vsd As Double
        ' Concentrated bars again use slots 1 to 8; Ac and Yiac hold the two distributed rings in
        ' slots 1 and 2, Yiac being each ring's diameter as used in the fibre depths below.
        Dim ArmAreaInf(8) As Double
        Dim ArmYi(8) As Double
        Dim DeltaNeutro As Double, DeltaNeutroIdeale As Double, Area As Double
        Dim AreaConst As Double, AreaIdeale As Double
        Dim Mi As Double, MomentoConst As Double, CCC As Double
        Dim YgAree As Double, AAA As Double
        Dim Ycmax As Double, Ycmin As Double
        Dim Jx As Double, Dx As Double, Dx1 As Double
        Dim swap As Boolean 'serve per scambiare la sezione sopra/sotto
        Dim fd As Double
        Dim aa As Double, bb As Double, c As Double
        Dim MomentoSezZone3 As Double, JxAsseNeutroTrovato As Double, AsseNeutroTrovato As Double
        Dim Sigma_c2p As Double
        ' SigmaArm and YBarraImportant use twelve slots: 1 to 8 for concentrated bars, 9 and 10
        ' for the top and bottom fibres of ring 1, 11 and 12 for ring 2.
        Dim SigmaArm(12) As Double
        Dim YBarraImportant(12) As Double

        ' Every slot from 1 up is cleared; the zero-load exit below writes slots 1 to 19, so
        ' Risultati must reach index 19.
        For i = 1 To UBound(Risultati) Step 1
            Risultati(i) = 0
        Next i
        DiametroEsterno = Dati(1)
        DiametroInterno = Dati(2)
        ' Dati(3) to Dati(6) hold the two distributed rings as area then diameter; Dati(7) to
        ' Dati(22) interleave concentrated bar area and depth as in the double-T routine.
        Ac(1) = Dati(3)
        Yiac(1) = Dati(4)
        Ac(2) = Dati(5)
        Yiac(2) = Dati(6)
        ArmAreaInf(1) = Dati(7)
        ArmYi(1) = Dati(8)
        ArmAreaInf(2) = Dati(9)
        ArmYi(2) = Dati(10)
        ArmAreaInf(3) = Dati(11)
        ArmYi(3) = Dati(12)
        ArmAreaInf(4) = Dati(13)
        ArmYi(4) = Dati(14)
        ArmAreaInf(5) = Dati(15)
        ArmYi(5) = Dati(16)
        ArmAreaInf(6) = Dati(17)
        ArmYi(6) = Dati(18)
        ArmAreaInf(7) = Dati(19)
        ArmYi(7) = Dati(20)
        ArmAreaInf(8) = Dati(21)
        ArmYi(8) = Dati(22)
        MSd = Dati(23)
        NSd = Dati(24)
        '
        If DiametroEsterno <= 0 Then
            Risultati(0) = 1 : Exit Sub
        End If
        If DiametroInterno < 0 Then
            Risultati(0) = 1 : Exit Sub
        End If
        If DiametroEsterno <= DiametroInterno Then
            Risultati(0) = 1 : Exit Sub
        End If
        '
        If Yiac(1) < 0 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If Yiac(2) < 0 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If Yiac(1) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If Yiac(2) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(1) <> 0 AndAlso ArmYi(1) < 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(2) <> 0 AndAlso ArmYi(2) < 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(3) <> 0 AndAlso ArmYi(3) < 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(4) <> 0 AndAlso ArmYi(4) < 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(5) <> 0 AndAlso ArmYi(5) < 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(6) <> 0 AndAlso ArmYi(6) < 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(7) <> 0 AndAlso ArmYi(7) < 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(8) <> 0 AndAlso ArmYi(8) < 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(1) <> 0 AndAlso ArmYi(1) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(2) <> 0 AndAlso ArmYi(2) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(3) <> 0 AndAlso ArmYi(3) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(4) <> 0 AndAlso ArmYi(4) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(5) <> 0 AndAlso ArmYi(5) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(6) <> 0 AndAlso ArmYi(6) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(7) <> 0 AndAlso ArmYi(7) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If ArmAreaInf(8) <> 0 AndAlso ArmYi(8) > DiametroEsterno - 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If Ac(1) <> 0 AndAlso DiametroInterno <> 0 AndAlso Yiac(1) < DiametroInterno + 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        If Ac(2) <> 0 AndAlso DiametroInterno <> 0 AndAlso Yiac(2) < DiametroInterno + 2 Then
            Risultati(0) = 3 : Exit Sub
        End If
        ' Code 2 when total steel, concentrated plus distributed, is not positive.
        If ArmAreaInf(1) + ArmAreaInf(2) + ArmAreaInf(3) + ArmAreaInf(4) + ArmAreaInf(5) + ArmAreaInf(6) + ArmAreaInf(7) + ArmAreaInf(8) + Ac(1) + Ac(2) <= 0 Then
            Risultati(0) = 2 : Exit Sub
        End If

        Risultati(0) = 0
        'armature con area nulla: distanza nulla
        For i = 1 To 8 Step 1
            If ArmAreaInf(i) = 0 Then
                ArmYi(i) = 0
            End If
        Next i
        'nessuna sollecitazione
        If MSd = 0 And NSd = 0 And vsd = 0 Then
            For i = 1 To 19
                Risultati(i) = 0
            Next i
            Exit Sub
        End If
        'Calcolo Area e momento fornito dal cls
        AreaConst = Math.PI * (DiametroEsterno ^ 2 - DiametroInterno ^ 2) / 4
        MomentoConst = AreaConst * DiametroEsterno / 2
        DeltaNeutro = MomentoConst / AreaConst
        'baricentro delle armature
        Area = Ac(1) + Ac(2)
        Mi = (Ac(1) + Ac(2)) * DiametroEsterno / 2
        For i = 1 To 8 Step 1
            Area = Area + ArmAreaInf(i)
            Mi = Mi + ArmAreaInf(i) * ArmYi(i)
        Next i
        YgAree = Mi / Area
        'AAA
        AAA = 0
        For i = 1 To 8 Step 1
            AAA = AAA + ArmAreaInf(i) * (ArmYi(i) - YgAree) ^ 2
        Next i
        ' Each distributed ring adds Ac·Yiac²/8, the second moment of a thin circle of that
        ' diameter about a diameter, then its parallel-axis term about YgAree. A ring of area 10
        ' and diameter 30 adds 1125 on its own.
        AAA = AAA + Ac(1) * Yiac(1) ^ 2 / 8 + Ac(2) * Yiac(2) ^ 2 / 8
        AAA = AAA + Ac(1) * (DiametroEsterno / 2 - YgAree) ^ 2 + Ac(2) * (DiametroEsterno / 2 - YgAree) ^ 2
        'massima distanza delle fibre dalla Yg
        Ycmax = AAA / (Area * (DiametroEsterno - YgAree))
        'minima distanza delle fibre dalla Yg
        Ycmin = AAA / (Area * YgAree)
        'sezione ideale
        CCC = MomentoConst + gdN * Mi
        ' Ycmax and Ycmin, just computed, use the outer faces 0 and D as extreme fibres; the ideal
        ' section again adds gdN times all steel.
        AreaIdeale = AreaConst + gdN * Area
        DeltaNeutroIdeale = CCC / AreaIdeale
        ' Jx about the ideal centroid: the ring's own π(D⁴ - d⁴)/64 plus its shift from D/2, then
        ' the steel about YgAree shifted to DeltaNeutroIdeale. Dx and Dx1 follow as kern limits
        ' for the bottom and top fibres.
        Jx = Math.PI * (DiametroEsterno ^ 4 - DiametroInterno ^ 4) / 64 + AreaConst * (DeltaNeutroIdeale - DeltaNeutro) ^ 2
        Jx = Jx + gdN * AAA + gdN * Area * (DeltaNeutroIdeale - YgAree) ^ 2
        'massima distanza delle fibre dalla asse neutro
        Dx = Jx / (AreaIdeale * (DiametroEsterno - DeltaNeutroIdeale))
        'minima distanza delle fibre dalla asse neutro
        Dx1 = Jx / (AreaIdeale * DeltaNeutroIdeale)

        ' Same regime tests as for the double-T section, with D in place of Altezza.
        If NSd > 0 AndAlso MSd / NSd - (YgAree - DeltaNeutro) >= -Ycmax AndAlso MSd / NSd - (YgAree - DeltaNeutro) <= Ycmin Then
            'sezione interamente tesa: reagiscono solo le armature
            Risultati(1) = -1
            Risultati(2) = 0
            Risultati(3) = 0
            For i = 1 To 8 Step 1
                If ArmYi(i) <= YgAree Then
                    If ArmAreaInf(i) <> 0 Then
                        Risultati(i + 7) = NSd / Area - NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (YgAree - ArmYi(i))
                    Else
                        Risultati(i + 7) = 0
                    End If
                ElseIf ArmAreaInf(i) <> 0 Then
                    Risultati(i + 7) = NSd / Area + NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (ArmYi(i) - YgAree)
                Else
                    Risultati(i + 7) = 0
                End If
            Next i
            ' Each distributed ring is evaluated at its top fibre D/2 - Yiac/2 and bottom fibre
            ' D/2 + Yiac/2; ring 1 fills Risultati(4) and (5), ring 2 fills (6) and (7). With D 40
            ' and Yiac 30 the fibres are at depths 5 and 35.
            For i = 1 To 2 Step 1
                If Ac(i) <> 0 Then
                    If DiametroEsterno / 2 - Yiac(i) / 2 <= YgAree Then
                        Risultati(2 + 2 * i) = NSd / Area - NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (YgAree - (DiametroEsterno / 2 - Yiac(i) / 2))
                    Else
                        Risultati(2 + 2 * i) = NSd / Area + NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (DiametroEsterno / 2 - Yiac(i) / 2 - YgAree)
                    End If
                    If DiametroEsterno / 2 + Yiac(i) / 2 <= YgAree Then
                        Risultati(2 + 2 * i + 1) = NSd / Area - NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (YgAree - (DiametroEsterno / 2 + Yiac(i) / 2))
                    Else
                        Risultati(2 + 2 * i + 1) = NSd / Area + NSd * (MSd / NSd - (YgAree - DeltaNeutro)) / AAA * (DiametroEsterno / 2 + Yiac(i) / 2 - YgAree)
                    End If
                Else
                    Risultati(2 + 2 * i) = 0
                    Risultati(2 + 2 * i + 1) = 0
                End If
            Next i
            'massimo sforzo di trazione
            For i = 1 To 12 Step 1
                SigmaArm(i) = 0
            Next i
            cont = 0
            For i = 1 To 8 Step 1
                If Risultati(i + 7) > 0 Then
                    cont = cont + 1
                    SigmaArm(cont) = Risultati(i + 7)
                End If
            Next i
            For i = 1 To 2 Step 1
                If Risultati(2 + 2 * i) > 0 Then
                    cont = cont + 1
                    SigmaArm(cont) = Risultati(2 + 2 * i)
                End If
                If Risultati(2 + 2 * i + 1) > 0 Then
                    cont = cont + 1
                    SigmaArm(cont) = Risultati(2 + 2 * i + 1)
                End If
            Next i
            Risultati(16) = ArrayMax(SigmaArm)
            'minimo sforzo
            For i = 1 To 12 Step 1
                SigmaArm(i) = 0
            Next i
            cont = 0
            For i = 1 To 8 Step 1
                If Risultati(i + 7) <= 0 Then
                    cont = cont + 1
                    SigmaArm(cont) = Risultati(i + 7)
                End If
            Next i
            For i = 1 To 2 Step 1
                If Risultati(2 + 2 * i) <= 0 Then
                    cont = cont + 1
                    SigmaArm(cont) = Risultati(2 + 2 * i)
                End If
                If Risultati(2 + 2 * i + 1) <= 0 Then
                    cont = cont + 1
                    SigmaArm(cont) = Risultati(2 + 2 * i + 1)
                End If
            Next i
            Risultati(17) = ArrayMin0(SigmaArm, 0, 0)

        ElseIf NSd < 0 AndAlso MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro) >= -Dx AndAlso MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro) <= Dx1 Then
            'sezione interamente compressa
            Risultati(1) = -1
            ' Top and bottom concrete stresses at fibres 0 and D, built as in the double-T
            ' routine.
            Risultati(2) = NSd / AreaIdeale - NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * DeltaNeutroIdeale
            Risultati(3) = NSd / AreaIdeale + NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (DiametroEsterno - DeltaNeutroIdeale)
            For i = 1 To 8 Step 1
                If ArmYi(i) <= DeltaNeutroIdeale Then
                    If ArmAreaInf(i) <> 0 Then
                        Risultati(i + 7) = gdN * (NSd / AreaIdeale - NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (DeltaNeutroIdeale - ArmYi(i)))
                    Else
                        Risultati(i + 7) = 0
                    End If
                ElseIf ArmAreaInf(i) <> 0 Then
                    Risultati(i + 7) = gdN * (NSd / AreaIdeale + NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (ArmYi(i) - DeltaNeutroIdeale))
                Else
                    Risultati(i + 7) = 0
                End If
            Next i
            ' The test against YgAree only picks which of two equal expressions is used; both give
            ' gdN times the ideal-section stress at that ring fibre.
            For i = 1 To 2 Step 1
                If Ac(i) <> 0 Then
                    If DiametroEsterno / 2 - Yiac(i) / 2 <= YgAree Then
                        Risultati(2 + 2 * i) = gdN * (NSd / AreaIdeale - NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (DeltaNeutroIdeale - (DiametroEsterno / 2 - Yiac(i) / 2)))
                    Else
                        Risultati(2 + 2 * i) = gdN * (NSd / AreaIdeale + NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (DiametroEsterno / 2 - Yiac(i) / 2 - DeltaNeutroIdeale))
                    End If
                    If DiametroEsterno / 2 + Yiac(i) / 2 <= YgAree Then
                        Risultati(2 + 2 * i + 1) = gdN * (NSd / AreaIdeale - NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (DeltaNeutroIdeale - (DiametroEsterno / 2 + Yiac(i) / 2)))
                    Else
                        Risultati(2 + 2 * i + 1) = gdN * (NSd / AreaIdeale + NSd * (MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro)) / Jx * (DiametroEsterno / 2 + Yiac(i) / 2 - DeltaNeutroIdeale))
                    End If
                Else
                    Risultati(2 + 2 * i) = 0
                    Risultati(2 + 2 * i + 1) = 0
                End If
            Next i
            'sforzi di compressione
            For i = 1 To 12 Step 1
                SigmaArm(i) = 0
            Next i
            cont = 0
            For i = 1 To 8 Step 1
                If Risultati(i + 7) <= 0 Then
                    cont = cont + 1
                    SigmaArm(cont) = Risultati(i + 7)
                End If
            Next i
            For i = 1 To 2 Step 1
                If Risultati(2 + 2 * i) <= 0 Then
                    cont = cont + 1
                    SigmaArm(cont) = Risultati(2 + 2 * i)
                End If
                If Risultati(2 + 2 * i + 1) <= 0 Then
                    cont = cont + 1
                    SigmaArm(cont) = Risultati(2 + 2 * i + 1)
                End If
            Next i
            Risultati(16) = ArrayMin0(SigmaArm, 0, 0)
            For i = 1 To 12 Step 1
                SigmaArm(i) = Math.Abs(SigmaArm(i))
            Next i
            Risultati(17) = -ArrayMin0(SigmaArm, 0, 0)

        Else
            'sezione parzializzata
            ''''''cambiamento di variabili
            swap = False
            ' Here mirroring only reverses the concentrated bars and flips MSd: the ring and the
            ' distributed rings are symmetric about D/2, so MomentoConst, AreaConst and
            ' DeltaNeutro keep their values and only steel-dependent properties are rebuilt.
            If NSd < 0 AndAlso MSd / NSd - (DeltaNeutroIdeale - DeltaNeutro) > Dx1 Then
                swap = True
                For i = 1 To 4 Step 1
                    Swappa(ArmAreaInf(i), ArmAreaInf(8 - i + 1))
                    fd = ArmYi(i)
                    ArmYi(i) = DiametroEsterno - ArmYi(8 - i + 1)
                    ArmYi(8 - i + 1) = DiametroEsterno - fd
                Next i
                MSd = -MSd
                Area = Ac(1) + Ac(2)
                Mi = (Ac(1) + Ac(2)) * DiametroEsterno / 2
                For i = 1 To 8 Step 1
                    Area = Area + ArmAreaInf(i)
                    Mi = Mi + ArmAreaInf(i) * ArmYi(i)
                Next i
                YgAree = Mi / Area
                CCC = MomentoConst + gdN * Mi
                AreaIdeale = AreaConst + gdN * Area
                DeltaNeutroIdeale = CCC / AreaIdeale
            End If

            If NSd > 0 AndAlso MSd / NSd - (YgAree - DeltaNeutro) < -Ycmax Then
                swap = True
                For i = 1 To 4 Step 1
                    Swappa(ArmAreaInf(i), ArmAreaInf(8 - i + 1))
                    fd = ArmYi(i)
                    ArmYi(i) = DiametroEsterno - ArmYi(8 - i + 1)
                    ArmYi(8 - i + 1) = DiametroEsterno - fd
                Next i
                MSd = -MSd
                Area = Ac(1) + Ac(2)
                Mi = (Ac(1) + Ac(2)) * DiametroEsterno / 2
                For i = 1 To 8 Step 1
                    Area = Area + ArmAreaInf(i)
                    Mi = Mi + ArmAreaInf(i) * ArmYi(i)
                Next i
                YgAree = Mi / Area
                CCC = MomentoConst + gdN * Mi
                AreaIdeale = AreaConst + gdN * Area
                DeltaNeutroIdeale = CCC / AreaIdeale
            End If
            'fine cambiamento variabili se serve

            'This is called bisection algoritm or something like that
            'It's simple: if there is one 0 in an interval (delimited by a 
            'and b), it means that f(a) and f(b) have opposite signs (or 
            'that f(a)*f(b)<0).

            'tutti i valori possibili dell'angolo tra 0 e pigreco
            aa = 0 : bb = Math.PI
            ' The unknown is the half-angle Teta of the compressed circular segment, and its
            ' depth is D*(1 - cos Teta)/2. With D = 40, Teta = π/3 gives depth 10. When NSd is
            ' exactly +1 or -1, only the zero of the first moment is sought.
            If Math.Abs(NSd) <> 1 Then
                Do
                    ' f(c) is the same condition as in the double-T search, with depth D(1 - cos
                    ' c)/2 in place of c and the segment helpers in place of the section ones.
                    ' Halving [0, π] to the 0.00001 tolerance takes 19 passes, as π/2^19 ≈
                    ' 0.000006.
                    c = (aa + bb) / 2
                    If (MSd / NSd + DeltaNeutro - DiametroEsterno * (1 - Math.Cos(c)) / 2) * MomentoStaticoSegmentoCircolare(c, DiametroEsterno, DiametroInterno, Ac, ArmAreaInf, ArmYi) - MomentoInerziaSegmentoCircolare(c, DiametroEsterno, DiametroInterno, Ac, Yiac, ArmAreaInf, ArmYi) = 0 Then
                        AsseNeutroTrovato = c
                        Exit Do
                    ElseIf Math.Abs(bb - aa) <= 0.00001 Then 'tolleranza
                        AsseNeutroTrovato = c
                        Exit Do
                    ElseIf ((MSd / NSd + DeltaNeutro - DiametroEsterno * (1 - Math.Cos(c)) / 2) * MomentoStaticoSegmentoCircolare(c, DiametroEsterno, DiametroInterno, Ac, ArmAreaInf, ArmYi) - MomentoInerziaSegmentoCircolare(c, DiametroEsterno, DiametroInterno, Ac, Yiac, ArmAreaInf, ArmYi)) * ((MSd / NSd + DeltaNeutro - DiametroEsterno * (1 - Math.Cos(aa)) / 2) * MomentoStaticoSegmentoCircolare(aa, DiametroEsterno, DiametroInterno, Ac, ArmAreaInf, ArmYi) - MomentoInerziaSegmentoCircolare(aa, DiametroEsterno, DiametroInterno, Ac, Yiac, ArmAreaInf, ArmYi)) > 0 Then
                        aa = c
                    Else
                        bb = c
                    End If
                Loop
            Else
                ' For the unit-force case the search looks for the angle at which the axis passes
                ' through the centroid of the compressed ideal segment, where S changes sign.
                Do
                    c = (aa + bb) / 2
                    If MomentoStaticoSegmentoCircolare(c, DiametroEsterno, DiametroInterno, Ac, ArmAreaInf, ArmYi) = 0 Then
                        AsseNeutroTrovato = c
                        Exit Do
                    ElseIf Math.Abs(bb - aa) <= 0.00001 Then 'tolleranza
                        AsseNeutroTrovato = c
                        Exit Do
                    ElseIf MomentoStaticoSegmentoCircolare(c, DiametroEsterno, DiametroInterno, Ac, ArmAreaInf, ArmYi) * MomentoStaticoSegmentoCircolare(aa, DiametroEsterno, DiametroInterno, Ac, ArmAreaInf, ArmYi) > 0 Then
                        aa = c
                    Else
                        bb = c
                    End If
                Loop
            End If
            MomentoSezZone3 = MomentoStaticoSegmentoCircolare(AsseNeutroTrovato, DiametroEsterno, DiametroInterno, Ac, ArmAreaInf, ArmYi)
            JxAsseNeutroTrovato = MomentoInerziaSegmentoCircolare(AsseNeutroTrovato, DiametroEsterno, DiametroInterno, Ac, Yiac, ArmAreaInf, ArmYi)
            'dall'angolo alla distanza dell'asse neutro
            AsseNeutroTrovato = DiametroEsterno * (1 - Math.Cos(AsseNeutroTrovato)) / 2
            If Math.Abs(NSd) <> 1 Then
                ' Top-fibre stress -NSd·x/S, the same slope law k = NSd/S used for the double-T
                ' section.
                Sigma_c2p = -NSd * AsseNeutroTrovato / MomentoSezZone3
            Else
                Sigma_c2p = -MSd * AsseNeutroTrovato / JxAsseNeutroTrovato
            End If

            For i = 1 To 8 Step 1
                If ArmAreaInf(i) <> 0 Then
                    If Math.Abs(NSd) <> 1 Then
                        Risultati(7 + i) = gdN * NSd * (ArmYi(i) - AsseNeutroTrovato) / MomentoSezZone3
                        SigmaArm(i) = Risultati(7 + i)
                    Else
                        Risultati(7 + i) = gdN * MSd * (ArmYi(i) - AsseNeutroTrovato) / JxAsseNeutroTrovato
                        SigmaArm(i) = Risultati(7 + i)
                    End If
                Else
                    Risultati(7 + i) = 0
                    SigmaArm(i) = Risultati(7 + i)
                End If
            Next i
            For i = 1 To 2 Step 1
                If Ac(i) <> 0 Then
                    If Math.Abs(NSd) <> 1 Then
                        ' Ring fibres at (D - Yiac)/2 and (D + Yiac)/2 are stored both in
                        ' Risultati(4) to (7) and in SigmaArm(9) to (12) for the extreme-value
                        ' search.
                        Risultati(2 + 2 * i) = gdN * NSd * ((DiametroEsterno - Yiac(i)) / 2 - AsseNeutroTrovato) / MomentoSezZone3
                        SigmaArm(7 + 2 * i) = Risultati(2 + 2 * i)
                        Risultati(2 + 2 * i + 1) = gdN * NSd * ((DiametroEsterno + Yiac(i)) / 2 - AsseNeutroTrovato) / MomentoSezZone3
                        SigmaArm(7 + 2 * i + 1) = Risultati(2 + 2 * i + 1)
                    Else
                        Risultati(2 + 2 * i) = gdN * MSd * ((DiametroEsterno - Yiac(i)) / 2 - AsseNeutroTrovato) / JxAsseNeutroTrovato
                        SigmaArm(7 + 2 * i) = Risultati(2 + 2 * i)
                        Risultati(2 + 2 * i + 1) = gdN * MSd * ((DiametroEsterno + Yiac(i)) / 2 - AsseNeutroTrovato) / JxAsseNeutroTrovato
                        SigmaArm(7 + 2 * i + 1) = Risultati(2 + 2 * i + 1)
                    End If
                Else
                    Risultati(2 + 2 * i) = 0
                    SigmaArm(7 + 2 * i) = Risultati(2 + 2 * i)
                    Risultati(2 + 2 * i + 1) = 0
                    SigmaArm(7 + 2 * i + 1) = Risultati(2 + 2 * i + 1)
                End If
            Next i

            ' Undoing the mirror reverses the concentrated bars and swaps each ring's top and
            ' bottom fibre, since mirroring exchanges them.
            If swap Then
                For i = 1 To 4 Step 1
                    Swappa(Risultati(7 + i), Risultati(7 + 8 - i + 1))
                    Swappa(SigmaArm(i), SigmaArm(8 - i + 1))
                    fd = ArmYi(i)
                    ArmYi(i) = DiametroEsterno - ArmYi(8 - i + 1)
                    ArmYi(8 - i + 1) = DiametroEsterno - fd
                Next i
                For i = 1 To 2 Step 1
                    Swappa(Risultati(2 + 2 * i), Risultati(2 + 2 * i + 1))
                    Swappa(SigmaArm(7 + 2 * i), SigmaArm(7 + 2 * i + 1))
                Next i
            End If
            ' YBarraImportant pairs each SigmaArm slot with its depth; rings with no area get
            ' depth 0 in slots 9 to 12.
            For i = 1 To 8 Step 1
                YBarraImportant(i) = ArmYi(i)
            Next i
            For i = 1 To 2 Step 1
                If Ac(i) <> 0 Then
                    YBarraImportant(7 + 2 * i) = (DiametroEsterno - Yiac(i)) / 2
                    YBarraImportant(7 + 2 * i + 1) = (DiametroEsterno + Yiac(i)) / 2
                Else
                    YBarraImportant(7 + 2 * i) = 0
                    YBarraImportant(7 + 2 * i + 1) = 0
                End If
            Next i
            ' Extreme steel values over both concentrated bars and ring fibres go to Risultati(16)
            ' and (17).
            SUPERIOREINFERIORE(YBarraImportant, SigmaArm, Risultati(16), Risultati(17))
            If swap = True Then
                Risultati(1) = DiametroEsterno - AsseNeutroTrovato
                Risultati(2) = 0
                Risultati(3) = Sigma_c2p
            Else
                Risultati(1) = AsseNeutroTrovato
                Risultati(2) = Sigma_c2p
                Risultati(3) = 0
            End If

        End If

    End Sub
    ''' <summary>
    ''' First moment about the chord of the compressed circular segment of half-angle Teta, concrete
    ''' counted negative, plus gdN-weighted steel. The outer term is D³·(sin³θ/12 - cosθ·(θ -
    ''' sinθ·cosθ)/8), segment area times chord-to-centroid distance; at Teta = π/2 it is D³/12, the
    ''' half disc.
    ''' </summary>
    Private Function MomentoStaticoSegmentoCircolare(ByVal Teta As Double, ByVal DiametroSezioneEsterna As Double, ByVal DiametroSezioneInterna As Double, ByRef ArmaturaDistribuita() As Double, ByRef ArmatureConcentrate() As Double, ByRef DistanzeArmatureConcentrate() As Double) As Double
        Dim i As Short, aa As Double
        aa = -(DiametroSezioneEsterna ^ 3 * (Math.Sin(Teta) ^ 3 / 12 - Math.Cos(Teta) * (Teta - Math.Sin(Teta) * Math.Cos(Teta)) / 8))
        If Not DiametroSezioneInterna = 0 Then
            Dim TetaLim1 As Double, TetaLim2 As Double, TetaLimiteRaffinato As Double
            ' TetaLim1 is the half-angle at which the chord first touches the hole, at depth (D -
            ' d)/2, and TetaLim2 = π - TetaLim1 where it leaves the hole's far side. With D 40 and
            ' d 20, TetaLim1 = π/3 and TetaLim2 = 2π/3.
            TetaLim1 = ArcCos(DiametroSezioneInterna / DiametroSezioneEsterna)
            TetaLim2 = Math.PI - TetaLim1
            Select Case Teta
                ' Up to TetaLim1 the hole lies wholly below the chord and changes nothing.
                Case Is <= TetaLim1
                Case TetaLim1 To TetaLim2
                    ' Between the limits the chord cuts the hole; the hole segment has its own
                    ' half-angle φ from D·cosθ = d·cosφ, and its moment is added back to cancel
                    ' that part of the concrete.
                    TetaLimiteRaffinato = ArcCos(DiametroSezioneEsterna * Math.Cos(Teta) / DiametroSezioneInterna)
                    aa = aa + DiametroSezioneInterna ^ 3 * (Math.Sin(TetaLimiteRaffinato) ^ 3 / 12 - Math.Cos(TetaLimiteRaffinato) * (TetaLimiteRaffinato - Math.Sin(TetaLimiteRaffinato) * Math.Cos(TetaLimiteRaffinato)) / 8)
                Case Is > TetaLim2
                    ' Past TetaLim2 the whole hole lies above the chord; its area π·d²/4 times the
                    ' distance D·cosθ/2 from the chord to its centre is taken out.
                    aa = aa - Math.PI * DiametroSezioneInterna ^ 2 * DiametroSezioneEsterna * Math.Cos(Teta) / 8
            End Select
        End If
        'contributo delle armature distribuite
        For i = 1 To 2 Step 1
            ' Distributed rings are centred on the section, so each sits D·cosθ/2 from the chord.
            aa = aa + gdN * DiametroSezioneEsterna * Math.Cos(Teta) * ArmaturaDistribuita(i) / 2
        Next i
        'contributo delle armature concentrate
        For i = 1 To 8 Step 1
            ' The chord depth D/2 - D·cosθ/2 = D(1 - cosθ)/2 is the same conversion applied after
            ' the search.
            aa = aa + gdN * ArmatureConcentrate(i) * (DistanzeArmatureConcentrate(i) - (DiametroSezioneEsterna / 2 - DiametroSezioneEsterna * Math.Cos(Teta) / 2))
        Next i
        MomentoStaticoSegmentoCircolare = aa
    End Function
    ''' <summary>
    ''' Second moment about the chord of the same segment plus steel. At Teta = π/2 the outer term
    ''' is π·D⁴/128, half of a full disc's π·D⁴/64.
    ''' </summary>
    Private Function MomentoInerziaSegmentoCircolare(ByVal Teta As Double, ByVal DiametroSezioneEsterna As Double, ByVal DiametroSezioneInterna As Double, ByRef ArmaturaDistribuita() As Double, ByRef DiametriArmatureDistribuite() As Double, ByRef ArmatureConcentrate() As Double, ByRef DistanzeArmatureConcentrate() As Double) As Double
        Dim i As Short, aa As Double
        aa = (Teta * (1 + 4 * Math.Cos(Teta) ^ 2) / 64 - Math.Sin(Teta) * Math.Cos(Teta) * (15 - 2 * Math.Sin(Teta) ^ 2) / 192) * DiametroSezioneEsterna ^ 4
        If Not DiametroSezioneInterna = 0 Then
            Dim TetaLim1 As Double, TetaLim2 As Double, TetaLimiteRaffinato As Double
            TetaLim1 = ArcCos(DiametroSezioneInterna / DiametroSezioneEsterna)
            TetaLim2 = Math.PI - TetaLim1
            Select Case Teta
                Case Is <= TetaLim1
                Case TetaLim1 To TetaLim2
                    TetaLimiteRaffinato = ArcCos(DiametroSezioneEsterna * Math.Cos(Teta) / DiametroSezioneInterna)
                    ' Between the limits the hole segment, written with the same formula in d and
                    ' φ, is subtracted.
                    aa = aa - (TetaLimiteRaffinato * (1 + 4 * Math.Cos(TetaLimiteRaffinato) ^ 2) / 64 - Math.Sin(TetaLimiteRaffinato) * Math.Cos(TetaLimiteRaffinato) * (15 - 2 * Math.Sin(TetaLimiteRaffinato) ^ 2) / 192) * DiametroSezioneInterna ^ 4
                Case Is > TetaLim2
                    ' Past TetaLim2 the whole hole is subtracted; the bracket sums a d²/16 term
                    ' and the squared distance D²·cos²θ/4 from the chord to the hole's centre.
                    aa = aa - 0.7853981633974483 * DiametroSezioneInterna ^ 2 * (DiametroSezioneInterna ^ 2 / 16 + DiametroSezioneEsterna ^ 2 * Math.Cos(Teta) ^ 2 / 4)
            End Select
        End If
        'contributo delle armature distribuite
        For i = 1 To 2 Step 1
            ' Each distributed ring adds a parallel-axis term from its centre here and its own
            ' Yiac²·Ac/8 in the next loop, matching the term used for AAA.
            aa = aa + gdN * (DiametroSezioneEsterna ^ 2 * Math.Cos(Teta) ^ 2 * ArmaturaDistribuita(i) / 4)
        Next i
        For i = 1 To 2 Step 1
            aa = aa + gdN * (DiametriArmatureDistribuite(i) ^ 2 * ArmaturaDistribuita(i) / 8)
        Next i
        'contributo delle armature concentrate
        For i = 1 To 8 Step 1
            aa = aa + gdN * ArmatureConcentrate(i) * (DistanzeArmatureConcentrate(i) - (DiametroSezioneEsterna / 2 - DiametroSezioneEsterna * Math.Cos(Teta) / 2)) ^ 2
        Next i
        MomentoInerziaSegmentoCircolare = aa
    End Function
    ''' <summary>
    ''' Inverse cosine through arctangent: acos(X) = π/2 - atan(X/√(1 - X²)), with 2·Atan(1) giving
    ''' π/2. For X = 0.5, atan(-0.5/0.866) = -π/6, so the result is π/3.
    ''' </summary>
    Private Function ArcCos(ByVal X As Double) As Double
        ArcCos = Math.Atan(-X / Math.Sqrt(-X * X + 1)) + 2 * Math.Atan(1)
    End Function

End Module
