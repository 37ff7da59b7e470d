''' <summary>
''' Dialog of the vertical seismic action: the site parameters give the vertical spectrum, read at
''' the natural period that the calling window sets in PeriodoProprio.
''' </summary>
Public NotInheritable Class ELST_00_Carichi_Sisma

    ' Accelerazione di gravita' [m/s2], come nelle finestre che leggono AccelerazioneSismicaV.
    Private Const g As Double = 9.806
    ' Spettro verticale (NTC 2008, 3.2.3.2.2, tab. 3.2.VII): Ss = 1, TB = 0.05 s, TC = 0.15 s, TD = 1 s.
    Private Const TB As Double = 0.05
    Private Const TC As Double = 0.15
    Private Const TD As Double = 1.0

    Private m_PeriodoProprio As Double
    Public WriteOnly Property PeriodoProprio() As Double
        Set(ByVal value As Double)
            m_PeriodoProprio = value
            Aggiorna(Me, EventArgs.Empty)
        End Set
    End Property
    ''' <summary>Vertical acceleration [m/s2] of the spectrum at PeriodoProprio.</summary>
    Public ReadOnly Property AccelerazioneSismicaV() As Double
        Get
            Return Spettro(m_PeriodoProprio) * g
        End Get
    End Property
    Public ReadOnly Property DescrizioneCarichi() As String
        Get
            Dim stringa As String = ""
            stringa += "Accelerazione orizzontale massima al sito  ag/g:" & Printing.ReportPrinter.FitString(AccelerazioneSuolo.Valore.ToString("0.000"), 6, 0) & vbCrLf
            stringa += "Fattore di amplificazione spettrale          F0:" & Printing.ReportPrinter.FitString(FattoreF0.Valore.ToString("0.00"), 6, 0) & vbCrLf
            stringa += "Coefficiente di amplificazione topografica   ST:" & Printing.ReportPrinter.FitString(ST().ToString("0.00"), 6, 0) & vbCrLf
            stringa += "Fattore di struttura (componente verticale)   q:" & Printing.ReportPrinter.FitString(FattoreStruttura.Valore.ToString("0.00"), 6, 0) & vbCrLf
            stringa += "Fattore di amplificazione verticale          Fv:" & Printing.ReportPrinter.FitString(Fv().ToString("0.00"), 6, 0)
            Return stringa
        End Get
    End Property

    Private Sub FORM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Printing.ReportPrinter.CenterTitle(Me)
        Aggiorna(sender, e)
    End Sub
    Private Sub ESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESCI.Click
        ' Close: a dialog shown with ShowDialog keeps its instance and values after Close
        Me.Close()
    End Sub
    Private Sub Aggiorna(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles AccelerazioneSuolo.TextChanged, FattoreF0.TextChanged, FattoreStruttura.TextChanged,
    Topografia1.CheckedChanged, Topografia2.CheckedChanged, Topografia3.CheckedChanged, Topografia4.CheckedChanged
        Periodo.Valore = m_PeriodoProprio
        FattoreFv.Valore = Fv()
        AccelerazioneVerticale.Valore = AccelerazioneSismicaV
    End Sub

    Private Function ST() As Double
        If Topografia4.Checked Then Return 1.4
        If Topografia2.Checked Or Topografia3.Checked Then Return 1.2
        Return 1.0
    End Function
    Private Function Fv() As Double
        Return 1.35 * FattoreF0.Valore * Math.Sqrt(AccelerazioneSuolo.Valore)
    End Function
    ''' <summary>
    ''' Vertical design spectrum in g: the elastic one with eta = 1/q. At T = 0 it gives ag S; from TB
    ''' to TC the plateau ag S Fv / q; then it falls as TC/T and, beyond TD, as TC TD/T^2.
    ''' </summary>
    Private Function Spettro(ByVal T As Double) As Double
        Dim S As Double = ST()
        Dim eta As Double = 1 / FattoreStruttura.Valore
        Dim plateau As Double = AccelerazioneSuolo.Valore * S * eta * Fv()
        If T < TB Then
            Return AccelerazioneSuolo.Valore * S * (eta * Fv() * T / TB + 1 - T / TB)
        ElseIf T < TC Then
            Return plateau
        ElseIf T < TD Then
            Return plateau * TC / T
        Else
            Return plateau * TC * TD / T ^ 2
        End If
    End Function
End Class
