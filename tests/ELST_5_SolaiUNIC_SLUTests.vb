Imports System.IO
Imports System.Reflection

''' <summary>
''' ELST_5_SolaiUNIC_SLU (Solai > Ferro Solaio Unidirezionale > Solaio di P.C.A. Stato limite
''' Ultimo): trave continua, momenti sugli appoggi per combinazione, relazione [338282].
''' All'avvio 3 campate (4, 5, 6 m), appoggi di 30 cm, sbalzi di 1,5 e 2 m.
''' </summary>
Public Class ELST_5_SolaiUNIC_SLUTests

    Private Shared Function Apri() As ELST_5_SolaiUNIC_SLU
        Dim f As New ELST_5_SolaiUNIC_SLU()
        f.Show()
        Return f
    End Function

    Private Shared Function Campo(ByVal f As ELST_5_SolaiUNIC_SLU, ByVal nome As String) As Object
        Return GetType(ELST_5_SolaiUNIC_SLU).GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ' carichi di superficie G1 3, G2 1, aleatori 0,5, variabili 2; senza sbalzi
    Private Shared Sub Carichi(ByVal f As ELST_5_SolaiUNIC_SLU)
        f.fourteenthNumericBox.Valore = 3
        f.thirteenthNumericBox.Valore = 1
        f.eleventhNumericBox.Valore = 0.5
        f.twelfthNumericBox.Valore = 2
        f.lengthSsBox.Valore = 0
        f.lengthSdBox.Valore = 0
    End Sub

    ''' <summary>Esegue il calcolo in una cartella di prova, con un editor che non apre finestre.</summary>
    Private Shared Function Calcola(ByVal f As ELST_5_SolaiUNIC_SLU, ByVal cartella As String) As List(Of String)
        Dim vecchiaCartella As String = Environment.CurrentDirectory
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorASCII
        Directory.CreateDirectory(cartella)
        Environment.CurrentDirectory = cartella
        Formatting.NumberFormatter.EditorASCII = "/bin/true"
        Try
            Return Modali.Esegui(Sub() f.cmdCalcola.PerformClick())
        Finally
            Environment.CurrentDirectory = vecchiaCartella
            Formatting.NumberFormatter.EditorASCII = vecchioEditor
        End Try
    End Function

    <Fact>
    Public Sub DueCampateDannoIMomentiSugliAppoggiELaRelazione()
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "solaiunic_" & Guid.NewGuid().ToString("N"))
        Dim f = Apri()
        Try
            Assert.Equal(3.0, f.spanCountBox.Valore)
            Assert.True(f.cmdCalcola.Enabled)
            f.spanCountBox.Valore = 2
            f.fifthNumericBox.Valore = 4
            f.ninthNumericBox.Valore = 4
            Carichi(f)
            Assert.Empty(Calcola(f, cartella))
            ' campata 1: G 3+1+1, Q 0,5+2+1, concentrati 1 e 1; campata 2: G 6, Q 4,5, concentrati 2 e 2
            ' appoggio centrale: ripartito 1 su una campata -L^2/16 = -1, concentrato in mezzeria -3L/32
            Dim slu = DirectCast(Campo(f, "_ultimateSupportMoments"), Double(,))
            Dim sle = DirectCast(Campo(f, "_serviceSupportMoments"), Double(,))
            ' combinazione 1 (prima campata caricata): -(12,25 + 0,9·6) - 0,375·(2,9 + 0,9·2)
            Assert.Equal(-19.4125, slu(1, 0), 9)
            ' combinazione 3 (entrambe caricate): -(12,25 + 15,15) - 0,375·(2,9 + 5,8)
            Assert.Equal(-30.6625, slu(1, 2), 9)
            Assert.Equal(-21.25, sle(1, 2), 9)
            Assert.Equal(0.0, slu(0, 2), 9)
            Assert.Equal(0.0, slu(2, 2), 9)
            Dim relazione As String = File.ReadAllText(Path.Combine(cartella, "[338282]"))
            Assert.StartsWith("[338312]", relazione)
            Assert.Contains("[338876]", relazione)
            Assert.Contains("[339014]", relazione)   ' zona sismica Si, come all'avvio
            ' casi unitari: momento sull'appoggio centrale -1 e reazioni 1,75 / 2,25 della campata 1
            Assert.Contains((-1.0).ToString("N3"), relazione)
            Assert.Contains((1.75).ToString("N3") & "   " & (2.25).ToString("N3"), relazione)
            Assert.Contains((-21.25).ToString("N3"), relazione)
            ' il secondo calcolo si accoda sotto l'altro nome
            Assert.Empty(Calcola(f, cartella))
            Assert.True(File.Exists(Path.Combine(cartella, "[338460]")))
        Finally
            f.Close()
            If Directory.Exists(cartella) Then Directory.Delete(cartella, True)
        End Try
    End Sub

    <Fact>
    Public Sub SbalzoEIncastroAgliEstremi()
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "solaiunic_" & Guid.NewGuid().ToString("N"))
        Dim f = Apri()
        Try
            f.spanCountBox.Valore = 1
            f.fifthNumericBox.Valore = 6
            Carichi(f)
            f.eleventhNumericBox.Valore = 0
            f.carF1Box.Valore = 0 : f.carV1Box.Valore = 0 : f.cacF1Box.Valore = 0 : f.cacV1Box.Valore = 0
            ' sbalzo sinistro 1,5 m: peso 2, permanente 1, variabile 2, all'estremita' 1; destro incastrato
            f.lengthSsBox.Valore = 1.5
            f.ppSsBox.Valore = 2 : f.pSsBox.Valore = 1 : f.aSsBox.Valore = 2 : f.eSsBox.Valore = 1
            f.GetOption1.Checked = True
            f.GetOption3.Checked = True
            Assert.Empty(Calcola(f, cartella))
            Dim slu = DirectCast(Campo(f, "_ultimateSupportMoments"), Double(,))
            ' sbalzo: (1,4·3 + 1,5·2)·1,5^2/2 + 1,4·1·1,5 = 10,2; campata 1,4·4 + 1,5·2 = 8,6 su 6 m
            Assert.Equal(-10.2, slu(0, 0), 9)
            ' incastro: L/6 M0 + L/3 M1 = -q L^3/24, M1 = -q L^2/8 - M0/2
            Assert.Equal(-38.7 + 5.1, slu(1, 0), 9)
            Assert.Equal(1, DirectCast(Campo(f, "_cantileverSides"), Integer))
            Dim relazione As String = File.ReadAllText(Path.Combine(cartella, "[338282]"))
            Assert.Contains("(|)(+|+)", relazione.Replace(" ", ""))
            ' incastrati entrambi gli estremi: -q L^2/12
            f.lengthSsBox.Valore = 0
            f.GetOption2.Checked = True
            Calcola(f, cartella)
            slu = DirectCast(Campo(f, "_ultimateSupportMoments"), Double(,))
            Assert.Equal(-8.6 * 36 / 12, slu(0, 0), 9)
            Assert.Equal(-8.6 * 36 / 12, slu(1, 0), 9)
        Finally
            f.Close()
            If Directory.Exists(cartella) Then Directory.Delete(cartella, True)
        End Try
    End Sub

    <Fact>
    Public Sub DatiMancantiENessunaCampata()
        Dim f = Apri()
        Try
            f.ninthNumericBox.Valore = 0
            Assert.False(f.cmdCalcola.Enabled)
            Assert.Equal("Dati di input incompleti", f.StatusLabel.Text)
            f.ninthNumericBox.Valore = 5
            Assert.True(f.cmdCalcola.Enabled)
            Assert.Equal("", f.StatusLabel.Text)
            ' le righe oltre il numero di campate si nascondono; senza campate il calcolo avverte
            f.spanCountBox.Valore = 0
            Assert.False(f.fifthNumericBox.Visible)
            Assert.False(f.SupportA1Box.Visible)
            Assert.Equal({"Solai insufficienti per il modello prescelto."}, Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            ' rialzandolo tornano anche i carichi aggiuntivi delle righe
            f.TabHost.SelectedTab = f.ThirdTab
            f.spanCountBox.Valore = 1
            Assert.True(f.carF1Box.Visible)
            Assert.True(f.cacV1Box.Visible)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub VociDiSezioneEPesoProprio()
        Dim f = Apri()
        Try
            ' Tecnologia 1: voci brevi; soletta di 4 cm senza interasse: 25·0,04 = 1
            Assert.Equal(2, f.cboInterasseTravetti.Items.Count)
            Assert.Equal(1.0, f.fourteenthNumericBox.Valore, 9)
            f.ThirdOption.PerformClick()
            Assert.Equal(10, f.cboInterasseTravetti.Items.Count)
            Assert.Equal(10, f.cboAltezzaLaterizio.Items.Count)
            ' laterizio 16, travetto 8, interasse 50: 1 + 0,64 + 0,84·0,16·5,4 = 2,366, a 0,05 per eccesso
            f.cboAltezzaLaterizio_Sbalzo_S.SelectedIndex = f.cboAltezzaLaterizio_Sbalzo_S.Items.Add("16")
            f.cboLarghezzaTravetto.SelectedIndex = f.cboLarghezzaTravetto.Items.Add("8")
            f.cboInterasseTravetti.SelectedIndex = f.cboInterasseTravetti.Items.Add("50")
            f.cboAltezzaLaterizio.SelectedIndex = f.cboAltezzaLaterizio.Items.Add("16")
            Assert.Equal(2.4, f.fourteenthNumericBox.Valore, 9)
            ' lo sbalzo sinistro, 16 + 4 anch'esso, segue travetto e interasse
            Assert.Equal(2.4, f.ppSsBox.Valore, 9)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IDialoghiDeiCarichiRiportanoIlTotale()
        Dim f = Apri()
        Try
            Dim aperti As New List(Of String)
            f.TabHost.SelectedTab = f.ThirdTab
            Modali.Esegui(Sub() f.finishLoadsButton.PerformClick(),
                          Sub(d)
                              Dim c = DirectCast(d, ELST_00_Carichi_Finiture)
                              c.LoadInputF.Text = "0,9"
                              c.ExitButton.PerformClick()
                          End Sub)
            Assert.Equal(0.9, f.thirteenthNumericBox.Valore, 9)
            Modali.Esegui(Sub() f.permanentLoadsButton.PerformClick(),
                          Sub(d)
                              Dim c = DirectCast(d, CarichiPermanentiAleatori_SLU)
                              c.CaricoB.Checked = True
                              c.Qk.Valore = 1.5
                              c.cmdOK.PerformClick()
                          End Sub)
            ' Qk tra 1 e 2: 0,8
            Assert.Equal(0.8, f.eleventhNumericBox.Valore, 9)
            Modali.Esegui(Sub() f.liveLoadsButton.PerformClick(),
                          Sub(d)
                              Dim c = DirectCast(d, ELST_00_Carichi_Accidentali)
                              c.AltriSovraccarichi.Text = "1,5"
                              c.ESCI.PerformClick()
                          End Sub)
            ' 1A su interpiano 0, piu' gli altri 1,5
            Assert.Equal(1.5, f.twelfthNumericBox.Valore, 9)
            Assert.True(f.seismicDataButton.Visible)
            Modali.Esegui(Sub() f.seismicDataButton.PerformClick(), Sub(d) aperti.Add(d.GetType().Name))
            Assert.Equal({"ELST_00_Comuni_CarSis_TA"}, aperti)
            f.primaryOption.Checked = True
            Assert.False(f.seismicDataButton.Visible)
        Finally
            f.Close()
        End Try
    End Sub

End Class
