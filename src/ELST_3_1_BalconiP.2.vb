' Event handlers that run a balcony check form. Choosing a stone for the slab or the shelves fills
' the matching inputs from the one-based Stones catalogue. Leaving any input checks pairs of
' Inputs according to BalconyType. Calculate fills an array through CalculateResults, compares the
' results with the input limits, copies them to Outputs and writes a pass or fail text into the
' status label. The status label's TextChanged handler then sets the colours and enables printing
' only for the passing text.
Partial Public NotInheritable Class ELST_3_1_BalconiP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Catalogue records are indexed from 1, so combo item 0 reads Stones(1).
    ''' </summary>
    Private Sub OnSlabSelected(ByVal e As Object, ByVal o As EventArgs) Handles cboPietra_Lastra.SelectedIndexChanged
        Dim i As Integer
        i = cboPietra_Lastra.SelectedIndex
        ' Each selection overwrites three slab inputs with values derived from the record, so
        ' manual edits to them are lost, and earlier results are cleared.
        GetNumericInput6().Valore = Stones(i + 1).GetWidth()
        ' The value is depth divided by radius: depth 30 and radius 10 give 3.
        GetNumericInput4().Valore = Stones(i + 1).GetDepth() / Stones(i + 1).GetRadius()
        ' The divisions run left to right: height 12, perimeter 2 and ratio 3 give 12 / 2 / 3 = 2.
        GetNumericInput3().Valore = Stones(i + 1).GetHeight() / Stones(i + 1).GetPerimeter() / Stones(i + 1).GetRatio()
        Call ClearResults()
        Call UpdateValidationState()
    End Sub

    Private Sub OnShelfSelected(ByVal e As Object, ByVal o As EventArgs) Handles cboPietra_Mensole.SelectedIndexChanged
        Dim i As Integer
        i = cboPietra_Mensole.SelectedIndex
        ' The same derivation as the slab handler, written into the shelf inputs 5, 2 and 1.
        GetNumericInput5().Valore = Stones(i + 1).GetWidth()
        GetNumericInput2().Valore = Stones(i + 1).GetDepth() / Stones(i + 1).GetRadius()
        GetNumericInput1().Valore = Stones(i + 1).GetHeight() / Stones(i + 1).GetPerimeter() / Stones(i + 1).GetRatio()
        Call ClearResults()
        Call UpdateValidationState()
    End Sub

    Private Sub OnSupportToggled(ByVal e As Object, ByVal o As EventArgs) Handles RadioOption4.CheckedChanged, RadioOption5.CheckedChanged
        ' Both radios call this handler, so one switch fires it twice; each call sets visibility
        ' from option 5 alone, so the final state matches the checked option.
        If GetRadioOption5().Checked = True Then
            GetGroupCriteria().Visible = True
            GetPanelReduction().Visible = True
        Else
            GetGroupCriteria().Visible = False
            GetPanelReduction().Visible = False
        End If
        Call ClearResults()
    End Sub

    Private Sub OnStatusTextChanged(ByVal e As Object, ByVal o As EventArgs) Handles StatusLabel.TextChanged
        ' An empty status gets neutral colours and the passing "ü" green. Any other status takes the
        ' colours of the character before its last one.
        If GetStatusLabel().Text = "" Then
            GetStatusLabel().BackColor = Color.Linen
            GetStatusLabel().ForeColor = Color.Blue
        Else
            Dim i As String
            ' The last character decides only whether the text is exactly the passing mark.
            i = GetStatusLabel().Text.Substring(GetStatusLabel().Text.Length - 1, 1)
            If i = "1" OrElse GetStatusLabel().Text <> "ü" Then
                Dim i1 As String
                i1 = GetStatusLabel().Text.Substring(GetStatusLabel().Text.Length - 2, 1)
                ' A "1" before the last character gives a red background with yellow text, and a
                ' "2" gives yellow with red; any other character gives the neutral colours.
                If i1 = "1" Then
                    GetStatusLabel().BackColor = Color.Red
                    GetStatusLabel().ForeColor = Color.Yellow
                ElseIf i1 = "2" Then
                    GetStatusLabel().BackColor = Color.Yellow
                    GetStatusLabel().ForeColor = Color.Red
                Else
                    GetStatusLabel().BackColor = Color.Linen
                    GetStatusLabel().ForeColor = Color.Blue
                End If
            Else
                GetStatusLabel().BackColor = Color.Green
                GetStatusLabel().ForeColor = Color.Black
                ' Only the passing status turns green and enables printing.
                cmdSTAMPA.Enabled = True
            End If
        End If
    End Sub

    Private Sub ValidateInputs(ByVal e As Object, ByVal o As EventArgs) Handles FirstValueBox.Leave, LeaveNumericInput8.Leave, LeaveNumericInput7.Leave, LeaveNumericInput6.Leave, ThetaBox.Leave, LeaveNumericInput5.Leave,
            LeaveNumericInput4.Leave, LeaveNumericInput3.Leave, LeaveNumericInput2.Leave, LeaveNumericInput1.Leave, KappaBox.Leave, IotaBox.Leave
        ' Results are cleared on every leave, before validation, so old outputs never remain after
        ' an edit.
        Call ClearResults()
        ' In each pair the first input must be at least the second. The first pair that fails
        ' shows its error, marks the form invalid, focuses the second input and returns without
        ' UpdateValidationState. Example: type 1 with Inputs(1)=30 and Inputs(2)=40 fails. Types
        ' other than 1 and 2 are not checked.
        Select Case BalconyType
            Case 1
                If Inputs(1).Valore < Inputs(2).Valore Then
                    Call Dialogs.MessageDialogs.ShowErrorDetail(1, 1)
                    Call ShowInvalidState()
                    Inputs(2).Focus()
                    Exit Sub
                ElseIf Inputs(4).Valore < Inputs(5).Valore Then
                    Call Dialogs.MessageDialogs.ShowErrorDetail(1, 9)
                    Call ShowInvalidState()
                    Inputs(5).Focus()
                    Exit Sub
                End If
            Case 2
                If Inputs(3).Valore < Inputs(4).Valore Then
                    Call Dialogs.MessageDialogs.ShowErrorDetail(1, 10)
                    Call ShowInvalidState()
                    Inputs(4).Focus()
                    Exit Sub
                End If
                If Inputs(8).Valore < Inputs(9).Valore Then
                    Call Dialogs.MessageDialogs.ShowErrorDetail(1, 1)
                    Call ShowInvalidState()
                    Inputs(9).Focus()
                    Exit Sub
                ElseIf Inputs(11).Valore < Inputs(12).Valore Then
                    Call Dialogs.MessageDialogs.ShowErrorDetail(1, 9)
                    Call ShowInvalidState()
                    Inputs(12).Focus()
                    Exit Sub
                End If
        End Select
        Call UpdateValidationState()
    End Sub

    Private Sub OnCloseClicked(ByVal e As Object, ByVal o As EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    Private Sub OnCalculateClicked(ByVal e As Object, ByVal o As EventArgs) Handles ButtonCalculate.Click
        Dim CHK() As Double
        ' CHK has 16 slots, 0 to 15, which CalculateResults fills; CHK(0) is a status code.
        ReDim CHK(15)
        Call CalculateResults(CHK)
        Dim FST As Boolean
        ' Codes 1 and 2 show a message and return before the status label or the outputs change.
        Select Case CHK(0)
            Case 1, 2
                Call Dialogs.MessageDialogs.ShowLevelMessage(1, 0)
                Exit Sub
        End Select
        ' FST starts False, so a BalconyType other than 1, 2 or 3 is reported as failing. Each
        ' test compares an absolute value: CHK(1)=-2.5 passes against a limit of 3.
        Select Case BalconyType
            Case 1
                If (Math.Abs(CHK(1)) <= GetNumericInput4().Valore And Math.Abs(CHK(2)) <= GetNumericInput3().Valore) Then
                    FST = True
                Else
                    FST = False
                End If
            Case 2
                If (Math.Abs(CHK(1)) <= GetNumericInput4().Valore AndAlso Math.Abs(CHK(2)) <= GetNumericInput3().Valore AndAlso Math.Abs(CHK(3)) <= GetNumericInput2().Valore AndAlso Math.Abs(CHK(4)) <= GetNumericInput1().Valore) Then
                    FST = True
                Else
                    FST = False
                End If
            Case 3
                If (Math.Abs(CHK(1)) <= GetNumericInput4().Valore AndAlso Math.Abs(CHK(2)) <= GetNumericInput3().Valore) Then
                    ' Type 3 also tests CHK(6) and CHK(4) against the stress and shear limits of
                    ' the steel type named in cboTipoDiFerro.
                    If (Math.Abs(CHK(6)) <= Formatting.NumberFormatter.GetSteelType(cboTipoDiFerro.Text).StressLimit) Then
                        If (Math.Abs(CHK(4)) <= Formatting.NumberFormatter.GetSteelType(cboTipoDiFerro.Text).ShearLimit) Then
                            FST = True
                        Else
                            FST = False
                        End If
                    Else
                        FST = False
                    End If
                Else
                    FST = False
                End If
        End Select
        If FST = False Then
            GetStatusLabel().Font = New Font("Wingdings", 11.25!, FontStyle.Bold)
            ' When this text changes, OnStatusTextChanged gives it the neutral colours, so the
            ' colour lines below must follow it to win.
            GetStatusLabel().Text = "˜˜˜˜"
            ' A failed check is shown red and cannot be printed, even after a passing one.
            GetStatusLabel().BackColor = Color.Red
            GetStatusLabel().ForeColor = Color.Yellow
            cmdSTAMPA.Enabled = False
        Else
            GetStatusLabel().Font = New Font("Monotype Corsiva", 11.25!, FontStyle.Bold)
            ' This exact text makes OnStatusTextChanged turn the label green and enable printing.
            GetStatusLabel().Text = "ü"
        End If
        ' Only CHK(1) to CHK(11) are shown, and they are written whether the check passed or
        ' failed.
        Outputs(1).Valore = CHK(1)
        Outputs(2).Valore = CHK(2)
        Outputs(3).Valore = CHK(3)
        Outputs(4).Valore = CHK(4)
        Outputs(5).Valore = CHK(5)
        Outputs(6).Valore = CHK(6)
        Outputs(7).Valore = CHK(7)
        Outputs(8).Valore = CHK(8)
        Outputs(9).Valore = CHK(9)
        Outputs(10).Valore = CHK(10)
        Outputs(11).Valore = CHK(11)
    End Sub
End Class
