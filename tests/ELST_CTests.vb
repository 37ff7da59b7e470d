''' <summary>ELST_C: sezione circolare in c.a. (piena o anulare) a tensioni ammissibili.</summary>
Public Class ELST_CTests

    ' sezione piena D 40, 3ø20 a 4 cm e 3ø20 a 36 cm, calcestruzzo 300 e FeB44k come all'avvio
    Private Shared Function Finestra(ByVal momento As Double, ByVal sforzo As Double) As ELST_C
        Dim f As New ELST_C()
        f.Show()
        f.GeometryBox1.Valore = 40
        f.Ferribox9.Testo = ""
        f.AD9.Valore = 0
        f.FerriBoxFirst.Testo = "3ø20"
        f.AD1.Valore = 4
        f.FerriBoxSecond.Testo = "3ø20"
        f.AD2.Valore = 36
        f.NumericBoxFirst.Valore = momento
        f.NumericBoxSecond.Valore = sforzo
        Return f
    End Function

    <Fact>
    Public Sub SezionePienaTuttaCompressa()
        ' M = 100 daNm (10000 daNcm), N = -100000: Ah = 1256.64 + 15·18.85 = 1539.38,
        ' Ih = π·40⁴/64 + 15·2·9.42·16² = 198046, σc = N/Ah ∓ M·20/Ih
        Dim f As ELST_C = Finestra(100, -100000)
        Try
            Dim messaggi As List(Of String) = Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            Assert.Empty(messaggi)
            Assert.False(f.GeometryBox2.Visible)
            Assert.False(f.NumericBoxFourth.Visible)
            Assert.Equal(-65.97, f.NumericBoxSeventh.Valore, 2)
            Assert.Equal(-63.95, f.NumericBoxEighth.Valore, 2)
            Assert.Equal(-986.54, f.NumericBoxNinth.Valore, 2)
            Assert.Equal(-962.3, f.NumericBoxTenth.Valore, 2)
            Assert.Equal(97.5, f.NumericBoxEleventh.Valore)
            Assert.Equal(68.25, f.NumericBoxTwelfth.Valore)
            Assert.Equal(2600.0, f.NumericBoxThirteenth.Valore)
            Assert.Equal("Verfica soddisfatta", f.HeaderLabel.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SezioneAnulareLeggeIlDiametroInterno()
        ' D 60, Di 40 scritto nella casella, 12ø12 (13,57 cm²) su 50, N -100000, M 0:
        ' σc = N / (π·(60² - 40²)/4 + 15·13.57) = -100000 / (1570.80 + 203.58) = -56.36;
        ' 13,57 è lo 0,86% dell'anello: si chiede l'armatura sotto l'1%
        Dim f As New ELST_C()
        f.Show()
        Try
            f.Option2.PerformClick()
            Assert.True(f.GeometryBox2.Visible)
            f.GeometryBox1.Valore = 60
            f.GeometryBox2.Valore = 40
            f.Ferribox9.Testo = "12ø12"
            f.AD9.Valore = 50
            f.NumericBoxFirst.Valore = 0
            f.NumericBoxSecond.Valore = -100000
            Dim messaggi As List(Of String) = Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            Assert.Contains(messaggi, Function(m) m.Contains("[425880]"))
            Assert.Equal(-56.36, f.NumericBoxSeventh.Valore, 2)
            Assert.Equal(-56.36, f.NumericBoxEighth.Valore, 2)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IlMomentoNegativoCapovolgeLaSezione()
        ' M -5000 daNm, N -10000: le tensioni di M +5000 capovolte. Sezione parzializzata con
        ' x = 16,42 dal lembo compresso, σf -800,13 e 1261,12
        Dim f As ELST_C = Finestra(-5000, -10000)
        Try
            Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            Assert.Equal(40 - 16.42, f.NumericBoxFourth.Valore, 1)
            Assert.Equal(-800.13, f.NumericBoxNinth.Valore, 1)
            Assert.Equal(1261.12, f.NumericBoxTenth.Valore, 1)
            ' solo l'armatura diffusa 12ø12 su 30, M -3000: σf -760,02 a 35 e 1376,39 a 5
            f.FerriBoxFirst.Testo = ""
            f.FerriBoxSecond.Testo = ""
            f.Ferribox9.Testo = "12ø12"
            f.AD9.Valore = 30
            f.NumericBoxFirst.Valore = -3000
            Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            Assert.Equal(-760.02, f.NumericBoxNinth.Valore, 1)
            Assert.Equal(1376.39, f.NumericBoxTenth.Valore, 1)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AnulareConIlForoTuttoNellaZonaCompressa()
        ' D 60, Di 20, 3ø20 a 5 e a 55, M 15000 daNm, N -100000: l'asse neutro a 46,89 lascia il
        ' foro (da 20 a 40) tutto compresso; l'equilibrio della sezione parzializzata dà
        ' σc -94,39, σf -1264,90 e 244,74
        Dim f As New ELST_C()
        f.Show()
        Try
            f.Option2.PerformClick()
            f.GeometryBox1.Valore = 60
            f.GeometryBox2.Valore = 20
            f.Ferribox9.Testo = ""
            f.AD9.Valore = 0
            f.FerriBoxFirst.Testo = "3ø20"
            f.AD1.Valore = 5
            f.FerriBoxSecond.Testo = "3ø20"
            f.AD2.Valore = 55
            f.NumericBoxFirst.Valore = 15000
            f.NumericBoxSecond.Valore = -100000
            Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            Assert.Equal(46.89, f.NumericBoxFourth.Valore, 1)
            Assert.Equal(-94.39, f.NumericBoxSeventh.Valore, 1)
            Assert.Equal(-1264.9, f.NumericBoxNinth.Valore, 1)
            Assert.Equal(244.74, f.NumericBoxTenth.Valore, 1)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EsitoSecondoLaTensioneSuperata()
        ' valori proposti: la sezione piena supera σc (97,5), quella anulare σf (2600)
        Dim f As New ELST_C()
        f.Show()
        Try
            Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            Assert.True(Math.Abs(f.NumericBoxSeventh.Valore) > 97.5)
            Assert.Equal("Verfica non soddisfatta per sezione parzializzata a momento positivo", f.HeaderLabel.Text)
            f.Option2.PerformClick()
            Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            Assert.True(f.NumericBoxTenth.Valore > 2600)
            Assert.Equal("Verfica non soddisfatta per sezione parzializzata a momento negativo", f.HeaderLabel.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TrazioneSempliceEFlessioneSenzaSforzoSiDisegnano()
        ' N 100000 di trazione su 6ø20 (18,85 cm²): σf 5305,16 e nessuna barra compressa, σf min 0
        Dim f As ELST_C = Finestra(0, 100000)
        Try
            Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            Assert.Equal(5305.16, f.NumericBoxTenth.Valore, 2)
            ' M 5000 daNm con N 0: flessione semplice, asse neutro e tensioni come con N 1
            f.NumericBoxFirst.Valore = 5000
            f.NumericBoxSecond.Valore = 0
            Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.Yes)
            Assert.Equal(13.12, f.NumericBoxFourth.Valore, 2)
            Assert.Equal(-65.17, f.NumericBoxSeventh.Valore, 2)
            Assert.Equal(1705.45, f.NumericBoxTenth.Valore, 2)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AzioniNulleEArmaturaScarsaFermanoIlCalcolo()
        Dim f As ELST_C = Finestra(0, 0)
        Try
            ' M e N nulli: errore 5.1, nessun risultato
            Dim messaggi As List(Of String) = Modali.Esegui(Sub() f.cmdCalcola.PerformClick())
            Assert.Single(messaggi)
            Assert.Contains("[415904]", messaggi(0))
            Assert.Equal("", f.HeaderLabel.Text)

            ' 4ø16 = 8,04 cm² su 1256,6 cm²: sotto l'1% chiesto fuori dai pilastri (No ferma il calcolo),
            ' sopra lo 0,3% dei pilastri
            f.FerriBoxFirst.Testo = "2ø16"
            f.FerriBoxSecond.Testo = "2ø16"
            f.NumericBoxFirst.Valore = 100
            f.NumericBoxSecond.Valore = -100000
            messaggi = Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.No)
            Assert.Single(messaggi)
            Assert.Contains("[425880]", messaggi(0))
            Assert.Equal(0.0, f.NumericBoxSeventh.Valore)
            f.Zona_Inferiore.Checked = True
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), risposta:=DialogResult.No))
            Assert.Equal("Verfica soddisfatta", f.HeaderLabel.Text)
        Finally
            f.Close()
        End Try
    End Sub

End Class
