''' <summary>
''' Turns option choices and numeric entries into a load and a couple, recomputing them whenever an
''' option, numeric box or tab changes, and once more on OK. CalcolaCarichi writes Carico1 and
''' Coppia1, and the read-only properties Carico and Coppia add them to Carico2 and Coppia2 for the
''' caller.
''' </summary>
Public NotInheritable Class CarichiEstremità

    <System.Diagnostics.DebuggerStepThrough()>Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Carico2 is never written here, so whatever value it holds is added as it stands.
    ''' </summary>
    Public ReadOnly Property Carico() As Double
        Get
            Carico = (Carico1.Valore + Carico2.Valore)
        End Get
    End Property
    Public ReadOnly Property Coppia() As Double
        Get
            Coppia = (Coppia1.Valore + Coppia2.Valore)
        End Get
    End Property

    Private Sub SchedeCarichi_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SchedeCarichi.Leave
        CalcolaCarichi()
    End Sub

    Private Sub SchedeCarichi_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SchedeCarichi.SelectedIndexChanged
        CalcolaCarichi()
    End Sub

    'AGGIORNAMENTO CARICHI
    Private Sub Opt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opzione3.CheckedChanged, Opzione9.CheckedChanged, Opzione8.CheckedChanged, Opzione7.CheckedChanged, Opzione6.CheckedChanged, Opzione5.CheckedChanged, Opzione4.CheckedChanged, Opzione2.CheckedChanged, Opzione12.CheckedChanged, Opzione11.CheckedChanged, Opzione10.CheckedChanged, Opzione1.CheckedChanged
        CalcolaCarichi()
    End Sub
    Private Sub BoxNumerico_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AltezzaCorrimano.TextChanged, SpintaUnitaria.TextChanged, PesoParapetto.TextChanged
        CalcolaCarichi()
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        CalcolaCarichi()
        ' Closing a modal dialog does not dispose it, so Carico and Coppia stay readable afterwards.
        Me.Close()
    End Sub

    Private Sub CalcolaCarichi()
        ' Visual Basic turns a checked Boolean into -1, so each negated term adds its constant
        ' only when its option is checked; with Opzione1 and Opzione3 checked the load is 10 + 110
        ' = 120.
        Carico1.Valore = -10 * Opzione1.Checked - 18 * Opzione2.Checked - 110 * Opzione3.Checked - 130 * Opzione4.Checked - 170 * Opzione5.Checked - 280 * Opzione6.Checked - 260 * Opzione7.Checked - 250 * Opzione8.Checked - PesoParapetto.Valore * Opzione9.Checked
        ' Each checked option adds its value times AltezzaCorrimano; with only Opzione10 checked
        ' and a height of 1.5, the couple is 120 × 1.5 = 180.
        Coppia1.Valore = -120 * Opzione10.Checked * AltezzaCorrimano.Valore - 80 * Opzione11.Checked * AltezzaCorrimano.Valore - SpintaUnitaria.Valore * Opzione12.Checked * AltezzaCorrimano.Valore
    End Sub

End Class
