' Solaio_Putrelle is a form with three tasks: it resets its result boxes, writes its inputs and
' results to a text report, and sets which of its buttons can be used. WriteReport keeps a running
' report count in _reportCount, so the first call starts a report file with a header and each
' later call adds a numbered section to a file. The report reads the same _resultBoxes array that
' ClearResults resets, alongside the load, joist weight and limit arrays. UpdateButtonStates lets
' the calculate and print buttons work only when the length box holds a nonzero value.
Partial Public NotInheritable Class Solaio_Putrelle
    Inherits System.Windows.Forms.Form

#Region "DB"
#End Region

#Region "ROUTINES APERTURA e CHIUSURA FORM"

    Private Sub ClearResults()

        Dim I As Integer
        ' The arrays are read from index 1 upward.
        For I = 1 To 6
            ' Resetting stops at the first empty slot, so result boxes after a gap keep their old
            ' values.
            If Me._resultBoxes(I) Is Nothing Then
                Exit For
            Else
                Me._resultBoxes(I).Valore = 0
            End If
        Next I

    End Sub
#End Region


#Region "EVENTI"

    Private Sub WriteReport()

        _reportCount = _reportCount + 1

        ' Only the first call opens in Output mode, which creates or truncates the file, and
        ' writes the header; each later call opens in Append mode and adds a section.
        If _reportCount = 1 Then
            _fileNumber = FreeFile()
            FileOpen(_fileNumber, StringTable.StringTable.GetString(312852), OpenMode.Output)
            PrintLine(_fileNumber, StringTable.StringTable.GetString(312876))
            PrintLine(_fileNumber, "")
        Else
            _fileNumber = FreeFile()
            FileOpen(_fileNumber, StringTable.StringTable.GetString(312972), OpenMode.Append)
        End If

        PrintLine(_fileNumber, "")
        PrintLine(_fileNumber, StringTable.StringTable.GetString(312996) + CStr(_reportCount))
        ' The length is shown divided by 100; for example, 450 prints as 4.5.
        PrintLine(_fileNumber, StringTable.StringTable.GetString(313022) & CStr(Me.GetLengthBox.Valore / 100))


        ' One tenth of the selected profile's height is added to the ninth box's value; for
        ' example, a height of 160 adds 16.
        PrintLine(_fileNumber, StringTable.StringTable.GetString(313108) & CStr(Me.GetNinthNumericBox.Valore + Formatting.NumberFormatter.GetBeamProfile(cboPutrella.Text).Height / 10))

        PrintLine(_fileNumber, StringTable.StringTable.GetString(313194) & cboPutrella.Text)
        PrintLine(_fileNumber, StringTable.StringTable.GetString(313280) & cboTipoDiFerro.Text)
        PrintLine(_fileNumber, StringTable.StringTable.GetString(313366) & cboTavellone.Text)
        PrintLine(_fileNumber, StringTable.StringTable.GetString(313452))

        Dim I As Int16

        For I = 1 To 6
            ' Zero-valued loads are skipped, and each printed value is aligned at column 45.
            If Me._loadBoxes(I).Valore <> 0 Then _
            PrintLine(_fileNumber, Me._loadLabels(I).Text, TAB(45), Me._loadBoxes(I).Valore)
        Next I


        PrintLine(_fileNumber, StringTable.StringTable.GetString(313512))
        For I = 1 To 2
            If Me._joistWeightBoxes(I).Valore <> 0 Then _
            PrintLine(_fileNumber, Me._joistWeightLabels(I).Text, TAB(45), Me._joistWeightBoxes(I).Valore)
        Next I

        PrintLine(_fileNumber, StringTable.StringTable.GetString(313606))
        PrintLine(_fileNumber, Me._resultLabels(1).Text, TAB(45), Me._resultBoxes(1).Valore)
        PrintLine(_fileNumber, Me._resultLabels(2).Text, TAB(45), Me._resultBoxes(2).Valore)

        PrintLine(_fileNumber, StringTable.StringTable.GetString(313638))
        ' Each check row prints the result at column 45, a limit at column 60 and trailing text at
        ' column 80; results 3 to 6 pair with limits 1 to 4.
        PrintLine(_fileNumber, Me._resultLabels(3).Text, TAB(45), Me._resultBoxes(3).Valore, TAB(60), StringTable.StringTable.GetString(313658) & CStr(Me._limitBoxes(1).Valore), TAB(80), StringTable.StringTable.GetString(313682))
        PrintLine(_fileNumber, Me._resultLabels(4).Text, TAB(45), Me._resultBoxes(4).Valore, TAB(60), StringTable.StringTable.GetString(313698) & CStr(Me._limitBoxes(2).Valore), TAB(80), StringTable.StringTable.GetString(313722))
        PrintLine(_fileNumber, StringTable.StringTable.GetString(313738))
        PrintLine(_fileNumber, Me._resultLabels(5).Text, TAB(45), Me._resultBoxes(5).Valore, TAB(60), StringTable.StringTable.GetString(313754) & CStr(Me._limitBoxes(3).Valore), TAB(80), StringTable.StringTable.GetString(313782))
        PrintLine(_fileNumber, Me._resultLabels(6).Text, TAB(45), Me._resultBoxes(6).Valore, TAB(60), StringTable.StringTable.GetString(313790) & CStr(Me._limitBoxes(4).Valore), TAB(80), StringTable.StringTable.GetString(313818))

        FileClose(_fileNumber)
        ' The file is closed first so the external viewer started here reads the complete output.
        Shell(Formatting.NumberFormatter.ViewerPath & StringTable.StringTable.GetString(313826) & Formatting.NumberFormatter.DataFolder & StringTable.StringTable.GetString(313832), AppWinStyle.NormalFocus)
    End Sub

    Private Sub UpdateButtonStates()
        ' The method exits quietly if it is called before the length box exists.
        If Me.GetLengthBox Is Nothing Then Exit Sub
        ' A zero length shows a status message and greys out and disables both buttons; any other
        ' value clears the message and enables them.
        If Me.GetLengthBox.Valore = 0 Then
            Me.GetStatusLabel.Text = StringTable.StringTable.GetString(313856)
            Me.cmdCalcola.BackColor = Color.WhiteSmoke
            Me.cmdCalcola.Enabled = False
            Me.cmdSTAMPA.BackColor = Color.WhiteSmoke
            Me.cmdSTAMPA.Enabled = False
            Exit Sub
        End If
        Me.GetStatusLabel.Text = ""
        Me.cmdCalcola.BackColor = Color.LemonChiffon
        Me.cmdCalcola.Enabled = True
        Me.cmdSTAMPA.BackColor = Color.PaleTurquoise
        Me.cmdSTAMPA.Enabled = True
    End Sub
#End Region

End Class
