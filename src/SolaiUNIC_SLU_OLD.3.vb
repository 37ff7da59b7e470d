' Drives an input form whose per-row numeric boxes and labels are gathered into parallel arrays,
' filled with default values and shown or hidden row by row. Index i means the same row in every
' array. The second input array and the axis labels have one extra leading entry, so their row
' entries sit at i + 1. Numeric box 9 sets how many rows stay visible. The change handlers keep
' derived fields and button visibility in step and call ValidateInputs after each edit, and two
' modal dialogs held in fields supply common data and permanent loads.
Partial Public NotInheritable Class SolaiUNIC_SLU_OLD
    Inherits Form

    Private Sub OnFormLoad(sender As Object, e As EventArgs)
        ' The arrays must be filled before documentazione runs, because it writes defaults through
        ' them rather than through the controls.
        _concreteLabels(0) = ConcreteLabel1
        _concreteLabels(1) = ConcreteLabel2
        _concreteLabels(2) = ConcreteLabel3
        _concreteLabels(3) = ConcreteLabel4
        _concreteLabels(4) = ConcreteLabel5
        _concreteLabels(5) = ConcreteLabel6
        _altConcreteLabels(0) = AltConcreteLabel1
        _altConcreteLabels(1) = AltConcreteLabel2
        _altConcreteLabels(2) = AltConcreteLabel3
        _altConcreteLabels(3) = AltConcreteLabel4
        _altConcreteLabels(4) = AltConcreteLabel5
        _altConcreteLabels(5) = AltConcreteLabel6
        _axisLabels(0) = AxisLabel1
        _axisLabels(1) = AxisLabel2
        _axisLabels(2) = AxisLabel3
        _axisLabels(3) = AxisLabel4
        _axisLabels(4) = AxisLabel5
        _axisLabels(5) = AxisLabel6
        _axisLabels(6) = AxisLabel7
        ' Array positions do not follow the control numbering, for example _loadBoxes(0) is box 24
        ' and _heightBoxes(3) is box 1, so to reorder rows you edit these assignments.
        _firstInputBoxes(0) = GetFirstBox()
        _firstInputBoxes(1) = GetSecondBox()
        _firstInputBoxes(2) = GetFirstNumericBox()
        _firstInputBoxes(3) = GetFifthNumericBox()
        _firstInputBoxes(4) = GetSecondNumericBox()
        _firstInputBoxes(5) = GetThirdNumericBox()
        _secondInputBoxes(0) = GetNumericBox2()
        _secondInputBoxes(1) = GetNumericBox3()
        _secondInputBoxes(2) = GetNumericBox1()
        _secondInputBoxes(3) = GetNumericBox5()
        _secondInputBoxes(4) = GetNumericBox7()
        _secondInputBoxes(5) = GetNumericBox6()
        _secondInputBoxes(6) = GetNumericBox4()
        _loadBoxes(0) = GetBoxNumerico24()
        _loadBoxes(1) = GetBoxNumerico20()
        _loadBoxes(2) = GetBoxNumerico23()
        _loadBoxes(3) = GetBoxNumerico19()
        _loadBoxes(4) = GetBoxNumerico22()
        _loadBoxes(5) = GetBoxNumerico21()
        _bottomBarInputs(0) = GetBoxNumerico18()
        _bottomBarInputs(1) = GetBoxNumerico14()
        _bottomBarInputs(2) = GetBoxNumerico17()
        _bottomBarInputs(3) = GetBoxNumerico13()
        _bottomBarInputs(4) = GetBoxNumerico16()
        _bottomBarInputs(5) = GetBoxNumerico15()
        _fifthInputBoxes(0) = GetBoxNumerico12()
        _fifthInputBoxes(1) = GetBoxNumerico8()
        _fifthInputBoxes(2) = GetBoxNumerico11()
        _fifthInputBoxes(3) = GetBoxNumerico7()
        _fifthInputBoxes(4) = GetBoxNumerico10()
        _fifthInputBoxes(5) = GetBoxNumerico9()
        _heightBoxes(0) = GetBoxNumerico6()
        _heightBoxes(1) = GetBoxNumerico2()
        _heightBoxes(2) = GetBoxNumerico5()
        _heightBoxes(3) = GetBoxNumerico1()
        _heightBoxes(4) = GetBoxNumerico4()
        _heightBoxes(5) = GetBoxNumerico3()
        documentazione()
        ' PerformClick raises each option's click handlers as if the user had clicked, so their
        ' side effects run during load.
        GetOpzione2().PerformClick()
        GetOpzione4().PerformClick()
        ' Setting SelectedIndex raises SelectedIndexChanged; for cboSolettina this runs
        ' ComputeJoistLoad, which fills the seventh numeric box from both combo texts.
        cboTipoDiCls.SelectedIndex = 1
        cboTipoDiFerro.SelectedIndex = 3
        cboTavellone.SelectedIndex = 2
        cboSolettina.SelectedIndex = 1
        cboSolettina_Sbalzo_D.SelectedIndex = 1
        cboSolettina_Sbalzo_S.SelectedIndex = 1
        cboTavellone_Sbalzo_D.SelectedIndex = 2
        cboTavellone_Sbalzo_S.SelectedIndex = 2
        GetRadioOption().Checked = True
        _permanentLoads.GetRadioLoadA().Checked = True
        _permanentLoads.GetLoadABox().Valore = 1
        ' Runs one validation pass once every default is in place.
        ValidateInputs()
    End Sub

    Private Sub documentazione()
        ' Box 9 holds the visible-row count. With 3, UpdateVisibleRows keeps rows 0 to 2 and hides
        ' the rest.
        GetNumericBox9().Valore = 3
        _firstInputBoxes(0).Valore = 4
        _firstInputBoxes(1).Valore = 5
        _firstInputBoxes(2).Valore = 6
        _firstInputBoxes(3).Valore = 6
        _firstInputBoxes(4).Valore = 5
        _firstInputBoxes(5).Valore = 4
        ' Sets seven values, because this array has one more entry than the row arrays.
        _secondInputBoxes(0).Valore = 30
        _secondInputBoxes(1).Valore = 30
        _secondInputBoxes(2).Valore = 30
        _secondInputBoxes(3).Valore = 30
        _secondInputBoxes(4).Valore = 30
        _secondInputBoxes(5).Valore = 30
        _secondInputBoxes(6).Valore = 30
        _loadBoxes(0).Valore = 1
        _loadBoxes(1).Valore = 2
        _loadBoxes(2).Valore = 3
        _loadBoxes(3).Valore = 4
        _loadBoxes(4).Valore = 5
        _loadBoxes(5).Valore = 6
        _bottomBarInputs(0).Valore = 1
        _bottomBarInputs(1).Valore = 2
        _bottomBarInputs(2).Valore = 3
        _bottomBarInputs(3).Valore = 4
        _bottomBarInputs(4).Valore = 5
        _bottomBarInputs(5).Valore = 6
        _fifthInputBoxes(0).Valore = 1
        _fifthInputBoxes(1).Valore = 2
        _fifthInputBoxes(2).Valore = 3
        _fifthInputBoxes(3).Valore = 4
        _fifthInputBoxes(4).Valore = 5
        _fifthInputBoxes(5).Valore = 6
        _heightBoxes(0).Valore = 1
        _heightBoxes(1).Valore = 2
        _heightBoxes(2).Valore = 3
        _heightBoxes(3).Valore = 4
        _heightBoxes(4).Valore = 5
        _heightBoxes(5).Valore = 6
    End Sub

    Private Sub UpdateVisibleRows(sender As Object, e As EventArgs)
        ' Handlers can fire before OnFormLoad has filled the arrays, for example while the form's
        ' initial values are being set, so empty arrays mean nothing to do.
        If _firstInputBoxes(0) Is Nothing Then
            Exit Sub
        End If

        Dim i As Integer
        ' Every row is first made visible so that a larger count restores rows that an earlier
        ' smaller count hid.
        For i = 0 To _firstInputCount - 1
            _firstInputBoxes(i).Visible = True
            _secondInputBoxes(i + 1).Visible = True
            _concreteLabels(i).Visible = True
            _axisLabels(i + 1).Visible = True
            _altConcreteLabels(i).Visible = True
            _loadBoxes(i).Visible = True
            _bottomBarInputs(i).Visible = True
            _fifthInputBoxes(i).Visible = True
            _heightBoxes(i).Visible = True
        Next i

        ' The leading entry belongs to no row, so it is shown separately here.
        _secondInputBoxes(0).Visible = True

        ' Hides rows from the last index down to the count. For example, with _firstInputCount 6
        ' and box 9 holding 3, the loop hides rows 5, 4 and 3 and leaves second-array entries 0 to
        ' 3 visible. A count at or above _firstInputCount skips the loop. CInt rounds halves to
        ' even, so 2.5 gives 2.
        For i = _firstInputCount - 1 To CInt(GetNumericBox9().Valore) Step -1
            _concreteLabels(i).Visible = False
            _altConcreteLabels(i).Visible = False
            _axisLabels(i + 1).Visible = False
            _firstInputBoxes(i).Visible = False
            _secondInputBoxes(i + 1).Visible = False
            _loadBoxes(i).Visible = False
            _bottomBarInputs(i).Visible = False
            _fifthInputBoxes(i).Visible = False
            _heightBoxes(i).Visible = False
        Next i

        ' With zero the loop has already hidden every row, and the leading entry goes too.
        If GetNumericBox9().Valore = 0 Then
            _secondInputBoxes(0).Visible = False
        End If

        ValidateInputs()
    End Sub

    Private Sub ComputeJoistLoad(sender As System.Object, e As System.EventArgs) Handles cboSolettina.SelectedIndexChanged
        If cboSolettina Is Nothing Then
            Exit Sub
        End If
        If GetSeventhNumericBox() Is Nothing Then
            Exit Sub
        End If
        ' The ratio comes from the texts of both combos. It is passed through RoundTo with
        ' arguments 5, 2 and 1 and written to the seventh numeric box.
        GetSeventhNumericBox().Valore = Formatting.NumberFormatter.RoundTo(ComputeReinforcementRatio(cboTavellone.Text, cboSolettina.Text), 5, 2, 1)
        ValidateInputs()
    End Sub

    Private Sub ToggleCantileverPanel(sender As Object, e As EventArgs)
        ' The second button is visible only while the radio option is checked.
        If GetRadioOption().Checked Then
            GetSecondButton().Visible = True
        Else
            GetSecondButton().Visible = False
        End If
        ValidateInputs()
    End Sub

    Private Sub OnInputChanged(sender As System.Object, e As System.EventArgs)
        ValidateInputs()
    End Sub

    Private Sub ValidateLastCharacter(sender As Object, e As EventArgs)
        ' An empty note would make the Substring start at -1 and throw, so it gets the default
        ' colours and returns early.
        If GetNoteLabel().Text = "" Then
            GetNoteLabel().BackColor = Color.Moccasin
            GetNoteLabel().ForeColor = Color.Crimson
            Exit Sub
        End If

        ' A trailing comma gets the coral-and-white highlight. Any other last character keeps the
        ' default colours.
        If GetNoteLabel().Text.Substring(GetNoteLabel().Text.Length - 1, 1) = "," Then
            GetNoteLabel().BackColor = Color.Coral
            GetNoteLabel().ForeColor = Color.White
        Else
            GetNoteLabel().BackColor = Color.Moccasin
            GetNoteLabel().ForeColor = Color.Crimson
        End If
    End Sub

    Private Sub chkQuasi_Guidato(sender As Object, e As EventArgs)
    End Sub

    Private Sub OpenLoadsDialog(sender As System.Object, e As System.EventArgs)
        ' ShowDialog blocks until the dialog closes. The form lives in a field and is reused, so
        ' carico is read afterwards and reflects its latest state.
        _permanentLoads.ShowDialog()
        GetEighthNumericBox().Valore = _permanentLoads.carico
    End Sub

    Private Sub OnPlaceholderClick(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub OpenCommonDataDialog(sender As System.Object, e As System.EventArgs)
        _commonData.ShowDialog()
    End Sub

    Private Sub RecalculateAll(sender As System.Object, e As System.EventArgs) Handles cmdCalcola.Click
        ' The calculate button only builds the report; no inputs are revalidated here.
        PrintBeamDesignReport()
    End Sub

    Private Sub OnExitClick(sender As System.Object, e As System.EventArgs) Handles cmdEsci.Click
        ' Modal dialogs are not disposed when they close, so both are released here and cannot be
        ' shown again once the form closes.
        _commonData.Dispose()
        _permanentLoads.Dispose()
        Me.Close()
    End Sub

End Class
