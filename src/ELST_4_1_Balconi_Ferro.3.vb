' Builds two blocks of report text for a structural calculation from the form's numeric inputs and
' computed fields, joining string-table entries by concatenation. BuildLoadDescription lists the
' loads as they were entered, grouped into chapters by load type. BuildStructuralSummary lists the
' loads acting on the beam, with most variable loads scaled by a combination coefficient. Both
' take the index ByRef and hand it straight to the NumberFormatter calls, so any change those
' calls make reaches the caller. A section or a line is written only when its values are nonzero.
Imports Opzione
Imports BoxNumerico
Imports BoxTesto
Imports FerriBox
Imports Scelta
Imports BoxNomeFile
Imports System.Windows.Forms.ListViewItem
Imports Formatting
Imports Printing

Partial Public NotInheritable Class ELST_4_1_Balconi_Ferro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seismic force at the tip, shown in BuildStructuralSummary. It is printed only when it is
    ''' nonzero and the seismic load qSisma is positive.
    ''' </summary>
    Private _seismicTipForce As Double

    ''' <summary>
    ''' Returns the load-description text: a footer block, the first chapter title, the span, and
    ''' then up to three optional sections. The sections cover permanent and accessory loads, snow
    ''' and seismic loads, and point, end and variable loads. Each section is added only when its
    ''' guard sum allows it.
    ''' </summary>
    Private Function BuildLoadDescription(ByRef indice As Integer) As String
        Dim t As String

        ' Every piece of text and every number format comes from StringTable by numeric key, so
        ' changing a label or a decimal format means changing the table, not this code.
        t = NumberFormatter.ELSTrd_PIEDE(indice, StringTable.StringTable.GetString(236272))

        Dim capitolo As Integer

        ' capitolo is reset here and the same variable is passed to each later chapter-title call,
        ' so every title in this function numbers from one shared counter.
        capitolo = 0
        t = t & NumberFormatter.ELSTrd_TITOLO_CAPITOLO(indice, capitolo, StringTable.StringTable.GetString(236332), 4)

        '-------------------------------------------------------------------------------------

        t = t & StringTable.StringTable.GetString(236374)

        ' The span line is always written, whatever the loads. Like every value line below, it
        ' formats the number with a table format string and passes the result to
        ' ReportPrinter.FitString with 6 and 0.
        t = t & StringTable.StringTable.GetString(236424) & ReportPrinter.FitString(bLUNinteras.Valore.ToString(StringTable.StringTable.GetString(236532)), 6, 0) & StringTable.StringTable.GetString(236540)

        ' The guard uses `<>` 0 on the sum of six inputs, so a single nonzero input is enough. For
        ' example, qDLsx = 0 and QpTamp = 1.2 give a sum of 1.2, and the section opens with only
        ' the QpTamp line inside.
        If qDLsx.Valore + qDLdx.Valore + qPLsx.Valore + QpAcc.Valore + QpAccPort.Valore + QpTamp.Valore <> 0 Then
            t = t & StringTable.StringTable.GetString(236560)
            If qDLsx.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(236610)
                t = t & StringTable.StringTable.GetString(236696) & ReportPrinter.FitString(qDLsx.Valore.ToString(StringTable.StringTable.GetString(236804)), 6, 0) & StringTable.StringTable.GetString(236812)
            End If
            If qDLdx.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(236832)
                t = t & StringTable.StringTable.GetString(236928) & ReportPrinter.FitString(qDLdx.Valore.ToString(StringTable.StringTable.GetString(237036)), 6, 0) & StringTable.StringTable.GetString(237044)

                Dim DescCarLin As String
                ' The description text comes from the _firstEndLoads object. Each occurrence of
                ' one table string is replaced by another followed by 16 spaces, so every segment
                ' after the first gets the same 16-space lead that is put before the first.
                DescCarLin = _firstEndLoads.DescrizioneCarichi
                t = t & Space(16) & DescCarLin.Replace(StringTable.StringTable.GetString(237064), StringTable.StringTable.GetString(237072) & Space(16))

                t = t & StringTable.StringTable.GetString(237080)
            End If

            ' This string is appended whenever the section is open, between the distributed lines
            ' above and the point-type lines below, even if none of the latter are printed.
            t = t & StringTable.StringTable.GetString(237088)

            If qPLsx.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(237218) & ReportPrinter.FitString(qPLsx.Valore.ToString(StringTable.StringTable.GetString(237328)), 6, 0) & StringTable.StringTable.GetString(237336)
            End If
            If QpAcc.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(237358) & ReportPrinter.FitString(QpAcc.Valore.ToString(StringTable.StringTable.GetString(237468)), 6, 0) & StringTable.StringTable.GetString(237476)
            End If
            If QpAccPort.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(237498) & ReportPrinter.FitString(QpAccPort.Valore.ToString(StringTable.StringTable.GetString(237608)), 6, 0) & StringTable.StringTable.GetString(237616)
                t = t & StringTable.StringTable.GetString(237638)
                Dim DescCarAcc As String
                ' This is the same indentation scheme used above, this time applied to the
                ' descriptions held by _finishLoad.
                DescCarAcc = _finishLoad.DescrizioneCarichi
                t = t & Space(16) & DescCarAcc.Replace(StringTable.StringTable.GetString(237716), StringTable.StringTable.GetString(237724) & Space(16))
                t = t & StringTable.StringTable.GetString(237732)
            End If
            If QpTamp.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(237740) & ReportPrinter.FitString(QpTamp.Valore.ToString(StringTable.StringTable.GetString(237850)), 6, 0) & StringTable.StringTable.GetString(237858)
            End If

            t = t & StringTable.StringTable.GetString(237880)
            ' The length line closes the section and is written whenever the section is open, even
            ' if only one load line appeared.
            t = t & StringTable.StringTable.GetString(237888) & ReportPrinter.FitString(bLUNbalcone.Valore.ToString(StringTable.StringTable.GetString(238014)), 6, 0) & StringTable.StringTable.GetString(238022)
        End If

        ' This guard uses `> 0`, unlike the first section. For example, qneve = 2 and qSisma = 0
        ' give 2, so the chapter title and only the snow lines are written.
        If qneve.Valore + qSisma.Valore > 0 Then
            t = t & StringTable.StringTable.GetString(238030)
            t = t & NumberFormatter.ELSTrd_TITOLO_CAPITOLO(indice, capitolo, StringTable.StringTable.GetString(238038), 4)

            If qneve.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(238078) & ReportPrinter.FitString(qneve.Valore.ToString(StringTable.StringTable.GetString(238172)), 6, 0) & StringTable.StringTable.GetString(238180)
                ' The snow combination factor is read from _snowLoads rather than from a form
                ' input, and it is printed only together with a nonzero snow load.
                t = t & StringTable.StringTable.GetString(238202) & ReportPrinter.FitString(_snowLoads.PSI_0.ToString(StringTable.StringTable.GetString(238296)), 6, 0) & StringTable.StringTable.GetString(238304)
            End If
            If qSisma.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(238312)
                ' The seismic sub-block prints the natural period stored in _naturalPeriod before
                ' the seismic load value itself.
                t = t & StringTable.StringTable.GetString(238410) & ReportPrinter.FitString(_naturalPeriod.ToString(StringTable.StringTable.GetString(238520)), 6, 0) & StringTable.StringTable.GetString(238528)
                t = t & StringTable.StringTable.GetString(238542) & ReportPrinter.FitString(qSisma.Valore.ToString(StringTable.StringTable.GetString(238652)), 6, 0) & StringTable.StringTable.GetString(238660)
            End If
        End If

        ' The third chapter opens when the five point, end and variable inputs sum to a positive
        ' value. Inside it, each subgroup has its own guard.
        If qPuntuale.Valore + qPermEstremoDx.Valore + qAccEstremoDx.Valore + qAccidentale.Valore + qVariabile.Valore > 0 Then
            t = t & StringTable.StringTable.GetString(238680)
            t = t & NumberFormatter.ELSTrd_TITOLO_CAPITOLO(indice, capitolo, StringTable.StringTable.GetString(238688), 4)

            If qPuntuale.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(238726)
                t = t & StringTable.StringTable.GetString(238806) & ReportPrinter.FitString(qPuntuale.Valore.ToString(StringTable.StringTable.GetString(238908)), 6, 0) & StringTable.StringTable.GetString(238916)
                t = t & StringTable.StringTable.GetString(238936) & ReportPrinter.FitString(bLUNpuntuale.Valore.ToString(StringTable.StringTable.GetString(239038)), 6, 0) & StringTable.StringTable.GetString(239046)
            End If

            ' This subgroup opens if either end load is nonzero. Its shared description and its
            ' length line follow whichever of the two values were printed.
            If qPermEstremoDx.Valore + qAccEstremoDx.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(239054)
                If qPermEstremoDx.Valore <> 0 Then
                    t = t & StringTable.StringTable.GetString(239144) & ReportPrinter.FitString(qPermEstremoDx.Valore.ToString(StringTable.StringTable.GetString(239246)), 6, 0) & StringTable.StringTable.GetString(239254)
                End If
                If qAccEstremoDx.Valore <> 0 Then
                    t = t & StringTable.StringTable.GetString(239274) & ReportPrinter.FitString(qAccEstremoDx.Valore.ToString(StringTable.StringTable.GetString(239376)), 6, 0) & StringTable.StringTable.GetString(239384)
                End If
                Dim DescCarDx As String
                DescCarDx = _rightEndLoad.DescrizioneCarichi
                ' The descriptions for the end loads come from _rightEndLoad and use the same
                ' 16-space continuation lead.
                t = t & Space(16) & DescCarDx.Replace(StringTable.StringTable.GetString(239408), StringTable.StringTable.GetString(239416) & Space(16))
                t = t & StringTable.StringTable.GetString(239424)
                t = t & StringTable.StringTable.GetString(239432) & ReportPrinter.FitString(bLUNestremoDx.Valore.ToString(StringTable.StringTable.GetString(239534)), 6, 0) & StringTable.StringTable.GetString(239542)
            End If

            If qAccidentale.Valore + qVariabile.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(239550)
                If qAccidentale.Valore <> 0 Then
                    t = t & StringTable.StringTable.GetString(239642) & ReportPrinter.FitString(qAccidentale.Valore.ToString(StringTable.StringTable.GetString(239744)), 6, 0) & StringTable.StringTable.GetString(239752)
                    Dim DescCarAccid As String
                    DescCarAccid = _accidentalLoad.DescrizioneCarichi
                    ' The accidental-load description uses a 14-space lead instead of 16, so its
                    ' continuation lines sit two columns further left than the other descriptions.
                    t = t & Space(14) & DescCarAccid.Replace(StringTable.StringTable.GetString(239774), StringTable.StringTable.GetString(239782) & Space(14))
                    t = t & StringTable.StringTable.GetString(239790)
                    ' The combination factor printed here belongs to _accidentalLoad, and it
                    ' appears only when qAccidentale is nonzero.
                    t = t & StringTable.StringTable.GetString(239798) & ReportPrinter.FitString(_accidentalLoad.PSI_0.ToString(StringTable.StringTable.GetString(239900)), 6, 0) & StringTable.StringTable.GetString(239908)
                End If
                If qVariabile.Valore <> 0 Then
                    t = t & StringTable.StringTable.GetString(239916) & ReportPrinter.FitString(qVariabile.Valore.ToString(StringTable.StringTable.GetString(240018)), 6, 0) & StringTable.StringTable.GetString(240026)
                    ' The length of the variable load is printed only together with a nonzero
                    ' variable value.
                    t = t & StringTable.StringTable.GetString(240048) & ReportPrinter.FitString(bLUNvariabile.Valore.ToString(StringTable.StringTable.GetString(240150)), 6, 0) & StringTable.StringTable.GetString(240158)
                End If
            End If
        End If

        ' The result is the whole concatenated text, and no line ending is added here. Any
        ' separation comes from the table strings themselves.
        Return t

    End Function

    ''' <summary>
    ''' Returns the summary of loads acting on the beam: a fixed header, the beam weight, and then
    ''' permanent, seismic and variable blocks, each written only when its guard passes.
    ''' </summary>
    Private Function BuildStructuralSummary(ByRef indice As Integer) As String
        Dim t As String

        ' The footer call is the same as in BuildLoadDescription, but with a different table key.
        ' These five header strings are then appended unconditionally.
        t = NumberFormatter.ELSTrd_PIEDE(indice, StringTable.StringTable.GetString(240166))

        t = t & StringTable.StringTable.GetString(240248)
        t = t & StringTable.StringTable.GetString(240338)
        t = t & StringTable.StringTable.GetString(240436)
        t = t & StringTable.StringTable.GetString(240524)
        t = t & StringTable.StringTable.GetString(240532)

        ' The beam weight line is always present, whatever the loads.
        t = t & StringTable.StringTable.GetString(240572) & ReportPrinter.FitString(_beamWeight.ToString(StringTable.StringTable.GetString(240590)), 6, 0) & StringTable.StringTable.GetString(240598)

        ' This block opens only if _additionalLoad plus _tipPermanentLoad is positive. Within it,
        ' each line is written only for a nonzero value.
        If _additionalLoad + _tipPermanentLoad > 0 Then
            t = t & StringTable.StringTable.GetString(240622)
            If _additionalLoad <> 0 Then
                t = t & StringTable.StringTable.GetString(240662) & ReportPrinter.FitString(_additionalLoad.ToString(StringTable.StringTable.GetString(240680)), 6, 0) & StringTable.StringTable.GetString(240688)
            End If
            If _tipPermanentLoad <> 0 Then
                t = t & StringTable.StringTable.GetString(240712) & ReportPrinter.FitString(_tipPermanentLoad.ToString(StringTable.StringTable.GetString(240730)), 6, 0) & StringTable.StringTable.GetString(240738)
            End If
        End If

        ' The seismic forces are shown only under a positive seismic load. A nonzero force with no
        ' seismic load is not printed.
        If qSisma.Valore > 0 Then
            t = t & StringTable.StringTable.GetString(240762)
            If _seismicLineForce <> 0 Then
                t = t & StringTable.StringTable.GetString(240790) & ReportPrinter.FitString(_seismicLineForce.ToString(StringTable.StringTable.GetString(240808)), 6, 0) & StringTable.StringTable.GetString(240816)
            End If
            If _seismicTipForce <> 0 Then
                t = t & StringTable.StringTable.GetString(240840) & ReportPrinter.FitString(_seismicTipForce.ToString(StringTable.StringTable.GetString(240858)), 6, 0) & StringTable.StringTable.GetString(240866)
            End If
        End If

        ' The guard sums the raw inputs, before any scaling. The lines below then print most of
        ' these values multiplied by coeffCombinazione.
        If qneve.Valore + qPuntuale.Valore + qPermEstremoDx.Valore + qAccEstremoDx.Valore + qAccidentale.Valore + qVariabile.Valore > 0 Then
            t = t & StringTable.StringTable.GetString(240890)
            If qneve.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(240926)
                ' The value printed is the snow load times the combination coefficient. For
                ' example, qneve = 1.5 and coeffCombinazione = 0.6 give 0.9. With a coefficient of
                ' 0 the line is still written, showing zero.
                t = t & StringTable.StringTable.GetString(240968) & ReportPrinter.FitString((qneve.Valore * coeffCombinazione.Valore).ToString(StringTable.StringTable.GetString(240986)), 6, 0) & StringTable.StringTable.GetString(240994)
            End If
            If qPuntuale.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(241018)
                ' The point load is the one value in this block printed as entered, without the
                ' combination coefficient.
                t = t & StringTable.StringTable.GetString(241080) & ReportPrinter.FitString(qPuntuale.Valore.ToString(StringTable.StringTable.GetString(241098)), 6, 0) & StringTable.StringTable.GetString(241106)
            End If
            If qPermEstremoDx.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(241132)
                ' The permanent end load is listed here and scaled by coeffCombinazione, just like
                ' the accidental and variable values that follow.
                t = t & StringTable.StringTable.GetString(241198) & ReportPrinter.FitString((qPermEstremoDx.Valore * coeffCombinazione.Valore).ToString(StringTable.StringTable.GetString(241216)), 6, 0) & StringTable.StringTable.GetString(241224)
            End If
            If qAccEstremoDx.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(241248)
                t = t & StringTable.StringTable.GetString(241314) & ReportPrinter.FitString((qAccEstremoDx.Valore * coeffCombinazione.Valore).ToString(StringTable.StringTable.GetString(241332)), 6, 0) & StringTable.StringTable.GetString(241340)
            End If
            If qAccidentale.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(241364)
                t = t & StringTable.StringTable.GetString(241426) & ReportPrinter.FitString((qAccidentale.Valore * coeffCombinazione.Valore).ToString(StringTable.StringTable.GetString(241444)), 6, 0) & StringTable.StringTable.GetString(241452)
            End If
            If qVariabile.Valore <> 0 Then
                t = t & StringTable.StringTable.GetString(241476)
                t = t & StringTable.StringTable.GetString(241538) & ReportPrinter.FitString((qVariabile.Valore * coeffCombinazione.Valore).ToString(StringTable.StringTable.GetString(241556)), 6, 0) & StringTable.StringTable.GetString(241564)
            End If
        End If

        ' The text is returned as built, so the caller's output follows the order of the appends
        ' above.
        Return t

    End Function

End Class
