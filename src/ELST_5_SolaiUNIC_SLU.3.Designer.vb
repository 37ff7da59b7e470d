Partial Class ELST_5_SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    Friend WithEvents primaryNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents secondNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents thirdNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents fourthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents spanGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents fifthNumericBox As BoxNumerico.BoxNumerico
    Public WithEvents SpanLabel2 As System.Windows.Forms.Label
    Public WithEvents lblLUCI As System.Windows.Forms.Label
    Public WithEvents SpanLabel1 As System.Windows.Forms.Label
    Public WithEvents SpanLabel3 As System.Windows.Forms.Label
    Public WithEvents SpanLabel4 As System.Windows.Forms.Label
    Public WithEvents SpanLabel5 As System.Windows.Forms.Label
    Public WithEvents SpanLabel6 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sixthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents seventhNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents eighthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents ninthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents tenthNumericBox As BoxNumerico.BoxNumerico
    Public WithEvents Label09 As System.Windows.Forms.Label
    Public WithEvents gb_tp3_CarichiCampate As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents gb_tp3_ZonaSismica As System.Windows.Forms.GroupBox
    Friend WithEvents seismicDataButton As System.Windows.Forms.Button
    Friend WithEvents primaryOption As Opzione.opzione
    Friend WithEvents secondaryOption As Opzione.opzione
    Public WithEvents gb_tp3_CarichiCampate_2 As System.Windows.Forms.GroupBox
    Friend WithEvents eleventhNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents permanentLoadsButton As System.Windows.Forms.Button
    Public WithEvents LoadLabel4 As System.Windows.Forms.Label
    Friend WithEvents twelfthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents liveLoadsButton As System.Windows.Forms.Button
    Public WithEvents LoadLabel3 As System.Windows.Forms.Label
    Public WithEvents gb_tp3_CarichiCampate_1 As System.Windows.Forms.GroupBox
    Friend WithEvents thirteenthNumericBox As BoxNumerico.BoxNumerico
    Friend WithEvents fourteenthNumericBox As BoxNumerico.BoxNumerico
    Public WithEvents LoadLabel2 As System.Windows.Forms.Label
    Friend WithEvents finishLoadsButton As System.Windows.Forms.Button
    Public WithEvents LoadLabel1 As System.Windows.Forms.Label
    Public WithEvents gb_tp3_CarichiAggiuntivi As System.Windows.Forms.GroupBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents LoadRowLabel6 As System.Windows.Forms.Label
    Public WithEvents LoadRowLabel5 As System.Windows.Forms.Label

End Class
