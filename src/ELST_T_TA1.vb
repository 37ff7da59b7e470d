' Declares the controls of a Windows Forms input window and prepares the arrays that its other
' partial parts fill and read. The constructor builds the controls first. It then sizes the
' control and value arrays, shares the section array under a second name, and only after that
' attaches one handler to both combo boxes. A block of private setters and getters writes or
' returns single control fields one to one, so other code can swap or fetch a control without
' naming the field. Dispose releases the component container together with the base form.
Partial Public NotInheritable Class ELST_T_TA1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is touched only on the disposing path, not from a finalizer, and it may be
        ' Nothing when the designer created no components, hence the null check.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call runs in every case, so the form and its child controls are released even
        ' when there was no container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; assigning a new control to such a
    ''' field moves those handlers from the old control to the new one.
    ''' </summary>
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
    Public WithEvents lblArmature04 As System.Windows.Forms.Label
    Public WithEvents lblArmature03 As System.Windows.Forms.Label
    Public WithEvents lblArmature02 As System.Windows.Forms.Label
    Public WithEvents lblArmature01 As System.Windows.Forms.Label
    Public WithEvents fraSollecitazioni As System.Windows.Forms.GroupBox
    Public WithEvents fraMateriali As System.Windows.Forms.GroupBox
    Public WithEvents cboTipoDiFerro As System.Windows.Forms.ComboBox
    Public WithEvents cboTipoDiCls As System.Windows.Forms.ComboBox
    Public WithEvents FieldLabel6 As System.Windows.Forms.Label
    Public WithEvents FieldLabel5 As System.Windows.Forms.Label
    Public WithEvents FieldLabel4 As System.Windows.Forms.Label
    Public WithEvents FieldLabel3 As System.Windows.Forms.Label
    Public WithEvents FieldLabel2 As System.Windows.Forms.Label
    Public WithEvents FieldLabel1 As System.Windows.Forms.Label
    Friend WithEvents G1 As BoxNumerico.BoxNumerico
    Friend WithEvents G2 As BoxNumerico.BoxNumerico
    Friend WithEvents G3 As BoxNumerico.BoxNumerico
    Friend WithEvents G4 As BoxNumerico.BoxNumerico
    Friend WithEvents G5 As BoxNumerico.BoxNumerico
    Friend WithEvents G6 As BoxNumerico.BoxNumerico
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents Opzione4 As Opzione.opzione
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
    Friend WithEvents sTc As System.Windows.Forms.Label
    Friend WithEvents sTm As System.Windows.Forms.Label
    Friend WithEvents sTa As System.Windows.Forms.Label
    Friend WithEvents TA1 As BoxNumerico.BoxNumerico
    Friend WithEvents TA2 As BoxNumerico.BoxNumerico
    Friend WithEvents TA3 As BoxNumerico.BoxNumerico
    Friend WithEvents Ferribox1 As FerriBox.ferribox
    Friend WithEvents Ferribox2 As FerriBox.ferribox
    Friend WithEvents Ferribox3 As FerriBox.ferribox
    ''' <summary>
    ''' The array fields below stay Nothing until the constructor ReDims them. Indexing them before
    ''' construction finishes would throw.
    ''' </summary>
    Private _canvasGraphics As System.Drawing.Graphics
    Private _sigma As Char
    Private _sectionTypeCode As String
    Private FE_Asta() As Double
    Private _readings() As Double
    Private _classStressLimit As Double
    Private _steelStressLimit As Double
    Private _maxBarStress As Double
    Private _pixelScale As Integer
    Private _areaBoxes() As FerriBox.ferribox
    Private _valueBoxes() As BoxNumerico.BoxNumerico
    Private _inputBoxes() As BoxNumerico.BoxNumerico
    Private _outputBoxes() As BoxNumerico.BoxNumerico
    Private _curvePoints() As System.Drawing.Point
    Private _hasResult As Boolean
    Private _anchorPoint As System.Drawing.Point

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' VB bounds are inclusive, so ReDim (8) gives nine slots, 0 to 8. The object slots start
        ' as Nothing and must be filled before they are read.
        ReDim _areaBoxes(8)
        ReDim _valueBoxes(8)
        ' For the same reason these give four input slots, eight output slots, twenty-six section
        ' values and sixteen readings. The Double entries start at zero.
        ReDim _inputBoxes(3)
        ReDim _outputBoxes(7)
        ReDim _sectionData(25)
        ReDim _readings(15)
        ' DrawChart legge il vettore della sezione come TA
        TA = _sectionData
        ' dopo InitializeComponent, che imposta il testo di cboTipoDiCls prima che i vettori siano pieni
        AddHandler cboTipoDiCls.SelectedIndexChanged, AddressOf OnComboSelectionChanged
        ' Both combo boxes reach the same handler, so any step meant for only one of them has to
        ' check the sender.
        AddHandler cboTipoDiFerro.SelectedIndexChanged, AddressOf OnComboSelectionChanged
    End Sub

    ' Gli accessori del designer stanno per i controlli dichiarati; ValueBox4 e' ThirdNumericBox,
    ' il box creato accanto agli altri della geometria e aggiunto al loro riquadro.
    Private Sub SetZonaNo(ByVal c As Opzione.opzione)
        ZonaNo = c
    End Sub
    Private Sub SetZonaSi(ByVal c As Opzione.opzione)
        ZonaSi = c
    End Sub
    ''' <summary>
    ''' The setters for value boxes 1 to 3 write G1 to G3. There is no setter for value box 4, so
    ''' that box can only be read through its getter.
    ''' </summary>
    Private Sub SetValueBox1(ByVal c As BoxNumerico.BoxNumerico)
        G1 = c
    End Sub
    Private Sub SetValueBox2(ByVal c As BoxNumerico.BoxNumerico)
        G2 = c
    End Sub
    Private Sub SetValueBox3(ByVal c As BoxNumerico.BoxNumerico)
        G3 = c
    End Sub
    ''' <summary>
    ''' The AD setters follow the same pattern, one field per number from 1 to 8, with no checks on
    ''' the incoming control.
    ''' </summary>
    Private Sub SetAD1(ByVal c As BoxNumerico.BoxNumerico)
        AD1 = c
    End Sub
    Private Sub SetAD2(ByVal c As BoxNumerico.BoxNumerico)
        AD2 = c
    End Sub
    Private Sub SetAD3(ByVal c As BoxNumerico.BoxNumerico)
        AD3 = c
    End Sub
    Private Sub SetAD4(ByVal c As BoxNumerico.BoxNumerico)
        AD4 = c
    End Sub
    Private Sub SetAD5(ByVal c As BoxNumerico.BoxNumerico)
        AD5 = c
    End Sub
    Private Sub SetAD6(ByVal c As BoxNumerico.BoxNumerico)
        AD6 = c
    End Sub
    Private Sub SetAD7(ByVal c As BoxNumerico.BoxNumerico)
        AD7 = c
    End Sub
    Private Sub SetAD8(ByVal c As BoxNumerico.BoxNumerico)
        AD8 = c
    End Sub
    ''' <summary>
    ''' The Ferribox setters start at 4. Ferribox1 to Ferribox3, declared above, are only reached
    ''' through their fields.
    ''' </summary>
    Private Sub SetFerribox4(ByVal c As FerriBox.ferribox)
        Ferribox4 = c
    End Sub
    Private Sub SetFerribox5(ByVal c As FerriBox.ferribox)
        Ferribox5 = c
    End Sub
    Private Sub SetFerribox6(ByVal c As FerriBox.ferribox)
        Ferribox6 = c
    End Sub
    Private Sub SetFerribox7(ByVal c As FerriBox.ferribox)
        Ferribox7 = c
    End Sub
    Private Sub SetFerribox8(ByVal c As FerriBox.ferribox)
        Ferribox8 = c
    End Sub

    ''' <summary>
    ''' Each getter returns whatever the field holds at that moment. That is Nothing before
    ''' InitializeComponent runs or after a setter was given Nothing.
    ''' </summary>
    Private Function GetZonaNo() As Opzione.opzione
        Return ZonaNo
    End Function
    Private Function GetZonaSi() As Opzione.opzione
        Return ZonaSi
    End Function
    Private Function GetValueBox1() As BoxNumerico.BoxNumerico
        Return G1
    End Function
    Private Function GetValueBox2() As BoxNumerico.BoxNumerico
        Return G2
    End Function
    Private Function GetValueBox3() As BoxNumerico.BoxNumerico
        Return G3
    End Function
    ''' <summary>
    ''' Unlike value boxes 1 to 3, this getter reads ThirdNumericBox, so the accessor's number does
    ''' not match a G field.
    ''' </summary>
    Private Function GetValueBox4() As BoxNumerico.BoxNumerico
        Return ThirdNumericBox
    End Function
    ''' <summary>
    ''' The AD getters mirror the setters one for one. A control swapped in through SetAD1 to SetAD8
    ''' is what these return.
    ''' </summary>
    Private Function GetAD1() As BoxNumerico.BoxNumerico
        Return AD1
    End Function
    Private Function GetAD2() As BoxNumerico.BoxNumerico
        Return AD2
    End Function
    Private Function GetAD3() As BoxNumerico.BoxNumerico
        Return AD3
    End Function
    Private Function GetAD4() As BoxNumerico.BoxNumerico
        Return AD4
    End Function
    Private Function GetAD5() As BoxNumerico.BoxNumerico
        Return AD5
    End Function
    Private Function GetAD6() As BoxNumerico.BoxNumerico
        Return AD6
    End Function
    Private Function GetAD7() As BoxNumerico.BoxNumerico
        Return AD7
    End Function
    Private Function GetAD8() As BoxNumerico.BoxNumerico
        Return AD8
    End Function
    ''' <summary>
    ''' The Ferribox getters cover only 4 to 8, matching the setters above.
    ''' </summary>
    Private Function GetFerribox4() As FerriBox.ferribox
        Return Ferribox4
    End Function
    Private Function GetFerribox5() As FerriBox.ferribox
        Return Ferribox5
    End Function
    Private Function GetFerribox6() As FerriBox.ferribox
        Return Ferribox6
    End Function
    Private Function GetFerribox7() As FerriBox.ferribox
        Return Ferribox7
    End Function
    Private Function GetFerribox8() As FerriBox.ferribox
        Return Ferribox8
    End Function

End Class
