' A designer-generated, non-inheritable partial Windows Forms class that declares the form's
' controls as WithEvents fields, along with a few private arrays and bitmaps. The constructor runs
' the base Form constructor and then InitializeComponent. Dispose releases the component container
' before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ELST_3_2_GradiniP
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' The WithEvents control fields have no initializers, so they stay Nothing until
    ''' InitializeComponent runs, and any setup that touches them must come after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form disposal run even if disposing the container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose, where disposing is True, and
            ' it may be Nothing, so the check guards the call.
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
    ''' Because these fields are declared WithEvents, Handles clauses can bind to them, and
    ''' assigning a new control to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents lblNota As System.Windows.Forms.Label
    Friend WithEvents bnM2 As BoxNumerico.BoxNumerico
    Friend WithEvents bnM1 As BoxNumerico.BoxNumerico
    Friend WithEvents opTipo3 As Opzione.opzione
    Friend WithEvents opTipo2 As Opzione.opzione
    Friend WithEvents opTipo1 As Opzione.opzione
    Friend WithEvents lblZS2 As System.Windows.Forms.Label
    Friend WithEvents opZonaNo As Opzione.opzione
    Friend WithEvents opZonaSi As Opzione.opzione
    Friend WithEvents bnC3 As BoxNumerico.BoxNumerico
    Friend WithEvents bnC2 As BoxNumerico.BoxNumerico
    Friend WithEvents bnC1 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI06 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI04 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI03 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI02 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI01 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR02 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR03 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR01 As BoxNumerico.BoxNumerico
    Friend WithEvents cmdESCI As System.Windows.Forms.Button
    Friend WithEvents bnI05 As BoxNumerico.BoxNumerico
    Friend WithEvents gbLastra As System.Windows.Forms.GroupBox
    Friend WithEvents opQaccidentalemax As Opzione.opzione
    Friend WithEvents opQaccidentaleridotto As Opzione.opzione
    Friend WithEvents gbSollecitazioni As System.Windows.Forms.GroupBox
    Friend WithEvents gbSolLastra As System.Windows.Forms.GroupBox
    Friend WithEvents bnR05 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR04 As BoxNumerico.BoxNumerico
    Friend WithEvents gbCriteri As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gbEquilibrio As System.Windows.Forms.GroupBox
    Friend WithEvents lblR12 As System.Windows.Forms.Label
    Friend WithEvents lblEta1 As System.Windows.Forms.Label
    Friend WithEvents bnR06 As BoxNumerico.BoxNumerico
    Friend WithEvents pnlPulsanti As System.Windows.Forms.Panel
    Friend WithEvents cboDelta As System.Windows.Forms.ComboBox
    Friend WithEvents pnlRiduzione As System.Windows.Forms.Panel
    Friend WithEvents lblZS1 As System.Windows.Forms.Label
    Friend WithEvents pnlOutput As System.Windows.Forms.Panel
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents cmdCALCOLA As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button
    Friend WithEvents opTipo4 As Opzione.opzione
    Friend WithEvents pnlTipo As System.Windows.Forms.Panel
    Friend WithEvents bnC4 As BoxNumerico.BoxNumerico
#End Region

    ''' <summary>
    ''' This field has no initializer, so it starts at 0.
    ''' </summary>
    Private _activeIndex As Integer
    ''' <summary>
    ''' The bounds 0 To 12 give thirteen slots, and each element is Nothing until it is assigned.
    ''' </summary>
    Private _inputLabels(0 To 12) As Label
    ''' <summary>
    ''' The bounds 0 To 6 give seven slots, each Nothing until it is filled.
    ''' </summary>
    Private _inputBoxes(0 To 6) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' Same size as _inputBoxes: seven slots, indices 0 through 6.
    ''' </summary>
    Private _resultBoxes(0 To 6) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' The array has two slots, indices 0 and 1.
    ''' </summary>
    Private _stones(0 To 1) As SteelCatalog.SectionCatalog.SectionRecord
    ''' <summary>
    ''' Both bitmaps start as Nothing until they are assigned.
    ''' </summary>
    Private _backgroundBitmap As Bitmap
    Private _outputBitmap As Bitmap

End Class
