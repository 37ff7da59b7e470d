Partial Class SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents DecimalBox4 As BoxNumerico.BoxNumerico
    Friend WithEvents DecimalBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents DecimalBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents DecimalBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents StepBox2 As BoxNumerico.BoxNumerico
    Friend WithEvents StepBox4 As BoxNumerico.BoxNumerico
    Friend WithEvents StepBox3 As BoxNumerico.BoxNumerico
    Friend WithEvents StepBox1 As BoxNumerico.BoxNumerico
    Friend WithEvents DeadLoadsBBox As BoxNumerico.BoxNumerico
    Friend WithEvents LiveLoadsBox As BoxNumerico.BoxNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
End Class
