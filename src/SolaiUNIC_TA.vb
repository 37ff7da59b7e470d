' Declares the controls and private state of a Windows Forms dialog whose controls are created by
' InitializeComponent, which the constructor calls. The controls are fields declared WithEvents,
' so any method bound with a Handles clause is attached to whichever control instance the field
' currently holds. The private arrays keep BoxNumerico and Label references so that code can reach
' them by index. The three load helper objects are created when the form is constructed. Dispose
' frees the component container and then always defers to the base form.
Option Strict On
Option Explicit On

Partial Public NotInheritable Class SolaiUNIC_TA
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to the field detaches Handles-bound handlers from
    ''' the old instance and attaches them to the new one, so these fields should not be reset to
    ''' Nothing while the form is live.
    ''' </summary>
    Public WithEvents cmdEsci As System.Windows.Forms.Button
    Public WithEvents cmdCalcola As System.Windows.Forms.Button
    Public WithEvents fraSBALZI As System.Windows.Forms.GroupBox
    Public WithEvents cboSolettina_Sbalzo_D As System.Windows.Forms.ComboBox
    Public WithEvents cboTavellone_Sbalzo_D As System.Windows.Forms.ComboBox
    Public WithEvents cboSolettina_Sbalzo_S As System.Windows.Forms.ComboBox
    Public WithEvents cboTavellone_Sbalzo_S As System.Windows.Forms.ComboBox
    Public WithEvents lblSbalzi_11 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_10 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_9 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_8 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_7 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_6 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_5 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_4 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_3 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_2 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_1 As System.Windows.Forms.Label
    Public WithEvents lblSbalzi_0 As System.Windows.Forms.Label
    Public WithEvents lblADESTRA As System.Windows.Forms.Label
    Public WithEvents lblASINISTRA As System.Windows.Forms.Label
    Public WithEvents fraGEOMETRIA As System.Windows.Forms.GroupBox
    Public WithEvents lblCampata As System.Windows.Forms.Label
    Public WithEvents lblAPPOGGI As System.Windows.Forms.Label
    Public WithEvents lblLUCI As System.Windows.Forms.Label
    Public WithEvents fraCARICHI As System.Windows.Forms.GroupBox
    Public WithEvents fraDISLOCAZIONE As System.Windows.Forms.GroupBox
    Public WithEvents fraCARICHIRIPARTITI As System.Windows.Forms.GroupBox
    Public WithEvents fraMATERIALI As System.Windows.Forms.GroupBox
    Friend WithEvents ZonaNo As Opzione.opzione
    Friend WithEvents ZonaSi As Opzione.opzione
    Friend WithEvents BoxNCampate As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL1 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL3 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL5 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL6 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL4 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB1 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB3 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB4 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB5 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB6 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB7 As BoxNumerico.BoxNumerico
    Friend WithEvents CR2 As BoxNumerico.BoxNumerico
    Friend WithEvents CR1 As BoxNumerico.BoxNumerico

    Private _zoneCode As Short
    Private _spanLengthValue As Double
    Private _loadValueA As Double
    Private _loadValueB As Double
    Private SpanCount As Short
    Private SupportCount As Short
    Private _cantileverSides As Short
    Private _seismicZone As Boolean
    Private _cellGap As Short
    Private _cellWidth As Short
    Private _baseX As Short
    Private MarginLeft As Short
    Private ColumnWidth As Short
    Private ColumnGap As Short
    Private CellPadding As Short
    Private RowOffset As Short
    Private ColumnStep As Short
    Private OutputFile As Integer

    ''' <summary>
    ''' VB array bounds are upper indexes, so (6) gives seven slots, 0 through 6. Every slot starts
    ''' as Nothing until a box reference is stored in it.
    ''' </summary>
    Private _lengthBoxes(6) As BoxNumerico.BoxNumerico 'matrice che stabilisce le luci delle campate
    ''' <summary>
    ''' Upper bound 7 gives eight slots, 0 through 7, while seven BoxB fields are declared.
    ''' </summary>
    Private _widthBoxes(7) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' Upper bound 4 gives five slots, 0 through 4, and the same holds for the next array.
    ''' </summary>
    Private _sdBoxes(4) As BoxNumerico.BoxNumerico  'Sbalzi Destro
    Private _ssBoxes(4) As BoxNumerico.BoxNumerico  'Sbalzi Sinistro
    Private _countLabels(6) As System.Windows.Forms.Label
    Private _loadBoxes(4) As BoxNumerico.BoxNumerico

    ''' <summary>
    ''' These initializers run inside the constructor, right after the base Form constructor and
    ''' before InitializeComponent, so the objects already exist when the controls are built.
    ''' </summary>
    Private _liveLoadsLegacy As New ELST_00_Carichi_Accidentali_OLD()
    Private _deadLoadsA As New CarichiPermanenti_TA()
    Private _deadLoadsB As New CarichiPermanenti_TA()

    Private _commonLoads As New ELST_00_Comuni_CarSis_TA()

    ''' <summary>
    ''' Until InitializeComponent returns, every control field above is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not during finalization,
        ' and only if a container was ever created.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call runs on both paths so the form's window handle and child controls are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
