Imports GARBETIA

Namespace Global.Formatting

    ''' <summary>
    ''' Start-up values, settings, folders, editors and report headings shared by the windows.
    ''' Every folder ends with a backslash, so callers build paths by plain concatenation.
    ''' </summary>
    Partial Public NotInheritable Class NumberFormatter

#Region "Avvio e impostazioni"

        ''' <summary>Cartella del programma: la directory di lavoro con "\" finale, posta all'avvio.</summary>
        Public Shared directoryPgm As String = ""

        ''' <summary>Stringa della versione (ReportPrinter.GetVersionString) posta nel titolo.</summary>
        Public Shared versione As String = ""

        ''' <summary>Data di ultima scrittura di ELST_15_Presentazione.dll posta nel titolo.</summary>
        Public Shared LastWrite_ELST_Presentazione As String = ""

        ''' <summary>Valore "x" del file Caratteristiche_Modificabili.csv, letto all'avvio.</summary>
        Public Shared Security As Double

        ''' <summary>Vero se la guida del programma è disponibile (vedi caricamentoOk).</summary>
        Public Shared contextHelpState As Boolean

        ''' <summary>Se Vero rende modificabili i dati dei materiali nella finestra di verifica.</summary>
        Public Shared VersioneVerifica As Boolean

        ''' <summary>Word processor e editor di testo letti dal file degli editor.</summary>
        Public Shared EditorWP As String = ""
        Public Shared EditorASCII As String = ""

        ''' <summary>
        ''' Il main lo pone Falso quando manca PRO_PGM_Info.inf, insieme al menu del manuale: è lo
        ''' stato della guida letto da MessageDialogs.ShowHelpTopic e dai pulsanti di guida.
        ''' </summary>
        Public Shared Property caricamentoOk As Boolean
            Get
                Return contextHelpState
            End Get
            Set(ByVal value As Boolean)
                contextHelpState = value
            End Set
        End Property

        Public Shared ReadOnly Property OPENFOLD As Boolean
            Get
                Return contextHelpState
            End Get
        End Property

        Public Shared ReadOnly Property PathSupFerr As Boolean
            Get
                Return contextHelpState
            End Get
        End Property

        ''' <summary>Cartella del file della guida; il nome del file lo aggiunge il chiamante.</summary>
        Public Shared ReadOnly Property helpFileName As String
            Get
                Return directoryPgm
            End Get
        End Property

        Public Shared ReadOnly Property VersionNumber As String
            Get
                Return RutineMultiProcedura.StringaDellaVersione()
            End Get
        End Property

        ''' <summary>
        ''' Legge dal file CSV il valore della chiave: righe "chiave;valore", chiave senza
        ''' distinzione tra maiuscole e minuscole. Restituisce Predefinito se il file o la chiave
        ''' mancano.
        ''' </summary>
        Public Shared Function LoadSelezioniDefault(ByVal NomeFile As String, ByVal Chiave As String, ByVal Predefinito As String) As String
            If Not IO.File.Exists(NomeFile) Then Return Predefinito
            For Each riga As String In IO.File.ReadAllLines(NomeFile)
                Dim campi() As String = riga.Split(";"c)
                If campi.Length > 1 AndAlso String.Equals(campi(0).Trim(), Chiave.Trim(), StringComparison.OrdinalIgnoreCase) Then
                    Return campi(1).Trim()
                End If
            Next
            Return Predefinito
        End Function

        ''' <summary>Testo nascosto della tabella delle stringhe.</summary>
        Public Shared Function TP(ByVal id As Integer) As String
            Return StringTable.StringTable.GetString(id)
        End Function

        ''' <summary>Secondo carattere della classe di traliccio che sceglie la tabella con elevatore.</summary>
        Public Const elevatoreON As String = "E"

#End Region

#Region "Cartelle"

        ''' <summary>Cartella in cui si scrivono le relazioni: quella del programma.</summary>
        Public Shared ReadOnly Property WorkPath As String
            Get
                Return directoryPgm
            End Get
        End Property

        Public Shared ReadOnly Property ReportFolder As String
            Get
                Return WorkPath
            End Get
        End Property

        Public Shared ReadOnly Property ReportPath As String
            Get
                Return WorkPath
            End Get
        End Property

        Public Shared ReadOnly Property DataFolder As String
            Get
                Return WorkPath
            End Get
        End Property

        Public Shared ReadOnly Property d_Path As String
            Get
                Return WorkPath
            End Get
        End Property

        Public Shared ReadOnly Property Dir_di_Riferimento As String
            Get
                Return WorkPath
            End Get
        End Property

        Public Shared ReadOnly Property The_Path As String
            Get
                Return WorkPath
            End Get
        End Property

        Public Shared ReadOnly Property DirectoryProgetto As String
            Get
                Return WorkPath
            End Get
        End Property

        Public Shared ReadOnly Property drnPC As String
            Get
                Return WorkPath
            End Get
        End Property

        ''' <summary>Cartelle dei dati, delle immagini e dei programmi ausiliari: quella del programma.</summary>
        Public Shared ReadOnly Property DirGen As String
            Get
                Return directoryPgm
            End Get
        End Property

        Public Shared ReadOnly Property PathAuxF As String
            Get
                Return directoryPgm
            End Get
        End Property

        Public Shared ReadOnly Property PERCORSO_RISORSE As String
            Get
                Return directoryPgm
            End Get
        End Property

        ''' <summary>Cartella di RICH.EXE.</summary>
        Public Shared ReadOnly Property attendi As String
            Get
                Return directoryPgm
            End Get
        End Property

        ''' <summary>Lettera dell'unità della cartella del programma.</summary>
        Public Shared ReadOnly Property LetteraUnita As String
            Get
                Return Left(directoryPgm, 1)
            End Get
        End Property

#End Region

#Region "Editor"

        ' Le relazioni RTF vanno al word processor, quelle di solo testo all'editor di testo.
        ' EditorPath, ViewerPath e Percorso sono il comando a cui i chiamanti accodano subito
        ' l'argomento della relazione: terminano con lo spazio che separa i due.

        Public Shared ReadOnly Property EditorPath As String
            Get
                Return EditorWP & " "
            End Get
        End Property

        Public Shared ReadOnly Property EditorDiTesto As String
            Get
                Return EditorWP
            End Get
        End Property

        Public Shared ReadOnly Property PrintProgram As String
            Get
                Return EditorWP
            End Get
        End Property

        Public Shared ReadOnly Property ViewerPath As String
            Get
                Return EditorASCII & " "
            End Get
        End Property

        Public Shared ReadOnly Property Percorso As String
            Get
                Return EditorASCII & " "
            End Get
        End Property

        Public Shared ReadOnly Property foglioStampa As String
            Get
                Return EditorASCII
            End Get
        End Property

        Public Shared ReadOnly Property ApplicationPath As String
            Get
                Return foglioStampa
            End Get
        End Property

#End Region

#Region "Intestazioni della relazione"

        ''' <summary>Titolo di paragrafo numerato: aumenta Paragrafo e sottolinea il titolo.</summary>
        Public Shared Function ChapterTitle(ByRef Paragrafo As Integer, ByVal Titolo As String) As String
            Return StruttureModuloRutine.IntestazioneParagrafo(Paragrafo, Titolo)
        End Function

        Public Shared Function NumberedHeading(ByRef Paragrafo As Integer, ByVal Titolo As String) As String
            Return ChapterTitle(Paragrafo, Titolo)
        End Function

        Public Shared Function ELSTrd_PIEDE(ByRef Paragrafo As Integer, ByVal Titolo As String) As String
            Return ChapterTitle(Paragrafo, Titolo)
        End Function

        Public Shared Function PaginaANumero(ByRef Paragrafo As Integer, ByVal Titolo As String) As String
            Return ChapterTitle(Paragrafo, Titolo)
        End Function

        Public Shared Function FormatHeader(ByRef Paragrafo As Integer, ByVal Titolo As String) As String
            Return ChapterTitle(Paragrafo, Titolo)
        End Function

        Public Shared Function FormatParagraph(ByRef Paragrafo As Integer, ByVal Titolo As String) As String
            Return ChapterTitle(Paragrafo, Titolo)
        End Function

        Public Shared Function DefFileXLS(ByRef Paragrafo As Integer, ByVal Titolo As String) As String
            Return ChapterTitle(Paragrafo, Titolo)
        End Function

        ''' <summary>Titolo di sottoparagrafo "p.s" rientrato di Colonna: aumenta Sottoparagrafo.</summary>
        Public Shared Function SectionTitle(ByRef Paragrafo As Integer, ByRef Sottoparagrafo As Integer, ByVal Titolo As String, ByVal Colonna As Integer) As String
            Return StruttureModuloRutine.IntestazioneSottoparagrafo(Paragrafo, Sottoparagrafo, Titolo, Colonna)
        End Function

        Public Shared Function ELSTrd_TITOLO_CAPITOLO(ByRef Paragrafo As Integer, ByRef Sottoparagrafo As Integer, ByVal Titolo As String, ByVal Colonna As Integer) As String
            Return SectionTitle(Paragrafo, Sottoparagrafo, Titolo, Colonna)
        End Function

        ''' <summary>Testo rientrato di Colonna spazi e mandato a capo entro 80 colonne.</summary>
        Public Shared Function IndentText(ByVal Testo As String, ByVal Colonna As Integer) As String
            Return StruttureModuloRutine.Testo_Allineato_Sin(Testo, Colonna)
        End Function

        Public Shared Function DaRtfEVbANew(ByVal Testo As String, ByVal Colonna As Integer) As String
            Return IndentText(Testo, Colonna)
        End Function

        Public Shared Function intestaCampiXLS(ByVal Riga As String, ByVal Colonna As Integer) As String
            Return IndentText(Riga, Colonna)
        End Function

#End Region

    End Class

End Namespace
