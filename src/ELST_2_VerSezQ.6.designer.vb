Partial Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    Public WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents coverBox As BoxNumerico.BoxNumerico
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents newCaseButton As System.Windows.Forms.Button
    Public WithEvents fraTipoDiSezione As System.Windows.Forms.GroupBox
    Friend WithEvents option1 As Opzione.opzione
    Friend WithEvents option4 As Opzione.opzione
    Friend WithEvents option3 As Opzione.opzione
    Friend WithEvents option2 As Opzione.opzione
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents groupValue6 As BoxNumerico.BoxNumerico
    Friend WithEvents groupValue5 As BoxNumerico.BoxNumerico
    Friend WithEvents groupValue4 As BoxNumerico.BoxNumerico
    Friend WithEvents groupValue3 As BoxNumerico.BoxNumerico
    Friend WithEvents groupValue2 As BoxNumerico.BoxNumerico
    Friend WithEvents groupValue1 As BoxNumerico.BoxNumerico
    Public WithEvents DimensionLabel6 As System.Windows.Forms.Label
    Public WithEvents DimensionLabel5 As System.Windows.Forms.Label
    Public WithEvents DimensionLabel4 As System.Windows.Forms.Label
    Public WithEvents DimensionLabel3 As System.Windows.Forms.Label
    Public WithEvents DimensionLabel2 As System.Windows.Forms.Label
    Public WithEvents DimensionLabel1 As System.Windows.Forms.Label
    Friend WithEvents frequentGeometryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents coordinateCalcButton As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents label43 As System.Windows.Forms.Label
    Friend WithEvents label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents label46 As System.Windows.Forms.Label
    Friend WithEvents label47 As System.Windows.Forms.Label
    Friend WithEvents label48 As System.Windows.Forms.Label
    Friend WithEvents label49 As System.Windows.Forms.Label
    Friend WithEvents label50 As System.Windows.Forms.Label
    Friend WithEvents label51 As System.Windows.Forms.Label
    Friend WithEvents label52 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label

End Class
