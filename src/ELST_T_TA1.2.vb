' Form that lets the user pick one of four section types, shows the matching input fields with
' preset example values, draws the shape on Lavagna, and after cmdCalcola draws a result frame.
' Option-button clicks go through OnTypeChanged, which resets field visibility, canvas, inputs,
' presets and results in a fixed order. _sectionTypeCode is set there and read by
' ShowFieldsForType and LoadPresetValues, while _hasResult and _resultMode decide what the Paint
' handler redraws. The 1-based control arrays filled at load are used by the clear, preset and
' reset routines, so they must be filled before any type is selected.
Partial Public NotInheritable Class ELST_T_TA1
    Inherits System.Windows.Forms.Form

    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ATTENZIONE: NON mettere pippe come Ridim() qui, perchè ad ogni modifica manuale
        ' del dimensionamento in IDE la prima volta che si ricompila,
        ' qui dentro vengono qualche volta cancellate

        _sigma = Convert.ToChar(963)
        ' The character with code 963, kept in _sigma, becomes the text of all three labels.
        SectionLabel.Text = _sigma.ToString
        HeaderLabel.Text = _sigma.ToString
        FooterLabel.Text = _sigma.ToString


        ' This Graphics object is made once and kept for direct drawing from the click handlers,
        ' while repaints from Windows use the Graphics passed to OnCanvasPaint instead.
        _canvasGraphics = Lavagna.CreateGraphics
        _canvasGraphics.Clear(System.Drawing.Color.Gainsboro)

        ' The control arrays are used from index 1, so slot 0 is never filled; ClearInputs and
        ' LoadPresetValues rely on slots 1 to 8 being set here.
        _areaBoxes(1) = PrimaryFerriBox
        _areaBoxes(2) = SecondFerriBox
        _areaBoxes(3) = ThirdFerriBox
        _areaBoxes(4) = GetFerribox4()
        _areaBoxes(5) = GetFerribox5()
        _areaBoxes(6) = GetFerribox6()
        _areaBoxes(7) = GetFerribox7()
        _areaBoxes(8) = GetFerribox8()

        _valueBoxes(1) = GetAD1()
        _valueBoxes(2) = GetAD2()
        _valueBoxes(3) = GetAD3()
        _valueBoxes(4) = GetAD4()
        _valueBoxes(5) = GetAD5()
        _valueBoxes(6) = GetAD6()
        _valueBoxes(7) = GetAD7()
        _valueBoxes(8) = GetAD8()

        _inputBoxes(1) = FirstInputBox
        _inputBoxes(2) = SecondInputBox
        _inputBoxes(3) = ThirdInputBox

        ' Output slots do not follow the control names in order: slots 6 and 7 hold FifthInputBox
        ' and SixthInputBox, after Seventh to Tenth in slots 2 to 5.
        _outputBoxes(1) = FourthInputBox
        _outputBoxes(2) = SeventhInputBox
        _outputBoxes(3) = EighthInputBox
        _outputBoxes(4) = NinthInputBox
        _outputBoxes(5) = TenthInputBox
        _outputBoxes(6) = FifthInputBox
        _outputBoxes(7) = SixthInputBox

        cboTipoDiCls.SelectedIndex = 1
        cboTipoDiFerro.SelectedIndex = 3

        CType(GetZonaSi(), RadioButton).Checked = True
        ' PerformClick raises OnTypeChanged, which sets the first section type, its fields and its
        ' presets; it must come after the arrays above are filled, because that handler indexes
        ' them.
        CType(FourthOptionButton, RadioButton).PerformClick()

        TitleLabel.Text = ""

    End Sub


    Private Sub OnTypeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstOptionButton.Click, SecondOptionButton.Click, ThirdOptionButton.Click, FourthOptionButton.Click

        ' If the sender's name matches none of the four cases, _sectionTypeCode and the caption
        ' keep their previous values, but the reset steps below still run.
        Dim w As String = CType(sender, Opzione.opzione).Name
        Select Case w
            Case StringTable.StringTable.GetString(167686)
                _sectionTypeCode = StringTable.StringTable.GetString(167706)
                Me.Text = StringTable.StringTable.GetString(167734)
            Case StringTable.StringTable.GetString(167874)
                _sectionTypeCode = StringTable.StringTable.GetString(167894)
                Me.Text = StringTable.StringTable.GetString(167902)
            Case StringTable.StringTable.GetString(168024)
                _sectionTypeCode = StringTable.StringTable.GetString(168044)
                Me.Text = StringTable.StringTable.GetString(168068)
            Case StringTable.StringTable.GetString(168208)
                _sectionTypeCode = StringTable.StringTable.GetString(168228)
                Me.Text = StringTable.StringTable.GetString(168246)
        End Select

        ' Order matters: fields are shown before the shape is drawn, and inputs are cleared before
        ' presets load, so presets are not wiped. Results are zeroed last.
        _hasResult = False
        ShowFieldsForType()
        PaintShape(_canvasGraphics)
        ClearInputs()
        LoadPresetValues()
        ResetResults()

    End Sub

    ''' <summary>
    ''' Mode stored from the last successful calculation, so later Paint events redraw the same
    ''' result frame.
    ''' </summary>
    Private _resultMode As Short

    Private Sub OnCanvasPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Lavagna.Paint

        Dim g As Graphics = e.Graphics
        ' Until a calculation succeeds, or after any change clears _hasResult, a repaint shows the
        ' plain shape, not the result.
        If Not _hasResult Then
            PaintShape(g)
        Else
            RenderFrame(g, _resultMode)
        End If

    End Sub

    Private Sub OnValueBoxClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValueBox.Click, TotalBox.Click, ResultBox.Click

        ' The clicked box's name picks the note shown in NotaS. A name with no match leaves the
        ' current note unchanged.
        Select Case CType(sender, BoxNumerico.BoxNumerico).Name
            Case StringTable.StringTable.GetString(168382)
                NotaS.Text = StringTable.StringTable.GetString(168390)
            Case StringTable.StringTable.GetString(168468)
                NotaS.Text = StringTable.StringTable.GetString(168476)
            Case StringTable.StringTable.GetString(168526)
                NotaS.Text = StringTable.StringTable.GetString(168534)
        End Select

    End Sub
    Private Sub ShowDefaultNote(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValueBox.Leave, TotalBox.Leave, ResultBox.Leave

        ' Leaving any of the three boxes puts the general note back, undoing OnValueBoxClicked.
        NotaS.Text = StringTable.StringTable.GetString(168568)

    End Sub

    Private Sub OnZoneChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZonaSi.Click, ZonaNo.Click

        ' The canvas is not redrawn here, so an old result frame stays on screen until the next
        ' Paint event, which then draws the plain shape.
        _hasResult = False
        ResetResults()

    End Sub

    Private Sub OnComboSelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        _hasResult = False
        ResetResults()

    End Sub

    Private Sub OnCalculateClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcola.Click

        ' The result is marked and drawn only if success is True after RunSectionCheck. Otherwise
        ' _hasResult stays False and the canvas is not touched here.
        Dim success As Boolean = False
        Dim failureCode As Short
        RunSectionCheck(success, failureCode)
        If success Then
            _hasResult = True
            ' The failure code is kept as the render mode, so the frame drawn now and any later
            ' repaint use the same value.
            _resultMode = failureCode
            RenderFrame(_canvasGraphics, failureCode)
        End If

    End Sub

    Private Sub OnExitClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEsci.Click
        Me.Close()
    End Sub

    Private Sub ShowFieldsForType()

        ' All six label and box pairs are first made visible, so that fields hidden for the
        ' previous type reappear; each case then hides only what its type does not use.
        FieldLabel1.Visible = True
        GetValueBox1().Visible = True
        FieldLabel2.Visible = True
        GetValueBox2().Visible = True
        FieldLabel3.Visible = True
        GetValueBox3().Visible = True
        FieldLabel4.Visible = True
        GetValueBox4().Visible = True
        FieldLabel5.Visible = True
        FirstNumericBox.Visible = True
        FieldLabel6.Visible = True
        SecondNumericBox.Visible = True

        Select Case _sectionTypeCode
            ' In this case pairs 1, 3, 5 and 6 are hidden, leaving only pairs 2 and 4. The next
            ' case hides 3 and 6, the one after hides 1 and 5, and Case Else keeps all six.
            Case StringTable.StringTable.GetString(168652)
                FieldLabel1.Visible = False
                GetValueBox1().Visible = False
                FieldLabel3.Visible = False
                GetValueBox3().Visible = False
                FieldLabel5.Visible = False
                FirstNumericBox.Visible = False
                FieldLabel6.Visible = False
                SecondNumericBox.Visible = False
                FieldLabel2.Text = StringTable.StringTable.GetString(168680)
                FieldLabel4.Text = StringTable.StringTable.GetString(168702)
            Case StringTable.StringTable.GetString(168730)
                FieldLabel3.Visible = False
                GetValueBox3().Visible = False
                FieldLabel6.Visible = False
                SecondNumericBox.Visible = False
                FieldLabel2.Text = StringTable.StringTable.GetString(168738)
                FieldLabel4.Text = StringTable.StringTable.GetString(168780)
            Case StringTable.StringTable.GetString(168822)
                FieldLabel1.Visible = False
                GetValueBox1().Visible = False
                FieldLabel5.Visible = False
                FirstNumericBox.Visible = False
                FieldLabel2.Text = StringTable.StringTable.GetString(168846)
                FieldLabel4.Text = StringTable.StringTable.GetString(168888)
            Case Else
                FieldLabel2.Text = StringTable.StringTable.GetString(168930)
                FieldLabel4.Text = StringTable.StringTable.GetString(168972)
        End Select


    End Sub
    Private Sub ClearInputs()

        Dim i As Short
        ' Every one of the eight area and value slots is emptied, including slots 5 to 8, which
        ' only the Case Else branch of LoadPresetValues sets again.
        For i = 1 To 8
            _areaBoxes(i).Testo = ""
            _valueBoxes(i).Valore = 0
        Next
    End Sub
    Private Sub LoadPresetValues()

        ' These four lines are defaults set before the type switch; a case may override them. For
        ' example, the third case never sets FirstNumericBox, so it keeps 80, and the second case
        ' keeps GetValueBox3 at 30.
        CType(_areaBoxes(1), TextBox).Text = StringTable.StringTable.GetString(169014)
        GetValueBox3().Valore = 30
        FirstNumericBox.Valore = 80
        _valueBoxes(1).Valore = 3
        ' Slots 5 to 8 are set only in Case Else; the other types leave them as ClearInputs left
        ' them.
        Select Case _sectionTypeCode
            Case StringTable.StringTable.GetString(169026)
                _inputBoxes(1).Valore = 6000
                _inputBoxes(2).Valore = -155000
                GetValueBox2().Valore = 30
                GetValueBox3().Valore = 0
                GetValueBox4().Valore = 60
                FirstNumericBox.Valore = 60
                SecondNumericBox.Valore = 0
                _areaBoxes(1).Testo = StringTable.StringTable.GetString(169054)
                _valueBoxes(1).Valore = 3
                _areaBoxes(2).Testo = Nothing
                _valueBoxes(2).Valore = 0
                _areaBoxes(3).Testo = Nothing
                _valueBoxes(3).Valore = 0
                _areaBoxes(4).Testo = StringTable.StringTable.GetString(169066)
                _valueBoxes(4).Valore = 57

            Case StringTable.StringTable.GetString(169078)
                _inputBoxes(1).Valore = 2856
                _inputBoxes(2).Valore = 20000
                GetValueBox1().Valore = 50
                GetValueBox2().Valore = 20
                GetValueBox4().Valore = 60
                FirstNumericBox.Valore = 16
                SecondNumericBox.Valore = 0
                _areaBoxes(1).Testo = StringTable.StringTable.GetString(169086)
                _valueBoxes(1).Valore = 3
                _areaBoxes(2).Testo = ""
                _valueBoxes(2).Valore = 0
                _areaBoxes(3).Testo = Nothing
                _valueBoxes(3).Valore = 0
                _areaBoxes(4).Testo = StringTable.StringTable.GetString(169098)
                _valueBoxes(4).Valore = 57

            Case StringTable.StringTable.GetString(169110)
                _inputBoxes(1).Valore = 3000
                _inputBoxes(2).Valore = -5000
                GetValueBox2().Valore = 30
                GetValueBox3().Valore = 90
                GetValueBox4().Valore = 80
                SecondNumericBox.Valore = 15
                _areaBoxes(1).Testo = StringTable.StringTable.GetString(169134)
                _valueBoxes(1).Valore = 3
                _areaBoxes(2).Testo = Nothing
                _valueBoxes(2).Valore = 0
                _areaBoxes(3).Testo = StringTable.StringTable.GetString(169146)
                _valueBoxes(3).Valore = 68
                _areaBoxes(4).Testo = StringTable.StringTable.GetString(169160)
                _valueBoxes(4).Valore = 77

            Case Else
                _inputBoxes(1).Valore = 40000
                _inputBoxes(2).Valore = -100000
                GetValueBox1().Valore = 70
                GetValueBox2().Valore = 20
                GetValueBox3().Valore = 45
                GetValueBox4().Valore = 100
                FirstNumericBox.Valore = 20
                SecondNumericBox.Valore = 20
                _areaBoxes(1).Testo = Nothing
                _valueBoxes(1).Valore = 0
                _areaBoxes(2).Testo = Nothing
                _valueBoxes(2).Valore = 0
                _areaBoxes(3).Testo = Nothing
                _valueBoxes(3).Valore = 0
                _areaBoxes(4).Testo = StringTable.StringTable.GetString(169174)
                _valueBoxes(4).Valore = 93
                _areaBoxes(5).Testo = Nothing
                _valueBoxes(5).Valore = 0
                _areaBoxes(6).Testo = Nothing
                _valueBoxes(6).Valore = 0
                _areaBoxes(7).Testo = Nothing
                _valueBoxes(7).Valore = 0
                _areaBoxes(8).Testo = Nothing
                _valueBoxes(8).Valore = 0

        End Select
    End Sub


    Private Sub ResetResults()

        ResultLabel.Visible = True

        ' Only the first output box is made visible again here; the loop below changes the values
        ' of all seven, not their visibility.
        _outputBoxes(1).Visible = True
        Dim ii As Short
        For ii = 1 To 7
            _outputBoxes(ii).Valore = 0
        Next


        ' The three summary boxes are shown and zeroed together, matching the three boxes that
        ' OnValueBoxClicked handles.
        ValueBox.Visible = True
        TotalBox.Visible = True
        ResultBox.Visible = True

        ValueBox.Valore = 0
        TotalBox.Valore = 0
        ResultBox.Valore = 0

    End Sub


End Class
