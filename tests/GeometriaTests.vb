''' <summary>Rules of geoPolygon (with geoPoint and geoLine) that the section windows rest on.</summary>
Public Class GeometriaTests

    Private Shared Function Poligono(ParamArray xy() As Double) As geoPolygon
        Dim punti((xy.Length \ 2) - 1) As geoPoint
        For i As Integer = 0 To punti.Length - 1
            punti(i) = New geoPoint(xy(2 * i), xy(2 * i + 1))
        Next
        Return New geoPolygon(punti)
    End Function

    ' Sezione a L percorsa in senso orario: rettangolo 1x2 più quadrato 1x1 a destra in basso.
    Private Shared Function SezioneL() As geoPolygon
        Return Poligono(0, 0, 0, 2, 1, 2, 1, 1, 2, 1, 2, 0)
    End Function

    <Fact>
    Public Sub PoligonoIntrecciatoNonESempliceEHaAreaNulla()
        Dim farfalla As geoPolygon = Poligono(0, 0, 2, 2, 2, 0, 0, 2)
        Assert.False(farfalla.IsSimple())
        Assert.False(farfalla.IsConvex())
        Assert.Equal(0.0, farfalla.Area())
        Assert.True(SezioneL().IsSimple())
    End Sub

    <Fact>
    Public Sub PuntoNelPoligonoConcavoEConvesso()
        Dim s As geoPolygon = SezioneL()
        Assert.True(s.PtInPolygon(New geoPoint(0.5, 1.5)))
        Assert.True(s.PtInPolygon(New geoPoint(1.5, 0.5)))
        Assert.False(s.PtInPolygon(New geoPoint(1.5, 1.5)))
        Assert.False(s.PtInPolygon(New geoPoint(-1, 0.5)))
        ' Sul bordo: dentro solo con OnBorder.
        Assert.True(s.PtInPolygon(New geoPoint(1, 1.5), True))
        Assert.False(s.PtInPolygon(New geoPoint(1, 1.5), False))

        Dim quadrato As geoPolygon = Poligono(0, 0, 0, 2, 2, 2, 2, 0)
        Assert.True(quadrato.IsConvex())
        Assert.True(quadrato.PtInPolygon(New geoPoint(1, 1)))
        Assert.False(quadrato.PtInPolygon(New geoPoint(3, 1)))
        Assert.True(quadrato.PtInPolygon(New geoPoint(2, 1), True))
        Assert.False(quadrato.PtInPolygon(New geoPoint(2, 1), False))

        ' Il raggio da (1, 2) tocca la punta (4, 2) del lato verticale e attraversa un solo lato.
        Dim punta As geoPolygon = Poligono(0, 0, 4, 0, 4, 2, 3, 1, 2, 4, 0, 4)
        Assert.True(punta.PtInPolygon(New geoPoint(1, 2)))
    End Sub

    <Fact>
    Public Sub BaricentroInEntrambiIVersi()
        ' Rettangolo 1x2 con baricentro (0.5, 1) più quadrato con (1.5, 0.5): G = (5/6, 5/6).
        For Each s In {SezioneL(), Poligono(2, 0, 2, 1, 1, 1, 1, 2, 0, 2, 0, 0)}
            Assert.Equal(5 / 6, s.Baricentro.X, 9)
            Assert.Equal(5 / 6, s.Baricentro.Y, 9)
        Next
    End Sub

End Class
