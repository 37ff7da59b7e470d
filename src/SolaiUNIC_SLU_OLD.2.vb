' Holds the controls of a Windows Forms dialog as fields, sorted into group boxes: two pairs of
' option controls, two pairs of combo boxes with their labels, and a grid of numeric input boxes.
' Every field is declared WithEvents, so methods with a Handles clause for a field receive its
' events. Reassigning such a field moves those handlers from the old control to the new one. The
' class is sealed.
Partial Public NotInheritable Class SolaiUNIC_SLU_OLD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Two option controls that appear to sit inside technologyGroup.
    ''' </summary>
    Friend WithEvents technologyGroup As System.Windows.Forms.GroupBox
    Friend WithEvents technology2Option As Opzione.opzione
    Friend WithEvents technology1Option As Opzione.opzione
    ''' <summary>
    ''' The _D combo pair here mirrors the _S pair in gp_tp0_Sezioni_2, so a change to one pair
    ''' likely needs the same change to the other.
    ''' </summary>
    Public WithEvents gp_tp0_Sezioni_3 As System.Windows.Forms.GroupBox
    Public WithEvents cboTavellone_Sbalzo_D As System.Windows.Forms.ComboBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents cboSolettina_Sbalzo_D As System.Windows.Forms.ComboBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents gp_tp0_Sezioni_2 As System.Windows.Forms.GroupBox
    Public WithEvents cboTavellone_Sbalzo_S As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cboSolettina_Sbalzo_S As System.Windows.Forms.ComboBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Two option controls that appear to sit inside classGroup.
    ''' </summary>
    Friend WithEvents classGroup As System.Windows.Forms.GroupBox
    Friend WithEvents class2Option As Opzione.opzione
    Friend WithEvents class1Option As Opzione.opzione
    ''' <summary>
    ''' Four series of numeric boxes (cacV, cacF, carV, carF), each numbered 1 to 6. They are
    ''' declared in the order 4, 2, 6, 5, 3, 1, so declaration order does not follow the numbering.
    ''' </summary>
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cacV4Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacV2Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacV6Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacV5Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacV3Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacV1Box As BoxNumerico.BoxNumerico
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cacF4Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacF2Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacF6Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacF5Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacF3Box As BoxNumerico.BoxNumerico
    Friend WithEvents cacF1Box As BoxNumerico.BoxNumerico
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents carV4Box As BoxNumerico.BoxNumerico
    Friend WithEvents carV2Box As BoxNumerico.BoxNumerico
    Friend WithEvents carV6Box As BoxNumerico.BoxNumerico
    Friend WithEvents carV5Box As BoxNumerico.BoxNumerico
    Friend WithEvents carV3Box As BoxNumerico.BoxNumerico
    Friend WithEvents carV1Box As BoxNumerico.BoxNumerico
    Public WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents carF4Box As BoxNumerico.BoxNumerico
    Friend WithEvents carF2Box As BoxNumerico.BoxNumerico
    Friend WithEvents carF6Box As BoxNumerico.BoxNumerico
    Friend WithEvents carF5Box As BoxNumerico.BoxNumerico
    Friend WithEvents carF3Box As BoxNumerico.BoxNumerico
    Friend WithEvents carF1Box As BoxNumerico.BoxNumerico
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
End Class
