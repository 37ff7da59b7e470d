Partial Public NotInheritable Class ELST_3_1_BalconiP
    Inherits System.Windows.Forms.Form

    Public WithEvents lblR11 As System.Windows.Forms.Label
    Public WithEvents lblR10 As System.Windows.Forms.Label
    Friend WithEvents SlabActionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StressNumericBox9 As BoxNumerico.BoxNumerico
    Friend WithEvents StressNumericBox8 As BoxNumerico.BoxNumerico
    Public WithEvents lblR09 As System.Windows.Forms.Label
    Public WithEvents lblR08 As System.Windows.Forms.Label
    Public WithEvents lblR11a As System.Windows.Forms.Label
    Public WithEvents lblR10a As System.Windows.Forms.Label
    Public WithEvents lblR09a As System.Windows.Forms.Label
    Public WithEvents lblR08a As System.Windows.Forms.Label
    Friend WithEvents gbCriteri As System.Windows.Forms.GroupBox
    Friend WithEvents TipProvider As System.Windows.Forms.ToolTip
    Friend WithEvents BalanceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StressLabel13 As System.Windows.Forms.Label
    Friend WithEvents StressLabel12 As System.Windows.Forms.Label
    Friend WithEvents Eta1Label As System.Windows.Forms.Label
    Friend WithEvents StressNumericBox13 As BoxNumerico.BoxNumerico
    Friend WithEvents StressNumericBox12 As BoxNumerico.BoxNumerico
    Friend WithEvents Eta2Label As System.Windows.Forms.Label
    Public WithEvents cboPietra_Lastra As System.Windows.Forms.ComboBox
    Public WithEvents cboPietra_Mensole As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Public WithEvents lblMa As System.Windows.Forms.Label
    Public WithEvents lblMc As System.Windows.Forms.Label
    Public WithEvents lblMb As System.Windows.Forms.Label
    Public WithEvents lblGamma As System.Windows.Forms.Label
    Public WithEvents lblSigma1amm As System.Windows.Forms.Label
    Public WithEvents lblTau1amm As System.Windows.Forms.Label
    Friend WithEvents DeltaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ReductionPanel As System.Windows.Forms.Panel
    Friend WithEvents SeismicZoneLabel1 As System.Windows.Forms.Label
    Friend WithEvents OutputPanel As System.Windows.Forms.Panel
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents cmdSTAMPA As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button

    ' i controlli della finestra sotto i nomi con cui il codice li legge
    Private Function GetStatusLabel() As Label
        Return StatusLabel
    End Function
    Private Function GetButtonCalculate() As Button
        Return ButtonCalculate
    End Function
    Private Function GetExitButton() As Button
        Return ExitButton
    End Function
    Private Function GetButtonHelp() As Button
        Return ButtonHelp
    End Function
    Private Function GetNumericInput1() As BoxNumerico.BoxNumerico
        Return NumericInput1
    End Function
    Private Function GetNumericInput2() As BoxNumerico.BoxNumerico
        Return NumericInput2
    End Function
    Private Function GetNumericInput3() As BoxNumerico.BoxNumerico
        Return NumericInput3
    End Function
    Private Function GetNumericInput4() As BoxNumerico.BoxNumerico
        Return NumericInput4
    End Function
    Private Function GetNumericInput5() As BoxNumerico.BoxNumerico
        Return NumericInput5
    End Function
    Private Function GetNumericInput6() As BoxNumerico.BoxNumerico
        Return NumericInput6
    End Function
    Private Function GetNumericInput7() As BoxNumerico.BoxNumerico
        Return NumericInput7
    End Function
    Private Function GetNumericInput8() As BoxNumerico.BoxNumerico
        Return NumericInput8
    End Function
    Private Function GetRadioOption3() As Opzione.opzione
        Return RadioOption3
    End Function
    Private Function GetRadioOption5() As Opzione.opzione
        Return RadioOption5
    End Function
    Private Function GetModeOptionA() As Opzione.opzione
        Return ModeOptionA
    End Function
    Private Function GetGroupCriteria() As GroupBox
        Return GroupCriteria
    End Function
    Private Function GetPanelReduction() As Panel
        Return PanelReduction
    End Function
    Private Function GetComboDelta() As ComboBox
        Return ComboDelta
    End Function
    Private Function GetLabelEta1() As Label
        Return LabelEta1
    End Function
    Private Function GetLabelEta2() As Label
        Return LabelEta2
    End Function
    Private Function GetLeaveNumericInput1() As BoxNumerico.BoxNumerico
        Return LeaveNumericInput1
    End Function
    Private Function GetLeaveNumericInput2() As BoxNumerico.BoxNumerico
        Return LeaveNumericInput2
    End Function
    Private Function GetLeaveNumericInput3() As BoxNumerico.BoxNumerico
        Return LeaveNumericInput3
    End Function
    Private Function GetLeaveNumericInput4() As BoxNumerico.BoxNumerico
        Return LeaveNumericInput4
    End Function
    Private Function GetLeaveNumericInput5() As BoxNumerico.BoxNumerico
        Return LeaveNumericInput5
    End Function
    Private Function GetLeaveNumericInput6() As BoxNumerico.BoxNumerico
        Return LeaveNumericInput6
    End Function
    Private Function GetLeaveNumericInput7() As BoxNumerico.BoxNumerico
        Return LeaveNumericInput7
    End Function
    Private Function GetLeaveNumericInput8() As BoxNumerico.BoxNumerico
        Return LeaveNumericInput8
    End Function
    ' Inputs(1), accanto a GridLabel01
    Private Function GetFirstValueBox() As BoxNumerico.BoxNumerico
        Return FirstValueBox
    End Function
    Private Function GetThetaBox() As BoxNumerico.BoxNumerico
        Return ThetaBox
    End Function
    Private Function GetKappaBox() As BoxNumerico.BoxNumerico
        Return KappaBox
    End Function
    Private Function GetIotaBox() As BoxNumerico.BoxNumerico
        Return IotaBox
    End Function
    Private Function GetSlabSigmaBox() As BoxNumerico.BoxNumerico
        Return SlabSigmaBox
    End Function
    Private Function GetSlabTauBox() As BoxNumerico.BoxNumerico
        Return SlabTauBox
    End Function
    Private Function GetZetaBox() As BoxNumerico.BoxNumerico
        Return ZetaBox
    End Function
    Private Function GetTauBox() As BoxNumerico.BoxNumerico
        Return TauBox
    End Function
    Private Function GetEpsilonBox() As BoxNumerico.BoxNumerico
        Return EpsilonBox
    End Function
    Private Function GetJoistSigmaBox() As BoxNumerico.BoxNumerico
        Return JoistSigmaBox
    End Function
    Private Function GetJoistTauBox() As BoxNumerico.BoxNumerico
        Return JoistTauBox
    End Function
    Private Function GetBoxR08() As BoxNumerico.BoxNumerico
        Return BoxR08
    End Function
    Private Function GetBoxR09() As BoxNumerico.BoxNumerico
        Return BoxR09
    End Function
    Private Function GetBeamShearBox() As BoxNumerico.BoxNumerico
        Return BeamShearBox
    End Function
    Private Function GetBeamMomentBox() As BoxNumerico.BoxNumerico
        Return BeamMomentBox
    End Function
    Private Function GetBoxR12() As BoxNumerico.BoxNumerico
        Return BoxR12
    End Function
    Private Function GetBoxR13() As BoxNumerico.BoxNumerico
        Return BoxR13
    End Function
    Private Function GetActionsGroupBox() As GroupBox
        Return ActionsGroupBox
    End Function
    Private Function GetGroupEquilibrium() As GroupBox
        Return GroupEquilibrium
    End Function
    ' il riquadro della seconda serie di dimensioni (Inputs 7-12): nascosto per il tipo 1, titolo per i tipi 2 e 3
    Private Function GetBeamGroupBox() As GroupBox
        Return BeamGroupBox
    End Function
End Class
