' Builds a printable report for the form. Values from the input boxes and labels are written as
' text lines into a temporary file in the drnPC folder through ReportPrinter. The file is then
' reopened in an off-screen RichTextBox so the form's board bitmap can be pasted in at a marker,
' and an external viewer is launched on it. The steps must run in this order: the text file is
' closed before it is loaded, saved after the paste, and deleted only after the viewer process
' returns. A help button opens a help topic through MessageDialogs.
Imports Dialogs
Imports Formatting
Imports Printing

Partial Public NotInheritable Class ELST_3_4_MensoloniP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The FirstC1Box and SecondC1Box rows both use this caption, and its first 11 characters
    ''' become their row label.
    ''' </summary>
    Public WithEvents FirstCaptionLabel As Label
    ''' <summary>
    ''' Plays the same role as FirstCaptionLabel for the FirstC2Box and SecondC2Box rows.
    ''' </summary>
    Public WithEvents SecondCaptionLabel As Label

    ''' <summary>
    ''' Each click overwrites and then deletes the same Elab.erd file, so the report exists on disk
    ''' only while the viewer is open.
    ''' </summary>
    Private Sub OnPrintClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSTAMPA.Click
        'stampa mensolone
        Dim N As Integer
        ' This control is never shown; it only loads the finished text file, takes the bitmap and
        ' saves the file back.
        Dim W As New RichTextBox
        Dim I As Integer
        'scrivo le righe su file
        N = FreeFile()
        ' OpenMode.Output creates the file or truncates an earlier copy, so nothing from a
        ' previous report survives.
        FileOpen(N, NumberFormatter.drnPC & "Elab.erd", OpenMode.Output)
        ReportPrinter.PrintHeader(N, StringTable.StringTable.GetString(211306))
        'formato carattere e dimensione
        ReportPrinter.PrintLabeledLine(N, StringTable.StringTable.GetString(211312), 0, True, False, 20, 20)
        ReportPrinter.PrintLabeledLine(N, StringTable.StringTable.GetString(211394), 0, True, False, 20, 20)
        'Linea singola
        ReportPrinter.PrintParagraph(N, 1)
        'Stampo titolo
        ReportPrinter.PrintText(N, StringTable.StringTable.GetString(211442))
        ReportPrinter.PrintIndentedLine(N, 0, StringTable.StringTable.GetString(211472), False)
        'Stampo le misure
        ReportPrinter.PrintParagraph(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, StringTable.StringTable.GetString(211486), True)
        ' The loop starts at 1, so _inputBoxes needs indices 1 to 6 and _geometryLabels needs 1 to
        ' 12.
        For I = 1 To 6
            ' _geometryLabels is read at 1 to 12, so each label here must be at most 26 characters
            ' long, or Space gets a negative count and fails.
            ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL(_geometryLabels(I).Text & Space(26 - _geometryLabels(I).Text.Length) & _geometryLabels(I + 6).Text, 32, StringTable.StringTable.GetString(211538)) _
            & Space(3) & ReportPrinter.FitString(NumberFormatter.NUMERO20(_inputBoxes(I).Valore, 3), 3, 0), False)
        Next
        ReportPrinter.PrintParagraph(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, StringTable.StringTable.GetString(211548), True)
        ' Each of these four rows is printed only when its value is nonzero, so a zero value
        ' leaves no line at all. The caption must hold at least 11 characters, or Substring
        ' throws.
        If FirstC1Box.Valore <> 0 Then
            ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL(FirstCaptionLabel.Text.Substring(0, 11), 32, StringTable.StringTable.GetString(211586)) _
                      & Space(3) & ReportPrinter.FitString(NumberFormatter.NUMERO20(FirstC1Box.Valore, 0), 3, 0), False)
        End If
        If FirstC2Box.Valore <> 0 Then
            ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL(SecondCaptionLabel.Text.Substring(0, 11), 32, StringTable.StringTable.GetString(211602)) _
                      & Space(3) & ReportPrinter.FitString(NumberFormatter.NUMERO20(FirstC2Box.Valore, 0), 3, 0), False)
        End If
        If SecondC1Box.Valore <> 0 Then
            ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL(FirstCaptionLabel.Text.Substring(0, 11), 32, StringTable.StringTable.GetString(211618)) _
                      & Space(3) & ReportPrinter.FitString(NumberFormatter.NUMERO20(SecondC1Box.Valore, 0), 3, 0), False)
        End If
        If SecondC2Box.Valore <> 0 Then
            ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL(SecondCaptionLabel.Text.Substring(0, 11), 32, StringTable.StringTable.GetString(211628)) _
                      & Space(3) & ReportPrinter.FitString(NumberFormatter.NUMERO20(SecondC2Box.Valore, 0), 3, 0), False)
        End If
        ReportPrinter.PrintParagraph(N, 1)
        ' Unlike the other headings, which come from StringTable, the "Pietra: " text is written
        ' literally here.
        ReportPrinter.PrintIndentedLine(N, 0, "Pietra: " & cboPietra_Mensole.Text, True)
        ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL("HM", 32, StringTable.StringTable.GetString(211724)) _
                      & Space(1) & ReportPrinter.FitString(NumberFormatter.NUMERO20(HMBox.Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL("LM", 32, StringTable.StringTable.GetString(211788)) _
                      & Space(1) & ReportPrinter.FitString(NumberFormatter.NUMERO20(LMBox.Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL("ZM", 32, StringTable.StringTable.GetString(211848)) _
                      & Space(1) & ReportPrinter.FitString(NumberFormatter.NUMERO20(ZMBox.Valore, -2), 8, 0), False)
        ReportPrinter.PrintParagraph(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, StringTable.StringTable.GetString(211866), True)
        ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL("A", 32, StringTable.StringTable.GetString(211930)) _
                      & Space(1) & ReportPrinter.FitString(NumberFormatter.NUMERO20(ABox.Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL("B", 32, StringTable.StringTable.GetString(211958)) _
                      & Space(1) & ReportPrinter.FitString(NumberFormatter.NUMERO20(BBox.Valore, -2), 8, 0), False)
        ReportPrinter.PrintParagraph(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, StringTable.StringTable.GetString(211974), True)
        ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL("CR", 32, StringTable.StringTable.GetString(212024)) _
                      & Space(1) & ReportPrinter.FitString(NumberFormatter.NUMERO20(CRBox.Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL("DR", 32, StringTable.StringTable.GetString(212052)) _
                      & Space(1) & ReportPrinter.FitString(NumberFormatter.NUMERO20(DRBox.Valore, -2), 8, 0), False)
        ReportPrinter.PrintParagraph(N, 1)
        ReportPrinter.PrintIndentedLine(N, 0, StringTable.StringTable.GetString(212070), True)
        ReportPrinter.PrintIndentedLine(N, 4, PRN_NCOL("P", 32, StringTable.StringTable.GetString(212170)) _
                      & Space(1) & ReportPrinter.FitString(NumberFormatter.NUMERO20(PBox.Valore, -2), 8, 0), False)
        ReportPrinter.PrintParagraph(N, 2)
        ReportPrinter.PrintSeparator(N)
        ' The file has to be closed here, before LoadFile reads it back by path below.
        FileClose(N)
        'Copio disegno in clipboard
        W.LoadFile(NumberFormatter.drnPC & "Elab.erd")
        Clipboard.Clear()
        ' The image reaches the document through the clipboard, so whatever the user had copied is
        ' replaced by the board bitmap.
        Clipboard.SetImage(_boardBitmap)
        I = W.Find("PRN_PICT")
        If I < 0 Then I = W.TextLength
        ' Eight is the length of "PRN_PICT", so Paste replaces the marker with the image. At the
        ' end of the text the selection is empty, so Paste only inserts.
        W.Select(I, 8)
        W.Paste()
        W.SaveFile(NumberFormatter.drnPC & "Elab.erd")
        W.Dispose()
        ' The last argument True makes Shell wait until the viewer exits, which is what allows the
        ' file to be deleted right afterwards. The quotes keep paths that contain spaces intact.
        Shell(Chr(34) & NumberFormatter.attendi & "RICH.EXE" & Chr(34) & " " & Chr(34) & NumberFormatter.drnPC & "Elab.erd" & Chr(34), vbNormalFocus, True)
        My.Computer.FileSystem.DeleteFile(NumberFormatter.drnPC & "Elab.erd")
    End Sub

    ''' <summary>
    ''' The topic number 9 goes unchanged to ShowHelpTopic, with this form as owner.
    ''' </summary>
    Private Sub HandleHelpClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dialogs.MessageDialogs.ShowHelpTopic(Me, 9)
    End Sub

End Class
