' Builds the worksheet rows of a printed report for this form, and colours two status labels that
' compare values against limits. Each Build function starts a row through
' NumberFormatter.DefFileXLS with the caller's RowIndex, then returns the text it concatenated,
' padding numbers with ReportPrinter.FitString. UpdateStatusIndicators sets the BackColor that
' BuildFirstRangeReport and BuildSecondRangeReport later read to pick their last cell. It must
' therefore run after the values change and before those reports are built. BuildSummarySection
' and BuildValuesSection test the same conditions, so header rows and value rows stay in step.
Imports Formatting
Imports Printing

Partial Public NotInheritable Class ELST_4_1_Balconi_Ferro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Summed with _seismicLineForce in both table builders. It is not assigned in this code, and a
    ''' Double field starts at 0, so until other code sets it the extra row depends on
    ''' _seismicLineForce alone.
    ''' </summary>
    Dim PuntSx As Double
    ''' <summary>
    ''' Its Text is copied into the first labelled row of BuildSecondRangeReport; SecondCaptionLabel
    ''' plays the same role for the second row.
    ''' </summary>
    Public WithEvents FirstCaptionLabel As System.Windows.Forms.Label
    Public WithEvents SecondCaptionLabel As System.Windows.Forms.Label

#Region "Stampa"
    ''' <summary>
    ''' Builds the header rows of the values table. With VariableActionCount above zero it writes three
    ''' header rows; otherwise it writes one.
    ''' </summary>
    Private Function BuildSummarySection(ByRef RowIndex As Integer) As String
        Dim Riga As String
        ' RowIndex is passed by reference to this function, and the function hands it on to
        ' DefFileXLS, so if that call changes it the change reaches this function's caller.
        Dim Stringa As String = NumberFormatter.DefFileXLS(RowIndex, "")

        Riga = ""

        If VariableActionCount > 0 Then
            Riga = Riga & ""
            Riga = Riga & ""
            Riga = Riga & ""
            Riga = Riga & ""
            Stringa = Stringa & NumberFormatter.intestaCampiXLS(Riga, 1) & ""
            ' Riga is cleared after each header is written, so the next header row starts empty
            ' instead of repeating the previous one.
            Riga = ""

            Stringa = Stringa & NumberFormatter.intestaCampiXLS(Riga, 1) & ""
            Riga = ""
        Else
            Riga = Riga & ""
        End If
        ' Final header row, reached from both branches: it is the third intestaCampiXLS call when
        ' VariableActionCount is above zero and the only one otherwise.
        Stringa = Stringa & NumberFormatter.intestaCampiXLS(Riga, 1) & ""

        ' This must use the same condition as the _seismicLineForce + PuntSx row in BuildValuesSection,
        ' so the extra header appears only when that row is written.
        If _seismicLineForce + PuntSx > 0 Then
            Riga = ""
            Stringa = Stringa & NumberFormatter.intestaCampiXLS(Riga, 1) & ""
        End If
        Return Stringa

    End Function

    ''' <summary>
    ''' Writes one row per item. ShearValues and MomentValues need index 1 when VariableActionCount is 0,
    ''' and indices 1 to 5 otherwise. Index 0 is read only when _seismicLineForce + PuntSx is above zero.
    ''' </summary>
    Private Function BuildValuesSection(ByRef RowIndex As Integer) As String
        Dim Conta As Integer
        Dim Stringa As String = NumberFormatter.DefFileXLS(RowIndex, "")

        ' Conta counts rows written, not item slots, so the numbering has no gaps. With only
        ' SecondItemBox and FourthItemBox non-zero, the rows read ShearValues(2) and
        ' ShearValues(4) but are numbered 1 and 2.
        Conta = 0
        If _seismicLineForce + PuntSx > 0 Then
            ' The index-0 row does not increment Conta, so it carries no sequence number and item
            ' numbering still starts at 1.
            Stringa = Stringa & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(ShearValues(0).ToString(""), 6, 0) & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(MomentValues(0).ToString(""), 6, 0) & ""
        End If

        ' With VariableActionCount 0 only the item at index 1 is written, and the method returns early.
        ' The per-item boxes below are never read in that case.
        If VariableActionCount = 0 Then
            Conta = Conta + 1
            Stringa = Stringa & "" & Conta.ToString("") & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(ShearValues(1).ToString(""), 6, 0) & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(MomentValues(1).ToString(""), 6, 0) & ""
            Return Stringa
        End If

        If FirstItemBox.Valore <> 0 Then
            Conta = Conta + 1
            Stringa = Stringa & "" & Conta.ToString("") & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(ShearValues(1).ToString(""), 6, 0) & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(MomentValues(1).ToString(""), 6, 0) & ""
        End If

        If SecondItemBox.Valore <> 0 Then
            Conta = Conta + 1
            Stringa = Stringa & "" & Conta.ToString("") & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(ShearValues(2).ToString(""), 6, 0) & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(MomentValues(2).ToString(""), 6, 0) & ""
        End If

        ' The third item is written when either of its two boxes is non-zero. For example, A = 0
        ' and B = 2.5 still produce the row.
        If ThirdItemBoxA.Valore <> 0 OrElse ThirdItemBoxB.Valore <> 0 Then
            Conta = Conta + 1
            Stringa = Stringa & "" & Conta.ToString("") & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(ShearValues(3).ToString(""), 6, 0) & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(MomentValues(3).ToString(""), 6, 0) & ""
        End If

        If FourthItemBox.Valore <> 0 Then
            Conta = Conta + 1
            Stringa = Stringa & "" & Conta.ToString("") & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(ShearValues(4).ToString(""), 6, 0) & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(MomentValues(4).ToString(""), 6, 0) & ""
        End If

        If FifthItemBox.Valore <> 0 Then
            Conta = Conta + 1
            Stringa = Stringa & "" & Conta.ToString("") & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(ShearValues(5).ToString(""), 6, 0) & ""
            Stringa = Stringa & "" & ReportPrinter.FitString(MomentValues(5).ToString(""), 6, 0) & ""
        End If

        Return Stringa
    End Function

    Private Function BuildFirstRangeReport(ByRef RowIndex As Integer) As String
        Dim Stringa As String = NumberFormatter.DefFileXLS(RowIndex, "")
        Stringa = Stringa & ""
        Stringa = Stringa & ""
        Stringa = Stringa & ""

        ' A value equal to its limit takes the first branch, the same <= test that
        ' UpdateStatusIndicators uses for PaleGreen.
        If FirstRangeValueA.Valore <= FirstRangeLimitA.Valore Then
            Stringa = Stringa & ReportPrinter.FitString(FirstRangeValueA.Valore.ToString(""), 10, 0) & "" & ReportPrinter.FitString(FirstRangeLimitA.Valore.ToString(""), 10, 0) & ""
        Else
            Stringa = Stringa & ReportPrinter.FitString(FirstRangeValueA.Valore.ToString(""), 10, 0) & "" & ReportPrinter.FitString(FirstRangeLimitA.Valore.ToString(""), 10, 0) & ""
        End If

        Stringa = Stringa & ""
        Stringa = Stringa & ""
        Stringa = Stringa & ""
        Stringa = Stringa & ""

        If FirstRangeValueB.Valore <= FirstRangeLimitB.Valore Then
            Stringa = Stringa & ReportPrinter.FitString(FirstRangeValueB.Valore.ToString(""), 10, 0) & "" & ReportPrinter.FitString(FirstRangeLimitB.Valore.ToString(""), 10, 0) & ""
        Else
            Stringa = Stringa & ReportPrinter.FitString(FirstRangeValueB.Valore.ToString(""), 10, 0) & "" & ReportPrinter.FitString(FirstRangeLimitB.Valore.ToString(""), 10, 0) & ""
        End If

        Stringa = Stringa & ""
        ' Reads the colour set by UpdateStatusIndicators. Blue (both values zero) and Tomato both
        ' fall to the Else branch, so only a passing check selects the first text.
        If FirstRangeStatus.BackColor = Color.PaleGreen Then
            Stringa = Stringa & ""
        Else
            Stringa = Stringa & ""
        End If
        Return Stringa
    End Function

    Private Function BuildSecondRangeReport(ByRef RowIndex As Integer) As String
        Dim Stringa As String = NumberFormatter.DefFileXLS(RowIndex, "")
        Stringa = Stringa & "" & FirstCaptionLabel.Text & ""
        Stringa = Stringa & ""
        Stringa = Stringa & ""

        If SecondRangeValueA.Valore <= SecondRangeLimitA.Valore Then
            ' The limit is padded to 11 characters here, against 10 in BuildFirstRangeReport, so
            ' the columns of the two reports differ by one character.
            Stringa = Stringa & ReportPrinter.FitString(SecondRangeValueA.Valore.ToString(""), 10, 0) & "" & ReportPrinter.FitString(SecondRangeLimitA.Valore.ToString(""), 11, 0) & ""
        Else
            Stringa = Stringa & ReportPrinter.FitString(SecondRangeValueA.Valore.ToString(""), 10, 0) & "" & ReportPrinter.FitString(SecondRangeLimitA.Valore.ToString(""), 11, 0) & ""
        End If

        Stringa = Stringa & "" & SecondCaptionLabel.Text & ""
        Stringa = Stringa & ""
        Stringa = Stringa & ""

        If SecondRangeValueB.Valore <= SecondRangeLimitB.Valore Then
            Stringa = Stringa & ReportPrinter.FitString(SecondRangeValueB.Valore.ToString(""), 10, 0) & "" & ReportPrinter.FitString(SecondRangeLimitB.Valore.ToString(""), 11, 0) & ""
        Else
            Stringa = Stringa & ReportPrinter.FitString(SecondRangeValueB.Valore.ToString(""), 10, 0) & "" & ReportPrinter.FitString(SecondRangeLimitB.Valore.ToString(""), 11, 0) & ""
        End If

        Stringa = Stringa & ""
        ' As in BuildFirstRangeReport, this depends on UpdateStatusIndicators having run after
        ' SecondRangeValueA or SecondRangeValueB last changed; otherwise the text follows an
        ' outdated colour.
        If SecondRangeStatus.BackColor = Color.PaleGreen Then
            Stringa = Stringa & ""
        Else
            Stringa = Stringa & ""
        End If
        Return Stringa
    End Function

#End Region

    ''' <summary>
    ''' Sets each status label to one of three states, checked in order: both values zero gives
    ''' Blue, both values within their limits gives PaleGreen, and anything else gives Tomato.
    ''' </summary>
    Private Sub UpdateStatusIndicators()
        ' The zero test comes first, so two zero values show Blue even when both would pass the <=
        ' comparison against non-negative limits.
        If FirstRangeValueA.Valore = 0 AndAlso FirstRangeValueB.Valore = 0 Then
            FirstRangeStatus.BackColor = Color.Blue
            FirstRangeStatus.ForeColor = Color.White
            FirstRangeStatus.Text = ""
        ElseIf FirstRangeValueA.Valore <= FirstRangeLimitA.Valore AndAlso FirstRangeValueB.Valore <= FirstRangeLimitB.Valore Then
            FirstRangeStatus.BackColor = Color.PaleGreen
            FirstRangeStatus.ForeColor = Color.Black
            FirstRangeStatus.Text = ""
        Else
            ' Reached when at least one value exceeds its limit. For example, A = 3 with limit 4
            ' and B = 5 with limit 4 end here.
            FirstRangeStatus.BackColor = Color.Tomato
            FirstRangeStatus.ForeColor = Color.Yellow
            FirstRangeStatus.Text = ""
        End If

        ' The same three-way rule is applied separately to the second pair, so the two labels can
        ' show different states.
        If SecondRangeValueA.Valore = 0 AndAlso SecondRangeValueB.Valore = 0 Then
            SecondRangeStatus.BackColor = Color.Blue
            SecondRangeStatus.ForeColor = Color.White
            SecondRangeStatus.Text = ""
        ElseIf SecondRangeValueA.Valore <= SecondRangeLimitA.Valore AndAlso SecondRangeValueB.Valore <= SecondRangeLimitB.Valore Then
            SecondRangeStatus.BackColor = Color.PaleGreen
            SecondRangeStatus.ForeColor = Color.Black
            SecondRangeStatus.Text = ""
        Else
            SecondRangeStatus.BackColor = Color.Tomato
            SecondRangeStatus.ForeColor = Color.Yellow
            SecondRangeStatus.Text = ""
        End If
    End Sub

End Class
