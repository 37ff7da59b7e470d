''' <summary>
''' Dialog that computes a variable design load for the ultimate limit state from option buttons and
''' numeric input controls, exposed through the read-only carico property. Picking a main load
''' category in the CheckedChanged handler resets and locks the sub-options of the other categories,
''' and enables only the frame or field tied to the chosen one. carico reads the controls each time
''' it is called, so the caller must read it while the form still exists.
''' </summary>
Public NotInheritable Class CarichiAccidentali_SLU
    ''' <summary>
    ''' Scratch accumulator that only carico writes; it holds no state between calls because carico
    ''' resets it first.
    ''' </summary>
    Dim DD As Double

    Public Sub New()
        InitializeComponent()
        ' Checking this after InitializeComponent raises the CheckedChanged handler, which leaves
        ' the first category selected and highlighted when the form opens.
        Sovraccarico1.Checked = True
    End Sub

    Private Sub CarichiAccidentali_SLU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Zone 3 and class 1 give the snow calculation valid defaults, so MU_1 and Epsilon are
        ' non-zero even if the user never touches them.
        Zona3.Checked() = True
        Classe1.Checked() = True
        Sovraccarico7_1.Checked = True
    End Sub

    Public ReadOnly Property carico() As Double
        Get
            ' CARICO
            DD = 0
            ' In VB a checked Boolean converts to -1, so each negated product adds the positive
            ' weight of its checked option: with only Sovraccarico1 checked, -2 * -1 = 2.
            DD = -2 * Sovraccarico1.Checked - 3 * Sovraccarico2.Checked - 4 * Sovraccarico3.Checked - 5 * Sovraccarico4.Checked - 4 * Sovraccarico5.Checked - 1 * Sovraccarico6.Checked
            If Sovraccarico7.Checked() = True Then
                Dim CaricoAccidentale As Double
                ' Sub-options 7_1 to 7_5 give fixed weights 1 to 5, and 7_6 takes the user value
                ' from SovraccaricoCopertureSpeciali.
                CaricoAccidentale = -1 * Sovraccarico7_1.Checked - 2 * Sovraccarico7_2.Checked - 3 * Sovraccarico7_3.Checked - 4 * Sovraccarico7_4.Checked - 5 * Sovraccarico7_5.Checked - SovraccaricoCopertureSpeciali.Valore() * Sovraccarico7_6.Checked

                ' VALORI DELL'MU_1 (MU-1)
                Dim MU_1 As Double
                Dim subtotale1 As Double

                ' MU_1 is piecewise linear in altitude, with a steeper slope above 750. For
                ' example, Zona3 at 500 gives 0.75 + 2.2 * 300 / 1000 = 1.41. If no zone is
                ' checked, MU_1 stays 0 and the snow term drops out.
                If Zona1.Checked() = True Then
                    subtotale1 = Altezzaslm.Valore

                    If subtotale1 <= 200 Then
                        MU_1 = 1.6
                    ElseIf subtotale1 <= 750 Then
                        MU_1 = 1.6 + 3 * (Altezzaslm.Valore - 200) / 1000
                    Else
                        MU_1 = 3.25 + 8.5 * (Altezzaslm.Valore - 750) / 1000
                    End If
                End If

                If Zona2.Checked() = True Then
                    subtotale1 = Altezzaslm.Valore

                    If subtotale1 <= 200 Then
                        MU_1 = 1.15
                    ElseIf subtotale1 <= 750 Then
                        MU_1 = 1.15 + 2.6 * (Altezzaslm.Valore - 200) / 1000
                    Else
                        MU_1 = 2.58 + 8.5 * (Altezzaslm.Valore - 750) / 1000
                    End If
                End If

                If Zona3.Checked() = True Then
                    subtotale1 = Altezzaslm.Valore

                    If subtotale1 <= 200 Then
                        MU_1 = 0.75
                    ElseIf subtotale1 <= 750 Then
                        MU_1 = 0.75 + 2.2 * (Altezzaslm.Valore - 200) / 1000
                    Else
                        MU_1 = 1.96 + 8.5 * (Altezzaslm.Valore - 750) / 1000
                    End If
                End If

                Dim Epsilon As Double
                ' The same Boolean trick applies here: class 1 gives Epsilon = 1.12 and class 2
                ' gives 1.22. With neither checked, Epsilon is 0.
                Epsilon = -1.12 * Classe1.Checked - 1.22 * Classe2.Checked
                subtotale1 = Epsilon * MU_1

                Dim CaricoNeve As Double
                ' The result is then the larger of the bare roof load and the roof load reduced by
                ' Riduzione percent plus snow. For example, with Riduzione 20 the reduced value is
                ' 0.8 * CaricoAccidentale + CaricoNeve.
                CaricoNeve = 0.8 * cEsposizione.Valore * cTermico.Valore * subtotale1

                ' SECONDO OCCORRENZA DEL PER IN TAV. 3.1
                DD = Math.Max(CaricoAccidentale, CaricoAccidentale * (100 - Riduzione.Valore) / 100 + CaricoNeve)

            End If
            ' This assignment overwrites DD instead of adding to it, so a checked category 8
            ' replaces whatever earlier steps computed.
            If Sovraccarico8.Checked = True Then
                DD = -2.5 * Sovraccarico8_1.Checked - SovraccaricoRimesse.Valore * Sovraccarico8_2.Checked

            End If
            ' The archive value replaces DD outright. It is the last category check, so it wins
            ' over categories 7 and 8.
            If Sovraccarico9.Checked() = True Then
                DD = SovraccaricoArchivi.Valore
            End If

            ' AltriSovraccarichi is added in every case, on top of whichever category produced DD.
            DD = DD + AltriSovraccarichi.Valore

            carico = DD

        End Get
    End Property
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        ' Closing a modal dialog hides it without disposing it, because carico reads these controls.
        Me.Close()
    End Sub
    ''' <summary>
    ''' The handler runs for each listed option and first restores every label to the plain style
    ''' and every sub-group to a disabled, cleared state. Only then does it highlight or enable the
    ''' part matching the sender, so stale sub-selections never feed into carico.
    ''' </summary>
    Private Sub Sovraccarico01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sovraccarico1.CheckedChanged, Sovraccarico2.CheckedChanged, Sovraccarico3.CheckedChanged, Sovraccarico4.CheckedChanged, Sovraccarico5.CheckedChanged, Sovraccarico6.CheckedChanged, Sovraccarico7.CheckedChanged, Sovraccarico7.CheckedChanged, Sovraccarico8.CheckedChanged, Sovraccarico9.CheckedChanged

        Label1.ForeColor = System.Drawing.Color.Blue
        Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Label2.ForeColor = System.Drawing.Color.Blue
        Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Label3.ForeColor = System.Drawing.Color.Blue
        Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Label4.ForeColor = System.Drawing.Color.Blue
        Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Label5.ForeColor = System.Drawing.Color.Blue
        Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Label6.ForeColor = System.Drawing.Color.Blue
        Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        FrameCoperture.Enabled = False
        Sovraccarico7_1.Checked = False
        Sovraccarico7_2.Checked = False
        Sovraccarico7_3.Checked = False
        Sovraccarico7_4.Checked = False
        Sovraccarico7_5.Checked = False
        Sovraccarico7_6.Checked = False
        SovraccaricoCopertureSpeciali.Valore = 0
        FrameRimesse.Enabled = False
        Sovraccarico8_1.Checked = False
        Sovraccarico8_2.Checked = False
        SovraccaricoRimesse.Valore = 0
        SovraccaricoArchivi.Enabled = False
        ' The sender is identified by name and cast to Opzione.opzione, so any control wired to
        ' this handler must be of that type.
        Dim NomeOpzione As String = CType(sender, Opzione.opzione).Name
        If NomeOpzione = Sovraccarico1.Name Then
            Label1.ForeColor = System.Drawing.Color.Maroon
            Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        ElseIf NomeOpzione = Sovraccarico2.Name Then
            Label2.ForeColor = System.Drawing.Color.Maroon
            Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        ElseIf NomeOpzione = Sovraccarico3.Name Then
            Label3.ForeColor = System.Drawing.Color.Maroon
            Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        ElseIf NomeOpzione = Sovraccarico4.Name Then
            Label4.ForeColor = System.Drawing.Color.Maroon
            Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        ElseIf NomeOpzione = Sovraccarico5.Name Then
            Label5.ForeColor = System.Drawing.Color.Maroon
            Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        ElseIf NomeOpzione = Sovraccarico6.Name Then
            Label6.ForeColor = System.Drawing.Color.Maroon
            Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        ElseIf NomeOpzione = Sovraccarico7.Name Then
            FrameCoperture.Enabled = True
        ElseIf NomeOpzione = Sovraccarico8.Name Then
            FrameRimesse.Enabled = True
        ElseIf NomeOpzione = Sovraccarico9.Name Then
            SovraccaricoArchivi.Enabled = True
        End If
    End Sub
End Class
