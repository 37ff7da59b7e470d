Imports System.IO

''' <summary>
''' Steel-joist floor (Solai > Ferro): combinations on the span and the cantilevers, the resistance
''' checks, the load dialogs and the report. Load picks profile 412 (G1 0,143 kN/m, Mrd 24,99 kNm,
''' Vrd 157,08 kN with Fe B 44k), span 4,8 m and spacing 0,93 m.
''' </summary>
Public Class ELST_5_Solai_FerroTests

    Private Shared Function Apri() As ELST_5_Solai_Ferro
        ' the notes box reads its text from the program folder
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim f As New ELST_5_Solai_Ferro()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub CampataSenzaSbalzi_TaglioEMomentoDellaCombinazionePeggiore()
        Dim f = Apri()
        Try
            f.g11C.Valore = 2
            f.g23C.Valore = 1
            f.q03C.Valore = 2
            f.CALCOLARE.PerformClick()
            ' G1 = 0,143 + 2 x 0,93 = 2,003; G2 = 0,93; Q03 = 1,86 kN/m.
            ' Q03 leading: 1,3 x 2,003 + 1,5 x 0,93 + 1,5 x 1,86 = 6,7889 kN/m on 4,8 m simply supported.
            Assert.Equal(6.7889 * 4.8 / 2, f.ValueBox03.Valore, 6)
            Assert.Equal(6.7889 * 4.8 ^ 2 / 8, f.MomentoMax_sollecitante_c.Valore, 6)
            Assert.Equal(24.9857, f.ValueBox01.Valore, 4)
            Assert.Equal(157.0793, f.ValueBox02.Valore, 4)
            Assert.Equal("VERIFICATO", f.LabelResistance.Text)
            Assert.Equal(4, f.FloorTabs.SelectedIndex)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CampataIncastrataADestra_TaglioDallaReazioneDestra()
        Dim f = Apri()
        Try
            f.g11C.Valore = 2
            f.g23C.Valore = 1
            f.q03C.Valore = 2
            f.FixityRight.Valore = 100
            f.CALCOLARE.PerformClick()
            ' 6,7889 kN/m, pinned at the left and fixed at the right: R1 = 3qL/8, R2 = 5qL/8
            Assert.Equal(5 * 6.7889 * 4.8 / 8, f.ValueBox03.Valore, 6)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SbalzoSinistro_CaricoDistribuitoEConcentratoInPunta()
        Dim f = Apri()
        Try
            f.SpanLeftS.Valore = 1.5
            f.ValueBox13.Valore = 2
            f.ValueBox08.Valore = 1
            f.CALCOLARE.PerformClick()
            ' q = 1,3 x 2,003 = 2,6039 kN/m, P = 1,3 x 0,93 = 1,209 kN at the tip of 1,5 m:
            ' V = P + qL, M = PL + qL^2/2, both negative on the left cantilever.
            Assert.Equal(-(1.209 + 2.6039 * 1.5), f.MaxShearDemandS.Valore, 6)
            Assert.Equal(-(1.209 * 1.5 + 2.6039 * 1.5 ^ 2 / 2), f.MaxMomentDemandS.Valore, 6)
            ' magnitudes are checked, so the negative shear passes against Vrd
            Assert.Equal("VERIFICATO", f.LabelResistance.Text)

            ' a tip load of 15 kN/m gives |M| = 18,135 x 1,5 + 2,93 > 24,99
            f.ValueBox08.Valore = 15
            f.CALCOLARE.PerformClick()
            Assert.Equal(-(18.135 * 1.5 + 2.6039 * 1.5 ^ 2 / 2), f.MaxMomentDemandS.Valore, 6)
            Assert.Equal("NON VERIFICATO", f.LabelResistance.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SbalziDecidonoIncastroSismaNeveEFrecceAmmesse()
        Dim f = Apri()
        Try
            Assert.True(f.FixityLeft.Enabled)
            Assert.False(f.ActionButton05.Enabled)
            f.SpanLeftS.Valore = 1.5
            ' the cantilever takes the place of the fixed end and brings the vertical seismic action
            Assert.False(f.FixityLeft.Enabled)
            Assert.True(f.FixityRight.Enabled)
            Assert.True(f.ActionButton05.Enabled)
            ' allowed deflections 2L/250 and 2L/300 in cm
            Assert.Equal(1.2, f.totalLoadDeflectionAllowedS.Valore, 6)
            Assert.Equal(1.0, f.variableLoadDeflectionAllowedS.Valore, 6)
            ' snow on a right cantilever of no length is dropped when the loads page opens
            f.selectionTwo.Checked = True
            f.selectionOne.Checked = True
            f.FloorTabs.SelectedIndex = 3
            Assert.False(f.selectionTwo.Checked)
            Assert.True(f.selectionOne.Checked)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub InterasseNullo_NonCalcolabileEMessaggioDelRiempimento()
        Dim f = Apri()
        Try
            f.ProfileSpacing.Valore = 0
            Assert.False(f.CALCOLARE.Enabled)
            Assert.False(f.STAMPARE.Enabled)
            Assert.Equal(My.Resources.NON_CALCOLABILE, f.NoteLabel.Text)
            f.g12C.Valore = 3
            f.FloorTabs.SelectedIndex = 3
            Dim messaggi = Modali.Esegui(Sub() f.buttonG12C.PerformClick())
            Assert.Single(messaggi)
            Assert.Contains("[413270]", messaggi(0))
            Assert.Equal(3.0, f.g12C.Valore)
            f.ProfileSpacing.Valore = 0.93
            Assert.True(f.CALCOLARE.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TramezziDalDialogoPerInterasse()
        Dim f = Apri()
        Try
            f.FloorTabs.SelectedIndex = 3
            Modali.Esegui(Sub() f.Button_G2_1_c.PerformClick(),
                          Sub(d)
                              CType(d, ELST_00_Carichi_Tramezzi).Opzione4.Checked = True
                              CType(d, ELST_00_Carichi_Tramezzi).ESCI.PerformClick()
                          End Sub)
            ' 1,2 kN/m2 of partitions on 0,93 m of floor
            Assert.Equal(1.116, f.g21C.Valore, 6)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Relazione_ScrittaEAccodataAdOgniStampa()
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "sf_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(cartella)
        Dim vecchiaCartella As String = Formatting.NumberFormatter.directoryPgm
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorASCII
        Dim f = Apri()
        Try
            Formatting.NumberFormatter.directoryPgm = cartella
            Formatting.NumberFormatter.EditorASCII = "/bin/true"
            f.g11C.Valore = 2
            f.STAMPARE.PerformClick()
            Dim testo As String = File.ReadAllText(cartella & "[274564]")
            Assert.Contains("Fe B 44k", testo)
            Assert.Contains("412", testo)
            Assert.Contains(f.TotalDeflectionLabel.Text, testo)
            f.STAMPARE.PerformClick()
            testo = File.ReadAllText(cartella & "[274564]")
            Assert.Equal(2, testo.Split(New String() {"[274390]"}, StringSplitOptions.None).Length - 1)
        Finally
            f.Close()
            Formatting.NumberFormatter.directoryPgm = vecchiaCartella
            Formatting.NumberFormatter.EditorASCII = vecchioEditor
            Directory.Delete(cartella, True)
        End Try
    End Sub

    <Fact>
    Public Sub SbalzoConCaricoInPuntaQuattordiciVolteIlDistribuito_PeriodoInterpolato()
        Dim f = Apri()
        Try
            f.SpanLeftS.Valore = 1.5
            f.ValueBox13.Valore = 2
            f.ValueBox08.Valore = 30
            f.FloorTabs.SelectedIndex = 3
            f.MainTabs.SelectedIndex = 2
            f.DetailTabs.SelectedIndex = 1
            Modali.Esegui(Sub() f.ActionButton05.PerformClick(),
                          Sub(d)
                              CType(d, ELST_00_Carichi_Sisma).AccelerazioneSuolo.Text = "0,25"
                              CType(d, ELST_00_Carichi_Sisma).FattoreF0.Text = "2,5"
                              CType(d, ELST_00_Carichi_Sisma).ESCI.PerformClick()
                          End Sub)
            ' P / q = 27,9 / 2,003 = 13,93: the coefficient lies between 0,542 (10) and 0,386 (20),
            ' 0,4807, so T = 2 pi / 0,4807 x 150^2 x sqrt(2,003e-2 / 980,6 / (21000 x 573)) = 0,3832 s
            ' and a = 0,28125 x 0,15 / T x 9,806 m/s2.
            Assert.Equal(1.0797, f.ValueBox15.Valore, 4)
        Finally
            f.Close()
        End Try
    End Sub

End Class
