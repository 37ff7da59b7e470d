' Declares, as fields of a Windows Forms form, one group of the form's input controls: numeric
' boxes of type BoxNumerico named barX and barY with matching indices, and ferribox controls named
' ironBox numbered 22 to 41. The barX and barY fields pair up by index from 30 to 40, while barX41
' and barY29 appear without their partners in this part. Each field is Friend WithEvents, so other
' code in the same assembly can reach the control, and methods of this class can handle its events
' through Handles clauses. No code here creates, places or reads these controls, so that work
' belongs to other parts of the partial class.
Partial Public Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    Friend WithEvents barX41 As BoxNumerico.BoxNumerico
    Friend WithEvents ironBox41 As FerriBox.ferribox
    Friend WithEvents ironBox40 As FerriBox.ferribox
    Friend WithEvents ironBox39 As FerriBox.ferribox
    Friend WithEvents ironBox38 As FerriBox.ferribox
    Friend WithEvents ironBox37 As FerriBox.ferribox
    Friend WithEvents ironBox36 As FerriBox.ferribox
    Friend WithEvents ironBox35 As FerriBox.ferribox
    Friend WithEvents ironBox34 As FerriBox.ferribox
    Friend WithEvents ironBox33 As FerriBox.ferribox
    Friend WithEvents ironBox32 As FerriBox.ferribox
    Friend WithEvents barY40 As BoxNumerico.BoxNumerico
    Friend WithEvents barX40 As BoxNumerico.BoxNumerico
    Friend WithEvents barY39 As BoxNumerico.BoxNumerico
    Friend WithEvents barX39 As BoxNumerico.BoxNumerico
    Friend WithEvents barY38 As BoxNumerico.BoxNumerico
    Friend WithEvents barX38 As BoxNumerico.BoxNumerico
    Friend WithEvents barY37 As BoxNumerico.BoxNumerico
    Friend WithEvents barX37 As BoxNumerico.BoxNumerico
    Friend WithEvents barY36 As BoxNumerico.BoxNumerico
    Friend WithEvents barX36 As BoxNumerico.BoxNumerico
    Friend WithEvents barY35 As BoxNumerico.BoxNumerico
    Friend WithEvents barX35 As BoxNumerico.BoxNumerico
    Friend WithEvents barY34 As BoxNumerico.BoxNumerico
    Friend WithEvents barX34 As BoxNumerico.BoxNumerico
    Friend WithEvents barY33 As BoxNumerico.BoxNumerico
    Friend WithEvents barX33 As BoxNumerico.BoxNumerico
    Friend WithEvents barY32 As BoxNumerico.BoxNumerico
    Friend WithEvents barX32 As BoxNumerico.BoxNumerico
    Friend WithEvents barY31 As BoxNumerico.BoxNumerico
    Friend WithEvents barX31 As BoxNumerico.BoxNumerico
    Friend WithEvents ironBox31 As FerriBox.ferribox
    Friend WithEvents ironBox30 As FerriBox.ferribox
    Friend WithEvents ironBox29 As FerriBox.ferribox
    Friend WithEvents ironBox28 As FerriBox.ferribox
    Friend WithEvents ironBox27 As FerriBox.ferribox
    Friend WithEvents ironBox26 As FerriBox.ferribox
    Friend WithEvents ironBox25 As FerriBox.ferribox
    Friend WithEvents ironBox24 As FerriBox.ferribox
    Friend WithEvents ironBox23 As FerriBox.ferribox
    Friend WithEvents ironBox22 As FerriBox.ferribox
    Friend WithEvents barY30 As BoxNumerico.BoxNumerico
    Friend WithEvents barX30 As BoxNumerico.BoxNumerico
    Friend WithEvents barY29 As BoxNumerico.BoxNumerico

End Class
