Partial Class ELST_T_TA
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ferribox5 As FerriBox.ferribox
    Friend WithEvents Ferribox6 As FerriBox.ferribox
    Friend WithEvents Ferribox7 As FerriBox.ferribox
    Friend WithEvents Ferribox8 As FerriBox.ferribox
    Friend WithEvents AD8 As BoxNumerico.BoxNumerico
    Friend WithEvents AD7 As BoxNumerico.BoxNumerico
    Friend WithEvents AD6 As BoxNumerico.BoxNumerico
    Friend WithEvents AD5 As BoxNumerico.BoxNumerico
    Friend WithEvents AD4 As BoxNumerico.BoxNumerico
    Friend WithEvents AD3 As BoxNumerico.BoxNumerico
    Friend WithEvents AD2 As BoxNumerico.BoxNumerico
    Friend WithEvents AD1 As BoxNumerico.BoxNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblMateriali1 As System.Windows.Forms.Label
    Public WithEvents lblMateriali2_2 As System.Windows.Forms.Label
End Class
