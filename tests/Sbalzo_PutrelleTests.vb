Imports System.IO

''' <summary>
''' Sbalzo_Putrelle (Balconi > In Aria): cantilever joist with hollow tiles. The area loads times the
''' tile spacing (first number of the tile, in cm) plus the joist weight give the load per metre; the
''' seismic option adds 0,4·x of them. Defaults: live 400 (dialog option C), permanent 100, tile
''' "90 x 25 x 8" (38), IPE 140 (12,9), end load 10 and couple 132, x = 1 and 0,33.
''' </summary>
Public Class Sbalzo_PutrelleTests

    ''' <summary>
    ''' The form is shown before length and slab thickness are set. It is returned open, and each
    ''' caller closes it in Finally.
    ''' </summary>
    Private Shared Function Apri(ByVal luce As Double, ByVal spessore As Double) As Sbalzo_Putrelle
        Dim f As New Sbalzo_Putrelle()
        f.Show()
        f.Lunghezza.Valore = luce
        f.SpessoreSoletta.Valore = spessore
        Return f
    End Function

    <Fact>
    Public Sub SbalzoInZonaSismica()
        ' slab 25·0,1 = 2,5; perc = 400·0,9 = 360, perc2 = (100 + 2,5 + 38)·0,9 = 126,45,
        ' sisma 0,4·(126,45 + 0,33·360) = 98,1, joist 12,9·1,4: q = 602,61;
        ' V = 602,61·1,5 + 9 + 3,6 = 916,515, M = 602,61·1,5²/2 + 12,6·1,5 + 118,8 = 815,636,
        ' tau = 91651,5 / (4,7·(140 - 13,8)) = 154,52 > 1, sigma = 81563,6 / (541,2/7) = 1054,96 < 1600,
        ' each rounded to two decimals
        Dim f = Apri(150, 0.1)
        Try
            Assert.Equal(2.5, f.CR3.Valore, 6)
            Assert.Equal(38.0, f.CR4.Valore, 6)
            Assert.Equal(12.9, f.CD1.Valore, 6)
            ' Esegui returns the texts of the message boxes raised during the click; an empty list
            ' means the calculation raised none.
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Assert.Equal(916.52, f.cdRisultati1.Valore, 2)
            Assert.Equal(815.64, f.cdRisultati2.Valore, 2)
            Assert.Equal(154.52, f.cdRisultati4.Valore, 2)
            Assert.Equal(1054.96, f.cdRisultati3.Valore, 2)
            Assert.Equal("V max (kN)=", f.ReactionLabel1.Text)
            Assert.False(f.Attenzione1.Visible)
            ' Only the tau check fails (154.52 against its limit), so only Attenzione2 shows.
            Assert.True(f.Attenzione2.Visible)
            Assert.Equal("[253142]", f.Nota.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SenzaSismaEConFattoriDelDialogoSismico()
        ' no seismic term: q = 126,45 + 360 + 12,9 = 499,35, V = 499,35·2 + 9 = 1007,7,
        ' M = 499,35·2 + 9·2 + 118,8 = 1135,5
        Dim f = Apri(200, 0.1)
        Try
            ' Choosing no seismic zone drops the seismic term and hides the button of the seismic
            ' dialog.
            f.ZonaNo.PerformClick()
            Assert.False(f.Button4.Visible)
            f.cmdCalcola.PerformClick()
            Assert.Equal(1007.7, f.cdRisultati1.Valore, 2)
            Assert.Equal(1135.5, f.cdRisultati2.Valore, 2)
            ' x = 1,4 and combination 1: 0,56·(126,45 + 360) = 272,412, joist 12,9·1,56, end 9·1,56:
            ' V = (758,862 + 20,124)·2 + 14,04 = 1572,012
            f.ZonaSi.PerformClick()
            ' Switching the zone back on clears the previous results to 0.
            Assert.True(f.Button4.Visible)
            Assert.Equal(0, f.cdRisultati1.Valore)
            ' The seismic dialog is modal, so it is answered from Esegui's timer while the click
            ' waits. Once it closes, the form must take input again.
            Modali.Esegui(Sub() f.Button4.PerformClick(),
                          Sub(d)
                              Dim s As ELST_00_Comuni_CarSis_TA = DirectCast(d, ELST_00_Comuni_CarSis_TA)
                              s.C1().Checked = True
                              s.C6().Checked = True
                              s.cmdOK.PerformClick()
                          End Sub)
            Assert.True(f.Enabled)
            f.cmdCalcola.PerformClick()
            Assert.Equal(1572.01, f.cdRisultati1.Valore, 2)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MaterialiDaiLoroCataloghi()
        Dim f = Apri(150, 0.1)
        Try
            f.cmdCalcola.PerformClick()
            ' the tile gives its weight by thickness (6 cm: 33) and its spacing (100 cm)
            f.cboTavellone.SelectedItem = "100 x 25 x 6"
            Assert.Equal(33.0, f.CR4.Valore, 6)
            Assert.Equal(0, f.cdRisultati1.Valore)
            f.cboPutrella.SelectedItem = "IPE 200"
            Assert.Equal(22.4, f.CD1.Valore, 6)
            f.cboTipoDiFerro.SelectedItem = "FeB44k"
            Assert.Equal(2600.0, f.VA1.Valore, 6)
            ' perc = 400, perc2 = 135,5, sisma 0,4·(135,5 + 132) = 107, joist 22,4·1,4 = 31,36:
            ' V = 673,86·1,5 + 10 + 4 = 1024,79
            f.cmdCalcola.PerformClick()
            Assert.Equal(1024.79, f.cdRisultati1.Valore, 2)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SenzaLunghezzaNienteCalcoloNeStampa()
        ' With zero length both buttons are off; typing a length turns calculation on and clears
        ' the note.
        Dim f = Apri(0, 0)
        Try
            Assert.False(f.cmdCalcola.Enabled)
            Assert.False(f.cmdSTAMPA.Enabled)
            Assert.Equal("[254694]", f.Nota.Text)
            f.Lunghezza.Text = "150"
            Assert.True(f.cmdCalcola.Enabled)
            Assert.Equal("", f.Nota.Text)
            f.cmdCalcola.PerformClick()
            Assert.True(f.Attenzione2.Visible)
            ' a new input clears the results, and with them the warnings
            f.CR6.Text = "50"
            Assert.Equal(0, f.cdRisultati4.Valore)
            Assert.False(f.Attenzione2.Visible)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DialoghiDeiCarichiRestituisconoIlLoroCarico()
        Dim f = Apri(150, 0.1)
        Dim estremita As ELST_00_Carichi_Estremità = Nothing
        Try
            Modali.Esegui(Sub() f.Button1.PerformClick(),
                          Sub(d)
                              Dim a As ELST_00_Carichi_Accidentali_OLD = DirectCast(d, ELST_00_Carichi_Accidentali_OLD)
                              a.Opzione1.PerformClick()
                              a.ESCI.PerformClick()
                          End Sub)
            ' Option 1 of the live-load dialog writes 200 into CR1 when the dialog is left.
            Assert.Equal(200.0, f.CR1.Valore, 6)
            ' the dialogs close themselves: the window takes input again
            Assert.True(f.Enabled)
            Modali.Esegui(Sub() f.Button5.PerformClick(),
                          Sub(d)
                              estremita = DirectCast(d, ELST_00_Carichi_Estremità)
                              estremita.ParapetWeightOption6.Checked = True
                              estremita.ExitButton.PerformClick()
                          End Sub)
            ' The end-load dialog hands back its Carico and Coppia; the value differing from 10
            ' shows that option 6 replaced the default end load.
            Assert.Equal(estremita.Carico, f.cdCE1.Valore, 6)
            Assert.NotEqual(10.0, f.cdCE1.Valore)
            Assert.Equal(estremita.Coppia, f.cdCE2.Valore, 6)
            Assert.True(f.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RelazioneScrittaEPoiAccodata()
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "sbalzo_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Dim vecchiaCartella As String = Environment.CurrentDirectory
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorASCII
        ' The report is written into the working directory, so both this and the ASCII editor are
        ' redirected to the temporary folder and /bin/true, which exits at once. Both are put back
        ' in Finally.
        Environment.CurrentDirectory = cartella
        Formatting.NumberFormatter.EditorASCII = "/bin/true"
        Dim f = Apri(150, 0.1)
        Try
            ' The first print writes a new report and raises no message.
            Assert.Empty(Modali.Esegui(Sub() f.cmdSTAMPA.PerformClick()))
            Dim relazione As String = File.ReadAllText(Path.Combine(cartella, "[253192]"))
            Assert.StartsWith("[253218]", relazione)
            Assert.Contains("[253344]1", relazione)
            Assert.Contains("[253714]90 x 25 x 8", relazione)
            Assert.Matches("V max \(kN\)= +916,52", relazione)
            Assert.Matches("M max \(kNm\)= +815,64", relazione)
            ' The report carries the same rounded V, M and tau that the window showed, in
            ' comma-decimal form.
            Assert.Matches("\[254158\] +154,52 +\[254210\]1 ", relazione)
            ' a later report gives notice first and is appended
            Dim messaggi = Modali.Esegui(Sub() f.cmdSTAMPA.PerformClick())
            ' The second print raises exactly one notice, and its report is read from another file
            ' name, where the counter reads 2.
            Assert.Single(messaggi)
            Assert.Contains("[253344]2", File.ReadAllText(Path.Combine(cartella, "[253318]")))
        Finally
            f.Close()
            Environment.CurrentDirectory = vecchiaCartella
            Formatting.NumberFormatter.EditorASCII = vecchioEditor
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Class
