' Designs a continuous ribbed slab strip, with optional end cantilevers, from the values entered
' on this form. It writes every intermediate and final result to a text report and then opens that
' report in an external editor. CalculateDesign reads geometry, loads and materials, builds
' patterned load cases, solves for support moments and derives shears and span moments. It then
' sizes bottom, top, support and cantilever bars and places solid bands and bar ends. The print
' helpers share form-level state with it, chiefly OutputFileNumber, SpanCount, SupportCount,
' CantileverSides and the column layout fields.
Partial Public Class SolaiUNIC_SLU
    Inherits Form

    ''' <summary>
    ''' Indexing starts at 1: spans run 1..SpanCount, supports 1..SpanCount+1, load cases
    ''' 1..loadCaseCount, and cantilever sides are 1 (left) and 2 (right). Slot 0 of every array
    ''' stays unused. Span lengths, band widths and bar positions are in metres. Support widths,
    ''' heights, cover and rib sizes are in centimetres, which is why many expressions divide by 100
    ''' or 200 and moments are multiplied by 100 before a section routine. Each stage reads arrays
    ''' filled by the stages before it, so the order of the blocks matters.
    ''' </summary>
    Private Sub CalculateDesign()
        Dim topRequiredArea, requiredArea, barArea, leftSecondaryArea, rightSecondaryArea, secondaryArea, topSecondaryArea, value, dummy, rightMomentMax, rightMomentMin, leftMomentMax, leftMomentMin, moment As Double
        ' Keeps its value between calls on this form. The first run therefore creates the report
        ' with a title line, and every later run takes the append branch.
        Static runCount As Short
        Dim maxShear, minShear, neutralAxis, maxMomentPosition As Double
        Dim calcMode As String
        Dim bottomArea, ribWidth, bandWidth, widenedWidth, effectiveWidth, cover, rightReduction, leftReduction, barSize, totalHeight, toppingThickness, cantileverHeight, ribSpacing As Double
        Dim spanMomentPeak, spanMomentMin, iteration, steelStress, allowableConcrete, reducedAllowableConcrete, shearLimit, shearLimitMax, bondStress, leftReaction, position, bandRemainder, zeroPoint, leverArm, resistingMoment As Double
        Dim span, loadCase, node, i, k, side, shiftCount, leftFail, rightFail, innerSupports, loadCaseCount As Short
        ' Shared scratch buffer with slots 0..10, reused for every printed row and every envelope
        ' call. Depending on the step it is indexed by span, by support, by side or by load case.
        ' Slots beyond the current count can still hold values from an earlier use.
        Dim row(10) As Double
        ' Design span moments per span and load case. The span design loop fills them from reduced
        ' support moments before they are folded into one positive envelope value per span.
        Dim designMoment(10, 10) As Double
        Dim spanLength(), clearSpan(), supportWidth(), leftFace(), rightFace(), cantileverDeadLoad(), cantileverLiveLoad(), cantileverEndLoad(), negativeMoment(), positiveMoment() As Double
        Dim mainBarDiameter(), secondBarDiameter(), topBarDiameter(), supportBarDiameter(), cantileverBarDiameter(), bottomSteelArea(), topSteelAreas(), barLength(), cantileverBarTotal() As Double
        Dim bendSpread(), shiftLength(), leftBendPoint(), rightBendPoint(), bottomSteelStress(), bottomConcreteStress(), topSteelStress(), topConcreteStress() As Double
        Dim leftFullBand(), rightFullBand(), leftHalfBand(), rightHalfBand() As Double
        Dim cantileverLength(), cantileverOffset(), cantileverShift(), cantileverMoment(), cantileverSectionMoment(), cantileverShear(), sectionShear(), cantileverShearStress(), sectionShearStress() As Double
        Dim cantileverSteelArea(), cantileverSteelStress(), cantileverConcreteStress(), sectionSteelStress(), sectionConcreteStress(), cantileverExtraDiameter(), cantileverBarLength() As Double
        Dim stiffness(), coefficient(), topBarResistance(), bandWidths(), rightMaxShear(), leftMaxShear(), leftShearStress(), leftBandShearStress(), rightShearStress(), rightBandShearStress(), shearRow() As Double
        Dim cantileverTileHeight(), cantileverTopping(), nodeBottomArea(), nodeSteelArea(), nodeMoment(), nodeExtraArea(), nodeBarDiameter(), nodeSteelStress(), nodeConcreteStress(), leftNodeBar(), rightNodeBar() As Double
        Dim leftBandArea(), leftBandMoment(), leftHalfMoment(), rightBandMoment(), rightHalfMoment(), leftBandSteel(), leftBandConcrete(), leftHalfSteel(), leftHalfConcrete() As Double
        Dim rightBandSteel(), rightBandConcrete(), rightHalfSteel(), rightHalfConcrete(), leftHalfArea(), rightBandArea(), rightHalfArea(), leftZero(), rightZero() As Double
        Dim leftZeros(,), rightZeros(,), load(,), supportMoment(,), leftShear(,), rightShear(,), spanMoment(,), secondBarPositions(,), topBarPositions(,), supportBarPositions(,), cantileverBarPositions(,) As Double
        Dim flexibility(,), loadVector(,), bentBarResistance(,), cantileverBarResistance(,) As Double
        ' Span-indexed arrays stop at 6, support-indexed ones at 7 and per-case columns at 8,
        ' which matches loadCaseCount = SpanCount + 2 for six spans. A span count above six raises
        ' IndexOutOfRangeException when the first span loop reaches index 7. Side-indexed arrays
        ' hold the two cantilevers, and the (6,8) zero tables keep one root per span and load
        ' case.
        ReDim leftZeros(6, 8), rightZeros(6, 8), leftZero(6), rightZero(6), spanLength(6), clearSpan(6), supportWidth(7), leftFace(6), rightFace(6), load(6, 8), cantileverDeadLoad(2), cantileverLiveLoad(2), cantileverEndLoad(2), supportMoment(7, 8), leftShear(6, 8), rightShear(6, 8), spanMoment(6, 8), negativeMoment(6), positiveMoment(6), mainBarDiameter(6), secondBarDiameter(6), topBarDiameter(6), supportBarDiameter(7), cantileverBarDiameter(2), bottomSteelArea(6), topSteelAreas(6), barLength(6), cantileverBarTotal(2), secondBarPositions(6, 4), topBarPositions(6, 2), supportBarPositions(7, 2), cantileverBarPositions(7, 2), bendSpread(6), shiftLength(6), leftBendPoint(6), rightBendPoint(6), bottomSteelStress(6), bottomConcreteStress(6), topSteelStress(6), topConcreteStress(6), leftFullBand(6), rightFullBand(6), leftHalfBand(6), rightHalfBand(6), cantileverLength(2), cantileverOffset(2), cantileverShift(2), cantileverMoment(2), cantileverSectionMoment(2), cantileverShear(2), sectionShear(2), cantileverShearStress(2), sectionShearStress(2), cantileverSteelArea(2), cantileverSteelStress(2), cantileverConcreteStress(2), sectionSteelStress(2), sectionConcreteStress(2), cantileverExtraDiameter(2), cantileverBarLength(2), flexibility(5, 5), loadVector(5, 8), stiffness(6), coefficient(6), topBarResistance(6), bentBarResistance(6, 2), cantileverBarResistance(6, 2), bandWidths(6), rightMaxShear(10), leftMaxShear(10), leftShearStress(10), leftBandShearStress(10), rightShearStress(10), rightBandShearStress(10), shearRow(10), cantileverTileHeight(2), cantileverTopping(2), nodeBottomArea(7), nodeSteelArea(7), nodeMoment(7), nodeExtraArea(7), nodeBarDiameter(7), nodeSteelStress(7), nodeConcreteStress(7), leftNodeBar(7), rightNodeBar(7), leftBandArea(7), leftBandMoment(6), leftHalfMoment(6), rightBandMoment(6), rightHalfMoment(6), leftBandSteel(6), leftBandConcrete(6), leftHalfSteel(6), leftHalfConcrete(6), rightBandSteel(6), rightBandConcrete(6), rightHalfSteel(6), rightHalfConcrete(6), leftHalfArea(7), rightBandArea(7), rightHalfArea(7)
        ' These set the report's column layout; ColumnStep = 8 + 6 + 4 + 6 = 24.
        ColumnWidthB = 10 : ColumnWidthC = 10 : BaseX = 40 : MarginLeft = 26 : ColumnOffsetA = 6 : ColumnOffsetB = 4 : ColumnOffsetC = 6 : ColumnWidthA = 8 : ColumnStep = ColumnWidthA + ColumnOffsetA + ColumnOffsetB + ColumnOffsetC
        ' calcMode is later compared with two other table strings. One comparison decides whether
        ' DIAMETRI picks the bottom bars; the other enables the bend-point computation for bent
        ' bars.
        calcMode = StringTable.StringTable.GetString(391676)
        ' Fixed section geometry for every span: ribs every 0.4 m (40 cm once multiplied by 100),
        ' 8 cm rib webs and 2 cm cover. ribWidth is reset to 8 again before the cantilever design
        ' because the section checks there read it as the web width.
        ribSpacing = 0.4
        ribWidth = 8
        cover = 2
        SpanCount = CShort(GetSpanCountBox().Valore)
        ' A zero span count stops here with a message. This happens before the run counter moves
        ' and before any file is opened, so no report handle is left open.
        If SpanCount = 0 Then MsgBox(StringTable.StringTable.GetString(391682), MsgBoxStyle.Exclamation, StringTable.StringTable.GetString(391792)) : Exit Sub
        SupportCount = SpanCount + 1
        innerSupports = SpanCount - 1
        ' One full-load case, two alternating cases and one case per inner support. For example,
        ' three spans give 3 + 2 = 5 cases.
        loadCaseCount = 3 + innerSupports
        ' Read once here. It only changes the load coefficients passed to SolveQuadratic when the
        ' cantilever bar cut-offs are placed.
        ApplyReduction = GetReductionOption().Checked
        For span = 1 To SpanCount
            spanLength(span) = SpanLengthBoxes(span).Valore
            supportWidth(span) = SupportWidthBoxes(span).Valore
            ' Faces are measured in metres from the left support axis of the span. For a 4.00 m
            ' span between supports 30 cm and 40 cm wide: leftFace = 0.15, rightFace = 4.00 − 0.20
            ' = 3.80, and clearSpan = 3.65.
            leftFace(span) = SupportWidthBoxes(span).Valore / 2 / 100
            rightFace(span) = spanLength(span) - SupportWidthBoxes(span + 1).Valore / 2 / 100
            clearSpan(span) = rightFace(span) - leftFace(span)
        Next
        For span = 1 To SpanCount
            ' This check runs after the geometry loop but before the report is opened. A zero
            ' length would otherwise reach the shear and moment formulas, which divide by the span
            ' length.
            If spanLength(span) = 0 Then MsgBox(StringTable.StringTable.GetString(391828), MsgBoxStyle.Exclamation, StringTable.StringTable.GetString(391942)) : Exit Sub
        Next
        supportWidth(SpanCount + 1) = SupportWidthBoxes(SpanCount + 1).Valore
        ' All spans get the same unit stiffness, so the three-moment coefficients further down
        ' reduce to plain span lengths.
        For span = 1 To SpanCount : stiffness(span) = 1 : Next
        ' Every case starts with the permanent load, the sum of the first two load boxes, on each
        ' span. The cases below then raise chosen spans to the full sum of all four boxes.
        For loadCase = 1 To loadCaseCount
            For span = 1 To SpanCount
                load(span, loadCase) = _loadBoxes(1).Valore + _loadBoxes(2).Valore
            Next
        Next
        ' Case 1 loads every span fully.
        For span = 1 To SpanCount
            load(span, 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
        Next
        ' Case 2 loads the odd spans fully and case 3 the even spans, giving the two checkerboard
        ' patterns that the end-moment choices below depend on.
        For span = 1 To SpanCount Step 2
            load(span, 2) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
        Next
        For span = 2 To SpanCount Step 2
            load(span, 3) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
        Next
        ' Adds one case per inner support. The two spans meeting at that support are fully loaded,
        ' plus every second span beyond them on either side. With four spans, support 2 fills
        ' column 4 with spans 1, 2 and 4, support 3 fills column 5 with spans 2 and 3 only, and
        ' support 4 fills column 6 with spans 1, 3 and 4.
        For loadCase = 2 To SupportCount - 1
            node = loadCase
            load(node - 1, 3 + loadCase - 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
            load(node, 3 + loadCase - 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
            For k = node + 2 To SupportCount - 1 Step 2
                load(k, 3 + loadCase - 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
            Next
            For k = node - 3 To 1 Step -2
                load(k, 3 + loadCase - 1) = _loadBoxes(1).Valore + _loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore
            Next
        Next
        ' Index 1 is the left cantilever and 2 the right. Each group of boxes supplies, in order,
        ' the length, the two distributed loads and the end load.
        cantileverLength(1) = _leftCantileverBoxes(1).Valore
        cantileverLength(2) = _rightCantileverBoxes(1).Valore
        cantileverDeadLoad(1) = _leftCantileverBoxes(2).Valore
        cantileverDeadLoad(2) = _rightCantileverBoxes(2).Valore
        cantileverLiveLoad(1) = _leftCantileverBoxes(3).Valore
        cantileverLiveLoad(2) = _rightCantileverBoxes(3).Valore
        cantileverEndLoad(1) = _leftCantileverBoxes(4).Valore
        cantileverEndLoad(2) = _rightCantileverBoxes(4).Valore
        ' Only the last two characters of the combo text are parsed as the height, so the item
        ' text must end in a two-digit number. If it does not, CDbl throws InvalidCastException.
        ' The main combo used for totalHeight follows the same rule.
        cantileverTileHeight(1) = CDbl(cboTavellone_Sbalzo_S.Text.Substring(cboTavellone_Sbalzo_S.Text.Length - 2, 2))
        cantileverTileHeight(2) = CDbl(cboTavellone_Sbalzo_D.Text.Substring(cboTavellone_Sbalzo_D.Text.Length - 2, 2))
        cantileverTopping(1) = CDbl(cboSolettina_Sbalzo_S.Text)
        cantileverTopping(2) = CDbl(cboSolettina_Sbalzo_D.Text)
        ' Gives each cantilever's root moment and shear, plus the Max and Min moments that become
        ' the outer support moments of the continuous beam. The root moment and shear stored here
        ' are zeroed and, for a cantilever with a length, recomputed and scaled per rib in the
        ' cantilever design step.
        ComputeCantileverForces(cantileverDeadLoad(1), cantileverLiveLoad(1), cantileverEndLoad(1), cantileverLength(1), cantileverMoment(1), cantileverShear(1), leftMomentMax, leftMomentMin)
        ComputeCantileverForces(cantileverDeadLoad(2), cantileverLiveLoad(2), cantileverEndLoad(2), cantileverLength(2), cantileverMoment(2), cantileverShear(2), rightMomentMax, rightMomentMin)
        ' All four concrete values come from the selected grade. ShearLimit is the stress below
        ' which the shear band loops stop widening; ShearLimitMax enters the bend shift length.
        ' The two allowable stresses are chosen by topping thickness.
        shearLimit = Formatting.NumberFormatter.GetConcreteProperties(cboTipoDiCls.Text, 0).ShearLimit
        shearLimitMax = Formatting.NumberFormatter.GetConcreteProperties(cboTipoDiCls.Text, 0).ShearLimitMax
        allowableConcrete = Formatting.NumberFormatter.GetConcreteProperties(cboTipoDiCls.Text, 0).AllowableStress
        reducedAllowableConcrete = Formatting.NumberFormatter.GetConcreteProperties(cboTipoDiCls.Text, 0).ReducedAllowableStress
        steelStress = Formatting.NumberFormatter.GetSteelProperties(cboTipoDiFerro.Text).AllowableStress
        ' Section height in centimetres is tile height plus topping thickness. The topping is
        ' subtracted again where the tile height alone is printed.
        totalHeight = CDbl(cboTavellone.Text.Substring(cboTavellone.Text.Length - 2, 2)) + CDbl(cboSolettina.Text)
        ' Bond stress for anchorage lengths is tied to the concrete shear limit. It is three times
        ' that limit for steel whose allowable stress exceeds 1600, and one and a half times
        ' otherwise.
        If Formatting.NumberFormatter.GetSteelProperties(cboTipoDiFerro.Text).AllowableStress > 1600 Then
            bondStress = 3 * Formatting.NumberFormatter.GetConcreteProperties(cboTipoDiCls.Text, 0).ShearLimit
        Else
            bondStress = 1.5 * Formatting.NumberFormatter.GetConcreteProperties(cboTipoDiCls.Text, 0).ShearLimit
        End If
        toppingThickness = CDbl(cboSolettina.Text)
        ' VB turns True into -1, so each comparison adds 0 or its negated factor. CantileverSides
        ' is 0 with no cantilevers, 1 with only the left one, 2 with only the right one and 3
        ' with both.
        CantileverSides = -1 * (cantileverLength(1) <> 0) - 2 * (cantileverLength(2) <> 0)
        ' On the first run the report is created with OpenMode.Output and given its title. Later
        ' runs open with OpenMode.Append, so existing content is kept and the new results follow
        ' it.
        runCount = runCount + 1
        If runCount = 1 Then
            OutputFileNumber = FreeFile()
            FileOpen(OutputFileNumber, StringTable.StringTable.GetString(391978), OpenMode.Output)
            PrintLine(OutputFileNumber, StringTable.StringTable.GetString(392008))
            PrintLine(OutputFileNumber, "")
        Else
            OutputFileNumber = FreeFile()
            FileOpen(OutputFileNumber, StringTable.StringTable.GetString(392062), OpenMode.Append)
        End If
        ' Everything from here to the end of the design runs inside Try. FileClose in Finally
        ' therefore releases the handle even when a calculation or print call throws.
        Try
        PrintLine(OutputFileNumber, "")
        PrintLine(OutputFileNumber, TAB(10), StringTable.StringTable.GetString(392092))
        PrintLine(OutputFileNumber, "")
        PrintLine(OutputFileNumber, "")
        ' Each report block prints its title, tabs to column 40 and lets the label helpers write
        ' the span or support headings. The value helpers then print one aligned row per quantity.
        Print(OutputFileNumber, StringTable.StringTable.GetString(392124), TAB(40), "")
        PrintRowLabels(False)
        Print(OutputFileNumber, StringTable.StringTable.GetString(392188))
        PrintColumnLabels(False)
        Print(OutputFileNumber, StringTable.StringTable.GetString(392252))
        PrintValuesRow(spanLength, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(392332))
        PrintNodeValues(supportWidth, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(392412))
        PrintValuesRow(clearSpan, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(392492))
        ' row is refilled with a constant per span because the print helper takes an array. The
        ' same buffer is reused for every row that follows.
        For span = 1 To SpanCount
            row(span) = ribSpacing * 100
        Next
        PrintValuesRow(row, 0, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(392572))
        For span = 1 To SpanCount
            row(span) = totalHeight - toppingThickness
        Next
        PrintValuesRow(row, 0, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(392652))
        For span = 1 To SpanCount
            row(span) = toppingThickness
        Next
        PrintValuesRow(row, 0, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(392732))
        For span = 1 To SpanCount
            row(span) = ribWidth
        Next
        PrintValuesRow(row, 0, 0)
        ' The cantilever input block is printed only when at least one cantilever has a length.
        If CantileverSides <> 0 Then
            Print(OutputFileNumber, StringTable.StringTable.GetString(392812), TAB(40), "")
            PrintModeLabels()
            Print(OutputFileNumber, StringTable.StringTable.GetString(392876))
            PrintModeValues(cantileverLength, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(392956))
            PrintModeValues(cantileverDeadLoad, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(393036))
            PrintModeValues(cantileverLiveLoad, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(393116))
            PrintModeValues(cantileverEndLoad, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(393196))
            For side = 1 To 2
                row(side) = ribSpacing * 100
            Next
            PrintModeValues(row, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(393276))
            PrintModeValues(cantileverTileHeight, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(393356))
            PrintModeValues(cantileverTopping, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(393436))
            For side = 1 To 2
                row(side) = ribWidth
            Next
            PrintModeValues(row, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(393516))
            ' The Max and Min moments from ComputeCantileverForces are shown side by side, left in
            ' slot 1 and right in slot 2.
            row(1) = leftMomentMax
            row(2) = rightMomentMax
            PrintModeValues(row, -1)
            Print(OutputFileNumber, StringTable.StringTable.GetString(393596))
            row(1) = leftMomentMin
            row(2) = rightMomentMin
            PrintModeValues(row, -1)
        End If
        PrintLine(OutputFileNumber, "")
        Print(OutputFileNumber, StringTable.StringTable.GetString(393676), TAB(40), "")
        PrintRowLabels(False)
        PrintLine(OutputFileNumber, StringTable.StringTable.GetString(393740))
        Print(OutputFileNumber, StringTable.StringTable.GetString(393804))
        For span = 1 To SpanCount
            row(span) = _loadBoxes(1).Valore + _loadBoxes(2).Valore
        Next
        PrintValuesRow(row, 0, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(393884))
        For span = 1 To SpanCount
            row(span) = _loadBoxes(3).Valore
        Next
        PrintValuesRow(row, 0, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(393964))
        For span = 1 To SpanCount
            row(span) = _loadBoxes(4).Valore
        Next
        PrintValuesRow(row, 0, 0)
        ' Str puts a leading space before a non-negative number, so each case label has a gap
        ' after the prefix text.
        For loadCase = 1 To loadCaseCount
            Print(OutputFileNumber, StringTable.StringTable.GetString(394044) & Str(loadCase) & StringTable.StringTable.GetString(394102))
            For span = 1 To SpanCount
                row(span) = load(span, loadCase)
            Next
            PrintValuesRow(row, 0, 1)
            PrintLine(OutputFileNumber, "")
        Next
        PrintLine(OutputFileNumber, "")
        ' A single span has no inner support, so its end moments come straight from the
        ' cantilevers. Two or more spans go through the three-moment system.
        Select Case SpanCount
            Case 1
                ' Only the three cases that exist for one span are filled: cases 1 and 3 take the
                ' Max cantilever moments, and case 2 takes the Min ones.
                supportMoment(1, 1) = leftMomentMax
                supportMoment(2, 1) = rightMomentMax
                supportMoment(1, 2) = leftMomentMin
                supportMoment(2, 2) = rightMomentMin
                supportMoment(1, 3) = leftMomentMax
                supportMoment(2, 3) = rightMomentMax
                For loadCase = 1 To loadCaseCount
                    For node = 1 To 2
                        ' An end whose moment is still zero gets −qL²/16 for that case. For
                        ' example, q = 5 on a 4 m span gives −5.
                        If supportMoment(node, loadCase) = 0 Then supportMoment(node, loadCase) = -load(1, loadCase) * spanLength(1) ^ 2 / 16
                    Next
                Next
            Case Else
                For i = 1 To innerSupports
                    coefficient(i) = 0
                    For k = 1 To innerSupports : flexibility(i, k) = 0 : Next
                Next
                coefficient(SpanCount) = 0
                For loadCase = 1 To loadCaseCount
                    For i = 1 To innerSupports
                        loadVector(i, loadCase) = 0 : supportMoment(i, loadCase) = 0
                    Next
                Next
                ' coefficient(i) first holds L/I for each span. With unit stiffness it equals the
                ' span length.
                For i = 1 To SpanCount
                    coefficient(i) = spanLength(i) / stiffness(i)
                Next
                ' Builds the three-moment matrix. Inner support i couples the spans on its two
                ' sides, so the diagonal is 2(L_i + L_{i+1}) and the neighbour terms are the
                ' shared span length L_{i+1}.
                For i = 1 To innerSupports
                    flexibility(i, i) = 2 * (coefficient(i) + coefficient(i + 1))
                Next
                For i = 1 To SpanCount - 2
                    flexibility(i, i + 1) = coefficient(i + 1)
                Next
                ' The lower diagonal copies the upper one, keeping the matrix symmetric.
                For i = 2 To innerSupports
                    flexibility(i, i - 1) = flexibility(i - 1, i)
                Next
                ' coefficient is reused as −L³/4 per span (L/I times 0.25·L²), the factor that
                ' multiplies the span load on the right-hand side.
                For i = 1 To SpanCount
                    coefficient(i) = -coefficient(i) * 0.25 * spanLength(i) ^ 2
                Next
                ' Right-hand side for each inner support and case: −q_i·L_i³/4 −
                ' q_{i+1}·L_{i+1}³/4. Two 4 m spans with q = 5 give −160. With a diagonal of 16
                ' the solved support moment is −10, which equals −qL²/8.
                For loadCase = 1 To loadCaseCount
                    For i = 1 To innerSupports
                        loadVector(i, loadCase) = coefficient(i) * load(i, loadCase) + coefficient(i + 1) * load(i + 1, loadCase)
                    Next
                Next
                ' Known end moments from the cantilevers move to the right-hand side of the first
                ' and last equations as −L/I times the moment. The Max or Min choice for each case
                ' here must match the end moments written back after the solve.
                loadVector(1, 1) = loadVector(1, 1) - spanLength(1) / stiffness(1) * leftMomentMax
                loadVector(innerSupports, 1) = loadVector(innerSupports, 1) - spanLength(SpanCount) / stiffness(SpanCount) * rightMomentMax
                loadVector(1, 2) = loadVector(1, 2) - spanLength(1) / stiffness(1) * leftMomentMin
                ' The parity test is true for an odd span count, when the last span is one of the
                ' odd spans loaded in case 2. In that case the right end takes rightMomentMin,
                ' otherwise rightMomentMax. Case 3 uses the opposite pairing.
                If SpanCount <> Int(SpanCount / 2) * 2 Then loadVector(innerSupports, 2) = loadVector(innerSupports, 2) - spanLength(SpanCount) / stiffness(SpanCount) * rightMomentMin Else loadVector(innerSupports, 2) = loadVector(innerSupports, 2) - spanLength(SpanCount) / stiffness(SpanCount) * rightMomentMax
                loadVector(1, 3) = loadVector(1, 3) - spanLength(1) / stiffness(1) * leftMomentMax
                If SpanCount <> Int(SpanCount / 2) * 2 Then loadVector(innerSupports, 3) = loadVector(innerSupports, 3) - spanLength(SpanCount) / stiffness(SpanCount) * rightMomentMax Else loadVector(innerSupports, 3) = loadVector(innerSupports, 3) - spanLength(SpanCount) / stiffness(SpanCount) * rightMomentMin
                ' In the per-support cases, an end span whose load differs from case 1 is not
                ' fully loaded, so that end takes the Max cantilever moment. A fully loaded end
                ' span takes the Min one.
                For loadCase = 4 To loadCaseCount
                    If load(1, loadCase) <> load(1, 1) Then loadVector(1, loadCase) = loadVector(1, loadCase) - spanLength(1) / stiffness(1) * leftMomentMax Else loadVector(1, loadCase) = loadVector(1, loadCase) - spanLength(1) / stiffness(1) * leftMomentMin
                    If load(SpanCount, loadCase) <> load(SpanCount, 1) Then loadVector(innerSupports, loadCase) = loadVector(innerSupports, loadCase) - spanLength(SpanCount) / stiffness(SpanCount) * rightMomentMax Else loadVector(innerSupports, loadCase) = loadVector(innerSupports, loadCase) - spanLength(SpanCount) / stiffness(SpanCount) * rightMomentMin
                Next
                ' The inner support moments for every case come from the matrix step followed by
                ' the product with the load vectors. There is one result column per case, in rows
                ' 1..innerSupports of supportMoment.
                InvertMatrix(innerSupports, flexibility)
                MultiplyMatrices(innerSupports, innerSupports, loadCaseCount, flexibility, loadVector, supportMoment)
                ' Shifts the solved rows down by one so that row k+1 holds inner support k. It
                ' walks from the top so no value is overwritten before it is moved; with three
                ' inner supports the moves are 3→4, 2→3, then 1→2.
                For loadCase = 1 To loadCaseCount
                    For k = innerSupports To 1 Step -1
                        supportMoment(k + 1, loadCase) = supportMoment(k, loadCase)
                    Next
                Next
                ' Row 1 and row innerSupports+2 are the outer supports. They receive the same
                ' cantilever moments used on the right-hand side, so the ends agree with the
                ' solved interior.
                supportMoment(1, 1) = leftMomentMax
                supportMoment(innerSupports + 2, 1) = rightMomentMax
                supportMoment(1, 2) = leftMomentMin
                If SpanCount <> Int(SpanCount / 2) * 2 Then supportMoment(innerSupports + 2, 2) = rightMomentMin Else supportMoment(innerSupports + 2, 2) = rightMomentMax
                supportMoment(1, 3) = leftMomentMax
                If SpanCount <> Int(SpanCount / 2) * 2 Then supportMoment(innerSupports + 2, 3) = rightMomentMax Else supportMoment(innerSupports + 2, 3) = rightMomentMin
                For loadCase = 4 To loadCaseCount
                    If load(1, loadCase) <> load(1, 1) Then supportMoment(1, loadCase) = leftMomentMax Else supportMoment(1, loadCase) = leftMomentMin
                    If load(SpanCount, loadCase) <> load(SpanCount, 1) Then supportMoment(innerSupports + 2, loadCase) = rightMomentMax Else supportMoment(innerSupports + 2, loadCase) = rightMomentMin
                Next
        End Select
        For loadCase = 1 To loadCaseCount
            For span = 1 To SpanCount
                value = load(span, loadCase)
                ' End shear from statics is qL/2 minus the end-moment difference over L. With q =
                ' 5, L = 4, a left moment of −4 and a right moment of −8: 10 − (−4 + 8)/4 = 9 on
                ' the left, and 9 − 20 = −11 on the right.
                leftShear(span, loadCase) = value * spanLength(span) / 2 - (supportMoment(span, loadCase) - supportMoment(span + 1, loadCase)) / spanLength(span)
                rightShear(span, loadCase) = leftShear(span, loadCase) - value * spanLength(span)
                ' The span moment is the peak where shear is zero, at x = V/q, giving M_left +
                ' V·x/2. In the example, x = 1.8 and M = −4 + 9·1.8/2 = 4.1. A negative left
                ' shear, a zero point beyond the span or a negative peak all fall back to qL²/8
                ' plus the mean end moment.
                Select Case leftShear(span, loadCase)
                    Case Is < 0
                        spanMoment(span, loadCase) = value * spanLength(span) ^ 2 / 8 + supportMoment(span, loadCase) / 2 + supportMoment(span + 1, loadCase) / 2
                    Case Else
                        zeroPoint = leftShear(span, loadCase) / value
                        If zeroPoint > spanLength(span) Then
                            spanMoment(span, loadCase) = value * spanLength(span) ^ 2 / 8 + supportMoment(span, loadCase) / 2 + supportMoment(span + 1, loadCase) / 2
                        Else
                            spanMoment(span, loadCase) = leftShear(span, loadCase) * zeroPoint / 2 + supportMoment(span, loadCase)
                            If spanMoment(span, loadCase) < 0 Then spanMoment(span, loadCase) = value * spanLength(span) ^ 2 / 8 + supportMoment(span, loadCase) / 2 + supportMoment(span + 1, loadCase) / 2
                        End If
                End Select
            Next
        Next
        For span = 1 To SpanCount
            For loadCase = 1 To loadCaseCount
                row(loadCase) = spanMoment(span, loadCase)
            Next
            ' Only the second envelope output is kept, as the span's negative moment; the first
            ' goes into value and is overwritten later. The top-bar design reads this negative
            ' moment.
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, value, negativeMoment(span), _shortSetting1, _shortSetting1)
        Next
        ' Support moments are printed per case across the supports, then the left and right shears
        ' of each span, then the span moments.
        Print(OutputFileNumber, StringTable.StringTable.GetString(394124), TAB(40), "")
        PrintColumnLabels(False)
        PrintLine(OutputFileNumber, StringTable.StringTable.GetString(394164))
        For loadCase = 1 To loadCaseCount
            Print(OutputFileNumber, StringTable.StringTable.GetString(394228) & Str(loadCase) & StringTable.StringTable.GetString(394286))
            For node = 1 To SupportCount
                row(node) = supportMoment(node, loadCase)
            Next
            PrintNodeValues(row, -1)
        Next
        PrintLine(OutputFileNumber, "")
        Print(OutputFileNumber, StringTable.StringTable.GetString(394308), TAB(40), "")
        PrintRowLabels(False)
        PrintLine(OutputFileNumber, StringTable.StringTable.GetString(394354))
        For loadCase = 1 To loadCaseCount
            Print(OutputFileNumber, StringTable.StringTable.GetString(394418) & Str(loadCase) & StringTable.StringTable.GetString(394476))
            For span = 1 To SpanCount
                row(span) = leftShear(span, loadCase)
            Next
            PrintValuesRow(row, -1, 0)
        Next
        PrintLine(OutputFileNumber, "")
        Print(OutputFileNumber, StringTable.StringTable.GetString(394498), TAB(40), "")
        PrintRowLabels(False)
        PrintLine(OutputFileNumber, StringTable.StringTable.GetString(394544))
        For loadCase = 1 To loadCaseCount
            Print(OutputFileNumber, StringTable.StringTable.GetString(394608) & Str(loadCase) & StringTable.StringTable.GetString(394666))
            For span = 1 To SpanCount
                row(span) = rightShear(span, loadCase)
            Next
            PrintValuesRow(row, -1, 0)
        Next
        PrintLine(OutputFileNumber, "")
        Print(OutputFileNumber, StringTable.StringTable.GetString(394688), TAB(40), "")
        PrintRowLabels(False)
        PrintLine(OutputFileNumber, StringTable.StringTable.GetString(394758))
        For loadCase = 1 To loadCaseCount
            Print(OutputFileNumber, StringTable.StringTable.GetString(394822) & Str(loadCase) & StringTable.StringTable.GetString(394880))
            For span = 1 To SpanCount
                row(span) = spanMoment(span, loadCase)
            Next
            PrintValuesRow(row, -1, 0)
        Next
        ' Before the design span moment is derived, support moments are cut to 85 % for supports
        ' up to 50 cm wide and to 75 % for wider ones. These factors apply only to this design
        ' moment, not to the support moments used by the later steps.
        For span = 1 To SpanCount
            If supportWidth(span) <= 50 Then leftReduction = 0.85 Else leftReduction = 0.75
            If supportWidth(span + 1) <= 50 Then rightReduction = 0.85 Else rightReduction = 0.75
            For loadCase = 1 To loadCaseCount
                ' Computes the left reaction with the reduced end moments, and the position of
                ' zero shear, R/q, measured from the left support axis.
                leftReaction = load(span, loadCase) * spanLength(span) / 2 - (leftReduction * supportMoment(span, loadCase) - rightReduction * supportMoment(span + 1, loadCase)) / spanLength(span)
                maxMomentPosition = leftReaction / load(span, loadCase)
                ' When zero shear falls inside the span, the peak is R²/(2q) plus the reduced left
                ' moment. It is never less than qL² divided by the value GetTableValue returns for
                ' the span length; on the first and last span, one is subtracted from that
                ' divisor. When the minimum wins, or when zero shear lies outside the span, the
                ' peak position is taken at mid-span.
                If maxMomentPosition > 0 And maxMomentPosition < spanLength(span) Then
                    spanMomentPeak = leftReaction ^ 2 / (2 * load(span, loadCase)) + leftReduction * supportMoment(span, loadCase)
                    If span = 1 Or span = SpanCount Then spanMomentMin = load(span, loadCase) * spanLength(span) ^ 2 / (GetTableValue(spanLength(span)) - 1) Else spanMomentMin = load(span, loadCase) * spanLength(span) ^ 2 / GetTableValue(spanLength(span))
                    If spanMomentPeak > spanMomentMin Then
                        designMoment(span, loadCase) = spanMomentPeak
                    Else
                        designMoment(span, loadCase) = spanMomentMin
                        maxMomentPosition = spanLength(span) / 2
                    End If
                Else
                    If span = 1 Or span = SpanCount Then designMoment(span, loadCase) = load(span, loadCase) * spanLength(span) ^ 2 / (GetTableValue(spanLength(span)) - 1) Else designMoment(span, loadCase) = load(span, loadCase) * spanLength(span) ^ 2 / GetTableValue(spanLength(span))
                    maxMomentPosition = spanLength(span) / 2
                End If
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = designMoment(span, loadCase)
            Next
            ' The first envelope output over all cases becomes the span's positive design moment.
            ' It is then scaled to the share of one rib.
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, positiveMoment(span), value, _shortSetting1, _shortSetting1)
            positiveMoment(span) = positiveMoment(span) * ribSpacing
            ' Topping thinner than 5 cm uses the reduced allowable concrete stress for the
            ' positive section. The negative, band and support checks always pass the full
            ' allowable value.
            If toppingThickness < 5 Then value = reducedAllowableConcrete Else value = allowableConcrete
            ' Sizes the section for the positive moment. The rib width and the rib spacing in
            ' centimetres are passed as the two widths, together with the height, cover and
            ' topping, and the moment is multiplied by 100 to match the centimetre data.
            ' requiredArea and secondaryArea come back as outputs.
            ComputeCubicSection(ribWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, steelStress, value, positiveMoment(span) * 100, requiredArea, secondaryArea)
            ' DIAMETRI turns the required area into a main and a second bar diameter and the
            ' provided bottom area. When calcMode equals the skip string, these stay at zero from
            ' ReDim, and the stress check below runs with no bottom steel.
            If calcMode <> StringTable.StringTable.GetString(394902) Then DIAMETRI(requiredArea, mainBarDiameter(span), secondBarDiameter(span), bottomSteelArea(span))
            ComputeSectionResponse(ribWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, bottomSteelArea(span), secondaryArea, positiveMoment(span) * 100, bottomSteelStress(span), bottomConcreteStress(span), neutralAxis)
            ' Length over which a parabola under the case-1 load reaches the design moment: l from
            ' q·l²/8 = M, with the same scaling by 100 and by ribSpacing. It sets the size of the
            ' bent-bar spread.
            _doubleValue1 = (8 * positiveMoment(span) * 100 / (load(span, 1) * ribSpacing)) ^ 0.5
            Select Case calcMode
                Case StringTable.StringTable.GetString(394908)
                    ' Only in the bent-bar mode: the spread is that length times the square root
                    ' of the second bar's share of the total bar area, in metres. Equal diameters
                    ' give a factor of about 0.707.
                    bendSpread(span) = _doubleValue1 * (secondBarDiameter(span) ^ 2 / (mainBarDiameter(span) ^ 2 + secondBarDiameter(span) ^ 2)) ^ 0.5 / 100
                    ' The shift length grows with the computed bottom steel stress and the bar
                    ' diameters, and shrinks as ShearLimitMax rises.
                    shiftLength(span) = bottomSteelStress(span) * secondBarDiameter(span) * mainBarDiameter(span) ^ 2 / ((mainBarDiameter(span) ^ 2 + secondBarDiameter(span) ^ 2) * 4000 * shearLimitMax)
                    ' If the main bar alone resists more than the design moment, both bends go to
                    ' 0.2 of the clear span. Otherwise each bend point is measured from its
                    ' support face, back from the peak by half the spread, the shift and the
                    ' height less twice the cover, and is capped at 0.2 of the clear span.
                    ' maxMomentPosition here holds the value left by the final load case of the
                    ' loop above.
                    resistingMoment = steelStress * Area(mainBarDiameter(span)) * (totalHeight - cover - neutralAxis / 3)
                    If resistingMoment > positiveMoment(span) * 100 Then
                        leftBendPoint(span) = 0.2 * clearSpan(span)
                        rightBendPoint(span) = 0.2 * clearSpan(span)
                    Else
                        rightBendPoint(span) = rightFace(span) - (maxMomentPosition + bendSpread(span) / 2 + shiftLength(span) + (totalHeight - 2 * cover) / 100)
                        If rightBendPoint(span) > 0.2 * clearSpan(span) Then rightBendPoint(span) = 0.2 * clearSpan(span)
                        leftBendPoint(span) = maxMomentPosition - bendSpread(span) / 2 - shiftLength(span) - (totalHeight - 2 * cover) / 100 - leftFace(span)
                        If leftBendPoint(span) > 0.2 * clearSpan(span) Then leftBendPoint(span) = 0.2 * clearSpan(span)
                    End If
                    leftBendPoint(span) = Formatting.NumberFormatter.RoundUp(leftBendPoint(span), 5, 2, 1)
                    rightBendPoint(span) = Formatting.NumberFormatter.RoundUp(rightBendPoint(span), 5, 2, 1)
            End Select
        Next
        ' Top span bars are designed only where the span envelope has a negative moment. Spans
        ' without one keep zero area, stress and diameter, which also keeps them out of the
        ' top-bar report block.
        For span = 1 To SpanCount
            If negativeMoment(span) = 0 Then
                topSteelAreas(span) = 0 : topSteelStress(span) = 0 : topConcreteStress(span) = 0 : topBarDiameter(span) = 0
            Else
                negativeMoment(span) = negativeMoment(span) * ribSpacing
                ComputeCubicSection(ribWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, steelStress, allowableConcrete, negativeMoment(span) * 100, topRequiredArea, topSecondaryArea)
                ' Below 0.5 cm² an 8 mm bar is used. Otherwise the diameter in millimetres is
                ' 20·√(A/π), truncated, then lifted to the next even size. For 1.2 cm², 12.36
                ' truncates to 12, which is even, so the bar is 14; an odd 13 would also become
                ' 14.
                If topSecondaryArea < 0.5 Then
                    topBarDiameter(span) = 8
                    topSteelAreas(span) = 0.5
                Else
                    value = Int(Math.Sqrt(topSecondaryArea / 3.141592653589793) * 20)
                    If Int(value / 2) * 2 = value Then
                        topBarDiameter(span) = value + 2
                    Else
                        topBarDiameter(span) = value + 1
                    End If
                    topSteelAreas(span) = Area(topBarDiameter(span))
                End If
                ' Checks the negative section with the span's bottom bars in the first steel slot
                ' and the chosen top bar in the second.
                ComputeSectionResponse(ribWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, bottomSteelArea(span), topSteelAreas(span), negativeMoment(span) * 100, topSteelStress(span), topConcreteStress(span), neutralAxis)
                ' Resisting moment of the top bar with lever arm 2h/3 − cover + x/3. It is divided
                ' by 100·ribSpacing to bring it back to the units of the load rows, and the
                ' zero-point solutions below add it to the support moment.
                topBarResistance(span) = steelStress * topSteelAreas(span) * (2 * totalHeight / 3 - cover + neutralAxis / 3)
                topBarResistance(span) = topBarResistance(span) / (100 * ribSpacing)
            End If
        Next
        ' Solid bands near each support are sized in 0.25 m steps. A full band grows from the
        ' support face in whole steps. A half band (0.125 or 0.375) lies beyond it and is checked
        ' with the rib plus half the gap between ribs as its width. Each side stops growing once
        ' the concrete stress at its band edge is below the allowable.
        For span = 1 To SpanCount
            leftHalfBand(span) = 0
            iteration = 0
            ' The part of the clear span that is not a whole number of 0.25 m steps is split
            ' between the two ends. For 3.65 m, 14 steps cover 3.50 and leave 0.15, so each full
            ' band starts at 0.075. A half greater than 0.1249 is reset to 0; this catches a
            ' quotient that lands just under a whole number.
            bandRemainder = (clearSpan(span) - Int(clearSpan(span) / 0.25) * 0.25) / 2
            If Math.Abs(bandRemainder) > 0.1249 Then bandRemainder = 0
            leftFullBand(span) = bandRemainder
            For loadCase = 1 To loadCaseCount
                row(loadCase) = supportMoment(span, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, moment, _shortSetting1, _shortSetting1)
            moment = moment * ribSpacing
            ' A zero support envelope falls back to a negative value proportional to L² times the
            ' case-1 load, so the section sizing still gets a negative moment to work with.
            If moment = 0 Then moment = -spanLength(span) ^ 2 * load(span, 1) * 40 / 14
            ComputeCubicSection(ribSpacing * 100, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, steelStress, allowableConcrete, moment * 100, requiredArea, leftSecondaryArea)
            barArea = Area(mainBarDiameter(span))
            ' The band checks use at least 0.79 cm² of top steel, however small the computed need.
            If leftSecondaryArea < 0.79 Then leftSecondaryArea = 0.79
            ' Each pass evaluates M(x) = M_left + V·x − q·x²/2 for every case at the current band
            ' edge, measured from the left support axis. The loop ends only through the exit taken
            ' when the concrete stress is under the allowable.
            Do
                position = leftFace(span) + leftFullBand(span) + leftHalfBand(span)
                iteration = iteration + 1
                For loadCase = 1 To loadCaseCount
                    row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
                Next
                Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, moment, _shortSetting1, _shortSetting1)
                moment = moment * ribSpacing
                ComputeSectionResponse(ribWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, barArea, leftSecondaryArea, moment * 100, _doubleValue3, _doubleValue2, neutralAxis)
                If _doubleValue2 < allowableConcrete Then Exit Do
                ' Growth sequence: the first failure sets the half band to 0.125, the second sets
                ' it to 0.375, and every later failure adds 0.25 to the full band.
                If iteration <= 2 Then leftHalfBand(span) = 0.125 + (iteration - 1) * 0.25 Else leftFullBand(span) = leftFullBand(span) + 0.25
            Loop
            ' The right side starts from the same remainder. If the left side needed a half band,
            ' the right side starts with 0.125.
            rightFullBand(span) = bandRemainder
            iteration = 0
            If leftHalfBand(span) = 0 Then rightHalfBand(span) = 0 Else rightHalfBand(span) = 0.125
            For loadCase = 1 To loadCaseCount
                ' The right-side starting moment is taken at x = L, the right support axis, with
                ' the same left-origin formula. A result below 0.01 in size falls back in the same
                ' way as on the left.
                row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * spanLength(span) - load(span, loadCase) * spanLength(span) ^ 2 / 2
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, moment, _shortSetting1, _shortSetting1)
            moment = moment * ribSpacing
            If Math.Abs(moment) < 0.01 Then moment = -spanLength(span) ^ 2 * load(span, 1) * 2.86
            ComputeCubicSection(ribSpacing * 100, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, steelStress, allowableConcrete, moment * 100, requiredArea, rightSecondaryArea)
            If rightSecondaryArea < 0.79 Then rightSecondaryArea = 0.79
            Do
                ' Mirror of the left loop, with the edge measured back from the right face as
                ' rightFace − full − half.
                position = rightFace(span) - rightFullBand(span) - rightHalfBand(span)
                iteration = iteration + 1
                For loadCase = 1 To loadCaseCount
                    row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
                Next
                Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, moment, _shortSetting1, _shortSetting1)
                moment = moment * ribSpacing
                ComputeSectionResponse(ribWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, barArea, rightSecondaryArea, moment * 100, _doubleValue3, _doubleValue2, neutralAxis)
                If _doubleValue2 < allowableConcrete Then Exit Do
                If iteration <= 2 Then rightHalfBand(span) = 0.125 + (iteration - 1) * 0.25 Else rightFullBand(span) = rightFullBand(span) + 0.25
            Loop
            ' Keeps half bands paired: if only the right side needed one, the left side gets
            ' 0.125.
            If rightHalfBand(span) <> 0 And leftHalfBand(span) = 0 Then leftHalfBand(span) = 0.125
        Next
        ' Second pass on the band sizes. The section at each full-band edge is checked with an
        ' effective width, and control jumps back to checkBands until both ends pass. Each jump
        ' enlarges only the side that failed.
        For span = 1 To SpanCount
checkBands:
            leftFail = 0
            rightFail = 0
            position = leftFace(span) + leftFullBand(span)
            For loadCase = 1 To loadCaseCount
                row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, moment, _shortSetting1, _shortSetting1)
            ' Halves the envelope moment after subtracting q·w²/12, with w taken from bandWidths
            ' and q from the case-1 load. The result is then scaled to one rib.
            moment = 0.5 * (moment - load(span, 1) * bandWidths(span) ^ 2 / 12)
            ' Without a half band the 8 cm rib width is used. With one, the width is the rib plus
            ' half the gap: (40 − 8)/2 + 8 = 24 cm.
            If leftHalfBand(span) = 0 Then effectiveWidth = ribWidth Else effectiveWidth = (ribSpacing * 100 - ribWidth) / 2 + ribWidth
            moment = moment * ribSpacing
            ComputeSectionResponse(effectiveWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, barArea, leftSecondaryArea, moment * 100, _doubleValue3, _doubleValue2, neutralAxis)
            If _doubleValue2 > allowableConcrete Then leftFail = 1
            position = rightFace(span) - rightFullBand(span)
            For loadCase = 1 To loadCaseCount
                row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, moment, _shortSetting1, _shortSetting1)
            moment = 0.5 * (moment - load(span, 1) * bandWidths(span) ^ 2 / 12)
            If rightHalfBand(span) = 0 Then effectiveWidth = ribWidth Else effectiveWidth = (ribSpacing * 100 - ribWidth) / 2 + ribWidth
            moment = moment * ribSpacing
            ComputeSectionResponse(effectiveWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, barArea, rightSecondaryArea, moment * 100, _doubleValue3, _doubleValue2, neutralAxis)
            ' The span passes only when the right edge is under the allowable and the left edge
            ' did not fail. Otherwise the failing sides are marked and grown.
            If Not (_doubleValue2 < allowableConcrete And leftFail = 0) Then
                If _doubleValue2 > allowableConcrete Then rightFail = 1
                If leftFail <> 0 Then
                    ' A side with no half band gets 0.125, which also gives the other side 0.125
                    ' if it had none. The next test then adds 0.25, so a first failure takes the
                    ' half band straight to 0.375. A side already at 0.375 grows its full band by
                    ' 0.25 instead.
                    If leftHalfBand(span) = 0 Then
                        leftHalfBand(span) = 0.125
                        If leftHalfBand(span) <> 0 And rightHalfBand(span) = 0 Then rightHalfBand(span) = 0.125
                    End If
                    If leftHalfBand(span) < 0.375 Then leftHalfBand(span) = leftHalfBand(span) + 0.25 Else leftFullBand(span) = leftFullBand(span) + 0.25
                End If
                If rightFail <> 0 Then
                    If rightHalfBand(span) = 0 Then
                        rightHalfBand(span) = 0.125
                        If rightHalfBand(span) <> 0 And leftHalfBand(span) = 0 Then leftHalfBand(span) = 0.125
                    End If
                    If rightHalfBand(span) < 0.375 Then rightHalfBand(span) = rightHalfBand(span) + 0.25 Else rightFullBand(span) = rightFullBand(span) + 0.25
                End If
                GoTo checkBands
            End If
        Next
        ' The shear checks use a web 1.1 cm wider than the rib.
        widenedWidth = ribWidth + 1.1
        For span = 1 To SpanCount
            ' The shear sizing runs twice per span. The second pass starts from the bands left by
            ' the first, including the pairing done at the end of the pass, and recomputes all
            ' four stresses.
            For k = 1 To 2
                leftShearStress(span) = 0
                leftBandShearStress(span) = 0
                rightShearStress(span) = 0
                rightBandShearStress(span) = 0
                Do
                    position = leftFace(span) + leftFullBand(span) + leftHalfBand(span)
                    For loadCase = 1 To loadCaseCount
                        row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
                        ' Shear at the band edge is |V − q·x| for each case; its envelope is
                        ' scaled to one rib.
                        shearRow(loadCase) = Math.Abs(leftShear(span, loadCase) - load(span, loadCase) * position)
                    Next
                    Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, moment, _shortSetting1, _shortSetting1)
                    moment = moment * ribSpacing
                    If moment = 0 Then moment = -clearSpan(span) ^ 2 * load(span, 1) * 2.86
                    Formatting.NumberFormatter.GetEnvelope(shearRow, loadCaseCount, maxShear, minShear, _shortSetting1, _shortSetting1)
                    leftMaxShear(span) = maxShear * ribSpacing
                    ComputeCubicSection(widenedWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, steelStress, allowableConcrete, moment * 100, requiredArea, secondaryArea)
                    ComputeSectionResponse(widenedWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, barArea, secondaryArea, moment * 100, _doubleValue3, _doubleValue2, neutralAxis)
                    ' Nominal shear stress is the rib shear divided by the widened width times the
                    ' lever arm 2h/3 − cover + x/3, with x the neutral axis just found. The band
                    ' grows 0 → 0.125 → 0.375 and then in 0.25 full-band steps until the stress is
                    ' below ShearLimit.
                    leftShearStress(span) = leftMaxShear(span) / (widenedWidth * (2 * totalHeight / 3 - cover + neutralAxis / 3))
                    If leftShearStress(span) < shearLimit Then Exit Do
                    If leftHalfBand(span) = 0 Then
                        leftHalfBand(span) = 0.125
                    ElseIf leftHalfBand(span) = 0.125 Then
                        leftHalfBand(span) = 0.375
                    Else
                        leftFullBand(span) = leftFullBand(span) + 0.25
                    End If
                Loop
                ' Shear stress inside the band uses the full 40 cm width when there is no half
                ' band, or 24 cm with one, at the last edge moment from the loop.
                If leftHalfBand(span) = 0 Then effectiveWidth = ribSpacing * 100 Else effectiveWidth = (ribSpacing * 100 - ribWidth) / 2 + ribWidth
                ComputeSectionResponse(effectiveWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, barArea, secondaryArea, moment * 100, _doubleValue3, _doubleValue2, neutralAxis)
                leftBandShearStress(span) = leftMaxShear(span) / (effectiveWidth * (2 * totalHeight / 3 - cover + neutralAxis / 3))
                Do
                    position = rightFace(span) - rightFullBand(span) - rightHalfBand(span)
                    For loadCase = 1 To loadCaseCount
                        row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
                        ' Mirror of the left loop for the right band, with the edge measured back
                        ' from the right face.
                        shearRow(loadCase) = Math.Abs(-leftShear(span, loadCase) + load(span, loadCase) * position)
                    Next
                    Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, moment, _shortSetting1, _shortSetting1)
                    moment = moment * ribSpacing
                    If moment = 0 Then moment = -clearSpan(span) ^ 2 * load(span, 1) * 2.86
                    Formatting.NumberFormatter.GetEnvelope(shearRow, loadCaseCount, maxShear, minShear, _shortSetting1, _shortSetting1)
                    rightMaxShear(span) = maxShear * ribSpacing
                    ComputeCubicSection(widenedWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, steelStress, allowableConcrete, moment * 100, requiredArea, secondaryArea)
                    ComputeSectionResponse(widenedWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, barArea, secondaryArea, moment * 100, _doubleValue3, _doubleValue2, neutralAxis)
                    rightShearStress(span) = rightMaxShear(span) / (widenedWidth * (2 * totalHeight / 3 - cover + neutralAxis / 3))
                    If rightShearStress(span) < shearLimit Then Exit Do
                    If rightHalfBand(span) = 0 Then
                        rightHalfBand(span) = 0.125
                    ElseIf rightHalfBand(span) = 0.125 Then
                        rightHalfBand(span) = 0.375
                    Else
                        rightFullBand(span) = rightFullBand(span) + 0.25
                    End If
                Loop
                If rightHalfBand(span) = 0 Then effectiveWidth = ribSpacing * 100 Else effectiveWidth = (ribSpacing * 100 - ribWidth) / 2 + ribWidth
                ComputeSectionResponse(effectiveWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, barArea, secondaryArea, moment * 100, _doubleValue3, _doubleValue2, neutralAxis)
                rightBandShearStress(span) = rightMaxShear(span) / (effectiveWidth * (2 * totalHeight / 3 - cover + neutralAxis / 3))
                ' Pairs the half bands again, so both ends of the span have one or neither.
                If leftHalfBand(span) <> 0 And rightHalfBand(span) = 0 Then rightHalfBand(span) = 0.125
                If rightHalfBand(span) <> 0 And leftHalfBand(span) = 0 Then leftHalfBand(span) = 0.125
            Next
        Next
        ' Cantilever design for each side. Every result is zeroed first, so a side without a
        ' cantilever reports zeros.
        For side = 1 To 2
            ribWidth = 8
            cantileverHeight = cantileverTileHeight(side) + cantileverTopping(side)
            cantileverOffset(side) = 0
            cantileverShift(side) = 0
            cantileverMoment(side) = 0
            cantileverShear(side) = 0
            cantileverShearStress(side) = 0
            cantileverSectionMoment(side) = 0
            sectionShear(side) = 0
            sectionShearStress(side) = 0
            cantileverSteelArea(side) = 0
            cantileverSteelStress(side) = 0
            cantileverConcreteStress(side) = 0
            sectionSteelStress(side) = 0
            sectionConcreteStress(side) = 0
            cantileverBarDiameter(side) = 0
            cantileverExtraDiameter(side) = 0
            cantileverBarLength(side) = 0
            requiredArea = 0
            secondaryArea = 0
            If cantileverLength(side) <> 0 Then
                ComputeCantileverForces(cantileverDeadLoad(side), cantileverLiveLoad(side), cantileverEndLoad(side), cantileverLength(side), cantileverMoment(side), cantileverShear(side), dummy, dummy)
                ' The root moment and shear are recomputed and scaled to one rib. The Max and Min
                ' moments are not needed again and go to dummy.
                cantileverMoment(side) = cantileverMoment(side) * ribSpacing
                cantileverShear(side) = cantileverShear(side) * ribSpacing
                ' The root section is sized as solid, with 40 cm passed as both widths, over the
                ' cantilever's own height plus topping.
                ComputeCubicSection(ribSpacing * 100, ribSpacing * 100, cantileverHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, steelStress, allowableConcrete, cantileverMoment(side) * 100, requiredArea, secondaryArea)
                ' Area already present at the root from the end span's second and top bars. (side
                ' = 1) is −1 when true and 0 when false, so −d·(side = 1) picks span 1's diameter
                ' only on side 1 and the last span's only on side 2. Squares times π/400 turn
                ' millimetre diameters into cm².
                value = ((-secondBarDiameter(1) * (side = 1)) ^ 2 + (-secondBarDiameter(SpanCount) * (side = 2)) ^ 2 + (-topBarDiameter(1) * (side = 1)) ^ 2 + (-topBarDiameter(SpanCount) * (side = 2)) ^ 2) * 3.141592653589793 / 400
                secondaryArea = secondaryArea - value
                ' The remaining need picks a main and an extra bar from fixed area bands. A
                ' remaining 2.5 cm² fails the 2.01 and 2.26 tests and passes 2.67, giving a 14 mm
                ' extra bar and a 12 mm main bar. Nothing left over still gets a 10 mm main bar
                ' and no extra bar.
                Select Case secondaryArea
                    Case Is <= 0
                        cantileverExtraDiameter(side) = 0
                        cantileverBarDiameter(side) = 10
                    Case Is <= 2.01
                        cantileverExtraDiameter(side) = 0
                        ' Diameter from area, rounded up to the next even millimetre and at least
                        ' 10. For 1.0 cm², √(400/π) ≈ 11.3 truncates to 11, which is odd, so the
                        ' bar is 12.
                        cantileverBarDiameter(side) = Int(Math.Sqrt(Math.Abs(secondaryArea) * 400 / 3.141592653589793))
                        If Int(cantileverBarDiameter(side) / 2) * 2 = cantileverBarDiameter(side) Then
                            cantileverBarDiameter(side) = cantileverBarDiameter(side) + 2
                        Else
                            cantileverBarDiameter(side) = cantileverBarDiameter(side) + 1
                        End If
                        If cantileverBarDiameter(side) < 10 Then cantileverBarDiameter(side) = 10
                    Case Is <= 2.26
                        cantileverExtraDiameter(side) = 12
                        cantileverBarDiameter(side) = 12
                    Case Is <= 2.67
                        cantileverExtraDiameter(side) = 14
                        cantileverBarDiameter(side) = 12
                    Case Is <= 3.08
                        cantileverExtraDiameter(side) = 14
                        cantileverBarDiameter(side) = 14
                    Case Is <= 3.55
                        cantileverExtraDiameter(side) = 16
                        cantileverBarDiameter(side) = 14
                    Case Is <= 4.02
                        cantileverExtraDiameter(side) = 16
                        cantileverBarDiameter(side) = 16
                    ' Above the table the main bar is 16 mm, and what remains after 2.01 cm² sets
                    ' the extra bar. For 5.0 cm², 2.99 remains; √(2.99·400/π) ≈ 19.5 truncates to
                    ' 19, so the extra bar is 20.
                    Case Else
                        cantileverBarDiameter(side) = 16
                        secondaryArea = secondaryArea - 2.01
                        barSize = Int(Math.Sqrt(secondaryArea * 400 / 3.141592653589793))
                        If Int(barSize / 2) * 2 = barSize Then
                            barSize = barSize + 2
                        Else
                            barSize = barSize + 1
                        End If
                        cantileverExtraDiameter(side) = barSize
                End Select
                ' Total top area at the root: the existing end-span bars plus the extra and main
                ' cantilever bars.
                secondaryArea = value + Area(cantileverExtraDiameter(side)) + Area(cantileverBarDiameter(side))
                ComputeSectionResponse(ribSpacing * 100, ribSpacing * 100, cantileverHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, requiredArea, secondaryArea, cantileverMoment(side) * 100, cantileverSteelStress(side), cantileverConcreteStress(side), neutralAxis)
                cantileverSteelArea(side) = secondaryArea
                ' Root shear stress over the full 40 cm width, with the same lever-arm form as the
                ' spans.
                cantileverShearStress(side) = cantileverShear(side) / (ribSpacing * 100 * (2 * cantileverHeight / 3 - cover + neutralAxis / 3))
                ' The index expression gives support 1 on the left and support SupportCount
                ' on the right. Dividing by 200 turns half the support width from centimetres
                ' into metres. The offset is the part of (length − 0.1 − half support) that
                ' does not fill whole 0.25 steps. For example, 1.60 with a 30 support gives
                ' 1.35, so the offset is 0.10.
                value = cantileverLength(side) - 0.1 - supportWidth(-1 * (side = 1) - SupportCount * (side = 2)) / 200
                cantileverOffset(side) = value - Int(value / 0.25) * 0.25
                ' shiftCount is shared by the bending loop and the shear loop below, so at most
                ' three 0.25 m shifts are made in all. Any further growth goes to
                ' cantileverOffset.
                shiftCount = 0
                requiredArea = Area(cantileverBarDiameter(side))
                ' The checked section moves from the support toward the tip by offset plus shift.
                ' Its moment is computed for a cantilever of the remaining length and checked on
                ' the 8 cm web with the root bars. The loop exits once the concrete stress is
                ' below the allowable.
                Do
                    position = cantileverLength(side) - supportWidth(-1 * (side = 1) - SupportCount * (side = 2)) / 200 - cantileverOffset(side) - cantileverShift(side)
                    ComputeCantileverForces(cantileverDeadLoad(side), cantileverLiveLoad(side), cantileverEndLoad(side), position, cantileverSectionMoment(side), sectionShear(side), dummy, dummy)
                    cantileverSectionMoment(side) = cantileverSectionMoment(side) * ribSpacing
                    ComputeSectionResponse(ribWidth, ribSpacing * 100, cantileverHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, requiredArea, secondaryArea, cantileverSectionMoment(side) * 100, sectionSteelStress(side), sectionConcreteStress(side), neutralAxis)
                    If sectionConcreteStress(side) < allowableConcrete Then Exit Do
                    If shiftCount <= 2 Then
                        cantileverShift(side) = cantileverShift(side) + 0.25
                        shiftCount = shiftCount + 1
                    Else
                        cantileverOffset(side) = cantileverOffset(side) + 0.25
                    End If
                Loop
                ' Same stepping as the bending loop, now until the shear stress on the 8 cm web at
                ' that section is below ShearLimit.
                Do
                    position = cantileverLength(side) - supportWidth(-1 * (side = 1) - SupportCount * (side = 2)) / 200 - cantileverOffset(side) - cantileverShift(side)
                    ComputeCantileverForces(cantileverDeadLoad(side), cantileverLiveLoad(side), cantileverEndLoad(side), position, cantileverSectionMoment(side), sectionShear(side), dummy, dummy)
                    cantileverSectionMoment(side) = cantileverSectionMoment(side) * ribSpacing
                    sectionShear(side) = sectionShear(side) * ribSpacing
                    ComputeSectionResponse(ribWidth, ribSpacing * 100, cantileverHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, requiredArea, secondaryArea, cantileverSectionMoment(side) * 100, sectionSteelStress(side), sectionConcreteStress(side), neutralAxis)
                    sectionShearStress(side) = sectionShear(side) / (ribWidth * (2 * cantileverHeight / 3 - cover + neutralAxis / 3))
                    If sectionShearStress(side) < shearLimit Then Exit Do
                    If shiftCount <= 2 Then
                        cantileverShift(side) = cantileverShift(side) + 0.25
                        shiftCount = shiftCount + 1
                    Else
                        cantileverOffset(side) = cantileverOffset(side) + 0.25
                    End If
                Loop
                ' Recomputes moment, shear and stresses at the final section, so the report shows
                ' values at the position the two loops settled on.
                position = cantileverLength(side) - supportWidth(-1 * (side = 1) - SupportCount * (side = 2)) / 200 - cantileverOffset(side) - cantileverShift(side)
                ComputeCantileverForces(cantileverDeadLoad(side), cantileverLiveLoad(side), cantileverEndLoad(side), position, cantileverSectionMoment(side), sectionShear(side), dummy, dummy)
                cantileverSectionMoment(side) = cantileverSectionMoment(side) * ribSpacing
                sectionShear(side) = sectionShear(side) * ribSpacing
                ComputeSectionResponse(ribWidth, ribSpacing * 100, cantileverHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, requiredArea, secondaryArea, cantileverSectionMoment(side) * 100, sectionSteelStress(side), sectionConcreteStress(side), neutralAxis)
            End If
        Next
        ' Bottom steel at each support for the support checks. End supports use their span's main
        ' bar. An inner support uses the smaller of its two spans' main diameters; for example, 14
        ' and 12 give the area of the 12 mm bar.
        For node = 1 To SpanCount + 1
            Select Case node
                Case 1
                    nodeBottomArea(node) = Area(mainBarDiameter(1))
                Case SpanCount + 1
                    nodeBottomArea(node) = Area(mainBarDiameter(SpanCount))
                Case Else
                    If mainBarDiameter(node - 1) >= mainBarDiameter(node) Then
                        nodeBottomArea(node) = Area(mainBarDiameter(node))
                    Else
                        nodeBottomArea(node) = Area(mainBarDiameter(node - 1))
                    End If
            End Select
        Next
        ' The support design moment is the second envelope output scaled per rib. Only an end
        ' support with a zero result falls back to −L²·q·ribSpacing/14 of its span; an inner
        ' support keeps zero.
        For node = 1 To SpanCount + 1
            For loadCase = 1 To loadCaseCount
                row(loadCase) = supportMoment(node, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, value, _shortSetting1, _shortSetting1)
            nodeMoment(node) = value * ribSpacing
            If nodeMoment(node) = 0 Then
                Select Case node
                    Case 1
                        nodeMoment(node) = -spanLength(node) ^ 2 * load(node, 1) * ribSpacing / 14
                    Case SpanCount + 1
                        nodeMoment(node) = -spanLength(node - 1) ^ 2 * load(node - 1, 1) * ribSpacing / 14
                End Select
            End If
            bottomArea = nodeBottomArea(node)
            ' Required top area over the full 40 cm width. bottomArea goes in holding this
            ' support's bottom steel.
            ComputeCubicSection(ribSpacing * 100, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, steelStress, allowableConcrete, nodeMoment(node) * 100, bottomArea, nodeSteelArea(node))
        Next
        ' Extra area the support still needs after subtracting the bars already over it: the
        ' second and top bars of the adjacent spans, and at the ends the cantilever main and extra
        ' bars.
        For node = 1 To SpanCount + 1
            Select Case node
                Case 1
                    nodeExtraArea(node) = nodeSteelArea(node) - (secondBarDiameter(node) ^ 2 + cantileverBarDiameter(1) ^ 2 + cantileverExtraDiameter(1) ^ 2 + topBarDiameter(node) ^ 2) * 3.141592653589793 / 400
                Case SpanCount + 1
                    nodeExtraArea(node) = nodeSteelArea(node) - (secondBarDiameter(node - 1) ^ 2 + cantileverBarDiameter(2) ^ 2 + cantileverExtraDiameter(2) ^ 2 + topBarDiameter(node - 1) ^ 2) * 3.141592653589793 / 400
                Case Else
                    nodeExtraArea(node) = nodeSteelArea(node) - (secondBarDiameter(node - 1) ^ 2 + secondBarDiameter(node) ^ 2 + topBarDiameter(node - 1) ^ 2 + topBarDiameter(node) ^ 2) * 3.141592653589793 / 400
            End Select
        Next
        ' Support bar choice: no need gives 0, a need under 0.79 cm² gives 10 mm, and otherwise
        ' the even-rounded diameter is used and its area replaces the need. For 1.5 cm², √(600/π)
        ' ≈ 13.8 truncates to 13, which is odd, so the bar is 14 mm with 1.54 cm².
        For node = 1 To SupportCount
            Select Case nodeExtraArea(node)
                Case Is <= 0
                    nodeBarDiameter(node) = 0
                Case Is < 0.79
                    nodeBarDiameter(node) = 10
                Case Else
                    barSize = Int(Math.Sqrt(nodeExtraArea(node) * 400 / 3.141592653589793))
                    If Int(barSize / 2) * 2 = barSize Then
                        barSize = barSize + 2
                    Else
                        barSize = barSize + 1
                    End If
                    nodeBarDiameter(node) = barSize
                    nodeExtraArea(node) = nodeBarDiameter(node) ^ 2 * 3.141592653589793 / 400
            End Select
        Next
        ' An end support still without a bar takes the cantilever's extra diameter when there is a
        ' cantilever, or 10 mm when there is none.
        If nodeBarDiameter(1) = 0 And cantileverLength(1) <> 0 Then nodeBarDiameter(1) = cantileverExtraDiameter(1)
        If nodeBarDiameter(SpanCount + 1) = 0 And cantileverLength(2) <> 0 Then nodeBarDiameter(SpanCount + 1) = cantileverExtraDiameter(2)
        If nodeBarDiameter(1) = 0 And cantileverLength(1) = 0 Then nodeBarDiameter(1) = 10
        If nodeBarDiameter(SpanCount + 1) = 0 And cantileverLength(2) = 0 Then nodeBarDiameter(SpanCount + 1) = 10
        ' Provided top area at each support with the chosen bar, followed by the stresses at that
        ' area.
        For node = 1 To SpanCount + 1
            Select Case node
                Case 1
                    nodeSteelArea(node) = (cantileverBarDiameter(1) ^ 2 + secondBarDiameter(node) ^ 2 + nodeBarDiameter(node) ^ 2 + topBarDiameter(node) ^ 2) * 3.141592653589793 / 400
                Case SpanCount + 1
                    nodeSteelArea(node) = (cantileverBarDiameter(2) ^ 2 + secondBarDiameter(node - 1) ^ 2 + nodeBarDiameter(node) ^ 2 + topBarDiameter(node - 1) ^ 2) * 3.141592653589793 / 400
                Case Else
                    nodeSteelArea(node) = (secondBarDiameter(node) ^ 2 + secondBarDiameter(node - 1) ^ 2 + nodeBarDiameter(node) ^ 2 + topBarDiameter(node - 1) ^ 2 + topBarDiameter(node) ^ 2) * 3.141592653589793 / 400
            End Select
        Next
        For node = 1 To SpanCount + 1
            ComputeSectionResponse(ribSpacing * 100, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, nodeBottomArea(node), nodeSteelArea(node), nodeMoment(node) * 100, nodeSteelStress(node), nodeConcreteStress(node), neutralAxis)
        Next
        ' Each span gets its own copy of the bar at its left and right support, so the band checks
        ' can enlarge them independently. The copies are reconciled after both sweeps.
        For node = 1 To SpanCount
            leftNodeBar(node) = nodeBarDiameter(node)
            rightNodeBar(node) = nodeBarDiameter(node + 1)
        Next
        ' For each span's left band, both the full-band edge and the half-band edge must keep
        ' steel and concrete under their limits. A failure enlarges the left support bar by 2 mm,
        ' with 8 mm as the floor, and jumps back to recheck both edges; a 0 mm bar goes to 8 and a
        ' 10 mm bar goes to 12.
        For span = 1 To SpanCount
checkLeftBar:
            position = leftFace(span) + leftFullBand(span)
            If leftHalfBand(span) = 0 Then
                bandWidth = ribWidth
            Else
                bandWidth = (ribSpacing * 100 - ribWidth) / 2 + ribWidth
            End If
            ' Top steel at the edge: the support bar and the span's top bar, plus the left
            ' cantilever bar on span 1, or the previous span's second and top bars on inner spans.
            If span = 1 Then
                leftBandArea(span) = (cantileverBarDiameter(1) ^ 2 + leftNodeBar(span) ^ 2 + topBarDiameter(span) ^ 2) * 3.141592653589793 / 400
            Else
                leftBandArea(span) = (secondBarDiameter(span - 1) ^ 2 + leftNodeBar(span) ^ 2 + topBarDiameter(span) ^ 2 + topBarDiameter(span - 1) ^ 2) * 3.141592653589793 / 400
            End If
            ' The span's own second bar counts only while the edge lies before its bend point.
            If leftFullBand(span) < leftBendPoint(span) Then leftBandArea(span) = leftBandArea(span) + secondBarDiameter(span) ^ 2 * 3.141592653589793 / 400
            For loadCase = 1 To loadCaseCount
                row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, value, _shortSetting1, _shortSetting1)
            leftBandMoment(span) = value * ribSpacing
            If leftBandMoment(span) = 0 Then leftBandMoment(span) = -clearSpan(span) ^ 2 * load(span, 1) * ribSpacing / 14
            ComputeSectionResponse(bandWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, nodeBottomArea(span), leftBandArea(span), leftBandMoment(span) * 100, leftBandSteel(span), leftBandConcrete(span), neutralAxis)
            If Not (leftBandSteel(span) < steelStress And leftBandConcrete(span) < allowableConcrete) Then
                leftNodeBar(span) = leftNodeBar(span) + 2
                If leftNodeBar(span) < 8 Then leftNodeBar(span) = 8
                GoTo checkLeftBar
            End If
            ' The half-band edge is checked with the 8 cm web.
            position = leftFace(span) + leftFullBand(span) + leftHalfBand(span)
            If span = 1 Then
                leftHalfArea(span) = (cantileverBarDiameter(1) ^ 2 + leftNodeBar(span) ^ 2 + topBarDiameter(span) ^ 2) * 3.141592653589793 / 400
            Else
                leftHalfArea(span) = (secondBarDiameter(span - 1) ^ 2 + leftNodeBar(span) ^ 2 + topBarDiameter(span) ^ 2 + topBarDiameter(span - 1) ^ 2) * 3.141592653589793 / 400
            End If
            If leftFullBand(span) + leftHalfBand(span) < leftBendPoint(span) Then leftHalfArea(span) = leftHalfArea(span) + secondBarDiameter(span) ^ 2 * 3.141592653589793 / 400
            For loadCase = 1 To loadCaseCount
                row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, value, _shortSetting1, _shortSetting1)
            leftHalfMoment(span) = value * ribSpacing
            If leftHalfMoment(span) = 0 Then leftHalfMoment(span) = -clearSpan(span) ^ 2 * load(span, 1) * ribSpacing / 14
            ComputeSectionResponse(ribWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, nodeBottomArea(span), leftHalfArea(span), leftHalfMoment(span) * 100, leftHalfSteel(span), leftHalfConcrete(span), neutralAxis)
            If leftHalfSteel(span) < steelStress And leftHalfConcrete(span) < allowableConcrete Then
                ' Once both edges pass, the resisting moment of the span's second bar is stored in
                ' load-row units, divided by 100·ribSpacing. On span 1 the cantilever bar's
                ' resisting moment is stored without that division, which is applied where it is
                ' used.
                bentBarResistance(span, 1) = steelStress * Area(secondBarDiameter(span)) * (2 * totalHeight / 3 - cover + neutralAxis / 3) / (100 * ribSpacing)
                If span = 1 Then cantileverBarResistance(span, 1) = steelStress * Area(cantileverBarDiameter(1)) * (2 * totalHeight / 3 - cover + neutralAxis / 3)
            Else
                leftNodeBar(span) = leftNodeBar(span) + 2
                If leftNodeBar(span) < 8 Then leftNodeBar(span) = 8
                GoTo checkLeftBar
            End If
        Next
        ' Mirror of the left sweep for each span's right support. It uses the next span's bars, or
        ' the right cantilever bar on the last span.
        For span = 1 To SpanCount
checkRightBar:
            position = rightFace(span) - rightFullBand(span)
            If rightHalfBand(span) = 0 Then
                bandWidth = ribWidth
            Else
                bandWidth = (ribSpacing * 100 - ribWidth) / 2 + ribWidth
            End If
            If span = SpanCount Then
                rightBandArea(span) = (cantileverBarDiameter(2) ^ 2 + rightNodeBar(span) ^ 2 + topBarDiameter(span) ^ 2) * 3.141592653589793 / 400
            Else
                rightBandArea(span) = (secondBarDiameter(span + 1) ^ 2 + rightNodeBar(span) ^ 2 + topBarDiameter(span) ^ 2 + topBarDiameter(span + 1) ^ 2) * 3.141592653589793 / 400
            End If
            If rightFullBand(span) < rightBendPoint(span) Then rightBandArea(span) = rightBandArea(span) + Area(secondBarDiameter(span))
            For loadCase = 1 To loadCaseCount
                row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, value, _shortSetting1, _shortSetting1)
            rightBandMoment(span) = value * ribSpacing
            If rightBandMoment(span) = 0 Then rightBandMoment(span) = -clearSpan(span) ^ 2 * load(span, 1) * ribSpacing / 14
            ComputeSectionResponse(bandWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, nodeBottomArea(span), rightBandArea(span), rightBandMoment(span) * 100, rightBandSteel(span), rightBandConcrete(span), neutralAxis)
            If Not (rightBandSteel(span) < steelStress And rightBandConcrete(span) < allowableConcrete) Then
                rightNodeBar(span) = rightNodeBar(span) + 2
                If rightNodeBar(span) < 8 Then rightNodeBar(span) = 8
                GoTo checkRightBar
            End If
            position = rightFace(span) - rightFullBand(span) - rightHalfBand(span)
            If span = SpanCount Then
                rightHalfArea(span) = (cantileverBarDiameter(2) ^ 2 + rightNodeBar(span) ^ 2 + topBarDiameter(span) ^ 2) * 3.141592653589793 / 400
            Else
                rightHalfArea(span) = (secondBarDiameter(span + 1) ^ 2 + rightNodeBar(span) ^ 2 + topBarDiameter(span) ^ 2 + topBarDiameter(span + 1) ^ 2) * 3.141592653589793 / 400
            End If
            If rightFullBand(span) + rightHalfBand(span) < rightBendPoint(span) Then rightHalfArea(span) = rightHalfArea(span) + Area(secondBarDiameter(span))
            For loadCase = 1 To loadCaseCount
                row(loadCase) = supportMoment(span, loadCase) + leftShear(span, loadCase) * position - load(span, loadCase) * position ^ 2 / 2
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, value, _shortSetting1, _shortSetting1)
            rightHalfMoment(span) = value * ribSpacing
            If rightHalfMoment(span) = 0 Then rightHalfMoment(span) = -clearSpan(span) ^ 2 * load(span, 1) * ribSpacing / 14
            ComputeSectionResponse(ribWidth, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, nodeBottomArea(span), rightHalfArea(span), rightHalfMoment(span) * 100, rightHalfSteel(span), rightHalfConcrete(span), neutralAxis)
            If rightHalfSteel(span) < steelStress And rightHalfConcrete(span) < allowableConcrete Then
                bentBarResistance(span, 2) = steelStress * Area(secondBarDiameter(span)) * (2 * totalHeight / 3 - cover + neutralAxis / 3) / (100 * ribSpacing)
                If span = SpanCount Then cantileverBarResistance(SpanCount, 2) = steelStress * Area(cantileverBarDiameter(2)) * (2 * totalHeight / 3 - cover + neutralAxis / 3)
            Else
                rightNodeBar(span) = rightNodeBar(span) + 2
                If rightNodeBar(span) < 8 Then rightNodeBar(span) = 8
                GoTo checkRightBar
            End If
        Next
        ' A support shared by two spans may have been raised differently by the two sweeps. Both
        ' copies take the larger diameter.
        For span = 2 To SpanCount
            If rightNodeBar(span - 1) <> leftNodeBar(span) Then
                If rightNodeBar(span - 1) > leftNodeBar(span) Then leftNodeBar(span) = rightNodeBar(span - 1) Else rightNodeBar(span - 1) = leftNodeBar(span)
            End If
        Next
        ' Final support bars are each span's left copy, plus the last span's right copy for the
        ' last support.
        For span = 1 To SpanCount
            supportBarDiameter(span) = leftNodeBar(span)
        Next
        supportBarDiameter(SpanCount + 1) = rightNodeBar(SpanCount)
        ' Provided areas and stresses are recomputed with the reconciled bars. These are the
        ' values printed in the support tables.
        For node = 1 To SupportCount
            Select Case node
                Case 1
                    nodeSteelArea(node) = (cantileverBarDiameter(1) ^ 2 + secondBarDiameter(node) ^ 2 + supportBarDiameter(node) ^ 2 + topBarDiameter(node) ^ 2) * 3.141592653589793 / 400
                Case SupportCount
                    nodeSteelArea(node) = (cantileverBarDiameter(2) ^ 2 + secondBarDiameter(node - 1) ^ 2 + supportBarDiameter(node) ^ 2 + topBarDiameter(node - 1) ^ 2) * 3.141592653589793 / 400
                Case Else
                    nodeSteelArea(node) = (secondBarDiameter(node) ^ 2 + secondBarDiameter(node - 1) ^ 2 + supportBarDiameter(node) ^ 2 + topBarDiameter(node - 1) ^ 2 + topBarDiameter(node) ^ 2) * 3.141592653589793 / 400
            End Select
        Next
        For node = 1 To SupportCount
            For loadCase = 1 To loadCaseCount
                row(loadCase) = supportMoment(node, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, dummy, value, _shortSetting1, _shortSetting1)
            nodeMoment(node) = value * ribSpacing
            If nodeMoment(node) = 0 And node = 1 Then nodeMoment(node) = -spanLength(node) ^ 2 * load(node, 1) * ribSpacing / 14
            If nodeMoment(node) = 0 And node = SpanCount + 1 Then nodeMoment(node) = -spanLength(node - 1) ^ 2 * load(node - 1, 1) * ribSpacing / 14
            ComputeSectionResponse(ribSpacing * 100, ribSpacing * 100, totalHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, nodeBottomArea(node), nodeSteelArea(node), nodeMoment(node) * 100, nodeSteelStress(node), nodeConcreteStress(node), neutralAxis)
        Next
        ' Final check of each cantilever root now that the outer support bar is known. It is
        ' followed by the cut-off positions of the second, support and top bars over the
        ' cantilever.
        For side = 1 To 2
            If cantileverLength(side) <> 0 Then
                cantileverHeight = cantileverTileHeight(side) + cantileverTopping(side)
                requiredArea = Area(cantileverBarDiameter(side))
                ' Root top area: the end span's second and top bars, the cantilever main bar, and
                ' the bar of the outer support (support 1 on the left, SupportCount on the right).
                secondaryArea = ((-secondBarDiameter(1) * (side = 1)) ^ 2 + (-secondBarDiameter(SpanCount) * (side = 2)) ^ 2 + (-topBarDiameter(1) * (side = 1)) ^ 2 + (-topBarDiameter(SpanCount) * (side = 2)) ^ 2) * 3.141592653589793 / 400 + cantileverBarDiameter(side) ^ 2 * 3.141592653589793 / 400 + supportBarDiameter(-1 * (side = 1) - SupportCount * (side = 2)) ^ 2 * 3.141592653589793 / 400
                ComputeSectionResponse(ribSpacing * 100, ribSpacing * 100, cantileverHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, requiredArea, secondaryArea, cantileverMoment(side) * 100, cantileverSteelStress(side), cantileverConcreteStress(side), neutralAxis)
                cantileverSteelArea(side) = secondaryArea
                position = cantileverLength(side) - supportWidth(-1 * (side = 1) - SupportCount * (side = 2)) / 200 - cantileverOffset(side) - cantileverShift(side)
                ComputeCantileverForces(cantileverDeadLoad(side), cantileverLiveLoad(side), cantileverEndLoad(side), position, cantileverSectionMoment(side), sectionShear(side), dummy, dummy)
                cantileverSectionMoment(side) = cantileverSectionMoment(side) * ribSpacing
                sectionShear(side) = sectionShear(side) * ribSpacing
                ComputeSectionResponse(ribWidth, ribSpacing * 100, cantileverHeight, cover, toppingThickness, Formatting.NumberFormatter.HomogenizationFactor, requiredArea, secondaryArea, cantileverSectionMoment(side) * 100, sectionSteelStress(side), sectionConcreteStress(side), neutralAxis)
                ' Lever arm at the cut section, reused by all three cut-off solutions below.
                leverArm = 2 * cantileverHeight / 3 - cover + neutralAxis / 3
                ' With no second bar on the end span, its cantilever position is 0. Otherwise
                ' SolveQuadratic receives a distributed-load term, the end-load term and the
                ' negated resisting moment per load row of the cantilever main bar alone; the
                ' position is then cantileverLength − value. With ApplyReduction set, both load
                ' terms use the alternative combination.
                If -secondBarDiameter(1) * (side = 1) + -secondBarDiameter(SpanCount) * (side = 2) = 0 Then
                    secondBarPositions(-(side = 1) - SpanCount * (side = 2), side) = 0
                Else
                    If ApplyReduction Then
                        SolveQuadratic((cantileverDeadLoad(side) + cantileverLiveLoad(side) + 0.4 * (cantileverDeadLoad(side) + 0.33 * cantileverLiveLoad(side))) * 0.5, cantileverEndLoad(side) + 0.4 * cantileverEndLoad(side), -steelStress * leverArm * cantileverBarDiameter(side) ^ 2 * 3.141592653589793 / 400 / 100 * (1 / ribSpacing), dummy, value)
                    Else
                        SolveQuadratic(cantileverDeadLoad(side) + cantileverLiveLoad(side), cantileverEndLoad(side), -steelStress * leverArm * cantileverBarDiameter(side) ^ 2 * 3.141592653589793 / 400 / 100 * (1 / ribSpacing), dummy, value)
                    End If
                    ' The second-bar position is that point plus 0.15 m, and never less than
                    ' offset + shift + 0.15. Its row is 1 on the left and SpanCount on the right;
                    ' its column is 1 on the left and 4 on the right.
                    secondBarPositions(-(side = 1) - SpanCount * (side = 2), -(side = 1) - 4 * (side = 2)) = cantileverLength(side) - value + 0.15
                    If secondBarPositions(-(side = 1) - SpanCount * (side = 2), -(side = 1) - 4 * (side = 2)) < cantileverOffset(side) + cantileverShift(side) Then
                        secondBarPositions(-(side = 1) - SpanCount * (side = 2), -(side = 1) - 4 * (side = 2)) = cantileverOffset(side) + cantileverShift(side) + 0.15
                    End If
                End If
                ' The outer support bar replaces the extra diameter. Its end is found with the
                ' main and second bars resisting together, and is kept no shorter than offset +
                ' shift.
                cantileverExtraDiameter(side) = supportBarDiameter(-1 * (side = 1) - SupportCount * (side = 2))
                If cantileverExtraDiameter(side) = 0 Then
                    cantileverBarLength(side) = 0
                Else
                    If ApplyReduction Then
                        SolveQuadratic((cantileverDeadLoad(side) + cantileverLiveLoad(side) + 0.4 * (cantileverDeadLoad(side) + 0.33 * cantileverLiveLoad(side))) * 0.5, cantileverEndLoad(side) + 0.4 * cantileverEndLoad(side), -steelStress * leverArm * (cantileverBarDiameter(side) ^ 2 + (-secondBarDiameter(1) * (side = 1)) ^ 2 + (-secondBarDiameter(SpanCount) * (side = 2)) ^ 2) * 3.141592653589793 / 400 / 100 * (1 / ribSpacing), dummy, value)
                    Else
                        SolveQuadratic(cantileverDeadLoad(side) + cantileverLiveLoad(side), cantileverEndLoad(side), -steelStress * leverArm * (cantileverBarDiameter(side) ^ 2 + (-secondBarDiameter(1) * (side = 1)) ^ 2 + (-secondBarDiameter(SpanCount) * (side = 2)) ^ 2) * 3.141592653589793 / 400 / 100 * (1 / ribSpacing), dummy, value)
                    End If
                    cantileverBarLength(side) = cantileverLength(side) - value
                    If cantileverBarLength(side) < cantileverOffset(side) + cantileverShift(side) Then cantileverBarLength(side) = cantileverOffset(side) + cantileverShift(side)
                End If
                ' The top bar ends where the main, second and support bars together suffice, and
                ' no closer than offset + shift + half the support width. Its column is 1 on the
                ' left and 2 on the right.
                If -topBarDiameter(1) * (side = 1) + -topBarDiameter(SpanCount) * (side = 2) = 0 Then
                    topBarPositions(-(side = 1) - SpanCount * (side = 2), side) = 0
                Else
                    If ApplyReduction Then
                        SolveQuadratic((cantileverDeadLoad(side) + cantileverLiveLoad(side) + 0.4 * (cantileverDeadLoad(side) + 0.33 * cantileverLiveLoad(side))) * 0.5, cantileverEndLoad(side) + 0.4 * cantileverEndLoad(side), -steelStress * leverArm * (cantileverBarDiameter(side) ^ 2 + (-secondBarDiameter(1) * (side = 1)) ^ 2 + (-secondBarDiameter(SpanCount) * (side = 2)) ^ 2 + cantileverExtraDiameter(side) ^ 2) * 3.141592653589793 / 400 / 100 * (1 / ribSpacing), dummy, value)
                    Else
                        SolveQuadratic(cantileverDeadLoad(side) + cantileverLiveLoad(side), cantileverEndLoad(side), -steelStress * leverArm * (cantileverBarDiameter(side) ^ 2 + (-secondBarDiameter(1) * (side = 1)) ^ 2 + (-secondBarDiameter(SpanCount) * (side = 2)) ^ 2 + cantileverExtraDiameter(side) ^ 2) * 3.141592653589793 / 400 / 100 * (1 / ribSpacing), dummy, value)
                    End If
                    topBarPositions(-(side = 1) - SpanCount * (side = 2), -(side = 1) - 2 * (side = 2)) = cantileverLength(side) - value
                    If topBarPositions(-(side = 1) - SpanCount * (side = 2), -(side = 1) - 2 * (side = 2)) < cantileverOffset(side) + cantileverShift(side) + supportWidth(-(side = 1) - SupportCount * (side = 2)) / 200 Then
                        topBarPositions(-(side = 1) - SpanCount * (side = 2), -(side = 1) - 2 * (side = 2)) = cantileverOffset(side) + cantileverShift(side) + supportWidth(-(side = 1) - SupportCount * (side = 2)) / 200
                    End If
                End If
            End If
        Next
        ' Finds where the span's negative moment drops to what the top bar can carry. Setting M(x)
        ' = M_left + V·x − q·x²/2 equal to −R gives −q/2·x² + V·x + (M_left + R) = 0. Both roots
        ' are clamped to 0..L for every case.
        For span = 1 To SpanCount
            For loadCase = 1 To loadCaseCount
                SolveQuadratic(-load(span, loadCase) / 2, leftShear(span, loadCase), supportMoment(span, loadCase) + topBarResistance(span), leftZeros(span, loadCase), rightZeros(span, loadCase))
                If leftZeros(span, loadCase) < 0 Then leftZeros(span, loadCase) = 0
                If leftZeros(span, loadCase) > spanLength(span) Then leftZeros(span, loadCase) = spanLength(span)
                If rightZeros(span, loadCase) > spanLength(span) Then rightZeros(span, loadCase) = spanLength(span)
                If rightZeros(span, loadCase) < 0 Then rightZeros(span, loadCase) = 0
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = leftZeros(span, loadCase)
            Next
            ' The left cut point is the first envelope output of the left roots. The right one
            ' comes from L minus the right roots, so it is measured back from the right support
            ' axis.
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, leftZero(span), dummy, _shortSetting1, _shortSetting1)
            For loadCase = 1 To loadCaseCount
                row(loadCase) = spanLength(span) - rightZeros(span, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, rightZero(span), dummy, _shortSetting1, _shortSetting1)
        Next
        ' The second bars of an inner span reach over both supports to the neighbours' zero
        ' points: end 1 uses the previous span's right zero, and end 4 the next span's left zero.
        ' The end spans get only their inner side.
        For span = 2 To SpanCount - 1
            secondBarPositions(span, 1) = rightZero(span - 1)
            secondBarPositions(span, 4) = leftZero(span + 1)
        Next
        If SpanCount > 1 Then secondBarPositions(1, 4) = leftZero(2)
        If SpanCount > 1 Then secondBarPositions(SpanCount, 1) = rightZero(SpanCount - 1)
        ' Ends 2 and 3 are the bend points found in the span design. All three branches assign the
        ' same values.
        For span = 1 To SpanCount
            Select Case span
                Case 1
                    secondBarPositions(span, 2) = leftBendPoint(span)
                    secondBarPositions(span, 3) = rightBendPoint(span)
                Case SpanCount
                    secondBarPositions(span, 2) = leftBendPoint(span)
                    secondBarPositions(span, 3) = rightBendPoint(span)
                Case Else
                    secondBarPositions(span, 2) = leftBendPoint(span)
                    secondBarPositions(span, 3) = rightBendPoint(span)
            End Select
        Next
        ' The second-bar ends of inner spans must lie at least past the neighbour's bands plus
        ' half the support width.
        For span = 2 To SpanCount - 1
            If secondBarPositions(span, 1) < rightFullBand(span - 1) + rightHalfBand(span - 1) + supportWidth(span) / 200 Then secondBarPositions(span, 1) = rightFullBand(span - 1) + rightHalfBand(span - 1) + supportWidth(span) / 200
            If secondBarPositions(span, 4) < leftFullBand(span + 1) + leftHalfBand(span + 1) + supportWidth(span + 1) / 200 Then secondBarPositions(span, 4) = leftFullBand(span + 1) + leftHalfBand(span + 1) + supportWidth(span + 1) / 200
        Next
        ' Adds 0.15 to each end for diameters up to 15 mm, and 10·d/100 for larger ones, using the
        ' same −1 result of the comparisons. Both ends are then passed through RoundUp.
        For span = 1 To SpanCount
            secondBarPositions(span, 1) = secondBarPositions(span, 1) + (-10 * secondBarDiameter(span) * (secondBarDiameter(span) > 15) - 15 * (secondBarDiameter(span) <= 15)) / 100
            secondBarPositions(span, 4) = secondBarPositions(span, 4) + (-10 * secondBarDiameter(span) * (secondBarDiameter(span) > 15) - 15 * (secondBarDiameter(span) <= 15)) / 100
        Next
        For span = 1 To SpanCount
            secondBarPositions(span, 1) = Formatting.NumberFormatter.RoundUp(secondBarPositions(span, 1), 5, 2, 1)
            secondBarPositions(span, 2) = Formatting.NumberFormatter.RoundUp(secondBarPositions(span, 2), 5, 2, 1)
            secondBarPositions(span, 3) = Formatting.NumberFormatter.RoundUp(secondBarPositions(span, 3), 5, 2, 1)
            secondBarPositions(span, 4) = Formatting.NumberFormatter.RoundUp(secondBarPositions(span, 4), 5, 2, 1)
        Next
        For span = 1 To SpanCount
            topBarPositions(span, 1) = Formatting.NumberFormatter.RoundUp(topBarPositions(span, 1), 5, 2, 1)
            topBarPositions(span, 2) = Formatting.NumberFormatter.RoundUp(topBarPositions(span, 2), 5, 2, 1)
        Next
        ' Top-bar ends over inner supports. The zero point in the next span now counts the top bar
        ' plus the previous span's stored bent-bar resistance, and it sets end 2 of the previous
        ' span's top bar. A span without a top bar gets 0.
        For span = 2 To SpanCount
            For loadCase = 1 To loadCaseCount
                SolveQuadratic(-load(span, loadCase) / 2, leftShear(span, loadCase), supportMoment(span, loadCase) + topBarResistance(span) + bentBarResistance(span - 1, 1), leftZeros(span, loadCase), rightZeros(span, loadCase))
                If leftZeros(span, loadCase) < 0 Then leftZeros(span, loadCase) = 0
                If leftZeros(span, loadCase) > spanLength(span) Then leftZeros(span, loadCase) = spanLength(span)
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = leftZeros(span, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, leftZero(span), dummy, _shortSetting1, _shortSetting1)
        Next
        For span = 2 To SpanCount
            If topBarDiameter(span - 1) <> 0 Then topBarPositions(span - 1, 2) = leftZero(span) Else topBarPositions(span - 1, 2) = 0
        Next
        ' End 1 of the next span's top bar comes in the same way from the previous span's right
        ' zero, this time adding the next span's stored right bent-bar resistance.
        For span = 1 To SpanCount - 1
            For loadCase = 1 To loadCaseCount
                SolveQuadratic(-load(span, loadCase) / 2, leftShear(span, loadCase), supportMoment(span, loadCase) + topBarResistance(span) + bentBarResistance(span + 1, 2), leftZeros(span, loadCase), rightZeros(span, loadCase))
                If rightZeros(span, loadCase) > spanLength(span) Then rightZeros(span, loadCase) = spanLength(span)
                If rightZeros(span, loadCase) < 0 Then rightZeros(span, loadCase) = 0
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = spanLength(span) - rightZeros(span, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, rightZero(span), dummy, _shortSetting1, _shortSetting1)
        Next
        For span = 1 To SpanCount - 1
            If topBarDiameter(span + 1) <> 0 Then topBarPositions(span + 1, 1) = rightZero(span) Else topBarPositions(span + 1, 1) = 0
        Next
        For span = 1 To SpanCount
            ' Anchorage length d·σ/(4τ) in millimetres, divided by 1000 to give metres, is added
            ' to both top-bar ends. With d = 10, σ = 2000 and τ = 10: 10·2000/40/1000 = 0.5 m.
            topBarPositions(span, 1) = topBarPositions(span, 1) + topBarDiameter(span) * steelStress / (4 * bondStress) / 1000
            topBarPositions(span, 2) = topBarPositions(span, 2) + topBarDiameter(span) * steelStress / (4 * bondStress) / 1000
        Next
        For span = 1 To SpanCount
            topBarPositions(span, 1) = Formatting.NumberFormatter.RoundUp(topBarPositions(span, 1), 5, 2, 1)
            topBarPositions(span, 2) = Formatting.NumberFormatter.RoundUp(topBarPositions(span, 2), 5, 2, 1)
        Next
        ' Bottom bars run axis to axis plus half of each support width. For example, 4.00 m
        ' between 30 cm and 40 cm supports gives 4.35 m.
        For span = 1 To SpanCount
            If mainBarDiameter(span) <> 0 Then barLength(span) = spanLength(span) + 0.5 * (supportWidth(span) + supportWidth(span + 1)) / 100 Else barLength(span) = 0
        Next
        ' The left cantilever bar's tip ends 0.02 m short of the cantilever end. Its inner end
        ' comes from the first span's zero points with the top bar, and is no shorter than the
        ' left band.
        If cantileverLength(1) <> 0 Then cantileverBarPositions(1, 1) = cantileverLength(1) - 0.02 Else cantileverBarPositions(1, 1) = 0
        If cantileverLength(1) <> 0 Then
            For loadCase = 1 To loadCaseCount
                SolveQuadratic(-load(1, loadCase) / 2, leftShear(1, loadCase), supportMoment(1, loadCase) + topBarResistance(1), leftZeros(1, loadCase), rightZeros(1, loadCase))
                If leftZeros(1, loadCase) < 0 Then leftZeros(1, loadCase) = 0
                If leftZeros(1, loadCase) > spanLength(1) Then leftZeros(1, loadCase) = spanLength(1)
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = leftZeros(1, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, cantileverBarPositions(1, 2), dummy, _shortSetting1, _shortSetting1)
            If cantileverBarPositions(1, 2) < leftFullBand(1) + leftHalfBand(1) Then cantileverBarPositions(1, 2) = leftFullBand(1) + leftHalfBand(1)
        Else
            cantileverBarPositions(1, 2) = 0
        End If
        ' Mirror for the right cantilever, stored in the last support row with the tip in column 2
        ' and the inner end in column 1.
        If cantileverLength(2) <> 0 Then cantileverBarPositions(SupportCount, 2) = cantileverLength(2) - 0.02 Else cantileverBarPositions(SupportCount, 2) = 0
        If cantileverLength(2) <> 0 Then
            For loadCase = 1 To loadCaseCount
                SolveQuadratic(-load(SupportCount - 1, loadCase) / 2, leftShear(SupportCount - 1, loadCase), supportMoment(SupportCount - 1, loadCase) + topBarResistance(SupportCount - 1), leftZeros(SupportCount - 1, loadCase), rightZeros(SupportCount - 1, loadCase))
                If rightZeros(SupportCount - 1, loadCase) > spanLength(SupportCount - 1) Then rightZeros(SupportCount - 1, loadCase) = spanLength(SupportCount - 1)
                If rightZeros(SupportCount - 1, loadCase) <= 0 Then rightZeros(SupportCount - 1, loadCase) = 0
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = spanLength(SupportCount - 1) - rightZeros(SupportCount - 1, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, cantileverBarPositions(SupportCount, 1), dummy, _shortSetting1, _shortSetting1)
            If cantileverBarPositions(SupportCount, 1) < rightFullBand(SupportCount - 1) + rightHalfBand(SupportCount - 1) Then cantileverBarPositions(SupportCount, 1) = rightFullBand(SupportCount - 1) + rightHalfBand(SupportCount - 1)
        Else
            cantileverBarPositions(SupportCount, 1) = 0
        End If
        ' The inner ends get the same 0.15 or 10·d/100 extension as the second bars and are
        ' rounded, but only when they are non-zero.
        If cantileverBarPositions(1, 2) <> 0 Then cantileverBarPositions(1, 2) = cantileverBarPositions(1, 2) + (-10 * cantileverBarDiameter(1) * (cantileverBarDiameter(1) > 15) - 15 * (cantileverBarDiameter(1) <= 15)) / 100
        If cantileverBarPositions(SupportCount, 1) <> 0 Then cantileverBarPositions(SupportCount, 1) = cantileverBarPositions(SupportCount, 1) + (-10 * cantileverBarDiameter(2) * (cantileverBarDiameter(2) > 15) - 15 * (cantileverBarDiameter(2) <= 15)) / 100
        If cantileverBarPositions(1, 2) <> 0 Then cantileverBarPositions(1, 2) = Formatting.NumberFormatter.RoundUp(cantileverBarPositions(1, 2), 5, 2, 1)
        If cantileverBarPositions(SupportCount, 1) <> 0 Then cantileverBarPositions(SupportCount, 1) = Formatting.NumberFormatter.RoundUp(cantileverBarPositions(SupportCount, 1), 5, 2, 1)
        ' Total cantilever bar length: the tip length plus the inner length, plus the tip length
        ' less the support width in metres plus 0.1, plus (height − 0.06)/100 for the cantilever's
        ' own height and topping.
        cantileverBarTotal(1) = cantileverBarPositions(1, 1) + cantileverBarPositions(1, 2) + (cantileverBarPositions(1, 1) - supportWidth(1) / 100 + 0.1) + (cantileverTileHeight(1) + cantileverTopping(1) - 0.03 - 0.03) / 100
        cantileverBarTotal(2) = cantileverBarPositions(SupportCount, 2) + cantileverBarPositions(SupportCount, 1) + (cantileverBarPositions(SupportCount, 2) - supportWidth(SupportCount) / 100 + 0.1) + (cantileverTileHeight(2) + cantileverTopping(2) - 0.03 - 0.03) / 100
        cantileverBarTotal(1) = Formatting.NumberFormatter.RoundUp(cantileverBarTotal(1), 5, 2, 1)
        cantileverBarTotal(2) = Formatting.NumberFormatter.RoundUp(cantileverBarTotal(2), 5, 2, 1)
        ' Support-bar ends over inner supports use the top bar plus that span's bent-bar
        ' resistance. End 2 is the zero in the span to the support's right; end 1 is the zero in
        ' the span to its left.
        For span = 2 To SpanCount
            For loadCase = 1 To loadCaseCount
                SolveQuadratic(-load(span, loadCase) / 2, leftShear(span, loadCase), supportMoment(span, loadCase) + topBarResistance(span) + bentBarResistance(span, 1), leftZeros(span, loadCase), rightZeros(span, loadCase))
                If leftZeros(span, loadCase) < 0 Then leftZeros(span, loadCase) = 0
                If leftZeros(span, loadCase) > spanLength(span) Then leftZeros(span, loadCase) = spanLength(span)
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = leftZeros(span, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, leftZero(span), dummy, _shortSetting1, _shortSetting1)
        Next
        For node = 2 To SupportCount - 1
            If supportBarDiameter(node) <> 0 Then supportBarPositions(node, 2) = leftZero(node) Else supportBarPositions(node, 2) = 0
        Next
        For span = 1 To SpanCount - 1
            For loadCase = 1 To loadCaseCount
                SolveQuadratic(-load(span, loadCase) / 2, leftShear(span, loadCase), supportMoment(span, loadCase) + topBarResistance(span) + bentBarResistance(span, 2), leftZeros(span, loadCase), rightZeros(span, loadCase))
                If rightZeros(span, loadCase) > spanLength(span) Then rightZeros(span, loadCase) = spanLength(span)
                If rightZeros(span, loadCase) < 0 Then rightZeros(span, loadCase) = 0
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = spanLength(span) - rightZeros(span, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, rightZero(span), dummy, _shortSetting1, _shortSetting1)
        Next
        For node = 2 To SupportCount - 1
            If supportBarDiameter(node) <> 0 Then supportBarPositions(node, 1) = rightZero(node - 1) Else supportBarPositions(node, 1) = 0
        Next
        ' At the left outer support, the bar runs out over the cantilever to cantileverBarLength.
        ' Inward, it runs to the zero point found with the cantilever bar's resistance, which is
        ' brought to load-row units here by /100 and /ribSpacing.
        If supportBarDiameter(1) <> 0 Then
            supportBarPositions(1, 1) = cantileverBarLength(1)
            For loadCase = 1 To loadCaseCount
                SolveQuadratic(-load(1, loadCase) / 2, leftShear(1, loadCase), supportMoment(1, loadCase) + topBarResistance(1) + cantileverBarResistance(1, 1) / 100 * 1 / ribSpacing, leftZeros(1, loadCase), rightZeros(1, loadCase))
                If leftZeros(1, loadCase) < 0 Then leftZeros(1, loadCase) = 0
                If leftZeros(1, loadCase) > spanLength(1) Then leftZeros(1, loadCase) = spanLength(1)
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = leftZeros(1, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, leftZero(1), dummy, _shortSetting1, _shortSetting1)
            supportBarPositions(1, 2) = leftZero(1)
        Else
            supportBarPositions(1, 1) = 0
            supportBarPositions(1, 1) = 0
        End If
        ' Mirror at the last support: end 1 comes from the last span's right zero, and end 2 from
        ' the right cantilever bar length.
        If supportBarDiameter(SupportCount) <> 0 Then
            For loadCase = 1 To loadCaseCount
                SolveQuadratic(-load(SupportCount - 1, loadCase) / 2, leftShear(SupportCount - 1, loadCase), supportMoment(SupportCount - 1, loadCase) + topBarResistance(SupportCount - 1) + cantileverBarResistance(SupportCount - 1, 2) / 100 * 1 / ribSpacing, leftZeros(SupportCount - 1, loadCase), rightZeros(SupportCount - 1, loadCase))
                If rightZeros(SupportCount - 1, loadCase) > spanLength(SupportCount - 1) Then rightZeros(SupportCount - 1, loadCase) = spanLength(SupportCount - 1)
                If rightZeros(SupportCount - 1, loadCase) < 0 Then rightZeros(SupportCount - 1, loadCase) = 0
            Next
            For loadCase = 1 To loadCaseCount
                row(loadCase) = spanLength(SupportCount - 1) - rightZeros(SupportCount - 1, loadCase)
            Next
            Formatting.NumberFormatter.GetEnvelope(row, loadCaseCount, rightZero(SupportCount - 1), dummy, _shortSetting1, _shortSetting1)
            supportBarPositions(SupportCount, 1) = rightZero(SupportCount - 1)
            supportBarPositions(SupportCount, 2) = cantileverBarLength(2)
        Else
            supportBarPositions(SupportCount, 1) = 0
            supportBarPositions(SupportCount, 1) = 0
        End If
        ' Anchorage is added to both ends of every support bar. A support without a bar has both
        ' ends forced to zero.
        For node = 1 To SupportCount
            If supportBarDiameter(node) <> 0 Then
                supportBarPositions(node, 1) = supportBarPositions(node, 1) + supportBarDiameter(node) * steelStress / (4 * bondStress) / 1000
                supportBarPositions(node, 2) = supportBarPositions(node, 2) + supportBarDiameter(node) * steelStress / (4 * bondStress) / 1000
            Else
                supportBarPositions(node, 1) = 0
                supportBarPositions(node, 2) = 0
            End If
        Next
        For node = 1 To SupportCount
            If supportBarDiameter(node) <> 0 Then
                supportBarPositions(node, 1) = Formatting.NumberFormatter.RoundUp(supportBarPositions(node, 1), 5, 2, 1)
                supportBarPositions(node, 2) = Formatting.NumberFormatter.RoundUp(supportBarPositions(node, 2), 5, 2, 1)
            Else
                supportBarPositions(node, 1) = 0
                supportBarPositions(node, 2) = 0
            End If
        Next
        ' Design summary: span rows for the positive moment, bottom steel and stresses, then the
        ' negative moment and top steel, then shear, and finally the left and right support
        ' checks.
        PrintLine(OutputFileNumber, "")
        Print(OutputFileNumber, StringTable.StringTable.GetString(394914))
        PrintRowLabels(False)
        PrintLine(OutputFileNumber, StringTable.StringTable.GetString(394962))
        Print(OutputFileNumber, StringTable.StringTable.GetString(395026))
        For i = 1 To SpanCount
            row(i) = positiveMoment(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(395106))
        For i = 1 To SpanCount
            row(i) = bottomSteelArea(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(395186))
        For i = 1 To SpanCount
            row(i) = bottomSteelStress(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(395266))
        For i = 1 To SpanCount
            row(i) = bottomConcreteStress(i)
        Next
        PrintValuesRow(row, -2, 0)
        PrintLine(OutputFileNumber, "")
        ' The negative-moment block is printed only when AllZero does not report every span value
        ' as zero.
        If Not AllZero(SpanCount, negativeMoment) Then
            Print(OutputFileNumber, StringTable.StringTable.GetString(395346))
            For i = 1 To SpanCount
                row(i) = negativeMoment(i)
            Next
            PrintValuesRow(row, -2, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(395426))
            For i = 1 To SpanCount
                row(i) = topSteelAreas(i)
            Next
            PrintValuesRow(row, -2, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(395506))
            For i = 1 To SpanCount
                row(i) = topSteelStress(i)
            Next
            PrintValuesRow(row, -2, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(395586))
            For i = 1 To SpanCount
                row(i) = topConcreteStress(i)
            Next
            PrintValuesRow(row, -2, 0)
            PrintLine(OutputFileNumber, "")
        End If
        Print(OutputFileNumber, StringTable.StringTable.GetString(395666))
        For i = 1 To SpanCount
            row(i) = leftMaxShear(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(395746))
        For i = 1 To SpanCount
            row(i) = leftBandShearStress(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(395826))
        For i = 1 To SpanCount
            row(i) = leftShearStress(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(395906))
        For i = 1 To SpanCount
            row(i) = rightMaxShear(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(395986))
        For i = 1 To SpanCount
            row(i) = rightBandShearStress(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(396066))
        For i = 1 To SpanCount
            row(i) = rightShearStress(i)
        Next
        PrintValuesRow(row, -2, 0)
        PrintLine(OutputFileNumber, "")
        ' Left-support rows read support i for span i; the right-support rows further down read
        ' support i + 1.
        Print(OutputFileNumber, StringTable.StringTable.GetString(396146))
        For i = 1 To SpanCount
            row(i) = nodeMoment(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(396226))
        For i = 1 To SpanCount
            row(i) = nodeSteelArea(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(396306))
        For i = 1 To SpanCount
            row(i) = nodeSteelStress(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(396386))
        For i = 1 To SpanCount
            row(i) = nodeConcreteStress(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(396466))
        For i = 1 To SpanCount
            row(i) = leftBandMoment(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(396546))
        For i = 1 To SpanCount
            row(i) = leftBandArea(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(396626))
        For i = 1 To SpanCount
            row(i) = leftBandSteel(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(396706))
        For i = 1 To SpanCount
            row(i) = leftBandConcrete(i)
        Next
        PrintValuesRow(row, -2, 0)
        If Not AllZero(SpanCount, leftHalfBand) Then
            Print(OutputFileNumber, StringTable.StringTable.GetString(396786))
            For i = 1 To SpanCount
                ' A half-band value is printed only where it differs from the full-band value;
                ' elsewhere the cell shows 0.
                If leftBandMoment(i) <> leftHalfMoment(i) Then
                    row(i) = leftHalfMoment(i)
                Else
                    row(i) = 0
                End If
            Next
            PrintValuesRow(row, -2, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(396866))
            For i = 1 To SpanCount
                If leftBandMoment(i) <> leftHalfMoment(i) Then
                    row(i) = leftHalfArea(i)
                Else
                    row(i) = 0
                End If
            Next
            PrintValuesRow(row, -2, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(396946))
            For i = 1 To SpanCount
                If leftBandMoment(i) <> leftHalfMoment(i) Then
                    row(i) = leftHalfSteel(i)
                Else
                    row(i) = 0
                End If
            Next
            PrintValuesRow(row, -2, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(397026))
            For i = 1 To SpanCount
                If leftBandMoment(i) <> leftHalfMoment(i) Then
                    row(i) = leftHalfConcrete(i)
                Else
                    row(i) = 0
                End If
            Next
            PrintValuesRow(row, -2, 0)
        End If
        PrintLine(OutputFileNumber, "")
        ' Right-support rows use support i + 1, so the last row entry is the last support.
        Print(OutputFileNumber, StringTable.StringTable.GetString(397106))
        For i = 1 To SpanCount
            row(i) = nodeMoment(i + 1)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(397186))
        For i = 1 To SpanCount
            row(i) = nodeSteelArea(i + 1)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(397266))
        For i = 1 To SpanCount
            row(i) = nodeSteelStress(i + 1)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(397346))
        For i = 1 To SpanCount
            row(i) = nodeConcreteStress(i + 1)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(397426))
        For i = 1 To SpanCount
            row(i) = rightBandMoment(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(397506))
        For i = 1 To SpanCount
            row(i) = rightBandArea(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(397586))
        For i = 1 To SpanCount
            row(i) = rightBandSteel(i)
        Next
        PrintValuesRow(row, -2, 0)
        Print(OutputFileNumber, StringTable.StringTable.GetString(397666))
        For i = 1 To SpanCount
            row(i) = rightBandConcrete(i)
        Next
        PrintValuesRow(row, -2, 0)
        If Not AllZero(SpanCount, rightHalfBand) Then
            Print(OutputFileNumber, StringTable.StringTable.GetString(397746))
            For i = 1 To SpanCount
                row(i) = rightHalfMoment(i)
            Next
            PrintValuesRow(row, -2, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(397826))
            For i = 1 To SpanCount
                row(i) = rightHalfArea(i)
            Next
            PrintValuesRow(row, -2, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(397906))
            For i = 1 To SpanCount
                row(i) = rightHalfSteel(i)
            Next
            PrintValuesRow(row, -2, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(397986))
            For i = 1 To SpanCount
                row(i) = rightHalfConcrete(i)
            Next
            PrintValuesRow(row, -2, 0)
        End If
        PrintLine(OutputFileNumber, "")
        Print(OutputFileNumber, StringTable.StringTable.GetString(398066), TAB(40), "")
        PrintRowLabels(False)
        PrintLine(OutputFileNumber, StringTable.StringTable.GetString(398120))
        For i = 1 To SpanCount
            ' Band widths are stored in metres and printed in centimetres. Each row is printed
            ' only if some span has a non-zero value.
            row(i) = leftFullBand(i) * 100
        Next
        If Not AllZero(SpanCount, row) Then Print(OutputFileNumber, StringTable.StringTable.GetString(398184)) : PrintValuesRow(row, -2, 0)
        For i = 1 To SpanCount
            row(i) = leftHalfBand(i) * 100
        Next
        If Not AllZero(SpanCount, row) Then Print(OutputFileNumber, StringTable.StringTable.GetString(398264)) : PrintValuesRow(row, -2, 0)
        For i = 1 To SpanCount
            row(i) = rightHalfBand(i) * 100
        Next
        If Not AllZero(SpanCount, row) Then Print(OutputFileNumber, StringTable.StringTable.GetString(398344)) : PrintValuesRow(row, -2, 0)
        For i = 1 To SpanCount
            row(i) = rightFullBand(i) * 100
        Next
        If Not AllZero(SpanCount, row) Then Print(OutputFileNumber, StringTable.StringTable.GetString(398424)) : PrintValuesRow(row, -2, 0)
        PrintLine(OutputFileNumber, "")
        Print(OutputFileNumber, StringTable.StringTable.GetString(398504), TAB(40), "")
        PrintRowLabels(True)
        Print(OutputFileNumber, StringTable.StringTable.GetString(398530))
        PrintColumnLabels(True)
        ' The separator width follows the layout fields. With the values set at the start it is 26
        ' + 16·SupportCount + 8·SpanCount, so three spans give 26 + 64 + 24 = 114 dashes.
        PrintLine(OutputFileNumber, New String("-"c, MarginLeft + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC) * SupportCount + ColumnWidthA * SpanCount))
        ' Each bar group is printed only when at least one diameter in it is non-zero.
        If Not AllZero(SupportCount, supportBarDiameter) Then
            Print(OutputFileNumber, StringTable.StringTable.GetString(398574))
            PrintTrimmedValues(supportBarDiameter, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(398624))
            PrintSummaryTable(supportBarPositions, 0)
            PrintLine(OutputFileNumber, New String("-"c, MarginLeft + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC) * SupportCount + ColumnWidthA * SpanCount))
        End If
        If Not AllZero(SpanCount, topBarDiameter) Then
            Print(OutputFileNumber, StringTable.StringTable.GetString(398674))
            PrintStackedValues(topBarDiameter, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(398724))
            PrintPairTable(topBarPositions, 0)
            PrintLine(OutputFileNumber, New String("-"c, MarginLeft + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC) * SupportCount + ColumnWidthA * SpanCount))
        End If
        If Not AllZero(SpanCount, secondBarDiameter) Then
            Print(OutputFileNumber, StringTable.StringTable.GetString(398774))
            PrintStackedValues(secondBarDiameter, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(398824))
            PrintCombinedTable(secondBarPositions, 0)
            PrintLine(OutputFileNumber, New String("-"c, MarginLeft + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC) * SupportCount + ColumnWidthA * SpanCount))
        End If
        If Not AllZero(SpanCount, mainBarDiameter) Then
            Print(OutputFileNumber, StringTable.StringTable.GetString(398874))
            PrintStackedValues(mainBarDiameter, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(398924))
            PrintLoadValues(barLength, -2)
            PrintLine(OutputFileNumber, New String("-"c, MarginLeft + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC) * SupportCount + ColumnWidthA * SpanCount))
        End If
        If Not AllZero(2, cantileverBarDiameter) Then
            Print(OutputFileNumber, StringTable.StringTable.GetString(398974))
            PrintSupportValues(cantileverBarDiameter, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399024))
            PrintStressTable(cantileverBarPositions, 0)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399074))
            PrintSupportValues(cantileverBarTotal, -2)
            PrintLine(OutputFileNumber, New String("-"c, MarginLeft + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC) * SupportCount + ColumnWidthA * SpanCount))
        End If
        ' The cantilever results block appears when either cantilever has a length. Offsets and
        ' shifts are printed in centimetres.
        If cantileverLength(1) + cantileverLength(2) > 0 Then
            PrintLine(OutputFileNumber, "")
            Print(OutputFileNumber, StringTable.StringTable.GetString(399124))
            PrintModeLabels()
            PrintLine(OutputFileNumber, New String("-"c, MarginLeft + (ColumnOffsetA + ColumnOffsetB + ColumnOffsetC) * SupportCount + ColumnWidthA * SpanCount))
            Print(OutputFileNumber, StringTable.StringTable.GetString(399186))
            For side = 1 To 2
                row(side) = cantileverOffset(side) * 100
            Next
            PrintModeValues(row, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399256))
            For side = 1 To 2
                row(side) = cantileverShift(side) * 100
            Next
            PrintModeValues(row, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399326))
            PrintModeValues(cantileverMoment, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399396))
            PrintModeValues(cantileverSteelArea, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399466))
            PrintModeValues(cantileverSteelStress, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399536))
            PrintModeValues(cantileverConcreteStress, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399606))
            PrintModeValues(cantileverShear, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399676))
            PrintModeValues(cantileverShearStress, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399746))
            PrintModeValues(cantileverSectionMoment, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399816))
            PrintModeValues(cantileverSteelArea, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399886))
            PrintModeValues(sectionSteelStress, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(399956))
            PrintModeValues(sectionConcreteStress, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(400026))
            PrintModeValues(sectionShear, -2)
            Print(OutputFileNumber, StringTable.StringTable.GetString(400096))
            PrintModeValues(sectionShearStress, -2)
        End If
        Finally
        ' Runs on success and on error, so the handle from FreeFile is released either way. On
        ' success the editor is started only after this close.
        FileClose(OutputFileNumber)
        End Try
        ' Launches the editor on the report, with a command line built from the editor path and
        ' the report path. Wait is False, so the method returns without waiting for the editor.
        Shell(Formatting.NumberFormatter.EditorPath & StringTable.StringTable.GetString(400166) & Formatting.NumberFormatter.ReportPath & StringTable.StringTable.GetString(400172), AppWinStyle.NormalFocus, False)
    End Sub
End Class
