Partial Public NotInheritable Class ELST_3_2_GradiniP
    Inherits System.Windows.Forms.Form

    ' i controlli della finestra sotto i nomi con cui InitializeComponent e il calcolo li leggono
    Private Function GetStatusLabel() As Label
        Return lblNota
    End Function
    Private Sub SetStatusLabel(ByVal value As Label)
        lblNota = value
    End Sub
    Private Function GetNumericBox1() As BoxNumerico.BoxNumerico
        Return bnM1
    End Function
    Private Sub SetNumericBox1(ByVal value As BoxNumerico.BoxNumerico)
        bnM1 = value
    End Sub
    Private Function GetNumericBox2() As BoxNumerico.BoxNumerico
        Return bnM2
    End Function
    Private Sub SetNumericBox2(ByVal value As BoxNumerico.BoxNumerico)
        bnM2 = value
    End Sub
    Private Function GetNumericBox3() As BoxNumerico.BoxNumerico
        Return bnC3
    End Function
    Private Sub SetNumericBox3(ByVal value As BoxNumerico.BoxNumerico)
        bnC3 = value
    End Sub
    Private Function GetNumericBox4() As BoxNumerico.BoxNumerico
        Return bnC2
    End Function
    Private Sub SetNumericBox4(ByVal value As BoxNumerico.BoxNumerico)
        bnC2 = value
    End Sub
    Private Function GetNumericBox5() As BoxNumerico.BoxNumerico
        Return bnC1
    End Function
    Private Sub SetNumericBox5(ByVal value As BoxNumerico.BoxNumerico)
        bnC1 = value
    End Sub
    Private Function GetTotalNumericBox() As BoxNumerico.BoxNumerico
        Return bnC4
    End Function
    Private Sub SetTotalNumericBox(ByVal value As BoxNumerico.BoxNumerico)
        bnC4 = value
    End Sub
    Private Function GetInputBox1() As BoxNumerico.BoxNumerico
        Return bnI01
    End Function
    Private Sub SetInputBox1(ByVal value As BoxNumerico.BoxNumerico)
        bnI01 = value
    End Sub
    Private Function GetInputBox2() As BoxNumerico.BoxNumerico
        Return bnI02
    End Function
    Private Sub SetInputBox2(ByVal value As BoxNumerico.BoxNumerico)
        bnI02 = value
    End Sub
    Private Function GetInputBox3() As BoxNumerico.BoxNumerico
        Return bnI03
    End Function
    Private Sub SetInputBox3(ByVal value As BoxNumerico.BoxNumerico)
        bnI03 = value
    End Sub
    Private Function GetInputBox4() As BoxNumerico.BoxNumerico
        Return bnI04
    End Function
    Private Sub SetInputBox4(ByVal value As BoxNumerico.BoxNumerico)
        bnI04 = value
    End Sub
    Private Function GetInputBox5() As BoxNumerico.BoxNumerico
        Return bnI05
    End Function
    Private Sub SetInputBox5(ByVal value As BoxNumerico.BoxNumerico)
        bnI05 = value
    End Sub
    Private Function GetInputBox6() As BoxNumerico.BoxNumerico
        Return bnI06
    End Function
    Private Sub SetInputBox6(ByVal value As BoxNumerico.BoxNumerico)
        bnI06 = value
    End Sub
    Private Function GetResultBox1() As BoxNumerico.BoxNumerico
        Return bnR01
    End Function
    Private Sub SetResultBox1(ByVal value As BoxNumerico.BoxNumerico)
        bnR01 = value
    End Sub
    Private Function GetResultBox2() As BoxNumerico.BoxNumerico
        Return bnR02
    End Function
    Private Sub SetResultBox2(ByVal value As BoxNumerico.BoxNumerico)
        bnR02 = value
    End Sub
    Private Function GetResultBox3() As BoxNumerico.BoxNumerico
        Return bnR03
    End Function
    Private Sub SetResultBox3(ByVal value As BoxNumerico.BoxNumerico)
        bnR03 = value
    End Sub
    Private Function GetResultBox4() As BoxNumerico.BoxNumerico
        Return bnR04
    End Function
    Private Sub SetResultBox4(ByVal value As BoxNumerico.BoxNumerico)
        bnR04 = value
    End Sub
    Private Function GetResultBox5() As BoxNumerico.BoxNumerico
        Return bnR05
    End Function
    Private Sub SetResultBox5(ByVal value As BoxNumerico.BoxNumerico)
        bnR05 = value
    End Sub
    Private Function GetResultBox6() As BoxNumerico.BoxNumerico
        Return bnR06
    End Function
    Private Sub SetResultBox6(ByVal value As BoxNumerico.BoxNumerico)
        bnR06 = value
    End Sub
    Private Function GetTypeOption1() As Opzione.opzione
        Return opTipo1
    End Function
    Private Sub SetTypeOption1(ByVal value As Opzione.opzione)
        opTipo1 = value
    End Sub
    Private Function GetTypeOption2() As Opzione.opzione
        Return opTipo2
    End Function
    Private Sub SetTypeOption2(ByVal value As Opzione.opzione)
        opTipo2 = value
    End Sub
    Private Function GetTypeOption3() As Opzione.opzione
        Return opTipo3
    End Function
    Private Sub SetTypeOption3(ByVal value As Opzione.opzione)
        opTipo3 = value
    End Sub
    Private Function GetTypeOption4() As Opzione.opzione
        Return opTipo4
    End Function
    Private Sub SetTypeOption4(ByVal value As Opzione.opzione)
        opTipo4 = value
    End Sub
    Private Function GetSeismicZoneYesOption() As Opzione.opzione
        Return opZonaSi
    End Function
    Private Sub SetSeismicZoneYesOption(ByVal value As Opzione.opzione)
        opZonaSi = value
    End Sub
    Private Function GetSeismicZoneNoOption() As Opzione.opzione
        Return opZonaNo
    End Function
    Private Sub SetSeismicZoneNoOption(ByVal value As Opzione.opzione)
        opZonaNo = value
    End Sub
    Private Function GetLiveLoadMaxOption() As Opzione.opzione
        Return opQaccidentalemax
    End Function
    Private Sub SetLiveLoadMaxOption(ByVal value As Opzione.opzione)
        opQaccidentalemax = value
    End Sub
    Private Function GetLiveLoadReducedOption() As Opzione.opzione
        Return opQaccidentaleridotto
    End Function
    Private Sub SetLiveLoadReducedOption(ByVal value As Opzione.opzione)
        opQaccidentaleridotto = value
    End Sub
    Private Function GetDeltaComboBox() As ComboBox
        Return cboDelta
    End Function
    Private Sub SetDeltaComboBox(ByVal value As ComboBox)
        cboDelta = value
    End Sub
    Private Function GetSubtitleLabel() As Label
        Return lblZS1
    End Function
    Private Sub SetSubtitleLabel(ByVal value As Label)
        lblZS1 = value
    End Sub
    Private Function GetInfoLabel1() As Label
        Return lblZS2
    End Function
    Private Sub SetInfoLabel1(ByVal value As Label)
        lblZS2 = value
    End Sub
    Private Function GetHeaderLabel() As Label
        Return lblR12
    End Function
    Private Sub SetHeaderLabel(ByVal value As Label)
        lblR12 = value
    End Sub
    Private Function GetFooterLabel() As Label
        Return lblEta1
    End Function
    Private Sub SetFooterLabel(ByVal value As Label)
        lblEta1 = value
    End Sub
    Private Function GetFirstGroupBox() As GroupBox
        Return gbLastra
    End Function
    Private Sub SetFirstGroupBox(ByVal value As GroupBox)
        gbLastra = value
    End Sub
    Private Function GetSecondGroupBox() As GroupBox
        Return gbSollecitazioni
    End Function
    Private Sub SetSecondGroupBox(ByVal value As GroupBox)
        gbSollecitazioni = value
    End Sub
    Private Function GetThirdGroupBox() As GroupBox
        Return gbSolLastra
    End Function
    Private Sub SetThirdGroupBox(ByVal value As GroupBox)
        gbSolLastra = value
    End Sub
    Private Function GetFourthGroupBox() As GroupBox
        Return gbCriteri
    End Function
    Private Sub SetFourthGroupBox(ByVal value As GroupBox)
        gbCriteri = value
    End Sub
    Private Function GetFifthGroupBox() As GroupBox
        Return gbEquilibrio
    End Function
    Private Sub SetFifthGroupBox(ByVal value As GroupBox)
        gbEquilibrio = value
    End Sub
    Private Function GetLeftPanel() As Panel
        Return pnlRiduzione
    End Function
    Private Sub SetLeftPanel(ByVal value As Panel)
        pnlRiduzione = value
    End Sub
    Private Function GetMainPanel() As Panel
        Return pnlPulsanti
    End Function
    Private Sub SetMainPanel(ByVal value As Panel)
        pnlPulsanti = value
    End Sub
    Private Function GetRightPanel() As Panel
        Return pnlOutput
    End Function
    Private Sub SetRightPanel(ByVal value As Panel)
        pnlOutput = value
    End Sub
    Private Function GetBottomPanel() As Panel
        Return pnlInput
    End Function
    Private Sub SetBottomPanel(ByVal value As Panel)
        pnlInput = value
    End Sub
    Private Function GetFilterPanel() As Panel
        Return pnlTipo
    End Function
    Private Sub SetFilterPanel(ByVal value As Panel)
        pnlTipo = value
    End Sub
    Private Function GetHintToolTip() As ToolTip
        Return ToolTip1
    End Function
    Private Sub SetHintToolTip(ByVal value As ToolTip)
        ToolTip1 = value
    End Sub
    Private Function GetCalculateButton() As Button
        Return cmdCALCOLA
    End Function
    Private Sub SetCalculateButton(ByVal value As Button)
        cmdCALCOLA = value
    End Sub
    Private Function GetExitButton() As Button
        Return cmdESCI
    End Function
    Private Sub SetExitButton(ByVal value As Button)
        cmdESCI = value
    End Sub
    Private Function GetHelpButton() As Button
        Return cmdHELP
    End Function
    Private Sub SetHelpButton(ByVal value As Button)
        cmdHELP = value
    End Sub

End Class
