''' <summary>Distribution-layer dialog: the layer load from thickness and unit weight, and its report text.</summary>
Public Class ELST_00_Carichi_StrutturaRipartizioneTests

    <Fact>
    Public Sub CaricoDelloStratoTornaAllaFinestra()
        Using d As New ELST_00_Carichi_StrutturaRipartizione
            Modali.Esegui(Sub() d.ShowDialog(),
                          Sub(f)
                              d.Opzione3.Checked = True
                              d.Spessore.Text = "4"
                              d.ESCI.PerformClick()
                          End Sub)
            ' 4 cm at 20 kN/mc.
            Assert.Equal(0.8, d.Carico, 6)
            Assert.Equal("Struttura di ripartizione: " & vbCrLf & "Parquet su cartongesso" & vbCrLf &
                         "Spessore =   4,00 cm" & vbCrLf & "(" & "Peso specifico = " & ChrW(947) & " = 20,00 kN/mc)" & vbCrLf,
                         d.CaratteristicheStrutturaRipartizione)
        End Using
    End Sub

    <Fact>
    Public Sub OgniStratoTieneIPropriValori()
        Using d As New ELST_00_Carichi_StrutturaRipartizione
            d.Show()
            ' The first layer has a fixed weight of 25.
            d.Opzione1.Checked = True
            Assert.True(d.Peso.ReadOnly)
            d.Spessore.Text = "3"
            Lascia(d.Spessore)
            Assert.Equal(0.75, d.Carico, 6)
            ' The ceramic floor takes its thickness in cm too: 2 cm at 78.5 kN/mc.
            d.Opzione4.Checked = True
            Assert.Equal(78.5, d.Peso.Valore)
            d.Spessore.Text = "2"
            Assert.Equal(1.57, d.Carico, 6)
            ' Picked again, the first layer brings back the thickness kept on leaving the box.
            d.Opzione1.Checked = True
            Assert.Equal(3.0, d.Spessore.Valore)
            Assert.Equal(25.0, d.Peso.Valore)
        End Using
    End Sub

    <Fact>
    Public Sub CaricoNulloChiedeConferma()
        Using d As New ELST_00_Carichi_StrutturaRipartizione
            d.Show()
            Dim messaggi = Modali.Esegui(Sub() d.ESCI.PerformClick(), risposta:=DialogResult.No)
            Assert.Equal({"[427218][423802][427272]"}, messaggi)
            Assert.True(d.Visible)
            Modali.Esegui(Sub() d.ESCI.PerformClick(), risposta:=DialogResult.Yes)
            Assert.False(d.Visible)
        End Using
    End Sub

End Class
