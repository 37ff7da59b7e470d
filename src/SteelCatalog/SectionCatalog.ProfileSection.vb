' Looks up fixed section properties by an exact designation string. SetDesignation stores the key,
' and each getter then runs its own Select Case over the same set of 37 keys, so SetDesignation
' has to be called before any getter. A key missing from a table gives 0 from every lookup except
' Peso, which gives 1. Altezza works differently: it parses the last three characters of the key
' as a number, so it does not need the key to be listed. GetRelativeRatio combines area, web
' thickness and Altezza into one figure.
Imports GARBETIA
Namespace Global.SteelCatalog
Partial Module SectionCatalog
Public Class ProfileSection
    ''' <summary>
    ''' This is the single lookup key shared by every member. It is Nothing until SetDesignation
    ''' runs, and nothing here checks it against the listed keys.
    ''' </summary>
    Private _designation As String

    ''' <summary>
    ''' Stores the value as given, with no trimming or validation. A later call replaces the key for
    ''' every lookup that follows.
    ''' </summary>
    Public Sub SetDesignation(value As String)
        _designation = value
    End Sub

    ''' <summary>
    ''' The default is 1, not 0. An unlisted or unset designation therefore yields 1 here, while the
    ''' other table lookups yield 0. No listed key maps to exactly 1, so a result of 1 means no key
    ''' matched.
    ''' </summary>
    Public ReadOnly Property Peso As Double
        Get
            Dim pesoValue As Double = 1
            ' A value is set only when the whole stored string equals a case label. A designation
            ' with surrounding spaces or an extra prefix falls through, and the default is
            ' returned. For example, "426" gives 0.479.
            Select Case _designation
                Case "406" : pesoValue = 0.0594
                Case "408" : pesoValue = 0.0834
                Case "410" : pesoValue = 0.111
                Case "412" : pesoValue = 0.143
                Case "414" : pesoValue = 0.179
                Case "416" : pesoValue = 0.219
                Case "418" : pesoValue = 0.262
                Case "420" : pesoValue = 0.311
                Case "422" : pesoValue = 0.362
                Case "424" : pesoValue = 0.419
                Case "426" : pesoValue = 0.479
                Case "428" : pesoValue = 0.542
                Case "430" : pesoValue = 0.61
                Case "432" : pesoValue = 0.68
                Case "434" : pesoValue = 0.761
                Case "436" : pesoValue = 0.84
                Case "438" : pesoValue = 0.924
                Case "440" : pesoValue = 1.15
                Case "450" : pesoValue = 1.41
                Case "506" : pesoValue = 0.06
                Case "508" : pesoValue = 0.081
                Case "510" : pesoValue = 0.104
                Case "512" : pesoValue = 0.129
                Case "514" : pesoValue = 0.158
                Case "516" : pesoValue = 0.188
                Case "518" : pesoValue = 0.224
                Case "520" : pesoValue = 0.262
                Case "522" : pesoValue = 0.307
                Case "524" : pesoValue = 0.361
                Case "526" : pesoValue = 0.422
                Case "528" : pesoValue = 0.491
                Case "530" : pesoValue = 0.571
                Case "532" : pesoValue = 0.663
                Case "534" : pesoValue = 0.776
                Case "536" : pesoValue = 0.907
                Case "538" : pesoValue = 1.06
                Case "540" : pesoValue = 1.22
            End Select
            Return pesoValue
        End Get
    End Property

    ''' <summary>
    ''' Unlisted or unset keys return 0. For "440" the result is 24.3, and for "506" it is 5.2.
    ''' </summary>
    Public Function GetFlangeThickness() As Double
        Dim fb_cm As Double = 0
        Select Case _designation
            Case "406" : fb_cm = 5.9
            Case "408" : fb_cm = 6.8
            Case "410" : fb_cm = 7.7
            Case "412" : fb_cm = 8.6
            Case "414" : fb_cm = 9.5
            Case "416" : fb_cm = 10.4
            Case "418" : fb_cm = 11.3
            Case "420" : fb_cm = 12.2
            Case "422" : fb_cm = 13.1
            Case "424" : fb_cm = 14.1
            Case "426" : fb_cm = 15.2
            Case "428" : fb_cm = 16.2
            Case "430" : fb_cm = 17.3
            Case "432" : fb_cm = 18.3
            Case "434" : fb_cm = 19.5
            Case "436" : fb_cm = 20.5
            Case "438" : fb_cm = 21.6
            Case "440" : fb_cm = 24.3
            Case "450" : fb_cm = 27.3
            Case "506" : fb_cm = 5.2
            Case "508" : fb_cm = 5.7
            Case "510" : fb_cm = 6.3
            Case "512" : fb_cm = 6.9
            Case "514" : fb_cm = 7.4
            Case "516" : fb_cm = 8.0
            Case "518" : fb_cm = 8.5
            Case "520" : fb_cm = 9.2
            Case "522" : fb_cm = 9.8
            Case "524" : fb_cm = 10.2
            Case "526" : fb_cm = 10.7
            Case "528" : fb_cm = 11.5
            Case "530" : fb_cm = 12.7
            Case "532" : fb_cm = 13.5
            Case "534" : fb_cm = 14.6
            Case "536" : fb_cm = 16.0
            Case "538" : fb_cm = 17.2
            Case "540" : fb_cm = 19.0
        End Select
        Return fb_cm
    End Function

    ''' <summary>
    ''' GetRelativeRatio uses this value as part of its divisor. An unlisted key gives 0 here, which
    ''' leaves that divisor at 0. For "410" the result is 5.1.
    ''' </summary>
    Public Function GetWebThickness() As Double
        Dim fb As Double = 0
        Select Case _designation
            Case "406" : fb = 3.9
            Case "408" : fb = 4.5
            Case "410" : fb = 5.1
            Case "412" : fb = 5.7
            Case "414" : fb = 6.3
            Case "416" : fb = 6.9
            Case "418" : fb = 7.5
            Case "420" : fb = 8.1
            Case "422" : fb = 8.7
            Case "424" : fb = 9.4
            Case "426" : fb = 10.1
            Case "428" : fb = 10.8
            Case "430" : fb = 11.5
            Case "432" : fb = 12.2
            Case "434" : fb = 13.0
            Case "436" : fb = 13.7
            Case "438" : fb = 14.4
            Case "440" : fb = 16.2
            Case "450" : fb = 18.0
            Case "506" : fb = 3.8
            Case "508" : fb = 4.1
            Case "510" : fb = 4.4
            Case "512" : fb = 4.7
            Case "514" : fb = 5.0
            Case "516" : fb = 5.3
            Case "518" : fb = 5.6
            Case "520" : fb = 5.9
            Case "522" : fb = 6.2
            Case "524" : fb = 6.6
            Case "526" : fb = 7.1
            Case "528" : fb = 7.5
            Case "530" : fb = 8.0
            Case "532" : fb = 8.6
            Case "534" : fb = 9.4
            Case "536" : fb = 10.2
            Case "538" : fb = 11.1
            Case "540" : fb = 12.0
        End Select
        Return fb
    End Function

    ''' <summary>
    ''' Unlike the table lookups, this accepts keys that are not listed: "999" gives 999. A key
    ''' longer than three characters is read only by its tail, so "X406" also gives 406.
    ''' </summary>
    Public ReadOnly Property Altezza As Double
        Get
            ' Throws NullReferenceException when the designation is Nothing. Throws
            ' ArgumentOutOfRangeException from Substring when the designation is shorter than
            ' three characters, because the start index becomes negative. Val stops at the first
            ' character it cannot read as part of a number, so a tail such as "4A6" gives 4.
            Return Val(Me._designation.Substring(Me._designation.Length - 3, 3))
        End Get
    End Property

    ''' <summary>
    ''' Unlisted keys return 0. Within each group of keys (those starting "4" and those starting
    ''' "5"), the listed values rise as the key rises. For example, "420" gives 3060 and "520" gives
    ''' 2772.
    ''' </summary>
    Public Function GetInertia() As Double
        Dim gc As Double = 0
        Select Case _designation
            Case "406" : gc = 77.8
            Case "408" : gc = 171.0
            Case "410" : gc = 328.0
            Case "412" : gc = 573.0
            Case "414" : gc = 935.0
            Case "416" : gc = 1450
            Case "418" : gc = 2140
            Case "420" : gc = 3060
            Case "422" : gc = 4250
            Case "424" : gc = 5740
            Case "426" : gc = 7590
            Case "428" : gc = 9800
            Case "430" : gc = 12510
            Case "432" : gc = 15700
            Case "434" : gc = 19610
            Case "436" : gc = 24010
            Case "438" : gc = 29210
            Case "440" : gc = 45850
            Case "450" : gc = 68740
            Case "506" : gc = 80.14
            Case "508" : gc = 171.0
            Case "510" : gc = 317.8
            Case "512" : gc = 541.2
            Case "514" : gc = 869.3
            Case "516" : gc = 1317
            Case "518" : gc = 1943
            Case "520" : gc = 2772
            Case "522" : gc = 3892
            Case "524" : gc = 5790
            Case "526" : gc = 8356
            Case "528" : gc = 11770
            Case "530" : gc = 16270
            Case "532" : gc = 23130
            Case "534" : gc = 33740
            Case "536" : gc = 48200
            Case "538" : gc = 67120
            Case "540" : gc = 92080
        End Select
        Return gc
    End Function

    ''' <summary>
    ''' Unlisted keys return 0. For "432" the result is 1080, and for "532" it is 1307.
    ''' </summary>
    Public Function GetPlasticModulus() As Double
        Dim Hg As Double = 0
        Select Case _designation
            Case "406" : Hg = 22.8
            Case "408" : Hg = 39.8
            Case "410" : Hg = 63.6
            Case "412" : Hg = 95.4
            Case "414" : Hg = 136
            Case "416" : Hg = 187
            Case "418" : Hg = 250
            Case "420" : Hg = 324
            Case "422" : Hg = 412
            Case "424" : Hg = 514
            Case "426" : Hg = 632
            Case "428" : Hg = 762
            Case "430" : Hg = 914
            Case "432" : Hg = 1080
            Case "434" : Hg = 1276
            Case "436" : Hg = 1482
            Case "438" : Hg = 1714
            Case "440" : Hg = 2400
            Case "450" : Hg = 3240
            Case "506" : Hg = 23.22
            Case "508" : Hg = 39.41
            Case "510" : Hg = 60.73
            Case "512" : Hg = 88.34
            Case "514" : Hg = 123.9
            Case "516" : Hg = 168.4
            Case "518" : Hg = 220.6
            Case "520" : Hg = 285.4
            Case "522" : Hg = 366.6
            Case "524" : Hg = 484
            Case "526" : Hg = 628.4
            Case "528" : Hg = 804.3
            Case "530" : Hg = 1019
            Case "532" : Hg = 1307
            Case "534" : Hg = 1702
            Case "536" : Hg = 2194
            Case "538" : Hg = 2787
            Case "540" : Hg = 3512
        End Select
        Return Hg
    End Function

    ''' <summary>
    ''' GetRelativeRatio uses this as its numerator. An unlisted key returns 0. For "450" the result
    ''' is 179.
    ''' </summary>
    Public Function GetArea() As Double
        Dim VhOkk As Double = 0
        Select Case _designation
            Case "406" : VhOkk = 7.58
            Case "408" : VhOkk = 10.6
            Case "410" : VhOkk = 14.2
            Case "412" : VhOkk = 18.3
            Case "414" : VhOkk = 22.8
            Case "416" : VhOkk = 27.9
            Case "418" : VhOkk = 33.4
            Case "420" : VhOkk = 39.5
            Case "422" : VhOkk = 46.1
            Case "424" : VhOkk = 53.3
            Case "426" : VhOkk = 61
            Case "428" : VhOkk = 69
            Case "430" : VhOkk = 77.7
            Case "432" : VhOkk = 86.7
            Case "434" : VhOkk = 97
            Case "436" : VhOkk = 107
            Case "438" : VhOkk = 118
            Case "440" : VhOkk = 147
            Case "450" : VhOkk = 179
            Case "506" : VhOkk = 7.64
            Case "508" : VhOkk = 10.32
            Case "510" : VhOkk = 13.21
            Case "512" : VhOkk = 16.43
            Case "514" : VhOkk = 20.09
            Case "516" : VhOkk = 23.95
            Case "518" : VhOkk = 28.48
            Case "520" : VhOkk = 33.37
            Case "522" : VhOkk = 39.12
            Case "524" : VhOkk = 45.95
            Case "526" : VhOkk = 53.61
            Case "528" : VhOkk = 62.61
            Case "530" : VhOkk = 72.73
            Case "532" : VhOkk = 84.46
            Case "534" : VhOkk = 98.82
            Case "536" : VhOkk = 115.5
            Case "538" : VhOkk = 134.4
            Case "540" : VhOkk = 156
        End Select
        Return VhOkk
    End Function

    ''' <summary>
    ''' Unlisted keys return 0. For "412" the result is 8.65, and for "512" it is 7.64.
    ''' </summary>
    Public Function GetShearArea() As Double
        Dim Hf As Double = 0
        Select Case _designation
            Case "406" : Hf = 3.41
            Case "408" : Hf = 4.85
            Case "410" : Hf = 6.63
            Case "412" : Hf = 8.65
            Case "414" : Hf = 10.83
            Case "416" : Hf = 13.35
            Case "418" : Hf = 16.03
            Case "420" : Hf = 19.06
            Case "422" : Hf = 22.33
            Case "424" : Hf = 26.08
            Case "426" : Hf = 30.19
            Case "428" : Hf = 34.58
            Case "430" : Hf = 39.26
            Case "432" : Hf = 44.27
            Case "434" : Hf = 49.9
            Case "436" : Hf = 55.55
            Case "438" : Hf = 61.69
            Case "440" : Hf = 77.79
            Case "450" : Hf = 95.6
            Case "506" : Hf = 3.58
            Case "508" : Hf = 5.08
            Case "510" : Hf = 6.31
            Case "512" : Hf = 7.64
            Case "514" : Hf = 9.66
            Case "516" : Hf = 11.25
            Case "518" : Hf = 14.0
            Case "520" : Hf = 15.88
            Case "522" : Hf = 19.14
            Case "524" : Hf = 22.14
            Case "526" : Hf = 25.68
            Case "528" : Hf = 30.81
            Case "530" : Hf = 35.14
            Case "532" : Hf = 42.69
            Case "534" : Hf = 50.85
            Case "536" : Hf = 59.87
            Case "538" : Hf = 72.34
            Case "540" : Hf = 83.78
        End Select
        Return Hf
    End Function

    ''' <summary>
    ''' Unlisted keys return 0. For "424" the result is 113, and for "524" it is 135.
    ''' </summary>
    Public Function GetFlangeWidth() As Double
        Dim L5 As Double = 0
        Select Case _designation
            Case "406" : L5 = 42
            Case "408" : L5 = 50
            Case "410" : L5 = 58
            Case "412" : L5 = 66
            Case "414" : L5 = 74
            Case "416" : L5 = 82
            Case "418" : L5 = 90
            Case "420" : L5 = 98
            Case "422" : L5 = 106
            Case "424" : L5 = 113
            Case "426" : L5 = 119
            Case "428" : L5 = 125
            Case "430" : L5 = 131
            Case "432" : L5 = 137
            Case "434" : L5 = 143
            Case "436" : L5 = 149
            Case "438" : L5 = 155
            Case "440" : L5 = 170
            Case "450" : L5 = 185
            Case "506" : L5 = 46
            Case "508" : L5 = 55
            Case "510" : L5 = 64
            Case "512" : L5 = 73
            Case "514" : L5 = 82
            Case "516" : L5 = 91
            Case "518" : L5 = 100
            Case "520" : L5 = 110
            Case "522" : L5 = 120
            Case "524" : L5 = 135
            Case "526" : L5 = 150
            Case "528" : L5 = 160
            Case "530" : L5 = 170
            Case "532" : L5 = 180
            Case "534" : L5 = 190
            Case "536" : L5 = 200
            Case "538" : L5 = 210
            Case "540" : L5 = 220
        End Select
        Return L5
    End Function

    ''' <summary>
    ''' Area times 100, divided by web thickness times Altezza. For "406": 7.58 * 100 / (3.9 * 406) =
    ''' 758 / 1583.4 ≈ 0.479.
    ''' </summary>
    Public Function GetRelativeRatio() As Double
        ' Operands are evaluated left to right: area, then web thickness, then Altezza. Altezza's
        ' exceptions for a Nothing or too-short key are raised before any division takes place.
        ' For a key of three or more characters that matches no case, area and web thickness are
        ' both 0. The expression is then 0 / 0, which gives NaN for Double rather than raising an
        ' error.
        Return GetArea() * 100 / (GetWebThickness() * Me.Altezza)
    End Function

End Class

End Module
End Namespace
