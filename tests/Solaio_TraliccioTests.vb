Imports System.IO

''' <summary>
''' Solaio_Traliccio (Solai > Ferro Traliccio): a floor of lattice-girder joists and blocks, loaded by
''' its own weight and by the two load dialogs; shear and moments q l² / k, then the bars of the span
''' and of the supports tried in turn until the stresses are within the allowable ones.
''' </summary>
Public Class Solaio_TraliccioTests

    Private Shared Function Apri() As Solaio_Traliccio
        Dim f As New Solaio_Traliccio()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Types the net span and leaves the box, as the user does.
    Private Shared Sub Luce(ByVal f As Solaio_Traliccio, ByVal metri As Double)
        f.Lnetta.Valore = metri
        Lascia(f.Lnetta)
    End Sub

    <Fact>
    Public Sub IlSolaioDiPartenzaVieneProgettato()
        Dim f = Apri()
        Try
            ' Own weight at start: 0.76 * 14 + 5 * 25 + 2 * 14 * 12 * 0.25 = 219.64, to 220.
            Assert.Equal(220.0, f.CR1.Valore)
            Assert.Equal(100.0, f.CR2.Valore)
            Assert.Equal(200.0, f.CR3.Valore)
            Luce(f, 4.5)
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            ' Single joist every 50 cm: q = 520 * 0.5 = 260 daN/m on 1.05 * 4.5 = 4.725 m.
            Assert.Equal(614.25, f.S1.Valore, 6)
            Assert.Equal(241.86, f.S2.Valore, 6)
            Assert.Equal(241.86, f.S3.Valore, 6)
            Assert.Equal(580.47, f.S4.Valore, 6)
            ' The span takes one fi16 beside the lattice (0.39 + 2.01 cm²): its anchorage
            ' 16 * (614.25 / 2.4) / (40 * 1.5 * 6) = 11.4 cm is taken to 15 at each end.
            Assert.Equal(16.0, f.D1.Valore)
            Assert.Equal(4.8, f.L1.Valore, 6)
            Assert.Equal(14.0, f.D5.Valore)
            Assert.Equal(1.25, f.L5.Valore, 6)
            Assert.InRange(f.Tcm1.Valore, 1500.0, f.Tam1.Valore)
            Assert.InRange(f.TcTaglio.Valore, 0.1, f.Tataglio.Valore)
            Assert.True(f.Visualizza1.Checked)
            Assert.True(f.Lavagna.Visible)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IlTravettoDoppioPrendeInterasseNervaturaEAderenzaPropri()
        Dim f = Apri()
        Try
            Modali.Esegui(Sub()
                              f.Opzione2.PerformClick()
                              f.ClassCombo.SelectedItem = "P 38x20"
                              f.HeightCombo.SelectedItem = "4"
                              f.GradeCombo.SelectedItem = "350"
                              f.GradeSelector.SelectedItem = "FeB 44k"
                          End Sub)
            Luce(f, 5.2)
            ' Ribs 0.22 every 0.62 m: 100 + 0.3548 * 0.2 * 2500 + 0.6452 * 0.2 * 495 = 341.3, to 345.
            Assert.Equal(345.0, f.CR1.Valore)
            Assert.Equal(2600.0, f.Tas1.Valore)
            Assert.Equal(99.0, f.Tas2.Valore)
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            ' q = 645 * 0.62 = 399.9 daN/m on 5.46 m.
            Assert.Equal(1091.73, f.S1.Valore, 6)
            Assert.Equal(1192.17, f.S4.Valore, 6)
            Assert.Equal(10.0, f.D1.Valore)
            Assert.Equal(5.4, f.L1.Valore, 6)
            Assert.Equal(0.1, f.L8.Valore, 6)
            Assert.True(f.Visualizza1.Checked)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaLuceNullaELAltezzaSottoUnVenticinquesimoHannoIlLoroMessaggio()
        Dim f = Apri()
        Try
            Assert.False(f.cmdCalcola.Enabled)
            Assert.False(f.cmdSTAMPA.Enabled)
            Assert.Equal("[327388]", f.Nota.Text)
            ' 5 + 14 = 19 cm < 6 * 100 * 1.05 / 25 = 25.2 cm on a floor.
            Dim messaggi = Modali.Esegui(Sub() Luce(f, 6))
            Assert.Equal(1, messaggi.Count)
            Assert.StartsWith("[415626]", messaggi(0))
            Assert.True(f.cmdCalcola.Enabled)
            Assert.Equal("", f.Nota.Text)
            ' A roof is not held to it.
            f.Posizione2.PerformClick()
            Assert.Empty(Modali.Esegui(Sub() Luce(f, 6.5)))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SenzaArmaturaSufficienteOSenzaMonconiNonCiSonoRisultati()
        Dim f = Apri()
        Try
            f.Posizione2.PerformClick()
            f.ClassCombo.SelectedItem = "P 38x12"
            f.HeightCombo.SelectedItem = "4"
            Luce(f, 7)
            Dim messaggi = Modali.Esegui(Sub() f.cmdCalcola.PerformClick())
            ' No span layout keeps the stresses within the allowable ones.
            Assert.Equal(1, messaggi.Count)
            Assert.StartsWith("[417206]", messaggi(0))
            Assert.Contains("[417266]", messaggi(0))
            Assert.Equal(0.0, f.D1.Valore)
            Assert.True(f.Visualizza5.Checked)
            Luce(f, 4)
            f.DimensionSelector4.SelectedItem = "io"
            f.DimensionSelector5.SelectedItem = "io"
            messaggi = Modali.Esegui(Sub() f.cmdCalcola.PerformClick())
            Assert.Equal(1, messaggi.Count)
            Assert.Contains("[412050]", messaggi(0))
            Assert.Equal(0.0, f.S1.Valore)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IlDiametroSceltoSiUsaEOgniCambioAzzeraIRisultati()
        Dim f = Apri()
        Try
            Luce(f, 4.5)
            f.DimensionSelector1.SelectedItem = "fi12"
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            ' fi12 with the lattice (0.39 + 1.13 cm²) is too little alone: the second bottom bar comes in.
            Assert.Equal(12.0, f.D1.Valore)
            Assert.NotEqual(0.0, f.D2.Valore)
            f.MidspanCoeffCombo.SelectedIndex = 0
            Assert.Equal(0.0, f.S1.Valore)
            Assert.Equal(0.0, f.D1.Valore)
            Assert.True(f.Visualizza5.Checked)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ICarichiDeiDialoghiTornanoNellaFinestra()
        Dim f = Apri()
        Try
            Modali.Esegui(Sub() f.Button2.PerformClick(),
                          Sub(d)
                              Dim a = DirectCast(d, ELST_00_Carichi_Accidentali_OLD)
                              a.Opzione3.PerformClick()
                              a.ESCI.PerformClick()
                          End Sub)
            Assert.Equal(400.0, f.CR3.Valore)
            Modali.Esegui(Sub() f.Button1.PerformClick(),
                          Sub(d)
                              Dim p = DirectCast(d, CarichiPermanenti_TA)
                              p.SchedeSovraccarichi.SelectedTab = p.tabC
                              p.OpC1.PerformClick()
                              p.cdHMassetto.Text = "5"
                              p.cmdOK.PerformClick()
                          End Sub)
            ' The screed, 24 * 5 = 120, is added to the 100 the window presets.
            Assert.Equal(220.0, f.CR2.Valore, 6)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaRelazioneScriveOgniCalcoloEApreLEditor()
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "tral" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Dim vecchiaCartella As String = Formatting.NumberFormatter.directoryPgm
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorWP
        Dim vecchiaCorrente As String = Environment.CurrentDirectory
        Formatting.NumberFormatter.directoryPgm = cartella
        Formatting.NumberFormatter.EditorWP = "/bin/true"
        Environment.CurrentDirectory = cartella
        Dim f = Apri()
        Try
            Luce(f, 4.5)
            Assert.Empty(Modali.Esegui(Sub() f.cmdSTAMPA.PerformClick()))
            Dim testo As String = File.ReadAllText(Path.Combine(cartella, "[324802]"))
            Assert.StartsWith("[324826]", testo)
            Assert.Contains("[325494]1", testo)
            Assert.Contains("[325600]" & "4,5".PadLeft(13), testo)
            Assert.Contains("614,25", testo)
            Assert.Contains("[326464]Ferro", testo)
            ' A later run is appended under its own number.
            Assert.Empty(Modali.Esegui(Sub() f.cmdSTAMPA.PerformClick()))
            Assert.Contains("[325494]2", File.ReadAllText(Path.Combine(cartella, "[325470]")))
        Finally
            f.Close()
            Environment.CurrentDirectory = vecchiaCorrente
            Formatting.NumberFormatter.directoryPgm = vecchiaCartella
            Formatting.NumberFormatter.EditorWP = vecchioEditor
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Class
