Imports Formatting

''' <summary>Material tables and profile catalogues of NumberFormatter that the checks compare against.</summary>
Public Class NumberFormatterMaterialsTests

    <Fact>
    Public Sub AcciaioDalNomeDellaComboEGradoIgnoto()
        ' The combos write "FeB44k", the table key is "FeB 44k".
        Dim fe As NumberFormatter.IronProperties = NumberFormatter.TrovaTipoFerro("FeB44k")
        Assert.Equal(2600.0, fe.SigmaAmmissibile)
        Assert.Equal(2600.0, NumberFormatter.GetSteelData("feb 44K").DesignStrength)
        Assert.Equal(4400.0, NumberFormatter.GetIronProperties("FeB44k").Fyk)
        Assert.Equal(924.0, NumberFormatter.ProprietaFerro("Fe360").getFtkmax)
        Assert.Equal(0.0, NumberFormatter.GetSteelType("Tondino").StressLimit)
    End Sub

    <Fact>
    Public Sub CalcestruzzoGenericoCompressioneESolette()
        Dim c As NumberFormatter.ClassProperties = NumberFormatter.GetClassProperties("250", 250)
        Assert.Equal(85.0, c.AllowableStress)
        Assert.Equal(59.5, c.FcdAxial)
        Assert.Equal(76.5, c.SigmaC)
        Assert.Equal(59.5, c.SigmaCThin)
        Assert.Equal(5.33, c.Tau0)
        Assert.Equal(16.86, c.Ec)
        ' The floor window's AllowableStress is the slab-of-5-cm-or-more value.
        Dim solaio As NumberFormatter.ConcreteProperties = NumberFormatter.GetConcreteProperties("300", 0)
        Assert.Equal(87.75, solaio.AllowableStress)
        Assert.Equal(68.25, solaio.ReducedAllowableStress)
        Assert.Equal(18.29, solaio.ShearLimitMax)
        ' A class outside the table goes by its strength.
        Assert.Equal(60.0 + 50 / 4.0, NumberFormatter.GetConcreteData("C20", 200).NormalStress / 0.9, 9)
    End Sub

    <Fact>
    Public Sub ProfiliDaiDueCataloghiNelleStesseUnita()
        Dim ipn As NumberFormatter.JoistRecord = NumberFormatter.TrovaTrave("140")
        Assert.Equal(140.0, ipn.Altezza)
        Assert.Equal(81.8, ipn.ModuloResistenza)
        Assert.Equal(14.3, ipn.PesoProprio)
        Assert.Equal(66.0, NumberFormatter.TrovaTrave("140").LarghezzaTravetto)
        ' IPE 80: 0.06 kN/m is 6 daN/m, and the elastic modulus is Jy / (h/2) = 80.14 / 4.
        Dim ipe As NumberFormatter.JoistRecord = NumberFormatter.CapacitaPutrella("IPE 80")
        Assert.Equal(6.0, ipe.Peso, 9)
        Assert.Equal(20.035, ipe.Z, 9)
        Assert.Equal(80.0, ipe.Y)
        Assert.Equal(3.8, ipe.IX)
        Assert.Equal(5.2, ipe.X)
        ' Block height from the last two characters of the block text.
        Assert.Equal(20.0, NumberFormatter.GetClassHeight("T38-20"))
    End Sub

End Class
