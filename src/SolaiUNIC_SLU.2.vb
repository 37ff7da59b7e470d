' Form logic for a continuous beam of up to six spans. The Load handler fills 1-based arrays of
' span, support-width, label and load boxes, then sets defaults and fills the load boxes from
' three reusable load dialogs. Later change handlers work through those arrays, so the arrays must
' be filled before they run. Almost every handler ends in ValidateInputs, so the form's validity
' is re-checked after each edit.
Imports BoxNumerico.BoxNumerico
Partial Public Class SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    Private Sub InitializeDefaults(ByVal e As System.Object, ByVal o As System.EventArgs) Handles MyBase.Load
        ' Index 0 of each array is left unused, so span i lines up with box i. There are seven
        ' support widths for six spans, one more than the spans, as a beam of n spans has n+1
        ' supports.
        SpanLengthBoxes(1) = GetPrimaryBox1()
        SpanLengthBoxes(2) = GetPrimaryBox2()
        SpanLengthBoxes(3) = GetPrimaryBox3()
        SpanLengthBoxes(4) = GetPrimaryBox4()
        SpanLengthBoxes(5) = GetPrimaryBox5()
        SpanLengthBoxes(6) = GetPrimaryBox6()

        SupportWidthBoxes(1) = GetSecondaryBox1()
        SupportWidthBoxes(2) = GetSecondaryBox2()
        SupportWidthBoxes(3) = GetSecondaryBox3()
        SupportWidthBoxes(4) = GetSecondaryBox4()
        SupportWidthBoxes(5) = GetSecondaryBox5()
        SupportWidthBoxes(6) = GetSecondaryBox6()
        SupportWidthBoxes(7) = GetSecondaryBox7()

        _ncLabels(1) = NcLabel1
        _ncLabels(2) = NcLabel2
        _ncLabels(3) = NcLabel3
        _ncLabels(4) = NcLabel4
        _ncLabels(5) = NcLabel5
        _ncLabels(6) = NcLabel6

        _loadBoxes(1) = SelfWeightBox
        _loadBoxes(2) = DeadLoadsABox
        _loadBoxes(3) = DeadLoadsBBox
        _loadBoxes(4) = LiveLoadsBox

        _leftCantileverBoxes(1) = GetStepBox1()
        _leftCantileverBoxes(2) = GetStepBox2()
        _leftCantileverBoxes(3) = GetStepBox3()
        _leftCantileverBoxes(4) = GetStepBox4()

        _rightCantileverBoxes(1) = GetDecimalBox1()
        _rightCantileverBoxes(2) = GetDecimalBox2()
        _rightCantileverBoxes(3) = GetDecimalBox3()
        _rightCantileverBoxes(4) = GetDecimalBox4()

        '#### INIZIALIZZAZIONE
        cboTipoDiCls.SelectedIndex = 1
        cboTipoDiFerro.SelectedIndex = 3
        cboTavellone.SelectedIndex = 2
        cboSolettina.SelectedIndex = 1
        cboSolettina_Sbalzo_D.SelectedIndex = 4
        cboSolettina_Sbalzo_S.SelectedIndex = 4
        cboTavellone_Sbalzo_D.SelectedIndex = 2
        cboTavellone_Sbalzo_S.SelectedIndex = 2

        ' Setting these indexes raises SelectedIndexChanged, which reaches RecalculateSelfWeight
        ' while Load is still running. The guards there keep it safe because _loadBoxes(1) is
        ' already set.
        GetOptionRadio().Checked = True
        ' Same section-weight computation as RecalculateSelfWeight. Keep the two calls in step so
        ' the default matches later recalculations.
        _loadBoxes(1).Valore = Formatting.NumberFormatter.RoundValue(ComputeSectionLoad(cboTavellone.Text, cboSolettina.Text), 5, 0, 1)

        ' Parts of the dead-load and live-load dialogs are disabled or hidden before they are
        ' first shown. Each instance is reused by the buttons below, so these settings stay in
        ' place for every later opening.
        _deadLoadsB.GetTabA().Enabled = False
        _deadLoadsB.GetTabB().Enabled = False
        _deadLoadsB.GetFirstTab().Enabled = False
        _deadLoadsB.GetSecondTab().Enabled = False
        _deadLoadsB.GetFourthTab().Enabled = False
        _deadLoadsB.GetFifthTab().Enabled = False

        _deadLoadsB.ValueLabel1.Visible = False
        _deadLoadsB.ValueLabel2.Visible = False
        _deadLoadsB.ValueLabel3.Visible = False
        _deadLoadsB.ValueLabel4.Visible = False
        _deadLoadsB.ValueLabel6.Visible = False
        _deadLoadsB.ValueLabel7.Visible = False

        _deadLoadsB.GetLoad1Box().Visible = False
        _deadLoadsB.GetLoad2Box().Visible = False
        _deadLoadsB.GetLoad3Box().Visible = False
        _deadLoadsB.GetLoad4Box().Visible = False
        _deadLoadsB.GetLoad6Box().Visible = False
        _deadLoadsB.GetLoad7Box().Visible = False

        _deadLoadsA.GetThirdTab().Enabled = False
        _deadLoadsA.ValueLabel5.Visible = False
        _deadLoadsA.GetLoad5Box().Visible = False
        _deadLoadsA.GetLoad8Box().Valore = 100
        _accidentalLoads.GetLoadOption1().Checked = True

        ' Copies each dialog's current carico into its summary box, so the box holds a value
        ' before the user opens the dialog.
        _loadBoxes(2).Valore = _deadLoadsA.carico
        _loadBoxes(3).Valore = _deadLoadsB.carico
        _loadBoxes(4).Valore = _accidentalLoads.carico
        GetSpanCountBox().Valore = 1

        ValidateInputs()
    End Sub
    Private Sub UpdateBoxVisibility(ByVal e As System.Object, ByVal o As System.EventArgs) Handles NumericField1.TextChanged
        ' TextChanged can fire before the Load handler has filled the arrays. Without this guard
        ' the loops below would use Nothing.
        If SpanLengthBoxes(1) Is Nothing Then Exit Sub

        ' Shows every box first and then hides those past the span count, so the result does not
        ' depend on what was visible before. Example: with a count of 3 the second loop runs for I
        ' = 6, 5, 4. It hides spans 4 to 6 and supports 5 to 7, leaving supports 1 to 4. With a
        ' count of 6 the loop does not run at all.
        Dim I As Short
        For I = 1 To 6
            SpanLengthBoxes(I).Visible = True
            SupportWidthBoxes(I + 1).Visible = True
            _ncLabels(I).Visible = True
        Next
        SupportWidthBoxes(1).Visible = True

        For I = 6 To GetSpanCountBox().Valore + 1 Step -1
            _ncLabels(I).Visible = False
            SpanLengthBoxes(I).Visible = False
            SupportWidthBoxes(I + 1).Visible = False
        Next

        ' With no spans, the first support width box goes as well, since it is not tied to any span.
        If GetSpanCountBox().Valore = 0 Then SupportWidthBoxes(1).Visible = False

        ValidateInputs()
    End Sub

    Private Sub RecalculateSelfWeight(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cboTavellone.SelectedIndexChanged, cboSolettina.SelectedIndexChanged
        ' Both guards stop the handler when the event fires while these objects are not yet set.
        If cboSolettina Is Nothing Then Exit Sub
        If _loadBoxes(1) Is Nothing Then Exit Sub

        _loadBoxes(1).Valore = Formatting.NumberFormatter.RoundValue(ComputeSectionLoad(cboTavellone.Text, cboSolettina.Text), 5, 0, 1)
        ValidateInputs()
    End Sub

    Private Sub ToggleSeismicButton(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioOptionA.CheckedChanged, RadioOptionB.CheckedChanged
        ' Both radios are handled, because checking one unchecks the other and the two events fire
        ' together. The button stays visible only while GetOptionRadio is checked.
        If GetOptionRadio().Checked Then
            FirstButton.Visible = True
        Else
            FirstButton.Visible = False
        End If
        ValidateInputs()
    End Sub
    Private Sub RefreshOnChange(ByVal e As System.Object, ByVal o As System.EventArgs) Handles NumericField2.TextChanged, NumericField3.TextChanged, NumericField4.TextChanged, NumericField5.TextChanged, NumericField6.TextChanged, NumericField7.TextChanged, NumericField8.TextChanged, NumericField9.TextChanged, NumericField10.TextChanged, NumericField11.TextChanged, NumericField12.TextChanged, NumericField13.TextChanged, NumericField14.TextChanged
        ValidateInputs()
    End Sub

    Private Sub RecolorNoteLabel(ByVal e As System.Object, ByVal o As System.EventArgs) Handles NoteLabel.TextChanged
        ' The empty case comes first because Substring(Length - 1) would throw on an empty string.
        If GetNoteLabel().Text = "" Then
            GetNoteLabel().BackColor = Color.Moccasin
            GetNoteLabel().ForeColor = Color.Crimson
        Else
            ' Compares the note's last character with the eighth letter of the literal, "E". Only
            ' a note ending in that letter turns coral on white. Any other note, or an empty one,
            ' gets moccasin with crimson.
            If GetNoteLabel().Text.Substring(GetNoteLabel().Text.Length - 1, 1) = Mid("ELLIEFFESCI", 8, 1) Then
                GetNoteLabel().BackColor = Color.Coral
                GetNoteLabel().ForeColor = Color.White
            Else
                GetNoteLabel().BackColor = Color.Moccasin
                GetNoteLabel().ForeColor = Color.Crimson
            End If
        End If
    End Sub

    Private Sub OpenDeadLoadsADialog(ByVal e As System.Object, ByVal o As System.EventArgs) Handles SecondButton.Click
        ' ShowDialog blocks until the dialog closes, and its carico is then copied into the
        ' matching summary box.
        _deadLoadsA.ShowDialog()
        _loadBoxes(2).Valore = _deadLoadsA.carico
    End Sub
    Private Sub OpenDeadLoadsBDialog(ByVal e As System.Object, ByVal o As System.EventArgs) Handles ThirdButton.Click
        _deadLoadsB.ShowDialog()
        _loadBoxes(3).Valore = _deadLoadsB.carico
    End Sub
    Private Sub OpenLiveLoadsDialog(ByVal e As System.Object, ByVal o As System.EventArgs) Handles FourthButton.Click
        _accidentalLoads.ShowDialog()
        _loadBoxes(4).Valore = _accidentalLoads.carico
    End Sub
    Private Sub OpenSeismicDialog(ByVal e As System.Object, ByVal o As System.EventArgs) Handles FirstButton.Click
        ' The seismic dialog's result is not copied into any box here.
        _seismicLoad.ShowDialog()
    End Sub

    Private Sub OnCalculateClick(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmdCalcola.Click

        CalculateDesign()

    End Sub
    Private Sub CloseForm(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmdEsci.Click
        ' The four dialogs are reused for the form's whole life, so they are disposed only here,
        ' just before the form closes.
        _accidentalLoads.Dispose()
        _deadLoadsA.Dispose()
        _seismicLoad.Dispose()
        _deadLoadsB.Dispose()
        Me.Close()
    End Sub


End Class
