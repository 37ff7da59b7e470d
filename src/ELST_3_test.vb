<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ELST_3_test
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then. _components can be Nothing, so it is checked first.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' This is in Finally so the base form still releases its own resources even if
            ' disposing a component throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields rewire any Handles-clause handlers each time a different control is
    ''' assigned to them.
    ''' </summary>
    Friend WithEvents lblNota As System.Windows.Forms.Label
    Friend WithEvents gbMateriali As System.Windows.Forms.GroupBox
    Friend WithEvents bnM2 As BoxNumerico.BoxNumerico
    Friend WithEvents bnM1 As BoxNumerico.BoxNumerico
    Friend WithEvents gbTipo As System.Windows.Forms.GroupBox
    Friend WithEvents opTipo1 As Opzione.opzione
    Friend WithEvents lblZS2 As System.Windows.Forms.Label
    Friend WithEvents opZonaNo As Opzione.opzione
    Friend WithEvents opZonaSi As Opzione.opzione
    Friend WithEvents gbCarichi As System.Windows.Forms.GroupBox
    Friend WithEvents bnC3 As BoxNumerico.BoxNumerico
    Friend WithEvents bnC2 As BoxNumerico.BoxNumerico
    Friend WithEvents bnC1 As BoxNumerico.BoxNumerico
    Friend WithEvents InfoLabelTwo As System.Windows.Forms.Label
    Friend WithEvents gbGeometria As System.Windows.Forms.GroupBox
    Friend WithEvents bnI02 As BoxNumerico.BoxNumerico
    Friend WithEvents lblG01a As System.Windows.Forms.Label
    Friend WithEvents gbTensioni As System.Windows.Forms.GroupBox
    Friend WithEvents bnR02 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR03 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR01 As BoxNumerico.BoxNumerico
    Friend WithEvents lblR01 As System.Windows.Forms.Label
    Friend WithEvents cmdESCI As System.Windows.Forms.Button
    Friend WithEvents opQaccidentalemax As Opzione.opzione
    Friend WithEvents opQaccidentaleridotto As Opzione.opzione
    Friend WithEvents gbSollecitazioni As System.Windows.Forms.GroupBox
    Friend WithEvents gbSolLastra As System.Windows.Forms.GroupBox
    Friend WithEvents bnR05 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR04 As BoxNumerico.BoxNumerico
    Friend WithEvents lblR09 As System.Windows.Forms.Label
    Friend WithEvents lblR08 As System.Windows.Forms.Label
    Friend WithEvents lblR09a As System.Windows.Forms.Label
    Friend WithEvents lblR08a As System.Windows.Forms.Label
    Friend WithEvents gbCriteri As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlPulsanti As System.Windows.Forms.Panel
    Friend WithEvents lblMa As System.Windows.Forms.Label
    Friend WithEvents lblMc As System.Windows.Forms.Label
    Friend WithEvents lblMb As System.Windows.Forms.Label
    Friend WithEvents lblSigma1amm As System.Windows.Forms.Label
    Friend WithEvents lblTau1amm As System.Windows.Forms.Label
    Friend WithEvents cboDelta As System.Windows.Forms.ComboBox
    Friend WithEvents pnlRiduzione As System.Windows.Forms.Panel
    Friend WithEvents lblZS1 As System.Windows.Forms.Label
    Friend WithEvents pnlOutput As System.Windows.Forms.Panel
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents cmdCALCOLA As System.Windows.Forms.Button
    Friend WithEvents cmdSTAMPA As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
    Friend WithEvents opTipo2 As Opzione.opzione
    Friend WithEvents pnlTipo As System.Windows.Forms.Panel
    Friend WithEvents bnC4 As BoxNumerico.BoxNumerico
    Friend WithEvents InfoLabelFour As System.Windows.Forms.Label
    Friend WithEvents gbVertici As System.Windows.Forms.GroupBox
    Friend WithEvents bnY5 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX5 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV05 As System.Windows.Forms.Label
    Friend WithEvents bnY4 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX4 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV04 As System.Windows.Forms.Label
    Friend WithEvents bnY3 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX3 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV03 As System.Windows.Forms.Label
    Friend WithEvents bnY2 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX2 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV02 As System.Windows.Forms.Label
    Friend WithEvents bnY1 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX1 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV01 As System.Windows.Forms.Label
    Friend WithEvents bnY20 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX20 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV20 As System.Windows.Forms.Label
    Friend WithEvents bnY19 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX19 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV19 As System.Windows.Forms.Label
    Friend WithEvents bnY18 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX18 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV18 As System.Windows.Forms.Label
    Friend WithEvents bnY17 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX17 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV17 As System.Windows.Forms.Label
    Friend WithEvents bnY16 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX16 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV16 As System.Windows.Forms.Label
    Friend WithEvents bnY15 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX15 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV15 As System.Windows.Forms.Label
    Friend WithEvents bnY14 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX14 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV14 As System.Windows.Forms.Label
    Friend WithEvents bnY13 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX13 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV13 As System.Windows.Forms.Label
    Friend WithEvents bnY12 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX12 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV12 As System.Windows.Forms.Label
    Friend WithEvents bnY11 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX11 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV11 As System.Windows.Forms.Label
    Friend WithEvents bnY10 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX10 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV10 As System.Windows.Forms.Label
    Friend WithEvents bnY9 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX9 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV09 As System.Windows.Forms.Label
    Friend WithEvents bnY8 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX8 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV08 As System.Windows.Forms.Label
    Friend WithEvents bnY7 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX7 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV07 As System.Windows.Forms.Label
    Friend WithEvents bnY6 As BoxNumerico.BoxNumerico
    Friend WithEvents bnX6 As BoxNumerico.BoxNumerico
    Friend WithEvents lblV06 As System.Windows.Forms.Label
    Friend WithEvents lblG03 As System.Windows.Forms.Label
    Friend WithEvents bnI03 As BoxNumerico.BoxNumerico
    Friend WithEvents lblG03a As System.Windows.Forms.Label
    Friend WithEvents bnI01 As BoxNumerico.BoxNumerico
    Friend WithEvents Label9 As System.Windows.Forms.Label

#Region " PROPRIETA' PRIVATE"
    ''' <summary>
    ''' The brackets are required because Step is a reserved Visual Basic keyword.
    ''' </summary>
    Private [Step] As Integer
    ''' <summary>
    ''' The declared bounds give 5, 4, 6 and 2 slots respectively, because index 0 counts.
    ''' </summary>
    Private _groundLabels(4) As System.Windows.Forms.Label
    Private _extraInputs(3) As BoxNumerico.BoxNumerico
    Private Inputs(5) As BoxNumerico.BoxNumerico
    Private _sectionRecords(1) As SteelCatalog.SectionCatalog.SectionRecord
    Private ProfileImage As System.Drawing.Bitmap
    Private _logoImage As System.Drawing.Bitmap
    ''' <summary>
    ''' Arrays sized with this constant get _maxRows + 1 slots, 0 to 20, because a Visual Basic
    ''' array declaration gives the upper bound, not the length. The twenty pairs of vertex boxes,
    ''' bnX1 to bnX20 and bnY1 to bnY20, match this value. Changing it therefore means adding or
    ''' removing those controls as well.
    ''' </summary>
    Private Const _maxRows As Byte = 20
    Private PointXInputs(_maxRows) As BoxNumerico.BoxNumerico
    Private PointYInputs(_maxRows) As BoxNumerico.BoxNumerico

    Private PointCount As Integer

    ''' <summary>
    ''' These four arrays share the bound of the input box arrays. Keep them equal so that a loop
    ''' over one stays inside the others.
    ''' </summary>
    Private PointsX(_maxRows) As Double ' x_V_(k)          coordinate x dei VERTICI dell'area di vincolo
    Private PointsY(_maxRows) As Double ' z_V_(k)          coordinate z dei VERTICI dell'area di vincolo
    Private RelativeX(_maxRows) As Double ' x_P_(k-2, k-1)    coordinate x dei PUNTI MEDI dei SEGMENTI (L', L'')
    Private RelativeY(_maxRows) As Double ' z_P_(k-2, k-1)    coordinate z dei PUNTI MEDI dei SEGMENTI (L', L'')

    Private CentroidX As Double
    Private CentroidY As Double

    Private _vertexCount As Integer

    ''' <summary>
    ''' A bound of 41 gives 42 slots and does not depend on _maxRows. Changing _maxRows leaves these
    ''' two arrays the same size.
    ''' </summary>
    Private _vertexXs(41) As Double
    Private _vertexYs(41) As Double

    Private Section As geoPolygon
    ''' <summary>
    ''' A bound of 2 gives three slots, 0 to 2.
    ''' </summary>
    Private _coefficients(2) As Double
    Private SolutionA As Double
    Private SolutionB As Double
    Private SolutionC As Double
    Private _neutralLineC As Double
    Private _selectedMaterial As Integer

    ''' <summary>
    ''' IsSolvable starts False and IsNonNegative starts True, and these are the values they hold
    ''' until something assigns them.
    ''' </summary>
    Private IsSolvable As Boolean = False
    Private _allowableStress As Double
    Private _designLoad As Double
    Private IsNonNegative As Boolean = True


#End Region

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent runs, so any setup that uses them
    ''' must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
