' Declares one part of a Windows Forms form: the option controls, numeric input boxes, tab pages
' and group boxes it exposes, two helper objects created with the form, and a block of arrays and
' scalars that hold layout and numeric state. Most array sizes come from a base count of 6 and a
' second count one higher, so both counts must be set before any array field is created. The
' constructor only calls InitializeComponent. Dispose releases the component container before
' handing off to the base form.
Partial Public NotInheritable Class SolaiUNIC_SLU_OLD
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods that use a Handles clause attach to these option controls' events,
    ''' and those handlers move with the field whenever it is reassigned.
    ''' </summary>
    Friend WithEvents ZonaNo As Opzione.opzione
    Friend WithEvents ZonaSi As Opzione.opzione

    Friend WithEvents BoxL3 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL5 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL6 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL4 As BoxNumerico.BoxNumerico
    Friend WithEvents CR2 As BoxNumerico.BoxNumerico
    Friend WithEvents CR1 As BoxNumerico.BoxNumerico
    Friend WithEvents CR3 As BoxNumerico.BoxNumerico
    Friend WithEvents CR4 As BoxNumerico.BoxNumerico
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents gb_tp0_TecnologiaEsecutiva As System.Windows.Forms.GroupBox
    Friend WithEvents Tecnologia2 As Opzione.opzione
    Friend WithEvents Tecnologia1 As Opzione.opzione
    Friend WithEvents gb_tp0_Classe As System.Windows.Forms.GroupBox
    Friend WithEvents Classe2 As Opzione.opzione
    Friend WithEvents Classe1 As Opzione.opzione
    Friend WithEvents CACV4 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV2 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV6 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV5 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV3 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV1 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF4 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF2 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF6 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF5 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF3 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF1 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV4 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV2 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV6 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV5 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV3 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV1 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF4 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF2 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF6 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF5 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF3 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF1 As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents gp_tp0_Sezioni As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents BoxB3 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB1 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB7 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB4 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB6 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB5 As BoxNumerico.BoxNumerico
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents BoxNumerico1 As BoxNumerico.BoxNumerico

    '---------- Dichiarazione variabili

    Private _permanentLoads As New CarichiPermanentiAleatori_SLU 'Rif. CLASSE
    ''' <summary>
    ''' Like the object above it, this one is created by its field initializer, so every form
    ''' instance gets its own copy before the constructor body runs.
    ''' </summary>
    Private _commonData As New ELST_00_Comuni_CarSis_TA 'Rif. MODULO
    '============================== VARIABILI NO MODIFICA UTENTE ==========================================================
    Private _firstInputCount As Integer = 6
    ''' <summary>
    ''' Instance field initializers run in declaration order, so this line must stay below the line
    ''' it reads. If the two were swapped, it would read 0 and the result would be 1 instead of 7.
    ''' </summary>
    Private _secondInputCount As Integer = _firstInputCount + 1
    ''' <summary>
    ''' In Visual Basic the bound in parentheses is the upper index, so a bound of _firstInputCount
    ''' - 1 gives exactly 6 slots, indices 0 to 5. Arrays sized from _secondInputCount - 1 get 7
    ''' slots, indices 0 to 6. Changing either count after construction does not resize arrays that
    ''' already exist.
    ''' </summary>
    Private _concreteLabels(_firstInputCount - 1) As System.Windows.Forms.Label
    Private _axisLabels(_secondInputCount - 1) As System.Windows.Forms.Label
    Private _altConcreteLabels(_firstInputCount - 1) As System.Windows.Forms.Label
    Private _firstInputBoxes(_firstInputCount - 1) As BoxNumerico.BoxNumerico
    Private _secondInputBoxes(_secondInputCount - 1) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' These three box arrays use a fixed upper bound of 4, so they hold 5 elements whatever the
    ''' base count is.
    ''' </summary>
    Private _momentBoxes(4) As BoxNumerico.BoxNumerico
    Private _reactionBoxes(4) As BoxNumerico.BoxNumerico
    Private _deflectionBoxes(4) As BoxNumerico.BoxNumerico
    Private _loadBoxes(_firstInputCount - 1) As BoxNumerico.BoxNumerico
    Private _bottomBarInputs(_firstInputCount - 1) As BoxNumerico.BoxNumerico
    Private _fifthInputBoxes(_firstInputCount - 1) As BoxNumerico.BoxNumerico
    Private _heightBoxes(_firstInputCount - 1) As BoxNumerico.BoxNumerico
    Private _leftMargin As Integer
    Private _cellWidth As Integer
    Private _cellGap As Integer
    Private _headerOffset As Integer
    Private _rowHeight As Integer
    Private _firstSpacing As Integer
    Private _classIndex As Integer
    Private _fourthSpacing As Integer
    Private _columnStep As Integer
    Private _fileNumber As Integer
    Private _totalLoad As Double
    Private _liveLoad As Double
    Private _matrixSize As Integer
    Private _columnCount As Integer
    Private _displayMode As Integer
    Private _isComputed As Boolean
    ''' <summary>
    ''' Unlike the Integer counters around it, this is declared Short, so assigning it a value above
    ''' 32767 raises an overflow exception.
    ''' </summary>
    Private _pendingRows As Short
    Private _slabWeight As Double
    Private _jointLoad As Double
    Private _effectiveDepth As Double
    Private _deflectionLimit As Double
    Private _shearForce As Double
    Private _bendingMoment As Double
    Private _spanLengths(_firstInputCount - 1) As Double
    Private _momentValues(_firstInputCount - 1) As Double
    ''' <summary>
    ''' This array has one more element than the six-slot arrays beside it: 7 entries, indices 0 to
    ''' 6.
    ''' </summary>
    Private _jointPositions(_secondInputCount - 1) As Double
    Private _momentValues2(_firstInputCount - 1) As Double
    Private _deflections(_firstInputCount - 1) As Double
    ''' <summary>
    ''' Each of these three coefficient arrays has upper bound 2, which gives 3 elements, indices 0
    ''' to 2.
    ''' </summary>
    Private _coefficientsA(2) As Double
    Private _coefficientsB(2) As Double
    Private _coefficientsC(2) As Double
    Private _gammaFactor As Double
    Private _alphaFactor As Double
    Private _betaFactor As Double
    Private _thicknessValue As Double
    Private _stepCount As Short
    Private _spanValues(_firstInputCount - 1) As Double
    Private _widths(_firstInputCount - 1) As Double
    ''' <summary>
    ''' The first dimension has upper bound 6 and the second has upper bound _firstInputCount, which
    ''' is 6. That makes a 7 by 7 table, one column wider than the six-slot one-dimensional arrays.
    ''' </summary>
    Private _loadMatrixA(6, _firstInputCount) As Double
    Private _loadMatrixC(6, _firstInputCount) As Double
    Private _loadMatrixB(6, _firstInputCount) As Double
    Private _deflectionTable(6, _firstInputCount) As Double
    ''' <summary>
    ''' The dimensions here are ordered the other way from the tables above: 7 rows (0 to 6) by 9
    ''' columns (0 to 8).
    ''' </summary>
    Private _loadTable(_firstInputCount, 8) As Double
    Private _deflectionValues(2) As Double
    Private _crackValues(2) As Double
    Private _loadValues(2) As Double
    Private _capacityValues(2) As Double
    ''' <summary>
    ''' These arrays are sized 7 by 7 from _secondInputCount - 1 and 6.
    ''' </summary>
    Private _accumulatedStiffnessA(_secondInputCount - 1, 6) As Double
    Private _accumulatedStiffnessB(_secondInputCount - 1, 6) As Double

    ''' <summary>
    ''' All the field initializers above run before InitializeComponent is called, so the arrays and
    ''' helper objects already exist at that point.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A disposing value of True means the call came from an explicit Dispose, so managed
        ' components may be released. The null check covers the case where no container was ever
        ' assigned.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call sits outside the If, so the form's own cleanup runs in every case,
        ' including a finalizer-driven call.
        MyBase.Dispose(disposing)
    End Sub
End Class
