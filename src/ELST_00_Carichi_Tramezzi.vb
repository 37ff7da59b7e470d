''' <summary>
''' Dialog that picks the partition-wall distributed load; read carico and DescrizioneCarichi after
''' it is closed.
''' </summary>
Public NotInheritable Class ELST_00_Carichi_Tramezzi

    ''' <summary>
    ''' Turns the checked option into the load value, in the same KN/mq units the descriptions
    ''' print. Options are tested in order from Opzione1 to Opzione7, and the first checked one
    ''' decides.
    ''' </summary>
    Public ReadOnly Property carico() As Double
        Get
            If Me.Opzione1.Checked Then
                Return 0
            ElseIf Me.Opzione2.Checked Then
                ' The fixed options rise in steps of 0.4. For example, Opzione4 gives 1.2, which
                ' matches the "Carico <= 1.2 KN/mq" text that FormaDescrizioneCarichi writes for
                ' the same option.
                Return 0.4
            ElseIf Me.Opzione3.Checked Then
                Return 0.8
            ElseIf Me.Opzione4.Checked Then
                Return 1.2
            ElseIf Me.Opzione5.Checked Then
                Return 1.6
            ElseIf Me.Opzione6.Checked Then
                Return 2.0
            ElseIf Me.Opzione7.Checked Then
                ' Opzione7 returns the value the user typed into CaricoRipartitoTramezzatura
                ' rather than a fixed step.
                Return CaricoRipartitoTramezzatura.Valore
            End If
            ' When no option is checked, the result is the same 0 as Opzione1.
            Return 0
        End Get
    End Property
    '
    Public ReadOnly Property DescrizioneCarichi() As String
        Get
            ' The text is rebuilt on each read from the current check states, so it always follows
            ' the same option that carico reports.
            Return FormaDescrizioneCarichi()
        End Get
    End Property
    '
    '/*********************************************************************************/
    '/*                               ELENCO PROCEDURE...                             */
    '/*                            ------------------------                           */
    '/* FormaDescrizioneCarichi: Forma descrizione carichi.                           */
    '/*********************************************************************************/
    '
    '/*********************************************************************************/
    '/*                  Forma Descrizione Carichi Scelti.                            */
    '/*********************************************************************************/
    Private Function FormaDescrizioneCarichi() As String
        ' The function name serves as the accumulator and starts empty, so with no option checked
        ' the text stays empty, while carico returns 0 in that case.
        FormaDescrizioneCarichi = ""
        ' Unlike carico, these are separate If blocks rather than an ElseIf chain, so every
        ' checked option adds its own text to the result.
        If Me.Opzione1.Checked Then
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & " Nessun carico"
        End If
        '
        If Me.Opzione2.Checked Then
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & "Carico <= 0.4 KN/mq"
            ' The threshold is written a second time as a number, through FormatValue and
            ' FitString, between two string-table texts. The literal 0.4 here, the one in the text
            ' above and the one in carico must all change together.
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & Global.StringTable.StringTable.GetString(52446) & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(0.4, -2), 4, 0) & Global.StringTable.StringTable.GetString(52546)
        End If
        '
        If Me.Opzione3.Checked Then
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & "Carico <= 0.8 KN/mq"
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & Global.StringTable.StringTable.GetString(52682) & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(0.8, -2), 4, 0) & Global.StringTable.StringTable.GetString(52782)
        End If
        '
        If Me.Opzione4.Checked Then
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & "Carico <= 1.2 KN/mq"
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & Global.StringTable.StringTable.GetString(52918) & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(1.2, -2), 4, 0) & Global.StringTable.StringTable.GetString(53018)
        End If
        '
        If Me.Opzione5.Checked Then
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & "Carico <= 1.6 KN/mq"
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & Global.StringTable.StringTable.GetString(53154) & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(1.6, -2), 4, 0) & Global.StringTable.StringTable.GetString(53254)
        End If
        '
        If Me.Opzione6.Checked Then
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & "Carico <= 2 KN/mq"
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & Global.StringTable.StringTable.GetString(53390) & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue(2, -2), 4, 0) & Global.StringTable.StringTable.GetString(53490)
        End If
        '
        If Me.Opzione7.Checked Then
            ' The typed value goes through the same FormatValue and FitString calls as the fixed
            ' steps, but its surrounding words are literal text, not string-table entries.
            FormaDescrizioneCarichi = FormaDescrizioneCarichi & "Valore Inserito di " & Global.Printing.ReportPrinter.FitString(Global.Formatting.NumberFormatter.FormatValue((Me.CaricoRipartitoTramezzatura.Valore), -2), 4, 0) & " KN/mq"
        End If
    End Function
    '
    '/*********************************************************************************/
    '/*                   Esecuzioni Procedure da Lanciare nella Load.                */
    '/*********************************************************************************/
    Private Sub FORM_LOAD(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        Global.Printing.ReportPrinter.CenterTitle(Me, 4.9)
        '
        Me.Nota_E.Text = "Studio Tecnico Esempio©4.9"
        '
        Me.Schede_Tramezzatura.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Closing leaves the choice readable through carico and DescrizioneCarichi.
    ''' </summary>
    Private Sub ESCI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ESCI.Click
        ' Close: a dialog shown with ShowDialog keeps its instance and values after Close
        Me.Close()
    End Sub
    '/*********************************************************************************/
    '/*                      FOMULA IL PESO COMPLESSIVO.                              */
    '/*********************************************************************************/
    Private Sub PesoComplessivo(ByVal sender As Object, ByVal e As System.EventArgs) Handles Altezza.TextChanged, PesoMQ.TextChanged
        ' This handler runs whenever either Altezza or PesoMQ changes, so PesoML always equals
        ' PesoMQ times Altezza. For example, 1.5 and 2.7 give 4.05.
        PesoML.Valore = PesoMQ.Valore * Altezza.Valore
    End Sub
End Class
