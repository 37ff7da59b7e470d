Imports System.IO

''' <summary>Settings read at start and the heading layout of the written reports.</summary>
Public Class NumberFormatterPathsTests

    <Fact>
    Public Sub LoadSelezioniDefaultLeggeLaChiaveOIlPredefinito()
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "nfpaths_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Try
            Dim file As String = Path.Combine(cartella, "Caratteristiche_Modificabili.csv")
            ' The rows cover a header, a line without ';' (which must be passed over), a key with
            ' spaces around it, and a third field that is ignored.
            IO.File.WriteAllLines(file, {"chiave;valore", "senza separatore", " X ; 1,5 ;nota", "y;7"})
            ' Keys are matched trimmed and case-insensitively ("x" finds " X "), and the value
            ' comes back as text exactly as written.
            Assert.Equal("1,5", Formatting.NumberFormatter.LoadSelezioniDefault(file, "x", ""))
            Assert.Equal(1.5, CDbl(Formatting.NumberFormatter.LoadSelezioniDefault(file, "x", "")))
            Assert.Equal("7", Formatting.NumberFormatter.LoadSelezioniDefault(file, "Y", ""))
            ' A missing key, like a missing file on the next line, returns the default passed in.
            Assert.Equal("0", Formatting.NumberFormatter.LoadSelezioniDefault(file, "z", "0"))
            Assert.Equal("0", Formatting.NumberFormatter.LoadSelezioniDefault(Path.Combine(cartella, "manca.csv"), "x", "0"))
        Finally
            Directory.Delete(cartella, True)
        End Try
    End Sub

    <Fact>
    Public Sub IntestazioniNumerateESottoparagrafiRientrati()
        ' p and s are passed by reference and act as the chapter and subsection counters.
        Dim p As Integer = 0
        Dim s As Integer = 0
        ' The counter goes up before the title is numbered, and the dashes are as long as " 1.
        ' Carichi", 11 characters.
        Assert.Equal(vbCrLf & " 1. Carichi" & vbCrLf & New String("-"c, 11) & vbCrLf,
                     Formatting.NumberFormatter.ChapterTitle(p, "Carichi"))
        Assert.Equal(1, p)
        ' The other heading names number on the same counter.
        Assert.StartsWith(vbCrLf & " 2. Norme", Formatting.NumberFormatter.NumberedHeading(p, "Norme"))
        Assert.Equal(2, p)
        ' An indent of 4 comes before " 2.1 Neve", and its 9 dashes sit under the same indent.
        Assert.Equal("     2.1 Neve" & vbCrLf & "    " & New String("-"c, 9) & vbCrLf,
                     Formatting.NumberFormatter.SectionTitle(p, s, "Neve", 4))
        Assert.StartsWith("     2.2 Sisma", Formatting.NumberFormatter.ELSTrd_TITOLO_CAPITOLO(p, s, "Sisma", 4))
        ' The subsection title moves s on to 2 and leaves p at 2.
        Assert.Equal(2, s)
        Assert.Equal(2, p)
    End Sub

    <Fact>
    Public Sub IndentTextRientraEAndaACapoEntro80Colonne()
        ' The text is 30 words of "parola" on one line, far more than 80 columns.
        Dim testo As String = Replace(Space(30), " ", "parola ").Trim()
        Dim righe() As String = Formatting.NumberFormatter.IndentText(testo, 18).Split({vbCrLf}, StringSplitOptions.None)
        Assert.True(righe.Length > 1)
        For Each riga As String In righe
            Assert.StartsWith(New String(" "c, 18) & "parola", riga)
            Assert.True(riga.TrimEnd().Length <= 80)
        Next
        ' Rejoining the lines still gives 30 words, so wrapping neither drops nor splits a word.
        Assert.Equal(30, String.Join(" ", righe).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Length)
    End Sub

End Class
