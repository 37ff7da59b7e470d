' Handles the help button's click by opening the help topic that matches the form's current
' BalconyType value.
Partial Class ELST_3_1_BalconiP
    Inherits System.Windows.Forms.Form


    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Private Sub AdvanceWizardStep(ByVal e As Object, ByVal o As System.EventArgs) Handles ButtonHelp.Click
        ' BalconyType values 1, 2 and 3 open help topics 2, 3 and 4; any other value opens no help
        ' topic.
        Select Case BalconyType
            Case 1
                Dialogs.MessageDialogs.ShowHelpTopic(Me, 2)
            Case 2
                Dialogs.MessageDialogs.ShowHelpTopic(Me, 3)
            Case 3
                Dialogs.MessageDialogs.ShowHelpTopic(Me, 4)
        End Select


    End Sub
End Class
