' Builds a text report from this form's inputs and computed section data, then opens it in an
' external editor. GenerateReport writes everything through one VB file number: the inputs
' (_modularRatio, cbClasse, cbAcciaio, the contour vertices, the bars, the centroid and three
' entered values), then the plane coefficients and intercepts, the plane values at vertices and
' bars, and limit rows checked against NumberFormatter data. Before writing, it deletes files
' matching a pattern if a directory under ReportFolder exists. After the file is closed, a hidden
' RichTextBox loads an RTF file from ReportFolder, appends the clipboard contents and saves the
' result under another name, and Shell starts NumberFormatter.EditorPath. The counts, the section
' arrays and the plane fields are class state that must be filled before the call.
Imports Formatting
Imports Printing

Partial Public Class ELST_2_VerSezQ
    Inherits Form

    ''' <summary>
    ''' Only element 0 is read, and only when _planeC and _planeB are both exactly zero; its sign
    ''' then picks one of two lines. In that case the array must exist and hold at least one
    ''' element, or the read throws.
    ''' </summary>
    Private _momentValues() As Double

    ''' <summary>
    ''' Takes no arguments and returns nothing. Every value comes from form controls,
    ''' NumberFormatter settings and fields set before the call. The text goes to one file, and a
    ''' second step merges the clipboard into an RTF file and hands a file to the editor.
    ''' </summary>
    Private Sub GenerateReport()

        ' wTxt is used only after FileClose, for the RTF step, and is never added to the form's
        ' controls.
        Dim wTxt As RichTextBox

        Dim l As Integer
        ' d holds _planeC * _planeB and is only compared with zero, to find out whether either
        ' coefficient is zero.
        Dim d As Double
        Dim k As Integer
        Dim t As Integer
        ' Y holds whichever of two strings the latest limit comparison chose; each comparison
        ' overwrites it before it is printed.
        Dim Y As String
        Dim g As Double


        Dim Estensione As String = ""
        ' This deletion runs before FileOpen and outside the Try, so an error from Kill leaves no
        ' file number open. Kill raises an error when the pattern matches no file.
        If IO.Directory.Exists(NumberFormatter.ReportFolder & StringTable.StringTable.GetString(145198)) Then
            ' pulizia eventuali files precedenti
            Kill(NumberFormatter.ReportFolder & StringTable.StringTable.GetString(145254))
        End If

        ' Every print call below writes through this file number. It stays open until
        ' FileClose, which runs in the Finally block even when an exception is thrown.
        t = FreeFile()
        ' OpenMode.Output creates the file or truncates an existing one, so each run starts from
        ' an empty report.
        FileOpen(t, NumberFormatter.ReportFolder & StringTable.StringTable.GetString(145310), OpenMode.Output)
        Try

        ReportPrinter.PrintHeader(t, StringTable.StringTable.GetString(145366))
        ReportPrinter.PrintLabeledLine(t, StringTable.StringTable.GetString(145372), 0, True, False, 20, 20)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(145494))
        ReportPrinter.PrintLabeledLine(t, StringTable.StringTable.GetString(145524), 0, False, False, 20, 20)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(145608))
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(145638), True)
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(145710) & _modularRatio.ToString(StringTable.StringTable.GetString(145788)), False)
        ' CDbl throws InvalidCastException when cbClasse.Text is not numeric. The limit checks
        ' further down use Val instead, which reads only a leading numeric prefix and gives 0 for
        ' plain text.
        ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(145796), CDbl(cbClasse.Text), StringTable.StringTable.GetString(145874), 45, 0, True)
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(145890) & cbAcciaio.Text, False)

        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(145968), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(146064))
        ReportPrinter.PrintFormattedValues(t, 5, StringTable.StringTable.GetString(146094), 800, False)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(146526))
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(146556), False)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(146682))
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(146712), False)
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(146784), False)
        ReportPrinter.PrintBlankLines(t, 1)
        ' The arrays are read from index 1 to _vertexCount. _contourX and _contourY therefore
        ' need at least _vertexCount + 1 elements.
        For k = 1 To _vertexCount
            ' The argument after t equals the number of leading value pairs that carry data: three
            ' here (k, _contourX, _contourY), four in the bar loop and two in the plane-value
            ' loops. The trailing 0, 2 pairs fill the fixed parameter list.
            ReportPrinter.PrintColumns(t, 3, 5, 13, k, 0, _contourX(k), 1, _contourY(k), 1, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2)
        Next
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(146856))
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(146886), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(146916))
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(146946))
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(146976), False)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(147108))
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(147138), False)
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(147230), False)
        ReportPrinter.PrintBlankLines(t, 1)
        ' Same 1-based rule: the fibre arrays need at least _barCount + 1 elements.
        For k = 1 To _barCount
            ReportPrinter.PrintColumns(t, 4, 5, 11, k, 0, _barArea(k), 2, _barX(k), 1, _barY(k), 1, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2)
        Next
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(147322))
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(147352), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(147458))
        ReportPrinter.PrintBlankLines(t, 1)
        ' _centroidX and _centroidY are printed as stored; this method does not compute them.
        ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(147488), _centroidX, StringTable.StringTable.GetString(147504), 15, 1, True)
        ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(147512), _centroidY, StringTable.StringTable.GetString(147528), 15, 1, True)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(147536), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(147636))
        ReportPrinter.PrintFormattedValues(t, 5, StringTable.StringTable.GetString(147666), 800, False)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(147844))
        ' The three entered values are read through the GetNumericBox accessors at print time, and
        ' nothing here checks them.
        ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(147874), GetNumericBox6().Valore, StringTable.StringTable.GetString(147888), 24, 1, True)
        ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(147954), GetNumericBox5().Valore, StringTable.StringTable.GetString(147968), 24, 1, True)
        ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(148060), GetNumericBox7().Valore, StringTable.StringTable.GetString(148074), 24, 1, True)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(148166))
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(148196), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(148262))
        ReportPrinter.PrintFormattedValues(t, 5, StringTable.StringTable.GetString(148292), 800, False)
        ReportPrinter.PrintBlankLines(t, 1)
        ' C is passed negated, while B and _planeA0 are passed as they are.
        ReportPrinter.PrintIndentedLine(t, 5, FormatCoefficients(-_planeC, _planeB, _planeA0), False)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(148424))
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(148454), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(148584))

        ' The test is an exact Double comparison. d is zero when either factor is zero, and also
        ' when the product of two tiny non-zero values underflows, in which case the inner Case
        ' Else divides by _planeC.
        d = _planeC * _planeB

        Select Case d
            Case 0
                ' At least one of C and B is zero here; this inner Select finds out which.
                Select Case _planeC
                    Case 0
                        ' When C and B are both 0, no division is done. A fixed line is printed,
                        ' and the sign of _momentValues(0) chooses the next one. A value of
                        ' exactly 0 takes the Else branch.
                        If _planeB = 0 Then
                            ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(148614), False)
                            If _momentValues(0) < 0 Then
                                ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(148836), True)
                            Else
                                ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(148874), True)
                            End If
                        Else
                            ' C = 0 and B is non-zero, so only -A0/B is finite. For example,
                            ' _planeA0 = 6 and B = 3 prints -2.
                            ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(148912), False)
                            ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(148984), -_planeA0 / _planeB, StringTable.StringTable.GetString(149024), 30, 2, True)
                        End If
                    Case Else
                        ' B = 0 and C is non-zero, so only A0/C is finite. For example, _planeA0 =
                        ' 6 and C = -4 prints -1.5.
                        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(149032), False)
                        ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(149104), _planeA0 / _planeC, StringTable.StringTable.GetString(149142), 30, 2, True)
                End Select
            Case Else
                ' Both coefficients are non-zero. For example, with _planeA0 = 10, C = 2 and
                ' B = -5, this prints 10/2 = 5 and the next line prints -10/-5 = 2.
                ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(149150), _planeA0 / _planeC, StringTable.StringTable.GetString(149190), 30, 2, True)
                ReportPrinter.PrintTableRow(t, 5, StringTable.StringTable.GetString(149198), -_planeA0 / _planeB, StringTable.StringTable.GetString(149238), 30, 2, True)
        End Select

        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(149246))
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(149276), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(149364))
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(149394), False)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(149542), False)
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(149594), False)
        ReportPrinter.PrintBlankLines(t, 1)

        ' _vertexU and _vertexV are indexed over the same 1 to _vertexCount range as the contour
        ' arrays, so they need the same length.
        For k = 1 To _vertexCount
            ' Positive plane values are printed as 0, so this column never shows a positive
            ' vertex value. For example, 3.2 becomes 0 and -4.1 stays -4.1.
            g = PlaneValue(_planeA, _planeB, _planeC, _vertexU(k), _vertexV(k))
            If g > 0 Then
                g = 0
            End If
            ReportPrinter.PrintColumns(t, 2, 5, 13, k, 0, g, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2)
        Next
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(149642))
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(149672), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(149726))
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(149756), False)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(149910), False)
        ReportPrinter.PrintIndentedLine(t, 5, StringTable.StringTable.GetString(149960), False)
        ReportPrinter.PrintBlankLines(t, 1)

        For k = 1 To _barCount
            ' Unlike the vertex loop, values are not clamped here. Each value is scaled by
            ' _modularRatio, with _barU and _barV passed as the point coordinates.
            g = _modularRatio * PlaneValue(_planeA, _planeB, _planeC, _barU(k), _barV(k))
            ReportPrinter.PrintColumns(t, 2, 5, 13, k, 0, g, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2, 0, 2)
        Next
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(150008))
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(150038), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(150072))
        ReportPrinter.PrintBlankLines(t, 1)
        ' Label1's text is upper-cased only for the printout; the control is left unchanged.
        ReportPrinter.PrintIndentedLine(t, 7, Label1.Text.ToUpper, False)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintTableRow(t, 7, ResultLabel.Text.Trim, resultBox1.Valore, StringTable.StringTable.GetString(150102), 55, 1, False)
        ' The absolute value is compared with <=. Against a PrimaryLimit of 10, a result of -12
        ' selects the second string and exactly 10 selects the first. GetClassLimits is called
        ' again at each use, with the raw text and its Val.
        If Math.Abs(resultBox1.Valore) <= NumberFormatter.GetClassLimits(cbClasse.Text, Val(cbClasse.Text)).PrimaryLimit Then
            Y = StringTable.StringTable.GetString(150118)
        Else
            Y = StringTable.StringTable.GetString(150126)
        End If
        ' The limit is printed negated, while the check above compared it with an absolute value.
        ReportPrinter.PrintTableRow(t, 3, Y, -NumberFormatter.GetClassLimits(cbClasse.Text, Val(cbClasse.Text)).PrimaryLimit, StringTable.StringTable.GetString(150132), 13, 1, True)
        ReportPrinter.PrintTableRow(t, 7, HeaderLabel.Text.Trim, GetNumericBox78().Valore, StringTable.StringTable.GetString(150148), 55, 1, False)
        If Math.Abs(GetNumericBox78().Valore) <= NumberFormatter.GetClassLimits(cbClasse.Text, Val(cbClasse.Text)).SecondaryLimit Then
            Y = StringTable.StringTable.GetString(150164)
        Else
            Y = StringTable.StringTable.GetString(150172)
        End If
        ReportPrinter.PrintTableRow(t, 3, Y, -NumberFormatter.GetClassLimits(cbClasse.Text, Val(cbClasse.Text)).SecondaryLimit, StringTable.StringTable.GetString(150178), 13, 1, True)
        ReportPrinter.PrintTableRow(t, 7, SecondCaptionLabel.Text.Trim, GetNumericBox72().Valore, StringTable.StringTable.GetString(150194), 55, 1, False)
        ' This check and the next one compare against the same AllowableStress from
        ' GetSteelData(cbAcciaio.Text).
        If Math.Abs(GetNumericBox72().Valore) <= NumberFormatter.GetSteelData(cbAcciaio.Text).AllowableStress Then
            Y = StringTable.StringTable.GetString(150210)
        Else
            Y = StringTable.StringTable.GetString(150218)
        End If
        ReportPrinter.PrintTableRow(t, 3, Y, -NumberFormatter.GetSteelData(cbAcciaio.Text).AllowableStress, StringTable.StringTable.GetString(150224), 13, 1, True)
        ReportPrinter.PrintTableRow(t, 7, FirstCaptionLabel.Text.Trim, GetNumericBox70().Valore, StringTable.StringTable.GetString(150240), 55, 1, False)
        If Math.Abs(GetNumericBox70().Valore) <= NumberFormatter.GetSteelData(cbAcciaio.Text).AllowableStress Then
            Y = StringTable.StringTable.GetString(150256)
        Else
            Y = StringTable.StringTable.GetString(150264)
        End If
        ' Unlike the three limit rows above, this row prints AllowableStress without negation.
        ReportPrinter.PrintTableRow(t, 3, Y, NumberFormatter.GetSteelData(cbAcciaio.Text).AllowableStress, StringTable.StringTable.GetString(150270), 13, 1, True)
        ReportPrinter.PrintBlankLines(t, 1)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(150286))
        ReportPrinter.PrintIndentedLine(t, 0, StringTable.StringTable.GetString(150316), True)
        ReportPrinter.PrintText(t, StringTable.StringTable.GetString(150396))
        ReportPrinter.PrintBlankLines(t, 3)

        ' The separator is the last line written before the file number is released.
        ReportPrinter.PrintSeparator(t)
        Finally
        FileClose(t)
        End Try

        ' The RTF step starts only after the file number is closed. LoadFile with
        ' RichTextBoxStreamType.RichText throws if the file is not valid RTF.
        wTxt = New RichTextBox
        wTxt.Visible = False
        wTxt.LoadFile(NumberFormatter.ReportFolder & StringTable.StringTable.GetString(150426), RichTextBoxStreamType.RichText)
        wTxt.SelectAll()
        ' SelectAll followed by SelectedText.Length gives the text length. Setting SelectionLength
        ' to 0 and SelectionStart to that length puts the caret at the end, so Paste appends the
        ' clipboard instead of replacing the loaded text.
        l = wTxt.SelectedText.Length
        wTxt.SelectionLength = 0
        wTxt.SelectionStart = l
        wTxt.Paste()
        ' The merged text is saved as RichText, and the control is disposed because it was never
        ' part of the form.
        wTxt.SaveFile(NumberFormatter.ReportFolder & StringTable.StringTable.GetString(150482), RichTextBoxStreamType.RichText)
        wTxt.Dispose()

        ' Shell returns as soon as the editor process starts and does not wait for it to close. It
        ' raises an error if the command line does not name a program that can be run.
        Shell(NumberFormatter.EditorPath & StringTable.StringTable.GetString(150538) & NumberFormatter.ReportFolder & StringTable.StringTable.GetString(150544), AppWinStyle.NormalFocus)


    End Sub

End Class
