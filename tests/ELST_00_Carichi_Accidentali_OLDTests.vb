''' <summary>Live loads dialog (old tables): the load of the chosen class, its sub-choices and the other loads.</summary>
Public Class ELST_00_Carichi_Accidentali_OLDTests

    <Fact>
    Public Sub LaSceltaPrincipaleAbilitaSoloLeSueSottoscelte()
        Dim d As New ELST_00_Carichi_Accidentali_OLD()
        d.Show()
        ' As Sbalzo_Putrelle presets it.
        d.C3().Checked = True
        Assert.Equal(400.0, d.carico, 6)
        Assert.Equal(Color.Maroon, d.Label103.ForeColor)
        Assert.False(d.FrameCoperture.Enabled)
        d.Opzione7.PerformClick()
        d.Opzione16.PerformClick()
        Assert.Equal(500.0, d.carico, 6)
        Assert.Equal(Color.Blue, d.Label103.ForeColor)
        ' Another class clears the sub-choice of the roofs and opens only its own.
        d.Opzione8.PerformClick()
        Assert.False(d.Opzione16.Checked)
        Assert.False(d.FrameCoperture.Enabled)
        Assert.True(d.FrameRimesse.Enabled)
        d.Opzione11.PerformClick()
        d.CdRimesse.Text = "600"
        Assert.Equal(600.0, d.carico, 6)
        d.Opzione9.PerformClick()
        Assert.False(d.FrameRimesse.Enabled)
        Assert.True(d.cdArchivi.Enabled)
        d.cdArchivi.Text = "1200"
        Assert.Equal(1200.0, d.carico, 6)
        d.Close()
        d.Dispose()
    End Sub

End Class
