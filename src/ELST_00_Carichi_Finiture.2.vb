' Works out five totals (A to E) from which check boxes are ticked and then builds a one-line text
' summary of every nonzero total. CalculateValues writes the Valore of five load inputs, and
' BuildSummary later reads those same Valore properties together with the check boxes.
' BuildSummary therefore reflects the totals only as of the last CalculateValues call, so it
' should run after it whenever a box or input changes. A sixth total, F, is read by BuildSummary
' but never set here, so it keeps whatever Valore it was given elsewhere.
Partial Public NotInheritable Class ELST_00_Carichi_Finiture
    Inherits System.Windows.Forms.Form

#Region "Progettazione"

    Private Sub CalculateValues()

        ' Example: ticking Option9 and Option6 gives 0.8 + 0.9 = 1.7. Also ticking Option1 with a
        ' coating Valore of 0.3 raises it to 2.0. Boxes are not exclusive, so any mix of ticked
        ' boxes simply adds up.
        GetLoadInputA().Valore = Formatting.NumberFormatter.RoundValue(0.8 * Convert.ToDouble(GetOption9().Checked) + 1.3 * Convert.ToDouble(GetOption8().Checked) + 0.45 * Convert.ToDouble(GetOption7().Checked) + 0.9 * Convert.ToDouble(GetOption6().Checked) + 0.1 * Convert.ToDouble(GetOption5().Checked) _
                       + 0.05 * Convert.ToDouble(GetOption4().Checked) + 0.1 * Convert.ToDouble(GetOption3().Checked) + 0.2 * Convert.ToDouble(GetOption2().Checked) _
                       + GetCoatingInput().Valore * Convert.ToDouble(GetOption1().Checked), 2, "")

        ' Option10 is the free-entry box here, taking the floor input's Valore. Option26 and
        ' Option25 are weighted between Option19 and Option18, the same order BuildSummary uses to
        ' list them.
        GetLoadInputB().Valore = Formatting.NumberFormatter.RoundValue(0.4 * Convert.ToDouble(GetOption24().Checked) + 0.45 * Convert.ToDouble(GetOption23().Checked) + 0.6 * Convert.ToDouble(GetOption22().Checked) + 0.65 * Convert.ToDouble(GetOption21().Checked) + 0.45 * Convert.ToDouble(GetOption20().Checked) _
                       + 0.8 * Convert.ToDouble(GetOption19().Checked) + 0.25 * Convert.ToDouble(GetOption26().Checked) + 1 * Convert.ToDouble(GetOption25().Checked) + 0.35 * Convert.ToDouble(GetOption18().Checked) + 0.3 * Convert.ToDouble(GetOption17().Checked) _
                       + 0.6 * Convert.ToDouble(GetOption16().Checked) + 0.6 * Convert.ToDouble(GetOption15().Checked) + 1 * Convert.ToDouble(GetOption14().Checked) + 2 * Convert.ToDouble(GetOption13().Checked) + 0.7 * Convert.ToDouble(GetOption12().Checked) + 2.7 * Convert.ToDouble(GetOption11().Checked) _
                       + GetFloorInput().Valore * Convert.ToDouble(GetOption10().Checked), 2, "")

        ' With Option29 and Option27 ticked and a waterproof Valore of 0.15, the total is 0.25 +
        ' 0.15 = 0.4.
        GetLoadInputC().Valore = Formatting.NumberFormatter.RoundValue(0.25 * Convert.ToDouble(GetOption29().Checked) + 0.1 * Convert.ToDouble(GetOption28().Checked) + GetWaterproofInput().Valore * Convert.ToDouble(GetOption27().Checked), 2, "")

        ' Boxes C1 to C4 are per-unit weights scaled by the screed slab Valore, so a zero slab
        ' value makes them add nothing even when ticked. Example: C1 ticked with a slab Valore of
        ' 5 gives 0.24 × 5 = 1.2. C5 adds the screed load Valore directly.
        GetLoadInputD().Valore = Formatting.NumberFormatter.RoundValue(0.24 * Convert.ToDouble(GetOptionC1().Checked) * GetScreedSlabInput().Valore + 0.13 * Convert.ToDouble(GetOptionC2().Checked) * GetScreedSlabInput().Valore + 0.08 * Convert.ToDouble(GetOptionC3().Checked) * GetScreedSlabInput().Valore + 0.04 * Convert.ToDouble(GetOptionC4().Checked) * GetScreedSlabInput().Valore + GetScreedLoadInput().Valore * Convert.ToDouble(GetOptionC5().Checked), 2, "")

        ' D1 and D2 each scale by their own tile input, D3 to D5 are fixed weights, and D6 adds
        ' tile input 3 directly. Example: D1 with tile input 1 at 3 gives 0.2 × 3 = 0.6.
        GetLoadInputE().Valore = Formatting.NumberFormatter.RoundValue(0.2 * Convert.ToDouble(GetOptionD1().Checked) * GetTileInput1().Valore _
                        + 0.12 * Convert.ToDouble(GetOptionD2().Checked) * GetTileInput2().Valore _
                        + 0.4 * Convert.ToDouble(GetOptionD3().Checked) + 0.5 * Convert.ToDouble(GetOptionD4().Checked) + 0.65 * Convert.ToDouble(GetOptionD5().Checked) _
                        + GetTileInput3().Valore * Convert.ToDouble(GetOptionD6().Checked), 2, "")
    End Sub

    ''' <summary>
    ''' Appends one section per nonzero total, in the order A, B, C, D, E, F. Each section has a
    ''' heading string, the formatted total fitted by FitString to width 6, a trailing string, two
    ''' spaces, and then the texts of its ticked boxes joined with no added delimiter.
    ''' </summary>
    Private Function BuildSummary() As String
        ' Starts empty so the first section that is emitted gets no leading separator. If every
        ' total is zero, the result is an empty string.
        Dim summary As String = ""

        ' Sections are skipped on a zero total rather than on whether any box is ticked. A group
        ' whose ticked free-entry box holds 0 is therefore omitted entirely.
        If GetLoadInputA().Valore <> 0 Then
            summary = summary & StringTable.StringTable.GetString(27212) & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(GetLoadInputA().Valore, -2), 6, 0) & StringTable.StringTable.GetString(27262)
            summary &= New String(" "c, 2)
            If GetOption9().Checked Then
                summary &= GetOption9().Text
            End If
            If GetOption8().Checked Then
                summary &= GetOption8().Text
            End If
            If GetOption7().Checked Then
                summary &= GetOption7().Text
            End If
            If GetOption6().Checked Then
                summary &= GetOption6().Text
            End If
            If GetOption5().Checked Then
                summary &= GetOption5().Text
            End If
            If GetOption4().Checked Then
                summary &= GetOption4().Text
            End If
            If GetOption3().Checked Then
                summary &= GetOption3().Text
            End If
            If GetOption2().Checked Then
                summary &= GetOption2().Text
            End If
            ' The free-entry box contributes a fixed string-table entry instead of its own Text,
            ' and the typed value is not repeated in this section.
            If GetOption1().Checked Then
                summary &= StringTable.StringTable.GetString(27284)
            End If
        End If

        If GetLoadInputB().Valore <> 0 Then
            ' The separator is added only between sections, which avoids a leading separator when
            ' section A was skipped.
            If summary <> "" Then
                summary &= StringTable.StringTable.GetString(27322)
            End If
            summary = summary & StringTable.StringTable.GetString(27330) & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(GetLoadInputB().Valore, -2), 6, 0) & StringTable.StringTable.GetString(27380)
            summary &= New String(" "c, 2)
            If GetOption24().Checked Then
                summary &= GetOption24().Text
            End If
            If GetOption23().Checked Then
                summary &= GetOption23().Text
            End If
            If GetOption22().Checked Then
                summary &= GetOption22().Text
            End If
            If GetOption21().Checked Then
                summary &= GetOption21().Text
            End If
            If GetOption20().Checked Then
                summary &= GetOption20().Text
            End If
            If GetOption19().Checked Then
                summary &= GetOption19().Text
            End If
            ' Option26 and Option25 are listed in the same position they hold in the weighted sum
            ' for B.
            If GetOption26().Checked Then
                summary &= GetOption26().Text
            End If
            If GetOption25().Checked Then
                summary &= GetOption25().Text
            End If
            If GetOption18().Checked Then
                summary &= GetOption18().Text
            End If
            If GetOption17().Checked Then
                summary &= GetOption17().Text
            End If
            If GetOption16().Checked Then
                summary &= GetOption16().Text
            End If
            If GetOption15().Checked Then
                summary &= GetOption15().Text
            End If
            If GetOption14().Checked Then
                summary &= GetOption14().Text
            End If
            If GetOption13().Checked Then
                summary &= GetOption13().Text
            End If
            If GetOption12().Checked Then
                summary &= GetOption12().Text
            End If
            If GetOption11().Checked Then
                summary &= GetOption11().Text
            End If
            ' Like Option1, Option10 appends a fixed table string rather than its check box Text.
            If GetOption10().Checked Then
                summary &= StringTable.StringTable.GetString(27402)
            End If
        End If

        If GetLoadInputC().Valore <> 0 Then
            If summary <> "" Then
                summary &= StringTable.StringTable.GetString(27440)
            End If
            summary = summary & StringTable.StringTable.GetString(27448) & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(GetLoadInputC().Valore, -2), 6, 0) & StringTable.StringTable.GetString(27498)
            summary &= New String(" "c, 2)
            If GetOption29().Checked Then
                summary &= GetOption29().Text
            End If
            If GetOption28().Checked Then
                summary &= GetOption28().Text
            End If
            ' Option27 is the free-entry box for section C and also appends a table string in
            ' place of its Text.
            If GetOption27().Checked Then
                summary &= StringTable.StringTable.GetString(27520)
            End If
        End If

        If GetLoadInputD().Valore <> 0 Then
            If summary <> "" Then
                summary &= StringTable.StringTable.GetString(27558)
            End If
            summary = summary & StringTable.StringTable.GetString(27566) & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(GetLoadInputD().Valore, -2), 6, 0) & StringTable.StringTable.GetString(27616)
            summary &= New String(" "c, 2)
            ' Each slab-scaled box appends its Text, a box-specific table string and the slab
            ' Valore formatted with -2. The same slab value can therefore appear up to four times.
            If GetOptionC1().Checked Then
                summary = summary & GetOptionC1().Text & StringTable.StringTable.GetString(27638) & Formatting.NumberFormatter.FormatValue(GetScreedSlabInput().Valore, -2)
            End If
            If GetOptionC2().Checked Then
                summary = summary & GetOptionC2().Text & StringTable.StringTable.GetString(27668) & Formatting.NumberFormatter.FormatValue(GetScreedSlabInput().Valore, -2)
            End If
            If GetOptionC3().Checked Then
                summary = summary & GetOptionC3().Text & StringTable.StringTable.GetString(27698) & Formatting.NumberFormatter.FormatValue(GetScreedSlabInput().Valore, -2)
            End If
            If GetOptionC4().Checked Then
                summary = summary & GetOptionC4().Text & StringTable.StringTable.GetString(27728) & Formatting.NumberFormatter.FormatValue(GetScreedSlabInput().Valore, -2)
            End If
            ' C5 appends a label and the screed load Valore itself, unlike C1 to C4, which append
            ' their Text.
            If GetOptionC5().Checked Then
                summary = summary & StringTable.StringTable.GetString(27758) & Formatting.NumberFormatter.FormatValue(GetScreedLoadInput().Valore, -2)
            End If
        End If

        If GetLoadInputE().Valore <> 0 Then
            If summary <> "" Then
                summary &= StringTable.StringTable.GetString(27822)
            End If
            summary = summary & StringTable.StringTable.GetString(27830) & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(GetLoadInputE().Valore, -2), 6, 0) & StringTable.StringTable.GetString(27880)
            summary &= New String(" "c, 2)
            ' D1 and D2 show their own tile input values after a separator string, while D3 to D5
            ' add only their Text.
            If GetOptionD1().Checked Then
                summary = summary & GetOptionD1().Text & StringTable.StringTable.GetString(27902) & Formatting.NumberFormatter.FormatValue(GetTileInput1().Valore, -2)
            End If
            If GetOptionD2().Checked Then
                summary = summary & GetOptionD2().Text & StringTable.StringTable.GetString(27908) & Formatting.NumberFormatter.FormatValue(GetTileInput2().Valore, -2)
            End If
            If GetOptionD3().Checked Then
                summary &= GetOptionD3().Text
            End If
            If GetOptionD4().Checked Then
                summary &= GetOptionD4().Text
            End If
            If GetOptionD5().Checked Then
                summary &= GetOptionD5().Text
            End If
            ' D6 appends only a table string, so tile input 3 is not shown in the text.
            If GetOptionD6().Checked Then
                summary &= StringTable.StringTable.GetString(27914)
            End If
        End If

        ' F is the only section with no check boxes; it is shown whenever the Valore of load input
        ' F is nonzero.
        If GetLoadInputF().Valore <> 0 Then
            If summary <> "" Then
                summary &= StringTable.StringTable.GetString(27952)
            End If
            summary &= StringTable.StringTable.GetString(27960)
            ' F places its two spaces before its own total label, unlike the other sections, which
            ' put them after the total.
            summary = summary & New String(" "c, 2) & StringTable.StringTable.GetString(28012) & Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(GetLoadInputF().Valore, -2), 6, 0) & StringTable.StringTable.GetString(28058)
        End If

        Return summary
    End Function

#End Region

End Class
