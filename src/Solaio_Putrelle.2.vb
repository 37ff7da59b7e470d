' Runs a strength and deflection check of a floor made of joists that carry blocks and a slab,
' using the inputs on the form. OnFormLoad first maps the numeric boxes and labels into indexed
' arrays. It then sets combo and radio defaults, and their change handlers fill the load, weight
' and allowable-stress boxes from lookups in Formatting.NumberFormatter and from three load
' dialogs. Any input change clears the results. RunStructuralCheck, started by the calculate or
' print button, reads the arrays and writes shear, moment, stresses and two deflections into
' _resultBoxes. UpdateWarningVisibility then compares each result with its limit box to set the
' warnings and the status line.
Partial Public NotInheritable Class Solaio_Putrelle
    Inherits System.Windows.Forms.Form

    Private Sub OnFormLoad(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Slot 1 is the live load and is kept apart in RunStructuralCheck. Slot 2 holds the dead
        ' loads, 3 the slab, 4 the block weight and 5 the fill load. Slot 6 is not set by any code
        ' here and is only read.
        _loadBoxes(1) = GetSixthNumericBox()
        _loadBoxes(2) = GetFifthNumericBox()
        _loadBoxes(3) = GetFourthNumericBox()
        _loadBoxes(4) = GetThirdNumericBox()
        _loadBoxes(5) = GetSecondNumericBox()
        _loadBoxes(6) = GetFirstNumericBox()

        _loadLabels(1) = LoadLabel1
        _loadLabels(2) = LoadLabel2
        _loadLabels(3) = LoadLabel3
        _loadLabels(4) = LoadLabel4
        _loadLabels(5) = LoadLabel5
        _loadLabels(6) = LoadLabel6

        ' Limits pair with results in UpdateWarningVisibility: limit 1 (allowable sigma) with
        ' result 3, limit 2 (allowable tau) with result 4, limit 3 with result 5 and limit 4 with
        ' result 6.
        _limitBoxes(1) = GetNinthNumericInput()
        _limitBoxes(2) = GetTenthNumericInput()
        _limitBoxes(3) = GetThirdNumericInput()
        _limitBoxes(4) = GetSecondNumericInput()

        ' Result slots: 1 shear, 2 moment, 3 sigma, 4 tau, 5 Freccia1 and 6 Freccia2.
        _resultBoxes(1) = GetEighthNumericInput()
        _resultBoxes(2) = GetSeventhNumericInput()
        _resultBoxes(3) = GetSixthNumericInput()
        _resultBoxes(4) = GetFifthNumericInput()
        _resultBoxes(5) = GetFirstNumericInput()
        _resultBoxes(6) = GetFourthNumericInput()
        'rapporto
        _resultLabels(1) = ResultLabel1
        _resultLabels(2) = ResultLabel2
        _resultLabels(3) = ResultLabel3
        _resultLabels(4) = ResultLabel4
        _resultLabels(5) = ResultLabel5
        _resultLabels(6) = ResultLabel6

        ' Slot 1 gets the selected joist's self-weight in OnPutrellaChanged, while slot 2 is only
        ' read. Both are summed into PesoPutrelle.
        _joistWeightBoxes(1) = GetEighthNumericBox()
        _joistWeightBoxes(2) = GetSeventhNumericBox()
        _warningLabels(1) = Attenzione1
        _warningLabels(2) = Attenzione2
        _warningLabels(3) = Attenzione3
        _warningLabels(4) = Attenzione4

        _joistWeightLabels(1) = JoistWeightLabel1
        _joistWeightLabels(2) = JoistWeightLabel2

        GetPosition1Radio().Checked = True
        ' These setters raise SelectedIndexChanged. Those handlers use _loadBoxes,
        ' _joistWeightBoxes and _limitBoxes, so the arrays must be filled first.
        cboPutrella.SelectedIndex = 3
        cboTipoDiFerro.SelectedIndex = 1
        cboTavellone.SelectedIndex = 20
        ' Set before the dialog's carico is copied into _loadBoxes(2) below.
        _deadLoadDialog.GetLoad8Box().Valore = 100


        _fillLoadDialog.NuoveNorme = False
        _fillLoadDialog.GetSecondOption().Checked = True
        ' The fill dialog needs the current joist and block before its Carico is read into
        ' _loadBoxes(5) below.
        _fillLoadDialog.PutrellaUsataOLD = Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text)
        _fillLoadDialog.TavelloneUsatoOld = cboTavellone.Text


        _loadBoxes(1).Valore = _accidentalLoads.carico
        _loadBoxes(2).Valore = _deadLoadDialog.carico
        _loadBoxes(5).Valore = _fillLoadDialog.Carico


        ' Length / 100 / 5 equals length / 500, the same rule UpdateDeflectionLimits applies
        ' later, so a length of 500 gives limits of 1 and 0.5 before rounding.
        _limitBoxes(3).Valore = Formatting.NumberFormatter.Arrotonda_Allo_STEP(GetLengthBox().Valore / 100 / 5, 4, "")
        _limitBoxes(4).Valore = Formatting.NumberFormatter.Arrotonda_Allo_STEP(GetLengthBox().Valore / 100 / 10, 4, "")


        ' Warnings stay hidden until the first check, since no results exist yet.
        For i As Short = 1 To 4
            _warningLabels(i).Visible = False
        Next

        ' These are the default moment denominators. RunStructuralCheck takes the smaller one, so
        ' 16 and 10 give a moment coefficient of 1/10.
        GetFixedEndBox().Valore = 16
        GetMidspanBox().Valore = 10

        UpdateButtonStates()


    End Sub
    Private Sub UpdateSlabLoad(sender As System.Object, e As System.EventArgs) Handles NinthNumericBox.TextChanged

        ' The guard returns while OnFormLoad has not yet filled the array, since this TextChanged
        ' can fire before it. The slab load is 25 times the thickness, so 4 gives 100.
        If _loadBoxes(3) Is Nothing Then Exit Sub
        _loadBoxes(3).Valore = 25 * GetNinthNumericBox().Valore
    End Sub
    Private Sub UpdateDeflectionLimits(sender As System.Object, e As System.EventArgs) Handles LengthBox.TextChanged
        ' Keeps the two deflection limits at length/500 and length/1000 whenever the length
        ' changes. The guards skip events raised before the array is filled.
        If _limitBoxes(3) Is Nothing Then Exit Sub
        If _limitBoxes(4) Is Nothing Then Exit Sub
        _limitBoxes(3).Valore = Formatting.NumberFormatter.Arrotonda_Allo_STEP(GetLengthBox().Valore / 500, 4, "")
        _limitBoxes(4).Valore = Formatting.NumberFormatter.Arrotonda_Allo_STEP(GetLengthBox().Valore / 1000, 4, "")
    End Sub
    Private Sub ApplyIronTypeValues(sender As System.Object, e As System.EventArgs) Handles cboTipoDiFerro.SelectedIndexChanged
        If _limitBoxes(1) Is Nothing Then Exit Sub
        If _limitBoxes(2) Is Nothing Then Exit Sub
        ' The allowable sigma and tau of the selected iron type become limits 1 and 2, which are
        ' checked against results 3 and 4.
        _limitBoxes(1).Valore = Formatting.NumberFormatter.TrovaTipoFerro(cboTipoDiFerro.Text).SigmaAmmissibile
        _limitBoxes(2).Valore = Formatting.NumberFormatter.TrovaTipoFerro(cboTipoDiFerro.Text).TauAmmissibile
    End Sub
    Private Sub OnTavelloneChanged(sender As System.Object, e As System.EventArgs) Handles cboTavellone.SelectedIndexChanged
        ' The block weight goes into _loadBoxes(4). The fill load depends on both the joist and
        ' the block, so the dialog gets both before its Carico is read back into _loadBoxes(5).
        _loadBoxes(4).Valore = Formatting.NumberFormatter.PesoTavellone(cboTavellone.Text)
        _fillLoadDialog.PutrellaUsataOLD = Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text)
        _fillLoadDialog.TavelloneUsatoOld = cboTavellone.Text
        _loadBoxes(5).Valore = _fillLoadDialog.Carico
    End Sub
    Private Sub OnPutrellaChanged(sender As System.Object, e As System.EventArgs) Handles cboPutrella.SelectedIndexChanged
        ' After the joist self-weight is stored, the fill load is refreshed in the same way as in
        ' OnTavelloneChanged.
        _joistWeightBoxes(1).Valore = Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).PesoProprio
        _fillLoadDialog.PutrellaUsataOLD = Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text)
        _fillLoadDialog.TavelloneUsatoOld = cboTavellone.Text
        _loadBoxes(5).Valore = _fillLoadDialog.Carico


    End Sub
    Private Sub UpdateProposalCoefficients(sender As Object, e As EventArgs) Handles Position1Radio.CheckedChanged, Position2Radio.CheckedChanged
        ' Both radios raise CheckedChanged on a switch. Only the one becoming checked writes the
        ' proposed coefficient texts, so the event from the radio being unchecked changes nothing.
        If sender Is GetPosition1Radio() Then

            If CType(sender, Opzione.opzione).Checked = True Then
                CoefPropostoI.Text = StringTable.StringTable.GetString(312658)
                CoefPropostoM.Text = StringTable.StringTable.GetString(312672)
            End If
        Else
            If CType(sender, Opzione.opzione).Checked = True Then
                CoefPropostoI.Text = StringTable.StringTable.GetString(312686)
                CoefPropostoM.Text = StringTable.StringTable.GetString(312700)
            End If
        End If
    End Sub
    Private Sub UpdateWarningVisibility(sender As System.Object, e As System.EventArgs) Handles SixthNumericInput.TextChanged, FifthNumericInput.TextChanged, FirstNumericInput.TextChanged, FourthNumericInput.TextChanged
        If _warningLabels(1) Is Nothing Then Exit Sub
        ' A warning shows only when a result is strictly greater than its limit, so equal values
        ' pass. The four tests are sigma, tau, Freccia1 and Freccia2 in that order.
        If GetSixthNumericInput().Valore <= GetNinthNumericInput().Valore Then


            _warningLabels(1).Visible = False
        Else


            _warningLabels(1).Visible = True
        End If
        If GetFifthNumericInput().Valore <= GetTenthNumericInput().Valore Then


            _warningLabels(2).Visible = False
        Else


            _warningLabels(2).Visible = True
        End If

        If GetFirstNumericInput().Valore <= GetThirdNumericInput().Valore Then


            _warningLabels(3).Visible = False
        Else


            _warningLabels(3).Visible = True
        End If
        If GetFourthNumericInput().Valore <= GetSecondNumericInput().Valore Then


            _warningLabels(4).Visible = False
        Else


            _warningLabels(4).Visible = True
        End If

        ' The status text is one of two string-table entries, depending on whether any warning
        ' shows. RecolorStatusLabel then colours it.
        If _warningLabels(1).Visible = True OrElse _warningLabels(2).Visible = True OrElse _warningLabels(3).Visible = True OrElse _warningLabels(4).Visible = True Then
                GetStatusLabel().Text = StringTable.StringTable.GetString(312712)

        Else
                GetStatusLabel().Text = StringTable.StringTable.GetString(312784)

        End If

    End Sub
    Private Sub RecolorStatusLabel(sender As System.Object, e As System.EventArgs) Handles StatusLabel.TextChanged
        ' Empty text is handled first because Substring at Length - 1 would throw on an empty
        ' string. Only the last character decides the colours, and empty text looks the same as
        ' text that does not match.
        If GetStatusLabel().Text = "" Then
            GetStatusLabel().BackColor = Color.Moccasin
            GetStatusLabel().ForeColor = Color.Crimson
        ElseIf GetStatusLabel().Text.Substring(GetStatusLabel().Text.Length - 1, 1) = StringTable.StringTable.GetString(312846) Then
            GetStatusLabel().BackColor = Color.Coral
            GetStatusLabel().ForeColor = Color.White
        Else
            GetStatusLabel().BackColor = Color.Moccasin
            GetStatusLabel().ForeColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Any input change makes the shown results stale, so they are cleared and the button states
    ''' refreshed. The value handlers above also run on the same events.
    ''' </summary>
    Private Sub HandleSettingsChangeOne(sender As System.Object, e As System.EventArgs) Handles LengthBox.TextChanged, NinthNumericBox.TextChanged
        ClearResults()

        UpdateButtonStates()

    End Sub
    Private Sub HandleSettingsChangeTwo(sender As System.Object, e As System.EventArgs) Handles FixedEndBox.TextChanged, MidspanBox.TextChanged, _
FirstNumericBox.TextChanged, SecondNumericBox.TextChanged, ThirdNumericBox.TextChanged, FourthNumericBox.TextChanged, _
FifthNumericBox.TextChanged, SixthNumericBox.TextChanged, SeventhNumericBox.TextChanged, EighthNumericBox.TextChanged
        ClearResults()

        UpdateButtonStates()
    End Sub


    ''' <summary>
    ''' Combo changes clear results too, and this runs alongside the lookup handlers for the same
    ''' combos.
    ''' </summary>
    Private Sub HandleSettingsChangeThree(sender As System.Object, e As System.EventArgs) Handles cboTavellone.SelectedIndexChanged, cboTipoDiFerro.SelectedIndexChanged, cboPutrella.SelectedIndexChanged
        ClearResults()

        UpdateButtonStates()

    End Sub

    ''' <summary>
    ''' The dialog is kept for the form's lifetime and shown modally. Its load is read back after
    ''' ShowDialog returns, whichever button closed it.
    ''' </summary>
    Private Sub EditDeadLoads(sender As System.Object, e As System.EventArgs) Handles SecondButton.Click
        _deadLoadDialog.ShowDialog()
        _loadBoxes(2).Valore = _deadLoadDialog.carico

    End Sub
    Private Sub EditFillLoads(sender As System.Object, e As System.EventArgs) Handles ThirdButton.Click
        _fillLoadDialog.ShowDialog()
        _loadBoxes(5).Valore = _fillLoadDialog.Carico

    End Sub

    Private Sub OnCalculateClick(sender As System.Object, e As System.EventArgs) Handles cmdCalcola.Click

        ' A zero length stops here with a message, so RunStructuralCheck is not started from this
        ' button.
        If GetLengthBox().Valore / 100 = 0 Then
            Dialogs.MessageDialogs.ShowOptionMessage(1, 1)
            Exit Sub
        End If

        RunStructuralCheck()

    End Sub
    Private Sub OnExitClick(sender As System.Object, e As System.EventArgs) Handles cmdEsci.Click
        ' The three load dialogs live in fields and are reused across openings, so they are
        ' disposed here before the form closes.
        _accidentalLoads.Dispose()
        _deadLoadDialog.Dispose()
        _fillLoadDialog.Dispose()
        Me.Close()
    End Sub



    Private Sub OnPrintClick(sender As System.Object, e As System.EventArgs) Handles cmdSTAMPA.Click
        If GetLengthBox().Valore / 100 = 0 Then
            Dialogs.MessageDialogs.ShowOptionMessage(1, 1)
            Exit Sub
        End If

        ' Both branches run the check and write the report. When _reportCount is not zero, a
        ' message is shown first.
        If _reportCount = 0 Then

            RunStructuralCheck()
            WriteReport()
        Else

            Dialogs.MessageDialogs.ShowMessage(3, MessageBoxIcon.Exclamation, MessageBoxButtons.OK)
            RunStructuralCheck()
            WriteReport()
        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern as EditDeadLoads, for the live load in slot 1.
    ''' </summary>
    Private Sub EditLiveLoads(sender As System.Object, e As System.EventArgs) Handles FirstButton.Click
        _accidentalLoads.ShowDialog()
        _loadBoxes(1).Valore = _accidentalLoads.carico
    End Sub




    Private Sub RunStructuralCheck()

        ' ModuloElastico is the elastic modulus in the CoeffFreccia deflection term.
        Dim ModuloElastico As Double = 2100000
        Dim SpessoreSoletta As Double
        Dim CaricoSolaio As Double
        Dim CaricoAccidentale As Double
        Dim Carico As Double
        SpessoreSoletta = GetNinthNumericBox().Valore

        Dim Taglio, CoeffFreccia, CaricoTotale, PesoPutrelle, CoeffMomento, LuceCalcolo, Momento, Tau, Sigma As Double
        Dim InerziaSoletta, AreaSoletta, InterasseTav, Baricentro, TrasportoSoletta, Spessore, InerziaTrave, TrasportoTrave, InerziaTotale, Freccia1, Freccia2 As Double

        'geometriche trave
        Dim cp As Formatting.NumberFormatter.JoistRecord = Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text)

        ' This depth check compares slab thickness plus joist height / 10 with length / 25. A slab
        ' of 4 and a height of 120 give 16, under 20 for a length of 500, so with Position1Radio
        ' checked the user is asked, and No ends the check before anything is computed.
        If SpessoreSoletta + cp.Altezza / 10 < GetLengthBox().Valore / 25 Then
            If GetPosition1Radio().Checked = True Then
                If Dialogs.MessageDialogs.AskYesNo(1) = Windows.Forms.DialogResult.No Then Exit Sub
            End If


        End If
        ' Warnings are cleared before new results are written, and the call at the end sets them
        ' again.
        For k As Int16 = 1 To 4
            _warningLabels(k).Visible = False
        Next

        ' The live load is kept apart as CaricoAccidentale so that Freccia2 can leave it out. The
        ' area load is scaled by the block spacing / 100, so 200 at spacing 100 gives 200.
        CaricoAccidentale = (_loadBoxes(1).Valore * Formatting.NumberFormatter.InterasseTavellone(cboTavellone.Text) / 100)

        ' Indices 2–6 are the permanent loads. Index 1 is the live load and is handled in
        ' CaricoAccidentale above.
        Carico = (_loadBoxes(2).Valore + _loadBoxes(3).Valore + _loadBoxes(4).Valore + _loadBoxes(5).Valore + _loadBoxes(6).Valore) * Formatting.NumberFormatter.InterasseTavellone(cboTavellone.Text) / 100


        CaricoSolaio = Carico + CaricoAccidentale
        ' Joist weights are added as line loads as they stand, without the block spacing factor
        ' used for the area loads.
        PesoPutrelle = _joistWeightBoxes(1).Valore + _joistWeightBoxes(2).Valore
        CaricoTotale = PesoPutrelle + CaricoSolaio


        ' Shear at the support is half the total load times the length in metres, so a load of 300
        ' on a length of 500 gives 750.
        Taglio = 0.5 * CaricoTotale * GetLengthBox().Valore / 100


        _resultBoxes(1).Valore = Formatting.NumberFormatter.Arrotonda_Allo_STEP(Taglio, 2, "")

        ' The smaller denominator is used, which gives the larger moment. With 16 and 10 the
        ' coefficient is 1/10.
        If GetFixedEndBox().Valore >= GetMidspanBox().Valore Then
            CoeffMomento = 1 / GetMidspanBox().Valore
        Else
            CoeffMomento = 1 / GetFixedEndBox().Valore
        End If
        ' The calculation span is the larger of 1.1 × span and span + 0.2, and 1.1 × span wins
        ' from 2 upward. A span of 5 gives 5.5, while 1.5 gives 1.7.
        If GetLengthBox().Valore / 100 * 1.1 >= GetLengthBox().Valore / 100 + 0.2 Then
            LuceCalcolo = GetLengthBox().Valore / 100 * 1.1
        Else
            LuceCalcolo = GetLengthBox().Valore / 100 + 0.2
        End If
        ' A load of 300 over a span of 5.5 with a coefficient of 1/10 gives 907.5.
        Momento = CoeffMomento * CaricoTotale * LuceCalcolo ^ 2
        _resultBoxes(2).Valore = Formatting.NumberFormatter.Arrotonda_Allo_STEP(Momento, 2, "")

        ' Shear stress is taken on the web alone: web thickness times height, less both flange
        ' thicknesses.
        Tau = Taglio * 100 / (Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).SpessoreAnima * (Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).Altezza - 2 * Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).SpessoreAla))
        Tau = Formatting.NumberFormatter.Arrotonda_Allo_STEP(Tau, 2, "")
        _resultBoxes(4).Valore = Tau
        ' Sigma and Tau are rounded before being stored, so the warnings compare the rounded
        ' values with their limits.
        Sigma = Momento * 100 / Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).ModuloResistenza
        Sigma = Formatting.NumberFormatter.Arrotonda_Allo_STEP(Sigma, 2, "")
        _resultBoxes(3).Valore = Sigma

        ' CoeffFreccia is (48 − midspan coefficient)/384 · (span in cm)^4 / (coefficient ·
        ' ModuloElastico). With a coefficient of 8 this gives 40/3072 = 5/384, the simply supported
        ' value. With the default 10 it gives 38/3840.
        CoeffFreccia = (48 - GetMidspanBox().Valore) / 384 * (LuceCalcolo * 100) ^ 4 / (GetMidspanBox().Valore * ModuloElastico)

        InterasseTav = Formatting.NumberFormatter.InterasseTavellone(cboTavellone.Text)
        Spessore = GetNinthNumericBox().Valore
        ' Dividing by ModularRatio (15) turns the slab strip (spacing × thickness) into an
        ' equivalent area. InerziaSoletta below is that strip's own b·h³/12, divided by it the same
        ' way.
        AreaSoletta = InterasseTav * Spessore / Formatting.NumberFormatter.ModularRatio

        InerziaSoletta = InterasseTav * Spessore ^ 3 / 12 / Formatting.NumberFormatter.ModularRatio

        ' This is the composite centroid, measured from the top of the slab. The joist's own
        ' centroid sits at slab thickness plus half its height, since Altezza / 20 is half of the
        ' Altezza / 10 used above. The slab strip's centroid sits at half its thickness.
        Baricentro = (Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).Area * (Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).Altezza / 20 + Spessore) + AreaSoletta * Spessore / 2) / (Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).Area + AreaSoletta)

        ' The slab and joist parallel-axis terms both use Baricentro, so this must be computed after
        ' it.
        TrasportoSoletta = AreaSoletta * (Baricentro - Spessore / 2) ^ 2
        InerziaTrave = Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).MomentoInerzia
        TrasportoTrave = Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).Area * (Spessore + Formatting.NumberFormatter.TrovaTrave(cboPutrella.Text).Altezza / 20 - Baricentro) ^ 2
        ' The total inertia sums both sections' own inertias and both parallel-axis terms about
        ' Baricentro.
        InerziaTotale = InerziaTrave + InerziaSoletta + TrasportoSoletta + TrasportoTrave

        ' Freccia1 uses the full load including live load and is checked against
        ' _limitBoxes(3). Freccia2 leaves out CaricoAccidentale and is checked against
        ' _limitBoxes(4). Dividing by 100 turns the per-metre load into per-centimetre.
        Freccia1 = Formatting.NumberFormatter.Arrotonda_Allo_STEP(CoeffFreccia * (CaricoTotale / 100) / InerziaTotale, 4, "")
        Freccia2 = Formatting.NumberFormatter.Arrotonda_Allo_STEP(CoeffFreccia * ((Carico + PesoPutrelle) / 100) / InerziaTotale, 4, "")
        _resultBoxes(5).Valore = Freccia1
        _resultBoxes(6).Valore = Freccia2
        ' Results equal to the last ones raise no TextChanged: the warnings are set again here.
        UpdateWarningVisibility(Nothing, EventArgs.Empty)

    End Sub






End Class
