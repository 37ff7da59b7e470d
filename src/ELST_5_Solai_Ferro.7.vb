' Builds one chapter of report text from the form's input boxes and from the descriptions and
' PSI_0 values held by several dialog objects, and returns it as a single string. RelazioneCarichi
' appends a numbered chapter title, then sections whose headings and fixed wording come from
' StringTable by numeric id; each value is formatted with a StringTable format string and passed
' through FitString. Most blocks are entered only when the sum of their boxes passes a test, and
' each entry inside a block only when its own box is nonzero. A local flag, set by any of the
' three g or ValueBox blocks, decides whether the ValueBox14 line follows them, and the psi0Q
' factors are reused across the three q blocks.
Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits Form

#Region "Relazione"

    ''' <summary>
    ''' e is received by reference, so the variable this function hands to ChapterTitle and to every
    ''' SectionTitle call is the caller's own, not a copy.
    ''' </summary>
    Private Function RelazioneCarichi(ByRef e As Integer) As String
        ' The chapter title starts s, and every later block is concatenated after it in the order
        ' the blocks appear, so moving a block also moves its text in the report.
        Dim s As String = Formatting.NumberFormatter.ChapterTitle(e, StringTable.StringTable.GetString(277604))
        ' r starts at zero for this chapter, and the same local is passed to all three
        ' SectionTitle calls here; the first call always runs and the other two run only when
        ' their sections are written.
        Dim r As Integer = 0
        ' The flag stays false until one of the three g or ValueBox load blocks below is entered,
        ' and it is read only once, to decide on the ValueBox14 line.
        Dim ci_sono_carichi_applicati_piani As Boolean = False
        ' This section title, the two fixed strings and the ValueBox17 line are written on every
        ' call, whatever the other values are.
        s &= Formatting.NumberFormatter.SectionTitle(e, r, StringTable.StringTable.GetString(277714), 4)
        s &= StringTable.StringTable.GetString(277756)
        s &= StringTable.StringTable.GetString(277808)
        ' ValueBox17 is printed even when it is zero, unlike the entries further down, which are
        ' skipped on zero.
        s &= StringTable.StringTable.GetString(277858) &
            Printing.ReportPrinter.FitString(ValueBox17.Valore.ToString(StringTable.StringTable.GetString(277972)), 6, 0) &
            StringTable.StringTable.GetString(277980)

        ' Any total that is not zero enters this block, including a negative one. Example: g11C =
        ' 3, g12C = -3 and g22C = 1 give a total of 1, so the heading is written. The g11C and
        ' g12C pair then sums to 0 and fails the positive test below, so neither of those lines
        ' appears although both values are nonzero, while g22C is printed.
        If g11C.Valore + g12C.Valore + g21C.Valore + g22C.Valore + g23C.Valore + g24C.Valore <> 0.0R Then
            ci_sono_carichi_applicati_piani = True
            s &= StringTable.StringTable.GetString(278000)
            ' This pair must sum to a positive value, which is stricter than the test that let the
            ' block in; the two headings that follow are written once for the whole pair.
            If g11C.Valore + g12C.Valore > 0.0R Then
                s &= StringTable.StringTable.GetString(278156)
                s &= StringTable.StringTable.GetString(278210)
                If g11C.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(278304) &
                        Printing.ReportPrinter.FitString(g11C.Valore.ToString(StringTable.StringTable.GetString(278418)), 6, 0) &
                        StringTable.StringTable.GetString(278426)
                End If
                If g12C.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(278448) &
                        Printing.ReportPrinter.FitString(g12C.Valore.ToString(StringTable.StringTable.GetString(278562)), 6, 0) &
                        StringTable.StringTable.GetString(278570)
                End If
            End If
            ' A positive sum is required here as well. Example: g11C = 4, g22C = -2 and the rest 0
            ' enter the block through a total of 2 and print g11C, but this sub-block sums to -2,
            ' so it is skipped entirely.
            If g21C.Valore + g22C.Valore + g23C.Valore + g24C.Valore > 0.0R Then
                s &= StringTable.StringTable.GetString(278592)
                If g21C.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(278646)
                    s &= StringTable.StringTable.GetString(278736) &
                        Printing.ReportPrinter.FitString(g21C.Valore.ToString(StringTable.StringTable.GetString(278850)), 6, 0) &
                        StringTable.StringTable.GetString(278858)
                    ' The _partitionA description is indented 18 through IndentText and closed by
                    ' a table string, and it appears only when g21C is nonzero.
                    s &= Formatting.NumberFormatter.IndentText(_partitionA.DescrizioneCarichi, 18) &
                        StringTable.StringTable.GetString(278878)
                End If
                If g22C.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(278886)
                    s &= StringTable.StringTable.GetString(278986) &
                        Printing.ReportPrinter.FitString(g22C.Valore.ToString(StringTable.StringTable.GetString(279100)), 6, 0) &
                        StringTable.StringTable.GetString(279108)
                End If
                ' Only a positive g23C value prints this entry, although the totals at 22
                ' and 39 count any value. ValueBox11 at 105 and g23D at 180 are tested
                ' the same way. The other entries print on any nonzero value.
                If g23C.Valore > 0.0R Then
                    s &= StringTable.StringTable.GetString(279128)
                    s &= StringTable.StringTable.GetString(279252) &
                        Printing.ReportPrinter.FitString(g23C.Valore.ToString(StringTable.StringTable.GetString(279366)), 6, 0) &
                        StringTable.StringTable.GetString(279374)
                    s &= StringTable.StringTable.GetString(279396)
                    ' Besides its value line, the g23C entry adds a fixed line and the
                    ' _finish2Dialog description at the same indent of 18.
                    s &= Formatting.NumberFormatter.IndentText(_finish2Dialog.DescrizioneCarichi, 18) &
                        StringTable.StringTable.GetString(279478)
                End If
                If g24C.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(279486) &
                        Printing.ReportPrinter.FitString(g24C.Valore.ToString(StringTable.StringTable.GetString(279600)), 6, 0) &
                        StringTable.StringTable.GetString(279608)
                End If
            End If
        End If

        ' The second group also needs a positive SpanLeftS value. With it zero or negative,
        ' nothing from ValueBox08 to ValueBox13 is written and the flag is left as it was. The
        ' same SpanLeftS value also gates the ValueBox15 line at 192.
        If SpanLeftS.Valore > 0.0R AndAlso ValueBox13.Valore + ValueBox12.Valore + ValueBox09.Valore + ValueBox08.Valore + ValueBox11.Valore + ValueBox10.Valore <> 0.0R Then
            ' Each of the three blocks sets the same flag, and setting it again does not add a
            ' second ValueBox14 line.
            ci_sono_carichi_applicati_piani = True
            s &= StringTable.StringTable.GetString(279630)
            ' ValueBox13 and ValueBox12 follow the same rule as g11C and g12C: a positive sum
            ' writes the two headings, then each nonzero value gets its own line.
            If ValueBox13.Valore + ValueBox12.Valore > 0.0R Then
                s &= StringTable.StringTable.GetString(279786)
                s &= StringTable.StringTable.GetString(279840)
                If ValueBox13.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(279934) &
                        Printing.ReportPrinter.FitString(ValueBox13.Valore.ToString(StringTable.StringTable.GetString(280048)), 6, 0) &
                        StringTable.StringTable.GetString(280056)
                End If
                If ValueBox12.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(280078) &
                        Printing.ReportPrinter.FitString(ValueBox12.Valore.ToString(StringTable.StringTable.GetString(280192)), 6, 0) &
                        StringTable.StringTable.GetString(280200)
                End If
            End If
            ' A nonzero sum is enough here, so a negative total still prints the heading and its
            ' entries. Example: with SpanLeftS positive, ValueBox09 = -1 and the rest 0, both the
            ' heading and the ValueBox09 line are written.
            If ValueBox09.Valore + ValueBox08.Valore + ValueBox11.Valore + ValueBox10.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(280222)
                If ValueBox09.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(280276)
                    s &= StringTable.StringTable.GetString(280366) &
                        Printing.ReportPrinter.FitString(ValueBox09.Valore.ToString(StringTable.StringTable.GetString(280480)), 6, 0) &
                        StringTable.StringTable.GetString(280488)
                End If
                If ValueBox08.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(280508)
                    s &= StringTable.StringTable.GetString(280608) &
                        Printing.ReportPrinter.FitString(ValueBox08.Valore.ToString(StringTable.StringTable.GetString(280722)), 6, 0) &
                        StringTable.StringTable.GetString(280730)
                    ' The _endLoad1Dialog description goes under ValueBox08, the second entry of
                    ' this group, whereas the g21C to g24C group places its _partitionA
                    ' description under its first entry.
                    s &= Formatting.NumberFormatter.IndentText(_endLoad1Dialog.DescrizioneCarichi, 18) &
                        StringTable.StringTable.GetString(280750)
                End If
                If ValueBox11.Valore > 0.0R Then
                    s &= StringTable.StringTable.GetString(280758)
                    s &= StringTable.StringTable.GetString(280882) &
                        Printing.ReportPrinter.FitString(ValueBox11.Valore.ToString(StringTable.StringTable.GetString(280996)), 6, 0) &
                        StringTable.StringTable.GetString(281004)
                    ' As with g23C, the ValueBox11 entry adds a fixed line and a dialog
                    ' description, here taken from _finish1Dialog.
                    s &= StringTable.StringTable.GetString(281026)
                    s &= Formatting.NumberFormatter.IndentText(_finish1Dialog.DescrizioneCarichi, 18) &
                        StringTable.StringTable.GetString(281108)
                End If
                ' ValueBox10, like g24C, is written as a single value line with no description.
                If ValueBox10.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(281116) &
                        Printing.ReportPrinter.FitString(ValueBox10.Valore.ToString(StringTable.StringTable.GetString(281230)), 6, 0) &
                        StringTable.StringTable.GetString(281238)
                End If
            End If
        End If

        ' This follows the block at 72, with SpanRightD as the gate. The verticalSeismicAccelD line
        ' at 200 uses the same SpanRightD check.
        If SpanRightD.Valore > 0.0R AndAlso g11D.Valore + g12D.Valore + g21D.Valore + g22D.Valore + g23D.Valore + g24D.Valore <> 0.0R Then
            ' This block sets the same flag as the two blocks above.
            ci_sono_carichi_applicati_piani = True
            s &= StringTable.StringTable.GetString(281260)
            ' The pair must be positive, as for g11C and g12C.
            If g11D.Valore + g12D.Valore > 0.0R Then
                s &= StringTable.StringTable.GetString(281416)
                s &= StringTable.StringTable.GetString(281470)
                If g11D.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(281564) &
                        Printing.ReportPrinter.FitString(g11D.Valore.ToString(StringTable.StringTable.GetString(281678)), 6, 0) &
                        StringTable.StringTable.GetString(281686)
                End If
                If g12D.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(281708) &
                        Printing.ReportPrinter.FitString(g12D.Valore.ToString(StringTable.StringTable.GetString(281822)), 6, 0) &
                        StringTable.StringTable.GetString(281830)
                End If
            End If
            ' This sub-block uses a nonzero test, as in the ValueBox block, rather than the
            ' positive test used for g21C to g24C.
            If g21D.Valore + g22D.Valore + g23D.Valore + g24D.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(281852)
                If g21D.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(281906)
                    s &= StringTable.StringTable.GetString(281996) &
                        Printing.ReportPrinter.FitString(g21D.Valore.ToString(StringTable.StringTable.GetString(282110)), 6, 0) &
                        StringTable.StringTable.GetString(282118)
                End If
                If g22D.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(282138)
                    s &= StringTable.StringTable.GetString(282238) &
                        Printing.ReportPrinter.FitString(g22D.Valore.ToString(StringTable.StringTable.GetString(282352)), 6, 0) &
                        StringTable.StringTable.GetString(282360)
                    ' The _endLoad2Dialog description sits under g22D, in the same position as
                    ' _endLoad1Dialog in the ValueBox block.
                    s &= Formatting.NumberFormatter.IndentText(_endLoad2Dialog.DescrizioneCarichi, 18) &
                        StringTable.StringTable.GetString(282380)
                End If
                If g23D.Valore > 0.0R Then
                    s &= StringTable.StringTable.GetString(282388)
                    s &= StringTable.StringTable.GetString(282512) &
                        Printing.ReportPrinter.FitString(g23D.Valore.ToString(StringTable.StringTable.GetString(282626)), 6, 0) &
                        StringTable.StringTable.GetString(282634)
                    ' The g23D entry follows the g23C pattern, with the description taken from
                    ' _finish3Dialog.
                    s &= StringTable.StringTable.GetString(282656)
                    s &= Formatting.NumberFormatter.IndentText(_finish3Dialog.DescrizioneCarichi, 18) &
                        StringTable.StringTable.GetString(282738)
                End If
                If g24D.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(282746) &
                        Printing.ReportPrinter.FitString(g24D.Valore.ToString(StringTable.StringTable.GetString(282860)), 6, 0) &
                        StringTable.StringTable.GetString(282868)
                End If
            End If
        End If

        ' This line is written after all three blocks, so it appears at most once. Example: with
        ' SpanLeftS = 0, all g values 0 and ValueBox13 = 2, the ValueBox block is never entered,
        ' the flag stays false and no ValueBox14 line is written.
        If ci_sono_carichi_applicati_piani Then
            s &= StringTable.StringTable.GetString(282890)
            s &= StringTable.StringTable.GetString(282898) &
                Printing.ReportPrinter.FitString(ValueBox14.Valore.ToString(StringTable.StringTable.GetString(283024)), 6, 0) &
                StringTable.StringTable.GetString(283032)
        End If

        ' Example: ValueBox16 = 0.3, ValueBox15 = -0.3 and verticalSeismicAccelD = 0 add up to 0,
        ' so the whole section, heading included, is skipped although two of its values are
        ' nonzero.
        If ValueBox16.Valore + ValueBox15.Valore + verticalSeismicAccelD.Valore > 0.0R Then
            ' This section does not depend on the flag. It is written when ValueBox16, ValueBox15
            ' and verticalSeismicAccelD add up to a positive value.
            s &= StringTable.StringTable.GetString(283040)
            ' This second SectionTitle call is reached only when this section is written, and it
            ' receives the same e and r as the first call.
            s &= Formatting.NumberFormatter.SectionTitle(e, r, StringTable.StringTable.GetString(283048), 4)
            If ValueBox16.Valore <> 0.0R Then
                ' In this section the input boxes and PSI_0 go through FitString with 4 rather
                ' than 6 as the second argument, while _calcValue19 and _calcValue20 keep 6.
                s &= StringTable.StringTable.GetString(283088) &
                    Printing.ReportPrinter.FitString(ValueBox16.Valore.ToString(StringTable.StringTable.GetString(283198)), 4, 0) &
                    StringTable.StringTable.GetString(283206)
                ' _snowLoad2.PSI_0 is printed only together with a nonzero ValueBox16, directly
                ' after it.
                s &= StringTable.StringTable.GetString(283232) &
                    Printing.ReportPrinter.FitString(_snowLoad2.PSI_0.ToString(StringTable.StringTable.GetString(283342)), 4, 0) &
                    StringTable.StringTable.GetString(283350)
            End If
            ' The sub-heading needs a positive sum of ValueBox15 and verticalSeismicAccelD. Each
            ' line below also needs the matching SpanLeftS or SpanRightD box to be nonzero, so this
            ' heading can appear with no line under it.
            If ValueBox15.Valore + verticalSeismicAccelD.Valore > 0.0R Then
                s &= StringTable.StringTable.GetString(283358)
                ' ValueBox15 is printed only when SpanLeftS is also nonzero. The line above it
                ' shows the stored field _calcValue19, which this function reads but never
                ' computes.
                If ValueBox15.Valore <> 0.0R AndAlso SpanLeftS.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(283412) &
                        Printing.ReportPrinter.FitString(_calcValue19.ToString(StringTable.StringTable.GetString(283522)), 6, 0) &
                        StringTable.StringTable.GetString(283530)
                    s &= StringTable.StringTable.GetString(283544) &
                        Printing.ReportPrinter.FitString(ValueBox15.Valore.ToString(StringTable.StringTable.GetString(283654)), 4, 0) &
                        StringTable.StringTable.GetString(283662)
                End If
                ' verticalSeismicAccelD is printed only when SpanRightD is also nonzero, together
                ' with the stored field _calcValue20, which this function only reads.
                If verticalSeismicAccelD.Valore <> 0.0R AndAlso SpanRightD.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(283684) &
                        Printing.ReportPrinter.FitString(_calcValue20.ToString(StringTable.StringTable.GetString(283794)), 6, 0) &
                        StringTable.StringTable.GetString(283802)
                    s &= StringTable.StringTable.GetString(283816) &
                        Printing.ReportPrinter.FitString(verticalSeismicAccelD.Valore.ToString(StringTable.StringTable.GetString(283926)), 4, 0) &
                        StringTable.StringTable.GetString(283934)
                End If
            End If
        End If

        ' This heading has its own test, separate from the three blocks below, and each of those
        ' blocks checks only its own part of the sum. Example: q01C = 2 and q01S = -3 give a total
        ' of -1, so the heading is skipped, yet the q..C block is still written because its own
        ' sum of 2 is positive.
        If q01C.Valore + q02C.Valore + q03C.Valore + q04C.Valore + q01S.Valore + q02aS.Valore + q02bS.Valore + q03S.Valore + q04S.Valore + q01D.Valore + q02aD.Valore + q02bD.Valore + q03D.Valore + q04D.Valore > 0.0R Then
            s &= StringTable.StringTable.GetString(283956)
            s &= Formatting.NumberFormatter.SectionTitle(e, r, StringTable.StringTable.GetString(283964), 4)
        End If

        ' The entries here are written in the order q01C, q02C, q03C, q04C, and each one only when
        ' it is nonzero.
        If q01C.Valore + q02C.Valore + q03C.Valore + q04C.Valore > 0.0R Then
            s &= StringTable.StringTable.GetString(284002)
            If q01C.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(284158)
                s &= StringTable.StringTable.GetString(284238) &
                    Printing.ReportPrinter.FitString(q01C.Valore.ToString(StringTable.StringTable.GetString(284340)), 6, 0) &
                    StringTable.StringTable.GetString(284348)
                ' The _partitionB description is indented 13, which is narrower than the 18 used
                ' in the g and ValueBox blocks.
                s &= Formatting.NumberFormatter.IndentText(_partitionB.DescrizioneCarichi, 13) &
                    StringTable.StringTable.GetString(284368)
                ' In each of the three point and line load blocks (216, 261, 315), the first entry
                ' is paired with psi0Q01, the middle ones with psi0Q02 and the last
                ' with psi0Q04. The PSI_0 line comes from _liveLoadB here, _liveLoadA at 301
                ' and _liveLoadC at 355, so the letters do not follow block order.
                s &= StringTable.StringTable.GetString(284376) &
                    Printing.ReportPrinter.FitString(psi0Q01.Valore.ToString(StringTable.StringTable.GetString(284478)), 6, 0) &
                    StringTable.StringTable.GetString(284486)
            End If
            ' The q02C entry is paired with psi0Q02 and has no description, unlike
            ' the q01C entry above it.
            If q02C.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(284494)
                s &= StringTable.StringTable.GetString(284584) &
                    Printing.ReportPrinter.FitString(q02C.Valore.ToString(StringTable.StringTable.GetString(284686)), 6, 0) &
                    StringTable.StringTable.GetString(284694)
                s &= StringTable.StringTable.GetString(284714) &
                    Printing.ReportPrinter.FitString(psi0Q02.Valore.ToString(StringTable.StringTable.GetString(284816)), 6, 0) &
                    StringTable.StringTable.GetString(284824)
            End If
            If q03C.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(284832)
                s &= StringTable.StringTable.GetString(284924) &
                    Printing.ReportPrinter.FitString(q03C.Valore.ToString(StringTable.StringTable.GetString(285026)), 6, 0) &
                    StringTable.StringTable.GetString(285034)
                ' The description is copied into a local once and then padded and rewritten below;
                ' the result is appended to s and is not stored back into _liveLoadB.
                Dim descrizioneB As String = _liveLoadB.DescrizioneCarichi
                ' Replace turns every occurrence of the first table string into the second one
                ' followed by 14 spaces, and the same 14 spaces go in front. Each piece after a
                ' replaced occurrence therefore gets the same padding as the first piece. If the
                ' first string never occurs, only the leading 14 spaces are added.
                s &= New String(" "c, 14) &
                    descrizioneB.Replace(StringTable.StringTable.GetString(285056), StringTable.StringTable.GetString(285064) & New String(" "c, 14))
                s &= StringTable.StringTable.GetString(285072)
                ' This PSI_0 is read straight from _liveLoadB, not from a psi0Q box.
                s &= StringTable.StringTable.GetString(285080) &
                    Printing.ReportPrinter.FitString(_liveLoadB.PSI_0.ToString(StringTable.StringTable.GetString(285182)), 6, 0) &
                    StringTable.StringTable.GetString(285190)
            End If
            ' The last entry of each point and line load block is written without a description,
            ' with psi0Q04 on the next line.
            If q04C.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(285198) &
                    Printing.ReportPrinter.FitString(q04C.Valore.ToString(StringTable.StringTable.GetString(285300)), 6, 0) &
                    StringTable.StringTable.GetString(285308)
                s &= StringTable.StringTable.GetString(285330) &
                    Printing.ReportPrinter.FitString(psi0Q04.Valore.ToString(StringTable.StringTable.GetString(285432)), 6, 0) &
                    StringTable.StringTable.GetString(285440)
            End If
        End If

        ' This block is not gated by SpanLeftS, unlike the ValueBox block earlier, so these
        ' entries can appear while SpanLeftS is zero.
        If q01S.Valore + q02aS.Valore + q02bS.Valore + q03S.Valore + q04S.Valore > 0.0R Then
            s &= StringTable.StringTable.GetString(285448)
            ' q01S is written with psi0Q01 and no description, while q01C carried the _partitionB
            ' text.
            If q01S.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(285604)
                s &= StringTable.StringTable.GetString(285684) &
                    Printing.ReportPrinter.FitString(q01S.Valore.ToString(StringTable.StringTable.GetString(285786)), 6, 0) &
                    StringTable.StringTable.GetString(285794)
                s &= StringTable.StringTable.GetString(285814) &
                    Printing.ReportPrinter.FitString(psi0Q01.Valore.ToString(StringTable.StringTable.GetString(285916)), 6, 0) &
                    StringTable.StringTable.GetString(285924)
            End If
            ' Example: q02aS = 2 and q02bS = -2 sum to 0, so neither value line, the
            ' _edgeLoad1Dialog description nor the psi0Q02 line is written, even though both
            ' values are nonzero.
            If q02aS.Valore + q02bS.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(285932)
                If q02aS.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(286022) &
                        Printing.ReportPrinter.FitString(q02aS.Valore.ToString(StringTable.StringTable.GetString(286124)), 6, 0) &
                        StringTable.StringTable.GetString(286132)
                End If
                If q02bS.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(286152) &
                        Printing.ReportPrinter.FitString(q02bS.Valore.ToString(StringTable.StringTable.GetString(286254)), 6, 0) &
                        StringTable.StringTable.GetString(286262)
                End If
                Dim descrizioneBordo1 As String = _edgeLoad1Dialog.DescrizioneCarichi
                ' The same padding rule applies here with 16 spaces. This description is written
                ' once, after whichever of the q02aS and q02bS lines are present,
                ' and only when their sum is nonzero.
                s &= New String(" "c, 16) &
                    descrizioneBordo1.Replace(StringTable.StringTable.GetString(286286), StringTable.StringTable.GetString(286294) & New String(" "c, 16))
                s &= StringTable.StringTable.GetString(286302)
                s &= StringTable.StringTable.GetString(286310) &
                    Printing.ReportPrinter.FitString(psi0Q02.Valore.ToString(StringTable.StringTable.GetString(286412)), 6, 0) &
                    StringTable.StringTable.GetString(286420)
            End If
            ' This follows the same pattern as q03C, with _liveLoadA supplying both the
            ' description and the PSI_0 value.
            If q03S.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(286428)
                s &= StringTable.StringTable.GetString(286520) &
                    Printing.ReportPrinter.FitString(q03S.Valore.ToString(StringTable.StringTable.GetString(286622)), 6, 0) &
                    StringTable.StringTable.GetString(286630)
                Dim descrizioneA As String = _liveLoadA.DescrizioneCarichi
                s &= New String(" "c, 14) &
                    descrizioneA.Replace(StringTable.StringTable.GetString(286652), StringTable.StringTable.GetString(286660) & New String(" "c, 14))
                s &= StringTable.StringTable.GetString(286668)
                s &= StringTable.StringTable.GetString(286676) &
                    Printing.ReportPrinter.FitString(_liveLoadA.PSI_0.ToString(StringTable.StringTable.GetString(286778)), 6, 0) &
                    StringTable.StringTable.GetString(286786)
            End If
            If q04S.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(286794) &
                    Printing.ReportPrinter.FitString(q04S.Valore.ToString(StringTable.StringTable.GetString(286896)), 6, 0) &
                    StringTable.StringTable.GetString(286904)
                s &= StringTable.StringTable.GetString(286926) &
                    Printing.ReportPrinter.FitString(psi0Q04.Valore.ToString(StringTable.StringTable.GetString(287028)), 6, 0) &
                    StringTable.StringTable.GetString(287036)
            End If
        End If

        ' This block is not gated by SpanRightD; as with the q..S block, a positive sum of its
        ' five values is the only test.
        If q01D.Valore + q02aD.Valore + q02bD.Valore + q03D.Valore + q04D.Valore > 0.0R Then
            s &= StringTable.StringTable.GetString(287044)
            If q01D.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(287200)
                s &= StringTable.StringTable.GetString(287280) &
                    Printing.ReportPrinter.FitString(q01D.Valore.ToString(StringTable.StringTable.GetString(287382)), 6, 0) &
                    StringTable.StringTable.GetString(287390)
                s &= StringTable.StringTable.GetString(287410) &
                    Printing.ReportPrinter.FitString(psi0Q01.Valore.ToString(StringTable.StringTable.GetString(287512)), 6, 0) &
                    StringTable.StringTable.GetString(287520)
            End If
            ' The same cancelling rule as for q02aS and q02bS applies: only a nonzero sum writes
            ' anything for this pair.
            If q02aD.Valore + q02bD.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(287528)
                If q02aD.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(287618) &
                        Printing.ReportPrinter.FitString(q02aD.Valore.ToString(StringTable.StringTable.GetString(287720)), 6, 0) &
                        StringTable.StringTable.GetString(287728)
                End If
                If q02bD.Valore <> 0.0R Then
                    s &= StringTable.StringTable.GetString(287748) &
                        Printing.ReportPrinter.FitString(q02bD.Valore.ToString(StringTable.StringTable.GetString(287850)), 6, 0) &
                        StringTable.StringTable.GetString(287858)
                End If
                Dim descrizioneBordo2 As String = _edgeLoad2Dialog.DescrizioneCarichi
                ' As at 285, 16 spaces on both sides of the replacement. This description follows
                ' the q02aD and q02bD lines and is written once for both.
                s &= New String(" "c, 16) &
                    descrizioneBordo2.Replace(StringTable.StringTable.GetString(287882), StringTable.StringTable.GetString(287890) & New String(" "c, 16))
                s &= StringTable.StringTable.GetString(287898)
                s &= StringTable.StringTable.GetString(287906) &
                    Printing.ReportPrinter.FitString(psi0Q02.Valore.ToString(StringTable.StringTable.GetString(288008)), 6, 0) &
                    StringTable.StringTable.GetString(288016)
            End If
            If q03D.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(288024)
                s &= StringTable.StringTable.GetString(288116) &
                    Printing.ReportPrinter.FitString(q03D.Valore.ToString(StringTable.StringTable.GetString(288218)), 6, 0) &
                    StringTable.StringTable.GetString(288226)
                ' Here the description and PSI_0 come from _liveLoadC, with the same 14-space
                ' padding rule as for q03C.
                Dim descrizioneC As String = _liveLoadC.DescrizioneCarichi
                s &= New String(" "c, 14) &
                    descrizioneC.Replace(StringTable.StringTable.GetString(288248), StringTable.StringTable.GetString(288256) & New String(" "c, 14))
                s &= StringTable.StringTable.GetString(288264)
                s &= StringTable.StringTable.GetString(288272) &
                    Printing.ReportPrinter.FitString(_liveLoadC.PSI_0.ToString(StringTable.StringTable.GetString(288374)), 6, 0) &
                    StringTable.StringTable.GetString(288382)
            End If
            If q04D.Valore <> 0.0R Then
                s &= StringTable.StringTable.GetString(288390) &
                    Printing.ReportPrinter.FitString(q04D.Valore.ToString(StringTable.StringTable.GetString(288492)), 6, 0) &
                    StringTable.StringTable.GetString(288500)
                s &= StringTable.StringTable.GetString(288522) &
                    Printing.ReportPrinter.FitString(psi0Q04.Valore.ToString(StringTable.StringTable.GetString(288624)), 6, 0) &
                    StringTable.StringTable.GetString(288632)
            End If
        End If
        ' s holds only the sections whose tests passed. When every box is zero, it still contains
        ' the chapter title, the first section title, the two fixed strings and the ValueBox17
        ' line.
        Return s
    End Function

#End Region
End Class
