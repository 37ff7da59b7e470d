Partial Class SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    Public WithEvents cboTipoDiCls As System.Windows.Forms.ComboBox
    Public WithEvents cboTavellone As System.Windows.Forms.ComboBox
    Public WithEvents cboTipoDiFerro As System.Windows.Forms.ComboBox
    Public WithEvents fraDATIGEO As System.Windows.Forms.GroupBox
    Public WithEvents cboSolettina As System.Windows.Forms.ComboBox
    Public WithEvents lblNumeroCampate As System.Windows.Forms.Label
    Public WithEvents fraPOSIZIONE As System.Windows.Forms.GroupBox
    Friend WithEvents zoneNoOption As Opzione.opzione
    Friend WithEvents zoneYesOption As Opzione.opzione
    Friend WithEvents bayCountBox As BoxNumerico.BoxNumerico
    Friend WithEvents lengthBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents lengthBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents lengthBox5 As BoxNumerico.BoxNumerico
    Friend WithEvents lengthBox6 As BoxNumerico.BoxNumerico
    Friend WithEvents lengthBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents lengthBox4 As BoxNumerico.BoxNumerico
    Friend WithEvents beamBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents beamBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents beamBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents beamBox4 As BoxNumerico.BoxNumerico
    Friend WithEvents beamBox5 As BoxNumerico.BoxNumerico
    Friend WithEvents beamBox6 As BoxNumerico.BoxNumerico
    Friend WithEvents beamBox7 As BoxNumerico.BoxNumerico
    Public WithEvents NcLabel6 As System.Windows.Forms.Label
    Public WithEvents NcLabel5 As System.Windows.Forms.Label
    Public WithEvents NcLabel4 As System.Windows.Forms.Label
    Public WithEvents NcLabel3 As System.Windows.Forms.Label
    Public WithEvents NcLabel2 As System.Windows.Forms.Label
    Public WithEvents NcLabel1 As System.Windows.Forms.Label
    Friend WithEvents crBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents crBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents extraButton As System.Windows.Forms.Button
    Public WithEvents LoadLabel3 As System.Windows.Forms.Label
    Public WithEvents LoadLabel1 As System.Windows.Forms.Label
    Public WithEvents LoadLabel2 As System.Windows.Forms.Label
    Public WithEvents LoadLabel4 As System.Windows.Forms.Label
    Public WithEvents MaterialLabel1 As System.Windows.Forms.Label
    Public WithEvents MaterialLabel3 As System.Windows.Forms.Label
    Public WithEvents MaterialLabel2 As System.Windows.Forms.Label
    Public WithEvents lblAltezzaSolettina As System.Windows.Forms.Label
    Friend WithEvents button0Button As System.Windows.Forms.Button
End Class
