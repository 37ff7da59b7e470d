Partial Public NotInheritable Class Sbalzo_Putrelle
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public WithEvents means any code that holds the form can reach these group boxes, labels,
    ''' combo boxes and buttons directly. Assigning a new control to one of these fields unhooks the
    ''' Handles-clause handlers from the old control and hooks them to the new one.
    ''' </summary>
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
    ''' <summary>
    ''' Friend limits these numeric boxes to the same assembly, unlike the Public controls above.
    ''' The BoxNumerico.BoxNumerico type is used for every numeric entry and result field on the
    ''' form.
    ''' </summary>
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
    ''' <summary>
    ''' The two Opzione.opzione controls are kept as separate fields, so code reaches each one by
    ''' its own name rather than through a shared group.
    ''' </summary>
    Friend WithEvents ZonaNo As Opzione.opzione
    Friend WithEvents ZonaSi As Opzione.opzione
    ''' <summary>
    ''' Visual Basic ignores case in identifiers, so FraCARICHIESTREMITA and fraCARICHIESTREMITA
    ''' name the same field wherever either spelling appears.
    ''' </summary>
    Friend WithEvents FraCARICHIESTREMITA As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents cdCE2 As BoxNumerico.BoxNumerico
    Friend WithEvents cdCE1 As BoxNumerico.BoxNumerico
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents VA2 As BoxNumerico.BoxNumerico
    Friend WithEvents VA1 As BoxNumerico.BoxNumerico
    Friend WithEvents cdRisultati4 As BoxNumerico.BoxNumerico
    Friend WithEvents cdRisultati3 As BoxNumerico.BoxNumerico

    ''' <summary>
    ''' A single Graphics reference is kept at form level for drawing. Graphics wraps a GDI resource
    ''' and is IDisposable, so it is tied to the surface it was created from.
    ''' </summary>
    Private _drawingGraphics As Drawing.Graphics

    ''' <summary>
    ''' Visual Basic bounds are inclusive, so (0 To 6) holds seven boxes, (0 To 4) five and (0 To 2)
    ''' three; every slot is Nothing until something assigns it.
    ''' </summary>
    Private _mainBoxes(0 To 6) As BoxNumerico.BoxNumerico
    Private _steelLimitBoxes(0 To 2) As BoxNumerico.BoxNumerico
    Private _resultBoxes(0 To 4) As BoxNumerico.BoxNumerico
    Private _endBoxes(0 To 2) As BoxNumerico.BoxNumerico
    Private _valueBoxes(0 To 2) As BoxNumerico.BoxNumerico

    Private _warningLabels(0 To 2) As Label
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

    ''' <summary>
    ''' The initializer only restates the Integer default of 0. Any read before the first assignment
    ''' therefore sees 0, which is the first position in a zero-based list.
    ''' </summary>
    Private _selectedIndex As Integer = 0

    ''' <summary>
    ''' With no initializer, _stateCode also starts at the Integer default of 0. It shares that
    ''' starting value with _selectedIndex until something assigns it.
    ''' </summary>
    Private _stateCode As Integer

    ' i controlli della finestra sotto i nomi con cui il designer e il codice li chiamano
    Private Function GetSeismicButton() As System.Windows.Forms.Button
        ' Each Get/Set pair returns or assigns the WithEvents field directly and keeps no copy or
        ' extra state. Because the field is WithEvents, SetSeismicButton(b) detaches the handlers
        ' from the previous Button4 and attaches them to b. The form's Controls collection is not
        ' changed, so the old button stays on screen.
        Return Button4
    End Function
    Private Sub SetSeismicButton(ByVal value As System.Windows.Forms.Button)
        Button4 = value
    End Sub
    Private Function GetSeismicZoneNoOption() As Opzione.opzione
        ' The "no" option is read and written through this pair and the "yes" option through the
        ' next one. Each pair touches only its own field, so keeping the two options consistent is
        ' left to the caller.
        Return ZonaNo
    End Function
    Private Sub SetSeismicZoneNoOption(ByVal value As Opzione.opzione)
        ZonaNo = value
    End Sub
    Private Function GetSeismicZoneYesOption() As Opzione.opzione
        Return ZonaSi
    End Function
    Private Sub SetSeismicZoneYesOption(ByVal value As Opzione.opzione)
        ZonaSi = value
    End Sub
    Private Sub SetThicknessInput(ByVal value As BoxNumerico.BoxNumerico)
        ' SetThicknessInput and GetSlabThicknessBox both work on SpessoreSoletta. A box stored
        ' through the first is the one the second returns.
        SpessoreSoletta = value
    End Sub
    Private Function GetSlabThicknessBox() As BoxNumerico.BoxNumerico
        Return SpessoreSoletta
    End Function
    Private Function GetLengthBox() As BoxNumerico.BoxNumerico
        Return Lunghezza
    End Function
    Private Sub SetLengthBox(ByVal value As BoxNumerico.BoxNumerico)
        Lunghezza = value
    End Sub
    Private Function GetResultBox1() As BoxNumerico.BoxNumerico
        ' The four result pairs each map to one field: Result 1 to cdRisultati1, Result 2 to
        ' cdRisultati2, Result 3 to cdRisultati3 and Result 4 to cdRisultati4.
        Return cdRisultati1
    End Function
    Private Sub SetResultBox1(ByVal value As BoxNumerico.BoxNumerico)
        cdRisultati1 = value
    End Sub
    Private Function GetResultBox2() As BoxNumerico.BoxNumerico
        Return cdRisultati2
    End Function
    Private Sub SetResultBox2(ByVal value As BoxNumerico.BoxNumerico)
        cdRisultati2 = value
    End Sub
    Private Function GetFourthNumericBox() As BoxNumerico.BoxNumerico
        ' The number in the name does not follow the field suffix. GetFourthNumericBox returns
        ' CD1, while GetThirdNumericBox returns CD2, so go by the field when changing either one.
        Return CD1
    End Function
    Private Sub SetFourthNumericBox(ByVal value As BoxNumerico.BoxNumerico)
        CD1 = value
    End Sub
    Private Function GetThirdNumericBox() As BoxNumerico.BoxNumerico
        Return CD2
    End Function
    Private Sub SetThirdNumericBox(ByVal value As BoxNumerico.BoxNumerico)
        CD2 = value
    End Sub
    Private Function GetAccidentalLoadsButton() As System.Windows.Forms.Button
        ' These three button pairs map, in order, to Button1 (accidental loads), Button2
        ' (permanent loads) and Button3 (fill loads). Each pair matches one of the per-instance
        ' load calculators declared above.
        Return Button1
    End Function
    Private Sub SetAccidentalLoadsButton(ByVal value As System.Windows.Forms.Button)
        Button1 = value
    End Sub
    Private Function GetPermanentLoadsButton() As System.Windows.Forms.Button
        Return Button2
    End Function
    Private Sub SetPermanentLoadsButton(ByVal value As System.Windows.Forms.Button)
        Button2 = value
    End Sub
    Private Function GetFillLoadsButton() As System.Windows.Forms.Button
        Return Button3
    End Function
    Private Sub SetFillLoadsButton(ByVal value As System.Windows.Forms.Button)
        Button3 = value
    End Sub
    Private Function GetLoadBox1() As BoxNumerico.BoxNumerico
        ' Load boxes 1 through 6 map one-to-one onto CR1 through CR6. This lets callers index them
        ' by number without touching the field names.
        Return CR1
    End Function
    Private Sub SetLoadBox1(ByVal value As BoxNumerico.BoxNumerico)
        CR1 = value
    End Sub
    Private Function GetLoadBox2() As BoxNumerico.BoxNumerico
        Return CR2
    End Function
    Private Sub SetLoadBox2(ByVal value As BoxNumerico.BoxNumerico)
        CR2 = value
    End Sub
    Private Sub SetReferenceNumericBox(ByVal value As BoxNumerico.BoxNumerico)
        ' Despite its name, SetReferenceNumericBox writes CR3. That is the same field GetLoadBox3
        ' reads, so the two work as a pair.
        CR3 = value
    End Sub
    Private Function GetLoadBox3() As BoxNumerico.BoxNumerico
        Return CR3
    End Function
    Private Function GetLoadBox4() As BoxNumerico.BoxNumerico
        Return CR4
    End Function
    Private Sub SetLoadBox4(ByVal value As BoxNumerico.BoxNumerico)
        CR4 = value
    End Sub
    Private Function GetLoadBox5() As BoxNumerico.BoxNumerico
        Return CR5
    End Function
    Private Sub SetLoadBox5(ByVal value As BoxNumerico.BoxNumerico)
        CR5 = value
    End Sub
    Private Function GetLoadBox6() As BoxNumerico.BoxNumerico
        Return CR6
    End Function
    Private Sub SetLoadBox6(ByVal value As BoxNumerico.BoxNumerico)
        CR6 = value
    End Sub
    Private Function GetOptionsGroup() As System.Windows.Forms.GroupBox
        ' The options group accessors expose FraCARICHIESTREMITA. Replacing it swaps only the
        ' field reference, not the group's child controls or its place on the form.
        Return FraCARICHIESTREMITA
    End Function
    Private Sub SetOptionsGroup(ByVal value As System.Windows.Forms.GroupBox)
        FraCARICHIESTREMITA = value
    End Sub
    Private Function GetEndLoadsButton() As System.Windows.Forms.Button
        ' Button5 sits in this pair next to the end-load boxes cdCE1 and cdCE2. The per-instance
        ' _endLoadCalc above is the calculator of the same name.
        Return Button5
    End Function
    Private Sub SetEndLoadsButton(ByVal value As System.Windows.Forms.Button)
        Button5 = value
    End Sub
    Private Function GetEndLoadBox() As BoxNumerico.BoxNumerico
        ' GetEndLoadBox returns cdCE1 and GetEndCoupleBox returns cdCE2. The order of the fields
        ' matches the order of the accessors.
        Return cdCE1
    End Function
    Private Sub SetEndLoadBox(ByVal value As BoxNumerico.BoxNumerico)
        cdCE1 = value
    End Sub
    Private Function GetEndCoupleBox() As BoxNumerico.BoxNumerico
        Return cdCE2
    End Function
    Private Sub SetEndCoupleBox(ByVal value As BoxNumerico.BoxNumerico)
        cdCE2 = value
    End Sub
    Private Function GetSummaryGroup() As System.Windows.Forms.GroupBox
        ' The summary group pair wraps GroupBox3, the generically named group. The two steel-limit
        ' pairs that follow wrap VA1 and VA2.
        Return GroupBox3
    End Function
    Private Sub SetSummaryGroup(ByVal value As System.Windows.Forms.GroupBox)
        GroupBox3 = value
    End Sub
    Private Function GetSteelLimitBox1() As BoxNumerico.BoxNumerico
        Return VA1
    End Function
    Private Sub SetSteelLimitBox1(ByVal value As BoxNumerico.BoxNumerico)
        VA1 = value
    End Sub
    Private Function GetSteelLimitBox2() As BoxNumerico.BoxNumerico
        Return VA2
    End Function
    Private Sub SetSteelLimitBox2(ByVal value As BoxNumerico.BoxNumerico)
        VA2 = value
    End Sub
    Private Function GetResultBox3() As BoxNumerico.BoxNumerico
        Return cdRisultati3
    End Function
    Private Sub SetResultBox3(ByVal value As BoxNumerico.BoxNumerico)
        cdRisultati3 = value
    End Sub
    Private Function GetResultBox4() As BoxNumerico.BoxNumerico
        Return cdRisultati4
    End Function
    Private Sub SetResultBox4(ByVal value As BoxNumerico.BoxNumerico)
        cdRisultati4 = value
    End Sub
    Private Function GetNoteLabel() As System.Windows.Forms.Label
        ' Nota is reached only through this pair in this part of the class. Assigning a new label
        ' here does not add it to the form or remove the old one.
        Return Nota
    End Function
    Private Sub SetNoteLabel(ByVal value As System.Windows.Forms.Label)
        Nota = value
    End Sub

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
            ' Disposing the container disposes each component registered in it. After that the
            ' container must not be used again.
            _components.Dispose()
        End If
        ' Base disposal must always run so the form's handle and child controls are released, even
        ' when there is nothing of our own to free.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
