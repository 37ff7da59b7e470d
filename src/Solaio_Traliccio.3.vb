' Helper routines for the Solaio_Traliccio form: they estimate the kilograms per square metre of a
' block-and-rib slab and size its reinforcement bars. The weight functions read numbers out of a
' slab code string. They then look up a block fraction by height in a table that
' ComputeBlockWeight and ComputeBlockUnitWeight both repeat. The Get*BarArea functions share one
' pattern: they read a selector control's text, or fall back to an index band of their own when
' that text is empty. GetBarDiameter turns those areas back into diameters, and ComputeCrackWidths
' uses it. The spacing, distance and cover functions scale their inputs, pass the value through
' RoundUp and divide by 100.
Imports Formatting.NumberFormatter

Partial Public NotInheritable Class Solaio_Traliccio
    Inherits Form

#Region "Funzioni"
    ''' <summary>
    ''' The two characters from index 2 and the last two characters of e are converted implicitly to
    ''' Double. So e needs at least four characters, and both slices must be numeric, or the call
    ''' throws.
    ''' </summary>
    Private Function ComputeBlockWeight(ByVal e As String) As Double

        'calcola i kg per metro quadro di pignatte e soletta

        Dim pignattaL As Double = e.Substring(2, 2)
        Dim altezza_betoncino As Double = e.Substring(e.Length - 2)

        Dim sezione_pignatta As Double
        ' Listed heights are up to 12, the even values 14–24, and above 24. An odd height such as
        ' 15 matches no case and leaves sezione_pignatta at 0, so the factor below becomes the
        ' full 1800.
        Select Case altezza_betoncino
            Case Is <= 12
                sezione_pignatta = 0.675
            Case 14
                sezione_pignatta = 0.687
            Case 16
                sezione_pignatta = 0.7
            Case 18
                sezione_pignatta = 0.712
            Case 20
                sezione_pignatta = 0.725
            Case 22
                sezione_pignatta = 0.737
            Case 24
                sezione_pignatta = 0.75
            Case Is > 24
                sezione_pignatta = 0.75
        End Select
        Dim volume_pignatta As Double = 1800 * (1 - sezione_pignatta)

        ' Two is added to the width before scaling. Example with width 38 and height 16: the
        ' factor is 1800 * 0.3 = 540, and 540 * 0.16 * 0.40 * 0.25 = 8.64.
        Return volume_pignatta * altezza_betoncino / 100 * (pignattaL + 2) / 100 * 0.25

    End Function
    ''' <summary>
    ''' Sums three parts: the topping layer, the concrete in the ribs, and the blocks filling the
    ''' rest of each square metre. An empty e or o short-circuits to 0 before any parsing.
    ''' </summary>
    Private Function ComputeSlabWeight(ByVal e As String, ByVal o As String, ByVal ag As Boolean) As Double

        'trova i kg per metro quadro della soletta e stima i kg per metro quadro di una nervatura

        'e = stringa contente informazioni circa la pignatta y la soletta
        'o = spessore della traversa di piano
        'ag = true = lato piccolo, false = lato lungo

        If e = "" OrElse o = "" Then Return 0

        Dim percento_nervatura As Double
        If ag = True Then
            percento_nervatura = 0.1
        Else
            percento_nervatura = 0.22
        End If

        ' In VB, String + number converts the slice to a number and adds. With width 38 and ag
        ' True, this gives 0.1 + 0.40 = 0.5.
        Dim interasse_pignatte As Double = percento_nervatura + (e.Substring(2, 2) + 2) / 100
        Dim spessore_soletta As Double = e.Substring(e.Length - 2) / 100

        Dim peso_soletta As Double = CDbl(o) / 100 * 2500 'kg/m^3
        Dim nervature_ogni_metro_quadro As Double = 1 / interasse_pignatte
        ' The rib's share of a square metre is its width times the ribs per metre, e.g. 0.1 * 2 =
        ' 0.2. The remaining 0.8 is filled by blocks.
        Dim percento_m2_nervature As Double = percento_nervatura * nervature_ogni_metro_quadro
        Dim peso_soletta_nervature As Double = percento_m2_nervature * spessore_soletta * 2500 'kg/m^3
        Dim percento_m2_soletta As Double = 1 - percento_m2_nervature
        ' The block share is weighted by ComputeBlockUnitWeight for the same height, so this part
        ' also follows the height table.
        Dim peso_solo_pignatte As Double = percento_m2_soletta * spessore_soletta * Me.ComputeBlockUnitWeight(CDbl(e.Substring(e.Length - 2)))
        ' Example with width 38, height 16, o = "4", ag True: 100 + 80 + (0.8 * 0.16 * 540 =
        ' 69.12) = 249.12.
        Return peso_soletta + peso_soletta_nervature + peso_solo_pignatte

    End Function
    ''' <summary>
    ''' Uses the same table as ComputeBlockWeight, so the two must change together.
    ''' </summary>
    Private Function ComputeBlockUnitWeight(ByVal e As Double) As Double

        Dim sezione_pignatta As Double
        Select Case e
            Case Is <= 12
                sezione_pignatta = 0.675
            Case 14
                sezione_pignatta = 0.687
            Case 16
                sezione_pignatta = 0.7
            Case 18
                sezione_pignatta = 0.712
            Case 20
                sezione_pignatta = 0.725
            Case 22
                sezione_pignatta = 0.737
            Case 24
                sezione_pignatta = 0.75
            Case Is > 24
                sezione_pignatta = 0.75
        End Select
        ' Returns only the 1800 * (1 - fraction) factor, with no scaling by height or width. An
        ' unlisted height gives 1800 here too.
        Dim volume_blocco As Double = 1800 * (1 - sezione_pignatta)

        Return volume_blocco

    End Function
#End Region

#Region "Funzioni DM"
    Private Function GetCodeCoefficient(ByVal e As String) As Double

        Dim valore As Double
        ' The second character of e is compared with the elevatoreON field to choose between the
        ' two coefficient tables.
        Dim indice As String = e.Substring(1, 1)
        If indice = elevatoreON Then
            Dim puntata As String = e.Substring(e.Length - 2, 2)
            Select Case puntata
                Case "fi12.0"
                    valore = 6.5
                Case "fi14.0"
                    valore = 5.5
                Case "fi16.0"
                    valore = 5
                Case "fi18.0"
                    valore = 4.85
                Case "fi20.0"
                    valore = 4.75
                Case "fi24.0"
                    valore = 4.2
                ' Any text not in the list falls back to a coefficient of 1, as it does in the
                ' other branch.
                Case Else
                    valore = 1
            End Select
        Else
            Dim puntata As String = e.Substring(e.Length - 2, 2)
            Select Case puntata
                Case "fi12"
                    valore = 4.1
                Case "fi14"
                    valore = 4.1
                Case "fi16"
                    valore = 3.9
                Case "fi18"
                    valore = 3.9
                Case "fi20"
                    valore = 3.5
                Case Else
                    valore = 1
            End Select
        End If
        Return valore

    End Function
    Private Function GetTopBarArea(ByVal e As Short) As Double

        'ritorna l'area trasversale, in cm^2, in base alla puntata 

        Dim areaT As Double = 0

        ' Indices above 6 are clamped to 6 and so select the largest area. Zero or negative
        ' indices fall to Case Else and give 0.
        If e >= 6 Then e = 6
        ' Empty selector text means the caller's index decides the area. GoTo ur then skips the
        ' text lookup entirely.
        If DimensionSelector1.Text = "" Then
            Select Case e
                Case 1
                    areaT = 0.28
                Case 2
                    areaT = 0.5
                Case 3
                    areaT = 0.79
                Case 4
                    areaT = 1.13
                Case 5
                    areaT = 1.54
                Case 6
                    areaT = 2.01
                Case Else
                    areaT = 0
            End Select
            GoTo ur
        End If

        ' "io" gives zero area. Any other text not listed also leaves areaT at its initial 0.
        If DimensionSelector1.Text = "io" Then
            areaT = 0
        Else
            Select Case DimensionSelector1.Text
                Case "fi6"
                    areaT = 0.28
                Case "fi8"
                    areaT = 0.5
                Case "fi10"
                    areaT = 0.79
                Case "fi12"
                    areaT = 1.13
                Case "fi14"
                    areaT = 1.54
                Case "fi16"
                    areaT = 2.01
            End Select
        End If
ur:
        Return areaT

    End Function
    Private Function GetBottomBarArea(ByVal e As Short) As Double

        'ritorna l'area trasversale, in cm^2, in base alla puntata 

        Dim areaT As Double = 0

        ' The band here is 7–12, so an index from GetTopBarArea's band of 1–6 gives 0. Each
        ' function reacts only to its own band, with the same six areas in order.
        If e >= 12 Then e = 12
        If BottomBarSize.Text = "" Then
            Select Case e
                Case 7
                    areaT = 0.28
                Case 8
                    areaT = 0.5
                Case 9
                    areaT = 0.79
                Case 10
                    areaT = 1.13
                Case 11
                    areaT = 1.54
                Case 12
                    areaT = 2.01
                Case Else
                    areaT = 0
            End Select
            GoTo ur
        End If

        If BottomBarSize.Text = "io" Then
            areaT = 0
        Else
            Select Case BottomBarSize.Text
                Case "fi6"
                    areaT = 0.28
                Case "fi8"
                    areaT = 0.5
                Case "fi10"
                    areaT = 0.79
                Case "fi12"
                    areaT = 1.13
                Case "fi14"
                    areaT = 1.54
                Case "fi16"
                    areaT = 2.01
            End Select
        End If
ur:
        Return areaT

    End Function
    ''' <summary>
    ''' The band is 13–19, clamped at 19. It adds a seventh area, 2.54, which the text list also
    ''' accepts as "fi18".
    ''' </summary>
    Private Function GetShearBarArea(ByVal e As Short) As Double

        'ritorna l'area trasversale, in cm^2, in base alla puntata 

        Dim areaT As Double = 0

        If e >= 19 Then e = 19
        If DimensionSelector3.Text = "" Then
            Select Case e
                Case 13
                    areaT = 0.28
                Case 14
                    areaT = 0.5
                Case 15
                    areaT = 0.79
                Case 16
                    areaT = 1.13
                Case 17
                    areaT = 1.54
                Case 18
                    areaT = 2.01
                Case 19
                    areaT = 2.54
                Case Else
                    areaT = 0
            End Select
            GoTo ur
        End If

        If DimensionSelector3.Text = "io" Then
            areaT = 0
        Else
            Select Case DimensionSelector3.Text
                Case "fi6"
                    areaT = 0.28
                Case "fi8"
                    areaT = 0.5
                Case "fi10"
                    areaT = 0.79
                Case "fi12"
                    areaT = 1.13
                Case "fi14"
                    areaT = 1.54
                Case "fi16"
                    areaT = 2.01
                Case "fi18"
                    areaT = 2.54
            End Select
        End If
ur:
        Return areaT

    End Function
    Private Function GetBarDiameter(ByVal e As Double) As Double

        Dim fi As Double
        ' Exact Double equality works only for the same literals that the Get*BarArea functions
        ' return. An area computed by arithmetic will usually fall to Case Else and give 0.
        Select Case e
            Case 0.28
                fi = 6
            Case 0.5
                fi = 8
            Case 0.79
                fi = 10
            Case 1.13
                fi = 12
            Case 1.54
                fi = 14
            Case 2.01
                fi = 16
            Case 2.54
                fi = 18
            Case Else : fi = 0
        End Select

        Return fi

    End Function
    Private Function ComputeBarDistance(ByVal areaT As Double, ByVal h As Double, ByVal md As Double, ByVal s As Double) As Double

        'restituisce in cm il passo necessario a coprire un DM
        '1 diametro * luce netta / 10 passi = 1 diametro * luce libera / 40

        Dim distanza_tondini As Double = md * (areaT / h) / (40 * s)
        ' The raw value grows linearly with md and areaT. A zero h or s yields Infinity or NaN
        ' rather than an exception, and that value then reaches RoundUp.
        distanza_tondini = RoundUp(distanza_tondini, 5, EnumGDL.GDL_Tronca, 1) / 100
        Return distanza_tondini

    End Function
    Private Function ComputeBarSpacing(ByVal areaT As Double, ByVal h As Double, ByVal ms As Double) As Double

        'restituisce in cm il passo necessario a coprire un DM
        '1 diametro * luce netta / 10 passi = 1 diametro * luce libera / 40.
        'rimozione diametro

        'ms = sbalzo

        Dim vero_passo As Double = areaT * h / (40 * ms)
        Dim passo As Double = vero_passo
        ' With r = 2 * areaT (the 20 * areaT / 10 term), the clamps below run in order, and each
        ' tests vero_passo - r against a floor.
        If vero_passo - 20 * (areaT / 10) < vero_passo / 3 Then
            vero_passo /= 3
        End If

        ' A floor of areaT applies, for example 1.13 when areaT is 1.13.
        If vero_passo - 20 * (areaT / 10) < 10 * (areaT / 10) Then
            vero_passo = 10 * (areaT / 10)
        End If
        ' Example: areaT 1.13, h 400, ms 2 gives 452 / 80 = 5.65. Since 5.65 - 2.26 = 3.39 < 15,
        ' the step becomes 15.
        If vero_passo - 20 * (areaT / 10) < 15 Then 'imponiamo una separazione minima che migliori il getto
            vero_passo = 15
        End If

        ' r is subtracted only when no clamp fired. For example, areaT 1.13, h 4000, ms 2 gives
        ' 56.5, which passes every test and becomes 54.24. A clamped value is kept as set.
        If vero_passo = passo Then
            vero_passo -= 20 * (areaT / 10)
        End If

        'approssimiamo per eccesso ai 5cm successivi
        vero_passo = RoundUp(vero_passo, 5, EnumGDL.GDL_Tronca, 1) / 100

        Return vero_passo

    End Function
    Private Function ComputeMinimumCover(ByVal md As Double) As Double

        'restituisce il copriferro in cm

        Dim copriferro As Double
        If md >= 15 Then
            copriferro = md
        Else
            copriferro = 15
        End If

        ' The cover is max(md, 15) before rounding: md 12 becomes 15, while md 22 stays 22.
        copriferro = RoundUp(copriferro, 5, EnumGDL.GDL_Tronca, 1) / 100

        Return copriferro

    End Function
#End Region

#Region "Subs DM"
    ''' <summary>
    ''' Writes results only through dmBaseInf and dmBaseSup. dmBase is passed ByRef but is only
    ''' read.
    ''' </summary>
    Private Sub ComputeCrackWidths(ByVal areaT As Double, ByVal h As Double, ByVal d1 As Double, ByVal d2 As Double, ByVal dm1 As Double, ByVal dm3 As Double, ByVal dm4 As Double, ByVal ms As Double, ByRef dmBase As Double, ByRef dmBaseInf As Double, ByRef dmBaseSup As Double)

        ' c1 and c2 take 0.9 of the height left after d1 and d2. They weight dm1/dm3 and dm4
        ' respectively.
        Dim c1 As Double = 0.9 * (h - d1)
        Dim c2 As Double = 0.9 * (h - d2)

        ' CShort(True) is -1, so the key is 1 when dm3 is nonzero and 10 when dm4 is nonzero. That
        ' gives the four cases 0, 1, 10 and 11.
        Select Case -1 * CShort((dm3 <> 0)) - 10 * CShort((dm4 <> 0))
            Case 0
                dmBaseInf = 0
                dmBaseSup = 0
            Case 1
                ' c1 cancels here, so the share is sqrt(dm3 / (dm1 + dm3)). When dm3 equals dm1,
                ' that is about 0.707 of dmBase.
                dmBaseInf = dmBase * Math.Pow((dm3 * c1) / (dm1 * c1 + dm3 * c1), 1 / 2)
                ' The added term uses GetBarDiameter(dm3), so it is 0 unless dm3 is one of the
                ' table areas. An areaT of 0 makes it divide by zero.
                dmBaseInf += 2 * (GetBarDiameter(dm3) / 10 * ms * (dm1 / (dm1 + dm3)) / (4 * areaT)) / 100 'sbalzo
                dmBaseSup = 0
            Case 10
                dmBaseSup = dmBase * Math.Pow((dm4 * c2) / (dm1 * c1 + dm4 * c2), 1 / 2)
                dmBaseSup += 2 * (GetBarDiameter(dm4) / 10 * ms * (dm1 / (dm1 + dm4)) / (4 * areaT)) / 100 'sbalzo
                dmBaseInf = 0
            Case 11
                dmBaseInf = dmBase * Math.Pow((dm3 * c1 + dm4 * c2) / (dm1 * c1 + dm3 * c1 + dm4 * c2), 1 / 2)
                dmBaseSup = dmBase * Math.Pow((dm4 * c2) / (dm1 * c1 + dm3 * c1 + dm4 * c2), 1 / 2)
                dmBaseInf += 2 * (GetBarDiameter(dm3) / 10 * ms * (dm1 / (dm1 + dm3)) / (4 * areaT)) / 100 'sbalzo
                ' With both present, the upper term is weighted by (dm1 + dm3) / (dm1 + dm3 +
                ' dm4), not by dm1 alone.
                dmBaseSup += 2 * (GetBarDiameter(dm4) / 10 * ms * ((dm1 + dm3) / (dm1 + dm3 + dm4)) / (4 * areaT)) / 100 'sbalzo
        End Select

        ' Zero results skip RoundUp and stay exactly 0. Nonzero ones use the GDL_Arrotonda mode
        ' rather than GDL_Tronca.
        If dmBaseInf <> 0 Then dmBaseInf = RoundUp(dmBaseInf, 5, EnumGDL.GDL_Arrotonda, 1)
        If dmBaseSup <> 0 Then dmBaseSup = RoundUp(dmBaseSup, 5, EnumGDL.GDL_Arrotonda, 1)

    End Sub
    Private Function GetStirrupBarArea(ByVal e As Short) As Double

        'ritorna l'area trasversale, in cm^2, in base alla puntata 

        Dim areaT As Double = 0

        ' The band is 1–7, clamped at 7. It overlaps GetTopBarArea's indices but also maps 7 to
        ' 2.54.
        If e >= 7 Then e = 7
        If DimensionSelector5.Text = "" Then
            Select Case e
                Case 1
                    areaT = 0.28
                Case 2
                    areaT = 0.5
                Case 3
                    areaT = 0.79
                Case 4
                    areaT = 1.13
                Case 5
                    areaT = 1.54
                Case 6
                    areaT = 2.01
                Case 7
                    areaT = 2.54
                Case Else
                    areaT = 0
            End Select
            GoTo ur
        End If

        If DimensionSelector5.Text = "io" Then
            areaT = 0
        Else
            Select Case DimensionSelector5.Text
                Case "fi6"
                    areaT = 0.28
                Case "fi8"
                    areaT = 0.5
                Case "fi10"
                    areaT = 0.79
                Case "fi12"
                    areaT = 1.13
                Case "fi14"
                    areaT = 1.54
                Case "fi16"
                    areaT = 2.01
                Case "fi18"
                    areaT = 2.54
            End Select
        End If
ur:
        Return areaT

    End Function
    Private Function GetSideBarArea(ByVal e As Short) As Double

        'ritorna l'area trasversale, in cm^2, in base alla puntata 

        Dim areaT As Double = 0

        ' The band is 8–14, clamped at 14. Indices 8–12 overlap GetBottomBarArea's band but map to
        ' different areas, for example 8 gives 0.28 here and 0.5 there.
        If e >= 14 Then e = 14
        If DimensionSelector4.Text = "" Then
            Select Case e
                Case 8
                    areaT = 0.28
                Case 9
                    areaT = 0.5
                Case 10
                    areaT = 0.79
                Case 11
                    areaT = 1.13
                Case 12
                    areaT = 1.54
                Case 13
                    areaT = 2.01
                Case 14
                    areaT = 2.54
                Case Else
                    areaT = 0
            End Select
            GoTo ur
        End If

        If DimensionSelector4.Text = "io" Then
            areaT = 0
        Else
            Select Case DimensionSelector4.Text
                Case "fi6"
                    areaT = 0.28
                Case "fi8"
                    areaT = 0.5
                Case "fi10"
                    areaT = 0.79
                Case "fi12"
                    areaT = 1.13
                Case "fi14"
                    areaT = 1.54
                Case "fi16"
                    areaT = 2.01
                Case "fi18"
                    areaT = 2.54
            End Select
        End If
ur:
        Return areaT

    End Function
#End Region

End Class
