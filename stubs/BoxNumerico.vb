' Stand-in for the BoxNumerico control library (numeric text box), which cannot be had here.
' Shows Valore with its decimals, reads what is typed back into Valore and keeps it within its limits.
Imports System.Globalization

Namespace BoxNumerico

    Public Class BoxNumerico
        Inherits TextBox

        Private _valore As Double
        Private _decimali As Integer = 2
        Private _sempreDecimali As Boolean
        Private _tronca As Boolean
        Private _coloreNormale As Color = SystemColors.Window
        Private _inAggiornamento As Boolean

        Public Property ValoreMinimo As Double = Double.MinValue
        Public Property ValoreMassimo As Double = Double.MaxValue
        Public Property ConsentiZero As Boolean = True
        Public Property ColoreFocus As Color = SystemColors.Window
        Public Property MantieniColore As Boolean

        Public Property NumeroCifreDecimali As Integer
            Get
                Return _decimali
            End Get
            Set(value As Integer)
                _decimali = Math.Max(0, value)
                MostraValore()
            End Set
        End Property

        Public Property SempreDecimali As Boolean
            Get
                Return _sempreDecimali
            End Get
            Set(value As Boolean)
                _sempreDecimali = value
                MostraValore()
            End Set
        End Property

        Public Property Tronca As Boolean
            Get
                Return _tronca
            End Get
            Set(value As Boolean)
                _tronca = value
                MostraValore()
            End Set
        End Property

        Public Property Valore As Double
            Get
                Return _valore
            End Get
            Set(value As Double)
                _valore = value
                MostraValore()
            End Set
        End Property

        Public ReadOnly Property ValoreIntero As Integer
            Get
                Return CInt(Math.Truncate(_valore))
            End Get
        End Property

        Private Function Arrotonda(ByVal numero As Double) As Double
            If Double.IsNaN(numero) OrElse Double.IsInfinity(numero) Then Return numero
            If _tronca Then
                Dim fattore As Double = Math.Pow(10, _decimali)
                Return Math.Truncate(numero * fattore) / fattore
            End If
            Return Math.Round(numero, Math.Min(_decimali, 15), MidpointRounding.AwayFromZero)
        End Function

        Private Sub MostraValore()
            _inAggiornamento = True
            If _sempreDecimali Then
                MyBase.Text = Arrotonda(_valore).ToString("F" & _decimali, CultureInfo.CurrentCulture)
            Else
                MyBase.Text = Arrotonda(_valore).ToString("0." & New String("#"c, Math.Max(1, _decimali)), CultureInfo.CurrentCulture)
            End If
            _inAggiornamento = False
        End Sub

        ''' <summary>Reads the typed text; either separator is taken as the decimal one.</summary>
        Private Function Leggi(ByVal testo As String, ByRef numero As Double) As Boolean
            Dim sep As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            Dim t As String = testo.Trim().Replace(".", sep).Replace(",", sep)
            If t = "" OrElse t = "-" Then
                numero = 0
                Return True
            End If
            Return Double.TryParse(t, NumberStyles.Float, CultureInfo.CurrentCulture, numero)
        End Function

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _inAggiornamento Then
                Dim numero As Double
                If Leggi(MyBase.Text, numero) Then _valore = numero
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse e.KeyChar = ","c OrElse e.KeyChar = "."c OrElse e.KeyChar = "-"c) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            _coloreNormale = BackColor
            If Not Me.ReadOnly Then BackColor = ColoreFocus
            MyBase.OnEnter(e)
        End Sub

        ''' <summary>On leaving, the typed value is rounded and kept within its limits; a zero that
        ''' is not allowed, or text that is no number, gives back the minimum.</summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            Dim numero As Double
            If Not Leggi(MyBase.Text, numero) Then numero = _valore
            If numero = 0 AndAlso Not ConsentiZero AndAlso ValoreMinimo > 0 Then numero = ValoreMinimo
            numero = Math.Min(Math.Max(numero, ValoreMinimo), ValoreMassimo)
            Valore = Arrotonda(numero)
            If Not MantieniColore Then BackColor = _coloreNormale
            MyBase.OnLeave(e)
        End Sub

    End Class

End Namespace
