Imports System.Math
Imports Dialogs
Imports Formatting
Imports SectionAnalysis

Partial Public NotInheritable Class Solaio_Traliccio
    Inherits Form

    ''' <summary>
    ''' Runs the whole check for one input set, in five stages. It derives the shear E17Z and three
    ''' moments from the selectors. It then takes the first span bar layout (ju) that passes, and
    ''' the first stirrup/side layout that passes at each support (CS, then EssonoMiseLo), moving
    ''' the offsets kCls and Dalpha when needed. Next it checks G_2 against the grade Tau0,
    ''' re-solves four sections for display, and finally derives the distances into result boxes 26
    ''' to 29. Every failure after the guard shows a level message and sets OK to False.
    ''' </summary>
    Private Sub RunDesignCalculation(ByRef OK As Boolean)
        Dim Ea, LoB0, LiB0, Ea2, Ea1, FiZ, L1, L2, dl, Md, RapP1, RapP2, RapP3, RapP4 As Double
        Dim ju, CS, EssonoMiseLo As Short
        Dim E5Z2, E7Z2, E9Z2, E15Z22, E15Z2, E13Z22, E13Z2, Lh, Lh2, Lh3, lp, luce As Double
        ' Bf is read from index 1 and every slot from 1 to 25 is assigned before each
        ' SolveCompositeSection call, so no value leaks from one solve into the next.
        Dim Bf(25) As Double
        Dim E, G0, MpX11, Ta, Tb, V0, DistInf, DistSup, Bw11, Bw11r, Gw11, Bw03, Bw03r, Gys As Double
        ' E18 is the solver's output, shared by every solve. Slots 1, 2, 3 and 12 are read, so
        ' each read must come straight after its own solve.
        Dim E18(15) As Double
        Dim G2, TauO, E17Z As Double
        Dim xO As Integer
        Dim Rck, Sigma2, Sigma1, M1, M2, E15Z, S1, S2, E8Z2, G_3, G_2, E12Z, E9Z, G8Z, G7Z, D, Dalpha, kCls As Double
        ' When both selectors already hold the current materials, a message is shown and
        ' nothing is computed.
        If DimensionSelector4.Text = MaterialeCorrente1 AndAlso DimensionSelector5.Text = MaterialeCorrente2 Then
            Call MessageDialogs.ShowOptionMessage(1, 3)
            Exit Sub
        End If
        ' OK is set only after the guard, so the early exit above leaves the caller's value
        ' unchanged.
        OK = True
        ' RapP1 is added to every bar-area sum. RapP3 and RapP4 are subtracted from Lh to give Lh2
        ' and Lh3. RapP2 is passed in Bf(8) and also enters the G_2 and G_3 denominators.
        RapP1 = 0.39
        RapP2 = 4
        RapP3 = 2
        RapP4 = 5
        ' G0 is used as a length throughout: it is always multiplied by 1.05 in the action
        ' formulas, and it is the base the bar-distance boxes are built on.
        G0 = GetLnetta().Valore
        ' CInt(True) is -1, so V0 is 50 for option 1 and 62 for option 2. TauO (12/24) and xO
        ' (1/2) follow the same pattern. With neither option checked, all three are 0.
        V0 = -50 * CInt(GetOption1().Checked) - 62 * CInt(GetOption2().Checked)
        TauO = -12 * CInt(GetOption1().Checked) - 24 * CInt(GetOption2().Checked)
        xO = -1 * CInt(GetOption1().Checked) - 2 * CInt(GetOption2().Checked)
        ' E scales the summed loads, so it is 0.5 for option 1 and 0.62 for option 2.
        E = V0 / 100
        ' CDbl raises an exception when the combo text is not a number, and nothing here catches
        ' it.
        luce = CDbl(HeightCombo.Text)
        lp = NumberFormatter.GetClassHeight(ClassCombo.Text)
        ' For example, lp=4 and luce=16 give Lh=20, Lh2=18 and Lh3=15.
        Lh = lp + luce
        Lh2 = lp + luce - RapP3
        Lh3 = lp + luce - RapP4
        Dim Bc As NumberFormatter.IronProperties = NumberFormatter.GetIronProperties(GradeSelector.Text)
        ' Rck is the stress limit that E18(12) must not exceed in every solve below. It is also
        ' the divisor of Md and a factor in the stirrup reductions.
        Rck = Bc.AllowableStress
        Dim Rck0 As NumberFormatter.ClassProperties
        ' The factor on Tau0 is 3 when Rck exceeds 1600 and 1.5 otherwise.
        If Rck > 1600 Then
            Rck0 = NumberFormatter.GetClassProperties(GradeCombo.Text, 0)
            E8Z2 = 3 * Rck0.Tau0
        Else
            Rck0 = NumberFormatter.GetClassProperties(GradeCombo.Text, 0)
            E8Z2 = 1.5 * Rck0.Tau0
        End If
        Rck0 = NumberFormatter.GetClassProperties(GradeCombo.Text, 0)
        Dim Rck1 As NumberFormatter.ClassProperties = NumberFormatter.GetClassProperties(GradeCombo.Text, 0)
        ' CShort(True) is -1, so only one term survives. The first property applies up to
        ' HeightCombo 4, and the second above 4.
        E15Z = -Rck0.SigmaCThin * CShort(CDbl(HeightCombo.Text) <= 4) - Rck1.SigmaC * CShort(CDbl(HeightCombo.Text) > 4)
        'Calcolo delle azioni
        G2 = (_loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore) * E
        ' For example, G2=6 and G0=4 give 0.5·6·4.2 = 12.6.
        E17Z = 0.5 * G2 * (1.05 * G0)
        _resultBoxes(1).Valore = NumberFormatter.RoundValue(E17Z, 2)
        ' The divisor comes from the selector text. For example, G2=6, G0=4 and a divisor of
        ' 12 give 6·17.64/12 = 8.82.
        Bw03 = G2 * (1.05 * G0) ^ 2 / ParseSecondValue(LeftSupportCoeffCombo.Text)
        _resultBoxes(2).Valore = NumberFormatter.RoundValue(Bw03, 2)
        ' These use the same formula as Bw03, with the divisors taken from the other two
        ' selectors. Bw03 and Bw11 are the two support moments; Gw11 is the span moment solved in
        ' the ju loop.
        Bw11 = G2 * (1.05 * G0) ^ 2 / ParseSecondValue(RightSupportCoeffCombo.Text)
        _resultBoxes(3).Valore = NumberFormatter.RoundValue(Bw11, 2)
        Gw11 = G2 * (1.05 * G0) ^ 2 / ParseSecondValue(MidspanCoeffCombo.Text)
        _resultBoxes(4).Valore = NumberFormatter.RoundValue(Gw11, 2)
        ' ju indexes the span bar layouts. The loop below tries them in order and stops at the
        ' first one that passes.
        ju = 1
VerificaArmatura:
        ' xO multiplies every area, so option 2 doubles it. For example, top 0.5 and bottom 0.79
        ' with xO=2 give 2·(0.39+0.5+0.79) = 3.36.
        LoB0 = xO * RapP1 + xO * GetTopBarArea(ju) + xO * GetBottomBarArea(ju)
        LiB0 = xO * GetShearBarArea(ju)
        ' Span solve: Bf(2) and Bf(3) hold TauO, Bf(5) holds luce, and the span moment is passed
        ' times 100. LiB0 sits next to Lh3 and LoB0 next to Lh2.
        Bf(1) = V0
        Bf(2) = TauO
        Bf(3) = TauO
        Bf(4) = Lh
        Bf(5) = luce
        Bf(6) = 0
        Bf(7) = 0
        Bf(8) = 0
        Bf(9) = 0
        Bf(10) = 0
        Bf(11) = 0
        Bf(12) = 0
        Bf(13) = 0
        Bf(14) = 0
        Bf(15) = 0
        Bf(16) = 0
        Bf(17) = 0
        Bf(18) = 0
        Bf(19) = LiB0
        Bf(20) = Lh3
        Bf(21) = LoB0
        Bf(22) = Lh2
        Bf(23) = Gw11 * 100
        Bf(24) = 1
        Bf(25) = 0
        Call BeamSectionSolver.SolveCompositeSection(Bf, E18)
        ' The span layout passes when |E18(2)| stays within E15Z and E18(12) within Rck. The
        ' first passing ju is kept.
        If Abs(E18(2)) <= E15Z AndAlso E18(12) <= Rck Then
            GoTo ArmaturaVerificata
        Else
            ju = ju + 1
            ' Layouts 1 to 19 are tried. The message tells a moment failure apart from a
            ' stress failure by checking the last solve.
            If ju = 20 Then
                If Abs(E18(2)) > E15Z Then
                    Call MessageDialogs.ShowLevelMessage(2, 1)
                    OK = False
                    Exit Sub
                Else
                    Call MessageDialogs.ShowLevelMessage(2, 2)
                    OK = False
                    Exit Sub
                End If
            End If
            GoTo VerificaArmatura
        End If
ArmaturaVerificata:
        ' Boxes 15 and 14 keep the values from the passing layout's solve, because E18 has not
        ' been touched since then.
        _resultBoxes(15).Valore = NumberFormatter.RoundValue(Abs(E18(2)), 2)
        _resultBoxes(14).Valore = NumberFormatter.RoundValue(E18(12), 2)
        L1 = GetTopBarArea(ju)
        L2 = GetBottomBarArea(ju)
        dl = GetShearBarArea(ju)
        ' A zero diameter is read below as "this bar group is absent". It decides the Select key
        ' and which boxes are set to 0.
        E5Z2 = GetBarDiameter(GetTopBarArea(ju))
        E7Z2 = GetBarDiameter(GetBottomBarArea(ju))
        E9Z2 = GetBarDiameter(GetShearBarArea(ju))
        _resultBoxes(16).Valore = E5Z2
        _resultBoxes(17).Valore = E7Z2
        _resultBoxes(18).Valore = E9Z2
        ' Md is a threshold that the area sums below are compared with. For example, E17Z=12.6 and
        ' Rck=2000 give 0.0063.
        Md = E17Z / Rck
        ' For example, G0=4 and a midspan divisor of 12 give √(8·17.64/12) = √11.76 ≈ 3.43. The
        ' only use of this value is as an argument to ComputeCrackWidths.
        MpX11 = (8 * (1.05 * G0) ^ 2 / ParseSecondValue(MidspanCoeffCombo.Text)) ^ 0.5

        ' CShort(True) is -1, so the key adds 1 for a top diameter, 10 for a bottom diameter
        ' and 20 for a shear diameter. 30 means bottom plus shear, and 31 means all three. All
        ' eight combinations have a case.
        Select Case -1 * CShort(E5Z2 <> 0) - 10 * CShort(E7Z2 <> 0) - 20 * CShort(E9Z2 <> 0)
            Case 0
                _resultBoxes(23).Valore = 0
                _resultBoxes(24).Valore = 0
                _resultBoxes(25).Valore = 0
            Case 1
                ' Each box is G0 plus twice the distance ComputeBarDistance returns for that
                ' group. Here the area argument is xO·RapP1 plus the single-layout area L1.
                _resultBoxes(23).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1, E5Z2, E8Z2)
                _resultBoxes(24).Valore = 0
                _resultBoxes(25).Valore = 0
            Case 10
                _resultBoxes(24).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L2, E7Z2, E8Z2)
                _resultBoxes(23).Valore = 0
                _resultBoxes(25).Valore = 0
            Case 20
                _resultBoxes(25).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + dl, E9Z2, E8Z2)
                _resultBoxes(23).Valore = 0
                _resultBoxes(24).Valore = 0
            Case 11
                _resultBoxes(25).Valore = 0
                ' The bars are split through ComputeCrackWidths only when the top group (with
                ' RapP1) outweighs the other group and exceeds Md. Otherwise both boxes use
                ' the summed area.
                If xO * RapP1 + xO * L1 > xO * L2 AndAlso xO * RapP1 + xO * L1 > Md Then
                    ' Ta and Tb come back by reference. A group that is absent from this case is
                    ' passed as 0, and this case reads only Ta.
                    Call ComputeCrackWidths(E8Z2, Lh, RapP3, RapP4, xO * RapP1 + xO * L1, xO * L2, 0, E18(12), MpX11, Ta, Tb)
                    _resultBoxes(24).Valore = NumberFormatter.RoundValue(Ta, 2)
                    _resultBoxes(23).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1, E5Z2, E8Z2)
                Else
                    _resultBoxes(23).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1 + L2, E5Z2, E8Z2)
                    _resultBoxes(24).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1 + L2, E7Z2, E8Z2)
                End If
            Case 21
                _resultBoxes(24).Valore = 0
                ' This follows the same rule as case 11, with the shear group dl in place of the
                ' bottom group. Only Tb is read.
                If xO * RapP1 + xO * L1 > xO * dl AndAlso xO * RapP1 + xO * L1 > Md Then
                    Call ComputeCrackWidths(E8Z2, Lh, RapP3, RapP4, xO * RapP1 + xO * L1, 0, xO * dl, E18(12), MpX11, Ta, Tb)
                    _resultBoxes(25).Valore = NumberFormatter.RoundValue(Tb, 2)
                    _resultBoxes(23).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1, E5Z2, E8Z2)
                Else
                    _resultBoxes(23).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1 + dl, E5Z2, E8Z2)
                    _resultBoxes(25).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1 + dl, E9Z2, E8Z2)
                End If
            Case 30
                _resultBoxes(23).Valore = 0
                ' The top group is absent here, so RapP1 is counted with the bottom group L2 when
                ' it is compared against dl and Md.
                If xO * RapP1 + xO * L2 > xO * dl AndAlso xO * RapP1 + xO * L2 > Md Then
                    Call ComputeCrackWidths(E8Z2, Lh, RapP3, RapP4, xO * RapP1, xO * L2, xO * dl, E18(12), MpX11, Ta, Tb)
                    _resultBoxes(25).Valore = NumberFormatter.RoundValue(Tb, 2)
                    _resultBoxes(24).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L2, E7Z2, E8Z2)
                Else
                    _resultBoxes(24).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L2 + dl, E7Z2, E8Z2)
                    _resultBoxes(25).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L2 + dl, E9Z2, E8Z2)
                End If
            Case 31
                ' There are three tiers. If the top group alone outweighs bottom plus shear, both
                ' crack widths are used. If top plus bottom outweighs shear, only Tb is used and
                ' top and bottom share one summed distance. Otherwise all three boxes use the full
                ' summed area.
                If xO * RapP1 + xO * L1 > xO * L2 + xO * dl AndAlso xO * RapP1 + xO * L1 > Md Then
                    Call ComputeCrackWidths(E8Z2, Lh, RapP3, RapP4, xO * RapP1 + xO * L1, xO * L2, xO * dl, E18(12), MpX11, Ta, Tb)
                    _resultBoxes(24).Valore = NumberFormatter.RoundValue(Ta, 2)
                    _resultBoxes(25).Valore = NumberFormatter.RoundValue(Tb, 2)
                    _resultBoxes(23).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1, E5Z2, E8Z2)
                ElseIf xO * RapP1 + xO * L1 + xO * L2 > xO * dl AndAlso xO * RapP1 + xO * L1 + xO * L2 > Md Then
                    Call ComputeCrackWidths(E8Z2, Lh, RapP3, RapP4, xO * RapP1 + xO * L1, xO * L2, xO * dl, E18(12), MpX11, Ta, Tb)
                    _resultBoxes(25).Valore = NumberFormatter.RoundValue(Tb, 2)
                    _resultBoxes(23).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1 + L2, E5Z2, E8Z2)
                    _resultBoxes(24).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1 + L2, E7Z2, E8Z2)
                Else
                    _resultBoxes(23).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1 + L2 + dl, E5Z2, E8Z2)
                    _resultBoxes(24).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1 + L2 + dl, E7Z2, E8Z2)
                    _resultBoxes(25).Valore = G0 + 2 * ComputeBarDistance(E17Z, xO * RapP1 + L1 + L2 + dl, E9Z2, E8Z2)
                End If
        End Select
        ' This is half the remainder of G0 over a multiple of 0.25, so it is always below
        ' 0.125. For example, G0=4.3 gives (4.3 − 4.25)/2 = 0.025.
        D = (G0 - Int(G0 / 0.25) * 0.25) / 2
        ' Both offsets start at the same D. Every retry path below advances both by 0.125
        ' together, so they stay equal. Since D < 0.125, three advances stay below 0.5 and the
        ' fourth aborts. For example, 0.025 goes to 0.15, 0.275, 0.4 and then 0.525. All three
        ' loops share this budget.
        kCls = NumberFormatter.RoundValue(D, 3)
        Dalpha = NumberFormatter.RoundValue(D, 3)
        ' CShort(True) is -1, so each bar area is added back only when its box from the Select
        ' above exceeds G0, that is, when the distance was positive. The xO·RapP1 term is always
        ' kept.
        LoB0 = xO * RapP1 - xO * GetTopBarArea(ju) * CShort(_resultBoxes(23).Valore > G0) - xO * GetBottomBarArea(ju) * CShort(_resultBoxes(24).Valore > G0)
        ' LiB0 is either xO times the shear area or 0, depending on box 25.
        LiB0 = -xO * GetShearBarArea(ju) * CShort(_resultBoxes(25).Valore > G0)
RipasseVerticale:
        ' This is the moment at distance kCls from the support: the support moment plus shear
        ' times distance minus the load term, with lengths scaled by 100. For example,
        ' kCls=0.025 gives x=2.5.
        Gys = -Bw03 * 100 - 0.5 * (G2 / 100) * (kCls * 100) ^ 2 + E17Z * (kCls * 100)
        ' CS indexes the support stirrup/side layouts. It restarts at 1 every time the offset
        ' moves.
        CS = 1
RipasseSezione1:
        ' Ea goes into Bf(7), paired with RapP2 in Bf(8). The ju search leaves these two slots at
        ' 0.
        Ea = xO * GetStirrupBarArea(CS) + xO * GetSideBarArea(CS)
        ' Support solve: unlike the span solve, Bf(2) and Bf(3) hold V0, Bf(5) is 0, and the
        ' moment is the negative support moment.
        Bf(1) = V0
        Bf(2) = V0
        Bf(3) = V0
        Bf(4) = Lh
        Bf(5) = 0
        Bf(6) = 0
        Bf(7) = Ea
        Bf(8) = RapP2
        Bf(9) = 0
        Bf(10) = 0
        Bf(11) = 0
        Bf(12) = 0
        Bf(13) = 0
        Bf(14) = 0
        Bf(15) = 0
        Bf(16) = 0
        Bf(17) = 0
        Bf(18) = 0
        Bf(19) = LiB0
        Bf(20) = Lh3
        Bf(21) = LoB0
        Bf(22) = Lh2
        ' Support moments are passed negative and span moments positive, both scaled by 100.
        Bf(23) = -Bw03 * 100
        Bf(24) = 1
        Bf(25) = 0
        Call BeamSectionSolver.SolveCompositeSection(Bf, E18)
        ' M1 and S1 hold this support solve's results. They must be read before the next solve
        ' overwrites E18.
        M1 = Abs(E18(3))
        S1 = E18(12)

        ' Offset solve: this is the span-style layout with the same Ea, and Gys is the moment at
        ' distance kCls.
        Bf(1) = V0
        Bf(2) = TauO
        Bf(3) = TauO
        Bf(4) = Lh
        Bf(5) = luce
        Bf(6) = 0
        Bf(7) = Ea
        Bf(8) = RapP2
        Bf(9) = 0
        Bf(10) = 0
        Bf(11) = 0
        Bf(12) = 0
        Bf(13) = 0
        Bf(14) = 0
        Bf(15) = 0
        Bf(16) = 0
        Bf(17) = 0
        Bf(18) = 0
        Bf(19) = LiB0
        Bf(20) = Lh3
        Bf(21) = LoB0
        Bf(22) = Lh2
        Bf(23) = Gys
        Bf(24) = 1
        Bf(25) = 0
        Call BeamSectionSolver.SolveCompositeSection(Bf, E18)
        M2 = Abs(E18(3))
        S2 = E18(12)
        ' G7Z is kept for the G_2 shear expression after both supports pass.
        G7Z = E18(1)
        ' A layout passes only if both the support section (Bf(5)=0) and the offset section
        ' meet the moment limit E15Z and the stress limit Rck.
        If M1 <= E15Z AndAlso S1 <= Rck AndAlso M2 <= E15Z AndAlso S2 <= Rck Then
            GoTo EsciSottoIlSole1
        End If
        CS = CS + 1
        ' Layouts 1 to 14 are tried. After the last one, M1 and S1 belong to layout 14. A
        ' failure there aborts, while a failure only at the offset section moves the offset
        ' and retries.
        If CS <> 15 Then GoTo RipasseSezione1
        If M1 > E15Z Then
            Call MessageDialogs.ShowLevelMessage(2, 3)
            OK = False
            Exit Sub
        End If
        If S1 > Rck Then
            Call MessageDialogs.ShowLevelMessage(2, 4)
            OK = False
            Exit Sub
        End If
        ' An offset step discards the layout search and repeats it from CS=1 at the new distance.
        kCls = kCls + 0.125
        Dalpha = Dalpha + 0.125
        If kCls >= 0.5 OrElse Dalpha >= 0.5 Then
            Call MessageDialogs.ShowLevelMessage(2, 5)
            OK = False
            Exit Sub
        End If
        GoTo RipasseVerticale
EsciSottoIlSole1:
        ' The passing area is kept because Ea is overwritten by the second support loop. Ea1
        ' and Ea2 feed the final solves.
        Ea1 = Ea
        ' These diameters come from the passing CS layout. A zero value selects the missing-group
        ' case in the distance Select further down.
        E13Z2 = GetBarDiameter(GetSideBarArea(CS))
        E15Z2 = GetBarDiameter(GetStirrupBarArea(CS))
        _resultBoxes(19).Valore = E13Z2
        _resultBoxes(20).Valore = E15Z2
RipasseVerticale2:
        ' This mirrors the first support's Gys, using Bw11 and Dalpha.
        Gys = -Bw11 * 100 - 0.5 * (G2 / 100) * (Dalpha * 100) ^ 2 + E17Z * (Dalpha * 100)
        ' This loop mirrors the CS loop for the second support. It shows messages 6 and 7 in place
        ' of 3 and 4.
        EssonoMiseLo = 1
RipasseSezione2:
        Ea = xO * GetStirrupBarArea(EssonoMiseLo) + xO * GetSideBarArea(EssonoMiseLo)
        Bf(1) = V0
        Bf(2) = V0
        Bf(3) = V0
        Bf(4) = Lh
        Bf(5) = 0
        Bf(6) = 0
        Bf(7) = Ea
        Bf(8) = RapP2
        Bf(9) = 0
        Bf(10) = 0
        Bf(11) = 0
        Bf(12) = 0
        Bf(13) = 0
        Bf(14) = 0
        Bf(15) = 0
        Bf(16) = 0
        Bf(17) = 0
        Bf(18) = 0
        Bf(19) = LiB0
        Bf(20) = Lh3
        Bf(21) = LoB0
        Bf(22) = Lh2
        Bf(23) = -Bw11 * 100
        Bf(24) = 1
        Bf(25) = 0
        Call BeamSectionSolver.SolveCompositeSection(Bf, E18)
        M1 = Abs(E18(3))
        S1 = E18(12)

        Bf(1) = V0
        Bf(2) = TauO
        Bf(3) = TauO
        Bf(4) = Lh
        Bf(5) = luce
        Bf(6) = 0
        Bf(7) = Ea
        Bf(8) = RapP2
        Bf(9) = 0
        Bf(10) = 0
        Bf(11) = 0
        Bf(12) = 0
        Bf(13) = 0
        Bf(14) = 0
        Bf(15) = 0
        Bf(16) = 0
        Bf(17) = 0
        Bf(18) = 0
        Bf(19) = LiB0
        Bf(20) = Lh3
        Bf(21) = LoB0
        Bf(22) = Lh2
        Bf(23) = Gys
        Bf(24) = 1
        Bf(25) = 0
        Call BeamSectionSolver.SolveCompositeSection(Bf, E18)
        M2 = Abs(E18(3))
        S2 = E18(12)
        ' G8Z plays the same role for G_3 that G7Z plays for G_2.
        G8Z = E18(1)
        If M1 <= E15Z AndAlso S1 <= Rck AndAlso M2 <= E15Z AndAlso S2 <= Rck Then
            GoTo EsciSottoIlSole2
        End If
        EssonoMiseLo = EssonoMiseLo + 1
        If EssonoMiseLo <> 15 Then GoTo RipasseSezione2
        If M1 > E15Z Then
            Call MessageDialogs.ShowLevelMessage(2, 6)
            OK = False
            Exit Sub
        End If
        If S1 > Rck Then
            Call MessageDialogs.ShowLevelMessage(2, 7)
            OK = False
            Exit Sub
        End If
        ' kCls advances here too, even though the first support has already passed. The kCls used
        ' later for G_2, the display solves and box 30 includes these steps.
        Dalpha = Dalpha + 0.125
        kCls = kCls + 0.125
        If kCls >= 0.5 OrElse Dalpha >= 0.5 Then
            Call MessageDialogs.ShowLevelMessage(2, 5)
            OK = False
            Exit Sub
        End If
        GoTo RipasseVerticale2
EsciSottoIlSole2:
        ' Ea2 keeps the second support's passing area for the display solves.
        Ea2 = Ea
        E13Z22 = GetBarDiameter(GetSideBarArea(EssonoMiseLo))
        E15Z22 = GetBarDiameter(GetStirrupBarArea(EssonoMiseLo))
        _resultBoxes(21).Valore = E13Z22
        _resultBoxes(22).Valore = E15Z22
        ' For example, E17Z=12.6, G2=6, kCls=0.025, TauO=12, G7Z=5, RapP2=4 and Lh=20 give 12.525
        ' / (12·(1+10)) = 12.525/132 ≈ 0.095.
        G_2 = (E17Z - G2 * kCls / 2) / (TauO * (G7Z - RapP2 + 2 * (Lh - G7Z) / 3))
        G_3 = (E17Z - G2 * Dalpha / 2) / (TauO * (G8Z - RapP2 + 2 * (Lh - G8Z) / 3))
        If G_3 > G_2 Then Call NumberFormatter.Swap(G_2, G_3)
        ' Only G_2 is compared against the grade limit and written to box 5. On failure, the
        ' offsets advance by 0.125 until the limit passes or 0.5 is reached.
        If G_2 <= NumberFormatter.GetClassProperties(GradeCombo.Text, 0).Tau0 Then
            _resultBoxes(5).Valore = NumberFormatter.RoundValue(G_2, 2)
        Else
' This retry recomputes G_2 and G_3 from the G7Z and G8Z already found. The sections are not
' re-solved at the new offsets.
RipasseVerticale1:
            kCls = kCls + 0.125
            Dalpha = Dalpha + 0.125
            If kCls >= 0.5 OrElse Dalpha >= 0.5 Then
                Call MessageDialogs.ShowLevelMessage(2, 8)
                OK = False
                Exit Sub
            End If
            G_2 = (E17Z - G2 * kCls / 2) / (TauO * (G7Z - RapP2 + 2 * (Lh - G7Z) / 3))
            G_3 = (E17Z - G2 * Dalpha / 2) / (TauO * (G8Z - RapP2 + 2 * (Lh - G8Z) / 3))
            If G_3 > G_2 Then Call NumberFormatter.Swap(G_2, G_3)
            If G_2 <= NumberFormatter.GetClassProperties(GradeCombo.Text, 0).Tau0 Then
                _resultBoxes(5).Valore = NumberFormatter.RoundValue(G_2, 2)
            Else
                GoTo RipasseVerticale1
            End If
        End If
        ' The four display solves repeat the support and offset solves with Ea1 and Ea2, using the
        ' final kCls and Dalpha. Their results go to boxes 6 to 13.
        Bf(1) = V0
        Bf(2) = V0
        Bf(3) = V0
        Bf(4) = Lh
        Bf(5) = 0
        Bf(6) = 0
        Bf(7) = Ea1
        Bf(8) = RapP2
        Bf(9) = 0
        Bf(10) = 0
        Bf(11) = 0
        Bf(12) = 0
        Bf(13) = 0
        Bf(14) = 0
        Bf(15) = 0
        Bf(16) = 0
        Bf(17) = 0
        Bf(18) = 0
        Bf(19) = LiB0
        Bf(20) = Lh3
        Bf(21) = LoB0
        Bf(22) = Lh2
        Bf(23) = -Bw03 * 100
        Bf(24) = 1
        Bf(25) = 0
        Call BeamSectionSolver.SolveCompositeSection(Bf, E18)
        ' Sigma1 is the support stress passed to ComputeBarSpacing for the first support's
        ' distances.
        Sigma1 = E18(12)
        _resultBoxes(6).Valore = NumberFormatter.RoundValue(E18(12), 2)
        _resultBoxes(7).Valore = NumberFormatter.RoundValue(Abs(E18(3)), 2)

        Bf(1) = V0
        Bf(2) = TauO
        Bf(3) = TauO
        Bf(4) = Lh
        Bf(5) = luce
        Bf(6) = 0
        Bf(7) = Ea1
        Bf(8) = RapP2
        Bf(9) = 0
        Bf(10) = 0
        Bf(11) = 0
        Bf(12) = 0
        Bf(13) = 0
        Bf(14) = 0
        Bf(15) = 0
        Bf(16) = 0
        Bf(17) = 0
        Bf(18) = 0
        Bf(19) = LiB0
        Bf(20) = Lh3
        Bf(21) = LoB0
        Bf(22) = Lh2
        ' This is the same expression as Gys, evaluated at the final kCls.
        Bf(23) = -Bw03 * 100 - 0.5 * (G2 / 100) * (kCls * 100) ^ 2 + E17Z * (kCls * 100)
        Bf(24) = 1
        Bf(25) = 0
        Call BeamSectionSolver.SolveCompositeSection(Bf, E18)
        G7Z = E18(1)
        _resultBoxes(8).Valore = NumberFormatter.RoundValue(E18(12), 2)
        _resultBoxes(9).Valore = NumberFormatter.RoundValue(Abs(E18(3)), 2)

        Bf(1) = V0
        Bf(2) = V0
        Bf(3) = V0
        Bf(4) = Lh
        Bf(5) = 0
        Bf(6) = 0
        Bf(7) = Ea2
        Bf(8) = RapP2
        Bf(9) = 0
        Bf(10) = 0
        Bf(11) = 0
        Bf(12) = 0
        Bf(13) = 0
        Bf(14) = 0
        Bf(15) = 0
        Bf(16) = 0
        Bf(17) = 0
        Bf(18) = 0
        Bf(19) = LiB0
        Bf(20) = Lh3
        Bf(21) = LoB0
        Bf(22) = Lh2
        Bf(23) = -Bw11 * 100
        Bf(24) = 1
        Bf(25) = 0
        Call BeamSectionSolver.SolveCompositeSection(Bf, E18)
        ' Sigma2 plays the same role for the second support.
        Sigma2 = E18(12)
        _resultBoxes(10).Valore = NumberFormatter.RoundValue(E18(12), 2)
        _resultBoxes(11).Valore = NumberFormatter.RoundValue(Abs(E18(3)), 2)

        Bf(1) = V0
        Bf(2) = TauO
        Bf(3) = TauO
        Bf(4) = Lh
        Bf(5) = luce
        Bf(6) = 0
        Bf(7) = Ea2
        Bf(8) = RapP2
        Bf(9) = 0
        Bf(10) = 0
        Bf(11) = 0
        Bf(12) = 0
        Bf(13) = 0
        Bf(14) = 0
        Bf(15) = 0
        Bf(16) = 0
        Bf(17) = 0
        Bf(18) = 0
        Bf(19) = LiB0
        Bf(20) = Lh3
        Bf(21) = LoB0
        Bf(22) = Lh2
        Bf(23) = -Bw11 * 100 - 0.5 * (G2 / 100) * (Dalpha * 100) ^ 2 + E17Z * (Dalpha * 100)
        Bf(24) = 1
        Bf(25) = 0
        Call BeamSectionSolver.SolveCompositeSection(Bf, E18)
        G8Z = E18(1)
        _resultBoxes(12).Valore = NumberFormatter.RoundValue(E18(12), 2)
        _resultBoxes(13).Valore = NumberFormatter.RoundValue(Abs(E18(3)), 2)

        ' This is the smaller root of G2·x²/2 − E17Z·x + Bw03 = 0. For example, E17Z=12.6,
        ' G2=6, Bw03=8.82 gives (12.6 − √52.92)/6 ≈ 0.888. If E17Z² < 2·G2·Bw03, Sqrt returns
        ' NaN and the result is NaN.
        E12Z = (E17Z - Sqrt(E17Z ^ 2 - 2 * G2 * Bw03)) / G2
        E12Z = NumberFormatter.RoundUp(E12Z, 5, 2, 1)
        ' Key 1 means only the side diameter is present, 2 only the stirrup diameter, and 3 both.
        ' Key 0 has no case, so DistSup and DistInf stay at their initial 0 and the cached fields
        ' are not written.
        Select Case -1 * CShort(E13Z2 <> 0) - 2 * CShort(E15Z2 <> 0)
            Case 1
                _cachedValue1 = 0
                DistSup = 0
                ' Besides being summed into the distance, the spacing is stored in a field.
                _cachedValue2 = ComputeBarSpacing(E13Z2, Sigma1, 0.5 * E8Z2)
                DistInf = E12Z + _cachedValue2 + ComputeMinimumCover(E13Z2)
            Case 2
                _cachedValue2 = 0
                DistInf = 0
                _cachedValue1 = ComputeBarSpacing(E15Z2, Sigma1, 0.5 * E8Z2)
                DistSup = E12Z + _cachedValue1 + ComputeMinimumCover(E15Z2)
            Case 3
                _cachedValue1 = ComputeBarSpacing(E15Z2, Sigma1, 0.5 * E8Z2)
                DistSup = E12Z + _cachedValue1 + ComputeMinimumCover(E15Z2)
                ' The support moment is reduced by the stirrup contribution
                ' 0.8·Lh·area·Rck·0.01 before the root is taken again.
                Bw03r = Bw03 - 0.8 * Lh * xO * GetStirrupBarArea(CS) * Rck * 0.01
                ' This is the same root with the reduced moment. For G2 > 0 it is negative exactly
                ' when Bw03r is negative, and that is the case the next line catches.
                E9Z = (E17Z - Sqrt(E17Z ^ 2 - 2 * G2 * Bw03r)) / G2
                ' A negative root falls back to the current offset kCls.
                If E9Z < 0 Then E9Z = kCls
                E9Z = NumberFormatter.RoundUp(E9Z, 5, 2, 1)
                ' xO appears in both the numerator and the denominator, so it cancels. For
                ' example, diameter 1.2, stirrup area 0.5, side area 0.5, Rck 2000 and E8Z2 15
                ' give 1.2/30 = 0.04.
                FiZ = E13Z2 * xO * GetStirrupBarArea(CS) * Rck * 0.001
                FiZ = FiZ / (2 * E8Z2 * xO * (GetStirrupBarArea(CS) + GetSideBarArea(CS)))
                FiZ = NumberFormatter.RoundUp(FiZ, 5, 2, 1)
                _cachedValue2 = ComputeBarSpacing(E13Z2, Sigma1, 0.5 * E8Z2)
                DistInf = E9Z + _cachedValue2 + FiZ
        End Select
        _resultBoxes(27).Valore = NumberFormatter.RoundValue(DistSup, 2)
        _resultBoxes(26).Valore = NumberFormatter.RoundValue(DistInf, 2)
        ' The second support uses Bw11 in the same root.
        E12Z = (E17Z - Sqrt(E17Z ^ 2 - 2 * G2 * Bw11)) / G2
        E12Z = NumberFormatter.RoundUp(E12Z, 5, 2, 1)
        ' The reset keeps the first support's distances from carrying over when the key below is
        ' 0.
        DistSup = 0
        DistInf = 0
        Select Case -1 * CShort(E13Z22 <> 0) - 2 * CShort(E15Z22 <> 0)
            Case 1
                _cachedValue3 = 0
                DistSup = 0
                _cachedValue4 = ComputeBarSpacing(E13Z22, Sigma2, 0.5 * E8Z2)
                DistInf = E12Z + _cachedValue4 + ComputeMinimumCover(E13Z22)
            Case 2
                _cachedValue4 = 0
                DistInf = 0
                _cachedValue3 = ComputeBarSpacing(E15Z22, Sigma2, 0.5 * E8Z2)
                DistSup = E12Z + _cachedValue3 + ComputeMinimumCover(E15Z22)
            Case 3
                _cachedValue3 = ComputeBarSpacing(E15Z22, Sigma2, 0.5 * E8Z2)
                DistSup = E12Z + _cachedValue3 + ComputeMinimumCover(E15Z22)
                ' This mirrors the first support's reduction, using the EssonoMiseLo layout's
                ' stirrup area.
                Bw11r = Bw11 - 0.8 * Lh * xO * GetStirrupBarArea(EssonoMiseLo) * Rck * 0.01
                E9Z = (E17Z - Sqrt(E17Z ^ 2 - 2 * G2 * Bw11r)) / G2
                ' This is the fallback to Dalpha, matching the kCls fallback for the first
                ' support.
                If E9Z < 0 Then E9Z = Dalpha
                E9Z = NumberFormatter.RoundUp(E9Z, 5, 2, 1)
                FiZ = E13Z22 * xO * GetStirrupBarArea(EssonoMiseLo) * Rck * 0.001
                FiZ = FiZ / (2 * E8Z2 * xO * (GetStirrupBarArea(EssonoMiseLo) + GetSideBarArea(EssonoMiseLo)))
                FiZ = NumberFormatter.RoundUp(FiZ, 5, 2, 1)
                _cachedValue4 = ComputeBarSpacing(E13Z22, Sigma2, 0.5 * E8Z2)
                DistInf = E9Z + _cachedValue4 + FiZ
        End Select
        _resultBoxes(29).Valore = NumberFormatter.RoundValue(DistSup, 2)
        _resultBoxes(28).Valore = NumberFormatter.RoundValue(DistInf, 2)
        ' When both offsets are zero, no rounding is needed and the raw values are shown.
        If kCls <> 0 OrElse Dalpha <> 0 Then
            _resultBoxes(30).Valore = NumberFormatter.RoundValue(kCls, 3)
            _resultBoxes(31).Valore = NumberFormatter.RoundValue(Dalpha, 3)
        Else
            _resultBoxes(30).Valore = kCls
            _resultBoxes(31).Valore = Dalpha
        End If
    End Sub
End Class
