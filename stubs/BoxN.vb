' Stand-in for the BoxN control library (numeric text box of the results and load panels), which
' cannot be had here. It behaves as BoxNumerico does.
Namespace BoxN

    Public Class BoxN
        Inherits Global.BoxNumerico.BoxNumerico
    End Class

End Namespace
