Partial Class ELST_T_TA
    Inherits System.Windows.Forms.Form

    Friend WithEvents lastNumeric As BoxNumerico.BoxNumerico
    Friend WithEvents firstNumeric As BoxNumerico.BoxNumerico
    Friend WithEvents option2 As Opzione.opzione
    Friend WithEvents option3 As Opzione.opzione
    Friend WithEvents option4 As Opzione.opzione
    Friend WithEvents option1 As Opzione.opzione
    Public WithEvents Lavagna As System.Windows.Forms.PictureBox
    Friend WithEvents noteLabel As System.Windows.Forms.Label
    Public WithEvents ResultLabel7 As System.Windows.Forms.Label
    Public WithEvents ResultLabel6 As System.Windows.Forms.Label
    Public WithEvents ResultLabel3 As System.Windows.Forms.Label
    Public WithEvents ResultLabel As System.Windows.Forms.Label
    Public WithEvents ResultLabel2 As System.Windows.Forms.Label
    Public WithEvents ResultLabel4 As System.Windows.Forms.Label
    Public WithEvents ResultLabel5 As System.Windows.Forms.Label
    Public WithEvents NotaS As System.Windows.Forms.Label
    Public WithEvents StatusLabel3 As System.Windows.Forms.Label
    Public WithEvents StatusLabel2 As System.Windows.Forms.Label
    Public WithEvents StatusLabel1 As System.Windows.Forms.Label
    Friend WithEvents sectionBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents sectionBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents sectionBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents resultBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents resultBox6 As BoxNumerico.BoxNumerico
    Friend WithEvents resultBox7 As BoxNumerico.BoxNumerico
    Friend WithEvents resultBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents resultBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents resultBox4 As BoxNumerico.BoxNumerico
    Friend WithEvents resultBox5 As BoxNumerico.BoxNumerico
    Public WithEvents fraZona As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sectionLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tmLabel As System.Windows.Forms.Label
    Friend WithEvents taLabel As System.Windows.Forms.Label
    Friend WithEvents taBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents taBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents taBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents Ferribox1 As FerriBox.ferribox
    Friend WithEvents Ferribox2 As FerriBox.ferribox
    Friend WithEvents Ferribox3 As FerriBox.ferribox
    Friend WithEvents Ferribox4 As FerriBox.ferribox
End Class
