Imports VB = Microsoft.VisualBasic
Partial Public NotInheritable Class ELST_00_Carichi_Finiture
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SpecificLoadsGroup3 and SpecificLoadsGroup4 are the only fields in this part of the class
    ''' declared Public. Every other control field here is Friend and is handed out through the Get
    ''' accessors at the end of the class.
    ''' </summary>
    Public WithEvents SpecificLoadsGroup3 As GroupBox
    ''' <summary>
    ''' OptionC1 to OptionC5 and OptionD1 to OptionD6 appear in the Handles list of OnOptionChanged,
    ''' so toggling any of them reruns CalculateValues.
    ''' </summary>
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
    ''' <summary>
    ''' LoadInputA to LoadInputF are the six addends of RecalculateTotalLoad. A TextChanged event on
    ''' any of them rewrites TotalLoadInput.
    ''' </summary>
    Friend WithEvents LoadInputA As BoxN.BoxN
    Friend WithEvents LoadInputB As BoxN.BoxN
    Friend WithEvents LoadInputF As BoxN.BoxN
    Friend WithEvents LoadInputE As BoxN.BoxN
    Friend WithEvents LoadInputD As BoxN.BoxN
    Friend WithEvents LoadInputC As BoxN.BoxN
    ''' <summary>
    ''' TotalLoadInput has no handler in this class, so writing its Valore in RecalculateTotalLoad
    ''' starts no further recalculation. Carico reads the value back as it stands.
    ''' </summary>
    Friend WithEvents TotalLoadInput As BoxN.BoxN
    ''' <summary>
    ''' The eight boxes from ScreedLoadInput to TileInput3 feed OnInputTextChanged and so
    ''' CalculateValues. None of them is summed directly by RecalculateTotalLoad.
    ''' </summary>
    Friend WithEvents ScreedLoadInput As BoxN.BoxN
    ''' <summary>
    ''' ScreedSlabInput is returned by both GetScreedSlabInput and GetCoefficientBox, so two
    ''' accessors hand out the same control.
    ''' </summary>
    Friend WithEvents ScreedSlabInput As BoxN.BoxN
    Friend WithEvents CoatingInput As BoxN.BoxN
    Friend WithEvents FloorInput As BoxN.BoxN
    Friend WithEvents WaterproofInput As BoxN.BoxN
    Friend WithEvents TileInput1 As BoxN.BoxN
    Friend WithEvents TileInput2 As BoxN.BoxN
    Friend WithEvents TileInput3 As BoxN.BoxN

    ''' <summary>
    ''' Reading this property recalculates nothing. Only leaving through ExitButton runs
    ''' CalculateValues just before Close, so a dialog closed any other way reports whatever the
    ''' total box last held.
    ''' </summary>
    Public ReadOnly Property Carico() As Double
        Get
            ' This reads the total box as it stands, so it reflects the last recalculation from
            ' the six layer inputs.
            Carico = TotalLoadInput.Valore
        End Get
    End Property
    ''' <summary>
    ''' Because BuildSummary runs on every read, two reads can return different text if any control
    ''' changed between them.
    ''' </summary>
    Public ReadOnly Property DescrizioneCarichi() As String
        Get
            ' The summary is rebuilt on every read, not cached.
            DescrizioneCarichi = BuildSummary()
        End Get
    End Property
    ''' <summary>
    ''' Title placement is handed to the shared Printing.ReportPrinter.CenterTitle helper when the
    ''' form loads, before it is first shown.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Printing.ReportPrinter.CenterTitle(Me, 5.6)
    End Sub

    ''' <summary>
    ''' Any change in one of the six layer boxes recomputes the whole sum, so the total never lags
    ''' behind an edit. For example, 1.2 + 0.4 with the other four at 0 gives 1.6.
    ''' </summary>
    Private Sub RecalculateTotalLoad(ByVal sender As Object, ByVal e As EventArgs) Handles LoadInputA.TextChanged, LoadInputB.TextChanged, LoadInputF.TextChanged, LoadInputE.TextChanged, LoadInputD.TextChanged, LoadInputC.TextChanged
        ' The sum reads each box's Valore rather than its text. Assigning TotalLoadInput.Valore
        ' cannot re-enter this handler, since TotalLoadInput is not in its Handles list.
        TotalLoadInput.Valore = LoadInputA.Valore + LoadInputB.Valore + LoadInputC.Valore + LoadInputD.Valore + LoadInputE.Valore + LoadInputF.Valore
    End Sub
    ''' <summary>
    ''' All 40 option controls (option1 to option29, five C options and six D options) share this
    ''' handler, and the sender is ignored. Any toggle therefore triggers a full CalculateValues
    ''' rather than an update tied to the option that changed.
    ''' </summary>
    Private Sub OnOptionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
option1.CheckedChanged, option2.CheckedChanged, option3.CheckedChanged, option4.CheckedChanged, option5.CheckedChanged, option6.CheckedChanged, option7.CheckedChanged, option8.CheckedChanged, _
option9.CheckedChanged, option10.CheckedChanged, option11.CheckedChanged, option12.CheckedChanged, option13.CheckedChanged, option14.CheckedChanged, option15.CheckedChanged, option16.CheckedChanged, _
option17.CheckedChanged, option18.CheckedChanged, option19.CheckedChanged, option20.CheckedChanged, option21.CheckedChanged, option22.CheckedChanged, option23.CheckedChanged, option24.CheckedChanged, _
option25.CheckedChanged, option26.CheckedChanged, option27.CheckedChanged, option28.CheckedChanged, option29.CheckedChanged, OptionC1.CheckedChanged, OptionC2.CheckedChanged, OptionC3.CheckedChanged, _
OptionC4.CheckedChanged, OptionC5.CheckedChanged, OptionD1.CheckedChanged, OptionD2.CheckedChanged, OptionD3.CheckedChanged, OptionD4.CheckedChanged, OptionD5.CheckedChanged, OptionD6.CheckedChanged
        CalculateValues()
    End Sub
    ''' <summary>
    ''' Like OnOptionChanged, this handler ignores the sender. Any text change in the eight
    ''' finishing boxes reruns the whole CalculateValues, which can mean one run per keystroke.
    ''' </summary>
    Private Sub OnInputTextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
CoatingInput.TextChanged, FloorInput.TextChanged, WaterproofInput.TextChanged, ScreedSlabInput.TextChanged, ScreedLoadInput.TextChanged, _
TileInput1.TextChanged, TileInput2.TextChanged, TileInput3.TextChanged
        CalculateValues()
    End Sub
    ''' <summary>
    ''' Six labels share this handler. The sender is cast with CType, which throws if the handler is
    ''' ever wired to a control that is not a Label.
    ''' </summary>
    Private Sub OnTypeLabelClick(ByVal sender As Object, ByVal e As EventArgs) Handles TypeLabel52.Click, TypeLabel22.Click, TypeLabel42.Click, TypeLabel32.Click, TypeLabel12.Click, TypeLabel02.Click
        Dim pageIndex As Integer = CInt(VB.Val(CType(sender, Label).Name.Substring(7, 1)))
        ' An index of 5 leaves the current tab selected.
        If pageIndex <> 5 Then mainTabControl.SelectedIndex = pageIndex
    End Sub

    Private Sub OnExitClick(ByVal sender As Object, ByVal e As EventArgs) Handles ExitButton.Click

        ' Recalculate before closing so that callers reading Carico or DescrizioneCarichi
        ' afterwards get current values.
        CalculateValues()

        ' Close: a dialog shown with ShowDialog keeps its instance and values after Close
        Close()
    End Sub

    ' Accessors of CalculateValues, BuildSummary and the windows that open this dialog, for the controls declared above.
    Public Function GetOption1() As Opzione.opzione
        ' Each accessor returns the control object itself. WithEvents fields must be of class
        ' type, so callers get a reference to the live control, and any events it raises still
        ' reach this form's handlers.
        Return option1
    End Function
    Public Function GetOption2() As Opzione.opzione
        Return option2
    End Function
    Public Function GetOption3() As Opzione.opzione
        Return option3
    End Function
    Public Function GetOption4() As Opzione.opzione
        Return option4
    End Function
    Public Function GetOption5() As Opzione.opzione
        Return option5
    End Function
    Public Function GetOption6() As Opzione.opzione
        Return option6
    End Function
    Public Function GetOption7() As Opzione.opzione
        Return option7
    End Function
    Public Function GetOption8() As Opzione.opzione
        Return option8
    End Function
    Public Function GetOption9() As Opzione.opzione
        Return option9
    End Function
    Public Function GetOption10() As Opzione.opzione
        Return option10
    End Function
    Public Function GetOption11() As Opzione.opzione
        Return option11
    End Function
    Public Function GetOption12() As Opzione.opzione
        Return option12
    End Function
    Public Function GetOption13() As Opzione.opzione
        Return option13
    End Function
    Public Function GetOption14() As Opzione.opzione
        Return option14
    End Function
    Public Function GetOption15() As Opzione.opzione
        Return option15
    End Function
    Public Function GetOption16() As Opzione.opzione
        Return option16
    End Function
    Public Function GetOption17() As Opzione.opzione
        Return option17
    End Function
    Public Function GetOption18() As Opzione.opzione
        Return option18
    End Function
    Public Function GetOption19() As Opzione.opzione
        Return option19
    End Function
    Public Function GetOption20() As Opzione.opzione
        Return option20
    End Function
    Public Function GetOption21() As Opzione.opzione
        Return option21
    End Function
    Public Function GetOption22() As Opzione.opzione
        Return option22
    End Function
    Public Function GetOption23() As Opzione.opzione
        Return option23
    End Function
    Public Function GetOption24() As Opzione.opzione
        Return option24
    End Function
    Public Function GetOption25() As Opzione.opzione
        Return option25
    End Function
    Public Function GetOption26() As Opzione.opzione
        Return option26
    End Function
    Public Function GetOption27() As Opzione.opzione
        Return option27
    End Function
    Public Function GetOption28() As Opzione.opzione
        Return option28
    End Function
    Public Function GetOption29() As Opzione.opzione
        Return option29
    End Function
    ''' <summary>
    ''' The C group holds five options, OptionC1 to OptionC5, against six in the D group below. Both
    ''' groups share OnOptionChanged with option1 to option29.
    ''' </summary>
    Public Function GetOptionC1() As Opzione.opzione
        Return OptionC1
    End Function
    Public Function GetOptionC2() As Opzione.opzione
        Return OptionC2
    End Function
    Public Function GetOptionC3() As Opzione.opzione
        Return OptionC3
    End Function
    Public Function GetOptionC4() As Opzione.opzione
        Return OptionC4
    End Function
    Public Function GetOptionC5() As Opzione.opzione
        Return OptionC5
    End Function
    ''' <summary>
    ''' OptionD1 to OptionD6 return the D group, including OptionD6, the only option with a sixth
    ''' index.
    ''' </summary>
    Public Function GetOptionD1() As Opzione.opzione
        Return OptionD1
    End Function
    Public Function GetOptionD2() As Opzione.opzione
        Return OptionD2
    End Function
    Public Function GetOptionD3() As Opzione.opzione
        Return OptionD3
    End Function
    Public Function GetOptionD4() As Opzione.opzione
        Return OptionD4
    End Function
    Public Function GetOptionD5() As Opzione.opzione
        Return OptionD5
    End Function
    Public Function GetOptionD6() As Opzione.opzione
        Return OptionD6
    End Function
    ''' <summary>
    ''' The six load accessors return the addends of TotalLoadInput. A value written through them
    ''' changes the total only if that write raises TextChanged on the box, since that event is what
    ''' runs RecalculateTotalLoad.
    ''' </summary>
    Public Function GetLoadInputA() As BoxN.BoxN
        Return LoadInputA
    End Function
    Public Function GetLoadInputB() As BoxN.BoxN
        Return LoadInputB
    End Function
    Public Function GetLoadInputC() As BoxN.BoxN
        Return LoadInputC
    End Function
    Public Function GetLoadInputD() As BoxN.BoxN
        Return LoadInputD
    End Function
    Public Function GetLoadInputE() As BoxN.BoxN
        Return LoadInputE
    End Function
    Public Function GetLoadInputF() As BoxN.BoxN
        Return LoadInputF
    End Function
    ''' <summary>
    ''' These five accessors, together with the three tile accessors below, return the eight boxes
    ''' whose text changes run OnInputTextChanged.
    ''' </summary>
    Public Function GetCoatingInput() As BoxN.BoxN
        Return CoatingInput
    End Function
    Public Function GetFloorInput() As BoxN.BoxN
        Return FloorInput
    End Function
    Public Function GetWaterproofInput() As BoxN.BoxN
        Return WaterproofInput
    End Function
    Public Function GetScreedSlabInput() As BoxN.BoxN
        Return ScreedSlabInput
    End Function
    Public Function GetScreedLoadInput() As BoxN.BoxN
        Return ScreedLoadInput
    End Function
    ''' <summary>
    ''' TileInput1 to TileInput3 complete the eight finishing boxes, alongside the coating, floor,
    ''' waterproof and two screed boxes above.
    ''' </summary>
    Public Function GetTileInput1() As BoxN.BoxN
        Return TileInput1
    End Function
    Public Function GetTileInput2() As BoxN.BoxN
        Return TileInput2
    End Function
    Public Function GetTileInput3() As BoxN.BoxN
        Return TileInput3
    End Function
    ' The screed thickness is the one factor that multiplies the unit loads of C1 to C4.
    Public Function GetCoefficientBox() As BoxN.BoxN
        ' GetCoefficientBox returns the same control as GetScreedSlabInput, so a value set through
        ' either accessor is seen through the other.
        Return ScreedSlabInput
    End Function

End Class
