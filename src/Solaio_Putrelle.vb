Partial Public NotInheritable Class Solaio_Putrelle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three dialog fields below are created by their initializers before InitializeComponent
    ''' runs, so they already exist once it returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, not from the finalizer, when
        ' other managed objects may already be gone; the Nothing check covers a container never
        ' assigned.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base form releases its own handle and child controls, so this call stays last and
        ' runs whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; assigning another control to a field
    ''' moves its handlers to the new instance.
    ''' </summary>
    Public WithEvents fraPOSIZIONE As System.Windows.Forms.GroupBox
    Public WithEvents fraGEOMETRIA As System.Windows.Forms.GroupBox
    Public WithEvents fraMATERIALI As System.Windows.Forms.GroupBox
    Public WithEvents cboTavellone As System.Windows.Forms.ComboBox
    Public WithEvents cboTipoDiFerro As System.Windows.Forms.ComboBox
    Public WithEvents cboPutrella As System.Windows.Forms.ComboBox
    Public WithEvents Fr02Label3 As System.Windows.Forms.Label
    Public WithEvents Fr02Label2 As System.Windows.Forms.Label
    Public WithEvents Fr02Label1 As System.Windows.Forms.Label
    Public WithEvents fraCOEFFICENTI As System.Windows.Forms.GroupBox
    Public WithEvents lblCoefficenti2 As System.Windows.Forms.Label
    Public WithEvents lblCoefficenti1 As System.Windows.Forms.Label
    Public WithEvents Fr03Label2 As System.Windows.Forms.Label
    Public WithEvents Fr03Label1 As System.Windows.Forms.Label
    Public WithEvents fraRISULTATI As System.Windows.Forms.GroupBox
    Public WithEvents lblCALCOLATI As System.Windows.Forms.Label
    Public WithEvents lblVALORIAMMESSI As System.Windows.Forms.Label
    Public WithEvents cmdEsci As System.Windows.Forms.Button
    Public WithEvents cmdSTAMPA As System.Windows.Forms.Button
    Public WithEvents cmdCalcola As System.Windows.Forms.Button
    Public WithEvents fraCARICHIDIRETTI As System.Windows.Forms.GroupBox
    Public WithEvents fraCARICHIRIPARTITI As System.Windows.Forms.GroupBox
    Friend WithEvents Posizione2 As Opzione.opzione
    Friend WithEvents Posizione1 As Opzione.opzione
    Friend WithEvents Lunghezza As BoxNumerico.BoxNumerico
    Friend WithEvents cdIncastro As BoxNumerico.BoxNumerico
    Friend WithEvents cdMezzeria As BoxNumerico.BoxNumerico
    Friend WithEvents CR6 As BoxNumerico.BoxNumerico
    Friend WithEvents CR5 As BoxNumerico.BoxNumerico
    Friend WithEvents CR4 As BoxNumerico.BoxNumerico
    Friend WithEvents CR3 As BoxNumerico.BoxNumerico
    Friend WithEvents CR2 As BoxNumerico.BoxNumerico
    Friend WithEvents CR1 As BoxNumerico.BoxNumerico
    Friend WithEvents CD2 As BoxNumerico.BoxNumerico
    Friend WithEvents CD1 As BoxNumerico.BoxNumerico
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SpessoreSolettina As BoxNumerico.BoxNumerico
    Friend WithEvents Nota As System.Windows.Forms.Label
    Friend WithEvents cdRisultati5 As BoxN.BoxN
    Friend WithEvents VA4 As BoxN.BoxN
    Friend WithEvents VA3 As BoxN.BoxN
    Friend WithEvents cdRisultati6 As BoxN.BoxN
    Friend WithEvents Cdrisultati4 As BoxN.BoxN
    Friend WithEvents cdRisultati3 As BoxN.BoxN
    Friend WithEvents cdRisultati2 As BoxN.BoxN
    Friend WithEvents cdRisultati1 As BoxN.BoxN
    Friend WithEvents VA1 As BoxN.BoxN

    ' ***************************************************
    ' ******** DICHIARAZIONI DI VARIABILI GLOBALI *******
    ' ***************************************************

    Private _loadBoxes(6) As BoxNumerico.BoxNumerico   ' CAMPI DI INPUT: carichi diretti
    ''' <summary>
    ''' A VB array bound is the top index, not a length: (4) gives 5 slots (0 to 4), (6) gives 7 and
    ''' (2) gives 3.
    ''' </summary>
    Private _beamDetailValues(4) As BoxN.BoxN
    Private _resultBoxes(6) As BoxN.BoxN
    Private _secondaryBeamInputs(2) As BoxNumerico.BoxNumerico
    Private _captionLabels(4) As Windows.Forms.Label

    ''' <summary>
    ''' Each dialog object is built once per form instance and lives as long as the form unless the
    ''' field is reassigned.
    ''' </summary>
    Private _accidentalLoads As New ELST_00_Carichi_Accidentali_OLD     ' VARIABILE relativa al controllo dei carichi accidentali

    Private _deadLoadDialog As New CarichiPermanenti_TA      ' VARIABILE relativa al controllo dei carichi permanenti

    Private _fillLoadDialog As New ELST_00_Carichi_Riempimento        ' VARIABILE relativa al controllo delle caratteristiche del riempimento

    ''' <summary>
    ''' Explicit 0 equals the Integer default; _currentStep also starts at 0.
    ''' </summary>
    Private _confirmationState As Integer = 0
    Private _mainBeamLabels(6) As Windows.Forms.Label
    Private _noteLabels(2) As Windows.Forms.Label
    Private _beamInputLabels(6) As Windows.Forms.Label

    Private _currentStep As Integer
End Class
