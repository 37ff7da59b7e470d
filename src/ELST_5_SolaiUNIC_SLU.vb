' Declares the controls and private state of a Windows Forms window: a four-page tab control,
' group boxes, Opzione.opzione choice controls, BoxNumerico.BoxNumerico input boxes and buttons,
' plus numeric and string fields for layout measures, geometry values and counters. The controls
' are Friend WithEvents fields, so handlers declared with Handles clauses attach automatically
' when a control is assigned. Option Strict Off lets later code rely on implicit narrowing
' conversions and late binding, and the System.Math import lets Math functions be called
' unqualified.
Option Strict Off
Option Explicit On
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ELST_5_SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each WithEvents field stays Nothing until a control is assigned to it; reassigning the field
    ''' detaches its handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Nota As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents gp_tp0_Sezioni As System.Windows.Forms.GroupBox
    Friend WithEvents gb_tp0_Classe As System.Windows.Forms.GroupBox
    Friend WithEvents Classe2 As Opzione.opzione
    Friend WithEvents Classe1 As Opzione.opzione
    Friend WithEvents gb_tp0_TecnologiaEsecutiva As System.Windows.Forms.GroupBox
    Friend WithEvents Tecnologia2 As Opzione.opzione
    Friend WithEvents Tecnologia1 As Opzione.opzione
    Friend WithEvents BoxNCampate As BoxNumerico.BoxNumerico
    Friend WithEvents gb_tp1_Schema_A As System.Windows.Forms.GroupBox
    Friend WithEvents BoxB3 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB1 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB7 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB4 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB6 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxB5 As BoxNumerico.BoxNumerico
    Friend WithEvents gb_tp1_Schema_C As System.Windows.Forms.GroupBox
    Friend WithEvents BoxL1 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL3 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL4 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL5 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxL6 As BoxNumerico.BoxNumerico
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents ZonaNo As Opzione.opzione
    Friend WithEvents ZonaSi As Opzione.opzione
    Friend WithEvents CR3 As BoxNumerico.BoxNumerico
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CR4 As BoxNumerico.BoxNumerico
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CR2 As BoxNumerico.BoxNumerico
    Friend WithEvents CR1 As BoxNumerico.BoxNumerico
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CACV6 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF6 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV6 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF6 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV5 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF5 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV5 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF5 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV4 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF4 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV4 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF4 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV3 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF3 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV3 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF3 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV2 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF2 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV2 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF2 As BoxNumerico.BoxNumerico
    Friend WithEvents CACV1 As BoxNumerico.BoxNumerico
    Friend WithEvents CACF1 As BoxNumerico.BoxNumerico
    Friend WithEvents CARV1 As BoxNumerico.BoxNumerico
    Friend WithEvents CARF1 As BoxNumerico.BoxNumerico
    Friend WithEvents L_SD As BoxNumerico.BoxNumerico
    Friend WithEvents L_SS As BoxNumerico.BoxNumerico
    Friend WithEvents E_SD As BoxNumerico.BoxNumerico
    Friend WithEvents A_SD As BoxNumerico.BoxNumerico
    Friend WithEvents P_SD As BoxNumerico.BoxNumerico
    Friend WithEvents E_SS As BoxNumerico.BoxNumerico
    Friend WithEvents A_SS As BoxNumerico.BoxNumerico
    Friend WithEvents P_SS As BoxNumerico.BoxNumerico
    Friend WithEvents PP_SD As BoxNumerico.BoxNumerico
    Friend WithEvents PP_SS As BoxNumerico.BoxNumerico
    Friend WithEvents Nota_Laterizi As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents destro As System.Windows.Forms.GroupBox
    Friend WithEvents Sinistro As System.Windows.Forms.GroupBox
    Friend WithEvents VincoloSin_i As Opzione.opzione
    Friend WithEvents VincoloSin_a As Opzione.opzione
    Friend WithEvents VincoloDex_i As Opzione.opzione
    Friend WithEvents VincoloDex_a As Opzione.opzione
    Friend WithEvents ESCI As System.Windows.Forms.Button

    'COMANDI PRINCIPALI
    '  SUI CARICHI 

    'CONTATORI 

    'dimensionamento delle schiere di comandi sfondo
    Private _constraintOptions(0 To 3) As Opzione.opzione

    ''' <summary>
    ''' Declared without bounds, this array is Nothing until ReDim or an assignment gives it
    ''' storage, so reading an element before then throws a NullReferenceException.
    ''' </summary>
    Private _steelNames() As String

    ''' <summary>
    ''' A Short holds only -32768 to 32767; since Option Strict Off lets an Integer result be stored
    ''' here without a cast, an out-of-range value raises an OverflowException at run time instead
    ''' of a compile error.
    ''' </summary>
    Private _leftMargin As Short
    Private _cellWidth As Integer
    Private _cellGap As Integer
    Private _wideMargin As Integer
    Private _wideWidth4 As Integer
    Private _wideWidth1 As Integer
    Private _wideWidth2 As Integer
    Private _wideWidth3 As Integer
    Private _columnStep As Integer
    ''' <summary>
    ''' Both strings start as Nothing, so calling an instance member such as Length on them before
    ''' assignment throws a NullReferenceException.
    ''' </summary>
    Private _checkResult As String
    Private _note As String
    ''' <summary>
    ''' These Doubles start at 0; dividing by one that has not been set gives Infinity or NaN
    ''' instead of an exception, for example 1.0 / 0 yields Infinity and 0.0 / 0 yields NaN.
    ''' </summary>
    Private _brickHeight As Double
    Private _slabThickness As Double
    Private _slabWidth As Double
    Private _joistWidth As Double
    Private _brickLength As Double
    Private _joistSpacing As Double

    ''' <summary>
    ''' Both counters start at 0, so a For loop from 1 to either value runs no iterations until it
    ''' is set.
    ''' </summary>
    Private _spanCount As Integer
    Private _columnCount As Integer

    'VARIABILI PER GESTIRE LA TRAVE CONTINUA
    Private _continuousBeam As ELST_TraveContinua 'Informazioni di trave continua
    Private _spansReady As Boolean
    'VARIABILI PER CALCOLARE LE INFLUENZE 
    Private _cantileverSides As Integer

    Private _fileNumber As Integer
    ''' <summary>
    ''' A Byte holds 0 to 255; with Visual Basic's default overflow checks, adding 1 to 255 and
    ''' storing the result back here throws an OverflowException rather than wrapping to 0.
    ''' </summary>
    Private _reportCount As Byte
End Class
