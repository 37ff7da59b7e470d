Imports BoxNumerico
Imports BoxTesto

Partial Public NotInheritable Class CarichiPermanenti_SLU
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field moves its Handles-bound handlers to the new instance and
    ''' detaches them from the old one. Replacing a control at run time therefore keeps its event
    ''' wiring without extra AddHandler calls.
    ''' </summary>
    Public WithEvents fraSpecificaCarichi_7 As System.Windows.Forms.GroupBox
    Public WithEvents fraSpecificaCarichi_6 As System.Windows.Forms.GroupBox
    Public WithEvents fraSpecificaCarichi_2 As System.Windows.Forms.GroupBox
    Public WithEvents fraSpecificaCarichi_3 As System.Windows.Forms.GroupBox
    Public WithEvents lblMassetto0 As System.Windows.Forms.Label
    Public WithEvents fraSpecificaCarichi_4 As System.Windows.Forms.GroupBox
    Public WithEvents fraRIPARTITI As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These fields are Friend, so other code in the same assembly can read and replace the
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Carico_a As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_d As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_e As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_c As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_b As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_f As BoxNumerico.BoxNumerico
    Friend WithEvents a As System.Windows.Forms.TabPage
    Friend WithEvents d As System.Windows.Forms.TabPage
    Friend WithEvents e As System.Windows.Forms.TabPage
    Friend WithEvents c As System.Windows.Forms.TabPage
    Friend WithEvents b As System.Windows.Forms.TabPage
    Friend WithEvents SchedeSovraccarichi As System.Windows.Forms.TabControl
    Friend WithEvents OpB1 As Opzione.opzione
    Friend WithEvents OpB2 As Opzione.opzione
    Friend WithEvents OpB3 As Opzione.opzione
    Friend WithEvents OpB4 As Opzione.opzione
    Friend WithEvents OpB5 As Opzione.opzione
    Friend WithEvents OpB6 As Opzione.opzione
    Friend WithEvents OpB7 As Opzione.opzione
    Friend WithEvents OpB8 As Opzione.opzione
    Friend WithEvents OpB9 As Opzione.opzione
    Friend WithEvents cdManto As BoxNumerico.BoxNumerico
    Friend WithEvents OpC1 As Opzione.opzione
    Friend WithEvents OpC2 As Opzione.opzione
    Friend WithEvents OpC3 As Opzione.opzione
    Friend WithEvents OpC4 As Opzione.opzione
    Friend WithEvents OpC5 As Opzione.opzione
    Friend WithEvents OpD1 As Opzione.opzione
    Friend WithEvents OpD2 As Opzione.opzione
    Friend WithEvents OpD3 As Opzione.opzione
    Friend WithEvents OpD4 As Opzione.opzione
    Friend WithEvents OpD5 As Opzione.opzione
    Friend WithEvents OpD6 As Opzione.opzione
    Friend WithEvents OpF1 As Opzione.opzione
    Friend WithEvents OpF2 As Opzione.opzione
    Friend WithEvents OpF3 As Opzione.opzione
    Friend WithEvents OpG1 As Opzione.opzione
    Friend WithEvents OpG2 As Opzione.opzione
    Friend WithEvents OpG3 As Opzione.opzione
    Friend WithEvents OpG7 As Opzione.opzione
    Friend WithEvents OpG8 As Opzione.opzione
    Friend WithEvents OpG4 As Opzione.opzione
    Friend WithEvents OpG5 As Opzione.opzione
    Friend WithEvents OpG6 As Opzione.opzione
    Friend WithEvents OpG9 As Opzione.opzione
    Friend WithEvents OpG10 As Opzione.opzione
    Friend WithEvents OpG11 As Opzione.opzione
    Friend WithEvents OpG12 As Opzione.opzione
    Friend WithEvents OpG16 As Opzione.opzione
    Friend WithEvents OpG15 As Opzione.opzione
    Friend WithEvents OpG14 As Opzione.opzione
    Friend WithEvents OpG13 As Opzione.opzione
    Friend WithEvents OpG17 As Opzione.opzione
    Friend WithEvents NOTA As System.Windows.Forms.Label
    Friend WithEvents ESCI As System.Windows.Forms.Button

#Region "Routine solo per questo modulo"
    Private _sumValue As Double

    ''' <summary>
    ''' InitializeComponent must run before any control field is read. Until then every WithEvents
    ''' field is Nothing.
    ''' </summary>
    Public Sub New()

        ' La chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()
    End Sub
#End Region

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False this runs from the finalizer, and managed objects must not be
        ' touched then. _components stays Nothing unless something assigns it, so the check also
        ' avoids a NullReferenceException.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call runs on every path, after the owned components, so the form's handle and
        ' child controls are released even when _components is Nothing.
        MyBase.Dispose(disposing)
    End Sub
End Class
