' Declares the control fields of a sealed Windows Forms window, named for a floor description and
' preview, span and spacing inputs, material and profile choices, and shear and moment values with
' result labels. Every field is declared WithEvents, so a method of this class can handle that
' control's events through a Handles clause, and assigning a new control to the field moves those
' bindings to it. No field is given a value here, so each is Nothing until the class assigns it,
' and using one before then throws NullReferenceException.
Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits System.Windows.Forms.Form

    Friend WithEvents ExitButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Public rather than Friend, so code in other assemblies can read or replace this button;
    ''' replacing it detaches the Handles bindings from the old button.
    ''' </summary>
    Public WithEvents CALCOLARE As System.Windows.Forms.Button

    Friend WithEvents FloorTabs As System.Windows.Forms.TabControl

    Friend WithEvents TabPageTwo As System.Windows.Forms.TabPage
    Friend WithEvents TabPageFour As System.Windows.Forms.TabPage

    Friend WithEvents MaxShearResistantS As BoxN.BoxN
    Friend WithEvents MaxMomentResistantS As BoxN.BoxN
    Public WithEvents ResultLabelOne As System.Windows.Forms.Label
    Public WithEvents ResultLabelTwo As System.Windows.Forms.Label
    Friend WithEvents MaxMomentDemandS As BoxN.BoxN
    Friend WithEvents MaxShearDemandS As BoxN.BoxN
    Public WithEvents lblVALORIAMMESSI As System.Windows.Forms.Label
    Public WithEvents lblCALCOLATI As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Public WithEvents STAMPARE As System.Windows.Forms.Button

    Friend WithEvents TabPageZero As System.Windows.Forms.TabPage
    Friend WithEvents FloorDescriptionBox As System.Windows.Forms.RichTextBox
    Friend WithEvents PicturePreview As System.Windows.Forms.PictureBox
    Public WithEvents fraGEOMETRIA As System.Windows.Forms.GroupBox
    Friend WithEvents SpanRightD As BoxN.BoxN
    Friend WithEvents SpanCenterC As BoxN.BoxN
    Friend WithEvents SpanLeftS As BoxN.BoxN
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents GeometryLabelOne As System.Windows.Forms.Label
    Friend WithEvents ProfileSpacing As BoxN.BoxN

    Public WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports its choice through SelectedIndex, which stays -1 while nothing is
    ''' selected, so code reading these lists must allow for that case.
    ''' </summary>
    Public WithEvents cboPutrella As System.Windows.Forms.ComboBox
    Public WithEvents FrequencyLabelOne As System.Windows.Forms.Label
    Friend WithEvents FixityRight As BoxN.BoxN
    Friend WithEvents FixityLeft As BoxN.BoxN

    Public WithEvents Label9 As System.Windows.Forms.Label

    Friend WithEvents TabPageOne As System.Windows.Forms.TabPage
    Public WithEvents fraMATERIALI As System.Windows.Forms.GroupBox

    Public WithEvents cboTipoDiFerro As System.Windows.Forms.ComboBox
    Public WithEvents FrequencyLabelTwo As System.Windows.Forms.Label

    Friend WithEvents GroupSection4 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelResistance As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label

    Public WithEvents Label32 As System.Windows.Forms.Label

End Class
