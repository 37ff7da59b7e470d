' Computes a load figure from a section code and a thickness, end forces for a cantilever, and a
' value looked up by range. It also enables the calculate button once the span and support inputs
' are filled in. The print routines write result tables to the open file OutputFileNumber with
' Print and TAB. Each value is right-aligned or centred in columns whose positions come from
' shared layout fields. Span columns sit between support columns at a pitch of ColumnWidthB +
' ColumnWidthC, or ColumnStep in the other layout.
Imports System.Math

Partial Public Class SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sum of three parts. The first is o/100 × 2500. The second is a fraction 0.08/ak of the
    ''' depth aj, times 2500. The third is the remaining fraction of aj, weighted by
    ''' ComputeBrickWeight. Empty input gives 0. Otherwise e needs at least two characters, with
    ''' digits at both ends. Example: e = "5020", o = "4" gives ak = 0.5 and aj = 0.2, so an = 100,
    ''' ah = 0.16, al = 80 and ag = 0.84. ComputeBrickWeight(20) = 495, so the third part is 83.16
    ''' and the total is 263.16.
    ''' </summary>
    Friend Shared Function ComputeSectionLoad(ByVal e As String, ByVal o As String) As Double
        Dim ag As Double
        Dim ah As Double
        Dim ai As Double
        Dim aj As Double
        Dim ak As Double
        Dim al As Double
        Dim am As Double
        Dim an As Double
        Dim ao As Double

        If e = "" OrElse o = "" Then ComputeSectionLoad = 0 : Exit Function

        ai = 0.08

        ' The first two characters, read in hundredths, become the divisor used for the 0.08
        ' fraction.
        ak = CDbl(e.Substring(0, 2)) / 100
        ' The last two characters, in hundredths, give the depth used in both the second and third
        ' parts.
        aj = CDbl(e.Substring(e.Length - 2)) / 100

        ao = CDbl(o) / 100

        an = ao * 2500

        am = 1 / ak
        ah = ai * am

        al = ah * aj * 2500

        ag = 1 - ah

        'carico dovuto al massetto:
        ah = ag * aj * ComputeBrickWeight(Round(aj * 100))

        'carichi totali
        ComputeSectionLoad = an + al + ah

    End Function

    ''' <summary>
    ''' Returns 1800 × (1 − o), with o chosen by e. Values of 12 or less use 0.675, and values above
    ''' 24 use 0.75. Only the even values 14 to 24 have their own case. A value such as 13 matches
    ''' no case, so o stays 0 and the result is 1800. Example: 20 gives 1800 × 0.275 = 495.
    ''' </summary>
    Private Shared Function ComputeBrickWeight(ByVal e As Double) As Double
        Dim o As Double
        Dim ag As Double
        Select Case e
            Case Is <= 12
                o = 0.675
            Case 14
                o = 0.687
            Case 16
                o = 0.7
            Case 18
                o = 0.712
            Case 20
                o = 0.725
            Case 22
                o = 0.737
            Case 24
                o = 0.75
            Case Is > 24
                o = 0.75
        End Select
        ag = 1800 * (1 - o)
        ComputeBrickWeight = ag
    End Function

    ''' <summary>
    ''' Returns the third field after splitting on the separator string. The field is converted to
    ''' Double implicitly, so the text must be numeric and have at least three fields.
    ''' </summary>
    Private Function ParseThirdField(ByVal e As String) As Double
        Dim oStr() As String

        oStr = Split(e, StringTable.StringTable.GetString(400202))
        ParseThirdField = oStr(2)

    End Function

    ''' <summary>
    ''' Takes e, o and ag and a length ah, and writes four results into ai, aj, ak and al. Here ai
    ''' and ak get the same negative moment, al gets a moment from e and ag only, and aj gets the
    ''' total force. Example without the reduction: e = 2, o = 1, ag = 0.5, ah = 2 gives ai = ak =
    ''' −7, al = −5 and aj = 6.5.
    ''' </summary>
    Private Sub ComputeCantileverForces(ByVal e As Double, ByVal o As Double, ByVal ag As Double, ByVal ah As Double, ByRef ai As Double, ByRef aj As Double, ByRef ak As Double, ByRef al As Double)
        ' With ApplyReduction set, 0.4 of the e + o/3 and ag terms is added to ai and aj, and 0.4
        ' of the e and ag terms is taken off al. With the same inputs this gives ai = ak = −9.267,
        ' al = −3 and aj = 8.567.
        If ApplyReduction Then
            ai = (e + o) * Pow(ah, 2) / 2 + ag * ah
            ai = ai + 0.4 * (e + o / 3) * Pow(ah, 2) / 2 + 0.4 * ag * ah

            ai = -ai : ak = ai
            al = -(e * Pow(ah, 2) / 2 + ag * ah - 0.4 * e * Pow(ah, 2) / 2 - 0.4 * ag * ah)

            aj = (e + o) * ah + ag + 0.4 * (e + o / 3) * ah + 0.4 * ag

        Else
            ai = (e + o) * Pow(ah, 2) / 2 + ag * ah : ai = -ai : ak = ai
            al = -(e * Pow(ah, 2) / 2 + ag * ah)

            aj = (e + o) * ah + ag
        End If


    End Sub

    ''' <summary>
    ''' Maps e to a value that steps down across the ranges: up to 3 gives 14, then 12, 11, 10 and
    ''' 9.5, and from 7 upward gives 9. Example: 4.5 gives 11.
    ''' </summary>
    Friend Shared Function GetTableValue(ByVal e As Double) As Double
        Dim o As Double

        Select Case e
            Case Is <= 3 : o = 14
            Case Is < 4 : o = 12
            Case Is < 5 : o = 11
            Case Is < 6 : o = 10
            Case Is < 7 : o = 9.5
            Case Is < 8 : o = 9
            Case Else : o = 9
        End Select

        GetTableValue = o
    End Function

    ''' <summary>
    ''' Calculation is enabled only when SupportWidthBoxes(1) is non-zero and, for each of the first
    ''' ag spans, SpanLengthBoxes(o) and SupportWidthBoxes(o + 1) are non-zero. The arrays are used
    ''' from index 1.
    ''' </summary>
    Private Sub ValidateInputs()
        'abilita o disabilita pulsante di calcolo
        '------------------------------------------------

        Dim ag As Integer
        Dim o As Integer
        Dim e As Boolean

        ' If any box is not yet created, the sub returns without touching the button or the note
        ' label.
        For o = 1 To 6
            If SpanLengthBoxes(o) Is Nothing Then Exit Sub
        Next
        For o = 1 To 7
            If SupportWidthBoxes(o) Is Nothing Then Exit Sub
        Next

        e = True

        If SupportWidthBoxes(1).Valore = 0 Then e = False

        ' The span count sets how many entries are checked. Span o is paired with support o + 1,
        ' so the checks reach index 7 when there are six spans.
        ag = CInt(GetSpanCountBox().Valore)
        For o = 1 To ag

            If SpanLengthBoxes(o).Valore = 0 Then e = False
            If SupportWidthBoxes(o + 1).Valore = 0 Then e = False
        Next

        If e Then
            GetNoteLabel().Text = My.Resources.CALCOLABILE
            cmdCalcola.BackColor = Color.LemonChiffon
            cmdCalcola.Enabled = True

        Else : GetNoteLabel().Text = StringTable.StringTable.GetString(400208)
            cmdCalcola.BackColor = Color.WhiteSmoke
            cmdCalcola.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub PrintRowLabels(ByVal e As Boolean)
        Dim o As Short
        Dim ag As String

        For o = 1 To SpanCount
            ag = StringTable.StringTable.GetString(400314) & Str(o)
            If e Then
                ' Labels are centred at the column centre minus half the label length. The True
                ' layout steps by ColumnStep, the other by ColumnWidthB + ColumnWidthC.
                Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + CShort(ColumnWidthA / 2) + ColumnStep * (o - 1) - CShort(ag.Length / 2)), ag)
            Else
                Print(OutputFileNumber, TAB(BaseX + ColumnWidthB + CShort(ColumnWidthC / 2) + (ColumnWidthB + ColumnWidthC) * (o - 1) - CShort(ag.Length / 2)), ag)
            End If

        Next
        PrintLine(OutputFileNumber, "")
    End Sub

    Private Sub PrintColumnLabels(ByVal e As Boolean)
        Dim o As Short
        Dim ag As String

        For o = 1 To SupportCount
            ag = StringTable.StringTable.GetString(400332) & Str(o)
            If e Then
                Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + CShort(ColumnOffsetB / 2) + ColumnStep * (o - 1) - CShort(ag.Length / 2)), ag)
            Else
                Print(OutputFileNumber, TAB(BaseX + CShort(ColumnWidthB / 2) + (ColumnWidthB + ColumnWidthC) * (o - 1) - CShort(ag.Length / 2)), ag)
            End If

        Next
        PrintLine(OutputFileNumber, "")

    End Sub

    ''' <summary>
    ''' The right edge of each span value is one column before the end of its span cell. A non-zero
    ''' ag leaves the line open so the caller can print more on it.
    ''' </summary>
    Private Sub PrintValuesRow(ByRef e() As Double, ByVal o As Short, ByVal ag As Short)
        Dim ah As String
        Dim ai As Short
        For ai = 1 To SpanCount
            ah = Formatting.NumberFormatter.FormatValue(e(ai), o)
            Print(OutputFileNumber, TAB(BaseX + ColumnWidthB + ColumnWidthC - 1 + (ColumnWidthB + ColumnWidthC) * (ai - 1) - ah.Length), ah)
        Next
        If ag = 0 Then PrintLine(OutputFileNumber, "")
    End Sub

    ''' <summary>
    ''' Support values are right-aligned one column before the end of each support cell.
    ''' </summary>
    Private Sub PrintNodeValues(ByRef e() As Double, ByVal o As Short)
        Dim ah As String
        Dim ag As Short
        For ag = 1 To SupportCount
            ah = Formatting.NumberFormatter.FormatValue(e(ag), o)
            Print(OutputFileNumber, TAB(BaseX + ColumnWidthB - 1 + (ColumnWidthB + ColumnWidthC) * (ag - 1) - ah.Length), ah)
        Next
        PrintLine(OutputFileNumber, "")
    End Sub

    ''' <summary>
    ''' Labels are centred in each support cell. The end supports get their own text, depending on
    ''' CantileverSides.
    ''' </summary>
    Private Sub PrintModeLabels()
        If CantileverSides = 0 Then Exit Sub
        Dim o As Short
        Dim ag As String
        For o = 1 To SupportCount
            ' CantileverSides 1 marks the first column, 2 the last and 3 both. Value 0 prints
            ' nothing, not even a line end. With a single column, the first-column branch wins.
            If o = 1 And (CantileverSides = 1 Or CantileverSides = 3) Then
                ag = StringTable.StringTable.GetString(400352)
            ElseIf o = SupportCount And (CantileverSides = 2 Or CantileverSides = 3) Then
                ag = StringTable.StringTable.GetString(400382)
            Else
                ag = StringTable.StringTable.GetString(400412)
            End If
            Print(OutputFileNumber, TAB(BaseX + CShort(ColumnWidthB / 2) + (ColumnWidthB + ColumnWidthC) * (o - 1) - CShort(ag.Length / 2)), ag)
        Next
        PrintLine(OutputFileNumber, "")
    End Sub

    ''' <summary>
    ''' Only the end supports print values: e(1) for the first and e(2) for the last, each when
    ''' CantileverSides includes that side. Middle supports print a fixed string. When
    ''' CantileverSides is 0, nothing is printed, not even a line end.
    ''' </summary>
    Private Sub PrintModeValues(ByRef e() As Double, ByVal o As Short)
        If CantileverSides = 0 Then Exit Sub
        Dim ah As Short
        Dim ag As String
        For ah = 1 To SupportCount
            If ah = 1 And (CantileverSides = 1 Or CantileverSides = 3) Then
                ag = Formatting.NumberFormatter.FormatValue(e(1), o)
            ElseIf ah = SupportCount And (CantileverSides = 2 Or CantileverSides = 3) Then
                ag = Formatting.NumberFormatter.FormatValue(e(2), o)
            Else
                ag = StringTable.StringTable.GetString(400418)

            End If
            Print(OutputFileNumber, TAB(BaseX + ColumnWidthB - 2 + (ColumnWidthB + ColumnWidthC) * (ah - 1) - ag.Length), ag)
        Next
        PrintLine(OutputFileNumber, "")
    End Sub

    ''' <summary>
    ''' Zero values print as blank. Trim removes any padding from the formatter, so alignment uses
    ''' only the visible text length.
    ''' </summary>
    Private Sub PrintTrimmedValues(ByRef e() As Double, ByVal o As Short)
        Dim ag As Short
        Dim ah As String
        For ag = 1 To SupportCount
            If e(ag) = 0 Then
                ah = ""
            Else
                ah = Formatting.NumberFormatter.FormatValue(e(ag), o)
            End If

            ah = Trim(ah)
            Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB - 2 + ColumnStep * (ag - 1) - ah.Length), ah)
        Next
        PrintLine(OutputFileNumber, "")
    End Sub

    ''' <summary>
    ''' Zero values are blank, and the text is not trimmed. Any padding from the formatter counts
    ''' toward the right-alignment offset.
    ''' </summary>
    Private Sub PrintStackedValues(ByRef e() As Double, ByVal o As Short)
        Dim ag As Short
        Dim ah As String
        For ag = 1 To SpanCount
            If e(ag) = 0 Then
                ah = ""
            Else
                ah = Formatting.NumberFormatter.FormatValue(e(ag), o)
            End If

            Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA - 3 + ColumnStep * (ag - 1) - ah.Length), ah)
        Next
        PrintLine(OutputFileNumber, "")
    End Sub

    ''' <summary>
    ''' Only the first and last supports print a value, using e(1) and e(2). The middle supports
    ''' print an empty string at their column edge. With a single support, Case 1 wins and e(2) is
    ''' not printed.
    ''' </summary>
    Private Sub PrintSupportValues(ByRef e() As Double, ByVal o As Short)
        Dim ag As Short
        Dim ah As String
        For ag = 1 To SupportCount
            Select Case ag
                Case 1
                    ah = Formatting.NumberFormatter.FormatValue(e(1), o)
                    Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB - 2 + ColumnStep * (ag - 1) - ah.Length), ah)

                Case SupportCount
                    ah = Formatting.NumberFormatter.FormatValue(e(2), o)
                    Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB - 2 + ColumnStep * (ag - 1) - ah.Length), ah)

                Case Else
                    ah = ""
                    Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB - 2 + ColumnStep * (ag - 1) - ah.Length), ah)
            End Select

        Next
        PrintLine(OutputFileNumber, "")
    End Sub

    ''' <summary>
    ''' Output matches PrintStackedValues: zero is blank, and each value is right-aligned at the
    ''' same span-column edge.
    ''' </summary>
    Private Sub PrintLoadValues(ByRef e() As Double, ByVal o As Short)
        Dim ag As Short
        Dim ah As String
        For ag = 1 To SpanCount
            If e(ag) = 0 Then
                ah = ""
            Else
                ah = Formatting.NumberFormatter.FormatValue(e(ag), o)
            End If

            Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA - 3 + ColumnStep * (ag - 1) - ah.Length), ah)
        Next
        PrintLine(OutputFileNumber, "")

    End Sub

    ''' <summary>
    ''' Each span's two values are multiplied by 100 and formatted, and each is replaced when it
    ''' equals a set string. They are then joined with fixed text into a single entry.
    ''' </summary>
    Private Sub PrintPairTable(ByRef e(,) As Double, ByVal o As Short)
        Dim ag As Short
        Dim ah, ai, aj, ak As String

        For ag = 1 To SpanCount

            ah = Formatting.NumberFormatter.FormatValue(e(ag, 1) * 100, o)
            If ah = StringTable.StringTable.GetString(400424) Then ah = StringTable.StringTable.GetString(400430)

            ai = StringTable.StringTable.GetString(400438)
            ah = Trim(ah) & StringTable.StringTable.GetString(400446) & ai

            aj = StringTable.StringTable.GetString(400452)

            ak = Formatting.NumberFormatter.FormatValue(e(ag, 2) * 100, o)
            If ak = StringTable.StringTable.GetString(400462) Then ak = StringTable.StringTable.GetString(400468)
            ai = aj & StringTable.StringTable.GetString(400476) & Trim(ak)

            aj = ah & StringTable.StringTable.GetString(400482) & ai
            ' The offset subtracts only the first part plus a separator. That part ends at the
            ' column edge, and the rest of the entry runs to its right.
            Print(OutputFileNumber, TAB(MarginLeft + ColumnOffsetA + ColumnOffsetB + ColumnOffsetC + ColumnWidthA - 3 + ColumnStep * (ag - 1) - (ah & StringTable.StringTable.GetString(400490)).Length), aj)


        Next
        PrintLine(OutputFileNumber, "")

    End Sub

End Class
