' Builds a text report of the balcony calculation, adds the balcony sketch to it, shows it in an
' external editor and then deletes it. ReportPrinter helpers write the report line by line through
' a VB file number into Dir_di_Riferimento & NomeRelazione. Which sections appear depends on
' BalconyType, which is 1, 2 or 3. After FileClose, a RichTextBox reloads the file and swaps the
' <<BALCONI1>> marker for SketchBitmap through the clipboard. The file is then saved, opened in
' EditorDiTesto, and deleted once the editor exits.
Imports Formatting
Imports Printing

Partial Public NotInheritable Class ELST_3_1_BalconiP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the report for the current balcony type and embeds the balcony sketch.
    ''' It then opens the sheet in the configured editor and deletes it afterwards.
    ''' </summary>
    Private Sub OnPrintClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSTAMPA.Click

        ' A3 holds the VB file number for the whole write phase. The variable i serves first as a
        ' loop index and later as the character position returned by Find.
        Dim A3, i As Integer
        Dim TxB As New RichTextBox

        ' FreeFile returns a file number not yet in use. Every write until FileClose goes through
        ' it.
        A3 = FreeFile()
        ' OpenMode.Output creates the report file, or truncates a report left from an earlier
        ' print.
        FileOpen(A3, NumberFormatter.Dir_di_Riferimento & NomeRelazione, OpenMode.Output)
        ReportPrinter.PrintHeader(A3, "<<MODELLO0>>")
        ' This writes the <<BALCONI1>> marker that the picture step later searches for and
        ' replaces with the sketch.
        ReportPrinter.PrintLabeledLine(A3, "<<BALCONI1>>", 0, True, False, 20, 20)
        ReportPrinter.PrintLabeledLine(A3, "<<TABULAZIONI4>>", 0, True, False, 20, 20)
        ReportPrinter.scriviRigaVuota(A3, 1)
        ReportPrinter.PrintText(A3, "=========================================================================================================")
        ' Pads the type name to 26 characters so the description lines up. For example, a
        ' 7-character name gets 19 spaces, so the description starts at column 27. A BalconyType
        ' other than 1 to 3 prints no type line.
        Select Case BalconyType
            Case 1
                ReportPrinter.PrintIndentedLine(A3, 0, SINGOLA & StrDup(26 - SINGOLA.Length, " ") & SINGOLAD, True)
            Case 2
                ReportPrinter.PrintIndentedLine(A3, 0, DOPPIA & StrDup(26 - DOPPIA.Length, " ") & DOPPIAD, True)
            Case 3
                ReportPrinter.PrintIndentedLine(A3, 0, TRIPLA & StrDup(26 - TRIPLA.Length, " ") & TRIPLAD, True)
        End Select
        ReportPrinter.scriviRigaVuota(A3, 1)
        ReportPrinter.PrintIndentedLine(A3, 0, "_________________________________________________________________________________________________________", False)
        ReportPrinter.scriviRigaVuota(A3, 1)
        ReportPrinter.PrintIndentedLine(A3, 0, "SUDDIVISIONE ELEMENTI CHIUSURA BALCONE", True)
        ReportPrinter.PrintIndentedLine(A3, 0, "_________________________________________________________________________________________________________", False)

        ' A VB comparison gives True as -1, so the bound is 4 - 2*(-1) = 6 for type 1 and 4 - 0 =
        ' 4 otherwise. Type 1 therefore lists elements 1 to 6, and the other types list 1 to 4.
        For i = 1 To 4 - 2 * (BalconyType = 1)
            ' Each row takes caption AllLabels(i) padded to 26 characters, then its partner label
            ' AllLabels(i + 12). That text is fitted to 32 columns and followed by
            ' Inputs(i).Valore. The labels and Inputs must share the same index layout.
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine((AllLabels(i).Text & Space(26 - AllLabels(i).Text.Length) & AllLabels(i + 12).Text), 32, "") & Space(3) & ReportPrinter.FitString(NumberFormatter.FormatValue(Inputs(i).Valore, 3), 3, 0), False)
        Next i

        ' Type 2 adds elements 7 to 12 under a PVC grating heading. Indices 10 and 11 also appear
        ' in the type 3 block, with a different heading.
        If BalconyType = 2 Then
            ReportPrinter.PrintIndentedLine(A3, 0, "PANNELLO GRIGLIATO IN PVC COLOR BIANCO:", False)
            For i = 7 To 12
                ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine((AllLabels(i).Text & Space(26 - AllLabels(i).Text.Length) & AllLabels(i + 12).Text), 32, "") & Space(3) & ReportPrinter.FitString(NumberFormatter.FormatValue(Inputs(i).Valore, 3), 3, 0), False)
            Next i
        End If
        If BalconyType = 3 Then
            ReportPrinter.PrintIndentedLine(A3, 0, "VECCHI ELEMENTI  IN PVC COLOR BIANCO:", False)
            For i = 10 To 11
                ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine((AllLabels(i).Text & Space(26 - AllLabels(i).Text.Length) & AllLabels(i + 12).Text), 32, "") & Space(3) & ReportPrinter.FitString(NumberFormatter.FormatValue(Inputs(i).Valore, 3), 3, 0), False)
            Next i
            ' For type 3 the joist choice is printed straight from the combo box text, with no
            ' value column.
            ReportPrinter.PrintIndentedLine(A3, 4, "VERBENARO DI PUTRELLA: " & cboPutrella.Text, False)
        End If
        ReportPrinter.scriviRigaVuota(A3, 1)
        ReportPrinter.PrintIndentedLine(A3, 0, "_________________________________________________________________________________________________________", True)
        ' Load rows are printed only when their value is non-zero. Substring(0, 9) keeps the first
        ' nine characters of the caption and throws if the label text is shorter than that.
        If GetNumericInput8().Valore <> 0 Then
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(VerticalLoadsLabel.Text.Substring(0, 9), 32, "") & Space(3) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetNumericInput8().Valore, 0), 3, 0), False)
        End If
        ' The snow row follows the same rule. It needs a caption of at least 11 characters.
        If GetNumericInput7().Valore <> 0 Then
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(SnowLoadLabel.Text.Substring(0, 11), 32, "") & Space(3) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetNumericInput7().Valore, 0), 3, 0), False)
        End If
        ReportPrinter.scriviRigaVuota(A3, 1)
        ReportPrinter.PrintIndentedLine(A3, 0, "_________________________________________________________________________________________________________", True)
        ReportPrinter.PrintIndentedLine(A3, 0, "PIETRA LASTRA:" & cboPietra_Lastra.Text, False)
        ' The slab stone's weight, sigma and tau are printed for every type. Type 2 adds the
        ' bracket stone, and type 3 adds the iron type.
        ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_PesoSpecifico_Lastra, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetNumericInput6().Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_SigmaAmm_Lastra, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetNumericInput4().Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_TauAmm_Lastra, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetNumericInput3().Valore, -2), 8, 0), False)
        If BalconyType = 2 Then
            ReportPrinter.PrintIndentedLine(A3, 0, "PIETRA MENSOLE:" & cboPietra_Mensole.Text, False)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_PesoSpecifico_Mensola, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetNumericInput5().Valore, -2), 8, 0), False)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_SigmaAmm_Mensola, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetNumericInput2().Valore, -2), 8, 0), False)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_TauAmm_Mensola, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetNumericInput1().Valore, -2), 8, 0), False)
        End If
        If BalconyType = 3 Then
            ReportPrinter.PrintIndentedLine(A3, 0, "", False)
            ReportPrinter.PrintIndentedLine(A3, 4, "TIPO DI FERRO:" & cboTipoDiFerro.Text, False)
        End If
        ReportPrinter.scriviRigaVuota(A3, 1)
        ReportPrinter.PrintIndentedLine(A3, 0, "_________________________________________________________________________________________________________", True)
        ReportPrinter.PrintIndentedLine(A3, 2, "SUDDIVISIONE GRINGHIERE RINGHIERA", False)
        ' Slab shear and moment come from the R08 and R09 boxes and are printed for every type.
        ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Taglio_Lastra, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetBoxR08().Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Momento_Lastra, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetBoxR09().Valore, -2), 8, 0), False)
        If BalconyType = 2 Then
            ReportPrinter.PrintIndentedLine(A3, 2, "", False)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Taglio_Mensola, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetBeamShearBox().Valore, -2), 8, 0), False)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Momento_Mensola, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetBeamMomentBox().Valore, -2), 8, 0), False)
        End If
        If BalconyType = 3 Then
            ReportPrinter.PrintIndentedLine(A3, 2, "", False)
            ' Type 3 reuses the beam shear and moment boxes for the joist. The second row has an
            ' empty caption, so the moment value sits under the combined shear and moment caption.
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_TaglioMomento_Putrella, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetBeamShearBox().Valore, -2), 8, 0), False)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine("", 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetBeamMomentBox().Valore, -2), 8, 0), False)
        End If
        ReportPrinter.scriviRigaVuota(A3, 1)
        ReportPrinter.PrintIndentedLine(A3, 0, "_________________________________________________________________________________________________________", True)
        ReportPrinter.PrintIndentedLine(A3, 2, "SUDDIVISIONE RINGHIERA", False)
        ' The stress section follows the same pattern. Slab sigma and tau appear for every type,
        ' then the bracket values for type 2 or the joist values for type 3.
        ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Sigma_Lastra, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetSlabSigmaBox().Valore, -2), 8, 0), False)
        ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Tau_Lastra, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetSlabTauBox().Valore, -2), 8, 0), False)
        If BalconyType = 2 Then
            ReportPrinter.PrintIndentedLine(A3, 2, "", False)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Sigma_Mensola, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetZetaBox().Valore, -2), 8, 0), False)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Tau_Mensola, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetTauBox().Valore, -2), 8, 0), False)
        End If
        If BalconyType = 3 Then
            ReportPrinter.PrintIndentedLine(A3, 2, "", True)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Sigma_Putrella, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetJoistSigmaBox().Valore, -2), 8, 0), False)
            ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Tau_Putrella, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetJoistTauBox().Valore, -2), 8, 0), False)
        End If
        ReportPrinter.scriviRigaVuota(A3, 1)
        ReportPrinter.PrintIndentedLine(A3, 0, "_________________________________________________________________________________________________________", True)
        ' The wall pressure line closes the numeric sections. It is taken from the Epsilon box for
        ' every type.
        ReportPrinter.PrintIndentedLine(A3, 4, FormatColumnLine(Dett_Pressione_Muro, 32, "") & Space(1) & ReportPrinter.FitString(NumberFormatter.FormatValue(GetEpsilonBox().Valore, -2), 8, 0), False)
        ReportPrinter.scriviRigaVuota(A3, 2)
        ReportPrinter.PrintSeparator(A3)
        ' The file must be closed before the RichTextBox reads it, so that all buffered output is
        ' on disk.
        FileClose(A3)

        ' The single-argument LoadFile reads the file as rich text format. The ReportPrinter
        ' output must therefore be valid RTF, or this call throws.
        TxB.LoadFile(NumberFormatter.Dir_di_Riferimento & NomeRelazione)
        ' Paste takes its content from the system clipboard, so the sketch bitmap must be
        ' placed there first. This replaces whatever the user had copied.
        Clipboard.Clear()
        Clipboard.SetImage(SketchBitmap)
        ' Find returns the index of the first <<BALCONI1>>. Select then covers exactly that
        ' marker, so Paste replaces the text with the clipboard image.
        i = TxB.Find("<<BALCONI1>>")
        TxB.Select(i, "<<BALCONI1>>".Length)
        TxB.Paste()
        ' SaveFile overwrites the report with the version that now contains the embedded sketch.
        TxB.SaveFile(NumberFormatter.Dir_di_Riferimento & NomeRelazione)
        ' The temporary RichTextBox is never shown, so it is disposed as soon as the file is
        ' saved.
        TxB.Dispose()
        ' Wait is True, so this call blocks until the editor exits. The delete below therefore
        ' cannot remove the file while it is still open. The path is passed in quotes, so it
        ' reaches the editor as one argument even if it contains spaces.
        Shell(Chr(34) & NumberFormatter.EditorDiTesto & Chr(34) & " " & Chr(34) & NumberFormatter.Dir_di_Riferimento & NomeRelazione & Chr(34), AppWinStyle.NormalFocus, True)
        ' The report is removed once the editor closes. Only copies the user saved elsewhere from
        ' the editor remain.
        My.Computer.FileSystem.DeleteFile(NumberFormatter.Dir_di_Riferimento & NomeRelazione)
    End Sub
End Class
