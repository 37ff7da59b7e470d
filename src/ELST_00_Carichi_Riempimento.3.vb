' Builds the filling description and drives the filling load for a floor whose blocks sit between
' joists. The form shows one tab page per filling type, chosen through option controls. Block
' combos list entries from _resourceStrings, filtered by _joistSpacing and the dimensions of
' _profile. Picking blocks caps the thickness inputs at _thicknessValue minus the block heights.
' Nearly every option change, combo selection or field exit writes ComputeLoad() into the
' total-load box. CaratteristicheRiempimento reads the same controls to produce the text, so it
' and the load stay consistent only while each filling type keeps one checked option.
Partial Public Class ELST_00_Carichi_Riempimento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends text in a fixed order: twelfth, fifth, fourth, then eleventh option. Pieces are
    ''' concatenated with no separator, so several checked options run together. If none is checked,
    ''' the result is an empty string.
    ''' </summary>
    Public ReadOnly Property CaratteristicheRiempimento() As String
        Get
            Dim miastringa As String = ""
            If GetTwelfthOption().Checked Then
                miastringa = miastringa & "Riempimento in blocchi di laterizio alleggerito"
            End If
            If GetFifthOption().Checked Then
                ' Only the block name is kept: the "Standard / " prefix is stripped from the combo
                ' text.
                miastringa = miastringa & "Blocchi in laterizio alleggerito, tipo: " & cbTavelloneUnico.Text.Replace("Standard / ", "")
                miastringa = miastringa & ", Cat. 0.5 kN/mq"

                If GetSecondOption().Checked Then
                    ' ChrW(947) is the Greek gamma character. The format "0" rounds the value to a
                    ' whole number, so 2.6 is written as 3.
                    miastringa = miastringa & GetSecondOption().Text.ToLower & "," & ChrW(947).ToString & " peso proprio cappa: " & GetSeventhTextBox().Valore.ToString("0") & "kN/mq)"
                End If
                If GetFirstOption().Checked Then
                    miastringa = miastringa & GetFirstOption().Text.ToLower & "," & ChrW(947).ToString & " peso proprio cappa: " & GetFirstTextBox().Valore.ToString("0") & "kN/mq)"
                End If
                If GetThirdOption().Checked Then
                    miastringa = miastringa & GetThirdOption().Text.ToLower & "," & ChrW(947).ToString & " peso proprio cappa: " & GetSecondTextBox().Valore.ToString("0") & "kN/mq)"
                End If


            End If
            If GetFourthOption().Checked Then
                miastringa = miastringa & "Blocchi di laterizio alleggerito sp. " & cbTavellone1.Text.Replace("Standard / ", "")
                miastringa = miastringa & ", Cat. 0.5 kN/mq"


                If GetSixthOption().Checked Then
                    miastringa = miastringa & ", più secondo tavellone sp. " & cbTavellone2.Text.Replace("Standard / ", "")
                End If

                If GetTenthOption().Checked Then
                    miastringa = miastringa & ", soletta: " & GetTenthOption().Text.ToLower & "" & GetThirdTextBox().Valore.ToString("") & "," & ChrW(947).ToString & " peso proprio cappa: " & GetBoxSlabUnitWeight().Valore.ToString("0") & "kN/mq)"
                End If
                ' The spacing text is added only when a nonzero spacing was entered. Changing a
                ' block or toggling single-block mode resets this value to 0.
                If GetBoxCavitySpacing().Valore <> 0 Then
                    miastringa = miastringa & ""
                    miastringa = miastringa & "" & GetBoxCavitySpacing().Valore.ToString("") & ""
                End If
                ' Visual Basic treats a checked Boolean as -1 in arithmetic, so the sum is 0 only
                ' when none of the three options is checked. The product test requires dbl_h_stesa
                ' above 0.001; for example 0.05 gives 50, which passes.
                If GetNinthOption().Checked + GetSeventhOption().Checked + GetEighthOption().Checked <> 0 AndAlso dbl_h_stesa * 1000 > 1 Then
                    miastringa = miastringa & ""
                    miastringa = miastringa & ""
                    If GetNinthOption().Checked Then
                        miastringa = miastringa & GetNinthOption().Text.ToLower & "" & ChrW(947).ToString & "" & GetFourthTextBox().Valore.ToString("") & ""
                    End If
                    If GetSeventhOption().Checked Then
                        miastringa = miastringa & GetSeventhOption().Text.ToLower & "" & ChrW(947).ToString & "" & GetSixthTextBox().Valore.ToString("") & ""
                    End If
                    If GetEighthOption().Checked Then
                        miastringa = miastringa & GetEighthOption().Text.ToLower & "" & ChrW(947).ToString & "" & GetFifthTextBox().Valore.ToString("") & ""
                    End If
                    ' The layer value is scaled by 100 before printing; for example 0.05 is
                    ' written as 5.
                    miastringa = miastringa & "" & (dbl_h_stesa * 100).ToString("") & ""
                End If
            End If
            If GetEleventhOption().Checked Then
                ' The slab thickness is printed with one decimal place, so 6 becomes "6.0".
                miastringa = miastringa & "Soletta di riempimento, sp. = " & GetEighthTextBox().Valore.ToString("0.0") & "cm (150 daN/mq)"
            End If

            Return miastringa
        End Get
    End Property

    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim spessoreAla As Double
        ' Under the old rules (NuoveNorme False) the load only strips the pages and sets defaults.
        ' Under the new rules it rebuilds the block lists from the current profile and spacing.
        Select Case _nuoveNorme
            Case False
                GetThirdGroupBox().Visible = False

                ' Under the old rules the four new-style pages are removed and only the remaining
                ' page stays.
                GetMainTabControl().TabPages.Remove(GetFourthTabPage())

                GetMainTabControl().TabPages.Remove(GetFirstTabPage())

                GetMainTabControl().TabPages.Remove(GetSecondTabPage())

                GetMainTabControl().TabPages.Remove(GetThirdTabPage())
                ' Mono lascia nascosta la pagina rimasta dopo Remove della pagina selezionata
                GetTabPageFour().Show()
                ' Makes sure at least one of the three options is checked, defaulting to the
                ' second. This keeps the description and load from starting empty.
                If GetSecondOption().Checked = False AndAlso GetFirstOption().Checked = False AndAlso GetThirdOption().Checked = False Then
                    GetSecondOption().Checked = True
                End If
                ' The fixed default index requires the combo to hold at least 21 items. With
                ' fewer, setting it throws ArgumentOutOfRangeException.
                cboTavellone.SelectedIndex = 20
            Case True
                ' Pages and both block lists are cleared before rebuilding, so the lists are
                ' filled from scratch on each load.
                GetMainTabControl().TabPages.Clear()
                GetTwelfthOption().Checked = True
                cbTavelloneUnico.Items.Clear()
                cbTavellone1.Items.Clear()

                Dim conta As Integer
                Dim larghezza As Double
                ' Reads entries 0 through 44, so _resourceStrings must hold at least 45 items.
                ' Each entry that passes the filter goes into both block combos.
                For conta = 0 To 44
                    ' The block width comes from the entry's last three characters. Val reads
                    ' "060" as 60, and multiplying by 10 gives 600. Non-numeric text gives 0.
                    larghezza = Val(Strings.Right(_resourceStrings(conta), 3)) * 10
                    Select Case _rowPrefix
                        Case ""
                            ' A block is listed only if its width lies in a window. Example:
                            ' spacing 0.8 gives 800. With GetWebThickness() = 50 the upper bound
                            ' is 800 - 150 = 650. With GetFlangeWidth() = 200 the lower bound is
                            ' 800 - 200 + 30 = 630.
                            If larghezza <= _joistSpacing * 1000 - _profile.GetWebThickness() - 2 * _profile.GetWebThickness() AndAlso larghezza >= _joistSpacing * 1000 - _profile.GetFlangeWidth() + 30 Then
                                cbTavelloneUnico.Items.Add(_resourceStrings(conta))
                                cbTavellone1.Items.Add(_resourceStrings(conta))
                            End If
                        Case ""
                            Select Case _profile.Altezza
                                Case 80
                                    spessoreAla = 5
                                Case 100, 120, 140
                                    spessoreAla = 7
                                Case 160, 180
                                    spessoreAla = 9
                                Case 200, 220
                                    spessoreAla = 12
                                Case 240, 270, 300
                                    spessoreAla = 15
                                Case 330, 360
                                    spessoreAla = 18
                                Case 400, 450, 500
                                    spessoreAla = 21
                                Case 550, 600
                                    spessoreAla = 24
                            End Select
                            If larghezza <= _joistSpacing * 1000 - _profile.GetWebThickness() - 2 * spessoreAla AndAlso larghezza >= _joistSpacing * 1000 - _profile.GetFlangeWidth() + 30 Then
                                cbTavelloneUnico.Items.Add(_resourceStrings(conta))
                                cbTavellone1.Items.Add(_resourceStrings(conta))
                            End If
                    End Select
                Next

                ' If no block fits the joist spacing, only the fourth and third pages are offered.
                ' The two block options are hidden and a warning is shown. Otherwise all four
                ' pages are added and the first block in each list is selected.
                Dim nEl As Integer = cbTavelloneUnico.Items.Count
                If nEl = 0 Then
                    GetMainTabControl().TabPages.Add(GetFourthTabPage())
                    GetMainTabControl().TabPages.Add(GetThirdTabPage())
                    GetFifthOption().Visible = False
                    GetFourthOption().Visible = False
                    Dialogs.MessageDialogs.ShowMessage(4, MessageBoxIcon.Exclamation, MessageBoxButtons.OK)
                Else
                    GetMainTabControl().TabPages.Add(GetFourthTabPage())
                    GetMainTabControl().TabPages.Add(GetFirstTabPage())
                    GetMainTabControl().TabPages.Add(GetSecondTabPage())
                    GetMainTabControl().TabPages.Add(GetThirdTabPage())
                    GetTwelfthOption().Visible = True
                    GetFifthOption().Visible = True
                    GetFourthOption().Visible = True
                    GetEleventhOption().Visible = True
                    ' Selecting index 0 raises SelectedIndexChanged. For cbTavellone1 this runs
                    ' OnFirstTileChanged, which fills the second block list and caps the thickness
                    ' inputs.
                    cbTavelloneUnico.SelectedIndex = 0
                    cbTavellone1.SelectedIndex = 0
                End If
                GetEighthTextBox().BackColor = Color.LightSkyBlue
                GetTenthOption().Checked = True
                GetNinthOption().Checked = True
                ' The option was already checked at the start of this branch. Clearing and
                ' re-setting it changes its checked state again, so the page-selecting handler
                ' runs after the pages and lists are built.
                GetTwelfthOption().Checked = False
                GetTwelfthOption().Checked = True
        End Select
    End Sub

    Private Sub OnFormLoadCenterTitle(sender As Object, e As EventArgs) Handles MyBase.Load
        Printing.ReportPrinter.CenterTitle(Me, 5.5)
    End Sub

    ''' <summary>
    ''' Runs for both unchecking and checking. Each call clears every page and adds back only the
    ''' page for the sender, so the last event to run decides which page is visible. The total load
    ''' is then recomputed.
    ''' </summary>
    Private Sub OnOptionTabSelected(sender As Object, e As System.EventArgs) _
Handles Opzione1.CheckedChanged, Opzione2.CheckedChanged, Opzione3.CheckedChanged, Opzione0.CheckedChanged
        GetMainTabControl().TabPages.Clear()
        Select Case CType(sender, Opzione.opzione).Name

            Case GetTwelfthOption().Name
                GetMainTabControl().TabPages.Add(GetFourthTabPage())

            Case GetFifthOption().Name
                GetMainTabControl().TabPages.Add(GetFirstTabPage())

            Case GetFourthOption().Name
                GetMainTabControl().TabPages.Add(GetSecondTabPage())

            Case GetEleventhOption().Name
                GetMainTabControl().TabPages.Add(GetThirdTabPage())

        End Select
        GetBoxTotalLoad().Valore = ComputeLoad()
    End Sub

    Private Sub OnLoadRecalculateFirst(sender As Object, e As EventArgs) _
Handles cbTavelloneUnico.SelectedIndexChanged
        GetBoxTotalLoad().Valore = ComputeLoad()
    End Sub


    ''' <summary>
    ''' These handlers recompute the total load when an option changes or focus leaves an input
    ''' field. A typed value therefore counts only after the user moves out of the box.
    ''' </summary>
    Private Sub OnLoadRecalculateSecond(sender As Object, e As EventArgs) _
Handles R1.CheckedChanged, R2.CheckedChanged, R3.CheckedChanged, Cls1.Leave, cls2.Leave, Cls3.Leave
        GetBoxTotalLoad().Valore = ComputeLoad()
    End Sub

    Private Sub OnLoadRecalculateThird(sender As Object, e As EventArgs) _
Handles R1c.CheckedChanged, R2c.CheckedChanged, R3c.CheckedChanged, Opzione5.CheckedChanged, Opzione6.CheckedChanged, _
Cls_c1.Leave, Cls_c2.Leave, Cls_c3.Leave, SpessoreLastra.Leave, PesoUnitarioLastra.Leave, SpessoreIntercapedine.Leave, CaricoStratoQualsiasi.Leave


        GetBoxTotalLoad().Valore = ComputeLoad()


    End Sub

    ''' <summary>
    ''' Rebuilds the second-block list from the first list. An entry is kept when its leading
    ''' two-character height is below the space left above the first block and its last three
    ''' characters match those of the selected block. Example: _thicknessValue 20 and a first block
    ''' of height 8 leave 12, so an entry starting "10" passes.
    ''' </summary>
    Private Sub OnFirstTileChanged(sender As Object, e As EventArgs) _
Handles cbTavellone1.SelectedIndexChanged
        cbTavellone2.Visible = True
        GetSixthOption().Visible = True
        Dim tav1 As SteelCatalog.SectionCatalog.ProfileSeries
        Dim conta, nEl As Integer
        Dim alt As Double
        Dim nome As String

        tav1 = New SteelCatalog.SectionCatalog.ProfileSeries
        tav1.SetSeriesCode(cbTavellone1.Text)
        cbTavellone2.Items.Clear()

        nEl = cbTavellone1.Items.Count
        alt = _thicknessValue - tav1.Altezza

        For conta = 0 To nEl - 1    ' popolo il secondo combo

            nome = cbTavellone1.Items(conta).ToString
            ' Substring needs each entry to be at least three characters long. Shorter names throw
            ' ArgumentOutOfRangeException.
            If Val(nome.Substring(0, 2)) < alt Then
                If Val(nome.Substring(nome.Length - 3, 3)) = Val(cbTavellone1.Text.Substring(cbTavellone1.Text.Length - 3, 3)) Then
                    cbTavellone2.Items.Add(nome)
                End If

            End If

        Next
        ' With no second block that fits, the second-block option is unchecked and hidden. The
        ' tenth option is checked so that the slab input is used instead.
        If cbTavellone2.Items.Count <> 0 Then
            cbTavellone2.Visible = True
            cbTavellone2.SelectedIndex = 0
        Else
            cbTavellone2.Visible = False
            GetSixthOption().Checked = False
            GetTenthOption().Checked = True
            GetSixthOption().Visible = False

        End If

        ' Both thickness inputs are reset to 0 and their maximum becomes the leftover height
        ' rounded to two decimals. A value entered for the old block can therefore never exceed
        ' the new limit.
        GetThirdTextBox().Valore = 0
        GetBoxCavitySpacing().Valore = 0
        GetThirdTextBox().ValoreMassimo = Formatting.NumberFormatter.RoundValue(alt, 2, "")
        GetBoxCavitySpacing().ValoreMassimo = Formatting.NumberFormatter.RoundValue(alt, 2, "")

        GetBoxTotalLoad().Valore = ComputeLoad()
    End Sub

    ''' <summary>
    ''' Same as the SelectedIndexChanged handler below: both block heights come off _thicknessValue.
    ''' Example: 20 - 8 - 6 leaves 6 as the cap for both inputs.
    ''' </summary>
    Private Sub OnTileSpanRecalculated(sender As Object, e As EventArgs) Handles cbTavellone2.TextChanged

        Dim tav1, tav2 As SteelCatalog.SectionCatalog.ProfileSeries
        Dim alt As Double

        tav1 = New SteelCatalog.SectionCatalog.ProfileSeries
        tav1.SetSeriesCode(cbTavellone1.Text)

        tav2 = New SteelCatalog.SectionCatalog.ProfileSeries
        tav2.SetSeriesCode(cbTavellone2.Text)

        alt = _thicknessValue - tav1.Altezza - tav2.Altezza

        GetThirdTextBox().Valore = 0
        GetBoxCavitySpacing().Valore = 0

        GetThirdTextBox().ValoreMassimo = Formatting.NumberFormatter.RoundValue(alt, 2, "")
        GetBoxCavitySpacing().ValoreMassimo = Formatting.NumberFormatter.RoundValue(alt, 2, "")

        GetBoxTotalLoad().Valore = ComputeLoad()

    End Sub

    Private Sub OnTileSpanRecalculatedAgain(sender As Object, e As EventArgs) Handles cbTavellone2.SelectedIndexChanged

        Dim tav1, tav2 As SteelCatalog.SectionCatalog.ProfileSeries
        Dim alt As Double

        tav1 = New SteelCatalog.SectionCatalog.ProfileSeries
        tav1.SetSeriesCode(cbTavellone1.Text)

        tav2 = New SteelCatalog.SectionCatalog.ProfileSeries
        tav2.SetSeriesCode(cbTavellone2.Text)

        alt = _thicknessValue - tav1.Altezza - tav2.Altezza

        GetThirdTextBox().Valore = 0
        GetBoxCavitySpacing().Valore = 0

        GetThirdTextBox().ValoreMassimo = Formatting.NumberFormatter.RoundValue(alt, 2, "")
        GetBoxCavitySpacing().ValoreMassimo = Formatting.NumberFormatter.RoundValue(alt, 2, "")

        GetBoxTotalLoad().Valore = ComputeLoad()

    End Sub

    ''' <summary>
    ''' Skipped while the text is empty, which happens while the combo is cleared and refilled. The
    ''' slab thickness already entered is also subtracted, so only the cavity spacing is capped and
    ''' reset.
    ''' </summary>
    Private Sub OnFirstTileTextChanged(sender As Object, e As EventArgs) Handles cbTavellone1.TextChanged
        Dim tav1 As SteelCatalog.SectionCatalog.ProfileSeries
        Dim alt As Double

        tav1 = New SteelCatalog.SectionCatalog.ProfileSeries
        tav1.SetSeriesCode(cbTavellone1.Text)

        If cbTavellone1.Text <> "" Then

            alt = _thicknessValue - tav1.Altezza - GetThirdTextBox().Valore
            GetBoxCavitySpacing().Valore = 0
            GetBoxCavitySpacing().ValoreMassimo = Formatting.NumberFormatter.RoundValue(alt, 2, "")

            GetBoxTotalLoad().Valore = ComputeLoad()

        End If

    End Sub


    ''' <summary>
    ''' All three frames are hidden first, so exactly one frame stays visible for the checked
    ''' option.
    ''' </summary>
    Private Sub OnFillingTypeChanged(sender As Object, e As EventArgs) _
Handles R1_OLD.CheckedChanged, R2_OLD.CheckedChanged, R3_OLD.CheckedChanged

        fraNormale.Visible = False
        fraAllegerito.Visible = False
        fraMISTO.Visible = False

        Select Case CType(sender, Opzione.opzione).Name
            Case GetRadioOldOne().Name
                fraNormale.Visible = True

            Case GetRadioOldTwo().Name
                fraAllegerito.Visible = True

            Case GetRadioOldThree().Name
                fraMISTO.Visible = True

        End Select
    End Sub

    ''' <summary>
    ''' Toggles between the slab thickness input and the second block combo. The active control is
    ''' enabled and colored LightSkyBlue; the other is disabled and colored LightGoldenrodYellow.
    ''' The cavity spacing is reset in both branches. Opzione5 also triggers a load recalculation in
    ''' OnLoadRecalculateThird.
    ''' </summary>
    Private Sub OnSingleTileModeChanged(sender As Object, e As EventArgs) Handles Opzione5.CheckedChanged
        If GetTenthOption().Checked Then
            GetThirdTextBox().Enabled = True
            GetThirdTextBox().BackColor = Color.LightSkyBlue
            cbTavellone2.Enabled = False
            cbTavellone2.BackColor = Color.LightGoldenrodYellow

            GetBoxCavitySpacing().Valore = 0
        Else
            GetThirdTextBox().Enabled = False
            GetThirdTextBox().BackColor = Color.LightGoldenrodYellow
            cbTavellone2.Enabled = True
            cbTavellone2.BackColor = Color.LightSkyBlue

            GetBoxCavitySpacing().Valore = 0
        End If
    End Sub
End Class
