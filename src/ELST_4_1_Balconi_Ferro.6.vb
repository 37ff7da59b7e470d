Partial Public NotInheritable Class ELST_4_1_Balconi_Ferro
    Inherits System.Windows.Forms.Form

#Region "Controlli sotto i nomi con cui il codice li legge"

    ' geometria: sbalzo del balcone e interasse dei profilati (m)
    Private Function OverhangBox() As BoxN.BoxN
        Return BoxGeometria
    End Function
    Private Function L() As BoxN.BoxN
        Return BoxGeometria
    End Function
    Private Function JoistSpacingBox() As BoxN.BoxN
        Return BoxPutrella
    End Function
    Private Function ResultsTabControl() As TabControl
        Return TabControl2
    End Function

    ' permanenti: peso del profilato, carico lungo il profilato, carico in punta, carichi per mq
    ' (struttura di ripartizione, riempimento, pavimento, altri) e coefficiente di G2
    Private Function BeamWeightBox() As BoxN.BoxN
        Return Box01
    End Function
    Private Function LineLoadBox() As BoxN.BoxN
        Return Box02
    End Function
    Private Function TipPermanentLoadBox() As BoxN.BoxN
        Return Box03
    End Function
    Private Function DistributionStructureBox() As BoxN.BoxN
        Return Box04
    End Function
    Private Function FillBox() As BoxN.BoxN
        Return Box05
    End Function
    Private Function FloorFinishBox() As BoxN.BoxN
        Return Box06
    End Function
    Private Function OtherPermanentBox() As BoxN.BoxN
        Return Box07
    End Function
    Private Function PermanentFactorBox() As BoxN.BoxN
        Return BoxCoeffSicurezza
    End Function

    ' azioni ambientali: neve (per mq) e accelerazione sismica verticale
    Private Function SnowLoadBox() As BoxN.BoxN
        Return Box1
    End Function
    Private Function SeismicAccelerationBox() As BoxN.BoxN
        Return Box12
    End Function

    ' variabili con i loro psi0, psi1, psi2: lungo il profilato (per m), parapetto (carico e
    ' coppia per m di bordo), accidentale e altro variabile (per mq)
    Private Function VariableLineLoadBox() As BoxN.BoxN
        Return Box18
    End Function
    Private Function LineLoadPsi0Box() As BoxN.BoxN
        Return BoxCoeffA1
    End Function
    Private Function LineLoadPsi1Box() As BoxN.BoxN
        Return BoxCoeffA2
    End Function
    Private Function LineLoadPsi2Box() As BoxN.BoxN
        Return BoxCoeffA3
    End Function
    Private Function ParapetLoadBox() As BoxN.BoxN
        Return BoxCE1
    End Function
    Private Function ParapetMomentBox() As BoxN.BoxN
        Return BoxCE2
    End Function
    Private Function ParapetPsi0Box() As BoxN.BoxN
        Return BoxCoeffB1
    End Function
    Private Function ParapetPsi1Box() As BoxN.BoxN
        Return BoxCoeffB2
    End Function
    Private Function ParapetPsi2Box() As BoxN.BoxN
        Return BoxCoeffB3
    End Function
    Private Function LiveLoadBox() As BoxN.BoxN
        Return Box10
    End Function
    Private Function OtherVariableLoadBox() As BoxN.BoxN
        Return Box6
    End Function
    Private Function OtherPsi0Box() As BoxN.BoxN
        Return BoxCoeffC1
    End Function
    Private Function OtherPsi1Box() As BoxN.BoxN
        Return BoxCoeffC2
    End Function
    Private Function OtherPsi2Box() As BoxN.BoxN
        Return BoxCoeffC3
    End Function

    ' risultati: momento e taglio all'incastro (riga sR1, riga sR2) con i resistenti accanto,
    ' frecce quasi permanente e frequente con le ammissibili accanto, esiti in fondo ai riquadri
    Private Function MomentResultBox() As BoxN.BoxN
        Return BoxCalcolato1
    End Function
    Private Function ShearResultBox() As BoxN.BoxN
        Return BoxCalcolato2
    End Function
    Private Function QuasiPermanentDeflectionBox() As BoxN.BoxN
        Return BoxCalcolatoD1
    End Function
    Private Function FrequentDeflectionBox() As BoxN.BoxN
        Return BoxCalcolatoD2
    End Function
    Private Function FirstRangeValueA() As BoxN.BoxN
        Return BoxCalcolato1
    End Function
    Private Function FirstRangeLimitA() As BoxN.BoxN
        Return BoxAmmesso1
    End Function
    Private Function FirstRangeValueB() As BoxN.BoxN
        Return BoxCalcolato2
    End Function
    Private Function FirstRangeLimitB() As BoxN.BoxN
        Return BoxAmmesso2
    End Function
    Private Function FirstRangeStatus() As Label
        Return LabelNota2
    End Function
    Private Function SecondRangeValueA() As BoxN.BoxN
        Return BoxCalcolatoD1
    End Function
    Private Function SecondRangeLimitA() As BoxN.BoxN
        Return BoxAmmessoD1
    End Function
    Private Function SecondRangeValueB() As BoxN.BoxN
        Return BoxCalcolatoD2
    End Function
    Private Function SecondRangeLimitB() As BoxN.BoxN
        Return BoxAmmessoD2
    End Function
    Private Function SecondRangeStatus() As Label
        Return LabelNota1
    End Function

    ' le azioni variabili 1..5 delle combinazioni (neve, lungo il profilato, parapetto,
    ' accidentale, altro) come le legge la tabella della relazione
    Private Function FirstItemBox() As BoxN.BoxN
        Return Box1
    End Function
    Private Function SecondItemBox() As BoxN.BoxN
        Return Box18
    End Function
    Private Function ThirdItemBoxA() As BoxN.BoxN
        Return BoxCE1
    End Function
    Private Function ThirdItemBoxB() As BoxN.BoxN
        Return BoxCE2
    End Function
    Private Function FourthItemBox() As BoxN.BoxN
        Return Box10
    End Function
    Private Function FifthItemBox() As BoxN.BoxN
        Return Box6
    End Function

    ' le stesse caselle come le legge la relazione dei carichi: i permanenti G2 nel loro ordine,
    ' sbalzo e interasse (per cui si moltiplicano i carichi per mq), neve, sisma, variabili
    Private Function qDLsx() As BoxN.BoxN
        Return Box02
    End Function
    Private Function qDLdx() As BoxN.BoxN
        Return Box03
    End Function
    Private Function qPLsx() As BoxN.BoxN
        Return Box04
    End Function
    Private Function QpAcc() As BoxN.BoxN
        Return Box05
    End Function
    Private Function QpAccPort() As BoxN.BoxN
        Return Box06
    End Function
    Private Function QpTamp() As BoxN.BoxN
        Return Box07
    End Function
    Private Function bLUNbalcone() As BoxN.BoxN
        Return BoxGeometria
    End Function
    Private Function bLUNinteras() As BoxN.BoxN
        Return BoxPutrella
    End Function
    Private Function coeffCombinazione() As BoxN.BoxN
        Return BoxPutrella
    End Function
    Private Function qneve() As BoxN.BoxN
        Return Box1
    End Function
    Private Function qSisma() As BoxN.BoxN
        Return Box12
    End Function
    Private Function qPuntuale() As BoxN.BoxN
        Return Box18
    End Function
    Private Function bLUNpuntuale() As BoxN.BoxN
        Return BoxGeometria
    End Function
    Private Function qPermEstremoDx() As BoxN.BoxN
        Return BoxCE1
    End Function
    Private Function qAccEstremoDx() As BoxN.BoxN
        Return BoxCE2
    End Function
    Private Function bLUNestremoDx() As BoxN.BoxN
        Return BoxGeometria
    End Function
    Private Function qAccidentale() As BoxN.BoxN
        Return Box10
    End Function
    Private Function qVariabile() As BoxN.BoxN
        Return Box6
    End Function
    Private Function bLUNvariabile() As BoxN.BoxN
        Return BoxGeometria
    End Function

#End Region

#Region "Eventi"

    Private Sub ELST_4_1_Balconi_Ferro_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' la selezione del profilato e dell'acciaio riempie peso proprio e resistenze
        cboTipoDiFerro.SelectedIndex = 0
        cboPutrella.SelectedIndex = 0
        UpdateButtonState()
    End Sub

    ''' <summary>Peso del profilato e resistenze di progetto a flessione e a taglio.</summary>
    Private Sub cboPutrella_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboPutrella.SelectedIndexChanged, cboTipoDiFerro.SelectedIndexChanged
        Dim profilo As New SteelCatalog.SectionCatalog.ProfileSection
        profilo.SetDesignation(cboPutrella.Text)
        BeamWeightBox().Valore = profilo.Peso
        FirstRangeLimitA().Valore = CalculateSectionLoadA(cboPutrella.Text, cboTipoDiFerro.Text)
        FirstRangeLimitB().Valore = CalcolaKsi_Balc_Fe(cboPutrella.Text, cboTipoDiFerro.Text)
    End Sub

    ''' <summary>Frecce ammissibili dello sbalzo (cm), sulla luce doppia: 2 L / 250 e 2 L / 300.</summary>
    Private Sub BoxGeometria_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BoxGeometria.TextChanged, BoxPutrella.TextChanged
        SecondRangeLimitA().Valore = 2 * OverhangBox().Valore * 100 / 250
        SecondRangeLimitB().Valore = 2 * OverhangBox().Valore * 100 / 300
        UpdateButtonState()
    End Sub

    Private Sub CALCOLARE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CALCOLARE.Click
        CalculateLoads()
    End Sub

    Private Sub STAMPARE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles STAMPARE.Click
        If CalculateLoads() Then PrintReport()
    End Sub

    Private Sub UscirButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UscirButton.Click
        ' le finestre dei carichi restano vive tra un'apertura e l'altra (tengono le scelte): si liberano con questa
        _structuralDistributionLoad.Dispose()
        _finishLoad.Dispose()
        _fillLoad.Dispose()
        _accidentalLoad.Dispose()
        _firstEndLoads.Dispose()
        _rightEndLoad.Dispose()
        _snowLoads.Dispose()
        _seismicLoad.Dispose()
        Me.Close()
    End Sub

#End Region

#Region "Carichi"

    Private Sub btnScelta03_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnScelta03.Click
        _firstEndLoads.Permanente = True
        _firstEndLoads.NuoveNorme = True
        _firstEndLoads.ShowDialog()
        TipPermanentLoadBox().Valore = _firstEndLoads.Carico
    End Sub

    Private Sub btnScelta04_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnScelta04.Click
        _structuralDistributionLoad.ShowDialog()
        DistributionStructureBox().Valore = _structuralDistributionLoad.Carico
    End Sub

    Private Sub btnScelta05_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnScelta05.Click
        _fillLoad.NuoveNorme = True
        _fillLoad.Interasse = JoistSpacingBox().Valore
        _fillLoad.PutrellaUsata = cboPutrella.Text
        _fillLoad.ShowDialog()
        FillBox().Valore = _fillLoad.Carico
    End Sub

    Private Sub btnScelta06_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnScelta06.Click
        _finishLoad.ShowDialog()
        FloorFinishBox().Valore = _finishLoad.Carico
    End Sub

    Private Sub btnSceltaCE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSceltaCE.Click
        _rightEndLoad.Permanente = False
        _rightEndLoad.NuoveNorme = True
        _rightEndLoad.ShowDialog()
        ParapetLoadBox().Valore = _rightEndLoad.Carico
        ParapetMomentBox().Valore = _rightEndLoad.Coppia
    End Sub

    Private Sub btnScelta10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnScelta10.Click
        _accidentalLoad.ShowDialog()
        LiveLoadBox().Valore = _accidentalLoad.carico
    End Sub

    Private Sub btnOpzione2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpzione2.Click
        _snowLoads.ShowDialog()
        SnowLoadBox().Valore = _snowLoads.Carico
    End Sub

    Private Sub btnOpzione1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpzione1.Click
        ' l'accelerazione si rilegge al periodo proprio dell'ultimo calcolo (CalculateLoads)
        _seismicLoad.ShowDialog()
        SeismicAccelerationBox().Valore = _seismicLoad.AccelerazioneSismicaV
    End Sub

#End Region

End Class

''' <summary>
''' Nomi degli acciai offerti da cboTipoDiFerro, nell'ordine delle sue voci: le resistenze
''' (CalculateSectionLoadA, CalcolaKsi_Balc_Fe) li confrontano con il testo scelto.
''' </summary>
Friend Module StringheComuniInput
    Public ReadOnly NTC_95 As String = StringTable.StringTable.GetString(223776)
    Public ReadOnly NTC_02 As String = StringTable.StringTable.GetString(223792)
    Public ReadOnly NTC_08 As String = StringTable.StringTable.GetString(223808)
End Module
