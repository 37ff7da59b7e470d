' A window that works out a load value and writes it into the total-load box before closing. A
' flag chooses between two calculations. In one, the weight of the selected tiles is built up from
' catalogue series and entered coefficients times a leftover height. In the other, a percentage is
' multiplied by a spacing, after checks on the selected tile's length and thickness. Several
' inputs are "; "-separated strings whose fields 0 and 2 are read by position.
Partial Public NotInheritable Class ELST_00_Carichi_Riempimento
    Inherits Form

    ''' <summary>
    ''' Selects the calculation mode in both the confirm handler and ComputeLoad.
    ''' </summary>
    Private blnAutoCalcolaPortata As Boolean
    Private objPannello As SteelCatalog.SectionCatalog.ProfileSection
    Private objCampata As Formatting.NumberFormatter.JoistRecord
    ''' <summary>
    ''' A "; "-separated string. Field 0 is read as a thickness and field 2 as a spacing. When it is
    ''' empty, the thickness check is skipped and the second mode returns 0.
    ''' </summary>
    Private strElemento As String

    ''' <summary>
    ''' Written by ComputeLoad on each call as panel height minus flange thickness minus the tile
    ''' heights, floored at 0 after the extra subtractions.
    ''' </summary>
    Private dbl_h_stesa As Double

    Private Sub rb2TavelloniDoppiI_CheckedChanged(sender As Object, e As EventArgs) Handles Opzione6.CheckedChanged

        ' Makes either the second tile combo or the third text box editable, never both. The
        ' cavity spacing resets to 0 in both branches so a stale value does not reduce the
        ' computed height.
        If GetSixthOption().Checked Then

            Me.cbTavellone2.Enabled = True
            Me.cbTavellone2.BackColor = Color.LightSkyBlue

            GetThirdTextBox().Enabled = False
            GetThirdTextBox().BackColor = Color.LightGoldenrodYellow
            GetBoxCavitySpacing().Valore = 0

        Else

            Me.cbTavellone2.Enabled = False
            Me.cbTavellone2.BackColor = Color.LightGoldenrodYellow

            GetThirdTextBox().Enabled = True
            GetThirdTextBox().BackColor = Color.LightSkyBlue
            GetBoxCavitySpacing().Valore = 0

        End If

    End Sub

    Private Sub cmdConferma_Click(sender As Object, e As EventArgs) Handles ESCI.Click

        ' In automatic mode no validation runs; the value is computed and the form closes.
        If blnAutoCalcolaPortata Then

            GetBoxTotalLoad().Valore = Me.ComputeLoad

            Me.Close()

        Else

            '---------------------------------------------------
            If GetRadioOldThree().Checked Then

                Dim MaxL As Double
                Dim MaxSpessore As Double   ' mm
                Dim PannelloSpessore As Double

                Dim NometipoTavellone As String()

                NometipoTavellone = Split(Me.cboTavellone.Text, "; ")
                ' Field 2 of the tile text is a length and must not exceed the span's MaxL; on
                ' failure the form stays open with focus on the combo.
                MaxL = CDbl(NometipoTavellone(2))

                If MaxL > objCampata.MaxL Then

                    Dialogs.MessageDialogs.ShowOptionMessage(2, 1)
                    Me.cboTavellone.Focus()

                    Exit Sub

                End If

                '---------------------------------------------------
                ' Spessore tavellone < spessoreT1 PANNELLO

                MaxSpessore = CDbl(NometipoTavellone(0))

                NometipoTavellone = Split(Me.strElemento, "; ")
                ' PannelloSpessore stays 0 when strElemento is empty, so the thickness check on
                ' the next line is guarded by the same emptiness test.
                If Me.strElemento <> "" Then PannelloSpessore = CDbl(NometipoTavellone(0))

                If Me.strElemento <> "" AndAlso MaxSpessore > PannelloSpessore Then

                    Dialogs.MessageDialogs.ShowOptionMessage(2, 2)    ' spessore tavellone sottile
                    Me.cboTavellone.Focus()

                    Exit Sub

                End If

                '---------------------------------------------------
            End If
            GetBoxTotalLoad().Valore = Me.ComputeLoad
            Me.Close()

        End If

    End Sub

    Private Function ComputeLoad() As Double
        ' calcolo della portata (massimo carico sopportabile)
        '
        Dim Portata As Double = 0

        Dim dblPesoTavelloni As Double
        Dim DblCoeffVar As Double
        Dim TavTot As SteelCatalog.SectionCatalog.ProfileSeries
        Dim DblCoeffVarDoppi As Double
        Dim PnInf As SteelCatalog.SectionCatalog.ProfileSeries
        Dim PnSupp As SteelCatalog.SectionCatalog.ProfileSeries

        ' The option blocks below run in order, so a later checked block overrides an earlier
        ' weight. The eleventh option replaces everything with the typed screed weight.
        If blnAutoCalcolaPortata Then
            '
            '   portata solaio elemento NON finito
            '
            dblPesoTavelloni = 0
            If GetTwelfthOption().Checked Then
                dblPesoTavelloni = 0   ' kN/mq
            End If

            '   TAVELLONI SPECIALI
            If GetFifthOption().Checked Then
                TavTot = New SteelCatalog.SectionCatalog.ProfileSeries
                TavTot.SetSeriesCode(Me.cbTavelloneUnico.Text)
                ' Panel height and flange are divided by 1000, tile height by 100. For example,
                ' 240 and 40 with a tile of 12 give 0.24 - 0.04 - 0.12 = 0.08.
                dbl_h_stesa = objPannello.Altezza / 1000 - objPannello.GetFlangeThickness() / 1000 - TavTot.Altezza / 100

                ' CDbl(True) is -1 in VB, so each checked option adds its text box value and each
                ' unchecked one adds 0. With only the second option checked and a value of 5, the
                ' coefficient is 5.
                DblCoeffVar = -GetSeventhTextBox().Valore * CDbl(GetSecondOption().Checked) _
                             - GetFirstTextBox().Valore * CDbl(GetFirstOption().Checked) _
                             - GetSecondTextBox().Valore * CDbl(GetThirdOption().Checked)

                dblPesoTavelloni = TavTot.GetWeightPerSquareMetre() + DblCoeffVar * dbl_h_stesa   ' solo spessore tavelloni speciali
            End If


            '   DOPPI TAVELLONI I
            If GetFourthOption().Checked Then

                PnInf = New SteelCatalog.SectionCatalog.ProfileSeries
                PnSupp = New SteelCatalog.SectionCatalog.ProfileSeries

                PnInf.SetSeriesCode(Me.cbTavellone1.Text)
                dblPesoTavelloni = PnInf.GetWeightPerSquareMetre()

                If GetSixthOption().Checked Then
                    PnSupp.SetSeriesCode(Me.cbTavellone2.Text)
                    dblPesoTavelloni = dblPesoTavelloni + PnSupp.GetWeightPerSquareMetre()
                End If

                If GetTenthOption().Checked Then
                    dblPesoTavelloni = dblPesoTavelloni + GetThirdTextBox().Valore / 100 * GetBoxSlabUnitWeight().Valore
                End If

                ' Starts from the lower tile only. The upper tile, the layer from the third text
                ' box and the cavity spacing are subtracted only when their options are checked.
                dbl_h_stesa = objPannello.Altezza / 1000 - objPannello.GetFlangeThickness() / 1000 - PnInf.Altezza / 100
                If GetSixthOption().Checked Then
                    dbl_h_stesa -= PnSupp.Altezza / 100 + GetBoxCavitySpacing().Valore / 100
                    If dbl_h_stesa < 0 Then dbl_h_stesa = 0
                End If

                If GetTenthOption().Checked Then
                    dbl_h_stesa -= GetThirdTextBox().Valore / 100 + GetBoxCavitySpacing().Valore / 100
                    If dbl_h_stesa < 0 Then dbl_h_stesa = 0
                End If

                DblCoeffVarDoppi = -GetFourthTextBox().Valore * CDbl(GetNinthOption().Checked) _
                                 - GetSixthTextBox().Valore * CDbl(GetSeventhOption().Checked) _
                                 - GetFifthTextBox().Valore * CDbl(GetEighthOption().Checked)

                ' Adds the coefficient times the leftover height to the tile weights summed above.
                dblPesoTavelloni = dblPesoTavelloni + DblCoeffVarDoppi * dbl_h_stesa   ' solo spessore tavelloni
            End If

            If GetEleventhOption().Checked Then

                dblPesoTavelloni = GetEighthTextBox().Valore   ' spessore strato  kN/m2  PESO MASSETTO

            End If

            Return dblPesoTavelloni   ' calcolo portata con spessore tavelloni
        Else
            Dim Passo As Double
            Dim MC As Double = 0

            If Me.strElemento = "" Then
                Return Portata
            End If

            Dim dblPortataMinima As Double
            Dim arrNome_CPP() As String

            arrNome_CPP = Split(Me.strElemento, "; ")

            ' Field 2 of strElemento is the base spacing; with the third old option, field 2 of
            ' the tile text is added to it.
            Passo = CDbl(arrNome_CPP(2))

            If GetRadioOldThree().Checked Then
                arrNome_CPP = Split(Me.cboTavellone.Text, "; ")
                Passo = Passo + CDbl(arrNome_CPP(2))
            End If

            '
            ' MC in (%) moltiplicata per la distanza 
            ' tra le orditure poste sui martelli
            '
            If GetRadioOldOne().Checked Then
                MC = GetBoxCls1Old().Valore / 100
            End If

            If GetRadioOldTwo().Checked Then
                MC = GetBoxCls2Old().Valore / 100
            End If

            If GetRadioOldThree().Checked Then
                MC = GetBoxCls3Old().Valore / 100
            End If

            ' With MC 25, a finalized spacing of 600, Passo 20 and a joist width of 120, this
            ' gives 0.25 × (60 − 20 − 12) = 7.
            dblPortataMinima = MC * (objCampata.Passo_Tavelloni_MPa_Finalizzato / 10 - Passo - _
                                     objCampata.LarghezzaTravetto / 10)

            Return dblPortataMinima   ' calcolo portata con spessore massetto

        End If

    End Function

End Class
