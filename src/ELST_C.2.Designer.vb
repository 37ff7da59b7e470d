Partial Public NotInheritable Class ELST_C
    Inherits System.Windows.Forms.Form

    Friend WithEvents [Option] As Opzione.opzione
    Public WithEvents Lavagna As System.Windows.Forms.PictureBox
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Public WithEvents ScoreLabel7 As System.Windows.Forms.Label
    Public WithEvents ScoreLabel6 As System.Windows.Forms.Label
    Public WithEvents ScoreLabel3 As System.Windows.Forms.Label
    Public WithEvents ResultLabel As System.Windows.Forms.Label
    Public WithEvents ScoreLabel2 As System.Windows.Forms.Label
    Public WithEvents ScoreLabel4 As System.Windows.Forms.Label
    Public WithEvents ScoreLabel5 As System.Windows.Forms.Label
    Public WithEvents NotaS As System.Windows.Forms.Label
    Public WithEvents StatusLabel3 As System.Windows.Forms.Label
    Public WithEvents StatusLabel2 As System.Windows.Forms.Label
    Public WithEvents StatusLabel1 As System.Windows.Forms.Label
    Friend WithEvents NumericBoxFirst As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxSecond As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxThird As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxFourth As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxFifth As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxSixth As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxSeventh As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxEighth As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxNinth As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxTenth As BoxNumerico.BoxNumerico
    Public WithEvents fraZona As System.Windows.Forms.GroupBox
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents NumericBoxEleventh As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxTwelfth As BoxNumerico.BoxNumerico
    Friend WithEvents NumericBoxThirteenth As BoxNumerico.BoxNumerico
    Friend WithEvents FerriBoxFirst As FerriBox.ferribox
    Friend WithEvents FerriBoxSecond As FerriBox.ferribox
    Friend WithEvents FerriBoxThird As FerriBox.ferribox
    Friend WithEvents FerriBoxFourth As FerriBox.ferribox
    Friend WithEvents FerriBoxFifth As FerriBox.ferribox
    Friend WithEvents FerriBoxSixth As FerriBox.ferribox
    Friend WithEvents FerriBoxSeventh As FerriBox.ferribox
    Friend WithEvents FerriBoxEighth As FerriBox.ferribox
    Friend WithEvents ad8Box As BoxNumerico.BoxNumerico

End Class
