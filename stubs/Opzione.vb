' Stand-in for the Opzione control library (option button), which cannot be had here.
' A radio button whose text takes ColoreEvidenza while it is checked.
Namespace Opzione

    Public Class opzione
        Inherits RadioButton

        Private _coloreNormale As Color = SystemColors.ControlText
        Private _inEvidenza As Boolean

        Public Property ColoreEvidenza As Color = SystemColors.Highlight

        Public Overrides Property ForeColor As Color
            Get
                Return MyBase.ForeColor
            End Get
            Set(value As Color)
                If Not _inEvidenza Then _coloreNormale = value
                MyBase.ForeColor = If(_inEvidenza, ColoreEvidenza, value)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            _inEvidenza = Checked
            MyBase.ForeColor = If(Checked, ColoreEvidenza, _coloreNormale)
            MyBase.OnCheckedChanged(e)
        End Sub

    End Class

End Namespace
