<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ELST_00_Carichi_Riempimento
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its window handle and child controls even
        ' if disposing a component throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone; _components is Nothing when the form holds no non-visual components.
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
    ''' Assigning any of these WithEvents fields rebinds the Handles clauses that name it, so
    ''' replacing a control at run time moves its handlers to the new instance and unhooks the old
    ''' one.
    ''' </summary>
    Friend WithEvents ESCI As System.Windows.Forms.Button
    Friend WithEvents R2 As Opzione.opzione
    Friend WithEvents R1 As Opzione.opzione
    Friend WithEvents cls2 As BoxN.BoxN
    Friend WithEvents gbGettoSupplementare As System.Windows.Forms.GroupBox
    Friend WithEvents Cls3 As BoxN.BoxN
    Friend WithEvents R3 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Cls1 As BoxN.BoxN
    Friend WithEvents Opzione5 As Opzione.opzione
    Friend WithEvents SpessoreLastra As BoxN.BoxN
    Friend WithEvents gbGettoCompletamento As System.Windows.Forms.GroupBox
    Friend WithEvents Cls_c1 As BoxN.BoxN
    Friend WithEvents Cls_c3 As BoxN.BoxN
    Friend WithEvents Cls_c2 As BoxN.BoxN
    Friend WithEvents R2c As Opzione.opzione
    Friend WithEvents R3c As Opzione.opzione
    Friend WithEvents R1c As Opzione.opzione
    Friend WithEvents Opzione6 As Opzione.opzione
    Friend WithEvents gbStrato As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents Schede_Riempimenti As System.Windows.Forms.TabControl
    Friend WithEvents CaricoStratoQualsiasi As BoxN.BoxN
    Friend WithEvents Opzione0 As Opzione.opzione
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents gbCaricoTotale As System.Windows.Forms.GroupBox
    Friend WithEvents CaricoTotale As BoxN.BoxN
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents gbSecondoElemento As System.Windows.Forms.GroupBox
    Friend WithEvents PesoUnitarioLastra As BoxN.BoxN
    Friend WithEvents SpessoreIntercapedine As BoxN.BoxN
    Friend WithEvents gbElemento As System.Windows.Forms.GroupBox
    Friend WithEvents gbIntercapedine As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents R3_OLD As Opzione.opzione
    Friend WithEvents R2_OLD As Opzione.opzione
    Friend WithEvents R1_OLD As Opzione.opzione
    Friend WithEvents cls1_old As BoxN.BoxN
    Friend WithEvents cls2_old As BoxN.BoxN
    Friend WithEvents cls3_old As BoxN.BoxN

    '----------------------------------------------------------------------------
    '                         DICHIARAZIONE DELLE VARIABILI GLOBALI
    '----------------------------------------------------------------------------
    Private _initialized As Boolean
    ''' <summary>
    ''' Field initializers run before the constructor body, so every form instance gets its own
    ''' profile object before any control exists.
    ''' </summary>
    Private _profile As New SteelCatalog.SectionCatalog.ProfileSection()
    Private _joistSpacing As Double
    ''' <summary>
    ''' The array has 45 entries, indexes 0 to 44; reading or writing outside that range throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private _resourceStrings() As String = {"", "", "", "", "", "", "", "", "", "", _
                                            "", "", "", "", "", "", "", "", "", "", _
                                            "", "", "", "", "", "", "", "", "", "", _
                                            "", "", "", "", "", "", "", "", "", "", _
                                            "", "", "", "", ""}
    Private _joistRecord As Formatting.NumberFormatter.JoistRecord
    Private _baseWallText As String
    Private _thicknessValue As Double
    Private _freeHeight As Double
    Private _rowPrefix As String

    ''' <summary>
    ''' Code added to this constructor must follow InitializeComponent, because every control field
    ''' declared above is Nothing until it is assigned, and touching one earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
