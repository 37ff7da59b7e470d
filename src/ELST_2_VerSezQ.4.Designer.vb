Partial Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    Friend WithEvents barX58 As BoxNumerico.BoxNumerico
    Friend WithEvents barY57 As BoxNumerico.BoxNumerico
    Friend WithEvents barX57 As BoxNumerico.BoxNumerico
    Friend WithEvents barY56 As BoxNumerico.BoxNumerico
    Friend WithEvents barX56 As BoxNumerico.BoxNumerico
    Friend WithEvents barY55 As BoxNumerico.BoxNumerico
    Friend WithEvents barX55 As BoxNumerico.BoxNumerico
    Friend WithEvents barY54 As BoxNumerico.BoxNumerico
    Friend WithEvents barX54 As BoxNumerico.BoxNumerico
    Friend WithEvents barY53 As BoxNumerico.BoxNumerico
    Friend WithEvents barX53 As BoxNumerico.BoxNumerico
    Friend WithEvents barY52 As BoxNumerico.BoxNumerico
    Friend WithEvents barX52 As BoxNumerico.BoxNumerico
    Friend WithEvents barY51 As BoxNumerico.BoxNumerico
    Friend WithEvents barX51 As BoxNumerico.BoxNumerico
    Friend WithEvents ironBox51 As FerriBox.ferribox
    Friend WithEvents ironBox50 As FerriBox.ferribox
    Friend WithEvents ironBox49 As FerriBox.ferribox
    Friend WithEvents ironBox48 As FerriBox.ferribox
    Friend WithEvents ironBox47 As FerriBox.ferribox
    Friend WithEvents ironBox46 As FerriBox.ferribox
    Friend WithEvents ironBox45 As FerriBox.ferribox
    Friend WithEvents ironBox44 As FerriBox.ferribox
    Friend WithEvents ironBox43 As FerriBox.ferribox
    Friend WithEvents ironBox42 As FerriBox.ferribox
    Friend WithEvents barY50 As BoxNumerico.BoxNumerico
    Friend WithEvents barX50 As BoxNumerico.BoxNumerico
    Friend WithEvents barY49 As BoxNumerico.BoxNumerico
    Friend WithEvents barX49 As BoxNumerico.BoxNumerico
    Friend WithEvents barY48 As BoxNumerico.BoxNumerico
    Friend WithEvents barX48 As BoxNumerico.BoxNumerico
    Friend WithEvents barY47 As BoxNumerico.BoxNumerico
    Friend WithEvents barX47 As BoxNumerico.BoxNumerico
    Friend WithEvents barY46 As BoxNumerico.BoxNumerico
    Friend WithEvents barX46 As BoxNumerico.BoxNumerico
    Friend WithEvents barY45 As BoxNumerico.BoxNumerico
    Friend WithEvents barX45 As BoxNumerico.BoxNumerico
    Friend WithEvents barY44 As BoxNumerico.BoxNumerico
    Friend WithEvents barX44 As BoxNumerico.BoxNumerico
    Friend WithEvents barY43 As BoxNumerico.BoxNumerico
    Friend WithEvents barX43 As BoxNumerico.BoxNumerico
    Friend WithEvents barY42 As BoxNumerico.BoxNumerico
    Friend WithEvents barX42 As BoxNumerico.BoxNumerico
    Friend WithEvents barY41 As BoxNumerico.BoxNumerico
End Class
