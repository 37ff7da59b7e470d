' Checks a cantilevered beam. It gathers distributed loads, end loads and an end couple, then
' computes the reaction and moment at the fixed end. From these it derives two stresses using
' section properties of the selected profile and compares them with two limits taken from the
' selected steel type. The Load handler collects the input boxes and labels into arrays filled
' from index 1, so Calculate and PrintReport can loop over them; handlers that may fire earlier
' check those slots for Nothing first. Five dialog fields supply load values, which are copied
' into boxes after each dialog closes. An input change clears results, enables or disables the
' buttons based on the length, and redraws the sketch.
Partial Public NotInheritable Class Sbalzo_Putrelle
    Inherits Form

    ''' <summary>
    ''' Fills every array before any combo SelectedIndex is set, because setting an index fires
    ''' change handlers that read _mainBoxes, _endBoxes and _fillLoads.
    ''' </summary>
    Private Sub InitializeForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Attenzione1.Visible = False
        Attenzione2.Visible = False

        ' Graphics object kept for the whole form life so input handlers can redraw immediately
        ' without waiting for a Paint event.
        _drawingGraphics = Lavagna.CreateGraphics

        _drawingGraphics.Clear(Color.Gainsboro)

        'Loads values in arrays.

        _mainBoxes(1) = GetLoadBox1()
        _mainBoxes(2) = GetLoadBox2()
        _mainBoxes(3) = GetLoadBox3()
        _mainBoxes(4) = GetLoadBox4()
        _mainBoxes(5) = GetLoadBox5()
        _mainBoxes(6) = GetLoadBox6()

        _loadLabels(1) = ResultLabel1
        _loadLabels(2) = ResultLabel2
        _loadLabels(3) = ResultLabel3
        _loadLabels(4) = ResultLabel4
        _loadLabels(5) = ResultLabel5
        _loadLabels(6) = ResultLabel6

        _steelLimitBoxes(1) = GetSteelLimitBox1()
        _steelLimitBoxes(2) = GetSteelLimitBox2()

        _resultBoxes(1) = GetResultBox1()
        _resultBoxes(2) = GetResultBox2()
        _resultBoxes(3) = GetResultBox3()
        _resultBoxes(4) = GetResultBox4()

        _reactionLabels(1) = ReactionLabel1
        _reactionLabels(2) = ReactionLabel2

        ' Slot 1 is overwritten with the profile weight each time cboPutrella changes, and
        ' Calculate adds both slots into the parallel concentrated load.
        _endBoxes(1) = GetFourthNumericBox()
        _endBoxes(2) = GetThirdNumericBox()

        _valueBoxes(1) = GetEndLoadBox()
        _valueBoxes(2) = GetEndCoupleBox()

        _sectionLabels(1) = EccentricLabel1
        _sectionLabels(2) = EccentricLabel2

        _warningLabels(1) = Attenzione1
        _warningLabels(2) = Attenzione2

        _pointLabels(1) = PanelLabel1
        _pointLabels(2) = PanelLabel2

        ' Setting these indexes raises SelectedIndexChanged, which runs OnPutrellaChanged,
        ' OnIronTypeChanged and the refresh handler, so the steel limits and profile weight are
        ' already filled in before the form shows.
        cboPutrella.SelectedIndex = 3
        cboTipoDiFerro.SelectedIndex = 1

        'Settaggio grandezza tavellone di default
        cboTavellone.SelectedIndex = 20

        ' With C3 and C4 checked by default, Calculate starts with a seismic multiplier x of 1 and
        ' a factor of 0.33.
        GetSeismicZoneYesOption().Checked = True
        _municipalSeismic.C3().Checked = True
        _municipalSeismic.C4().Checked = True
        _accidentalLoads.C3().Checked = True
        _permanentLoads.txtF().Valore = 100
        _fillLoads.NuoveNorme = False
        _fillLoads.C3().Checked = True

        ' _fillLoads needs the current profile object and slab text before its Carico is read into
        ' _mainBoxes(5) below; the two change handlers repeat this pairing for the same reason.
        _fillLoads.PutrellaUsataOLD = Formatting.NumberFormatter.CapacitaPutrella(cboPutrella.Text)
        _fillLoads.TavelloneUsatoOld = cboTavellone.Text

        _endLoadCalc.NuoveNorme = False
        _endLoadCalc.O17().Checked = True
        _endLoadCalc.gamma().Valore = 1.1

        _endLoadCalc.C18().Checked = True
        'carico1
        _mainBoxes(1).Valore = _accidentalLoads.carico
        'carico2
        _mainBoxes(2).Valore = _permanentLoads.carico

        'carico 5
        _mainBoxes(5).Valore = _fillLoads.Carico

        _valueBoxes(1).Valore = _endLoadCalc.Carico
        _valueBoxes(2).Valore = _endLoadCalc.Coppia
        ' PerformClick runs OnSeismicZoneChanged, which shows the seismic button, clears results
        ' and draws the first sketch.
        GetSeismicZoneYesOption().PerformClick()
        UpdateButtonStates()

    End Sub


    Private Sub UpdateLoadThree(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpessoreSoletta.TextChanged

        ' TextChanged can fire while the designer is still setting up controls, before Load has
        ' filled the array, so the handler does nothing until the slot exists.
        If (_mainBoxes(3) IsNot Nothing) Then
            If (GetSlabThicknessBox() Is Nothing) Then
                Exit Sub
            End If

            ' Load 3 is 25 times the thickness value, for example thickness 4 gives 100.
            _mainBoxes(3).Valore = 25 * GetSlabThicknessBox().Valore
        End If

    End Sub

    Private Sub OnIronTypeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipoDiFerro.SelectedIndexChanged

        ' Both limits come from ProprietaFerro for the selected text; UpdateWarningVisibility and
        ' Calculate compare stresses against these two boxes.
        _steelLimitBoxes(1).Valore = Formatting.NumberFormatter.ProprietaFerro(cboTipoDiFerro.Text).getFykmax
        _steelLimitBoxes(2).Valore = Formatting.NumberFormatter.ProprietaFerro(cboTipoDiFerro.Text).getFtkmax
    End Sub

    Private Sub OnTavelloneChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTavellone.SelectedIndexChanged

        ' Load 4 becomes the weight for the selected slab text, then the fill load is recomputed
        ' because it depends on both the profile and the slab.
        _mainBoxes(4).Valore = Formatting.NumberFormatter.PesoTavellone(cboTavellone.Text)

        _fillLoads.PutrellaUsataOLD = Formatting.NumberFormatter.CapacitaPutrella(cboPutrella.Text)
        _fillLoads.TavelloneUsatoOld = cboTavellone.Text
        _mainBoxes(5).Valore = _fillLoads.Carico

    End Sub


    Private Sub OnPutrellaChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPutrella.SelectedIndexChanged

        ' Profile weight goes into the first end box, where Calculate adds it to the parallel
        ' concentrated load.
        _endBoxes(1).Valore = Formatting.NumberFormatter.CapacitaPutrella(cboPutrella.Text).Peso

        _fillLoads.PutrellaUsataOLD = Formatting.NumberFormatter.CapacitaPutrella(cboPutrella.Text)
        _fillLoads.TavelloneUsatoOld = cboTavellone.Text
        _mainBoxes(5).Valore = _fillLoads.Carico

    End Sub

    Private Sub UpdateWarningVisibility(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdRisultati3.TextChanged, cdRisultati4.TextChanged, VA1.TextChanged, VA2.TextChanged
        ' Exits only when both labels are Nothing, which happens before Load has filled the array.
        If (_warningLabels(1) Is Nothing AndAlso _warningLabels(2) Is Nothing) Then
            Exit Sub
        End If


        ' _resultBoxes(3) is this same box, so this compares the bending stress with the limit taken
        ' from the steel type.
        If GetResultBox3().Valore <= GetSteelLimitBox1().Valore Then
            _warningLabels(1).Visible = False

        Else
            _warningLabels(1).Visible = True

        End If

        ' _resultBoxes(4) is this same box, so this compares the shear stress with the second steel
        ' limit.
        If GetResultBox4().Valore <= GetSteelLimitBox2().Valore Then
            _warningLabels(2).Visible = False
        Else
            _warningLabels(2).Visible = True

        End If

    End Sub

    Private Sub OnSeismicZoneChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ZonaSi.Click, ZonaNo.Click
        ' The seismic button is shown only for the "yes" option; Calculate independently reads the
        ' same option to decide whether seismic increments apply.
        If GetSeismicZoneYesOption().Checked = True Then

            GetSeismicButton().Visible = True

        Else
            GetSeismicButton().Visible = False

        End If
        ' Earlier results no longer match the inputs, so they are zeroed before the buttons and
        ' sketch are refreshed.
        ResetResults()
        UpdateButtonStates()
        If (_drawingGraphics Is Nothing) Then
            Exit Sub
        End If

        Disegna(_drawingGraphics)

    End Sub

    ''' <summary>
    ''' Repaints with the event's Graphics whenever Windows invalidates the canvas, complementing
    ''' the direct redraws done through _drawingGraphics.
    ''' </summary>
    Private Sub OnCanvasPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Lavagna.Paint

        Dim ag As Graphics = e.Graphics
        Disegna(ag)

    End Sub

    Private Sub ValidateResultText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nota.TextChanged

        ' Empty text exits early, because the Substring call below would ask for a start index of
        ' -1.
        If GetNoteLabel().Text = "" Then
            GetNoteLabel().BackColor = Color.Moccasin
            GetNoteLabel().ForeColor = Color.Crimson
            Exit Sub
        End If
        'VERIFICA ULTIMO CARATTERE
        If (GetNoteLabel().Text.Substring(GetNoteLabel().Text.Length - 1, 1) = StringTable.StringTable.GetString(253098)) Then
            GetNoteLabel().BackColor = Color.Coral
            GetNoteLabel().ForeColor = Color.White
        Else
            GetNoteLabel().BackColor = Color.Moccasin
            GetNoteLabel().ForeColor = Color.Crimson
        End If
    End Sub

    ''' <summary>
    ''' Same refresh sequence as the other input handlers: clear results, update buttons, then
    ''' redraw if the graphics exist.
    ''' </summary>
    Private Sub RefreshOnPutrellaInput(ByVal sender As Object, ByVal e As EventArgs) Handles Lunghezza.TextChanged
        ResetResults()
        UpdateButtonStates()
        If (_drawingGraphics Is Nothing) Then
            Exit Sub
        End If

        Disegna(_drawingGraphics)
    End Sub

    Private Sub RefreshOnIronInput(ByVal sender As Object, ByVal e As EventArgs) Handles CR1.TextChanged, CR2.TextChanged, CR3.TextChanged, CR4.TextChanged, CR5.TextChanged, CR6.TextChanged,
            CD1.TextChanged, CD2.TextChanged, cdCE1.TextChanged, cdCE2.TextChanged
        ResetResults()
        UpdateButtonStates()
        If (_drawingGraphics Is Nothing) Then
            Exit Sub
        End If

        Disegna(_drawingGraphics)
    End Sub

    ''' <summary>
    ''' These combos also have dedicated handlers that update dependent boxes; this handler only
    ''' performs the shared refresh.
    ''' </summary>
    Private Sub RefreshOnTavelloneInput(ByVal sender As Object, ByVal e As EventArgs) Handles cboTavellone.SelectedIndexChanged, cboTipoDiFerro.SelectedIndexChanged, cboPutrella.SelectedIndexChanged
        ResetResults()
        UpdateButtonStates()
        If (_drawingGraphics Is Nothing) Then
            Exit Sub
        End If

        Disegna(_drawingGraphics)
    End Sub

    Private Sub OnCalculateRequested(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcola.Click
        ' Zero length shows a message instead of calculating, even though UpdateButtonStates
        ' normally disables the button in that case.
        If (GetLengthBox().Valore <> 0) Then
            Calculate()
        Else
            Dialogs.MessageDialogs.ShowOptionMessage(1, 2)

        End If

    End Sub

    Private Sub OnExitClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEsci.Click

        ' The five dialog forms are disposed here, so nothing may call ShowDialog on them after
        ' this point.
        _accidentalLoads.Dispose()
        _permanentLoads.Dispose()
        _fillLoads.Dispose()
        _municipalSeismic.Dispose()
        _endLoadCalc.Dispose()

        Me.Close()

    End Sub

    Private Sub OnPrintClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSTAMPA.Click
        If (GetLengthBox().Valore <> 0) Then
            ' _selectedIndex counts prints already made. After the first print, a message is shown
            ' first, but both branches still recalculate and write the report.
            If (_selectedIndex = 0) Then
                Calculate()
                PrintReport()

            Else
                Dialogs.MessageDialogs.ShowMessage(3, MessageBoxIcon.Exclamation, MessageBoxButtons.OK)
                Calculate()
                PrintReport()

            End If
        Else
            Dialogs.MessageDialogs.ShowOptionMessage(1, 2)

        End If

    End Sub

    Private Sub EditLoadOne(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'APRE MENU CARICHI E PASSA CARICO DEFINITO ALLA VARIABILE PRECEDENTE

        _accidentalLoads.ShowDialog()
        _mainBoxes(1).Valore = _accidentalLoads.carico

    End Sub

    Private Sub EditLoadTwo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        'APRE MENU CARICHI E PASSA CARICO DEFINITO ALLA VARIABILE PRECEDENTE

        _permanentLoads.ShowDialog()
        _mainBoxes(2).Valore = _permanentLoads.carico

    End Sub


    Private Sub EditLoadFive(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        _fillLoads.ShowDialog()
        _mainBoxes(5).Valore = _fillLoads.Carico
    End Sub

    Private Sub EditSeismic(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        _municipalSeismic.ShowDialog()

    End Sub

    Private Sub EditEndLoads(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        _endLoadCalc.ShowDialog()
        _valueBoxes(1).Valore = _endLoadCalc.Carico

        _valueBoxes(2).Valore = _endLoadCalc.Coppia

    End Sub

    ''' <summary>
    ''' Computes the fixed-end reaction and moment, then the two stresses. Each stress is shown in
    ''' its result box and raises its warning when it exceeds its steel limit.
    ''' </summary>
    Private Sub Calculate()
        Dim con1, con2, gammaparal As Double
        'Integer for ciclo for.
        Dim i As Short
        ' Length box value divided by 100 gives the span used in every formula; the sketch labels
        ' the same quotient in m.
        Dim luce As Double = GetLengthBox().Valore / 100

        For i = 1 To 2

            ' Warnings from the previous run are hidden, so only the comparisons below can make
            ' them visible.
            _warningLabels(i).Visible = False

        Next

        Dim momento, x As Double
        ' Load 1 is scaled by the percentage returned by CapacitaTavellone. Loads 2 to 6 are
        ' summed and scaled the same way below.
        Dim perc As Double = _mainBoxes(1).Valore * Formatting.NumberFormatter.CapacitaTavellone(cboTavellone.Text) / 100
        Dim perc2 As Double = (_mainBoxes(2).Valore + _mainBoxes(3).Valore + _mainBoxes(4).Valore + _mainBoxes(5).Valore + _mainBoxes(6).Valore) * Formatting.NumberFormatter.CapacitaTavellone(cboTavellone.Text) / 100
        Dim gamm, gammacon, distribv, gammaconcused, wequi, fattore As Double
        If GetSeismicZoneYesOption().Checked = True Then
            ' Checked is a Boolean, which becomes -1 in arithmetic, so each checked option adds
            ' its positive coefficient: only C1 gives 1.4, only C3 gives 1.
            x = -1.4 * _municipalSeismic.C1().Checked - 1.2 * _municipalSeismic.C2().Checked - 1 * _municipalSeismic.C3().Checked

            ' Same Boolean trick, for example C4 alone gives 0.33, which scales load 1 inside the
            ' seismic increment.
            fattore = -0.33 * _municipalSeismic.C4().Checked - 0.5 * _municipalSeismic.C5().Checked - 1 * _municipalSeismic.C6().Checked
            ' Worked case: with x 1, fattore 0.33, perc2 10 and perc 3, gamm is 0.4 × (10 + 0.99)
            ' = 4.396.
            gamm = 0.4 * x * (perc2 + perc * fattore)
        Else
            gamm = 0
        End If

        wequi = perc2 + perc + gamm

        ' The two end boxes form a concentrated load treated as parallel, and it receives its own
        ' seismic increment below.
        gammaconcused = _endBoxes(1).Valore + _endBoxes(2).Valore


        'componente gamma per concentrati paralleli..
        If GetSeismicZoneYesOption().Checked = True Then
            ' Reuses x, which is only assigned when the seismic option is checked; the same
            ' condition guards this line.
            gammacon = 0.4 * x * gammaconcused
        Else
            gammacon = 0
        End If

        gammaconcused = gammaconcused + gammacon

        'SOMMA CARICHI paralleli...

        distribv = gammaconcused + wequi


        ' The end load and the end couple are both scaled by the same percentage as the
        ' distributed loads.
        If _valueBoxes(1).Valore <> 0 Then
            con1 = _valueBoxes(1).Valore * Formatting.NumberFormatter.CapacitaTavellone(cboTavellone.Text) / 100
        Else
            con1 = 0
        End If

        If _valueBoxes(2).Valore <> 0 Then
            con2 = _valueBoxes(2).Valore * Formatting.NumberFormatter.CapacitaTavellone(cboTavellone.Text) / 100
        Else
            con2 = 0
        End If
        If GetSeismicZoneYesOption().Checked = True Then
            ' A seismic increment is added to the end load only; the couple con2 enters the moment
            ' unchanged.
            gammaparal = 0.4 * x * con1
        Else
            gammaparal = 0
        End If

        Dim decompint As Double
        ' Reaction equals the distributed load times the span plus the end load and its increment.
        ' For example, distribv 2, span 1.5, con1 1 and gammaparal 0.4 give 3 + 1.4 = 4.4.
        Dim concunico As Double = distribv * luce + con1 + gammaparal
        Dim decomp As Double

        _resultBoxes(1).Valore = Formatting.NumberFormatter.cFormat(concunico, 2, "")
        ' Cantilever moment: the same numbers with con2 0.5 give 0.5 × 2 × 2.25 + 1.4 × 1.5 + 0.5
        ' = 4.85.
        momento = 0.5 * distribv * luce ^ 2 + (con1 + gammaparal) * luce + con2
        _resultBoxes(2).Valore = Formatting.NumberFormatter.cFormat(momento, 2, "")

        ' Shear-type stress: reaction times 100, divided by IX times (Y minus twice X) of the
        ' selected profile, then rounded to two decimals by cFormat.
        decomp = concunico * 100 / (Formatting.NumberFormatter.CapacitaPutrella(cboPutrella.Text).IX * (Formatting.NumberFormatter.CapacitaPutrella(cboPutrella.Text).Y - 2 * Formatting.NumberFormatter.CapacitaPutrella(cboPutrella.Text).X))
        decomp = Formatting.NumberFormatter.cFormat(decomp, 2, "")

        ' Compared against the second steel limit, the value that OnIronTypeChanged loaded from
        ' getFtkmax.
        If decomp > _steelLimitBoxes(2).Valore Then

            _warningLabels(2).Visible = True

        End If

        _resultBoxes(4).Valore = decomp
        ' Bending stress: moment times 100 divided by the profile's Z, rounded to two decimals and
        ' checked against the first steel limit.
        decompint = momento * 100 / Formatting.NumberFormatter.CapacitaPutrella(cboPutrella.Text).Z
        decompint = Formatting.NumberFormatter.cFormat(decompint, 2, "")
        If decompint > _steelLimitBoxes(1).Valore Then
            _warningLabels(1).Visible = True
        End If

        _resultBoxes(3).Valore = decompint

        ' The note text depends only on whether either warning was raised in this run.
        If _warningLabels(1).Visible = False AndAlso _warningLabels(2).Visible = False Then
            GetNoteLabel().Text = StringTable.StringTable.GetString(253104)
        Else
            GetNoteLabel().Text = StringTable.StringTable.GetString(253142)
        End If

    End Sub

    'Area di programma che crea il file di testo
    Private Sub PrintReport()

        ' The counter starts at 0, so the first call creates the file with a header and later
        ' calls append to the other path; each block is numbered with the counter.
        _selectedIndex = _selectedIndex + 1
        Dim i As Short
        If _selectedIndex = 1 Then

            ' FreeFile returns an unused file number, which is stored in _stateCode and closed at
            ' the end of this method.
            _stateCode = FreeFile()
            FileOpen(_stateCode, StringTable.StringTable.GetString(253192), OpenMode.Output)
            PrintLine(_stateCode, StringTable.StringTable.GetString(253218))
            PrintLine(_stateCode, "")
        Else
            _stateCode = FreeFile()
            FileOpen(_stateCode, StringTable.StringTable.GetString(253318), OpenMode.Append)
        End If


        PrintLine(_stateCode, "")

        PrintLine(_stateCode, StringTable.StringTable.GetString(253344) & _selectedIndex)

        PrintLine(_stateCode, StringTable.StringTable.GetString(253370) & GetLengthBox().Valore / 100)
        PrintLine(_stateCode, StringTable.StringTable.GetString(253456) & GetSlabThicknessBox().Valore)
        PrintLine(_stateCode, StringTable.StringTable.GetString(253542) & cboPutrella.Text)
        PrintLine(_stateCode, StringTable.StringTable.GetString(253628) & cboTipoDiFerro.Text)


        PrintLine(_stateCode, StringTable.StringTable.GetString(253714) & cboTavellone.Text)
        PrintLine(_stateCode, StringTable.StringTable.GetString(253800))

        ' Only non-zero loads are written, each label aligned with its value at column 45; the two
        ' loops below follow the same rule.
        For i = 1 To 6
            'purifica la stampa
            If _mainBoxes(i).Valore <> 0 Then
                PrintLine(_stateCode, _loadLabels(i).Text, TAB(45), _mainBoxes(i).Valore)
            End If

        Next 'write to file


        PrintLine(_stateCode, StringTable.StringTable.GetString(253864))

        For i = 1 To 2
            'purifica la stampa
            If _endBoxes(i).Valore <> 0 Then
                PrintLine(_stateCode, _pointLabels(i).Text, TAB(45), _endBoxes(i).Valore)
            End If
        Next

        PrintLine(_stateCode, StringTable.StringTable.GetString(253958))

        For i = 1 To 2
            'purifica la stampa
            If _valueBoxes(i).Valore <> 0 Then
                PrintLine(_stateCode, _sectionLabels(i).Text, TAB(45), _valueBoxes(i).Valore)
            End If
        Next 'write to file

        PrintLine(_stateCode, StringTable.StringTable.GetString(254018))

        PrintLine(_stateCode, _reactionLabels(1).Text, TAB(45), _resultBoxes(1).Valore)
        PrintLine(_stateCode, _reactionLabels(2).Text, TAB(45), _resultBoxes(2).Valore)
        PrintLine(_stateCode, StringTable.StringTable.GetString(254050))

        ' Bending line shows the stress at column 45 and the limit at column 60; the next line
        ' lays out the shear stress the same way.
        PrintLine(_stateCode, StringTable.StringTable.GetString(254070), TAB(45), _resultBoxes(3).Valore, TAB(60), StringTable.StringTable.GetString(254118) & _steelLimitBoxes(1).Valore, TAB(80), StringTable.StringTable.GetString(254142))


        PrintLine(_stateCode, StringTable.StringTable.GetString(254158), TAB(45), _resultBoxes(4).Valore, TAB(60), StringTable.StringTable.GetString(254210) & _steelLimitBoxes(2).Valore, TAB(80), StringTable.StringTable.GetString(254234))

        FileClose(_stateCode)

        ' After the file is closed, runs an external command built from Percorso, LetteraUnita and
        ' string table entries.
        Shell(Formatting.NumberFormatter.Percorso & StringTable.StringTable.GetString(254250) & Formatting.NumberFormatter.LetteraUnita & StringTable.StringTable.GetString(254256), AppWinStyle.NormalFocus)

    End Sub
    ''' <summary>
    ''' The guard covers calls made before controls exist. A zero length disables both buttons and
    ''' sets a prompt in the note; otherwise it clears the note and enables both buttons.
    ''' </summary>
    Private Sub UpdateButtonStates()
        If GetLengthBox() Is Nothing Then
            Exit Sub
        End If
        If (GetLengthBox().Valore = 0) Then

            GetNoteLabel().Text = StringTable.StringTable.GetString(254694)

            cmdCalcola.BackColor = Color.WhiteSmoke
            cmdCalcola.Enabled = False

            cmdSTAMPA.BackColor = Color.WhiteSmoke
            cmdSTAMPA.Enabled = False
        Else
            GetNoteLabel().Text = ""
            cmdCalcola.BackColor = Color.LemonChiffon
            cmdCalcola.Enabled = True

            cmdSTAMPA.BackColor = Color.PaleTurquoise
            cmdSTAMPA.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Zeroes result boxes 1 to 4, stopping at the first slot that is Nothing, which happens before
    ''' Load has filled the array.
    ''' </summary>
    Private Sub ResetResults()
        Dim i As Integer = 1
        Do While i <= 4

            If (_resultBoxes(i) Is Nothing) Then
                Exit Sub
            End If

            _resultBoxes(i).Valore = 0

            i = i + 1
        Loop

    End Sub

    ' Schizzo dello sbalzo: muro d'incastro, putrella, carico ripartito, carico in punta (se c'è) e
    ' quota della luce in [m].
    Private Sub Disegna(ByVal g As Graphics)
        ' Clears the canvas before the guard, so missing controls leave it blank instead of
        ' showing an old sketch.
        g.Clear(Color.Gainsboro)
        If (GetLengthBox() Is Nothing OrElse _valueBoxes(1) Is Nothing) Then
            Exit Sub
        End If

        Dim x0 As Integer = 60
        Dim x1 As Integer = 360
        Dim y0 As Integer = 110
        ' The wall is 40 by 180 pixels, ending at x0. The beam runs from x0 to x1 along y0 and is
        ' 10 pixels thick.
        g.FillRectangle(Brushes.Silver, x0 - 40, y0 - 90, 40, 180)
        g.DrawRectangle(Pens.Black, x0 - 40, y0 - 90, 40, 180)
        g.FillRectangle(Brushes.SteelBlue, x0, y0 - 5, x1 - x0, 10)
        g.DrawString(cboPutrella.Text, Me.Font, Brushes.Black, x0 + 5, y0 + 8)

        Dim freccia As New Pen(Color.Blue, 1)
        freccia.EndCap = Drawing2D.LineCap.ArrowAnchor
        g.DrawLine(Pens.Blue, x0, y0 - 40, x1, y0 - 40)
        ' Arrows start at x0 + 10 and step by 20 up to x1 - 10, giving 15 arrows from 70 to 350.
        For x As Integer = x0 + 10 To x1 - 10 Step 20
            g.DrawLine(freccia, x, y0 - 40, x, y0 - 7)
        Next
        g.DrawString("q", Me.Font, Brushes.Blue, x0 + 2, y0 - 56)
        freccia.Dispose()

        If _valueBoxes(1).Valore <> 0 Then
            ' The tip arrow and its label are drawn only for a non-zero end load, at the free end
            ' x1.
            INDICA(g, New Point(x1, y0 - 80), New Point(x1, y0 - 7), "P= " & _valueBoxes(1).Valore)
        End If

        ' The dimension line spans the drawn beam, but its label shows the length box value
        ' divided by 100.
        QUOTAORIZZONTALE(g, New Point(x0, y0 + 50), New Point(x1, y0 + 50), "L= " & GetLengthBox().Valore / 100 & " m")
    End Sub

End Class
