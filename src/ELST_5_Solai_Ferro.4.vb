' Declares the control fields of a partial Windows Forms class: a tab page, group boxes, labels,
' buttons and input boxes of type BoxN.BoxN, whose names share suffixes such as Q01, Q02 or Q04.
' No field is assigned here, so each holds Nothing until the class creates and sets its control.
' Because the fields are WithEvents, methods of this class can subscribe with Handles clauses, and
' those subscriptions move to whatever control a field is set to.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing


Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits System.Windows.Forms.Form

    Friend WithEvents variableLoadsTab As System.Windows.Forms.TabPage
    Friend WithEvents q01Group As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each psi0, psi1 and psi2 trio uses the same suffix as the other fields of its group.
    ''' </summary>
    Friend WithEvents psi2Q01 As BoxN.BoxN
    Friend WithEvents psi1Q01 As BoxN.BoxN
    Friend WithEvents psi0Q01 As BoxN.BoxN
    ''' <summary>
    ''' This label is Public, unlike the Friend fields, so code outside the assembly can reach it.
    ''' </summary>
    Public WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents labelSection46 As System.Windows.Forms.Label
    Public WithEvents gb_Carichitrasversali As System.Windows.Forms.GroupBox
    Friend WithEvents psi2Q02 As BoxN.BoxN
    Friend WithEvents psi1Q02 As BoxN.BoxN
    Friend WithEvents psi0Q02 As BoxN.BoxN
    Friend WithEvents q02bS As BoxN.BoxN
    Friend WithEvents q02aS As BoxN.BoxN
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' A method declared with Handles buttonQ02S.Click compiles only because this field is
    ''' WithEvents.
    ''' </summary>
    Friend WithEvents buttonQ02S As System.Windows.Forms.Button
    Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents groupSection11 As System.Windows.Forms.GroupBox
    Friend WithEvents labelSection55 As System.Windows.Forms.Label
    Friend WithEvents labelSection56 As System.Windows.Forms.Label
    Friend WithEvents psi2Q04 As BoxN.BoxN
    Friend WithEvents psi1Q04 As BoxN.BoxN
    Friend WithEvents psi0Q04 As BoxN.BoxN
    Public WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents q04S As BoxN.BoxN
    Friend WithEvents q03S As BoxN.BoxN
    Friend WithEvents buttonQ03S As System.Windows.Forms.Button
    Public WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only g21 has both C and D fields here; g11, g12, g22, g23 and g24 have only a D field.
    ''' </summary>
    Friend WithEvents g21D As BoxN.BoxN
    Friend WithEvents g21C As BoxN.BoxN
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents buttonG22D As System.Windows.Forms.Button
    Friend WithEvents g22D As BoxN.BoxN
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents buttonG11D As System.Windows.Forms.Button
    Friend WithEvents g24D As BoxN.BoxN
    Friend WithEvents g23D As BoxN.BoxN
    Friend WithEvents g12D As BoxN.BoxN
    Friend WithEvents g11D As BoxN.BoxN
    Friend WithEvents buttonG12D As System.Windows.Forms.Button
    Friend WithEvents buttonG23D As System.Windows.Forms.Button
    Friend WithEvents buttonG11C As System.Windows.Forms.Button
End Class
