' A window that loads a background image and a stone catalogue file, fills a list of stones, sets
' default input values, and redraws a diagram whenever inputs change. The Load handler must run
' first: it fills the 1-based control arrays `_inputBoxes`, `_geometryLabels` and `_resultBoxes`
' and the `_stones` records that the other handlers read. Input events redraw the board through
' `Aggiorna_Lavagna`, then recheck data through `Controlla_Dati`. Choosing a stone copies values
' derived from its record into `PBox1` to `PBox3`. The compute button calls `Check_P`, compares
' two of its results with `PBox2` and `PBox3`, shows a pass or fail text, and copies five results
' into `_resultBoxes`.
Partial Public NotInheritable Class ELST_3_4_MensoloniP
    Inherits System.Windows.Forms.Form

    Public WithEvents pbLavagna As System.Windows.Forms.PictureBox
    Public WithEvents LabelTau1 As System.Windows.Forms.Label
    Public WithEvents lblSigma1 As System.Windows.Forms.Label
    Public WithEvents LabelG04a As System.Windows.Forms.Label
    Public WithEvents LabelG03a As System.Windows.Forms.Label
    Public WithEvents LabelG02a As System.Windows.Forms.Label
    Public WithEvents LabelG01a As System.Windows.Forms.Label
    Public WithEvents LabelG04 As System.Windows.Forms.Label
    Public WithEvents LabelG01 As System.Windows.Forms.Label
    Public WithEvents LabelG02 As System.Windows.Forms.Label
    Public WithEvents LabelG03 As System.Windows.Forms.Label
    Public WithEvents lblSigma2 As System.Windows.Forms.Label
    Public WithEvents LabelTau2 As System.Windows.Forms.Label
    Public WithEvents LabelG05 As System.Windows.Forms.Label
    Public WithEvents LabelG06 As System.Windows.Forms.Label
    Public WithEvents LabelG05a As System.Windows.Forms.Label
    Public WithEvents LabelG06a As System.Windows.Forms.Label
    Public WithEvents cboPietra_Mensole As System.Windows.Forms.ComboBox
    Public WithEvents lblGamma As System.Windows.Forms.Label

    Private Sub InitializeShelves(ByVal e As System.Object, ByVal o As System.EventArgs) Handles MyBase.Load
        ' The background image is read from a stream opened on the resource path joined with
        ' `NomeSfondo`, and kept in `_backgroundBitmap`.
        _backgroundBitmap = New Bitmap(IO.File.OpenRead(Formatting.NumberFormatter.PERCORSO_RISORSE & NomeSfondo))

        lblSigma2.Text = "σ"
        LabelTau2.Text = "τ"
        lblSigma1.Text = "σ"
        LabelTau1.Text = "τ"
        lblGamma.Text = "γ"

        ' Each control array is filled from index 1, so index 0 is never used by the code shown.
        _inputBoxes(1) = MBox1
        _inputBoxes(2) = MBox2
        _inputBoxes(3) = MBox3
        _inputBoxes(4) = MBox4
        _inputBoxes(5) = MBox5
        _inputBoxes(6) = MBox6

        _geometryLabels(1) = LabelG01
        _geometryLabels(2) = LabelG02
        _geometryLabels(3) = LabelG03
        _geometryLabels(4) = LabelG04
        _geometryLabels(5) = LabelG05
        _geometryLabels(6) = LabelG06
        _geometryLabels(7) = LabelG01a
        _geometryLabels(8) = LabelG02a
        _geometryLabels(9) = LabelG03a
        _geometryLabels(10) = LabelG04a
        _geometryLabels(11) = LabelG05a
        _geometryLabels(12) = LabelG06a

        _resultBoxes(1) = GBox1
        _resultBoxes(2) = GBox2
        _resultBoxes(3) = GBox3
        _resultBoxes(4) = GBox4
        _resultBoxes(5) = GBox5

        ' The minimum for the fourth input is set before its default value of 30 is assigned just
        ' below.
        _inputBoxes(4).ValoreMinimo = 20
        LabelG01.Text = TESTO_INCASTRO
        LabelG01a.Text = TESTO_SBALZO
        LabelG02.Text = TESTO_INCASTRO
        LabelG02a.Text = TESTO_SBALZO
        LabelG03.Text = TESTO_SBALZO
        LabelG03a.Text = TESTO_MURO
        LabelG04.Text = TESTO_MURO
        LabelG04a.Text = TESTO_MURO
        LabelG05.Text = TESTO_SBALZO
        LabelG05a.Text = TESTO_SBALZO
        LabelG06.Text = TESTO_SBALZO
        LabelG06a.Text = TESTO_SBALZO
        ' The defaults keep the second input at or above the third (60 ≥ 40) and the fifth at or
        ' above the sixth (90 ≥ 20), so they pass the checks in `ValidateGeometry`.
        _inputBoxes(1).Valore = 40
        _inputBoxes(2).Valore = 60
        _inputBoxes(3).Valore = 40
        _inputBoxes(4).Valore = 30
        _inputBoxes(5).Valore = 90
        _inputBoxes(6).Valore = 20

        ' Tab order runs from `MBox1` to `MBox8`, then `PBox1` to `PBox3` (indices 9 to 11).
        MBox1.TabIndex = 1
        MBox2.TabIndex = 2
        MBox3.TabIndex = 3
        MBox4.TabIndex = 4
        MBox5.TabIndex = 5
        MBox6.TabIndex = 6
        MBox7.TabIndex = 7
        MBox8.TabIndex = 8


        MBox7.Valore = 150
        MBox8.Valore = 200
        ' The zeros last only until the combo selection is set further down, which copies values
        ' from the first stone.
        PBox1.Valore = 0
        PBox2.Valore = 0
        PBox3.Valore = 0
        PBox1.TabIndex = 9
        PBox2.TabIndex = 10
        PBox3.TabIndex = 11


        Dim TRY_file_open As Integer, i As Integer, dL As String, NN As Integer
        Dim ramo, vuot, proh As Double
        Try
            TRY_File_Open = FreeFile()
            ' The catalogue file name is the resource path, "ELST", the first two characters
            ' returned by NomeCatalogoPietre(""), and the extension ".Z0Z".
            FileOpen(TRY_File_Open, Formatting.NumberFormatter.PERCORSO_RISORSE & "ELST" & NomeCatalogoPietre("").Substring(0, 2) & ".Z0Z", OpenMode.Input, , , -1)
            ' Ten header fields are skipped, then the record count `NN` is read, then one more
            ' field is read and discarded.
            For i = 1 To 10
                Input(TRY_File_Open, dL)
            Next
            Input(TRY_File_Open, NN)
            Input(TRY_File_Open, dL)
            ' `ReDim` gives indices 0 to `NN`; records are stored from 1 to `NN`.
            ReDim _stones(NN)
            For i = 1 To NN
                _stones(i) = New SteelCatalog.SectionCatalog.SectionRecord()
                ' Each record reads seven fields in this order: label, width, height, depth,
                ' radius, perimeter, ratio. The getter call before each `Input` only seeds the
                ' variable, and `Input` overwrites that value.
                dL = _stones(i).GetLabel() : Input(TRY_File_Open, dL) : _stones(i).SetLabel(dL)
                ramo = _stones(i).GetWidth() : Input(TRY_File_Open, ramo) : _stones(i).SetWidth(ramo)
                vuot = _stones(i).GetHeight() : Input(TRY_File_Open, vuot) : _stones(i).SetHeight(vuot)
                proh = _stones(i).GetDepth() : Input(TRY_File_Open, proh) : _stones(i).SetDepth(proh)
                ramo = _stones(i).GetRadius() : Input(TRY_File_Open, ramo) : _stones(i).SetRadius(ramo)
                ramo = _stones(i).GetPerimeter() : Input(TRY_File_Open, ramo) : _stones(i).SetPerimeter(ramo)
                ramo = _stones(i).GetRatio() : Input(TRY_File_Open, ramo) : _stones(i).SetRatio(ramo)
            Next
            FileClose(TRY_File_Open)
        Catch ex As Exception
            ' On any read error the file is closed, the message is shown, and the close button is
            ' clicked. `Exit Sub` then skips the combo filling and drawing below.
            FileClose(TRY_File_Open)
            Dialogs.MessageDialogs.ShowFormattedMessage(2, " " & Chr(10) & " ", ex.Message) : Call cmdCHIUDI.PerformClick() : Exit Sub
        End Try
        ' Labels longer than 32 characters are cut to 32. Combo item k holds `_stones(k + 1)`,
        ' which is the mapping `OnStoneSelected` relies on.
        For i = 1 To NN
            If _stones(i).GetLabel().Length > 32 Then _stones(i).SetLabel(_stones(i).GetLabel().Substring(0, 32))
            cboPietra_Mensole.Items.Add(_stones(i).GetLabel())
        Next

        ' Setting the stone combo to index 0 can raise `SelectedIndexChanged`, which fills `PBox1`
        ' to `PBox3` from the first record.
        rb02.SelectedIndex = 0 : cboPietra_Mensole.SelectedIndex = 0
        rb01.Checked = True : rb06.Checked = True
        ' Printing stays disabled until `HighlightStatus` sees a passing status.
        cmdSTAMPA.Enabled = False
        If Formatting.NumberFormatter.OPENFOLD Then cmdGuida.Enabled = True Else cmdGuida.Enabled = False

        ' The board bitmap is 10 pixels smaller than the picture box in each dimension. It is
        ' drawn once with `DisegnaSchema(2, ...)`, shown in the picture box and kept in
        ' `_boardBitmap`.
        Dim lavagna As Bitmap = New Bitmap(pbLavagna.Width - 10, pbLavagna.Height - 10)
        Dim grafica As Graphics = Graphics.FromImage(lavagna)
        DisegnaSchema(2, grafica)
        grafica.Dispose()
        pbLavagna.Image = lavagna
        _boardBitmap = lavagna


        ' The first redraw and data check run only after all controls and arrays are ready.
        Call Aggiorna_Lavagna()
        Call Controlla_Dati()
    End Sub

    Private Sub OnResizeRedraw(ByVal e As System.Object, ByVal o As System.EventArgs) Handles MyBase.ResizeEnd
        Call Aggiorna_Lavagna()
        Call Controlla_Dati()
    End Sub

    Private Sub OnSettingChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles nAlfa.SelectedIndexChanged, optSismaZ3.CheckedChanged
        Call Aggiorna_Lavagna()
        Call Controlla_Dati()
    End Sub

    Private Sub OnInputChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles BoxNumericoG06a.Leave, BoxNumericoG03.Leave, BoxNumericoG04.Leave, BoxNumericoG03a.Leave, BoxNumerico_D1.Leave, BoxNumerico_D2.Leave, BoxNumerico_C1.Leave, BoxNumerico_C2.Leave, boxPietra_M_x.Leave, BoxNumerico_A.Leave, BoxNumerico_B.Leave
        Call Aggiorna_Lavagna()
        Call Controlla_Dati()
    End Sub

    Private Sub OnStoneSelected(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cboPietra_Mensole.SelectedIndexChanged
        Dim indice As Integer = cboPietra_Mensole.SelectedIndex
        ' `PBox2` is depth ÷ radius and `PBox3` is height ÷ perimeter ÷ ratio. For example, height
        ' 120, perimeter 4 and ratio 3 give 120 / 4 / 3 = 10.
        PBox1.Valore = _stones(indice + 1).GetWidth()
        PBox2.Valore = _stones(indice + 1).GetDepth() / _stones(indice + 1).GetRadius()
        PBox3.Valore = _stones(indice + 1).GetHeight() / _stones(indice + 1).GetPerimeter() / _stones(indice + 1).GetRatio()

        Call Aggiorna_Lavagna()
        Call Controlla_Dati()
    End Sub

    Private Sub OnViewToggled(ByVal e As System.Object, ByVal o As System.EventArgs) Handles optSismaZ4.CheckedChanged
        ' `Seg_lx` and its label are visible only while `rb06` is checked. This handler redraws
        ' but does not call `Controlla_Dati`.
        If rb06.Checked Then
            Seg_lx.Visible = True : lblSeg_lx.Visible = True
        Else
            Seg_lx.Visible = False : lblSeg_lx.Visible = False
        End If
        Call Aggiorna_Lavagna()
    End Sub

    Private Sub HighlightStatus(ByVal e As System.Object, ByVal o As System.EventArgs) Handles lblEsito_Sfilamento.TextChanged
        ' An empty status gets linen/blue colours and nothing else happens.
        If lblEsito.Text = "" Then lblEsito.BackColor = Color.Linen : lblEsito.ForeColor = Color.Blue : Exit Sub
        ' The last character picks the branch. If it is "0", the second-to-last decides: "20"
        ' gives red on yellow, "40" gives yellow on red, anything else gives linen. Any other last
        ' character gives green and enables printing, and the shown code does not disable it
        ' again.
        Dim vio As String = lblEsito.Text.Substring(lblEsito.Text.Length - 1, 1)
        If vio = "0" Then
            Dim nio As String = lblEsito.Text.Substring(lblEsito.Text.Length - 2, 1)
            If nio = "2" Then
                lblEsito.BackColor = Color.Red : lblEsito.ForeColor = Color.Yellow
            ElseIf nio = "4" Then
                lblEsito.BackColor = Color.Yellow : lblEsito.ForeColor = Color.Red
            Else
                lblEsito.BackColor = Color.Linen : lblEsito.ForeColor = Color.Blue
            End If
        Else
            lblEsito.BackColor = Color.Green : lblEsito.ForeColor = Color.Black
            cmdSTAMPA.Enabled = True
        End If
    End Sub


    Private Sub ValidateGeometry(ByVal e As System.Object, ByVal o As System.EventArgs) Handles BoxNumericoG01a.Leave, BoxNumericoG02.Leave
        ' The board is redrawn before the checks, so it updates even when the geometry is
        ' rejected.
        Call Aggiorna_Lavagna()
        ' The second input must be at least the third, and the fifth at least the sixth. The first
        ' failure shows its error, marks the geometry, focuses the offending box and skips
        ' `Controlla_Dati`.
        If _inputBoxes(2).Valore < _inputBoxes(3).Valore Then
            Dialogs.MessageDialogs.ShowErrorDetail(1, 1) : Segnala_Geometria_Errata() : _inputBoxes(2).Focus() : Exit Sub
        End If
        If _inputBoxes(5).Valore < _inputBoxes(6).Valore Then
            Dialogs.MessageDialogs.ShowErrorDetail(1, 9) : Segnala_Geometria_Errata() : _inputBoxes(5).Focus() : Exit Sub
        End If
        Call Controlla_Dati()
    End Sub

    Private Sub OnCloseClicked(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmdUscita.Click
        Me.Close()
    End Sub

    Private Sub OnComputeClicked(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnCalcolo_Teta.Click
        ' `Check_P` fills indices 0 to 5. A flag of 1 or 2 at index 0 shows a message and leaves
        ' the result boxes unchanged.
        Dim verifica(5) As Double
        Call Check_P(verifica)
        If verifica(0) = 1 OrElse verifica(0) = 2 Then
            Dialogs.MessageDialogs.ShowLevelMessage(1, 0) : Exit Sub
        End If
        Dim segno As Boolean = False
        ' The result passes only if both |`verifica(3)`| ≤ `PBox2` and |`verifica(4)`| ≤ `PBox3`.
        ' For example, with `PBox2` = 5, `verifica(3)` = -4 meets the first bound.
        If Math.Abs(verifica(3)) <= PBox2.Valore AndAlso Math.Abs(verifica(4)) <= PBox3.Valore Then segno = True
        If Not segno Then
            lblEsito.Font = New System.Drawing.Font("Comic Sans MS", 11.25, FontStyle.Bold)
            lblEsito.Text = NR_not_satisfied
        Else
            lblEsito.Font = New System.Drawing.Font("Tahoma", 11.25, FontStyle.Bold)
            lblEsito.Text = NR_ok
        End If
        ' Results 1 to 5 are copied in order, whether the check passed or failed.
        _resultBoxes(1).Valore = verifica(1)
        _resultBoxes(2).Valore = verifica(2)
        _resultBoxes(3).Valore = verifica(3)
        _resultBoxes(4).Valore = verifica(4)
        _resultBoxes(5).Valore = verifica(5)
    End Sub

End Class
