''' <summary>Seismic and combination factors dialog: two groups of three options, read back after OK.</summary>
Public Class ELST_00_Comuni_CarSis_TATests

    <Fact>
    Public Sub DueGruppiDiSceltaLettiDopoOK()
        Dim dialogo As New ELST_00_Comuni_CarSis_TA()
        ' As Sbalzo_Putrelle presets it.
        dialogo.C3().Checked = True
        dialogo.C4().Checked = True
        Dim esito As DialogResult
        ' The result is assigned inside the lambda because ShowDialog blocks until cmdOK closes
        ' the form.
        Modali.Esegui(Sub() esito = dialogo.ShowDialog(),
            Sub(f)
                Dim d As ELST_00_Comuni_CarSis_TA = DirectCast(f, ELST_00_Comuni_CarSis_TA)
                d.C1().PerformClick()
                d.C6().PerformClick()
                d.cmdOK.PerformClick()
            End Sub)
        Assert.Equal(DialogResult.OK, esito)
        Dim scelte As Boolean() = {dialogo.C1().Checked, dialogo.C2().Checked, dialogo.C3().Checked,
                                   dialogo.C4().Checked, dialogo.C5().Checked, dialogo.C6().Checked}
        Assert.Equal(New Boolean() {True, False, False, False, False, True}, scelte)
        dialogo.Dispose()
    End Sub

End Class
