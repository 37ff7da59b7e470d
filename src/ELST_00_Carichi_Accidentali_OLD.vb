' Works out a single load value from option selections. The carico property adds a fixed amount
' for each checked main option. It also adds the amounts from the sub-options or entered values
' under Opzione7, Opzione8 and Opzione9, plus cdAltriCarichi. One shared CheckedChanged handler
' resets every sub-option and disables its group whenever any main option changes. It then enables
' only the group tied to the option that raised the event.
Imports System.Data.OleDb

Public NotInheritable Class ELST_00_Carichi_Accidentali_OLD

    Public ReadOnly Property carico As Double
        Get

            ' A True Checked converts to -1 and a False one to 0, so each negative term adds its
            ' amount; with only Opzione2 checked, -300 * -1 gives 300.
            carico = -200 * Me.Opzione1.Checked - 300 * Me.Opzione2.Checked - 400 * Me.Opzione3.Checked - 500 * Me.Opzione4.Checked - 400 * Me.Opzione5.Checked - 100 * Me.Opzione6.Checked
            ' Sub-option amounts count only while their parent option is checked, and
            ' cdCoperture.Valore counts only when Opzione17 is checked.
            If Me.Opzione7.Checked = True Then
                carico = carico - 50 * Me.Opzione12.Checked - 200 * Me.Opzione13.Checked - 300 * Me.Opzione14.Checked - 400 * Me.Opzione15.Checked - 500 * Me.Opzione16.Checked - Me.cdCoperture.Valore * Me.Opzione17.Checked
            End If
            If Me.Opzione8.Checked = True Then
                carico = carico - 250 * Me.Opzione10.Checked - Me.CdRimesse.Valore * Me.Opzione11.Checked
            End If

            If Me.Opzione9.Checked = True Then
                ' The archive value is added as entered, with no Checked factor.
                carico = carico + Me.cdArchivi.Valore
            End If

            ' This extra value is added whatever options are checked.
            carico = carico + Me.cdAltriCarichi.Valore

        End Get
    End Property
    Private Sub ELST_00_Carichi_Accidentali_OLD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Printing.ReportPrinter.CenterTitle(Me, 5.8)

    End Sub

    Private Sub ESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESCI.Click
        ' Close: a dialog shown with ShowDialog keeps its instance and values after Close
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs for each state change of Opzione1 to Opzione9, including an option losing its check.
    ''' </summary>
    Private Sub Opzione7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opzione1.CheckedChanged, Opzione2.CheckedChanged, Opzione3.CheckedChanged, Opzione4.CheckedChanged, Opzione5.CheckedChanged, Opzione6.CheckedChanged, Opzione7.CheckedChanged, Opzione8.CheckedChanged, Opzione9.CheckedChanged
        ' Resetting every colour, group and entered value first means nothing from an earlier
        ' choice stays in carico.
        Me.Label101.ForeColor = Color.Blue
        Me.Label102.ForeColor = Color.Blue
        Me.Label103.ForeColor = Color.Blue
        Me.Label104.ForeColor = Color.Blue
        Me.Label105.ForeColor = Color.Blue
        Me.Label106.ForeColor = Color.Blue
        Me.FrameCoperture.Enabled = False
        Me.Opzione12.Checked = False
        Me.Opzione13.Checked = False
        Me.Opzione14.Checked = False
        Me.Opzione15.Checked = False
        Me.Opzione16.Checked = False
        Me.Opzione17.Checked = False
        Me.cdCoperture.Valore = 0
        Me.FrameRimesse.Enabled = False
        Me.Opzione10.Checked = False
        Me.Opzione11.Checked = False
        Me.CdRimesse.Valore = 0
        Me.cdArchivi.Enabled = False
        ' Only the option that raised the event gets its label highlighted or its group enabled.
        Select Case DirectCast(sender, Opzione.opzione).Name
            Case "Opzione1"
                Me.Label101.ForeColor = Color.Maroon
            Case "Opzione2"
                Me.Label102.ForeColor = Color.Maroon
            Case "Opzione3"
                Me.Label103.ForeColor = Color.Maroon
            Case "Opzione4"
                Me.Label104.ForeColor = Color.Maroon
            Case "Opzione5"
                Me.Label105.ForeColor = Color.Maroon
            Case "Opzione6"
                Me.Label106.ForeColor = Color.Maroon
            Case "Opzione7"

                Me.FrameCoperture.Enabled = True

            Case "Opzione8"

                Me.FrameRimesse.Enabled = True

            Case "Opzione9"

                Me.cdArchivi.Enabled = True

        End Select
    End Sub


    ' The options that the windows preset: C3 is Opzione3, GetOption1 is Opzione1.
    Public Function C3() As Opzione.opzione
        Return Opzione3
    End Function

    Public Function GetOption1() As Opzione.opzione
        Return Opzione1
    End Function

End Class
