Imports System.IO

''' <summary>
''' ELST_3_test (Scale > In Aria Curvi): a stone step as a cantilever (Secondaria) or a slab fixed at
''' both ends (Principale). Loads in daN, lengths in cm, stresses in daN/cm². The section is the
''' outline of the vertex boxes; its stress is solved about the centroid.
''' </summary>
Public Class ELST_3_testTests
    Implements IDisposable

    Private ReadOnly _cartellaPgm As String = Formatting.NumberFormatter.directoryPgm

    Public Sub Dispose() Implements IDisposable.Dispose
        Formatting.NumberFormatter.directoryPgm = _cartellaPgm
    End Sub

    ' The window reads bmpELST\ELST.BMP and Database\Materiali.mat from the program folder.
    Private Shared Function Apri() As ELST_3_test
        Formatting.NumberFormatter.directoryPgm = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
        Dim f As New ELST_3_test()
        f.Show()
        Return f
    End Function

    ''' <summary>Rectangle 30 x 15 cm, 100 cm long, 30 cm wide, granite, loads 50 / 100 / 300.</summary>
    Private Shared Sub Rettangolo(ByVal f As ELST_3_test)
        f.cboPietra_Lastra.SelectedIndex = 1
        f.TxtTampA1a.Valore = 0 : f.TxtTampA1b.Valore = 0
        f.TxtTampA2a.Valore = 30 : f.TxtTampA2b.Valore = 0
        f.TxtTampA3a.Valore = 30 : f.TxtTampA3b.Valore = 15
        f.TxtTampA4a.Valore = 0 : f.TxtTampA4b.Valore = 15
        f.TxtTampA5a.Valore = 0 : f.TxtTampA5b.Valore = 0
        f.Txt1a.Valore = 100
        f.Txt1b.Valore = 30
        f.Txt2e.Valore = 50
        f.Txt2h.Valore = 100
        f.Txt2f.Valore = 300
    End Sub

    <Fact>
    Public Sub SbalzoRettangolareVerificato()
        Dim f = Apri()
        Try
            Rettangolo(f)
            Assert.Equal(2700.0, f.Txt2g.Valore)
            Assert.Equal(20.0, f.Ts.Valore)
            Assert.Equal(6.0, f.Tt.Valore)
            Assert.True(f.cmdAzione1.Enabled)
            Assert.Empty(Modali.Esegui(Sub() f.cmdAzione1.PerformClick()))
            ' Seismic (FS, 0.4) with δ = 0,3 and full live load: self 2700·450e-4 = 121.5, finish
            ' 2·0.3·100 = 60, live 0.3·300 = 90, inertia 0.4·(121.5 + 60 + 0.3·90) = 83.4, so
            ' q = 354.9; tip 0.3·50 = 15 plus 0.4·15 = 6. V = q·1 + 21, M = q·1²/2 + 21·1.
            Assert.Equal(375.9, f.sR5c.Valore, 3)
            Assert.Equal(198.45, f.sR6c.Valore, 3)
            ' σ = 6·M / (b·h²) = 6·19845 / (30·15²) daN/cm², within σ amm 20 of the granite.
            Assert.Equal(17.64, f.Tasd.Valore, 3)
            Assert.Equal(" VERIFICA CONDOTTA AL LIVELLO DI SFRUTTAMENTE MASSIMO", f.Label1.Text)
            Assert.Equal(Color.Green, f.Label1.BackColor)
            Assert.True(f.cmdSTAMPA.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub GradinoProposto()
        ' Defaults: 90 cm cantilever, 28 cm wide, tip 35, live 400, Pietra di Trani (2600, 12, 4)
        ' and the step outline (0,15) (30,15) (25,0) (5,0) (5,11) (0,11): A = 357.5 cm².
        Dim f = Apri()
        Try
            Assert.Equal(90.0, f.Txt1a.Valore)
            Assert.Equal(28.0, f.Txt1b.Valore)
            Assert.Equal(2600.0, f.Txt2g.Valore)
            Assert.Equal(Global.GARBETIA.My.Resources.Resources.ELST_3_MessaggioVerifiche2, f.Label1.Text)
            Assert.False(f.cmdSTAMPA.Enabled)
            Modali.Esegui(Sub() f.cmdAzione1.PerformClick())
            ' q = 92.95 + 112 + 0.4·(92.95 + 0.3·112) = 255.57; V = 0.9·q + 13.72, M = 0.405·q + 12.348
            Assert.Equal(243.733, f.sR5c.Valore, 3)
            Assert.Equal(115.854, f.sR6c.Valore, 3)
            ' The outline is not symmetric: σ = M·(Jyy·y - Jxy·x)/(Jxx·Jyy - Jxy²) at (30,15), with
            ' G = (15.524, 8.070), Jxx = 6843.67, Jyy = 18224.58, Jxy = -309.99 cm⁴: over σ amm 12.
            Assert.Equal(12.158, f.Tasd.Valore, 3)
            Assert.Equal(" VERIFICA NON CONDOTTA AL LIVELLO DI SFRUTTAMENTE MASSIMO", f.Label1.Text)
            Assert.Equal(Color.Red, f.Label1.BackColor)
            Assert.False(f.cmdSTAMPA.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub OpzioniSismicheECaricoAccidentale()
        Dim f = Apri()
        Try
            Rettangolo(f)
            ' FS with the reduced live load: δ·90 = 27 in place of 90, q = 291.9.
            f.optSisStrA.PerformClick()
            Modali.Esegui(Sub() f.cmdAzione1.PerformClick())
            Assert.Equal(312.9, f.sR5c.Valore, 3)
            Assert.Equal(166.95, f.sR6c.Valore, 3)
            ' No FS: no inertia, the full live load whatever the criterion, δ and criterion hidden.
            f.optSisStrF.PerformClick()
            Assert.False(f.Panel10.Visible)
            Assert.False(f.GroupBox2.Visible)
            Assert.Equal(0.0, f.sR5c.Valore)
            Modali.Esegui(Sub() f.cmdAzione1.PerformClick())
            Assert.Equal(286.5, f.sR5c.Valore, 3)
            Assert.Equal(150.75, f.sR6c.Valore, 3)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SolettaIncastrata()
        Dim f = Apri()
        Try
            f.optPrincipale.PerformClick()
            Assert.False(f.Txt2e.Visible)
            Assert.Equal(110.0, f.Txt1a.Valore)
            Assert.Equal(Global.GARBETIA.My.Resources.Resources.ELST_3_MessaggioVerifiche4, f.Label1.Text)
            Modali.Esegui(Sub() f.cmdAzione1.PerformClick())
            ' q = γ·1 + 400·0.28 = 2712 on 1.10 m: V = q·L/2, M = q·L²/12; no stress check.
            Assert.Equal(1491.6, f.sR5c.Valore, 3)
            Assert.Equal(273.46, f.sR6c.Valore, 2)
            Assert.Equal(0.0, f.Tasd.Valore)
            Assert.Equal(" VERIFICA NON CONDOTTA AL LIVELLO DI SFRUTTAMENTE MASSIMO", f.Label1.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnDatoNulloFermaIlCalcolo()
        Dim f = Apri()
        Try
            Modali.Esegui(Sub() f.cmdAzione1.PerformClick())
            Assert.NotEqual(0.0, f.sR6c.Valore)
            f.Txt1a.Text = "0"
            Assert.Equal(0.0, f.sR6c.Valore)
            Assert.Equal(Global.GARBETIA.My.Resources.Resources.ELST_3_MessaggioVerifiche1, f.Label1.Text)
            Assert.False(f.cmdAzione1.Enabled)
            f.optPrincipale.PerformClick()
            f.Txt1b.Valore = 0
            Assert.Equal(Global.GARBETIA.My.Resources.Resources.ELST_3_MessaggioVerifiche3, f.Label1.Text)
            Assert.False(f.cmdAzione1.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnCatalogoSenzaMaterialiApreLaFinestraSenzaPietre()
        Dim dati As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
        Modali.NellaCartellaDiProva(Sub(cartella)
                                        Directory.CreateDirectory(cartella & "bmpELST")
                                        Directory.CreateDirectory(cartella & "Database")
                                        File.Copy(dati & "bmpELST/ELST.BMP", cartella & "bmpELST/ELST.BMP")
                                        File.WriteAllText(cartella & "Database/Materiali.mat", String.Join(",", Enumerable.Repeat("""x""", 10)) & vbCrLf & "0,""*""" & vbCrLf)
                                        Dim f As New ELST_3_test()
                                        Try
                                            Assert.Empty(Modali.Esegui(Sub() f.Show()))
                                            Assert.True(f.Visible)
                                            Assert.Empty(f.cboPietra_Lastra.Items)
                                            Assert.False(f.cmdAzione1.Enabled)
                                        Finally
                                            f.Close()
                                        End Try
                                    End Sub)
    End Sub

    <Fact>
    Public Sub LaStampaPassaLaRelazioneAlProgrammaDiStampa()
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "elst3_" & Guid.NewGuid().ToString("N")) & "/"
        Dim dati As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
        Directory.CreateDirectory(cartella & "bmpELST")
        Directory.CreateDirectory(cartella & "Database")
        File.Copy(dati & "bmpELST/ELST.BMP", cartella & "bmpELST/ELST.BMP")
        File.Copy(dati & "Database/Materiali.mat", cartella & "Database/Materiali.mat")
        ' The print program keeps a copy of the file it is given, which the window deletes after.
        File.WriteAllText(cartella & "stampa.sh", "#!/bin/sh" & vbLf & "for a; do f=$a; done; echo ""$@"" > """ & cartella & "argomenti""; cp ""$f"" """ & cartella & "copia.txt""")
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorWP
        Process.Start("chmod", "+x " & cartella & "stampa.sh").WaitForExit()
        Formatting.NumberFormatter.EditorWP = cartella & "stampa.sh"
        Formatting.NumberFormatter.directoryPgm = cartella
        Dim f As New ELST_3_test()
        f.Show()
        Try
            Rettangolo(f)
            Modali.Esegui(Sub() f.cmdAzione1.PerformClick())
            Modali.Esegui(Sub() f.cmdSTAMPA.PerformClick())
            Assert.Equal("/T /C " & cartella & "TESTO.txt", File.ReadAllText(cartella & "argomenti").Trim())
            Assert.False(File.Exists(cartella & "TESTO.txt"))
            Dim relazione As String = File.ReadAllText(cartella & "copia.txt")
            Assert.Contains("TEST 1) PRESENZA/ASSENZA", relazione)
            Assert.Matches("G01, G02 Peso proprio +=>TRovA +100", relazione)
            Assert.Matches("Carichi pRiCOnOSCiMenTo nUOVO PAIO +50", relazione)
            Assert.Matches("TR MEDI ORD:DT +2\.700,00", relazione)
            Assert.Matches("TR MEDI DES:TOT +17,64", relazione)
        Finally
            f.Close()
            Formatting.NumberFormatter.EditorWP = vecchioEditor
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Class
