''' <summary>
''' Presentation window of the main window: shown at start (QuadroIniziale = True), it closes by
''' itself after a moment or on a click; shown at exit (Uscire = True), it asks to confirm, and
''' Uscire stays True only when the user answers Sì.
''' </summary>
Public Class ELST_0_Main_Presentazione

    Public Property QuadroIniziale As Boolean
    Public Property Uscire As Boolean

    Private Sub ELST_0_Main_Presentazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersione.Text = "GARBETIA" & Formatting.NumberFormatter.versione
        cmdSi.Visible = Not QuadroIniziale
        cmdNo.Visible = Not QuadroIniziale
        lblDomanda.Visible = Not QuadroIniziale
        If QuadroIniziale Then tmrChiusura.Start()
    End Sub

    Private Sub Chiudi_QuadroIniziale(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrChiusura.Tick, picImmagine.Click
        If QuadroIniziale Then
            tmrChiusura.Stop()
            Me.Close()
        End If
    End Sub

    Private Sub ELST_0_Main_Presentazione_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If Not QuadroIniziale Then Uscire = Uscire AndAlso Me.DialogResult = DialogResult.Yes
    End Sub

End Class
