Imports System.IO
Imports System.Reflection

''' <summary>
''' ELST_2_VerSezQ (Solo 1 Campata > Balconi > In C.A. Tipo Sandwich): a polygonal section with bars
''' under N, Mx, My, checked with no tension in the concrete and n = 15 times the stress in the bars.
''' </summary>
Public Class ELST_2_VerSezQTests

    Private Shared Function Apri() As ELST_2_VerSezQ
        Dim f As New ELST_2_VerSezQ()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' The window's own starting example (120 x 70 with two 40 x 50 openings, 16 bars) with 1F16 bars.
    Private Shared Sub FerriDiPartenza(ByVal f As ELST_2_VerSezQ)
        For Each b In New FerriBox.ferribox() {f.ironBox1, f.ironBox2, f.ironBox3, f.ironBox4, f.ironBox5, f.ironBox6, f.ironBox7, f.ironBox8,
                                              f.ironBox9, f.ironBox10, f.ironBox11, f._ironBox12, f._ironBox13, f._ironBox14, f._ironBox15, f._ironBox16}
            b.Testo = "1F16"
        Next
    End Sub

    ' 30 x 50 rectangle listed clockwise; 2F16 at the top (y = 46), 2F12 at the bottom (y = 4).
    Private Shared Sub Rettangolo(ByVal f As ELST_2_VerSezQ)
        f.vertexCountBox.Valore = 4
        f.vertexX1.Valore = 0 : f.vertexY1.Valore = 0
        f.vertexX2.Valore = 0 : f.vertexY2.Valore = 50
        f.vertexX3.Valore = 30 : f.vertexY3.Valore = 50
        f.vertexX4.Valore = 30 : f.vertexY4.Valore = 0
        f.barCountBox.Valore = 4
        f.ironBox1.Testo = "1F16" : f.barX1.Valore = 5 : f.barY1.Valore = 46
        f.ironBox2.Testo = "1F16" : f.barX2.Valore = 25 : f.barY2.Valore = 46
        f.ironBox3.Testo = "1F12" : f.barX3.Valore = 5 : f.barY3.Valore = 4
        f.ironBox4.Testo = "1F12" : f.barX4.Valore = 25 : f.barY4.Valore = 4
    End Sub

    Private Shared Sub Circa(ByVal atteso As Double, ByVal valore As Double, Optional ByVal tolleranza As Double = 0.002)
        Assert.InRange(valore, atteso - Math.Abs(atteso) * tolleranza, atteso + Math.Abs(atteso) * tolleranza)
    End Sub

    <Fact>
    Public Sub IlCasoDiPartenzaVieneVerificatoEDisegnato()
        Dim f = Apri()
        Try
            FerriDiPartenza(f)
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Assert.Equal(3, f.TabsControl.SelectedIndex)
            ' Centroid (60, 35); N = -100000, Mx = 2500000, My = 1000000 act at (60 + 10, 35 - 25).
            Assert.Equal(70.0, f.resultBox4.Valore, 6)
            Assert.Equal(10.0, f.resultBox5.Valore, 6)
            ' Concrete edge, compressed and tensile bars, N / reacting area (the plane balances N, Mx, My).
            Circa(-64.84, f.resultBox1.Valore, 0.005)
            Circa(-897.7, f.resultBox2.Valore, 0.005)
            Circa(414.6, f.resultBox3.Valore, 0.005)
            Circa(-30.3, f.resultBox6.Valore, 0.005)
            Assert.Equal("[144478]", f.FirstCaptionLabel.Text)
            Assert.Equal("[144600]", f.Label1.Text)
            Assert.NotNull(f.Lavagna.Image)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LeTensioniSonoQuelleDellaSezioneParzializzataEDellaCompressioneUniforme()
        Dim f = Apri()
        Try
            ' Bending alone, 300000 daN cm: neutral axis x = 11.14 cm from the compressed edge,
            ' I = 88855 cm4, sigma c = M x / I, sigma s = n M (d - x) / I, sigma s' = n M (x - d') / I.
            Rettangolo(f)
            f.stressBox1.Valore = 0 : f.stressBox2.Valore = 300000 : f.stressBox3.Valore = 0
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Circa(-37.604, f.resultBox1.Valore)
            Circa(1765.59, f.resultBox3.Valore)
            Circa(-361.48, f.resultBox2.Valore)
            Assert.Equal(0.0, f.resultBox6.Valore)
            Assert.Equal("[144600]", f.Label1.Text)
        Finally
            f.Close()
        End Try
        f = Apri()
        Try
            ' N alone on the starting example: -100000 / (4400 + 15 * 16 * 2.0106) on the whole section,
            ' no bar in tension.
            FerriDiPartenza(f)
            f.stressBox2.Valore = 0 : f.stressBox3.Valore = 0
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Circa(-20.481, f.resultBox1.Valore)
            Circa(-20.481, f.resultBox6.Valore)
            Assert.Equal("[144550]", f.FirstCaptionLabel.Text)
            Assert.False(f.resultBox3.Visible)
            Assert.Equal("[144600]", f.Label1.Text)
            ' Over 0.7 of the allowable stress of Rck 250 (59.5 daN/cm2) the check fails.
            f.stressBox1.Valore = -300000
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Circa(-61.443, f.resultBox6.Valore)
            Assert.Equal("[144640]", f.Label1.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaTrazioneCentrataVaTuttaAiFerri()
        ' N 30000 on the rectangle with 1F16 in all four corners: the bars alone carry it,
        ' 30000 / (4 * 2.0106) = 3730.19, over the steel limit.
        Dim f = Apri()
        Try
            Rettangolo(f)
            f.ironBox3.Testo = "1F16" : f.ironBox4.Testo = "1F16"
            f.stressBox1.Valore = 30000 : f.stressBox2.Valore = 0 : f.stressBox3.Valore = 0
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Circa(3730.19, f.resultBox3.Valore)
            Assert.Equal(0.0, f.resultBox1.Valore)
            Assert.Equal("[144640]", f.Label1.Text)
            ' N -30000 next: uniform compression -30000 / (1500 + 15 * 8.04) = -18.51, no bar in
            ' tension, and the bar stresses of the case before play no part.
            f.stressBox1.Valore = -30000
            Lascia(f.stressBox1)
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Circa(-18.511, f.resultBox1.Valore)
            Assert.Equal("[144600]", f.Label1.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("antiorario", "[412340]")>
    <InlineData("intrecciato", "[412286]")>
    <InlineData("fuori", "[412126]")>
    <InlineData("vicina", "[412216]")>
    <InlineData("a3cm", Nothing)>
    <InlineData("trazione", "[412446]")>
    Public Sub UnaSezioneCheNonSiPuoVerificareHaIlSuoMessaggio(ByVal caso As String, ByVal messaggio As String)
        Dim f = Apri()
        Try
            Rettangolo(f)
            f.stressBox1.Valore = -1000 : f.stressBox2.Valore = 0 : f.stressBox3.Valore = 0
            Select Case caso
                Case "antiorario"
                    f.vertexX2.Valore = 30 : f.vertexY2.Valore = 0
                    f.vertexX4.Valore = 0 : f.vertexY4.Valore = 50
                Case "intrecciato"
                    f.vertexX3.Valore = 30 : f.vertexY3.Valore = 0
                    f.vertexX4.Valore = 30 : f.vertexY4.Valore = 50
                Case "fuori"
                    f.barX1.Valore = 35
                Case "vicina"
                    f.barX1.Valore = 2
                Case "a3cm"
                    f.barX1.Valore = 3
                Case "trazione"
                    For Each b In New FerriBox.ferribox() {f.ironBox1, f.ironBox2, f.ironBox3, f.ironBox4}
                        b.Testo = ""
                    Next
                    f.stressBox1.Valore = 1000
            End Select
            Dim messaggi = Modali.Esegui(Sub() f.cmdCalcola.PerformClick())
            If messaggio Is Nothing Then
                Assert.Empty(messaggi)
                Assert.Equal("[144600]", f.Label1.Text)
            Else
                Assert.Contains(messaggio, messaggi(0))
                Assert.Equal("", f.Label1.Text)
            End If
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DueAperturePerLaStessaAperturaVengonoDisegnate()
        ' 120 x 120 with three 40-wide openings: the tall right one (x 70..110) is reached from the
        ' corner, the top-left and bottom-left ones both from the right one, one after the other.
        Dim contorno As Double() = {120, 120, 120, 0, 0, 0, 0, 120, 120, 120, 110, 110, 70, 110, 50, 110,
                                    10, 110, 10, 70, 50, 70, 50, 110, 70, 110, 70, 30, 50, 30, 50, 50,
                                    10, 50, 10, 10, 50, 10, 50, 30, 70, 30, 70, 10, 110, 10, 110, 110}
        Dim f = Apri()
        Try
            FerriDiPartenza(f)
            f.barCountBox.Valore = 4
            Dim x = CType(GetType(ELST_2_VerSezQ).GetField("_vertexXBoxes", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), BoxNumerico.BoxNumerico())
            Dim y = CType(GetType(ELST_2_VerSezQ).GetField("_vertexYBoxes", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), BoxNumerico.BoxNumerico())
            f.vertexCountBox.Valore = 24
            For i = 1 To 24
                x(i).Valore = contorno(2 * i - 2) : y(i).Valore = contorno(2 * i - 1)
            Next
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Assert.NotNull(f.Lavagna.Image)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IlCalcoloChiedeTreVerticiEUnaSollecitazioneEOgniModificaLoAnnulla()
        Dim f = Apri()
        Try
            Assert.True(f.cmdCalcola.Enabled)
            f.vertexCountBox.Valore = 2
            Lascia(f.vertexCountBox)
            Assert.False(f.cmdCalcola.Enabled)
            Assert.False(f.ActionButton.Enabled)
            Assert.False(f.vertexX7.Visible)
            f.vertexCountBox.Valore = 16
            Lascia(f.vertexCountBox)
            Assert.True(f.cmdCalcola.Enabled)
            Assert.True(f.vertexX7.Visible)

            ' A result goes as soon as a load box is left.
            Assert.Empty(Modali.Esegui(Sub() f.cmdCalcola.PerformClick()))
            Assert.Equal("[144600]", f.Label1.Text)
            f.stressBox1.Valore = 0 : f.stressBox2.Valore = 0 : f.stressBox3.Valore = 0
            Lascia(f.stressBox1)
            Assert.Equal("", f.Label1.Text)
            Assert.Equal(0.0, f.resultBox1.Valore)
            Assert.False(f.cmdCalcola.Enabled)

            ' Bar rows follow the number of bars; a new case empties everything.
            f.TabsControl.SelectedIndex = 1
            f.barCountBox.Valore = 3
            Lascia(f.barCountBox)
            Assert.True(f.barX3.Visible)
            Assert.False(f.barX4.Visible)
            f.TabsControl.SelectedIndex = 0
            f.newCaseButton.PerformClick()
            Assert.Equal(0.0, f.vertexX1.Valore)
            Assert.False(f.vertexX1.Visible)
            Assert.Equal("[143568]", f.ironBox1.Testo)
            Assert.False(f.cmdCalcola.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnaSezioneScartataNonVaInRelazione()
        Modali.NellaCartellaDiProva(Sub(cartella)
            Dim f = Apri()
            Try
                ' The rectangle listed counterclockwise, as in the case "antiorario" above.
                Rettangolo(f)
                f.vertexX2.Valore = 30 : f.vertexY2.Valore = 0
                f.vertexX4.Valore = 0 : f.vertexY4.Valore = 50
                Assert.Contains("[412340]", Assert.Single(Modali.Esegui(Sub() f.ActionButton.PerformClick())))
                Assert.False(File.Exists(cartella & "[145310]"))
            Finally
                f.Close()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub LaRelazioneVieneScrittaEPassataAllEditor()
        Modali.NellaCartellaDiProva(Sub(cartella)
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "[150426]"), cartella & "[150426]")
            Dim f = Apri()
            Try
                FerriDiPartenza(f)
                ' The report button computes first, then writes the report and starts the editor.
                Modali.Esegui(Sub() f.ActionButton.PerformClick())
                Dim relazione As String = File.ReadAllText(cartella & "[145310]")
                Assert.Contains("[145890]FeB 44k", relazione)
                Assert.Contains("      [144600]", relazione)
                ' Vertex 1 (120, 70) and bar 1 (2.01 cm2 at 116, 66), numbers printed through hidden formats.
                Assert.Contains("[43415120][434156][4341570]", relazione)
                Assert.Contains("[434152][434156][43415116][434156][4341566]", relazione)
                Assert.StartsWith("{\rtf", File.ReadAllText(cartella & "[150482]"))
            Finally
                f.Close()
            End Try
        End Sub)
    End Sub

End Class
