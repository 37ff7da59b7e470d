' Builds a design report for a continuous member of SpanCount spans, with an optional cantilever
' at each end. It reads geometry, loads and material choices from the form and forms n3 load
' patterns. It solves the support moments from a three-moment system, then sizes bars and widened
' zones near the supports by calling ComputeCubicSection and ComputeSectionResponse in loops until
' stress and shear limits hold. The support moments dN feed every later step, span bars must be
' chosen before support and cantilever bars, and those bars in turn set the bar lengths. All
' output goes through Print/PrintLine to OutputFile inside Try/Finally, after which Shell opens
' the report.
Imports Formatting

Partial Public NotInheritable Class SolaiUNIC_TA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns early, with a message box and before any file is opened, when the span count or a
    ''' span length is zero. Every array is used from index 1: spans use j, supports k (support j is
    ''' the left end of span j, support j + 1 its right end) and load cases i. Results live in
    ''' locals, so only class fields such as _spanLengthValue, _loadValueA, _loadValueB and
    ''' OutputFile keep values written here.
    ''' </summary>
    Private Sub GenerateReport()
        Dim areaA0, areaA, areaBase, areaSx, areaDx, areaB, areaB0, tmp, dummy, kv_c, kh_c, kv_t, kh_t, mFlett As Double
        ' Static, so the count persists between calls on the same form instance. Only the value 1
        ' creates a fresh report file with its title line; later calls append to it.
        Static runCount As Short
        Dim tMax, tMin, xCls, Xx_AN As Double
        Dim V4C(7), Rbal_TA(7), V8(7), V9(7), areaNodo(7), areaFerro(6), areaTot(7), areaInf(6), areaMancante(7) As Double
        Dim k As Short
        Dim areaTmp As Double
        ' Scratch row buffer for printed rows and for most FindExtremes calls. Each use refills
        ' only the first SpanCount, SupportCount, n3 or 2 entries, so the entries after them keep
        ' older values, and n3 and SupportCount must fit in its 10 slots.
        Dim vet(10) As Double
        Dim mR_AlC_Bil(10, 10) As Double
        Dim x6, sigLim2, t1, sigLim As Double
        Dim j As Short
        Dim eta, Eta_S, Eta_SN As Double
        Dim i, y4 As Short
        Dim diam1(6), diam2(6), diamInf(6), diamNodoFin(7), diamSbalzo1(2) As Double
        Dim y3 As Double
        Dim diamNodo(7), diamSbalzo2(2), lng_efficaC(6) As Double
        Dim n_P, n_M As Short
        Dim mezza_pignaT(6) As Double
        Dim t_Tot As Double
        Dim snE(2) As Double
        Dim s, hSbalzo As Double
        Dim ssE(2) As Double
        Dim m As Short
        Dim x0 As Double
        Dim kk As Short
        Dim areaSbalzo(2), pE(2), lungSbalzo2(2), PmE(2), mSbalzo(2), sigFSbalzo(2), sigFSbalzo2(2), sigCSbalzo(2), sigCSbalzo2(2), incrSbalzo(2), tauSbalzo(2), tauSbalzo2(2), PtE(2), vSbalzo(2), resSbalzo(2) As Double
        Dim Mtu_D(6), ixq(7), luceCalcolo(6), lungFerroSbalzo(2), WDT(6), luceNetta(6), lng(6), FLTD_ton(6), ripDx(6), y0E(6), W5BW(6), WDT5(6) As Double
        Dim dN(7, 8) As Double
        Dim mNodo(7) As Double
        Dim mEd_1, mCls_Max As Double
        Dim mzeV4_rito(6, 8) As Double
        Dim mAppSx1(6), mAppSx2(6), mAppDx1(6), mAppDx2(6), mMaxPos(6) As Double
        Dim mResist(6, 2) As Double
        Dim mCampata(6) As Double
        Dim mResistSbalzo(6, 2) As Double
        Dim mMax(6) As Double
        Dim n_esamina_max, n3 As Short
        Dim nTent As Double
        Dim diamDx(7), diamSx(7) As Double
        Dim lungFerri(6, 4), lungFerriInf(6, 2), lungFerriNodo(7, 2), lungFerriEstr(7, 2) As Double
        Dim u5(6), v5(6) As Double
        Dim arE(6, 8) As Double
        Dim poE(2), reE(2), hE(2) As Double
        Dim Rot_Ct(5, 5) As Double
        Dim sigFDx1(6), sigFSx1(6), sigFDx2(6), sigFSx2(6), sigFNodo(7) As Double
        Dim Raper As Double
        Dim sigFInf(6), sigF(6) As Double
        Dim idxS As Short
        Dim sigCDx1(6), sigCSx1(6), sigCDx2(6), sigCSx2(6), sigCNodo(7) As Double
        Dim sig_c, sig_clc As Double
        Dim sigCInf(6), sigC(6), Kx_Max(10) As Double
        Dim tauAdm, Ec_sle, T_adm_Max_TA As Double
        Dim tauSx(10), tauSxBil(10), tauDx(10), tauDxBil(10) As Double
        Dim m4Dx(6, 8) As Double
        Dim testo As String
        Dim p(5, 8) As Double
        Dim vSx(10), vDx(10) As Double
        Dim m4(6, 8) As Double
        Dim Ro_App_L, y1, Xsupply As Double
        Dim Area_Ct(6) As Double
        ' Left unsized on purpose: they are ReDim'd to (SpanCount, n3) only when the cut-off
        ' points are solved near the end, and that ReDim discards any earlier contents.
        Dim xSx(,), xDx(,) As Double
        Dim dist_AN_S As Double
        Dim lSx(6), lDx(6), gam(6) As Double
        Dim DMuS As Double
        Dim mResCls As Double

        ' Layout fields are reset on every run before anything is printed, and the separator lines
        ' at the end are built from MarginLeft, ColumnWidth, ColumnGap, CellPadding and RowOffset.
        ' ColumnStep is derived from them: 8 + 6 + 4 + 6 = 24.
        _cellWidth = 10
        _cellGap = 10
        _baseX = 40
        MarginLeft = 26
        ColumnWidth = 6
        ColumnGap = 4
        CellPadding = 6
        RowOffset = 8
        ColumnStep = RowOffset + ColumnWidth + ColumnGap + CellPadding
        ' testo is loaded once and never reassigned in this method. Whether DIAMETRI runs, and
        ' whether the Select Case testo block that sets u5/v5 runs, depends only on how this
        ' string compares with the two strings looked up there.
        testo = StringTable.StringTable.GetString(376864)
        ' Section constants reused throughout. Moments and shears taken from the load cases are
        ' multiplied by x0 before they reach the section routines, and x0 * 100 = 40 is passed as
        ' their second argument. x6 = 8 and eta = 2 enter the section calls and lever arms such as
        ' 2 * t_Tot / 3 - eta + xCls / 3.
        x0 = 0.4
        x6 = 8
        eta = 2

        ' Many arrays are sized for at most 6 spans (lng(6), dN(7, 8), p(5, 8)). n3 =
        ' SpanCount + 2 must not exceed 8. A larger count goes out of array bounds.
        SpanCount = CShort(GetNumericField1().Valore)
        ' A zero span count stops here, so no later loop sees n_esamina_max = -1. CShort rounds a
        ' fractional entry to the nearest integer, taking the even one at .5, so 2.5 becomes 2 and
        ' 3.5 becomes 4.
        If SpanCount = 0 Then
            MsgBox(StringTable.StringTable.GetString(376870), MsgBoxStyle.Exclamation, StringTable.StringTable.GetString(376980))
            Exit Sub
        End If
        ' SupportCount is the number of supports, n_esamina_max the number of interior supports,
        ' and n3 the number of load cases (three patterns plus one per interior support). For
        ' example, SpanCount = 3 gives 4 supports, 2 unknown moments and 5 cases.
        SupportCount = SpanCount + 1
        n_esamina_max = SpanCount - 1
        n3 = 3 + n_esamina_max
        ' _seismicZone chooses, only in the final cantilever block, between two sets of
        ' SolveQuadratic coefficients built from hE, poE and reE.
        _seismicZone = GetRadioOptionB().Checked

        ' Support widths are in cm, and _widthBoxes must hold SpanCount + 1 entries. Lengths
        ' are in m. For example, L = 5 with supports of 30 and 40 gives lng_efficaC = 4.8 and
        ' luceNetta = 4.65.
        For j = 1 To SpanCount
            lng(j) = _lengthBoxes(j).Valore
            ixq(j) = _widthBoxes(j).Valore
            ' mezza_pignaT(j) is half the left support width in m. Sections measured from the left
            ' of a span start at this offset, while right-hand sections count back from
            ' lng_efficaC(j).
            mezza_pignaT(j) = _widthBoxes(j).Valore / 2 / 100
            lng_efficaC(j) = lng(j) - _widthBoxes(j + 1).Valore / 2 / 100
            luceNetta(j) = lng_efficaC(j) - mezza_pignaT(j)
        Next
        ' Checked before any moment is computed, because the three-moment terms, the shears and
        ' the span moments all divide by lng(j).
        For j = 1 To SpanCount
            If lng(j) = 0 Then
                MsgBox(StringTable.StringTable.GetString(377016), MsgBoxStyle.Exclamation, StringTable.StringTable.GetString(377130))
                Exit Sub
            End If
        Next
        ' The loop above stops at SpanCount, so the width of the last support, needed wherever
        ' supports 1..SupportCount are indexed, is copied here.
        ixq(SpanCount + 1) = _widthBoxes(SpanCount + 1).Valore

        ' gam(j) is 1 for every span, so each Area_Ct term in the three-moment system reduces to
        ' the plain span length.
        For j = 1 To SpanCount
            gam(j) = 1
        Next

        ' Every case first gets the loads of boxes 1 and 2 on all spans; the patterns below raise
        ' chosen spans to the sum of boxes 1 to 4. A span left out of a pattern therefore still
        ' carries the first two loads, never zero.
        For i = 1 To n3
            For j = 1 To SpanCount
                arE(j, i) = _loadBoxes(1).Valore + _loadBoxes(2).Valore
            Next
        Next
        ' Case 1 loads every span fully, while case 2 (odd spans) and case 3 (even spans)
        ' alternate. For SpanCount = 3, case 2 fully loads spans 1 and 3 and case 3 only span 2.
        For j = 1 To SpanCount
            arE(j, 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
        Next
        For j = 1 To SpanCount Step 2
            arE(j, 2) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
        Next
        For j = 2 To SpanCount Step 2
            arE(j, 3) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
        Next
        ' Case 3 + i - 1 belongs to interior support i. It loads both spans next to that
        ' support and every second span beyond them on each side. For example, with SpanCount
        ' = 4, case 4 (support 2) loads spans 1, 2 and 4.
        For i = 2 To SupportCount - 1
            k = i
            arE(k - 1, 3 + i - 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
            arE(k, 3 + i - 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
            For kk = k + 2 To SupportCount - 1 Step 2
                arE(kk, 3 + i - 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
            Next
            For kk = k - 3 To 1 Step -2
                arE(kk, 3 + i - 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
            Next
        Next

        ' Index 1 of each side array comes from _sdBoxes and index 2 from _ssBoxes. pE(idxS) is
        ' used as that side's length, and the checks on pE(idxS) <> 0 below treat zero as no
        ' cantilever on that side.
        pE(1) = _sdBoxes(1).Valore
        pE(2) = _ssBoxes(1).Valore
        hE(1) = _sdBoxes(2).Valore
        hE(2) = _ssBoxes(2).Valore
        poE(1) = _sdBoxes(3).Valore
        poE(2) = _ssBoxes(3).Valore
        reE(1) = _sdBoxes(4).Valore
        reE(2) = _ssBoxes(4).Valore
        ' Only the last two characters of each combo text are parsed, so the text must end in two
        ' digits. Shorter text makes Substring throw, and non-numeric text makes CDbl throw, both
        ' before the report file is opened.
        snE(1) = CDbl(cboTavellone_Sbalzo_S.Text.Substring(cboTavellone_Sbalzo_S.Text.Length - 2, 2))
        snE(2) = CDbl(cboTavellone_Sbalzo_D.Text.Substring(cboTavellone_Sbalzo_D.Text.Length - 2, 2))
        ssE(1) = CDbl(cboSolettina_Sbalzo_S.Text)
        ssE(2) = CDbl(cboSolettina_Sbalzo_D.Text)

        ' ComputeCantilever over the full length pE gives two end values per side: kv_t/kh_t for
        ' support 1 and kv_c/kh_c for support SupportCount. These become the known end moments of
        ' the continuous system. The PmE and PtE filled here are zeroed and recomputed in the
        ' cantilever block.
        ComputeCantilever(hE(1), poE(1), reE(1), pE(1), PmE(1), PtE(1), kv_t, kh_t)
        ComputeCantilever(hE(2), poE(2), reE(2), pE(2), PmE(2), PtE(2), kv_c, kh_c)

        ' The cboTipoDiCls and cboTipoDiFerro texts select the property rows giving tauAdm,
        ' Ec_sle, sig_c, sig_clc and Raper. The same lookups are repeated below wherever a value
        ' is needed again.
        tauAdm = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, 0).Tau0
        Ec_sle = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, 0).Ec
        sig_c = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, 0).SigmaC
        sig_clc = NumberFormatter.GetClassProperties(cboTipoDiCls.Text, 0).SigmaCThin
        Raper = NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).SigmaF

        ' Total depth is the two-digit tail of cboTavellone plus cboSolettina. For a text ending
        ' in 20 and a value of 4, t_Tot = 24 and s = 4, so the printed row t_Tot - s shows 20.
        t_Tot = CDbl(cboTavellone.Text.Substring(cboTavellone.Text.Length - 2, 2)) + CDbl(cboSolettina.Text)

        ' T_adm_Max_TA is 3 * Tau0 when the bar type's SigmaF exceeds 1600, otherwise 1.5 * Tau0.
        ' It is used only as the divisor in the length additions d·Raper/(4·T_adm_Max_TA)/1000.
        If NumberFormatter.GetIronProperties(cboTipoDiFerro.Text).SigmaF > 1600 Then
            T_adm_Max_TA = 3 * NumberFormatter.GetClassProperties(cboTipoDiCls.Text, 0).Tau0
        Else
            T_adm_Max_TA = 1.5 * NumberFormatter.GetClassProperties(cboTipoDiCls.Text, 0).Tau0
        End If
        s = CDbl(cboSolettina.Text)

        ' CShort(True) is -1, so side 1 contributes 1 and side 2 contributes 2. The result is 0
        ' for none, 1 for side 1 only, 2 for side 2 only and 3 for both; only its nonzero test is
        ' used.
        _cantileverSides = CShort(-1 * CShort(pE(1) <> 0) - 2 * CShort(pE(2) <> 0))

        ' The first run on this form instance opens the file for Output, which truncates it, and
        ' writes the title line. Later runs open the path from the other string with Append.
        ' FreeFile supplies the handle, and FileClose in Finally releases it.
        runCount += 1
        If runCount = 1 Then
            OutputFile = FreeFile()
            FileOpen(OutputFile, StringTable.StringTable.GetString(377166), OpenMode.Output)
            PrintLine(OutputFile, StringTable.StringTable.GetString(377196))
            PrintLine(OutputFile, "")
        Else
            OutputFile = FreeFile()
            FileOpen(OutputFile, StringTable.StringTable.GetString(377250), OpenMode.Append)
        End If
        ' From here Try/Finally closes the file even if a calculation throws. Errors in the
        ' parsing above happen before the file is opened, so no handle is left open by them.
        Try
        PrintLine(OutputFile, "")
        PrintLine(OutputFile, TAB(10), StringTable.StringTable.GetString(377280))
        PrintLine(OutputFile, "")
        PrintLine(OutputFile, "")
        Print(OutputFile, StringTable.StringTable.GetString(377312), TAB(40), "")

        ' Input echo: span lengths, support widths (one per support via PrintSupportRow), net
        ' spans, then the constant section rows built in vet.
        PrintHeader(False)
        Print(OutputFile, StringTable.StringTable.GetString(377376))
        PrintColumnTitles(False)

        Print(OutputFile, StringTable.StringTable.GetString(377440))
        PrintRow(lng, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(377520))
        PrintSupportRow(ixq, 0)
        Print(OutputFile, StringTable.StringTable.GetString(377600))
        PrintRow(luceNetta, -2, 0)

        Print(OutputFile, StringTable.StringTable.GetString(377680))
        ' The constant rows reuse vet with one value per span: x0 * 100 = 40, t_Tot - s, s and x6
        ' = 8. Each row is the same for every span.
        For j = 1 To SpanCount
            vet(j) = x0 * 100
        Next
        PrintRow(vet, 0, 0)

        Print(OutputFile, StringTable.StringTable.GetString(377760))
        For j = 1 To SpanCount
            vet(j) = t_Tot - s
        Next
        PrintRow(vet, 0, 0)

        Print(OutputFile, StringTable.StringTable.GetString(377840))
        For j = 1 To SpanCount
            vet(j) = s
        Next
        PrintRow(vet, 0, 0)

        Print(OutputFile, StringTable.StringTable.GetString(377920))
        For j = 1 To SpanCount
            vet(j) = x6
        Next
        PrintRow(vet, 0, 0)

        ' The cantilever input table is printed only when some side has a length. It ends with the
        ' end values kv and kh that feed the first and last rows of dN.
        If _cantileverSides <> 0 Then
            Print(OutputFile, StringTable.StringTable.GetString(378000), TAB(40), "")
            PrintCantileverHeader()

            Print(OutputFile, StringTable.StringTable.GetString(378064))
            PrintCantileverRow(pE, -2)
            Print(OutputFile, StringTable.StringTable.GetString(378144))
            PrintCantileverRow(hE, 0)
            Print(OutputFile, StringTable.StringTable.GetString(378224))
            PrintCantileverRow(poE, 0)
            Print(OutputFile, StringTable.StringTable.GetString(378304))
            PrintCantileverRow(reE, 0)

            Print(OutputFile, StringTable.StringTable.GetString(378384))
            For idxS = 1 To 2
                vet(idxS) = x0 * 100
            Next
            PrintCantileverRow(vet, 0)

            Print(OutputFile, StringTable.StringTable.GetString(378464))
            PrintCantileverRow(snE, 0)
            Print(OutputFile, StringTable.StringTable.GetString(378544))
            PrintCantileverRow(ssE, 0)

            Print(OutputFile, StringTable.StringTable.GetString(378624))
            For idxS = 1 To 2
                vet(idxS) = x6
            Next
            PrintCantileverRow(vet, 0)

            Print(OutputFile, StringTable.StringTable.GetString(378704))
            vet(1) = kv_t
            vet(2) = kv_c
            PrintCantileverRow(vet, -1)

            Print(OutputFile, StringTable.StringTable.GetString(378784))
            vet(1) = kh_t
            vet(2) = kh_c
            PrintCantileverRow(vet, -1)
        End If

        ' Load table: boxes 1 and 2 summed, then boxes 3 and 4 separately. After these comes one
        ' row per case with arE for every span; Str(i) puts a leading space before the case
        ' number.
        PrintLine(OutputFile, "")
        Print(OutputFile, StringTable.StringTable.GetString(378864), TAB(40), "")
        PrintHeader(False)
        PrintLine(OutputFile, StringTable.StringTable.GetString(378928))

        Print(OutputFile, StringTable.StringTable.GetString(378992))
        For j = 1 To SpanCount
            vet(j) = _loadBoxes(1).Valore + _loadBoxes(2).Valore
        Next
        PrintRow(vet, 0, 0)

        Print(OutputFile, StringTable.StringTable.GetString(379072))
        For j = 1 To SpanCount
            vet(j) = _loadBoxes(3).Valore
        Next
        PrintRow(vet, 0, 0)

        Print(OutputFile, StringTable.StringTable.GetString(379152))
        For j = 1 To SpanCount
            vet(j) = _loadBoxes(4).Valore
        Next
        PrintRow(vet, 0, 0)

        For i = 1 To n3
            Print(OutputFile, StringTable.StringTable.GetString(379232) & Str(i) & StringTable.StringTable.GetString(379290))
            For j = 1 To SpanCount
                vet(j) = arE(j, i)
            Next
            PrintRow(vet, 0, 1)
            PrintLine(OutputFile, "")
        Next
        PrintLine(OutputFile, "")

        ' With one span there is no unknown moment. dN(1, i) and dN(2, i) are the two end
        ' supports, taken from kv or kh with the same loaded/unloaded rule used for the multi-span
        ' cases.
        Select Case SpanCount
            Case 1
                dN(1, 1) = kv_t
                dN(2, 1) = kv_c
                dN(1, 2) = kh_t
                dN(2, 2) = kh_c
                dN(1, 3) = kv_t
                dN(2, 3) = kv_c
                ' An end whose value is zero, such as a side without cantilever, gets -arE·L²/16;
                ' for q = 10 and L = 4 that is -10. The multi-span branch does not apply this
                ' default.
                For i = 1 To n3
                    For k = 1 To 2
                        If dN(k, i) = 0 Then
                            dN(k, i) = -arE(1, i) * lng(1) ^ 2 / 16
                        End If
                    Next
                Next
            Case Else
                ' Three-moment system for the interior supports. Rot_Ct is symmetric and
                ' tridiagonal, with 2·(L_m + L_m+1) on the diagonal and L_m+1 beside it. p holds
                ' one right-hand column per load case, and both are zeroed first so that no value
                ' from a previous use remains.
                For m = 1 To n_esamina_max
                    Area_Ct(m) = 0
                    For kk = 1 To n_esamina_max
                        Rot_Ct(m, kk) = 0
                    Next
                Next
                Area_Ct(SpanCount) = 0

                For i = 1 To n3
                    For m = 1 To n_esamina_max
                        p(m, i) = 0
                        dN(m, i) = 0
                    Next
                Next
                For m = 1 To SpanCount
                    Area_Ct(m) = lng(m) / gam(m)
                Next
                For m = 1 To n_esamina_max
                    Rot_Ct(m, m) = 2 * (Area_Ct(m) + Area_Ct(m + 1))
                Next
                For m = 1 To SpanCount - 2
                    Rot_Ct(m, m + 1) = Area_Ct(m + 1)
                Next
                For m = 2 To n_esamina_max
                    Rot_Ct(m, m - 1) = Rot_Ct(m - 1, m)
                Next
                ' Area_Ct is reused: it now holds -L³/4 per span (gam = 1), for example -16 for L
                ' = 4, as the load-term coefficient.
                For m = 1 To SpanCount
                    Area_Ct(m) = -Area_Ct(m) * 0.25 * lng(m) ^ 2
                Next
                For i = 1 To n3
                    For m = 1 To n_esamina_max
                        ' p(m, i) = -(q_m·L_m³ + q_m+1·L_m+1³)/4. Two spans of 4 with q = 10 and
                        ' zero ends give Rot_Ct = 16 and p = -320, so the solved support moment is
                        ' -20 = -q·L²/8.
                        p(m, i) = Area_Ct(m) * arE(m, i) + Area_Ct(m + 1) * arE(m + 1, i)
                    Next
                Next
                ' Known end moments move to the right-hand side as L·M_end. Case 1 uses kv at both
                ' ends. From case 2 on, an end whose span carries the full load uses kh and one
                ' that does not uses kv. If boxes 3 and 4 sum to zero, every span equals case 1,
                ' so cases 4 onward use kh at both ends.
                p(1, 1) -= lng(1) / gam(1) * kv_t
                p(n_esamina_max, 1) -= lng(SpanCount) / gam(SpanCount) * kv_c
                p(1, 2) -= lng(1) / gam(1) * kh_t
                ' An odd SpanCount means the last span is odd-numbered, so case 2 loads it
                ' fully and case 3 leaves it unloaded.
                If SpanCount <> Int(SpanCount / 2) * 2 Then
                    p(n_esamina_max, 2) -= lng(SpanCount) / gam(SpanCount) * kh_c
                Else
                    p(n_esamina_max, 2) -= lng(SpanCount) / gam(SpanCount) * kv_c
                End If
                p(1, 3) -= lng(1) / gam(1) * kv_t
                If SpanCount <> Int(SpanCount / 2) * 2 Then
                    p(n_esamina_max, 3) -= lng(SpanCount) / gam(SpanCount) * kv_c
                Else
                    p(n_esamina_max, 3) -= lng(SpanCount) / gam(SpanCount) * kh_c
                End If
                For i = 4 To n3
                    If arE(1, i) <> arE(1, 1) Then
                        p(1, i) -= lng(1) / gam(1) * kv_t
                    Else
                        p(1, i) -= lng(1) / gam(1) * kh_t
                    End If
                    If arE(SpanCount, i) <> arE(SpanCount, 1) Then
                        p(n_esamina_max, i) -= lng(SpanCount) / gam(SpanCount) * kv_c
                    Else
                        p(n_esamina_max, i) -= lng(SpanCount) / gam(SpanCount) * kh_c
                    End If
                Next
                ' Solves Rot_Ct·M = p for all n3 columns together. Rot_Ct, as InvertMatrix leaves
                ' it, is multiplied by p, and the result goes into rows 1..n_esamina_max of dN.
                InvertMatrix(n_esamina_max, Rot_Ct)
                MultiplyMatrices(n_esamina_max, n_esamina_max, n3, Rot_Ct, p, dN)

                ' This shifts the solved moments down one row so that dN(k, i) becomes the
                ' moment at support k, for k = 1 to SupportCount. Row 1 is then free for the left
                ' end. The loop runs from the top down so that no value is overwritten before
                ' it is copied.
                For i = 1 To n3
                    For kk = n_esamina_max To 1 Step -1
                        dN(kk + 1, i) = dN(kk, i)
                    Next
                Next
                ' After the shift, row 1 and row n_esamina_max + 2 (= SupportCount) receive the
                ' end moments. They use the same kv/kh choice that was moved into p, so dN matches
                ' the system just solved.
                dN(1, 1) = kv_t
                dN(n_esamina_max + 2, 1) = kv_c
                dN(1, 2) = kh_t
                If SpanCount <> Int(SpanCount / 2) * 2 Then
                    dN(n_esamina_max + 2, 2) = kh_c
                Else
                    dN(n_esamina_max + 2, 2) = kv_c
                End If
                dN(1, 3) = kv_t
                If SpanCount <> Int(SpanCount / 2) * 2 Then
                    dN(n_esamina_max + 2, 3) = kv_c
                Else
                    dN(n_esamina_max + 2, 3) = kh_c
                End If
                For i = 4 To n3
                    If arE(1, i) <> arE(1, 1) Then
                        dN(1, i) = kv_t
                    Else
                        dN(1, i) = kh_t
                    End If
                    If arE(SpanCount, i) <> arE(SpanCount, 1) Then
                        dN(n_esamina_max + 2, i) = kv_c
                    Else
                        dN(n_esamina_max + 2, i) = kh_c
                    End If
                Next
        End Select

        ' Per span and case, m4 is the shear at the left end, qL/2 - (M_left - M_right)/L, and
        ' m4Dx = m4 - qL is the shear at the right end. For L = 4, q = 10, M_left = 0 and M_right
        ' = -20: m4 = 15 and m4Dx = -25.
        For i = 1 To n3
            For j = 1 To SpanCount
                tmp = arE(j, i)
                m4(j, i) = tmp * lng(j) / 2 - (dN(j, i) - dN(j + 1, i)) / lng(j)
                m4Dx(j, i) = m4(j, i) - tmp * lng(j)
                ' The span moment is taken where the shear vanishes, x = m4/q from the left,
                ' giving M = M_left + m4·x/2; in the example x = 1.5 and M = 11.25. The midspan
                ' value qL²/8 + (M_left + M_right)/2 is used instead when m4 is negative, when x
                ' lies beyond the span, or when the result is negative.
                Select Case m4(j, i)
                    Case Is < 0
                        mzeV4_rito(j, i) = tmp * lng(j) ^ 2 / 8 + dN(j, i) / 2 + dN(j + 1, i) / 2
                    Case Else
                        dist_AN_S = m4(j, i) / tmp
                        If dist_AN_S > lng(j) Then
                            mzeV4_rito(j, i) = tmp * lng(j) ^ 2 / 8 + dN(j, i) / 2 + dN(j + 1, i) / 2
                        Else
                            mzeV4_rito(j, i) = m4(j, i) * dist_AN_S / 2 + dN(j, i)
                            If mzeV4_rito(j, i) < 0 Then
                                mzeV4_rito(j, i) = tmp * lng(j) ^ 2 / 8 + dN(j, i) / 2 + dN(j + 1, i) / 2
                            End If
                        End If
                End Select
            Next
        Next
        For j = 1 To SpanCount
            For i = 1 To n3
                vet(i) = mzeV4_rito(j, i)
            Next
            ' FindExtremes scans the first n3 entries of vet. Here the lower extreme of the span
            ' moments over all cases goes to mMaxPos(j) and the upper one is discarded in tmp.
            ' Exactly 0 later skips the extra bars of that span.
            NumberFormatter.FindExtremes(vet, n3, tmp, mMaxPos(j), _zoneCode, _zoneCode)
        Next

        ' Result tables, one row per case: support moments (SupportCount values), left shears m4,
        ' right shears m4Dx and span moments. None of these rows is scaled by x0.
        Print(OutputFile, StringTable.StringTable.GetString(379312), TAB(40), "")
        PrintColumnTitles(False)
        PrintLine(OutputFile, StringTable.StringTable.GetString(379352))
        For i = 1 To n3
            Print(OutputFile, StringTable.StringTable.GetString(379416) & Str(i) & StringTable.StringTable.GetString(379474))
            For k = 1 To SupportCount
                vet(k) = dN(k, i)
            Next
            PrintSupportRow(vet, -1)
        Next
        PrintLine(OutputFile, "")

        Print(OutputFile, StringTable.StringTable.GetString(379496), TAB(40), "")
        PrintHeader(False)
        PrintLine(OutputFile, StringTable.StringTable.GetString(379542))
        For i = 1 To n3
            Print(OutputFile, StringTable.StringTable.GetString(379606) & Str(i) & StringTable.StringTable.GetString(379664))
            For j = 1 To SpanCount
                vet(j) = m4(j, i)
            Next
            PrintRow(vet, -1, 0)
        Next
        PrintLine(OutputFile, "")

        Print(OutputFile, StringTable.StringTable.GetString(379686), TAB(40), "")
        PrintHeader(False)
        PrintLine(OutputFile, StringTable.StringTable.GetString(379732))
        For i = 1 To n3
            Print(OutputFile, StringTable.StringTable.GetString(379796) & Str(i) & StringTable.StringTable.GetString(379854))
            For j = 1 To SpanCount
                vet(j) = m4Dx(j, i)
            Next
            PrintRow(vet, -1, 0)
        Next
        PrintLine(OutputFile, "")

        Print(OutputFile, StringTable.StringTable.GetString(379876), TAB(40), "")
        PrintHeader(False)
        PrintLine(OutputFile, StringTable.StringTable.GetString(379946))
        For i = 1 To n3
            Print(OutputFile, StringTable.StringTable.GetString(380010) & Str(i) & StringTable.StringTable.GetString(380068))
            For j = 1 To SpanCount
                vet(j) = mzeV4_rito(j, i)
            Next
            PrintRow(vet, -1, 0)
        Next

        ' Support moments are reduced before the span design: a support wider than 50 cm keeps 75
        ' %, otherwise 85 %. Eta_SN applies to the left support of span j and Eta_S to the right
        ' one.
        For j = 1 To SpanCount
            If ixq(j) <= 50 Then
                Eta_SN = 0.85
            Else
                Eta_SN = 0.75
            End If
            If ixq(j + 1) <= 50 Then
                Eta_S = 0.85
            Else
                Eta_S = 0.75
            End If

            For i = 1 To n3
                ' With reduced ends, Ro_App_L is the left reaction and Xx_AN = Ro_App_L/q is its
                ' zero-shear point. In the earlier example with both factors 0.85: Ro_App_L = 20 -
                ' (0 + 17)/4 = 15.75, Xx_AN = 1.575 and mEd_1 = 15.75²/20 = 12.40.
                Ro_App_L = arE(j, i) * lng(j) / 2 - (Eta_SN * dN(j, i) - Eta_S * dN(j + 1, i)) / lng(j)
                Xx_AN = Ro_App_L / arE(j, i)
                If Xx_AN > 0 AndAlso Xx_AN < lng(j) Then
                    mEd_1 = Ro_App_L ^ 2 / (2 * arE(j, i)) + Eta_SN * dN(j, i)
                    ' The computed moment is compared with a minimum q·L²/c, with c from
                    ' MomentCoefficient(L); the first and last spans use c - 1, a smaller divisor.
                    ' When the minimum governs, or the zero-shear point falls outside the span,
                    ' Xx_AN is reset to L/2.
                    If j = 1 OrElse j = SpanCount Then
                        mCls_Max = arE(j, i) * lng(j) ^ 2 / (MomentCoefficient(lng(j)) - 1)
                    Else
                        mCls_Max = arE(j, i) * lng(j) ^ 2 / MomentCoefficient(lng(j))
                    End If
                    If mEd_1 > mCls_Max Then
                        mR_AlC_Bil(j, i) = mEd_1
                    Else
                        mR_AlC_Bil(j, i) = mCls_Max
                        Xx_AN = lng(j) / 2
                    End If
                Else
                    If j = 1 OrElse j = SpanCount Then
                        mR_AlC_Bil(j, i) = arE(j, i) * lng(j) ^ 2 / (MomentCoefficient(lng(j)) - 1)
                    Else
                        mR_AlC_Bil(j, i) = arE(j, i) * lng(j) ^ 2 / MomentCoefficient(lng(j))
                    End If
                    Xx_AN = lng(j) / 2
                End If
            Next

            ' Xx_AN leaves the case loop holding the value from the last case, i = n3. That value
            ' is the one the u5/v5 distances below use.
            For i = 1 To n3
                vet(i) = mR_AlC_Bil(j, i)
            Next
            ' mMax(j) is the upper extreme of the design moments over all cases, then scaled by x0
            ' in place; tmp takes the unused lower extreme.
            NumberFormatter.FindExtremes(vet, n3, mMax(j), tmp, _zoneCode, _zoneCode)
            mMax(j) = mMax(j) * x0

            ' A top layer s thinner than 5 switches the compressive limit to sig_clc, but only for
            ' this main span sizing; the other section checks keep sig_c.
            If s < 5 Then
                tmp = sig_clc
            Else
                tmp = sig_c
            End If
            ' The last output areaB is the required area, and areaA is what DIAMETRI turns into
            ' diam1(j), diam2(j) and areaFerro(j). When DIAMETRI is skipped those stay 0, and the
            ' response below then uses areaFerro(j) = 0.
            ComputeCubicSection(x6, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, Raper, tmp, mMax(j) * 100, areaA, areaB)
            If testo = StringTable.StringTable.GetString(380090) Then
            Else
                DIAMETRI(areaA, diam1(j), diam2(j), areaFerro(j))
            End If

            ' sigF(j) and sigC(j) come back for the chosen bars. xCls from this call is reused in
            ' the lever arm of mResCls below.
            ComputeSectionResponse(x6, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaFerro(j), areaB, mMax(j) * 100, sigF(j), sigC(j), xCls)
            ' Inverts M = q·l²/8 for l using the first case's load; x0 cancels the scaling already
            ' applied to mMax. For mMax = 4.96 and q = 10: (8·496/(10·0.4))^0.5 = 31.5, which WDT
            ' later divides by 100.
            _spanLengthValue = (8 * mMax(j) * 100 / (arE(j, 1) * x0)) ^ 0.5
            Select Case testo
                Case StringTable.StringTable.GetString(380096)
                    ' WDT(j) takes the share d2/√(d1² + d2²) of _spanLengthValue, so two equal
                    ' diameters give 1/√2 of it.
                    WDT(j) = _spanLengthValue * (diam2(j) ^ 2 / (diam1(j) ^ 2 + diam2(j) ^ 2)) ^ 0.5 / 100
                    Mtu_D(j) = sigF(j) * diam2(j) * diam1(j) ^ 2 / ((diam1(j) ^ 2 + diam2(j) ^ 2) * 4000 * Ec_sle)
                    ' If the diam1 bar alone resists more than the design moment (Raper · area ·
                    ' lever arm, in the ×100 units), both distances are set to 0.2 · luceNetta.
                    ' For luceNetta = 4.65 that is 0.93.
                    mResCls = Raper * Area(diam1(j)) * (t_Tot - eta - xCls / 3)
                    If mResCls > mMax(j) * 100 Then
                        v5(j) = 0.2 * luceNetta(j)
                        u5(j) = 0.2 * luceNetta(j)
                    Else
                        ' u5 runs from Xx_AN towards the right end of lng_efficaC and v5 from
                        ' Xx_AN back past mezza_pignaT. Each is shortened by WDT/2, Mtu_D and
                        ' (t_Tot - 2·eta)/100, then capped at 0.2 · luceNetta.
                        u5(j) = lng_efficaC(j) - (Xx_AN + WDT(j) / 2 + Mtu_D(j) + (t_Tot - 2 * eta) / 100)
                        If u5(j) > 0.2 * luceNetta(j) Then
                            u5(j) = 0.2 * luceNetta(j)
                        End If
                        v5(j) = Xx_AN - WDT(j) / 2 - Mtu_D(j) - (t_Tot - 2 * eta) / 100 - mezza_pignaT(j)
                        If v5(j) > 0.2 * luceNetta(j) Then
                            v5(j) = 0.2 * luceNetta(j)
                        End If
                    End If
                    ' Rounded with RoundUp(…, 5, 2, 1), like every reported length. When testo
                    ' does not match the case string, u5 and v5 stay 0 for the span.
                    v5(j) = NumberFormatter.RoundUp(v5(j), 5, 2, 1)
                    u5(j) = NumberFormatter.RoundUp(u5(j), 5, 2, 1)
            End Select
        Next

        ' Spans whose lower moment extreme is exactly 0 get no extra bars and zero stresses.
        ' Otherwise mMaxPos is scaled by x0 in place, so the summary prints the scaled value.
        For j = 1 To SpanCount
            Select Case mMaxPos(j)
                Case 0
                    areaInf(j) = 0
                    sigFInf(j) = 0
                    sigCInf(j) = 0
                    diamInf(j) = 0
                Case Else
                    mMaxPos(j) *= x0
                    ' Sized with the plain sig_c limit, unlike the main span bars, which switch to
                    ' sig_clc for a thin top layer.
                    ComputeCubicSection(x6, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, Raper, sig_c, mMaxPos(j) * 100, areaA0, areaB0)
                    ' Below an area of 0.5, a fixed 8 with area 0.5 is used. Otherwise tmp =
                    ' floor(20·√(A/π)) is the floored diameter whose d²·π/400 equals A, raised to
                    ' the next even value (+2 if even, +1 if odd). A = 1.13 gives 11 → 12, and A =
                    ' 1.2 gives 12 → 14.
                    Select Case areaB0
                        Case Is < 0.5
                            diamInf(j) = 8
                            areaInf(j) = 0.5
                        Case Else
                            tmp = Int(Math.Sqrt(areaB0 / Math.PI) * 20)
                            If Int(tmp / 2) * 2 = tmp Then
                                diamInf(j) = tmp + 2
                            Else
                                diamInf(j) = tmp + 1
                            End If
                            areaInf(j) = Area(diamInf(j))
                    End Select
                    ComputeSectionResponse(x6, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaFerro(j), areaInf(j), mMaxPos(j) * 100, sigFInf(j), sigCInf(j), xCls)
                    ' mCampata(j) is the moment resisted by the chosen bars with lever arm
                    ' 2·t_Tot/3 - eta + xCls/3, divided by 100·x0 to return to the unscaled case
                    ' units of dN. The SolveQuadratic calls for cut-off points add it to dN.
                    mCampata(j) = Raper * areaInf(j) * (2 * t_Tot / 3 - eta + xCls / 3)
                    mCampata(j) /= 100 * x0
            End Select
        Next

        ' Widening near supports: y0E and WDT5 act at the left end, ripDx and W5BW at the right
        ' end. Both starts are half the remainder of luceNetta over 0.25 steps, so what lies
        ' between is whole steps; 4.65 gives 18 steps and a start of 0.075.
        For j = 1 To SpanCount
            WDT5(j) = 0
            nTent = 0
            Xsupply = (luceNetta(j) - Int(luceNetta(j) / 0.25) * 0.25) / 2
            ' Half a remainder stays under 0.125, so only values within 0.0001 of 0.125 are zeroed
            ' here.
            If Math.Abs(Xsupply) > 0.1249 Then
                Xsupply = 0
            End If
            y0E(j) = Xsupply
            For i = 1 To n3
                vet(i) = dN(j, i)
            Next
            ' Lower extreme of support j's moment over all cases, scaled by x0. When it is exactly
            ' 0, as at an end without cantilever, it defaults to -L²·q·40/14 using the first
            ' case's load.
            NumberFormatter.FindExtremes(vet, n3, dummy, mFlett, _zoneCode, _zoneCode)
            mFlett *= x0
            If mFlett = 0 Then
                mFlett = -lng(j) ^ 2 * arE(j, 1) * 40 / 14
            End If
            ' Required area areaSx at the support, with x0·100 in both width arguments and a floor
            ' of 0.79. areaBase, the area of the diam1 bar, serves as the first area in the checks
            ' that follow.
            ComputeCubicSection(x0 * 100, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, Raper, sig_c, mFlett * 100, areaA, areaSx)
            areaBase = Area(diam1(j))
            If areaSx < 0.79 Then
                areaSx = 0.79
            End If
            ' Moves the check section away from the left support until _loadValueA, the output
            ' compared with sig_c, falls below it. There is no pass limit; the loop ends only on
            ' that condition.
            Do
                y1 = mezza_pignaT(j) + y0E(j) + WDT5(j)
                nTent += 1
                For i = 1 To n3
                    vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                Next
                NumberFormatter.FindExtremes(vet, n3, dummy, mFlett, _zoneCode, _zoneCode)
                mFlett *= x0
                ComputeSectionResponse(x6, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaBase, areaSx, mFlett * 100, _loadValueB, _loadValueA, xCls)
                If _loadValueA < sig_c Then
                    Exit Do
                End If
                ' nTent counts passes of this loop only. WDT5 = 0.125 + (nTent - 1)·0.25 gives
                ' 0.125 on the first failure and 0.375 on the second, and later failures add 0.25
                ' to y0E instead.
                If nTent <= 2 Then
                    WDT5(j) = 0.125 + (nTent - 1) * 0.25
                Else
                    y0E(j) = y0E(j) + 0.25
                End If
            Loop
            ' The right end starts from the same Xsupply. W5BW starts at 0.125 if the left side
            ' was widened and at 0 otherwise.
            ripDx(j) = Xsupply
            nTent = 0
            If WDT5(j) = 0 Then
                W5BW(j) = 0
            Else
                W5BW(j) = 0.125
            End If
            ' vet is the moment at x = lng(j), which by the shear formula equals dN(j + 1, i) for
            ' each case. If it is smaller than 0.01 in size, it defaults to -L²·q·2.86, close to
            ' the 40/14 used on the left.
            For i = 1 To n3
                vet(i) = dN(j, i) + m4(j, i) * lng(j) - arE(j, i) * lng(j) ^ 2 / 2
            Next
            NumberFormatter.FindExtremes(vet, n3, dummy, mFlett, _zoneCode, _zoneCode)
            mFlett *= x0
            If Math.Abs(mFlett) < 0.01 Then
                mFlett = -lng(j) ^ 2 * arE(j, 1) * 2.86
            End If
            ComputeCubicSection(x0 * 100, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, Raper, sig_c, mFlett * 100, areaA, areaDx)
            If areaDx < 0.79 Then
                areaDx = 0.79
            End If
            ' Mirror of the left loop, with the section at lng_efficaC - ripDx - W5BW. W5BW goes
            ' to 0.125, then 0.375, then ripDx grows by 0.25 per failing pass.
            Do
                y1 = lng_efficaC(j) - ripDx(j) - W5BW(j)
                nTent += 1
                For i = 1 To n3
                    vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                Next
                NumberFormatter.FindExtremes(vet, n3, dummy, mFlett, _zoneCode, _zoneCode)
                mFlett *= x0
                ComputeSectionResponse(x6, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaBase, areaDx, mFlett * 100, _loadValueB, _loadValueA, xCls)
                If _loadValueA < sig_c Then
                    Exit Do
                End If
                If nTent <= 2 Then
                    W5BW(j) = 0.125 + (nTent - 1) * 0.25
                Else
                    ripDx(j) = ripDx(j) + 0.25
                End If
            Loop
            ' A widening at the right end forces WDT5 to at least 0.125, so the left end is never
            ' left bare when the right one is widened.
            If W5BW(j) <> 0 AndAlso WDT5(j) = 0 Then
                WDT5(j) = 0.125
            End If
        Next

        ' Second check with both widths in place: the left section at mezza_pignaT + y0E and the
        ' right one at lng_efficaC - ripDx, each with the moment reduced by the formula below. n_P
        ' flags the left side and n_M the right, and both are reset on every pass.
        For j = 1 To SpanCount
            Do
                n_P = 0
                n_M = 0
                y1 = mezza_pignaT(j) + y0E(j)
                For i = 1 To n3
                    vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                Next
                NumberFormatter.FindExtremes(vet, n3, dummy, mFlett, _zoneCode, _zoneCode)
                mFlett = 0.5 * (mFlett - arE(j, 1) * FLTD_ton(j) ^ 2 / 12)
                ' The first argument to ComputeSectionResponse is x6 = 8 without widening and (40
                ' - 8)/2 + 8 = 24 with it, halfway between x6 and x0·100.
                If WDT5(j) = 0 Then
                    sigLim = x6
                Else
                    sigLim = (x0 * 100 - x6) / 2 + x6
                End If
                mFlett *= x0
                ComputeSectionResponse(sigLim, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaBase, areaSx, mFlett * 100, _loadValueB, _loadValueA, xCls)
                ' The right section is evaluated in the same pass before any widening, so a pass
                ' can widen both sides at once.
                If _loadValueA > sig_c Then
                    n_P = 1
                End If
                y1 = lng_efficaC(j) - ripDx(j)
                For i = 1 To n3
                    vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                Next
                NumberFormatter.FindExtremes(vet, n3, dummy, mFlett, _zoneCode, _zoneCode)
                mFlett = 0.5 * (mFlett - arE(j, 1) * FLTD_ton(j) ^ 2 / 12)
                If W5BW(j) = 0 Then
                    sigLim = x6
                Else
                    sigLim = (x0 * 100 - x6) / 2 + x6
                End If
                mFlett *= x0
                ComputeSectionResponse(sigLim, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaBase, areaDx, mFlett * 100, _loadValueB, _loadValueA, xCls)
                ' Acts when the right section fails or the left one did. Otherwise both sides
                ' passed and the loop exits.
                If Not (_loadValueA < sig_c) OrElse n_P <> 0 Then
                    If _loadValueA > sig_c Then
                        n_M = 1
                    End If
                    If n_P <> 0 Then
                        ' A flagged side is widened. From 0 the width goes to 0.125 and then, in
                        ' the same pass, to 0.375; at 0.375 the start offset y0E moves 0.25
                        ' further instead. Setting one side to 0.125 also gives the other at least
                        ' 0.125.
                        If WDT5(j) = 0 Then
                            WDT5(j) = 0.125
                            If WDT5(j) <> 0 AndAlso W5BW(j) = 0 Then
                                W5BW(j) = 0.125
                            End If
                        End If
                        If WDT5(j) < 0.375 Then
                            WDT5(j) = WDT5(j) + 0.25
                        Else
                            y0E(j) = y0E(j) + 0.25
                        End If
                    End If
                    ' The right side uses the same steps on W5BW and ripDx, and its first widening
                    ' also gives WDT5 at least 0.125.
                    If n_M <> 0 Then
                        If W5BW(j) = 0 Then
                            W5BW(j) = 0.125
                            If W5BW(j) <> 0 AndAlso WDT5(j) = 0 Then
                                WDT5(j) = 0.125
                            End If
                        End If
                        If W5BW(j) < 0.375 Then
                            W5BW(j) += 0.25
                        Else
                            ripDx(j) += 0.25
                        End If
                    End If
                Else
                    Exit Do
                End If
            Loop
        Next

        ' Shear checks use width t1 = x6 + 1.1 = 9.1. The whole left/right pair runs twice (kk),
        ' so the cross-side minimums applied at the end of the first pass are checked again on the
        ' second.
        t1 = x6 + 1.1
        For j = 1 To SpanCount
            For kk = 1 To 2
                tauSx(j) = 0
                tauSxBil(j) = 0
                tauDx(j) = 0
                tauDxBil(j) = 0
                Do
                    y1 = mezza_pignaT(j) + y0E(j) + WDT5(j)
                    For i = 1 To n3
                        vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                        ' Kx_Max holds |m4 - q·y1|, the shear magnitude at y1 for each case; its
                        ' upper extreme times x0 becomes vSx(j).
                        Kx_Max(i) = Math.Abs(m4(j, i) - arE(j, i) * y1)
                    Next
                    NumberFormatter.FindExtremes(vet, n3, dummy, mFlett, _zoneCode, _zoneCode)
                    mFlett *= x0
                    If mFlett = 0 Then
                        mFlett = -luceNetta(j) ^ 2 * arE(j, 1) * 2.86
                    End If
                    NumberFormatter.FindExtremes(Kx_Max, n3, tMax, tMin, _zoneCode, _zoneCode)
                    vSx(j) = tMax * x0
                    ' The required area areaB from ComputeCubicSection goes straight into
                    ' ComputeSectionResponse, so xCls belongs to a section at width t1 with those
                    ' bars.
                    ComputeCubicSection(t1, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, Raper, sig_c, mFlett * 100, areaA, areaB)
                    ComputeSectionResponse(t1, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaBase, areaB, mFlett * 100, _loadValueB, _loadValueA, xCls)
                    ' tau = V/(t1·z) with z = 2·t_Tot/3 - eta + xCls/3. For t_Tot = 24, eta = 2
                    ' and xCls = 6, z = 16, and V = 1000 gives 1000/145.6 ≈ 6.87, which is
                    ' compared with tauAdm.
                    tauSx(j) = vSx(j) / (t1 * (2 * t_Tot / 3 - eta + xCls / 3))
                    If tauSx(j) < tauAdm Then
                        Exit Do
                    End If
                    ' Widening steps here are 0 → 0.125 → 0.375, then y0E += 0.25 for each further
                    ' failing pass.
                    If WDT5(j) = 0 Then
                        WDT5(j) = 0.125
                    ElseIf WDT5(j) = 0.125 Then
                        WDT5(j) = 0.375
                    Else
                        y0E(j) += 0.25
                    End If
                Loop
                ' tauSxBil repeats the division with the final section's width and the same vSx:
                ' x0·100 = 40 if the side was not widened, else 24.
                If WDT5(j) = 0 Then
                    sigLim = x0 * 100
                Else
                    sigLim = (x0 * 100 - x6) / 2 + x6
                End If
                ComputeSectionResponse(sigLim, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaBase, areaB, mFlett * 100, _loadValueB, _loadValueA, xCls)
                tauSxBil(j) = vSx(j) / (sigLim * (2 * t_Tot / 3 - eta + xCls / 3))
                ' Right end: Abs(-m4 + q·y1) is the same magnitude as on the left, taken at
                ' lng_efficaC - ripDx - W5BW.
                Do
                    y1 = lng_efficaC(j) - ripDx(j) - W5BW(j)
                    For i = 1 To n3
                        vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                        Kx_Max(i) = Math.Abs(-m4(j, i) + arE(j, i) * y1)
                    Next
                    NumberFormatter.FindExtremes(vet, n3, dummy, mFlett, _zoneCode, _zoneCode)
                    mFlett *= x0
                    If mFlett = 0 Then
                        mFlett = -luceNetta(j) ^ 2 * arE(j, 1) * 2.86
                    End If
                    NumberFormatter.FindExtremes(Kx_Max, n3, tMax, tMin, _zoneCode, _zoneCode)
                    vDx(j) = tMax * x0
                    ComputeCubicSection(t1, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, Raper, sig_c, mFlett * 100, areaA, areaB)
                    ComputeSectionResponse(t1, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaBase, areaB, mFlett * 100, _loadValueB, _loadValueA, xCls)
                    tauDx(j) = vDx(j) / (t1 * (2 * t_Tot / 3 - eta + xCls / 3))
                    If tauDx(j) < tauAdm Then
                        Exit Do
                    End If
                    If W5BW(j) = 0 Then
                        W5BW(j) = 0.125
                    ElseIf W5BW(j) = 0.125 Then
                        W5BW(j) = 0.375
                    Else
                        ripDx(j) += 0.25
                    End If
                Loop
                If W5BW(j) = 0 Then
                    sigLim = x0 * 100
                Else
                    sigLim = (x0 * 100 - x6) / 2 + x6
                End If
                ComputeSectionResponse(sigLim, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaBase, areaB, mFlett * 100, _loadValueB, _loadValueA, xCls)
                tauDxBil(j) = vDx(j) / (sigLim * (2 * t_Tot / 3 - eta + xCls / 3))
                ' Cross-side minimum: either widened side gives the other at least 0.125. The
                ' second kk pass rechecks the shear with these widths.
                If WDT5(j) <> 0 AndAlso W5BW(j) = 0 Then
                    W5BW(j) = 0.125
                End If
                If W5BW(j) <> 0 AndAlso WDT5(j) = 0 Then
                    WDT5(j) = 0.125
                End If
            Next
        Next

        ' Per cantilever side. All outputs are zeroed first, so a side with pE = 0 reports zeros.
        ' hSbalzo, the sum of that side's two thickness inputs, replaces t_Tot as the depth in
        ' every section call of this block.
        For idxS = 1 To 2
            x6 = 8
            hSbalzo = snE(idxS) + ssE(idxS)
            resSbalzo(idxS) = 0
            incrSbalzo(idxS) = 0
            PmE(idxS) = 0
            PtE(idxS) = 0
            tauSbalzo(idxS) = 0
            mSbalzo(idxS) = 0
            vSbalzo(idxS) = 0
            tauSbalzo2(idxS) = 0
            areaSbalzo(idxS) = 0
            sigFSbalzo(idxS) = 0
            sigCSbalzo(idxS) = 0
            sigFSbalzo2(idxS) = 0
            sigCSbalzo2(idxS) = 0
            diamSbalzo1(idxS) = 0
            diamSbalzo2(idxS) = 0
            lungSbalzo2(idxS) = 0
            areaA = 0
            areaB = 0
            If pE(idxS) <> 0 Then
                ' Moment PmE and shear PtE over the full length, both then scaled by x0. The last
                ' two outputs go to dummy.
                ComputeCantilever(hE(idxS), poE(idxS), reE(idxS), pE(idxS), PmE(idxS), PtE(idxS), dummy, dummy)
                PmE(idxS) *= x0
                PtE(idxS) *= x0
                ComputeCubicSection(x0 * 100, x0 * 100, hSbalzo, eta, s, NumberFormatter.ModularRatio, Raper, sig_c, PmE(idxS) * 100, areaA, areaB)
                ' Area of bars already arriving from the adjacent end span: diam2 and diamInf of
                ' span 1 for side 1, of span SpanCount for side 2. -d·CShort(cond) is d when cond
                ' holds and 0 otherwise, and d²·π/400 gives the area, e.g. 1.131 for d = 12.
                tmp = ((-diam2(1) * CShort(idxS = 1)) ^ 2 + (-diam2(SpanCount) * CShort(idxS = 2)) ^ 2 + (-diamInf(1) * CShort(idxS = 1)) ^ 2 + (-diamInf(SpanCount) * CShort(idxS = 2)) ^ 2) * Math.PI / 400
                areaB -= tmp
                ' The remaining required area picks one or two bars. Each threshold from 2.26 to
                ' 4.02 equals the combined d²·π/400 of the pair it picks, e.g. 2.26 for 12 + 12
                ' and 3.55 for 16 + 14; 2.01 is a single 16.
                Select Case areaB
                    Case Is <= 0
                        diamSbalzo2(idxS) = 0
                        diamSbalzo1(idxS) = 10
                    Case Is <= 2.01
                        diamSbalzo2(idxS) = 0
                        ' Single bar: floored diameter for the area, raised to the next even
                        ' value, with a minimum of 10. 1.5 gives 13.8 → 13 → 14; 0.3 gives 6 → 8 →
                        ' 10.
                        diamSbalzo1(idxS) = Int(Math.Sqrt(Math.Abs(areaB) * 400 / Math.PI))
                        If Int(diamSbalzo1(idxS) / 2) * 2 = diamSbalzo1(idxS) Then
                            diamSbalzo1(idxS) = diamSbalzo1(idxS) + 2
                        Else
                            diamSbalzo1(idxS) = diamSbalzo1(idxS) + 1
                        End If
                        If diamSbalzo1(idxS) < 10 Then
                            diamSbalzo1(idxS) = 10
                        End If
                    Case Is <= 2.26
                        diamSbalzo2(idxS) = 12
                        diamSbalzo1(idxS) = 12
                    Case Is <= 2.67
                        diamSbalzo2(idxS) = 14
                        diamSbalzo1(idxS) = 12
                    Case Is <= 3.08
                        diamSbalzo2(idxS) = 14
                        diamSbalzo1(idxS) = 14
                    Case Is <= 3.55
                        diamSbalzo2(idxS) = 16
                        diamSbalzo1(idxS) = 14
                    Case Is <= 4.02
                        diamSbalzo2(idxS) = 16
                        diamSbalzo1(idxS) = 16
                    ' Above 4.02 the first bar is fixed at 16 and the second is sized from what
                    ' remains after its 2.01: 4.5 leaves 2.49, so 17.8 → 17 → 18.
                    Case Else
                        diamSbalzo1(idxS) = 16
                        areaB -= 2.01
                        y3 = Int(Math.Sqrt(areaB * 400 / Math.PI))
                        If Int(y3 / 2) * 2 = y3 Then
                            y3 += 2
                        Else
                            y3 += 1
                        End If
                        diamSbalzo2(idxS) = y3
                End Select
                ' areaB becomes the area actually placed, inherited bars plus the new ones, and
                ' the full-length stress and shear use it.
                areaB = tmp + Area(diamSbalzo2(idxS)) + Area(diamSbalzo1(idxS))
                ComputeSectionResponse(x0 * 100, x0 * 100, hSbalzo, eta, s, NumberFormatter.ModularRatio, areaA, areaB, PmE(idxS) * 100, sigFSbalzo(idxS), sigCSbalzo(idxS), xCls)
                areaSbalzo(idxS) = areaB
                ' tauSbalzo uses the full x0·100 width, while the stepped shear check below uses
                ' x6.
                tauSbalzo(idxS) = PtE(idxS) / (x0 * 100 * (2 * hSbalzo / 3 - eta + xCls / 3))
                ' -1·CShort(idxS = 1) - SupportCount·CShort(idxS = 2) gives 1 for side 1 and
                ' SupportCount for side 2, which selects that end support's width.
                tmp = pE(idxS) - 0.1 - ixq(-1 * CShort(idxS = 1) - SupportCount * CShort(idxS = 2)) / 200
                ' resSbalzo is the remainder of pE - 0.1 - width/200 over 0.25 steps, so y1 starts
                ' at 0.1 plus whole steps. For pE = 1.2 and width 30: 0.95, remainder 0.20, and
                ' the first y1 = 0.85.
                resSbalzo(idxS) = tmp - Int(tmp / 0.25) * 0.25
                y4 = 0
                areaA = Area(diamSbalzo1(idxS))
                ' The section moves by 0.25 until sigCSbalzo2 drops below sig_c. The first three
                ' failures add to incrSbalzo and later ones to resSbalzo. y4 is shared with the
                ' shear loop, which continues counting from where this loop stopped.
                Do
                    y1 = pE(idxS) - ixq(-1 * CShort(idxS = 1) - SupportCount * CShort(idxS = 2)) / 200 - resSbalzo(idxS) - incrSbalzo(idxS)
                    ComputeCantilever(hE(idxS), poE(idxS), reE(idxS), y1, mSbalzo(idxS), vSbalzo(idxS), dummy, dummy)
                    mSbalzo(idxS) *= x0
                    ComputeSectionResponse(x6, x0 * 100, hSbalzo, eta, s, NumberFormatter.ModularRatio, areaA, areaB, mSbalzo(idxS) * 100, sigFSbalzo2(idxS), sigCSbalzo2(idxS), xCls)
                    If sigCSbalzo2(idxS) < sig_c Then
                        Exit Do
                    End If
                    If y4 <= 2 Then
                        incrSbalzo(idxS) += 0.25
                        y4 += 1
                    Else
                        resSbalzo(idxS) += 0.25
                    End If
                Loop
                ' Same stepping for shear: tauSbalzo2 = V/(x6·z), with the cantilever depth in z,
                ' must fall below tauAdm.
                Do
                    y1 = pE(idxS) - ixq(-1 * CShort(idxS = 1) - SupportCount * CShort(idxS = 2)) / 200 - resSbalzo(idxS) - incrSbalzo(idxS)
                    ComputeCantilever(hE(idxS), poE(idxS), reE(idxS), y1, mSbalzo(idxS), vSbalzo(idxS), dummy, dummy)
                    mSbalzo(idxS) *= x0
                    vSbalzo(idxS) *= x0
                    ComputeSectionResponse(x6, x0 * 100, hSbalzo, eta, s, NumberFormatter.ModularRatio, areaA, areaB, mSbalzo(idxS) * 100, sigFSbalzo2(idxS), sigCSbalzo2(idxS), xCls)
                    tauSbalzo2(idxS) = vSbalzo(idxS) / (x6 * (2 * hSbalzo / 3 - eta + xCls / 3))
                    If tauSbalzo2(idxS) < tauAdm Then
                        Exit Do
                    End If
                    If y4 <= 2 Then
                        incrSbalzo(idxS) += 0.25
                        y4 += 1
                    Else
                        resSbalzo(idxS) += 0.25
                    End If
                Loop
                ' Recomputes moment, shear and stresses once more at the settled section, so the
                ' stored values match the final y1.
                y1 = pE(idxS) - ixq(-1 * CShort(idxS = 1) - SupportCount * CShort(idxS = 2)) / 200 - resSbalzo(idxS) - incrSbalzo(idxS)
                ComputeCantilever(hE(idxS), poE(idxS), reE(idxS), y1, mSbalzo(idxS), vSbalzo(idxS), dummy, dummy)
                mSbalzo(idxS) *= x0
                vSbalzo(idxS) *= x0
                ComputeSectionResponse(x6, x0 * 100, hSbalzo, eta, s, NumberFormatter.ModularRatio, areaA, areaB, mSbalzo(idxS) * 100, sigFSbalzo2(idxS), sigCSbalzo2(idxS), xCls)
            End If
        Next

        ' areaNodo(k) is the first area used at support k. At an end it is the diam1 bar of the
        ' single adjacent span; at an interior support it is the smaller diam1 of its two spans,
        ' and a tie takes span k.
        For k = 1 To SpanCount + 1
            Select Case k
                Case 1
                    areaNodo(k) = Area(diam1(1))
                Case SpanCount + 1
                    areaNodo(k) = Area(diam1(SpanCount))
                Case Else
                    If diam1(k - 1) >= diam1(k) Then
                        areaNodo(k) = Area(diam1(k))
                    Else
                        areaNodo(k) = Area(diam1(k - 1))
                    End If
            End Select
        Next
        ' mNodo(k) is the lower extreme of support k's moments times x0. A zero at an end support
        ' defaults to -L²·q·x0/14 of the adjacent span, while a zero at an interior support is
        ' kept.
        For k = 1 To SpanCount + 1
            For i = 1 To n3
                vet(i) = dN(k, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, dummy, tmp, _zoneCode, _zoneCode)
            mNodo(k) = tmp * x0
            Select Case mNodo(k)
                Case 0
                    Select Case k
                        Case 1
                            mNodo(k) = -lng(k) ^ 2 * arE(k, 1) * x0 / 14
                        Case SpanCount + 1
                            mNodo(k) = -lng(k - 1) ^ 2 * arE(k - 1, 1) * x0 / 14
                    End Select
            End Select
            ' ComputeCubicSection is given a copy of areaNodo(k), so areaNodo(k) is kept out of
            ' the call. areaTot(k) receives the required top area.
            areaTmp = areaNodo(k)
            ComputeCubicSection(x0 * 100, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, Raper, sig_c, mNodo(k) * 100, areaTmp, areaTot(k))
        Next
        ' Missing top area at each support: the required areaTot minus bars already there. These
        ' are diam2 and diamInf of each adjacent span and, at an end, that side's cantilever bars.
        For k = 1 To SpanCount + 1
            Select Case k
                Case 1
                    areaMancante(k) = areaTot(k) - (diam2(k) ^ 2 + diamSbalzo1(1) ^ 2 + diamSbalzo2(1) ^ 2 + diamInf(k) ^ 2) * Math.PI / 400
                Case SpanCount + 1
                    areaMancante(k) = areaTot(k) - (diam2(k - 1) ^ 2 + diamSbalzo1(2) ^ 2 + diamSbalzo2(2) ^ 2 + diamInf(k - 1) ^ 2) * Math.PI / 400
                Case Else
                    areaMancante(k) = areaTot(k) - (diam2(k - 1) ^ 2 + diam2(k) ^ 2 + diamInf(k - 1) ^ 2 + diamInf(k) ^ 2) * Math.PI / 400
            End Select
        Next
        ' At most one added bar per support: none if nothing is missing, 10 for less than 0.79,
        ' otherwise the floored diameter raised to the next even value.
        For k = 1 To SupportCount
            Select Case areaMancante(k)
                Case Is <= 0
                    diamNodo(k) = 0
                Case Is < 0.79
                    diamNodo(k) = 10
                Case Else
                    ' 1.5 gives 13.8 → 13 → 14; areaMancante is then replaced by that bar's
                    ' d²·π/400.
                    y3 = Int(Math.Sqrt(areaMancante(k) * 400 / Math.PI))
                    If Int(y3 / 2) * 2 = y3 Then
                        y3 += 2
                    Else
                        y3 += 1
                    End If
                    diamNodo(k) = y3
                    areaMancante(k) = diamNodo(k) ^ 2 * Math.PI / 400
            End Select
        Next
        ' An end support left without a bar takes the second cantilever bar when that side has a
        ' cantilever, otherwise a 10.
        If diamNodo(1) = 0 AndAlso pE(1) <> 0 Then
            diamNodo(1) = diamSbalzo2(1)
        End If
        If diamNodo(SpanCount + 1) = 0 AndAlso pE(2) <> 0 Then
            diamNodo(SpanCount + 1) = diamSbalzo2(2)
        End If
        If diamNodo(1) = 0 AndAlso pE(1) = 0 Then
            diamNodo(1) = 10
        End If
        If diamNodo(SpanCount + 1) = 0 AndAlso pE(2) = 0 Then
            diamNodo(SpanCount + 1) = 10
        End If
        ' areaTot now holds the area provided over each support, including the new diamNodo, and
        ' the stresses below use it with areaNodo as the first area.
        For k = 1 To SpanCount + 1
            Select Case k
                Case 1
                    areaTot(k) = (diamSbalzo1(1) ^ 2 + diam2(k) ^ 2 + diamNodo(k) ^ 2 + diamInf(k) ^ 2) * Math.PI / 400
                Case SpanCount + 1
                    areaTot(k) = (diamSbalzo1(2) ^ 2 + diam2(k - 1) ^ 2 + diamNodo(k) ^ 2 + diamInf(k - 1) ^ 2) * Math.PI / 400
                Case Else
                    areaTot(k) = (diam2(k) ^ 2 + diam2(k - 1) ^ 2 + diamNodo(k) ^ 2 + diamInf(k - 1) ^ 2 + diamInf(k) ^ 2) * Math.PI / 400
            End Select
        Next
        For k = 1 To SpanCount + 1
            ComputeSectionResponse(x0 * 100, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaNodo(k), areaTot(k), mNodo(k) * 100, sigFNodo(k), sigCNodo(k), xCls)
        Next
        ' diamSx/diamDx start as the bars over each span's left and right supports. They may grow
        ' independently in the checks below, so an interior support can briefly carry two sizes
        ' until they are unified.
        For k = 1 To SpanCount
            diamSx(k) = diamNodo(k)
            diamDx(k) = diamNodo(k + 1)
        Next

        ' The left end of each span is checked at two sections: mezza_pignaT + y0E (width x6 or
        ' 24) and that plus WDT5 (width x6). A failure against Raper or sig_c at either section
        ' grows diamSx(j), and Continue Do rechecks both sections from the start.
        For j = 1 To SpanCount
            Do
                y1 = mezza_pignaT(j) + y0E(j)
                If WDT5(j) = 0 Then
                    sigLim2 = x6
                Else
                    sigLim2 = (x0 * 100 - x6) / 2 + x6
                End If
                ' Bars counted at the section: the first cantilever bar (span 1) or the previous
                ' span's diam2, the support bar, and diamInf of span j and, past span 1, of span j
                ' - 1. diam2(j) is added only while y0E is short of v5(j).
                If j = 1 Then
                    V8(j) = (diamSbalzo1(1) ^ 2 + diamSx(j) ^ 2 + diamInf(j) ^ 2) * Math.PI / 400
                Else
                    V8(j) = (diam2(j - 1) ^ 2 + diamSx(j) ^ 2 + diamInf(j) ^ 2 + diamInf(j - 1) ^ 2) * Math.PI / 400
                End If
                If y0E(j) < v5(j) Then
                    V8(j) = V8(j) + diam2(j) ^ 2 * Math.PI / 400
                End If
                For i = 1 To n3
                    vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                Next
                NumberFormatter.FindExtremes(vet, n3, dummy, tmp, _zoneCode, _zoneCode)
                mAppSx1(j) = tmp * x0
                If mAppSx1(j) = 0 Then
                    mAppSx1(j) = -luceNetta(j) ^ 2 * arE(j, 1) * x0 / 14
                End If
                ComputeSectionResponse(sigLim2, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaNodo(j), V8(j), mAppSx1(j) * 100, sigFSx1(j), sigCSx1(j), xCls)
                If sigFSx1(j) < Raper AndAlso sigCSx1(j) < sig_c Then
                Else
                    ' The size grows by 2 before the floor of 8 is applied, so a support without a
                    ' bar (0) jumps straight to 8, not to 2.
                    diamSx(j) += 2
                    If diamSx(j) < 8 Then
                        diamSx(j) = 8
                    End If
                    Continue Do
                End If
                y1 = mezza_pignaT(j) + y0E(j) + WDT5(j)
                If j = 1 Then
                    V9(j) = (diamSbalzo1(1) ^ 2 + diamSx(j) ^ 2 + diamInf(j) ^ 2) * Math.PI / 400
                Else
                    V9(j) = (diam2(j - 1) ^ 2 + diamSx(j) ^ 2 + diamInf(j) ^ 2 + diamInf(j - 1) ^ 2) * Math.PI / 400
                End If
                ' At the second section diam2(j) counts only while y0E + WDT5 is still short of
                ' v5(j).
                If y0E(j) + WDT5(j) < v5(j) Then
                    V9(j) = V9(j) + diam2(j) ^ 2 * Math.PI / 400
                End If
                For i = 1 To n3
                    vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                Next
                NumberFormatter.FindExtremes(vet, n3, dummy, tmp, _zoneCode, _zoneCode)
                mAppSx2(j) = tmp * x0
                If mAppSx2(j) = 0 Then
                    mAppSx2(j) = -luceNetta(j) ^ 2 * arE(j, 1) * x0 / 14
                End If
                ComputeSectionResponse(x6, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaNodo(j), V9(j), mAppSx2(j) * 100, sigFSx2(j), sigCSx2(j), xCls)
                If sigFSx2(j) < Raper AndAlso sigCSx2(j) < sig_c Then
                    ' On success mResist(j, 1) stores the diam2 bar's resisting moment divided by
                    ' 100·x0, ready to be added to dN in SolveQuadratic. mResistSbalzo is stored
                    ' unscaled and divided where it is used.
                    mResist(j, 1) = Raper * Area(diam2(j)) * (2 * t_Tot / 3 - eta + xCls / 3) / (100 * x0)
                    If j = 1 Then
                        mResistSbalzo(j, 1) = Raper * Area(diamSbalzo1(1)) * (2 * t_Tot / 3 - eta + xCls / 3)
                    End If
                Else
                    diamSx(j) += 2
                    If diamSx(j) < 8 Then
                        diamSx(j) = 8
                    End If
                    Continue Do
                End If
                Exit Do
            Loop
        Next

        ' Mirror check at the right end. It uses ripDx/W5BW, the next span's bars or the second
        ' cantilever bar, and u5 as the limit for counting diam2(j); failures grow diamDx(j).
        For j = 1 To SpanCount
            Do
                y1 = lng_efficaC(j) - ripDx(j)
                If W5BW(j) = 0 Then
                    sigLim2 = x6
                Else
                    sigLim2 = (x0 * 100 - x6) / 2 + x6
                End If
                If j = SpanCount Then
                    V4C(j) = (diamSbalzo1(2) ^ 2 + diamDx(j) ^ 2 + diamInf(j) ^ 2) * Math.PI / 400
                Else
                    V4C(j) = (diam2(j + 1) ^ 2 + diamDx(j) ^ 2 + diamInf(j) ^ 2 + diamInf(j + 1) ^ 2) * Math.PI / 400
                End If
                If ripDx(j) < u5(j) Then
                    V4C(j) = V4C(j) + Area(diam2(j))
                End If
                For i = 1 To n3
                    vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                Next
                NumberFormatter.FindExtremes(vet, n3, dummy, tmp, _zoneCode, _zoneCode)
                mAppDx1(j) = tmp * x0
                If mAppDx1(j) = 0 Then
                    mAppDx1(j) = -luceNetta(j) ^ 2 * arE(j, 1) * x0 / 14
                End If
                ComputeSectionResponse(sigLim2, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaNodo(j), V4C(j), mAppDx1(j) * 100, sigFDx1(j), sigCDx1(j), xCls)
                If sigFDx1(j) < Raper AndAlso sigCDx1(j) < sig_c Then
                Else
                    diamDx(j) += 2
                    If diamDx(j) < 8 Then
                        diamDx(j) = 8
                    End If
                    Continue Do
                End If
                y1 = lng_efficaC(j) - ripDx(j) - W5BW(j)
                If j = SpanCount Then
                    Rbal_TA(j) = (diamSbalzo1(2) ^ 2 + diamDx(j) ^ 2 + diamInf(j) ^ 2) * Math.PI / 400
                Else
                    Rbal_TA(j) = (diam2(j + 1) ^ 2 + diamDx(j) ^ 2 + diamInf(j) ^ 2 + diamInf(j + 1) ^ 2) * Math.PI / 400
                End If
                ' At the second right section diam2(j) counts only while ripDx + W5BW is short of
                ' u5(j).
                If ripDx(j) + W5BW(j) < u5(j) Then
                    Rbal_TA(j) = Rbal_TA(j) + Area(diam2(j))
                End If
                For i = 1 To n3
                    vet(i) = dN(j, i) + m4(j, i) * y1 - arE(j, i) * y1 ^ 2 / 2
                Next
                NumberFormatter.FindExtremes(vet, n3, dummy, tmp, _zoneCode, _zoneCode)
                mAppDx2(j) = tmp * x0
                If mAppDx2(j) = 0 Then
                    mAppDx2(j) = -luceNetta(j) ^ 2 * arE(j, 1) * x0 / 14
                End If
                ComputeSectionResponse(x6, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaNodo(j), Rbal_TA(j), mAppDx2(j) * 100, sigFDx2(j), sigCDx2(j), xCls)
                If sigFDx2(j) < Raper AndAlso sigCDx2(j) < sig_c Then
                    mResist(j, 2) = Raper * Area(diam2(j)) * (2 * t_Tot / 3 - eta + xCls / 3) / (100 * x0)
                    If j = SpanCount Then
                        mResistSbalzo(SpanCount, 2) = Raper * Area(diamSbalzo1(2)) * (2 * t_Tot / 3 - eta + xCls / 3)
                    End If
                Else
                    diamDx(j) += 2
                    If diamDx(j) < 8 Then
                        diamDx(j) = 8
                    End If
                    Continue Do
                End If
                Exit Do
            Loop
        Next

        ' The two sizes meeting at interior support j are unified to the larger one: diamDx(1) =
        ' 12 and diamSx(2) = 14 both become 14.
        For j = 2 To SpanCount
            If diamDx(j - 1) = diamSx(j) Then
                Continue For
            End If
            If diamDx(j - 1) > diamSx(j) Then
                diamSx(j) = diamDx(j - 1)
            Else
                diamDx(j - 1) = diamSx(j)
            End If
        Next
        ' After unifying, each support's final bar is diamSx of the span to its right, and the
        ' last support takes diamDx(SpanCount).
        For j = 1 To SpanCount
            diamNodoFin(j) = diamSx(j)
        Next
        diamNodoFin(SpanCount + 1) = diamDx(SpanCount)
        ' Provided areas over the supports are recomputed with the final bars, overwriting the
        ' earlier areaTot that the summary prints.
        For k = 1 To SupportCount
            Select Case k
                Case 1
                    areaTot(k) = (diamSbalzo1(1) ^ 2 + diam2(k) ^ 2 + diamNodoFin(k) ^ 2 + diamInf(k) ^ 2) * Math.PI / 400
                Case SupportCount
                    areaTot(k) = (diamSbalzo1(2) ^ 2 + diam2(k - 1) ^ 2 + diamNodoFin(k) ^ 2 + diamInf(k - 1) ^ 2) * Math.PI / 400
                Case Else
                    areaTot(k) = (diam2(k) ^ 2 + diam2(k - 1) ^ 2 + diamNodoFin(k) ^ 2 + diamInf(k - 1) ^ 2 + diamInf(k) ^ 2) * Math.PI / 400
            End Select
        Next
        ' mNodo is rebuilt as before (lower extreme times x0, end defaults -L²·q·x0/14), so the
        ' final stresses pair it with the final areaTot.
        For k = 1 To SupportCount
            For i = 1 To n3
                vet(i) = dN(k, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, dummy, tmp, _zoneCode, _zoneCode)
            mNodo(k) = tmp * x0
            If mNodo(k) = 0 AndAlso k = 1 Then
                mNodo(k) = -lng(k) ^ 2 * arE(k, 1) * x0 / 14
            End If
            If mNodo(k) = 0 AndAlso k = SpanCount + 1 Then
                mNodo(k) = -lng(k - 1) ^ 2 * arE(k - 1, 1) * x0 / 14
            End If
            ComputeSectionResponse(x0 * 100, x0 * 100, t_Tot, eta, s, NumberFormatter.ModularRatio, areaNodo(k), areaTot(k), mNodo(k) * 100, sigFNodo(k), sigCNodo(k), xCls)
        Next

        ' Final cantilever pass with the settled bars. areaB adds the inherited span bars, the
        ' first cantilever bar and the final support bar at that end; stress and shear are then
        ' recomputed at full length and at the stepped section.
        For idxS = 1 To 2
            If pE(idxS) <> 0 Then
                hSbalzo = snE(idxS) + ssE(idxS)
                areaA = Area(diamSbalzo1(idxS))
                areaB = ((-diam2(1) * CShort(idxS = 1)) ^ 2 + (-diam2(SpanCount) * CShort(idxS = 2)) ^ 2 + (-diamInf(1) * CShort(idxS = 1)) ^ 2 + (-diamInf(SpanCount) * CShort(idxS = 2)) ^ 2) * Math.PI / 400 + diamSbalzo1(idxS) ^ 2 * Math.PI / 400 + diamNodoFin(-1 * CShort(idxS = 1) - SupportCount * CShort(idxS = 2)) ^ 2 * Math.PI / 400
                ComputeSectionResponse(x0 * 100, x0 * 100, hSbalzo, eta, s, NumberFormatter.ModularRatio, areaA, areaB, PmE(idxS) * 100, sigFSbalzo(idxS), sigCSbalzo(idxS), xCls)
                areaSbalzo(idxS) = areaB
                y1 = pE(idxS) - ixq(-1 * CShort(idxS = 1) - SupportCount * CShort(idxS = 2)) / 200 - resSbalzo(idxS) - incrSbalzo(idxS)
                ComputeCantilever(hE(idxS), poE(idxS), reE(idxS), y1, mSbalzo(idxS), vSbalzo(idxS), dummy, dummy)
                mSbalzo(idxS) *= x0
                vSbalzo(idxS) *= x0
                ComputeSectionResponse(x6, x0 * 100, hSbalzo, eta, s, NumberFormatter.ModularRatio, areaA, areaB, mSbalzo(idxS) * 100, sigFSbalzo2(idxS), sigCSbalzo2(idxS), xCls)
                ' DMuS is the lever arm with the cantilever depth. Multiplied by Raper and a bar
                ' area, then divided by 100 and by x0, it gives a resisting moment in the case
                ' units used by SolveQuadratic.
                DMuS = 2 * hSbalzo / 3 - eta + xCls / 3
                ' With no diam2 bar on the adjacent end span there is nothing to cut, so that
                ' length is 0.
                If -diam2(1) * CShort(idxS = 1) + -diam2(SpanCount) * CShort(idxS = 2) = 0 Then
                    lungFerri(-CShort(idxS = 1) - SpanCount * CShort(idxS = 2), idxS) = 0
                Else
                    If _seismicZone Then
                        ' The alternative coefficients are (hE + poE + 0.4·(hE + 0.33·poE))·0.5
                        ' and 1.4·reE. Both variants take minus the resisting moment of the first
                        ' cantilever bar as the constant term, and tmp receives the second root.
                        SolveQuadratic((hE(idxS) + poE(idxS) + 0.4 * (hE(idxS) + 0.33 * poE(idxS))) * 0.5, reE(idxS) + 0.4 * reE(idxS), -Raper * DMuS * diamSbalzo1(idxS) ^ 2 * Math.PI / 400 / 100 * (1 / x0), dummy, tmp)
                    Else
                        SolveQuadratic(hE(idxS) + poE(idxS), reE(idxS), -Raper * DMuS * diamSbalzo1(idxS) ^ 2 * Math.PI / 400 / 100 * (1 / x0), dummy, tmp)
                    End If
                    ' The column is 1 for side 1 and 4 for side 2; the row is 1 or SpanCount.
                    lungFerri(-CShort(idxS = 1) - SpanCount * CShort(idxS = 2), -CShort(idxS = 1) - 4 * CShort(idxS = 2)) = pE(idxS) - tmp + 0.15
                    If lungFerri(-CShort(idxS = 1) - SpanCount * CShort(idxS = 2), -CShort(idxS = 1) - 4 * CShort(idxS = 2)) < resSbalzo(idxS) + incrSbalzo(idxS) Then
                        lungFerri(-CShort(idxS = 1) - SpanCount * CShort(idxS = 2), -CShort(idxS = 1) - 4 * CShort(idxS = 2)) = resSbalzo(idxS) + incrSbalzo(idxS) + 0.15
                    End If
                End If
                ' diamSbalzo2 is overwritten with the final bar over that end support. Its length
                ' uses the combined resisting moment of the first cantilever bar and the inherited
                ' diam2.
                diamSbalzo2(idxS) = diamNodoFin(-1 * CShort(idxS = 1) - SupportCount * CShort(idxS = 2))
                If diamSbalzo2(idxS) = 0 Then
                    lungSbalzo2(idxS) = 0
                Else
                    If _seismicZone Then
                        SolveQuadratic((hE(idxS) + poE(idxS) + 0.4 * (hE(idxS) + 0.33 * poE(idxS))) * 0.5, reE(idxS) + 0.4 * reE(idxS), -Raper * DMuS * (diamSbalzo1(idxS) ^ 2 + (-diam2(1) * CShort(idxS = 1)) ^ 2 + (-diam2(SpanCount) * CShort(idxS = 2)) ^ 2) * Math.PI / 400 / 100 * (1 / x0), dummy, tmp)
                    Else
                        SolveQuadratic(hE(idxS) + poE(idxS), reE(idxS), -Raper * DMuS * (diamSbalzo1(idxS) ^ 2 + (-diam2(1) * CShort(idxS = 1)) ^ 2 + (-diam2(SpanCount) * CShort(idxS = 2)) ^ 2) * Math.PI / 400 / 100 * (1 / x0), dummy, tmp)
                    End If
                    ' Unlike the first bar's length, this one gets no 0.15, and its floor is the
                    ' bare stepped distance.
                    lungSbalzo2(idxS) = pE(idxS) - tmp
                    If lungSbalzo2(idxS) < resSbalzo(idxS) + incrSbalzo(idxS) Then
                        lungSbalzo2(idxS) = resSbalzo(idxS) + incrSbalzo(idxS)
                    End If
                End If
                ' The inherited diamInf bar gets its length from the first cantilever bar, the
                ' inherited diam2 and the final support bar combined; its floor also adds half the
                ' end support width.
                If -diamInf(1) * CShort(idxS = 1) + -diamInf(SpanCount) * CShort(idxS = 2) = 0 Then
                    lungFerriInf(-CShort(idxS = 1) - SpanCount * CShort(idxS = 2), idxS) = 0
                Else
                    If _seismicZone Then
                        SolveQuadratic((hE(idxS) + poE(idxS) + 0.4 * (hE(idxS) + 0.33 * poE(idxS))) * 0.5, reE(idxS) + 0.4 * reE(idxS), -Raper * DMuS * (diamSbalzo1(idxS) ^ 2 + (-diam2(1) * CShort(idxS = 1)) ^ 2 + (-diam2(SpanCount) * CShort(idxS = 2)) ^ 2 + diamSbalzo2(idxS) ^ 2) * Math.PI / 400 / 100 * (1 / x0), dummy, tmp)
                    Else
                        SolveQuadratic(hE(idxS) + poE(idxS), reE(idxS), -Raper * DMuS * (diamSbalzo1(idxS) ^ 2 + (-diam2(1) * CShort(idxS = 1)) ^ 2 + (-diam2(SpanCount) * CShort(idxS = 2)) ^ 2 + diamSbalzo2(idxS) ^ 2) * Math.PI / 400 / 100 * (1 / x0), dummy, tmp)
                    End If
                    lungFerriInf(-CShort(idxS = 1) - SpanCount * CShort(idxS = 2), -CShort(idxS = 1) - 2 * CShort(idxS = 2)) = pE(idxS) - tmp
                    If lungFerriInf(-CShort(idxS = 1) - SpanCount * CShort(idxS = 2), -CShort(idxS = 1) - 2 * CShort(idxS = 2)) < resSbalzo(idxS) + incrSbalzo(idxS) + ixq(-CShort(idxS = 1) - SupportCount * CShort(idxS = 2)) / 200 Then
                        lungFerriInf(-CShort(idxS = 1) - SpanCount * CShort(idxS = 2), -CShort(idxS = 1) - 2 * CShort(idxS = 2)) = resSbalzo(idxS) + incrSbalzo(idxS) + ixq(-CShort(idxS = 1) - SupportCount * CShort(idxS = 2)) / 200
                    End If
                End If
            End If
        Next

        ' Cut-off points: with coefficients -q/2, m4 and dN + mCampata, the roots are where dN +
        ' m4·x - q·x²/2 equals -mCampata. Both roots are clamped to 0..L.
        ReDim xSx(SpanCount, n3)
        ReDim xDx(SpanCount, n3)
        For j = 1 To SpanCount
            For i = 1 To n3
                SolveQuadratic(-arE(j, i) / 2, m4(j, i), dN(j, i) + mCampata(j), xSx(j, i), xDx(j, i))
                If xSx(j, i) < 0 Then
                    xSx(j, i) = 0
                End If
                If xSx(j, i) > lng(j) Then
                    xSx(j, i) = lng(j)
                End If
                If xDx(j, i) > lng(j) Then
                    xDx(j, i) = lng(j)
                End If
                If xDx(j, i) < 0 Then
                    xDx(j, i) = 0
                End If
            Next
            For i = 1 To n3
                vet(i) = xSx(j, i)
            Next
            ' Over the cases, lSx takes the largest first root and lDx the largest distance L -
            ' second root, so the longest requirement of any case governs.
            NumberFormatter.FindExtremes(vet, n3, lSx(j), dummy, _zoneCode, _zoneCode)
            For i = 1 To n3
                vet(i) = lng(j) - xDx(j, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, lDx(j), dummy, _zoneCode, _zoneCode)
        Next
        ' Interior spans take column 1 from the previous span's lDx and column 4 from the next
        ' span's lSx. Span 1 gets only column 4 here and span SpanCount only column 1; for one
        ' span neither is set, so those columns keep the cantilever values or 0.
        For j = 2 To SpanCount - 1
            lungFerri(j, 1) = lDx(j - 1)
            lungFerri(j, 4) = lSx(j + 1)
        Next
        If SpanCount > 1 Then
            lungFerri(1, 4) = lSx(2)
        End If
        If SpanCount > 1 Then
            lungFerri(SpanCount, 1) = lDx(SpanCount - 1)
        End If
        ' Columns 2 and 3 take v5 and u5 for every span.
        For j = 1 To SpanCount
            Select Case j
                Case 1
                    lungFerri(j, 2) = v5(j)
                    lungFerri(j, 3) = u5(j)
                Case SpanCount
                    lungFerri(j, 2) = v5(j)
                    lungFerri(j, 3) = u5(j)
                Case Else
                    lungFerri(j, 2) = v5(j)
                    lungFerri(j, 3) = u5(j)
            End Select
        Next
        ' Minimum lengths for interior spans reach past the neighbouring span's widened zone plus
        ' half the support width, e.g. ripDx 0.1 + W5BW 0.125 + 30/200 = 0.375.
        For j = 2 To SpanCount - 1
            If lungFerri(j, 1) < ripDx(j - 1) + W5BW(j - 1) + ixq(j) / 200 Then
                lungFerri(j, 1) = ripDx(j - 1) + W5BW(j - 1) + ixq(j) / 200
            End If
            If lungFerri(j, 4) < y0E(j + 1) + WDT5(j + 1) + ixq(j + 1) / 200 Then
                lungFerri(j, 4) = y0E(j + 1) + WDT5(j + 1) + ixq(j + 1) / 200
            End If
        Next
        For j = 1 To SpanCount
            ' CShort(True) = -1 selects one term: d > 15 adds 10·d/100, otherwise 0.15 is added,
            ' so d = 12 adds 0.15.
            lungFerri(j, 1) += (-10 * diam2(j) * CShort(diam2(j) > 15) - 15 * CShort(diam2(j) <= 15)) / 100
            lungFerri(j, 4) += (-10 * diam2(j) * CShort(diam2(j) > 15) - 15 * CShort(diam2(j) <= 15)) / 100
        Next
        For j = 1 To SpanCount
            lungFerri(j, 1) = NumberFormatter.RoundUp(lungFerri(j, 1), 5, 2, 1)
            lungFerri(j, 2) = NumberFormatter.RoundUp(lungFerri(j, 2), 5, 2, 1)
            lungFerri(j, 3) = NumberFormatter.RoundUp(lungFerri(j, 3), 5, 2, 1)
            lungFerri(j, 4) = NumberFormatter.RoundUp(lungFerri(j, 4), 5, 2, 1)
        Next
        ' Bottom lengths are rounded here; most are then overwritten below and rounded again after
        ' the length additions.
        For j = 1 To SpanCount
            lungFerriInf(j, 1) = NumberFormatter.RoundUp(lungFerriInf(j, 1), 5, 2, 1)
            lungFerriInf(j, 2) = NumberFormatter.RoundUp(lungFerriInf(j, 2), 5, 2, 1)
        Next

        ' Bottom bar lengths use the same root search with the previous span's mResist(j - 1, 1)
        ' added. The result becomes the right-hand length of span j - 1, or 0 when that span has
        ' no diamInf bar.
        For j = 2 To SpanCount
            For i = 1 To n3
                SolveQuadratic(-arE(j, i) / 2, m4(j, i), dN(j, i) + mCampata(j) + mResist(j - 1, 1), xSx(j, i), xDx(j, i))
                If xSx(j, i) < 0 Then
                    xSx(j, i) = 0
                End If
                If xSx(j, i) > lng(j) Then
                    xSx(j, i) = lng(j)
                End If
            Next
            For i = 1 To n3
                vet(i) = xSx(j, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, lSx(j), dummy, _zoneCode, _zoneCode)
        Next
        For j = 2 To SpanCount
            If diamInf(j - 1) <> 0 Then
                lungFerriInf(j - 1, 2) = lSx(j)
            Else
                lungFerriInf(j - 1, 2) = 0
            End If
        Next

        ' Mirror: the next span's mResist(j + 1, 2) is added, and the result becomes the left-hand
        ' length of span j + 1. Entries (1, 1) and (SpanCount, 2) from the cantilever block are
        ' not touched by these two loops.
        For j = 1 To SpanCount - 1
            For i = 1 To n3
                SolveQuadratic(-arE(j, i) / 2, m4(j, i), dN(j, i) + mCampata(j) + mResist(j + 1, 2), xSx(j, i), xDx(j, i))
                If xDx(j, i) > lng(j) Then
                    xDx(j, i) = lng(j)
                End If
                If xDx(j, i) < 0 Then
                    xDx(j, i) = 0
                End If
            Next
            For i = 1 To n3
                vet(i) = lng(j) - xDx(j, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, lDx(j), dummy, _zoneCode, _zoneCode)
        Next
        For j = 1 To SpanCount - 1
            If diamInf(j + 1) <> 0 Then
                lungFerriInf(j + 1, 1) = lDx(j)
            Else
                lungFerriInf(j + 1, 1) = 0
            End If
        Next

        For j = 1 To SpanCount
            ' Adds d·Raper/(4·T_adm_Max_TA)/1000 to both ends: d = 12, Raper = 2000 and
            ' T_adm_Max_TA = 24 add 0.25. A zero diameter adds nothing.
            lungFerriInf(j, 1) += diamInf(j) * Raper / (4 * T_adm_Max_TA) / 1000
            lungFerriInf(j, 2) += diamInf(j) * Raper / (4 * T_adm_Max_TA) / 1000
        Next
        For j = 1 To SpanCount
            lungFerriInf(j, 1) = NumberFormatter.RoundUp(lungFerriInf(j, 1), 5, 2, 1)
            lungFerriInf(j, 2) = NumberFormatter.RoundUp(lungFerriInf(j, 2), 5, 2, 1)
        Next
        For j = 1 To SpanCount
            ' luceCalcolo = L plus half the sum of both support widths: 5 + 0.5·70/100 = 5.35 for
            ' widths 30 and 40. It is 0 when no diam1 bar was chosen.
            If diam1(j) <> 0 Then
                luceCalcolo(j) = lng(j) + 0.5 * (ixq(j) + ixq(j + 1)) / 100
            Else
                luceCalcolo(j) = 0
            End If
        Next

        ' Cantilever bars: (1, 1) is pE(1) - 0.02, and (1, 2) is the length into span 1 from the
        ' cut-off roots, at least y0E(1) + WDT5(1).
        If pE(1) <> 0 Then
            lungFerriEstr(1, 1) = pE(1) - 0.02
        Else
            lungFerriEstr(1, 1) = 0
        End If
        If pE(1) <> 0 Then
            For i = 1 To n3
                ' This search into span 1 adds only mCampata, without the support resisting
                ' moments used for the interior bars.
                SolveQuadratic(-arE(1, i) / 2, m4(1, i), dN(1, i) + mCampata(1), xSx(1, i), xDx(1, i))
                If xSx(1, i) < 0 Then
                    xSx(1, i) = 0
                End If
                If xSx(1, i) > lng(1) Then
                    xSx(1, i) = lng(1)
                End If
            Next
            For i = 1 To n3
                vet(i) = xSx(1, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, lungFerriEstr(1, 2), dummy, _zoneCode, _zoneCode)
            If lungFerriEstr(1, 2) < y0E(1) + WDT5(1) Then
                lungFerriEstr(1, 2) = y0E(1) + WDT5(1)
            End If
        Else
            lungFerriEstr(1, 2) = 0
        End If
        If pE(2) <> 0 Then
            lungFerriEstr(SupportCount, 2) = pE(2) - 0.02
        Else
            lungFerriEstr(SupportCount, 2) = 0
        End If
        If pE(2) <> 0 Then
            For i = 1 To n3
                ' Side 2 mirrors side 1 on span SupportCount - 1, the last span, measuring back
                ' from its right end, with ripDx + W5BW as the floor.
                SolveQuadratic(-arE(SupportCount - 1, i) / 2, m4(SupportCount - 1, i), dN(SupportCount - 1, i) + mCampata(SupportCount - 1), xSx(SupportCount - 1, i), xDx(SupportCount - 1, i))
                If xDx(SupportCount - 1, i) > lng(SupportCount - 1) Then
                    xDx(SupportCount - 1, i) = lng(SupportCount - 1)
                End If
                If xDx(SupportCount - 1, i) <= 0 Then
                    xDx(SupportCount - 1, i) = 0
                End If
            Next
            For i = 1 To n3
                vet(i) = lng(SupportCount - 1) - xDx(SupportCount - 1, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, lungFerriEstr(SupportCount, 1), dummy, _zoneCode, _zoneCode)
            If lungFerriEstr(SupportCount, 1) < ripDx(SupportCount - 1) + W5BW(SupportCount - 1) Then
                lungFerriEstr(SupportCount, 1) = ripDx(SupportCount - 1) + W5BW(SupportCount - 1)
            End If
        Else
            lungFerriEstr(SupportCount, 1) = 0
        End If
        If lungFerriEstr(1, 2) <> 0 Then
            ' The same d > 15 addition, and then rounding, are applied to the inward lengths only
            ' when they are nonzero.
            lungFerriEstr(1, 2) = lungFerriEstr(1, 2) + (-10 * diamSbalzo1(1) * CShort(diamSbalzo1(1) > 15) - 15 * CShort(diamSbalzo1(1) <= 15)) / 100
        End If
        If lungFerriEstr(SupportCount, 1) <> 0 Then
            lungFerriEstr(SupportCount, 1) = lungFerriEstr(SupportCount, 1) + (-10 * diamSbalzo1(2) * CShort(diamSbalzo1(2) > 15) - 15 * CShort(diamSbalzo1(2) <= 15)) / 100
        End If
        If lungFerriEstr(1, 2) <> 0 Then
            lungFerriEstr(1, 2) = NumberFormatter.RoundUp(lungFerriEstr(1, 2), 5, 2, 1)
        End If
        If lungFerriEstr(SupportCount, 1) <> 0 Then
            lungFerriEstr(SupportCount, 1) = NumberFormatter.RoundUp(lungFerriEstr(SupportCount, 1), 5, 2, 1)
        End If
        ' Total cantilever bar = outer + inner + (outer - width/100 + 0.1) + (depth - 0.06)/100.
        ' For pE 1.2, inner 0.60, width 30 and depth 24: 1.18 + 0.60 + 0.98 + 0.2394 = 2.9994,
        ' then rounded up.
        lungFerroSbalzo(1) = lungFerriEstr(1, 1) + lungFerriEstr(1, 2) + (lungFerriEstr(1, 1) - ixq(1) / 100 + 0.1) + (snE(1) + ssE(1) - 0.03 - 0.03) / 100
        lungFerroSbalzo(2) = lungFerriEstr(SupportCount, 2) + lungFerriEstr(SupportCount, 1) + (lungFerriEstr(SupportCount, 2) - ixq(SupportCount) / 100 + 0.1) + (snE(2) + ssE(2) - 0.03 - 0.03) / 100
        lungFerroSbalzo(1) = NumberFormatter.RoundUp(lungFerroSbalzo(1), 5, 2, 1)
        lungFerroSbalzo(2) = NumberFormatter.RoundUp(lungFerroSbalzo(2), 5, 2, 1)

        ' Support bar lengths: lungFerriNodo(k, 2) reaches into span k using mResist(k, 1), and
        ' lungFerriNodo(k, 1) reaches back into span k - 1 using mResist(k - 1, 2).
        For j = 2 To SpanCount
            For i = 1 To n3
                SolveQuadratic(-arE(j, i) / 2, m4(j, i), dN(j, i) + mCampata(j) + mResist(j, 1), xSx(j, i), xDx(j, i))
                If xSx(j, i) < 0 Then
                    xSx(j, i) = 0
                End If
                If xSx(j, i) > lng(j) Then
                    xSx(j, i) = lng(j)
                End If
            Next
            For i = 1 To n3
                vet(i) = xSx(j, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, lSx(j), dummy, _zoneCode, _zoneCode)
        Next
        ' Interior supports without a final bar report 0 lengths.
        For k = 2 To SupportCount - 1
            If diamNodoFin(k) <> 0 Then
                lungFerriNodo(k, 2) = lSx(k)
            Else
                lungFerriNodo(k, 2) = 0
            End If
        Next

        For j = 1 To SpanCount - 1
            For i = 1 To n3
                SolveQuadratic(-arE(j, i) / 2, m4(j, i), dN(j, i) + mCampata(j) + mResist(j, 2), xSx(j, i), xDx(j, i))
                If xDx(j, i) > lng(j) Then
                    xDx(j, i) = lng(j)
                End If
                If xDx(j, i) < 0 Then
                    xDx(j, i) = 0
                End If
            Next
            For i = 1 To n3
                vet(i) = lng(j) - xDx(j, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, lDx(j), dummy, _zoneCode, _zoneCode)
        Next
        For k = 2 To SupportCount - 1
            If diamNodoFin(k) <> 0 Then
                lungFerriNodo(k, 1) = lDx(k - 1)
            Else
                lungFerriNodo(k, 1) = 0
            End If
        Next

        ' End supports: the span-side length comes from the same search with mResistSbalzo scaled
        ' by 1/(100·x0), and the outer side reuses lungSbalzo2 of that end.
        If diamNodoFin(1) <> 0 Then
            lungFerriNodo(1, 1) = lungSbalzo2(1)
            For i = 1 To n3
                SolveQuadratic(-arE(1, i) / 2, m4(1, i), dN(1, i) + mCampata(1) + mResistSbalzo(1, 1) / 100 * 1 / x0, xSx(1, i), xDx(1, i))
                If xSx(1, i) < 0 Then
                    xSx(1, i) = 0
                End If
                If xSx(1, i) > lng(1) Then
                    xSx(1, i) = lng(1)
                End If
            Next
            For i = 1 To n3
                vet(i) = xSx(1, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, lSx(1), dummy, _zoneCode, _zoneCode)
            lungFerriNodo(1, 2) = lSx(1)
        Else
            lungFerriNodo(1, 1) = 0
            lungFerriNodo(1, 1) = 0
        End If
        If diamNodoFin(SupportCount) <> 0 Then
            For i = 1 To n3
                SolveQuadratic(-arE(SupportCount - 1, i) / 2, m4(SupportCount - 1, i), dN(SupportCount - 1, i) + mCampata(SupportCount - 1) + mResistSbalzo(SupportCount - 1, 2) / 100 * 1 / x0, xSx(SupportCount - 1, i), xDx(SupportCount - 1, i))
                If xDx(SupportCount - 1, i) > lng(SupportCount - 1) Then
                    xDx(SupportCount - 1, i) = lng(SupportCount - 1)
                End If
                If xDx(SupportCount - 1, i) < 0 Then
                    xDx(SupportCount - 1, i) = 0
                End If
            Next
            For i = 1 To n3
                vet(i) = lng(SupportCount - 1) - xDx(SupportCount - 1, i)
            Next
            NumberFormatter.FindExtremes(vet, n3, lDx(SupportCount - 1), dummy, _zoneCode, _zoneCode)
            lungFerriNodo(SupportCount, 1) = lDx(SupportCount - 1)
            lungFerriNodo(SupportCount, 2) = lungSbalzo2(2)
        Else
            lungFerriNodo(SupportCount, 1) = 0
            lungFerriNodo(SupportCount, 1) = 0
        End If

        For k = 1 To SupportCount
            If diamNodoFin(k) <> 0 Then
                ' Same length addition as for the bottom bars. Supports without a final bar report
                ' 0 in both columns, both before and after rounding.
                lungFerriNodo(k, 1) += diamNodoFin(k) * Raper / (4 * T_adm_Max_TA) / 1000
                lungFerriNodo(k, 2) += diamNodoFin(k) * Raper / (4 * T_adm_Max_TA) / 1000
            Else
                lungFerriNodo(k, 1) = 0
                lungFerriNodo(k, 2) = 0
            End If
        Next
        For k = 1 To SupportCount
            If diamNodoFin(k) <> 0 Then
                lungFerriNodo(k, 1) = NumberFormatter.RoundUp(lungFerriNodo(k, 1), 5, 2, 1)
                lungFerriNodo(k, 2) = NumberFormatter.RoundUp(lungFerriNodo(k, 2), 5, 2, 1)
            Else
                lungFerriNodo(k, 1) = 0
                lungFerriNodo(k, 2) = 0
            End If
        Next

        PrintLine(OutputFile, "")
        ' Summary tables: per span the design moment, area and stresses, then the lower-moment
        ' bars, then left and right shears each with both widths.
        Print(OutputFile, StringTable.StringTable.GetString(380102))
        PrintHeader(False)
        PrintLine(OutputFile, StringTable.StringTable.GetString(380150))

        Print(OutputFile, StringTable.StringTable.GetString(380214))
        For m = 1 To SpanCount
            vet(m) = mMax(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(380294))
        For m = 1 To SpanCount
            vet(m) = areaFerro(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(380374))
        For m = 1 To SpanCount
            vet(m) = sigF(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(380454))
        For m = 1 To SpanCount
            vet(m) = sigC(m)
        Next
        PrintRow(vet, -2, 0)
        PrintLine(OutputFile, "")

        ' The lower-moment rows are guarded by AllZero over mMaxPos.
        If Not AllZero(SpanCount, mMaxPos) Then
            Print(OutputFile, StringTable.StringTable.GetString(380534))
            For m = 1 To SpanCount
                vet(m) = mMaxPos(m)
            Next
            PrintRow(vet, -2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(380614))
            For m = 1 To SpanCount
                vet(m) = areaInf(m)
            Next
            PrintRow(vet, -2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(380694))
            For m = 1 To SpanCount
                vet(m) = sigFInf(m)
            Next
            PrintRow(vet, -2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(380774))
            For m = 1 To SpanCount
                vet(m) = sigCInf(m)
            Next
            PrintRow(vet, -2, 0)
            PrintLine(OutputFile, "")
        End If

        Print(OutputFile, StringTable.StringTable.GetString(380854))
        For m = 1 To SpanCount
            vet(m) = vSx(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(380934))
        For m = 1 To SpanCount
            vet(m) = tauSxBil(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381014))
        For m = 1 To SpanCount
            vet(m) = tauSx(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381094))
        For m = 1 To SpanCount
            vet(m) = vDx(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381174))
        For m = 1 To SpanCount
            vet(m) = tauDxBil(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381254))
        For m = 1 To SpanCount
            vet(m) = tauDx(m)
        Next
        PrintRow(vet, -2, 0)
        PrintLine(OutputFile, "")

        Print(OutputFile, StringTable.StringTable.GetString(381334))
        ' These rows show, for span m, its left support, index m; the block after the left-section
        ' rows uses m + 1 for its right support.
        For m = 1 To SpanCount
            vet(m) = mNodo(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381414))
        For m = 1 To SpanCount
            vet(m) = areaTot(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381494))
        For m = 1 To SpanCount
            vet(m) = sigFNodo(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381574))
        For m = 1 To SpanCount
            vet(m) = sigCNodo(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381654))
        For m = 1 To SpanCount
            vet(m) = mAppSx1(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381734))
        For m = 1 To SpanCount
            vet(m) = V8(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381814))
        For m = 1 To SpanCount
            vet(m) = sigFSx1(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(381894))
        For m = 1 To SpanCount
            vet(m) = sigCSx1(m)
        Next
        PrintRow(vet, -2, 0)

        ' The second-section rows are guarded by AllZero over WDT5. A span whose two section
        ' moments are equal prints 0 instead of repeating the first section.
        If Not AllZero(SpanCount, WDT5) Then
            Print(OutputFile, StringTable.StringTable.GetString(381974))
            For m = 1 To SpanCount
                If mAppSx1(m) <> mAppSx2(m) Then
                    vet(m) = mAppSx2(m)
                Else
                    vet(m) = 0
                End If
            Next
            PrintRow(vet, -2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(382054))
            For m = 1 To SpanCount
                If mAppSx1(m) <> mAppSx2(m) Then
                    vet(m) = V9(m)
                Else
                    vet(m) = 0
                End If
            Next
            PrintRow(vet, -2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(382134))
            For m = 1 To SpanCount
                If mAppSx1(m) <> mAppSx2(m) Then
                    vet(m) = sigFSx2(m)
                Else
                    vet(m) = 0
                End If
            Next
            PrintRow(vet, -2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(382214))
            For m = 1 To SpanCount
                If mAppSx1(m) <> mAppSx2(m) Then
                    vet(m) = sigCSx2(m)
                Else
                    vet(m) = 0
                End If
            Next
            PrintRow(vet, -2, 0)
        End If
        PrintLine(OutputFile, "")

        Print(OutputFile, StringTable.StringTable.GetString(382294))
        ' Right-support values of span m, taken at index m + 1.
        For m = 1 To SpanCount
            vet(m) = mNodo(m + 1)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(382374))
        For m = 1 To SpanCount
            vet(m) = areaTot(m + 1)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(382454))
        For m = 1 To SpanCount
            vet(m) = sigFNodo(m + 1)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(382534))
        For m = 1 To SpanCount
            vet(m) = sigCNodo(m + 1)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(382614))
        For m = 1 To SpanCount
            vet(m) = mAppDx1(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(382694))
        For m = 1 To SpanCount
            vet(m) = V4C(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(382774))
        For m = 1 To SpanCount
            vet(m) = sigFDx1(m)
        Next
        PrintRow(vet, -2, 0)
        Print(OutputFile, StringTable.StringTable.GetString(382854))
        For m = 1 To SpanCount
            vet(m) = sigCDx1(m)
        Next
        PrintRow(vet, -2, 0)

        ' The second right-section rows are guarded by AllZero over W5BW and print mAppDx2 without
        ' the equality filter used on the left.
        If Not AllZero(SpanCount, W5BW) Then
            Print(OutputFile, StringTable.StringTable.GetString(382934))
            For m = 1 To SpanCount
                vet(m) = mAppDx2(m)
            Next
            PrintRow(vet, -2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(383014))
            For m = 1 To SpanCount
                vet(m) = Rbal_TA(m)
            Next
            PrintRow(vet, -2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(383094))
            For m = 1 To SpanCount
                vet(m) = sigFDx2(m)
            Next
            PrintRow(vet, -2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(383174))
            For m = 1 To SpanCount
                vet(m) = sigCDx2(m)
            Next
            PrintRow(vet, -2, 0)
        End If
        PrintLine(OutputFile, "")

        Print(OutputFile, StringTable.StringTable.GetString(383254), TAB(40), "")
        PrintHeader(False)
        PrintLine(OutputFile, StringTable.StringTable.GetString(383308))
        ' Widths are multiplied by 100 for printing, and each row appears only when AllZero is
        ' false for it.
        For m = 1 To SpanCount
            vet(m) = y0E(m) * 100
        Next
        If Not AllZero(SpanCount, vet) Then
            Print(OutputFile, StringTable.StringTable.GetString(383372))
            PrintRow(vet, -2, 0)
        End If
        For m = 1 To SpanCount
            vet(m) = WDT5(m) * 100
        Next
        If Not AllZero(SpanCount, vet) Then
            Print(OutputFile, StringTable.StringTable.GetString(383452))
            PrintRow(vet, -2, 0)
        End If
        For m = 1 To SpanCount
            vet(m) = W5BW(m) * 100
        Next
        If Not AllZero(SpanCount, vet) Then
            Print(OutputFile, StringTable.StringTable.GetString(383532))
            PrintRow(vet, -2, 0)
        End If
        For m = 1 To SpanCount
            vet(m) = ripDx(m) * 100
        Next
        If Not AllZero(SpanCount, vet) Then
            Print(OutputFile, StringTable.StringTable.GetString(383612))
            PrintRow(vet, -2, 0)
        End If
        PrintLine(OutputFile, "")

        Print(OutputFile, StringTable.StringTable.GetString(383692), TAB(40), "")
        PrintHeader(True)
        Print(OutputFile, StringTable.StringTable.GetString(383718))
        PrintColumnTitles(True)
        ' The separator spans every column. For SpanCount = 3: 26 + 16·4 + 8·3 = 114
        ' characters.
        PrintLine(OutputFile, New String("-"c, MarginLeft + (ColumnWidth + ColumnGap + CellPadding) * SupportCount + RowOffset * SpanCount))

        ' Bar schedule: each block (support bars, diamInf, diam2, diam1, cantilever bars) is
        ' printed only when some diameter in it is nonzero, and is followed by a full-width
        ' separator.
        If Not AllZero(SupportCount, diamNodoFin) Then
            Print(OutputFile, StringTable.StringTable.GetString(383762))
            PrintSupportValues(diamNodoFin, 0)
            Print(OutputFile, StringTable.StringTable.GetString(383812))
            PrintThreeValueRows(lungFerriNodo, 0)
            PrintLine(OutputFile, New String("-"c, MarginLeft + (ColumnWidth + ColumnGap + CellPadding) * SupportCount + RowOffset * SpanCount))
        End If
        If Not AllZero(SpanCount, diamInf) Then
            Print(OutputFile, StringTable.StringTable.GetString(383862))
            PrintSpanValues(diamInf, 0)
            Print(OutputFile, StringTable.StringTable.GetString(383912))
            PrintSpanTwoValueRows(lungFerriInf, 0)
            PrintLine(OutputFile, New String("-"c, MarginLeft + (ColumnWidth + ColumnGap + CellPadding) * SupportCount + RowOffset * SpanCount))
        End If
        If Not AllZero(SpanCount, diam2) Then
            Print(OutputFile, StringTable.StringTable.GetString(383962))
            PrintSpanValues(diam2, 0)
            Print(OutputFile, StringTable.StringTable.GetString(384012))
            PrintFourValueRows(lungFerri, 0)
            PrintLine(OutputFile, New String("-"c, MarginLeft + (ColumnWidth + ColumnGap + CellPadding) * SupportCount + RowOffset * SpanCount))
        End If
        If Not AllZero(SpanCount, diam1) Then
            Print(OutputFile, StringTable.StringTable.GetString(384062))
            PrintSpanValues(diam1, 0)
            Print(OutputFile, StringTable.StringTable.GetString(384112))
            PrintSpanLengths(luceCalcolo, -2)
            PrintLine(OutputFile, New String("-"c, MarginLeft + (ColumnWidth + ColumnGap + CellPadding) * SupportCount + RowOffset * SpanCount))
        End If
        If Not AllZero(2, diamSbalzo1) Then
            Print(OutputFile, StringTable.StringTable.GetString(384162))
            PrintCantileverValues(diamSbalzo1, 0)
            Print(OutputFile, StringTable.StringTable.GetString(384212))
            PrintTwoValueRows(lungFerriEstr, 0)
            Print(OutputFile, StringTable.StringTable.GetString(384262))
            PrintCantileverValues(lungFerroSbalzo, -2)
            PrintLine(OutputFile, New String("-"c, MarginLeft + (ColumnWidth + ColumnGap + CellPadding) * SupportCount + RowOffset * SpanCount))
        End If

        ' The cantilever result table appears when the two lengths sum to more than 0. areaSbalzo
        ' is printed twice, once beside each moment row.
        If pE(1) + pE(2) > 0 Then
            PrintLine(OutputFile, "")
            Print(OutputFile, StringTable.StringTable.GetString(384312))
            PrintCantileverHeader()
            PrintLine(OutputFile, New String("-"c, MarginLeft + (ColumnWidth + ColumnGap + CellPadding) * SupportCount + RowOffset * SpanCount))
            Print(OutputFile, StringTable.StringTable.GetString(384374))
            For idxS = 1 To 2
                vet(idxS) = resSbalzo(idxS) * 100
            Next
            PrintCantileverRow(vet, -2)
            Print(OutputFile, StringTable.StringTable.GetString(384444))
            For idxS = 1 To 2
                vet(idxS) = incrSbalzo(idxS) * 100
            Next
            PrintCantileverRow(vet, -2)
            Print(OutputFile, StringTable.StringTable.GetString(384514))
            PrintCantileverRow(PmE, -2)
            Print(OutputFile, StringTable.StringTable.GetString(384584))
            PrintCantileverRow(areaSbalzo, -2)
            Print(OutputFile, StringTable.StringTable.GetString(384654))
            PrintCantileverRow(sigFSbalzo, -2)
            Print(OutputFile, StringTable.StringTable.GetString(384724))
            PrintCantileverRow(sigCSbalzo, -2)
            Print(OutputFile, StringTable.StringTable.GetString(384794))
            PrintCantileverRow(PtE, -2)
            Print(OutputFile, StringTable.StringTable.GetString(384864))
            PrintCantileverRow(tauSbalzo, -2)
            Print(OutputFile, StringTable.StringTable.GetString(384934))
            PrintCantileverRow(mSbalzo, -2)
            Print(OutputFile, StringTable.StringTable.GetString(385004))
            PrintCantileverRow(areaSbalzo, -2)
            Print(OutputFile, StringTable.StringTable.GetString(385074))
            PrintCantileverRow(sigFSbalzo2, -2)
            Print(OutputFile, StringTable.StringTable.GetString(385144))
            PrintCantileverRow(sigCSbalzo2, -2)
            Print(OutputFile, StringTable.StringTable.GetString(385214))
            PrintCantileverRow(vSbalzo, -2)
            Print(OutputFile, StringTable.StringTable.GetString(385284))
            PrintCantileverRow(tauSbalzo2, -2)
        End If

        Finally
        ' Runs on success and on failure, so the FreeFile handle is released. After an exception
        ' the Shell call below is not reached, because the exception propagates once Finally
        ' completes.
        FileClose(OutputFile)
        End Try
        ' Opens the report in the program at NumberFormatter.EditorPath, passing ReportPath
        ' between the two looked-up strings, with a normal focused window.
        Shell(NumberFormatter.EditorPath & StringTable.StringTable.GetString(385354) & NumberFormatter.ReportPath & StringTable.StringTable.GetString(385360), AppWinStyle.NormalFocus)
    End Sub

End Class
