' Builds three text sections of a report by joining entries fetched by number from StringTable.
' Which entries and table rows appear depends on the FlagStates array, CantileverSides and several
' input values. Each function opens with a chapter title from
' Formatting.NumberFormatter.ChapterTitle and hands on the caller's e by reference, so any change
' ChapterTitle makes to it reaches the caller's variable. FlagStates is read by both the
' quantities section and the notes section, and the three functions share no other state.
Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits Form

#Region "Dichiarazione variabili"

    ''' <summary>
    ''' Second value of the left cantilever row built with SecondaryValue. That row prints only when
    ''' the two add up to more than zero.
    ''' </summary>
    Private SecondaryExtra As Double

#End Region

#Region "Metodi"

    ''' <summary>
    ''' Returns the quantities section. It first builds an indented paragraph whose optional
    ''' sentences follow the flags. It then adds fixed table headings and the load rows, each
    ''' formatted by FormatLine.
    ''' </summary>
    Private Function BuildQuantityReport(ByRef e As Integer) As String

        Dim s As String = Formatting.NumberFormatter.ChapterTitle(e, StringTable.StringTable.GetString(288640))
        Dim b3$ = StringTable.StringTable.GetString(288788)
        b3 &= StringTable.StringTable.GetString(288980)
        b3 &= StringTable.StringTable.GetString(289050)
        ' The intro sentence for flags 1 to 4 is added once, and only when at least one of them is
        ' set. With flags 2 and 4 set, it is followed by exactly two entries.
        If FlagStates(1) OrElse FlagStates(2) OrElse FlagStates(3) OrElse FlagStates(4) Then
            b3 &= StringTable.StringTable.GetString(289114)
            If FlagStates(1) Then b3 &= StringTable.StringTable.GetString(289320)
            If FlagStates(2) Then b3 &= StringTable.StringTable.GetString(289438)
            If FlagStates(3) Then b3 &= StringTable.StringTable.GetString(289614)
            If FlagStates(4) Then b3 &= StringTable.StringTable.GetString(289772)
        End If
        ' Flags 0 and 5 form a second group with the same pattern: one shared intro, then one
        ' entry per set flag.
        If FlagStates(0) OrElse FlagStates(5) Then
            b3 &= StringTable.StringTable.GetString(289904)
            If FlagStates(0) Then b3 &= StringTable.StringTable.GetString(289960)
            If FlagStates(5) Then b3 &= StringTable.StringTable.GetString(290010)
        End If
        ' The paragraph is indented at level 3, while the notes section uses level 1 and the
        ' summary uses level 0.
        s &= Formatting.NumberFormatter.IndentText(b3, 3) & StringTable.StringTable.GetString(290062)

        s &= StringTable.StringTable.GetString(290070)
        s &= StringTable.StringTable.GetString(290094)
        s &= StringTable.StringTable.GetString(290192)
        ' When CantileverSides is positive, two more heading rows are added. This comes before
        ' either cantilever block is checked.
        If CantileverSides > 0 Then
            s &= StringTable.StringTable.GetString(290308)
            s &= StringTable.StringTable.GetString(290440)
        End If
        s &= StringTable.StringTable.GetString(290562)
        s &= StringTable.StringTable.GetString(290570)

        ' The G1 row is always printed, with zeros in the other columns. The last FormatLine
        ' argument is True only for rows of the primary block and False for both cantilever
        ' blocks.
        s &= FormatLine(StringTable.StringTable.GetString(290620), PrimaryG1, 0, 0, True) & StringTable.StringTable.GetString(290646)
        ' A row is skipped when its values add up to zero or less, so a group with line load 0 and
        ' point load 2.5 still prints, while 0 and 0 is left out.
        If PrimaryValue + PrimaryExtra > 0 Then
            s &= FormatLine(StringTable.StringTable.GetString(290654), PrimaryValue, PrimaryExtra, 0, True) & StringTable.StringTable.GetString(290680)
        End If
        ' Groups are indexed 1 to 5, and index 0 of the load arrays is never read here. The Select
        ' Case picks each group's label from the index.
        For i As Integer = 1 To 5
            If PrimaryLineLoads(i) + PrimaryPointLoads(i) > 0 Then
                Dim des$ = ""
                Select Case i
                    Case 1
                        des = StringTable.StringTable.GetString(290688)
                    Case 2
                        des = StringTable.StringTable.GetString(290714)
                    Case 3
                        des = StringTable.StringTable.GetString(290740)
                    Case 4
                        des = StringTable.StringTable.GetString(290766)
                    Case 5
                        des = StringTable.StringTable.GetString(290792)
                End Select
                s &= FormatLine(des, PrimaryLineLoads(i), PrimaryPointLoads(i), 0, True) & StringTable.StringTable.GetString(290818)
            End If
        Next
        ' The whole left cantilever block depends on SpanLeftS; a zero or negative value drops its
        ' header row, its group rows and the value below.
        If SpanLeftS.Valore > 0 Then
            s &= StringTable.StringTable.GetString(290826)
            s &= StringTable.StringTable.GetString(290834)
            s &= FormatLine(StringTable.StringTable.GetString(290906), SecondaryG1, 0, 0, False) & StringTable.StringTable.GetString(290932)
            ' As with the main span, a zero sum drops this row, so SecondaryValue 0 with
            ' SecondaryExtra 0 prints nothing.
            If SecondaryValue + SecondaryExtra > 0 Then
                s &= FormatLine(StringTable.StringTable.GetString(290940), SecondaryValue, SecondaryExtra, 0, False) & StringTable.StringTable.GetString(290966)
            End If
            For i As Integer = 1 To 5
                ' Couples count in the sum here, unlike the primary rows. Line load 0, point load
                ' 0 and couple 1.2 still prints. Line load 3 with couple -3 sums to zero, so that
                ' row is skipped.
                If SecondaryLineLoads(i) + SecondaryPointLoads(i) + SecondaryCouples(i) > 0 Then
                    Dim des$ = ""
                    Select Case i
                        Case 1
                            des = StringTable.StringTable.GetString(290974)
                        Case 2
                            des = StringTable.StringTable.GetString(291000)
                        Case 3
                            des = StringTable.StringTable.GetString(291026)
                        Case 4
                            des = StringTable.StringTable.GetString(291052)
                        Case 5
                            des = StringTable.StringTable.GetString(291078)
                    End Select
                    s &= FormatLine(des, SecondaryLineLoads(i), SecondaryPointLoads(i), SecondaryCouples(i), False) & StringTable.StringTable.GetString(291104)
                End If
            Next
            ' This check is reached only when SpanLeftS is positive.
            If ValueBox15.Valore > 0 Then
                ' Unlike the other optional rows, this one has no sum check. When the gate is
                ' positive, QuaternaryValue and QuaternaryExtra print even if both are zero.
                s &= FormatLine(StringTable.StringTable.GetString(291112), QuaternaryValue, QuaternaryExtra, 0, False) & StringTable.StringTable.GetString(291138)
            End If
        End If
        ' The right cantilever block follows the same rule, gated by SpanRightD.
        If SpanRightD.Valore > 0 Then
            s &= StringTable.StringTable.GetString(291146)
            s &= StringTable.StringTable.GetString(291154)
            ' The right block mirrors the left one but reads the Tertiary fields. TertiaryG1 is
            ' always printed once the block is entered.
            s &= FormatLine(StringTable.StringTable.GetString(291222), TertiaryG1, 0, 0, False) & StringTable.StringTable.GetString(291248)
            If TertiaryValue + TertiaryExtra > 0 Then
                s &= FormatLine(StringTable.StringTable.GetString(291256), TertiaryValue, TertiaryExtra, 0, False) & StringTable.StringTable.GetString(291282)
            End If
            For i As Integer = 1 To 5
                ' The same sum rule as the left block applies, couples included, to the Tertiary
                ' arrays.
                If TertiaryLineLoads(i) + TertiaryPointLoads(i) + TertiaryCouples(i) > 0 Then
                    Dim des$ = ""
                    Select Case i
                        Case 1
                            des = StringTable.StringTable.GetString(291290)
                        Case 2
                            des = StringTable.StringTable.GetString(291316)
                        Case 3
                            des = StringTable.StringTable.GetString(291342)
                        Case 4
                            des = StringTable.StringTable.GetString(291368)
                        Case 5
                            des = StringTable.StringTable.GetString(291394)
                    End Select
                    s &= FormatLine(des, TertiaryLineLoads(i), TertiaryPointLoads(i), TertiaryCouples(i), False) & StringTable.StringTable.GetString(291420)
                End If
            Next
            ' This check is reached only when SpanRightD is positive.
            If verticalSeismicAccelD.Valore > 0 Then
                ' This row also prints without checking whether QuinaryValue plus QuinaryExtra is
                ' positive.
                s &= FormatLine(StringTable.StringTable.GetString(291428), QuinaryValue, QuinaryExtra, 0, False) & StringTable.StringTable.GetString(291454)
            End If
        End If
        ' Blocks appear in a fixed order: main span, then left cantilever, then right cantilever,
        ' whatever values are set.
        Return s
    End Function

#End Region

#Region "Metodi View"

    ''' <summary>
    ''' Returns a section of fixed text with no conditions. The same entries are appended on every
    ''' call, and only the chapter title depends on e.
    ''' </summary>
    Private Function BuildSummaryText(ByRef e As Integer) As String

        Dim s As String = Formatting.NumberFormatter.ChapterTitle(e, StringTable.StringTable.GetString(291462))
        Dim b1$ = StringTable.StringTable.GetString(291560)
        b1 &= StringTable.StringTable.GetString(291786)
        b1 &= StringTable.StringTable.GetString(291982)
        b1 &= StringTable.StringTable.GetString(292174)
        b1 &= StringTable.StringTable.GetString(292206)
        b1 &= StringTable.StringTable.GetString(292240)
        b1 &= StringTable.StringTable.GetString(292432)
        b1 &= StringTable.StringTable.GetString(292556)
        s &= Formatting.NumberFormatter.IndentText(b1, 0) & StringTable.StringTable.GetString(292658)

        Return s
    End Function

    ''' <summary>
    ''' Returns the notes section: an indented paragraph with optional sentences, then a list with
    ''' one entry for each set flag.
    ''' </summary>
    Private Function BuildFlagNotes(ByRef e As Integer) As String

        Dim s As String = Formatting.NumberFormatter.ChapterTitle(e, StringTable.StringTable.GetString(292666))
        Dim b As String = ""
        b &= StringTable.StringTable.GetString(292718)
        b &= StringTable.StringTable.GetString(292914)
        ' This sentence is added only when none of flags 1 to 5 is set. Flag 0 has no effect on
        ' it, so with only flag 0 set the sentence still appears.
        If Not (FlagStates(1) OrElse FlagStates(2) OrElse FlagStates(3) OrElse FlagStates(4) OrElse FlagStates(5)) Then b &= StringTable.StringTable.GetString(293040)
        b &= StringTable.StringTable.GetString(293168)
        ' ChrW(936) is the Greek capital letter psi, placed between two table entries.
        b &= StringTable.StringTable.GetString(293450) & ChrW(936).ToString & StringTable.StringTable.GetString(293592)
        b &= StringTable.StringTable.GetString(293634)
        b &= StringTable.StringTable.GetString(293910)
        ' These extra notes follow the same CantileverSides rule as the extra table headings in the
        ' quantities section.
        If CantileverSides > 0 Then
            b &= StringTable.StringTable.GetString(293918)
            b &= StringTable.StringTable.GetString(294234)
            b &= StringTable.StringTable.GetString(294466)
            b &= StringTable.StringTable.GetString(294588)
            b &= StringTable.StringTable.GetString(294836)
            b &= StringTable.StringTable.GetString(295134)
        End If

        ' The whole note paragraph is indented once before the list is appended outside the
        ' indentation.
        s &= Formatting.NumberFormatter.IndentText(b, 1) & StringTable.StringTable.GetString(295306)

        ' Entries follow flag order 0 to 7, and any number may appear. Flags 6 and 7 are read only
        ' here, never in the quantities section.
        s &= StringTable.StringTable.GetString(295314)
        If FlagStates(0) Then s &= StringTable.StringTable.GetString(295420)
        If FlagStates(1) Then s &= StringTable.StringTable.GetString(295536)
        If FlagStates(2) Then s &= StringTable.StringTable.GetString(295598)
        If FlagStates(3) Then s &= StringTable.StringTable.GetString(295660)
        If FlagStates(4) Then s &= StringTable.StringTable.GetString(295722)
        If FlagStates(5) Then s &= StringTable.StringTable.GetString(295784)
        If FlagStates(6) Then s &= StringTable.StringTable.GetString(295854)
        If FlagStates(7) Then s &= StringTable.StringTable.GetString(295970)
        Return s
    End Function

#End Region

End Class
