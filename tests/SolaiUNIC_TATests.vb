Imports System.IO

''' <summary>SolaiUNIC_TA (Solai > Ferro Solaio Unidirezionale > Solaio di P.C.A. T.A.): continuous one-way floor, report.</summary>
Public Class SolaiUNIC_TATests

    ''' <summary>
    ''' Show followed by DoEvents lets the form's load-time handlers run, so values such as the own
    ''' weight in CR1 are already filled in when a test reads them straight after opening.
    ''' </summary>
    Private Shared Function Apri() As SolaiUNIC_TA
        Dim f As New SolaiUNIC_TA()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' The report goes to the working folder under its hidden name; the editor is /bin/true.
    ' The form's first report is written afresh, the later ones are appended under the other name.
    Private Shared Function Calcola(ByVal f As SolaiUNIC_TA, ByRef relazione As String(), Optional ByVal nome As String = "[377166]") As List(Of String)
        ' A GUID in "N" format gives each call a fresh folder, so any report found afterwards can
        ' only come from this click, and the recursive Delete removes nothing else.
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "solaiunic_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        ' The current directory and the editor setting are shared by the whole process, so both
        ' are saved here and put back in Finally for the tests that follow.
        Dim vecchiaCartella As String = Environment.CurrentDirectory
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorWP
        Environment.CurrentDirectory = cartella
        ' Pointing the editor at /bin/true lets the form start its editor on the report and get
        ' control back at once, with no window left open.
        Formatting.NumberFormatter.EditorWP = "/bin/true"
        Try
            ' Modali.Esegui runs the click and returns the message texts raised meanwhile; the
            ' zero-span test expects exactly one message and no report.
            Dim messaggi As List(Of String) = Modali.Esegui(Sub() f.cmdCalcola.PerformClick())
            Dim file As String = Path.Combine(cartella, nome)
            ' Nothing here means no report was written. Each call overwrites relazione, so a
            ' variable reused across calls never keeps an earlier report.
            relazione = If(IO.File.Exists(file), IO.File.ReadAllLines(file), Nothing)
            Return messaggi
        Finally
            ' The directory is restored before the Delete so that the process is no longer
            ' standing in the folder being removed.
            Environment.CurrentDirectory = vecchiaCartella
            Formatting.NumberFormatter.EditorWP = vecchioEditor
            Directory.Delete(cartella, True)
        End Try
    End Function

    ''' <summary>
    ''' First throws when no line has the prefix, so a missing report row fails the test instead of
    ''' returning Nothing; a Nothing report fails the same way.
    ''' </summary>
    Private Shared Function Riga(ByVal relazione As String(), ByVal inizio As String) As String
        Return relazione.First(Function(r) r.StartsWith(inizio))
    End Function

    <Fact>
    Public Sub DueCampateUgualiDannoIMomentiDiTreMomentiNellaRelazione()
        Dim f = Apri()
        Try
            ' 40x20 + 16: 0.16·2500 + 0.2·0.2·2500 + 0.8·0.2·495 = 579.2, rounded to 580
            Assert.Equal(580.0, f.CR1.Valore)
            f.BoxNCampate.Valore = 2
            f.BoxL1.Valore = 4 : f.BoxL2.Valore = 4
            f.BoxB1.Valore = 30 : f.BoxB2.Valore = 30 : f.BoxB3.Valore = 30
            ' With CR1 at 580, the four loads add up to 580 + 200 + 100 + 200 = 1080, the q of
            ' case 1 below.
            f.CR2.Valore = 200 : f.CR3.Valore = 100 : f.CR4.Valore = 200
            Dim relazione As String() = Nothing
            ' Empty means the run raised no message, and the report is read under the default name
            ' because it is this form's first one.
            Assert.Empty(Calcola(f, relazione))
            ' case 1, every span at 1080: M_B = -qL²/8 = -2160; case 2, 1080 and 780: -(1080 + 780)·16/16
            Assert.EndsWith("0,0            -2.160,0                 0,0", Riga(relazione, "[379416] 1[379474]"))
            Assert.EndsWith("0,0            -1.860,0                 0,0", Riga(relazione, "[379416] 2[379474]"))
            ' shears of case 1: qL/2 ± M_B/L = 2160 - 540 and 2160 + 540
            Assert.EndsWith("1.620,0             2.700,0", Riga(relazione, "[379606] 1[379664]"))
            ' net span 4 - 0.15 - 0.15
            Assert.EndsWith("3,70                3,70", Riga(relazione, "[377600]"))
            ' equal spans: the shear stresses at the right ends mirror those at the left ends
            Assert.EndsWith("2,53                3,38", Riga(relazione, "[381014]"))
            ' Rows are compared as whole strings, so column widths and the comma decimal and dot
            ' thousands separators are part of what is checked.
            Assert.EndsWith("3,38                2,53", Riga(relazione, "[381254]"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub GliEstremiDiUnaCampataVengonoDalloSbalzoODaQL2Su16()
        Dim f = Apri()
        Try
            ' Only the span and its two end widths are set; the number of spans keeps its default.
            f.BoxL1.Valore = 4
            f.BoxB1.Valore = 30 : f.BoxB2.Valore = 30
            Dim relazione As String() = Nothing
            ' no cantilever: both ends -qL²/16 = -580·16/16
            Calcola(f, relazione)
            Assert.EndsWith("-580,0              -580,0", Riga(relazione, "[379416] 1[379474]"))
            ' cantilever 1.2 m, 500 + 400 and 100 at its end: -(900·1.44/2 + 120) loaded, -(500·1.44/2 + 120) not
            f.BoxSD1.Valore = 1.2 : f.BoxSD2.Valore = 500 : f.BoxSD3.Valore = 400 : f.BoxSD4.Valore = 100
            ' Each Calcola uses a new folder, so the file under the other name holds only this
            ' run's report, and Riga finds this run's rows rather than earlier ones.
            Calcola(f, relazione, "[377250]")
            Assert.EndsWith("-768,0              -580,0", Riga(relazione, "[379416] 1[379474]"))
            Assert.EndsWith("-480,0              -580,0", Riga(relazione, "[379416] 2[379474]"))
            ' seismic zone: 0.4 of the vertical loads added (the live one by a third), 0.4 taken off the unloaded one
            f.ZonaSi.PerformClick()
            Calcola(f, relazione, "[377250]")
            ' Traced: loaded q = 900 + 0.4·(500 + 400/3) = 1153.33 with end load 100·1.4 = 140,
            ' giving 1153.33·1.44/2 + 140·1.2 = 998.4; unloaded q = 500·0.6 = 300 with 60 at the
            ' end, giving 216 + 72 = 288.
            Assert.EndsWith("-998,4              -580,0", Riga(relazione, "[379416] 1[379474]"))
            Assert.EndsWith("-288,0              -580,0", Riga(relazione, "[379416] 2[379474]"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LoStessoSbalzoDaSoloAUnoOAllAltroEstremoHaLeStesseVerifiche()
        Dim f = Apri()
        Try
            f.BoxL1.Valore = 4
            f.BoxB1.Valore = 30 : f.BoxB2.Valore = 30
            Dim primo As String() = Nothing, secondo As String() = Nothing
            f.BoxSS1.Valore = 1.2 : f.BoxSS2.Valore = 500 : f.BoxSS3.Valore = 400 : f.BoxSS4.Valore = 100
            Calcola(f, primo)
            ' Zeroing BoxSS1 removes the first cantilever, so the second run has the same
            ' cantilever only at the other end.
            f.BoxSS1.Valore = 0
            f.BoxSD1.Valore = 1.2 : f.BoxSD2.Valore = 500 : f.BoxSD3.Valore = 400 : f.BoxSD4.Valore = 100
            ' This is the form's second report, so it is read under the appended name.
            Calcola(f, secondo, "[377250]")
            ' the cantilever's stresses, at its root and at the checked section, in either column
            For Each voce As String In {"[384654]", "[384724]", "[385074]", "[385144]"}
                ' Splitting on single spaces leaves empty strings inside the padding, hence the
                ' non-empty filter; Last then takes the row's final value once the "[400418]"
                ' tokens are removed.
                Assert.Equal(Riga(primo, voce).Replace("[400418]", "").Split(" "c).Last(Function(t) t <> ""),
                             Riga(secondo, voce).Replace("[400418]", "").Split(" "c).Last(Function(t) t <> ""))
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LuceOCampateNulleFermanoIlCalcoloConIlLoroMessaggio()
        Dim f = Apri()
        Try
            Dim relazione As String() = Nothing
            ' The defaults leave the span at zero, so the click stops with one message and writes
            ' no report.
            Dim messaggi As List(Of String) = Calcola(f, relazione)
            Assert.Equal({"[377016]"}, messaggi)
            Assert.Null(relazione)
            f.BoxL1.Valore = 4
            f.BoxNCampate.Valore = 0
            ' Now there is a span but zero spans, so the other check fires; Calcola resets
            ' relazione, so the Null check below concerns this run.
            messaggi = Calcola(f, relazione)
            Assert.Equal({"[376870]"}, messaggi)
            Assert.Null(relazione)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PesoProprioEDialoghiDeiCarichiRiempionoICarichi()
        Dim f = Apri()
        Try
            ' 40x12 + 12: 300 + 60 + 56.16
            f.cboTavellone.SelectedIndex = 0
            f.cboSolettina.SelectedIndex = 0
            Assert.Equal(420.0, f.CR1.Valore)
            ' The second lambda receives the dialog opened by the click and drives it before the
            ' dialog closes.
            Modali.Esegui(Sub() f.button2.PerformClick(),
                Sub(d)
                    Dim c As CarichiPermanenti_TA = DirectCast(d, CarichiPermanenti_TA)
                    c.SchedeSovraccarichi.SelectedTab = c.tabC
                    c.OpC1.PerformClick()
                    c.cdHMassetto.Text = "5"
                    c.cmdOK.PerformClick()
                End Sub)
            ' The 5 cm screed gives 24·5 = 120, and that value reaches CR2.
            Assert.Equal(120.0, f.CR2.Valore)
            Modali.Esegui(Sub() f.button3.PerformClick(),
                Sub(d)
                    Dim c As CarichiPermanenti_TA = DirectCast(d, CarichiPermanenti_TA)
                    c.SchedeSovraccarichi.SelectedTab = c.tabC
                    c.OpC1.PerformClick()
                    ' A 3 cm screed gives 24·3 = 72, which the next assertion expects in CR3.
                    c.cdHMassetto.Text = "3"
                    c.cmdOK.PerformClick()
                End Sub)
            ' the second permanent-loads dialog keeps its own values
            Assert.Equal(72.0, f.CR3.Valore)
            Assert.Equal(120.0, f.CR2.Valore)
            Modali.Esegui(Sub() f.Button4.PerformClick(),
                Sub(d)
                    Dim c As ELST_00_Carichi_Accidentali_OLD = DirectCast(d, ELST_00_Carichi_Accidentali_OLD)
                    c.Opzione7.PerformClick()
                    c.Opzione14.PerformClick()
                    c.ESCI.PerformClick()
                End Sub)
            ' The same two options give 300 here, and 300 plus the 50 typed as other loads in the
            ' joist form's test.
            Assert.Equal(300.0, f.CR4.Valore)
            Dim aperto As Type = Nothing
            ' Only the type of the dialog that button0 opens is recorded; no button in that dialog
            ' is pressed.
            Modali.Esegui(Sub() f.button0.PerformClick(), Sub(d) aperto = d.GetType())
            Assert.Equal(GetType(ELST_00_Comuni_CarSis_TA), aperto)
        Finally
            f.Close()
        End Try
    End Sub

End Class
