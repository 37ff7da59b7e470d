Imports System.Globalization
Imports System.Threading
Imports Formatting

''' <summary>Rounding, number text and extreme values as the windows call them through NumberFormatter.</summary>
Public Class NumberFormatterNumericTests

    <Fact>
    Public Sub ArrotondamentoAlPassoEAiDecimali()
        ' passo in cm (GDL_Tronca) e in m (GDL_Arrotonda), per eccesso ai 5 cm
        Assert.Equal(100.0, NumberFormatter.RoundUp(97.74, 5, NumberFormatter.EnumGDL.GDL_Tronca, 1))
        ' GDL_Tronca takes the step in cm, so 97.74 goes up to 100; GDL_Arrotonda takes it in m,
        ' so 0.888 goes up to 0.90.
        Assert.Equal(0.9, NumberFormatter.RoundUp(0.888, 5, NumberFormatter.EnumGDL.GDL_Arrotonda, 1), 9)
        ' The plain value 2 in place of an EnumGDL member also works in metres: 1.21 goes to the
        ' next 0.05, 1.25.
        Assert.Equal(1.25, NumberFormatter.RoundUp(1.21, 5, 2, 1), 9)
        ' carico al 5 superiore; (x, decimali) e (x, decimali, "") ai decimali
        Assert.Equal(325.0, NumberFormatter.RoundValue(321.2, 5, 0, 1))
        Dim precedente As CultureInfo = Thread.CurrentThread.CurrentCulture
        ' These forms run under it-IT, and the previous culture is restored in Finally so later
        ' tests keep their own.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Try
            Assert.Equal(2.35, NumberFormatter.RoundValue(2.3456, 2, ""), 9)
            Assert.Equal(1234.57, NumberFormatter.RoundValue(1234.5678, 2), 9)
            Assert.Equal(0.0123, NumberFormatter.Arrotonda_Allo_STEP(0.012345, 4, ""), 9)
        Finally
            Thread.CurrentThread.CurrentCulture = precedente
        End Try
    End Sub

    <Fact>
    Public Sub NumeroInTestoConIDecimaliRichiesti()
        Dim precedente As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Try
            ' Negative decimals still give two decimals with thousands grouping. FormatValue drops
            ' trailing zeros (2 with 3 decimals gives "2"), while NUMERO20 keeps them ("2,500").
            Assert.Equal("1.234,50", NumberFormatter.FormatValue(1234.5, -2))
            Assert.Equal("2", NumberFormatter.FormatValue(2, 3))
            Assert.Equal("2,500", NumberFormatter.NUMERO20(2.5, 3))
            Assert.Equal("0,40", NumberFormatter.troncaDecDXaSX(0.4, -2))
        Finally
            Thread.CurrentThread.CurrentCulture = precedente
        End Try
    End Sub

    <Fact>
    Public Sub InviluppiEValoriEstremi()
        Dim riga() As Double = {99, 3, -7, 5, 0}
        Dim massimo, minimo As Double
        Dim pMax, pMin As Short
        ' inviluppo delle combinazioni 1..3: l'indice 0 non conta
        NumberFormatter.GetEnvelope(riga, 3, massimo, minimo, pMax, pMin)
        Assert.Equal(5.0, massimo) : Assert.Equal(-7.0, minimo)
        Assert.Equal(3S, pMax) : Assert.Equal(2S, pMin)
        ' forma con PrimoTermineValido: True conta anche l'indice 0
        NumberFormatter.FindExtremes(riga, massimo, 0, 0, 0, True)
        Assert.Equal(99.0, massimo)
        NumberFormatter.FindExtremes(riga, massimo, 0, 0, 0, False)
        Assert.Equal(5.0, massimo)
        ' tensioni alle ordinate estreme, ordinate nulle escluse
        Dim ordinate() As Double = {0, 4, 0, 36, 20}
        Dim tensioni() As Double = {0, -120, 0, 80, 10}
        Dim superiore, inferiore As Double
        ' Entries with ordinate 0 are skipped. The top value is the stress at the smallest
        ' ordinate (4 gives -120), and the bottom value is the stress at the largest (36 gives
        ' 80).
        NumberFormatter.ExtremeValues(ordinate, tensioni, superiore, inferiore)
        Assert.Equal(-120.0, superiore) : Assert.Equal(80.0, inferiore)
        ' Zeros are skipped: MinValue gives 3, and MinNonZero over indices 1 to 4 gives 8 rather
        ' than 0. MaxAbsValue returns the magnitude, 12, not -12.
        Assert.Equal(3.0, NumberFormatter.MinValue({0, 0, 3, 8, 0}, 0, 0))
        Assert.Equal(8.0, NumberFormatter.MinNonZero({2, 0, 9, 8, 0}, 1, 4))
        Assert.Equal(12.0, NumberFormatter.MaxAbsValue({3, -12, 7}))
    End Sub

End Class
