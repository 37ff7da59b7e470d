''' <summary>Resources of the program (Localization) as they load under Mono.</summary>
Public Class RisorseTests

    <Fact>
    Public Sub EsempiDiSezioneCoerentiTraDatiEDisegno()
        ' ELST_2_VerSezT: each example type is also the key of its drawing.
        Assert.Equal(Localization.getString("ST_Dis1"), Localization.getString("ST_PosEsempio1"))
        Assert.Equal(Localization.getString("ST_Dis6"), Localization.getString("ST_PosEsempio2"))
        Assert.Equal(Localization.getString("ST_Dis7"), Localization.getString("ST_PosEsempio3"))
        ' The example bars are read by the bars box as n F diameter groups.
        Dim ferri As New FerriBox.ferribox()
        For Each chiave As String In {"ST_Default", "ST_12", "ST_12a", "ST_60", "ST_PosEsempio1b", "ST_PosEsempio2a", "ST_PosEsempio3a", "ST_PosEsempio3c"}
            ferri.Testo = Localization.getString(chiave)
            Assert.True(ferri.Area > 0, chiave)
        Next
    End Sub

End Class
