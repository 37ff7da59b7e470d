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
    Public Sub AreaEBaricentroDiUnaSezioneOraria()
        Dim s As geoPolygon = SezioneL()
        Assert.Equal(3.0, s.Area(), 9)
        Assert.Equal(-3.0, s.AreaConSegno(), 9)
        Dim g As geoPoint = s.Baricentro()
        Assert.Equal(5.0 / 6.0, g.X, 9)
        Assert.Equal(5.0 / 6.0, g.Y, 9)
        ' In senso antiorario l'area con segno diventa positiva (ELST_2_VerSezQ la rifiuta).
        Assert.Equal(3.0, Poligono(2, 0, 2, 1, 1, 1, 1, 2, 0, 2, 0, 0).AreaConSegno(), 9)
    End Sub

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
    End Sub

    <Fact>
    Public Sub InviluppoConvessoTogliePuntiRientranti()
        Dim s As geoPolygon = SezioneL()
        Assert.False(s.IsConvex())
        Dim inviluppo As geoPolygon = s.ConvexHull()
        Assert.Equal(5, inviluppo.PointCount())
        Assert.True(inviluppo.IsConvex())
        Assert.Equal(3.5, inviluppo.Area(), 9)
        For i As Integer = 0 To inviluppo.PointCount() - 1
            Assert.False(inviluppo.GetPoint(i).X = 1 And inviluppo.GetPoint(i).Y = 1)
        Next
    End Sub

    <Fact>
    Public Sub SovrapposizioneDiDueQuadratiDaiPuntiDIntersezione()
        Dim a As geoPolygon = Poligono(0, 0, 0, 2, 2, 2, 2, 0)
        Dim b As geoPolygon = Poligono(1, 1, 1, 3, 3, 3, 3, 1)
        Dim comune As geoPolygon = a.Overlap(b)
        Assert.Equal(1.0, comune.Area(), 9)
        Assert.Equal(4, comune.PointCount())
        Assert.True(comune.PtInPolygon(New geoPoint(1.5, 1.5), False))
        ' Poligoni lontani: nessun punto in comune.
        Assert.Equal(0, a.Overlap(b.OffsetX(10)).PointCount())
    End Sub

End Class
