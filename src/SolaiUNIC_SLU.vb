' Declares the controls, layout fields and load objects of a Windows Forms window, plus private
' accessors that map positions (spans, supports, steps, decimals) to designer fields. The
' constructor fills the WithEvents fields through InitializeComponent, and Dispose releases the
' component container. The accessors return whatever those fields hold at call time, so callers
' should use them only after construction. Arrays of boxes and labels are declared empty here and
' are filled outside these lines.
Option Strict Off
Option Explicit On

Partial Public Class SolaiUNIC_SLU
	Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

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
    ''' <summary>
    ''' Both options are of the custom Opzione.opzione type, but only RadioOptionB is reachable
    ''' through the accessors below.
    ''' </summary>
    Friend WithEvents RadioOptionA As Opzione.opzione
    Friend WithEvents RadioOptionB As Opzione.opzione
    ''' <summary>
    ''' The field numbers do not follow the order on screen, so code should reach these boxes
    ''' through the GetPrimaryBox, GetSecondaryBox and GetSpanCountBox accessors rather than by
    ''' number.
    ''' </summary>
    Friend WithEvents NumericField1 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField2 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField3 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField4 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField5 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField6 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField7 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField8 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField9 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField10 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField11 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField12 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField13 As BoxNumerico.BoxNumerico
    Friend WithEvents NumericField14 As BoxNumerico.BoxNumerico
    Friend WithEvents DeadLoadsABox As BoxNumerico.BoxNumerico
    Friend WithEvents SelfWeightBox As BoxNumerico.BoxNumerico
    Friend WithEvents SecondButton As System.Windows.Forms.Button

    Private _shortSetting1 As Short
    Private _doubleValue1 As Double
    Private _doubleValue2 As Double
    Private _doubleValue3 As Double
    Private SpanCount As Short
    Private SupportCount As Short
    Private CantileverSides As Short
    Private ApplyReduction As Boolean
    Private ColumnWidthC As Short
    Private ColumnWidthB As Short
    Private BaseX As Short
    Private MarginLeft As Short
    Private ColumnOffsetA As Short
    Private ColumnOffsetB As Short
    Private ColumnOffsetC As Short
    Private ColumnWidthA As Short
    Private ColumnStep As Short
    Private OutputFileNumber As Integer
    ''' <summary>
    ''' In Visual Basic the bound is the upper index, not the count, so this array has seven slots,
    ''' 0 to 6. The same rule applies to the arrays below: SupportWidthBoxes has eight slots, and
    ''' the others have five or seven.
    ''' </summary>
    Private SpanLengthBoxes(6) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' This array has one more slot than there are GetSecondaryBox accessors (seven), just as
    ''' SpanLengthBoxes has one more than the six GetPrimaryBox accessors, so indexes 1 to 7 and 1
    ''' to 6 fit.
    ''' </summary>
    Private SupportWidthBoxes(7) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' The left and right cantilever arrays are separate and the same size, so an index refers to
    ''' the same row on both sides.
    ''' </summary>
    Private _leftCantileverBoxes(4) As BoxNumerico.BoxNumerico
    Private _rightCantileverBoxes(4) As BoxNumerico.BoxNumerico
    Private _ncLabels(6) As System.Windows.Forms.Label
    Private _loadBoxes(4) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' The load objects are created by field initializers, which run before the constructor body
    ''' calls InitializeComponent. The two CarichiPermanenti_TA instances are distinct objects, so
    ''' changes made through _deadLoadsA never reach _deadLoadsB.
    ''' </summary>
    Private _accidentalLoads As New CarichiAccidentali()
    Private _deadLoadsA As New CarichiPermanenti_TA()
    Private _deadLoadsB As New CarichiPermanenti_TA()
    Private _seismicLoad As New ELST_00_Carichi_Sisma()

    ''' <summary>
    ''' Until InitializeComponent returns, every WithEvents field and every accessor result is
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, not from the finalizer, and it
        ' may be Nothing when the designer created no components. MyBase.Dispose runs in both
        ' cases, so the form's own resources are always released.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Gli accessori stanno per i controlli del designer: le luci 1..6 (da sinistra) sono
    ' NumericField2, 6, 3, 7, 4, 5, gli appoggi 1..7 NumericField8..14; IN (RadioOptionB) e' la
    ' zona sismica, che applica la riduzione e mostra accanto a se' il pulsante del carico sismico.
    Private Function GetPrimaryBox1() As BoxNumerico.BoxNumerico
        ' Each accessor returns the field itself. WithEvents fields must be of class type, so
        ' callers work on the live control and not on a copy, and a later change to a field is
        ' seen on the next call.
        Return NumericField2
    End Function
    Private Function GetPrimaryBox2() As BoxNumerico.BoxNumerico
        Return NumericField6
    End Function
    Private Function GetPrimaryBox3() As BoxNumerico.BoxNumerico
        Return NumericField3
    End Function
    Private Function GetPrimaryBox4() As BoxNumerico.BoxNumerico
        Return NumericField7
    End Function
    Private Function GetPrimaryBox5() As BoxNumerico.BoxNumerico
        Return NumericField4
    End Function
    Private Function GetPrimaryBox6() As BoxNumerico.BoxNumerico
        Return NumericField5
    End Function
    ''' <summary>
    ''' Unlike the span accessors, the support accessors follow field order: support n is
    ''' NumericField(n + 7), so support 1 maps to NumericField8 and support 7 maps to
    ''' NumericField14.
    ''' </summary>
    Private Function GetSecondaryBox1() As BoxNumerico.BoxNumerico
        Return NumericField8
    End Function
    Private Function GetSecondaryBox2() As BoxNumerico.BoxNumerico
        Return NumericField9
    End Function
    Private Function GetSecondaryBox3() As BoxNumerico.BoxNumerico
        Return NumericField10
    End Function
    Private Function GetSecondaryBox4() As BoxNumerico.BoxNumerico
        Return NumericField11
    End Function
    Private Function GetSecondaryBox5() As BoxNumerico.BoxNumerico
        Return NumericField12
    End Function
    Private Function GetSecondaryBox6() As BoxNumerico.BoxNumerico
        Return NumericField13
    End Function
    Private Function GetSecondaryBox7() As BoxNumerico.BoxNumerico
        Return NumericField14
    End Function
    ''' <summary>
    ''' The step and decimal accessors map one to one by number, for example GetStepBox3 returns
    ''' StepBox3 and GetDecimalBox3 returns DecimalBox3.
    ''' </summary>
    Private Function GetStepBox1() As BoxNumerico.BoxNumerico
        Return StepBox1
    End Function
    Private Function GetStepBox2() As BoxNumerico.BoxNumerico
        Return StepBox2
    End Function
    Private Function GetStepBox3() As BoxNumerico.BoxNumerico
        Return StepBox3
    End Function
    Private Function GetStepBox4() As BoxNumerico.BoxNumerico
        Return StepBox4
    End Function
    Private Function GetDecimalBox1() As BoxNumerico.BoxNumerico
        Return DecimalBox1
    End Function
    Private Function GetDecimalBox2() As BoxNumerico.BoxNumerico
        Return DecimalBox2
    End Function
    Private Function GetDecimalBox3() As BoxNumerico.BoxNumerico
        Return DecimalBox3
    End Function
    Private Function GetDecimalBox4() As BoxNumerico.BoxNumerico
        Return DecimalBox4
    End Function
    ''' <summary>
    ''' The span count lives in NumericField1, which is not among the six span length boxes, so
    ''' reading it never overlaps a span value.
    ''' </summary>
    Private Function GetSpanCountBox() As BoxNumerico.BoxNumerico
        Return NumericField1
    End Function
    Private Function GetOptionRadio() As Opzione.opzione
        Return RadioOptionB
    End Function
    ''' <summary>
    ''' GetOptionRadio and GetReductionOption return the same control, so they always report the
    ''' same state, and a change made through one is seen through the other.
    ''' </summary>
    Private Function GetReductionOption() As Opzione.opzione
        Return RadioOptionB
    End Function
    ''' <summary>
    ''' Like the other accessors, this returns the current NoteLabel field, which is Nothing before
    ''' construction has finished.
    ''' </summary>
    Private Function GetNoteLabel() As System.Windows.Forms.Label
        Return NoteLabel
    End Function
End Class
