' Holds a Windows Forms window whose controls are declared as event-bound fields and then created
' by InitializeComponent, which the constructor calls once. Alongside the controls it keeps
' fixed-size arrays for grouping input, limit and result boxes and their labels, three helper
' dialog objects built together with the form, and two integers that start at zero. Each private
' Get function returns the current value of one control field, so a caller sees Nothing until
' InitializeComponent has assigned that field. Dispose releases the designer's component container
' before the base form tears down its own controls.
Partial Public NotInheritable Class Solaio_Putrelle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and assigns the controls, so it must run before any Get function
    ''' or control field is used. By the time this body runs, the three dialog fields already exist,
    ''' because their field initializers have built them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the runtime finalizer calls in, and managed objects must not be
        ' touched then. So the container is disposed only on an explicit Dispose. The Nothing
        ' check covers a form whose designer code never created a container.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' Calling the base last lets the Form release its window handle and child controls after
        ' the container is gone. Leaving this call out would keep them alive.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one moves any
    ''' Handles-clause handlers onto the new instance. The Public fields can be reached from outside
    ''' the assembly, while the Friend fields further down can be reached only inside it.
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
    Friend WithEvents Position2Radio As Opzione.opzione
    Friend WithEvents Position1Radio As Opzione.opzione
    Friend WithEvents LengthBox As BoxNumerico.BoxNumerico
    Friend WithEvents FixedEndBox As BoxNumerico.BoxNumerico
    Friend WithEvents MidspanBox As BoxNumerico.BoxNumerico
    Friend WithEvents FirstNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents SecondNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents ThirdNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents FourthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents FifthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents SixthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents SeventhNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents EighthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents NinthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents Nota As System.Windows.Forms.Label
    Friend WithEvents FirstNumericInput As BoxN.BoxN
    Friend WithEvents SecondNumericInput As BoxN.BoxN
    Friend WithEvents ThirdNumericInput As BoxN.BoxN
    Friend WithEvents FourthNumericInput As BoxN.BoxN
    Friend WithEvents FifthNumericInput As BoxN.BoxN
    Friend WithEvents SixthNumericInput As BoxN.BoxN
    Friend WithEvents SeventhNumericInput As BoxN.BoxN
    Friend WithEvents EighthNumericInput As BoxN.BoxN
    Friend WithEvents NinthNumericInput As BoxN.BoxN

    ' ***************************************************
    ' ******** DICHIARAZIONI DI VARIABILI GLOBALI *******
    ' ***************************************************

    Private _loadBoxes(6) As BoxNumerico.BoxNumerico   ' CAMPI DI INPUT: carichi diretti
    ''' <summary>
    ''' VB array bounds give the upper index, so _limitBoxes(4) holds five slots, 0 to 4, and
    ''' _loadBoxes and _resultBoxes hold seven each. Every slot starts as Nothing until code stores
    ''' a control in it.
    ''' </summary>
    Private _limitBoxes(4) As BoxN.BoxN
    Private _resultBoxes(6) As BoxN.BoxN
    ''' <summary>
    ''' By the same rule, _joistWeightBoxes(2) has three slots and _warningLabels(4) has five.
    ''' </summary>
    Private _joistWeightBoxes(2) As BoxNumerico.BoxNumerico
    Private _warningLabels(4) As Windows.Forms.Label

    ''' <summary>
    ''' Each of the three dialog objects is created once by its field initializer when the form is
    ''' constructed. There is one per form instance, and it lives as long as the form.
    ''' </summary>
    Private _accidentalLoads As New ELST_00_Carichi_Accidentali_OLD     ' VARIABILE relativa al controllo dei carichi accidentali

    Private _deadLoadDialog As New CarichiPermanenti_TA      ' VARIABILE relativa al controllo dei carichi permanenti

    Private _fillLoadDialog As New ELST_00_Carichi_Riempimento        ' VARIABILE relativa al controllo delle caratteristiche del riempimento

    ''' <summary>
    ''' Explicit 0 equals the Integer default; _fileNumber also starts at 0.
    ''' </summary>
    Private _reportCount As Integer = 0
    ''' <summary>
    ''' These label arrays have seven, three and seven slots, the same sizes as _loadBoxes,
    ''' _joistWeightBoxes and _resultBoxes.
    ''' </summary>
    Private _loadLabels(6) As Windows.Forms.Label
    Private _joistWeightLabels(2) As Windows.Forms.Label
    Private _resultLabels(6) As Windows.Forms.Label

    Private _fileNumber As Integer

    ' Controlli della finestra sotto i nomi con cui il codice li chiama
    Private Function GetLengthBox() As BoxNumerico.BoxNumerico
        ' Returns the field itself, so the caller works on the live control. It gets Nothing if
        ' asked before InitializeComponent has run.
        Return LengthBox
    End Function
    Private Function GetNinthNumericBox() As BoxNumerico.BoxNumerico
        Return NinthNumericBox
    End Function
    Private Function GetFixedEndBox() As BoxNumerico.BoxNumerico
        Return FixedEndBox
    End Function
    Private Function GetMidspanBox() As BoxNumerico.BoxNumerico
        Return MidspanBox
    End Function
    Private Function GetPosition1Radio() As Opzione.opzione
        Return Position1Radio
    End Function
    Private Function GetStatusLabel() As System.Windows.Forms.Label
        Return StatusLabel
    End Function
    Private Function GetFirstNumericBox() As BoxNumerico.BoxNumerico
        Return FirstNumericBox
    End Function
    Private Function GetSecondNumericBox() As BoxNumerico.BoxNumerico
        Return SecondNumericBox
    End Function
    Private Function GetThirdNumericBox() As BoxNumerico.BoxNumerico
        Return ThirdNumericBox
    End Function
    Private Function GetFourthNumericBox() As BoxNumerico.BoxNumerico
        Return FourthNumericBox
    End Function
    Private Function GetFifthNumericBox() As BoxNumerico.BoxNumerico
        Return FifthNumericBox
    End Function
    Private Function GetSixthNumericBox() As BoxNumerico.BoxNumerico
        Return SixthNumericBox
    End Function
    Private Function GetSeventhNumericBox() As BoxNumerico.BoxNumerico
        Return SeventhNumericBox
    End Function
    Private Function GetEighthNumericBox() As BoxNumerico.BoxNumerico
        Return EighthNumericBox
    End Function
    Private Function GetFirstNumericInput() As BoxN.BoxN
        Return FirstNumericInput
    End Function
    Private Function GetSecondNumericInput() As BoxN.BoxN
        Return SecondNumericInput
    End Function
    Private Function GetThirdNumericInput() As BoxN.BoxN
        Return ThirdNumericInput
    End Function
    Private Function GetFourthNumericInput() As BoxN.BoxN
        Return FourthNumericInput
    End Function
    Private Function GetFifthNumericInput() As BoxN.BoxN
        Return FifthNumericInput
    End Function
    Private Function GetSixthNumericInput() As BoxN.BoxN
        Return SixthNumericInput
    End Function
    Private Function GetSeventhNumericInput() As BoxN.BoxN
        Return SeventhNumericInput
    End Function
    Private Function GetEighthNumericInput() As BoxN.BoxN
        Return EighthNumericInput
    End Function
    Private Function GetNinthNumericInput() As BoxN.BoxN
        Return NinthNumericInput
    End Function
    Private Function GetTenthNumericInput() As BoxN.BoxN
        ' Like the other getters, this reads its field at call time, so it reflects any later
        ' reassignment of the control.
        Return TenthNumericInput
    End Function
End Class
