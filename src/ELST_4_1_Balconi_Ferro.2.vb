' Computes and reports the design actions on a steel cantilever balcony beam, using the profile
' chosen in cboPutrella and the loads read from the form's boxes. CalculateLoads turns area loads
' into line loads through the joist spacing and derives a seismic force from the natural period.
' It then builds one seismic and five factored combinations of root shear and moment, and writes
' their maxima, plus the quasi-permanent and frequent tip deflections, to the result boxes.
' UpdateButtonState enables CALCOLARE and STAMPARE only when both the overhang and the joist
' spacing are nonzero. PrintReport accumulates text in _reportText across calls, writes it to a
' file and opens that file with an external program.
Partial NotInheritable Class ELST_4_1_Balconi_Ferro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CALCOLARE and STAMPARE are always enabled, disabled and coloured together by
    ''' UpdateButtonState.
    ''' </summary>
    Public WithEvents STAMPARE As System.Windows.Forms.Button
    Public WithEvents CALCOLARE As System.Windows.Forms.Button
    Public WithEvents cboTipoDiFerro As System.Windows.Forms.ComboBox
    Public WithEvents cboPutrella As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' FirstResultLabel and SecondResultLabel show span-to-deflection ratios for the
    ''' quasi-permanent and frequent deflections, or are emptied when no ratio exists.
    ''' </summary>
    Public WithEvents FirstResultLabel As System.Windows.Forms.Label
    Public WithEvents SecondResultLabel As System.Windows.Forms.Label

#Region "Dichiarazioni"
    ''' <summary>
    ''' Holds the tip load inside CalculateLoads: first the quasi-permanent tip weight, then, after
    ''' scaling by the acceleration, the seismic tip force, which is also copied into
    ''' _seismicTipForce and PuntSx.
    ''' </summary>
    Private _tipLoad As Double
#End Region

#Region "Subs"

    ''' <summary>
    ''' The Nothing guard covers calls made before the overhang box exists. A zero overhang or zero
    ''' joist spacing leaves most loads zero, since lengths and area loads are scaled by them, so
    ''' both actions are blocked.
    ''' </summary>
    Private Sub UpdateButtonState()
        If OverhangBox() Is Nothing Then Exit Sub
        If OverhangBox().Valore = 0 OrElse JoistSpacingBox().Valore = 0 Then
            StatusLabel().Text = StringTable.StringTable.GetString(233954)
            CALCOLARE.BackColor = Color.WhiteSmoke
            CALCOLARE.Enabled = False
            STAMPARE.BackColor = Color.WhiteSmoke
            STAMPARE.Enabled = False
        Else
            StatusLabel().Text = StringTable.StringTable.GetString(234098)
            CALCOLARE.BackColor = Color.LemonChiffon
            CALCOLARE.Enabled = True
            STAMPARE.BackColor = Color.LemonChiffon
            STAMPARE.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns False and zeroes the shear and moment results when the overhang is zero; otherwise
    ''' fills ShearValues, MomentValues, the deflection boxes and the ratio labels, and returns
    ''' True. Every effect is taken at the beam root, with the overhang as the cantilever length.
    ''' </summary>
    Private Function CalculateLoads() As Boolean
        If OverhangBox().Valore = 0 Then
            ShearResultBox().Valore = 0
            MomentResultBox().Valore = 0
            Return False
        Else
            _joistSpacing = JoistSpacingBox().Valore
            _beamWeight = BeamWeightBox().Valore
            ' LineLoadBox is already per length, while the distribution structure, fill, floor
            ' finish and other permanent area loads are summed and multiplied by the spacing.
            ' Example: spacing 0.5, areas 1 + 2 + 1 + 0.5 = 4.5 and line load 0.3 give 0.3 + 2.25
            ' = 2.55.
            _additionalLoad = LineLoadBox().Valore + (DistributionStructureBox().Valore + FillBox().Valore + FloorFinishBox().Valore + OtherPermanentBox().Valore) * _joistSpacing
            ' _seismicLineForce and _tipLoad first hold the quasi-permanent weights: self weight and
            ' permanent loads, plus each variable action times its psi2. Area loads are multiplied
            ' by _joistSpacing to become line loads. LineLoadBox and VariableLineLoadBox are already
            ' per length, so they are not multiplied.
            _seismicLineForce = _beamWeight + _additionalLoad + _snowLoads.PSI_2 * SnowLoadBox().Valore * _joistSpacing + LineLoadPsi2Box().Valore * VariableLineLoadBox().Valore + _accidentalLoad.PSI_2 * LiveLoadBox().Valore * _joistSpacing + OtherPsi2Box().Valore * OtherVariableLoadBox().Valore * _joistSpacing
            ' Tip loads are entered per unit of spacing, so they too are multiplied by
            ' _joistSpacing; the parapet load enters the seismic weight at its psi2.
            _tipPermanentLoad = TipPermanentLoadBox().Valore * _joistSpacing
            _tipLoad = _tipPermanentLoad + ParapetPsi2Box().Valore * ParapetLoadBox().Valore * _joistSpacing

            'Calcolo sisma
            _naturalPeriod = CalculateNaturalPeriod(_seismicLineForce, _tipLoad)
            ' The period is assigned to _seismicLoad before AccelerazioneSismicaV is read into
            ' SeismicAccelerationBox.
            _seismicLoad.PeriodoProprio = _naturalPeriod
            SeismicAccelerationBox().Valore = _seismicLoad.AccelerazioneSismicaV
            ' Dividing by 9.806 and multiplying by the acceleration turns weights into inertial
            ' forces. Example: 2.0 per unit length with acceleration 1.9613 gives 2.0 / 9.806 *
            ' 1.9613 = 0.4.
            _seismicLineForce = _seismicLineForce / 9.806 * SeismicAccelerationBox().Valore
            _tipLoad = _tipLoad / 9.806 * SeismicAccelerationBox().Valore
            ' la relazione legge la forza sismica in punta come _seismicTipForce e PuntSx
            _seismicTipForce = _tipLoad : PuntSx = _tipLoad

            ' VariableActionCount is reset on each run and counts the variable actions that are nonzero.
            VariableActionCount = 0
            ' Characteristic effects per action, computed unfactored: self weight alone, then the
            ' permanent line load together with the permanent tip load.
            Dim shearSelfWeight As Double = ComputeDistributedLoadEffect(OverhangBox().Valore, _beamWeight, 0)
            Dim momentSelfWeight As Double = ComputeMomentEffect(OverhangBox().Valore, _beamWeight, 0, 0)
            Dim shearPermanent As Double = ComputeDistributedLoadEffect(OverhangBox().Valore, _additionalLoad, _tipPermanentLoad)
            Dim momentPermanent As Double = ComputeMomentEffect(OverhangBox().Valore, _additionalLoad, _tipPermanentLoad, 0)


            ' Each variable action adds one to VariableActionCount only when its input is nonzero,
            ' but its effects are still computed and simply come out zero.
            If SnowLoadBox().Valore <> 0 Then VariableActionCount += 1
            Dim shearSnow As Double = ComputeDistributedLoadEffect(OverhangBox().Valore, SnowLoadBox().Valore * _joistSpacing, 0)
            Dim momentSnow As Double = ComputeMomentEffect(OverhangBox().Valore, SnowLoadBox().Valore * _joistSpacing, 0, 0)

            If VariableLineLoadBox().Valore <> 0 Then VariableActionCount += 1
            Dim shearLineLoad As Double = ComputeDistributedLoadEffect(OverhangBox().Valore, VariableLineLoadBox().Valore, 0)
            Dim momentLineLoad As Double = ComputeMomentEffect(OverhangBox().Valore, VariableLineLoadBox().Valore, 0, 0)

            ' The parapet counts when either its load or its moment is nonzero; it acts as a tip
            ' force plus a tip moment, both per unit of spacing.
            If ParapetLoadBox().Valore <> 0 OrElse ParapetMomentBox().Valore <> 0 Then VariableActionCount += 1
            Dim shearParapet As Double = ComputeDistributedLoadEffect(OverhangBox().Valore, 0, ParapetLoadBox().Valore * _joistSpacing)
            Dim momentParapet As Double = ComputeMomentEffect(OverhangBox().Valore, 0, ParapetLoadBox().Valore * _joistSpacing,
                                                    ParapetMomentBox().Valore * _joistSpacing)

            If LiveLoadBox().Valore <> 0 Then VariableActionCount += 1
            Dim shearLive As Double = ComputeDistributedLoadEffect(OverhangBox().Valore, LiveLoadBox().Valore * _joistSpacing, 0)
            Dim momentLive As Double = ComputeMomentEffect(OverhangBox().Valore, LiveLoadBox().Valore * _joistSpacing, 0, 0)

            If OtherVariableLoadBox().Valore <> 0 Then VariableActionCount += 1
            Dim shearOther As Double = ComputeDistributedLoadEffect(OverhangBox().Valore, OtherVariableLoadBox().Valore * _joistSpacing, 0)
            Dim momentOther As Double = ComputeMomentEffect(OverhangBox().Valore, OtherVariableLoadBox().Valore * _joistSpacing, 0, 0)

            ' Uses the line and tip forces already scaled by the acceleration, so it must follow
            ' that scaling.
            Dim shearSeismic As Double = ComputeDistributedLoadEffect(OverhangBox().Valore, _seismicLineForce, _tipLoad)
            Dim momentSeismic As Double = ComputeMomentEffect(OverhangBox().Valore, _seismicLineForce, _tipLoad, 0)

            ' Permanent part shared by combinations 1 to 5: self weight with a fixed 1.3 factor,
            ' the other permanent loads with the factor from PermanentFactorBox.
            Dim shearBase As Double = (1.3 * shearSelfWeight + PermanentFactorBox().Valore * shearPermanent)
            Dim momentBase As Double = (1.3 * momentSelfWeight + PermanentFactorBox().Valore * momentPermanent)

            ' Combination 0 is the seismic one: permanent loads and seismic effect at full value,
            ' with every variable action at its psi2. ShearValues and MomentValues must already
            ' hold at least six elements before this runs.
            ShearValues(0) = shearSelfWeight + shearPermanent + shearSeismic + _snowLoads.PSI_2 * shearSnow +
                LineLoadPsi2Box().Valore * shearLineLoad + ParapetPsi2Box().Valore * shearParapet +
                _accidentalLoad.PSI_2 * shearLive + OtherPsi2Box().Valore * shearOther
            MomentValues(0) = momentSelfWeight + momentPermanent + momentSeismic + _snowLoads.PSI_2 * momentSnow +
                LineLoadPsi2Box().Valore * momentLineLoad + ParapetPsi2Box().Valore * momentParapet +
                _accidentalLoad.PSI_2 * momentLive + OtherPsi2Box().Valore * momentOther

            ' Combinations 1 to 5 each take one variable action as leading at 1.5 and the rest at
            ' 1.5 times their psi0: 1 snow, 2 variable line load, 3 parapet, 4 live load, 5 other
            ' variable. Example: base 10, snow 2 with psi0 0.5, live 3, others zero: combination 4
            ' gives 10 + 1.5 + 4.5 = 16.
            ShearValues(1) = shearBase + 1.5 * shearSnow + 1.5 * LineLoadPsi0Box().Valore * shearLineLoad +
                1.5 * ParapetPsi0Box().Valore * shearParapet + 1.5 * _accidentalLoad.PSI_0 * shearLive +
                1.5 * OtherPsi0Box().Valore * shearOther
            MomentValues(1) = momentBase + 1.5 * momentSnow + 1.5 * LineLoadPsi0Box().Valore * momentLineLoad +
                1.5 * ParapetPsi0Box().Valore * momentParapet + 1.5 * _accidentalLoad.PSI_0 * momentLive +
                1.5 * OtherPsi0Box().Valore * momentOther

            ShearValues(2) = shearBase + 1.5 * _snowLoads.PSI_0 * shearSnow + 1.5 * shearLineLoad +
                1.5 * ParapetPsi0Box().Valore * shearParapet + 1.5 * _accidentalLoad.PSI_0 * shearLive +
                1.5 * OtherPsi0Box().Valore * shearOther
            MomentValues(2) = momentBase + 1.5 * _snowLoads.PSI_0 * momentSnow + 1.5 * momentLineLoad +
                1.5 * ParapetPsi0Box().Valore * momentParapet + 1.5 * _accidentalLoad.PSI_0 * momentLive +
                1.5 * OtherPsi0Box().Valore * momentOther

            ShearValues(3) = shearBase + 1.5 * _snowLoads.PSI_0 * shearSnow + 1.5 * LineLoadPsi0Box().Valore * shearLineLoad +
                1.5 * shearParapet + 1.5 * _accidentalLoad.PSI_0 * shearLive + 1.5 * OtherPsi0Box().Valore * shearOther
            MomentValues(3) = momentBase + 1.5 * _snowLoads.PSI_0 * momentSnow + 1.5 * LineLoadPsi0Box().Valore * momentLineLoad +
                1.5 * momentParapet + 1.5 * _accidentalLoad.PSI_0 * momentLive + 1.5 * OtherPsi0Box().Valore * momentOther

            ShearValues(4) = shearBase + 1.5 * _snowLoads.PSI_0 * shearSnow + 1.5 * LineLoadPsi0Box().Valore * shearLineLoad +
                1.5 * ParapetPsi0Box().Valore * shearParapet + 1.5 * shearLive +
                1.5 * OtherPsi0Box().Valore * shearOther
            MomentValues(4) = momentBase + 1.5 * _snowLoads.PSI_0 * momentSnow + 1.5 * LineLoadPsi0Box().Valore * momentLineLoad +
                1.5 * ParapetPsi0Box().Valore * momentParapet + 1.5 * momentLive +
                1.5 * OtherPsi0Box().Valore * momentOther

            ShearValues(5) = shearBase + 1.5 * _snowLoads.PSI_0 * shearSnow + 1.5 * LineLoadPsi0Box().Valore * shearLineLoad +
                1.5 * ParapetPsi0Box().Valore * shearParapet + 1.5 * _accidentalLoad.PSI_0 * shearLive +
                1.5 * shearOther
            MomentValues(5) = momentBase + 1.5 * _snowLoads.PSI_0 * momentSnow + 1.5 * LineLoadPsi0Box().Valore * momentLineLoad +
                1.5 * ParapetPsi0Box().Valore * momentParapet + 1.5 * _accidentalLoad.PSI_0 * momentLive +
                1.5 * momentOther

            ' MaxValue reduces each array to one design value; shear and moment are reduced
            ' separately, so they need not come from the same combination.
            ShearResultBox().Valore = Formatting.NumberFormatter.MaxValue(ShearValues)
            MomentResultBox().Valore = Formatting.NumberFormatter.MaxValue(MomentValues)

            ' Deflections per action, in the same order as the strength effects; self weight and
            ' additional load go in one call because both enter unfactored.
            Dim deflectionPermanent As Double = ComputeDeflection(OverhangBox().Valore, _beamWeight + _additionalLoad, _tipPermanentLoad, 0)
            Dim deflectionSnow As Double = ComputeDeflection(OverhangBox().Valore, SnowLoadBox().Valore * _joistSpacing, 0, 0)
            Dim deflectionLineLoad As Double = ComputeDeflection(OverhangBox().Valore, VariableLineLoadBox().Valore, 0, 0)
            Dim deflectionParapet As Double = ComputeDeflection(OverhangBox().Valore, 0, ParapetLoadBox().Valore * _joistSpacing,
                                                    ParapetMomentBox().Valore * _joistSpacing)
            Dim deflectionLive As Double = ComputeDeflection(OverhangBox().Valore, LiveLoadBox().Valore * _joistSpacing, 0, 0)
            Dim deflectionOther As Double = ComputeDeflection(OverhangBox().Valore, OtherVariableLoadBox().Valore * _joistSpacing, 0, 0)
            ' Variable part of the quasi-permanent deflection: every variable action at its psi2,
            ' added below to the permanent deflection.
            Dim quasiPermanentVariable As Double = _snowLoads.PSI_2 * deflectionSnow + LineLoadPsi2Box().Valore * deflectionLineLoad +
                ParapetPsi2Box().Valore * deflectionParapet + _accidentalLoad.PSI_2 * deflectionLive +
                OtherPsi2Box().Valore * deflectionOther
            Dim frequentDeflection As Double = 0
            ' Element 0 is never assigned and stays zero; elements 1 to 5 each take one action at
            ' psi1 and the rest at psi2, in the same order as combinations 1 to 5.
            Dim frequentCombinations(5) As Double

            frequentCombinations(1) = _snowLoads.PSI_1 * deflectionSnow + LineLoadPsi2Box().Valore * deflectionLineLoad +
                ParapetPsi2Box().Valore * deflectionParapet + _accidentalLoad.PSI_2 * deflectionLive +
                OtherPsi2Box().Valore * deflectionOther
            frequentCombinations(2) = _snowLoads.PSI_2 * deflectionSnow + LineLoadPsi1Box().Valore * deflectionLineLoad +
                ParapetPsi2Box().Valore * deflectionParapet + _accidentalLoad.PSI_2 * deflectionLive +
                OtherPsi2Box().Valore * deflectionOther
            frequentCombinations(3) = _snowLoads.PSI_2 * deflectionSnow + LineLoadPsi2Box().Valore * deflectionLineLoad +
                ParapetPsi1Box().Valore * deflectionParapet + _accidentalLoad.PSI_2 * deflectionLive +
                OtherPsi2Box().Valore * deflectionOther
            frequentCombinations(4) = _snowLoads.PSI_2 * deflectionSnow + LineLoadPsi2Box().Valore * deflectionLineLoad +
                ParapetPsi2Box().Valore * deflectionParapet + _accidentalLoad.PSI_1 * deflectionLive +
                OtherPsi2Box().Valore * deflectionOther
            frequentCombinations(5) = _snowLoads.PSI_2 * deflectionSnow + LineLoadPsi2Box().Valore * deflectionLineLoad +
                ParapetPsi2Box().Valore * deflectionParapet + _accidentalLoad.PSI_2 * deflectionLive +
                OtherPsi1Box().Valore * deflectionOther

            Dim lastIndex As Integer = 5
            Dim minValue As Double = 0
            Dim maxIndex As Short = 0
            Dim minIndex As Short = 0
            ' frequentDeflection receives the value shown as the frequent deflection; minValue,
            ' maxIndex and minIndex are not read afterwards.
            Formatting.NumberFormatter.FindExtremes(frequentCombinations, lastIndex, frequentDeflection, minValue, maxIndex, minIndex)

            QuasiPermanentDeflectionBox().Valore = deflectionPermanent + quasiPermanentVariable
            ' Unlike the quasi-permanent value, this holds only a combination of variable actions,
            ' with no deflectionPermanent term.
            FrequentDeflectionBox().Valore = frequentDeflection

            ' un profilato che il catalogo delle sezioni non conosce da' freccia NaN (GetRelativeRatio,
            ' GetInertia nulli): come per la freccia nulla non c'e' rapporto luce/freccia (qui e sotto)
            If QuasiPermanentDeflectionBox().Valore = 0 OrElse Double.IsNaN(QuasiPermanentDeflectionBox().Valore) Then
                FirstResultLabel.Text = ""
            Else
                ' The overhang times 100 matches the length conversion in ComputeDeflection.
                ' Example: overhang 1.5, deflection 0.5 gives 150 / 0.5 = 300; CInt rounds to the
                ' nearest integer.
                FirstResultLabel.Text = StringTable.StringTable.GetString(234188) & CInt(OverhangBox().Valore * 100 / QuasiPermanentDeflectionBox().Valore).ToString
            End If
            If FrequentDeflectionBox().Valore = 0 OrElse Double.IsNaN(FrequentDeflectionBox().Valore) Then
                SecondResultLabel.Text = ""
            Else
                SecondResultLabel.Text = StringTable.StringTable.GetString(234200) & CInt(OverhangBox().Valore * 100 / FrequentDeflectionBox().Valore).ToString
            End If
            ' Brings the fifth results tab (index 4) forward once results are written.
            ResultsTabControl().SelectedIndex = 4

            UpdateStatusIndicators()
            Return True
        End If
    End Function

    ''' <summary>
    ''' Root shear of a cantilever of length B under uniform load Q and tip force Qpar. Example: B
    ''' 1.5, Q 2, Qpar 1 gives 1 + 3 = 4.
    ''' </summary>
    Private Function ComputeDistributedLoadEffect(ByVal B As Double, ByVal Q As Double, ByVal Qpar As Double) As Double
        Return Qpar + Q * B
    End Function

    ''' <summary>
    ''' Root moment: tip force times arm B, uniform load times half the length squared, plus the
    ''' applied tip moment Ms. Example: B 1.5, Q 2, Qpar 1, Ms 0 gives 1.5 + 2.25 = 3.75.
    ''' </summary>
    Private Function ComputeMomentEffect(ByVal B As Double, ByVal Q As Double, ByVal Qpar As Double, ByVal Ms As Double) As Double
        Return Qpar * B + 0.5 * Q * B ^ 2 + Ms
    End Function

    ''' <summary>
    ''' Tip deflection with lengths times 100 and Q divided by 100, moving to the smaller length
    ''' unit. A new section is set from cboPutrella.Text on every call, so the current profile
    ''' choice always applies.
    ''' </summary>
    Private Function ComputeDeflection(ByVal B As Double, ByVal Q As Double, ByVal Qpar As Double, ByVal Fe As Double) As Double
        Dim Fl, Sp, Fb, Fst, Mfi As Double
        Dim section As New SteelCatalog.SectionCatalog.ProfileSection
        Fl = 21000
        Mfi = 8076.923076923076

        section.SetDesignation(cboPutrella.Text)

        Sp = Fl * section.GetInertia()
        ' Bending part: the standard cantilever tip deflections for an end moment, M L² / 2EI, a
        ' tip force, P L³ / 3EI, and a uniform load, q L⁴ / 8EI, with Sp in the role of EI.
        Fb = Fe * 100 * (B * 100) ^ 2 / (2 * Sp) + Qpar * (B * 100) ^ 3 / (3 * Sp) + (Q / 100 * (B * 100) ^ 4) / (8 * Sp)
        ' Shear deformation term added to bending: the moment-like quantity 0.5 q L² + P L, scaled
        ' by GetRelativeRatio over Mfi times the section area.
        Fst = section.GetRelativeRatio() / (Mfi * section.GetArea()) * (0.5 * (Q / 100) * ((B * 100) ^ 2) + Qpar * (B * 100))

        Return Fb + Fst
    End Function

    Private Sub PrintReport()
        _printCount += 1
        Dim I As Integer = 0

        If _printCount = 1 Then
            _reportText = ""
            _reportText += StringTable.StringTable.GetString(234212)
        Else
            _reportText += StringTable.StringTable.GetString(234364)
            I = 0
        End If

        _reportText += StringTable.StringTable.GetString(234374)
        _reportText += BuildSectionText(I)
        _reportText += BuildLoadDescription(I)
        _reportText += BuildStructuralSummary(I)
        _reportText += BuildSummarySection(I)
        _reportText += BuildValuesSection(I)
        _reportText += BuildFirstRangeReport(I)
        _reportText += BuildSecondRangeReport(I)
        _reportText += StringTable.StringTable.GetString(234444)

        _reportText += New String("_"c, 20) & StringTable.StringTable.GetString(234456)

        _reportText += StringTable.StringTable.GetString(234464) & Format(Now(), StringTable.StringTable.GetString(234500)) & StringTable.StringTable.GetString(234536) & TimeString & StringTable.StringTable.GetString(234542)

        ' The whole accumulated text is rewritten to a file under The_Path before foglioStampa is
        ' launched with a path under The_Path as its argument.
        With New IO.StreamWriter(Formatting.NumberFormatter.The_Path & StringTable.StringTable.GetString(234548))
            .Write(_reportText)
            .Close()
        End With

        Process.Start(Formatting.NumberFormatter.foglioStampa, Formatting.NumberFormatter.The_Path & StringTable.StringTable.GetString(234578))
    End Sub

    ''' <summary>
    ''' Builds the opening report sections. The Boolean Select Case picks the text for no
    ''' distribution or fill layers, or the text that lists those present with their descriptions.
    ''' </summary>
    Private Function BuildSectionText(ByRef I As Integer) As String
        Dim text As String
        text = Formatting.NumberFormatter.NumberedHeading(I, StringTable.StringTable.GetString(234608))
        Select Case DistributionStructureBox().Valore + FillBox().Valore = 0
            Case True
                text += StringTable.StringTable.GetString(234666)
                text += StringTable.StringTable.GetString(234828)
            Case False
                text += StringTable.StringTable.GetString(234950)
                text += StringTable.StringTable.GetString(235112)
                If DistributionStructureBox().Valore <> 0 Then text += StringTable.StringTable.GetString(235198) & _structuralDistributionLoad.CaratteristicheStrutturaRipartizione
                If FillBox().Valore <> 0 Then
                    text += StringTable.StringTable.GetString(235206)
                    text += _fillLoad.CaratteristicheRiempimento
                End If
        End Select
        text += StringTable.StringTable.GetString(235216)
        ' The snow and seismic heading appears only when the sum of the two values is positive;
        ' the acceleration is the one left by the last CalculateLoads run.
        If SnowLoadBox().Valore + SeismicAccelerationBox().Valore > 0 Then
            text += Formatting.NumberFormatter.NumberedHeading(I, StringTable.StringTable.GetString(235230))
            text += StringTable.StringTable.GetString(235292)
            If _snowLoads.DescrizioneCarichi <> "" Then
                text += StringTable.StringTable.GetString(235524)
                text += Formatting.NumberFormatter.IndentText(_snowLoads.DescrizioneCarichi, 10) & StringTable.StringTable.GetString(235588)
            End If
            If SeismicAccelerationBox().Valore <> 0 Then
                text += StringTable.StringTable.GetString(235596)
                text += Formatting.NumberFormatter.IndentText(_seismicLoad.DescrizioneCarichi, 10) & StringTable.StringTable.GetString(235662)
            End If
        End If
        text += Formatting.NumberFormatter.NumberedHeading(I, StringTable.StringTable.GetString(235670))
        text += StringTable.StringTable.GetString(235732) & cboTipoDiFerro.Text & StringTable.StringTable.GetString(235804)
        text += StringTable.StringTable.GetString(235812)
        text += Formatting.NumberFormatter.NumberedHeading(I, StringTable.StringTable.GetString(235820))

        text += StringTable.StringTable.GetString(235918) & cboPutrella.Text & StringTable.StringTable.GetString(235990)

        ' Joist spacing is printed times 100, while the overhang further down is printed as
        ' entered.
        text += StringTable.StringTable.GetString(235998) & Printing.ReportPrinter.FitString((JoistSpacingBox().Valore * 100).ToString, 6, 0) & StringTable.StringTable.GetString(236070)
        text += StringTable.StringTable.GetString(236078)
        text += Formatting.NumberFormatter.NumberedHeading(I, StringTable.StringTable.GetString(236086))

        text += StringTable.StringTable.GetString(236192) & Printing.ReportPrinter.FitString(OverhangBox().Valore.ToString, 6, 0) & StringTable.StringTable.GetString(236264)

        Return text
    End Function

#End Region

End Class
