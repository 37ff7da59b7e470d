Partial Public NotInheritable Class Sbalzo_Putrelle
    Inherits System.Windows.Forms.Form

    Friend WithEvents SpessoreSoletta As BoxNumerico.BoxNumerico
    Friend WithEvents Nota As System.Windows.Forms.Label
End Class
