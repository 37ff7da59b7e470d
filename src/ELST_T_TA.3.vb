' Runs a calculation window whose numeric input controls are grouped into 1-based arrays, and
' whose board control shows either a section shape or a result diagram. Loading the form prepares
' the board graphics and the arrays, then clicks OptionD so that OnTypeChanged sets the initial
' mode. The mode string _sectionTypeCode drives which fields are visible and which defaults are
' loaded. Calculate sets _hasResult and stores _diagramMode when RunCheck succeeds. The Paint
' handler reads both fields to redraw the shape or the diagram. Zone, type and combo changes clear
' _hasResult and zero the outputs.
Partial Public Class ELST_T_TA
    Inherits Form

    Public WithEvents FieldLabel6 As Label
    Public WithEvents FieldLabel5 As Label
    Public WithEvents FieldLabel4 As Label
    Public WithEvents FieldLabel3 As Label
    Public WithEvents FieldLabel2 As Label
    Public WithEvents FieldLabel1 As Label
    ''' <summary>
    ''' Holds the mode returned by the last successful RunCheck, so that OnCanvasPaint can redraw
    ''' the same diagram when the board repaints.
    ''' </summary>
    Private _diagramMode As Short

    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' sigma symbol
        _sigma = Convert.ToChar(963)
        TitleLabel.Text = _sigma.ToString
        HeaderLabel.Text = _sigma.ToString
        FooterLabel.Text = _sigma.ToString

        'Create the graphics object.
        _boardGraphics = Lavagna.CreateGraphics()
        'Clear the board and restore background color.
        _boardGraphics.Clear(System.Drawing.Color.Gainsboro)

        ' The arrays are filled from index 1, and index 0 is left unset; ClearValues,
        ' LoadDefaultValues and ShowResultFields all index from 1.
        _ferriBoxes(1) = Ferribox1
        _ferriBoxes(2) = Ferribox2
        _ferriBoxes(3) = Ferribox3
        _ferriBoxes(4) = Ferribox4
        _ferriBoxes(5) = Ferribox5
        _ferriBoxes(6) = Ferribox6
        _ferriBoxes(7) = Ferribox7
        _ferriBoxes(8) = Ferribox8

        _valueBoxes(1) = AD1
        _valueBoxes(2) = AD2
        _valueBoxes(3) = AD3
        _valueBoxes(4) = AD4
        _valueBoxes(5) = AD5
        _valueBoxes(6) = AD6
        _valueBoxes(7) = AD7
        _valueBoxes(8) = AD8

        ' Only slots 1 and 2 of this array receive defaults in LoadDefaultValues; slot 3 keeps
        ' whatever value the control already holds.
        _forceBoxes(1) = InputBox1
        _forceBoxes(2) = InputBox2
        _forceBoxes(3) = InputBox3

        ' Slot order does not follow control numbering: slot 2 is InputBox7, and slots 6 and 7 are
        ' InputBox5 and InputBox6.
        _resultBoxes(1) = InputBox4
        _resultBoxes(2) = InputBox7
        _resultBoxes(3) = InputBox8
        _resultBoxes(4) = InputBox9
        _resultBoxes(5) = InputBox10
        _resultBoxes(6) = InputBox5
        _resultBoxes(7) = InputBox6

        ' default condition
        cboTipoDiCls.SelectedIndex = 1
        ' These index assignments throw if a combo holds fewer items than the index requires, for
        ' example fewer than four in cboTipoDiFerro.
        cboTipoDiFerro.SelectedIndex = 3

        YesZoneOption.Checked = True
        ' Clicking OptionD runs OnTypeChanged, which draws the board and loads defaults through
        ' the arrays, so this must come after the arrays are filled.
        OptionD.PerformClick()
        ' azzera le note
        SubtitleLabel.Text = ""

    End Sub
    Private Sub OnTypeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionA.Click, OptionB.Click, OptionC.Click, OptionD.Click

        ' A name not listed below leaves _sectionTypeCode unchanged. The rest of this handler then
        ' still runs with the previous mode.
        Dim nome As String = CType(sender, Opzione.opzione).Name

        Select Case nome
            Case "rtnG_Comune"
                _sectionTypeCode = "Comune"
                Me.Text = "ELST: SEZIONI IN C.A., C.A.P. E ACCIAIO IN SOLO TAGLIO"

            Case "rtnG_SoloTensioni"
                _sectionTypeCode = "SoloTensioni"
                Me.Text = "ELST: SEZIONI IN C.A., C.A.P. E ACCIAIO IN SOLO TAGLIO"

            ' Unlike the other cases, this one uses a constant; if its value equals none of the
            ' three mode strings, ShowFieldsForType and LoadDefaultValues take their Case Else
            ' branches.
            Case "RadioButton5"
                _sectionTypeCode = SEZIONE_GENERICA_PREDEFINITA
                Me.Text = "ELST: SEZIONI IN C.A., C.A.P. E ACCIAIO IN SOLO TAGLIO"

            Case "rtnG_SoloDef"
                _sectionTypeCode = "SoloDeformazioni"
                Me.Text = "ELST: SEZIONI IN C.A., C.A.P. E ACCIAIO IN SOLO TAGLIO"

        End Select

        ' _sectionTypeCode must be set before the calls below, because each of them switches on it.
        _hasResult = False
        ShowFieldsForType()

        ' Draws right away on the board graphics; a later repaint draws the shape again because
        ' _hasResult is now False.
        DrawSelectedShape(_boardGraphics)
        ' Clearing first means every slot that the chosen branch does not set ends up empty and
        ' zero. For example, in "Comune" slots 5 to 8 keep "" and 0.
        ClearValues()

        LoadDefaultValues()
        ' Zeroes the outputs so that no result from the previous mode stays visible.
        ShowResultFields()
    End Sub
    Private Sub OnCanvasPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Lavagna.Paint

        Dim GRAFICO As Drawing.Graphics = e.Graphics
        ' _hasResult True means a result diagram is on the board. The diagram is then redrawn
        ' instead of the shape.
        If _hasResult = False Then
            DrawSelectedShape(GRAFICO)
        Else
            PaintDiagram(GRAFICO, _diagramMode)
        End If

    End Sub
    ''' <summary>
    ''' A sender name not listed leaves the note text unchanged.
    ''' </summary>
    Private Sub OnValueBoxClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox11.Click, InputBox12.Click, InputBox13.Click

        Dim nome As String = CType(sender, BoxNumerico.BoxNumerico).Name

        Select Case nome
            Case "BoxNumerico10"
                NotaS.Text = "PROVENIENTI DA GEN-PRE"
            Case "BoxNumerico11"
                NotaS.Text = "PROVENIENTI DA GEN-PRE"
            Case "BoxNumerico12"
                NotaS.Text = "PROVENIENTE DA GEN-PRE"
        End Select

    End Sub
    ''' <summary>
    ''' Leaving any of the three boxes restores the general note text, replacing whatever note a
    ''' click set.
    ''' </summary>
    Private Sub OnNoteReset(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox11.Leave, InputBox12.Leave, InputBox13.Leave

        NotaS.Text = "MODIFICABILE ED UTILIZZATA IN TUTTE LE TEMATICHE"

    End Sub
    Private Sub OnZoneChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YesZoneOption.Click, NoZoneOption.Click

        ' The board is not redrawn here; the diagram stays until the next repaint, which then
        ' draws the shape.
        _hasResult = False
        ShowResultFields()

    End Sub
    Private Sub OnComboSelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Applies the same reset as a zone change: the next repaint shows the shape, and the
        ' outputs are zeroed.
        _hasResult = False
        ShowResultFields()

    End Sub
    Private Sub OnCalculateClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcola.Click

        ' retval and modalita start as False and 0 and are read back after RunCheck, so on failure
        ' neither _hasResult nor _diagramMode changes.
        Dim retval As Boolean = False
        Dim modalita As Short

        RunCheck(retval, modalita)
        If retval = True Then
            _hasResult = True
            _diagramMode = modalita
            ' Draws at once on the board graphics; storing _diagramMode first lets later repaints
            ' draw the same diagram.
            PaintDiagram(_boardGraphics, modalita)
        End If

    End Sub
    Private Sub OnExitClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEsci.Click
        Me.Close()
    End Sub
    Private Sub ShowFieldsForType()

        ' Making everything visible first keeps fields hidden by one mode from staying hidden
        ' after switching to another.
        FieldLabel1.Visible = True
        GeometryBox1.Visible = True
        FieldLabel2.Visible = True
        GeometryBox2.Visible = True
        FieldLabel3.Visible = True
        GeometryBox3.Visible = True
        FieldLabel4.Visible = True
        GeometryBox4.Visible = True
        FieldLabel5.Visible = True
        GeometryBox5.Visible = True
        FieldLabel6.Visible = True
        FirstNumeric.Visible = True

        Select Case _sectionTypeCode
            ' Only the pairs FieldLabel2/GeometryBox2 and FieldLabel4/GeometryBox4 stay visible in
            ' this mode.
            Case "Comune"
                FieldLabel1.Visible = False
                GeometryBox1.Visible = False
                FieldLabel3.Visible = False
                GeometryBox3.Visible = False
                FieldLabel5.Visible = False
                GeometryBox5.Visible = False
                FieldLabel6.Visible = False
                FirstNumeric.Visible = False

                ' Every branch sets the same two unit texts, so these texts do not depend on the
                ' mode.
                FieldLabel2.Text = "(mm)"
                FieldLabel4.Text = "(cmq)"

            Case "SoloTensioni"
                FieldLabel3.Visible = False
                GeometryBox3.Visible = False
                FieldLabel6.Visible = False
                FirstNumeric.Visible = False

                FieldLabel2.Text = "(mm)"
                FieldLabel4.Text = "(cmq)"

            Case "SoloDeformazioni"
                FieldLabel1.Visible = False
                GeometryBox1.Visible = False
                FieldLabel5.Visible = False
                GeometryBox5.Visible = False

                FieldLabel2.Text = "(mm)"
                FieldLabel4.Text = "(cmq)"

            Case Else
                FieldLabel2.Text = "(mm)"
                FieldLabel4.Text = "(cmq)"

        End Select
    End Sub
    Private Sub ClearValues()

        Dim i As Short

        ' Covers slots 1 to 8 of both arrays, which must already have been filled by OnFormLoad.
        For i = 1 To 8
            _ferriBoxes(i).Testo = ""
            _valueBoxes(i).Valore = 0
        Next i

    End Sub
    Private Sub LoadDefaultValues()

        ' These four presets come before the Select, and the branches may override them. For
        ' example, GeometryBox5 becomes 60, 16 or 20, but stays 80 in "SoloDeformazioni", and
        ' GeometryBox3 becomes 0 in "Comune".
        _ferriBoxes(1).Text = "A"
        GeometryBox3.Valore = 30
        GeometryBox5.Valore = 80
        _valueBoxes(1).Valore = 3

        Select Case _sectionTypeCode
            Case "Comune"
                ' Slots 5 to 8 are not set in this branch, so they keep the empty values left by
                ' ClearValues.
                _forceBoxes(1).Valore = 6000
                _forceBoxes(2).Valore = -155000
                GeometryBox2.Valore = 30
                GeometryBox3.Valore = 0
                GeometryBox4.Valore = 60
                GeometryBox5.Valore = 60
                FirstNumeric.Valore = 0
                _ferriBoxes(1).Testo = "A"
                _valueBoxes(1).Valore = 3
                _ferriBoxes(2).Testo = Nothing
                _valueBoxes(2).Valore = 0
                _ferriBoxes(3).Testo = Nothing
                _valueBoxes(3).Valore = 0
                _ferriBoxes(4).Testo = "B"
                _valueBoxes(4).Valore = 57
            Case "SoloTensioni"
                _forceBoxes(1).Valore = 2856
                _forceBoxes(2).Valore = 20000
                GeometryBox1.Valore = 50
                GeometryBox2.Valore = 20
                GeometryBox4.Valore = 60
                GeometryBox5.Valore = 16
                FirstNumeric.Valore = 0
                _ferriBoxes(1).Testo = "A"
                _valueBoxes(1).Valore = 3
                _ferriBoxes(2).Testo = ""
                _valueBoxes(2).Valore = 0
                _ferriBoxes(3).Testo = Nothing
                _valueBoxes(3).Valore = 0
                _ferriBoxes(4).Testo = "B"
                _valueBoxes(4).Valore = 57
            Case "SoloDeformazioni"
                _forceBoxes(1).Valore = 3000
                _forceBoxes(2).Valore = -5000
                GeometryBox2.Valore = 30
                GeometryBox3.Valore = 90
                GeometryBox4.Valore = 80
                FirstNumeric.Valore = 15
                _ferriBoxes(1).Testo = "A"
                _valueBoxes(1).Valore = 3
                _ferriBoxes(2).Testo = Nothing
                _valueBoxes(2).Valore = 0
                _ferriBoxes(3).Testo = "C"
                _valueBoxes(3).Valore = 68
                _ferriBoxes(4).Testo = "D"
                _valueBoxes(4).Valore = 77
            ' This branch also runs when _sectionTypeCode matches no mode, for instance before any
            ' mode has been chosen. It is the only branch that sets all eight slots.
            Case Else
                _forceBoxes(1).Valore = 40000
                _forceBoxes(2).Valore = -100000
                GeometryBox1.Valore = 70
                GeometryBox2.Valore = 20
                GeometryBox3.Valore = 45
                GeometryBox4.Valore = 100
                GeometryBox5.Valore = 20
                FirstNumeric.Valore = 20
                ' Overrides the "A" and 3 preset at the top, leaving slot 4 as the only filled
                ' slot in this branch.
                _ferriBoxes(1).Testo = Nothing
                _valueBoxes(1).Valore = 0
                _ferriBoxes(2).Testo = Nothing
                _valueBoxes(2).Valore = 0
                _ferriBoxes(3).Testo = Nothing
                _valueBoxes(3).Valore = 0
                _ferriBoxes(4).Testo = "B"
                _valueBoxes(4).Valore = 93
                _ferriBoxes(5).Testo = Nothing
                _valueBoxes(5).Valore = 0
                _ferriBoxes(6).Testo = Nothing
                _valueBoxes(6).Valore = 0
                _ferriBoxes(7).Testo = Nothing
                _valueBoxes(7).Valore = 0
                _ferriBoxes(8).Testo = Nothing
                _valueBoxes(8).Valore = 0

        End Select

    End Sub
    Private Sub ShowResultFields()

        ' Only the first result box is made visible here, while all seven are zeroed through the
        ' array.
        ResultLabel.Visible = True
        _resultBoxes(1).Visible = True
        Dim i As Short
        For i = 1 To 7
            _resultBoxes(i).Valore = 0
        Next
        ' InputBox11 to InputBox13 are shown and reset together with the result boxes, so any
        ' input change also clears them.
        InputBox11.Visible = True
        InputBox12.Visible = True
        InputBox13.Visible = True
        InputBox11.Valore = 0
        InputBox12.Valore = 0
        InputBox13.Valore = 0

    End Sub

End Class
