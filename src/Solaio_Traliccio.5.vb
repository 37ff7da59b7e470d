' Writes the form's inputs and results to a text report, then opens the report in an external
' editor, enables or disables the calculate and print buttons from the GetLnetta value, and zeroes
' the result boxes. The result rows are read through 1-based index arrays. _allowableBoxes is
' offset by 4 from _resultBoxes, and some result rows pair with the _resultBoxes entry 7 places
' later. ResetValues zeroes the same boxes whose nonzero Valore decides which rows WriteReport
' prints.
#Region "Imports"

Imports System.Xml
Imports System.Math
Imports VB = Microsoft.VisualBasic

#End Region

Partial Public NotInheritable Class Solaio_Traliccio
    Inherits System.Windows.Forms.Form

    'Link ai controlli sul form

    'variabili interne

    Private Sub WriteReport()
        ' Static locals keep their values between calls on the same form, so _layoutFlags counts
        ' how many reports have been written and numbers each section.
        Static _fileNumber As Integer
        Static _layoutFlags As Short
        _layoutFlags += 1
        ' On the first call the file is opened in Output mode, which truncates it, and a header is
        ' written. Every later call opens its path in Append mode and adds a new section.
        If _layoutFlags = 1 Then
            _fileNumber = FreeFile()
            FileOpen(_fileNumber, StringTable.StringTable.GetString(324802), OpenMode.Output)
            PrintLine(_fileNumber, StringTable.StringTable.GetString(324826))
            PrintLine(_fileNumber, "")
            PrintLine(_fileNumber, StringTable.StringTable.GetString(324950))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(325100))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(325212))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(325320))
        Else
            ' A fresh handle is taken on each call because the file is closed at the end of every
            ' report.
            _fileNumber = FreeFile()
            FileOpen(_fileNumber, StringTable.StringTable.GetString(325470), OpenMode.Append)
        End If
        PrintLine(_fileNumber, "")
        ' The section heading carries the call count, so the third call prints section 3.
        PrintLine(_fileNumber, StringTable.StringTable.GetString(325494) & CStr(_layoutFlags))
        If GetOption1().Checked Then
            PrintLine(_fileNumber, StringTable.StringTable.GetString(325520))
        Else
            PrintLine(_fileNumber, StringTable.StringTable.GetString(325562))
        End If
        PrintLine(_fileNumber, StringTable.StringTable.GetString(325600) & GetLnetta().Text.PadLeft(13))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(325686) & Me.HeightCombo.Text.PadLeft(10))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(325772) & Me.GradeCombo.Text.PadLeft(10))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(325858) & Me.GradeSelector.Text.PadLeft(10))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(325944) & Me.ClassCombo.Text.PadLeft(10))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(326030))

        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, StringTable.StringTable.GetString(326136))
        Dim index As Short
        ' Only loads 1 to 3 with a nonzero Valore get a line, with the value text right-aligned at
        ' column 45.
        For index = 1 To 3
            If _loadBoxes(index).Valore <> 0 Then
                PrintLine(_fileNumber, Me._loadLabels(index).Text, TAB(45), Me._loadBoxes(index).Text.PadLeft(10))
            End If
        Next index
        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, StringTable.StringTable.GetString(326224))
        For index = 1 To 4
            PrintLine(_fileNumber, Me._resultLabels(index).Text, TAB(45), Me._resultBoxes(index).Text.PadLeft(10) & StringTable.StringTable.GetString(326286) & Me._unitLabels(index).Text)
        Next index

        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, StringTable.StringTable.GetString(326292))
        PrintLine(_fileNumber, "")
        ' This loop runs once, for index 5, which pairs with _allowableBoxes(1) through the offset
        ' of 4.
        For index = 5 To 5
            PrintLine(_fileNumber, Me._resultLabels(index).Text, TAB(33), Me._resultBoxes(index).Text.PadLeft(10), TAB(45), StringTable.StringTable.GetString(326342) & Me._allowableBoxes(index - 4).Text.PadLeft(8))
        Next index
        ' Rows 6 to 15 pair with _allowableBoxes 2 to 11. Sub-headings are inserted before rows 6,
        ' 10 and 14, which splits them into groups of 4, 4 and 2.
        For index = 6 To 15
            If index = 6 Then
                PrintLine(_fileNumber, StringTable.StringTable.GetString(326366))
            ElseIf index = 10 Then
                PrintLine(_fileNumber, StringTable.StringTable.GetString(326402))
            ElseIf index = 14 Then
                PrintLine(_fileNumber, StringTable.StringTable.GetString(326438))
            End If
            PrintLine(_fileNumber, StringTable.StringTable.GetString(326464) & Me._resultLabels(index).Text, TAB(33), Me._resultBoxes(index).Text.PadLeft(10), TAB(45), StringTable.StringTable.GetString(326474) & Me._allowableBoxes(index - 4).Text.PadLeft(8))
        Next

        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, StringTable.StringTable.GetString(326498))
        ' Rows 16 to 18 print only when nonzero, each beside _resultBoxes 23 to 25 through the +7
        ' offset.
        For index = 16 To 18
            If Me._resultBoxes(index).Valore <> 0 Then
                PrintLine(_fileNumber, StringTable.StringTable.GetString(326530) & Me._resultLabels(index).Text, TAB(37), StringTable.StringTable.GetString(326540) & Me._resultBoxes(index).Text.PadLeft(2), TAB(46), StringTable.StringTable.GetString(326554) & Me._resultBoxes(index + 7).Text.PadLeft(5) & StringTable.StringTable.GetString(326580))
            End If
        Next index
        ' Rows 19 to 22 pair the same way with _resultBoxes 26 to 29 and add two derived lines
        ' under each.
        For index = 19 To 22
            If Me._resultBoxes(index).Valore <> 0 Then
                PrintLine(_fileNumber, StringTable.StringTable.GetString(326590) & Me._resultLabels(index).Text, TAB(37), StringTable.StringTable.GetString(326600) & Me._resultBoxes(index).Text.PadLeft(2), TAB(46), StringTable.StringTable.GetString(326614) & Me._resultBoxes(index + 7).Text.PadLeft(5) & StringTable.StringTable.GetString(326654))
                Dim z1, z2 As Double
                ' The cached values and numeric boxes pair in crossed order: 19 uses _cachedValue2
                ' with box 21, 20 uses _cachedValue1 with box 20, 21 uses _cachedValue4 with box
                ' 19, and 22 uses _cachedValue3 with box 18. For example, a cached 0.3 and a box
                ' Valore of 1.0 give z1 = 30 and z2 = 100 − 30 = 70.
                Select Case index
                    Case 19
                        z1 = (_cachedValue2 * 100)
                        z2 = (GetNumericBox21().Valore * 100 - z1)
                    Case 20
                        z1 = (_cachedValue1 * 100)
                        z2 = (GetNumericBox20().Valore * 100 - z1)
                    Case 21
                        z1 = (_cachedValue4 * 100)
                        z2 = (GetNumericBox19().Valore * 100 - z1)
                    Case 22
                        z1 = (_cachedValue3 * 100)
                        z2 = (GetNumericBox18().Valore * 100 - z1)
                End Select
                PrintLine(_fileNumber, TAB(46), StringTable.StringTable.GetString(326664))
                PrintLine(_fileNumber, TAB(46), StringTable.StringTable.GetString(326690) & z1.ToString & StringTable.StringTable.GetString(326728))
                PrintLine(_fileNumber, TAB(46), StringTable.StringTable.GetString(326738) & z2.ToString & StringTable.StringTable.GetString(326776))
            End If
        Next
        ' The heading for rows 30 and 31 is written only if at least one of them is nonzero. Their
        ' values are printed multiplied by 100.
        If Me._resultBoxes(30).Valore <> 0 OrElse Me._resultBoxes(31).Valore <> 0 Then
            PrintLine(_fileNumber, StringTable.StringTable.GetString(326786))
            For index = 30 To 31
                If Me._resultBoxes(index).Valore <> 0 Then
                    PrintLine(_fileNumber, StringTable.StringTable.GetString(326822) & Me._resultLabels(index).Text, TAB(35), CStr(Me._resultBoxes(index).Valore * 100) & StringTable.StringTable.GetString(326832))
                End If
            Next

        End If
        ' The extra note lines appear only when Option1 is unchecked, matching the alternative
        ' description line printed earlier.
        If Not (GetOption1().Checked) Then
            PrintLine(_fileNumber, StringTable.StringTable.GetString(326844))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(326868))
        End If
        ' A GetLnetta value above 5 adds three more note lines.
        If GetLnetta().Valore > 5 Then
            PrintLine(_fileNumber, StringTable.StringTable.GetString(327016))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(327040))
            PrintLine(_fileNumber, StringTable.StringTable.GetString(327196))
        End If

        PrintLine(_fileNumber, New String("="c, 75))
        ' The file is closed before Shell so that its full contents are written when the editor
        ' opens it.
        FileClose(_fileNumber)

        ' Shell starts the editor on the report path and returns without waiting for the editor to
        ' close.
        Shell(Formatting.NumberFormatter.EditorPath & StringTable.StringTable.GetString(327358) & Formatting.NumberFormatter.ReportFolder & StringTable.StringTable.GetString(327364), AppWinStyle.NormalFocus)
    End Sub

    Private Sub UpdateButtonStates()
        ' Returns without changes when GetLnetta gives Nothing, so no control is touched.
        If GetLnetta() Is Nothing Then Exit Sub
        ' A zero value disables both buttons, greys them and shows a note. Any other value clears
        ' the note and enables both buttons with their active colours.
        If GetLnetta().Valore = 0 Then
            GetNota.Text = StringTable.StringTable.GetString(327388)
            cmdCalcola.BackColor = System.Drawing.Color.WhiteSmoke
            cmdCalcola.Enabled = False
            cmdSTAMPA.BackColor = System.Drawing.Color.WhiteSmoke
            cmdSTAMPA.Enabled = False
        Else
            GetNota.Text = ""
            cmdCalcola.BackColor = System.Drawing.Color.LemonChiffon
            cmdCalcola.Enabled = True
            cmdSTAMPA.BackColor = System.Drawing.Color.PaleTurquoise
            cmdSTAMPA.Enabled = True
        End If
    End Sub

    Private Sub ResetValues()
        Dim index As Integer
        ' The loop stops at the first missing box, so any boxes after a Nothing entry keep their
        ' values. Zeroed boxes are skipped by the nonzero checks in WriteReport until they are
        ' given new values.
        For index = 1 To 31
            If _resultBoxes(index) Is Nothing Then Exit Sub
            _resultBoxes(index).Valore = 0
        Next
    End Sub

End Class
