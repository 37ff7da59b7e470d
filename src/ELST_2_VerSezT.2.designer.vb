Partial Class ELST_2_VerSezT
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents DetailTab As System.Windows.Forms.TabPage
    Friend WithEvents SectionPicture As System.Windows.Forms.PictureBox
    Public WithEvents fraTipoDiSezione As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeOptionA As Opzione.opzione
    Friend WithEvents ShapeOptionB As Opzione.opzione
    Friend WithEvents ShapeOptionC As Opzione.opzione
    Friend WithEvents ShapeOptionD As Opzione.opzione
    Public WithEvents fraMateriali As System.Windows.Forms.GroupBox
    Public WithEvents sMateriali2 As System.Windows.Forms.Label
    Public WithEvents sMateriali1 As System.Windows.Forms.Label
    Public WithEvents cboTipoDiFerro As System.Windows.Forms.ComboBox
    Public WithEvents cboTipoDiCls As System.Windows.Forms.ComboBox
    Public WithEvents fraArmature As System.Windows.Forms.GroupBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericBoxA As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxB As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxC As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxD As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxE As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxF As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxG As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxH As BoxNumerico.BoxNumerico
    Friend WithEvents SteelBoxA As FerriBox.ferribox
    Friend WithEvents SteelBoxB As FerriBox.ferribox
    Friend WithEvents SteelBoxC As FerriBox.ferribox
    Friend WithEvents SteelBoxD As FerriBox.ferribox
    Friend WithEvents SteelBoxE As FerriBox.ferribox
    Friend WithEvents SteelBoxF As FerriBox.ferribox
    Friend WithEvents SteelBoxG As FerriBox.ferribox
    Friend WithEvents SteelBoxH As FerriBox.ferribox
    Public WithEvents lblArmature05 As System.Windows.Forms.Label
    Public WithEvents lblArmature06 As System.Windows.Forms.Label
    Public WithEvents lblArmature07 As System.Windows.Forms.Label
    Public WithEvents lblArmature08 As System.Windows.Forms.Label
    Public WithEvents lblArmature04 As System.Windows.Forms.Label
End Class
