' Declares the fields, constants and lifetime of a Windows Forms window for checking stone
' balconies in three arrangements: a cantilevered stone slab, a slab on stone brackets, and a slab
' on steel beams. Numeric boxes hold the input values and the computed results, and option
' controls choose the arrangement, the zone and the level of accidental load. The constants give
' the report file name and the fixed headings and entry labels used in that report. The
' constructor builds the controls through InitializeComponent, and Dispose releases the component
' container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ELST_3_1_BalconiP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for designer-registered components; Dispose releases it only when disposing is
    ''' true and the container exists.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    Friend WithEvents lblNota As System.Windows.Forms.Label
    Friend WithEvents bnM4 As BoxNumerico.BoxNumerico
    Friend WithEvents bnM3 As BoxNumerico.BoxNumerico
    Friend WithEvents bnM2 As BoxNumerico.BoxNumerico
    Friend WithEvents bnM1 As BoxNumerico.BoxNumerico
    Friend WithEvents opTipo3 As Opzione.opzione
    Friend WithEvents opTipo2 As Opzione.opzione
    Friend WithEvents opTipo1 As Opzione.opzione
    Friend WithEvents lblZS2 As System.Windows.Forms.Label
    Friend WithEvents opZonaNo As Opzione.opzione
    Friend WithEvents opZonaSi As Opzione.opzione
    Friend WithEvents bnC4 As BoxNumerico.BoxNumerico
    Friend WithEvents bnC3 As BoxNumerico.BoxNumerico
    Friend WithEvents bnC2 As BoxNumerico.BoxNumerico
    Friend WithEvents bnC1 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI10 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI09 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI08 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI07 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI06 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI04 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI03 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI02 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI01 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR02 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR04 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR07 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR06 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR05 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR03 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR01 As BoxNumerico.BoxNumerico
    Friend WithEvents cmdESCI As System.Windows.Forms.Button
    Friend WithEvents bnI05 As BoxNumerico.BoxNumerico
    Friend WithEvents gbLastra As System.Windows.Forms.GroupBox
    Friend WithEvents gbMensole As System.Windows.Forms.GroupBox
    Friend WithEvents bnI12 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI11 As BoxNumerico.BoxNumerico
    Friend WithEvents opQaccidentalemax As Opzione.opzione
    Friend WithEvents opQaccidentaleridotto As Opzione.opzione
    Friend WithEvents gbSollecitazioni As System.Windows.Forms.GroupBox
    Friend WithEvents gbSolMensola As System.Windows.Forms.GroupBox
    Friend WithEvents bnR11 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR10 As BoxNumerico.BoxNumerico
    Friend WithEvents gbSolLastra As System.Windows.Forms.GroupBox
    Friend WithEvents bnR09 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR08 As BoxNumerico.BoxNumerico
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gbEquilibrio As System.Windows.Forms.GroupBox
    Friend WithEvents lblR13 As System.Windows.Forms.Label
    Friend WithEvents lblR12 As System.Windows.Forms.Label
    Friend WithEvents lblEta1 As System.Windows.Forms.Label
    Friend WithEvents bnR13 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR12 As BoxNumerico.BoxNumerico
    Friend WithEvents lblEta2 As System.Windows.Forms.Label
    Friend WithEvents pnlPulsanti As System.Windows.Forms.Panel
    Friend WithEvents cboDelta As System.Windows.Forms.ComboBox
    Friend WithEvents pnlRiduzione As System.Windows.Forms.Panel
    Friend WithEvents lblZS1 As System.Windows.Forms.Label
    Friend WithEvents pnlOutput As System.Windows.Forms.Panel
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents cmdCALCOLA As System.Windows.Forms.Button
    Friend WithEvents cmdHELP As System.Windows.Forms.Button

    Private BalconyType As Integer
    ''' <summary>
    ''' Visual Basic array sizes give the upper index, so Inputs has 13 slots (0 to 12) and Outputs
    ''' has 14 (0 to 13). Twelve input boxes and thirteen result boxes are declared as fields.
    ''' </summary>
    Private Inputs(12), Outputs(13) As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' Two slots, indices 0 and 1.
    ''' </summary>
    Private Stones(1) As SteelCatalog.SectionCatalog.SectionRecord
    Private SlabBitmap As Bitmap
    ''' <summary>
    ''' Twenty-five slots, indices 0 to 24.
    ''' </summary>
    Private AllLabels(24) As Label
    Private SketchBitmap As Bitmap

    ' carattere della riga di stato (UpdateValidationState)
    Private Const FONTE_TESTO As String = "Arial"
    ' file della relazione, scritto in Dir_di_Riferimento e cancellato alla chiusura dell'editor
    Private Const NomeRelazione As String = "ELST_3_1_BalconiP.rtf"
    ' nome (al massimo 26 caratteri) e descrizione dei tre tipi nella relazione
    Private Const SINGOLA As String = "LASTRA A SBALZO"
    Private Const SINGOLAD As String = "lastra in pietra incastrata nel muro"
    Private Const DOPPIA As String = "LASTRA SU MENSOLE"
    Private Const DOPPIAD As String = "lastra in pietra su mensole in pietra"
    Private Const TRIPLA As String = "LASTRA SU PUTRELLE"
    Private Const TRIPLAD As String = "lastra in pietra su putrelle in acciaio"
    ' voci della relazione (al massimo 32 caratteri): pietre e risultati che stampano
    Private Const Dett_PesoSpecifico_Lastra As String = "Peso specifico [kg/m3]"
    Private Const Dett_SigmaAmm_Lastra As String = "Sigma ammissibile [kg/cm2]"
    Private Const Dett_TauAmm_Lastra As String = "Tau ammissibile [kg/cm2]"
    ''' <summary>
    ''' These three entries have the same text as the slab entries above but are separate constants,
    ''' so editing one set leaves the other unchanged.
    ''' </summary>
    Private Const Dett_PesoSpecifico_Mensola As String = "Peso specifico [kg/m3]"
    Private Const Dett_SigmaAmm_Mensola As String = "Sigma ammissibile [kg/cm2]"
    Private Const Dett_TauAmm_Mensola As String = "Tau ammissibile [kg/cm2]"
    Private Const Dett_Taglio_Lastra As String = "Taglio lastra [kg]"
    Private Const Dett_Momento_Lastra As String = "Momento lastra [kgm]"
    Private Const Dett_Taglio_Mensola As String = "Taglio mensola [kg]"
    Private Const Dett_Momento_Mensola As String = "Momento mensola [kgm]"
    ''' <summary>
    ''' This is the only result entry without a unit in brackets.
    ''' </summary>
    Private Const Dett_TaglioMomento_Putrella As String = "Taglio e momento putrella"
    Private Const Dett_Sigma_Lastra As String = "Sigma lastra [kg/cm2]"
    Private Const Dett_Tau_Lastra As String = "Tau lastra [kg/cm2]"
    Private Const Dett_Sigma_Mensola As String = "Sigma mensola [kg/cm2]"
    Private Const Dett_Tau_Mensola As String = "Tau mensola [kg/cm2]"
    Private Const Dett_Sigma_Putrella As String = "Sigma putrella [kg/cm2]"
    Private Const Dett_Tau_Putrella As String = "Tau putrella [kg/cm2]"
    Private Const Dett_Pressione_Muro As String = "Pressione sul muro [kg/cm2]"

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, because until then every
    ''' WithEvents field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode lets the debugger step over this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws, so
        ' the form's own handle and controls are still released.
        Try
            ' When disposing is False, the call comes from finalization, so other managed objects
            ' are left alone. The Nothing check covers a container that was never created.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
