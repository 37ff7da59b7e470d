'Segmento tra due geoPoint (per le intersezioni vale la retta che lo contiene)
Public Class geoLine
    'Distanza entro cui un punto è considerato sulla retta o coincidente con un estremo
    Private Const Tolleranza As Double = 0.000000001
    Private _A As geoPoint
    Private _B As geoPoint

    Sub New(ByVal A As geoPoint, ByVal B As geoPoint)
        _A = A
        _B = B
    End Sub

    ReadOnly Property A() As geoPoint
        Get
            Return _A
        End Get
    End Property

    ReadOnly Property B() As geoPoint
        Get
            Return _B
        End Get
    End Property

    'Intersezione tra le rette delle due linee. Found = False (e Nothing) se sono parallele o coincidenti.
    Function Intersect(ByVal Other As geoLine, ByRef Found As Boolean) As geoPoint
        Dim D1x As Double = _B.X - _A.X, D1y As Double = _B.Y - _A.Y
        Dim D2x As Double = Other.B.X - Other.A.X, D2y As Double = Other.B.Y - Other.A.Y
        Dim Det As Double = D1x * D2y - D1y * D2x
        If Det = 0 Then
            Found = False
            Return Nothing
        End If
        Dim t As Double = ((Other.A.X - _A.X) * D2y - (Other.A.Y - _A.Y) * D2x) / Det
        Found = True
        Return New geoPoint(_A.X + t * D1x, _A.Y + t * D1y)
    End Function

    'Il punto sta sul segmento, estremi compresi
    Function OnSegment(ByVal Pt As geoPoint) As Boolean
        Dim Lunghezza As Double = Math.Sqrt(_A.DotProduct(_B, _B))
        If Math.Abs(Pt.CrossProduct(_A, _B)) > Tolleranza * Lunghezza Then Return False
        Return Pt.X >= Math.Min(_A.X, _B.X) - Tolleranza And Pt.X <= Math.Max(_A.X, _B.X) + Tolleranza And _
               Pt.Y >= Math.Min(_A.Y, _B.Y) - Tolleranza And Pt.Y <= Math.Max(_A.Y, _B.Y) + Tolleranza
    End Function

    'Il punto sta sul segmento, estremi esclusi
    Function OnSegmentExclusive(ByVal Pt As geoPoint) As Boolean
        If Not OnSegment(Pt) Then Return False
        Return Math.Sqrt(Pt.DotProduct(_A, _A)) > Tolleranza And Math.Sqrt(Pt.DotProduct(_B, _B)) > Tolleranza
    End Function
End Class
