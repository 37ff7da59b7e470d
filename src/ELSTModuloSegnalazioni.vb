''' <summary>
''' Turns numeric codes into modal message boxes for the structural-calculation procedure. Each
''' public routine maps a main code N, and in several routines a sub-reason, to an Italian text,
''' then shows that text with its own title, icon and buttons. The message routines other than
''' Domanda write into the shared module field TestoMessaggio and use the double line feed in aCapo
''' as a paragraph break, so the field only ever holds the last message built. Codes with no
''' matching case fall to a generic text asking the user to report the number. Domanda is the only
''' routine that returns the user's answer; Stoppa ends the program once its box closes, and
''' vediHELP falls back to Avvertenza when it cannot open a help page.
''' </summary>
Module ELSTModuloSegnalazioni

    ''' <summary>
    ''' Shared scratch buffer: every message routine assigns it from scratch with "=" in each branch
    ''' before MessageBox.Show, so no text from an earlier call leaks into a new one; Domanda
    ''' declares a local of the same name and leaves this field untouched.
    ''' </summary>
    Private TestoMessaggio As String                  'Campo argomento Messaggio
    ''' <summary>
    ''' Two line feeds in a row leave an empty line between message parts, so "A" + aCapo + "B"
    ''' shows A, a blank line, then B; a single ControlChars.Lf is used where the code wants a line
    ''' break with no gap.
    ''' </summary>
    Private aCapo As String = ControlChars.Lf + ControlChars.Lf 'Contenuto dell'EndOfList originario

    ''' <summary>
    ''' Shows a notice whose title is always "SI FA NOTARE CHE", with only the text depending on N.
    ''' Icon and buttons default to Warning and OK and may be overridden, but as a Sub it discards
    ''' the button pressed, so a different button set only changes what the user sees.
    ''' </summary>
    Public Sub Avvertenza(ByVal N As Integer,
                         Optional ByVal Icona As MessageBoxIcon = MessageBoxIcon.Warning,
                         Optional ByVal Pulsante As MessageBoxButtons = MessageBoxButtons.OK)
        'Setta i testi dei messaggi di errore in una RadioBox
        Dim Titolo As String = "SI FA NOTARE CHE"  'Nel caso non sia definito un titolo specifico entro IF-Else 
        'Scrive il testo del messaggio in funzione dell'errore di tipizzazione rilevato 
        Select Case N
            ' Code 1 is also what vediHELP raises when its Index has no help topic.
            Case 1
                TestoMessaggio = "Non è ancora disponibile la GUIDA per l'argomento selezionato."

            ' Code 2 is what vediHELP raises when the global gHELP flag is off, before any help
            ' path is built.
            Case 2
                TestoMessaggio = "NON È POSSIBILE VISUALIZZARE LA GUIDA IN LINEA!" +
                                 aCapo +
                                 "I file ManulaleELST.CHM non è stato trovato" + ControlChars.Lf +
                                 "nella cartella della procedura." +
                                 aCapo +
                                 "Se si desidera operare con la guida in linea, procurarsi" +
                                 aCapo +
                                 "il file e porlo nella cartella."

            ' Code 3 is a single line with no paragraph breaks.
            Case 3
                TestoMessaggio = "LA STAMPA SARÀ ACCODATA A QUELLA DELL'ELEMENTO PRECEDENTE"

            Case 4
                TestoMessaggio = "CON L'INTERASSE DATO, LO STRATO INERTE NON PUÒ CONTENERE TAVELLONI." +
                                 aCapo +
                                 "Se si prevede di utilizzare tavelloni, variare l'interasse."



            ' Any other N, including 0 and negatives, is embedded in the text, e.g. Avvertenza(7)
            ' shows "...AVVERTENZA n° 7", a blank line, "non è disponibile!", a blank line and the
            ' request to report it.
            Case Else
                TestoMessaggio = "Il messaggio relativo all'AVVERTENZA n° " +
                                 N.ToString +
                                 aCapo +
                                 "non è disponibile!" +
                                 aCapo +
                                 "Pregasi segnalare il numero sopra indicato al fornitore della Procedura."

        End Select

        'Attiva la diplayizzazione del messaggio e attende selezione tasto "OK"
        MessageBox.Show(TestoMessaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Shows a warning for code N, with an optional sub-reason that picks the explanatory sentence.
    ''' Sottomotivo is a Byte whose default Nothing is 0, so callers pass 1 to 255 and 0 means no
    ''' sub-reason.
    ''' </summary>
    Public Sub Attenzione(ByVal N As Integer, Optional ByVal Sottomotivo As Byte = Nothing)
        'Setta Visualizzazione e testi dei messaggi di Attenzione in una RadioBox
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Warning
        ' Built just below from N and, when it is non-zero, Sottomotivo.
        Dim Titolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK 'Il MesageBox contiene un solo tasto: "OK"


        'Nel caso non sia definito un titolo specifico entro IF-Else 
        If Sottomotivo <> Nothing Then
            ' Comparing a Byte with Nothing compares it with 0, so Attenzione(1, 3) gets the title
            ' "ATTENZIONE n° 1/3" while Attenzione(3) gets "ATTENZIONE n° 3".
            Titolo = "ATTENZIONE n° " +
                   N.ToString + "/" +
                   Sottomotivo.ToString
        Else
            Titolo = "ATTENZIONE n° " +
                   N.ToString

        End If


        'Scrive il testo del messaggio
        Select Case N

            ' Code 1 is a three-part text: fixed header, the sub-reason sentence, then a fixed
            ' instruction. A sub-reason outside 1–10 leaves the middle empty, so the header's
            ' aCapo and the footer's aCapo meet and the gap grows to three empty lines.
            Case 1
                TestoMessaggio = "IL CALCOLO NON PUÒ ESSERE ESEGUITO !" +
                                 aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoMessaggio = TestoMessaggio + "La luce è nulla."
                    Case 2
                        TestoMessaggio = TestoMessaggio + "La lunghezza è nulla."
                    Case 3
                        TestoMessaggio = TestoMessaggio + "Non sono previsti monconi superiori."
                    Case 4
                        TestoMessaggio = TestoMessaggio + "Ferri esterni alla sezione di calcestruzzo."
                    Case 5
                        TestoMessaggio = TestoMessaggio + "Copriferri minimi non rispettati."
                    Case 6
                        TestoMessaggio = TestoMessaggio + "Area della sezione nulla."
                    Case 7
                        TestoMessaggio = TestoMessaggio + "Sequenza dei vertici errata."
                    Case 8
                        TestoMessaggio = TestoMessaggio + "Ricontrollare i dati."
                    Case 9
                        TestoMessaggio = TestoMessaggio + "Trazione centrata in assenza di armature."
                    Case 10
                        TestoMessaggio = TestoMessaggio + "Mancano armature in zona tesa."


                End Select

                ' Worked example: Attenzione(1, 6) shows "IL CALCOLO NON PUÒ ESSERE ESEGUITO !", a
                ' blank line, "Area della sezione nulla.", a blank line, then "OCCORRE VARIARE I
                ' DATI E RIPROVARE.".
                TestoMessaggio = TestoMessaggio +
                                 aCapo + "OCCORRE VARIARE I DATI E RIPROVARE."

            ' Unlike code 1, codes 2, 3 and 4 add no closing instruction. Their text ends with the
            ' sub-reason sentence or, when none matches, with the header's trailing aCapo.
            Case 2
                TestoMessaggio = "IL DATO NON PUÒ ESSERE ACCETTATO !" +
                                 aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoMessaggio = TestoMessaggio + "L'ALTEZZA DEL TAVELLONE INDICATO SUPERA QUELLA DELLA PUTRELLA !"
                    Case 2
                        TestoMessaggio = TestoMessaggio + "LA LARGHEZZA DEL TAVELLONE DI RIEMPIMENTO INDICATO SUPERA QUELLA DEL TAVELLONE PRINCIPALE !"
                End Select

            ' Code 3 ignores Sottomotivo for the text, though a non-zero value still appears in
            ' the title.
            Case 3
                TestoMessaggio = "OCCORRE SCRIVERE IL SOVRACCARICO RELATIVO ALLA CATEGORIA SCELTA." +
                                 aCapo

            ' Only sub-reason 1 has a sentence here; any other leaves just the header.
            Case 4  '   Nelle funzioni "Undo"
                TestoMessaggio = "L'OPERAZIONE NON PUÒ ESSERE ESEGUITA !" +
                                 aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoMessaggio = TestoMessaggio + "FORNIRE PRIMA TUTTI I DATI RELATIVI ALLA SEZIONE DEL SOLAIO !"

                End Select

            ' The title still carries N and any sub-reason, so the number the user is asked to
            ' report is visible in the caption.
            Case Else
                TestoMessaggio = "Non è stato reperito alcun messaggio !"
                TestoMessaggio = TestoMessaggio +
                                 "Pregasi segnalarne il numero al fornitore della Procedura."


        End Select

        'Attiva la diplayizzazione del messaggio e attende selezione tasto "OK" 
        MessageBox.Show(TestoMessaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1) 'Invia alla MessageBox l'input attuale
    End Sub

    ''' <summary>
    ''' Shows an error-icon box for invalid input data. Unlike Attenzione, the title holds only N,
    ''' so the sub-reason shows only through the sentence it selects. Sottomotivo is an Integer
    ''' defaulting to 0, which matches no case.
    ''' </summary>
    Public Sub ErroreDATI(ByVal N As Integer, Optional ByVal Sottomotivo As Integer = Nothing)
        'Setta i testi dei messaggi di errore nell'inserimento dei dati da tastiera
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Error
        Dim Titolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK 'Il MesageBox contiene un solo tasto: "OK"

        Titolo = "ERRORE n° " +
               N.ToString 'Riporta in Form del MessaggeBox il numero dell'errore tipizzazione


        ' Sub-reason numbers do not restart for each N: code 1 uses 1–10, code 2 uses 9–13 and
        ' code 3 uses 14–15. The same Sottomotivo therefore picks different sentences; 9 under
        ' code 1 says the tapering exceeds the overhang, while under code 2 it reports a null
        ' base.
        Select Case N

            Case 1
                TestoMessaggio = " DIMENSIONI DELLA LASTRA NON ACCETTABILI !" +
                                 aCapo
                ' Several sentences carry leading and trailing spaces, which are displayed as part
                ' of the text.
                Select Case Sottomotivo
                    Case 1
                        TestoMessaggio = TestoMessaggio + "LA RASTREMAZIONE DEVE ESSERE VERSO L'ESTERNO"
                    Case 2
                        TestoMessaggio = TestoMessaggio + "  SEZIONE DI ALTEZZA NULLA ALL'INCASTRO     "
                    Case 3
                        TestoMessaggio = TestoMessaggio + "         PRESA DI LUNGHEZZA NULLA           "
                    Case 4
                        TestoMessaggio = TestoMessaggio + "               AGGETTO NULLO                "
                    Case 5
                        TestoMessaggio = TestoMessaggio + "              LUNGHEZZA NULLA               "
                    Case 6
                        TestoMessaggio = TestoMessaggio + "            SEZIONE DI ALTEZZA NULLA        "
                    Case 7
                        TestoMessaggio = TestoMessaggio + "               LARGHEZZA NULLA              "
                    Case 8
                        TestoMessaggio = TestoMessaggio + "          CAMPATA CENTRALE TROPPO CORTA     "
                    Case 9
                        TestoMessaggio = TestoMessaggio + "  LA RASTREMAZIONE È SUPERIORE ALL'AGGETTO  "

                    Case 10
                        TestoMessaggio = TestoMessaggio + "CAMPATA CENTRALE PIÙ LUNGA DELLA LASTRA    "

                End Select

                ' Every path through code 1, matched sub-reason or not, ends with this "Variare i
                ' dati e riprovare." paragraph; codes 2, 3, 5 and 6 follow the same pattern.
                TestoMessaggio = TestoMessaggio + aCapo +
                                 "Variare i dati e riprovare."

            Case 2
                TestoMessaggio = " DIMENSIONI DELLE MENSOLE NON ACCETTABILI !" +
                                 aCapo
                Select Case Sottomotivo
                    Case 9
                        TestoMessaggio = TestoMessaggio + "                   BASE NULLA               "
                    Case 10
                        TestoMessaggio = TestoMessaggio + "  SEZIONE DI ALTEZZA NULLA ALL'INCASTRO     "
                    Case 11
                        TestoMessaggio = TestoMessaggio + "LA RASTREMAZIONE DEVE ESSERE VERSO L'ESTERNO"
                    Case 12
                        TestoMessaggio = TestoMessaggio + "         PRESA DI LUNGHEZZA NULLA           "
                    Case 13
                        TestoMessaggio = TestoMessaggio + "               AGGETTO NULLO                "


                End Select

                TestoMessaggio = TestoMessaggio + aCapo +
                                 "Variare i dati e riprovare."

            Case 3
                TestoMessaggio = " DIMENSIONI DELLE PUTRELLE NON ACCETTABILI !" +
                                 aCapo
                Select Case Sottomotivo
                    Case 14
                        TestoMessaggio = TestoMessaggio + "         PRESA DI LUNGHEZZA NULLA           "
                    Case 15
                        TestoMessaggio = TestoMessaggio + "               AGGETTO NULLO                "


                End Select

                TestoMessaggio = TestoMessaggio + aCapo +
                                 "Variare i dati e riprovare."

            ' Code 4 has no sub-reasons, so any Sottomotivo passed is ignored.
            Case 4
                TestoMessaggio = "L'ALTEZZA DEL SOLAIO È INFERIORE AL MINIMO DI LEGGE PER LA LUCE DATA"
                TestoMessaggio = TestoMessaggio + aCapo +
                                 "Variare i dati e riprovare."

            ' Codes 5 and 6 share the header and list similar sentences under different numbers.
            ' "MANCANO LE ARMATURE !" is sub-reason 3 under code 5 but 2 under code 6, so callers
            ' must use the numbering of the code they raise.
            Case 5
                TestoMessaggio = "IMPOSSIBILE PROCEDERE CON IL CALCOLO !" +
                                aCapo

                Select Case Sottomotivo

                    Case 1
                        TestoMessaggio = TestoMessaggio + "LE SOLLECITAZIONI SONO NULLE"
                    Case 2
                        TestoMessaggio = TestoMessaggio + "DATI GEOMETRICI DELLA SEZIONE NON ACCETTABILI !"
                    Case 3
                        TestoMessaggio = TestoMessaggio + "MANCANO LE ARMATURE !"
                    Case 4
                        TestoMessaggio = TestoMessaggio + "POSIZIONAMENTO DELLE ARMATURE NON ACCETTABILE !"
                    Case 5
                        TestoMessaggio = TestoMessaggio + "ARMATURE CON AREA NEGATIVA !"


                End Select

                TestoMessaggio = TestoMessaggio + aCapo +
                                 "Variare i dati e riprovare."

            ' Code 6 adds "MANCANO LE SOLLECITAZIONI !" as 5, where code 5 puts its zero-stress
            ' sentence first as 1.
            Case 6
                TestoMessaggio = "IMPOSSIBILE PROCEDERE CON IL CALCOLO !" +
                                aCapo

                Select Case Sottomotivo

                    Case 1
                        TestoMessaggio = TestoMessaggio + "DATI GEOMETRICI DELLA SEZIONE NON ACCETTABILI !"
                    Case 2
                        TestoMessaggio = TestoMessaggio + "MANCANO LE ARMATURE !"
                    Case 3
                        TestoMessaggio = TestoMessaggio + "POSIZIONAMENTO DELLE ARMATURE NON ACCETTABILE !"
                    Case 4
                        TestoMessaggio = TestoMessaggio + "ARMATURE CON AREA NEGATIVA !"
                    Case 5
                        TestoMessaggio = TestoMessaggio + "MANCANO LE SOLLECITAZIONI !"


                End Select

                TestoMessaggio = TestoMessaggio + aCapo +
                                 "Variare i dati e riprovare."


            ' In the fallback the title still shows N, and the text asks the user to report it.
            Case Else
                TestoMessaggio = "L'errore dati non è stato identificato !" +
                                 aCapo
                TestoMessaggio = TestoMessaggio +
                                 "Pregasi segnalarne il numero al fornitore della Procedura."


        End Select

        'Attiva la diplayizzazione del messaggio e attende selezione tasto "OK"
        MessageBox.Show(TestoMessaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Same pattern as ErroreDATI, applied to computed results that fail a check. The title is
    ''' "ERRORE n° " plus N only.
    ''' </summary>
    Public Sub ErroreRISULTATI(ByVal N As Integer, Optional ByVal Sottomotivo As Integer = Nothing)
        'Setta i testi dei messaggi di errore nell'inserimento dei dati da tastiera
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Error
        Dim Titolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK 'Il MesageBox contiene un solo tasto: "OK"

        Titolo = "ERRORE n° " +
                 N.ToString 'Riporta in Form del MessaggeBox il numero dell'errore tipizzazione


        Select Case N

            ' Code 1 takes no sub-reason and has no closing instruction of its own; its text is
            ' two paragraphs.
            Case 1
                TestoMessaggio = "LA LASTRA POTREBBE ESSERE INSTABILE !" +
                                 aCapo +
                                 "           VERIFICARE I DATI         "

            ' Sub-reasons 1–8 say where the check failed (midspan, left support, right support) or
            ' which solid zone is too long. Any other value leaves only the header and footer.
            Case 2
                TestoMessaggio = "IL SOLAIO NON È VERIFICATO !" +
                                 aCapo
                Select Case Sottomotivo
                    Case 1
                        TestoMessaggio = TestoMessaggio + "In mezzeria le tensioni del cls superano quelle ammissibili."
                    Case 2
                        TestoMessaggio = TestoMessaggio + "In mezzeria le tensioni dell'acciaio cls superano quelle ammissibili."
                    Case 3
                        TestoMessaggio = TestoMessaggio + "All'appoggio di sinistra le tensioni del cls superano quelle ammissibili."
                    Case 4
                        TestoMessaggio = TestoMessaggio + "All'appoggio di sinistra le tensioni dell'acciaio superano quelle ammissibili."

                    Case 5
                        TestoMessaggio = TestoMessaggio + "Le zone piene per resistenza ai momenti flettenti risultano di lunghezza eccessiva."
                    Case 6
                        TestoMessaggio = TestoMessaggio + "All'appoggio di destra le tensioni del cls superano quelle ammissibili."
                    Case 7
                        TestoMessaggio = TestoMessaggio + "All'appoggio di destra le tensioni dell'acciaio superano quelle ammissibili."

                    Case 8
                        TestoMessaggio = TestoMessaggio + "Le sone piene per resistenza ai tagli risultano di lunghezza eccessiva."

                End Select

                ' This footer is appended for every sub-reason of code 2, matched or not.
                TestoMessaggio = TestoMessaggio +
                                aCapo +
                                "VARIARE I DATI E RIPROVARE."

            Case Else
                TestoMessaggio = "L'errore risultati non è stato identificato !" +
                                 aCapo
                TestoMessaggio = TestoMessaggio +
                                 "Pregasi segnalarne il numero al fornitore della Procedura."


        End Select

        'Attiva la diplayizzazione del messaggio e attende selezione tasto "OK"
        MessageBox.Show(TestoMessaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Shows a general error box. Stringa and Stringa1 are read only by code 2, where they fill in
    ''' a program name and a file name.
    ''' </summary>
    Public Sub Errore(ByVal N As Integer, Optional ByVal Stringa As String = "", Optional ByVal Stringa1 As String = "")
        'Setta i testi dei messaggi di errore in una RadioBox
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Error
        Dim Titolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK 'Il MesageBox contiene un solo tasto: "OK"

        Titolo = "ERRORE n° " +
               N.ToString() 'Riporta in Form del MessaggeBox il numero dell'errore tipizzazione

        Select Case N
            Case 1
                TestoMessaggio = "LA RICHIESTA NON SARÀ VISUALIZZATA !" +
                                 aCapo
                TestoMessaggio = TestoMessaggio +
                                 "Errore nella composizione" + aCapo +
                                 "Variare i dati e riprovare."
            ' Example: Errore(2, "WORD", "calc.doc") shows "Il programma WORD sta operando sul
            ' file calc.doc", a blank line, then the request to close the program, saving calc.doc
            ' if needed.
            Case 2
                TestoMessaggio = "Il programma " + Stringa +
                                 " sta operando sul file " + Stringa1 +
                                 aCapo +
                                 "È necessario chiudere il programma, salvando eventualmente " + Stringa1
            Case Else
                TestoMessaggio = "L'errore non è stato identificato !" +
                                 aCapo
                TestoMessaggio = TestoMessaggio +
                                 "Pregasi segnalarne il numero al fornitore della Procedura."

        End Select

        'Attiva la diplayizzazione del messaggio e attende selezione tasto "OK"
        MessageBox.Show(TestoMessaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <summary>
    ''' Shows an error box for fee-calculation failures. Only N selects the text, and the title
    ''' always begins "ERRORE di CALCOLO non identificato n° " followed by N.
    ''' </summary>
    Public Sub ErroreCALCOLO(ByVal N As Integer, Optional ByVal Sottomotivo As Integer = Nothing,
                             Optional ByVal Stringa As String = "", Optional ByVal Stringa1 As String = "")
        'Setta i testi dei messaggi di errore in una RadioBox
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Error
        Dim Titolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK 'Il MesageBox contiene un solo tasto: "OK"

        Titolo = "ERRORE di CALCOLO non identificato n° " +
                 N.ToString() 'Riporta in Form del MessaggeBox il numero dell'errore tipizzazione

        ' Codes 3 and 5 have no case of their own and fall to Case Else, together with every other
        ' unlisted number.
        Select Case N
            Case 1
                TestoMessaggio = "LA PARCELLA NON SARÀ VISUALIZZATA !" +
                                 aCapo
                TestoMessaggio = TestoMessaggio +
                                 "L'Onorario totale è risultato nullo!" + aCapo +
                                 "Variare i dati e riprovare."
            ' Codes 2, 4 and 6 each name the calculation step that failed and ask for the data
            ' file to be sent. Their lines end in spaces so the three lines are about the same
            ' width.
            Case 2
                TestoMessaggio = "Nel calcolo dell'Onorario!                 " + aCapo +
                                 "Pregasi segnalare il fatto al fornitore    " + aCapo +
                                 "della Procedura, inviando il file dei dati."
            Case 4
                TestoMessaggio = "Nel calcolo delle voci complementari di parcella." + aCapo +
                                 "Pregasi segnalare il fatto al fornitore        " + aCapo +
                                 "della Procedura, inviando il file dei dati.    "


            Case 6
                TestoMessaggio = "Nel calcolo dell'onorario per contabilità.      " + aCapo +
                                 "Pregasi segnalare il fatto al fornitore        " + aCapo +
                                 "della Procedura, inviando il file dei dati.    "

            Case Else
                TestoMessaggio = "L'errore nel calcolo della parcella non è stato identificato !" + aCapo +
                                 "Pregasi segnalare il fatto al fornitore        " + aCapo +
                                 "della Procedura, inviando il file dei dati.    "


        End Select

        'Attiva la diplayizzazione del messaggio e attende selezione tasto "OK"
        MessageBox.Show(TestoMessaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Reports a file that could not be found, showing NomeFile in upper case inside the code 1
    ''' text. Defaults apply only when an argument is omitted, so passing Nothing explicitly as
    ''' NomeFile makes ToUpper throw a NullReferenceException.
    ''' </summary>
    Public Sub ErroreESISTENZA(ByVal N As Integer, Optional ByVal NomeFile As String = "",
                          Optional ByVal Stringa1 As String = "")
        'Setta i testi dei messaggi di errore in una RadioBox
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Error
        Dim Titolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK 'Il MesageBox contiene un solo tasto: "OK"

        Titolo = "ERRORE di RICERCA FILE n° " +
                 N.ToString() 'Riporta in Form del MessaggeBox il numero dell'errore tipizzazione


        Select Case N
            ' The text is built in three appends, each ending with aCapo, so the message ends with
            ' an empty line.
            Case 1
                TestoMessaggio = "Il file " + NomeFile.ToUpper + "della parcella       " + aCapo
                TestoMessaggio = TestoMessaggio +
                            "cui la richesta fa riferimento non è stato trovato !" + aCapo
                TestoMessaggio = TestoMessaggio +
                            "Indicare un file esistente e riprovare." + aCapo

            ' Any other N gets the generic request to report the number, which is shown in the
            ' title.
            Case Else
                TestoMessaggio = "L'errore in ricerca file non è stato identificato !" +
                                 aCapo
                TestoMessaggio = TestoMessaggio +
                                 "Pregasi segnalarne il numero al fornitore della Procedura."

        End Select

        'Attiva la diplayizzazione del messaggio e attende selezione tasto "OK"
        MessageBox.Show(TestoMessaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <summary>
    ''' Reports a file read or write failure in two layers. First comes a common prefix with the
    ''' caller's message as the possible cause and a "RIMEDIO" heading; then a remedy chosen by N is
    ''' appended or, for some codes, replaces the prefix.
    ''' </summary>
    Public Sub ErroreIO(ByVal N As Integer, Optional ByVal NomeFile As String = "",
                        Optional ByVal MessaggioDiErrore As String = "")
        'Setta i testi dei messaggi di errore in una RadioBox
        Dim Icona As MessageBoxIcon = MessageBoxIcon.Error
        Dim Titolo As String
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.OK 'Il MesageBox contiene un solo tasto: "OK"

        ' The title names the file in upper case. Code 5 and the fallback replace it with a title
        ' built from N, while code 6 keeps it.
        Titolo = "ERRORE durante la lettura del file: " +
                  NomeFile.ToUpper()
        ' Example: ErroreIO(3, "dati.pia", "Accesso negato") shows "POSSIBILE CAUSA:", a blank
        ' line, "Accesso negato", a blank line, "RIMEDIO :", a blank line and "Ridare i dati come
        ' NUOVA PARCELLA e riprovare.".
        TestoMessaggio = "POSSIBILE CAUSA:" + aCapo +
                         MessaggioDiErrore + aCapo +
                         "RIMEDIO :" + aCapo
        Select Case N
            Case 1
                TestoMessaggio = TestoMessaggio +
                 "Uscire dalla procedura." + aCapo +
                 "Cancellare il file nella cartella di PIA."

            Case 2
                TestoMessaggio = TestoMessaggio +
                 "Uscire dalla procedura e " +
                 "sostituire il file " + NomeFile.ToUpper() +
                 "con il file di ugual nome fornito all'atto della " +
                 "installazione iniziale della procedura ELST."
            Case 3
                TestoMessaggio = TestoMessaggio +
                "Ridare i dati come NUOVA PARCELLA e riprovare."
            Case 4
                TestoMessaggio = TestoMessaggio +
                "Ridare i dati come NUOVA RICHIESTA e riprovare."
            ' Code 5 covers a write error: it keeps the common prefix and the caller's message but
            ' swaps the title for one built from N.
            Case 5
                Titolo = "ERRORE n° " +
                     N.ToString() + " in scrittura file."
                TestoMessaggio = TestoMessaggio +
                "Chiudere la procedura e rimuovere la causa."
            ' Code 6 discards the prefix and rebuilds the whole text, naming the temporary file in
            ' the body while the title still shows NomeFile.
            Case 6
                TestoMessaggio = "FILE  : tempPIA." + aCapo +
                                 "POSSIBILE CAUSA:" + aCapo +
                                  MessaggioDiErrore + aCapo +
                                 aCapo + "RIMEDIO:" + aCapo +
                                 "Chiudere la procedura e rimuovere la causa."

            ' Any other N discards both the prefix and the caller's message and replaces the
            ' title, so only the code number reaches the user.
            Case Else
                Titolo = "ERRORE n° " + N.ToString() + " di I/O su file"
                TestoMessaggio = "Il messaggio relativo all'ERRORE di I/O n° " +
                                 N.ToString +
                                 aCapo +
                                 "non è disponibile!" +
                                 aCapo +
                                 "Pregasi segnalare il numero riportato al fornitore della Procedura."

        End Select

        'Attiva la diplayizzazione del messaggio e attende selezione tasto "OK"
        MessageBox.Show(TestoMessaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Shows a fatal message and then ends the program with End, so the caller never regains
    ''' control and the button pressed is discarded. Icon and buttons may be overridden, but every
    ''' choice leads to the same exit.
    ''' </summary>
    Public Sub Stoppa(ByVal N As Integer,
                      Optional ByVal Icona As MessageBoxIcon = MessageBoxIcon.Error,
                      Optional ByVal Pulsante As MessageBoxButtons = MessageBoxButtons.OK)

        ' The title is the same for every code; only the text varies.
        Dim Titolo As String = "LA PROCEDURA SARÀ INTERROTTA! ! !"

        Select Case N
            ' Code 1 is for a display set below the resolution and font size the text asks for.
            Case 1
                TestoMessaggio = "LA PROCEDURA NON È IN GRADO DI OPERARE SUL SISTEMA IN USO. " +
                                  aCapo +
                                 "Impostare la risoluzione ad almeno 1024x768 e la dimensione" +
                                  aCapo +
                                 "dei caratteri a piccoli, prima di lanciarla nuovamente.    "


            ' Code 2 is for a system whose decimal separator is not the comma that the text asks
            ' the user to set.
            Case 2
                TestoMessaggio = "LA PROCEDURA NON È IN GRADO DI OPERARE SUL SISTEMA IN USO. " +
                                 aCapo +
                                 "Impostare in Opzioni Internazionali la virgola come separatore dei decimali."

            Case Else
                TestoMessaggio = "Il messaggio relativo all'INTERRUZIONE n° " +
                                N.ToString +
                                  aCapo +
                                 "non è disponibile!" +
                                  aCapo +
                                 "Pregasi segnalare il numero riportato al fornitore della Procedura."

        End Select

        ' The box is modal, so the End that follows runs only after the user closes it.
        MessageBox.Show(TestoMessaggio, Titolo, Pulsante, Icona, MessageBoxDefaultButton.Button1)
        End 'Conclude il codice in RUN e interrompe il programma


    End Sub

    ''' <summary>
    ''' Asks a Yes/No question selected by N and returns the DialogResult of the button pressed, so
    ''' callers branch on DialogResult.Yes or DialogResult.No. Its local TestoMessaggio and aCapo
    ''' hide the module fields, so calling it leaves the shared buffer as it was.
    ''' </summary>
    Public Function Domanda(ByVal N As Byte) As DialogResult
        Dim Titolo As String = "OCCORRE OPERARE UNA SCELTA!" 'Nel caso non sia definito un titolo specifico entro IF-Else 
        ' Every question shows the same two buttons; only the preselected one changes with N.
        Dim Pulsante As MessageBoxButtons = MessageBoxButtons.YesNo 'Il MesageBox è completato da 2 pulsanti:

        Dim Icona As MessageBoxIcon = MessageBoxIcon.Question
        ' Brackets are needed because Default is a reserved word in VB. The variable decides which
        ' button has focus when the box opens, that is, what Enter selects.
        Dim [Default] As MessageBoxDefaultButton
        Dim aCapo As String
        'Definisce il pulsante che seleziona il Default (senza fare click)
        'Se è quello a SINISTRA!
        [Default] = MessageBoxDefaultButton.Button1 'Setta "SI" per impostazione di default
        ' Same double line feed as the module field, rebuilt here because the local declaration
        ' hides it.
        aCapo = ControlChars.Lf + ControlChars.Lf

        'Definisce il testo del messaggio da riprodurre nel MessageBox 
        Dim TestoMessaggio As String = ""

        ' N is a Byte, so values run from 0 to 255. Value 2 and anything above 14 match no case
        ' and show an empty text with Yes preselected.
        Select Case N
            ' Code 0 is the only listed question that keeps Yes as the preselected answer.
            Case 0
                TestoMessaggio = "Accetti che i programmi                    " +
                                  aCapo +
                                 "WORD                                       " + ControlChars.Lf +
                                 "NOTEPAD                                    " +
                                  aCapo +
                                 "con cui è possibile interfacciare PIA      " +
                                  aCapo +
                                 "siano cercati sul computer in uso ?        "

            ' Codes 1 and 3–14 preselect Button2, so Enter answers No and the user must click Yes
            ' to go on with the calculation.
            Case 1
                TestoMessaggio = "L'ALTEZZA DEL SOLAIO È INFERIORE AL MINIMO DI LEGGE PER LA LUCE ASSEGNATA" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 3
                TestoMessaggio = "LA LASTRA POTREBBE RISULTARE INSTABILE A CAUSA DEGLI SBALZI LATERALI." +
                                 aCapo +
                                 "POTENDO OVVIARE A TALE INSTABILITÁ CON ACCORGIMENTI COSTRUTTIVI FUORI CALCOLO, " +
                                 "DESIDERI PROSEGUIRE COMUNQUE ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 4
                TestoMessaggio = "LA LASTRA POTREBBE RISULTARE INSTABILE A CAUSA DELLO SPORTO ECCESSIVO DELLA " +
                                  aCapo +
                                 "LASTRA OLTRE L'ESTREMITÁ DELLE MENSOLE" +
                                  aCapo +
                                 "POTENDO OVVIARE A TALE INSTABILITÁ CON ACCORGIMENTI COSTRUTTIVI FUORI CALCOLO, " +
                                  "DESIDERI PROSEGUIRE COMUNQUE ?"

                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 5 'Nel caso di CLS non confinato
                TestoMessaggio = "ARMATURA INFERIORE AL MINIMO DI LEGGE PER SFORZO NORMALE E " +
                                  "RESISTENZA DI CALCOLO DATI" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 6
                TestoMessaggio = "ARMATURA INFERIORE AL MINIMO ASSOLUTO DI LEGGE  : 0,3%" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 7
                TestoMessaggio = "ARMATURA SUPERIORE AL MASSIMO ASSOLUTO DI LEGGE : 6%" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 8 'Nel Caso di CLS confinato
                TestoMessaggio = "ARMATURA INFERIORE AL MINIMO DI LEGGE PER ZONA SISMICA  : 1%" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 9
                TestoMessaggio = "ARMATURA SUPERIORE AL MASSIMO DI LEGGE PER ZONA SISMICA : 4%" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 10
                TestoMessaggio = "ARMATURA INFERIORE ALL' 0,8% DELL'AREA DI CLS STRETTAMENTE NECESSARIA " +
                                 "A COMPRESSIONE CENTRATA" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 11
                TestoMessaggio = "IL POSIZIONAMENTO DELLE ARMATURE POTREBBE NON RISPETTARE I COPRIFERRI MINIMI" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 12
                TestoMessaggio = "IL POSIZIONAMENTO DELLE ARMATURE CONCENTRATE POTREBBE NON RISPETTARE I COPRIFERRI MINIMI" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            Case 13
                TestoMessaggio = "IL POSIZIONAMENTO DELLE ARMATURE DISTRIBUITE POTREBBE NON RISPETTARE I COPRIFERRI MINIMI" +
                                 aCapo +
                                 "Desideri eseguire il calcolo ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default

            ' Here a No answer means not leaving, so the preselected No keeps the user where they
            ' are.
            Case 14
                TestoMessaggio = "IL CARICO TOTALE È NULLO." +
                                 aCapo +
                                 "Desideri veramente uscire ?"
                [Default] = MessageBoxDefaultButton.Button2         'Setta "NO" per impostazione di default
        End Select

        'Attiva la diplayizzazione del messaggio e attende selezione tasto "OK"
        Domanda = MessageBox.Show(TestoMessaggio,
                                         Titolo,
                                         Pulsante,
                                         Icona,
                                         [Default])

    End Function

    ''' <summary>
    ''' Opens the compiled HTML help file at the page chosen by Index, with QuadroPadre as the
    ''' parent form. It depends on the globals gHELP and gsCartellaELST set elsewhere; when help is
    ''' off it shows Avvertenza 2, and when the index has no page it shows Avvertenza 1.
    ''' </summary>
    Public Sub vediHELP(ByVal QuadroPadre As System.Windows.Forms.Form, ByVal Index As Integer)
        Dim NomeFile As String
        Dim Argomento As String

        ' Checked first, so no path is built and no topic is looked up while help is switched off.
        If Not gHELP Then
            Avvertenza(2)
            Exit Sub
        End If

        ' Plain concatenation, so gsCartellaELST must already end with a path separator for the
        ' file to be found.
        NomeFile = gsCartellaELST + "Manuale_ELST.chm"

        ' Index 0 opens the cover page, and 1–9 open pages inside the "/BALCONI IN PIETRA/" folder
        ' of the .chm.
        Select Case Index
            Case 0 'Frontespizio
                Argomento = "copertina.htm"
            Case 1 'Balconi in Pietra - premessa
                Argomento = "/BALCONI IN PIETRA/premesse.htm"
            Case 2 'Balconi in Pietra - Parte I^
                Argomento = "/BALCONI IN PIETRA/balcone1.htm"
            Case 3 'Balconi in Pietra - Parte II^
                Argomento = "/BALCONI IN PIETRA/balcone2.htm"
            Case 4 'Balconi in Pietra - Parte III^
                Argomento = "/BALCONI IN PIETRA/balcone3.htm"
            Case 5 'Balconi in Pietra - Gradini - Parte I^
                Argomento = "/BALCONI IN PIETRA/gradino1.htm"
            Case 6 'Balconi in Pietra - Gradini - Parte II^
                Argomento = "/BALCONI IN PIETRA/gradino2.htm"
            Case 7 'Balconi in Pietra - Gradini - Parte III^
                Argomento = "/BALCONI IN PIETRA/gradino3.htm"
            Case 8 'Balconi in Pietra - Gradini - Parte IV^
                Argomento = "/BALCONI IN PIETRA/gradino4.htm"
            Case 9 'Mensoloni
                Argomento = "/BALCONI IN PIETRA/mensoloni.htm"
            ' A negative or larger index shows the warning and returns before ShowHelp, so the
            ' call below never runs with Argomento unassigned.
            Case Else
                Avvertenza(1)
                Exit Sub
        End Select


        ' With HelpNavigator.Topic, ShowHelp treats Argomento as the path of a page inside the
        ' .chm named by NomeFile.
        Help.ShowHelp(QuadroPadre, NomeFile, HelpNavigator.Topic, Argomento)

    End Sub


End Module
