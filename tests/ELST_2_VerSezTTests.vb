Imports System.IO

''' <summary>
''' ELST_2_VerSezT (Solo 1 Campata > Gradini > Rettangolare In Ferro): section check against its
''' M-N interaction domain. The steel grade names match none of LookupFactor's hidden codes, so fyk
''' is 1 and the steel adds As / 1.15 / 1000 at most.
''' </summary>
Public Class ELST_2_VerSezTTests

    Private Shared Function Apri() As ELST_2_VerSezT
        Dim f As New ELST_2_VerSezT()
        f.Show()
        Return f
    End Function

    ''' <summary>Rettangolare 40 x 50 cm, C30/37, 2F12 at 4 cm and 2F12 at 46 cm.</summary>
    Private Shared Sub Rettangolare(ByVal f As ELST_2_VerSezT)
        ' The shape option is clicked before any value is typed because, as the option test below
        ' shows, each option chooses which geometry boxes are visible and presets N (-3000 for
        ' this shape), so the values written after it are the ones the calculation reads.
        f.ShapeOptionD.PerformClick()
        f.InputBox5.Valore = 40
        f.InputBox3.Valore = 50
        f.SteelBoxH.Testo = "2F12" : f.NumericBoxH.Valore = 4
        f.SteelBoxE.Testo = "2F12" : f.NumericBoxE.Valore = 46
        f.cboTipoDiCls.Text = "C30/37"
    End Sub

    ''' <summary>
    ''' The arguments come as (m, n) while the boxes are numbered the other way: NoteInputBox2 takes
    ''' the moment and NoteInputBox1 the axial load. The list of strings from Modali.Esegui is empty
    ''' in the passing cases and holds the single error text in the zero-load case.
    ''' </summary>
    Private Shared Function Calcola(ByVal f As ELST_2_VerSezT, ByVal m As Double, ByVal n As Double) As List(Of String)
        f.NoteInputBox2.Valore = m
        f.NoteInputBox1.Valore = n
        Return Modali.Esegui(Sub() f.cmdCalcola.PerformClick())
    End Function

    <Fact>
    Public Sub CompressioneSempliceDellaSezioneRettangolareVerificata()
        Dim f = Apri()
        Try
            Rettangolare(f)
            Assert.Empty(Calcola(f, 0, -1000))
            ' Whole section at 0.8 fcd, fcd = 0.7055 * 37 / 1.6, plus 4F12 at fyd = 1 / 1.15 (kN).
            Dim atteso As Double = -(0.8 * 0.7055 * 37 / 1.6 * 400 * 500 + 4 * Math.PI * 36 / 1.15) / 1000
            ' Traced: 0.8 × 0.7055 × 37 / 1.6 = 13.052, times 400 × 500 gives 2610350. The four
            ' bars give 4 × π × 36 = 452.39, divided by 1.15 gives 393.4. The sum is 2610743,
            ' which over 1000 is 2610.74, so the steel hardly counts because fyk is 1.
            Assert.Equal(-2610.74, atteso, 2)
            Assert.Equal(atteso, f.InputBox7.Valore, 1)
            Assert.True(f.InputBox7.Visible)
            Assert.Equal("[160622]", f.MessageLabel.Text)
            Assert.Equal("[160820]", f.Label1.Text)
            Assert.NotNull(f.BoxDisegno_Dominio.Image)
            ' A successful calculation moves the form to its second tab, index 1.
            Assert.Equal(1, f.MainTabs.SelectedIndex)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MomentoNegativoRibaltaLaSezioneEOltreIlDominioNonVerifica()
        Dim f = Apri()
        Try
            Rettangolare(f)
            Calcola(f, 10, -400)
            ' The resisting value found for M = 10 is kept as the reference for both the flipped
            ' section and the overload below.
            Dim positivo As Double = f.InputBox7.Valore
            Assert.Equal("[160754]", f.MessageLabel.Text)
            Assert.Equal("[160820]", f.Label1.Text)
            ' Symmetric bars: the flipped section resists the same moment, with the sign of M.
            Calcola(f, -10, -400)
            Assert.Equal("[160688]", f.MessageLabel.Text)
            Assert.True(positivo > 10)
            ' Negating the result makes the ratio positive only if the resisting moment takes the
            ' negative sign of M. The 1% band allows for the numerical search over the domain.
            Assert.InRange(-f.InputBox7.Valore / positivo, 0.99, 1.01)
            ' A moment beyond the resisting one: the check fails and the result is hidden.
            Calcola(f, 2 * positivo, -400)
            Assert.False(f.InputBox7.Visible)
            Assert.Equal("[160874]", f.Label1.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SenzaSollecitazioniMostraIlSuoErrore()
        Dim f = Apri()
        Try
            Rettangolare(f)
            ' The zero-load case returns exactly one message, leaves InputBox7 at 0 and hidden,
            ' and shows the same failed label as the overload case.
            Dim messaggi = Calcola(f, 0, 0)
            Assert.Equal({"[415824][410566][415904][410566][416266]"}, messaggi.ToArray())
            Assert.Equal(0.0, f.InputBox7.Valore)
            Assert.False(f.InputBox7.Visible)
            Assert.Equal("[160874]", f.Label1.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub OgniOpzioneHaIlSuoTipoDisegnoEsempioEGeometria()
        Dim f = Apri()
        Try
            ' Option, section type, geometry boxes shown (InputBox1..6), preset N.
            Dim casi = {
                Tuple.Create(f.ShapeOptionA, "Bretella doppia", "011011", 0.0),
                Tuple.Create(f.ShapeOptionD, "Rettangolare", "001010", -3000.0),
                Tuple.Create(f.ShapeOptionC, "Triplo filare", "111111", -10000.0),
                Tuple.Create(f.ShapeOptionB, "Bretella singola", "101110", -500.0)}
            ' HashSet.Add returns False for an Image reference it already holds, so every option
            ' must put its own picture object into SectionPicture.
            Dim disegni As New HashSet(Of Image)
            For Each caso In casi
                caso.Item1.PerformClick()
                Assert.Equal(caso.Item2, f.Text.Trim())
                ' This builds one digit per box, InputBox1 to InputBox6 in that order. For
                ' example, "001010" for Rettangolare means that only InputBox3 and InputBox5 show,
                ' the height and width that Rettangolare fills.
                Dim visibili As String = String.Concat({f.InputBox1, f.InputBox2, f.InputBox3, f.InputBox4, f.InputBox5, f.InputBox6}.Select(Function(b) If(b.Visible, "1", "0")))
                Assert.Equal(caso.Item3, visibili)
                Assert.Equal(caso.Item4, f.NoteInputBox1.Valore)
                Assert.True(disegni.Add(f.SectionPicture.Image))
            Next
            ' Add accepts Nothing once, so this separate check catches an option that leaves the
            ' picture empty.
            Assert.DoesNotContain(Nothing, disegni)
            ' Changing a box or a bar after the calculation clears the result.
            Calcola(f, 100, -500)
            Assert.NotEqual(0.0, f.InputBox7.Valore)
            ' Setting Valore alone, with no box left, already zeroes the result and puts back
            ' MessageLabel's plain caption.
            f.InputBox3.Valore = 85
            Assert.Equal(0.0, f.InputBox7.Valore)
            Assert.Equal("Coefficiente di sicurezza:", f.MessageLabel.Text)
            Calcola(f, 100, -500)
            f.SteelBoxH.Testo = "3F14"
            Assert.Equal(0.0, f.InputBox7.Valore)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaStampaScriveLaRelazione()
        Modali.NellaCartellaDiProva(Sub(cartella)
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "[158206]"), cartella & "[158206]")
            Dim f = Apri()
            Try
                Rettangolare(f)
                f.NoteInputBox2.Valore = 10
                f.NoteInputBox1.Valore = -400
                ' Print is clicked with no prior Calcola, yet the report still carries the section
                ' and the bars read from the filled boxes.
                Modali.Esegui(Sub() f.PrintButton.PerformClick())
                Dim relazione As String = File.ReadAllText(cartella & "[156608]")
                Assert.Contains("[156822]Rettangolare", relazione)
                ' The pattern needs one or more spaces between the bar text and its depth, and a
                ' comma as the decimal mark (4,0).
                Assert.Matches("\[157562\]2F12 +4,0", relazione)
                Assert.Matches("\[157658\]2F12 +46,0", relazione)
                Assert.Contains("Calcestr.      C30/37", relazione)
                Assert.StartsWith("{\rtf", File.ReadAllText(cartella & "[158250]"))
            Finally
                f.Close()
            End Try
        End Sub)
    End Sub

End Class
