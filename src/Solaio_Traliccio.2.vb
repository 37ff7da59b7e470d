' Keeps a design form's inputs consistent and runs its calculation. Allowable-stress boxes follow
' the chosen steel and concrete grades. The self-weight in _loadBoxes(1) is recomputed when class,
' thickness or the Opzione option changes. The carico values of the two load dialogs are copied
' into _loadBoxes(2) and (3). OnFormLoad fills the 1-based control arrays that every other routine
' indexes, then sets defaults, which fires the change handlers. Most handlers then call
' ResetValues, usually UpdateButtonStates, and click RadioOption5 to return to the verification
' board, which ShowSection and OnCanvasPaint draw on Lavagna.
Option Strict Off
Option Explicit On
Partial Public NotInheritable Class Solaio_Traliccio
    Inherits System.Windows.Forms.Form
#Region "Procedure e funzioni comuni a verifica=False e verifica=True"
    ''' <summary>
    ''' Runs in four steps: wire the control arrays, size and centre the form, pick default
    ''' selections, then write the allowable stresses and loads explicitly. The explicit writes come
    ''' after every default is chosen, so the final values do not depend on what the handlers saw
    ''' while the combos were still being filled one by one.
    ''' </summary>
    Private Sub OnFormLoad(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The arrays are 1-based and must be filled before any SelectedIndex is set below, because
        ' those assignments raise the SelectedIndexChanged handlers, which write through
        ' _allowableBoxes and _loadBoxes.
        _loadBoxes(1) = GetCR1()
        _loadBoxes(2) = GetCR2()
        _loadBoxes(3) = GetCR3()

        _loadLabels(1) = LoadLabel1
        _loadLabels(2) = sCR2
        _loadLabels(3) = LoadLabel3

        _barDiameterCombos(1) = DimensionSelector1
        _barDiameterCombos(2) = BottomBarSize
        _barDiameterCombos(3) = DimensionSelector3
        _barDiameterCombos(4) = DimensionSelector4
        _barDiameterCombos(5) = DimensionSelector5


        ' Slot layout: 1 holds concrete tangential stress, odd slots 3 to 11 hold concrete normal
        ' or reduced stress, and even slots 2 to 10 hold steel design strength. The handlers below
        ' write to these groups by index.
        _allowableBoxes(3) = GetNumericBox04()
        _allowableBoxes(5) = GetNumericBox02()
        _allowableBoxes(7) = Tad2
        _allowableBoxes(9) = Tad4
        _allowableBoxes(11) = Tam2
        _allowableBoxes(2) = GetNumericBox05()
        _allowableBoxes(4) = GetNumericBox03()
        _allowableBoxes(6) = Tad1
        _allowableBoxes(8) = Tad3
        _allowableBoxes(10) = Tam1
        _allowableBoxes(1) = GetNumericBox06()


        ' Every slot from 1 to 31 is filled, so code may index any slot of _resultBoxes in that
        ' range.
        _resultBoxes(1) = GetNumericBox36()
        _resultBoxes(2) = GetNumericBox37()
        _resultBoxes(3) = GetNumericBox35()
        _resultBoxes(4) = GetNumericBox34()
        _resultBoxes(5) = GetNumericBox07()
        _resultBoxes(6) = GetNumericBox17()
        _resultBoxes(7) = GetNumericBox16()
        _resultBoxes(8) = GetNumericBox15()
        _resultBoxes(9) = Tcs4
        _resultBoxes(10) = GetNumericBox13()
        _resultBoxes(11) = GetNumericBox12()
        _resultBoxes(12) = GetNumericBox11()
        _resultBoxes(13) = GetNumericBox10()
        _resultBoxes(14) = Tcm1
        _resultBoxes(15) = GetNumericBox08()
        _resultBoxes(16) = GetNumericBox33()
        _resultBoxes(17) = D2
        _resultBoxes(18) = GetNumericBox31()
        _resultBoxes(19) = GetNumericBox30()
        _resultBoxes(20) = GetNumericBox29()
        _resultBoxes(21) = GetNumericBox28()
        _resultBoxes(22) = D7
        _resultBoxes(23) = GetNumericBox24()
        _resultBoxes(24) = GetNumericBox23()
        _resultBoxes(25) = GetNumericBox22()
        _resultBoxes(26) = GetNumericBox21()
        _resultBoxes(27) = GetNumericBox20()
        _resultBoxes(28) = GetNumericBox19()
        _resultBoxes(29) = GetNumericBox18()
        _resultBoxes(30) = GetNumericBox26()
        _resultBoxes(31) = GetNumericBox25()
        ' Slots 23 to 29 of _resultLabels are never assigned here, so code indexing them must allow
        ' for Nothing.
        _resultLabels(1) = sS1
        _resultLabels(2) = sS2
        _resultLabels(3) = sS3
        _resultLabels(4) = sS4
        _resultLabels(5) = sT1
        _resultLabels(6) = sT2
        _resultLabels(7) = sT3
        _resultLabels(8) = sT4
        _resultLabels(9) = sT5
        _resultLabels(10) = sT6
        _resultLabels(11) = sT7
        _resultLabels(12) = sT8
        _resultLabels(13) = sT9
        _resultLabels(14) = sT10
        _resultLabels(15) = sT11
        _resultLabels(16) = BarLabel1
        _resultLabels(17) = BarLabel2
        _resultLabels(18) = BarLabel3
        _resultLabels(19) = BarLabel4
        _resultLabels(20) = BarLabel5
        _resultLabels(21) = BarLabel6
        _resultLabels(22) = BarLabel7
        _resultLabels(30) = BarLabel8
        _resultLabels(31) = BarLabel9
        ' _unitLabels uses slots 1 to 4 only.
        _unitLabels(1) = sS5
        _unitLabels(2) = sS6
        _unitLabels(3) = sS7
        _unitLabels(4) = sS8
        Me.Size = New System.Drawing.Size(640, 760)
        Formatting.NumberFormatter.Centreform(Me)
        ' One Graphics object is created for Lavagna and kept for ShowSection's immediate drawing.
        ' What is drawn through it is not retained, so a repaint of Lavagna is redrawn by
        ' OnCanvasPaint with the event's own Graphics.
        _drawingGraphics = Lavagna.CreateGraphics()
        Lavagna.Size = New System.Drawing.Size(610, 240)
        _drawingGraphics.Clear(System.Drawing.Color.Gainsboro)
        GetPosition1Option().Checked = True
        GetRadioOption5().Checked = True
        ' HeightCombo is selected last, so the grade and class handlers raised here run before the
        ' final thickness is in place. That is why the stresses and self-weight are written again
        ' further down.
        GradeCombo.SelectedIndex = 1
        GradeSelector.SelectedIndex = 1
        ClassCombo.SelectedIndex = 1
        LeftSupportCoeffCombo.SelectedIndex = 4
        RightSupportCoeffCombo.SelectedIndex = 4
        MidspanCoeffCombo.SelectedIndex = 2
        _barDiameterCombos(1).SelectedIndex = 0
        _barDiameterCombos(2).SelectedIndex = 0
        _barDiameterCombos(3).SelectedIndex = 0
        _barDiameterCombos(4).SelectedIndex = 0
        _barDiameterCombos(5).SelectedIndex = 0
        HeightCombo.SelectedIndex = 1
        ' The load dialogs are put in a known state before their carico values are copied into
        ' _loadBoxes(2) and (3) at the end of this method.
        GetOption1().Checked = True
        _accidentalLoads.GetOption1().Checked = True
        _permanentLoads.GetPercentBox().Valore = 100
        _allowableBoxes(2).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        _allowableBoxes(4).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        _allowableBoxes(6).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        _allowableBoxes(8).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        _allowableBoxes(10).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        _allowableBoxes(1).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).TangentialStress
        ' The text of HeightCombo picks reduced or normal concrete stress for all five odd slots
        ' at once.
        If HeightCombo.Text = StringTable.StringTable.GetString(323074) Then
            _allowableBoxes(3).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
            _allowableBoxes(5).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
            _allowableBoxes(7).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
            _allowableBoxes(9).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
            _allowableBoxes(11).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
        Else
            _allowableBoxes(3).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress
            _allowableBoxes(5).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress
            _allowableBoxes(7).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress
            _allowableBoxes(9).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress
            _allowableBoxes(11).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress

        End If


        If GetOption1().Checked = True Then
            ' Self-weight has three terms. The coefficient times 0.76 times the class height;
            ' HeightCombo times 25; and 2 times the class text's last two digits times 12 times
            ' 0.25. Example: thickness 4 and a class ending in 12 give 100 + 72 plus the first
            ' term. The branch below uses 0.52 and 30 instead, so its last term is 180. The class
            ' text must end in two digits or CDbl throws.
            _loadBoxes(1).Valore = Formatting.NumberFormatter.RoundValue(GetCodeCoefficient(ClassCombo.Text) * 0.76 * Formatting.NumberFormatter.GetClassHeight(ClassCombo.Text) + CDbl(HeightCombo.Text) * 25 + 2 * CDbl(ClassCombo.Text.Substring(ClassCombo.Text.Length - 2, 2)) * 12 * 0.25, 5, 0, 1)
        Else
            _loadBoxes(1).Valore = Formatting.NumberFormatter.RoundValue(GetCodeCoefficient(ClassCombo.Text) * 0.52 * Formatting.NumberFormatter.GetClassHeight(ClassCombo.Text) + CDbl(HeightCombo.Text) * 25 + 2 * CDbl(ClassCombo.Text.Substring(ClassCombo.Text.Length - 2, 2)) * 30 * 0.25, 5, 0, 1)
        End If
        _loadBoxes(2).Valore = _permanentLoads.carico
        _loadBoxes(3).Valore = _accidentalLoads.carico
        ' Only Lavagna stays visible at start; the three result frames are hidden until
        ' ShowSection picks one.
        fraSOLLECITAZIONI.Visible = False
        fraTENSIONI.Visible = False
        fraFERRI.Visible = False

        GetLabelDiametri().Text = StringTable.StringTable.GetString(323080)
        UpdateButtonStates()

    End Sub

    ''' <summary>
    ''' Both load dialogs are reused by every ShowDialog call, so they are disposed only here, just
    ''' before the form closes.
    ''' </summary>
    Private Sub OnExitClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEsci.Click
        _accidentalLoads.Dispose()
        _permanentLoads.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' A zero span stops here with a message. Otherwise the calculation runs and the report is
    ''' written only if it succeeded. Unlike OnCalculateClick, the shown section is left as it is.
    ''' </summary>
    Private Sub OnPrintClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSTAMPA.Click
        Dim isValid As Boolean
        '4/09/2013, messaggio errore
        If GetLnetta().Valore <> 0 Then
            RunDesignCalculation(isValid)
            If isValid Then
                WriteReport()
            End If
        Else
            Dialogs.MessageDialogs.ShowOptionMessage(1, 1)
        End If

    End Sub
    ''' <summary>
    ''' PerformClick raises the same Click handler as a user click. A valid result therefore
    ''' switches to the calculation board, and a failed one goes back to the verification board.
    ''' </summary>
    Private Sub OnCalculateClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcola.Click
        Dim isValid As Boolean

        '4/09/2013, messaggio errore
        If GetLnetta().Valore <> 0 Then

            RunDesignCalculation(isValid)
            If isValid Then
                GetRadioOption1().PerformClick()
            Else
                GetRadioOption5().PerformClick()
            End If
        Else
            Dialogs.MessageDialogs.ShowOptionMessage(1, 1)
        End If

    End Sub
    ''' <summary>
    ''' ShowDialog is modal, so carico is read only after the dialog closes. It is copied however
    ''' the dialog was closed.
    ''' </summary>
    Private Sub OnPickSecondLoadClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
        _accidentalLoads.ShowDialog()
        _loadBoxes(3).Valore = _accidentalLoads.carico
    End Sub
    Private Sub OnPickFirstLoadClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click


        _permanentLoads.ShowDialog()
        _loadBoxes(2).Valore = _permanentLoads.carico

    End Sub
    ''' <summary>
    ''' Switching position clears earlier results. The position also decides, in the span checks
    ''' below, whether the height limit message is shown.
    ''' </summary>
    Private Sub OnRefreshClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Posizione1.Click, Posizione2.Click
        ResetValues()
        UpdateButtonStates()
        GetRadioOption5().PerformClick()


    End Sub
#End Region

    ''' <summary>
    ''' Runs on every repaint of Lavagna and draws with the event's Graphics, so the board survives
    ''' being covered or resized.
    ''' </summary>
    Private Sub OnCanvasPaint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles Lavagna.Paint
        Dim LavagnaCtrl As System.Drawing.Graphics = eventArgs.Graphics
        ' The board is chosen from the RadioOption1 state at paint time, not from the last section
        ' shown.
        If GetRadioOption1().Checked = True Then
            DrawCalculationBoard(LavagnaCtrl)
        Else
            DrawVerificationBoard(LavagnaCtrl)
        End If
    End Sub
#Region "Variazioni sui controlli (tipo di acciaio e analogo sulle immagini, combo con le scelte)"


    ''' <summary>
    ''' The empty-text guard skips the update when no steel grade is selected. Otherwise the design
    ''' strength goes to the five even slots and all results are invalidated.
    ''' </summary>
    Private Sub OnSteelGradeChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GradeSelector.SelectedIndexChanged

        If GradeSelector.Text = "" Then Exit Sub
        _allowableBoxes(2).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        _allowableBoxes(4).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        _allowableBoxes(6).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        _allowableBoxes(8).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        _allowableBoxes(10).Valore = Formatting.NumberFormatter.GetSteelData(GradeSelector.Text).DesignStrength
        ResetValues()
        UpdateButtonStates()
        GetRadioOption5().PerformClick()
    End Sub
    ''' <summary>
    ''' Only concrete slots are rewritten here: slot 1 from the tangential stress and the odd slots
    ''' from reduced or normal stress.
    ''' </summary>
    Private Sub OnConcreteGradeChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GradeCombo.SelectedIndexChanged
        If GradeCombo.Text = "" Then Exit Sub

        _allowableBoxes(1).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).TangentialStress

        ' Reduced versus normal stress is chosen from HeightCombo at the moment the concrete grade
        ' changes. OnSlabThicknessChanged does not rewrite these slots.
        If HeightCombo.Text = StringTable.StringTable.GetString(323360) Then
            _allowableBoxes(3).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
            _allowableBoxes(5).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
            _allowableBoxes(7).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
            _allowableBoxes(9).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
            _allowableBoxes(11).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).ReducedStress
        Else
            _allowableBoxes(3).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress
            _allowableBoxes(5).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress
            _allowableBoxes(7).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress
            _allowableBoxes(9).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress
            _allowableBoxes(11).Valore = Formatting.NumberFormatter.GetConcreteData(GradeCombo.Text, 0).NormalStress
        End If
        ResetValues()
        UpdateButtonStates()
        GetRadioOption5().PerformClick()
    End Sub
    Private Sub OnBlockClassChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClassCombo.SelectedIndexChanged
        If HeightCombo.Text <> "" Then
            If ClassCombo.Text <> "" Then


                ' The height limit: HeightCombo plus the class height must reach span times 100
                ' times 1.05 divided by 25. Example: span 5 gives 21, so thickness 4 with a class
                ' height of 16 (total 20) fails. The message appears only with Position1 checked,
                ' and it does not block: the handler goes on to recompute and reset.
                If CDbl(HeightCombo.Text) + Formatting.NumberFormatter.GetClassHeight(ClassCombo.Text) < GetLnetta().Valore * 100 * 1.05 / 25 Then
                    If GetPosition1Option().Checked = True Then
                        Dialogs.MessageDialogs.ShowErrorDetail(4, 0)
                        ClassCombo.Focus()
                    End If
                End If
            End If
        End If
        ' The self-weight is recomputed through ComputeSlabWeight with the same rounding arguments
        ' used at load.
        _loadBoxes(1).Valore = Formatting.NumberFormatter.RoundValue(ComputeSlabWeight(ClassCombo.Text, HeightCombo.Text, GetOption1().Checked), 5, 0, 1)
        ResetValues()
        UpdateButtonStates()
        GetRadioOption5().PerformClick()

    End Sub

    ''' <summary>
    ''' The checked Opzione decides which formula the self-weight uses, so it is recomputed on every
    ''' click. This handler skips UpdateButtonStates, unlike most here.
    ''' </summary>
    Private Sub OnJoistTypeClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opzione1.Click, Opzione2.Click


        _loadBoxes(1).Valore = Formatting.NumberFormatter.RoundValue(ComputeSlabWeight(ClassCombo.Text, HeightCombo.Text, GetOption1().Checked), 5, 0, 1)
        ResetValues()

        GetRadioOption5().PerformClick()
    End Sub
    ''' <summary>
    ''' The same height check as for the class, with focus returned to HeightCombo. The allowable
    ''' stresses that depend on HeightCombo are not refreshed here.
    ''' </summary>
    Private Sub OnSlabThicknessChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HeightCombo.SelectedIndexChanged
        If HeightCombo.Text <> "" Then
            If ClassCombo.Text <> "" Then

                If CDbl(HeightCombo.Text) + Formatting.NumberFormatter.GetClassHeight(ClassCombo.Text) < GetLnetta().Valore * 100 * 1.05 / 25 Then
                    If GetPosition1Option().Checked = True Then
                        Dialogs.MessageDialogs.ShowErrorDetail(4, 0)
                        HeightCombo.Focus()
                    End If
                End If
            End If
        End If
        _loadBoxes(1).Valore = Formatting.NumberFormatter.RoundValue(ComputeSlabWeight(ClassCombo.Text, HeightCombo.Text, GetOption1().Checked), 5, 0, 1)
        ResetValues()

        GetRadioOption5().PerformClick()
    End Sub
    ''' <summary>
    ''' With either combo empty the handler exits before ResetValues, so earlier results stay shown.
    ''' </summary>
    Private Sub OnSpanLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Lnetta.Leave
        If HeightCombo.Text = "" Then Exit Sub
        If ClassCombo.Text = "" Then Exit Sub

        ' Same limit again. This handler does not recompute _loadBoxes(1).
        If CDbl(HeightCombo.Text) + Formatting.NumberFormatter.GetClassHeight(ClassCombo.Text) < GetLnetta().Valore * 100 * 1.05 / 25 Then
            If GetPosition1Option().Checked = True Then
                Dialogs.MessageDialogs.ShowErrorDetail(4, 0)
                GetLnetta().Focus()
            End If
        End If
        ResetValues()
        UpdateButtonStates()
        GetRadioOption5().PerformClick()

    End Sub
    ''' <summary>
    ''' Any change of a moment coefficient invalidates computed results and returns to the
    ''' verification view.
    ''' </summary>
    Private Sub OnMomentCoefficientChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MidspanCoeffCombo.SelectedIndexChanged, RightSupportCoeffCombo.SelectedIndexChanged, LeftSupportCoeffCombo.SelectedIndexChanged
        ResetValues()
        UpdateButtonStates()
        GetRadioOption5().PerformClick()
    End Sub
    ''' <summary>
    ''' All five bar-diameter combos share this handler, and each change discards earlier results.
    ''' </summary>
    Private Sub OnOptionChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DimensionSelector5.SelectedIndexChanged, DimensionSelector4.SelectedIndexChanged, DimensionSelector3.SelectedIndexChanged, BottomBarSize.SelectedIndexChanged, DimensionSelector1.SelectedIndexChanged
        ResetValues()

        UpdateButtonStates()
        GetRadioOption5().PerformClick()
    End Sub
    ''' <summary>
    ''' The empty case must exit first, because the last-character test below would call Substring
    ''' with a negative start on empty text. Text ending in the string-table character is shown
    ''' coral on white; anything else uses the default colours.
    ''' </summary>
    Private Sub RecolorNote(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Nota.TextChanged
        If GetNota().Text = "" Then
            GetNota().BackColor = System.Drawing.Color.Moccasin
            GetNota().ForeColor = System.Drawing.Color.Crimson
            Exit Sub

        End If
        If GetNota().Text.Substring(GetNota().Text.Length - 1, 1) = StringTable.StringTable.GetString(323366) Then
            GetNota().BackColor = System.Drawing.Color.Coral
            GetNota().ForeColor = System.Drawing.Color.White
        Else
            GetNota().BackColor = System.Drawing.Color.Moccasin
            GetNota().ForeColor = System.Drawing.Color.Crimson
        End If
    End Sub

#End Region
#Region "Gestione head verifica=False"
    ''' <summary>
    ''' The section number is the last character of the clicked control's name, so every Visualizza
    ''' control's name must end in a digit from 1 to 5. For example, Visualizza3 shows the Tensioni
    ''' frame. CType throws if the sender is not an Opzione.opzione.
    ''' </summary>
    Private Sub OnPanelRadioChecked(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Visualizza1.Click, Visualizza2.Click, Visualizza3.Click, Visualizza4.Click, Visualizza5.Click
        Dim controlName As String 'riconosce la selezione delle voci alto-sx e setta opportunamente le visibilità e le coordinate degli oggetti
        Dim sectionIndex As Int16
        controlName = CType(eventSender, Opzione.opzione).Name
        sectionIndex = CShort(controlName.Substring(controlName.Length - 1, 1))
        ShowSection(sectionIndex)
    End Sub
    ''' <summary>
    ''' Each case sets all four visibilities, so exactly one of Lavagna and the three frames is
    ''' shown, and it is moved to (8, 420). Cases 1 and 5 both show Lavagna but draw different
    ''' boards. Any other value changes nothing.
    ''' </summary>
    Private Sub ShowSection(ByVal sectionIndex As Int16)
        Select Case sectionIndex
            Case 1 'calcolo
                Lavagna.Visible = True
                fraSOLLECITAZIONI.Visible = False
                fraTENSIONI.Visible = False
                fraFERRI.Visible = False
                Lavagna.Location = New System.Drawing.Point(8, 420)

                DrawCalculationBoard(_drawingGraphics) 'visualizzo la lavagna
            Case 2 'Sollecitazioni
                Lavagna.Visible = False
                fraSOLLECITAZIONI.Visible = True
                fraTENSIONI.Visible = False
                fraFERRI.Visible = False
                fraSOLLECITAZIONI.Location = New System.Drawing.Point(8, 420)
            Case 3 'Tensioni
                Lavagna.Visible = False
                fraSOLLECITAZIONI.Visible = False
                fraTENSIONI.Visible = True
                fraFERRI.Visible = False
                fraTENSIONI.Location = New System.Drawing.Point(8, 420)

            Case 4 'Ferri longitudinali
                Lavagna.Visible = False
                fraSOLLECITAZIONI.Visible = False
                fraTENSIONI.Visible = False
                fraFERRI.Visible = True
                fraFERRI.Location = New System.Drawing.Point(8, 420)

            Case 5 'Verifiche
                Lavagna.Visible = True
                fraSOLLECITAZIONI.Visible = False
                fraTENSIONI.Visible = False
                fraFERRI.Visible = False
                Lavagna.Location = New System.Drawing.Point(8, 420)

                DrawVerificationBoard(_drawingGraphics) 'visualizzo la lavagna
        End Select
    End Sub
#End Region
#Region "Delimitatori"
    ''' <summary>
    ''' Split is zero-based, so parts(2) is the third piece of the text. Text with fewer than two
    ''' delimiters throws, and CDbl parses with the current culture.
    ''' </summary>
    Private Function ParseSecondValue(ByVal text As String) As Double
        Dim parts As String()
        parts = Split(text, StringTable.StringTable.GetString(324416))
        ParseSecondValue = CDbl(parts(2))
    End Function

    ''' <summary>
    ''' A class text with digits 16 at positions 2 to 3 and Option1 gives spacing (16+2+10)/100 =
    ''' 0.28, about 3.571 per metre, and unitFactor (1-0.357)/0.045, about 14.29. With Option2 the
    ''' spacing is 0.38, about 2.632 per metre, and unitFactor about 16.37. The class text needs at
    ''' least four characters, numeric at positions 2 to 3 and at the end.
    ''' </summary>
    Private Sub CalculateSelfWeight()

        Dim spacing, countPerMeter, unitFactor, tileLoad, supportLoad As Double
        Dim totalLoad As Double
        If HeightCombo.Text = "" Then Exit Sub
        If ClassCombo.Text = "" Then Exit Sub
        ' With neither option checked, nothing is computed and _loadBoxes(1) keeps its previous
        ' value.
        If GetOption1().Checked = False AndAlso GetOption2().Checked = False Then Exit Sub

        totalLoad = CDbl(HeightCombo.Text) * 25

        If GetOption1().Checked = True Then
            spacing = (CDbl(ClassCombo.Text.Substring(2, 2)) + 2 + 10) / 100
        Else
            spacing = (CDbl(ClassCombo.Text.Substring(2, 2)) + 2 + 20) / 100
        End If

        countPerMeter = 1 / spacing
        If GetOption1().Checked = True Then

            unitFactor = (1 - 0.1 * countPerMeter) / (0.25 * (CDbl(ClassCombo.Text.Substring(2, 2)) + 2) / 100)
        Else

            unitFactor = (1 - 0.2 * countPerMeter) / (0.25 * (CDbl(ClassCombo.Text.Substring(2, 2)) + 2) / 100)
        End If

        tileLoad = unitFactor * ComputeBlockWeight(ClassCombo.Text)  'resiste a interasse 25

        '******  in N, sotto appoggio solaio
        If GetOption1().Checked = True Then
            ' With a class text ending in 12, this gives 1000*12*0.0025*3.571, about 107.1. The
            ' other branch doubles the factor and uses Option2's count: 60*2.632, about 157.9.
            supportLoad = 1000 * CDbl(ClassCombo.Text.Substring(ClassCombo.Text.Length - 2)) * 0.0025 * countPerMeter
        Else

            supportLoad = 2000 * CDbl(ClassCombo.Text.Substring(ClassCombo.Text.Length - 2)) * 0.0025 * countPerMeter
        End If


        '****** complessivo in N,
        totalLoad = supportLoad + totalLoad + tileLoad 'aggiunto peso tegola

        ' The total is the thickness term plus supportLoad plus tileLoad. It is rounded with the
        ' same arguments as every other self-weight write to _loadBoxes(1).
        _loadBoxes(1).Valore = Formatting.NumberFormatter.RoundValue(totalLoad, 5, 0, 1)
    End Sub
#End Region

End Class
