' ProfileSeries stores a code through SetSeriesCode, and both of its readers work from that one
' field. GetWeightPerSquareMetre matches the whole code against a fixed table, while Altezza
' parses only the first two characters. SectionRecord holds a label and seven numbers. Each value
' is written by its setter and returned unchanged by its getter. No value is computed from
' another, so callers must keep them consistent themselves.
Imports GARBETIA
Namespace Global.SteelCatalog
Partial Module SectionCatalog
''' <summary>
''' Maps a series code to its weight per square metre. The code is stored as given and is only read by the members
''' below.
''' </summary>
Public Class ProfileSeries
    ''' <summary>
    ''' Nothing until SetSeriesCode runs. Both readers accept that state and return 0.
    ''' </summary>
    Private _seriesCode As String

    ''' <summary>
    ''' Replaces the code for all later reads. The value is not checked against the table, so a
    ''' misspelt code only shows up as a weight of 0.
    ''' </summary>
    Public Sub SetSeriesCode(value As String)
        _seriesCode = value
    End Sub

    ''' <summary>
    ''' Any code not listed, including an unset one, returns 0. A result of 0 therefore means "not
    ''' found" rather than a real weight.
    ''' </summary>
    Public Function GetWeightPerSquareMetre() As Double
        ' Starts at 0 so that a code matching no case returns that value unchanged.
        Dim Lnet As Double = 0
        ' A case is taken only when the whole stored code equals its label. Several codes share a
        ' value, so the weight alone cannot tell you the series.
        Select Case _seriesCode
            Case "NUMVE1415N22"
                Lnet = 0.244
            Case "NUMVE1415N22CB"
                ' The literals are returned exactly as written. Several differ from a round figure
                ' only in their last digits, such as 0.37999999999999995 beside 0.38. A test for
                ' equality between two series' weights can therefore fail even when the printed
                ' figures look the same.
                Lnet = 0.24000000000000005
            Case "NUMVE1415N30"
                Lnet = 0.38
            Case "NUMVE1415N30CB"
                Lnet = 0.38
            Case "ECOVE1415N22"
                Lnet = 0.3514285714285715
            Case "ECOVE1415N22CB"
                Lnet = 0.37999999999999995
            Case "ECOVE1415N30"
                Lnet = 0.37777777777777777
            Case "ECOVE1415N30CB"
                Lnet = 0.38
            Case "ECOPLUSVE1415N22"
                Lnet = 0.38363636363636366
            Case "ECOPLUSVE1415N22CB"
                Lnet = 0.38
            Case "ECOPLUSVE1415N30"
                Lnet = 0.38
            Case "ECOPLUSVE1415N30CB"
                Lnet = 0.38000000000000006
            Case "NOVAVE1415N15"
                Lnet = 0.37999999999999995
            Case "NOVAVE1415N30"
                Lnet = 0.37999999999999995
            Case "NOVAVE1415N30CB"
                Lnet = 0.37777777777777777
            Case "SINGLEVE1415N15"
                Lnet = 0.38
            Case "SINGLEVE1415N30"
                Lnet = 0.38363636363636366
            Case "UNIVE1415N15"
                Lnet = 0.44799999999999995
            Case "UNIVE1415N22"
                Lnet = 0.4600000000000001
            Case "UNIVE1415N30"
                Lnet = 0.45999999999999996
            Case "UNIVE1415N30CB"
                Lnet = 0.45999999999999996
            Case "TOPVE1415N15"
                Lnet = 0.46
            Case "TOPVE1415N22"
                Lnet = 0.45818181818181813
            Case "TOPVE1415N22CB"
                Lnet = 0.4600000000000001
            Case "TOPVE1415N30"
                Lnet = 0.45999999999999996
            Case "TOPVE1415N30CB"
                Lnet = 0.46
            Case "FUSELLOVE1415N15"
                Lnet = 0.46
            Case "FUSELLOVE1415N22"
                Lnet = 0.4363636363636363
            Case "FUSELLOVE1415N30"
                Lnet = 0.48960000000000004
            Case "FUSELLOVE1415N30CB"
                Lnet = 0.49
            Case "WHITE900STANDARDVE1415SF15"
                Lnet = 0.49
            Case "WHITE900STANDARDVE1415SF30"
                Lnet = 0.4888888888888889
            Case "WHITE900STANDARDVE1415N15"
                Lnet = 0.49
            Case "WHITE900STANDARDVE1415N18"
                Lnet = 0.4909090909090909
            Case "WHITE900STANDARDVE1415N20"
                Lnet = 0.49076923076923074
            Case "WHITE900STANDARDVE1415N22"
                Lnet = 0.49142857142857144
            Case "WHITE900STANDARDVE1415N30"
                Lnet = 0.49066666666666664
            Case "WHITE900STANDARDVE1415N30CB"
                Lnet = 0.49
            Case "WHITE900STANDARDVE1415SF30CB"
                Lnet = 0.4888888888888889
            Case "WHITE900STANDARDVE1415B30CB"
                Lnet = 0.49
            Case "WHITE900STANDARDVE1415B18"
                Lnet = 0.4909090909090909
        End Select
        Return Lnet
    End Function

    ''' <summary>
    ''' Only the first two characters are used. Val reads leading digits and stops at the first
    ''' letter. Every listed code begins with letters: for "NUMVE1415N22" the first two characters
    ''' are "NU", which gives 0. A code beginning "15" would give 15.
    ''' </summary>
    Public ReadOnly Property Altezza As Double
        Get
            ' An unset or one-character code is read as it stands, so an unset code gives 0.
            Return Val(Left(Me._seriesCode, 2))
        End Get
    End Property
End Class

''' <summary>
''' Every getter returns the last value passed to its setter. If the setter was never called, it
''' returns the type's default: Nothing for the label and 0 for each number.
''' </summary>
Public Class SectionRecord
    Private _label As String
    Private _width As Double
    Private _height As Double
    Private _depth As Double
    Private _thickness As Double
    Private _radius As Double
    Private _perimeter As Double
    Private _ratio As Double

    Public Function GetLabel() As String
        Return _label
    End Function

    Public Sub SetLabel(value As String)
        _label = value
    End Sub

    Public Function GetWidth() As Double
        Return _width
    End Function

    ''' <summary>
    ''' No range check is made. Negative values, zero and NaN are all kept as given.
    ''' </summary>
    Public Sub SetWidth(value As Double)
        _width = value
    End Sub

    Public Function GetHeight() As Double
        Return _height
    End Function

    Public Sub SetHeight(value As Double)
        _height = value
    End Sub

    Public Function GetDepth() As Double
        Return _depth
    End Function

    Public Sub SetDepth(value As Double)
        _depth = value
    End Sub

    Public Function GetThickness() As Double
        Return _thickness
    End Function

    Public Sub SetThickness(value As Double)
        _thickness = value
    End Sub

    Public Function GetRadius() As Double
        Return _radius
    End Function

    Public Sub SetRadius(value As Double)
        _radius = value
    End Sub

    Public Function GetPerimeter() As Double
        Return _perimeter
    End Function

    ''' <summary>
    ''' Independent of the width, height and radius fields. Changing any of those does not update
    ''' this value.
    ''' </summary>
    Public Sub SetPerimeter(value As Double)
        _perimeter = value
    End Sub

    Public Function GetRatio() As Double
        Return _ratio
    End Function

    ''' <summary>
    ''' Stored as passed in. Nothing here derives it from the other fields, so it can disagree with
    ''' them.
    ''' </summary>
    Public Sub SetRatio(value As Double)
        _ratio = value
    End Sub
End Class

End Module
End Namespace
