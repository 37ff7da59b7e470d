' A Windows Forms window whose fields hold the numeric boxes, option controls, group boxes,
' panels, labels, a combo box and buttons of one calculation screen, including twenty pairs of
' boxes from TxtTampA1a to TxtTampD5b. Private functions give many of these controls second names,
' and several controls answer to two names, so code working through different names can act on the
' same control. The constructor builds the controls first. It then makes BoxN, DimensionInputs and
' _resultBoxes refer to the single _extraInputs array, and LoadVector refer to _coefficients.
' Arrays sized from _maxRows, plus scalars and flags, hold the working state the rest of the class
' shares.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ELST_3_test
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even when disposing the component container
        ' throws, so the window's own resources are still released.
        Try
            ' The container is disposed only when disposing is True, that is on an explicit
            ' Dispose call; on the finalizer path it is left alone, and a container that is
            ' Nothing is skipped.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Label1 is also reached as VStampa and as lblMessage, so text written through either name
    ''' replaces what the other wrote.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbMateriali As System.Windows.Forms.GroupBox
    Friend WithEvents Tt As BoxNumerico.BoxNumerico
    Friend WithEvents Ts As BoxNumerico.BoxNumerico
    Friend WithEvents gbTipo As System.Windows.Forms.GroupBox
    Friend WithEvents optSecondaria As Opzione.opzione
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents optSisStrF As Opzione.opzione
    Friend WithEvents optSisStr As Opzione.opzione
    Friend WithEvents gbCarichi As System.Windows.Forms.GroupBox
    Friend WithEvents Txt2f As BoxNumerico.BoxNumerico
    Friend WithEvents Txt2h As BoxNumerico.BoxNumerico
    Friend WithEvents Txt2e As BoxNumerico.BoxNumerico
    Friend WithEvents InfoLabelTwo As System.Windows.Forms.Label
    Friend WithEvents gbGeometria As System.Windows.Forms.GroupBox
    Friend WithEvents Txt1c As BoxNumerico.BoxNumerico
    Friend WithEvents lblG01a As System.Windows.Forms.Label
    Friend WithEvents gbTensioni As System.Windows.Forms.GroupBox
    Friend WithEvents Sasd As BoxNumerico.BoxNumerico
    Friend WithEvents Sa As BoxNumerico.BoxNumerico
    Friend WithEvents Tasd As BoxNumerico.BoxNumerico
    Friend WithEvents lblR01 As System.Windows.Forms.Label
    Friend WithEvents cmdAzione3 As System.Windows.Forms.Button
    Friend WithEvents optSisStrU As Opzione.opzione
    Friend WithEvents optSisStrA As Opzione.opzione
    Friend WithEvents gbTentativo1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sR6c As BoxNumerico.BoxNumerico
    Friend WithEvents sR5c As BoxNumerico.BoxNumerico
    Friend WithEvents lblR09 As System.Windows.Forms.Label
    Friend WithEvents lblR08 As System.Windows.Forms.Label
    Friend WithEvents lblR09a As System.Windows.Forms.Label
    Friend WithEvents lblR08a As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblMa As System.Windows.Forms.Label
    Friend WithEvents lblMc As System.Windows.Forms.Label
    Friend WithEvents lblMb As System.Windows.Forms.Label
    Friend WithEvents lblSigma1amm As System.Windows.Forms.Label
    Friend WithEvents lblTau1amm As System.Windows.Forms.Label
    ''' <summary>
    ''' PSismica is also reached as optMETODO and as txtFactor; both names return this same combo
    ''' box, so a selection made through one is what the other reads.
    ''' </summary>
    Friend WithEvents PSismica As System.Windows.Forms.ComboBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cmdAzione1 As System.Windows.Forms.Button
    Friend WithEvents cmdSTAMPA As System.Windows.Forms.Button
    Friend WithEvents cmdAzione2 As System.Windows.Forms.Button
    Friend WithEvents optPrincipale As Opzione.opzione
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Txt2g As BoxNumerico.BoxNumerico
    Friend WithEvents InfoLabelFour As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtTampA5b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampA5a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampA5 As System.Windows.Forms.Label
    Friend WithEvents TxtTampA4b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampA4a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampA4 As System.Windows.Forms.Label
    Friend WithEvents TxtTampA3b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampA3a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampA3 As System.Windows.Forms.Label
    Friend WithEvents TxtTampA2b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampA2a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampA2 As System.Windows.Forms.Label
    Friend WithEvents TxtTampA1b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampA1a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampA1 As System.Windows.Forms.Label
    Friend WithEvents TxtTampD5b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampD5a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampD5 As System.Windows.Forms.Label
    Friend WithEvents TxtTampD4b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampD4a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampD4 As System.Windows.Forms.Label
    Friend WithEvents TxtTampD3b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampD3a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampD3 As System.Windows.Forms.Label
    Friend WithEvents TxtTampD2b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampD2a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampD2 As System.Windows.Forms.Label
    Friend WithEvents TxtTampD1b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampD1a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampD1 As System.Windows.Forms.Label
    Friend WithEvents TxtTampC5b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampC5a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampC5 As System.Windows.Forms.Label
    Friend WithEvents TxtTampC4b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampC4a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampC4 As System.Windows.Forms.Label
    Friend WithEvents TxtTampC3b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampC3a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampC3 As System.Windows.Forms.Label
    Friend WithEvents TxtTampC2b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampC2a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampC2 As System.Windows.Forms.Label
    Friend WithEvents TxtTampC1b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampC1a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampC1 As System.Windows.Forms.Label
    Friend WithEvents TxtTampB5b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampB5a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampB5 As System.Windows.Forms.Label
    Friend WithEvents TxtTampB4b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampB4a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampB4 As System.Windows.Forms.Label
    Friend WithEvents TxtTampB3b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampB3a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampB3 As System.Windows.Forms.Label
    Friend WithEvents TxtTampB2b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampB2a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampB2 As System.Windows.Forms.Label
    Friend WithEvents TxtTampB1b As BoxNumerico.BoxNumerico
    Friend WithEvents TxtTampB1a As BoxNumerico.BoxNumerico
    Friend WithEvents lblTampB1 As System.Windows.Forms.Label
    Friend WithEvents lblG03 As System.Windows.Forms.Label
    Friend WithEvents Txt1b As BoxNumerico.BoxNumerico
    Friend WithEvents lblG03a As System.Windows.Forms.Label
    Friend WithEvents Txt1a As BoxNumerico.BoxNumerico
    Friend WithEvents Label9 As System.Windows.Forms.Label

#Region " CONTROLLI CHIAMATI CON ALTRI NOMI"
    ' Il codice chiama alcuni controlli della finestra con altri nomi: ognuno rende il suo controllo.
    Private Function BoxN_1_1() As BoxNumerico.BoxNumerico
        ' BoxN_1_1, BoxN_1_2 and BoxN_1_3 return Txt1a, Txt1c and Txt1b in that order, so the
        ' numbering of the names does not follow the letters of the controls.
        Return Txt1a
    End Function
    Private Function BoxN_1_2() As BoxNumerico.BoxNumerico
        Return Txt1c
    End Function
    Private Function BoxN_1_3() As BoxNumerico.BoxNumerico
        Return Txt1b
    End Function
    Private Function BoxFormula_1() As BoxNumerico.BoxNumerico
        Return Tasd
    End Function
    Private Function BoxFormula_2() As BoxNumerico.BoxNumerico
        Return Sasd
    End Function
    Private Function BoxFormula_3() As BoxNumerico.BoxNumerico
        Return Sa
    End Function
    Private Function BoxFormula_4() As BoxNumerico.BoxNumerico
        Return sR5c
    End Function
    Private Function BoxFormula_5() As BoxNumerico.BoxNumerico
        Return sR6c
    End Function
    Private Function BoxFormula_12() As BoxNumerico.BoxNumerico
        Return Txt2g
    End Function
    Private Function BoxFormula_13() As BoxNumerico.BoxNumerico
        Return Txt2h
    End Function
    Private Function BoxFormula_14() As BoxNumerico.BoxNumerico
        Return Txt2f
    End Function
    Private Function BoxFormula_17() As BoxNumerico.BoxNumerico
        Return Tt
    End Function
    Private Function BoxFormula_18() As BoxNumerico.BoxNumerico
        Return Ts
    End Function
    Private Function BoxFormula_19() As BoxNumerico.BoxNumerico
        Return Txt2e
    End Function
    ''' <summary>
    ''' nbUnitWeight returns the same box as BoxFormula_12, and in the same way nbCheckValue1,
    ''' nbCheckValue2, nbEdgeLoad, nbFinishLoad and nbLiveLoad match BoxFormula_18, 17, 19, 13 and
    ''' 14; a value set under one name is read back under the other.
    ''' </summary>
    Private Function nbUnitWeight() As BoxNumerico.BoxNumerico
        Return Txt2g
    End Function
    Private Function nbCheckValue1() As BoxNumerico.BoxNumerico
        Return Ts
    End Function
    Private Function nbCheckValue2() As BoxNumerico.BoxNumerico
        Return Tt
    End Function
    Private Function nbEdgeLoad() As BoxNumerico.BoxNumerico
        Return Txt2e
    End Function
    Private Function nbFinishLoad() As BoxNumerico.BoxNumerico
        Return Txt2h
    End Function
    Private Function nbLiveLoad() As BoxNumerico.BoxNumerico
        Return Txt2f
    End Function
    Private Function optTagliOTT() As Opzione.opzione
        Return optSecondaria
    End Function
    ''' <summary>
    ''' optPlC and rbApplyFactor both return optSisStr, and optTagliSemplici and rbFullLiveLoad both
    ''' return optSisStrU, so each pair reads and changes the state of one option control.
    ''' </summary>
    Private Function optPlC() As Opzione.opzione
        Return optSisStr
    End Function
    Private Function rbApplyFactor() As Opzione.opzione
        Return optSisStr
    End Function
    Private Function optTagliSemplici() As Opzione.opzione
        Return optSisStrU
    End Function
    Private Function rbFullLiveLoad() As Opzione.opzione
        Return optSisStrU
    End Function
    Private Function optMETODO() As System.Windows.Forms.ComboBox
        Return PSismica
    End Function
    Private Function txtFactor() As System.Windows.Forms.ComboBox
        Return PSismica
    End Function
    ''' <summary>
    ''' lblCoeffC returns a GroupBox and BoxCoeffC a Panel, not a label or a numeric box, so callers
    ''' get only the members those two types offer.
    ''' </summary>
    Private Function lblCoeffC() As System.Windows.Forms.GroupBox
        Return GroupBox2
    End Function
    Private Function BoxCoeffC() As System.Windows.Forms.Panel
        Return Panel10
    End Function
    Private Function VStampa() As System.Windows.Forms.Label
        Return Label1
    End Function
    Private Function lblMessage() As System.Windows.Forms.Label
        Return Label1
    End Function
    ''' <summary>
    ''' btnCalculate and cmdRITORNO return cmdAzione1 and cmdAzione3, while cmdAzione2 and cmdSTAMPA
    ''' have no second name among these functions.
    ''' </summary>
    Private Function btnCalculate() As System.Windows.Forms.Button
        Return cmdAzione1
    End Function
    Private Function cmdRITORNO() As System.Windows.Forms.Button
        Return cmdAzione3
    End Function
    Private Function panInserimenti() As System.Windows.Forms.GroupBox
        Return GroupBox3
    End Function
#End Region

#Region " PROPRIETA' PRIVATE"
    ''' <summary>
    ''' The brackets let Step, a Visual Basic keyword, serve as a field name; an unqualified use of
    ''' it must keep the brackets to be read as this field.
    ''' </summary>
    Private [Step] As Integer
    ''' <summary>
    ''' The declared bounds give 9, 7, 6 and 2 slots respectively, because index 0 counts.
    ''' </summary>
    Private _captionLabels(8) As System.Windows.Forms.Label
    ''' <summary>
    ''' After the constructor has run, this is the one array behind BoxN, DimensionInputs and
    ''' _resultBoxes, so its seven slots, 0 to 6, are all that any of those names can index.
    ''' </summary>
    Private _extraInputs(6) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' ResultBoxes is a separate six-slot array, not the one shared under _resultBoxes; since
    ''' Visual Basic ignores case in names, the leading underscore is the only thing that tells the
    ''' two apart.
    ''' </summary>
    Private ResultBoxes(5) As BoxNumerico.BoxNumerico
    Private _sectionRecords(1) As SteelCatalog.SectionCatalog.SectionRecord
    Private ProfileImage As System.Drawing.Bitmap
    Private _diagramImage As System.Drawing.Bitmap
    ''' <summary>
    ''' Arrays sized with this constant get _maxRows + 1 slots, 0 to 20, because a Visual Basic
    ''' array declaration gives the upper bound, not the length. The twenty pairs of vertex boxes,
    ''' TxtTampA1a to TxtTampD5b, match this value. Changing it therefore means adding or
    ''' removing those controls as well.
    ''' </summary>
    Private Const _maxRows As Byte = 20
    ''' <summary>
    ''' PointXInputs and PointYInputs each have 21 slots against the twenty pairs of vertex boxes,
    ''' so each array has one slot more than there are boxes to put in it.
    ''' </summary>
    Private PointXInputs(_maxRows) As BoxNumerico.BoxNumerico
    Private PointYInputs(_maxRows) As BoxNumerico.BoxNumerico

    Private PointCount As Integer

    Private PointsX(_maxRows) As Double ' x_V_(k)          coordinate x dei VERTICI dell'area di vincolo
    Private PointsY(_maxRows) As Double ' z_V_(k)          coordinate z dei VERTICI dell'area di vincolo
    Private RelativeX(_maxRows) As Double ' x_P_(k-2, k-1)    coordinate x dei PUNTI MEDI dei SEGMENTI (L', L'')
    Private RelativeY(_maxRows) As Double ' z_P_(k-2, k-1)    coordinate z dei PUNTI MEDI dei SEGMENTI (L', L'')

    Private CentroidX As Double
    Private CentroidY As Double

    Private _vertexCount As Integer

    ''' <summary>
    ''' With 42 slots, 0 to 41, these two arrays are exactly twice the length of the 21-slot point
    ''' arrays sized from _maxRows.
    ''' </summary>
    Private _vertexXs(41) As Double
    Private _vertexYs(41) As Double

    Private Section As geoPolygon
    ''' <summary>
    ''' Three slots, 0 to 2; the constructor hands this same array to LoadVector.
    ''' </summary>
    Private _coefficients(2) As Double
    Private SolutionA As Double
    Private SolutionB As Double
    Private SolutionC As Double
    Private _neutralLineC As Double
    Private _selectedMaterial As Integer

    ''' <summary>
    ''' IsSolvable starts False, unlike IsNonNegative, which starts True; any test made before other
    ''' code sets them sees these starting values.
    ''' </summary>
    Private IsSolvable As Boolean = False
    Private _allowableStress As Double
    Private _designLoad As Double
    Private IsNonNegative As Boolean = True


#End Region

    ''' <summary>
    ''' InitializeComponent runs before anything else, so every control field is set before any
    ''' alias function can be called; an alias called earlier would return Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Un solo vettore dei dati geometrici e uno dei carichi, sotto i nomi con cui il codice li usa.
        BoxN = _extraInputs
        ' DimensionInputs now refers to the same seven-slot array as BoxN, not a copy. A box put
        ' into a slot under one name shows under both, but assigning a whole new array to one name
        ' leaves the others on the old one.
        DimensionInputs = _extraInputs
        ' _resultBoxes joins the same array, so after this line three names share seven slots,
        ' while ResultBoxes, the six-slot array, stays separate.
        _resultBoxes = _extraInputs
        ' LoadVector and _coefficients then point at one array of three Doubles, so storing a
        ' value through either name changes the other's slots 0 to 2, while assigning a new array
        ' to either name breaks the link.
        LoadVector = _coefficients
    End Sub
End Class
