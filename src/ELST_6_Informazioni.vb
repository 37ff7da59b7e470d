''' <summary>
''' Information form: on load it fills the version and contact labels, the button shows a fixed
''' acknowledgements message box, and clicking the link label hands that label to a shared helper.
''' </summary>
Public Class ELST_6_Informazioni

    Private Sub ELST_6_Informazioni_Load(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_NumeroVersione.Text = Formatting.NumberFormatter.VersionNumber
        lbl_Bottom.Text = "Email:  autore@posta.example"
    End Sub

    Private Sub cmdRingraziamenti_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdRingraziamenti.Click

        ' Passes the same values as the optional defaults, so the box shows no icon and a single
        ' OK button.
        MessaggioAvviso(MessageBoxIcon.None, MessageBoxButtons.OK)

    End Sub

   
    Private Sub Sito_Valvirex_LinkClicked(ByVal sender As System.Object, _
                                         ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles Sito_Valvirex.LinkClicked
        ' The control itself is passed, not a URL string.
        Printing.ReportPrinter.OpenLink(Sito_Valvirex)
    End Sub

    Private Sub MessaggioAvviso(Optional ByVal icona As MessageBoxIcon = MessageBoxIcon.None, _
                                Optional ByVal pulsanti As MessageBoxButtons = MessageBoxButtons.OK)
        Dim titolo As String = "Ringraziamenti"
        Dim messaggio As String = "Nessun ringraziamento in questa versione, sorry!"
        ' With OK as the buttons value, Button1 is that lone button.
        MessageBox.Show(messaggio, titolo, pulsanti, icona, MessageBoxDefaultButton.Button1)
    End Sub


End Class
