Partial Class SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BoxSD4 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxSD3 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxSD2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxSD1 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxSS2 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxSS4 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxSS3 As BoxNumerico.BoxNumerico
    Friend WithEvents BoxSS1 As BoxNumerico.BoxNumerico
    Friend WithEvents CR3 As BoxNumerico.BoxNumerico
    Friend WithEvents CR4 As BoxNumerico.BoxNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Nota As System.Windows.Forms.Label
End Class
