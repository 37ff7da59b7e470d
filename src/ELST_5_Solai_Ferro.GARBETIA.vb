' Drives a Windows Forms input window for a steel-beam floor with a center span and optional left
' and right cantilevers. Load dialogs are kept as fields and opened from buttons. Their results
' are copied into value boxes, often scaled by the profile spacing, while the section combos fill
' the resistance boxes and the profile weight. The seismic handler combines those boxes into
' per-side loads, turns them into periods and reads back vertical accelerations. Span and spacing
' edits keep the calculate and print buttons, deflection limits and cantilever controls in step,
' and the private functions compute cantilever shear, moment and deflection, simply supported
' stresses and fixed-end moments.
Partial Public NotInheritable Class ELST_5_Solai_Ferro

    Inherits System.Windows.Forms.Form

    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label93 As System.Windows.Forms.Label
    Public WithEvents VariableDeflectionLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Order matters here: the combo indexes are set before the fill dialogs read cboPutrella.Text,
    ''' so each dialog starts with the profile at index 3. The tab index 2 chosen near the end
    ''' triggers neither refresh branch of OnPageIndexChanged.
    ''' </summary>
    Private Sub OnFormLoad(sender As Object,
                                 e As System.EventArgs) Handles MyBase.Load


        Printing.ReportPrinter.CenterTitle(Me, 5.9)

        GetNotesBox().LoadFile(My.Resources.GARBETIA_Help)

        ' Setting these indexes raises SelectedIndexChanged when the index changes, which fills
        ' the resistance boxes and profile weight before any load is entered.
        cboPutrella.SelectedIndex = 3
        cboTipoDiFerro.SelectedIndex = 1

        ' The three fill dialogs are configured identically here; each one gets Interasse and the
        ' current profile again on every click.
        _fillLoad1Dialog.NuoveNorme = True
        _fillLoad2Dialog.NuoveNorme = True
        _fillLoad3Dialog.NuoveNorme = True

        _fillLoad1Dialog.GetTwelfthOption().Checked = True
        _fillLoad2Dialog.GetTwelfthOption().Checked = True
        _fillLoad3Dialog.GetTwelfthOption().Checked = True

        _fillLoad1Dialog.PutrellaUsata = cboPutrella.Text
        _fillLoad2Dialog.PutrellaUsata = cboPutrella.Text
        _fillLoad3Dialog.PutrellaUsata = cboPutrella.Text

        _snowLoad2.GetZone0Option().Checked = True

        GetTabsControl().SelectedIndex = 2

        ' These defaults leave the span and spacing nonzero, so the UpdateCalculateButtons call at
        ' the end enables both buttons.
        ProfileSpacing.Valore = 0.93

        SpanLeftS.Valore = 0.0
        SpanCenterC.Valore = 4.8

        SpanRightD.Valore = 0.0

        UpdateCalculateButtons()

    End Sub

    ''' <summary>
    ''' Only tabs 3 and 4 need refreshing, and their refresh runs each time one of them is shown, so
    ''' it reflects edits made on other tabs.
    ''' </summary>
    Private Sub OnPageIndexChanged(sender As Object, e As System.EventArgs) Handles FloorTabs.SelectedIndexChanged

        If GetTabsControl().SelectedIndex = 3 Then
            UpdateVisibility()
        End If

        If GetTabsControl().SelectedIndex = 4 Then
            UpdateIndicators()
        End If

    End Sub

    ''' <summary>
    ''' This handler and UpdateControlVisibility both listen to the cantilever span boxes; this one
    ''' fills N3 and N4 from the left span and N7 and N8 from the right.
    ''' </summary>
    Private Sub UpdateAllowedDeflections(sender As Object, e As System.EventArgs) Handles SpanLeftS.TextChanged, SpanRightD.TextChanged

        ' A left cantilever span of 2 gives 2 * 2 * 100 / 250 = 1.6 here and 2 * 2 * 100 / 300 =
        ' 1.333 on the next line.
        GetBoxN3().Valore = 2 * SpanLeftS.Valore * 100 / 250
        GetBoxN4().Valore = 2 * SpanLeftS.Valore * 100 / 300

        ' The right span uses the same two divisors, and a zero span gives zero in its two boxes.
        GetBoxN7().Valore = 2 * SpanRightD.Valore * 100 / 250
        GetBoxN8().Valore = 2 * SpanRightD.Valore * 100 / 300
        ' UpdateCalculateButtons tests neither cantilever span, so this call only reapplies the
        ' current center-span and spacing state.
        UpdateCalculateButtons()

    End Sub

    ''' <summary>
    ''' Reads the resistances for the chosen profile and steel type and writes them with the signs
    ''' below. It also builds a ProfileSection only to read Peso, which becomes ValueBox17, the
    ''' self-weight term in both G1 sums of OnSeismicCalcClick. OnSectionChangedUpdate handles the
    ''' same two events and also writes all six resistance boxes.
    ''' </summary>
    Private Sub OnSectionChanged(sender As Object, e As System.EventArgs) _
    Handles cboPutrella.SelectedIndexChanged, cboTipoDiFerro.SelectedIndexChanged

        Dim Ig, rk As Double

        Ig = ComputeResistingMoment(cboPutrella.Text, cboTipoDiFerro.Text)
        rk = ComputeResistingShear(cboPutrella.Text, cboTipoDiFerro.Text)

        Dim profile As New SteelCatalog.SectionCatalog.ProfileSection

        profile.SetDesignation(cboPutrella.Text)

        MaxShearResistantS.Valore = rk
        ValueBox02.Valore = rk
        ValueBox06.Valore = rk
        MaxMomentResistantS.Valore = -Ig
        ValueBox01.Valore = Ig
        ValueBox05.Valore = -Ig
        ValueBox17.Valore = profile.Peso

    End Sub

#Region "CARICHI"

    ''' <summary>
    ''' The dialog's carico is multiplied by the spacing read at click time, so with carico 1.2 and
    ''' spacing 0.93 the box gets 1.116, and a later spacing change does not update it.
    ''' </summary>
    Private Sub OnWallLoadClick(sender As System.Object, e As System.EventArgs) Handles Button_G2_1_c.Click
        _partitionA.ShowDialog()
        g21C.Valore = _partitionA.carico * ProfileSpacing.Valore
    End Sub

    ''' <summary>
    ''' End loads are opened with Permanente True, unlike the edge-load dialogs. The ShowDialog
    ''' result is not checked, so the value is copied back even when the dialog is just closed.
    ''' </summary>
    Private Sub OnEndLoad1Click(sender As System.Object, e As System.EventArgs) Handles ActionButton01.Click
        _endLoad1Dialog.Permanente = True
        _endLoad1Dialog.NuoveNorme = True
        _endLoad1Dialog.ShowDialog()
        ValueBox08.Valore = _endLoad1Dialog.Carico
    End Sub

    Private Sub OnEndLoad2Click(sender As System.Object, e As System.EventArgs) Handles buttonG22D.Click
        _endLoad2Dialog.Permanente = True
        _endLoad2Dialog.NuoveNorme = True
        _endLoad2Dialog.ShowDialog()
        g22D.Valore = _endLoad2Dialog.Carico
    End Sub

    ''' <summary>
    ''' The distribution dialogs' Carico is copied unscaled; OnSeismicCalcClick multiplies
    ''' ValueBox13 and g11D by the spacing later.
    ''' </summary>
    Private Sub OnStructureLoad1Click(sender As System.Object, e As System.EventArgs) Handles ActionButton02.Click
        _distributionA.ShowDialog()
        ValueBox13.Valore = _distributionA.Carico
    End Sub

    Private Sub OnStructureLoad2Click(sender As System.Object, e As System.EventArgs) Handles buttonG11C.Click
        _distributionB.ShowDialog()
        g11C.Valore = _distributionB.Carico
    End Sub

    Private Sub OnStructureLoad3Click(sender As System.Object, e As System.EventArgs) Handles buttonG11D.Click
        _distributionC.ShowDialog()
        g11D.Valore = _distributionC.Carico
    End Sub

    ''' <summary>
    ''' A zero spacing stops here with a message and leaves ValueBox12 unchanged, because the dialog
    ''' receives the spacing as Interasse. The profile is passed again on each click, so a profile
    ''' chosen after load still reaches the dialog.
    ''' </summary>
    Private Sub OnFillLoad1Click(sender As System.Object, e As System.EventArgs) Handles ActionButton03.Click

        If ProfileSpacing.Valore = 0 Then
            Dialogs.MessageDialogs.ShowOptionMessage(4, 1)
            Exit Sub
        End If

        _fillLoad1Dialog.Interasse = ProfileSpacing.Valore
        _fillLoad1Dialog.PutrellaUsata = cboPutrella.Text
        _fillLoad1Dialog.ShowDialog()
        ValueBox12.Valore = _fillLoad1Dialog.Carico

    End Sub

    Private Sub OnFillLoad2Click(sender As System.Object, e As System.EventArgs) Handles buttonG12C.Click

        If ProfileSpacing.Valore = 0 Then
            Dialogs.MessageDialogs.ShowOptionMessage(4, 1)
            Exit Sub
        End If

        _fillLoad2Dialog.Interasse = ProfileSpacing.Valore
        _fillLoad2Dialog.PutrellaUsata = cboPutrella.Text
        _fillLoad2Dialog.ShowDialog()
        g12C.Valore = _fillLoad2Dialog.Carico

    End Sub

    Private Sub OnFillLoad3Click(sender As System.Object, e As System.EventArgs) Handles buttonG12D.Click

        If ProfileSpacing.Valore = 0 Then
            Dialogs.MessageDialogs.ShowOptionMessage(4, 1)
            Exit Sub
        End If

        _fillLoad3Dialog.Interasse = ProfileSpacing.Valore
        _fillLoad3Dialog.PutrellaUsata = cboPutrella.Text
        _fillLoad3Dialog.ShowDialog()
        g12D.Valore = _fillLoad3Dialog.Carico

    End Sub

    Private Sub OnFinish1Click(sender As System.Object, e As System.EventArgs) Handles ActionButton04.Click
        _finish1Dialog.ShowDialog()
        ValueBox11.Valore = _finish1Dialog.Carico
    End Sub

    Private Sub OnFinish2Click(sender As System.Object, e As System.EventArgs) Handles buttonG23C.Click
        _finish2Dialog.ShowDialog()
        g23C.Valore = _finish2Dialog.Carico
    End Sub

    Private Sub OnFinish3Click(sender As System.Object, e As System.EventArgs) Handles buttonG23D.Click
        _finish3Dialog.ShowDialog()
        g23D.Valore = _finish3Dialog.Carico
    End Sub

    ''' <summary>
    ''' Like OnWallLoadClick, this scales the dialog value by the spacing current at click time.
    ''' </summary>
    Private Sub OnPartitionClick(sender As System.Object, e As System.EventArgs) Handles buttonQ01C.Click
        _partitionB.ShowDialog()
        q01C.Valore = _partitionB.carico * ProfileSpacing.Valore
    End Sub

    ''' <summary>
    ''' The edge dialog returns two results. Carico goes to q02aS and enters the distributed seismic
    ''' sum, while Coppia goes to q02bS and enters the concentrated Extra sum.
    ''' </summary>
    Private Sub OnEdgeLoad1Click(sender As System.Object, e As System.EventArgs) Handles buttonQ02S.Click
        _edgeLoad1Dialog.Permanente = False
        _edgeLoad1Dialog.NuoveNorme = True
        _edgeLoad1Dialog.ShowDialog()
        q02aS.Valore = _edgeLoad1Dialog.Carico
        q02bS.Valore = _edgeLoad1Dialog.Coppia
    End Sub

    Private Sub OnEdgeLoad2Click(sender As System.Object, e As System.EventArgs) Handles buttonQ02D.Click
        _edgeLoad2Dialog.Permanente = False
        _edgeLoad2Dialog.NuoveNorme = True
        _edgeLoad2Dialog.ShowDialog()
        q02aD.Valore = _edgeLoad2Dialog.Carico
        q02bD.Valore = _edgeLoad2Dialog.Coppia
    End Sub

    ''' <summary>
    ''' Each live-load dialog keeps its own PSI_2. OnSeismicCalcClick uses the one from _liveLoadA
    ''' for q03S and the one from _liveLoadC for q03D.
    ''' </summary>
    Private Sub OnAccidentalLoad1Click(sender As System.Object, e As System.EventArgs) Handles buttonQ03S.Click
        _liveLoadA.ShowDialog()
        q03S.Valore = _liveLoadA.carico
    End Sub

    Private Sub OnAccidentalLoad2Click(sender As System.Object, e As System.EventArgs) Handles buttonQ03C.Click
        _liveLoadB.ShowDialog()
        q03C.Valore = _liveLoadB.carico
    End Sub

    Private Sub OnAccidentalLoad3Click(sender As System.Object, e As System.EventArgs) Handles buttonQ03D.Click
        _liveLoadC.ShowDialog()
        q03D.Valore = _liveLoadC.carico
    End Sub

    ''' <summary>
    ''' The same _snowLoad2 instance also supplies PSI_2 to both seismic combinations, so its last
    ''' settings affect that calculation.
    ''' </summary>
    Private Sub OnSnowLoadClick(sender As System.Object, e As System.EventArgs) Handles ActionButton06.Click
        _snowLoad2.ShowDialog()
        ValueBox16.Valore = _snowLoad2.Carico
    End Sub

    ''' <summary>
    ''' Combines the boxes into a distributed and a concentrated value for each cantilever side, S
    ''' for the left span and D for the right. Each pair goes with its span to CalculatePeriod, and
    ''' then a vertical acceleration is read from _seismicLoad for each period.
    ''' </summary>
    Private Sub OnSeismicCalcClick(sender As System.Object, e As System.EventArgs) Handles ActionButton05.Click

        ' The spacing is captured once, so every product below uses the same value.
        _calcValue01 = ProfileSpacing.Valore

        ' Each G1 load is the profile weight plus per-area loads times the spacing. With spacing
        ' 0.93 and loads of 2 and 1, that adds 3 * 0.93 = 2.79.
        SecondaryG1 = ValueBox17.Valore + (ValueBox13.Valore + ValueBox12.Valore) * _calcValue01
        TertiaryG1 = ValueBox17.Valore + (g11D.Valore + g12D.Valore) * _calcValue01
        SecondaryValue = ValueBox09.Valore + (ValueBox11.Valore + ValueBox10.Valore) * _calcValue01
        TertiaryValue = g21D.Valore + (g23D.Valore + g24D.Valore) * _calcValue01

        ' Each variable term is its box times a psi-2 factor. All of these terms except the q01
        ' one are also multiplied by the spacing.
        QuaternaryValue = SecondaryG1 + SecondaryValue + (_snowLoad2.PSI_2 * ValueBox16.Valore * _calcValue01) + _
            psi2Q01.Valore * q01S.Valore + psi2Q02.Valore * q02aS.Valore * _calcValue01 + _
            _liveLoadA.PSI_2 * q03S.Valore * _calcValue01 + psi2Q04.Valore * q04S.Valore * _calcValue01

        QuinaryValue = TertiaryG1 + TertiaryValue + (_snowLoad2.PSI_2 * ValueBox16.Valore * _calcValue01) + _
             psi2Q01.Valore * q01D.Valore + psi2Q02.Valore * q02aD.Valore * _calcValue01 + _
             _liveLoadC.PSI_2 * q03D.Valore * _calcValue01 + psi2Q04.Valore * q04D.Valore * _calcValue01

        ' The Extra values carry the end point loads and the edge-load Coppia. They stay apart
        ' from the distributed sums because CalculatePeriod takes them as a separate argument.
        SecondaryExtra = ValueBox08.Valore * _calcValue01
        TertiaryExtra = g22D.Valore * _calcValue01

        QuaternaryExtra = SecondaryExtra + psi2Q02.Valore * q02bS.Valore * _calcValue01
        QuinaryExtra = TertiaryExtra + psi2Q02.Valore * q02bD.Valore * _calcValue01

        Dim Tmaxsis1, Tmaxsis2 As Double
        ' The cantilever spans are scaled by 100 before the period calculation, matching the * 100
        ' scaling used elsewhere.
        Tmaxsis1 = CalculatePeriod(QuaternaryValue, QuaternaryExtra, SpanLeftS.Valore * 100)

        Tmaxsis2 = CalculatePeriod(QuinaryValue, QuinaryExtra, SpanRightD.Valore * 100)

        ' The dialog is shown before either period is set. ValueBox15 pairs with Tmaxsis1 and
        ' verticalSeismicAccelD with Tmaxsis2, so keep each read right after its own PeriodoProprio
        ' assignment.
        _seismicLoad.ShowDialog()
        _seismicLoad.PeriodoProprio = Tmaxsis1
        ValueBox15.Valore = _seismicLoad.AccelerazioneSismicaV
        _seismicLoad.PeriodoProprio = Tmaxsis2
        verticalSeismicAccelD.Valore = _seismicLoad.AccelerazioneSismicaV

    End Sub

#End Region

    ''' <summary>
    ''' The Boolean returned by ComputeChecks is ignored here; only OnReportClick acts on it.
    ''' </summary>
    Private Sub OnCalculateClick(sender As System.Object, e As System.EventArgs) Handles CALCOLARE.Click
        ComputeChecks()
    End Sub

    Private Sub OnReportClick(sender As System.Object, e As System.EventArgs) Handles STAMPARE.Click
        ' Printing happens only when ComputeChecks returns True, so a failed calculation
        ' never reaches the report.
        If Not ComputeChecks() Then Exit Sub
        WriteRelazione()
    End Sub

    ''' <summary>
    ''' A form shown with ShowDialog is hidden, not disposed, when it closes, which is why each
    ''' dialog keeps its inputs between clicks. They are released here before the form closes.
    ''' </summary>
    Private Sub OnExitClick(sender As Object,
                                    e As System.EventArgs) Handles ExitButton.Click
        _distributionA.Dispose()
        _distributionB.Dispose()
        _distributionC.Dispose()
        _finish1Dialog.Dispose()
        _finish2Dialog.Dispose()
        _finish3Dialog.Dispose()
        _fillLoad1Dialog.Dispose()
        _fillLoad2Dialog.Dispose()
        _fillLoad3Dialog.Dispose()
        _liveLoadA.Dispose()
        _liveLoadB.Dispose()
        _liveLoadC.Dispose()
        _partitionA.Dispose()
        _partitionB.Dispose()
        _endLoad1Dialog.Dispose()
        _endLoad2Dialog.Dispose()
        _edgeLoad1Dialog.Dispose()
        _edgeLoad2Dialog.Dispose()
        _snowLoad2.Dispose()
        _seismicLoad.Dispose()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Center span and spacing are the two values UpdateCalculateButtons tests, so an edit to
    ''' either rechecks the buttons.
    ''' </summary>
    Private Sub OnSpanOrSpacingChanged(sender As Object, e As EventArgs) Handles SpanCenterC.TextChanged, ProfileSpacing.TextChanged
        UpdateCalculateButtons()
    End Sub

    ''' <summary>
    ''' Runs on the same events as OnSectionChanged. It sets MaxShearResistantS negative and the
    ''' three moment boxes positive, and it leaves ValueBox17 alone.
    ''' </summary>
    Private Sub OnSectionChangedUpdate(sender As Object, e As EventArgs) Handles cboPutrella.SelectedIndexChanged, cboTipoDiFerro.SelectedIndexChanged

        Dim Ig, rk As Double

        Ig = ComputeResistingMoment(cboPutrella.Text, cboTipoDiFerro.Text)
        rk = ComputeResistingShear(cboPutrella.Text, cboTipoDiFerro.Text)

        MaxShearResistantS.Valore = -rk
        ValueBox02.Valore = rk
        ValueBox06.Valore = rk
        MaxMomentResistantS.Valore = Ig
        ValueBox01.Valore = Ig
        ValueBox05.Valore = Ig

    End Sub

#Region "CARICHI MORTI"

    ''' <summary>
    ''' Listens to the same span boxes as UpdateAllowedDeflections, but it only switches controls
    ''' and computes no values.
    ''' </summary>
    Private Sub UpdateControlVisibility(sender As Object, e As EventArgs) Handles SpanLeftS.TextChanged, SpanRightD.TextChanged

        ' A zero left span keeps FixityLeft editable and hides GroupBox3. A nonzero one does
        ' the reverse, and the right span drives FixityRight and GroupBox4 the same way.
        If SpanLeftS.Valore = 0 Then
            FixityLeft.Enabled = True
            GetGroupBox3().Visible = False
        Else
            FixityLeft.Enabled = False
            GetGroupBox3().Visible = True
        End If

        If SpanRightD.Valore = 0 Then
            FixityRight.Enabled = True
            GetGroupBox4().Visible = False
        Else
            FixityRight.Enabled = False
            GetGroupBox4().Visible = True
        End If

        ' ActionButton05 stays disabled only while both cantilever spans are zero.
        If SpanLeftS.Valore + SpanRightD.Valore = 0 Then
            ActionButton05.Enabled = False
        Else
            ActionButton05.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Called on load and after span or spacing edits. It sets NoteLabel from a resource string and
    ''' colors both buttons to show whether calculation is possible.
    ''' </summary>
    Private Sub UpdateCalculateButtons()

        ' When SpanCenterC is Nothing the buttons are left as they are.
        If SpanCenterC Is Nothing Then Exit Sub

        ' Calculating and printing both need a nonzero span and spacing. Either one at zero
        ' disables both buttons.
        If SpanCenterC.Valore = 0 OrElse ProfileSpacing.Valore = 0 Then

            NoteLabel.Text = My.Resources.NON_CALCOLABILE
            CALCOLARE.BackColor = Color.WhiteSmoke
            CALCOLARE.Enabled = False
            STAMPARE.BackColor = Color.WhiteSmoke
            STAMPARE.Enabled = False

        Else

            NoteLabel.Text = My.Resources.CALCOLABILE
            CALCOLARE.BackColor = Color.LemonChiffon
            CALCOLARE.Enabled = True
            STAMPARE.BackColor = Color.LemonChiffon
            STAMPARE.Enabled = True

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Support shear of a cantilever carrying a uniform load over its length plus a tip point load;
    ''' length 2, load 3 and point 1 give 1 + 3 * 2 = 7.
    ''' </summary>
    Private Function CantileverShear(ByVal length As Double,
                                ByVal distributedLoad As Double,
                                ByVal pointLoad As Double) As Double

        Return pointLoad + distributedLoad * length

    End Function

    ''' <summary>
    ''' Adds the tip point-load moment, the uniform-load moment qL^2/2 and an applied end moment;
    ''' length 2, load 3, point 1 and moment 0 give 2 + 6 = 8.
    ''' </summary>
    Private Function CantileverMoment(ByVal length As Double,
                                ByVal distributedLoad As Double,
                                ByVal pointLoad As Double,
                                ByVal endMoment As Double) As Double

        Return pointLoad * length + 1 / 2 * distributedLoad * length ^ 2 + endMoment

    End Function

    ''' <summary>
    ''' Tip deflection of the cantilever as the sum of a bending part and a shear part, using the
    ''' profile selected in cboPutrella when the function is called.
    ''' </summary>
    Private Function ComputeDeflection(ByVal length As Double,
                                ByVal distributedLoad As Double,
                                ByVal pointLoad As Double,
                                ByVal endMoment As Double) As Double

        Dim elasticModulus, stiffness, flexuralDeflection, shearDeflection, shearModulus As Double

        Dim section As New SteelCatalog.SectionCatalog.ProfileSection

        elasticModulus = 2100000 / 100
        shearModulus = 8076.923076923076

        ' The designation is set first so the getters below read the chosen profile.
        section.SetDesignation(cboPutrella.Text)

        stiffness = elasticModulus * section.GetInertia()

        ' With both moments zero, a 4 m span and distributedLoad 10, the loads enter as 400 and 10
        ' / 100 = 0.1. The three terms are the end-moment, point-load PL^3/(3EI) and uniform-load
        ' qL^4/(8EI) deflection terms. Stiffness here is elasticModulus times whatever
        ' GetInertia returns.
        flexuralDeflection = endMoment * 100 * (length * 100) ^ 2 / (2 * stiffness) + pointLoad * (length * 100) ^ 3 / (3 * stiffness) + distributedLoad / 100 * (length * 100) ^ 4 / (8 * stiffness)
        ' The shear term scales the same loads by GetRelativeRatio / (shearModulus *
        ' GetArea). Because it is added to the flexural term, both must share the same
        ' units.
        shearDeflection = section.GetRelativeRatio() / (shearModulus * section.GetArea()) * (0.5 * (distributedLoad / 100) * (length * 100) ^ 2 + pointLoad * (length * 100))

        Return flexuralDeflection + shearDeflection

    End Function

    ''' <summary>
    ''' Solves a simply supported span with a uniform load, a midspan point load and end moments,
    ''' returning both reactions and the peak span moment with its position. With span 4, load 10,
    ''' no point load and no end moments, reaction1 is 20 and the zero-shear point is 2. maxMoment
    ''' then comes out 20 = 10 * 4^2 / 8, and reaction2 is also 20 after the final sign flip.
    ''' </summary>
    Private Sub ComputeSlabStresses(ByVal span As Double,
                           ByVal distributedLoad As Double,
                           ByVal pointLoad As Double,
                           ByVal leftMoment As Double,
                           ByVal rightMoment As Double,
                          ByRef reaction1 As Double,
                          ByRef reaction2 As Double,
                          ByRef maxMoment As Double,
                          Optional ByRef maxMomentPosition As Double = 0)

        Dim momentB, momentA, pointForce As Double
        Dim loadIntensity As Double

        ' The loads and the left moment are negated into an internal sign convention.
        loadIntensity = -distributedLoad

        pointForce = -pointLoad
        momentA = -leftMoment
        momentB = rightMoment

        'Calcolo R1
        reaction1 = (momentA + momentB) / span - pointForce / 2 - loadIntensity * span / 2
        reaction2 = reaction1 + pointForce + loadIntensity * span

        Dim position As Double
        'Calcolo TMax
        position = -reaction1 / loadIntensity
        If position >= 0 And position <= span / 2 Then
            maxMomentPosition = position
        Else
            position = -(reaction1 + pointForce) / loadIntensity
            If position <= span Then
                maxMomentPosition = position
            Else
                maxMomentPosition = span
            End If
        End If
        'Calcolo MMAX
        If maxMomentPosition <= span / 2 Then
            maxMoment = momentA - reaction1 * maxMomentPosition - loadIntensity * maxMomentPosition ^ 2 / 2
        Else
            maxMoment = momentA - reaction1 * maxMomentPosition - loadIntensity * maxMomentPosition ^ 2 / 2 - pointForce * (maxMomentPosition - span / 2)
        End If

        ' reaction1 is returned in the internal convention, while reaction2 and maxMoment are
        ' flipped back.
        reaction2 = -reaction2
        maxMoment = -maxMoment

    End Sub

    ''' <summary>
    ''' Computes end moments for a span whose restraint factors act through a huge rigidity: a
    ''' factor of 1 gives full fixity, and a factor of 0 gives a near-zero moment at that end. In
    ''' Case 0 with both factors 1, both coefficients are 2, so moment1 = -6 * loadTerm / (3 *
    ''' span), which is -q * span^2 / 12 - P * span / 8.
    ''' </summary>
    Private Sub ComputeFixedEndMoments(ByVal span As Double,
                           ByVal distributedLoad As Double,
                           ByVal pointLoad As Double,
                           ByVal factor1 As Double,
                           ByVal factor2 As Double,
                           ByRef moment1 As Double,
                           ByRef moment2 As Double,
                           ByVal restraintType As Integer)

        ' Any other restraintType leaves both ByRef moments as they were passed in.
        Select Case restraintType

            Case 0 'Bi-incastro
                Dim coeff2, coeff1, stiffness2, rigidity, stiffness1, loadTerm As Double
                loadTerm = distributedLoad * span ^ 3 / 24 + pointLoad * span ^ 2 / 16

                ' With 10 ^ 99, stiffness/span dominates unless the factor is 1, which drives that
                ' end's coefficient toward infinity and its moment toward zero.
                rigidity = 10 ^ 99
                stiffness1 = rigidity * (1 - factor1)
                stiffness2 = rigidity * (1 - factor2)
                coeff1 = 2 * (1 + stiffness1 / span)
                coeff2 = 2 * (1 + stiffness2 / span)
                moment1 = -6 * (coeff2 - 1) * loadTerm / (span * (coeff2 * coeff1 - 1))
                moment2 = -6 * (coeff1 - 1) * loadTerm / (span * (coeff2 * coeff1 - 1))

            ' Here factor1 carries a known end moment rather than a restraint factor. It is copied
            ' into moment1 and then zeroed, so the left end acts as released in the stiffness
            ' terms. Because it is passed ByVal, the caller's value is unchanged.
            Case 1 'Appoggio-Incastro
                'Prima si inverte M1 con M2
                moment1 = factor1
                factor1 = 0
                Dim coeff2, coeff1, stiffness2, rigidity, stiffness1, loadTerm As Double
                loadTerm = distributedLoad * span ^ 3 / 24 + pointLoad * span ^ 2 / 16

                rigidity = 10 ^ 99
                stiffness1 = rigidity * (1 - factor1)
                stiffness2 = rigidity * (1 - factor2)
                coeff1 = 2 * (1 + stiffness1 / span)
                coeff2 = 2 * (1 + stiffness2 / span)
                ' With factor2 at 1 this reduces to -q * span^2 / 8 - 3 * P * span / 16 - moment1
                ' / 2. That is the fixed-end moment of a span released at the other end, plus half
                ' the known moment carried over.
                moment2 = -6 * (coeff1 - 1) * loadTerm / (span * (coeff2 * coeff1 - 1)) - moment1 / 2

            ' Mirror of Case 1: factor2 is the known moment at end 2, and moment1 is solved with
            ' half of it carried over.
            Case 2 'Incastro-Appoggio
                'Prima si inverte M1 con M2
                moment2 = factor2
                factor2 = 0
                Dim coeff2, coeff1, stiffness2, rigidity, stiffness1, loadTerm As Double
                loadTerm = distributedLoad * span ^ 3 / 24 + pointLoad * span ^ 2 / 16

                rigidity = 10 ^ 99
                stiffness1 = rigidity * (1 - factor1)
                stiffness2 = rigidity * (1 - factor2)
                coeff1 = 2 * (1 + stiffness1 / span)
                coeff2 = 2 * (1 + stiffness2 / span)
                moment1 = -6 * (coeff2 - 1) * loadTerm / (span * (coeff2 * coeff1 - 1)) - moment2 / 2

        End Select

    End Sub

End Class
