' Sets pass/fail indicators on a steel-beam form and computes a resisting moment, a resisting
' shear and a vibration period from a catalog profile section. UpdateIndicators compares pairs of
' values held in the form's boxes and colours two result labels blue, green or red. The two
' resistance functions each build a ProfileSection from a designation string and multiply one of
' its properties by a yield strength chosen from the grade text. CalculatePeriod reads the profile
' from the cboPutrella text and gets its coefficient from InterpolateCoefficient.
Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits Form

    Private Sub UpdateIndicators()
        ' FLESSIONE RETTA S.L.E.
        If ValueBox03.Valore = 0 AndAlso GetMomentoMaxBox().Valore = 0 Then
            GetResultLabel().BackColor = Color.Blue
            GetResultLabel().ForeColor = Color.White
            GetResultLabel().Text = "SEZIONE NON REAGENTE"
        ElseIf (Math.Abs(MaxShearDemandS.Valore) <= Math.Abs(MaxShearResistantS.Valore)) _
            AndAlso (ValueBox03.Valore <= ValueBox02.Valore) _
            AndAlso (ValueBox07.Valore <= ValueBox06.Valore) _
            AndAlso (Math.Abs(MaxMomentDemandS.Valore) <= Math.Abs(MaxMomentResistantS.Valore)) _
            AndAlso (Math.Abs(GetMomentoMaxBox().Valore) <= Math.Abs(ValueBox01.Valore)) _
            AndAlso (Math.Abs(ValueBox04.Valore) <= Math.Abs(ValueBox05.Valore)) Then
            ' Reached only when all six comparisons hold; the moment and shear pairs compare
            ' absolute values, while the ValueBox03 and ValueBox07 pairs are compared with their
            ' signs.
            GetResultLabel().BackColor = Color.PaleGreen
            GetResultLabel().ForeColor = Color.Black
            GetResultLabel().Text = "VERIFICATO"
        Else
            ' Any single failing comparison lands here.
            GetResultLabel().BackColor = Color.Tomato
            GetResultLabel().ForeColor = Color.Yellow
            GetResultLabel().Text = "NON VERIFICATO"
        End If

        ' The second label follows the same three-way pattern over the N boxes, with every
        ' comparison signed.
        If GetBoxN10().Valore = 0 AndAlso GetBoxN9().Valore = 0 Then
            GetLabel1().BackColor = Color.Blue
            GetLabel1().ForeColor = Color.White
            GetLabel1().Text = "SEZIONE NON REAGENTE"
        ElseIf (GetBoxN2().Valore <= GetBoxN3().Valore) _
            AndAlso (GetBoxN1().Valore <= GetBoxN4().Valore) _
            AndAlso (GetBoxN10().Valore <= GetBoxN11().Valore) _
            AndAlso (GetBoxN9().Valore <= GetBoxN12().Valore) _
            AndAlso (GetBoxN6().Valore <= GetBoxN7().Valore) _
            AndAlso (GetBoxN5().Valore <= GetBoxN8().Valore) Then
            GetLabel1().BackColor = Color.PaleGreen
            GetLabel1().ForeColor = Color.Black
            GetLabel1().Text = "VERIFICATO"
        Else
            GetLabel1().BackColor = Color.Tomato
            GetLabel1().ForeColor = Color.Yellow
            GetLabel1().Text = "NON VERIFICATO"
        End If
    End Sub

    ''' <summary>
    ''' Returns zero for an unlisted grade, since the yield strength stays zero.
    ''' </summary>
    Private Function ComputeResistingMoment(ByVal e As String, ByVal o As String) As Double
        Dim section As New SteelCatalog.SectionCatalog.ProfileSection
        Call section.SetDesignation(e)

        Dim yieldStrength As Double
        ' A grade string not listed here leaves the yield strength at zero, and the result is
        ' then zero. This table is repeated in ComputeResistingShear, and the two must be kept
        ' the same.
        Select Case o
            Case "Fe B 38k" : yieldStrength = 23.5
            Case "Fe B 44k" : yieldStrength = 27.5
            Case "Fe B 50k" : yieldStrength = 35.5
        End Select

        ' Example: with a plastic modulus of 100 and "Fe B 44k", 100 × 27.5 / 1.05 / 100 ≈ 26.19.
        Return (section.GetPlasticModulus() * yieldStrength) / 1.05 / 100
    End Function

    Private Function ComputeResistingShear(ByVal e As String, ByVal o As String) As Double
        Dim section As New SteelCatalog.SectionCatalog.ProfileSection
        Call section.SetDesignation(e)
        Dim yieldStrength As Double
        Select Case o
            Case "Fe B 38k" : yieldStrength = 23.5
            Case "Fe B 44k" : yieldStrength = 27.5
            Case "Fe B 50k" : yieldStrength = 35.5
        End Select
        ' Example: with a shear area of 10 and "Fe B 38k", 235 / 1.5143620488227787 ≈ 155.18.
        Return (section.GetShearArea() * yieldStrength) / 1.5143620488227787
    End Function

    Private Function CalculatePeriod(ByVal distributedLoad As Double, ByVal concentratedLoad As Double, ByVal span As Double) As Double
        'Calcolo del coefficiente in funzione del tipo di vincoli terminali
        Dim coefficient As Double = InterpolateCoefficient(distributedLoad, concentratedLoad)

        'Calcolo della Pulsazione
        Dim rigidity, mass As Double
        ' Exponentiation binds first, so this is (2π / coefficient) × span², which is later scaled
        ' by the square root of mass over rigidity.
        Dim period As Double = (2 * System.Math.PI) / coefficient * span ^ 2

        Dim section As New SteelCatalog.SectionCatalog.ProfileSection
        ' The profile comes from the combo box text, not from a parameter, so that text must hold
        ' a designation the catalog accepts.
        Call section.SetDesignation(cboPutrella.Text)

        rigidity = 21000 * section.GetInertia()
        ' A zero distributed load gives zero mass and so a zero period.
        mass = (distributedLoad / 100) / 980.6

        period = period * Math.Sqrt(mass / rigidity)

        Return period
    End Function

    ''' <summary>
    ''' Both tables are used from index 1 to 15; element 0 is never read.
    ''' </summary>
    Private Function InterpolateCoefficient(ByVal distributedLoad As Double, ByVal concentratedLoad As Double) As Double
        'VALORI DEL RAPPORTO
        Dim ratios(15) As Double
        ratios(1) = 0
        ratios(2) = 0.01
        ratios(3) = 0.1
        ratios(4) = 0.3
        ratios(5) = 0.5
        ratios(6) = 0.7
        ratios(7) = 0.9
        ratios(8) = 1
        ratios(9) = 1.5
        ratios(10) = 2
        ratios(11) = 3
        ratios(12) = 4
        ratios(13) = 5
        ratios(14) = 10
        ratios(15) = 20

        'VALORI DEL COEFFICIENTE
        Dim index As Integer
        Dim coefficients(15) As Double
        coefficients(1) = 3.516
        coefficients(2) = 3.43
        coefficients(3) = 2.969
        coefficients(4) = 2.359
        coefficients(5) = 2.016
        coefficients(6) = 1.788
        coefficients(7) = 1.623
        coefficients(8) = 1.558
        coefficients(9) = 1.313
        coefficients(10) = 1.158
        coefficients(11) = 0.962
        coefficients(12) = 0.841
        coefficients(13) = 0.757
        coefficients(14) = 0.542
        coefficients(15) = 0.386

        'CALCOLO DEL COEFFICIENTE
        Dim ratio As Double = concentratedLoad / distributedLoad
        ' A zero concentrated load returns the first coefficient at once. A zero distributed load
        ' with a positive concentrated load gives an infinite ratio, which later clamps to the
        ' last entry.
        If ratio = 0 Then Return 3.516
        index = 1
        ' Stops at the first tabulated ratio not smaller than the input, or runs past 15 when the
        ' input exceeds 20.
        Do
            If Not (ratio > ratios(index)) Then Exit Do
            index += 1
        Loop Until index > 15

        Select Case index
            ' Only a negative or NaN ratio reaches index 1 here.
            Case 1 : Return coefficients(1)
            Case Is > 15 : Return coefficients(15)
            Case Else
                ' Linear interpolation between neighbours. Example: ratio 0.2 stops at index 4
                ' (0.3), giving 2.969 − (2.969 − 2.359) × 0.1 / 0.2 = 2.664.
                Return coefficients(index - 1) - (coefficients(index - 1) _
                       - coefficients(index)) * (ratio - ratios(index - 1)) _
                       / (ratios(index) - ratios(index - 1))
        End Select
    End Function
End Class
