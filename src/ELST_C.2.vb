' Runs an input form for a circular concrete section, either solid or annular, and draws a sketch
' of it on the Lavagna panel. Form load fills 1-based control arrays and sets combo defaults, then
' clicks the start option so the mode handler runs. That handler sets _currentMode, relabels the
' size inputs, redraws the sketch, clears and presets the inputs, and zeroes the results.
' Calculate runs CalculateSection and only passes its code on to ComputeAndDraw when the section
' is reported valid. _resultDrawn is the shared switch: while it is True, the paint handler stops
' redrawing the plain sketch, and any mode or combo change sets it back to False.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports GraphAnnotations
Partial Public Class ELST_C
	Inherits System.Windows.Forms.Form

	Private Sub OnFormLoad(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Character code 963 is converted once and kept in _sigma, and the next three lines use it
		' as the text of the unit, title and caption labels.
		_sigma = System.Convert.ToChar(963)
		GetUnitLabel().Text = _sigma.ToString
		GetTitleLabel().Text = _sigma.ToString
		GetCaptionLabel().Text = _sigma.ToString

		' This Graphics draws straight onto Lavagna outside Paint, and the mode and calculate
		' handlers draw through it. OnCanvasPaint uses the event's own Graphics instead.
		_graphics = Lavagna.CreateGraphics
		_graphics.Clear(System.Drawing.Color.Gainsboro)
		' Every control array is filled from index 1 to match the 1-based loops in ClearInputs and
		' ResetResults, and index 0 is never assigned here.
		_ferroBoxes(1) = GetFerriBoxFirst()
		_ferroBoxes(2) = GetFerriBoxSecond()
		_ferroBoxes(3) = GetFerriBoxThird()
		_ferroBoxes(4) = GetFerriBoxFourth()
		_ferroBoxes(5) = GetFerriBoxFifth()
		_ferroBoxes(6) = GetFerriBoxSixth()
		_ferroBoxes(7) = GetFerriBoxSeventh()
		_ferroBoxes(8) = GetFerriBoxEighth()

		_numericBoxesSetA(1) = GetAd1()
		_numericBoxesSetA(2) = GetAd2()
		_numericBoxesSetA(3) = GetAd3()
		_numericBoxesSetA(4) = GetAd4()
		_numericBoxesSetA(5) = GetAd5()
		_numericBoxesSetA(6) = GetAd6()
		_numericBoxesSetA(7) = GetAd7()
		_numericBoxesSetA(8) = GetNumericBoxLast()

		_numericBoxesSetC(1) = GetNumericBoxFirst()
		_numericBoxesSetC(2) = GetNumericBoxSecond()
		_numericBoxesSetC(3) = GetNumericBoxThird()

		' The result slots do not follow control-name order: slot 2 is the seventh box, and slots
		' 6 and 7 are the fifth and sixth boxes.
		_resultBoxes(1) = GetNumericBoxFourth()
		_resultBoxes(2) = GetNumericBoxSeventh()
		_resultBoxes(3) = GetNumericBoxEighth()
		_resultBoxes(4) = GetNumericBoxNinth()
		_resultBoxes(5) = GetNumericBoxTenth()
		_resultBoxes(6) = GetNumericBoxFifth()
		_resultBoxes(7) = GetNumericBoxSixth()

		_ferroTextBoxes(1) = GetFerribox9()
		_ferroTextBoxes(2) = GetFerribox10()


		_numericBoxesSetB(1) = GetAd9()
		_numericBoxesSetB(2) = GetAd10()

		' Setting these indexes fires their change handlers, which call ResetResults, so
		' _resultBoxes must already be filled above.
		cboTipoDiCls.SelectedIndex = 1
		cboTipoDiFerro.SelectedIndex = 3
		CType(GetLeftOption(), Windows.Forms.RadioButton).Checked = True

		'---- mette a zero tutti gli elementi che vengono disegnati nell'immagine
		CType(GetStartOption(), Windows.Forms.RadioButton).PerformClick()
		GetHeaderLabel().Text = ""
	End Sub
	''' <summary>
	''' The sender's Name chooses the mode. A sender matching neither name leaves _currentMode and
	''' the title unchanged, but the rest of the handler still runs.
	''' </summary>
	Private Sub OnModeChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles [Option].Click, Option2.Click

		Dim Indice As String = CType(eventSender, Opzione.opzione).Name

		Select Case Indice
			Case SolidOptionName()
				_currentMode = SolidType()
				Me.Text = SolidTitle()
			Case AnnularOptionName()
				_currentMode = AnnularType()
				Me.Text = AnnularTitle()
		End Select

		' The order matters: labels are set before drawing, and inputs are cleared before the
		' presets are written, so the presets are not wiped.
		_resultDrawn = False
		ShowFerroLabels()
		DrawDiagram(_graphics)
		ClearInputs()
		LoadPresetValues()
		ResetResults()


	End Sub
	''' <summary>
	''' Once a result has been drawn, repaints skip the plain sketch so it does not cover the
	''' result, but the result itself is not redrawn here.
	''' </summary>
	Private Sub OnCanvasPaint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles Lavagna.Paint
		Dim onG As System.Drawing.Graphics = eventArgs.Graphics
		If _resultDrawn = False Then DrawDiagram(onG)


	End Sub
	''' <summary>
	''' Each of the three limit boxes shows its own note while it has focus, and OnNoteReset puts
	''' DefaultNote back on Leave.
	''' </summary>
	Private Sub OnValueBoxEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NumericBoxEleventh.Enter, NumericBoxTwelfth.Enter, NumericBoxThirteenth.Enter
		Dim Indice As String = CType(eventSender, BoxNumerico.BoxNumerico).Name

		Select Case Indice
			Case GetNumericBoxEleventh().Name
				NotaS.Text = ConcreteLimitNote
			Case GetNumericBoxTwelfth().Name
				NotaS.Text = ReducedStressNote
			Case GetNumericBoxThirteenth().Name

				NotaS.Text = SteelLimitNote
		End Select

	End Sub

	Private Sub OnNoteReset(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NumericBoxEleventh.Leave, NumericBoxTwelfth.Leave, NumericBoxThirteenth.Leave
		NotaS.Text = DefaultNote
	End Sub


	Private Sub OnFerroTypeChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTipoDiFerro.SelectedIndexChanged
		_resultDrawn = False
		ResetResults()
	End Sub
	Private Sub OnClsTypeChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTipoDiCls.SelectedIndexChanged
		_resultDrawn = False
		ResetResults()
	End Sub
	''' <summary>
	''' isValid starts False, so unless CalculateSection sets it, nothing is drawn and _resultDrawn
	''' keeps its earlier value.
	''' </summary>
	Private Sub OnCalculate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcola.Click
		Dim isValid As Boolean = False
		Dim failureCode As Short
		CalculateSection(isValid, failureCode)
		If isValid Then
			_resultDrawn = True

			ComputeAndDraw(_graphics, failureCode)
		End If
	End Sub

	Private Sub OnExit(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEsci.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Both size inputs are shown first, and the solid mode then hides the inner one. With no mode
	''' set, both stay visible and PrimaryLabel keeps its old caption.
	''' </summary>
	Private Sub ShowFerroLabels()

		PrimaryLabel.Visible = True
		GetOuterSizeBox().Visible = True
		SecondaryLabel.Visible = True
		GetInnerSizeBox().Visible = True
		Select Case _currentMode
			Case AnnularType()
				SecondaryLabel.Visible = True
				GetInnerSizeBox().Visible = True

				PrimaryLabel.Text = AnnularDiameterCaption()
			Case SolidType()
				SecondaryLabel.Visible = False
				GetInnerSizeBox().Visible = False

				PrimaryLabel.Text = SolidDiameterCaption()

		End Select
	End Sub

	''' <summary>
	''' Only sets A and B and the ferro text boxes are cleared here, leaving _numericBoxesSetC and
	''' the size boxes for LoadPresetValues to overwrite.
	''' </summary>
	Private Sub ClearInputs()
		Dim Qual As Short
		For Qual = 1 To 8
			_ferroBoxes(Qual).Testo = ""
			_numericBoxesSetA(Qual).Valore = 0
		Next Qual

		For Qual = 1 To 2
			_ferroTextBoxes(Qual).Testo = ""
			_numericBoxesSetB(Qual).Valore = 0#
		Next Qual
	End Sub

	''' <summary>
	''' Fills example inputs for each mode: solid sets the inner size to 0, and annular uses an
	''' outer size of 210 and an inner size of 190. _numericBoxesSetC(3) is not touched.
	''' </summary>
	Private Sub LoadPresetValues()
		Select Case _currentMode
			Case SolidType()
				_numericBoxesSetC(1).Valore = 47000
				_numericBoxesSetC(2).Valore = -127000
				GetOuterSizeBox().Valore = 100
				GetInnerSizeBox().Valore = 0#
				_ferroTextBoxes(1).Testo = "3xø20"
				_numericBoxesSetB(1).Valore = 90
			Case AnnularType()
				_numericBoxesSetC(1).Valore = 250000
				_numericBoxesSetC(2).Valore = -2 * 100000
				GetOuterSizeBox().Valore = 210
				GetInnerSizeBox().Valore = 190
				_ferroTextBoxes(1).Testo = "4xø24"
				_numericBoxesSetB(1).Valore = 200
		End Select

	End Sub

	''' <summary>
	''' All seven result values are zeroed, but only _resultBoxes(1) is made visible again.
	''' </summary>
	Private Sub ResetResults()
		Dim Qual As Short
		ResultLabel.Visible = True
		_resultBoxes(1).Visible = True
		For Qual = 1 To 7
			_resultBoxes(Qual).Valore = 0
		Next Qual

		GetNumericBoxEleventh().Visible = True
		GetNumericBoxTwelfth().Visible = True
		GetNumericBoxThirteenth().Visible = True
		GetNumericBoxEleventh().Valore = 0!
		GetNumericBoxTwelfth().Valore = 0!
		GetNumericBoxThirteenth().Valore = 0!
	End Sub

	Private Sub DrawDiagram(ByVal oG As System.Drawing.Graphics)
		Dim Ro As Integer
		Dim Ir As Integer

		' Returns without clearing while no mode has been chosen, for example on a paint that
		' comes before the start option fires.
		If _currentMode = "" Then Exit Sub

		'   ----- riquadro Lavagna -----
		oG.Clear(System.Drawing.Color.Gainsboro)
		Dim oPen As New System.Drawing.Pen(System.Drawing.Color.Black, 2)

		Select Case _currentMode
			Case SolidType()
				' The circle is centred at (175,120) with radius 100. The dotted circle sits 10 px
				' inside at radius 90, and the thick marker is 40 px below the top edge, at y 60.
				Ro = 100
				oG.FillEllipse(New System.Drawing.SolidBrush(System.Drawing.Color.White), 175 - Ro, 120 - Ro, 2 * Ro, 2 * Ro)
				oG.DrawEllipse(oPen, 175 - Ro, 120 - Ro, 2 * Ro, 2 * Ro)
				oPen.Color = System.Drawing.Color.Blue
				oPen.Width = 3
				oPen.DashStyle = Drawing2D.DashStyle.Dot
				oG.DrawEllipse(oPen, 175 - (Ro - 10), 120 - (Ro - 10), 2 * (Ro - 10), 2 * (Ro - 10))
				oPen.Color = System.Drawing.Color.Black
				oPen.Width = 2
				oPen.DashStyle = Drawing2D.DashStyle.Solid
				oG.DrawLine(New Pen(System.Drawing.Color.Black, 5), 165, 120 - Ro + 40, 185, 120 - Ro + 40)

				DrawingHelpers.DrawHorizontalDimension(oG, New Point((175 - Ro), 120), New Point((175 + Ro), 120), "D.c.t.Pr", "d/e", 11, True, "")

				DrawingHelpers.DrawArrowWithLabel(oG, New Point(350, (120 - Ro + 40)), New Point(175, (120 - Ro + 40)), "P/3", "h/e", 10, "")

				DrawingHelpers.DrawArrowWithLabel(oG, New Point(350, (120 + Ro - 10)), New Point(175, (120 + Ro - 10)), "P/3", "h/e", 10, "")
			Case AnnularType()
				' The inner radius of 70 is filled with the background colour, so the hole appears
				' cut out of the white disc. Here the marker sits 20 px below the top edge, at y
				' 40.
				Ro = 100
				Ir = 70


				oG.FillEllipse(New System.Drawing.SolidBrush(System.Drawing.Color.White), 175 - Ro, 120 - Ro, 2 * Ro, 2 * Ro)
				oG.DrawEllipse(oPen, 175 - Ro, 120 - Ro, 2 * Ro, 2 * Ro)
				'Sottrazione
				oG.FillEllipse(New System.Drawing.SolidBrush(System.Drawing.Color.Gainsboro), 175 - Ir, 120 - Ir, 2 * Ir, 2 * Ir)
				oG.DrawEllipse(oPen, 175 - Ir, 120 - Ir, 2 * Ir, 2 * Ir)

				oPen.Color = System.Drawing.Color.Blue
				oPen.Width = 3
				oPen.DashStyle = Drawing2D.DashStyle.Dot
				oG.DrawEllipse(oPen, 175 - (Ro - 10), 120 - (Ro - 10), 2 * (Ro - 10), 2 * (Ro - 10))
				oPen.Color = System.Drawing.Color.Black
				oPen.Width = 2
				oPen.DashStyle = Drawing2D.DashStyle.Solid
				oG.DrawLine(New Pen(System.Drawing.Color.Black, 5), 165, 120 - Ro + 20, 185, 120 - Ro + 20)

				DrawingHelpers.DrawHorizontalDimension(oG, New Point((175 - Ro), 120), New Point((175 + Ro), 120), "D.c.t.Pr", "d/e", 11, True, "")
				DrawingHelpers.DrawVerticalDimension(oG, New Point(175, 120 - Ir), New Point(175, 120 + Ir), "", "Sc", 11, True, "")
				' CInt(Ir / 2) is 35, so this arrow points at y 85, midway between the centre at
				' 120 and the inner edge at 50.
				DrawingHelpers.DrawArrowWithLabel(oG, New Point(350, (120 - CInt(Ir / 2))), New Point(175, (120 - CInt(Ir / 2))), "d", "h/e", 10, "")
				DrawingHelpers.DrawArrowWithLabel(oG, New Point(350, (120 - Ro + 20)), New Point(175, (120 - Ro + 20)), "Pi", "h/e", 10, "")
				DrawingHelpers.DrawArrowWithLabel(oG, New Point(350, (120 + Ro - 10)), New Point(175, (120 + Ro - 10)), "Pi", "h/e", 10, "")
		End Select
	End Sub

	''' <summary>
	''' Ix is the failure code from CalculateSection, and it is passed to DrawChart unchanged after
	''' the scale is set.
	''' </summary>
	Private Sub ComputeAndDraw(ByVal oG As System.Drawing.Graphics, ByVal Ix As Short)


		' 200 px is the drawn diameter (2 × Ro). For example, SectionData(1) = 100 gives 2 px per
		' unit. If SectionData(1) is 0, Double division gives Infinity and does not throw.
		PixelScale = 200 / SectionData(1)

		DrawChart(oG, Ix)
	End Sub

	' nomi dei due tipi di sezione (fraTipoDiSezione), come li dà InitializeComponent
	Private Function SolidOptionName() As String
		Return "Option"
	End Function
	Private Function AnnularOptionName() As String
		Return "Option2"
	End Function

	' tipo di sezione: "A-A" piena, "L-T" anulare (il calcolo legge il diametro interno solo per "L-T")
	Private Function SolidType() As String
		Return "A-A"
	End Function
	Private Function AnnularType() As String
		Return "L-T"
	End Function

	Private Function SolidTitle() As String
		Return "ELST: SEZIONE CIRCOLARE PIENA IN C.A."
	End Function
	Private Function AnnularTitle() As String
		Return "ELST: SEZIONE CIRCOLARE ANULARE IN C.A."
	End Function
	Private Function SolidDiameterCaption() As String
		Return "Diametro (cm)"
	End Function
	Private Function AnnularDiameterCaption() As String
		Return "Diametro esterno (cm)"
	End Function

	' note delle tre tensioni ammissibili (GroupBox1), come in ELST_T_TA
	Private Function ConcreteLimitNote() As String
		Return "PROVENIENTI DA GEN-PRE"
	End Function
	Private Function ReducedStressNote() As String
		Return "PROVENIENTI DA GEN-PRE"
	End Function
	Private Function SteelLimitNote() As String
		Return "PROVENIENTE DA GEN-PRE"
	End Function
	''' <summary>
	''' Shown whenever any of the three limit boxes loses focus, and it replaces whichever limit
	''' note was showing.
	''' </summary>
	Private Function DefaultNote() As String
		Return "MODIFICABILE ED UTILIZZATA IN TUTTE LE TEMATICHE"
	End Function
End Class
