' Shows modal message boxes whose text is built from fragments looked up by numeric key with
' StringTable.StringTable.GetString, choosing the fragments by a message code and, in several
' methods, a sub-code. Each Show method builds a title and a body, puts the body in the
' module-level msgErrore, and passes both to MessageBox.Show. AskYesNo instead returns the user's
' Yes/No choice. ShowFatalMessage ends the process once its box closes. ShowHelpTopic opens a help
' topic, or falls back to ShowMessage when help is off or the topic number is unknown. The shared
' separatore is loaded once in the module constructor and joins the fragments of every body, so
' all methods use the same separator.
Imports GARBETIA
Namespace Global.Dialogs
Module MessageDialogs
    ''' <summary>
    ''' Separator placed between text fragments. It is set only in Sub New, so it stays the same for
    ''' the life of the process.
    ''' </summary>
    Private separatore As String
    ''' <summary>
    ''' Shared body buffer. Every method that uses it first assigns it with = before appending, so
    ''' no text carries over from an earlier call, but it only ever holds the text of the latest
    ''' call.
    ''' </summary>
    Private msgErrore As String

    ''' <summary>
    ''' A module's Sub New runs once, before the first access to any member, so separatore is
    ''' already loaded when any message method builds text.
    ''' </summary>
    Sub New()
        separatore = StringTable.StringTable.GetString(410566)
    End Sub

    ''' <summary>
    ''' Visualizza un messaggio standard
    ''' </summary>
    ''' <param name="ErrNo">numero del messaggio da visualizzare</param>
    ''' <param name="icona">icona della finestra di dialogo</param>
    ''' <param name="Buttons">pulsanti da visualizzare nella finestra di dialogo</param>
    Public Sub ShowMessage(ByVal ErrNo As Integer, Optional ByVal icona As MessageBoxIcon = MessageBoxIcon.Exclamation, Optional ByVal Buttons As MessageBoxButtons = MessageBoxButtons.OK)
        ' The title is the same for every code. Only the body varies with ErrNo.
        Dim titolo As String = StringTable.StringTable.GetString(410574)
        ' Codes 1 to 4 have fixed text. Any other value, including 0 and negatives, goes to Case
        ' Else, which embeds the number itself. For example, ErrNo 7 gives fragment & "7" &
        ' separator & fragment & separator & fragment, so an unknown code still produces a
        ' readable box.
        Select Case ErrNo
            Case 1
                msgErrore = StringTable.StringTable.GetString(410610)
            Case 2
                ' Four fragments joined by three separators.
                msgErrore = StringTable.StringTable.GetString(410738) & separatore _
                            & StringTable.StringTable.GetString(410836) & separatore _
                            & StringTable.StringTable.GetString(410990) & separatore _
                            & StringTable.StringTable.GetString(411106)
            Case 3
                msgErrore = StringTable.StringTable.GetString(411172)
            Case 4
                ' Two fragments with one separator between them.
                msgErrore = StringTable.StringTable.GetString(411290) & separatore & StringTable.StringTable.GetString(411428)
            Case Else
                msgErrore = StringTable.StringTable.GetString(411550) & ErrNo.ToString & separatore _
                            & StringTable.StringTable.GetString(411634) & separatore _
                            & StringTable.StringTable.GetString(411674)
        End Select

        ' Icon and buttons come from the caller, but the DialogResult is discarded. Even with
        ' OKCancel or YesNo the caller cannot learn which button was pressed; use AskYesNo when
        ' the answer matters.
        MessageBox.Show(msgErrore, titolo, Buttons, icona, MessageBoxDefaultButton.Button1)
    End Sub

    ' Altro nome di ShowMessage usato dalla finestra principale (il messaggio non chiude il programma)
    Public Sub MostraMessaggiBox(ByVal ErrNo As Integer, Optional ByVal icona As MessageBoxIcon = MessageBoxIcon.Exclamation, Optional ByVal Buttons As MessageBoxButtons = MessageBoxButtons.OK)
        ' Pure pass-through. Its optional defaults repeat those of ShowMessage, so changing a
        ' default means changing it in both signatures.
        ShowMessage(ErrNo, icona, Buttons)
    End Sub

    ''' <param name="CodErr">numero dell errore da visualizzare</param>
    ''' <param name="sub_errore">sottoerrore, numero aggiuntivo per dettagliare errore</param>
    Public Sub ShowOptionMessage(ByVal CodErr As Integer, Optional ByVal sub_errore As Byte = 0)

        ' Icon and buttons are fixed here, unlike ShowMessage. Callers choose only the code and
        ' sub-code.
        Dim icona As MessageBoxIcon = MessageBoxIcon.Exclamation
        Dim titolo As String
        Dim buttons As MessageBoxButtons = MessageBoxButtons.OK

        ' The title shows the sub-code only when it is nonzero. CodErr 3 with sub_errore 2 gives
        ' key411822 & "3" & key411854 & "2", while sub_errore 0 gives key411860 & "3". sub_errore
        ' is a Byte, so values run from 0 to 255.
        If sub_errore <> 0 Then
            titolo = StringTable.StringTable.GetString(411822) & CodErr.ToString & StringTable.StringTable.GetString(411854) & sub_errore.ToString
        Else
            titolo = StringTable.StringTable.GetString(411860) & CodErr.ToString
        End If

        Select Case CodErr
            Case 1
                ' Layout: heading, separator, detail chosen by sub-code, separator, closing
                ' fragment. Sub-codes 1 to 10 pick a detail. Any other sub-code, including the
                ' default 0, appends nothing, leaving two separators back to back.
                msgErrore = StringTable.StringTable.GetString(411892) & separatore
                Select Case sub_errore
                    Case 1
                        msgErrore &= StringTable.StringTable.GetString(411968)
                    Case 2
                        msgErrore &= StringTable.StringTable.GetString(412004)
                    Case 3
                        msgErrore &= StringTable.StringTable.GetString(412050)
                    Case 4
                        msgErrore &= StringTable.StringTable.GetString(412126)
                    Case 5
                        msgErrore &= StringTable.StringTable.GetString(412216)
                    Case 6
                        msgErrore &= StringTable.StringTable.GetString(412286)
                    Case 7
                        msgErrore &= StringTable.StringTable.GetString(412340)
                    Case 8
                        msgErrore &= StringTable.StringTable.GetString(412400)
                    Case 9
                        msgErrore &= StringTable.StringTable.GetString(412446)
                    Case 10
                        msgErrore &= StringTable.StringTable.GetString(412532)
                End Select
                msgErrore = msgErrore & separatore & StringTable.StringTable.GetString(412596)
            Case 2
                ' Code 2 has no closing fragment. With a sub-code other than 1 or 2, the body ends
                ' with the separator.
                msgErrore = StringTable.StringTable.GetString(412670) & separatore
                Select Case sub_errore
                    Case 1
                        msgErrore &= StringTable.StringTable.GetString(412742)
                    Case 2
                        msgErrore &= StringTable.StringTable.GetString(412872)
                End Select
            Case 3
                ' Code 3 ignores sub_errore entirely, and its body ends with the separator.
                msgErrore = StringTable.StringTable.GetString(413058) & separatore
            Case 4
                ' Only sub-code 1 adds a detail for code 4. Other sub-codes leave just the heading
                ' and a trailing separator.
                msgErrore = StringTable.StringTable.GetString(413190) & separatore
                Select Case sub_errore
                    Case 1
                        msgErrore &= StringTable.StringTable.GetString(413270)
                End Select
            Case Else
                ' Unknown codes join two fragments with no separator, while the title still
                ' carries the code number.
                msgErrore = StringTable.StringTable.GetString(413396)
                msgErrore &= StringTable.StringTable.GetString(413476)
        End Select

        ' The result of the box is ignored because the button set is fixed to OK.
        MessageBox.Show(msgErrore, titolo, buttons, icona, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <param name="CodErr">codice dell errore da visualizzare</param>
    ''' <param name="sub_errore">dettaglio dell errore da visualizzare</param>
    Public Sub ShowErrorDetail(ByVal CodErr As Integer, Optional ByVal sub_errore As Integer = 0)

        ' Uses the Hand icon and only OK. Unlike ShowOptionMessage, the title never includes the
        ' sub-code.
        Dim icona As MessageBoxIcon = MessageBoxIcon.Hand
        Dim titolo As String
        Dim buttons As MessageBoxButtons = MessageBoxButtons.OK

        ' The title is always prefix & code, for example prefix & "5" for CodErr 5.
        titolo = StringTable.StringTable.GetString(413596) & CodErr.ToString

        ' Each code has its own sub-code range: 1 takes 1 to 10, 2 takes 9 to 13, 3 takes 14 and
        ' 15, and 5 and 6 take 1 to 5. Code 4 ignores the sub-code. A sub-code outside a code's
        ' range adds nothing, so heading and closing fragment end up separated by two separators.
        Select Case CodErr
            Case 1
                msgErrore = StringTable.StringTable.GetString(413620) & separatore
                Select Case sub_errore
                    Case 1
                        msgErrore &= StringTable.StringTable.GetString(413708)
                    Case 2
                        msgErrore &= StringTable.StringTable.GetString(413800)
                    Case 3
                        msgErrore &= StringTable.StringTable.GetString(413892)
                    Case 4
                        msgErrore &= StringTable.StringTable.GetString(413984)
                    Case 5
                        msgErrore &= StringTable.StringTable.GetString(414076)
                    Case 6
                        msgErrore &= StringTable.StringTable.GetString(414168)
                    Case 7
                        msgErrore &= StringTable.StringTable.GetString(414260)
                    Case 8
                        msgErrore &= StringTable.StringTable.GetString(414352)
                    Case 9
                        msgErrore &= StringTable.StringTable.GetString(414444)
                    Case 10
                        msgErrore &= StringTable.StringTable.GetString(414536)
                End Select
                msgErrore = msgErrore & separatore & StringTable.StringTable.GetString(414626)
            Case 2
                msgErrore = StringTable.StringTable.GetString(414684) & separatore
                Select Case sub_errore
                    ' Sub-codes here start at 9 rather than 1, so a caller passing 1 to 8 with
                    ' code 2 gets no detail line.
                    Case 9
                        msgErrore &= StringTable.StringTable.GetString(414774)
                    Case 10
                        msgErrore &= StringTable.StringTable.GetString(414866)
                    Case 11
                        msgErrore &= StringTable.StringTable.GetString(414958)
                    Case 12
                        msgErrore &= StringTable.StringTable.GetString(415050)
                    Case 13
                        msgErrore &= StringTable.StringTable.GetString(415142)
                End Select
                msgErrore = msgErrore & separatore & StringTable.StringTable.GetString(415234)
            Case 3
                msgErrore = StringTable.StringTable.GetString(415292) & separatore
                Select Case sub_errore
                    ' Only 14 and 15 are recognised for code 3.
                    Case 14
                        msgErrore &= StringTable.StringTable.GetString(415384)
                    Case 15
                        msgErrore &= StringTable.StringTable.GetString(415476)
                End Select
                msgErrore = msgErrore & separatore & StringTable.StringTable.GetString(415568)
            Case 4
                ' Code 4 takes no detail: heading, one separator, closing fragment.
                msgErrore = StringTable.StringTable.GetString(415626)
                msgErrore = msgErrore & separatore & StringTable.StringTable.GetString(415766)
            Case 5
                msgErrore = StringTable.StringTable.GetString(415824) & separatore
                Select Case sub_errore
                    Case 1
                        msgErrore &= StringTable.StringTable.GetString(415904)
                    Case 2
                        msgErrore &= StringTable.StringTable.GetString(415964)
                    Case 3
                        msgErrore &= StringTable.StringTable.GetString(416062)
                    Case 4
                        msgErrore &= StringTable.StringTable.GetString(416108)
                    Case 5
                        msgErrore &= StringTable.StringTable.GetString(416206)
                End Select
                msgErrore = msgErrore & separatore & StringTable.StringTable.GetString(416266)
            Case 6
                msgErrore = StringTable.StringTable.GetString(416324) & separatore
                Select Case sub_errore
                    Case 1
                        msgErrore &= StringTable.StringTable.GetString(416404)
                    Case 2
                        msgErrore &= StringTable.StringTable.GetString(416502)
                    Case 3
                        msgErrore &= StringTable.StringTable.GetString(416548)
                    Case 4
                        msgErrore &= StringTable.StringTable.GetString(416646)
                    Case 5
                        msgErrore &= StringTable.StringTable.GetString(416706)
                End Select
                msgErrore = msgErrore & separatore & StringTable.StringTable.GetString(416764)
            Case Else
                ' Unknown codes get a generic two-part body whatever the sub-code.
                msgErrore = StringTable.StringTable.GetString(416822) & separatore
                msgErrore &= StringTable.StringTable.GetString(416906)
        End Select

        ' Same call shape as the other Show methods: fixed OK button and first button as default.
        MessageBox.Show(msgErrore, titolo, buttons, icona, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <param name="CodErr">codice dell errore da visualizzare</param>
    ''' <param name="sub_errore">dettaglio dell errore da visualizzare</param>
    Public Sub ShowLevelMessage(ByVal CodErr As Integer, Optional ByVal sub_errore As Integer = 0)

        ' Icon, buttons and title pattern match ShowErrorDetail, but the codes map to a separate
        ' set of fragments.
        Dim icona As MessageBoxIcon = MessageBoxIcon.Hand
        Dim titolo As String
        Dim buttons As MessageBoxButtons = MessageBoxButtons.OK

        titolo = StringTable.StringTable.GetString(417026) & CodErr.ToString

        Select Case CodErr
            Case 1
                ' Code 1 ignores the sub-code and always shows the same two fragments.
                msgErrore = StringTable.StringTable.GetString(417050) & separatore & StringTable.StringTable.GetString(417128)
            Case 2
                msgErrore = StringTable.StringTable.GetString(417206) & separatore
                ' Sub-codes 1 to 8 select a detail. Others, including 0, add nothing, giving a
                ' doubled separator before the closing fragment.
                Select Case sub_errore
                    Case 1
                        msgErrore &= StringTable.StringTable.GetString(417266)
                    Case 2
                        msgErrore &= StringTable.StringTable.GetString(417390)
                    Case 3
                        msgErrore &= StringTable.StringTable.GetString(417532)
                    Case 4
                        msgErrore &= StringTable.StringTable.GetString(417682)
                    Case 5
                        msgErrore &= StringTable.StringTable.GetString(417842)
                    Case 6
                        msgErrore &= StringTable.StringTable.GetString(418012)
                    Case 7
                        msgErrore &= StringTable.StringTable.GetString(418158)
                    Case 8
                        msgErrore &= StringTable.StringTable.GetString(418314)
                End Select
                msgErrore = msgErrore & separatore & StringTable.StringTable.GetString(418460)
            Case Else
                ' Fallback for codes other than 1 and 2.
                msgErrore = StringTable.StringTable.GetString(418518) & separatore
                msgErrore &= StringTable.StringTable.GetString(418612)
        End Select

        MessageBox.Show(msgErrore, titolo, buttons, icona, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <param name="ErrNo">numero di messaggio</param>
    ''' <param name="StringaPagina">riferimento pagina</param>
    ''' <param name="StringaFunzione">riferimento funzione nella pagina</param>
    Public Sub ShowTextMessage(ByVal ErrNo As Integer, Optional ByVal StringaPagina As String = "", Optional ByVal StringaFunzione As String = "")
        ' The title carries ErrNo. Only code 2 reads StringaPagina and StringaFunzione.
        Dim icona As MessageBoxIcon = MessageBoxIcon.Hand
        Dim titolo As String
        Dim buttons As MessageBoxButtons = MessageBoxButtons.OK

        titolo = StringTable.StringTable.GetString(418732) & ErrNo.ToString

        ' Codes 1 and Else use fixed three-part and two-part bodies. Code 2 interpolates the
        ' caller's strings.
        Select Case ErrNo
            Case 1
                msgErrore = StringTable.StringTable.GetString(418756) & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(418832) & separatore
                msgErrore &= StringTable.StringTable.GetString(418886)
            Case 2
                ' StringaPagina appears once and StringaFunzione twice. With the default empty
                ' strings the fixed fragments simply abut. A Nothing argument is also treated as
                ' empty by the & operator.
                msgErrore = StringTable.StringTable.GetString(418944) & StringaPagina _
                            & StringTable.StringTable.GetString(418974) & StringaFunzione & separatore _
                            & StringTable.StringTable.GetString(419024) & StringaFunzione
            Case Else
                msgErrore = StringTable.StringTable.GetString(419146) & separatore
                msgErrore &= StringTable.StringTable.GetString(419220)
        End Select

        MessageBox.Show(msgErrore, titolo, buttons, icona, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <param name="ErrNo">numero di messaggio</param>
    Public Sub ShowCodedMessage(ByVal ErrNo As Integer, Optional ByVal Codice As Integer = 0, Optional ByVal StringaPagina As String = "", Optional ByVal StringaFunzione As String = "")
        ' Codice, StringaPagina and StringaFunzione are accepted but never read. Only ErrNo
        ' affects the text.
        Dim icona As MessageBoxIcon = MessageBoxIcon.Hand
        Dim titolo As String
        Dim buttons As MessageBoxButtons = MessageBoxButtons.OK

        titolo = StringTable.StringTable.GetString(419340) & ErrNo.ToString

        ' Only codes 1, 2, 4 and 6 have their own text. Codes 3, 5 and all others fall to Case
        ' Else. Every branch has the same three-fragment, two-separator layout.
        Select Case ErrNo
            Case 1
                msgErrore = StringTable.StringTable.GetString(419420) & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(419494) & separatore
                msgErrore &= StringTable.StringTable.GetString(419570)
            Case 2
                msgErrore = StringTable.StringTable.GetString(419628) & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(419718) & separatore
                msgErrore &= StringTable.StringTable.GetString(419808)
            Case 4
                msgErrore = StringTable.StringTable.GetString(419898) & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(420000) & separatore
                msgErrore &= StringTable.StringTable.GetString(420098)
            Case 6
                msgErrore = StringTable.StringTable.GetString(420196) & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(420296) & separatore
                msgErrore &= StringTable.StringTable.GetString(420394)
            Case Else
                msgErrore = StringTable.StringTable.GetString(420492) & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(420620) & separatore
                msgErrore &= StringTable.StringTable.GetString(420718)
        End Select

        MessageBox.Show(msgErrore, titolo, buttons, icona, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <param name="ErrNo">numero di messaggio</param>
    ''' <param name="StringaPagina">riferimento pagina</param>
    ''' <param name="StringaFunzione">riferimento funzione nella pagina</param>
    Public Sub ShowUpperMessage(ByVal ErrNo As Integer, Optional ByVal StringaPagina As String = "", Optional ByVal StringaFunzione As String = "")
        ' StringaFunzione is never read. StringaPagina is used only by code 1.
        Dim icona As MessageBoxIcon = MessageBoxIcon.Hand
        Dim titolo As String
        Dim buttons As MessageBoxButtons = MessageBoxButtons.OK

        titolo = StringTable.StringTable.GetString(420816) & ErrNo.ToString

        Select Case ErrNo
            Case 1
                ' StringaPagina is upper-cased and placed inside the first line. Because ToUpper
                ' is called on it, an explicit Nothing would throw here; the default "" is fine.
                ' The code-1 body ends with a separator.
                msgErrore = StringTable.StringTable.GetString(420872) & StringaPagina.ToUpper() & StringTable.StringTable.GetString(420892) & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(420938) & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(421046) & separatore
            Case Else
                msgErrore = StringTable.StringTable.GetString(421128) & separatore
                ' Fallback body, used for any ErrNo other than 1.
                msgErrore &= StringTable.StringTable.GetString(421234)
        End Select

        MessageBox.Show(msgErrore, titolo, buttons, icona, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <param name="ErrNo">numero di messaggio</param>
    ''' <param name="StringaPagina">riferimento pagina</param>
    ''' <param name="StringaFunzione">riferimento funzione nella pagina</param>
    Public Sub ShowFormattedMessage(ByVal ErrNo As Integer, Optional ByVal StringaPagina As String = "", Optional ByVal StringaFunzione As String = "")
        ' Builds a shared prefix first, then code-specific text. Some codes overwrite the title or
        ' discard the prefix.
        Dim icona As MessageBoxIcon = MessageBoxIcon.Hand
        Dim titolo As String
        Dim buttons As MessageBoxButtons = MessageBoxButtons.OK

        ' StringaPagina is upper-cased for the title before the code is examined, so it must not
        ' be Nothing for any ErrNo, even for codes whose title is later replaced.
        titolo = StringTable.StringTable.GetString(421354) & StringaPagina.ToUpper()
        ' Common prefix: fixed fragment, caller's StringaFunzione and another fixed fragment, each
        ' followed by a separator.
        msgErrore = StringTable.StringTable.GetString(421430) & separatore
        msgErrore = msgErrore & StringaFunzione & separatore
        msgErrore = msgErrore & StringTable.StringTable.GetString(421466) & separatore

        ' Codes 1 to 5 append to the prefix, and code 5 also replaces the title. Code 6 replaces
        ' the whole body. Any other code replaces both title and body with number-based text.
        Select Case ErrNo
            Case 1
                msgErrore = msgErrore & StringTable.StringTable.GetString(421488) & separatore
                msgErrore &= StringTable.StringTable.GetString(421538)
            Case 2
                ' Code 2 repeats the upper-cased page name inside the body as well as in the
                ' title.
                msgErrore = msgErrore & StringTable.StringTable.GetString(421624) & StringaPagina.ToUpper() & StringTable.StringTable.GetString(421716)
            Case 3
                msgErrore &= StringTable.StringTable.GetString(421906)
            Case 4
                msgErrore &= StringTable.StringTable.GetString(422002)
            Case 5
                ' The title is rebuilt around the code number, for example prefix & "5" & suffix,
                ' dropping the page name.
                titolo = StringTable.StringTable.GetString(422100) & ErrNo.ToString & StringTable.StringTable.GetString(422124)
                msgErrore &= StringTable.StringTable.GetString(422166)
            Case 6
                ' Reassignment with = throws away the common prefix. StringaFunzione is reinserted
                ' further down, followed by a doubled separator.
                msgErrore = StringTable.StringTable.GetString(422256) & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(422292) & separatore
                msgErrore = msgErrore & StringaFunzione & separatore & separatore
                msgErrore = msgErrore & StringTable.StringTable.GetString(422328) & separatore
                msgErrore &= StringTable.StringTable.GetString(422348)
            Case Else
                ' Like ShowMessage's fallback, both title and body embed the number. ErrNo 9 gives
                ' prefix & "9" & suffix as the title, and the body starts with fragment & "9".
                titolo = StringTable.StringTable.GetString(422438) & ErrNo.ToString & StringTable.StringTable.GetString(422462)
                msgErrore = StringTable.StringTable.GetString(422496) & ErrNo.ToString & separatore _
                            & StringTable.StringTable.GetString(422586) & separatore _
                            & StringTable.StringTable.GetString(422626)
        End Select

        MessageBox.Show(msgErrore, titolo, buttons, icona, MessageBoxDefaultButton.Button1)

    End Sub

    ''' <summary>
    ''' Visualizza il messaggio e chiude il programma
    ''' </summary>
    ''' <param name="ErrNo">numero del messaggio da visualizzare</param>
    ''' <param name="icona">icona della finestra di dialogo</param>
    ''' <param name="Buttons">pulsanti da visualizzare nella finestra di dialogo</param>
    Public Sub ShowFatalMessage(ByVal ErrNo As Integer, Optional ByVal icona As MessageBoxIcon = MessageBoxIcon.Hand, Optional ByVal Buttons As MessageBoxButtons = MessageBoxButtons.OK)
        ' The title is fixed for all codes. Only the body depends on ErrNo.
        Dim titolo As String = StringTable.StringTable.GetString(422764)
        Select Case ErrNo
            Case 1
                msgErrore = StringTable.StringTable.GetString(422834) & separatore _
                            & StringTable.StringTable.GetString(422956) & separatore _
                            & StringTable.StringTable.GetString(423078)
            Case 2
                msgErrore = StringTable.StringTable.GetString(423200) & separatore & StringTable.StringTable.GetString(423322)
            Case Else
                ' Unknown codes, including 0, still show their number so the box is never blank.
                msgErrore = StringTable.StringTable.GetString(423478) & ErrNo.ToString & separatore _
                            & StringTable.StringTable.GetString(423566) & separatore _
                            & StringTable.StringTable.GetString(423606)
        End Select

        ' Whatever button is pressed, the End statement after this call stops the process at once,
        ' so code after a call to ShowFatalMessage never runs and the caller gets no DialogResult.
        MessageBox.Show(msgErrore, titolo, Buttons, icona, MessageBoxDefaultButton.Button1)

        End

    End Sub

    ''' <summary>
    ''' Chiede conferma all utente
    ''' </summary>
    ''' <param name="tipo">tipo di domanda da visualizzare</param>
    Public Function AskYesNo(ByVal tipo As Byte) As DialogResult
        ' inserto, not separatore, joins the fragments of every question.
        Dim inserto As String
        Dim pulsanteDefault As MessageBoxDefaultButton
        Dim icona As MessageBoxIcon
        Dim titolo As String = StringTable.StringTable.GetString(423744)
        Dim buttons As MessageBoxButtons = MessageBoxButtons.YesNo
        icona = MessageBoxIcon.Question
        ' Button1 (Yes) stays the default only for tipo 0. Every other recognised tipo switches
        ' the default to Button2 (No), so pressing Enter declines.
        pulsanteDefault = MessageBoxDefaultButton.Button1
        inserto = StringTable.StringTable.GetString(423802)
        ' tipo 2 and any value above 14 match no case. msg stays "", so the box shows an empty
        ' question with Yes preselected.
        Dim msg As String = ""

        Select Case tipo
            Case 0
                ' Four fragments joined by three copies of inserto.
                msg = StringTable.StringTable.GetString(423810) & inserto _
                      & StringTable.StringTable.GetString(423900) & inserto _
                      & StringTable.StringTable.GetString(424078) & inserto _
                      & StringTable.StringTable.GetString(424168)
            Case 1
                msg = StringTable.StringTable.GetString(424258) & inserto & StringTable.StringTable.GetString(424408)
                ' The No button is preselected for this and every later case.
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 3
                msg = StringTable.StringTable.GetString(424472) & inserto & StringTable.StringTable.GetString(424614)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 4
                ' Three fragments and two inserts, one more part than the other numbered cases
                ' from 1 upward.
                msg = StringTable.StringTable.GetString(424836) & inserto _
                      & StringTable.StringTable.GetString(424992) & inserto _
                      & StringTable.StringTable.GetString(425072)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 5
                msg = StringTable.StringTable.GetString(425294) & inserto & StringTable.StringTable.GetString(425468)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 6
                msg = StringTable.StringTable.GetString(425532) & inserto & StringTable.StringTable.GetString(425644)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 7
                msg = StringTable.StringTable.GetString(425708) & inserto & StringTable.StringTable.GetString(425816)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 8
                msg = StringTable.StringTable.GetString(425880) & inserto & StringTable.StringTable.GetString(426004)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 9
                msg = StringTable.StringTable.GetString(426068) & inserto & StringTable.StringTable.GetString(426192)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 10
                msg = StringTable.StringTable.GetString(426256) & inserto & StringTable.StringTable.GetString(426446)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 11
                msg = StringTable.StringTable.GetString(426510) & inserto & StringTable.StringTable.GetString(426666)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 12
                msg = StringTable.StringTable.GetString(426730) & inserto & StringTable.StringTable.GetString(426910)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 13
                msg = StringTable.StringTable.GetString(426974) & inserto & StringTable.StringTable.GetString(427154)
                pulsanteDefault = MessageBoxDefaultButton.Button2
            Case 14
                msg = StringTable.StringTable.GetString(427218) & inserto & StringTable.StringTable.GetString(427272)
                pulsanteDefault = MessageBoxDefaultButton.Button2
        End Select

        ' Returns DialogResult.Yes or DialogResult.No, since the button set is YesNo.
        Return MessageBox.Show(msg, titolo, buttons, icona, pulsanteDefault)
    End Function

    ''' <summary>
    ''' Apre la guida del programma sull argomento richiesto
    ''' </summary>
    ''' <param name="form">finestra che apre la guida</param>
    ''' <param name="NumeroArgomento">numero dell argomento da visualizzare</param>
    Public Sub ShowHelpTopic(ByVal form As Form, ByVal NumeroArgomento As Integer)
        ' When the NumberFormatter flag is False, help is not opened. ShowMessage code 2 is shown
        ' instead and the method returns.
        If Not Formatting.NumberFormatter.contextHelpState Then
            ShowMessage(2, MessageBoxIcon.Exclamation, MessageBoxButtons.OK)
            Exit Sub
        Else
            Dim page As String
            ' The help file path is the configured name plus a fixed suffix fragment.
            Dim helpFile As String = Formatting.NumberFormatter.helpFileName + StringTable.StringTable.GetString(427330)

            ' Topic numbers 0 to 9 map to page names. Any other number shows ShowMessage code 1
            ' and returns without opening help.
            Select Case NumeroArgomento
                Case 0
                    page = StringTable.StringTable.GetString(427366)
                Case 1
                    page = StringTable.StringTable.GetString(427396)
                Case 2
                    page = StringTable.StringTable.GetString(427462)
                Case 3
                    page = StringTable.StringTable.GetString(427528)
                Case 4
                    page = StringTable.StringTable.GetString(427594)
                Case 5
                    page = StringTable.StringTable.GetString(427660)
                Case 6
                    page = StringTable.StringTable.GetString(427726)
                Case 7
                    page = StringTable.StringTable.GetString(427792)
                Case 8
                    page = StringTable.StringTable.GetString(427858)
                Case 9
                    page = StringTable.StringTable.GetString(427924)
                Case Else
                    ShowMessage(1, MessageBoxIcon.Exclamation, MessageBoxButtons.OK)
                    Exit Sub
            End Select

            ' Opens the chosen page within the help file, with form as the parent window.
            Help.ShowHelp(form, helpFile, HelpNavigator.Topic, page)

        End If
    End Sub

End Module
End Namespace
