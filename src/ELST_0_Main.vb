' Runs the main menu window of the program. At load it checks the screen size and the number
' culture, builds the window title from a version string and the last-write date of the
' presentation library, shows the opening presentation dialog and loads shared settings into the
' static fields of NumberFormatter. Each menu item either starts an external editor through Shell
' or opens a calculation form modally, disposes it once it closes and then calls
' ELST_Inizializza_Main to reset the status bar. Mouse-enter handlers put a hint in the status
' bar, chosen by the Name of the hovered item. NumberFormatter's fields are the state shared with
' the other forms, so directoryPgm must be set before any path is built from it.
Imports Dialogs
Imports Formatting
Imports Printing

Public NotInheritable Class ELST_0_Main

    ''' <summary>
    ''' Runs once when the form loads, before it is first shown. The order of the steps matters
    ''' because later steps build paths from directoryPgm and the title from versione.
    ''' </summary>
    Private Sub ELST_0_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Application.EnableVisualStyles()
        Dim presentazione As ELST_0_Main_Presentazione = New ELST_0_Main_Presentazione()

        ' directoryPgm is the working directory at start-up plus a trailing backslash, so every
        ' later path is formed by simply appending a file name. If the program is started from
        ' another working directory, all those files are looked up there.
        NumberFormatter.directoryPgm = System.IO.Directory.GetCurrentDirectory() & "\"

        ' If the screen is below 1024 by 768 in either dimension, message 1 is shown and End stops
        ' the process at once, without closing forms normally. Or does not short-circuit, so both
        ' comparisons are evaluated, which has no side effect here.
        If Screen.PrimaryScreen.Bounds.Width < 1024 Or Screen.PrimaryScreen.Bounds.Height < 768 Then
            MessageDialogs.MostraMessaggiBox(1, MessageBoxIcon.Error, MessageBoxButtons.OK)
            End
        End If
        ' A decimal separator other than a comma only shows message 2, and loading continues. CDbl
        ' below follows the current culture, so the same numeric text can convert to a different
        ' value under another separator.
        If System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator <> "," Then
            MessageDialogs.MostraMessaggiBox(2, MessageBoxIcon.Error, MessageBoxButtons.OK)
        End If

        NumberFormatter.versione = ReportPrinter.GetVersionString()
        ' FileInfo does not require the file to exist. If the library is missing, LastWriteTime
        ' returns a fixed default time instead of throwing, so the title still gets a date string.
        Dim fileProgrammaPresentazione As System.IO.FileInfo = New System.IO.FileInfo(NumberFormatter.directoryPgm & "ELST_15_Presentazione.dll")
        NumberFormatter.LastWrite_ELST_Presentazione = LastWriteFile(fileProgrammaPresentazione)
        ' The title is the fixed label, then the version string, a space and the adjusted date
        ' from LastWriteFile. The trailing empty string adds nothing.
        Me.Text = "GARBETIA" & NumberFormatter.versione & " " & NumberFormatter.LastWrite_ELST_Presentazione & ""

        'Mostra il Quadro Iniziale
        ReportPrinter.CenterTitle(Me, 4.9)
        StatusLabel.Text = "ELST --> Caricamento Componenti..."
        presentazione.QuadroIniziale = True
        ' ShowDialog blocks here until the presentation closes, so the remaining loading steps run
        ' only afterwards. QuadroIniziale is True here and False in ExitItem_Click; that is how
        ' the two uses of the same dialog differ on this side.
        presentazione.ShowDialog()

        ' The text returned by LoadSelezioniDefault for the CSV path, "x" and an empty string is
        ' converted with CDbl. Text that is not numeric in the current culture raises
        ' InvalidCastException and aborts the load.
        StatusLabel.Text = "ELST --> Caricamento Dati da File..."
        'Carica Security dal file SElezioni_Modificabili
        NumberFormatter.Security = CDbl(NumberFormatter.LoadSelezioniDefault(NumberFormatter.directoryPgm & "Unita_Misura_Modificabili\Caratteristiche_Modificabili.csv", "x", ""))

        'VerificaEset solo se non è in fase di variazione
        StatusLabel.Text = "ELST --> Definizione Memoria per Variabili esterne al Programma..."

        'Verifica che esitano tutti gli editor:
        Dim fprogramma As ELST_ProgrammiInterfaccia
        ' The object initializer sets FaseDiVariazione to False and the editor file path after the
        ' constructor has run. The two editor paths are then copied into the shared fields and the
        ' object is disposed, so these fields are what the Shell calls in the menu handlers use.
        fprogramma = New ELST_ProgrammiInterfaccia() With {.FaseDiVariazione = False, .FiledegliEditor = NumberFormatter.directoryPgm & "ELST_File_Degli_Editor_ELST_Gen.csv"}
        'verifica l'esistenza del File
        NumberFormatter.EditorWP = fprogramma.WordProcessor
        NumberFormatter.EditorASCII = fprogramma.EditorASCII
        fprogramma.Dispose()

        ' The status is left on the loading message. The Activated/Shown handler, which runs after
        ' Load, resets it.
        StatusLabel.Text = "ELST --> Caricamento Componenti..."
    End Sub

    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    '*** Sezione Generale Messa a Disposizione
    '
    Private Sub ELST_0_Main_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Shown
        ' Handles both Shown and Activated, so it runs again each time the window regains focus,
        ' for example after each modal module closes. caricamentoOk is set to True first and
        ' cleared only when the info file is missing.
        NumberFormatter.caricamentoOk = True
        ELST_Inizializza_Main()

        ' These file checks repeat on every activation, but nothing here sets Enabled back to
        ' True. An item disabled once stays disabled for the session, even if the file appears
        ' later.
        If Not System.IO.File.Exists(NumberFormatter.directoryPgm & "ELST_File_Degli_Editor_ELST_Gen.csv") Then
            ProgramInterfaceItem.Enabled = False
        End If

        If Not System.IO.File.Exists(NumberFormatter.directoryPgm & "PRO_PGM_Info.inf") Then
            ManualItem.Enabled = False
            NumberFormatter.caricamentoOk = False
        End If
    End Sub

    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    '*** Sezione Generale pulizia LbMain Quando esce dal menu.
    '
    Private Sub TopMenu_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
       DocumentMenu.MouseEnter, SingleSpanMenu.MouseEnter, StairsMenu.MouseEnter, BalconiesMenu.MouseEnter, _
       FloorMenu.MouseEnter, HelpMenu.MouseEnter
        'Sfiora il menu
        Dim name As String = DirectCast(sender, ToolStripMenuItem).Name
        ' The hint is chosen by the item's Name property, not by the variable name in the Handles
        ' list. A Name that matches no case leaves the status text unchanged, and every listed
        ' case sets a single space.
        Select Case name
            Case "Menu1" : StatusLabel.Text = " "
            Case "Menu2" : StatusLabel.Text = " "
            Case "Menu3" : StatusLabel.Text = " "
            Case "Menu4" : StatusLabel.Text = " "
            Case "Menu5" : StatusLabel.Text = " "
            Case "Menu6" : StatusLabel.Text = " "
        End Select
    End Sub

    Private Sub DocumentMenuItems_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
          ProgramInterfaceItem.MouseEnter, OpenAsciiEditorItem.MouseEnter, ExitItem.MouseEnter, _
          OpenWordProcessorItem.MouseEnter, OpenEditorItem.MouseEnter

        'Sfiora il menu
        Dim name As String = DirectCast(sender, ToolStripMenuItem).Name
        ' The same rule applies as for the top menu: only the listed Name values change the text,
        ' each to a single space.
        Select Case name
            Case "Menu1_1" : StatusLabel.Text = " "
            Case "Menu1_2" : StatusLabel.Text = " "
            Case "Menu1_3" : StatusLabel.Text = " "
            Case "Menu1_4" : StatusLabel.Text = " "
            Case "Menu1_5" : StatusLabel.Text = " "
        End Select
    End Sub

    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    '*** Sezione Generale Per fare modifiche -  Menu1_1
    '
    Private Sub ProgramInterfaceItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramInterfaceItem.Click
        ' Builds the same interface object as at load, but with FaseDiVariazione True and the
        ' current editor paths passed in. Whatever paths it holds afterwards replace the shared
        ' ones, so an unchanged value comes back as it was.
        StatusLabel.Text = "ELST --> Definizione Caratteristiche Prodotto ..."

        Dim fprogramma As ELST_ProgrammiInterfaccia
        fprogramma = New ELST_ProgrammiInterfaccia() With {.FaseDiVariazione = True,
                                                           .WordProcessor = NumberFormatter.EditorWP,
                                                           .EditorASCII = NumberFormatter.EditorASCII,
                                                           .FiledegliEditor = NumberFormatter.directoryPgm & "ELST_File_Degli_Editor_ELST_Gen.csv"}
        NumberFormatter.EditorWP = fprogramma.WordProcessor
        NumberFormatter.EditorASCII = fprogramma.EditorASCII
        fprogramma.Dispose()
    End Sub

    Private Sub OpenAsciiEditorItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenAsciiEditorItem.Click
        StatusLabel.Text = "ELST --> Variabili Comuni -  Input:"
        ' Shell starts the ASCII editor with the quoted program directory as its argument; since
        ' directoryPgm already ends with a backslash, the argument ends with two. Shell does not
        ' wait by default, so the status is reset at once while the editor keeps running. An
        ' editor path that cannot be found makes Shell throw FileNotFoundException.
        Shell(Chr(34) & NumberFormatter.EditorASCII & Chr(34) & " " & Chr(34) & NumberFormatter.directoryPgm & "\" & Chr(34), AppWinStyle.NormalFocus)
        ELST_Inizializza_Main()
    End Sub

    Private Sub OpenWordProcessorItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenWordProcessorItem.Click
        StatusLabel.Text = "ELST --> Calcolo del Numero Valida:"
        ' Same launch as OpenAsciiEditorItem_Click, but with the word processor path held in
        ' EditorWP.
        Shell(Chr(34) & NumberFormatter.EditorWP & Chr(34) & " " & Chr(34) & NumberFormatter.directoryPgm & "\" & Chr(34), AppWinStyle.NormalFocus)
        ELST_Inizializza_Main()
    End Sub

    Private Sub OpenEditorItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenEditorItem.Click
        StatusLabel.Text = "ELST --> File degli Editor Utilizzati:"
        ' Runs exactly the same command as OpenAsciiEditorItem_Click; only the status text
        ' differs.
        Shell(Chr(34) & NumberFormatter.EditorASCII & Chr(34) & " " & Chr(34) & NumberFormatter.directoryPgm & "\" & Chr(34), AppWinStyle.NormalFocus)
        ELST_Inizializza_Main()
    End Sub

    '... Esce programma di Presentazione
    Private Sub ExitItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitItem.Click
        StatusLabel.Text = "ELST --> Uscita dal programma"
        ' A new presentation dialog is shown with QuadroIniziale False and Uscire True. The
        ' program ends only if Uscire is still True once the dialog closes; otherwise the menu
        ' stays open.
        Dim presentazione As ELST_0_Main_Presentazione = New ELST_0_Main_Presentazione()
        presentazione.QuadroIniziale = False
        presentazione.Uscire = True
        presentazione.ShowDialog()
        ' End stops the process immediately, skipping FormClosing and the other shutdown events of
        ' any open forms.
        If presentazione.Uscire Then
            End
        End If
    End Sub

    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    '*** Menu2_2 Solo 1 Campata
    '
    Private Sub SingleSpanMenuItems_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
      SingleSpanBalconiesMenu.MouseEnter, SingleSpanStepsMenu.MouseEnter, SteelRectangularBalconyItem.MouseEnter, ConcreteRectangularBalconyItem.MouseEnter, _
      SandwichBalconyItem.MouseEnter, SteelRectangularStepsItem.MouseEnter

        Dim name As String = DirectCast(sender, ToolStripMenuItem).Name
        ' The hint is chosen by Name. Menu2_1 and Menu2_2 clear it to an empty string rather than
        ' to a space as the top menus do.
        Select Case name
            Case "Menu2_1" : StatusLabel.Text = ""
            Case "Menu2_2" : StatusLabel.Text = ""
            Case "Menu2_1_Q" : StatusLabel.Text = "Seleziona Balconi Ambito Sezioni Rettangolari."
            Case "Menu2_2_R" : StatusLabel.Text = "Seleziona Balconi Ambito Sezioni Generali."
            Case "Menu2_1_R" : StatusLabel.Text = "Seleziona Solaio Latero-Cemento Sezioni Rettangolari."
            Case "Menu2_1_C" : StatusLabel.Text = "Seleziona Solaio Latero-Cemento Sezioni Generali."
        End Select

    End Sub

    Private Sub SteelRectangularBalconyItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteelRectangularBalconyItem.Click

        StatusLabel.Text = "RUN -> ELST Balconi Rettangolare T.A."

        ' This pattern is shared by every module handler below. The form is created, ShowDialog
        ' blocks until the user closes it, Dispose releases it, and ELST_Inizializza_Main clears
        ' the status text. A new instance is made on every click, so none of its instance fields
        ' carry over between runs.
        Dim balconi As ELST_T_TA = New ELST_T_TA()
        balconi.ShowDialog()
        balconi.Dispose()

        'pulisce la presentazione
        ELST_Inizializza_Main()

    End Sub

    Private Sub ConcreteRectangularBalconyItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConcreteRectangularBalconyItem.Click
        StatusLabel.Text = "RUN -> ELST Balconi Rettangolare C"

        ' Same create, show, dispose and reset sequence, with the concrete balcony form.
        Dim balconi As ELST_C = New ELST_C()
        balconi.ShowDialog()
        balconi.Dispose()

        'pulisce la presentazione
        ELST_Inizializza_Main()
    End Sub

    Private Sub SandwichBalconyItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SandwichBalconyItem.Click
        StatusLabel.Text = "RUN -> ELST Solo 1 Campata"

        ' Same sequence; unlike SteelRectangularStepsItem_Click, no reference to this form is
        ' passed in.
        Dim balconi As ELST_2_VerSezQ = New ELST_2_VerSezQ()
        balconi.ShowDialog()
        balconi.Dispose()

        'pulisce la presentazione
        ELST_Inizializza_Main()
    End Sub

    'Chiama balconi solo 1 campata 2
    Private Sub SteelRectangularStepsItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteelRectangularStepsItem.Click

        StatusLabel.Text = "RUN -> ELST Balconi Ambito Generale"

        Dim balconi As ELST_2_VerSezT = New ELST_2_VerSezT()
        ' The module gets a reference to this form before it is shown. It is disposed after it
        ' closes, as is the module in SandwichBalconyItem_Click.
        balconi.objForm = Me
        balconi.ShowDialog()
        balconi.Dispose()

        'pulisce la presentazione
        ELST_Inizializza_Main()
    End Sub

    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    '*** Menu2_2 Gradini
    '
    Private Sub StairsMenuItems_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
       BalconyPlanItem.MouseEnter, StairsItem.MouseEnter, DiaphragmsItem.MouseEnter, _
       BracketsItem.MouseEnter, CurvedInAirItem.MouseEnter, TedusItem.MouseEnter, TestItem.MouseEnter

        Dim name As String = DirectCast(sender, ToolStripMenuItem).Name
        ' Each listed Name gets its own stairs hint. Menu3_test and Menu3_6 are matched like the
        ' others, purely by Name.
        Select Case name
            Case "Menu3_1" : StatusLabel.Text = "Seleziona Gradini Pedata In Aria."
            Case "Menu3_2" : StatusLabel.Text = "Seleziona Gradini Pedata In Pressione."
            Case "Menu3_3" : StatusLabel.Text = "Seleziona Gradini Pedata  T.A."
            Case "Menu3_4" : StatusLabel.Text = "Seleziona Gradini Fascia "
            Case "Menu3_5" : StatusLabel.Text = "Seleziona Gradini Curvi In Aria."
            Case "Menu3_test" : StatusLabel.Text = "Seleziona Gradini Fascia Curvi"
            Case "Menu3_6" : StatusLabel.Text = "Versamento su Tedus"

        End Select

    End Sub

    Private Sub BalconyPlanItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalconyPlanItem.Click
        StatusLabel.Text = "RUN -> ELST Balconi"
        ' Same create, show, dispose and reset sequence as the balcony handlers.
        Dim balconi As ELST_3_1_BalconiP = New ELST_3_1_BalconiP()
        balconi.ShowDialog()
        balconi.Dispose()
        ELST_Inizializza_Main()
    End Sub

    Private Sub StairsItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StairsItem.Click
        StatusLabel.Text = "RUN -> ELST Gradini"
        Dim gradini As ELST_3_2_GradiniP = New ELST_3_2_GradiniP()
        gradini.ShowDialog()
        gradini.Dispose()
        ELST_Inizializza_Main()
    End Sub

    Private Sub DiaphragmsItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiaphragmsItem.Click
        StatusLabel.Text = "RUN -> ELST Diaframmi"

        ' No form is created for this entry. A modal message box is shown and the status text is
        ' reset once it is closed.
        MessageBox.Show("Modulo in Via di Sviluppo", "Attenzione", MessageBoxButtons.OK)

        'pulisce la presentazione
        ELST_Inizializza_Main()
    End Sub

    Private Sub BracketsItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BracketsItem.Click

        ' The status text matches CurvedInAirItem_Click and TedusItem_Click, but this entry does
        ' open a form, using the usual create, show and dispose sequence.
        StatusLabel.Text = "RUN -> Comando per Bridge in Java"
        Dim mensoloni As ELST_3_4_MensoloniP = New ELST_3_4_MensoloniP()
        mensoloni.ShowDialog()
        mensoloni.Dispose()
        'pulisce la presentazione
        ELST_Inizializza_Main()

    End Sub

    Private Sub CurvedInAirItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurvedInAirItem.Click
        StatusLabel.Text = "RUN -> Comando per Bridge in Java"
        ' Like DiaphragmsItem_Click, this shows only a modal message box and then resets the
        ' status.
        MessageBox.Show("Modulo in Via di Sviluppo", "Attenzione", MessageBoxButtons.OK)
        'pulisce la presentazione
        ELST_Inizializza_Main()
    End Sub

    Private Sub TedusItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TedusItem.Click
        StatusLabel.Text = "RUN -> Comando per Bridge in Java"
        MessageBox.Show("Modulo in Via di Sviluppo", "Attenzione", MessageBoxButtons.OK)
        'pulisce la presentazione
        ELST_Inizializza_Main()
    End Sub

    Private Sub TestItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestItem.Click
        StatusLabel.Text = "RUN -> ELST Balconi"
        ' Same modal sequence, with the status text also used by BalconyPlanItem_Click and by
        ' clicks on the form surface.
        Dim balconi As ELST_3_test = New ELST_3_test()
        balconi.ShowDialog()
        balconi.Dispose()
        ELST_Inizializza_Main()
    End Sub

    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    '*** Menu3_1_4 Balconi Ferro.
    '
    Private Sub BalconiesMenuItems_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    CantileverItem.MouseEnter, BalconyRebarItem.MouseEnter

        Dim name As String = DirectCast(sender, ToolStripMenuItem).Name
        ' Only these two Names set a hint; any other Name leaves the current text.
        Select Case name
            Case "Menu3_2_1" : StatusLabel.Text = "Seleziona Balconi In Aria."
            Case "Menu3_2_2" : StatusLabel.Text = "Seleziona Balconi In Pressione"
        End Select

    End Sub

    Private Sub CantileverItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CantileverItem.Click
        StatusLabel.Text = "RUN -> ELST Sbalzo Putrelle"
        ' Same create, show, dispose and reset sequence for the cantilever joist module.
        Dim balconi As Sbalzo_Putrelle = New Sbalzo_Putrelle()
        balconi.ShowDialog()
        balconi.Dispose()
        ELST_Inizializza_Main()
    End Sub

    Private Sub BalconyRebarItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalconyRebarItem.Click
        StatusLabel.Text = "RUN -> ELST Balconi Ferro"
        Dim balconi As ELST_4_1_Balconi_Ferro = New ELST_4_1_Balconi_Ferro()
        balconi.ShowDialog()
        balconi.Dispose()
        ELST_Inizializza_Main()
    End Sub

    Private Sub FloorMenuItems_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
      FloorJoistItem.MouseEnter, FloorTrussItem.MouseEnter, FloorUnidirectionalMenu.MouseEnter, _
        FloorTaItem.MouseEnter, FloorSluItem.MouseEnter, FloorRebarItem.MouseEnter

        Dim name As String = DirectCast(sender, ToolStripMenuItem).Name
        ' Menu5_3 clears the text. The Menu5_4 hint is one string joined from two literals.
        Select Case name
            Case "Menu5_1" : StatusLabel.Text = "Seleziona Solaio Putrelle T.A."
            Case "Menu5_2" : StatusLabel.Text = "Seleziona Solaio Ferro Traliccio T.A."
            Case "Menu5_3" : StatusLabel.Text = ""
            Case "Menu5_3_SLU" : StatusLabel.Text = "Seleziona Solaio Ferro Unidirezionale  S.L.U."
            Case "Menu5_3_TA" : StatusLabel.Text = "Seleziona Solaio Ferro Unidirezionale  T.A."
            Case "Menu5_4" : StatusLabel.Text = "Seleziona Solaio a Soletta c.a. Controllo Tagliante." _
                    & " Solo Verìfica"

        End Select

    End Sub

    Private Sub FloorJoistItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FloorJoistItem.Click
        StatusLabel.Text = "RUN -> ELST Putrelle"
        ' The floor handlers from here on repeat the modal module pattern, each with its own form
        ' type.
        Dim solaio As Solaio_Putrelle = New Solaio_Putrelle()
        solaio.ShowDialog()
        solaio.Dispose()
        ELST_Inizializza_Main()
    End Sub

    Private Sub FloorTrussItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FloorTrussItem.Click
        StatusLabel.Text = "RUN -> ELST Traliccio"
        Dim solaio As Solaio_Traliccio = New Solaio_Traliccio()
        solaio.ShowDialog()
        solaio.Dispose()
        ELST_Inizializza_Main()
    End Sub

    Private Sub FloorTaItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FloorTaItem.Click
        StatusLabel.Text = "RUN -> ELST Solaio Unidirezionale T.A."
        Dim solaio As SolaiUNIC_TA = New SolaiUNIC_TA()
        solaio.ShowDialog()
        solaio.Dispose()
        ELST_Inizializza_Main()
    End Sub

    Private Sub FloorSluItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FloorSluItem.Click
        StatusLabel.Text = "RUN -> ELST Bridge In Java "
        ' The status text differs from the others, but the sequence is the same modal create, show
        ' and dispose.
        Dim solaio As ELST_5_SolaiUNIC_SLU = New ELST_5_SolaiUNIC_SLU()
        solaio.ShowDialog()
        solaio.Dispose()
        ELST_Inizializza_Main()
    End Sub

    Private Sub FloorRebarItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FloorRebarItem.Click
        StatusLabel.Text = "RUN -> ELST Solai Soletta c.a."
        Dim solaio As ELST_5_Solai_Ferro = New ELST_5_Solai_Ferro()
        solaio.ShowDialog()
        solaio.Dispose()
        ELST_Inizializza_Main()
    End Sub


    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    '. *** Sezione Generale Menu 6 Visualizzazione Manuale Informazioni.
    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    Private Sub HelpMenuItems_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         ManualItem.MouseEnter, AboutItem.MouseEnter

        Dim name As String = DirectCast(sender, ToolStripMenuItem).Name
        ' Only Menu6_1 and Menu6_2 set a hint.
        Select Case name
            Case "Menu6_1" : StatusLabel.Text = "Manuale Utilizzo Programma."
            Case "Menu6_2" : StatusLabel.Text = "Informazioni Sul Programma"
        End Select

    End Sub

    Public Sub Manuale_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ManualItem.Click
        StatusLabel.Text = "Manuale Utilizzo Programma"
        ' Opens help topic 0 through MessageDialogs, with this form as owner. The Activated
        ' handler disables ManualItem when the info file is missing, so this is reachable only
        ' while that file exists.
        MessageDialogs.ShowHelpTopic(Me, 0)
    End Sub

    Public Sub Informazioni_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutItem.Click
        StatusLabel.Text = "Informazioni Sul Programma"
        ' Shown modally and blocks until closed. Unlike the module handlers, the status text is
        ' not reset afterwards.
        Dim informazioni As ELST_6_Informazioni = New ELST_6_Informazioni
        informazioni.ShowDialog()
    End Sub

    Private Sub ELST_0_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        ' Clicking the form's own surface, outside the menus and controls, sets this fixed status
        ' text.
        StatusLabel.Text = "RUN -> ELST Balconi"
    End Sub

    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    '. *** Sezione Generale Fine Programma.
    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    Private Sub ELST_Inizializza_Main()
        ' Called after every module or editor launch and on each activation, so the status bar
        ' returns to this prefix.
        StatusLabel.Text = "ELST --> "
    End Sub

    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    '. *** Sezione Generale Per creare stringa con settimana/giorno/mese/anno 1/91
    '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^
    Private Function LastWriteFile(ByVal fType As System.IO.FileInfo) As String
        Dim stringaDate As String
        ' Takes the file's last-write date without its time, formatted with the current culture's
        ' short date pattern. The code below then adjusts only its first characters.
        stringaDate = fType.LastWriteTime.Date.ToShortDateString

        ' A leading "0" gets "1" put in front, so a string starting "05" becomes "105".
        If stringaDate.Substring(0, 1) = "0" Then
            stringaDate = "1" & stringaDate
        ElseIf stringaDate.Substring(0, 1) = "1" Then
            ' A single "1" followed by "/" gets another "1" in front, so "1/" becomes "11/". A "1"
            ' followed by anything else, such as "12", goes to the else branch and is kept as it
            ' is.
            If stringaDate.Substring(1, 1) = "/" Then
                stringaDate = "1" & stringaDate
            Else
                stringaDate = "" & stringaDate
            End If
        Else
            ' Any other first character, including 2 to 9, gets "1" put in front: "7/" becomes
            ' "17/" and "25" becomes "125".
            stringaDate = "1" & stringaDate
        End If

        ' The result is used only in the window title built during Load.
        LastWriteFile = stringaDate
    End Function

End Class
