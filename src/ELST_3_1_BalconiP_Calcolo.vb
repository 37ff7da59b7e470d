' Reads a stone catalog from an auxiliary text file into Stones and into both stone combo boxes,
' fills numbered arrays of input boxes, result boxes and grid labels, and sets the starting
' selections. Three layout radio buttons share one handler. It hides every grid row and zeroes all
' twelve inputs, then shows and relabels the rows for the chosen type, which it keeps in
' BalconyType, and redraws the sketch into a new bitmap. Load must fill Inputs before the layout
' click at its end, because that handler indexes Inputs. Each change to the layout, a selection or
' any numeric field ends with ClearResults followed by UpdateValidationState.
Partial Public NotInheritable Class ELST_3_1_BalconiP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sender arrives in the parameter named e and the EventArgs in o; neither is used here.
    ''' The order matters: the arrays are filled first, the catalog is read before the combos are
    ''' filled from it, and the layout click runs last.
    ''' </summary>
    Private Sub OnFormLoad(ByVal e As System.Object, ByVal o As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim fileNum As Integer
        Dim nPietre As Integer
        Dim messaggio2 As String
        Dim valore As Double

        ' This sits outside the Try below, so a failure to open this image is not handled by that
        ' Catch and ends Load here.
        SlabBitmap = New Bitmap(IO.File.OpenRead(Formatting.NumberFormatter.PathAuxF & StringTable.StringTable.GetString(188936)))

        lblSigma2.Text = ChrW(&H3C3) 'sigma
        TauLabel2.Text = ChrW(&H3C4) 'tau
        lblSigma1.Text = ChrW(&H3C3) 'sigma
        Tau1Label.Text = ChrW(&H3C4) 'tau
        GetLabelEta1().Text = ChrW(&H3B7) 'eta
        GetLabelEta2().Text = ChrW(&H3B7) 'eta
        lblGamma.Text = ChrW(&H3B3) 'gamma

        ' Inputs is used from index 1. Entries 1–6 pair with GridLabel01–06 and entries 7–12 with
        ' GridLabel07–12, which is how OnOptionChanged shows, hides and zeroes them by index
        ' range. Reordering these lines changes which box each layout relabels and which one gets
        ' the minimum of 20.
        Inputs(1) = GetFirstValueBox()
        Inputs(2) = GetLeaveNumericInput8()
        Inputs(3) = GetLeaveNumericInput7()
        Inputs(4) = GetLeaveNumericInput6()
        Inputs(5) = GetThetaBox()
        Inputs(6) = GetLeaveNumericInput5()
        Inputs(7) = GetLeaveNumericInput4()
        Inputs(8) = GetLeaveNumericInput3()
        Inputs(9) = GetLeaveNumericInput2()
        Inputs(10) = GetLeaveNumericInput1()
        Inputs(11) = GetKappaBox()
        Inputs(12) = GetIotaBox()

        ' Outputs also starts at 1 and holds 13 result boxes in a fixed order, so any lookup by
        ' number relies on this order.
        Outputs(1) = GetSlabSigmaBox()
        Outputs(2) = GetSlabTauBox()
        Outputs(3) = GetZetaBox()
        Outputs(4) = GetTauBox()
        Outputs(5) = GetEpsilonBox()
        Outputs(6) = GetJoistSigmaBox()
        Outputs(7) = GetJoistTauBox()
        Outputs(8) = GetBoxR08()
        Outputs(9) = GetBoxR09()
        Outputs(10) = GetBeamShearBox()
        Outputs(11) = GetBeamMomentBox()
        Outputs(12) = GetBoxR12()
        Outputs(13) = GetBoxR13()

        ' AllLabels puts the twelve GridLabel captions at 1–12 and their AltGridLabel unit
        ' captions at 13–24, so the unit caption for label n sits at n + 12.
        AllLabels(1) = GridLabel01
        AllLabels(2) = GridLabel02
        AllLabels(3) = GridLabel03
        AllLabels(4) = GridLabel04
        AllLabels(5) = GridLabel05
        AllLabels(6) = GridLabel06
        AllLabels(7) = GridLabel07
        AllLabels(8) = GridLabel08
        AllLabels(9) = GridLabel09
        AllLabels(10) = GridLabel10
        AllLabels(11) = GridLabel11
        AllLabels(12) = GridLabel12
        AllLabels(13) = AltGridLabel01
        AllLabels(14) = AltGridLabel02
        AllLabels(15) = AltGridLabel03
        AllLabels(16) = AltGridLabel04
        AllLabels(17) = AltGridLabel05
        AllLabels(18) = AltGridLabel06
        AllLabels(19) = AltGridLabel07
        AllLabels(20) = AltGridLabel08
        AllLabels(21) = AltGridLabel09
        AllLabels(22) = AltGridLabel10
        AllLabels(23) = AltGridLabel11
        AllLabels(24) = AltGridLabel12

        Try
            ' FreeFile supplies an unused number for the legacy VB file functions. The file is
            ' read field by field with Input, so the count and order of the reads below must match
            ' the file exactly.
            fileNum = FreeFile()
            FileOpen(fileNum, Formatting.NumberFormatter.PathAuxF & StringTable.StringTable.GetString(188978), OpenMode.Input)
            'lettura intestazione tabella pietre
            For i = 1 To 10
                ' Ten header fields are read into messaggio2 and thrown away. A header of a
                ' different length would shift every later field.
                Input(fileNum, messaggio2)
            Next
            ' If this count is 0, the loop below does nothing and both combos stay empty, which is
            ' why the SelectedIndex assignments further down check nPietre > 0.
            Input(fileNum, nPietre)   'lettura numero di tipi pietra contenuti nel database
            Input(fileNum, messaggio2) 'lettura segno di fine sezione
            ' ReDim makes Stones run from 0 to nPietre, but slot 0 is never filled. Stone i
            ' therefore sits at Stones(i) and at index i - 1 in both stone combo boxes.
            ReDim Stones(nPietre)
            ' Each stone takes seven fields in this order: label, width, height, depth, radius,
            ' perimeter, ratio. A missing or non-numeric field throws, and control goes to the
            ' Catch.
            For i = 1 To nPietre
                Stones(i) = New SteelCatalog.SectionCatalog.SectionRecord
                messaggio2 = Stones(i).GetLabel()
                Input(fileNum, messaggio2)
                Stones(i).SetLabel(messaggio2) 'lettura nome pietra
                valore = Stones(i).GetWidth()
                Input(fileNum, valore)
                Stones(i).SetWidth(valore)
                valore = Stones(i).GetHeight()
                Input(fileNum, valore)
                Stones(i).SetHeight(valore)
                valore = Stones(i).GetDepth()
                Input(fileNum, valore)
                Stones(i).SetDepth(valore)
                valore = Stones(i).GetRadius()
                Input(fileNum, valore)
                Stones(i).SetRadius(valore)
                valore = Stones(i).GetPerimeter()
                Input(fileNum, valore)
                Stones(i).SetPerimeter(valore)
                valore = Stones(i).GetRatio()
                Input(fileNum, valore)
                Stones(i).SetRatio(valore)
            Next
            ' FileClose takes a ParamArray of file numbers, so a one-element array holding fileNum
            ' closes just this file.
            Dim mioVettore(0) As Integer
            mioVettore(0) = fileNum
            FileClose(mioVettore)      ' Close file.

        Catch errore As Exception
            ' On any read error the file is closed, the exception message is shown and the exit
            ' button is clicked. Return then skips the combo filling and the initial layout, so
            ' Stones may be left only partly filled.
            FileClose(fileNum)
            Dialogs.MessageDialogs.ShowFormattedMessage(2, StringTable.StringTable.GetString(189004), errore.Message)
            GetExitButton().PerformClick()
            Return
        End Try

        ' Names longer than 32 characters are cut to their first 32 and written back into the
        ' record, so the combos and Stones hold the same text; a 40-character name keeps
        ' characters 1 to 32.
        For i = 1 To nPietre
            If Stones(i).GetLabel().Length > 32 Then
                Stones(i).SetLabel(Stones(i).GetLabel().Substring(0, 32))
            End If
            cboPietra_Lastra.Items.Add(Stones(i).GetLabel())
            cboPietra_Mensole.Items.Add(Stones(i).GetLabel())
        Next

        GetComboDelta().SelectedIndex = 0
        ' The nPietre > 0 guard avoids setting index 0 on an empty combo, which would throw.
        If nPietre > 0 Then cboPietra_Lastra.SelectedIndex = 0
        If nPietre > 0 Then cboPietra_Mensole.SelectedIndex = 0
        ' Setting SelectedIndex here and on cboTipoDiFerro raises SelectedIndexChanged, which the
        ' handlers at the bottom route to ClearResults and UpdateValidationState. Index 3 needs at
        ' least four designer items and index 1 needs at least two, or the assignment throws.
        cboPutrella.SelectedIndex = 3
        cboTipoDiFerro.SelectedIndex = 1

        GetModeOptionA().Checked = True
        GetRadioOption5().Checked = True

        ' Printing starts disabled, and OnOptionChanged disables it again on every layout switch.
        cmdSTAMPA.Enabled = False

        ' The help button's enabled state simply follows the Boolean PathSupFerr.
        If Formatting.NumberFormatter.PathSupFerr Then
            GetButtonHelp().Enabled = True
        Else
            GetButtonHelp().Enabled = False
        End If

        ' This sets the initial layout by raising the Click that OnOptionChanged handles. It must
        ' come last because that handler indexes Inputs and redraws the sketch.
        GetRadioOption3().PerformClick()

    End Sub

    Private Sub OnOptionChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles RadioOption1.Click, RadioOption2.Click, RadioOption3.Click

        Dim i As Short

        ' Every row of both grids is hidden first, and all twelve Inputs are set to 0. Switching
        ' layouts therefore discards any values the user typed before the chosen rows are shown
        ' again.
        GridLabel01.Visible = False
        GridLabel02.Visible = False
        GridLabel03.Visible = False
        GridLabel04.Visible = False
        GridLabel05.Visible = False
        GridLabel06.Visible = False
        AltGridLabel01.Visible = False
        AltGridLabel02.Visible = False
        AltGridLabel03.Visible = False
        AltGridLabel04.Visible = False
        AltGridLabel05.Visible = False
        AltGridLabel06.Visible = False

        For i = 1 To 6
            Inputs(i).Visible = False
            Inputs(i).Valore = 0
        Next

        GridLabel07.Visible = False
        GridLabel08.Visible = False
        GridLabel09.Visible = False
        GridLabel10.Visible = False
        GridLabel11.Visible = False
        GridLabel12.Visible = False
        JoistSectionLabel.Visible = False
        AltGridLabel07.Visible = False
        AltGridLabel08.Visible = False
        AltGridLabel09.Visible = False
        AltGridLabel10.Visible = False
        AltGridLabel11.Visible = False
        AltGridLabel12.Visible = False

        cboPutrella.Visible = False

        For i = 7 To 12
            Inputs(i).Visible = False
            Inputs(i).Valore = 0
        Next

        cmdSTAMPA.Enabled = False

        Dim pic As Bitmap

        ' The branch is chosen by the sender's Name, not by which RadioOption raised Click. The
        ' cast throws if the sender is not an Opzione.opzione. If the Name matches no case, every
        ' row stays hidden and BalconyType keeps its earlier value, which the sketch then uses.
        Select Case CType(e, Opzione.opzione).Name
            Case "RadioButtonSBAL"
                ' Type 1 shows rows 1–6 of the first grid only. The second grid, beam group, stone
                ' combo for cboPietra_Mensole, steel type combo, action group and equilibrium
                ' group stay hidden.
                BalconyType = 1
                GridLabel01.Visible = True
                GridLabel02.Visible = True
                GridLabel03.Visible = True
                GridLabel04.Visible = True
                GridLabel05.Visible = True
                GridLabel06.Visible = True
                AltGridLabel01.Visible = True
                AltGridLabel02.Visible = True
                AltGridLabel03.Visible = True
                AltGridLabel04.Visible = True
                AltGridLabel05.Visible = True
                AltGridLabel06.Visible = True

                For i = 1 To 6
                    Inputs(i).Visible = True
                Next

                ' ValoreMinimo is never reset in this handler. After this layout has been shown,
                ' Inputs(3) keeps a minimum of 20 in the other layouts too, and the same holds for
                ' Inputs(10) after layouts 2 or 3.
                Inputs(3).ValoreMinimo = 20

                ' ChrW appends Unicode subscript characters to the captions: U+2081 and U+2082 are
                ' subscript one and two, and U+2083 is subscript three.
                GridLabel01.Text = "B-min" & ChrW(&H2081)
                AltGridLabel01.Text = "mm"
                GridLabel02.Text = "B-max" & ChrW(&H2082)
                AltGridLabel02.Text = "mm"
                GridLabel03.Text = "H-ribb." & ChrW(&H1D62) & "  "
                AltGridLabel03.Text = "mm"
                GridLabel04.Text = "H-ribb." & ChrW(&H1D57)
                AltGridLabel04.Text = "mm"
                GridLabel05.Text = "i" & ChrW(&H2083)
                AltGridLabel05.Text = "mm"
                GridLabel06.Text = "d"
                AltGridLabel06.Text = "mm"

                ' TabIndex values are renumbered for each layout, so that Tab visits the shown
                ' fields in order: the first grid, then the lower inputs.
                GetFirstValueBox().TabIndex = 1
                GetLeaveNumericInput8().TabIndex = 2
                GetLeaveNumericInput7().TabIndex = 3
                GetLeaveNumericInput6().TabIndex = 4
                GetThetaBox().TabIndex = 5
                GetLeaveNumericInput5().TabIndex = 6
                GetBeamGroupBox().Visible = False
                GetNumericInput8().TabIndex = 7
                GetNumericInput7().TabIndex = 8
                ' Layouts 1 and 2 reset these two inputs to 35 and 400 on every switch. Layout 3
                ' only reorders them and leaves their current values.
                GetNumericInput8().Valore = 35
                GetNumericInput7().Valore = 400

                CorbelLabel.Visible = False
                cboPietra_Mensole.Visible = False
                GetNumericInput5().Visible = False
                GetNumericInput2().Visible = False
                GetNumericInput1().Visible = False
                SteelTypeLabel.Visible = False
                cboTipoDiFerro.Visible = False
                GetNumericInput6().TabIndex = 9
                GetNumericInput4().TabIndex = 10
                GetNumericInput3().TabIndex = 11
                GetActionsGroupBox().Visible = False
                ResultLabel03.Visible = False
                GetZetaBox().Visible = False
                GetTauBox().Visible = False
                ResultLabel06.Visible = False
                GetJoistSigmaBox().Visible = False
                GetJoistTauBox().Visible = False
                GetGroupEquilibrium().Visible = False

            Case "RadioButtonBAL"
                ' Type 2 uses rows 1–4 of the first grid and all six rows of the second grid under
                ' the group titled O1. It also shows cboPietra_Mensole with NumericInput5, 2 and
                ' 1, and the zeta and tau result boxes rather than the joist boxes.
                BalconyType = 2
                GridLabel01.Visible = True
                GridLabel02.Visible = True
                GridLabel03.Visible = True
                GridLabel04.Visible = True
                AltGridLabel01.Visible = True
                AltGridLabel02.Visible = True
                AltGridLabel03.Visible = True
                AltGridLabel04.Visible = True

                For i = 1 To 4
                    Inputs(i).Visible = True
                Next

                GridLabel01.Text = "L0b"
                AltGridLabel01.Text = "mm"
                GridLabel02.Text = "Lmin1"
                AltGridLabel02.Text = "mm"
                GridLabel03.Text = "Lmax1"
                AltGridLabel03.Text = "mm"
                GridLabel04.Text = "Asse soletta"
                ' The fourth row's unit is shown in metres, unlike the millimetre rows above it.
                AltGridLabel04.Text = "m"

                GetFirstValueBox().TabIndex = 1
                GetLeaveNumericInput8().TabIndex = 2
                GetLeaveNumericInput7().TabIndex = 3
                GetLeaveNumericInput6().TabIndex = 4
                GetBeamGroupBox().Visible = True
                GetBeamGroupBox().Text = "O1"

                GridLabel07.Visible = True
                GridLabel08.Visible = True
                GridLabel09.Visible = True
                GridLabel10.Visible = True
                GridLabel11.Visible = True
                GridLabel12.Visible = True
                AltGridLabel07.Visible = True
                AltGridLabel08.Visible = True
                AltGridLabel09.Visible = True
                AltGridLabel10.Visible = True
                AltGridLabel11.Visible = True
                AltGridLabel12.Visible = True

                For i = 7 To 12
                    Inputs(i).Visible = True
                Next

                Inputs(10).ValoreMinimo = 20

                GridLabel07.Text = "B-min" & ChrW(&H2081)
                AltGridLabel07.Text = "mm"
                GridLabel08.Text = "B-max" & ChrW(&H2082)
                AltGridLabel08.Text = "mm"
                GridLabel09.Text = "H-ribb." & ChrW(&H1D62)
                AltGridLabel09.Text = "mm"
                GridLabel10.Text = "H-ribb." & ChrW(&H1D57)
                AltGridLabel10.Text = "mm"
                GridLabel11.Text = "H-mens."
                AltGridLabel11.Text = "mm"
                GridLabel12.Text = "i" & ChrW(&H2083)
                AltGridLabel12.Text = "mm"

                GetLeaveNumericInput4().TabIndex = 5
                GetLeaveNumericInput3().TabIndex = 6
                GetLeaveNumericInput2().TabIndex = 7
                GetLeaveNumericInput1().TabIndex = 8
                GetKappaBox().TabIndex = 9
                GetIotaBox().TabIndex = 10
                GetNumericInput8().TabIndex = 11
                GetNumericInput7().TabIndex = 12
                GetNumericInput8().Valore = 35
                GetNumericInput7().Valore = 400

                CorbelLabel.Visible = True
                cboPietra_Mensole.Visible = True
                GetNumericInput5().Visible = True
                GetNumericInput2().Visible = True
                GetNumericInput1().Visible = True
                SteelTypeLabel.Visible = False
                cboTipoDiFerro.Visible = False
                GetNumericInput6().TabIndex = 13
                GetNumericInput4().TabIndex = 14
                GetNumericInput3().TabIndex = 15
                GetNumericInput5().TabIndex = 16
                GetNumericInput2().TabIndex = 17
                GetNumericInput1().TabIndex = 18
                GetActionsGroupBox().Text = StringTable.StringTable.GetString(189732)
                GetActionsGroupBox().Visible = True
                ResultLabel03.Visible = True
                GetZetaBox().Visible = True
                GetTauBox().Visible = True
                ResultLabel06.Visible = False
                GetJoistSigmaBox().Visible = False
                GetJoistTauBox().Visible = False
                GetGroupEquilibrium().Visible = True

            Case "RadioButtonCTT"
                ' Type 3 uses rows 1–4 and only rows 10 and 11 of the second grid, under the group
                ' titled P. It adds cboPutrella and the steel type combo in place of the stone
                ' combo for cboPietra_Mensole, and shows the joist result boxes instead of zeta
                ' and tau.
                BalconyType = 3
                GridLabel01.Visible = True
                GridLabel02.Visible = True
                GridLabel03.Visible = True
                GridLabel04.Visible = True
                AltGridLabel01.Visible = True
                AltGridLabel02.Visible = True
                AltGridLabel03.Visible = True
                AltGridLabel04.Visible = True

                For i = 1 To 4
                    Inputs(i).Visible = True
                Next

                GridLabel01.Text = "L0b"
                AltGridLabel01.Text = "mm"
                GridLabel02.Text = "B"
                AltGridLabel02.Text = "mm"
                GridLabel03.Text = "H"
                AltGridLabel03.Text = "mm"
                GridLabel04.Text = "Asse soletta"
                AltGridLabel04.Text = "m"

                GetFirstValueBox().TabIndex = 1
                GetLeaveNumericInput8().TabIndex = 2
                GetLeaveNumericInput7().TabIndex = 3
                GetLeaveNumericInput6().TabIndex = 4
                GetBeamGroupBox().Visible = True
                GetBeamGroupBox().Text = "P"

                GridLabel10.Visible = True
                GridLabel11.Visible = True
                JoistSectionLabel.Visible = True
                AltGridLabel10.Visible = True
                AltGridLabel11.Visible = True

                Inputs(10).Visible = True
                Inputs(11).Visible = True

                cboPutrella.Visible = True

                Inputs(10).ValoreMinimo = 20

                GridLabel10.Text = "H-trave"
                AltGridLabel10.Text = "mm"
                GridLabel11.Text = "L-impalc."
                AltGridLabel11.Text = "mm"

                GetLeaveNumericInput1().TabIndex = 5
                GetKappaBox().TabIndex = 6
                cboPutrella.TabIndex = 7
                GetNumericInput8().TabIndex = 8
                GetNumericInput7().TabIndex = 9

                CorbelLabel.Visible = False
                cboPietra_Mensole.Visible = False
                GetNumericInput5().Visible = False
                GetNumericInput2().Visible = False
                GetNumericInput1().Visible = False
                SteelTypeLabel.Visible = True
                cboTipoDiFerro.Visible = True
                GetNumericInput6().TabIndex = 10
                GetNumericInput4().TabIndex = 11
                GetNumericInput3().TabIndex = 12
                cboTipoDiFerro.TabIndex = 13
                GetActionsGroupBox().Text = StringTable.StringTable.GetString(190016)
                GetActionsGroupBox().Visible = True
                ResultLabel03.Visible = False
                GetZetaBox().Visible = False
                GetTauBox().Visible = False
                ResultLabel06.Visible = True
                GetJoistSigmaBox().Visible = True
                GetJoistTauBox().Visible = True
                GetGroupEquilibrium().Visible = True

        End Select

        ' The sketch bitmap is 10 pixels smaller than pbLavagna in each direction, so a 400 × 300
        ' box gives 390 × 290. A box of 10 pixels or less in either dimension makes the Bitmap
        ' constructor throw.
        pic = New Bitmap(pbLavagna.Width - 10, pbLavagna.Height - 10)
        Dim GrLav As Graphics
        GrLav = Graphics.FromImage(pic)

        ' The Graphics object is disposed right after drawing, while the bitmap itself stays alive
        ' as the picture box image.
        Call DrawBalconySketches(BalconyType, GrLav)
        GrLav.Dispose()

        pbLavagna.Image = pic
        ' pbLavagna and SketchBitmap hold the same Bitmap instance, so drawing on one changes the
        ' other.
        SketchBitmap = pic
        ' This ends with the same two calls as every other handler in this file, clearing results
        ' before the validity state is recomputed.
        Call ClearResults()
        Call UpdateValidationState()

    End Sub

    ''' <summary>
    ''' CheckedChanged on ModeOptionA fires both when it becomes checked and when it becomes
    ''' unchecked, so this runs on either transition.
    ''' </summary>
    Private Sub OnSelectionChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cboPutrella.SelectedIndexChanged, ComboDelta.SelectedIndexChanged, ModeOptionA.CheckedChanged
        Call ClearResults()
        Call UpdateValidationState()
    End Sub

    ''' <summary>
    ''' It makes the same two calls as OnSelectionChanged, as a separate handler for the steel type
    ''' combo.
    ''' </summary>
    Private Sub OnSteelTypeChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cboTipoDiFerro.SelectedIndexChanged
        Call ClearResults()
        Call UpdateValidationState()
    End Sub

    ''' <summary>
    ''' It is wired to TextChanged on all twelve grid inputs and on NumericInput1–8. It therefore
    ''' runs on every keystroke, and also when code changes their text.
    ''' </summary>
    Private Sub OnRefreshRequested(ByVal e As System.Object, ByVal o As System.EventArgs) Handles FirstValueBox.TextChanged, LeaveNumericInput8.TextChanged, LeaveNumericInput7.TextChanged,
            LeaveNumericInput6.TextChanged, ThetaBox.TextChanged, LeaveNumericInput5.TextChanged, LeaveNumericInput4.TextChanged, LeaveNumericInput3.TextChanged, LeaveNumericInput2.TextChanged,
            LeaveNumericInput1.TextChanged, KappaBox.TextChanged, IotaBox.TextChanged, NumericInput1.TextChanged, NumericInput2.TextChanged, NumericInput3.TextChanged, NumericInput4.TextChanged,
            NumericInput5.TextChanged, NumericInput6.TextChanged, NumericInput7.TextChanged, NumericInput8.TextChanged
        Call ClearResults()
        Call UpdateValidationState()
    End Sub

End Class
