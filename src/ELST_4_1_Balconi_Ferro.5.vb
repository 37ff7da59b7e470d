Partial Public NotInheritable Class ELST_4_1_Balconi_Ferro
    Inherits System.Windows.Forms.Form

#Region "Funzioni private"

#Region "Resistenze"

#Region "Muratura"

    Private Function CalculateSectionLoadA(ByVal sProfilo As String, ByVal sTipo_VE As String) As Double

        ' Dato un profilo ed un tipo di verifica restituisce la resistenza di calcolo
        ' sProfilo = Designazione del profilo considerato <String>
        ' sTipo_VE = Tipo di verifica eseguita <String>

        Dim sezione As SteelCatalog.SectionCatalog.ProfileSection = New SteelCatalog.SectionCatalog.ProfileSection
        sezione.SetDesignation(sProfilo)

        Dim dKsi As Double
        ' An unlisted verification type leaves dKsi at 0, so the resistance returned is 0.
        Select Case sTipo_VE
            Case StringheComuniInput.NTC_95
                dKsi = 23.5
            Case StringheComuniInput.NTC_02
                dKsi = 27.5
            Case StringheComuniInput.NTC_08
                dKsi = 35.5
        End Select

        ' E.g. radius 10 with NTC_08 gives 10 * 35.5 / 1.05 / 100 = 3.381.
        CalculateSectionLoadA = sezione.GetPlasticModulus() * dKsi / 1.05 / 100


    End Function

#End Region

#Region "Ferro"

    Private Function CalcolaKsi_Balc_Fe(ByVal sMat As String, ByVal sTipo As String) As Double

        Dim sezione As SteelCatalog.SectionCatalog.ProfileSection
        sezione = New SteelCatalog.SectionCatalog.ProfileSection
        sezione.SetDesignation(sMat)
        Dim dKsi As Double
        ' An unlisted type leaves dKsi at 0, so the result is 0.
        Select Case sTipo
            Case StringheComuniInput.NTC_95
                dKsi = 23.5
            Case StringheComuniInput.NTC_02
                dKsi = 27.5
            Case StringheComuniInput.NTC_08
                dKsi = 35.5
        End Select

        CalcolaKsi_Balc_Fe = sezione.GetShearArea() * dKsi / 1.5143620488227787

    End Function

#End Region

#End Region


#Region "Calcolo w frequenza"
    Private Function CalculateNaturalPeriod(ByVal q As Double, ByVal dRiferimento As Double) As Double
        ' funzione che calcola e restituisce il periodo di vibrazione della trave

        ' DI
        ' q = peso sulla trave in [Kg / m]

        '---------------------------------------------------------------------------------------------

        Dim coeffK As Double = InterpolateCoefficient(q * L.Valore, dRiferimento)
        Dim E_FERRO As Double    ' rigidezza della sezione
        Dim delta As Double      ' massa per unita' di lunghezza
        Dim w As Double          ' pulsazione

        Dim sezione As SteelCatalog.SectionCatalog.ProfileSection = New SteelCatalog.SectionCatalog.ProfileSection
        sezione.SetDesignation(cboPutrella.Text)
        E_FERRO = 21000 * sezione.GetInertia()
        ' Dividing by gravity turns weight per length into mass per length.
        delta = q / 100 / 980.6
        w = coeffK / (L.Valore * 100) ^ 2 * Math.Sqrt(E_FERRO / delta)


        ' The period is returned, not w.
        Return 2 * Math.PI / w
    End Function
    Private Function InterpolateCoefficient(ByVal dPeso As Double, ByVal dRiferimento As Double) As Double
        ' funzione per il calcolo di delta K(w)

        '--------------------------------------------------------------------------------------------

        Dim delta_kw_data() As Double
        Dim i As Integer
        Dim K_W() As Double
        Dim delta_kwdata As Double

        ' valori di delta e di k(w)
        delta_kw_data = New Double() {1, 0, 0.01, 0.1, 0.3, 0.5, 0.7, 0.9, 1, 1.5, 2, 3, 4, 5, 10, 20}
        ' Element 0 of both tables is padding, so the search and interpolation use indices 1 to
        ' 15.
        K_W = New Double() {1, 3.516, 3.43, 2.969, 2.359, 2.016, 1.788, 1.623, 1.558, 1.313, 1.158, 0.962, 0.841, 0.757, 0.542, 0.386}

        delta_kwdata = dRiferimento / dPeso

        If delta_kwdata = 0 Then Return 3.516

        i = 1
        ' Stops at the first i whose tabulated ratio is not below the computed one, or at 16.
        Do
            If Not (delta_kwdata > delta_kw_data(i)) Then
                Exit Do
            End If
            i = i + 1
        Loop While i < 16

        ' A negative ratio gives K_W(1), and any ratio above 20 gives K_W(15) without
        ' interpolating.
        Select Case i

            Case 1
                Return K_W(1)
            Case 16
                Return K_W(15)
        End Select

        ' Linear interpolation, e.g. a ratio of 0.4 gives i = 5: 2.359 - (2.359 - 2.016) * 0.1 /
        ' 0.2 = 2.1875.
        Return K_W(i - 1) - (K_W(i - 1) - K_W(i)) * (delta_kwdata - delta_kw_data(i - 1)) / (delta_kw_data(i) - delta_kw_data(i - 1))
    End Function
#End Region

#End Region

End Class
