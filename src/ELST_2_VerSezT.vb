' Windows Forms designer partial for a form that holds a two-page tab control, a picture box for
' section drawings, four option controls and rows of numeric and FerriBox input controls, together
' with the form's working state. That state includes drawing surfaces and bitmaps, material
' values, fixed-size data, curve and result tables, and four section-type titles read from
' localization. Field initializers run before the constructor body, so the localized titles and
' every array exist before InitializeComponent creates the controls. Dispose releases the
' designer's component container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ELST_2_VerSezT
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents cmdStampa As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents BoxDisegno_SchemiSezioni As System.Windows.Forms.PictureBox
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents AD8 As BoxNumerico.BoxNumerico
    Friend WithEvents AD7 As BoxNumerico.BoxNumerico
    Friend WithEvents AD6 As BoxNumerico.BoxNumerico
    Friend WithEvents AD5 As BoxNumerico.BoxNumerico
    Friend WithEvents AD4 As BoxNumerico.BoxNumerico
    Friend WithEvents AD3 As BoxNumerico.BoxNumerico
    Friend WithEvents AD2 As BoxNumerico.BoxNumerico
    Friend WithEvents AD1 As BoxNumerico.BoxNumerico
    Friend WithEvents Ferribox8 As FerriBox.ferribox
    Friend WithEvents Ferribox7 As FerriBox.ferribox
    Friend WithEvents Ferribox6 As FerriBox.ferribox
    Friend WithEvents Ferribox5 As FerriBox.ferribox
    Friend WithEvents Ferribox4 As FerriBox.ferribox
    Friend WithEvents Ferribox3 As FerriBox.ferribox
    Friend WithEvents Ferribox2 As FerriBox.ferribox
    Friend WithEvents Ferribox1 As FerriBox.ferribox
    Friend WithEvents G6 As BoxNumerico.BoxNumerico
    Friend WithEvents G5 As BoxNumerico.BoxNumerico
    Friend WithEvents G4 As BoxNumerico.BoxNumerico
    Friend WithEvents G3 As BoxNumerico.BoxNumerico
    Friend WithEvents G2 As BoxNumerico.BoxNumerico
    Friend WithEvents G1 As BoxNumerico.BoxNumerico
    Friend WithEvents NotaS As System.Windows.Forms.Label
    Friend WithEvents S2 As BoxNumerico.BoxNumerico
    Friend WithEvents S1 As BoxNumerico.BoxNumerico
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents R1 As BoxNumerico.BoxNumerico
    Friend WithEvents NotaG As System.Windows.Forms.Label

#Region " Variabili Modulo"

    Public objForm As Object
    ''' <summary>
    ''' An upper bound of 7 gives eight slots, the same count as the eight FerriBox and eight AD
    ''' fields declared above.
    ''' </summary>
    Private _ferriBoxes(7) As FerriBox.ferribox
    Private _numericBoxes(7) As BoxNumerico.BoxNumerico
    Private _primaryGraphics As Graphics
    Private _secondaryGraphics As Graphics
    Private _tertiaryGraphics As Graphics
    Private _diagramBitmap1 As Bitmap
    Private _diagramBitmap2 As Bitmap
    Private _diagramBitmap3 As Bitmap
    Private _diagramBitmap4 As Bitmap
    Private _diagramBitmap5 As Bitmap
    Private _selectedType As String
    Private ConcreteStrength As Double
    Private SteelStrength As Double
    Private SteelModulus As Double = 206
    ''' <summary>
    ''' VB array bounds are inclusive, so this is a 3 by 3 table, and BarData below is 8 rows by 2
    ''' columns.
    ''' </summary>
    Private LayerData(2, 2) As Double
    Private BarData(7, 1) As Double
    Private _isCalculated As Boolean = False
    Private _hasResults As Boolean = False

    ''' <summary>
    ''' Changing DeltaRangeCount or _pointsPerRange resizes all four curve tables when the form is
    ''' constructed. SearchStep plays no part in any array size.
    ''' </summary>
    Private DeltaRangeCount As Integer = 5
    Private _pointsPerRange As Integer = 20
    Private SearchStep As Integer = 5

    ''' <summary>
    ''' VB runs field initializers in declaration order, so DeltaRangeCount and _pointsPerRange must
    ''' stay declared above these arrays. Otherwise they would still be 0 here. With 5 and 20 the
    ''' upper bound is 5 * 20 + 1 = 101, giving 102 rows by two columns.
    ''' </summary>
    Private _curveTable1(DeltaRangeCount * _pointsPerRange + 1, 1) As Double
    ''' <summary>
    ''' These three tables share the first table's bound expression, so all four always have the
    ''' same shape.
    ''' </summary>
    Private _curveTable2(DeltaRangeCount * _pointsPerRange + 1, 1) As Double
    Private _curveTable3(DeltaRangeCount * _pointsPerRange + 1, 1) As Double
    Private _curveTable4(DeltaRangeCount * _pointsPerRange + 1, 1) As Double

    ''' <summary>
    ''' Each result table is 7 rows by 2 columns.
    ''' </summary>
    Private _resultTable1(6, 1) As Double
    Private _resultTable2(6, 1) As Double
    Private TargetValue As Double

    ' Section types: the titles of the four options and the names the drawings and the calculation read.
    Private ReadOnly LIT_CP_M0 As String = Localization.getString("ST_Dis1")
    ''' <summary>
    ''' ReadOnly values are looked up once per form instance, so a language change after the form is
    ''' created does not alter these titles.
    ''' </summary>
    Private ReadOnly LIT_CP_MN As String = Localization.getString("ST_Dis6")
    Private ReadOnly LIT_CR_M0 As String = Localization.getString("ST_Dis7")
    Private ReadOnly LIT_CR_MN As String = Localization.getString("ST_Dis9")

#End Region

    ''' <summary>
    ''' VB runs the field initializers above, including the localization lookups, before this body,
    ''' so they are already set when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the managed container is left alone. The Nothing check covers a
        ' form whose designer never created a container.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base form's cleanup runs in both cases, after the container is released.
        MyBase.Dispose(disposing)
    End Sub

End Class
