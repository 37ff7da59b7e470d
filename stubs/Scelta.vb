' Stand-in for the Scelta control library (choice button), which cannot be had here.
Namespace Scelta

    Public Class Scelta
        Inherits CheckBox
    End Class

End Namespace
