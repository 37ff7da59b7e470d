''' <summary>ELST_T_TA (Balconi > Rettangolare Sezione In Ferro): tensioni ammissibili su una sezione armata.</summary>
Public Class ELST_T_TATests

    Private Shared Function Apri() As ELST_T_TA
        Dim f As New ELST_T_TA()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' sezione rettangolare 30 x 60 con 2ø20 a 4 cm e 2ø20 a 56 cm dal lembo inferiore
    Private Shared Sub Rettangolo(ByVal f As ELST_T_TA, ByVal momento As Double, ByVal normale As Double)
        f.OptionA.PerformClick()
        f.NoZoneOption.PerformClick()
        f.GeometryBox2.Valore = 30
        f.GeometryBox4.Valore = 60
        f.InputBox1.Valore = momento
        f.InputBox2.Valore = normale
        f.Ferribox1.Testo = "2ø20" : f.AD1.Valore = 4
        f.Ferribox4.Testo = "2ø20" : f.AD4.Valore = 56
    End Sub

    Private Shared Function Calcola(ByVal f As ELST_T_TA, ByVal risposta As DialogResult) As List(Of String)
        Return Modali.Esegui(Sub() f.cmdCalcola.PerformClick(), Nothing, risposta)
    End Function

    ' colore di fondo della lavagna ridisegnata: grigio senza errori, giallo con un errore
    Private Shared Function Fondo(ByVal f As ELST_T_TA) As Integer
        Using b As New Bitmap(f.Lavagna.Width, f.Lavagna.Height)
            f.Lavagna.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
            Return b.GetPixel(b.Width - 10, b.Height - 10).ToArgb()
        End Using
    End Function

    <Fact>
    Public Sub CompressioneSempliceSuSezioneRettangolare()
        Dim f As ELST_T_TA = Apri()
        Try
            Rettangolo(f, 0, -10000)
            Calcola(f, DialogResult.Yes)
            ' sezione tutta reagente: sigma = N / (b h + n As), n = 15, As = 4 ø20
            Dim sigma As Double = -10000 / (30 * 60 + 15 * 4 * Math.PI)
            Assert.Equal(sigma, f.InputBox7.Valore, 6)
            Assert.Equal(sigma, f.InputBox8.Valore, 6)
            Assert.Equal(sigma, f.InputBox6.Valore, 6)
            Assert.Equal(15 * sigma, f.InputBox9.Valore, 6)
            Assert.False(f.InputBox4.Visible)
            ' C28: Val("C28") = 0, 60 + (0 - 150) / 4 = 22.5; compressione semplice 0.7 * 22.5
            Assert.Equal(22.5, f.InputBox11.Valore)
            Assert.Equal(15.75, f.InputBox12.Valore)
            Assert.Equal(StringTable.StringTable.GetString(156226), f.SubtitleLabel.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IlVerdettoSegueLeTensioniDelCalcestruzzo()
        Dim f As ELST_T_TA = Apri()
        Try
            ' -40000: media 20.1 oltre 0.7 Fcd = 15.75, bordi entro 22.5
            Rettangolo(f, 0, -40000)
            Calcola(f, DialogResult.Yes)
            Assert.Equal(StringTable.StringTable.GetString(156225), f.SubtitleLabel.Text)
            ' -50000: bordi a 25.1 oltre Fcd = 22.5
            f.InputBox2.Valore = -50000
            Calcola(f, DialogResult.Yes)
            Assert.Equal(StringTable.StringTable.GetString(156222), f.SubtitleLabel.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TrazioneSempliceVerificaIlFerroScelto()
        Dim f As ELST_T_TA = Apri()
        Try
            Rettangolo(f, 0, 30000)
            f.cboTipoDiFerro.SelectedItem = "Fe-430"
            Assert.Empty(Calcola(f, DialogResult.Yes))
            ' reagiscono le sole barre: sigma = N / As = 30000 / 4 pi oltre Fyd = 1900
            Assert.Equal(1900.0, f.InputBox13.Valore)
            Assert.Equal(30000 / (4 * Math.PI), f.InputBox9.Valore, 6)
            Assert.Equal(0.0, f.InputBox7.Valore)
            Assert.Equal(StringTable.StringTable.GetString(156224), f.SubtitleLabel.Text)
            ' un altro calcestruzzo azzera i risultati
            f.cboTipoDiCls.SelectedIndex = 2
            Assert.Equal(0.0, f.InputBox9.Valore)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub OgniTipoDiSezioneHaLeSueMisure()
        Dim f As ELST_T_TA = Apri()
        Try
            f.OptionB.PerformClick()
            Assert.True(f.GeometryBox5.Visible)
            Assert.False(f.GeometryBox3.Visible)
            f.OptionC.PerformClick()
            Assert.True(f.FirstNumeric.Visible)
            Assert.False(f.GeometryBox1.Visible)
            f.OptionA.PerformClick()
            Assert.False(f.GeometryBox1.Visible)
            ' il tipo generico torna con i suoi valori e le sue sei misure
            f.OptionD.PerformClick()
            Assert.True(f.GeometryBox1.Visible)
            Assert.Equal(70.0, f.GeometryBox1.Valore)
            f.Ferribox4.Testo = "4ø16"
            Calcola(f, DialogResult.Yes)
            ' misura minima 20 < 25: 0.7 * 22.5 * (1 - 0.03 * 5) = 13.3875
            Assert.Equal(13.39, f.InputBox12.Valore)
            Assert.NotEqual(0.0, f.InputBox7.Valore)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub GliErroriDiIngressoFermanoIlCalcolo()
        Dim f As ELST_T_TA = Apri()
        Try
            ' momento e sforzo normale nulli: il messaggio, nessun calcolo
            Rettangolo(f, 0, 0)
            Dim messaggi As List(Of String) = Calcola(f, DialogResult.OK)
            Assert.Single(messaggi)
            Assert.Contains(StringTable.StringTable.GetString(419146), messaggi(0))
            Assert.Equal(0.0, f.InputBox11.Valore)
            ' la domanda sull'armatura minima a compressione, risposta No, abbandona la verifica
            f.InputBox2.Valore = -10000
            Assert.Single(Calcola(f, DialogResult.No))
            Assert.Equal(0.0, f.InputBox11.Valore)
            ' altezza nulla: il solutore rifiuta la geometria
            f.InputBox2.Valore = 10000
            f.GeometryBox4.Valore = 0
            messaggi = Calcola(f, DialogResult.Yes)
            Assert.Equal(2, messaggi.Count)
            Assert.Contains(StringTable.StringTable.GetString(419146), messaggi(1))
            Assert.Equal(0.0, f.InputBox9.Valore)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IlSoloMomentoSiCalcolaComeFlessioneSemplice()
        Dim f As ELST_T_TA = Apri()
        Try
            ' M 1000 con N 0 (il valore di partenza): le tensioni di N 1, non tutte nulle, e la lavagna si disegna
            Rettangolo(f, 1000, 0)
            Calcola(f, DialogResult.Yes)
            Assert.Equal(-6.95, f.InputBox7.Valore, 2)
            Assert.Equal(-74.75, f.InputBox9.Valore, 2)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaLavagnaRidisegnataMostraIlVerdettoDellArmaturaTesa()
        Dim f As ELST_T_TA = Apri()
        Try
            ' sforzo normale 1: conta l'armatura tesa sotto l'asse neutro, 2ø12 = 2.26 < 0.0015 * 1800
            Rettangolo(f, 1000, 1)
            f.Ferribox4.Testo = "2ø12"
            f.cboTipoDiFerro.SelectedItem = "Fe-430"
            Calcola(f, DialogResult.Yes)
            Assert.Equal(Color.LightGoldenrodYellow.ToArgb(), Fondo(f))
            ' il verdetto 16 non mostra il sottotitolo della verifica superata
            Assert.Equal(StringTable.StringTable.GetString(156224), f.SubtitleLabel.Text)
            ' senza momento la sezione è tutta tesa: contano anche i 2ø20 in alto
            f.InputBox1.Valore = 0
            Calcola(f, DialogResult.Yes)
            Assert.Equal(Color.Gainsboro.ToArgb(), Fondo(f))
        Finally
            f.Close()
        End Try
    End Sub

End Class
