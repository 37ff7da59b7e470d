' Stand-in for the BoxTesto control library (plain text box), which cannot be had here.
Namespace BoxTesto.BoxTesto

    Public Class BoxTesto
        Inherits TextBox
    End Class

End Namespace
