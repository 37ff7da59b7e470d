Imports VB = Microsoft.VisualBasic
Partial Public NotInheritable Class ELST_00_Carichi_Finiture
    Inherits System.Windows.Forms.Form

    Public WithEvents SpecificLoadsGroup3 As GroupBox
    Friend WithEvents OptionC5 As Opzione.opzione
    Friend WithEvents OptionC4 As Opzione.opzione
    Friend WithEvents OptionC3 As Opzione.opzione
    Friend WithEvents OptionC2 As Opzione.opzione
    Friend WithEvents OptionC1 As Opzione.opzione
    Friend WithEvents TabPageE As System.Windows.Forms.TabPage
    Public WithEvents SpecificLoadsGroup4 As System.Windows.Forms.GroupBox
    Friend WithEvents OptionD6 As Opzione.opzione
    Friend WithEvents OptionD3 As Opzione.opzione
    Friend WithEvents OptionD5 As Opzione.opzione
    Friend WithEvents OptionD4 As Opzione.opzione
    Friend WithEvents OptionD2 As Opzione.opzione
    Friend WithEvents OptionD1 As Opzione.opzione
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents LoadInputA As BoxN.BoxN
    Friend WithEvents LoadInputB As BoxN.BoxN
    Friend WithEvents LoadInputF As BoxN.BoxN
    Friend WithEvents LoadInputE As BoxN.BoxN
    Friend WithEvents LoadInputD As BoxN.BoxN
    Friend WithEvents LoadInputC As BoxN.BoxN
    Friend WithEvents TotalLoadInput As BoxN.BoxN
    Friend WithEvents ScreedLoadInput As BoxN.BoxN
    Friend WithEvents ScreedSlabInput As BoxN.BoxN
    Friend WithEvents CoatingInput As BoxN.BoxN
    Friend WithEvents FloorInput As BoxN.BoxN
    Friend WithEvents WaterproofInput As BoxN.BoxN
    Friend WithEvents TileInput1 As BoxN.BoxN
    Friend WithEvents TileInput2 As BoxN.BoxN
    Friend WithEvents TileInput3 As BoxN.BoxN

    Public ReadOnly Property Carico() As Double
        Get
            ' This reads the total box as it stands, so it reflects the last recalculation from
            ' the six layer inputs.
            Carico = TotalLoadInput.Valore
        End Get
    End Property
    Public ReadOnly Property DescrizioneCarichi() As String
        Get
            ' The summary is rebuilt on every read, not cached.
            DescrizioneCarichi = BuildSummary()
        End Get
    End Property
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs)
        Dim thisForm As Form = Me
        Printing.ReportPrinter.CenterTitle(thisForm, 5.6)
    End Sub

    ''' <summary>
    ''' Any change in one of the six layer boxes recomputes the whole sum, so the total never lags
    ''' behind an edit. For example, 1.2 + 0.4 with the other four at 0 gives 1.6.
    ''' </summary>
    Private Sub RecalculateTotalLoad(ByVal sender As Object, ByVal e As EventArgs) Handles LoadInputA.TextChanged, LoadInputB.TextChanged, LoadInputF.TextChanged, LoadInputE.TextChanged, LoadInputD.TextChanged, LoadInputC.TextChanged
        TotalLoadInput.Valore = LoadInputA.Valore + LoadInputB.Valore + LoadInputC.Valore + LoadInputD.Valore + LoadInputE.Valore + LoadInputF.Valore
    End Sub
    Private Sub OnFirstOptionChanged(ByVal sender As Object, ByVal e As EventArgs)
        CalculateValues()
    End Sub
    Private Sub OnSecondOptionChanged(ByVal sender As Object, ByVal e As EventArgs)
        CalculateValues()
    End Sub
    Private Sub OnNoteLabelClick(ByVal sender As Object, ByVal e As EventArgs) Handles TypeLabel52.Click, TypeLabel22.Click, TypeLabel42.Click, TypeLabel32.Click, TypeLabel12.Click, TypeLabel02.Click
        Dim pageIndex As Integer = CInt(VB.Val(CType(sender, Label).Name.Substring(7, 1)))
        ' An index of 5 leaves the current tab selected.
        If pageIndex <> 5 Then mainTabControl.SelectedIndex = pageIndex
    End Sub

    Private Sub OnExitClick(ByVal sender As Object, ByVal e As EventArgs) Handles ExitButton.Click

        ' Recalculate before hiding so that callers reading Carico or DescrizioneCarichi
        ' afterwards get current values.
        CalculateValues()

        ' The form is hidden rather than closed, so its controls and entered values stay
        ' available.
        Visible = False
    End Sub


End Class
