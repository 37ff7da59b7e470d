' Builds a text report of the form's inputs, results and materials, opens it in an external
' editor, and keeps the six input groups' visibility and captions in step with the selected type.
' PrintReport calls RunCalculation, then writes every section through Printing.ReportPrinter to a
' numbered file, choosing input rows by _selectedType and steel rows by nonzero area. After
' closing that file it appends clipboard content to a rich text document with a hidden RichTextBox
' and starts the editor with Shell. PrintReport and UpdateGroupVisibility share _selectedType and
' the same pairing of GroupN label with GetInputBox(7 minus N), and ClearValues empties the eight
' steel text/value pairs.
Imports VB = Microsoft.VisualBasic

Partial Public NotInheritable Class ELST_2_VerSezT
    Inherits System.Windows.Forms.Form

#Region "Dichiarazioni"

#End Region

#Region "Codice relativo al setup della maschera"

    ''' <summary>
    ''' Runs RunCalculation first so the values read below are the ones just computed, then writes
    ''' the whole report in one pass, because the file is opened for Output, which creates or
    ''' truncates it.
    ''' </summary>
    Private Sub PrintReport(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Call RunCalculation()
        Dim reportBox As System.Windows.Forms.RichTextBox
        Dim textLength, fileNumber As Integer
        Dim riga As String = ""

        If System.IO.Directory.Exists(Formatting.NumberFormatter.WorkPath & StringTable.StringTable.GetString(156520)) Then
            Kill(Formatting.NumberFormatter.WorkPath & StringTable.StringTable.GetString(156564))
        End If
        ' FreeFile returns an unused file number, and every ReportPrinter call below writes
        ' through that same number until FileClose releases it.
        fileNumber = FreeFile()
        FileOpen(fileNumber, Formatting.NumberFormatter.WorkPath & StringTable.StringTable.GetString(156608), OpenMode.Output)

        Printing.ReportPrinter.PrintHeader(fileNumber, StringTable.StringTable.GetString(156652))
        Printing.ReportPrinter.PrintLabeledLine(fileNumber, StringTable.StringTable.GetString(156658), 0, True, False, 20, 20)
        Printing.ReportPrinter.PrintBlankLines(fileNumber, 1)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(156792))
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(156822) & _selectedType, True)
        Printing.ReportPrinter.PrintBlankLines(fileNumber, 1)
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(156862), True)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(156948))

        ' The four branches print groups 2 and 4, then 1, 2, 4, 5, then 2, 3, 4, 6, then all six.
        ' These are the sets UpdateGroupVisibility leaves visible for its cases, in the same
        ' order. A type that matches no branch prints no input rows, and the rest of the report
        ' still follows.
        Select Case _selectedType
            Case StringTable.StringTable.GetString(156978)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group2Label.Text, GetInputBox5().Valore, StringTable.StringTable.GetString(157006), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group4Label.Text, GetInputBox3().Valore, StringTable.StringTable.GetString(157014), 30, 1, True)
            Case StringTable.StringTable.GetString(157022)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group1Label.Text, GetInputBox6().Valore, StringTable.StringTable.GetString(157032), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group2Label.Text, GetInputBox5().Valore, StringTable.StringTable.GetString(157040), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group4Label.Text, GetInputBox3().Valore, StringTable.StringTable.GetString(157048), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group5Label.Text, GetInputBox2().Valore, StringTable.StringTable.GetString(157056), 30, 1, True)
            Case StringTable.StringTable.GetString(157064)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group2Label.Text, GetInputBox5().Valore, StringTable.StringTable.GetString(157092), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group3Label.Text, GetInputBox4().Valore, StringTable.StringTable.GetString(157100), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group4Label.Text, GetInputBox3().Valore, StringTable.StringTable.GetString(157108), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group6Label.Text, GetInputBox1().Valore, StringTable.StringTable.GetString(157116), 30, 1, True)
            Case StringTable.StringTable.GetString(157124)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group1Label.Text, GetInputBox6().Valore, StringTable.StringTable.GetString(157148), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group2Label.Text, GetInputBox5().Valore, StringTable.StringTable.GetString(157156), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group3Label.Text, GetInputBox4().Valore, StringTable.StringTable.GetString(157164), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group4Label.Text, GetInputBox3().Valore, StringTable.StringTable.GetString(157172), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group5Label.Text, GetInputBox2().Valore, StringTable.StringTable.GetString(157180), 30, 1, True)
                Printing.ReportPrinter.PrintTableRow(fileNumber, 0, Group6Label.Text, GetInputBox1().Valore, StringTable.StringTable.GetString(157188), 30, 1, True)
        End Select

        Printing.ReportPrinter.PrintBlankLines(fileNumber, 1)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(157196))
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(157226), True)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(157246))
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(157276), False)
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(157376), False)
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(157478), False)

        ' Steel rows are printed from H down to A, and only where the box's Area is not exactly
        ' 0.0. Each row joins a caption with SteelBoxX.Testo and aligns NumericBoxX.Valore in a
        ' 40-wide layout, so empty reinforcement layers are left out of the report.
        If SteelBoxH.Area <> 0.0 Then
            Printing.ReportPrinter.PrintAlignedField(fileNumber, 0, StringTable.StringTable.GetString(157562) & SteelBoxH.Testo, NumericBoxH.Valore, -1, 40, 40, " "c, False, " "c)
        End If
        If SteelBoxG.Area <> 0.0 Then
            Printing.ReportPrinter.PrintAlignedField(fileNumber, 0, StringTable.StringTable.GetString(157594) & SteelBoxG.Testo, NumericBoxG.Valore, -1, 40, 40, " "c, False, " "c)
        End If
        If SteelBoxF.Area <> 0.0 Then
            Printing.ReportPrinter.PrintAlignedField(fileNumber, 0, StringTable.StringTable.GetString(157626) & SteelBoxF.Testo, NumericBoxF.Valore, -1, 40, 40, " "c, False, " "c)
        End If
        If SteelBoxE.Area <> 0.0 Then
            Printing.ReportPrinter.PrintAlignedField(fileNumber, 0, StringTable.StringTable.GetString(157658) & SteelBoxE.Testo, NumericBoxE.Valore, -1, 40, 40, " "c, False, " "c)
        End If
        If SteelBoxD.Area <> 0.0 Then
            Printing.ReportPrinter.PrintAlignedField(fileNumber, 0, StringTable.StringTable.GetString(157690) & SteelBoxD.Testo, NumericBoxD.Valore, -1, 40, 40, " "c, False, " "c)
        End If
        If SteelBoxC.Area <> 0.0 Then
            Printing.ReportPrinter.PrintAlignedField(fileNumber, 0, StringTable.StringTable.GetString(157722) & SteelBoxC.Testo, NumericBoxC.Valore, -1, 40, 40, " "c, False, " "c)
        End If
        If SteelBoxB.Area <> 0.0 Then
            Printing.ReportPrinter.PrintAlignedField(fileNumber, 0, StringTable.StringTable.GetString(157754) & SteelBoxB.Testo, NumericBoxB.Valore, -1, 40, 40, " "c, False, " "c)
        End If
        If SteelBoxA.Area <> 0.0 Then
            Printing.ReportPrinter.PrintAlignedField(fileNumber, 0, StringTable.StringTable.GetString(157786) & SteelBoxA.Testo, NumericBoxA.Valore, -1, 40, 40, " "c, False, " "c)
        End If

        Printing.ReportPrinter.PrintBlankLines(fileNumber, 1)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(157818))
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(157848), True)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(157870))
        ' Pads the caption with spaces to column 15 so the second column lines up. A 4-character
        ' caption gets 11 spaces, and the class text starts at position 16. A caption longer than
        ' 15 characters makes the count negative, which New String rejects with an exception.
        riga = sMateriali1.Text & New String(" "c, 15 - sMateriali1.Text.Length) & cboTipoDiCls.Text
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, riga, False)
        riga = sMateriali2.Text & New String(" "c, 15 - sMateriali2.Text.Length) & cboTipoDiFerro.Text
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, riga, False)

        Printing.ReportPrinter.PrintBlankLines(fileNumber, 1)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(157900))
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(157930), True)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(157962))
        ' Moment and axial-force rows are printed with 2 as the sixth argument, where the input
        ' rows above use 1.
        Printing.ReportPrinter.PrintTableRow(fileNumber, 0, MomentLabel.Text, GetNoteInputBox2().Valore, StringTable.StringTable.GetString(157992), 30, 2, True)
        ' Read from GetNoteInputBox1 and GetNoteInputBox2, not from the numbered group boxes used
        ' above.
        Printing.ReportPrinter.PrintTableRow(fileNumber, 0, AxialForceLabel.Text, GetNoteInputBox1().Valore, StringTable.StringTable.GetString(158004), 30, 2, True)

        Printing.ReportPrinter.PrintBlankLines(fileNumber, 1)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(158012))
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(158042), True)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(158064))
        ' The message row uses GetInputBox7 with the wider setting 2, like the moment rows, and
        ' Label1's text follows on its own indented line.
        Printing.ReportPrinter.PrintTableRow(fileNumber, 0, MessageLabel.Text, GetInputBox7().Valore, StringTable.StringTable.GetString(158094), 30, 2, True)
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, Label1.Text, True)

        Printing.ReportPrinter.PrintBlankLines(fileNumber, 1)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(158106))
        Printing.ReportPrinter.PrintIndentedLine(fileNumber, 0, StringTable.StringTable.GetString(158136), True)
        Printing.ReportPrinter.PrintText(fileNumber, StringTable.StringTable.GetString(158176))
        Printing.ReportPrinter.PrintBlankLines(fileNumber, 2)
        Printing.ReportPrinter.PrintSeparator(fileNumber)
        ' Closing the file flushes the buffered text and releases the number before the rich text
        ' step reads from disk.
        FileClose(fileNumber)

        ' The RichTextBox is never shown. It is only used to load, edit and save a rich text file.
        reportBox = New System.Windows.Forms.RichTextBox()
        reportBox.Visible = False
        reportBox.LoadFile(Formatting.NumberFormatter.WorkPath & StringTable.StringTable.GetString(158206), System.Windows.Forms.RichTextBoxStreamType.RichText)
        reportBox.SelectAll()
        ' Selecting all text gives the document length. Placing the caret there with zero
        ' selection makes Paste append the clipboard content at the end instead of replacing text.
        textLength = reportBox.SelectedText.Length
        reportBox.SelectionLength = 0
        reportBox.SelectionStart = textLength
        reportBox.Paste()
        reportBox.SaveFile(Formatting.NumberFormatter.WorkPath & StringTable.StringTable.GetString(158250), System.Windows.Forms.RichTextBoxStreamType.RichText)
        ' Disposing right after the save frees the control's handle, since nothing else refers to
        ' it.
        reportBox.Dispose()

        ' Shell starts the editor with the work-path file as its argument and returns at once
        ' without waiting for the editor to close.
        Shell(Formatting.NumberFormatter.EditorPath & StringTable.StringTable.GetString(158294) & Formatting.NumberFormatter.WorkPath & StringTable.StringTable.GetString(158300), AppWinStyle.NormalFocus)
    End Sub

    Private Sub OnCloseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEsci.Click
        Close()
    End Sub

#End Region

#Region "Funzioni e variabili"

    ''' <summary>
    ''' Shows every group first, so that switching types never leaves a group hidden from an earlier
    ''' selection. Each case then hides what does not apply and renames groups 2 and 4.
    ''' </summary>
    Private Sub UpdateGroupVisibility()
        ' Each GroupN label is paired with GetInputBox(7 minus N), the same pairing PrintReport
        ' uses for its rows.
        Group1Label.Visible = True : GetInputBox6().Visible = True
        Group2Label.Visible = True : GetInputBox5().Visible = True
        Group3Label.Visible = True : GetInputBox4().Visible = True
        Group4Label.Visible = True : GetInputBox3().Visible = True
        Group5Label.Visible = True : GetInputBox2().Visible = True
        Group6Label.Visible = True : GetInputBox1().Visible = True

        Select Case _selectedType

            ' Only groups 2 and 4 remain visible.
            Case LIT_CP_M0

                Group1Label.Visible = False : GetInputBox6().Visible = False
                Group3Label.Visible = False : GetInputBox4().Visible = False
                Group5Label.Visible = False : GetInputBox2().Visible = False
                Group6Label.Visible = False : GetInputBox1().Visible = False

                Group2Label.Text = "SIGMA"
                Group4Label.Text = "EPSILON"

            ' Groups 1, 2, 4 and 5 remain visible.
            Case LIT_CP_MN

                Group3Label.Visible = False : GetInputBox4().Visible = False
                Group6Label.Visible = False : GetInputBox1().Visible = False

                Group2Label.Text = "EPS. C."
                Group4Label.Text = "EPS. T."

            ' Groups 2, 3, 4 and 6 remain visible.
            Case LIT_CR_M0

                Group1Label.Visible = False : GetInputBox6().Visible = False
                Group5Label.Visible = False : GetInputBox2().Visible = False

                Group2Label.Text = "EPS. CLS"
                Group4Label.Text = "EPS. FERRO"

            ' Any other type keeps all six groups and only sets the two captions.
            Case Else

                Group2Label.Text = "EPS. C."
                Group4Label.Text = "EPS. F."

        End Select
    End Sub

    ''' <summary>
    ''' Resets indices 0 through 7 of _ferriBoxes and _numericBoxes, so both arrays must hold at
    ''' least eight entries.
    ''' </summary>
    Private Sub ClearValues()
        For i = 0 To 7
            ' Clears the text and sets the value to 0.0 together, so each text/value pair is reset
            ' as a unit.
            _ferriBoxes(i).Testo = "" : _numericBoxes(i).Valore = 0.0
        Next i
    End Sub

#End Region

End Class
