<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_3_4_MensoloniP
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents lblNota As System.Windows.Forms.Label
    Friend WithEvents gbMateriali As System.Windows.Forms.GroupBox
    Friend WithEvents bnM4 As BoxNumerico.BoxNumerico
    Friend WithEvents bnM3 As BoxNumerico.BoxNumerico

    Friend WithEvents lblM2 As System.Windows.Forms.Label
    Friend WithEvents gbZonaSismica As System.Windows.Forms.GroupBox
    Friend WithEvents lblZS2 As System.Windows.Forms.Label
    Friend WithEvents opZonaNo As Opzione.opzione
    Friend WithEvents opZonaSi As Opzione.opzione
    Friend WithEvents gbCarichi As System.Windows.Forms.GroupBox
    Friend WithEvents bnC4 As BoxNumerico.BoxNumerico
    Friend WithEvents bnCD2 As BoxNumerico.BoxNumerico
    Friend WithEvents bnCD1 As BoxNumerico.BoxNumerico
    Friend WithEvents lblD2 As System.Windows.Forms.Label
    Friend WithEvents lblD1 As System.Windows.Forms.Label
    Friend WithEvents gbGeometria As System.Windows.Forms.GroupBox
    Friend WithEvents bnI04 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI03 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI02 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI01 As BoxNumerico.BoxNumerico
    Friend WithEvents gbTensioni As System.Windows.Forms.GroupBox
    Friend WithEvents bnR04 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR05 As BoxNumerico.BoxNumerico

    Friend WithEvents bnR03 As BoxNumerico.BoxNumerico
    Friend WithEvents lblR03 As System.Windows.Forms.Label
    Friend WithEvents lblR05 As System.Windows.Forms.Label

    Friend WithEvents cmdESCI As System.Windows.Forms.Button
    Friend WithEvents bnI06 As BoxNumerico.BoxNumerico
    Friend WithEvents bnI05 As BoxNumerico.BoxNumerico
    Friend WithEvents opQaccidentalemax As Opzione.opzione
    Friend WithEvents opQaccidentaleridotto As Opzione.opzione
    Friend WithEvents gbSollecitazioni As System.Windows.Forms.GroupBox
    Friend WithEvents gbSolMensola As System.Windows.Forms.GroupBox
    Friend WithEvents bnR02 As BoxNumerico.BoxNumerico
    Friend WithEvents bnR01 As BoxNumerico.BoxNumerico
    Friend WithEvents lblR11 As System.Windows.Forms.Label
    Friend WithEvents lblR10 As System.Windows.Forms.Label
    Friend WithEvents lblR11a As System.Windows.Forms.Label
    Friend WithEvents lblR10a As System.Windows.Forms.Label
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
    Friend WithEvents gbConcentrati As System.Windows.Forms.GroupBox
    Friend WithEvents bnCC2 As BoxNumerico.BoxNumerico
    Friend WithEvents bnCC1 As BoxNumerico.BoxNumerico
    Friend WithEvents gbDistribuiti As System.Windows.Forms.GroupBox

    Private _inputBoxes(6) As BoxNumerico.BoxNumerico
    Private _resultBoxes(5) As BoxNumerico.BoxNumerico
    Private _geometryLabels(12) As System.Windows.Forms.Label
    Private _stones(1) As Global.SteelCatalog.SectionCatalog.SectionRecord
    Private _backgroundBitmap As System.Drawing.Bitmap
    Private _boardBitmap As System.Drawing.Bitmap
End Class
