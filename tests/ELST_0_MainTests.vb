Imports System.IO

''' <summary>The start and the main window, as My.Application runs them.</summary>
Public Class ELST_0_MainTests

    ' The start sets the shared paths and editors: they are given back when the main window closes.
    Private Shared Function Avvia() As ELST_0_Main
        ' These four shared values are saved before the main window is built, because its start
        ' overwrites them. The FormClosed handler puts them back, so later tests see the values
        ' they had before.
        Dim cartella As String = Formatting.NumberFormatter.directoryPgm
        Dim editorWP As String = Formatting.NumberFormatter.EditorWP
        Dim editorASCII As String = Formatting.NumberFormatter.EditorASCII
        Dim guida As Boolean = Formatting.NumberFormatter.caricamentoOk
        ' The current directory becomes the test output folder, so the program folder and editor
        ' path come out under BaseDirectory, as the first test asserts.
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Dim principale As New ELST_0_Main()
        AddHandler principale.FormClosed,
            Sub()
                Formatting.NumberFormatter.directoryPgm = cartella
                Formatting.NumberFormatter.EditorWP = editorWP
                Formatting.NumberFormatter.EditorASCII = editorASCII
                Formatting.NumberFormatter.caricamentoOk = guida
            End Sub
        ' Showing through Modali.Esegui collects every message box raised during start. An empty
        ' list means the start ran without prompting.
        Dim messaggi As List(Of String) = Modali.Esegui(Sub() principale.Show())
        Assert.Empty(messaggi)
        Return principale
    End Function

    <Fact>
    Public Sub AvvioLeggeImpostazioniEdEditorEApreUnModuloDalMenu()
        Dim principale As ELST_0_Main = Avvia()
        Try
            ' The expected folder is BaseDirectory with exactly one trailing backslash, whatever
            ' separator it already ended with.
            Assert.Equal(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar) & "\", Formatting.NumberFormatter.directoryPgm)
            Assert.Equal(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EditorTesto.exe"), Formatting.NumberFormatter.EditorWP)
            Assert.True(principale.ManualItem.Enabled)
            Assert.True(principale.ProgramInterfaceItem.Enabled)
            Assert.True(Formatting.NumberFormatter.caricamentoOk)
            Dim aperta As Form = Nothing
            ' The menu item opens its module as a form. The callback only keeps a reference so its
            ' type can be checked.
            Modali.Esegui(Sub() principale.SteelRectangularBalconyItem.PerformClick(), Sub(f) aperta = f)
            Assert.IsType(Of ELST_T_TA)(aperta)
            Assert.Equal("ELST --> ", principale.StatusLabel.Text)
        Finally
            ' Closing in Finally raises FormClosed, so the shared values are restored even when an
            ' assertion fails.
            principale.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UscitaAnnullataLasciaIlProgrammaAperto()
        Dim principale As ELST_0_Main = Avvia()
        Try
            Dim domanda As ELST_0_Main_Presentazione = Nothing
            ' Exit first asks through ELST_0_Main_Presentazione. Answering No must leave Uscire
            ' false and the main window visible.
            Modali.Esegui(Sub() principale.ExitItem.PerformClick(),
                          Sub(f)
                              domanda = CType(f, ELST_0_Main_Presentazione)
                              domanda.cmdNo.PerformClick()
                          End Sub)
            Assert.False(domanda.Uscire)
            Assert.True(principale.Visible)
        Finally
            principale.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ModuliInSviluppoRispondonoConIlLoroMessaggio()
        Dim principale As ELST_0_Main = Avvia()
        Try
            ' Each of these menu items must answer with exactly one message box carrying the same
            ' text.
            For Each voce As ToolStripMenuItem In {principale.DiaphragmsItem, principale.CurvedInAirItem, principale.TedusItem}
                Assert.Equal({"Modulo in Via di Sviluppo"}, Modali.Esegui(Sub() voce.PerformClick()))
            Next
        Finally
            principale.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EditorDaFileEVariazioneConservataNelFile()
        ' A unique temporary folder keeps this editor file apart from any other, and Finally
        ' deletes it with its contents.
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "editor_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Dim fileEditor As String = Path.Combine(cartella, "editor.csv")
        Try
            ' Each line is key;value. The WordProcessor entry comes back joined to the file's
            ' folder, while the EditorASCII entry comes back unchanged.
            File.WriteAllLines(fileEditor, {"WordProcessor;Visore.exe", "EditorASCII;/usr/bin/editor"})
            Dim lettura As New ELST_ProgrammiInterfaccia() With {.FaseDiVariazione = False, .FiledegliEditor = fileEditor}
            Assert.Equal(Path.Combine(cartella, "Visore.exe"), lettura.WordProcessor)
            Assert.Equal("/usr/bin/editor", lettura.EditorASCII)
            Dim variazione As ELST_ProgrammiInterfaccia = Nothing
            ' With FaseDiVariazione True, building the object opens the editing window, so it runs
            ' inside Modali.Esegui. OK writes the edited value back as the file's second line.
            Modali.Esegui(Sub() variazione = New ELST_ProgrammiInterfaccia() With {.FaseDiVariazione = True, .WordProcessor = lettura.WordProcessor, .EditorASCII = lettura.EditorASCII, .FiledegliEditor = fileEditor},
                          Sub(f)
                              Dim finestra = CType(f, ELST_ProgrammiInterfaccia)
                              finestra.txtEditorASCII.Text = "/usr/bin/altro"
                              finestra.cmdOK.PerformClick()
                          End Sub)
            Assert.Equal("/usr/bin/altro", variazione.EditorASCII)
            Assert.Equal("EditorASCII;/usr/bin/altro", File.ReadAllLines(fileEditor)(1))
        Finally
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Class
