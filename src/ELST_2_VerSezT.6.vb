Imports Valuation.Engine.PricingMath
Imports StringTable.StringTable
Imports Formatting
Partial Public NotInheritable Class ELST_2_VerSezT
    Inherits Form

    ''' <summary>
    ''' Fills four result tables. Each table row holds a value and a second result divided by 1000.
    ''' SearchStep must be positive: a Step of 0 never ends the loop. Only existing rows are
    ''' written; the arrays themselves are never replaced.
    ''' </summary>
    Private Sub ComputeSectionGrids(ByRef Zu(,) As Double, ByRef Loa(,) As Double, ByRef Iu(,) As Double, ByRef Au(,) As Double, Optional fes As Boolean = False)
        'ricerca per trovare l'asse neutro
        'ripetere gli stessi calcoli al variare di an
        Dim An As Double
        Dim Sez1 As Integer = 0
        'calcolo per la sezione non parzializzata fase 1
        If fes = False Then
            An = 0
            Sez1 = 1
            ' Row 0 is never written; the scan starts at row 1 with position 0.
            Zu(Sez1, 0) = ComputeAxialForce(LayerData, BarData, ConcreteStrength, SteelStrength, 1, 1, An, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
            Zu(Sez1, 1) = ComputeMoment(Zu(Sez1, 0), LayerData, BarData, ConcreteStrength, SteelStrength, 1, 1, An, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            ' Each range adds 100 / SearchStep rows: the steps inside the range plus its upper edge.
            ' For example, SearchStep 10 and DeltaRangeCount 3 fill rows 1 to 31, so Zu and Loa need
            ' at least that many rows.
            For i As Double = 0 To DeltaRangeCount - 1
                For j As Integer = 0 + SearchStep To 100 - SearchStep Step SearchStep
                    Sez1 = Sez1 + 1
                    ' Because / gives a Double, j = 30 in range i = 2 gives position 2.3.
                    Zu(Sez1, 0) = ComputeAxialForce(LayerData, BarData, ConcreteStrength, SteelStrength, 1, 1, i + j / 100, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                    Zu(Sez1, 1) = ComputeMoment(Zu(Sez1, 0), LayerData, BarData, ConcreteStrength, SteelStrength, 1, 1, i + j / 100, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
                Next
                Sez1 = Sez1 + 1
                ' The range edge i + 1 is written apart from the inner loop, which stops at 100 -
                ' SearchStep.
                Zu(Sez1, 0) = ComputeAxialForce(LayerData, BarData, ConcreteStrength, SteelStrength, 1, 1, i + 1, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                Zu(Sez1, 1) = ComputeMoment(Zu(Sez1, 0), LayerData, BarData, ConcreteStrength, SteelStrength, 1, 1, i + 1, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            Next
            'sezione fessaurata fase2
            'zuf rappresenta yn di partenza Momento d'inercia e area
            For i As Integer = 0 To 5
                ' Rows 0 to 5 use whole positions 0 to 5; Iu and Au need at least 7 rows.
                Iu(i, 0) = ComputeAxialForce(LayerData, BarData, ConcreteStrength, SteelStrength, 1, 1, i, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                Iu(i, 1) = ComputeMoment(Iu(i, 0), LayerData, BarData, ConcreteStrength, SteelStrength, 1, 1, i, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            Next
            ' Row 6 repeats position 5 with ConcreteStrength scaled by 0.8 in this call only.
            Iu(6, 0) = ComputeAxialForce(LayerData, BarData, ConcreteStrength * 0.8, SteelStrength, 1, 1, 5, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
            Iu(6, 1) = ComputeMoment(Iu(6, 0), LayerData, BarData, ConcreteStrength, SteelStrength, 1, 1, 5, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            'inversione della matrice di tensione per avere le posiizoni nello stesso ordine e poi unire
            Dim stratiRibaltati(LayerData.GetUpperBound(0), 2) As Double
            Dim altezzaTot As Double
            Dim k As Integer = 0
            ' stratiRibaltati holds the rows of LayerData in reverse order, so its row 0 is the last
            ' row of LayerData.
            For i As Integer = LayerData.GetUpperBound(0) To 0 Step -1
                stratiRibaltati(k, 0) = LayerData(i, 0)
                stratiRibaltati(k, 1) = LayerData(i, 1)
                stratiRibaltati(k, 2) = LayerData(i, 2)
                k += 1
            Next
            ' altezzaTot is the total of column 2 over every row of LayerData.
            altezzaTot = 0
            'totale dell'area delle delle barre esterne all'area di calcolo
            For i As Integer = 0 To LayerData.GetUpperBound(0)
                altezzaTot += LayerData(i, 2)
            Next
            'creazione della matrice delle barre esterne
            Dim barreRibaltate(7, 1) As Double
            k = 0
            ' BarData must have at least 8 rows. A row whose column 0 is 0 gets 0 in column 1.
            ' Otherwise column 1 holds the rest of the total: altezzaTot 12 with depth 4 gives 8.
            For a As Integer = 7 To 0 Step -1
                barreRibaltate(k, 0) = BarData(a, 0)
                If barreRibaltate(k, 0) <> 0 Then
                    barreRibaltate(k, 1) = altezzaTot - BarData(a, 1)
                Else : barreRibaltate(k, 1) = 0
                End If
                k += 1
            Next
            ' This swap undoes the reversed fill, so each row of barreRibaltate again matches the
            ' same row of BarData.
            For i As Integer = 0 To 3
                NumberFormatter.Swap(barreRibaltate(i, 0), barreRibaltate(7 - i, 0))
                NumberFormatter.Swap(barreRibaltate(i, 1), barreRibaltate(7 - i, 1))
            Next

            'parzializzata sezione fessaurata fase2
            'zuf rappresenta yn di partenza Momento d'inercia e area
            An = 0 : Sez1 = 1
            Loa(Sez1, 0) = ComputeAxialForce(stratiRibaltati, barreRibaltate, ConcreteStrength, SteelStrength, 1, 1, An, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
            ' Loa and Au store the second result with its sign flipped, unlike Zu and Iu.
            Loa(Sez1, 1) = -ComputeMoment(Loa(Sez1, 0), stratiRibaltati, barreRibaltate, ConcreteStrength, SteelStrength, 1, 1, An, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            For i As Double = 0 To DeltaRangeCount - 1
                For j As Integer = 0 + SearchStep To 100 - SearchStep Step SearchStep
                    Sez1 = Sez1 + 1
                    Loa(Sez1, 0) = ComputeAxialForce(stratiRibaltati, barreRibaltate, ConcreteStrength, SteelStrength, 1, 1, i + j / 100, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                    Loa(Sez1, 1) = -ComputeMoment(Loa(Sez1, 0), stratiRibaltati, barreRibaltate, ConcreteStrength, SteelStrength, 1, 1, i + j / 100, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
                Next
                Sez1 = Sez1 + 1
                Loa(Sez1, 0) = ComputeAxialForce(stratiRibaltati, barreRibaltate, ConcreteStrength, SteelStrength, 1, 1, i + 1, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                Loa(Sez1, 1) = -ComputeMoment(Loa(Sez1, 0), stratiRibaltati, barreRibaltate, ConcreteStrength, SteelStrength, 1, 1, i + 1, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            Next
            For i As Integer = 0 To 5
                Au(i, 0) = ComputeAxialForce(stratiRibaltati, barreRibaltate, ConcreteStrength, SteelStrength, 1, 1, i, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                Au(i, 1) = -ComputeMoment(Au(i, 0), stratiRibaltati, barreRibaltate, ConcreteStrength, SteelStrength, 1, 1, i, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            Next
            Au(6, 0) = ComputeAxialForce(stratiRibaltati, barreRibaltate, ConcreteStrength * 0.8, SteelStrength, 1, 1, 5, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
            Au(6, 1) = -ComputeMoment(Au(6, 0), stratiRibaltati, barreRibaltate, ConcreteStrength, SteelStrength, 1, 1, 5, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000

        Else
            'scelte ad personam
            'sezione non fessurata fase 1
            Dim barreNulle(7, 1) As Double
            'creazione della matrice delle barre esterne
            For a As Integer = 0 To 7
                barreNulle(a, 0) = 0
                barreNulle(a, 1) = 0
            Next
            An = 0 : Sez1 = 1
            Zu(Sez1, 0) = ComputeAxialForce(LayerData, barreNulle, ConcreteStrength, SteelStrength, 1, 1, An, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
            Zu(Sez1, 1) = ComputeMoment(Zu(Sez1, 0), LayerData, barreNulle, ConcreteStrength, SteelStrength, 1, 1, An, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            For i As Double = 0 To DeltaRangeCount - 1
                For j As Integer = 0 + SearchStep To 100 - SearchStep Step SearchStep
                    Sez1 = Sez1 + 1
                    Zu(Sez1, 0) = ComputeAxialForce(LayerData, barreNulle, ConcreteStrength, SteelStrength, 1, 1, i + j / 100, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                    Zu(Sez1, 1) = ComputeMoment(Zu(Sez1, 0), LayerData, barreNulle, ConcreteStrength, SteelStrength, 1, 1, i + j / 100, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
                Next
                Sez1 = Sez1 + 1
                Zu(Sez1, 0) = ComputeAxialForce(LayerData, barreNulle, ConcreteStrength, SteelStrength, 1, 1, i + 1, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                Zu(Sez1, 1) = ComputeMoment(Zu(Sez1, 0), LayerData, barreNulle, ConcreteStrength, SteelStrength, 1, 1, i + 1, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            Next
            'sezione compresa fase3
            'compressione sezione parzializzata 
            Dim stratiRibaltati(LayerData.GetUpperBound(0), 2) As Double
            Dim k As Integer = 0
            For i As Integer = LayerData.GetUpperBound(0) To 0 Step -1
                stratiRibaltati(k, 0) = LayerData(i, 0)
                stratiRibaltati(k, 1) = LayerData(i, 1)
                stratiRibaltati(k, 2) = LayerData(i, 2)
                k += 1
            Next
            An = 0 : Sez1 = 1
            Loa(Sez1, 0) = ComputeAxialForce(stratiRibaltati, barreNulle, ConcreteStrength, SteelStrength, 1, 1, An, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
            Loa(Sez1, 1) = -ComputeMoment(Loa(Sez1, 0), stratiRibaltati, barreNulle, ConcreteStrength, SteelStrength, 1, 1, An, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            For i As Double = 0 To DeltaRangeCount - 1
                For j As Integer = 0 + SearchStep To 100 - SearchStep Step SearchStep
                    Sez1 = Sez1 + 1
                    Loa(Sez1, 0) = ComputeAxialForce(stratiRibaltati, barreNulle, ConcreteStrength, SteelStrength, 1, 1, i + j / 100, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                    Loa(Sez1, 1) = -ComputeMoment(Loa(Sez1, 0), stratiRibaltati, barreNulle, ConcreteStrength, SteelStrength, 1, 1, i + j / 100, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
                Next
                Sez1 = Sez1 + 1
                Loa(Sez1, 0) = ComputeAxialForce(stratiRibaltati, barreNulle, ConcreteStrength, SteelStrength, 1, 1, i + 1, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0)
                Loa(Sez1, 1) = -ComputeMoment(Loa(Sez1, 0), stratiRibaltati, barreNulle, ConcreteStrength, SteelStrength, 1, 1, i + 1, 80, 0, SteelModulus, 0.01, 0.0035, 0.002, 0) / 1000
            Next

        End If


    End Sub

    ''' <summary>
    ''' A code that matches no case returns 1. When two cases match, the first one wins.
    ''' </summary>
    Private Function LookupFactor(sigla As String) As Double
        Dim valore As Double = 1
        Select Case sigla
            Case GetString(161026)
                Return 215
            Case GetString(161044)
                Return 315
            Case GetString(161062)
                Return 375
            Case GetString(161080)
                Return 430
        End Select
        Return valore
    End Function

    Private Sub HandlePaint(sender As Object, e As PaintEventArgs) Handles fraRisultati.Paint
        ' This runs on every repaint of fraRisultati, and the shown value is only written once the
        ' calculation has run.
        If _isCalculated Then
            GetInputBox7().Valore = TargetValue
        End If
    End Sub
End Class
