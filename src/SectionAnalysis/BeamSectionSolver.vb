Imports GARBETIA
Imports Formatting

Namespace Global.SectionAnalysis
    ''' <summary>
    ''' Both solvers read geometry, bars and actions from values(1..) and write outputs to results,
    ''' with results(0) as the error code. Bars use eight slots, and index 0 of every bar array is
    ''' left unused.
    ''' </summary>
    Module BeamSectionSolver
        '******************* RESISTENZA A TAGLIO ******************************************
        Public Sub SolveCompositeSection(ByRef values() As Double, ByRef results() As Double)

            ' values: 1 bottom width, 2 web width, 3 top width, 4 height, 5 bottom flange
            ' thickness, 6 top flange thickness, odd 7..21 bar areas, even 8..22 bar ordinates
            ' from the bottom, 23 moment, 24 axialForce, 25 shear. results: 1..3 neutral axis (or
            ' -1) and edge stresses, 4..11 bar stresses by slot, 12 and 13 extremes,
            ' 14 largest shear flow, 15 mean stress, so results must reach index 15. Error codes:
            ' 1 geometry, 4 negative bar area, 2 no steel, 3 bar too near an edge. The checks run
            ' in that order and the first failure wins.
            Dim i As Integer
            ' dummyIndex and temp receive FindMaximum outputs that are discarded; temp is also
            ' reused when swapping ordinates.
            Dim dummyIndex As Short
            Dim temp As Double

            Dim height, bottomWidth, webWidth, topWidth, bottomThickness, topThickness As Double
            Dim barArea(8), barPos(8), barStress(8) As Double

            Dim concreteArea, concreteStatic, concreteCentroid As Double
            Dim totalBarArea, barStatic, barCentroid, barInertia As Double
            Dim homogArea, homogStatic, homogCentroid, homogInertia As Double
            Dim barKernLower, barKernUpper, homogKernLower, homogKernUpper As Double

            Dim moment, axialForce, shear As Double
            Dim rotated As Boolean

            Dim reactingStatic, reactingInertia, reducedInertia, reactingCentroid As Double
            Dim edgeStress As Double
            Dim lowerBound, upperBound, midPoint, neutralAxis, ordinate As Double

            Dim shearLower, shearWeb, shearUpper As Double

            Dim lowerFlow(31), webFlow(31), upperFlow(31) As Double

            ' Index 0 is not cleared here; it is written by the first failing check or set to 0
            ' once all checks pass.
            For i = 1 To UBound(results)
                results(i) = 0
            Next i


            moment = values(23)      'Momento
            axialForce = values(24)      'Sforzo normale
            shear = values(25)    'Taglio

            bottomWidth = values(1)
            webWidth = values(2)        'spessore
            topWidth = values(3)        'Bc
            height = values(4)
            bottomThickness = values(5) 'ts
            topThickness = values(6)
            barArea(1) = values(7)    'Area barra 1
            barArea(2) = values(9)
            barArea(3) = values(11)
            barArea(4) = values(13)
            barArea(5) = values(15)
            barArea(6) = values(17)
            barArea(7) = values(19)
            barArea(8) = values(21)
            barPos(1) = values(8)    'Distanza barra 1 dal lato inferiore
            barPos(2) = values(10)
            barPos(3) = values(12)
            barPos(4) = values(14)
            barPos(5) = values(16)
            barPos(6) = values(18)
            barPos(7) = values(20)
            barPos(8) = values(22)


            '************************ CONTROLLO DATI ***********************************
            If (height <= 0) Then
                'ERRORE: ALTEZZA DELLA SEZIONE INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If
            If (bottomWidth <= 0) Then
                'ERRORE: BASE DELLA SEZIONE INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If
            If (topWidth <= 0) Then
                'AREA CALCESTRUZZO INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If

            If (webWidth <= 0) Then
                'AREA CALCESTRUZZO INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If

            If (bottomThickness < 0) Then
                'AREA CALCESTRUZZO INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If
            If (topThickness < 0) Then
                'AREA CALCESTRUZZO INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If
            ' The flanges must leave a web of positive height: height 50 with flanges 10 and 10
            ' leaves 30, while 25 and 25 is rejected.
            If height <= bottomThickness + topThickness Then
                'AREA CALCESTRUZZO INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If
            If barPos(1) < 0 Or barPos(2) < 0 Or barPos(3) < 0 Or barPos(4) < 0 Or
               barPos(5) < 0 Or barPos(6) < 0 Or barPos(7) < 0 Or barPos(8) < 0 Then
                'AREA ACCIAO INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If

            If (barArea(1) < 0 Or barArea(2) < 0 Or barArea(3) < 0 Or barArea(4) < 0 Or
                barArea(5) < 0 Or barArea(6) < 0 Or barArea(7) < 0 Or barArea(8) < 0) Then
                'COPRIFERRO INCONSISTENTE
                results(0) = 4
                Exit Sub
            End If
            If (barArea(1) + barArea(2) + barArea(3) + barArea(4) + barArea(5) + barArea(6) + barArea(7) + barArea(8)) <= 0 Then
                'ARMATURA NULLA PER LA GEOMETRIA DI CALCOLO
                results(0) = 2
                Exit Sub
            End If

            If (barPos(1) > height - 2 Or barPos(2) > height - 2 Or barPos(3) > height - 2 Or barPos(4) > height - 2 Or
                barPos(5) > height - 2 Or barPos(6) > height - 2 Or barPos(7) > height - 2 Or barPos(8) > height - 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If

            ' Bars need at least 2 units from either edge. Ordinate 0 is let through because it
            ' marks an unused slot, so a loaded bar at exactly 0 also passes.
            If ((barPos(1) <> 0 And barPos(1) < 2) Or (barPos(2) <> 0 And barPos(2) < 2) Or (barPos(3) <> 0 And barPos(3) < 2) Or
                (barPos(4) <> 0 And barPos(4) < 2) Or (barPos(5) <> 0 And barPos(5) < 2) Or (barPos(6) <> 0 And barPos(6) < 2) Or
                (barPos(7) <> 0 And barPos(7) < 2) Or (barPos(8) <> 0 And barPos(8) < 2)) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If

            '**************************************************************************
            results(0) = 0
            ' Zero-area slots get ordinate 0; every area-weighted sum ignores them either way.
            For i = 1 To 8
                If (barArea(i) = 0) Then
                    barPos(i) = 0
                End If
            Next i

            '******************* CALCOLO SEMPLIFICATO *********************************
            If (moment = 0 And axialForce = 0 And shear = 0) Then
                ' Returns with results(0) = 0; results(15) is already 0 from the clearing loop.
                results(1) = 0
                results(2) = 0
                results(3) = 0
                results(4) = 0
                results(5) = 0
                results(6) = 0
                results(7) = 0
                results(8) = 0
                results(9) = 0
                results(10) = 0
                results(11) = 0
                results(12) = 0
                results(13) = 0
                results(14) = 0
                Exit Sub
            End If

            ' A moment with no axial force is pure bending, which the branches below take as an axial
            ' force of 1 (as ELST_2_VerSezQ does); with 0 every stress came out 0.
            If axialForce = 0 Then axialForce = 1

            '******************* VALORI GENERALI **************************************
            concreteStatic = bottomWidth * height ^ 2 / 2 - (bottomWidth - webWidth) * (height - bottomThickness - topThickness) * (height - topThickness + bottomThickness) / 2 - (bottomWidth - topWidth) * topThickness * (height - topThickness / 2)

            ' concreteStatic above and this area both start from a full bottomWidth by height
            ' rectangle, subtract the voids beside the web, and subtract the width difference in
            ' the top flange; a top wider than the bottom makes that last term add. Example:
            ' bottom 40, web 20, top 60, height 50, flanges 10 and 10 give area 2000 - 600 + 200 =
            ' 1600, static moment 50000 - 15000 + 9000 = 44000, and centroid 27.5.
            concreteArea = bottomWidth * height - (bottomWidth - webWidth) * (height - topThickness - bottomThickness) - (bottomWidth - topWidth) * topThickness

            '***************** CALCOLO COORDINATA X NEUTRA ****************************
            concreteCentroid = concreteStatic / concreteArea
            '***************** CALCOLO COORDINATA Y NEUTRA ****************************
            totalBarArea = 0
            For i = 1 To 8
                totalBarArea = totalBarArea + barArea(i)
            Next i
            barStatic = 0
            For i = 1 To 8
                barStatic = barStatic + barArea(i) * barPos(i)
            Next i
            ' totalBarArea is positive here because negative areas and a zero total were rejected
            ' above.
            barCentroid = barStatic / totalBarArea
            '***************** CALCOLO MOMENTO INERZIA ********************************
            barInertia = 0
            For i = 1 To 8
                barInertia = barInertia + barArea(i) * (barPos(i) - barCentroid) ^ 2
            Next i
            barKernLower = barInertia / (totalBarArea * (height - barCentroid))
            barKernUpper = barInertia / (totalBarArea * barCentroid)
            '**************************************************************************
            homogStatic = concreteStatic + NumberFormatter.ModularRatio * barStatic
            homogArea = concreteArea + NumberFormatter.ModularRatio * totalBarArea
            '**************************************************************************
            homogCentroid = homogStatic / homogArea
            '****************** CALCOLO PER TAGLIO *****************************
            homogInertia = bottomWidth * bottomThickness ^ 3 / 3 + topWidth * (height - bottomThickness) ^ 3 / 3 - (topWidth - webWidth) * (height - topThickness - bottomThickness) ^ 3 / 3 + NumberFormatter.ModularRatio * barInertia +
                 NumberFormatter.ModularRatio * totalBarArea * (barCentroid - bottomThickness) ^ 2 - homogArea * (homogCentroid - bottomThickness) ^ 2
            ' homogInertia above is first taken about the line y = bottomThickness. Below that
            ' line is the bottom flange, bottomWidth * bottomThickness^3 / 3. Above it is a full
            ' topWidth block minus the voids beside the web, and the steel enters through
            ' barInertia plus its own parallel-axis term. Subtracting homogArea * (homogCentroid -
            ' bottomThickness)^2 then moves the total to the homogenized centroid.
            homogKernLower = homogInertia / (homogArea * (height - homogCentroid))
            homogKernUpper = homogInertia / (homogArea * homogCentroid)

            '*********************************************************************
            ' asse neutro al di sotto della sezione
            '*********************************************************************
            If (axialForce > 0 And moment / axialForce - (barCentroid - concreteCentroid) >= (-barKernLower) And moment / axialForce - (barCentroid - concreteCentroid) <= barKernUpper) Then

                ' Whole bar group on one side: the eccentricity measured from the bar centroid,
                ' moment / axialForce - (barCentroid - concreteCentroid), lies within
                ' [-barKernLower, barKernUpper]. Only the bars resist here, so the edge stresses
                ' results(2), results(3) and the mean stress results(15) are 0. results(1) = -1
                ' marks a neutral axis outside the section.
                results(1) = -1        ' Asse x sempre considerato, solo y nullo
                results(2) = 0
                results(3) = 0
                results(15) = 0

                For i = 1 To 8
                    ' Both arms evaluate the same line, axialForce / totalBarArea + k * (barPos -
                    ' barCentroid), because -k * (barCentroid - y) equals k * (y - barCentroid);
                    ' the comparison never changes the value. Slots with zero area report 0.
                    If (barPos(i) <= barCentroid) Then
                        If (barArea(i) <> 0) Then
                            results(i + 3) = axialForce / totalBarArea - axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (barCentroid - barPos(i))
                        Else
                            results(i + 3) = 0
                        End If
                    Else
                        If (barArea(i) <> 0) Then
                            results(i + 3) = axialForce / totalBarArea + axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (barPos(i) - barCentroid)
                        Else
                            results(i + 3) = 0
                        End If
                    End If
                Next i
                '-----------------
                If (NumberFormatter.MinValue(barPos, 0, 0) <= homogCentroid) Then
                    ' Stress at the ordinate returned by NumberFormatter.MinValue(barPos, 0, 0);
                    ' both arms give the same value. This branch returns before ExtremeValues, so
                    ' results(12) and results(13) are set only here.
                    results(12) = axialForce / totalBarArea - axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (barCentroid - NumberFormatter.MinValue(barPos, 0, 0))
                Else
                    results(12) = axialForce / totalBarArea + axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (NumberFormatter.MinValue(barPos, 0, 0) - barCentroid)
                End If
                '-------------
                If (NumberFormatter.MaxValue(barPos) <= homogCentroid) Then
                    results(13) = axialForce / totalBarArea - axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (barCentroid - NumberFormatter.MaxValue(barPos))
                Else
                    results(13) = axialForce / totalBarArea + axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (NumberFormatter.MaxValue(barPos) - barCentroid)
                End If

                '----------------- calcolo tagli ----------------------------------
                If (shear <> 0) Then
                    ' Each part is sampled at 31 evenly spaced ordinates with both ends included;
                    ' bottomThickness 10 gives 0, 0.333..., 10. Each flow is -shear times the
                    ' static moment below the ordinate, over the inertia times the width of the
                    ' part being sampled. In this branch only bars enter, through BarsStaticMoment
                    ' and barInertia, to match the bar-only stresses above.
                    For i = 1 To 31
                        ordinate = bottomThickness * (i - 1) / 30
                        lowerFlow(i) = -shear * BarsStaticMoment(barCentroid, ordinate, barArea, barPos) / (barInertia * bottomWidth)
                    Next i
                    For i = 1 To 31
                        ordinate = bottomThickness + (height - bottomThickness - topThickness) * (i - 1) / 30
                        webFlow(i) = -shear * BarsStaticMoment(barCentroid, ordinate, barArea, barPos) / (barInertia * webWidth)
                    Next i
                    For i = 1 To 31
                        ordinate = height - topThickness + topThickness * (i - 1) / 30
                        upperFlow(i) = -shear * BarsStaticMoment(barCentroid, ordinate, barArea, barPos) / (barInertia * topWidth)
                    Next i
                    Call NumberFormatter.FindMaximum(lowerFlow, 30, shearLower, temp, dummyIndex, dummyIndex)
                    Call NumberFormatter.FindMaximum(webFlow, 30, shearWeb, temp, dummyIndex, dummyIndex)
                    Call NumberFormatter.FindMaximum(upperFlow, 30, shearUpper, temp, dummyIndex, dummyIndex)
                    ' On ties the bottom flange wins, then the web.
                    If (shearLower >= shearWeb And shearLower >= shearUpper) Then
                        results(14) = shearLower
                        Exit Sub
                    End If
                    If (shearWeb >= shearUpper) Then
                        results(14) = shearWeb
                        Exit Sub
                    End If
                    results(14) = shearUpper
                    Exit Sub
                Else
                    results(14) = 0
                    Exit Sub
                End If
            End If

            '*********************************************************************
            ' asse neutro al di sopra della sezione
            '*********************************************************************
            If (axialForce < 0 And moment / axialForce - (homogCentroid - concreteCentroid) >= (-homogKernLower) And moment / axialForce - (homogCentroid - concreteCentroid) <= homogKernUpper) Then
                ' Whole homogenized section reacting, with the eccentricity inside the homogenized
                ' kern. results(2) is the stress at the bottom edge (distance homogCentroid below
                ' the centroid), results(3) is the stress at the top edge, and results(15) is the
                ' mean stress axialForce / homogArea. Steel stresses are these concrete stresses
                ' times ModularRatio.
                results(1) = -1        ' Asse x sempre considerato, solo y nullo
                results(2) = axialForce / homogArea - axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * homogCentroid  'distanza y1X
                results(3) = axialForce / homogArea + axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (height - homogCentroid)  'distanza y2X
                results(15) = axialForce / homogArea
                For i = 1 To 8
                    If (barPos(i) <= homogCentroid) Then
                        If (barArea(i) <> 0) Then
                            results(i + 3) = NumberFormatter.ModularRatio * (axialForce / homogArea - axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (homogCentroid - barPos(i)))
                        Else
                            results(i + 3) = 0
                        End If
                    Else
                        If (barArea(i) <> 0) Then
                            results(i + 3) = NumberFormatter.ModularRatio * (axialForce / homogArea + axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (barPos(i) - homogCentroid))
                        Else
                            results(i + 3) = 0
                        End If
                    End If
                Next i
                '----------------------
                If (NumberFormatter.MinValue(barPos, 0, 0) <= homogCentroid) Then
                    results(12) = NumberFormatter.ModularRatio * (axialForce / homogArea - axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (homogCentroid - NumberFormatter.MinValue(barPos, 0, 0)))
                Else
                    results(12) = NumberFormatter.ModularRatio * (axialForce / homogArea + axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (NumberFormatter.MinValue(barPos, 0, 0) - homogCentroid))
                End If
                '----------------------
                If (NumberFormatter.MaxValue(barPos) <= homogCentroid) Then
                    results(13) = NumberFormatter.ModularRatio * (axialForce / homogArea - axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (homogCentroid - NumberFormatter.MaxValue(barPos)))
                Else
                    results(13) = NumberFormatter.ModularRatio * (axialForce / homogArea + axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (NumberFormatter.MaxValue(barPos) - homogCentroid))
                End If
                '-------------

                '----------------- calcolo tagli ----------------------------------
                If (shear <> 0) Then
                    ' Same sampling as the bar-only branch, but the static moment includes
                    ' concrete and transformed bars and is divided by homogInertia.
                    For i = 1 To 31
                        ordinate = bottomThickness * (i - 1) / 30
                        lowerFlow(i) = -shear * ShearStaticMoment(homogCentroid, ordinate, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) / (homogInertia * bottomWidth)
                    Next i
                    For i = 1 To 31
                        ordinate = bottomThickness + (height - bottomThickness - topThickness) * (i - 1) / 30
                        webFlow(i) = -shear * ShearStaticMoment(homogCentroid, ordinate, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) / (homogInertia * webWidth)
                    Next i
                    For i = 1 To 31
                        ordinate = height - topThickness + topThickness * (i - 1) / 30
                        upperFlow(i) = -shear * ShearStaticMoment(homogCentroid, ordinate, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) / (homogInertia * topWidth)
                    Next i
                    Call NumberFormatter.FindMaximum(lowerFlow, 30, shearLower, temp, dummyIndex, dummyIndex)
                    Call NumberFormatter.FindMaximum(webFlow, 30, shearWeb, temp, dummyIndex, dummyIndex)
                    Call NumberFormatter.FindMaximum(upperFlow, 30, shearUpper, temp, dummyIndex, dummyIndex)
                    If (shearLower >= shearWeb And shearLower >= shearUpper) Then
                        results(14) = shearLower
                        Exit Sub
                    End If
                    If (shearWeb >= shearUpper) Then
                        results(14) = shearWeb
                        Exit Sub
                    End If
                    results(14) = shearUpper
                    Exit Sub
                Else
                    results(14) = 0
                    Exit Sub
                End If
            End If

            '*********************************************************************
            ' asse neutro intersecante la sezione
            '*********************************************************************
            ' calcolo coefficiente teta per rotazione del sistema di riferimento
            ' pari a zero se il centroide è individuato da xG, pari a 180 gradi se
            ' individuato da xG - hG
            '--------------------------------------------------------- rotazione
            'Momento asse y
            '-----
            'calcolo delle distanze dal centroide della sezione non reagente
            '-----
            rotated = False
            ' Large-eccentricity compression: the section is flipped upside down, so the solver
            ' below always grows the reacting zone upward from the bottom edge. The flanges swap,
            ' slot i trades places with slot 9 - i and its ordinate becomes height - y, and moment
            ' changes sign. For example, with height 50, a bar at 5 in slot 1 ends up in slot 8 at
            ' 45. Concrete, bar and homogenized totals are then recomputed for the flipped shape;
            ' barInertia, homogInertia and the kern values keep their unflipped values.
            If (axialForce < 0 And moment / axialForce - (homogCentroid - concreteCentroid) > homogKernUpper) Then
                rotated = True
                'rotazione
                Call NumberFormatter.Swap(topWidth, bottomWidth)
                Call NumberFormatter.Swap(topThickness, bottomThickness)
                For i = 1 To 4
                    Call NumberFormatter.Swap(barArea(i), barArea(8 - i + 1))
                    temp = barPos(i)
                    barPos(i) = height - barPos(8 - i + 1)
                    barPos(8 - i + 1) = height - temp
                Next i
                moment = -moment
                '-------------------------
                concreteStatic = bottomWidth * height ^ 2 / 2 - (bottomWidth - webWidth) * (height - bottomThickness - topThickness) * (height - topThickness + bottomThickness) / 2 - (bottomWidth - topWidth) * topThickness * (height - topThickness / 2)
                concreteArea = bottomWidth * height - (bottomWidth - webWidth) * (height - topThickness - bottomThickness) - (bottomWidth - topWidth) * topThickness
                '***************** CALCOLO COORDINATA X NEUTRA ****************************
                concreteCentroid = concreteStatic / concreteArea
                '***************** CALCOLO COORDINATA Y NEUTRA ****************************
                totalBarArea = 0
                barStatic = 0
                For i = 1 To 8
                    totalBarArea = totalBarArea + barArea(i)
                    barStatic = barStatic + barArea(i) * barPos(i)
                Next i
                barCentroid = barStatic / totalBarArea
                '---------------------------------------------
                homogStatic = concreteStatic + NumberFormatter.ModularRatio * barStatic
                homogArea = concreteArea + NumberFormatter.ModularRatio * totalBarArea
                '---------------------------
                homogCentroid = homogStatic / homogArea
                '---------------------------
            End If
            '-----
            'calcolo delle distanze complementari dal centroide della sezione reagente
            '-----
            If (axialForce > 0 And moment / axialForce - (barCentroid - concreteCentroid) < (-barKernLower)) Then
                ' Same flip, here for tension with an eccentricity beyond the lower bar kern. This
                ' test needs axialForce > 0 and the flip above needs axialForce < 0, so at most one
                ' flip runs.
                rotated = True
                'rotazione
                Call NumberFormatter.Swap(topWidth, bottomWidth)
                Call NumberFormatter.Swap(topThickness, bottomThickness)
                For i = 1 To 4
                    Call NumberFormatter.Swap(barArea(i), barArea(8 - i + 1))
                    temp = barPos(i)
                    barPos(i) = height - barPos(8 - i + 1)
                    barPos(8 - i + 1) = height - temp
                Next i
                moment = -moment
                '-------------------------
                concreteStatic = bottomWidth * height ^ 2 / 2 - (bottomWidth - webWidth) * (height - bottomThickness - topThickness) * (height - topThickness + bottomThickness) / 2 - (bottomWidth - topWidth) * topThickness * (height - topThickness / 2)
                concreteArea = bottomWidth * height - (bottomWidth - webWidth) * (height - topThickness - bottomThickness) - (bottomWidth - topWidth) * topThickness
                '***************** CALCOLO COORDINATA X NEUTRA ****************************
                concreteCentroid = concreteStatic / concreteArea
                '***************** CALCOLO COORDINATA Y NEUTRA ****************************
                totalBarArea = 0
                barStatic = 0
                For i = 1 To 8
                    totalBarArea = totalBarArea + barArea(i)
                    barStatic = barStatic + barArea(i) * barPos(i)
                Next i
                barCentroid = barStatic / totalBarArea
                '---------------------------------------------
                homogStatic = concreteStatic + NumberFormatter.ModularRatio * barStatic
                homogArea = concreteArea + NumberFormatter.ModularRatio * totalBarArea
                '---------------------------
                homogCentroid = homogStatic / homogArea
            End If

            '******************** CERCO X ********************************************
            lowerBound = 0
            upperBound = height

            Do
                midPoint = (lowerBound + upperBound) / 2
                If ((moment / axialForce + concreteCentroid - midPoint) * ReactingStaticMoment(midPoint, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) -
                   BeamSectionSolver.ReactingInertia(midPoint, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) = 0 Or Math.Abs(upperBound - lowerBound) <= 0.0001) Then
                    neutralAxis = midPoint
                    Exit Do
                End If

                If ((moment / axialForce + concreteCentroid - midPoint) * ReactingStaticMoment(midPoint, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) -
                  BeamSectionSolver.ReactingInertia(midPoint, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos)) * ((moment / axialForce + concreteCentroid - lowerBound) * ReactingStaticMoment(lowerBound, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) -
                  BeamSectionSolver.ReactingInertia(lowerBound, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos)) > 0 Then
                    lowerBound = midPoint
                Else
                    upperBound = midPoint
                End If
            Loop

            '******************** CALCOLO CF ********************************************
            reactingStatic = ReactingStaticMoment(neutralAxis, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos)
            reactingInertia = BeamSectionSolver.ReactingInertia(neutralAxis, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos)

            '******************** CALCOLO YFG *******************************************
            If (Math.Abs(axialForce) <> 1) Then
                ' When axialForce is exactly 1 or -1, the edge stress and the bar stresses are
                ' scaled by moment and reactingInertia instead of axialForce and reactingStatic.
                ' results(15) is axialForce over the reacting area, including ModularRatio times all
                ' bar areas, and only non-positive values are kept.
                edgeStress = axialForce * (-neutralAxis) / reactingStatic
                results(15) = axialForce / ReactingArea(neutralAxis, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea)
                If (results(15) > 0) Then
                    results(15) = 0
                End If
            Else
                edgeStress = moment * (-neutralAxis) / reactingInertia
                results(15) = 0
            End If

            For i = 1 To 8
                If (barArea(i) <> 0) Then
                    If (Math.Abs(axialForce) <> 1) Then
                        ' Bar stress is linear in the distance from the neutral axis: it is zero
                        ' at y = neutralAxis, and bars on opposite sides have opposite signs.
                        results(3 + i) = NumberFormatter.ModularRatio * axialForce * (barPos(i) - neutralAxis) / reactingStatic
                        barStress(i) = results(3 + i)
                    Else
                        results(3 + i) = NumberFormatter.ModularRatio * moment * (barPos(i) - neutralAxis) / reactingInertia
                        barStress(i) = results(3 + i)
                    End If
                Else
                    results(3 + i) = 0
                    barStress(i) = results(3 + i)
                End If
            Next i
            '--------------------------------------------------------------
            reactingCentroid = neutralAxis + reactingStatic / (ReactingArea(neutralAxis, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea))
            ' reactingCentroid = neutralAxis + S / A. The parallel-axis step moves reactingInertia
            ' from the neutral-axis line to that point, so the shear flows below use the inertia
            ' about the reacting zone's own centroid.
            reducedInertia = reactingInertia - ReactingArea(neutralAxis, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea) * (neutralAxis - reactingCentroid) ^ 2

            '----------------- calcolo Cf x,y----------------------------------
            If (shear <> 0) Then
                ' The flows use PartialStaticMoment, where concrete beyond the neutral axis adds
                ' nothing, and reducedInertia about the reacting zone's centroid.
                For i = 1 To 31
                    ordinate = bottomThickness * (i - 1) / 30
                    lowerFlow(i) = -shear * PartialStaticMoment(neutralAxis, reactingCentroid, ordinate, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) / (reducedInertia * bottomWidth)
                Next i
                For i = 1 To 31
                    ordinate = bottomThickness + (height - bottomThickness - topThickness) * (i - 1) / 30
                    webFlow(i) = -shear * PartialStaticMoment(neutralAxis, reactingCentroid, ordinate, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) / (reducedInertia * webWidth)
                Next i
                For i = 1 To 31
                    ordinate = height - topThickness + topThickness * (i - 1) / 30
                    upperFlow(i) = -shear * PartialStaticMoment(neutralAxis, reactingCentroid, ordinate, bottomWidth, webWidth, topWidth, height, bottomThickness, topThickness, barArea, barPos) / (reducedInertia * topWidth)
                Next i
                Call NumberFormatter.FindMaximum(lowerFlow, 30, shearLower, temp, dummyIndex, dummyIndex)
                Call NumberFormatter.FindMaximum(webFlow, 30, shearWeb, temp, dummyIndex, dummyIndex)
                Call NumberFormatter.FindMaximum(upperFlow, 30, shearUpper, temp, dummyIndex, dummyIndex)
                If (shearLower >= shearWeb And shearLower >= shearUpper) Then
                    results(14) = shearLower
                ElseIf (shearWeb >= shearUpper) Then
                    results(14) = shearWeb
                Else
                    results(14) = shearUpper
                End If
            Else
                results(14) = 0
            End If

            '***********************************************
            ' ritorno in sezione
            '*************************************************
            If (rotated) Then
                ' Undoes the flip. Bar stresses in results 4..11 and in barStress are swapped
                ' pairwise (4 with 11 down to 7 with 8) and the ordinates are mirrored back, so
                ' every output follows the caller's slot order and bottom edge. This must run
                ' before ExtremeValues, which is given barPos and barStress and fills results(12)
                ' and results(13).
                For i = 1 To 4
                    Call NumberFormatter.Swap(results(3 + i), results(11 - i + 1))
                    Call NumberFormatter.Swap(barStress(i), barStress(8 - i + 1))
                    temp = barPos(i)
                    barPos(i) = height - barPos(8 - i + 1)
                    barPos(8 - i + 1) = height - temp
                Next i
            End If
            '*************************************************
            ' restituisce i parametri per la verifica di sezione
            '*************************************************
            NumberFormatter.ExtremeValues(barPos, barStress, results(12), results(13))

            ' After a flip, the depth found was measured from the original top, so height -
            ' neutralAxis turns it back into a distance from the bottom, and the edge stress is
            ' reported in results(3) instead of results(2).
            If (rotated) Then
                results(1) = height - neutralAxis
                results(2) = 0
                results(3) = edgeStress
            Else
                results(1) = neutralAxis
                results(2) = edgeStress
                results(3) = 0
            End If


        End Sub

        '******************** DOMINIO N-Mx ************************************************************
        '******************** RESISTENZA A VETTORE DI TAGLIO ********************************************
        Public Sub SolveAnnularSection(ByRef values() As Double, ByRef results() As Double)

            ' values: 1 diameter, 2 void diameter (0 for solid), 3 and 5 ring areas, 4 and 6 ring
            ' diameters, 7..22 bars as in the flanged case, 23 moment, 24 axialForce. shear is not
            ' read and stays 0. results: 0 error code (1 geometry, 3 ring or bar placement, 2 no
            ' steel), 1..3 neutral axis and edge stress, ring point stresses, 8..15 bar stresses, 16
            ' and 17 extremes. Ring stresses go to slots 2..5 in the bars-only branch and to 4..7
            ' otherwise.
            Dim i, count As Integer

            Dim diameter, innerDiameter As Double
            Dim ringArea(2), ringDiameter(2), barArea(8), barPos(8) As Double

            Dim concreteArea, concreteStatic, concreteCentroid As Double
            Dim totalBarArea, barStatic, barCentroid, barInertia As Double
            Dim homogArea, homogStatic, homogCentroid, homogInertia As Double
            Dim barKernLower, barKernUpper, homogKernLower, homogKernUpper As Double

            Dim moment, axialForce, shear As Double
            Dim rotated As Boolean
            Dim temp As Double

            Dim lowerBound, upperBound, midAngle, neutralAxis As Double
            Dim reactingStatic, reactingInertia, edgeStress As Double

            Dim stresses(12), ordinates(12) As Double

            For i = 1 To UBound(results)
                results(i) = 0
            Next i

            '----------------------------- DATI GEOMETRIA SEZIONE --------------------------------
            diameter = values(1)         'Diametro
            ' Used as the diameter of the central void in the area and inertia formulas.
            innerDiameter = values(2)    'Spessore cella
            ringArea(1) = values(3)      'Area cella 1
            ' Diameter of the circle on which ring 1's area is spread; ring 2 is read the same
            ' way.
            ringDiameter(1) = values(4)  'Area barra 1
            ringArea(2) = values(5)      'Area cella 2
            ringDiameter(2) = values(6)  'Area barra 2
            barArea(1) = values(7)       'Area barra 1
            barPos(1) = values(8)        'Distanza barra 1 dal lato inferiore
            barArea(2) = values(9)
            barPos(2) = values(10)
            barArea(3) = values(11)
            barPos(3) = values(12)
            barArea(4) = values(13)
            barPos(4) = values(14)
            barArea(5) = values(15)
            barPos(5) = values(16)
            barArea(6) = values(17)
            barPos(6) = values(18)
            barArea(7) = values(19)
            barPos(7) = values(20)
            barArea(8) = values(21)
            barPos(8) = values(22)
            moment = values(23)      'Momento
            axialForce = values(24)      'Sforzo normale

            '************************ CONTROLLO DATI ***********************************
            If (diameter <= 0) Then
                'ERRORE: DIAMETRO DELLA SEZIONE INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If
            If (innerDiameter < 0) Then
                'ERRORE: SPESSORE DELLA SEZIONE INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If
            If (diameter <= innerDiameter) Then
                'ERRORE: DIAMETRO DELLA SEZIONE INCONSISTENTE
                results(0) = 1
                Exit Sub
            End If

            '     controlli su armature trasversali
            If (ringDiameter(1) < 0) Then
                ' Rings need 0 <= ring diameter <= diameter - 2, at least 1 unit inside the outer
                ' face. This is checked even for rings with zero area.
                results(0) = 3
                Exit Sub
            End If
            If (ringDiameter(2) < 0) Then
                results(0) = 3
                Exit Sub
            End If
            If ringDiameter(1) > diameter - 2 Then
                results(0) = 3
                Exit Sub
            End If
            If ringDiameter(2) > diameter - 2 Then
                results(0) = 3
                Exit Sub
            End If
            ' Bars with area must lie within [2, diameter - 2]; zero-area slots skip these tests.
            If (barArea(1) <> 0 And barPos(1) < 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(2) <> 0 And barPos(2) < 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(3) <> 0 And barPos(3) < 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(4) <> 0 And barPos(4) < 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(5) <> 0 And barPos(5) < 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(6) <> 0 And barPos(6) < 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(7) <> 0 And barPos(7) < 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(8) <> 0 And barPos(8) < 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(1) <> 0 And barPos(1) > diameter - 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(2) <> 0 And barPos(2) > diameter - 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(3) <> 0 And barPos(3) > diameter - 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(4) <> 0 And barPos(4) > diameter - 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(5) <> 0 And barPos(5) > diameter - 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(6) <> 0 And barPos(6) > diameter - 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(7) <> 0 And barPos(7) > diameter - 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (barArea(8) <> 0 And barPos(8) > diameter - 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            ' With a void and a used ring, the ring diameter must be at least innerDiameter + 2.
            If (ringArea(1) <> 0 And innerDiameter <> 0 And ringDiameter(1) < innerDiameter + 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            If (ringArea(2) <> 0 And innerDiameter <> 0 And ringDiameter(2) < innerDiameter + 2) Then
                'BARRE D'ANGOLO NON IN SEZIONE
                results(0) = 3
                Exit Sub
            End If
            ' Only the total is tested here; single negative bar areas are not rejected.
            If (barArea(1) + barArea(2) + barArea(3) + barArea(4) + barArea(5) + barArea(6) + barArea(7) + barArea(8) + ringArea(1) + ringArea(2)) <= 0 Then
                'ARMATURA NULLA PER LA GEOMETRIA DI CALCOLO
                results(0) = 2
                Exit Sub
            End If
            '*********************** CALCOLO SEMPLIFICATO *****************************************
            '**************************************************************************
            results(0) = 0
            For i = 1 To 8
                If barArea(i) = 0 Then
                    barPos(i) = 0
                End If
            Next i
            'calcolo delle sollecitazioni dovute a momento, sforzo normale, taglio se = 0
            If (moment = 0 And axialForce = 0 And shear = 0) Then
                ' Results 1..19 are zeroed, so results must reach index 19.
                For i = 1 To 19
                    results(i) = 0
                Next i
                Exit Sub
            End If

            ' A moment with no axial force is pure bending, which the branches below take as an axial
            ' force of 1 (as ELST_2_VerSezQ does); with 0 every stress came out 0.
            If axialForce = 0 Then axialForce = 1

            '******************** VALORI GENERALI **************************************
            concreteArea = (Math.PI * (diameter ^ 2 - innerDiameter ^ 2)) / 4
            ' Ring area and centroid: D 60 and void 40 give 500 * pi, about 1570.8, with the
            ' centroid at 30 whatever the void.
            concreteStatic = (concreteArea * diameter / 2)
            concreteCentroid = concreteStatic / concreteArea

            totalBarArea = ringArea(1) + ringArea(2)
            ' The rings are centred, so their whole area acts at D / 2.
            barStatic = ((ringArea(1) + ringArea(2)) * diameter / 2)
            For i = 1 To 8
                totalBarArea = totalBarArea + barArea(i)
                barStatic = barStatic + barArea(i) * barPos(i)
            Next i
            barCentroid = barStatic / totalBarArea

            '***************** CALCOLO MOMENTO DI INERZIA ****************************
            barInertia = 0
            For i = 1 To 8
                barInertia = barInertia + barArea(i) * (barPos(i) - barCentroid) ^ 2
            Next i
            ' Each ring about its own diameter, taken as a thin ring: A * r^2 / 2 = A * dr^2 / 8.
            ' Area 10 on a diameter of 40 gives 2000.
            barInertia = barInertia + ringArea(1) * (ringDiameter(1) ^ 2) / 8 + ringArea(2) * (ringDiameter(2) ^ 2) / 8
            barInertia = barInertia + ringArea(1) * (diameter / 2 - barCentroid) ^ 2 + ringArea(2) * (diameter / 2 - barCentroid) ^ 2
            barKernLower = barInertia / (totalBarArea * (diameter - barCentroid))
            barKernUpper = barInertia / (totalBarArea * barCentroid)

            '**************************************************************************
            homogStatic = concreteStatic + NumberFormatter.ModularRatio * barStatic
            homogArea = concreteArea + NumberFormatter.ModularRatio * totalBarArea
            homogCentroid = homogStatic / homogArea
            '****************** CALCOLO PER TAGLIO *****************************
            homogInertia = (Math.PI * (diameter ^ 4 - innerDiameter ^ 4)) / 64 + concreteArea * (homogCentroid - concreteCentroid) ^ 2
            ' pi * (D^4 - d^4) / 64 above is the void-ring term; the shifts bring concrete and
            ' steel to the homogenized centroid.
            homogInertia = homogInertia + NumberFormatter.ModularRatio * barInertia + NumberFormatter.ModularRatio * totalBarArea * (homogCentroid - barCentroid) ^ 2
            '-------------------
            homogKernLower = homogInertia / (homogArea * (diameter - homogCentroid))
            homogKernUpper = homogInertia / (homogArea * (homogCentroid))

            '*********************************************************************
            ' asse neutro al di sotto della sezione
            '*********************************************************************
            If (axialForce > 0 And (moment / axialForce - (barCentroid - concreteCentroid)) >= (-barKernLower) And (moment / axialForce - (barCentroid - concreteCentroid)) <= barKernUpper) Then
                ' Bars-only branch as in the flanged case. Each used ring reports stresses at its
                ' lowest and highest points, (D - dr) / 2 and (D + dr) / 2, in slots 2i and 2i +
                ' 1; ring 1 writes over the zeros just put in 2 and 3.
                results(1) = -1        ' Asse x sempre considerato, solo y nullo
                'ritorno al centroide della sezione piena
                results(2) = 0
                results(3) = 0
                For i = 1 To 8
                    If (barPos(i) <= barCentroid) Then
                        If (barArea(i) <> 0) Then
                            results(i + 7) = axialForce / totalBarArea - axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (barCentroid - barPos(i))
                        Else
                            results(i + 7) = 0
                        End If
                    Else
                        If (barArea(i) <> 0) Then
                            results(i + 7) = axialForce / totalBarArea + axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (barPos(i) - barCentroid)
                        Else
                            results(i + 7) = 0
                        End If
                    End If
                Next i
                '-------------------
                For i = 1 To 2
                    If (ringArea(i) <> 0) Then
                        If ((diameter / 2 - ringDiameter(i) / 2) <= barCentroid) Then
                            results((2 * i)) = axialForce / totalBarArea - axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (barCentroid - (diameter / 2 - ringDiameter(i) / 2))
                        Else
                            results((2 * i)) = axialForce / totalBarArea + axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * ((diameter / 2 - ringDiameter(i) / 2) - barCentroid)
                        End If
                        If ((diameter / 2 + ringDiameter(i) / 2) <= barCentroid) Then
                            results((2 * i) + 1) = axialForce / totalBarArea - axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * (barCentroid - (diameter / 2 + ringDiameter(i) / 2))
                        Else
                            results((2 * i) + 1) = axialForce / totalBarArea + axialForce * (moment / axialForce - (barCentroid - concreteCentroid)) / barInertia * ((diameter / 2 + ringDiameter(i) / 2) - barCentroid)
                        End If
                    Else
                        results((2 * i)) = 0
                        results((2 * i) + 1) = 0
                    End If
                Next i
                '-------------------
                'N queste sollecitazioni si e' imposto, per semplicita', L2 lunghezza unitaria
                'ne segue che :
                'Omega11,vj coincide col rapporto Ajrj/Aj*L2
                'Omega22,vj coincide col momento statico tra le sollecitazioni S1j e S2j (* Li/(L2^2))
                'Omega11,vj coincide col momento statico tra le sollecitazioni S1j e S1j (* Li/(L2^2))
                '-------------------

                ' l'asse x rimane sempre a 0, la y corrisponde al numero X1,2,3 ma non posso saperlo con certezza,
                ' posso solo calcolare i tagli di riferimento, per cui ricavo i 3 max sui tagli calcolati e metto
                ' ord v temp quest'x x calcolarmelo piu' facilmente
                For i = 1 To 12
                    ' stresses holds at most 12 entries, eight bars plus two points for each of
                    ' two rings, so count never passes its bound. Unfilled slots stay 0.
                    stresses(i) = 0
                Next i

                count = 0
                For i = 1 To 8
                    If (results(i + 7) > 0) Then
                        count = count + 1
                        stresses(count) = results(i + 7)
                    End If
                Next i

                For i = 1 To 2
                    If (results((2 * i)) > 0) Then
                        count = count + 1
                        stresses(count) = results((2 * i))
                    End If
                    If (results((2 * i) + 1) > 0) Then
                        count = count + 1
                        stresses(count) = results((2 * i) + 1)
                    End If
                Next i
                results(16) = NumberFormatter.MaxValue(stresses)

                ' faccio la stessa cosa ma x i tagli negativi cosi' posso calcolare correttamente Cf^x
                ' y = valore modulo piu' grande
                For i = 1 To 12
                    stresses(i) = 0
                Next i

                count = 0
                For i = 1 To 8
                    If (results(i + 7) <= 0) Then
                        count = count + 1
                        stresses(count) = results(i + 7)
                    End If
                Next i

                For i = 1 To 2
                    If (results((2 * i)) <= 0) Then
                        count = count + 1
                        stresses(count) = results((2 * i))
                    End If
                    If (results((2 * i) + 1) <= 0) Then
                        count = count + 1
                        stresses(count) = results((2 * i) + 1)
                    End If
                Next i

                results(17) = NumberFormatter.MinValue(stresses, 0, 0)
                Exit Sub
            End If

            '*********************************************************************
            ' asse neutro al di sopra della sezione
            '*********************************************************************
            If (axialForce < 0 And (moment / axialForce - (homogCentroid - concreteCentroid)) >= (-homogKernLower) And (moment / axialForce - (homogCentroid - concreteCentroid)) <= homogKernUpper) Then
                ' Here results(2) and results(3) are edge stresses, and the rings use slots 4..7.
                results(1) = -1        ' Asse x sempre considerato, solo y nullo
                results(2) = axialForce / homogArea - axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * homogCentroid  'distanza y1X
                results(3) = axialForce / homogArea + axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (diameter - homogCentroid)  'distanza y2X
                For i = 1 To 8
                    If (barPos(i) <= homogCentroid) Then
                        If (barArea(i) <> 0) Then
                            results(i + 7) = NumberFormatter.ModularRatio * (axialForce / homogArea - axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (homogCentroid - barPos(i)))
                        Else
                            results(i + 7) = 0
                        End If
                    Else
                        If (barArea(i) <> 0) Then
                            results(i + 7) = NumberFormatter.ModularRatio * (axialForce / homogArea + axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (barPos(i) - homogCentroid))
                        Else
                            results(i + 7) = 0
                        End If
                    End If
                Next i
                '-------------------
                For i = 1 To 2
                    If (ringArea(i) <> 0) Then
                        If ((diameter / 2 - ringDiameter(i) / 2) <= barCentroid) Then
                            results((2 + 2 * i)) = NumberFormatter.ModularRatio * (axialForce / homogArea - axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (homogCentroid - (diameter / 2 - ringDiameter(i) / 2)))
                        Else
                            results((2 + 2 * i)) = NumberFormatter.ModularRatio * (axialForce / homogArea + axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * ((diameter / 2 - ringDiameter(i) / 2) - homogCentroid))
                        End If
                        If ((diameter / 2 + ringDiameter(i) / 2) <= barCentroid) Then
                            results((2 + 2 * i) + 1) = NumberFormatter.ModularRatio * (axialForce / homogArea - axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * (homogCentroid - (diameter / 2 + ringDiameter(i) / 2)))
                        Else
                            results((2 + 2 * i) + 1) = NumberFormatter.ModularRatio * (axialForce / homogArea + axialForce * (moment / axialForce - (homogCentroid - concreteCentroid)) / homogInertia * ((diameter / 2 + ringDiameter(i) / 2) - homogCentroid))
                        End If
                    Else
                        results((2 + 2 * i)) = 0
                        results((2 + 2 * i) + 1) = 0
                    End If
                Next i

                'N queste sollecitazioni si e' imposto, per semplicita', L2 lunghezza unitaria
                'ne segue che :
                'Omega11,vj coincide col rapporto Ajrj/Aj*L2
                'Omega22,vj coincide col momento statico tra le sollecitazioni S1j e S2j (* Li/(L2^2))
                'Omega11,vj coincide col momento statico tra le sollecitazioni S1j e S1j (* Li/(L2^2))
                '-------------------
                ' l'asse x rimane sempre a 0, la y corrisponde al numero X1,2,3 ma non posso saperlo con certezza,
                ' posso solo calcolare i tagli di riferimento, per cui ricavo i 3 max sui tagli calcolati.
                ' metto ord v temp quest'x x calcolarmelo piu' facilmente

                For i = 1 To 12
                    stresses(i) = 0
                Next i

                count = 0
                For i = 1 To 8
                    If (results(i + 7) <= 0) Then
                        count = count + 1
                        stresses(count) = results(i + 7)
                    End If
                Next i

                For i = 1 To 2
                    If (results((2 + 2 * i)) <= 0) Then
                        count = count + 1
                        stresses(count) = results((2 + 2 * i))
                    End If
                    If (results((2 + 2 * i) + 1) <= 0) Then
                        count = count + 1
                        stresses(count) = results((2 + 2 * i) + 1)
                    End If
                Next i
                results(16) = NumberFormatter.MinValue(stresses, 0, 0)

                For i = 1 To 12
                    stresses(i) = Math.Abs(stresses(i))
                Next i
                results(17) = -NumberFormatter.MinValue(stresses, 0, 0)
                Exit Sub
            End If

            '*********************************************************************
            ' asse neutro intersecante la sezione
            '*********************************************************************
            ' calcolo coefficiente teta per rotazione del sistema di riferimento
            ' pari a zero se il centroide è individuato da xG, pari a 180 gradi se
            ' individuato da xG - hG
            '--------------------------------------------------------- rotazione
            'Momento Asse y
            '-----
            'calcolo delle distanze dal centroide della sezione NON reagente
            '-----
            rotated = False
            ' The concrete and the rings are symmetric about D / 2, so only bar slots are mirrored
            ' and the concrete totals are reused. barInertia, homogInertia and the kern values are
            ' not recomputed.
            If (axialForce < 0 And (moment / axialForce - (homogCentroid - concreteCentroid)) > homogKernUpper) Then
                rotated = True
                'rotazione
                For i = 1 To 4
                    Call NumberFormatter.Swap(barArea(i), barArea(8 - i + 1))
                    temp = barPos(i)
                    barPos(i) = diameter - barPos(8 - i + 1)
                    barPos(8 - i + 1) = diameter - temp
                Next i
                moment = -moment
                '*------------------*
                totalBarArea = ringArea(1) + ringArea(2)
                barStatic = ((ringArea(1) + ringArea(2)) * diameter / 2)
                For i = 1 To 8
                    totalBarArea = totalBarArea + barArea(i)
                    barStatic = barStatic + barArea(i) * barPos(i)
                Next i
                barCentroid = barStatic / totalBarArea
                '------------------------------------
                '---------------------------------------------
                homogStatic = concreteStatic + NumberFormatter.ModularRatio * barStatic
                homogArea = concreteArea + NumberFormatter.ModularRatio * totalBarArea
                '---------------------------
                homogCentroid = homogStatic / homogArea
            End If
            ' This test needs the opposite sign of axialForce to the flip above, so at most one flip
            ' runs.
            If (axialForce > 0 And (moment / axialForce - (barCentroid - concreteCentroid)) < (-barKernLower)) Then
                rotated = True
                'rotazione
                For i = 1 To 4
                    Call NumberFormatter.Swap(barArea(i), barArea(8 - i + 1))
                    temp = barPos(i)
                    barPos(i) = diameter - barPos(8 - i + 1)
                    barPos(8 - i + 1) = diameter - temp
                Next i
                moment = -moment
                '*------------------*
                totalBarArea = ringArea(1) + ringArea(2)
                barStatic = ((ringArea(1) + ringArea(2)) * diameter / 2)
                For i = 1 To 8
                    totalBarArea = totalBarArea + barArea(i)
                    barStatic = barStatic + barArea(i) * barPos(i)
                Next i
                barCentroid = barStatic / totalBarArea
                '------------------------------------
                '---------------------------------------------
                homogStatic = concreteStatic + NumberFormatter.ModularRatio * barStatic
                homogArea = concreteArea + NumberFormatter.ModularRatio * totalBarArea
                '---------------------------
                homogCentroid = homogStatic / homogArea
            End If
            '----------------------------------------------------------------------
            'CALCOLO SEZIONE SEMICHIUSA ----------------
            '-----------------------------------
            lowerBound = 0
            ' The search runs over the half-angle theta of the chord, with depth D * (1 - cos
            ' theta) / 2 going from 0 to D; theta = pi / 3 gives D / 4. A tolerance of 0.00001 is
            ' reached after 19 halvings of pi (pi / 2^19 is about 0.000006).
            upperBound = Math.PI

            'calcolo delle coordinate angolari x1 e x2'
            If (Math.Abs(axialForce) <> 1) Then
                'calcolo della y (zeta poi divisa dallo 0 al 3.14) e quindi della inerzia (Gi') e area (X) reagenti
                'si procede per tentativi in modo da determinare la y1 per la quale y1-Mi(y1)=0
                Do
                    ' Same root condition and sign rule as the flanged search, with the depth
                    ' written as D * (1 - cos theta) / 2.
                    midAngle = (lowerBound + upperBound) / 2
                    If ((((moment / axialForce) + concreteCentroid - (diameter * (1 - Math.Cos(midAngle)) / 2)) * CircularStaticMoment(midAngle, diameter, innerDiameter, ringArea, barArea, barPos) - CircularInertia(midAngle, diameter, innerDiameter, ringArea, ringDiameter, barArea, barPos)) = 0) Then
                        neutralAxis = midAngle
                        Exit Do
                    End If
                    If (Math.Abs(upperBound - lowerBound) <= 0.00001) Then
                        neutralAxis = midAngle
                        Exit Do
                    End If
                    If (((((moment / axialForce) + concreteCentroid - (diameter * (1 - Math.Cos(midAngle)) / 2)) * CircularStaticMoment(midAngle, diameter, innerDiameter, ringArea, barArea, barPos) - CircularInertia(midAngle, diameter, innerDiameter, ringArea, ringDiameter, barArea, barPos)) * _
                    (((moment / axialForce) + concreteCentroid - (diameter * (1 - Math.Cos(lowerBound)) / 2)) * CircularStaticMoment(lowerBound, diameter, innerDiameter, ringArea, barArea, barPos) - CircularInertia(lowerBound, diameter, innerDiameter, ringArea, ringDiameter, barArea, barPos))) > 0) Then
                        lowerBound = midAngle
                    Else
                        upperBound = midAngle
                    End If
                Loop
            Else
                ' Taken only when axialForce is exactly 1 or -1; then the root of
                ' CircularStaticMoment alone is sought.
                Do
                    midAngle = (lowerBound + upperBound) / 2
                    If ((CircularStaticMoment(midAngle, diameter, innerDiameter, ringArea, barArea, barPos)) = 0) Then
                        neutralAxis = midAngle
                        Exit Do
                    End If
                    If (Math.Abs(upperBound - lowerBound) <= 0.00001) Then
                        neutralAxis = midAngle
                        Exit Do
                    End If
                    If ((CircularStaticMoment(midAngle, diameter, innerDiameter, ringArea, barArea, barPos)) * (CircularStaticMoment(lowerBound, diameter, innerDiameter, ringArea, barArea, barPos)) > 0) Then
                        lowerBound = midAngle
                    Else
                        upperBound = midAngle
                    End If
                Loop
            End If
            reactingStatic = CircularStaticMoment(neutralAxis, diameter, innerDiameter, ringArea, barArea, barPos)
            reactingInertia = CircularInertia(neutralAxis, diameter, innerDiameter, ringArea, ringDiameter, barArea, barPos)
            neutralAxis = diameter * (1 - Math.Cos(neutralAxis)) / 2

            If (Math.Abs(axialForce) <> 1) Then
                edgeStress = -axialForce * neutralAxis / reactingStatic
            Else
                edgeStress = -moment * neutralAxis / reactingInertia
            End If
            'calcola lo spostamento unitario del centroide delle parti reagenti
            ' per il trapezio non mi serve perchè quello lo imposto come condizione per escludere
            ' le incognite per y=ylim gia calcolata
            ' calcolo sollecitazione dovuta a spostamento
            For i = 1 To 8
                If (barArea(i) <> 0) Then
                    If (Math.Abs(axialForce) <> 1) Then
                        results(7 + i) = NumberFormatter.ModularRatio * axialForce * (barPos(i) - neutralAxis) / reactingStatic
                        stresses(i) = results(7 + i)
                    Else
                        results(7 + i) = NumberFormatter.ModularRatio * moment * (barPos(i) - neutralAxis) / reactingInertia
                        stresses(i) = results(7 + i)
                    End If
                Else
                    results(7 + i) = 0
                    stresses(i) = results(7 + i)
                End If
            Next i
            For i = 1 To 2
                If (ringArea(i) <> 0) Then
                    If (Math.Abs(axialForce) <> 1) Then
                        'differenziazione x grafico
                        results((2 + 2 * i)) = NumberFormatter.ModularRatio * axialForce * (((diameter - ringDiameter(i)) / 2) - neutralAxis) / reactingStatic
                        stresses((7 + 2 * i)) = results((2 + 2 * i))
                        results((2 + 2 * i) + 1) = NumberFormatter.ModularRatio * axialForce * (((diameter + ringDiameter(i)) / 2) - neutralAxis) / reactingStatic
                        stresses((7 + 2 * i) + 1) = results((2 + 2 * i) + 1)
                    Else
                        'differenziazione x grafico
                        results((2 + 2 * i)) = NumberFormatter.ModularRatio * moment * (((diameter - ringDiameter(i)) / 2) - neutralAxis) / reactingInertia
                        stresses((7 + 2 * i)) = results((2 + 2 * i))
                        results((2 + 2 * i) + 1) = NumberFormatter.ModularRatio * moment * (((diameter + ringDiameter(i)) / 2) - neutralAxis) / reactingInertia
                        stresses((7 + 2 * i) + 1) = results((2 + 2 * i) + 1)
                    End If
                Else
                    results((2 + 2 * i)) = 0
                    stresses((7 + 2 * i)) = results((2 + 2 * i))
                    results((2 + 2 * i) + 1) = 0
                    stresses((7 + 2 * i) + 1) = results((2 + 2 * i) + 1)
                End If
            Next i

            '------------------------------------------------------
            'ritorno in sezione
            '-----------------
            If (rotated) Then
                'ritorno in sezione
                For i = 1 To 4
                    ' Undoes the flip for results slots 8..15 pairwise (8 with 15 down to 11 with
                    ' 12) and mirrors the ordinates back.
                    Call NumberFormatter.Swap(results(7 + i), results(15 - i + 1))
                    Call NumberFormatter.Swap(stresses(i), stresses(8 - i + 1))
                    temp = barPos(i)
                    barPos(i) = diameter - barPos(8 - i + 1)
                    barPos(8 - i + 1) = diameter - temp
                Next i
                For i = 1 To 2
                    Call NumberFormatter.Swap(results(2 + 2 * i), results(2 + 2 * i + 1))
                    Call NumberFormatter.Swap(stresses(7 + 2 * i), stresses(7 + 2 * i + 1))
                Next i
            End If

            'assegno le ordinate alle sezioni trapezie
            For i = 1 To 8
                ' ordinates runs parallel to stresses: 1..8 bars, 9 and 10 ring 1 low and high, 11
                ' and 12 ring 2. An unused ring gets ordinate 0 with stress 0.
                ordinates(i) = barPos(i)
            Next i
            For i = 1 To 2
                If ringArea(i) <> 0 Then
                    ordinates(7 + 2 * i) = (diameter - ringDiameter(i)) / 2
                    ordinates(7 + 2 * i + 1) = (diameter + ringDiameter(i)) / 2
                Else
                    ordinates(7 + 2 * i) = 0
                    ordinates(7 + 2 * i + 1) = 0
                End If
            Next i
            NumberFormatter.ExtremeValues(ordinates, stresses, results(16), results(17))

            If (rotated) Then
                ' As in the flanged case, a flipped depth is turned back into a distance from the
                ' bottom and the edge stress moves to results(3).
                results(1) = diameter - neutralAxis
                results(2) = 0
                results(3) = edgeStress
            Else
                results(1) = neutralAxis
                results(2) = edgeStress
                results(3) = 0
            End If

        End Sub

        '//////////////////////////////////////////////////////////////////////////////////////////////////////
        '                    PER DOMINIO N-Mx
        '//////////////////////////////////////////////////////////////////////////////////////////////////////
        Private Function ReactingArea(ByVal depth As Double, ByVal bottomWidth As Double, ByVal webWidth As Double, ByVal topWidth As Double, ByVal height As Double, ByVal bottomThickness As Double, ByVal topThickness As Double, ByRef barArea() As Double) As Double
            ' Concrete area from the bottom edge up to depth, plus ModularRatio times every bar
            ' area wherever the bar sits. The first matching Case wins, so depth equal to
            ' bottomThickness uses the flange formula; both give bottomWidth * bottomThickness
            ' there. Example: bottom 40, web 20, flange 10, depth 20 gives 20 * 20 + 20 * 10 = 600
            ' of concrete.
            Dim result As Double
            Dim k As Short
            Dim concretePart, barPart As Double
            '*************************************************************
            ' calcolo parametro x
            Select Case depth
                Case 0 To bottomThickness
                    concretePart = bottomWidth * depth      'caso 1/2
                Case bottomThickness To height - topThickness
                    concretePart = webWidth * depth + (bottomWidth - webWidth) * bottomThickness   'caso 3
                Case Else
                    concretePart = webWidth * depth + (bottomWidth - webWidth) * bottomThickness + (topWidth - webWidth) * (depth - (height - topThickness)) 'caso 4/5
            End Select
            '*************************************************************
            ' calcolo integrale della parte di area reagente
            '**************************************************************
            barPart = 0
            For k = 1 To 8
                barPart = barPart + NumberFormatter.ModularRatio * barArea(k)
            Next k
            '*************************************************************
            ' calcolo Omega11v
            '*************************************************************
            result = concretePart + barPart
            ReactingArea = result
        End Function

        ''' <summary>
        ''' Second moment of the same region about the line y = depth, not about its own centroid,
        ''' plus ModularRatio * A * (y - depth)^2 for every bar. Example: depth 5 inside a bottom
        ''' flange 40 wide gives 40 * 125 / 3, about 1666.7, of concrete.
        ''' </summary>
        Private Function ReactingInertia(ByVal depth As Double, ByVal bottomWidth As Double, ByVal webWidth As Double, ByVal topWidth As Double, ByVal height As Double, ByVal bottomThickness As Double, ByVal topThickness As Double, ByRef barArea() As Double, ByRef barPos() As Double) As Double
            Dim result As Double
            Dim k As Short
            Dim concretePart, barPart As Double

            '*************************************************************
            ' calcolo integrale della sezione reagente
            'rispetto ad asse baricentrico
            '**************************************************************
            ' calcolo parametro x
            Select Case depth
                Case 0 To bottomThickness
                    concretePart = bottomWidth * depth ^ 3 / 3
                Case bottomThickness + 0.000000001 To height - topThickness
                    concretePart = webWidth * depth ^ 3 / 3 + (bottomWidth - webWidth) * bottomThickness ^ 3 / 12 + (bottomWidth - webWidth) * bottomThickness * (depth - bottomThickness / 2) ^ 2
                Case Else
                    concretePart = webWidth * depth ^ 3 / 3 + (bottomWidth - webWidth) * bottomThickness ^ 3 / 12 + (bottomWidth - webWidth) * bottomThickness * (depth - bottomThickness / 2) ^ 2 + (topWidth - webWidth) * (depth - (height - topThickness)) ^ 3 / 3

            End Select

            barPart = 0
            For k = 1 To 8
                barPart = barPart + NumberFormatter.ModularRatio * barArea(k) * (barPos(k) - depth) ^ 2
            Next k


            result = concretePart + barPart 'Integrale complessivo
            ReactingInertia = result
        End Function


        ''' <summary>
        ''' Transformed steel moment about the line y = depth minus the concrete moment of the
        ''' region below it. Example: bottom flange 40 wide and depth 5 give a concrete part of 500,
        ''' so one bar of area 2 at 45 yields ModularRatio * 80 - 500.
        ''' </summary>
        Private Function ReactingStaticMoment(ByVal depth As Double, ByVal bottomWidth As Double, ByVal webWidth As Double, ByVal topWidth As Double, ByVal height As Double, ByVal bottomThickness As Double, ByVal topThickness As Double, ByRef barArea() As Double, ByRef barPos() As Double) As Double
            Dim result As Double
            Dim k As Short
            Dim concretePart, barPart As Double
            '*************************************************************
            ' calcolo momento statico della parte di sezione reagente
            '*************************************************************
            ' calcolo parametro x
            Select Case depth
                Case 0 To bottomThickness
                    concretePart = bottomWidth * depth ^ 2 / 2
                Case bottomThickness To height - topThickness
                    concretePart = webWidth * depth ^ 2 / 2 + (bottomWidth - webWidth) * bottomThickness * (depth - bottomThickness / 2)
                Case Else
                    concretePart = webWidth * depth ^ 2 / 2 + (bottomWidth - webWidth) * bottomThickness * (depth - bottomThickness / 2) + (topWidth - webWidth) * (depth - (height - topThickness)) ^ 2 / 2
            End Select

            barPart = 0
            For k = 1 To 8
                barPart = barPart + NumberFormatter.ModularRatio * barArea(k) * (barPos(k) - depth)
            Next k

            result = -concretePart + barPart      'Integrale complessivo
            ReactingStaticMoment = result

        End Function


        ''' <summary>
        ''' First moment about centroid of the concrete from the bottom up to ordinate, plus
        ''' transformed bars at or below ordinate, each taken as -area * (centroid - y). Example:
        ''' ordinate 5 in a bottom flange 40 wide with centroid 27.5 gives -40 * 5 * 25 = -5000.
        ''' </summary>
        Private Function ShearStaticMoment(ByVal centroid As Double, ByVal ordinate As Double, ByVal bottomWidth As Double, ByVal webWidth As Double, ByVal topWidth As Double, ByVal height As Double, ByVal bottomThickness As Double, ByVal topThickness As Double, ByRef barArea() As Double, ByRef barPos() As Double) As Double

            Dim k As Short
            Dim result, concretePart, barPart As Double

            Select Case ordinate
                Case 0 To bottomThickness
                    concretePart = -bottomWidth * ordinate * (centroid - ordinate / 2)
                Case bottomThickness To height - topThickness
                    concretePart = -webWidth * ordinate * (centroid - ordinate / 2) - (bottomWidth - webWidth) * bottomThickness * (centroid - bottomThickness / 2)
                Case Else
                    concretePart = -webWidth * ordinate * (centroid - ordinate / 2) - (bottomWidth - webWidth) * bottomThickness * (centroid - bottomThickness / 2) - (topWidth - webWidth) * (ordinate - (height - topThickness)) *
                        (centroid - (ordinate - (ordinate - (height - topThickness)) / 2))
            End Select

            barPart = 0
            For k = 1 To 8
                If barArea(k) <> 0 Then
                    If barPos(k) <= ordinate Then
                        barPart = barPart - NumberFormatter.ModularRatio * barArea(k) * (centroid - barPos(k))
                    End If
                End If
            Next k

            result = concretePart + barPart
            ShearStaticMoment = result
        End Function


        ''' <summary>
        ''' Bars only and not scaled by ModularRatio, matching barInertia, which is also unscaled.
        ''' Bars above ordinate are skipped.
        ''' </summary>
        Private Function BarsStaticMoment(ByVal centroid As Double, ByVal ordinate As Double, ByRef barArea() As Double, ByRef barPos() As Double) As Double

            Dim k As Short

            Dim result As Double
            result = 0
            For k = 1 To 8
                If barArea(k) <> 0 Then
                    If barPos(k) <= ordinate Then
                        result = result - barArea(k) * (centroid - barPos(k))  'se la coord della barretta e' minore si trascura (siamo a tratti)
                    End If
                End If
            Next k
            BarsStaticMoment = result
        End Function

        '******************** formula di guldino per momento di inerzia
        Private Function PartialStaticMoment(ByVal neutralAxis As Double, ByVal centroid As Double, ByVal ordinate As Double, ByVal bottomWidth As Double, ByVal webWidth As Double, ByVal topWidth As Double, ByVal height As Double, ByVal bottomThickness As Double, ByVal topThickness As Double, ByRef barArea() As Double, ByRef barPos() As Double) As Double

            ' Up to the neutral axis the concrete is integrated to ordinate; past it the concrete
            ' part stays fixed at its neutral-axis value. Bars are always counted up to ordinate
            ' and scaled by ModularRatio.
            Dim k As Short

            Dim barPart, concretePart, result As Double

            If ordinate <= neutralAxis Then
                'Funzione dall'intersezione hg e limite del rettangolo di effe
                Select Case ordinate
                    Case 0 To bottomThickness
                        concretePart = -bottomWidth * ordinate * (centroid - ordinate / 2)  'caso 1/2
                    Case bottomThickness To height - topThickness
                        concretePart = -webWidth * ordinate * (centroid - ordinate / 2) - (bottomWidth - webWidth) * bottomThickness * (centroid - bottomThickness / 2)      'caso 3
                    Case Else
                        concretePart = -webWidth * ordinate * (centroid - ordinate / 2) - (bottomWidth - webWidth) * bottomThickness * (centroid - bottomThickness / 2) - (topWidth - webWidth) *
                            (ordinate - (height - topThickness)) * (centroid - (ordinate - (ordinate - (height - topThickness)) / 2)) 'caso 4
                End Select

            Else
                'Funzione dall'intersezione hg e limite del rettangolo di effe
                Select Case neutralAxis
                    Case 0 To bottomThickness
                        concretePart = -bottomWidth * neutralAxis * (centroid - neutralAxis / 2)  'caso 1/2
                    Case bottomThickness To height - topThickness
                        concretePart = -webWidth * neutralAxis * (centroid - neutralAxis / 2) - (bottomWidth - webWidth) * bottomThickness * (centroid - bottomThickness / 2)      'caso 3
                    Case Else
                        concretePart = -webWidth * neutralAxis * (centroid - neutralAxis / 2) - (bottomWidth - webWidth) * bottomThickness * (centroid - bottomThickness / 2) - (topWidth - webWidth) *
                            (neutralAxis - (height - topThickness)) * (centroid - (neutralAxis - (neutralAxis - (height - topThickness)) / 2))
                End Select
            End If

            barPart = 0
            For k = 1 To 8
                If barArea(k) <> 0 Then
                    If barPos(k) <= ordinate Then
                        barPart = barPart - NumberFormatter.ModularRatio * barArea(k) * (centroid - barPos(k))
                    End If
                End If
            Next k

            result = concretePart + barPart
            PartialStaticMoment = result
        End Function
        '******************* RESISTENZA A VETTORE DI TAGLIO SEZIONI CIRCOLARI CAVE

        Private Function CircularStaticMoment(ByVal angle As Double, ByVal diameter As Double, ByVal innerDiameter As Double,
                                 ByRef ringArea() As Double, ByRef barArea() As Double, ByRef barPos() As Double) As Double


            ' theta is the half-angle of the chord at depth D * (1 - cos theta) / 2. D^3 * sin^3 /
            ' 12 is the segment's moment about the centre, and subtracting area times D * cos / 2
            ' gives the moment about the chord, kept negative like the concrete in
            ' ReactingStaticMoment. At theta = pi / 2 this is -D^3 / 12, the half disc.
            Dim result As Double
            Dim k As Short
            Dim innerAngle, limitAngle, complementAngle As Double

            result = -(diameter ^ 3 * (Math.Sin(angle) ^ 3 / 12 - Math.Cos(angle) * (angle - Math.Sin(angle) * Math.Cos(angle)) / 8))
            'se la sezione e' cava aggiunge il contributo della sezione mancante
            If (Not innerDiameter = 0) Then
                ' At limitAngle the chord touches the bottom of the void, so smaller angles
                ' contain no void. D 60 with void 40 gives acos(2/3), about 0.841. Between
                ' limitAngle and its complement the chord cuts the void; past the complement the
                ' whole void lies below the chord, and its area acts at the centre.
                limitAngle = ArcCos(innerDiameter / diameter)
                complementAngle = Math.PI - limitAngle
                Select Case angle
                    Case Is <= limitAngle
                        GoTo PLACCA1
                    Case limitAngle To complementAngle
                        innerAngle = ArcCos(diameter * Math.Cos(angle) / innerDiameter)
                        result = result + innerDiameter ^ 3 * (Math.Sin(innerAngle) ^ 3 / 12 - Math.Cos(innerAngle) * (innerAngle - Math.Sin(innerAngle) * Math.Cos(innerAngle)) / 8)
                    Case Is > complementAngle
                        result = result - Math.PI * innerDiameter ^ 2 * diameter * Math.Cos(angle) / 8
                End Select
            End If

' The label directly follows the Select, so the GoTo only leaves it early.
PLACCA1:
            'contributo delle barre d'armatura
            For k = 1 To 2
                ' Rings are always counted whole, acting at the centre, D * cos / 2 above the
                ' chord.
                result = result + NumberFormatter.ModularRatio * diameter * Math.Cos(angle) * ringArea(k) / 2
            Next k

            For k = 1 To 8  'contributo della reagente
                result = result + NumberFormatter.ModularRatio * barArea(k) * (barPos(k) - (diameter / 2 - (diameter * Math.Cos(angle) / 2)))
            Next k

            CircularStaticMoment = result

        End Function

        Private Function CircularInertia(ByVal angle As Double, ByVal diameter As Double, ByVal innerDiameter As Double, ByRef ringArea() As Double, ByRef ringDiameter() As Double, ByRef barArea() As Double, ByRef barPos() As Double) As Double
            Dim result As Double
            Dim k As Short

            Dim innerAngle As Double
            Dim limitAngle, complementAngle As Double

            ' Second moment of the segment about the chord; at theta = pi / 2 it gives pi * D^4 /
            ' 128, the half disc about its diameter.
            result = (angle * (1 + 4 * (Math.Cos(angle) ^ 2)) / 64 - Math.Sin(angle) * Math.Cos(angle) * (15 - 2 * (Math.Sin(angle) ^ 2)) / 192) * diameter ^ 4

            If Not innerDiameter = 0 Then
                limitAngle = ArcCos(innerDiameter / diameter)
                complementAngle = Math.PI - limitAngle
                Select Case angle
                    Case Is <= limitAngle
                        GoTo PLACCA2
                    Case limitAngle To complementAngle
                        innerAngle = ArcCos(diameter * Math.Cos(angle) / innerDiameter)
                        result = result - (innerAngle * (1 + 4 * Math.Cos(innerAngle) ^ 2) / 64 - Math.Sin(innerAngle) * Math.Cos(innerAngle) * (15 - 2 * Math.Sin(innerAngle) ^ 2) / 192) * innerDiameter ^ 4
                    Case Is > complementAngle
                        result = result - (Math.PI / 4) * innerDiameter ^ 2 * (innerDiameter ^ 2 / 16 + diameter ^ 2 * Math.Cos(angle) ^ 2 / 4)
                End Select
            End If

PLACCA2:
            ' Parallel-axis term of each ring, A * (D * cos / 2)^2; the next loop adds the ring's
            ' own A * dr^2 / 8.
            For k = 1 To 2
                result = result + NumberFormatter.ModularRatio * (diameter ^ 2 * Math.Cos(angle) ^ 2 * ringArea(k) / 4)
            Next k
            For k = 1 To 2
                result = result + NumberFormatter.ModularRatio * (ringDiameter(k) ^ 2 * ringArea(k) / 8)
            Next k
            For k = 1 To 8
                result = result + NumberFormatter.ModularRatio * barArea(k) * (barPos(k) - (diameter / 2 - (diameter * Math.Cos(angle) / 2))) ^ 2
            Next k

            CircularInertia = result
        End Function


        Private Function ArcCos(ByVal value As Double) As Double

            Dim result As Double
            ' Uses acos(x) = pi / 2 - atan(x / sqrt(1 - x^2)), with 2 * Atan(1) = pi / 2.
            ' ArcCos(0.5) = -pi / 6 + pi / 2, about 1.0472. At 1 the division gives -Infinity and
            ' the result is 0; beyond [-1, 1] the square root is NaN.
            result = Math.Atan(-(value) / Math.Sqrt(-(value) * (value) + 1)) + 2 * Math.Atan(1)
            ArcCos = result
        End Function

    End Module
End Namespace
