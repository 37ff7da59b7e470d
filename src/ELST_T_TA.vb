' A Windows Forms dialog whose partial class declares its controls (buttons, group boxes, labels,
' option controls and numeric input boxes) and its working state: value arrays, arrays of box
' controls, drawing fields and a result flag. The constructor creates the controls through
' BuildControls, then sizes every working array, and only then wires both combo boxes to one
' shared selection handler. Dispose releases the designer component container before handing off
' to the base form.
Option Explicit On

Partial Public Class ELST_T_TA
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    Public WithEvents cmdEsci As System.Windows.Forms.Button
    Public WithEvents cmdCalcola As System.Windows.Forms.Button
    Friend WithEvents NoZoneOption As Opzione.opzione
    Friend WithEvents YesZoneOption As Opzione.opzione
    Public WithEvents fraRisultati As System.Windows.Forms.GroupBox
    Public WithEvents fraGeometria As System.Windows.Forms.GroupBox
    Public WithEvents fraTipoDiSezione As System.Windows.Forms.GroupBox
    Public WithEvents fraArmature As System.Windows.Forms.GroupBox
    Public WithEvents lblArmature05 As System.Windows.Forms.Label
    Public WithEvents lblArmature06 As System.Windows.Forms.Label
    Public WithEvents lblArmature07 As System.Windows.Forms.Label
    Public WithEvents lblArmature08 As System.Windows.Forms.Label
    Public WithEvents lblArmature04 As System.Windows.Forms.Label
    Public WithEvents lblArmature03 As System.Windows.Forms.Label
    Public WithEvents lblArmature02 As System.Windows.Forms.Label
    Public WithEvents lblArmature01 As System.Windows.Forms.Label
    Public WithEvents fraSollecitazioni As System.Windows.Forms.GroupBox
    Public WithEvents fraMateriali As System.Windows.Forms.GroupBox
    Public WithEvents cboTipoDiFerro As System.Windows.Forms.ComboBox
    Public WithEvents cboTipoDiCls As System.Windows.Forms.ComboBox
    Public WithEvents sG6 As System.Windows.Forms.Label
    Public WithEvents sG5 As System.Windows.Forms.Label
    Public WithEvents sG4 As System.Windows.Forms.Label
    Public WithEvents sG3 As System.Windows.Forms.Label
    Public WithEvents sG2 As System.Windows.Forms.Label
    Public WithEvents sG1 As System.Windows.Forms.Label
    Friend WithEvents GeometryBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents GeometryBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents GeometryBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents GeometryBox4 As BoxNumerico.BoxNumerico
    Friend WithEvents GeometryBox5 As BoxNumerico.BoxNumerico
    Friend WithEvents G6 As BoxNumerico.BoxNumerico
    Friend WithEvents OptionB As Opzione.opzione
    Friend WithEvents OptionC As Opzione.opzione
    Friend WithEvents OptionD As Opzione.opzione
    Friend WithEvents OptionA As Opzione.opzione
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents sR7 As System.Windows.Forms.Label
    Friend WithEvents sR6 As System.Windows.Forms.Label
    Friend WithEvents sR3 As System.Windows.Forms.Label
    Friend WithEvents sR1 As System.Windows.Forms.Label
    Friend WithEvents sR2 As System.Windows.Forms.Label
    Friend WithEvents sR4 As System.Windows.Forms.Label
    Friend WithEvents sR5 As System.Windows.Forms.Label
    Friend WithEvents sS3 As System.Windows.Forms.Label
    Friend WithEvents sS2 As System.Windows.Forms.Label
    Friend WithEvents sS1 As System.Windows.Forms.Label
    Friend WithEvents InputBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox4 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox5 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox6 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox7 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox8 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox9 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox10 As BoxNumerico.BoxNumerico
    Friend WithEvents TitleLabel As Label
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents FooterLabel As Label
    Friend WithEvents InputBox11 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox12 As BoxNumerico.BoxNumerico
    Friend WithEvents InputBox13 As BoxNumerico.BoxNumerico

    ''' <summary>
    ''' Declared here but neither set nor read in this part of the class.
    ''' </summary>
    Private _boardGraphics As Graphics

    Private _sigma As Char
    Private _sectionTypeCode As String

    '---  Dichiarazione variabili  ------------------------  S  ---

    '--- Armature 
    Private _reinforcementValues() As Double
    ''' <summary>
    ''' Left Nothing by the field declaration; New resizes it to 16 elements (indices 0 to 15)
    ''' before any combo handler can run.
    ''' </summary>
    Private _resultValues() As Double
    Private _limitStress As Double
    Private _steelStressLimit As Double
    Private _maxBarStress As Double
    Private _pixelScale As Integer


    '---  Ferribox  ---
    Private _ferriBoxes() As FerriBox.ferribox
    '---  Box numerico  ---
    Private _valueBoxes() As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' New gives this array four slots (indices 0 to 3), and _resultBoxes gets eight (0 to 7). Both
    ''' start with every slot Nothing until controls are stored in them.
    ''' </summary>
    Private _forceBoxes() As BoxNumerico.BoxNumerico
    Private _resultBoxes() As BoxNumerico.BoxNumerico

    '---  Dichiarazione variabili  ------------------------  C  ---

    '--- Dichiarazione dei punti/coordinate
    Private _cornerPoints() As Point
    ''' <summary>
    ''' Starts as False, the Boolean default, because New never assigns it.
    ''' </summary>
    Private _hasResult As Boolean
    Private _drawOrigin As Point

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call passes disposing as True; the Nothing check covers a form
        ' whose designer code never created the container.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' Runs on every path, so the base form still releases its own handle and child controls
        ' when _components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The order matters: controls first, then arrays, then event wiring, so a handler never runs
    ''' before the arrays it may read exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        BuildControls()
        ' VB ReDim takes an upper bound, not a count, so (8) yields nine elements, 0 through 8.
        ' The same holds for every ReDim below.
        ReDim _ferriBoxes(8)
        ReDim _valueBoxes(8)
        ReDim _forceBoxes(3)
        ReDim _resultBoxes(7)
        ' With upper bound 25, this allocates 26 zero-filled slots, replacing any earlier contents
        ' because Preserve is not used.
        ReDim _reinforcementValues(25)
        ReDim _resultValues(15)
        ' dopo BuildControls, che imposta il testo di cboTipoDiCls prima che i vettori siano pieni
        AddHandler cboTipoDiCls.SelectedIndexChanged, AddressOf OnComboSelectionChanged
        ' Both combo boxes share one handler, so a change in either one runs the same code path.
        AddHandler cboTipoDiFerro.SelectedIndexChanged, AddressOf OnComboSelectionChanged
    End Sub

End Class
