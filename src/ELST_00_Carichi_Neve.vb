''' <summary>
''' Dialog that computes snow loads from the selected zone option, the altitude, the exposure
''' choice, the thermal coefficient, the roof pitch and the return period. calcolaNeve(True) gives
''' the ground load alone, which Aggiorna shows live as the inputs change. calcolaNeve(False)
''' multiplies that ground load by the shape, exposure, thermal and return-period factors to give
''' the Carico value. The PSI properties switch their coefficients at 1000 m of altitude, and
''' stampaStringe builds the report text.
''' </summary>
Public NotInheritable Class ELST_00_Carichi_Neve

    ReadOnly Property Carico() As Double
        Get
            Return calcolaNeve(False)
        End Get
    End Property
    ReadOnly Property DescrizioneCarichi() As String
        Get
            Return stampaStringe()
        End Get
    End Property
    ''' <summary>
    ''' The three PSI coefficients use 1000 m as an inclusive threshold, so an altitude of exactly
    ''' 1000 still takes the lower values.
    ''' </summary>
    ReadOnly Property PSI_0() As Double
        Get
            If Altezzaslm.Valore <= 1000 Then
                Return 0.5
            Else
                Return 0.7
            End If
        End Get
    End Property
    ReadOnly Property PSI_1() As Double
        Get
            If Altezzaslm.Valore <= 1000 Then
                Return 0.2
            Else
                Return 0.5
            End If

        End Get
    End Property
    ReadOnly Property PSI_2() As Double
        Get
            If Altezzaslm.Valore <= 1000 Then
                Return 0.0
            Else
                Return 0.2
            End If
        End Get
    End Property


    ''' <summary>
    ''' Counts Load events, so the default exposure and zone are set only on the first showing and
    ''' later showings keep the user's choices.
    ''' </summary>
    Dim volte As Integer
    Private Sub Carico_Neve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Printing.ReportPrinter.CenterTitle(Me, 5.1)
        volte += 1
        If volte = 1 Then
            cbEsposizione.SelectedIndex = 1
            Zona0.Checked = True
        End If
    End Sub
    Private Sub ESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESCI.Click
        ' Close: a dialog shown with ShowDialog keeps its instance and values after Close
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the zone options and the altitude feed the ground load, so only their changes refresh
    ''' the displayed value.
    ''' </summary>
    Private Sub Aggiorna(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Zona0.CheckedChanged, Zona1m.CheckedChanged, Zona2.CheckedChanged, Zona3.CheckedChanged, Altezzaslm.TextChanged _
        , Zona1a.CheckedChanged
        CaricoNeveSuolo.Valore = calcolaNeve(True)
    End Sub

    ''' <summary>
    ''' With scrivi True the ground load is returned. With False it is scaled by the other factors.
    ''' If no zone option is checked, caricoSuolo stays 0.
    ''' </summary>
    Private Function calcolaNeve(ByVal scrivi As Boolean) As Double
        If Zona0.Checked Then Return 0
        Dim caricoSuolo As Double

        If Zona1a.Checked Then
            ' Each zone grows quadratically with altitude above a floor. For example, Zona1a at
            ' 200 m gives 1.39 × 1.0755 ≈ 1.495, which is raised to 1.5.
            caricoSuolo = 1.39 * (1 + (Altezzaslm.Valore / 728) ^ 2)
            If caricoSuolo < 1.5 Then caricoSuolo = 1.5
        End If
        If Zona1m.Checked Then
            caricoSuolo = 1.35 * (1 + (Altezzaslm.Valore / 602) ^ 2)
            If caricoSuolo < 1.5 Then caricoSuolo = 1.5
        End If
        If Zona2.Checked Then
            ' For example, Zona2 at 500 m gives 0.85 × (1 + 1.0805) ≈ 1.77.
            caricoSuolo = 0.85 * (1 + (Altezzaslm.Valore / 481) ^ 2)
            If caricoSuolo < 1.0 Then caricoSuolo = 1.0
        End If
        If Zona3.Checked Then
            caricoSuolo = 0.51 * (1 + (Altezzaslm.Valore / 481) ^ 2)
            If caricoSuolo < 0.6 Then caricoSuolo = 0.6
        End If

        If scrivi Then Return caricoSuolo

        Dim valoreEsposizione As Double

        ' The exposure coefficient is read from the first four characters of the combo text. An
        ' empty selection makes the whole load 0.
        If cbEsposizione.Text = "" Then
            valoreEsposizione = 0
        Else
            valoreEsposizione = CDbl(cbEsposizione.Text.Substring(0, 4))
        End If

        Return coefficienteForma(AngoloFalda.Valore) * valoreEsposizione * cTermico.Valore * tKn(PeriodoRitorno.Valore) * caricoSuolo
    End Function
    Private Function stampaStringe() As String
        Dim stringa As String = ""
        ' When Zona0 is checked, the report is an empty string.
        If Not Zona0.Checked Then
            If Zona1a.Checked Then stringa += "Esposizione- ALTA " & New String(" "c, 26) & ": " & Zona1a.Text
            If Zona1m.Checked Then stringa += "Esposizione- BASSA " & New String(" "c, 26) & ": " & Zona1m.Text
            If Zona2.Checked Then stringa += "Esposizione- MEDIA " & New String(" "c, 26) & ": " & Zona2.Text
            If Zona3.Checked Then stringa += "Esposizione- BASSA " & New String(" "c, 26) & ": " & Zona3.Text

            stringa += vbCrLf
            stringa += "ALTITUDINE altezza slm             z      [m]:" & Printing.ReportPrinter.FitString(Altezzaslm.Valore.ToString("0.00"), 6, 0) & vbCrLf
            stringa += "Esposizione                    - zona:  " & cbEsposizione.Text & vbCrLf
            stringa += "Fattore termico da tabella 5  m:   " & Printing.ReportPrinter.FitString(cTermico.Valore.ToString("0.00"), 6, 0) & vbCrLf
            stringa += "Angolo falda                  °:  " & Printing.ReportPrinter.FitString(AngoloFalda.Valore.ToString("0.00"), 6, 0) & vbCrLf
            stringa += "Carico NEVE sul suolo qk [kN/mq]:" & Printing.ReportPrinter.FitString(calcolaNeve(True).ToString("0.00"), 6, 0) & vbCrLf
            stringa += "Coeff. per periodo di ritorno T  :" & Printing.ReportPrinter.FitString(PeriodoRitorno.Valore.ToString("0.00"), 6, 0)
        End If
        Return stringa
    End Function
    'ROUTS UTILI
    Private Function tKn(ByVal T As Double) As Double
        ' For T = 50, -ln(0.98) ≈ 0.0202 and its log is about -3.90, which gives 0.273 × 2.95 /
        ' 0.80561 ≈ 1.0. T must exceed 1 for the inner logarithm to be defined.
        Return 0.273 * (1 - 0.5 * Math.Log(-Math.Log(1 - 1 / T))) / 0.80561
    End Function
    Private Function coefficienteForma(ByVal angolo As Double) As Double
        Dim risultato = 0.0
        ' The coefficient is 0.8 up to 30°, falls linearly to 0 at 60°, and stays 0 beyond that.
        ' For example, 45° gives 0.8 × 15 / 30 = 0.4.
        If angolo <= 30 Then
            risultato = 0.8
        ElseIf angolo >= 60 Then
            risultato = 0.0
        Else
            risultato = 0.8 * (60 - angolo) / 30 '30 sta per 60-30
        End If
        Return risultato
    End Function

    ' Accessor of the windows that open this dialog: the option of the zone without snow load.
    Public Function GetZone0Option() As Opzione.opzione
        Return Zona0
    End Function

End Class
