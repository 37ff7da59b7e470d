''' <summary>Rules of the calculation modules that the windows rest on.</summary>
Public Class ArrotondamentoTests

    ''' <summary>
    ''' With step 10 and no decimals the method argument sets the direction: 0 goes down (24.9 to
    ''' 20), 1 goes up and, for -21, away from zero to -30, and 2 goes to the nearer multiple with
    ''' the half going up (25 to 30, 24 to 20). A zero value or a zero step returns the value as
    ''' given (0 and 7.7).
    ''' </summary>
    <Fact>
    Public Sub DblArrotondaSegueIlMetodoScelto()
        Assert.Equal(20.0, StruttureModuloRutine.dblArrotonda(24.9, 10, 0, 0))
        Assert.Equal(30.0, StruttureModuloRutine.dblArrotonda(21, 10, 0, 1))
        Assert.Equal(30.0, StruttureModuloRutine.dblArrotonda(25, 10, 0, 2))
        Assert.Equal(20.0, StruttureModuloRutine.dblArrotonda(24, 10, 0, 2))
        Assert.Equal(-30.0, StruttureModuloRutine.dblArrotonda(-21, 10, 0, 1))
        ' With step 1 and one decimal the step counts in tenths, so 1.21 goes up to 1.3.
        Assert.Equal(1.3, StruttureModuloRutine.dblArrotonda(1.21, 1, 1, 1), 9)
        Assert.Equal(0.0, StruttureModuloRutine.dblArrotonda(0, 10))
        Assert.Equal(7.7, StruttureModuloRutine.dblArrotonda(7.7, 0))
    End Sub

End Class

Public Class MaterialiTests

    <Fact>
    Public Sub BetonDiTabellaCoincideConLaFormula()
        ' The plain key reads the table row, while the call with the strength 250 goes through the
        ' formula; the two must agree field by field to the precision given, with the elastic
        ' modulus allowed to differ by up to 100.
        Dim tabella As StruttureModuloRutine.Calcestruzzo = StruttureModuloRutine.Beton("250")
        Dim formula As StruttureModuloRutine.Calcestruzzo = StruttureModuloRutine.Beton("250.0", 250)
        Assert.Equal(tabella.TensAmmissibileGenerica, formula.TensAmmissibileGenerica, 6)
        Assert.Equal(tabella.TensAmmissibileCompressioneSemplice, formula.TensAmmissibileCompressioneSemplice, 6)
        Assert.Equal(tabella.TauB0, formula.TauB0, 2)
        Assert.InRange(formula.ModuloElastico, tabella.ModuloElastico - 100, tabella.ModuloElastico + 100)
    End Sub

    <Fact>
    Public Sub ModuloDiResistenzaDellaPutrella120()
        ' Wx = Jx / (h / 2), as in the rows above and below it: 327 / 6 = 54.5 cm3.
        Dim p As StruttureModuloRutine.Profilatario = StruttureModuloRutine.Putrella("120")
        ' Altezza holds 120 for this profile, so dividing by 20 gives the 6 of h / 2, and Wx is
        ' tied to the profile's own Jx and height rather than to a fixed number.
        Assert.Equal(p.Jx / (p.Altezza / 20), p.Wx, 1)
    End Sub

    <Fact>
    Public Sub AltezzaDelTavelloneDalleSuePrimeCifre()
        ' A new series has height 0 until a code is set. The height then comes from the leading
        ' digits only: "8" gives 8, and "06 Standard / 060" gives 6, with the leading zero dropped
        ' and the rest of the text ignored.
        Dim tavellone As New SteelCatalog.SectionCatalog.ProfileSeries
        Assert.Equal(0.0, tavellone.Altezza)
        tavellone.SetSeriesCode("8")
        Assert.Equal(8.0, tavellone.Altezza)
        tavellone.SetSeriesCode("06 Standard / 060")
        Assert.Equal(6.0, tavellone.Altezza)
    End Sub

End Class

Public Class MatriciTests

    <Fact>
    Public Sub InversaPerOriginaleDaIdentita()
        ' The determinant is 4·21 - 1·0 + 2·(-7) = 70, so the matrix has an inverse.
        Dim a(,) As Double = {{4, 1, 2}, {1, 5, 3}, {2, 3, 6}}
        ' MatriceInversa inverts its argument in place, so it gets a copy and a stays intact for
        ' the product below.
        Dim inversa(,) As Double = CType(a.Clone(), Double(,))
        Assert.True(ELST_Matrici.MatriceInversa(inversa))
        ' The 3 x 3 result is allocated by the caller; MatriceProdotto fills it and returns True.
        Dim prodotto(2, 2) As Double
        Assert.True(ELST_Matrici.MatriceProdotto(a, inversa, prodotto))
        For r As Integer = 0 To 2
            For c As Integer = 0 To 2
                Assert.Equal(If(r = c, 1.0, 0.0), prodotto(r, c), 9)
            Next
        Next
    End Sub

End Class

Public Class SezioniTests

    <Fact>
    Public Sub MomentoUltimoDiSezioneRettangolareInFlessioneSemplice()
        ' 300 x 500 mm, 1000 mm2 at 460 mm, fcd 14.17 MPa, fyd 391.3 MPa: stress block by hand
        ' x = As fyd / (0.8095 b fcd) = 113.7 mm, M = As fyd (d - 0.416 x) = 161.5 kNm.
        Dim trapezi(0, 2) As Double
        ' A single trapezoid row describes the whole 300 x 500 rectangle.
        trapezi(0, 0) = 300 : trapezi(0, 1) = 300 : trapezi(0, 2) = 500
        ' Only row 0 of the eight bar rows is used (1000 mm2 at 460 mm); the other rows stay at
        ' zero area.
        Dim armature(7, 1) As Double
        armature(0, 0) = 1000 : armature(0, 1) = 460
        Dim errore As Integer
        ' N = 0 gives simple bending. The 1% band covers the rounded factors 0.8095 and 0.416 that
        ' the hand check uses, and the error code must come back as 0.
        Dim m As Double = ELST_Modulo_SLU.Calcolo_MdiN(0, trapezi, armature, 14.17, 391.3, 1, 1, 0, 200000, Errore:=errore)
        Assert.Equal(0, errore)
        Assert.InRange(m, 161.5E6 * 0.99, 161.5E6 * 1.01)
    End Sub

    <Fact>
    Public Sub MomentoNegativoVerificatoPerIlSuoValore()
        ' The same section under a hogging moment of 100 kNm, given in the units of Calcolo_MdiN / 1000.
        Dim trapezi(0, 2) As Double
        trapezi(0, 0) = 300 : trapezi(0, 1) = 300 : trapezi(0, 2) = 500
        Dim armature(7, 1) As Double
        armature(0, 0) = 1000 : armature(0, 1) = 460
        Dim errore As Integer, ultimo As Double
        ' The result is the ultimate moment over the applied one, 161.5 / 100 = 1.615, so a
        ' hogging moment is checked by its magnitude against the same capacity.
        Dim fs As Double = ELST_Modulo_SLU.FattoreSicurezza(errore, ultimo, trapezi, armature, -100000, 0, 14.17, 391.3, 200000)
        Assert.Equal(0, errore)
        Assert.InRange(fs, 1.615 * 0.99, 1.615 * 1.01)
    End Sub

    <Fact>
    Public Sub LegameParabolaRettangoloDelCalcestruzzo()
        ' Parabola-rectangle law: at -0.001, half of the 0.002 peak strain, sigma = fcd·(1 - 0.5²)
        ' = 0.75 fcd. Beyond 0.002 it stays at -fcd, and tension carries nothing.
        Assert.Equal(-0.75 * 14.17, ELST_Modulo_SLU.SigmaC(-0.001, 14.17, 1), 9)
        Assert.Equal(-14.17, ELST_Modulo_SLU.SigmaC(-0.003, 14.17, 1))
        Assert.Equal(0.0, ELST_Modulo_SLU.SigmaC(0.001, 14.17, 1))
        ' Steel is elastic up to yield: 0.005·200000 = 1000 exceeds 391.3, so the stress is
        ' capped, while 0.001 gives 200 in the elastic range.
        Assert.Equal(391.3, ELST_Modulo_SLU.SigmaS(0.005, 391.3, 1, 200000))
        Assert.Equal(0.001 * 200000, ELST_Modulo_SLU.SigmaS(0.001, 391.3, 1, 200000), 9)
    End Sub

    <Fact>
    Public Sub SezioneDoppioTCompressaCentricamente()
        ' A 30 x 50 rectangle written as a double T, with two equal bars set symmetrically:
        ' the axial force spreads evenly over the ideal section A + n As.
        Dim dati(25) As Double, risultati(15) As Double
        ' Equal widths of 30 make the double T a plain 30 x 50 rectangle. The two 5 cm2 bars sit
        ' at 46 and 4, so the ideal area is 1500 + 15·10 = 1650.
        dati(1) = 30 : dati(2) = 30 : dati(3) = 30 : dati(4) = 50 : dati(5) = 10 : dati(6) = 10
        dati(7) = 5 : dati(8) = 46 : dati(9) = 5 : dati(10) = 4
        dati(24) = -100000
        ' gdN is shared module state. It is set to 15 for this call and restored in Finally, so
        ' other tests keep their own value.
        Dim precedente As Double = StruttureModuloRutine.gdN
        StruttureModuloRutine.gdN = 15
        Try
            ELST_Modulo_TA.PressoTensoFlessioneDoppioT(dati, risultati)
        Finally
            StruttureModuloRutine.gdN = precedente
        End Try
        ' Code 0 means the data were accepted. Both edge stresses equal -100000 / 1650, and the
        ' bar stress is n = 15 times the concrete stress.
        Assert.Equal(0.0, risultati(0))
        Assert.Equal(-1.0, risultati(1))
        Assert.Equal(-100000 / 1650.0, risultati(2), 6)
        Assert.Equal(risultati(2), risultati(3), 6)
        Assert.Equal(15 * -100000 / 1650.0, risultati(4), 6)
    End Sub

    <Fact>
    Public Sub TaglioNellaNervaturaTesaPiuStretta()
        ' 30 wide up to 40, then a rib 10 wide down to 50 holding 4 cm2 at 46; bending only (N = 1):
        ' 15 x^2 = 60 (46 - x) gives x = 11.711 in the web, and the rib carries tau = V / (10 z)
        ' with z = 46 - x / 3 = 42.096.
        Dim dati(25) As Double, risultati(15) As Double
        ' Worked value of x: n As = 15·4 = 60, so 15 x² + 60 x - 2760 = 0, x² + 4x - 184 = 0, and
        ' x = -2 + √188 = 11.711.
        dati(1) = 30 : dati(2) = 30 : dati(3) = 10 : dati(4) = 50 : dati(6) = 10
        dati(7) = 4 : dati(8) = 46
        dati(23) = 1000000 : dati(24) = 1 : dati(25) = 1000
        SectionAnalysis.BeamSectionSolver.SolveCompositeSection(dati, risultati)
        Assert.Equal(11.711, risultati(1), 3)
        ' 1000 / (10·42.096) = 2.376: the shear is taken on the 10 rib, not on the 30 web.
        Assert.Equal(1000 / (10 * 42.096), risultati(14), 3)
    End Sub

    <Fact>
    Public Sub SezioneDoppioTRifiutaDatiErrati()
        Dim dati(25) As Double, risultati(15) As Double
        ' Each wrong value gives its own nonzero code in risultati(0). The faults are cleared one
        ' at a time, so each call sees only the next one (1, then 4, then 2).
        dati(1) = 30 : dati(2) = 30 : dati(3) = 30 : dati(4) = 50 : dati(5) = 30 : dati(6) = 20
        dati(7) = 5 : dati(8) = 46
        ELST_Modulo_TA.PressoTensoFlessioneDoppioT(dati, risultati)
        Assert.Equal(1.0, risultati(0))
        dati(5) = 10 : dati(6) = 10 : dati(9) = -1
        ELST_Modulo_TA.PressoTensoFlessioneDoppioT(dati, risultati)
        Assert.Equal(4.0, risultati(0))
        dati(7) = 0 : dati(9) = 0
        ELST_Modulo_TA.PressoTensoFlessioneDoppioT(dati, risultati)
        Assert.Equal(2.0, risultati(0))
    End Sub

End Class
