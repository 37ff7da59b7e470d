' Stand-in for the FerriBox control library (reinforcing bars box), which cannot be had here.
' Testo holds the bars as typed, groups of "number F diameter" joined by "+" (e.g. 2F12+1F14);
' Area gives their section in cm2.
Imports System.Text.RegularExpressions

Namespace FerriBox

    Public Class ferribox
        Inherits TextBox

        Private _coloreNormale As Color = SystemColors.Window

        Public Property Diametri As String = ""
        Public Property ColoreFocus As Color = SystemColors.Window
        Public Property MantieniColore As Boolean

        Public Property Testo As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public ReadOnly Property Area As Double
            Get
                Dim somma As Double = 0
                For Each gruppo As Match In Regex.Matches(If(Text, ""), "(\d*)\s*[xX]?\s*[FfØø]\s*(\d+(?:[.,]\d+)?)")
                    Dim numero As Integer = If(gruppo.Groups(1).Value = "", 1, CInt(gruppo.Groups(1).Value))
                    Dim diametro As Double = Double.Parse(gruppo.Groups(2).Value.Replace(",", "."), Globalization.CultureInfo.InvariantCulture)
                    somma += numero * Math.PI * diametro * diametro / 400.0
                Next
                Return somma
            End Get
        End Property

        Protected Overrides Sub OnEnter(e As EventArgs)
            _coloreNormale = BackColor
            BackColor = ColoreFocus
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If Not MantieniColore Then BackColor = _coloreNormale
            MyBase.OnLeave(e)
        End Sub

    End Class

End Namespace
