' A partial Windows Forms form that declares its buttons, group boxes, option controls and numeric
' input boxes, plus private arrays for grouping controls, load objects and cached numbers. Its
' constructor builds the layout through InitializeComponent, and its Dispose override releases the
' component container before handing off to the base form.
Partial Public NotInheritable Class Solaio_Traliccio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispose releases this container only when it is non-null and the call is an explicit
    ''' dispose.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because the field is WithEvents, any handler declared with a Handles clause on it attaches
    ''' as soon as a control is assigned to the field.
    ''' </summary>
    Public WithEvents cmdEsci As System.Windows.Forms.Button
    Public WithEvents cmdSTAMPA As System.Windows.Forms.Button
    Public WithEvents cmdCalcola As System.Windows.Forms.Button
    Public WithEvents fraPOSIZIONE As System.Windows.Forms.GroupBox
    Friend WithEvents Posizione2 As Opzione.opzione
    Friend WithEvents Posizione1 As Opzione.opzione
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents fraGEOMETRIA As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Visualizza5 As Opzione.opzione
    Friend WithEvents Visualizza4 As Opzione.opzione
    Friend WithEvents Visualizza3 As Opzione.opzione
    Friend WithEvents Visualizza2 As Opzione.opzione
    Friend WithEvents Visualizza1 As Opzione.opzione
    Friend WithEvents App1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Tam2 As BoxNumerico.BoxNumerico
    Friend WithEvents Tam1 As BoxNumerico.BoxNumerico
    Friend WithEvents Tad4 As BoxNumerico.BoxNumerico
    Friend WithEvents Tad3 As BoxNumerico.BoxNumerico
    Friend WithEvents Tad2 As BoxNumerico.BoxNumerico
    Friend WithEvents Tad1 As BoxNumerico.BoxNumerico
    Friend WithEvents Tas4 As BoxNumerico.BoxNumerico
    Friend WithEvents Tas3 As BoxNumerico.BoxNumerico
    Friend WithEvents Tas2 As BoxNumerico.BoxNumerico
    Friend WithEvents Tas1 As BoxNumerico.BoxNumerico
    Friend WithEvents Tataglio As BoxNumerico.BoxNumerico
    Friend WithEvents TcTaglio As BoxNumerico.BoxNumerico
    Friend WithEvents Tcm2 As BoxNumerico.BoxNumerico
    Friend WithEvents Tcm1 As BoxNumerico.BoxNumerico
    Friend WithEvents Tcd4 As BoxNumerico.BoxNumerico
    Friend WithEvents Tcd3 As BoxNumerico.BoxNumerico
    Friend WithEvents Tcd2 As BoxNumerico.BoxNumerico
    Friend WithEvents Tcd1 As BoxNumerico.BoxNumerico
    Friend WithEvents Tcs4 As BoxNumerico.BoxNumerico
    Friend WithEvents Tcs3 As BoxNumerico.BoxNumerico
    Friend WithEvents Tcs2 As BoxNumerico.BoxNumerico
    Friend WithEvents Tcs1 As BoxNumerico.BoxNumerico
    Friend WithEvents L7 As BoxNumerico.BoxNumerico
    Friend WithEvents L6 As BoxNumerico.BoxNumerico
    Friend WithEvents L5 As BoxNumerico.BoxNumerico
    Friend WithEvents L4 As BoxNumerico.BoxNumerico
    Friend WithEvents L3 As BoxNumerico.BoxNumerico
    Friend WithEvents L2 As BoxNumerico.BoxNumerico
    Friend WithEvents L1 As BoxNumerico.BoxNumerico
    Friend WithEvents L9 As BoxNumerico.BoxNumerico
    Friend WithEvents L8 As BoxNumerico.BoxNumerico
    Friend WithEvents D7 As BoxNumerico.BoxNumerico
    Friend WithEvents D6 As BoxNumerico.BoxNumerico
    Friend WithEvents D5 As BoxNumerico.BoxNumerico
    Friend WithEvents D4 As BoxNumerico.BoxNumerico
    Friend WithEvents D3 As BoxNumerico.BoxNumerico
    Friend WithEvents D2 As BoxNumerico.BoxNumerico
    Friend WithEvents D1 As BoxNumerico.BoxNumerico
    Friend WithEvents S4 As BoxNumerico.BoxNumerico
    Friend WithEvents S3 As BoxNumerico.BoxNumerico
    Friend WithEvents S1 As BoxNumerico.BoxNumerico
    Friend WithEvents S2 As BoxNumerico.BoxNumerico

    Dim _drawingGraphics As System.Drawing.Graphics

    ''' <summary>
    ''' VB array declarations give the upper bound, so this array has 4 slots (0 to 3).
    ''' </summary>
    Dim _loadBoxes(3) As BoxN.BoxN
    ''' <summary>
    ''' Upper bound 5 gives 6 slots. The slots stay Nothing until code assigns a ComboBox to each
    ''' one.
    ''' </summary>
    Dim _barDiameterCombos(5) As ComboBox
    ''' <summary>
    ''' Upper bound 12 gives 13 slots (0 to 12).
    ''' </summary>
    Dim _allowableBoxes(12) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' The field initializers here and on the next line create both objects before the constructor
    ''' body runs, so they already exist when InitializeComponent executes.
    ''' </summary>
    Dim _permanentLoads As New CarichiPermanenti_TA
    Dim _accidentalLoads As New ELST_00_Carichi_Accidentali_OLD
    ''' <summary>
    ''' This array and _resultLabels both have upper bound 31, so each has 32 slots. Any loop that
    ''' uses one index across both relies on the two bounds staying equal.
    ''' </summary>
    Dim _resultBoxes(31) As BoxNumerico.BoxNumerico
    Dim _resultLabels(31) As Label
    ''' <summary>
    ''' All four cached values start at 0 until code assigns them.
    ''' </summary>
    Dim _cachedValue1 As Double
    Dim _cachedValue2 As Double
    Dim _cachedValue3 As Double
    Dim _cachedValue4 As Double
    ''' <summary>
    ''' This array has 4 slots (0 to 3), and _unitLabels has 5 (0 to 4).
    ''' </summary>
    Dim _loadLabels(3) As Label
    Dim _unitLabels(4) As Label
    Dim _fileNumber As Integer
    Dim _layoutFlags As Short

    ''' <summary>
    ''' Instance field initializers have already run by the time InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the null check's second half when disposing is False, which is the
        ' finalizer path, where managed objects must not be touched.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base form is always disposed, whichever branch was taken above.
        MyBase.Dispose(disposing)
    End Sub
End Class
