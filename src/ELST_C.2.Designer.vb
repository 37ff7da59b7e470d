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

    ' i controlli della finestra sotto i nomi con cui il codice li legge
    Private Function GetUnitLabel() As Label
        Return UnitLabel
    End Function
    Private Function GetTitleLabel() As Label
        Return TitleLabel
    End Function
    Private Function GetCaptionLabel() As Label
        Return CaptionLabel
    End Function
    Private Function GetHeaderLabel() As Label
        Return HeaderLabel
    End Function
    Private Function GetFerriBoxFirst() As FerriBox.ferribox
        Return FerriBoxFirst
    End Function
    Private Function GetFerriBoxSecond() As FerriBox.ferribox
        Return FerriBoxSecond
    End Function
    Private Function GetFerriBoxThird() As FerriBox.ferribox
        Return FerriBoxThird
    End Function
    Private Function GetFerriBoxFourth() As FerriBox.ferribox
        Return FerriBoxFourth
    End Function
    Private Function GetFerriBoxFifth() As FerriBox.ferribox
        Return FerriBoxFifth
    End Function
    Private Function GetFerriBoxSixth() As FerriBox.ferribox
        Return FerriBoxSixth
    End Function
    Private Function GetFerriBoxSeventh() As FerriBox.ferribox
        Return FerriBoxSeventh
    End Function
    Private Function GetFerriBoxEighth() As FerriBox.ferribox
        Return FerriBoxEighth
    End Function
    Private Function GetFerribox9() As FerriBox.ferribox
        Return Ferribox9
    End Function
    Private Function GetFerribox10() As FerriBox.ferribox
        Return Ferribox10
    End Function
    Private Function GetAd1() As BoxNumerico.BoxNumerico
        Return AD1
    End Function
    Private Function GetAd2() As BoxNumerico.BoxNumerico
        Return AD2
    End Function
    Private Function GetAd3() As BoxNumerico.BoxNumerico
        Return AD3
    End Function
    Private Function GetAd4() As BoxNumerico.BoxNumerico
        Return AD4
    End Function
    Private Function GetAd5() As BoxNumerico.BoxNumerico
        Return AD5
    End Function
    Private Function GetAd6() As BoxNumerico.BoxNumerico
        Return AD6
    End Function
    Private Function GetAd7() As BoxNumerico.BoxNumerico
        Return AD7
    End Function
    Private Function GetNumericBoxLast() As BoxNumerico.BoxNumerico
        Return AD8
    End Function
    Private Function GetAd9() As BoxNumerico.BoxNumerico
        Return AD9
    End Function
    Private Function GetAd10() As BoxNumerico.BoxNumerico
        Return AD10
    End Function
    Private Function GetNumericBoxFirst() As BoxNumerico.BoxNumerico
        Return NumericBoxFirst
    End Function
    Private Function GetNumericBoxSecond() As BoxNumerico.BoxNumerico
        Return NumericBoxSecond
    End Function
    Private Function GetNumericBoxThird() As BoxNumerico.BoxNumerico
        Return NumericBoxThird
    End Function
    Private Function GetNumericBoxFourth() As BoxNumerico.BoxNumerico
        Return NumericBoxFourth
    End Function
    Private Function GetNumericBoxFifth() As BoxNumerico.BoxNumerico
        Return NumericBoxFifth
    End Function
    Private Function GetNumericBoxSixth() As BoxNumerico.BoxNumerico
        Return NumericBoxSixth
    End Function
    Private Function GetNumericBoxSeventh() As BoxNumerico.BoxNumerico
        Return NumericBoxSeventh
    End Function
    Private Function GetNumericBoxEighth() As BoxNumerico.BoxNumerico
        Return NumericBoxEighth
    End Function
    Private Function GetNumericBoxNinth() As BoxNumerico.BoxNumerico
        Return NumericBoxNinth
    End Function
    Private Function GetNumericBoxTenth() As BoxNumerico.BoxNumerico
        Return NumericBoxTenth
    End Function
    Private Function GetNumericBoxEleventh() As BoxNumerico.BoxNumerico
        Return NumericBoxEleventh
    End Function
    Private Function GetNumericBoxTwelfth() As BoxNumerico.BoxNumerico
        Return NumericBoxTwelfth
    End Function
    Private Function GetNumericBoxThirteenth() As BoxNumerico.BoxNumerico
        Return NumericBoxThirteenth
    End Function
    ' tensione ridotta u, accanto alla tensione del calcestruzzo e a quella dell'acciaio
    Private Function GetReducedStressBox() As BoxNumerico.BoxNumerico
        Return NumericBoxTwelfth
    End Function
    ' diametro esterno e diametro interno (fraGeometria)
    Private Function GetOuterSizeBox() As BoxNumerico.BoxNumerico
        Return GeometryBox1
    End Function
    Private Function GetDiameterBox() As BoxNumerico.BoxNumerico
        Return GeometryBox1
    End Function
    Private Function GetInnerSizeBox() As BoxNumerico.BoxNumerico
        Return GeometryBox2
    End Function
    Private Function GetInnerDiameterBox() As BoxNumerico.BoxNumerico
        Return GeometryBox2
    End Function
    ' fraZona: a sinistra la zona scelta all'avvio, a destra quella dei pilastri (armatura 0,3%-6%)
    Private Function GetLeftOption() As Opzione.opzione
        Return Zona_Superiore
    End Function
    Private Function GetColumnRadio() As Opzione.opzione
        Return Zona_Inferiore
    End Function
    ' fraTipoDiSezione: il primo tipo di sezione, scelto all'avvio
    Private Function GetStartOption() As Opzione.opzione
        Return [Option]
    End Function

End Class
