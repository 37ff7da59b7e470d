''' <summary>
''' Dialog for the variable load of one floor. After it is closed, the caller reads the results
''' through carico, DescrizioneCarichi and PSI_0, PSI_1 and PSI_2.
''' </summary>
Public NotInheritable Class ELST_00_Carichi_Accidentali
    ''' <summary>
    ''' Counts the Load events of this instance and is never reset. The block below tests for
    ''' exactly 1, so later loads of the same instance leave the controls as the user set them.
    ''' </summary>
    Private Tentativi As Integer

    'usate dalla casa
    Public ReadOnly Property carico As Double
        Get
            ' Reading the property recomputes the total from the controls and also writes it into
            ' the CaricoTotale display. The caller therefore gets a value that matches the current
            ' selections even when no change event has refreshed the display. Example: Interpiano
            ' with CaricoInterpiano 3 and AltriSovraccarichi 1.5 gives 4.5, which is both shown
            ' and returned.
            CaricoTotale.Valore = GetCarico()
            Return CaricoTotale.Valore
        End Get
    End Property

    ''' <summary>
    ''' GetDesc rebuilds the text from the current control state on every read, and nothing is
    ''' cached between reads.
    ''' </summary>
    Public ReadOnly Property DescrizioneCarichi As String
        Get
            Return GetDesc()
        End Get
    End Property

    ''' <summary>
    ''' Returns the first combination factor for the checked floor position. Interpiano gives 1 when
    ''' the trimmed category starts with "1", and 0.7 for any other category. Sottotetto gives 0 for
    ''' the fixed option and otherwise applies the same 1 / 0.7 rule. Copertura, or no checked
    ''' position, gives 0. Example: "2 - Balconi e scale comuni" as Interpiano gives 0.7.
    ''' </summary>
    Public ReadOnly Property PSI_0() As Double
        Get
            Dim Sov As Double
            Sov = 0
            'INTERPIANO
            If PosizioneImpalcato_1.Checked Then
                ' Substring(0, 1) needs at least one character, so the combo must hold a non-empty
                ' selection before this is read. An empty text throws ArgumentOutOfRangeException.
                If CATEGORIA_Interpiano.Text.Trim.Substring(0, 1) = "1" Then
                    Sov = 1
                Else
                    Sov = 0.7
                End If
            ElseIf PosizioneImpalcato_2.Checked Then
                ' With the fixed attic option checked, the factor is 0 whatever category the
                ' hidden combo still holds.
                If Sovraccarico_I1.Checked Then Return 0
                ' This text is not trimmed, unlike the Interpiano branch, so the category digit
                ' must be the very first character.
                If Categoria_Sottotetto.Text.Substring(0, 1) = "1" Then
                    Return 1
                Else
                    Return 0.7
                End If
            ElseIf PosizioneImpalcato_3.Checked Then
                Return 0
            End If
            ' Reached only for Interpiano or when no position is checked, because the other two
            ' positions return inside their branches.
            Return Sov
        End Get
    End Property

    ''' <summary>
    ''' Returns the second combination factor, chosen by category code. Only category 3 reads two
    ''' characters, because its subcodes carry different factors. Every 4x subcode shares the "4"
    ''' branch. Codes with no branch, such as "6 - Solai a terrazze non praticabili", return 0, and
    ''' so do Copertura and an unchecked layout. Example: "3C - Tribune con posti fissi" gives sd =
    ''' "3C" and 0.9; "4B - ..." gives sd = "4" and 0.5.
    ''' </summary>
    Public ReadOnly Property PSI_1() As Double
        Get
            Dim sd As String
            Dim Sov As Double
            Sov = 0
            'INTERPIANO
            If PosizioneImpalcato_1.Checked Then
                ' sd holds the leading character of the trimmed category, two for category 3. A
                ' character with no matching branch returns 0.
                sd = CATEGORIA_Interpiano.Text.Trim.Substring(0, 1)
                ' The second Substring needs at least two characters in the trimmed text, or it
                ' throws ArgumentOutOfRangeException.
                If sd = "3" Then sd = CATEGORIA_Interpiano.Text.Trim.Substring(0, 2)
                If sd = "1" Then
                    Return 0.5
                ElseIf sd = "2" Then
                    Return 0.5
                ElseIf sd = "3A" Then
                    Return 0.7
                ElseIf sd = "3B" Then
                    Return 0.7
                ElseIf sd = "3C" Then
                    Return 0.9
                ElseIf sd = "3D" Then
                    Return 0.7
                ElseIf sd = "4" Then
                    Return 0.5
                Else
                    Return 0
                End If
                'SOTTOTETTO
            ElseIf PosizioneImpalcato_2.Checked Then
                ' The fixed attic option returns 0 before the category is read. A hidden combo
                ' therefore never affects the factor.
                If Sovraccarico_I1.Checked Then Return 0
                ' Uses the same code mapping as the Interpiano branch, applied to the attic
                ' category.
                sd = Categoria_Sottotetto.Text.Trim.Substring(0, 1)
                If sd = "3" Then sd = Categoria_Sottotetto.Text.Trim.Substring(0, 2)
                If sd = "1" Then
                    Return 0.5
                ElseIf sd = "2" Then
                    Return 0.5
                ElseIf sd = "3A" Then
                    Return 0.7
                ElseIf sd = "3B" Then
                    Return 0.7
                ElseIf sd = "3C" Then
                    Return 0.9
                ElseIf sd = "3D" Then
                    Return 0.7
                ElseIf sd = "4" Then
                    Return 0.5
                Else
                    Return 0
                End If
            ElseIf PosizioneImpalcato_3.Checked Then
                ' The roof position gives 0, and the fall-through Sov below also gives 0 when no
                ' position is checked.
                Return 0
            End If
            Return Sov
        End Get
    End Property

    ''' <summary>
    ''' Returns the third combination factor with the same shape as PSI_1. It reads one character
    ''' per category and two for category 3. It returns 0 for unmatched codes, for the fixed attic
    ''' option and for the roof. Example: "3B - Bagni pubblici" gives sd = "3B" and 0.6; "1A -
    ''' Ambienti ad uso residenziale" gives sd = "1" and 0.3.
    ''' </summary>
    Public ReadOnly Property PSI_2() As Double
        Get
            Dim sd As String
            Dim Sov As Double
            Sov = 0
            'INTERPIANO
            If PosizioneImpalcato_1.Checked Then
                ' sd holds the leading character of the trimmed category, two for category 3. A
                ' character with no matching branch returns 0.
                sd = CATEGORIA_Interpiano.Text.Trim.Substring(0, 1)
                If sd = "3" Then sd = CATEGORIA_Interpiano.Text.Trim.Substring(0, 2)
                If sd = "1" Then
                    Return 0.3
                ElseIf sd = "2" Then
                    Return 0.3
                ElseIf sd = "3A" Then
                    Return 0.6
                ElseIf sd = "3B" Then
                    Return 0.6
                ElseIf sd = "3C" Then
                    Return 0.8
                ElseIf sd = "3D" Then
                    Return 0.6
                ElseIf sd = "4" Then
                    Return 0.3
                Else
                    Return 0
                End If
                'SOTTOTETTO
            ElseIf PosizioneImpalcato_2.Checked Then
                If Sovraccarico_I1.Checked Then Return 0
                ' This text is not trimmed. A leading space would leave sd matching no branch, and
                ' the factor would then be 0.
                sd = Categoria_Sottotetto.Text.Substring(0, 1)
                If sd = "3" Then sd = Categoria_Sottotetto.Text.Substring(0, 2)
                If sd = "1" Then
                    Return 0.3
                ElseIf sd = "2" Then
                    Return 0.3
                ElseIf sd = "3A" Then
                    Return 0.6
                ElseIf sd = "3B" Then
                    Return 0.6
                ElseIf sd = "3C" Then
                    Return 0.8
                ElseIf sd = "3D" Then
                    Return 0.6
                ElseIf sd = "4" Then
                    Return 0.3
                Else
                    Return 0
                End If
            ElseIf PosizioneImpalcato_3.Checked Then
                Return 0
            End If
            Return Sov
        End Get
    End Property


    Private Sub ELST_00_Carichi_Accidentali_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs on every Load, before the first-load test, so the title is placed each time the
        ' dialog is shown.
        Printing.ReportPrinter.CenterTitle(Me, 5.8)
        ' Defaults are applied only on the first Load. Close after ShowDialog keeps the instance, so
        ' the same instance is shown again and must keep the user's choices.
        Tentativi += 1
        If Tentativi = 1 Then
            ' Each assignment raises the matching SelectedIndexChanged or CheckedChanged handler,
            ' which fills the labels and load values and refreshes CaricoTotale.
            ' PosizioneImpalcato_1 is set last, so its handler picks the Interpiano page and
            ' computes the total with every other control already set.
            Me.CATEGORIA_Interpiano.SelectedIndex = 0
            Me.CATEGORIA_COPERTURA.SelectedIndex = 0
            Me.Sovraccarico_I2.Checked = True
            Me.Categoria_Sottotetto.SelectedIndex = 0
            Me.Sovraccarico_H2.Checked = True
            Me.CATEGORIA_COPERTURA.SelectedIndex = 0
            Me.PosizioneImpalcato_1.Checked = True
        End If
    End Sub
    Private Sub ESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESCI.Click
        ' A zero total triggers a yes/no confirmation with message 14. Answering No returns
        ' without closing, so the user can still enter a load.
        If Me.CaricoTotale.Valore = 0 Then
            If Dialogs.MessageDialogs.AskYesNo(14) = DialogResult.No Then Return
        End If
        ' Close: a dialog shown with ShowDialog keeps its instance and values after Close
        Me.Close()
    End Sub


    ''' <summary>
    ''' Raised for the button losing its check as well as for the one gaining it. All three pages
    ''' are removed and only the sender's page is added back, so in a switch the last event raised
    ''' decides which page stays. The sender must be an Opzione.opzione, or DirectCast throws
    ''' InvalidCastException.
    ''' </summary>
    Private Sub PosizioneImpalcato_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PosizioneImpalcato_1.CheckedChanged, _
                                                                                   PosizioneImpalcato_2.CheckedChanged, _
                                                                                   PosizioneImpalcato_3.CheckedChanged
        ' ControlCollection.Remove does nothing for a control that is not in the collection. The
        ' three removes therefore need no check of which page is currently shown.
        TabdellePosizioni.Controls.Remove(Me.Interpiano)
        TabdellePosizioni.Controls.Remove(Me.Sottotetto)
        TabdellePosizioni.Controls.Remove(Me.Copertura)

        Select Case DirectCast(sender, Opzione.opzione).Name
            Case "PosizioneImpalcato_1"
                TabdellePosizioni.Controls.Add(Me.Interpiano)
            Case "PosizioneImpalcato_2"
                TabdellePosizioni.Controls.Add(Me.Sottotetto)
            Case "PosizioneImpalcato_3"
                TabdellePosizioni.Controls.Add(Me.Copertura)
        End Select

        ' The position decides which of the three load fields GetCarico reads, so the total is
        ' recomputed after every switch.
        CaricoTotale.Valore = GetCarico()
    End Sub

    ''' <summary>
    ''' Maps the exact trimmed item text to a reference label and a load value; text matching no
    ''' Case leaves the previous label and value in place. Fixed categories make CaricoInterpiano
    ''' read-only on yellow, while 4C and 6 make it editable on blue and show the warning label.
    ''' GetCarico adds the number stored in CaricoInterpiano, not the label text. Example: "2 -
    ''' Balconi e scale comuni" stores 3, so with no extra loads the total becomes 3.
    ''' </summary>
    Private Sub CATEGORIA_Interpiano_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CATEGORIA_Interpiano.SelectedIndexChanged
        Select Case Me.CATEGORIA_Interpiano.Text.Trim
            Case "1A - Ambienti ad uso residenziale" ' 1A - Ambienti ad uso residenziale
                lbAmbiente.Text = "2,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 0
                lbAttenzione1.Visible = False
            Case "1B - Uffici aperti al pubblico" '1B - Uffici aperti al pubblico
                lbAmbiente.Text = "3,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 2
                lbAttenzione1.Visible = False
            Case "1C - Ambienti suscettibili di affollamento" '1C - Ambienti suscettibili di affollamento
                lbAmbiente.Text = "3,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 2
                lbAttenzione1.Visible = False
            Case "2 - Balconi e scale comuni" '2 - Balconi e scale comuni
                lbAmbiente.Text = "4,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 3
                lbAttenzione1.Visible = False
            Case "3A - Ospedali, prigioni ecc." '3A - Ospedali, prigioni ecc.
                lbAmbiente.Text = "4,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 3
                lbAttenzione1.Visible = False
            Case "3B - Bagni pubblici" '3B - Bagni pubblici
                lbAmbiente.Text = "5,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 4
                lbAttenzione1.Visible = False
            Case "3C - Tribune con posti fissi" '3C - Tribune con posti fissi
                ' For this category the label carries only the reference, with no value.
                lbAmbiente.Text = " (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 5
                lbAttenzione1.Visible = False
            Case "3D - Tribune senza posti fissi" '3D - Tribune senza posti fissi
                lbAmbiente.Text = "4,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 4
                lbAttenzione1.Visible = False
            Case "4A - Rimesse di automezzi di peso < 30 KN"  '4A - Rimesse di automezzi di peso < 30 KN
                lbAmbiente.Text = "5,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 5
                lbAttenzione1.Visible = False
            Case "4B - Rimesse di automezzi di peso > 30 KN"   '4B - Rimesse di automezzi di peso > 30 KN
                lbAmbiente.Text = "6,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 6
                lbAttenzione1.Visible = False
            Case "4C - Corsie di manovra"   ' 4C - Corsie di manovra
                lbAmbiente.Text = "See note   (punto 3.1.4.1.2)"
                ' The field stays editable, and 6 is only the starting value. No handler here
                ' reacts to edits of CaricoInterpiano, so the displayed total follows only on the
                ' next recomputation, such as a read of carico.
                CaricoInterpiano.ReadOnly = False
                CaricoInterpiano.BackColor = Color.LightSkyBlue
                CaricoInterpiano.Valore = 6
                lbAttenzione1.Visible = True
            Case "4D - Strutture in copertura"   ' 4D - Strutture in copertura
                lbAmbiente.Text = "3,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoInterpiano.ReadOnly = True
                CaricoInterpiano.BackColor = Color.LightGoldenrodYellow
                CaricoInterpiano.Valore = 2.5
                lbAttenzione1.Visible = False
            Case "6 - Solai a terrazze non praticabili"   '' 6 - Solai a terrazze non praticabili
                ' Category 6 shows a different reference and, like 4C, leaves the value open for
                ' entry, starting at 2.5.
                lbAmbiente.Text = " (punto 3.1.5.1)"
                CaricoInterpiano.ReadOnly = False
                CaricoInterpiano.BackColor = Color.LightSkyBlue
                CaricoInterpiano.Valore = 2.5
                lbAttenzione1.Visible = True
        End Select
        ' Recomputed after the field is written so the displayed total matches the newly chosen
        ' category.
        CaricoTotale.Valore = GetCarico()
    End Sub

    ''' <summary>
    ''' The branch is chosen by sender name, not by Checked state, so the button being unchecked
    ''' also runs its branch. I1 fixes the attic load at 0.5 and hides the category combo and its
    ''' label. I2 only shows them again and sets no value of its own. It relies on
    ''' Categoria_Sottotetto_Changed, which also handles VisibleChanged, to reapply the selected
    ''' category's load.
    ''' </summary>
    Private Sub Sovraccarico_I_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sovraccarico_I1.CheckedChanged, _
                                                                                   Sovraccarico_I2.CheckedChanged
        Select Case DirectCast(sender, Opzione.opzione).Name
            Case "Sovraccarico_I1"
                Categoria_Sottotetto.Visible = False
                lblAmbiente_Sottotetto.Visible = False
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                ' Written after the combo is hidden, so it overrides any category value the
                ' VisibleChanged handler writes while the combo is being hidden.
                CaricoSottotetto.Valore = 0.5
                lbAttenzione2.Visible = False
            Case "Sovraccarico_I2"
                Categoria_Sottotetto.Visible = True
                lblAmbiente_Sottotetto.Visible = True
        End Select

        CaricoTotale.Valore = GetCarico()
    End Sub

    ''' <summary>
    ''' Uses the same category table as the Interpiano handler, writing the attic label and
    ''' CaricoSottotetto. Because it also handles VisibleChanged, a visibility change of the combo
    ''' reapplies the category's load. This is how the I2 option restores a category value after the
    ''' fixed 0.5.
    ''' </summary>
    Private Sub Categoria_Sottotetto_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Categoria_Sottotetto.SelectedIndexChanged, _
                                                                                   Categoria_Sottotetto.VisibleChanged
        Select Case Me.Categoria_Sottotetto.Text.Trim
            Case "1A - Ambienti ad uso residenziale" ' 1A - Ambienti ad uso residenziale
                lblAmbiente_Sottotetto.Text = "2,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 0
                lbAttenzione2.Visible = False
            Case "1B - Uffici aperti al pubblico" '1B - Uffici aperti al pubblico
                lblAmbiente_Sottotetto.Text = "3,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 2
                lbAttenzione2.Visible = False
            Case "1C - Ambienti suscettibili di affollamento" '1C - Ambienti suscettibili di affollamento
                lblAmbiente_Sottotetto.Text = "3,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 2
                lbAttenzione2.Visible = False
            Case "2 - Balconi e scale comuni" '2 - Balconi e scale comuni
                lblAmbiente_Sottotetto.Text = "4,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 3
                lbAttenzione2.Visible = False
            Case "3A - Ospedali, prigioni ecc." '3A - Ospedali, prigioni ecc.
                lblAmbiente_Sottotetto.Text = "4,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 3
                lbAttenzione2.Visible = False
            Case "3B - Bagni pubblici" '3B - Bagni pubblici
                lblAmbiente_Sottotetto.Text = "5,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 4
                lbAttenzione2.Visible = False
            Case "3C - Tribune con posti fissi" '3C - Tribune con posti fissi
                lblAmbiente_Sottotetto.Text = " (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 5
                lbAttenzione2.Visible = False
            Case "3D - Tribune senza posti fissi" '3D - Tribune senza posti fissi
                lblAmbiente_Sottotetto.Text = "4,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 4
                lbAttenzione2.Visible = False
            Case "4A - Rimesse di automezzi di peso < 30 KN"  '4A - Rimesse di automezzi di peso < 30 KN
                lblAmbiente_Sottotetto.Text = "5,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 5
                lbAttenzione2.Visible = False
            Case "4B - Rimesse di automezzi di peso > 30 KN"   '4B - Rimesse di automezzi di peso > 30 KN
                lblAmbiente_Sottotetto.Text = "6,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 6
                lbAttenzione2.Visible = False
            Case "4C - Corsie di manovra"   ' 4C - Corsie di manovra
                lblAmbiente_Sottotetto.Text = "See note   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = False
                CaricoSottotetto.BackColor = Color.LightSkyBlue
                CaricoSottotetto.Valore = 6
                lbAttenzione2.Visible = True
            Case "4D - Strutture in copertura"   ' 4D - Strutture in copertura
                lblAmbiente_Sottotetto.Text = "3,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoSottotetto.ReadOnly = True
                CaricoSottotetto.BackColor = Color.LightGoldenrodYellow
                CaricoSottotetto.Valore = 2.5
                lbAttenzione2.Visible = False
            Case "6 - Solai a terrazze non praticabili"   '' 6 - Solai a terrazze non praticabili
                lblAmbiente_Sottotetto.Text = " (punto 3.1.5.1)"
                CaricoSottotetto.ReadOnly = False
                CaricoSottotetto.BackColor = Color.LightSkyBlue
                CaricoSottotetto.Valore = 2.5
                lbAttenzione2.Visible = True
        End Select

        CaricoTotale.Valore = GetCarico()
    End Sub

    ''' <summary>
    ''' The roof load has three options. H1 fixes 0.5 read-only. H2 shows the category combo, whose
    ''' handler supplies the value. H3 hides the combo, opens the field for entry starting at 6 and
    ''' shows the warning. As with the other option pairs, the branch is chosen by sender name, so
    ''' the button being unchecked also runs its branch.
    ''' </summary>
    Private Sub Sovraccarico_H_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sovraccarico_H1.CheckedChanged, _
                                                                                   Sovraccarico_H2.CheckedChanged, _
                                                                                   Sovraccarico_H3.CheckedChanged
        Select Case DirectCast(sender, Opzione.opzione).Name
            Case "Sovraccarico_H1"
                CATEGORIA_COPERTURA.Visible = False
                lblAmbiente_Copertura.Visible = False
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                ' Set after the combo is hidden, so it overrides any value written by the
                ' VisibleChanged handler of CATEGORIA_COPERTURA.
                CaricoCopertura.Valore = 0.5
                lbAttenzione3.Visible = False
            Case "Sovraccarico_H2"
                CATEGORIA_COPERTURA.Visible = True
                lblAmbiente_Copertura.Visible = True
            Case "Sovraccarico_H3"
                CATEGORIA_COPERTURA.Visible = False
                lblAmbiente_Copertura.Visible = False
                CaricoCopertura.ReadOnly = False
                CaricoCopertura.BackColor = Color.LightSkyBlue
                ' Also written after hiding the combo, for the same reason as the H1 value. The
                ' user may then overwrite it.
                CaricoCopertura.Valore = 6
                lbAttenzione3.Visible = True
        End Select

        CaricoTotale.Valore = GetCarico()
    End Sub
    ''' <summary>
    ''' Uses the same category table as the other two handlers, applied to the roof label and
    ''' CaricoCopertura. The VisibleChanged hook lets H2 restore the category value after H1 or H3
    ''' replaced it.
    ''' </summary>
    Private Sub CATEGORIA_COPERTURA_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles CATEGORIA_COPERTURA.SelectedIndexChanged, _
                                                                                   CATEGORIA_COPERTURA.VisibleChanged
        Select Case Me.CATEGORIA_COPERTURA.Text.Trim
            Case "1A - Ambienti ad uso residenziale" ' 1A - Ambienti ad uso residenziale
                lblAmbiente_Copertura.Text = "2,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 0
                lbAttenzione3.Visible = False
            Case "1B - Uffici aperti al pubblico" '1B - Uffici aperti al pubblico
                lblAmbiente_Copertura.Text = "3,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 2
                lbAttenzione3.Visible = False
            Case "1C - Ambienti suscettibili di affollamento" '1C - Ambienti suscettibili di affollamento
                lblAmbiente_Copertura.Text = "3,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 2
                lbAttenzione3.Visible = False
            Case "2 - Balconi e scale comuni" '2 - Balconi e scale comuni
                lblAmbiente_Copertura.Text = "4,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 3
                lbAttenzione3.Visible = False
            Case "3A - Ospedali, prigioni ecc." '3A - Ospedali, prigioni ecc.
                lblAmbiente_Copertura.Text = "4,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 3
                lbAttenzione3.Visible = False
            Case "3B - Bagni pubblici" '3B - Bagni pubblici
                lblAmbiente_Copertura.Text = "5,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 4
                lbAttenzione3.Visible = False
            Case "3C - Tribune con posti fissi" '3C - Tribune con posti fissi
                lblAmbiente_Copertura.Text = " (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 5
                lbAttenzione3.Visible = False
            Case "3D - Tribune senza posti fissi" '3D - Tribune senza posti fissi
                lblAmbiente_Copertura.Text = "4,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 4
                lbAttenzione3.Visible = False
            Case "4A - Rimesse di automezzi di peso < 30 KN"  '4A - Rimesse di automezzi di peso < 30 KN
                lblAmbiente_Copertura.Text = "5,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 5
                lbAttenzione3.Visible = False
            Case "4B - Rimesse di automezzi di peso > 30 KN"   '4B - Rimesse di automezzi di peso > 30 KN
                lblAmbiente_Copertura.Text = "6,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 6
                lbAttenzione3.Visible = False
            Case "4C - Corsie di manovra"   ' 4C - Corsie di manovra
                lblAmbiente_Copertura.Text = "See note   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = False
                CaricoCopertura.BackColor = Color.LightSkyBlue
                CaricoCopertura.Valore = 6
                lbAttenzione3.Visible = True
            Case "4D - Strutture in copertura"   ' 4D - Strutture in copertura
                lblAmbiente_Copertura.Text = "3,00 kN/m²   (punto 3.1.4.1.2)"
                CaricoCopertura.ReadOnly = True
                CaricoCopertura.BackColor = Color.LightGoldenrodYellow
                CaricoCopertura.Valore = 2.5
                lbAttenzione3.Visible = False
            Case "6 - Solai a terrazze non praticabili"   '' 6 - Solai a terrazze non praticabili
                lblAmbiente_Copertura.Text = " (punto 3.1.5.1)"
                CaricoCopertura.ReadOnly = False
                CaricoCopertura.BackColor = Color.LightSkyBlue
                CaricoCopertura.Valore = 2.5
                lbAttenzione3.Visible = True
        End Select

        CaricoTotale.Valore = GetCarico()
    End Sub

    Private Sub AltriSovraccarichi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AltriSovraccarichi.TextChanged
        ' Every change of the extra loads updates the displayed total, whichever position is
        ' checked.
        CaricoTotale.Valore = GetCarico()
    End Sub

    'Calcolo totale
    Private Function GetCarico() As Double
        ' Adds the load field of the checked position to AltriSovraccarichi. The three Ifs are
        ' independent, so with more than one position checked the later field wins: Copertura over
        ' Sottotetto over Interpiano. With none checked, only the extra loads count. Example:
        ' Sottotetto with the fixed option (0.5) and extra loads of 1 gives 1.5.
        Dim Sov As Double
        Sov = 0
        If PosizioneImpalcato_1.Checked Then
            Sov = CaricoInterpiano.Valore
        End If
        If PosizioneImpalcato_2.Checked Then
            Sov = CaricoSottotetto.Valore
        End If
        If PosizioneImpalcato_3.Checked Then
            Sov = CaricoCopertura.Valore
        End If
        ' The extra loads are always added, on top of the position's field, including when that
        ' field is 0.
        Sov += AltriSovraccarichi.Valore
        Return Sov
    End Function

    Private Function GetDesc() As String
        ' Builds the printable text for the checked position: the chosen option or category with
        ' its reference label, then the extra loads on a new line when they are non-zero. A blank
        ' category skips the category lines. With no position checked, the result holds only the
        ' extra-loads line, or is empty.
        Dim Sov As String
        Sov = ""
        'INTERPIANO
        If PosizioneImpalcato_1.Checked Then
            ' The blank test uses the trimmed text, but the header line prints the untrimmed combo
            ' text.
            If Me.CATEGORIA_Interpiano.Text.Trim <> "" Then
                Sov += "kN/mq Categoria ambiente: " + Me.CATEGORIA_Interpiano.Text + vbCrLf
                Select Case Me.CATEGORIA_Interpiano.Text.Trim
                    Case "1A - Ambienti ad uso residenziale" ' 1A - Ambienti ad uso residenziale
                        ' Left returns the whole text when it is shorter than the count, and Mid
                        ' returns an empty string when the start lies past the end. Example: with
                        ' the 30-character 1A label, Left(…, 63) gives the whole label and Mid(…,
                        ' 65) adds nothing.
                        Sov += Microsoft.VisualBasic.Left(Me.lbAmbiente.Text, 63) + vbCrLf
                        Sov += Mid(Me.lbAmbiente.Text, 65)
                    Case "1B - Uffici aperti al pubblico" '1B - Uffici aperti al pubblico
                        Sov += Microsoft.VisualBasic.Left(Me.lbAmbiente.Text, 48) + vbCrLf
                        Sov += Mid(Me.lbAmbiente.Text, 50)
                    Case "1C - Ambienti suscettibili di affollamento" '1C - Ambienti suscettibili di affollamento
                        Sov += Microsoft.VisualBasic.Left(Me.lbAmbiente.Text, 48) + vbCrLf
                        Sov += Mid(Me.lbAmbiente.Text, 50)
                    Case Else
                        Sov += Me.lbAmbiente.Text
                End Select
            End If
        End If

        If PosizioneImpalcato_2.Checked Then
            If Sovraccarico_I1.Checked Then
                ' The fixed attic option prints only its caption, with no category or reference.
                Sov += Sovraccarico_I1.Text + vbCrLf
            End If
            If Sovraccarico_I2.Checked Then
                ' No separator is placed between the option caption and the category text, so they
                ' share one line.
                Sov += Sovraccarico_I2.Text
                If Me.Categoria_Sottotetto.Text.Trim <> "" Then
                    Sov += Me.Categoria_Sottotetto.Text + vbCrLf
                    Select Case Me.Categoria_Sottotetto.Text.Trim
                        Case "1A - Ambienti ad uso residenziale" ' 1A - Ambienti ad uso residenziale
                            Sov += Microsoft.VisualBasic.Left(Me.lblAmbiente_Sottotetto.Text, 63) + vbCrLf
                            Sov += Mid(Me.lblAmbiente_Sottotetto.Text, 65)
                        Case "1B - Uffici aperti al pubblico" '1B - Uffici aperti al pubblico
                            Sov += Microsoft.VisualBasic.Left(Me.lblAmbiente_Sottotetto.Text, 48) + vbCrLf
                            Sov += Mid(Me.lblAmbiente_Sottotetto.Text, 50)
                        Case "1C - Ambienti suscettibili di affollamento" '1C - Ambienti suscettibili di affollamento
                            Sov += Microsoft.VisualBasic.Left(Me.lblAmbiente_Sottotetto.Text, 48) + vbCrLf
                            Sov += Mid(Me.lblAmbiente_Sottotetto.Text, 50)
                        Case Else
                            Sov += Me.lblAmbiente_Sottotetto.Text
                    End Select
                End If
            End If
        End If

        If PosizioneImpalcato_3.Checked Then
            If Sovraccarico_H1.Checked Then
                Sov += Sovraccarico_H1.Text + vbCrLf
            End If

            If Sovraccarico_H2.Checked Then
                Sov += Sovraccarico_H2.Text + vbCrLf
                If Me.CATEGORIA_COPERTURA.Text.Trim <> "" Then
                    ' The roof block adds the same header as Interpiano, after the H2 caption
                    ' line.
                    Sov += "kN/mq Categoria ambiente: " + Me.CATEGORIA_COPERTURA.Text + vbCrLf
                    Select Case Me.CATEGORIA_COPERTURA.Text.Trim
                        Case "1A - Ambienti ad uso residenziale" ' 1A - Ambienti ad uso residenziale
                            Sov += Microsoft.VisualBasic.Left(Me.lblAmbiente_Copertura.Text, 64) + vbCrLf
                            Sov += Mid(Me.lblAmbiente_Copertura.Text, 66)
                        Case "1B - Uffici aperti al pubblico" '1B - Uffici aperti al pubblico
                            Sov += Microsoft.VisualBasic.Left(Me.lblAmbiente_Copertura.Text, 48) + vbCrLf
                            Sov += Mid(Me.lblAmbiente_Copertura.Text, 50)
                        Case "1C - Ambienti suscettibili di affollamento" '1C - Ambienti suscettibili di affollamento
                            Sov += Microsoft.VisualBasic.Left(Me.lblAmbiente_Copertura.Text, 48) + vbCrLf
                            Sov += Mid(Me.lblAmbiente_Copertura.Text, 50)
                        Case Else
                            Sov += Me.lblAmbiente_Copertura.Text
                    End Select
                End If
            End If
            If Sovraccarico_H3.Checked Then
                ' H3 prints only its caption. The value typed for it reaches the total through
                ' GetCarico but not this text.
                Sov += Sovraccarico_H3.Text
            End If
        End If
        'AGGIUNGO ALTRI CARICHI
        If Me.AltriSovraccarichi.Valore <> 0 Then
            ' The extra loads start on a new line. FormatValue formats the value and FitString
            ' pads it, both from the shared helpers.
            Sov += vbCrLf + Printing.ReportPrinter.FitString(Formatting.NumberFormatter.FormatValue(Me.AltriSovraccarichi.Valore, -2), 6, 0)
        End If
        Return Sov
    End Function


    ''' <summary>
    ''' Strings of up to 78 characters are returned unchanged. Longer ones are cut after 78
    ''' characters, a line break is added and the rest is indented by 47 spaces; the rest is not
    ''' wrapped again, however long. Example: a 100-character string becomes 78 characters, CRLF, 47
    ''' spaces and the last 22 characters.
    ''' </summary>
    Private Function WrapText(ByVal stringa As String) As String
        Dim risultato As String = ""
        If stringa.Length <= 78 Then
            risultato = stringa
        Else
            risultato = stringa.Substring(0, 78) + vbCrLf
            risultato = risultato + New String(" "c, 47) + stringa.Substring(78)
        End If
        Return risultato
    End Function

End Class
