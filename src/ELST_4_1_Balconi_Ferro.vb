' Declares the designer half of a sealed Windows Forms dialog: the form's controls (tab pages,
' group boxes, labels, buttons, rich text boxes and BoxN.BoxN fields) and the per-form calculation
' state that the other partial pieces of the class work on. That state is several load objects
' from the ELST_00_Carichi_* types, scalar doubles, two six-slot arrays and a couple of counters.
' The constructor calls InitializeComponent first, so the control fields are assigned before
' anything can use them. Dispose frees the designer component container and then hands off to the
' base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ELST_4_1_Balconi_Ferro
    Inherits System.Windows.Forms.Form

    'Form sovrascrive il metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form still frees its window handle and child controls
        ' even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then. The Nothing check covers a form whose designer code never
            ' created a component container.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Runs last on every path, so the base Form always sees the same disposing flag that
            ' this override received.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses. Each field
    ''' stays Nothing until InitializeComponent assigns it, and event wiring moves with the field
    ''' when it is reassigned.
    ''' </summary>
    Friend WithEvents UscirButton As System.Windows.Forms.Button
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents InfoRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents fraMATERIALI As System.Windows.Forms.GroupBox
    Friend WithEvents lblFR_02_2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents fraPUTRELLA As System.Windows.Forms.GroupBox
    Friend WithEvents BoxPutrella As BoxN.BoxN
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblFR_02_1 As System.Windows.Forms.Label
    Friend WithEvents fraGEOMETRIA As System.Windows.Forms.GroupBox
    Friend WithEvents BoxGeometria As BoxN.BoxN
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BoxAmmessoD2 As BoxN.BoxN
    Friend WithEvents BoxAmmessoD1 As BoxN.BoxN
    Friend WithEvents LabelNota1 As System.Windows.Forms.Label
    Friend WithEvents BoxCalcolatoD1 As BoxN.BoxN
    Friend WithEvents BoxCalcolatoD2 As BoxN.BoxN
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCALCOLATI As System.Windows.Forms.Label
    Friend WithEvents sR2 As System.Windows.Forms.Label
    Friend WithEvents sR1 As System.Windows.Forms.Label
    Friend WithEvents BoxCalcolato1 As BoxN.BoxN
    Friend WithEvents lblVALORIAMMESSI As System.Windows.Forms.Label
    Friend WithEvents BoxAmmesso1 As BoxN.BoxN
    Friend WithEvents BoxAmmesso2 As BoxN.BoxN
    Friend WithEvents BoxCalcolato2 As BoxN.BoxN
    Friend WithEvents LabelNota2 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents Lb_VA_D2 As System.Windows.Forms.Label
    Friend WithEvents Lb_VA_D1 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents gb_tp3_CarichiCampate_1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnScelta04 As System.Windows.Forms.Button
    Friend WithEvents Box07 As BoxN.BoxN
    Friend WithEvents Box06 As BoxN.BoxN
    Friend WithEvents Box05 As BoxN.BoxN
    Friend WithEvents Box04 As BoxN.BoxN
    Friend WithEvents Label07 As System.Windows.Forms.Label
    Friend WithEvents Label05 As System.Windows.Forms.Label
    Friend WithEvents btnScelta05 As System.Windows.Forms.Button
    Friend WithEvents Label06 As System.Windows.Forms.Label
    Friend WithEvents btnScelta06 As System.Windows.Forms.Button
    Friend WithEvents Label04 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Box01 As BoxN.BoxN
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Box02 As BoxN.BoxN
    Friend WithEvents Label02 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents gb_Carichitrasversali As System.Windows.Forms.GroupBox
    Friend WithEvents BoxCE2 As BoxN.BoxN
    Friend WithEvents BoxCE1 As BoxN.BoxN
    Friend WithEvents sCE2 As System.Windows.Forms.Label
    Friend WithEvents sCE1 As System.Windows.Forms.Label
    Friend WithEvents btnSceltaCE As System.Windows.Forms.Button
    Friend WithEvents gb_tp3_CarichiCampate_2 As System.Windows.Forms.GroupBox
    Friend WithEvents Box6 As BoxN.BoxN
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnScelta10 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Box18 As BoxN.BoxN
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Box03 As BoxN.BoxN
    Friend WithEvents Label03 As System.Windows.Forms.Label
    Friend WithEvents btnScelta03 As System.Windows.Forms.Button
    Friend WithEvents BoxCoeffSicurezza As BoxN.BoxN
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Box10 As BoxN.BoxN
    Friend WithEvents Box1 As BoxN.BoxN
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOpzione2 As System.Windows.Forms.Button
    Friend WithEvents BoxCoeffA1 As BoxN.BoxN
    Friend WithEvents BoxCoeffB1 As BoxN.BoxN
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BoxCoeffC1 As BoxN.BoxN
    Friend WithEvents BoxCoeffA3 As BoxN.BoxN
    Friend WithEvents BoxCoeffA2 As BoxN.BoxN
    Friend WithEvents BoxCoeffB3 As BoxN.BoxN
    Friend WithEvents BoxCoeffB2 As BoxN.BoxN
    Friend WithEvents BoxCoeffC3 As BoxN.BoxN
    Friend WithEvents BoxCoeffC2 As BoxN.BoxN
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnOpzione1 As System.Windows.Forms.Button
    Friend WithEvents Box12 As BoxN.BoxN
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label

#Region "Dichiarazione Variabili"

    ''' <summary>
    ''' These field initializers run as part of construction, before the body of New, so every load
    ''' object already exists when InitializeComponent and any later handler run. Each form instance
    ''' gets its own set of load objects.
    ''' </summary>
    Dim _structuralDistributionLoad As ELST_00_Carichi_StrutturaRipartizione = New ELST_00_Carichi_StrutturaRipartizione
    Dim _finishLoad As ELST_00_Carichi_Finiture = New ELST_00_Carichi_Finiture
    Dim _fillLoad As ELST_00_Carichi_Riempimento = New ELST_00_Carichi_Riempimento
    Dim _accidentalLoad As ELST_00_Carichi_Accidentali = New ELST_00_Carichi_Accidentali
    ''' <summary>
    ''' Both end-load fields have the same type but hold two separate instances. Changing one
    ''' therefore never changes the other. If a single object were shared, values entered for one
    ''' end would silently show up for the other.
    ''' </summary>
    Dim _firstEndLoads As ELST_00_Carichi_Estremità = New ELST_00_Carichi_Estremità
    Dim _rightEndLoad As ELST_00_Carichi_Estremità = New ELST_00_Carichi_Estremità
    ''' <summary>
    ''' The snow and seismic load objects are created eagerly, like the others, so code can read
    ''' them without a Nothing check even if the user never opens their inputs.
    ''' </summary>
    Dim _snowLoads As ELST_00_Carichi_Neve = New ELST_00_Carichi_Neve
    Dim _seismicLoad As ELST_00_Carichi_Sisma = New ELST_00_Carichi_Sisma

    ''' <summary>
    ''' Declared without initializers: _reportText starts as Nothing, not an empty string. Any code
    ''' that appends to it or measures it must allow for that until it is first assigned.
    ''' </summary>
    Dim _reportText As String
    ''' <summary>
    ''' These Double fields all start at 0.0. Code that divides by one of them before it has been
    ''' computed would get Infinity or NaN rather than an exception.
    ''' </summary>
    Dim _joistSpacing As Double
    Dim _beamWeight As Double
    Dim _additionalLoad As Double
    Dim _tipPermanentLoad As Double
    Dim _seismicLineForce As Double
    Dim _extraValue As Double
    Dim _naturalPeriod As Double
    ''' <summary>
    ''' In Visual Basic, New Double(5) {} gives an upper bound of 5, so each array has six slots,
    ''' indices 0 to 5, all zero at first. For example, ShearValues(5) is valid, while
    ''' ShearValues(6) throws IndexOutOfRangeException.
    ''' </summary>
    Dim ShearValues As Double() = New Double(5) {}
    Dim MomentValues As Double() = New Double(5) {}
    ''' <summary>
    ''' Starts at 0 with each new form; nothing in this declaration resets it, so a count kept here
    ''' builds up over the life of the instance.
    ''' </summary>
    Dim VariableActionCount As Integer
    ''' <summary>
    ''' A Byte holds only 0 to 255. With Visual Basic's default checked integer arithmetic, adding 1
    ''' to 255 raises OverflowException instead of wrapping to 0.
    ''' </summary>
    Dim _printCount As Byte

#End Region

    ''' <summary>
    ''' InitializeComponent must be the first call. Any setup placed after it can rely on the
    ''' control fields being assigned; placed before it, that setup would hit Nothing references.
    ''' </summary>
    Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
    End Sub

End Class
