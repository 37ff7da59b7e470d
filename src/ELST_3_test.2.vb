' Loads a material list from a text database into records and a combo box, then derives limit
' values from the chosen record. Choosing a fixing type sets its defaults and redraws a diagram.
' The calculate button compares computed values with those limits and shows a verdict that decides
' whether printing is allowed. The handlers share the index arrays BoxN, ResultBoxes, PointXInputs
' and PointYInputs, the records in DatiMat and the [Step] value. OnFormLoad must fill all of these
' before any other handler reads them, and almost every input change clears earlier results.
Partial Public NotInheritable Class ELST_3_test
    Inherits System.Windows.Forms.Form

    Public WithEvents pbLavagnaSchema As System.Windows.Forms.PictureBox
    Public WithEvents lblTau1 As System.Windows.Forms.Label
    Public WithEvents lblSigma1 As System.Windows.Forms.Label
    Public WithEvents gbZonaSismica As System.Windows.Forms.GroupBox
    Public WithEvents InfoLabelOne As System.Windows.Forms.Label
    Public WithEvents lblG02a As System.Windows.Forms.Label
    Public WithEvents lblG02 As System.Windows.Forms.Label
    Public WithEvents lblR05 As System.Windows.Forms.Label
    Public WithEvents lblSigma2 As System.Windows.Forms.Label
    Public WithEvents lblTau2 As System.Windows.Forms.Label
    Public WithEvents cboPietra_Lastra As System.Windows.Forms.ComboBox
    Public WithEvents lblGamma As System.Windows.Forms.Label
    Public WithEvents lblG01 As System.Windows.Forms.Label

    ''' <summary>
    ''' Used from index 1. Slots 1 to 3 are the input boxes, and slots 4 to 6 point to the same
    ''' objects as ResultBoxes(1) to (3), so a value written through either array appears in both.
    ''' </summary>
    Dim BoxN() As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' Filled by OnFormLoad from index 1 to the record count, with index 0 left as Nothing, so
    ''' combo position i maps to DatiMat(i + 1).
    ''' </summary>
    Dim DatiMat() As SteelCatalog.SectionCatalog.SectionRecord

    ''' <summary>
    ''' The arrays are wired before the database is read. Setting cboPietra_Lastra.SelectedIndex
    ''' near the end raises OnSlabSelected, which needs DatiMat to be fully loaded by then.
    ''' </summary>
    Private Sub OnFormLoad(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ProfileImage = New Bitmap(IO.File.OpenRead(Formatting.NumberFormatter.DirGen & "bmpELST\ELST.BMP"))
        lblSigma2.Text = ChrW(&H3C3)
        lblTau2.Text = ChrW(&H3C4)
        lblSigma1.Text = ChrW(&H3C3)
        lblTau1.Text = ChrW(&H3C4)
        lblGamma.Text = ChrW(&H3B3)
        BoxN(1) = BoxN_1_1
        BoxN(2) = BoxN_1_2
        BoxN(3) = BoxN_1_3
        ResultBoxes(1) = BoxFormula_1
        ResultBoxes(2) = BoxFormula_2
        ResultBoxes(3) = BoxFormula_3
        ResultBoxes(4) = BoxFormula_4
        ResultBoxes(5) = BoxFormula_5

        _captionLabels(1) = lblG01
        _captionLabels(2) = lblG02
        _captionLabels(3) = lblG02a
        _captionLabels(4) = lblG01a
        _captionLabels(5) = lblG03
        _captionLabels(6) = lblG03a
        _captionLabels(7) = lblR01
        _captionLabels(8) = lblR05
        BoxN(4) = ResultBoxes(1)
        BoxN(5) = ResultBoxes(2)
        BoxN(6) = ResultBoxes(3)

        ' Slot n of PointXInputs and slot n of PointYInputs hold the "a" and "b" boxes of the same
        ' field, so OnFixingTypeClick treats them as the two coordinates of one point.
        PointXInputs(1) = TxtTampA1a
        PointXInputs(2) = TxtTampA2a
        PointXInputs(3) = TxtTampA3a
        PointXInputs(4) = TxtTampA4a
        PointXInputs(5) = TxtTampA5a
        PointXInputs(6) = TxtTampB1a
        PointXInputs(7) = TxtTampB2a
        PointXInputs(8) = TxtTampB3a
        PointXInputs(9) = TxtTampB4a
        PointXInputs(10) = TxtTampB5a
        PointXInputs(11) = TxtTampC1a
        PointXInputs(12) = TxtTampC2a
        PointXInputs(13) = TxtTampC3a
        PointXInputs(14) = TxtTampC4a
        PointXInputs(15) = TxtTampC5a
        PointXInputs(16) = TxtTampD1a
        PointXInputs(17) = TxtTampD2a
        PointXInputs(18) = TxtTampD3a
        PointXInputs(19) = TxtTampD4a
        PointXInputs(20) = TxtTampD5a

        PointYInputs(1) = TxtTampA1b
        PointYInputs(2) = TxtTampA2b
        PointYInputs(3) = TxtTampA3b
        PointYInputs(4) = TxtTampA4b
        PointYInputs(5) = TxtTampA5b
        PointYInputs(6) = TxtTampB1b
        PointYInputs(7) = TxtTampB2b
        PointYInputs(8) = TxtTampB3b
        PointYInputs(9) = TxtTampB4b
        PointYInputs(10) = TxtTampB5b
        PointYInputs(11) = TxtTampC1b
        PointYInputs(12) = TxtTampC2b
        PointYInputs(13) = TxtTampC3b
        PointYInputs(14) = TxtTampC4b
        PointYInputs(15) = TxtTampC5b
        PointYInputs(16) = TxtTampD1b
        PointYInputs(17) = TxtTampD2b
        PointYInputs(18) = TxtTampD3b
        PointYInputs(19) = TxtTampD4b
        PointYInputs(20) = TxtTampD5b

        Dim NumRighe, CR As Integer
        Dim Linea As String
        Dim Valore As Double
        Dim NumeroEX As Integer
        Try
            ' FreeFile returns an unused file number, and both the normal path and the Catch path
            ' close it again with FileClose.
            NumeroEX = FreeFile()
            FileOpen(NumeroEX, Formatting.NumberFormatter.DirGen & "Database\Materiali.mat", OpenMode.Input)
            ' Expected layout: ten header values that are skipped, the record count, one more
            ' skipped value, then seven values per record in the order label, width, height,
            ' depth, radius, perimeter, ratio.
            For CR = 1 To 10
                Input(NumeroEX, Linea)
            Next
            Input(NumeroEX, NumRighe)
            Input(NumeroEX, Linea)
            ' ReDim to NumRighe gives indices 0 to NumRighe. A count of 0 leaves only the unused
            ' slot, so both record loops do nothing.
            ReDim DatiMat(NumRighe)
            For CR = 1 To NumRighe
                DatiMat(CR) = New SteelCatalog.SectionCatalog.SectionRecord
                ' Input takes its variable ByRef, so each getter result put into Linea or Valore
                ' is overwritten, and only the value read from the file reaches the setter.
                Linea = DatiMat(CR).GetLabel()
                Input(NumeroEX, Linea)
                DatiMat(CR).SetLabel(Linea)
                Valore = DatiMat(CR).GetWidth()
                Input(NumeroEX, Valore)
                DatiMat(CR).SetWidth(Valore)
                Valore = DatiMat(CR).GetHeight()
                Input(NumeroEX, Valore)
                DatiMat(CR).SetHeight(Valore)
                Valore = DatiMat(CR).GetDepth()
                Input(NumeroEX, Valore)
                DatiMat(CR).SetDepth(Valore)
                Valore = DatiMat(CR).GetRadius()
                Input(NumeroEX, Valore)
                DatiMat(CR).SetRadius(Valore)
                Valore = DatiMat(CR).GetPerimeter()
                Input(NumeroEX, Valore)
                DatiMat(CR).SetPerimeter(Valore)
                Valore = DatiMat(CR).GetRatio()
                Input(NumeroEX, Valore)
                DatiMat(CR).SetRatio(Valore)
            Next
            FileClose(NumeroEX)
        Catch ex As Exception
            FileClose(NumeroEX)
            Dialogs.MessageDialogs.ShowFormattedMessage(2, "Database\Materiali.mat", ex.Message)
            cmdRITORNO.PerformClick()
            Return
        End Try

        For CR = 1 To NumRighe
            ' Non sono validi i nomi più lunghi di 32 car.
            If DatiMat(CR).GetLabel().Length > 32 Then
                ' For example, a 40-character label keeps its first 32 characters. The shortened
                ' label is written back into the record, so the combo text and the record agree.
                DatiMat(CR).SetLabel(DatiMat(CR).GetLabel().Substring(0, 32))
            End If
            cboPietra_Lastra.Items.Add(DatiMat(CR).GetLabel())
        Next CR

        optMETODO.SelectedIndex = 2
        ' Setting SelectedIndex to 0 on an empty combo throws, so it is skipped when there is not even
        ' one record.
        If NumRighe > 0 Then cboPietra_Lastra.SelectedIndex = 0
        optTagliSemplici.Checked = True
        optPlC.Checked = True
        cmdSTAMPA.Enabled = False
        ' VersioneVerifica alone decides whether the inputs in panInserimenti can be edited.
        If Formatting.NumberFormatter.VersioneVerifica Then  'Rendere tutto modificabile
            panInserimenti.Enabled = True
        Else
            panInserimenti.Enabled = False
        End If
        ToolTip1.SetToolTip(cmdSTAMPA, "Per inviare alla stampante")

        optTagliOTT.PerformClick()
    End Sub

    ''' <summary>
    ''' Resets the three input boxes and disables printing. Then it applies one fixing type's
    ''' defaults, redraws the diagram for the new [Step], and clears any results.
    ''' </summary>
    Private Sub OnFixingTypeClick(sender As Object, e As EventArgs) Handles optSecondaria.Click, optPrincipale.Click
        Dim LBox As System.Drawing.Graphics
        For i As Int16 = 1 To 3
            BoxN(i).Valore = 0
        Next i
        cmdSTAMPA.Enabled = False

        ' DirectCast throws if the sender is not an Opzione.opzione. Any other name leaves [Step]
        ' and the defaults unchanged, but the diagram is still redrawn.
        Select Case DirectCast(sender, Opzione.opzione).Name
            Case "optSecondaria"
                [Step] = 1
                lblG01.Text = "G01, G02 Peso proprio"
                BoxN(2).ValoreMinimo = 20
                BoxN_1_1.TabIndex = 1
                BoxN_1_2.TabIndex = 2
                BoxN_1_3.TabIndex = 2
                gbZonaSismica.Enabled = True
                InfoLabelOne.Visible = True
                BoxFormula_19.Visible = True
                BoxFormula_19.Valore = 35
                BoxFormula_14.Valore = 400
                BoxFormula_19.TabIndex = 7
                BoxFormula_13.TabIndex = 8
                BoxFormula_14.TabIndex = 9
                BoxFormula_12.TabIndex = 10
                BoxFormula_18.TabIndex = 11
                BoxFormula_17.TabIndex = 12
                lblR05.Visible = True
                BoxFormula_3.Visible = True
                'Applico dei valori di default affinchè, dopo il ripristino del file iniziale, il progettista possa fare subito la verifica:
                BoxN(1).Valore = 90
                BoxN(2).Valore = 30
                BoxN(3).Valore = 28
                ' The default outline has seven points: (0,15), (30,15), (25,0), (5,0), (5,11),
                ' (0,11), (0,15), and the first and last coincide. The two cases use the same
                ' outline and differ in BoxN(1) (90 against 110) and in the seismic controls.
                PointXInputs(1).Valore = 0
                PointYInputs(1).Valore = 15
                PointXInputs(2).Valore = 30
                PointYInputs(2).Valore = 15
                PointXInputs(3).Valore = 25
                PointYInputs(3).Valore = 0
                PointXInputs(4).Valore = 5
                PointYInputs(4).Valore = 0
                PointXInputs(5).Valore = 5
                PointYInputs(5).Valore = 11
                PointXInputs(6).Valore = 0
                PointYInputs(6).Valore = 11
                PointXInputs(7).Valore = 0
                PointYInputs(7).Valore = 15

            Case "optPrincipale"
                [Step] = 2
                lblG01.Text = "G01, G02 Peso proprio"
                BoxN(2).ValoreMinimo = 20
                BoxN_1_1.TabIndex = 1
                BoxN_1_2.TabIndex = 2
                gbZonaSismica.Enabled = False
                BoxFormula_19.Visible = False
                InfoLabelOne.Visible = False
                BoxFormula_14.Valore = 400
                BoxFormula_13.TabIndex = 5
                BoxFormula_14.TabIndex = 6
                BoxFormula_12.TabIndex = 7
                BoxFormula_18.TabIndex = 8
                BoxFormula_17.TabIndex = 9
                lblR05.Visible = True
                BoxFormula_3.Visible = True
                'Applico dei valori di default affinchè, dopo il ripristino del file iniziale, il progettista possa fare subito la verifica:
                BoxN(1).Valore = 110
                BoxN(2).Valore = 30
                BoxN(3).Valore = 28
                PointXInputs(1).Valore = 0
                PointYInputs(1).Valore = 15
                PointXInputs(2).Valore = 30
                PointYInputs(2).Valore = 15
                PointXInputs(3).Valore = 25
                PointYInputs(3).Valore = 0
                PointXInputs(4).Valore = 5
                PointYInputs(4).Valore = 0
                PointXInputs(5).Valore = 5
                PointYInputs(5).Valore = 11
                PointXInputs(6).Valore = 0
                PointYInputs(6).Valore = 11
                PointXInputs(7).Valore = 0
                PointYInputs(7).Valore = 15
        End Select

        Dim BPic As Bitmap
        ' The bitmap is 10 pixels smaller than the picture box on each axis. A box smaller than 11
        ' pixels would give a non-positive size, and the Bitmap constructor throws for that.
        BPic = New Bitmap(pbLavagnaSchema.Width - 10, pbLavagnaSchema.Height - 10)
        LBox = Graphics.FromImage(BPic)
        DrawProfileDiagram([Step], LBox)
        LBox.Dispose()
        ' The old image is disposed only if it is the bitmap this method stored earlier in
        ' _diagramImage, and only after the new one has been assigned, so the box never displays a
        ' disposed image.
        Dim OldPic As System.Drawing.Image = pbLavagnaSchema.Image
        pbLavagnaSchema.Image = BPic
        If OldPic IsNot Nothing AndAlso OldPic Is _diagramImage Then OldPic.Dispose()
        _diagramImage = BPic

        ' Results that are still shown belong to the previous fixing type, so they are cleared.
        ClearResults()
        UpdateButtonState()

    End Sub

    ''' <summary>
    ''' Raised by optSisStr's CheckedChanged. The coefficient label and box follow optPlC.Checked,
    ''' and results are cleared because a change in options makes them stale.
    ''' </summary>
    Private Sub OnRadioToggled(sender As Object, e As EventArgs) Handles optSisStr.CheckedChanged

        If optPlC.Checked Then
            lblCoeffC.Visible = True
            BoxCoeffC.Visible = True
        Else
            lblCoeffC.Visible = False
            BoxCoeffC.Visible = False
        End If

        ClearResults()

    End Sub

    ''' <summary>
    ''' Any edit invalidates the shown results, so they are cleared and the button state recomputed.
    ''' The Txt1c and Txt1b handlers below do the same.
    ''' </summary>
    Private Sub OnFirstInputChanged(sender As Object, e As EventArgs) Handles Txt1a.TextChanged

        ClearResults()
        UpdateButtonState()

    End Sub

    Private Sub OnSecondInputChanged(sender As Object, e As EventArgs) Handles Txt1c.TextChanged

        ClearResults()
        UpdateButtonState()

    End Sub

    Private Sub OnThirdInputChanged(sender As Object, e As EventArgs) Handles Txt1b.TextChanged

        ClearResults()
        UpdateButtonState()

    End Sub

    ''' <summary>
    ''' SelectedIndex is zero-based and DatiMat starts at 1, hence i + 1. Example: depth 30 and
    ''' radius 2 give BoxFormula_18 = 15. Height 120, perimeter 4 and ratio 2 give BoxFormula_17 =
    ''' 120 / 4 / 2 = 15, divided left to right.
    ''' </summary>
    Private Sub OnSlabSelected(sender As Object, e As EventArgs) Handles cboPietra_Lastra.SelectedIndexChanged
        Dim i As Integer
        i = cboPietra_Lastra.SelectedIndex

        BoxFormula_12.Valore = DatiMat(i + 1).GetWidth()
        BoxFormula_18.Valore = DatiMat(i + 1).GetDepth() / DatiMat(i + 1).GetRadius()
        BoxFormula_17.Valore = DatiMat(i + 1).GetHeight() / DatiMat(i + 1).GetPerimeter() / DatiMat(i + 1).GetRatio()


        ClearResults()
        UpdateButtonState()

    End Sub

    Private Sub OnResultTextChanged(sender As Object, e As EventArgs) Handles Label1.TextChanged

        ' Only the passing verdict turns green and enables print; other texts take their colour from
        ' their trailing characters, and OnCalculateClicked turns a failed check red and disables
        ' print. Print is disabled again only by that or when the fixing type changes.
        If VStampa.Text <> "" Then

            ' ChrW(&H31) and ChrW(&H32) are the digit characters "1" and "2". The Else branch
            ' below is reached only when the text is exactly the passing verdict and does not end
            ' in "1".
            Dim car As String = VStampa.Text.Substring((VStampa.Text.Length) - 1, 1)
            If car = ChrW(&H31) OrElse VStampa.Text <> " VERIFICA CONDOTTA AL LIVELLO DI SFRUTTAMENTE MASSIMO" Then

                ' Reading the second-to-last character needs at least two characters. Example:
                ' "A12" ends in "2" and is not the pass text, so car2 is "1" and the text turns
                ' yellow on red.
                Dim car2 As String = VStampa.Text.Substring((VStampa.Text.Length) - 2, 1)
                If car2 = ChrW(&H31) Then
                    VStampa.BackColor = System.Drawing.Color.Red
                    VStampa.ForeColor = System.Drawing.Color.Yellow
                    Exit Sub
                End If
                If car2 = ChrW(&H32) Then
                    VStampa.BackColor = System.Drawing.Color.Yellow
                    VStampa.ForeColor = System.Drawing.Color.Red
                    Exit Sub
                End If

                VStampa.BackColor = System.Drawing.Color.Linen
                VStampa.ForeColor = System.Drawing.Color.Blue
            Else   'Tutto verificato
                VStampa.BackColor = System.Drawing.Color.Green
                VStampa.ForeColor = System.Drawing.Color.Black
                cmdSTAMPA.Enabled = True
            End If

        Else   'Non ancora attivato
            ' An empty text returns to the neutral Linen and Blue colours.
            VStampa.BackColor = System.Drawing.Color.Linen
            VStampa.ForeColor = System.Drawing.Color.Blue

        End If


    End Sub

    ''' <summary>
    ''' A change of mode makes the shown results stale, so they are cleared before the button state
    ''' is refreshed.
    ''' </summary>
    Private Sub OnModeChanged(sender As Object, e As System.EventArgs) Handles PSismica.SelectedIndexChanged

        ClearResults()

        Select Case [Step]
            Case 1
            Case 2
        End Select

        UpdateButtonState()

    End Sub

    Private Sub OnExitClicked(sender As Object, e As EventArgs) Handles cmdAzione3.Click

        Close()

    End Sub

    Private Sub OnCalculateClicked(sender As Object, e As EventArgs) Handles cmdAzione1.Click


        ' VetResult(15) has 16 elements, 0 to 15. Arrays pass by reference, so
        ' ComputeSectionProperties fills this same array, and element 0 carries a status code.
        Dim VetResult(15) As Double
        ComputeSectionProperties(VetResult)

        'Controllo inserimento dati nelle cui caselle è stata preinserita una formula:
        Select Case VetResult(0)
            ' Status 1 or 2 shows the message and returns before VStampa or the result boxes
            ' change, so the previous output stays on screen.
            Case 1, 2

                'errore nelle caselle che possono contenere formule con strettissime dipendenza rispetto alle dimensioni della lastra
                Dialogs.MessageDialogs.ShowLevelMessage(1, 0)

                Return
        End Select

        'Verifica positiva solo se ....
        Dim Verificato As Boolean
        ' Verificato starts False, so a [Step] with no case here reports a failed check. Example:
        ' VetResult(1) = -12 with BoxFormula_18 = 15 passes its half (12 <= 15), but both bounds
        ' must hold. And and AndAlso give the same result here.
        Select Case [Step]
            Case 1
                If (Math.Abs(VetResult(1)) <= BoxFormula_18.Valore And
                    Math.Abs(VetResult(2)) <= BoxFormula_17.Valore) Then Verificato = True Else Verificato = False

            Case 4
                If (Math.Abs(VetResult(1)) <= BoxFormula_18.Valore AndAlso
                    Math.Abs(VetResult(2)) <= BoxFormula_17.Valore) Then Verificato = True Else Verificato = False

        End Select

        'Formattazione diversa nella casella di testo a seconda che sia una verifica positiva o negativa:
        If Verificato = False Then
            VStampa.Font = New Font("Courier New", 11.25F, FontStyle.Bold)
            VStampa.Text = " VERIFICA NON CONDOTTA AL LIVELLO DI SFRUTTAMENTE MASSIMO"
            ' A failed check is shown red and cannot be printed, even after a passing one.
            VStampa.BackColor = System.Drawing.Color.Red
            VStampa.ForeColor = System.Drawing.Color.Yellow
            cmdSTAMPA.Enabled = False
        Else
            ' The pass branch sets only the font and text. The green colour and enabling cmdSTAMPA
            ' happen in OnResultTextChanged, which looks for this exact text.
            VStampa.Font = New Font("Courier New", 11.25F, FontStyle.Bold)
            VStampa.Text = " VERIFICA CONDOTTA AL LIVELLO DI SFRUTTAMENTE MASSIMO"
        End If

        ' Through the aliasing set up in OnFormLoad, BoxN(4) to BoxN(6) show VetResult(1), (2) and
        ' (5) as well.
        ResultBoxes(1).Valore = VetResult(1)
        ResultBoxes(2).Valore = VetResult(2)
        ResultBoxes(3).Valore = VetResult(5)
        ResultBoxes(4).Valore = VetResult(8)
        ResultBoxes(5).Valore = VetResult(9)

    End Sub

End Class
