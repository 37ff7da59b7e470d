Partial Public NotInheritable Class CarichiPermanenti_TA
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents so that Handles clauses bind to whatever control
    ''' the field currently holds. Assigning a new control to a field moves those handlers to it.
    ''' The Public fields can be read and replaced by any code that holds the form.
    ''' </summary>
    Public WithEvents fraSpecificaCarichi_7 As System.Windows.Forms.GroupBox
    Public WithEvents LoadGroup5 As System.Windows.Forms.GroupBox
    Public WithEvents PartitionLabel4 As System.Windows.Forms.Label
    Public WithEvents PartitionLabel3 As System.Windows.Forms.Label
    Public WithEvents PartitionLabel2 As System.Windows.Forms.Label
    Public WithEvents PartitionLabel1 As System.Windows.Forms.Label
    Public WithEvents lblCARICHIPERMANENTI5_3 As System.Windows.Forms.Label
    Public WithEvents lblCARICHIPERMANENTI5_0 As System.Windows.Forms.Label
    Public WithEvents lblCARICHIPERMANENTI8 As System.Windows.Forms.Label
    Public WithEvents lblCARICHIPERMANENTI5_2 As System.Windows.Forms.Label
    Public WithEvents lblCARICHIPERMANENTI5_1 As System.Windows.Forms.Label
    Public WithEvents LoadGroup6 As System.Windows.Forms.GroupBox
    Public WithEvents LoadGroup2 As System.Windows.Forms.GroupBox
    Public WithEvents LoadGroup3 As System.Windows.Forms.GroupBox
    Public WithEvents lblMassetto0 As System.Windows.Forms.Label
    Public WithEvents LoadGroup4 As System.Windows.Forms.GroupBox
    Public WithEvents fraRIPARTITI As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These numeric boxes and the tab pages below are Friend rather than Public, so only code in
    ''' this assembly can reach them.
    ''' </summary>
    Friend WithEvents Load1Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load2Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load3Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load4Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load5Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load6Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load7Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load8Box As BoxNumerico.BoxNumerico
    Friend WithEvents TabA As System.Windows.Forms.TabPage
    Friend WithEvents TabB As System.Windows.Forms.TabPage
    Public WithEvents SchedeSovraccarichi As System.Windows.Forms.TabControl
    Public WithEvents OpA2 As Opzione.opzione
    Public WithEvents OpA1 As Opzione.opzione
    Public WithEvents Altezzaslm As BoxNumerico.BoxNumerico
    Public WithEvents Inclinazione As BoxNumerico.BoxNumerico
    Public WithEvents OpB1 As Opzione.opzione
    Public WithEvents OpB2 As Opzione.opzione
    Public WithEvents OpB3 As Opzione.opzione
    Public WithEvents OpB4 As Opzione.opzione
    Public WithEvents OpB5 As Opzione.opzione
    Public WithEvents OpB6 As Opzione.opzione
    Public WithEvents OpB7 As Opzione.opzione
    Public WithEvents OpB8 As Opzione.opzione
    Public WithEvents OpB9 As Opzione.opzione
    Public WithEvents cdManto As BoxNumerico.BoxNumerico
    Public WithEvents OpC1 As Opzione.opzione
    Public WithEvents OpC2 As Opzione.opzione
    Public WithEvents OpC3 As Opzione.opzione
    Public WithEvents OpC4 As Opzione.opzione
    Public WithEvents OpC5 As Opzione.opzione
    Public WithEvents cdHMassetto As BoxNumerico.BoxNumerico
    Public WithEvents CaricoMassetto As BoxNumerico.BoxNumerico
    Public WithEvents OpD1 As Opzione.opzione
    Public WithEvents OpD2 As Opzione.opzione
    Public WithEvents OpD3 As Opzione.opzione
    Public WithEvents cdIntonaco1 As BoxNumerico.BoxNumerico
    Public WithEvents CdIntonaco2 As BoxNumerico.BoxNumerico
    Public WithEvents OpD4 As Opzione.opzione
    Public WithEvents OpD5 As Opzione.opzione
    Public WithEvents OpD6 As Opzione.opzione
    Public WithEvents cdIntonaco3 As BoxNumerico.BoxNumerico
    Public WithEvents OpE1 As Opzione.opzione
    Public WithEvents OpE2 As Opzione.opzione
    Public WithEvents Nota_E As System.Windows.Forms.Label
    Public WithEvents cdTramezzi2 As BoxNumerico.BoxNumerico
    Public WithEvents cdTramezzi1 As BoxNumerico.BoxNumerico
    Public WithEvents cdTramezzi3 As BoxNumerico.BoxNumerico
    Public WithEvents cdTramezzi4 As BoxNumerico.BoxNumerico
    Public WithEvents cdCaricoTramezzi As BoxNumerico.BoxNumerico
    Public WithEvents OpF1 As Opzione.opzione
    Public WithEvents OpF2 As Opzione.opzione
    Public WithEvents OpF3 As Opzione.opzione
    Public WithEvents cdImper As BoxNumerico.BoxNumerico
    Public WithEvents OpG1 As Opzione.opzione
    Public WithEvents OpG2 As Opzione.opzione
    Public WithEvents OpG3 As Opzione.opzione
    Public WithEvents OpG7 As Opzione.opzione
    Public WithEvents OpG8 As Opzione.opzione
    Public WithEvents OpG4 As Opzione.opzione
    Public WithEvents OpG5 As Opzione.opzione
    Public WithEvents OpG6 As Opzione.opzione
    Public WithEvents OpG9 As Opzione.opzione
    Public WithEvents OpG10 As Opzione.opzione
    Public WithEvents OpG11 As Opzione.opzione
    Public WithEvents OpG12 As Opzione.opzione
    Public WithEvents OpG16 As Opzione.opzione
    Public WithEvents OpG15 As Opzione.opzione
    Public WithEvents OpG14 As Opzione.opzione
    Public WithEvents OpG13 As Opzione.opzione
    Public WithEvents OpG17 As Opzione.opzione
    Public WithEvents cdPavimento As BoxNumerico.BoxNumerico
    Public WithEvents NOTA As System.Windows.Forms.Label
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents DistributionLabel8 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel5 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel6 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel1 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel4 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel3 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel7 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel2 As System.Windows.Forms.Label

    ''' <summary>
    ''' This holds 0 until something assigns it, so any code that reads it before then gets zero.
    ''' </summary>
    Dim _loadFactor As Double

    ''' <summary>
    ''' Every control field stays Nothing until it is assigned, so no code in the constructor should
    ''' touch a control before InitializeComponent returns.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and other managed objects
        ' must not be touched then. So the component container is released only on an explicit
        ' Dispose. It can also be Nothing if no component was ever added to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths. Skipping it would leave the window handle and child
        ' controls unreleased.
        MyBase.Dispose(disposing)
    End Sub

End Class
