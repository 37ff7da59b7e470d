' Builds a printed report for the form's current test step and shows help for that step.
' PrintReport writes lines through ReportPrinter into a temporary text file under
' NumberFormatter.d_Path, reopens it in a hidden RichTextBox to paste the diagram image over a
' placeholder line, saves it, hands it to the external print program and then deletes it. The
' shared Step value decides the report title, how many result rows appear and whether the
' edge-load line is written. ShowHelpForStep maps the same Step value to a help topic.
Imports Dialogs
Imports Formatting
Imports Printing

Partial Public NotInheritable Class ELST_3_test
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read by PrintReport at indices 1 through CheckRow (4, or 6 on step 1); each element's Valore
    ''' is printed with FormatValue(..., 3).
    ''' </summary>
    Private _resultBoxes As BoxNumerico.BoxNumerico()

#Region " Helper "
    Private Sub PrintReport(sender As Object, e As System.EventArgs) Handles cmdSTAMPA.Click
        Dim FileNum As Integer
        Dim TRow, CheckRow As Integer
        ' Inserisce il testo in membro RichText non visibile dal form
        Dim RText As New RichTextBox

        'apre file di testo
        FileNum = FreeFile()
        ' OpenMode.Output truncates any existing TESTO.txt, so each report starts from an empty
        ' file.
        FileOpen(FileNum, NumberFormatter.d_Path + "TESTO.txt", OpenMode.Output)

        ReportPrinter.PrintHeader(FileNum, "")
        ' This text is the anchor that RText.Find searches for after the file is closed; changing
        ' it here without changing that search leaves nowhere to paste the image.
        ReportPrinter.PrintLabeledLine(FileNum, "GRAFICO PERCENTUALE...NON PREVISTO", 0, True, False, 20, 20)
        ReportPrinter.PrintLabeledLine(FileNum, "", 0, True, False, 20, 20)
        ReportPrinter.PrintBlankLines(FileNum, 1)
        ReportPrinter.PrintText(FileNum, "")

        ' A Step outside 1 to 4 matches no case, so the report is written with no test title.
        Select Case [Step]
            Case 1
                ReportPrinter.PrintIndentedLine(FileNum, 0, "TEST 1) PRESENZA/ASSENZA", True)
            Case 2
                ReportPrinter.PrintIndentedLine(FileNum, 0, "TEST 2) DISCRIMINAZIONE TONO SINISTRO", True)
            Case 3
                ReportPrinter.PrintIndentedLine(FileNum, 0, "TEST 3) DISCRIMINAZIONE TONO DESTRO", True)
            Case 4
                ReportPrinter.PrintIndentedLine(FileNum, 0, "TEST 4) RICONOSCIMENTO NUOVO PAIO E STESSO PAIO", True)
        End Select

        ReportPrinter.PrintBlankLines(FileNum, 1)
        ReportPrinter.PrintIndentedLine(FileNum, 0, "", False)
        ReportPrinter.PrintBlankLines(FileNum, 1)
        ReportPrinter.PrintIndentedLine(FileNum, 0, "", True)

        ' CInt(True) is -1 in VB, so step 1 gives 4 - 2 * (-1) = 6 rows and every other step gives
        ' 4 - 0 = 4 rows.
        CheckRow = 4 - 2 * CInt([Step] = 1)
        ' Reads _captionLabels up to CheckRow + 2 and _resultBoxes up to CheckRow. So with 6 rows
        ' the arrays need indices up to 8 and 6.
        For TRow = 1 To CheckRow
            ' Space raises an error on a negative count, so every caption read here must be at
            ' most 26 characters. A 20-character caption is padded with 6 spaces, so the paired
            ' caption two rows down always begins at column 27.
            ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn(_captionLabels(TRow).Text & Space(26 - _captionLabels(TRow).Text.Length) & _captionLabels(TRow + 2).Text, 32, "TRovA") & Space(3) & ReportPrinter.FitString(NumberFormatter.FormatValue(_resultBoxes(TRow).Valore, 3), 3, 0), False)
        Next TRow

        ReportPrinter.PrintBlankLines(FileNum, 1)
        ReportPrinter.PrintIndentedLine(FileNum, 0, "", True)

        ' Substring(0, 9) requires InfoLabelOne.Text to hold at least 9 characters. Step 4 never
        ' prints this line, and the other steps print it only when nbEdgeLoad is non-zero.
        If [Step] <> 4 AndAlso nbEdgeLoad.Valore <> 0 Then ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn(InfoLabelOne.Text.Substring(0, 9), 32, "RiCOnOSCiMenTo nUOVO PAIO") & Space(3) & ReportPrinter.FitString(NumberFormatter.FormatValue(nbEdgeLoad.Valore, 0), 3, 0), False)
        ' InfoLabelFour.Text must hold at least 11 characters for the Substring call. A zero value
        ' suppresses the whole line.
        If nbFinishLoad.Valore <> 0 Then ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn(InfoLabelFour.Text.Substring(0, 11), 32, "STesSO PAIO") & Space(3) & ReportPrinter.FitString(NumberFormatter.FormatValue(nbFinishLoad.Valore, 0), 3, 0), False)
        If nbLiveLoad.Valore <> 0 Then ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn(InfoLabelTwo.Text.Substring(0, 11), 32, "SCOnOSCIUTO NUOVO") & Space(3) & ReportPrinter.FitString(NumberFormatter.FormatValue(nbLiveLoad.Valore, 0), 3, 0), False)

        ReportPrinter.PrintBlankLines(FileNum, 1)
        ReportPrinter.PrintIndentedLine(FileNum, 0, "", True)

        ' These rows pad with Space(1) and fit values into 8 characters, unlike the 3-character
        ' count rows above.
        ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn("TEMPO DI REAZIONE MEDI ORDINATO DENTRO TOLLERANZA", 32, "TR MEDI ORD:DT") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(nbUnitWeight.Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn("TEMPO DI REAZIONE MEDI ORDINATO TOTALE", 32, "TR MEDI ORD:TOT") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(nbCheckValue1.Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn("TEMPO DI REAZIONE MEDI DESTRUTTURATO DENTRO TOLLERANZA", 32, "TR MEDI DES:DT") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(nbCheckValue2.Valore, -2), 8, 0), False)

        ReportPrinter.PrintBlankLines(FileNum, 1)
        ReportPrinter.PrintIndentedLine(FileNum, 0, "", True)

        ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn("TEMPO DI REAZIONE MEDI DESTRUTTURATO TOTALE", 32, "TR MEDI DES:TOT") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(BoxFormula_1.Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn("TEMPO DI REAZIONE MEDI PUNTUALI DENTRO TOLLERANZA", 32, "TR MEDI PUNT:DT") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(BoxFormula_2.Valore, -2), 8, 0), False)

        ReportPrinter.PrintBlankLines(FileNum, 1)
        ReportPrinter.PrintIndentedLine(FileNum, 0, "", True)

        ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn("TEMPO DI REAZIONE MEDI PUNTUALI TOTALE", 32, "TR MEDI PUNT:TOT") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(BoxFormula_3.Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn("", 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(BoxFormula_4.Valore, -2), 8, 0), False)

        ReportPrinter.PrintBlankLines(FileNum, 1)
        ReportPrinter.PrintIndentedLine(FileNum, 0, "", True)

        ReportPrinter.PrintIndentedLine(FileNum, 4, FormatColumn("", 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(BoxFormula_5.Valore, -2), 8, 0), False)

        ReportPrinter.PrintBlankLines(FileNum, 2)
        ReportPrinter.PrintSeparator(FileNum)

        'chiude file di testo
        FileClose(FileNum)

        RText.LoadFile(NumberFormatter.d_Path + "TESTO.txt")
        ' Clearing and setting the image replaces whatever the user had on the clipboard.
        Clipboard.Clear()
        Clipboard.SetImage(_diagramImage)
        CheckRow = RText.Find("GRAFICO PERCENTUALE...NON PREVISTO")
        ' Only the first 5 characters of the placeholder are selected, so the pasted image
        ' replaces those 5 and the remaining placeholder text stays after it.
        RText.Select(CheckRow, 5)
        RText.Paste()
        ' SaveFile with only a path writes rich text format, which keeps the embedded image for
        ' printing.
        RText.SaveFile(NumberFormatter.d_Path + "TESTO.txt")
        RText.Dispose()

        ' The wait argument is True, so execution blocks until the print program exits. The file
        ' therefore still exists while it is printed and is deleted only on the next line.
        Shell(Chr(34) + NumberFormatter.PrintProgram + Chr(34) + " /T /C " + Chr(34) + NumberFormatter.d_Path + "TESTO.txt" + Chr(34), AppWinStyle.NormalFocus, True)
        My.Computer.FileSystem.DeleteFile(NumberFormatter.d_Path + "TESTO.txt")
    End Sub
    ''' <summary>
    ''' The help topic is always Step + 4, so steps 1 to 4 open topics 5 to 8, and any other Step
    ''' opens nothing.
    ''' </summary>
    Private Sub ShowHelpForStep(sender As Object, e As System.EventArgs) Handles cmdAzione2.Click

        Select Case [Step]
            Case 1
                MessageDialogs.ShowHelpTopic(Me, 5)
            Case 2
                MessageDialogs.ShowHelpTopic(Me, 6)
            Case 3
                MessageDialogs.ShowHelpTopic(Me, 7)
            Case 4
                MessageDialogs.ShowHelpTopic(Me, 8)
        End Select

    End Sub
#End Region
End Class
