Partial Public NotInheritable Class Sbalzo_Putrelle
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    Public WithEvents fraPOSIZIONE As System.Windows.Forms.GroupBox
    Public WithEvents fraGEOMETRIA As System.Windows.Forms.GroupBox
    Public WithEvents FrameOneLabelTwo As System.Windows.Forms.Label
    Public WithEvents FrameOneLabelOne As System.Windows.Forms.Label
    Public WithEvents fraMATERIALI As System.Windows.Forms.GroupBox
    Public WithEvents cboTavellone As System.Windows.Forms.ComboBox
    Public WithEvents cboTipoDiFerro As System.Windows.Forms.ComboBox
    Public WithEvents cboPutrella As System.Windows.Forms.ComboBox
    Public WithEvents FrameTwoLabelThree As System.Windows.Forms.Label
    Public WithEvents FrameTwoLabelTwo As System.Windows.Forms.Label
    Public WithEvents FrameTwoLabelOne As System.Windows.Forms.Label
    Public WithEvents fraRISULTATI As System.Windows.Forms.GroupBox
    Public WithEvents cmdEsci As System.Windows.Forms.Button
    Public WithEvents cmdSTAMPA As System.Windows.Forms.Button
    Public WithEvents cmdCalcola As System.Windows.Forms.Button
    Public WithEvents fraCARICHIDIRETTI As System.Windows.Forms.GroupBox
    Public WithEvents fraCARICHIRIPARTITI As System.Windows.Forms.GroupBox
    Friend WithEvents Lunghezza As BoxNumerico.BoxNumerico
    Friend WithEvents cdRisultati2 As BoxNumerico.BoxNumerico
    Friend WithEvents cdRisultati1 As BoxNumerico.BoxNumerico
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
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ZonaNo As Opzione.opzione
    Friend WithEvents ZonaSi As Opzione.opzione
    Friend WithEvents FraCARICHIESTREMITA As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents cdCE2 As BoxNumerico.BoxNumerico
    Friend WithEvents cdCE1 As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents VA2 As BoxNumerico.BoxNumerico
    Friend WithEvents VA1 As BoxNumerico.BoxNumerico
    Friend WithEvents cdRisultati4 As BoxNumerico.BoxNumerico
    Friend WithEvents cdRisultati3 As BoxNumerico.BoxNumerico

    Private _drawingGraphics As Drawing.Graphics

    ''' <summary>
    ''' Visual Basic bounds are inclusive, so (0 To 6) holds seven boxes, (0 To 4) five and (0 To 2)
    ''' three; every slot is Nothing until something assigns it.
    ''' </summary>
    Private _mainBoxes(0 To 6) As BoxNumerico.BoxNumerico
    Private _directBoxes(0 To 2) As BoxNumerico.BoxNumerico
    Private _spanBoxes(0 To 4) As BoxNumerico.BoxNumerico
    Private _endBoxes(0 To 2) As BoxNumerico.BoxNumerico
    Private _valueBoxes(0 To 2) As BoxNumerico.BoxNumerico

    Private _resultLabels(0 To 2) As Label
    ''' <summary>
    ''' These field initializers run when the form is constructed, before InitializeComponent, so
    ''' each form instance gets its own load calculators.
    ''' </summary>
    Private _accidentalLoads As New ELST_00_Carichi_Accidentali_OLD
    Private _permanentLoads As New CarichiPermanenti_TA
    Private _fillLoads As New ELST_00_Carichi_Riempimento

    Private _municipalSeismic As New ELST_00_Comuni_CarSis_TA

    Private _endLoadCalc As New ELST_00_Carichi_Estremità
    ''' <summary>
    ''' The same inclusive bounds apply: seven load labels, three point labels, five reaction labels
    ''' and three section labels, all Nothing until filled.
    ''' </summary>
    Private _loadLabels(0 To 6) As Label
    Private _pointLabels(0 To 2) As Label
    Private _reactionLabels(0 To 4) As Label
    Private _sectionLabels(0 To 2) As Label

    Private _selectedIndex As Integer = 0

    Private _stateCode As Integer

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent creates them, so no
    ''' control may be touched before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose; on the finalizer path
        ' (disposing False) they may already be gone. _components stays Nothing when the designer
        ' added no components, hence the check.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' Base disposal must always run so the form's handle and child controls are released, even
        ' when there is nothing of our own to free.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
