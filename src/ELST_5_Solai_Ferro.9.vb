' Builds two plain-text sections of a calculation report from results already stored on the form.
' BuildSummaryText1 writes fixed lines, then one or two tables of up to eight rows taken from the
' _calcArray arrays, with a column layout chosen by CantileverSides. BuildSummaryText2 writes pass
' or fail wording for pairs of value boxes, compared by magnitude, and ends with a verdict taken
' from the result label's color. Both start from a header that
' Formatting.NumberFormatter.FormatHeader builds from the caller's e and otherwise only read form
' state. The arrays, FlagStates and value boxes must therefore be filled before either method is
' called.
Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits Form


    'Relazione Calcolo
    Private Function BuildSummaryText1(ByRef e As Integer) As String
        ' o is the row index shared by both loops of whichever case runs, so each loop starts over
        ' at 0.
        Dim o As Integer
        ' The header is built from e, which the caller passes by reference, followed by a section
        ' title taken from the string table.
        Dim t As String = Formatting.NumberFormatter.FormatHeader(e, StringTable.StringTable.GetString(296090))
        t &= StringTable.StringTable.GetString(296232)
        t &= StringTable.StringTable.GetString(296480)
        t &= StringTable.StringTable.GetString(296760)
        t &= StringTable.StringTable.GetString(297030)
        t &= StringTable.StringTable.GetString(297090)
        t &= StringTable.StringTable.GetString(297114)
        t &= StringTable.StringTable.GetString(297234)
        t &= StringTable.StringTable.GetString(297354)
        t &= StringTable.StringTable.GetString(297474)
        t &= StringTable.StringTable.GetString(297594)
        ' These extra lines exist only for CantileverSides 1, 2 and 3. Value 0 gets none, although
        ' it still builds a table below.
        If CantileverSides = 1 Then
            t &= StringTable.StringTable.GetString(297714)
            t &= StringTable.StringTable.GetString(297856)
        End If
        If CantileverSides = 2 Then
            t &= StringTable.StringTable.GetString(297998)
            t &= StringTable.StringTable.GetString(298136)
        End If
        If CantileverSides = 3 Then
            t &= StringTable.StringTable.GetString(298274)
            t &= StringTable.StringTable.GetString(298416)
            t &= StringTable.StringTable.GetString(298554)
            t &= StringTable.StringTable.GetString(298696)
        End If
        t &= StringTable.StringTable.GetString(298834)
        t &= StringTable.StringTable.GetString(298842)
        t &= StringTable.StringTable.GetString(298918)
        t &= StringTable.StringTable.GetString(299116)

        ' Only the format for the chosen case gets a value. That case uses it for both of its
        ' tables, so the rows of each table keep the same column positions.
        Dim rowFormat0, rowFormat1, rowFormat2, rowFormat3 As String

        ' A CantileverSides outside 0 to 3 matches no case and returns the header and fixed lines
        ' with no table.
        Select Case CantileverSides
            ' With no cantilever, each table has three value slots. In the first table the middle
            ' slot gets Nothing, which String.Format writes as empty text, so that column stays
            ' blank.
            Case 0
                t &= New String(" "c, 22) & StringTable.StringTable.GetString(299124)
                t &= New String(" "c, 18) & New String("-"c, 30) & StringTable.StringTable.GetString(299158)
                t &= New String(" "c, 21) & StringTable.StringTable.GetString(299166) & New String(" "c, 17) & StringTable.StringTable.GetString(299176)
                rowFormat0 = StringTable.StringTable.GetString(299190)
                ' Rows 0 to 7 are written only where FlagStates is true. If only entries 0 and 3
                ' are set, the table has two rows. FlagStates, _calcLabels and each array read
                ' here must have at least eight entries.
                For o = 0 To 7
                    If FlagStates(o) Then
                        t &= String.Format(rowFormat0, _calcLabels(o), _calcArray05(o), Nothing, _calcArray07(o)) & StringTable.StringTable.GetString(299330)
                    End If
                Next
                ' The dotted line is as wide as the dashed line above it, 30 characters, so the
                ' second table sits under the same ruled width.
                t &= New String(" "c, 18) & New String("."c, 30) & StringTable.StringTable.GetString(299338)
                t &= New String(" "c, 21) & StringTable.StringTable.GetString(299346) & New String(" "c, 7) & StringTable.StringTable.GetString(299356) & New String(" "c, 7) & StringTable.StringTable.GetString(299366)
                For o = 0 To 7
                    If FlagStates(o) Then
                        ' The second table reuses rowFormat0 and fills all three slots.
                        ' _calcArray09 takes the slot left empty in the first table.
                        t &= String.Format(rowFormat0, _calcLabels(o), _calcArray06(o), _calcArray09(o), _calcArray08(o)) & StringTable.StringTable.GetString(299380)
                    End If
                Next

            ' One cantilever side adds a leading column from _calcArray01, with _calcArray02 in
            ' the second table. The rule grows from 30 to 40 characters to fit the extra column.
            Case 1
                t &= New String(" "c, 18) & StringTable.StringTable.GetString(299388)
                t &= New String(" "c, 18) & New String("-"c, 40) & StringTable.StringTable.GetString(299450)
                t &= New String(" "c, 21) & StringTable.StringTable.GetString(299458) & New String(" "c, 8) & StringTable.StringTable.GetString(299466) & New String(" "c, 17) & StringTable.StringTable.GetString(299476)
                rowFormat1 = StringTable.StringTable.GetString(299490)
                For o = 0 To 7
                    If FlagStates(o) Then
                        t &= String.Format(rowFormat1, _calcLabels(o), _calcArray01(o), _calcArray05(o), Nothing, _calcArray07(o)) & StringTable.StringTable.GetString(299664)
                    End If
                Next
                t &= New String(" "c, 18) & New String("."c, 40) & StringTable.StringTable.GetString(299672)
                t &= New String(" "c, 21) & StringTable.StringTable.GetString(299680) & New String(" "c, 8) & StringTable.StringTable.GetString(299688) & New String(" "c, 7) & StringTable.StringTable.GetString(299698) & New String(" "c, 7) & StringTable.StringTable.GetString(299708)
                For o = 0 To 7
                    If FlagStates(o) Then
                        t &= String.Format(rowFormat1, _calcLabels(o), _calcArray02(o), _calcArray06(o), _calcArray09(o), _calcArray08(o)) & StringTable.StringTable.GetString(299722)
                    End If
                Next

            ' Two sides add a trailing column instead, from _calcArray03 and then _calcArray04,
            ' keeping the 40-character rule.
            Case 2
                t &= New String(" "c, 22) & StringTable.StringTable.GetString(299730)
                t &= New String(" "c, 18) & New String("-"c, 40) & StringTable.StringTable.GetString(299810)
                t &= New String(" "c, 21) & StringTable.StringTable.GetString(299818) & New String(" "c, 17) & StringTable.StringTable.GetString(299828) & New String(" "c, 7) & StringTable.StringTable.GetString(299838)
                rowFormat2 = StringTable.StringTable.GetString(299850)
                For o = 0 To 7
                    If FlagStates(o) Then
                        t &= String.Format(rowFormat2, _calcLabels(o), _calcArray05(o), Nothing, _calcArray07(o), _calcArray03(o)) & StringTable.StringTable.GetString(300024)
                    End If
                Next
                t &= New String(" "c, 18) & New String("."c, 40) & StringTable.StringTable.GetString(300032)
                t &= New String(" "c, 21) & StringTable.StringTable.GetString(300040) & New String(" "c, 7) & StringTable.StringTable.GetString(300050) & New String(" "c, 7) & StringTable.StringTable.GetString(300060) & New String(" "c, 7) & StringTable.StringTable.GetString(300070)
                For o = 0 To 7
                    If FlagStates(o) Then
                        t &= String.Format(rowFormat2, _calcLabels(o), _calcArray06(o), _calcArray09(o), _calcArray08(o), _calcArray04(o)) & StringTable.StringTable.GetString(300082)
                    End If
                Next

            ' Three sides combine both extra columns, giving five value slots and a 50-character
            ' rule. Each added column widens the rule by 10.
            Case 3
                t &= New String(" "c, 18) & StringTable.StringTable.GetString(300090)
                t &= New String(" "c, 18) & New String("-"c, 50) & StringTable.StringTable.GetString(300198)
                t &= New String(" "c, 21) & StringTable.StringTable.GetString(300206) & New String(" "c, 8) & StringTable.StringTable.GetString(300214) & New String(" "c, 17) & StringTable.StringTable.GetString(300224) & New String(" "c, 7) & StringTable.StringTable.GetString(300234)
                rowFormat3 = StringTable.StringTable.GetString(300246)
                For o = 0 To 7
                    If FlagStates(o) Then
                        t &= String.Format(rowFormat3, _calcLabels(o), _calcArray01(o), _calcArray05(o), Nothing, _calcArray07(o), _calcArray03(o)) & StringTable.StringTable.GetString(300454)
                    End If
                Next
                t &= New String(" "c, 18) & New String("."c, 50) & StringTable.StringTable.GetString(300462)
                t &= New String(" "c, 21) & StringTable.StringTable.GetString(300470) & New String(" "c, 8) & StringTable.StringTable.GetString(300478) & New String(" "c, 7) & StringTable.StringTable.GetString(300488) & New String(" "c, 7) & StringTable.StringTable.GetString(300498) & New String(" "c, 7) & StringTable.StringTable.GetString(300508)
                For o = 0 To 7
                    If FlagStates(o) Then
                        t &= String.Format(rowFormat3, _calcLabels(o), _calcArray02(o), _calcArray06(o), _calcArray09(o), _calcArray08(o), _calcArray04(o)) & StringTable.StringTable.GetString(300520)
                    End If
                Next
        End Select

        ' If CantileverSides matched no case, this returns only the header and the fixed lines.
        Return t
    End Function

    ''' <summary>
    ''' Builds the checks section. Each pair of values is written with the wording chosen by which
    ''' magnitude is larger. The cantilever checks are conditional, and a final verdict follows
    ''' the result label's color.
    ''' </summary>
    Private Function BuildSummaryText2(ByRef e As Integer) As String
        ' The same header helper is used as in the first section, with a different title string,
        ' so the two sections share one heading style.
        Dim t As String = Formatting.NumberFormatter.FormatHeader(e, StringTable.StringTable.GetString(300528))
        t &= StringTable.StringTable.GetString(300600)
        t &= StringTable.StringTable.GetString(300870)
        t &= StringTable.StringTable.GetString(301006)
        t &= StringTable.StringTable.GetString(301030)
        t &= StringTable.StringTable.GetString(301136)
        t &= StringTable.StringTable.GetString(301238)
        t &= StringTable.StringTable.GetString(301344)
        t &= StringTable.StringTable.GetString(301446)
        t &= StringTable.StringTable.GetString(301454)

        ' The comparison uses absolute values, so a negative value is judged by its size alone. A
        ' tie picks the first wording. For example, ValueBox03 = -12 and ValueBox02 = 10 give 12 >
        ' 10, so the second wording is used. Both branches pass the same two values in the same
        ' order.
        If Math.Abs(ValueBox03.Valore) <= Math.Abs(ValueBox02.Valore) Then
            t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(301610), ValueBox03.Valore, ValueBox02.Valore)
        Else
            t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(301726), ValueBox03.Valore, ValueBox02.Valore)
        End If
        t &= StringTable.StringTable.GetString(301844)

        ' Unlike the pair above, both branches here append their own closing string after the
        ' formatted line.
        If Math.Abs(GetMomentoMaxBox().Valore) <= Math.Abs(ValueBox01.Valore) Then
            t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(301852), GetMomentoMaxBox().Valore, ValueBox01.Valore) & StringTable.StringTable.GetString(301968)
        Else
            t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(301976), GetMomentoMaxBox().Valore, ValueBox01.Valore) & StringTable.StringTable.GetString(302092)
        End If
        t &= StringTable.StringTable.GetString(302100)

        ' A left cantilever span of zero or below drops this whole pair of checks, including its
        ' closing line.
        If SpanLeftS.Valore > 0 Then
            t &= StringTable.StringTable.GetString(302108)
            ' The left-side shear pair follows the same rule: when the magnitudes are equal, the
            ' first wording is chosen.
            If Math.Abs(MaxShearDemandS.Valore) <= Math.Abs(MaxShearResistantS.Valore) Then
                t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(302264), MaxShearDemandS.Valore, MaxShearResistantS.Valore)
            Else
                t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(302380), MaxShearDemandS.Valore, MaxShearResistantS.Valore)
            End If
            t &= StringTable.StringTable.GetString(302498)
            ' The left-side moment pair also appends a closing string in both branches, matching
            ' the central moment pair above.
            If Math.Abs(MaxMomentDemandS.Valore) <= Math.Abs(MaxMomentResistantS.Valore) Then
                t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(302506), MaxMomentDemandS.Valore, MaxMomentResistantS.Valore) & StringTable.StringTable.GetString(302622)
            Else
                t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(302630), MaxMomentDemandS.Valore, MaxMomentResistantS.Valore) & StringTable.StringTable.GetString(302746)
            End If
            t &= StringTable.StringTable.GetString(302754)
        End If

        ' As on the left, a right cantilever span of zero or below omits this block entirely.
        If SpanRightD.Valore > 0 Then
            t &= StringTable.StringTable.GetString(302762)
            ' For the right side, ValueBox07 is measured against ValueBox06, and the two are
            ' formatted in that order.
            If Math.Abs(ValueBox07.Valore) <= Math.Abs(ValueBox06.Valore) Then
                t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(302918), ValueBox07.Valore, ValueBox06.Valore)
            Else
                t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(303034), ValueBox07.Valore, ValueBox06.Valore)
            End If
            t &= StringTable.StringTable.GetString(303152)
            ' Here the lower-numbered box ValueBox04 comes first, both in the comparison and in
            ' the format arguments, the reverse of the pair above.
            If Math.Abs(ValueBox04.Valore) <= Math.Abs(ValueBox05.Valore) Then
                t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(303160), ValueBox04.Valore, ValueBox05.Valore) & StringTable.StringTable.GetString(303276)
            Else
                t &= String.Format(New String(" "c, 3) & StringTable.StringTable.GetString(303284), ValueBox04.Valore, ValueBox05.Valore) & StringTable.StringTable.GetString(303400)
            End If
            t &= StringTable.StringTable.GetString(303408)
        End If

        ' The verdict depends only on the label's BackColor being equal to Color.PaleGreen. Any
        ' other color gives the second text. In System.Drawing, a color built from the same ARGB
        ' values does not compare equal to the named color.
        If GetResultLabel().BackColor = Color.PaleGreen Then
            t &= StringTable.StringTable.GetString(303416)
        Else
            t &= StringTable.StringTable.GetString(303526)
        End If

        ' The section always ends with exactly one verdict string, whichever span blocks were
        ' included.
        Return t
    End Function

End Class
