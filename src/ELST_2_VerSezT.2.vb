' Windows Forms dialog that gathers section geometry, reinforcement and load inputs, lets the user
' pick one of four section types, and runs a calculation on demand. On Load it prepares two
' drawing surfaces and fills two eight-slot box arrays. It also sets default combo selections,
' pre-renders one section bitmap per type literal, then clicks the first type option so
' OnOptionChanged resets and presets the inputs. Any text edit, combo change or focus on a load
' box sets _isCalculated to False and calls ClearResults, so results are discarded as soon as a
' watched input changes. The Calculate button's handler is the only code here that calls
' RunCalculation.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public NotInheritable Class ELST_2_VerSezT
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so the Handles clauses below can bind to them;
    ''' InputBox1 to InputBox6 and the two NoteInputBox fields feed ClearResultsOnInputChange, and
    ''' the note boxes also drive ShowNote and ClearNote.
    ''' </summary>
    Public WithEvents lblArmature03 As System.Windows.Forms.Label
    Public WithEvents lblArmature02 As System.Windows.Forms.Label
    Public WithEvents lblArmature01 As System.Windows.Forms.Label
    Public WithEvents fraGeometria As System.Windows.Forms.GroupBox
    Friend WithEvents InputBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox4 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox5 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox6 As BoxNumerico.BoxNumerico
    Public WithEvents Group6Label As System.Windows.Forms.Label
    Public WithEvents Group5Label As System.Windows.Forms.Label
    Public WithEvents Group4Label As System.Windows.Forms.Label
    Public WithEvents Group3Label As System.Windows.Forms.Label
    Public WithEvents Group2Label As System.Windows.Forms.Label
    Public WithEvents Group1Label As System.Windows.Forms.Label
    Public WithEvents fraSollecitazioni As System.Windows.Forms.GroupBox
    Friend WithEvents NoteInputBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents NoteInputBox2 As BoxNumerico.BoxNumerico
    Public WithEvents AxialForceLabel As System.Windows.Forms.Label
    Public WithEvents MomentLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsTab As System.Windows.Forms.TabPage
    Public WithEvents BoxDisegno_Dominio As System.Windows.Forms.PictureBox
    Public WithEvents fraRisultati As System.Windows.Forms.GroupBox
    Friend WithEvents InputBox7 As BoxNumerico.BoxNumerico
    Public WithEvents MessageLabel As System.Windows.Forms.Label
    Public WithEvents cmdEsci As System.Windows.Forms.Button
    Public WithEvents cmdCalcola As System.Windows.Forms.Button
    Friend WithEvents NoteLabel2 As System.Windows.Forms.Label

    ' Accessors of the controls that InitializeComponent creates.
    Private Function GetInputBox1() As BoxNumerico.BoxNumerico
        Return InputBox1
    End Function
    Private Function GetInputBox2() As BoxNumerico.BoxNumerico
        Return InputBox2
    End Function
    Private Function GetInputBox3() As BoxNumerico.BoxNumerico
        Return InputBox3
    End Function
    Private Function GetInputBox4() As BoxNumerico.BoxNumerico
        Return InputBox4
    End Function
    Private Function GetInputBox5() As BoxNumerico.BoxNumerico
        Return InputBox5
    End Function
    Private Function GetInputBox6() As BoxNumerico.BoxNumerico
        Return InputBox6
    End Function
    Private Function GetInputBox7() As BoxNumerico.BoxNumerico
        Return InputBox7
    End Function
    Private Function GetNoteInputBox1() As BoxNumerico.BoxNumerico
        Return NoteInputBox1
    End Function
    Private Function GetNoteInputBox2() As BoxNumerico.BoxNumerico
        Return NoteInputBox2
    End Function
    ''' <summary>
    ''' Of these accessors, only GetNoteLabel2 is used in this file, by InitializeForm.
    ''' </summary>
    Private Function GetNoteLabel2() As System.Windows.Forms.Label
        Return NoteLabel2
    End Function

    Private Sub InitializeForm(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Both surfaces are cleared to a flat background colour, and the Graphics objects are kept
        ' in fields rather than disposed here.
        _secondaryGraphics = BoxDisegno_Dominio.CreateGraphics()
        _secondaryGraphics.Clear(Color.Gainsboro)
        _primaryGraphics = SectionPicture.CreateGraphics()
        _primaryGraphics.Clear(Color.WhiteSmoke)

        ' Steel boxes are stored in reverse letter order, H at index 0 through A at index 7; for
        ' example, index 2 holds SteelBoxF.
        _ferriBoxes(0) = SteelBoxH
        _ferriBoxes(1) = SteelBoxG
        _ferriBoxes(2) = SteelBoxF
        _ferriBoxes(3) = SteelBoxE
        _ferriBoxes(4) = SteelBoxD
        _ferriBoxes(5) = SteelBoxC
        _ferriBoxes(6) = SteelBoxB
        _ferriBoxes(7) = SteelBoxA

        ' Numeric boxes use the same reversed mapping, so _ferriBoxes(k) and _numericBoxes(k)
        ' refer to the same letter; for example, index 5 is C in both arrays.
        _numericBoxes(0) = NumericBoxH
        _numericBoxes(1) = NumericBoxG
        _numericBoxes(2) = NumericBoxF
        _numericBoxes(3) = NumericBoxE
        _numericBoxes(4) = NumericBoxD
        _numericBoxes(5) = NumericBoxC
        _numericBoxes(6) = NumericBoxB
        _numericBoxes(7) = NumericBoxA

        ' Setting SelectedIndex raises SelectedIndexChanged, so this also runs
        ' ClearResultsOnSelectionChange and clears the results at startup.
        cboTipoDiCls.SelectedIndex = 3
        cboTipoDiFerro.SelectedIndex = 3

        'GRAFICI-------------------------
        NotaS.BackColor = Color.Transparent
        ' Both note labels start empty and transparent, and ShowNote fills NotaS only while a load
        ' box has focus.
        NotaS.Text = ""
        GetNoteLabel2.BackColor = Color.Transparent
        GetNoteLabel2.Text = ""

        Dim grCP_M0, grCP_MN, grCR_M0, grCR_MN As Graphics
        ' Centres the caption using the current Me.Text; OnOptionChanged calls this again after it
        ' changes the text.
        Call Printing.ReportPrinter.CenterTitle(Me, 5.8)

        ' Each of the four bitmaps matches SectionPicture's size and gets the section drawn for
        ' one type literal. Each Graphics is disposed right after drawing, while the bitmap stays
        ' in its field. The bitmaps are built before ShapeOptionA is clicked below, so they
        ' already exist when that click reaches ShowDiagram.
        _diagramBitmap1 = New Bitmap(SectionPicture.Width, SectionPicture.Height, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
        grCP_M0 = Graphics.FromImage(_diagramBitmap1)
        Call DrawSectionShape(grCP_M0, LIT_CP_M0)
        grCP_M0.Dispose()

        _diagramBitmap2 = New Bitmap(SectionPicture.Width, SectionPicture.Height, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
        grCP_MN = Graphics.FromImage(_diagramBitmap2)
        Call DrawSectionShape(grCP_MN, LIT_CP_MN)
        grCP_MN.Dispose()

        _diagramBitmap3 = New Bitmap(SectionPicture.Width, SectionPicture.Height, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
        grCR_M0 = Graphics.FromImage(_diagramBitmap3)
        Call DrawSectionShape(grCR_M0, LIT_CR_M0)
        grCR_M0.Dispose()

        _diagramBitmap4 = New Bitmap(SectionPicture.Width, SectionPicture.Height, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
        grCR_MN = Graphics.FromImage(_diagramBitmap4)
        Call DrawSectionShape(grCR_MN, LIT_CR_MN)
        grCR_MN.Dispose()

        'GRAFICI-------------------------

        ShapeOptionA.PerformClick()

    End Sub

    Private Sub RefreshControls(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        ' Casting objForm to ELST_0_Main throws if it holds another type, and a Nothing objForm
        ' fails on the member access. Each activation redraws the main form's status label and
        ' menu along with this form's buttons and results frame.
        CType(objForm, ELST_0_Main).StatusLabel.Refresh()
        CType(objForm, ELST_0_Main).MainMenuStrip.Refresh()
        cmdCalcola.Refresh()
        cmdEsci.Refresh()
        fraRisultati.Refresh()

    End Sub

    Private Sub OnOptionChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShapeOptionA.Click, ShapeOptionB.Click, ShapeOptionC.Click, ShapeOptionD.Click

        Dim nomeOpzione As String

        ' The type is chosen by the clicked control's Name, not by which ShapeOption field raised
        ' the event. A Name that matches none of the four cases leaves _selectedType and the title
        ' unchanged but still runs the reset steps below.
        nomeOpzione = CType(eventSender, Opzione.opzione).Name
        Select Case nomeOpzione

            Case "optConBarra"
                _selectedType = LIT_CP_MN
                Me.Text = LIT_CP_MN

            Case "optRettang"
                _selectedType = LIT_CP_M0
                Me.Text = LIT_CP_M0

            Case "optSoloPiatto"
                _selectedType = LIT_CR_MN
                Me.Text = LIT_CR_MN

            Case "optSenzaFerro"
                _selectedType = LIT_CR_M0
                Me.Text = LIT_CR_M0

        End Select

        ' The title is recentred because Me.Text may have just changed length.
        Call Printing.ReportPrinter.CenterTitle(Me, 5.8)

        ' The reset runs in this order: mark the section uncalculated, set group visibility for
        ' the new type, redraw the diagram, blank the values, load the type's presets, then clear
        ' results last.
        _isCalculated = False
        Call UpdateGroupVisibility()
        Call ShowDiagram(SectionPicture)
        Call ClearValues()
        Call ApplyPresetValues()
        Call ClearResults()

    End Sub

    Private Sub ShowNote(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NoteInputBox1.Enter, NoteInputBox2.Enter
        NotaS.BackColor = Color.LightGreen
        ' The note text depends on the entered box's Name: "M_sld" shows Momento and "N_sld" shows
        ' Sforzo Assiale. Any other name keeps the previous text, but the green background is
        ' still applied.
        Select Case CType(eventSender, BoxNumerico.BoxNumerico).Name
            Case "M_sld"
                NotaS.Text = "Momento"
            Case "N_sld"
                NotaS.Text = "Sforzo Assiale"
        End Select
        ' Merely focusing a load box invalidates the results, even before any text is typed.
        _isCalculated = False
        Call ClearResults()
    End Sub

    ''' <summary>
    ''' Restores the empty, transparent state that InitializeForm set.
    ''' </summary>
    Private Sub ClearNote(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NoteInputBox1.Leave, NoteInputBox2.Leave
        NotaS.BackColor = Color.Transparent
        NotaS.Text = ""
    End Sub

    Private Sub ClearResultsOnInputChange(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _
        InputBox1.TextChanged, InputBox2.TextChanged, InputBox3.TextChanged, InputBox4.TextChanged, InputBox5.TextChanged, InputBox6.TextChanged, _
        NumericBoxA.TextChanged, NumericBoxB.TextChanged, NumericBoxC.TextChanged, NumericBoxD.TextChanged, _
        NumericBoxE.TextChanged, NumericBoxF.TextChanged, NumericBoxG.TextChanged, NumericBoxH.TextChanged, _
        NoteInputBox1.TextChanged, NoteInputBox2.TextChanged
        ' Any TextChanged from the geometry, numeric or load boxes discards the results, and they
        ' stay cleared until the next Calculate click.
        _isCalculated = False
        Call ClearResults()

    End Sub

    Private Sub ClearResultsOnTextChange(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _
        SteelBoxA.TextChanged, SteelBoxB.TextChanged, SteelBoxC.TextChanged, SteelBoxD.TextChanged, _
        SteelBoxE.TextChanged, SteelBoxF.TextChanged, SteelBoxG.TextChanged, SteelBoxH.TextChanged
        ' The steel boxes get the same reset as the handler above, through a separate handler.
        _isCalculated = False
        Call ClearResults()
    End Sub

    Private Sub ClearResultsOnSelectionChange(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTipoDiFerro.SelectedIndexChanged, cboTipoDiCls.SelectedIndexChanged

        ' A change of either combo selection invalidates the results the same way as a text edit.
        _isCalculated = False
        Call ClearResults()

    End Sub

    Private Sub CalculateClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcola.Click

        ' The calculation starts only from this explicit click; the input handlers above only
        ' clear results.
        Call RunCalculation()

    End Sub

End Class
