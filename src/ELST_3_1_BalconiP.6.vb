' Validates the reinforcement and geometry inputs for three structural layouts, selected by
' BalconyType, and computes shear, bending moment and stress values for them.
' UpdateValidationState enables the calculate button only when every field its layout needs is
' nonzero. ShowInvalidState and ClearResults reset the status label and the Outputs values.
' CalculateResults reads the same Inputs and numeric controls, builds self-weight, edge, live and
' wall-share loads, and writes results by index into the caller's array. For layouts 2 and 3 it
' also writes stability ratios to GetBoxR12 and GetBoxR13, and it can stop early after a yes/no
' prompt, which it signals by setting results(0) to 0.
Partial Public NotInheritable Class ELST_3_1_BalconiP
    Inherits System.Windows.Forms.Form

#Region "ELS - Caso A - calcolo del momento resistente ultimo"


#Region "Procedure"
    ''' <summary>
    ''' Zeroes the displayed result values so an earlier calculation is not left on screen.
    ''' </summary>
    Private Sub ClearResults()
        ' Only indices 1 to 13 are reset, so Outputs(0) keeps whatever value it has.
        For i = 1 To 13
            If Outputs(i) Is Nothing Then
                ' The loop stops at the first Nothing slot, so entries after a gap are left
                ' unchanged rather than skipped over.
                Exit Sub
            End If
            Outputs(i).Valore = 0
        Next
    End Sub
    ''' <summary>
    ''' For the current BalconyType, tests the required fields one at a time. At the first zero it
    ''' shows "ARMATURA INCOMPLETA" and disables the calculate button. Only when every tested value
    ''' is nonzero does it show the success text and enable the button. For any BalconyType other
    ''' than 1, 2 or 3 only the font changes, so the label text and button state stay as they were.
    ''' </summary>
    Private Sub UpdateValidationState()

        ' The status font is rebuilt on every call, before any test, so it is reset even when a
        ' test fails.
        GetStatusLabel().Font = New Drawing.Font(FONTE_TESTO, 11.25, FontStyle.Regular)

        Select Case BalconyType
            ' Type 1 requires Inputs 1, 2, 3, 4 and 6 and numeric inputs 6, 4 and 3 to be nonzero.
            ' Inputs(5), which CalculateResults uses as taperLength, and numeric inputs 7 and 8,
            ' its edge and live loads, may stay zero.
            Case 1 ' trave senza stafffe a " "

                ' verifiche di esistenza barre
                If Inputs(1).Valore <> 0 Then
                    ' Every failing test sets the same text and exits, so the order of tests only
                    ' decides which zero is found first, never the message shown.
                    If Inputs(2).Valore = 0 Then ' nessuna barra inferiore
                        GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                        GetButtonCalculate().Enabled = False
                        Exit Sub
                    Else
                        ' barre superiori
                        If Inputs(3).Valore = 0 Then
                            GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                            GetButtonCalculate().Enabled = False
                            Exit Sub
                        Else
                            If Inputs(4).Valore = 0 Then
                                GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                GetButtonCalculate().Enabled = False
                                Exit Sub
                            Else
                                ' Inputs(6) becomes slabWidth in CalculateResults case 1, where it
                                ' divides both stresses and the coefficient.
                                If Inputs(6).Valore = 0 Then
                                    GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                    GetButtonCalculate().Enabled = False
                                    Exit Sub
                                Else
                                    ' verifica dati geometrici
                                    If GetNumericInput6().Valore = 0 Then ' nessuno spessore passarella
                                        ' CalculateResults reads GetNumericInput6 as unitWeight,
                                        ' the multiplier of every self-weight term.
                                        GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                        GetButtonCalculate().Enabled = False
                                        Exit Sub
                                    Else
                                        If GetNumericInput4().Valore = 0 Then ' nessuna larghezza passarella
                                            GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                            GetButtonCalculate().Enabled = False
                                            Exit Sub
                                        Else
                                            If GetNumericInput3().Valore = 0 Then ' nessun interferro longitudinale
                                                GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                GetButtonCalculate().Enabled = False
                                                Exit Sub
                                            Else
                                                ' Reached only when every required value is nonzero.
                                                ' A negative value also passes, because each test
                                                ' compares only with zero.
                                                GetStatusLabel().Text = "CALCOLO MOMENTI RESISTENTI SVOLTO"
                                                GetButtonCalculate().Enabled = True
                                                Exit Sub
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    ' Inputs(1) is tested first. A zero there fails at once, without looking at
                    ' any other field.
                    GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                    GetButtonCalculate().Enabled = False
                    Exit Sub
                End If

            ' Type 2 drops Inputs(6) from the type 1 list and adds Inputs 7 to 11 and numeric
            ' inputs 5, 2 and 1. Inputs(12), used as taperLength in CalculateResults, is not
            ' required.
            Case 2 ' trave con staffe a " "

                ' verifiche di esistenza barre
                If Inputs(1).Valore <> 0 Then
                    If Inputs(2).Valore = 0 Then ' nessuna barra inferiore
                        GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                        GetButtonCalculate().Enabled = False
                        Exit Sub
                    Else
                        ' barre superiori centrali
                        If Inputs(3).Valore = 0 Then
                            GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                            GetButtonCalculate().Enabled = False
                            Exit Sub
                        Else
                            If Inputs(4).Valore = 0 Then
                                GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                GetButtonCalculate().Enabled = False
                                Exit Sub
                            Else
                                ' barre superiori laterali
                                If Inputs(7).Valore = 0 Then
                                    GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                    GetButtonCalculate().Enabled = False
                                    Exit Sub
                                Else
                                    ' CalculateResults reads Inputs 7, 8 and 9 as beamWidth,
                                    ' beamHeight and beamFlange, and Inputs 10 and 11 as
                                    ' spanLength and armLength. beamWidth and beamHeight divide
                                    ' the beam stresses.
                                    If Inputs(8).Valore = 0 Then
                                        GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                        GetButtonCalculate().Enabled = False
                                        Exit Sub
                                    Else
                                        If Inputs(9).Valore = 0 Then
                                            GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                            GetButtonCalculate().Enabled = False
                                            Exit Sub
                                        Else
                                            If Inputs(10).Valore = 0 Then
                                                GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                GetButtonCalculate().Enabled = False
                                                Exit Sub
                                            Else
                                                If Inputs(11).Valore = 0 Then
                                                    GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                    GetButtonCalculate().Enabled = False
                                                    Exit Sub
                                                Else
                                                    ' verifica dati geometrici
                                                    If GetNumericInput6().Valore = 0 Then ' nessuno spessore passarella
                                                        GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                        GetButtonCalculate().Enabled = False
                                                        Exit Sub
                                                    Else
                                                        ' In CalculateResults case 2 this value is
                                                        ' secondaryWeight, the unit weight applied to the
                                                        ' beam flange and web.
                                                        If GetNumericInput5().Valore = 0 Then ' nessuna altezza trave centrale
                                                            GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                            GetButtonCalculate().Enabled = False
                                                            Exit Sub
                                                        Else
                                                            If GetNumericInput4().Valore = 0 Then ' nessuna larghezza passarella
                                                                GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                                GetButtonCalculate().Enabled = False
                                                                Exit Sub
                                                            Else
                                                                If GetNumericInput3().Valore = 0 Then ' nessun interferro longitudinale
                                                                    GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                                    GetButtonCalculate().Enabled = False
                                                                    Exit Sub
                                                                Else
                                                                    ' Numeric inputs 2 and 1 are required only for type
                                                                    ' 2.
                                                                    If GetNumericInput2().Valore = 0 Then
                                                                        GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                                        GetButtonCalculate().Enabled = False
                                                                        Exit Sub
                                                                    Else
                                                                        If GetNumericInput1().Valore = 0 Then
                                                                            GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                                            GetButtonCalculate().Enabled = False
                                                                            Exit Sub
                                                                        Else
                                                                            ' All type 2 fields are nonzero, so the calculation
                                                                            ' may run.
                                                                            GetStatusLabel().Text = "CALCOLO MOMENTI RESISTENTI SVOLTO"
                                                                            GetButtonCalculate().Enabled = True
                                                                            Exit Sub
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                    GetButtonCalculate().Enabled = False
                    Exit Sub
                End If



            ' Type 3 requires Inputs 1 to 4, 10 and 11 and numeric inputs 6, 4 and 3. The joist
            ' section comes from cboPutrella.Text inside CalculateResults and is not tested here.
            Case 3 ' trave con staffe a > " "..." e <<  > " "..."

                ' verifiche di esistenza barre
                If Inputs(1).Valore <> 0 Then
                    If Inputs(2).Valore = 0 Then ' nessuna barra inferiore
                        GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                        GetButtonCalculate().Enabled = False
                        Exit Sub
                    Else
                        ' barre superiori centrali
                        If Inputs(3).Valore = 0 Then
                            GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                            GetButtonCalculate().Enabled = False
                            Exit Sub
                        Else
                            If Inputs(4).Valore = 0 Then
                                GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                GetButtonCalculate().Enabled = False
                                Exit Sub
                            Else
                                ' barre superiori laterali
                                If Inputs(10).Valore = 0 Then
                                    GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                    GetButtonCalculate().Enabled = False
                                    Exit Sub
                                Else
                                    ' Inputs 7 to 9 are not required here, because
                                    ' CalculateResults case 3 takes the joist width from
                                    ' TrovaTrave rather than from Inputs(7).
                                    If Inputs(11).Valore = 0 Then
                                        GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                        GetButtonCalculate().Enabled = False
                                        Exit Sub
                                    Else
                                        ' verifica dati geometrici
                                        If GetNumericInput6().Valore = 0 Then ' nessuno spessore passarella
                                            GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                            GetButtonCalculate().Enabled = False
                                            Exit Sub
                                        Else
                                            If GetNumericInput4().Valore = 0 Then ' nessuna larghezza passarella
                                                GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                GetButtonCalculate().Enabled = False
                                                Exit Sub
                                            Else
                                                If GetNumericInput3().Valore = 0 Then ' nessun interferro longitudinale
                                                    GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                                                    GetButtonCalculate().Enabled = False
                                                    Exit Sub
                                                Else
                                                    ' Every type 3 field is nonzero, so the button is
                                                    ' enabled.
                                                    GetStatusLabel().Text = "CALCOLO MOMENTI RESISTENTI SVOLTO"
                                                    GetButtonCalculate().Enabled = True
                                                    Exit Sub
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    GetStatusLabel().Text = "ARMATURA INCOMPLETA"
                    GetButtonCalculate().Enabled = False
                    Exit Sub
                End If

        End Select
    End Sub


    ''' <summary>
    ''' Sets the same status text and disabled button as each failing branch of
    ''' UpdateValidationState, but leaves the font untouched.
    ''' </summary>
    Private Sub ShowInvalidState()
        GetStatusLabel().Text = "ARMATURA INCOMPLETA"
        GetButtonCalculate().Enabled = False
    End Sub

    ''' <summary>
    ''' Pads between leftText and rightText with spaces so the result is exactly totalWidth
    ''' characters long. Space raises an ArgumentException when the two texts together are longer
    ''' than totalWidth.
    ''' </summary>
    Private Function FormatColumnLine(leftText As String, totalWidth As Integer, rightText As String) As String
        ' For example, leftText "Mu" (2 characters), rightText "12.5" (4) and totalWidth 10 leave
        ' 10 − 2 − 4 = 4 spaces, giving "Mu    12.5".
        Return leftText + Space(totalWidth - leftText.Length - rightText.Length) + rightText
    End Function


    ''' <summary>
    ''' Fills results by index for the current BalconyType and writes nothing for any other type.
    ''' Case 1 writes indices 1, 2, 5, 8 and 9. Case 2 writes 1, 2, 3, 4, 5, 8, 9, 10 and 11. Case 3
    ''' writes 1, 2, 5, 6, 7, 8, 9, 10 and 11. Cases 2 and 3 may stop after a stability prompt,
    ''' setting results(0) to 0 and leaving later indices as they were. results(0) is written
    ''' nowhere else, so a caller can detect the stop only if it set that slot to something else
    ''' beforehand.
    ''' </summary>
    Private Sub CalculateResults(ByRef results() As Double)
        Dim delta As Double
        ' The array has room for indices 0 to 2, but only coefficients(1) is set. Each case that
        ' completes copies it into results(5).
        Dim coefficients(2) As Double

        Dim unitWeight As Double
        Dim secondaryWeight As Double
        Dim wallFactor As Double

        ' verificare se l'armatura di parete concorre alla resistenza E(12)
        If GetRadioOption5().Checked = True Then
            ' With the wall option on, every wall term is 0.4 times the load it accompanies, and
            ' delta scales the live-load part.
            wallFactor = 0.4 ' coefficiente che tiene conto della resistenza della parete laterale
            ' CDbl parses the combo text using the current culture. Text that is not a number
            ' raises an InvalidCastException before any result is written.
            delta = CDbl(GetComboDelta().Text)
        Else
            ' With the option off, both factors are zero, so every wall term below vanishes.
            wallFactor = 0
            delta = 0
        End If


        ' These are declared outside the Select and shared by name across the cases. totalMoment
        ' is set only in case 1, and joistWeight only in case 3.
        Dim totalMoment As Double
        Dim liveLoad As Double
        Dim joistWeight As Double
        Dim edgeLoad As Double

        Select Case BalconyType
            ' Case 1 treats the whole width slabWidth as one cantilever of length armLength. It
            ' has three load bands: a slab layer of slabHeight over the full length, an extra
            ' layer of totalHeight − slabHeight over armLength − taperLength, and a triangular
            ' strip of that extra layer over taperLength.
            Case 1 ' trave senza stafffe a " "

                Dim totalShear As Double
                Dim slabHeight As Double
                ' Every geometric input is divided by 100 before use, so an entry of 150 becomes
                ' 1.5.
                Dim totalHeight As Double = Inputs(1).Valore / 100
                slabHeight = Inputs(2).Valore / 100
                Dim armLength As Double
                Dim slabWidth As Double
                ' In case 1, spanLength is used only in the coefficient written to results(5).
                Dim spanLength As Double = Inputs(3).Valore / 100
                armLength = Inputs(4).Valore / 100
                Dim taperLength As Double = Inputs(5).Valore / 100
                slabWidth = Inputs(6).Valore / 100

                edgeLoad = GetNumericInput8().Valore
                liveLoad = GetNumericInput7().Valore
                unitWeight = GetNumericInput6().Valore

                Dim momentDead, momentEdge, momentLive, momentWall, momentRail, momentWallRail, railForce, wallRailForce As Double
                ' With unitWeight 25, slabWidth 1.0, slabHeight 0.15 and totalHeight 0.20,
                ' slabWeight is 3.75 and ribWeight is 1.25. Both are later multiplied by lengths
                ' along the arm.
                Dim slabWeight As Double = unitWeight * slabWidth * slabHeight
                Dim ribWeight As Double = unitWeight * slabWidth * (totalHeight - slabHeight)
                Dim taperWeight As Double
                ' The edge line load is counted twice as a uniform load along the arm. railForce
                ' below applies it once across slabWidth, with lever arm armLength.
                Dim edgeForce As Double = 2 * edgeLoad
                Dim liveForce As Double = slabWidth * liveLoad
                ' The wall share of the slab band includes delta times the live load. With
                ' wallFactor 0 it is zero whatever delta is.
                Dim wallSlabForce As Double = wallFactor * (slabWeight + edgeForce + delta * liveForce)
                Dim wallRibForce As Double = wallFactor * ribWeight
                ' taperWeight uses the same product as ribWeight. It enters the shear as a
                ' triangle, 0.5 × taperWeight × taperLength.
                taperWeight = unitWeight * slabWidth * (totalHeight - slabHeight)
                Dim wallTaperForce As Double = wallFactor * taperWeight
                railForce = slabWidth * edgeLoad
                wallRailForce = wallFactor * slabWidth * edgeLoad
                ' With the numbers above, armLength 1.5 and taperLength 0.3: 3.75 × 1.5 + 1.25 ×
                ' 1.2 + 0.5 × 1.25 × 0.3 = 5.625 + 1.5 + 0.1875 = 7.3125.
                Dim shearDead As Double = slabWeight * armLength + ribWeight * (armLength - taperLength) + 0.5 * taperWeight * taperLength
                Dim shearEdge As Double = edgeForce * armLength
                Dim shearLive As Double
                ' The full live load is used when there is no wall share or when ModeOptionA is
                ' checked. Otherwise it is scaled by delta. The moment below repeats the same
                ' choice.
                If wallFactor = 0 Then
                    shearLive = liveForce * armLength
                ElseIf GetModeOptionA().Checked Then
                    shearLive = liveForce * armLength
                Else
                    shearLive = delta * liveForce * armLength
                End If
                ' shearWall follows the three-band pattern of shearDead. With wallFactor 0.4 it
                ' equals 0.4 × shearDead plus 0.4 × (edgeForce + delta × liveForce) × armLength.
                Dim shearWall As Double = wallSlabForce * armLength + wallRibForce * (armLength - taperLength) + 0.5 * wallTaperForce * taperLength
                Dim shearRail As Double = railForce
                Dim shearWallRail As Double = wallRailForce
                ' The two rail terms are added to the shear directly, with no length factor.
                totalShear = shearDead + shearEdge + shearLive + shearWall + shearRail + shearWallRail
                results(8) = totalShear

                ' Each band acts at its own lever arm: half its length for the uniform bands, and
                ' armLength − taperLength + taperLength/3 for the triangle. With the numbers
                ' above: 0.5 × 3.75 × 2.25 + 0.5 × 1.25 × 1.44 + 0.1875 × 1.3 = 4.21875 + 0.9 +
                ' 0.24375 = 5.3625.
                momentDead = 0.5 * slabWeight * armLength ^ 2 + 0.5 * ribWeight * (armLength - taperLength) ^ 2 + 0.5 * taperWeight * taperLength * (armLength - taperLength + taperLength / 3)
                momentEdge = 0.5 * edgeForce * armLength ^ 2
                If wallFactor = 0 Then
                    momentLive = 0.5 * liveForce * armLength ^ 2
                ElseIf GetModeOptionA().Checked Then
                    momentLive = 0.5 * liveForce * armLength ^ 2
                Else
                    momentLive = delta * 0.5 * liveForce * armLength ^ 2
                End If
                momentWall = 0.5 * wallSlabForce * armLength ^ 2 + 0.5 * wallRibForce * (armLength - taperLength) ^ 2 + 0.5 * wallTaperForce * taperLength * (armLength - taperLength + taperLength / 3)
                ' The rail forces are multiplied by the full armLength and not halved, so they act
                ' as concentrated at that distance.
                momentRail = railForce * armLength
                momentWallRail = wallRailForce * armLength
                totalMoment = momentDead + momentEdge + momentLive + momentWall + momentRail + momentWallRail
                results(9) = totalMoment

                ' Bending stress in the form 6M/(b·h²) × 10^-4, over the full height totalHeight
                ' rather than slabHeight. For example, M 5.3625, b 1.0 and h 0.20 give 6 × 5.3625
                ' × 10^-4 / 0.04 ≈ 0.0804.
                results(1) = 6 * totalMoment * 10 ^ -4 / (slabWidth * totalHeight ^ 2)
                ' Shear stress uses the factor 9/(2·b·h) × 10^-4. For example, V 7.3125, b 1.0 and
                ' h 0.20 give 9 × 7.3125 × 10^-4 / 0.4 ≈ 0.0165.
                results(2) = 9 * totalShear * 10 ^ -4 / (2 * slabWidth * totalHeight)
                ' For example, V 10, M 5, spanLength 2 and slabWidth 1 give 2 × (20 + 7.5) / (1 ×
                ' 2 × 10^4) = 0.00275.
                coefficients(1) = 2 * (2 * totalShear + 3 * totalMoment / spanLength) / (slabWidth * spanLength * 10 ^ 4)
                results(5) = coefficients(1)

            ' Case 2 runs three checks in turn. First the slab across innerWidth, with an inner
            ' cantilever of leverArm and a span innerSpan. Then the slab across outerWidth over
            ' the overhang. Last, the beam of beamWidth × beamHeight along armLength.
            Case 2 ' trave con staffe a " "

                Dim beamWidth, slabOverhangSecond, edgeOverhangSecond, liveOverhangSecond, wallOverhangSecond, beamFlange, beamHeight, armLength, innerWidth, outerWidth, innerSpan, leverArm, overhang, supportWidth, spanLength, taperLength, freeLength, outerMomentMax, maxMoment, beamMoment, spanMoment, innerMoment, outerMoment, innerMomentMax, railForce, slabOverhangMoment, wallRailForce, edgeOverhangMoment, liveOverhangMoment, wallOverhangMoment, railLoad, wallRailLoad, slabForce, halfWallForce, beamFlangeWeight, edgeForce, beamWebWeight, liveForce, wallFlangeWeight, wallForce, wallWebWeight, beamTaperWeight, wallTaperWeight, halfSlabForce, halfEdgeForce, halfLiveForce, supportReaction As Double
                Dim thickness As Double = Inputs(1).Valore / 100
                innerWidth = Inputs(2).Valore / 100
                outerWidth = Inputs(3).Valore / 100
                supportWidth = Inputs(4).Valore / 100
                beamWidth = Inputs(7).Valore / 100
                beamHeight = Inputs(8).Valore / 100
                beamFlange = Inputs(9).Valore / 100
                spanLength = Inputs(10).Valore / 100
                armLength = Inputs(11).Valore / 100
                taperLength = Inputs(12).Valore / 100
                ' For outerWidth 1.2, supportWidth 0.3 and beamWidth 0.2: innerSpan is 0.5,
                ' freeLength is 0.6 − 0.15 − 0.2 = 0.25, and leverArm is 0.25 + 0.1 = 0.35. A
                ' negative freeLength is clamped to 0.
                innerSpan = supportWidth + beamWidth
                freeLength = outerWidth / 2 - supportWidth / 2 - beamWidth
                If freeLength < 0 Then freeLength = 0
                leverArm = freeLength + beamWidth / 2
                ' With no free length, the lever arm is forced to 0 instead of beamWidth/2, which
                ' reduces the span formulas below to a plain span.
                If freeLength = 0 Then leverArm = 0
                ' overhang is the part of innerWidth beyond armLength, for example 1.5 − 1.2 =
                ' 0.3. It is 0 when armLength is the larger.
                overhang = innerWidth - armLength
                If overhang < 0 Then overhang = 0

                edgeLoad = GetNumericInput8().Valore
                liveLoad = GetNumericInput7().Valore
                unitWeight = GetNumericInput6().Valore
                ' secondaryWeight is read only in case 2, for the beam's own weight.
                secondaryWeight = GetNumericInput5().Valore

                ' First pass: loads over the innerWidth strip, with the edge load counted once.
                slabForce = unitWeight * thickness * innerWidth
                edgeForce = edgeLoad
                liveForce = liveLoad * innerWidth
                wallForce = wallFactor * (slabForce + edgeForce + delta * liveForce)
                railForce = edgeLoad * innerWidth
                wallRailForce = wallFactor * edgeLoad * innerWidth
                innerMoment = 0
                Dim stressOuter, shearStressOuter, supportShear, outerShear, maxShear, beamShear As Double
                Dim innerShear As Double = 0
                supportReaction = 0
                supportShear = 0
                spanMoment = 0

                ' The inner cantilever and its stability prompt exist only when freeLength is
                ' positive. Otherwise only the span is evaluated.
                If freeLength > 0 Then
                    ' Uniform loads act at leverArm/2 and the rail forces at leverArm, following
                    ' the case 1 pattern.
                    innerMoment = 0.5 * slabForce * leverArm ^ 2 + 0.5 * edgeForce * leverArm ^ 2 +
                                  0.5 * liveForce * leverArm ^ 2 + 0.5 * wallForce * leverArm ^ 2 +
                                  railForce * leverArm + wallRailForce * leverArm
                    innerShear = (slabForce + edgeForce + liveForce + wallForce) * leverArm +
                                 railForce + wallRailForce
                    ' The slab term uses (innerSpan + leverArm)² / innerSpan, because the slab
                    ' load extends leverArm beyond the span. The edge and live terms use innerSpan
                    ' only.
                    supportReaction = 0.5 * (slabForce * (innerSpan + leverArm) ^ 2 / innerSpan +
                                             edgeForce * innerSpan + liveForce * innerSpan)
                    ' supportShear subtracts from the reaction only the slab load lying over
                    ' leverArm.
                    supportShear = supportReaction - slabForce * leverArm
                    ' Moment at innerSpan/2: the reaction times innerSpan/2, less each load's
                    ' moment about that point.
                    spanMoment = supportReaction * innerSpan / 2 - 0.5 * slabForce * (innerSpan / 2 +
                                 leverArm) ^ 2 - 0.5 * edgeForce * (innerSpan / 2) ^ 2 -
                                 0.5 * liveForce * (innerSpan / 2) ^ 2
                    innerMomentMax = innerMoment

                    ' Restoring moment of the slab over outerWidth − leverArm, reduced by the wall
                    ' share. With wallFactor 0.4, only 60% of 0.5 × slabForce × (outerWidth −
                    ' leverArm)² counts.
                    Dim stabilizingMoment As Double = 0.5 * slabForce * (outerWidth - leverArm) ^ 2 - 0.5 * wallFactor * slabForce * (outerWidth - leverArm) ^ 2

                    ' The ratio is written before the prompt, so it stays visible even if the user
                    ' then stops. A zero innerMoment gives Infinity or NaN, because Double
                    ' division does not throw.
                    GetBoxR12().Valore = stabilizingMoment / innerMoment

                    ' Below a ratio of 1.5 the user is asked whether to continue. Answering No
                    ' sets results(0) to 0 and returns, leaving GetBoxR13 and every later result
                    ' unchanged. Any other answer continues.
                    If stabilizingMoment < 1.5 * innerMoment Then
                        If Dialogs.MessageDialogs.AskYesNo(3) = Windows.Forms.DialogResult.No Then
                            results(0) = 0
                            Exit Sub
                        End If

                    End If

                Else
                    ' With leverArm 0, the reaction becomes w·innerSpan/2 and spanMoment becomes
                    ' w·innerSpan²/8, where w = slabForce + edgeForce + liveForce. For example, w
                    ' 10 and innerSpan 0.5 give 2.5 and 0.3125.
                    innerMoment = 0
                    innerShear = 0
                    supportReaction = 0.5 * (slabForce * (innerSpan + leverArm) ^ 2 / innerSpan +
                                             edgeForce * innerSpan + liveForce * innerSpan)
                    supportShear = supportReaction - slabForce * leverArm
                    spanMoment = supportReaction * innerSpan / 2 - 0.5 * slabForce * (innerSpan / 2 +
                                 leverArm) ^ 2 - 0.5 * edgeForce * (innerSpan / 2) ^ 2 -
                                 0.5 * liveForce * (innerSpan / 2) ^ 2
                    innerMomentMax = innerMoment

                    ' The fixed value 1000 is written in place of a ratio when there is no inner
                    ' cantilever.
                    GetBoxR12().Valore = 1000
                End If
                '/////////////////////////////////////////////////////////////////////////////////
                slabForce = unitWeight * thickness * outerWidth
                ' Second pass: the same variables are overwritten with loads over outerWidth and a
                ' doubled edge load, so every use of the inner values must come before this point.
                edgeForce = 2 * edgeLoad
                liveForce = liveLoad * outerWidth
                wallForce = wallFactor * (slabForce + edgeForce + delta * liveForce)
                railForce = edgeLoad * outerWidth
                wallRailForce = wallFactor * edgeLoad * outerWidth
                outerMoment = 0
                outerShear = 0
                outerMomentMax = 0

                ' This test matches overhang > 0, because overhang was clamped only when armLength
                ' is at least innerWidth.
                If innerWidth > armLength Then
                    outerMoment = 0.5 * slabForce * overhang ^ 2 + 0.5 * edgeForce * overhang ^ 2 +
                                  0.5 * liveForce * overhang ^ 2 + 0.5 * wallForce * overhang ^ 2 +
                                  railForce * overhang + wallRailForce * overhang
                    outerShear = (slabForce + edgeForce + liveForce + wallForce) * overhang +
                                 railForce + wallRailForce
                    outerMomentMax = outerMoment

                    ' Restoring moment over armLength with the wall share removed, compared with
                    ' the overhang moment in the same way as the inner check.
                    Dim outerStabilizingMoment As Double = 0.5 * slabForce * armLength ^ 2 - 0.5 * wallFactor * slabForce * armLength ^ 2

                    GetBoxR13().Valore = outerStabilizingMoment / outerMoment

                    ' Same stop path as the inner check, using prompt 4. On No, the beam results
                    ' are never computed.
                    If outerStabilizingMoment < 1.5 * outerMoment Then
                        If Dialogs.MessageDialogs.AskYesNo(4) = Windows.Forms.DialogResult.No Then
                            results(0) = 0
                            Exit Sub
                        End If

                    End If

                Else
                    outerMoment = 0
                    outerShear = 0
                    outerMomentMax = outerMoment

                    ' The same fixed 1000 is used when there is no overhang to check.
                    GetBoxR13().Valore = 1000
                End If
                '
                maxMoment = 0
                ' The governing slab moment is the larger of the inner cantilever moment and
                ' spanMoment. On a tie, spanMoment is taken.
                If innerMomentMax > spanMoment Then
                    maxMoment = innerMomentMax
                Else
                    maxMoment = spanMoment
                End If


                ' Same stress form as case 1, on the innerWidth strip with thickness as the
                ' height.
                results(1) = 6 * maxMoment * 10 ^ -4 /
                       (innerWidth * thickness ^ 2)
                results(9) = maxMoment
                '
                maxShear = 0
                ' The governing slab shear is the larger of innerShear and supportShear, again
                ' preferring supportShear on a tie.
                If innerShear > supportShear Then
                    maxShear = innerShear
                Else
                    maxShear = supportShear
                End If

                results(2) = 9 * maxShear * 10 ^ -4 / (2 * innerWidth * thickness)
                results(8) = maxShear
                '
                stressOuter = 6 * outerMomentMax * 10 ^ -4 / (outerWidth * thickness ^ 2)
                ' The overhang values, computed over outerWidth, replace the inner ones only when
                ' their stress is strictly larger. This keeps results(9) paired with results(1).
                If stressOuter > results(1) Then

                    results(1) = stressOuter
                    results(9) = outerMomentMax
                End If
                shearStressOuter = 9 * outerShear * 10 ^ -4 /
                          (2 * outerWidth * thickness)
                ' The same strict comparison keeps results(8) paired with results(2).
                If shearStressOuter > results(2) Then

                    results(2) = shearStressOuter
                    results(8) = outerShear
                End If

                '/////////////////////////////////////////////////////////////////////////////////

                beamFlangeWeight = secondaryWeight * beamWidth * beamFlange
                ' Beam self-weight from secondaryWeight: a flange band over the full arm, a web
                ' band of beamHeight − beamFlange over armLength − taperLength, and the triangle
                ' below over taperLength.
                beamWebWeight = secondaryWeight * beamWidth * (beamHeight - beamFlange)
                wallFlangeWeight = wallFactor * beamFlangeWeight
                wallWebWeight = wallFactor * beamWebWeight
                ' beamTaperWeight has the same value as beamWebWeight. It enters only as the
                ' triangle 0.5 × beamTaperWeight × taperLength.
                beamTaperWeight = secondaryWeight * beamWidth * (beamHeight - beamFlange)
                wallTaperWeight = wallFactor * beamTaperWeight

                ' Half of the outerWidth slab and live loads go to the beam, while halfEdgeForce
                ' is edgeLoad itself.
                halfSlabForce = unitWeight * thickness * outerWidth / 2
                halfEdgeForce = edgeLoad
                halfLiveForce = liveLoad * outerWidth / 2
                halfWallForce = wallFactor * (halfSlabForce + halfEdgeForce + delta * halfLiveForce)

                ' Each of these three values is a load times overhang, so it is a force. For
                ' example, halfSlabForce 2 and overhang 0.3 give 0.6. The edge value also adds
                ' edgeLoad × outerWidth/2.
                slabOverhangMoment = halfSlabForce * overhang
                edgeOverhangMoment = edgeLoad * outerWidth / 2 + edgeLoad * overhang
                liveOverhangMoment = halfLiveForce * overhang

                ' The wall share applies delta only to the live part, matching halfWallForce.
                wallOverhangMoment = wallFactor * (slabOverhangMoment + edgeOverhangMoment + delta * liveOverhangMoment)

                railLoad = edgeLoad * outerWidth / 2
                wallRailLoad = wallFactor * railLoad

                ' The matching moments of the overhang loads: uniform parts at overhang/2, and the
                ' edge term edgeLoad × outerWidth/2 at the full overhang.
                slabOverhangSecond = 0.5 * halfSlabForce * overhang ^ 2
                edgeOverhangSecond = edgeLoad * outerWidth / 2 * overhang + 0.5 * edgeLoad * overhang ^ 2
                liveOverhangSecond = 0.5 * halfLiveForce * overhang ^ 2

                wallOverhangSecond = wallFactor * (slabOverhangSecond + edgeOverhangSecond + delta * liveOverhangSecond)

                beamShear = 0
                beamMoment = 0
                ' The branch test equals overhang > 0. Here the overhang forces are added at the
                ' arm end. The other branch instead spreads the half loads over innerWidth.
                If innerWidth > armLength Then
                    ' falda piu' alta a trazione

                    beamShear = beamFlangeWeight * armLength + beamWebWeight * (armLength - taperLength) +
                                wallFlangeWeight * armLength + wallWebWeight * (armLength - taperLength) +
                                0.5 * beamTaperWeight * taperLength + 0.5 * wallTaperWeight *
                                taperLength + halfSlabForce * armLength + halfEdgeForce * armLength + halfWallForce *
                                armLength

                    ' The overhang forces enter the shear directly. Below, they are multiplied by
                    ' armLength in the moment.
                    beamShear += slabOverhangMoment + edgeOverhangMoment + wallOverhangMoment

                    ' The live load is full when ModeOptionA is checked and scaled by delta
                    ' otherwise. delta is 0 when the wall option is off.
                    If GetModeOptionA().Checked Then
                        beamShear += halfLiveForce * armLength + liveOverhangMoment
                    Else
                        beamShear += delta * halfLiveForce * armLength + delta * liveOverhangMoment
                    End If

                    ' Uniform beam bands and their wall shares act at half their lengths.
                    beamMoment = 0.5 * beamFlangeWeight * armLength ^ 2 + 0.5 * beamWebWeight *
                                 (armLength - taperLength) ^ 2 + 0.5 * wallFlangeWeight * armLength ^ 2 +
                                 0.5 * wallWebWeight * (armLength - taperLength) ^ 2

                    ' The taper triangles use the same lever arm as in case 1, armLength −
                    ' taperLength + taperLength/3.
                    beamMoment += 0.5 * beamTaperWeight * taperLength *
                                  (armLength - taperLength + taperLength / 3) + 0.5 * wallTaperWeight * taperLength *
                                  (armLength - taperLength + taperLength / 3)

                    beamMoment += 0.5 * halfSlabForce * armLength ^ 2 + 0.5 * halfEdgeForce * armLength ^
                                  2 + 0.5 * halfWallForce * armLength ^ 2

                    ' The overhang forces act at armLength.
                    beamMoment += slabOverhangMoment * armLength + edgeOverhangMoment * armLength + wallOverhangMoment * armLength


                    ' The overhang's own moments are added here, and liveOverhangSecond is added
                    ' unscaled, outside the ModeOptionA choice below.
                    beamMoment += slabOverhangSecond + edgeOverhangSecond +
                                  liveOverhangSecond + wallOverhangSecond

                    If GetModeOptionA().Checked Then
                        beamMoment += 0.5 * halfLiveForce * armLength ^ 2 + liveOverhangMoment * armLength
                    Else
                        beamMoment += delta * 0.5 * halfLiveForce * armLength ^ 2 + delta *
                                      liveOverhangMoment * armLength
                    End If

                Else

                    ' Falda piu' alta in compressione

                    beamShear = beamFlangeWeight * armLength + beamWebWeight * (armLength -
                                taperLength) + wallFlangeWeight * armLength + wallWebWeight * (armLength - taperLength) +
                                0.5 * beamTaperWeight * taperLength + 0.5 * wallTaperWeight *
                                taperLength + halfSlabForce * innerWidth + halfEdgeForce * innerWidth + halfWallForce *
                                innerWidth


                    ' With no overhang, the rail load and its wall share are added as separate
                    ' forces. The overhang branch does not add them.
                    beamShear += railLoad + wallRailLoad

                    If GetModeOptionA().Checked Then
                        beamShear += halfLiveForce * innerWidth
                    Else
                        beamShear += delta * halfLiveForce * innerWidth
                    End If


                    ' The beam self-weight terms are the same in both branches.
                    beamMoment = 0.5 * beamFlangeWeight * armLength ^ 2 + 0.5 * beamWebWeight *
                                 (armLength - taperLength) ^ 2 + 0.5 * wallFlangeWeight * armLength ^ 2 +
                                 0.5 * wallWebWeight * (armLength - taperLength) ^ 2

                    beamMoment += 0.5 * beamTaperWeight * taperLength *
                                  (armLength - taperLength + taperLength / 3) + 0.5 * wallTaperWeight * taperLength *
                                  (armLength - taperLength + taperLength / 3)

                    ' The half loads now act over innerWidth instead of armLength, so their moment
                    ' uses innerWidth²/2.
                    beamMoment += 0.5 * halfSlabForce * innerWidth ^ 2 + 0.5 * halfEdgeForce * innerWidth ^
                                  2 + 0.5 * halfWallForce * innerWidth ^ 2

                    ' The rail loads act at armLength, even though the half loads stop at
                    ' innerWidth.
                    beamMoment += railLoad * armLength + wallRailLoad * armLength

                    If GetModeOptionA().Checked Then
                        beamMoment += 0.5 * halfLiveForce * innerWidth ^ 2
                    Else
                        beamMoment += delta * 0.5 * halfLiveForce * innerWidth ^ 2
                    End If
                    '
                End If
                ' The beam shear and moment are stored before being turned into stresses.
                results(10) = beamShear
                results(11) = beamMoment


                ' Beam bending stress on beamWidth × beamHeight. For example, M 2, b 0.2 and h 0.4
                ' give 6 × 2 × 10^-4 / 0.032 = 0.0375.
                results(3) = 6 * beamMoment * 10 ^ -4 /
                       (beamWidth * beamHeight ^ 2)
                ' The beam shear uses the factor 3/2, unlike the 9/2 used for the slab. For
                ' example, V 4, b 0.2 and h 0.4 give 3 × 4 × 10^-4 / 0.16 = 0.0075.
                results(4) = 3 * beamShear * 10 ^ -4 /
                       (2 * beamWidth * beamHeight)

                ' Same coefficient as case 1, with beamWidth as the width.
                coefficients(1) = 2 * (2 * beamShear + 3 * beamMoment / spanLength) / (beamWidth * spanLength * 10 ^ 4)
                results(5) = coefficients(1)

            ' Case 3 repeats the case 2 slab checks using joistWidth from the TrovaTrave section
            ' for cboPutrella.Text. It then checks that section using its PesoProprio as a uniform
            ' weight, and writes section stresses to results(6) and results(7).
            Case 3 ' trave con staffe a > " "..." e <<  > " "..."

                Dim joistWidth, slabOverhangSecond, edgeOverhangSecond, liveOverhangSecond, wallOverhangSecond, armLength, innerWidth, outerWidth, innerSpan, leverArm, overhang, supportWidth, spanLength, freeLength, outerMomentMax, maxMoment, spanMoment, beamMoment, innerMoment, outerMoment, innerMomentMax, railForce, slabOverhangMoment, wallRailForce, edgeOverhangMoment, liveOverhangMoment, wallOverhangMoment, railLoad, wallRailLoad, slabForce, joistForce, edgeForce, wallJoistForce, liveForce, halfSlabForce, wallForce, halfEdgeForce, halfLiveForce, halfWallForce, supportReaction As Double
                Dim thickness As Double = Inputs(1).Valore / 100
                innerWidth = Inputs(2).Valore / 100
                outerWidth = Inputs(3).Valore / 100
                supportWidth = Inputs(4).Valore / 100
                Dim stressOuter, shearStressOuter, supportShear, outerShear, maxShear, beamShear, innerShear, stabilizingMoment, outerStabilizingMoment As Double

                ' Each property read from the joist calls TrovaTrave again on the current
                ' cboPutrella.Text.
                joistWidth = Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).LarghezzaTravetto / 1000
                ' Inputs 5 to 9 are not read in case 3. spanLength and armLength come from Inputs
                ' 10 and 11, as in case 2.
                spanLength = Inputs(10).Valore / 100
                armLength = Inputs(11).Valore / 100
                ' LarghezzaTravetto is divided by 1000, not 100, so 120 gives joistWidth 0.12.
                ' innerSpan, freeLength and leverArm then follow case 2, with joistWidth in place
                ' of beamWidth.
                innerSpan = supportWidth + joistWidth
                freeLength = outerWidth / 2 - supportWidth / 2 - joistWidth
                If freeLength < 0 Then freeLength = 0
                leverArm = freeLength + joistWidth / 2
                If freeLength = 0 Then leverArm = 0
                overhang = innerWidth - armLength
                If overhang < 0 Then overhang = 0

                edgeLoad = GetNumericInput8().Valore
                liveLoad = GetNumericInput7().Valore
                unitWeight = GetNumericInput6().Valore

                ' joistWeight acts as a uniform load over the whole armLength, with no tapered
                ' part.
                joistWeight = Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).PesoProprio

                ' From here the slab checks mirror case 2: the same formulas, prompts 3 and 4, and
                ' the fixed 1000 values.
                slabForce = unitWeight * thickness * innerWidth
                edgeForce = edgeLoad
                liveForce = liveLoad * innerWidth
                wallForce = wallFactor * (slabForce + edgeForce + delta * liveForce)
                railForce = edgeLoad * innerWidth
                wallRailForce = wallFactor * edgeLoad * innerWidth
                innerMoment = 0
                innerShear = 0
                supportReaction = 0
                supportShear = 0
                spanMoment = 0

                If freeLength > 0 Then
                    innerMoment = 0.5 * slabForce * leverArm ^ 2 + 0.5 * edgeForce * leverArm ^ 2 +
                                  0.5 * liveForce * leverArm ^ 2 + 0.5 * wallForce * leverArm ^ 2 +
                                  railForce * leverArm + wallRailForce * leverArm
                    innerShear = (slabForce + edgeForce + liveForce + wallForce) * leverArm +
                                 railForce + wallRailForce
                    supportReaction = 0.5 * (slabForce * (innerSpan + leverArm) ^ 2 / innerSpan +
                                             edgeForce * innerSpan + liveForce * innerSpan)
                    supportShear = supportReaction - slabForce * leverArm
                    spanMoment = supportReaction * innerSpan / 2 - 0.5 * slabForce * (innerSpan / 2 +
                                 leverArm) ^ 2 - 0.5 * edgeForce * (innerSpan / 2) ^ 2 -
                                 0.5 * liveForce * (innerSpan / 2) ^ 2
                    innerMomentMax = innerMoment

                    ' Same restoring moment as case 2, reduced by the wall share.
                    stabilizingMoment = 0.5 * slabForce * (outerWidth - leverArm) ^ 2 - 0.5 * wallFactor * slabForce * (outerWidth - leverArm) ^ 2

                    GetBoxR12().Valore = stabilizingMoment / innerMoment

                    ' On No, results(0) becomes 0 and nothing after this point runs, including the
                    ' GetBoxR13 update.
                    If stabilizingMoment < 1.5 * innerMoment Then
                        If Dialogs.MessageDialogs.AskYesNo(3) = Windows.Forms.DialogResult.No Then
                            results(0) = 0
                            Exit Sub
                        End If
                    End If

                Else
                    innerMoment = 0
                    innerShear = 0
                    supportReaction = 0.5 * (slabForce * (innerSpan + leverArm) ^ 2 / innerSpan +
                                             edgeForce * innerSpan + liveForce * innerSpan)
                    supportShear = supportReaction - slabForce * leverArm
                    spanMoment = supportReaction * innerSpan / 2 - 0.5 * slabForce * (innerSpan / 2 +
                                 leverArm) ^ 2 - 0.5 * edgeForce * (innerSpan / 2) ^ 2 -
                                 0.5 * liveForce * (innerSpan / 2) ^ 2
                    innerMomentMax = innerMoment

                    GetBoxR12().Valore = 1000
                End If
                '/////////////////////////////////////////////////////////////////////////////////
                slabForce = unitWeight * thickness * outerWidth
                ' Second pass overwrites the inner loads with outerWidth loads and a doubled edge
                ' load, exactly as in case 2.
                edgeForce = 2 * edgeLoad
                liveForce = liveLoad * outerWidth
                wallForce = wallFactor * (slabForce + edgeForce + delta * liveForce)
                railForce = edgeLoad * outerWidth
                wallRailForce = wallFactor * edgeLoad * outerWidth
                outerMoment = 0
                outerShear = 0
                outerMomentMax = 0

                If innerWidth > armLength Then
                    outerMoment = 0.5 * slabForce * overhang ^ 2 + 0.5 * edgeForce * overhang ^ 2 +
                                  0.5 * liveForce * overhang ^ 2 + 0.5 * wallForce * overhang ^ 2 +
                                  railForce * overhang + wallRailForce * overhang
                    outerShear = (slabForce + edgeForce + liveForce + wallForce) * overhang +
                                 railForce + wallRailForce
                    outerMomentMax = outerMoment

                    outerStabilizingMoment = 0.5 * slabForce * armLength ^ 2 - 0.5 * wallFactor * slabForce * armLength ^ 2

                    GetBoxR13().Valore = outerStabilizingMoment / outerMoment

                    If outerStabilizingMoment < 1.5 * outerMoment Then
                        If Dialogs.MessageDialogs.AskYesNo(4) = Windows.Forms.DialogResult.No Then
                            results(0) = 0
                            Exit Sub
                        End If
                    End If

                Else
                    outerMoment = 0
                    outerShear = 0
                    outerMomentMax = outerMoment

                    GetBoxR13().Valore = 1000
                End If
                '
                maxMoment = 0
                ' Ties go to spanMoment, as in case 2.
                If innerMomentMax > spanMoment Then
                    maxMoment = innerMomentMax
                Else
                    maxMoment = spanMoment
                End If

                results(1) = 6 * maxMoment * 10 ^ -4 /
                       (innerWidth * thickness ^ 2)
                results(9) = maxMoment
                '
                maxShear = 0
                If innerShear > supportShear Then
                    maxShear = innerShear
                Else
                    maxShear = supportShear
                End If

                results(2) = 9 * maxShear * 10 ^ -4 / (2 * innerWidth * thickness)
                results(8) = maxShear
                '
                stressOuter = 6 * outerMomentMax * 10 ^ -4 / (outerWidth * thickness ^ 2)
                ' The overhang values replace the inner ones only when their stress is strictly
                ' larger.
                If stressOuter > results(1) Then

                    results(1) = stressOuter
                    results(9) = outerMomentMax
                End If
                shearStressOuter = 9 * outerShear * 10 ^ -4 /
                          (2 * outerWidth * thickness)
                If shearStressOuter > results(2) Then

                    results(2) = shearStressOuter
                    results(8) = outerShear
                End If

                '/////////////////////////////////////////////////////////////////////////////////

                joistForce = joistWeight
                ' The joist weight and its wall share replace the flange, web and taper terms of
                ' case 2.
                wallJoistForce = wallFactor * joistForce

                ' The half loads and overhang forces are built exactly as in case 2.
                halfSlabForce = unitWeight * thickness * outerWidth / 2
                halfEdgeForce = edgeLoad
                halfLiveForce = liveLoad * outerWidth / 2
                halfWallForce = wallFactor * (halfSlabForce + halfEdgeForce + delta * halfLiveForce)

                slabOverhangMoment = halfSlabForce * overhang
                edgeOverhangMoment = edgeLoad * outerWidth / 2 + edgeLoad * overhang
                liveOverhangMoment = halfLiveForce * overhang

                wallOverhangMoment = wallFactor * (slabOverhangMoment + edgeOverhangMoment + delta * liveOverhangMoment)

                railLoad = edgeLoad * outerWidth / 2
                wallRailLoad = wallFactor * railLoad

                slabOverhangSecond = 0.5 * halfSlabForce * overhang ^ 2
                edgeOverhangSecond = edgeLoad * outerWidth / 2 * overhang + 0.5 * edgeLoad * overhang ^ 2
                liveOverhangSecond = 0.5 * halfLiveForce * overhang ^ 2

                wallOverhangSecond = wallFactor * (slabOverhangSecond + edgeOverhangSecond + delta * liveOverhangSecond)

                beamShear = 0
                beamMoment = 0
                ' Same split as case 2: the overhang forces at the arm end when overhang > 0,
                ' otherwise the half loads over innerWidth plus the rail loads.
                If innerWidth > armLength Then
                    ' falda piu' alta a trazione

                    beamShear = joistForce * armLength + wallJoistForce * armLength + halfSlabForce * armLength +
                                halfEdgeForce * armLength + halfWallForce * armLength +
                                slabOverhangMoment + edgeOverhangMoment + wallOverhangMoment

                    ' Full live load with ModeOptionA checked, otherwise scaled by delta.
                    If GetModeOptionA().Checked Then
                        beamShear += halfLiveForce * armLength + liveOverhangMoment
                    Else
                        beamShear += delta * halfLiveForce * armLength + delta * liveOverhangMoment
                    End If

                    ' The joist weight and its wall share act at armLength/2, like a single
                    ' uniform band.
                    beamMoment = 0.5 * joistForce * armLength ^ 2 + 0.5 * wallJoistForce * armLength ^ 2 +
                                 0.5 * halfSlabForce * armLength ^ 2

                    beamMoment += 0.5 * halfEdgeForce * armLength ^ 2 + 0.5 * halfWallForce * armLength ^ 2

                    beamMoment += slabOverhangMoment * armLength + edgeOverhangMoment * armLength + wallOverhangMoment * armLength

                    beamMoment += slabOverhangSecond + edgeOverhangSecond +
                                  liveOverhangSecond + wallOverhangSecond

                    If GetModeOptionA().Checked Then
                        beamMoment += 0.5 * halfLiveForce * armLength ^ 2 + liveOverhangMoment * armLength
                    Else
                        beamMoment += delta * 0.5 * halfLiveForce * armLength ^ 2 + delta *
                                      liveOverhangMoment * armLength
                    End If

                Else

                    ' Falda piu' alta in compressione

                    beamShear = joistForce * armLength + wallJoistForce * armLength + halfSlabForce * innerWidth +
                                halfEdgeForce * innerWidth + halfWallForce * innerWidth + railLoad + wallRailLoad

                    ' Live-load choice for the branch without an overhang.
                    If GetModeOptionA().Checked Then
                        beamShear += halfLiveForce * innerWidth
                    Else
                        beamShear += delta * halfLiveForce * innerWidth
                    End If

                    ' The joist terms keep armLength while the half loads use innerWidth.
                    beamMoment = 0.5 * joistForce * armLength ^ 2 + 0.5 * wallJoistForce * armLength ^ 2 +
                                 0.5 * halfSlabForce * innerWidth ^ 2 + 0.5 * halfEdgeForce * innerWidth ^ 2

                    beamMoment += 0.5 * halfWallForce * innerWidth ^ 2

                    ' The rail loads act at armLength.
                    beamMoment += railLoad * armLength + wallRailLoad * armLength

                    If GetModeOptionA().Checked Then
                        beamMoment += 0.5 * halfLiveForce * innerWidth ^ 2
                    Else
                        beamMoment += delta * 0.5 * halfLiveForce * innerWidth ^ 2
                    End If
                End If
                ' The raw shear and moment are kept alongside the section stresses below.
                results(10) = beamShear
                results(11) = beamMoment

                ' Case 3 writes results(6) and results(7) instead of results(3) and results(4). A
                ' zero divisor from the TrovaTrave record gives Infinity or NaN, not an
                ' exception.
                results(6) = beamMoment * 100 / Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).ModuloResistenza
                ' results(6) divides beamMoment × 100 by ModuloResistenza. The shear divisor is
                ' the web area SpessoreAnima × (Altezza − 2 × SpessoreAla), so Altezza 100,
                ' SpessoreAla 5 and SpessoreAnima 4 give 4 × 90 = 360, and beamShear 18 gives 1800
                ' / 360 = 5.
                results(7) = beamShear * 100 / (Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).SpessoreAnima *
                    (Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).Altezza -
                    2 * Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).SpessoreAla))

                ' Same coefficient as the other cases, with joistWidth as the width. A zero
                ' joistWidth gives Infinity or NaN.
                coefficients(1) = 2 * (2 * beamShear + 3 * beamMoment / spanLength) / (joistWidth * spanLength * 10 ^ 4)
                results(5) = coefficients(1)

        End Select


    End Sub


#End Region

#End Region



End Class
