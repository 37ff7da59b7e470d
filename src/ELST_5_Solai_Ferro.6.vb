' Builds a text calculation report for the form, writes it to a file in the project directory and
' opens it with an external application. WriteRelazione drives the work. It either resets or
' extends the shared _reportText, depending on the _reportCount call counter. It then appends the
' output of the section builders in a fixed order, passing each one the same page-number variable.
' BuildLoadSection, the first builder, composes the load and geometry section from the form's
' input controls and the load dialog objects.
Imports StringTable.StringTable
Imports Formatting.NumberFormatter
Imports Printing.ReportPrinter

Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits System.Windows.Forms.Form

#Region "Win Form Designer"

#End Region

#Region " Variabili Private"

    ''' <summary>
    ''' Counts WriteRelazione calls for the life of the form. Only the first call clears
    ''' _reportText, so each later call appends a new run after a separator instead of replacing
    ''' earlier output.
    ''' </summary>
    Private _reportCount As Byte

#End Region


#Region "Private Method"

    Private Sub WriteRelazione()
        _reportCount += 1
        Dim stream As IO.StreamWriter
        ' Page counter, set to 0 on every call and handed to each section builder in turn.
        ' BuildLoadSection takes it ByRef, so whatever value it leaves is the value the later
        ' builders receive.
        Dim flag As Integer = 0

        ' On the first run, any previous text is discarded and the opening header is written. On
        ' later runs the earlier report is kept and only a separator is appended.
        If _reportCount = 1 Then
            _reportText = ""
            _reportText += TP(274224)
        Else
            _reportText += TP(274380)
            flag = 0
        End If

        _reportText += TP(274390)
        ' The order of these appends is the order of the sections in the written file.
        _reportText += BuildLoadSection(flag)

        _reportText += RelazioneCarichi(flag)

        _reportText += BuildQuantityReport(flag)

        _reportText += BuildSummaryText(flag)

        _reportText += BuildFlagNotes(flag)

        _reportText += BuildSummaryText1(flag)

        _reportText += BuildSummaryText2(flag)

        _reportText += BuildReport(flag)

        ' Scrittura su file di testo
        _reportText += TP(274460)

        _reportText += New String("_", 20) & TP(274472)

        ' The footer stamps the current date, formatted with a TP format string, and the current
        ' time.
        Me._reportText &= TP(274480) & Format(Now, TP(274516)) & TP(274552) & TimeString & TP(274558)

        ' A StreamWriter built from a path alone creates or overwrites the file, so the file holds
        ' the whole accumulated _reportText, including earlier runs.
        stream = New IO.StreamWriter(DirectoryProgetto & TP(274564))
        stream.Write(Me._reportText)
        stream.Close()

        ' The writer is closed just above, so the file is complete before ApplicationPath is
        ' launched with a path under DirectoryProgetto as its argument.
        Call Process.Start(ApplicationPath, DirectoryProgetto & TP(274592))
    End Sub

    ''' <summary>
    ''' Returns the load and geometry section text. nProg is passed to every PaginaANumero call, so
    ''' the caller sees any change made to it.
    ''' </summary>
    Private Function BuildLoadSection(ByRef nProg As Int32) As String

        Dim sStr As String

        sStr = PaginaANumero(nProg, TP(274620))

        Dim NoteGenerali As String = TP(274678)

        ' The header note depends on which cantilever spans are positive. If neither is positive,
        ' the fallback text is used.
        If SpanLeftS.Valore + SpanRightD.Valore > 0 Then
            If SpanLeftS.Valore > 0 AndAlso SpanRightD.Valore > 0 Then
                NoteGenerali &= TP(274782)
            ElseIf SpanLeftS.Valore > 0 Then
                NoteGenerali &= TP(274858)
            Else
                NoteGenerali &= TP(274944)
            End If
        Else
            NoteGenerali &= TP(275026)
        End If

        NoteGenerali &= TP(275068)

        NoteGenerali &= TP(275076)

        ' A zero sum selects the "nothing present" text. Otherwise each nonzero value appends its
        ' own description: the g11C value uses _distributionB and the g12C value uses
        ' _fillLoad2Dialog.
        Select Case g11C.Valore + g12C.Valore = 0
            Case True
                NoteGenerali &= TP(275290)
            Case False

                If g11C.Valore <> 0 Then
                    NoteGenerali = NoteGenerali & TP(275332) & _distributionB.CaratteristicheStrutturaRipartizione
                End If
                If g12C.Valore <> 0 Then
                    NoteGenerali &= TP(275342)
                    NoteGenerali &= Me._fillLoad2Dialog.CaratteristicheRiempimento

                End If
        End Select
        NoteGenerali &= TP(275352)

        sStr &= DaRtfEVbANew(NoteGenerali, 0)

        sStr &= TP(275358)
        ' The left cantilever block pairs with _distributionA and _fillLoad1Dialog. Those objects
        ' are read only when their own value is nonzero.
        If SpanLeftS.Valore > 0 Then

            sStr &= TP(275366)
            ' Reassigned rather than appended, so the general note built above is not repeated in
            ' the left cantilever block.
            NoteGenerali = TP(275374)
            ' The test uses the sum, not each value. Values of 3 and -3 sum to zero and select the
            ' nothing-present text with no descriptions. Values of 0 and 2.5 take the False branch
            ' and append only the _fillLoad1Dialog text.
            Select Case ValueBox13.Valore + ValueBox12.Valore = 0
                Case True
                    NoteGenerali &= TP(275534)
                Case False
                    If ValueBox13.Valore <> 0 Then
                        NoteGenerali = NoteGenerali & TP(275576) & _distributionA.CaratteristicheStrutturaRipartizione
                    End If

                    If ValueBox12.Valore <> 0 Then
                        NoteGenerali &= TP(275592)
                        NoteGenerali &= Me._fillLoad1Dialog.CaratteristicheRiempimento

                    End If
            End Select
            NoteGenerali &= TP(275602)

            sStr &= DaRtfEVbANew(NoteGenerali, 0)

            sStr &= TP(275608)
        End If

        ' The right cantilever block pairs with _distributionC and _fillLoad3Dialog, under the same
        ' nonzero rule.
        If SpanRightD.Valore > 0 Then

            sStr &= TP(275616)
            NoteGenerali = TP(275624)
            Select Case g11D.Valore + g12D.Valore = 0
                Case True
                    NoteGenerali &= TP(275780)
                Case False

                    If g11D.Valore <> 0 Then
                        NoteGenerali = NoteGenerali & TP(275822) & _distributionC.CaratteristicheStrutturaRipartizione
                    End If


                    If g12D.Valore <> 0 Then
                        NoteGenerali &= TP(275838)
                        NoteGenerali &= Me._fillLoad3Dialog.CaratteristicheRiempimento

                    End If
            End Select
            NoteGenerali &= TP(275848)

            sStr &= DaRtfEVbANew(NoteGenerali, 0)

            sStr &= TP(275854)
        End If

        ' The snow and seismic section appears only when one of the three values is positive. The
        ' seismic part needs ValueBox15 or verticalSeismicAccelD.
        If ValueBox16.Valore + ValueBox15.Valore + verticalSeismicAccelD.Valore > 0 Then

            sStr &= PaginaANumero(nProg, TP(275862))

            sStr &= TP(275924)

            ' An empty snow description adds nothing to the section.
            If Me._snowLoad2.DescrizioneCarichi <> "" Then

                sStr &= TP(276156)
                sStr &= DaRtfEVbANew(Me._snowLoad2.DescrizioneCarichi, 10)

            End If


            ' If only ValueBox16 is positive, the section header and any snow text appear, but the
            ' seismic part is left out.
            If ValueBox15.Valore + verticalSeismicAccelD.Valore > 0 Then

                sStr &= TP(276220)

                sStr &= TP(276228)
                sStr &= DaRtfEVbANew(Me._seismicLoad.DescrizioneCarichi, 10)

            End If

        End If

        sStr &= TP(276294)

        sStr &= PaginaANumero(nProg, TP(276302))
        sStr = sStr & TP(276364) & cboTipoDiFerro.Text
        sStr &= TP(276436)
        sStr &= PaginaANumero(nProg, TP(276444))
        sStr = sStr & TP(276542) & cboPutrella.Text & TP(276614)

        ' The spacing is scaled by 100 before formatting, so 0.6 becomes 60, which is then passed
        ' to FitString with a width of 6.
        sStr = sStr & TP(276622) & FitString((ProfileSpacing.Valore * 100).ToString, 6, 0)
        sStr &= TP(276694)

        sStr &= PaginaANumero(nProg, TP(276702))

        ' A CantileverSides outside 0 to 3 adds no line.
        Select Case CantileverSides
            Case 0
                sStr &= TP(276808)
            Case 1
                sStr &= TP(276874)
            Case 2
                sStr &= TP(276982)
            Case 3
                sStr &= TP(277090)
        End Select

        ' A zero left span is replaced by FixityLeft, and a zero right span by FixityRight.
        If SpanLeftS.Valore <> 0 Then

            ' Only one of the two lines appears, the span line or the fixity line. Spans are
            ' formatted with a TP format string, while fixity values use the default ToString.
            sStr = sStr & TP(277176) & FitString(SpanLeftS.Valore.ToString(TP(277248)), 6, 0) & TP(277256)
        Else
            sStr = sStr & TP(277264) & FitString(FixityLeft.Valore.ToString, 6, 0) & TP(277336)
        End If


        sStr = sStr & TP(277346) & FitString(SpanCenterC.Valore.ToString(TP(277418)), 6, 0) & TP(277426)

        If SpanRightD.Valore <> 0 Then
            sStr = sStr & TP(277434) & FitString(SpanRightD.Valore.ToString(TP(277506)), 6, 0) & TP(277514)
        Else
            sStr = sStr & TP(277522) & FitString(FixityRight.Valore.ToString, 6, 0) & TP(277594)
        End If

        Return sStr
    End Function

#End Region

End Class
