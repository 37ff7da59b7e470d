<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ELST_00_Carichi_Finiture
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

Friend WithEvents SchedeSovraccarichi As System.Windows.Forms.TabControl
Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
Friend WithEvents OpB9 As Opzione.opzione
Friend WithEvents OpB8 As Opzione.opzione
Friend WithEvents OpB7 As Opzione.opzione
Friend WithEvents OpB6 As Opzione.opzione
Friend WithEvents OpB5 As Opzione.opzione
Friend WithEvents OpB4 As Opzione.opzione
Friend WithEvents OpB3 As Opzione.opzione
Friend WithEvents OpB2 As Opzione.opzione
Friend WithEvents OpB1 As Opzione.opzione
Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
Friend WithEvents OpG17 As Opzione.opzione
Friend WithEvents OpG16 As Opzione.opzione
Friend WithEvents OpG15 As Opzione.opzione
Friend WithEvents OpG14 As Opzione.opzione
Friend WithEvents OpG13 As Opzione.opzione
Friend WithEvents OpG12 As Opzione.opzione
Friend WithEvents OpG11 As Opzione.opzione
Friend WithEvents OpG10 As Opzione.opzione
Friend WithEvents OpG9 As Opzione.opzione
Friend WithEvents OpG6 As Opzione.opzione
Friend WithEvents OpG5 As Opzione.opzione
Friend WithEvents OpG4 As Opzione.opzione
Friend WithEvents OpG3 As Opzione.opzione
Friend WithEvents OpG2 As Opzione.opzione
Friend WithEvents OpG1 As Opzione.opzione
Friend WithEvents OpG8 As Opzione.opzione
Friend WithEvents OpG7 As Opzione.opzione
Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
Friend WithEvents OpF3 As Opzione.opzione
Friend WithEvents OpF2 As Opzione.opzione
Friend WithEvents OpF1 As Opzione.opzione
Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
Friend WithEvents Panel1 As System.Windows.Forms.Panel
Friend WithEvents fraSpecificaCarichi_3 As System.Windows.Forms.GroupBox
Friend WithEvents OpC5 As Opzione.opzione
Friend WithEvents OpC4 As Opzione.opzione
Friend WithEvents OpC3 As Opzione.opzione
Friend WithEvents OpC2 As Opzione.opzione
Friend WithEvents OpC1 As Opzione.opzione
Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
Friend WithEvents fraSpecificaCarichi_4 As System.Windows.Forms.GroupBox
Friend WithEvents OpD6 As Opzione.opzione
Friend WithEvents OpD3 As Opzione.opzione
Friend WithEvents OpD5 As Opzione.opzione
Friend WithEvents OpD4 As Opzione.opzione
Friend WithEvents OpD2 As Opzione.opzione
Friend WithEvents OpD1 As Opzione.opzione
Friend WithEvents NOTA As System.Windows.Forms.Label
Friend WithEvents ESCI As System.Windows.Forms.Button
Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
Friend WithEvents Carico_a As BoxN.BoxN
Friend WithEvents Carico_b As BoxN.BoxN
Friend WithEvents Carico_f As BoxN.BoxN
Friend WithEvents Carico_e As BoxN.BoxN
Friend WithEvents carico_d As BoxN.BoxN
Friend WithEvents Carico_c As BoxN.BoxN
Friend WithEvents CaricoTotale As BoxN.BoxN
Friend WithEvents CaricoMassetto As BoxN.BoxN
Friend WithEvents cdHmassetto As BoxN.BoxN
Friend WithEvents cdManto As BoxN.BoxN
Friend WithEvents cdPavimento As BoxN.BoxN
Friend WithEvents cdImper As BoxN.BoxN
Friend WithEvents cdIntonaco1 As BoxN.BoxN
Friend WithEvents cdIntonaco2 As BoxN.BoxN
Friend WithEvents cdIntonaco3 As BoxN.BoxN
End Class
