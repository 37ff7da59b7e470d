' Part of a form that collects span, support and load inputs, fills them with defaults on load,
' and recomputes weight fields whenever list selections change. Each weight is ComputeSlabWeight
' of four list texts, passed through NumberFormatter.DBricercaSAPOLA with 5, 2, 1 and written to a
' numeric box. Three handlers share the joist width and spacing lists, so one change there updates
' three boxes. The span count box drives UpdateRowVisibility, which shows or hides whole rows of
' controls by array index, so LoadDefaults must fill the arrays first. Most input handlers end
' with UpdateCalculateButtonState, and the two load dialogs copy their totals back after closing.
Partial Public NotInheritable Class ELST_5_SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    Public WithEvents Label5 As System.Windows.Forms.Label

    Public WithEvents Label6 As System.Windows.Forms.Label

    Friend WithEvents GetStatusLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Its SelectedIndexChanged is handled by OnCantileverSChanged, OnCantileverDChanged and
    ''' OnSlabSelectionChanged. One change therefore recomputes GetNumericBox34, GetNumericBox33 and
    ''' GetNumericBox14 together, and the same holds for cboInterasseTravetti.
    ''' </summary>
    Public WithEvents cboLarghezzaTravetto As System.Windows.Forms.ComboBox

    Public WithEvents Label7 As System.Windows.Forms.Label

    Public WithEvents cboInterasseTravetti As System.Windows.Forms.ComboBox

    Public WithEvents Label8 As System.Windows.Forms.Label

    Public WithEvents cboSpessoreSolettina As System.Windows.Forms.ComboBox

    Public WithEvents Label9 As System.Windows.Forms.Label

    Friend WithEvents GetGroupBox2 As System.Windows.Forms.GroupBox

    Friend WithEvents GetGroupBox3 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' LoadDefaults gathers GetOption1 to GetOption4 into _constraintOptions and then checks
    ''' GetOption1 and GetOption4.
    ''' </summary>
    Friend WithEvents GetOption2 As Opzione.opzione

    Friend WithEvents GetOption1 As Opzione.opzione

    Friend WithEvents GetOption3 As Opzione.opzione

    Friend WithEvents GetOption4 As Opzione.opzione

    Friend WithEvents ExitButton As System.Windows.Forms.Button

#Region "DICHIARAZIONI"
    ''' <summary>
    ''' Left cantilever self-weight into GetNumericBox34. Runs when one of the two
    ''' left-cantilever lists, the joist width list or the joist spacing list changes.
    ''' </summary>
    Private Sub OnCantileverSChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cboAltezzaLaterizio_Sbalzo_S.SelectedIndexChanged, cboSolettina_Sbalzo_S.SelectedIndexChanged, _
        cboLarghezzaTravetto.SelectedIndexChanged, cboInterasseTravetti.SelectedIndexChanged
        ' The four texts reach ComputeSlabWeight in a fixed order: the cantilever's
        ' cboAltezzaLaterizio list, its cboSolettina list, then joist width and spacing. The
        ' result goes through DBricercaSAPOLA with 5, 2, 1 before the box sees it.
        GetNumericBox34.Valore = Global.Formatting.NumberFormatter.DBricercaSAPOLA( _
                                    ComputeSlabWeight(Me.cboAltezzaLaterizio_Sbalzo_S.Text, _
                                                           Me.cboSolettina_Sbalzo_S.Text, _
                                                           Me.cboLarghezzaTravetto.Text, _
                                                           Me.cboInterasseTravetti.Text), _
                                                           5, 2, 1)
    End Sub

    ''' <summary>
    ''' Same calculation as OnCantileverSChanged but with the _D lists, writing to GetNumericBox33.
    ''' </summary>
    Private Sub OnCantileverDChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cboAltezzaLaterizio_Sbalzo_D.SelectedIndexChanged, cboSolettina_Sbalzo_D.SelectedIndexChanged, _
        cboLarghezzaTravetto.SelectedIndexChanged, cboInterasseTravetti.SelectedIndexChanged
        GetNumericBox33.Valore = Global.Formatting.NumberFormatter.DBricercaSAPOLA( _
                                                        ComputeSlabWeight(Me.cboAltezzaLaterizio_Sbalzo_D.Text, _
                                                           Me.cboSolettina_Sbalzo_D.Text, _
                                                           Me.cboLarghezzaTravetto.Text, _
                                                           Me.cboInterasseTravetti.Text), _
                                                           5, 2, 1)
    End Sub
#End Region

#Region "GESTIONE FORM"
    ''' <summary>
    ''' Runs on Load. Every control array is filled before any value is set, because handlers raised
    ''' by the later assignments index into these arrays. UpdateRowVisibility checks
    ''' _spanLengthBoxes(0) and does nothing until it has been assigned.
    ''' </summary>
    Private Sub LoadDefaults(ByVal e As System.Object, ByVal o As System.EventArgs) Handles MyBase.Load
        _spanLabels(0) = Me.SpanLabel1
        _spanLabels(1) = Me.SpanLabel2
        _spanLabels(2) = Me.SpanLabel3
        _spanLabels(3) = Me.SpanLabel4
        _spanLabels(4) = Me.SpanLabel5
        _spanLabels(5) = Me.SpanLabel6
        _loadRowLabels(0) = Me.LoadRowLabel1
        _loadRowLabels(1) = Me.LoadRowLabel2
        _loadRowLabels(2) = Me.LoadRowLabel3
        _loadRowLabels(3) = Me.LoadRowLabel4
        _loadRowLabels(4) = Me.LoadRowLabel5
        _loadRowLabels(5) = Me.LoadRowLabel6
        ' Seven support labels and seven support boxes against six span boxes. Entry 0 is a leading
        ' item, and span i pairs with entry i + 1.
        _supportLabels(0) = Me.nA1
        _supportLabels(1) = Me.nA2
        _supportLabels(2) = Me.nA3
        _supportLabels(3) = Me.nA4
        _supportLabels(4) = Me.nA5
        _supportLabels(5) = Me.nA6
        _supportLabels(6) = Me.nA7
        'array di campi numerici per disattivare campi di input
        _spanLengthBoxes(0) = GetFifthNumericBox
        _spanLengthBoxes(1) = GetNinthNumericBox
        _spanLengthBoxes(2) = GetSixthNumericBox
        _spanLengthBoxes(3) = GetSeventhNumericBox
        _spanLengthBoxes(4) = GetEighthNumericBox
        _spanLengthBoxes(5) = GetTenthNumericBox
        _supportWidthBoxes(0) = SupportA1Box
        _supportWidthBoxes(1) = SupportA2Box
        _supportWidthBoxes(2) = SupportA3Box
        _supportWidthBoxes(3) = GetSecondNumericBox
        _supportWidthBoxes(4) = GetFourthNumericBox
        _supportWidthBoxes(5) = GetThirdNumericBox
        _supportWidthBoxes(6) = GetPrimaryNumericBox
        'radiobutton sezione:
        _constraintOptions(0) = GetOption1
        _constraintOptions(1) = GetOption2
        _constraintOptions(2) = GetOption3
        _constraintOptions(3) = GetOption4
        ' Load rows take the numbered boxes in descending blocks of four. Row 0 gets 24, 23, 22
        ' and 21 for extra permanent, extra live, point permanent and point live, and row 5 gets
        ' 04, 03, 02 and 01.
        _extraPermanentBoxes(0) = GetNumericBox24
        _extraPermanentBoxes(1) = GetNumericBox20
        _extraPermanentBoxes(2) = GetNumericBox16
        _extraPermanentBoxes(3) = GetNumericBox12
        _extraPermanentBoxes(4) = GetNumericBox08
        _extraPermanentBoxes(5) = GetNumericBox04
        _extraLiveBoxes(0) = GetNumericBox23
        _extraLiveBoxes(1) = GetNumericBox19
        _extraLiveBoxes(2) = GetNumericBox15
        _extraLiveBoxes(3) = GetNumericBox11
        _extraLiveBoxes(4) = GetNumericBox07
        _extraLiveBoxes(5) = GetNumericBox03
        _pointPermanentBoxes(0) = GetNumericBox22
        _pointPermanentBoxes(1) = GetNumericBox18
        _pointPermanentBoxes(2) = GetNumericBox14
        _pointPermanentBoxes(3) = GetNumericBox10
        _pointPermanentBoxes(4) = GetNumericBox06
        _pointPermanentBoxes(5) = GetNumericBox02
        _pointLiveBoxes(0) = GetNumericBox21
        _pointLiveBoxes(1) = GetNumericBox17
        _pointLiveBoxes(2) = GetNumericBox13
        _pointLiveBoxes(3) = GetNumericBox09
        _pointLiveBoxes(4) = GetNumericBox05
        _pointLiveBoxes(5) = GetNumericBox01
        ' Both cantilever arrays are filled at indices 1 to 4 only, and index 0 is not assigned
        ' here.
        _leftCantileverBoxes(1) = GetNumericBox26
        _leftCantileverBoxes(2) = GetNumericBox32
        _leftCantileverBoxes(3) = GetNumericBox31
        _leftCantileverBoxes(4) = GetNumericBox30
        _rightCantileverBoxes(1) = GetNumericBox25
        _rightCantileverBoxes(2) = GetNumericBox29
        _rightCantileverBoxes(3) = GetNumericBox28
        _rightCantileverBoxes(4) = GetNumericBox27
        ' These clicks come before the SelectedIndex assignments below. A CheckedChanged on
        ' FourthOption runs FillComboBoxes, which gives the lists the items those indices refer
        ' to.
        Call FourthOption.PerformClick()
        Call SecondOption.PerformClick()
        'viene preimpostato
        Me.cboTipoDiCls.SelectedIndex = 2
        Me.cboTipoDiFerro.SelectedIndex = 3
        Me.cboLunghezzaLaterizio.SelectedIndex = 0
        Me.cboSpessoreSolettina.SelectedIndex = 1
        Me.cboAltezzaLaterizio_Sbalzo_S.SelectedIndex = 2
        Me.cboSolettina_Sbalzo_S.SelectedIndex = 1
        Me.cboAltezzaLaterizio_Sbalzo_D.SelectedIndex = 2
        Me.cboSolettina_Sbalzo_D.SelectedIndex = 1
        Me.GetSecondaryOption.Checked = True
        Me.GetStatusLabel.Text = ""
        Me.GetStatusLabel.BackColor = Color.Transparent
        Me.GetOption1.Checked = True
        Me.GetOption4.Checked = True
        _permanentLoads.GetDefaultOption.Checked = True
        _permanentLoads.GetCoefficientBox.Valore = 1.0
        _finishLoads.GetCoefficientBox.Valore = 1.0
        ' Only three spans are shown by default, but all six lengths and seven support widths are
        ' filled. Rows revealed later by a larger count therefore already hold numbers.
        Me.spanCountBox.Valore = 3.0
        _spanLengthBoxes(0).Valore = 4.0
        _spanLengthBoxes(1).Valore = 5.0
        _spanLengthBoxes(2).Valore = 6.0
        _spanLengthBoxes(3).Valore = 6.0
        _spanLengthBoxes(4).Valore = 5.0
        _spanLengthBoxes(5).Valore = 4.0
        'larghezza degli appoggi
        _supportWidthBoxes(0).Valore = 30.0
        _supportWidthBoxes(1).Valore = 30.0
        _supportWidthBoxes(2).Valore = 30.0
        _supportWidthBoxes(3).Valore = 30.0
        _supportWidthBoxes(4).Valore = 30.0
        _supportWidthBoxes(5).Valore = 30.0
        _supportWidthBoxes(6).Valore = 30.0
        _extraPermanentBoxes(0).Valore = 1.0
        _extraPermanentBoxes(1).Valore = 2.0
        _extraPermanentBoxes(2).Valore = 3.0
        _extraPermanentBoxes(3).Valore = 4.0
        _extraPermanentBoxes(4).Valore = 5.0
        _extraPermanentBoxes(5).Valore = 6.0
        _extraLiveBoxes(0).Valore = 1.0
        _extraLiveBoxes(1).Valore = 2.0
        _extraLiveBoxes(2).Valore = 3.0
        _extraLiveBoxes(3).Valore = 4.0
        _extraLiveBoxes(4).Valore = 5.0
        _extraLiveBoxes(5).Valore = 6.0
        _pointPermanentBoxes(0).Valore = 1.0
        _pointPermanentBoxes(1).Valore = 2.0
        _pointPermanentBoxes(2).Valore = 3.0
        _pointPermanentBoxes(3).Valore = 4.0
        _pointPermanentBoxes(4).Valore = 5.0
        _pointPermanentBoxes(5).Valore = 6.0
        _pointLiveBoxes(0).Valore = 1.0
        _pointLiveBoxes(1).Valore = 2.0
        _pointLiveBoxes(2).Valore = 3.0
        _pointLiveBoxes(3).Valore = 4.0
        _pointLiveBoxes(4).Valore = 5.0
        _pointLiveBoxes(5).Valore = 6.0
        _leftCantileverBoxes(1).Valore = 1.5
        _leftCantileverBoxes(2).Valore = 1.1
        _leftCantileverBoxes(3).Valore = 1.1
        _leftCantileverBoxes(4).Valore = 1.1
        _rightCantileverBoxes(1).Valore = 2.0
        _rightCantileverBoxes(2).Valore = 1.2
        _rightCantileverBoxes(3).Valore = 1.2
        _rightCantileverBoxes(4).Valore = 1.2
        ' The three load fields start from whatever the dialog objects hold before either dialog
        ' has been opened.
        GetThirteenthNumericBox.Valore = _finishLoads.Carico
        GetEleventhNumericBox.Valore = _permanentLoads.carico
        GetTwelfthNumericBox.Valore = _accidentalLoads.carico
        UpdateCalculateButtonState()
        Global.Printing.ReportPrinter.CenterTitle(Me, 5.9)
    End Sub

    ''' <summary>
    ''' Rebuilds five lists from one of two sets of arrays, picked by FourthOption. Clearing leaves
    ''' SelectedIndex at -1, so each reassignment that follows changes the index, and the weight
    ''' handlers rerun with the new texts. Index 2 needs at least three entries in _sectionNames and
    ''' _brickNames, and index 0 needs at least one in the other arrays. The cboSolettina cantilever
    ''' lists are not refilled here and keep their items.
    ''' </summary>
    Private Sub FillComboBoxes(ByVal e As System.Object, ByVal o As System.EventArgs) Handles FourthOption.CheckedChanged
        Dim i As Integer
        cboAltezzaLaterizio.Items.Clear()
        If FourthOption.Checked Then
            For i = 0 To UBound(_sectionNames)
                cboAltezzaLaterizio.Items.Add(_sectionNames(i))
            Next
        Else
            For i = 0 To UBound(_brickNames)
                cboAltezzaLaterizio.Items.Add(_brickNames(i))
            Next
        End If
        ' Resetting the selection right after refilling keeps the weight boxes in step with the
        ' new list contents.
        cboAltezzaLaterizio.SelectedIndex = 2
        cboLarghezzaTravetto.Items.Clear()
        If FourthOption.Checked Then
            For i = 0 To UBound(_loadTexts)
                cboLarghezzaTravetto.Items.Add(_loadTexts(i))
            Next
        Else
            For i = 0 To UBound(_concreteNames)
                cboLarghezzaTravetto.Items.Add(_concreteNames(i))
            Next
        End If
        cboLarghezzaTravetto.SelectedIndex = 0
        cboInterasseTravetti.Items.Clear()
        If FourthOption.Checked Then
            For i = 0 To UBound(_lengthKinds)
                cboInterasseTravetti.Items.Add(_lengthKinds(i))
            Next
        Else
            For i = 0 To UBound(_loadNames)
                cboInterasseTravetti.Items.Add(_loadNames(i))
            Next
        End If
        cboInterasseTravetti.SelectedIndex = 0
        cboAltezzaLaterizio_Sbalzo_S.Items.Clear()
        If FourthOption.Checked Then
            For i = 0 To UBound(_sectionNames)
                cboAltezzaLaterizio_Sbalzo_S.Items.Add(_sectionNames(i))
            Next
        Else
            For i = 0 To UBound(_brickNames)
                cboAltezzaLaterizio_Sbalzo_S.Items.Add(_brickNames(i))
            Next
        End If
        cboAltezzaLaterizio_Sbalzo_S.SelectedIndex = 2
        cboAltezzaLaterizio_Sbalzo_D.Items.Clear()
        If FourthOption.Checked Then
            For i = 0 To UBound(_sectionNames)
                cboAltezzaLaterizio_Sbalzo_D.Items.Add(_sectionNames(i))
            Next
        Else
            For i = 0 To UBound(_brickNames)
                cboAltezzaLaterizio_Sbalzo_D.Items.Add(_brickNames(i))
            Next
        End If
        cboAltezzaLaterizio_Sbalzo_D.SelectedIndex = 2
    End Sub

    Private Sub OnSlabSelectionChanged(ByVal e As System.Object, ByVal o As System.EventArgs) _
        Handles cboAltezzaLaterizio.SelectedIndexChanged, cboInterasseTravetti.SelectedIndexChanged, _
        cboLarghezzaTravetto.SelectedIndexChanged, cboSpessoreSolettina.SelectedIndexChanged
        ' Main slab weight goes into GetNumericBox14. It uses the same formula as the cantilevers,
        ' but with cboAltezzaLaterizio and cboSpessoreSolettina as the first two inputs.
        GetFourteenthNumericBox.Valore = Global.Formatting.NumberFormatter.DBricercaSAPOLA( _
                                        ComputeSlabWeight(Me.cboAltezzaLaterizio.Text, _
                                                           Me.cboSpessoreSolettina.Text, _
                                                           Me.cboLarghezzaTravetto.Text, _
                                                           Me.cboInterasseTravetti.Text), _
                                                           5, 2, 1)
        ' The main slab selection also affects whether calculation is enabled, unlike the two
        ' cantilever handlers, which do not call this.
        UpdateCalculateButtonState()
    End Sub
    Private Sub OnOptionToggled(ByVal e As System.Object, ByVal o As System.EventArgs) Handles secondaryOption.CheckedChanged
        ' The seismic data button is shown only while GetSecondaryOption is checked.
        If GetSecondaryOption.Checked = True Then
            GetSeismicDataButton.Visible = True
        Else
            GetSeismicDataButton.Visible = False
        End If
        UpdateCalculateButtonState()
    End Sub

    ''' <summary>
    ''' Any edit to a support width or span length box re-evaluates UpdateCalculateButtonState.
    ''' </summary>
    Private Sub OnInputChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles _
        SupportA1Box.TextChanged, SupportA2Box.TextChanged, SupportA3Box.TextChanged, secondNumericBox.TextChanged, _
        fourthNumericBox.TextChanged, thirdNumericBox.TextChanged, primaryNumericBox.TextChanged, fifthNumericBox.TextChanged, _
        ninthNumericBox.TextChanged, sixthNumericBox.TextChanged, seventhNumericBox.TextChanged, eighthNumericBox.TextChanged, _
        tenthNumericBox.TextChanged
        UpdateCalculateButtonState()
    End Sub

    ''' <summary>
    ''' Empty text, and text not ending in an underscore, both get Crimson on Moccasin. Only text
    ''' whose last character is "_" gets White on Coral: "abc_" turns coral, while "abc" and "" do
    ''' not.
    ''' </summary>
    Private Sub RecolorStatusLabel(ByVal e As System.Object, ByVal o As System.EventArgs) Handles StatusLabel.TextChanged
        If Me.StatusLabel.Text = "" Then
            Me.StatusLabel.BackColor = Color.Moccasin
            Me.StatusLabel.ForeColor = Color.Crimson
        Else
            ' The empty case is handled first, so the start index Length - 1 is never negative
            ' here.
            If StatusLabel.Text.Substring(StatusLabel.Text.Length - 1, 1) = "_" Then
                Me.StatusLabel.BackColor = Color.Coral
                Me.StatusLabel.ForeColor = Color.White
            Else
                Me.StatusLabel.BackColor = Color.Moccasin
                Me.StatusLabel.ForeColor = Color.Crimson
            End If
        End If
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the dialog closes. Carico is then copied however the dialog was
    ''' closed, so closing without confirming still writes its current value.
    ''' </summary>
    Private Sub OnOpenFinishLoadDialog(ByVal e As System.Object, ByVal o As System.EventArgs) Handles finishLoadsButton.Click
        _finishLoads.ShowDialog()
        GetThirteenthNumericBox.Valore = _finishLoads.Carico
    End Sub

    ''' <summary>
    ''' Same pattern for permanent loads, here reading the lowercase carico member.
    ''' </summary>
    Private Sub OnOpenPermanentLoadDialog(ByVal e As System.Object, ByVal o As System.EventArgs) Handles permanentLoadsButton.Click
        _permanentLoads.ShowDialog()
        GetEleventhNumericBox.Valore = _permanentLoads.carico
    End Sub

    ''' <summary>
    ''' Worked case with six rows and a value of 3: every row is first shown, then rows 5, 4 and 3
    ''' and support entries 6, 5 and 4 are hidden. That leaves span rows 0 to 2 and support entries
    ''' 0 to 3 visible, one more support than spans.
    ''' </summary>
    Private Sub UpdateRowVisibility(ByVal e As System.Object, ByVal o As System.EventArgs) Handles spanCountBox.TextChanged
        Dim i As Integer
        ' Text changes that fire before LoadDefaults has filled the arrays are ignored here.
        If Not _spanLengthBoxes(0) Is Nothing Then
            ' First shows every row up to _maxSpans, then hides the surplus. Rows dropped by
            ' an earlier smaller count therefore reappear.
            For i = 0 To (_maxSpans - 1)
                _spanLengthBoxes(i).Visible = True
                _supportWidthBoxes(i + 1).Visible = True
                _spanLabels(i).Visible = True
                _supportLabels(i + 1).Visible = True
                _loadRowLabels(i).Visible = True
                _extraPermanentBoxes(i).Visible = True
                _extraLiveBoxes(i).Visible = True
                _pointPermanentBoxes(i).Visible = True
                _pointLiveBoxes(i).Visible = True
            Next
            ' Support entry 0 belongs to no span row, so the loop never shows it and it is shown
            ' separately.
            _supportWidthBoxes(0).Visible = True
            _supportLabels(0).Visible = True
            ' Counts down from the last row to spanCountBox.Valore. With 6 rows and a value of
            ' 4, rows 5 and 4 are hidden. If the value is at least _maxSpans, the loop does
            ' not run.
            For i = (_maxSpans - 1) To spanCountBox.Valore Step -1
                _spanLabels(i).Visible = False
                _loadRowLabels(i).Visible = False
                _supportLabels(i + 1).Visible = False
                _spanLengthBoxes(i).Visible = False
                _supportWidthBoxes(i + 1).Visible = False
                _extraPermanentBoxes(i).Visible = False
                _extraLiveBoxes(i).Visible = False
                _pointPermanentBoxes(i).Visible = False
                _pointLiveBoxes(i).Visible = False
            Next
            ' The leading support width box and support label are hidden only when there are zero spans.
            If spanCountBox.Valore = 0 Then
                _supportWidthBoxes(0).Visible = False
                _supportLabels(0).Visible = False
            End If
            ' Runs after visibility is settled, so the button state reflects the final set of
            ' visible rows.
            Call UpdateCalculateButtonState()
        End If
    End Sub
#End Region

End Class
