Imports System.Math

'Punto del piano per geoPolygon e geoLine
Public Class geoPoint
    Implements ICloneable
    Private _X As Double
    Private _Y As Double

    'Costruttori-------------------------------------
    Sub New()
    End Sub

    Sub New(ByVal X As Double, ByVal Y As Double)
        _X = X
        _Y = Y
    End Sub

    Property X() As Double
        Get
            Return _X
        End Get
        Set(ByVal value As Double)
            _X = value
        End Set
    End Property

    Property Y() As Double
        Get
            Return _Y
        End Get
        Set(ByVal value As Double)
            _Y = value
        End Set
    End Property

    'Prodotto vettoriale (A - Me) x (B - Me): > 0 se il punto è a sinistra della retta A->B,
    '< 0 se è a destra, 0 se i tre punti sono allineati. Vale il doppio dell'area del triangolo.
    Function CrossProduct(ByVal A As geoPoint, ByVal B As geoPoint) As Double
        Return (A.X - _X) * (B.Y - _Y) - (A.Y - _Y) * (B.X - _X)
    End Function

    'Prodotto scalare (A - Me) . (B - Me): con A = B è il quadrato della distanza da A.
    Function DotProduct(ByVal A As geoPoint, ByVal B As geoPoint) As Double
        Return (A.X - _X) * (B.X - _X) + (A.Y - _Y) * (B.Y - _Y)
    End Function

    'Ruota il punto in senso orario di Degrees (gradi sessagesimali) attorno ad Axis (Nothing = origine).
    Function Rotate(ByVal Degrees As Double, Optional ByVal Axis As geoPoint = Nothing) As geoPoint
        Dim Cx As Double = 0, Cy As Double = 0
        If Axis IsNot Nothing Then
            Cx = Axis.X
            Cy = Axis.Y
        End If
        Dim Rad As Double = Degrees * PI / 180
        Dim Dx As Double = _X - Cx
        Dim Dy As Double = _Y - Cy
        Return New geoPoint(Cx + Dx * Cos(Rad) + Dy * Sin(Rad), Cy - Dx * Sin(Rad) + Dy * Cos(Rad))
    End Function

    'Interfaccia ICloneable
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New geoPoint(_X, _Y)
    End Function
End Class
