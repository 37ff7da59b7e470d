Partial NotInheritable Class ELST_C
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' gli indici partono da 1, come in OnFormLoad e nel calcolo; Results e _results sono lo
        ' stesso vettore
        ReDim _ferroBoxes(8), _numericBoxesSetA(8), _numericBoxesSetB(2), _numericBoxesSetC(3), _resultBoxes(7), _ferroTextBoxes(2)
        ReDim SectionData(25), _savedInputs(25), _results(19)
        Results = _results
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdEsci As System.Windows.Forms.Button
    Public WithEvents cmdCalcola As System.Windows.Forms.Button
    Friend WithEvents ZonaNo As Opzione.opzione
    Friend WithEvents ZonaSi As Opzione.opzione
    Public WithEvents fraRisultati As System.Windows.Forms.GroupBox
    Public WithEvents fraGeometria As System.Windows.Forms.GroupBox
    Public WithEvents fraTipoDiSezione As System.Windows.Forms.GroupBox
    Public WithEvents fraArmature As System.Windows.Forms.GroupBox
    Public WithEvents lblArmature05 As System.Windows.Forms.Label
    Public WithEvents lblArmature06 As System.Windows.Forms.Label
    Public WithEvents lblArmature07 As System.Windows.Forms.Label
    Public WithEvents lblArmature08 As System.Windows.Forms.Label
    Public WithEvents lblArmature4 As System.Windows.Forms.Label
    Public WithEvents lblArmature04 As System.Windows.Forms.Label
    Public WithEvents lblArmature03 As System.Windows.Forms.Label
    Public WithEvents lblArmature02 As System.Windows.Forms.Label
    Public WithEvents lblArmature2 As System.Windows.Forms.Label
    Public WithEvents lblArmature01 As System.Windows.Forms.Label
    Public WithEvents fraSollecitazioni As System.Windows.Forms.GroupBox
    Public WithEvents fraMateriali As System.Windows.Forms.GroupBox
    Public WithEvents cboTipoDiFerro As System.Windows.Forms.ComboBox
    Public WithEvents cboTipoDiCls As System.Windows.Forms.ComboBox
    Public WithEvents lblMateriali2_2 As System.Windows.Forms.Label
    Public WithEvents lblMateriali1 As System.Windows.Forms.Label
    Public WithEvents SecondaryLabel As System.Windows.Forms.Label
    Public WithEvents PrimaryLabel As System.Windows.Forms.Label
    Friend WithEvents G1 As BoxNumerico.BoxNumerico
    Friend WithEvents G2 As BoxNumerico.BoxNumerico
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Nota As System.Windows.Forms.Label
    Friend WithEvents S1 As BoxNumerico.BoxNumerico
    Friend WithEvents S2 As BoxNumerico.BoxNumerico
    Friend WithEvents S3 As BoxNumerico.BoxNumerico
    Friend WithEvents R1 As BoxNumerico.BoxNumerico
    Friend WithEvents R6 As BoxNumerico.BoxNumerico
    Friend WithEvents R7 As BoxNumerico.BoxNumerico
    Friend WithEvents R2 As BoxNumerico.BoxNumerico
    Friend WithEvents R3 As BoxNumerico.BoxNumerico
    Friend WithEvents R4 As BoxNumerico.BoxNumerico
    Friend WithEvents R5 As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sTc As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sTm As System.Windows.Forms.Label
    Friend WithEvents sTa As System.Windows.Forms.Label
    Friend WithEvents TA1 As BoxNumerico.BoxNumerico
    Friend WithEvents TA2 As BoxNumerico.BoxNumerico
    Friend WithEvents TA3 As BoxNumerico.BoxNumerico
    Friend WithEvents Ferribox1 As FerriBox.ferribox
    Friend WithEvents Ferribox2 As FerriBox.ferribox
    Friend WithEvents Ferribox3 As FerriBox.ferribox
    Friend WithEvents Ferribox4 As FerriBox.ferribox
    Friend WithEvents Ferribox5 As FerriBox.ferribox
    Friend WithEvents Ferribox6 As FerriBox.ferribox
    Friend WithEvents Ferribox7 As FerriBox.ferribox
    Friend WithEvents Ferribox8 As FerriBox.ferribox
    Friend WithEvents AD8 As BoxNumerico.BoxNumerico
    Friend WithEvents AD7 As BoxNumerico.BoxNumerico
    Friend WithEvents AD6 As BoxNumerico.BoxNumerico
    Friend WithEvents AD5 As BoxNumerico.BoxNumerico
    Friend WithEvents AD4 As BoxNumerico.BoxNumerico
    Friend WithEvents AD3 As BoxNumerico.BoxNumerico
    Friend WithEvents AD2 As BoxNumerico.BoxNumerico
    Friend WithEvents AD1 As BoxNumerico.BoxNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Ferribox10 As FerriBox.ferribox
    Friend WithEvents Ferribox9 As FerriBox.ferribox
    Friend WithEvents AD10 As BoxNumerico.BoxNumerico
    Friend WithEvents AD9 As BoxNumerico.BoxNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

    Private _graphics As System.Drawing.Graphics
    Private _sigma As Char
    Private _currentMode As String
    Private SectionData As Double()
    Private _values As Double()
    Private _savedInputs As Double()
    Private _baseValue As Double
    Private SteelStressLimit As Double
    Private _maxBarStress As Double
    Private PixelScale As Double
    Private _ferroBoxes As FerriBox.ferribox()
    Private _ferroTextBoxes As FerriBox.ferribox()
    Private _numericBoxesSetA As BoxNumerico.BoxNumerico()
    Private _numericBoxesSetB As BoxNumerico.BoxNumerico()
    Private _numericBoxesSetC As BoxNumerico.BoxNumerico()
    Private _resultBoxes As BoxNumerico.BoxNumerico()
    Private _resultDrawn As Boolean
    Private _lastPoint As System.Drawing.Point
End Class
