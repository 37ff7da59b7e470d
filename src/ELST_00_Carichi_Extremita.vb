''' <summary>
''' A dialog that turns option choices and entered values into two end-of-cantilever figures and a
''' text summary of them. Checking or unchecking any weight or thrust option, or editing the parapet
''' weight box, runs EseguiCalcolo. EseguiCalcolo writes the weight sum into LoadBox1 and the
''' height-scaled thrust into TorqueBox1, while LoadBox2 and TorqueBox2 are only read here. Callers
''' set NuoveNorme and Permanente before the form loads, since FORM_Load reads both, and then read
''' Carico, Coppia and DescrizioneCarichi once the dialog has closed.
''' </summary>
Public NotInheritable Class ELST_00_Carichi_Estremità
#Region " DICHIARAZIONI PUBBLICHE "
    ''' <summary>
    ''' Chooses the scale of Carico and Coppia and whether CommentLabel is shown; it stays False
    ''' until set.
    ''' </summary>
    Private m_NuoveNorme As Boolean
    Public WriteOnly Property NuoveNorme() As Boolean
        Set(ByVal value As Boolean)
            m_NuoveNorme = value
        End Set
    End Property
    ''' <summary>
    ''' Sums LoadBox1 and LoadBox2 and multiplies by 100 when m_NuoveNorme is False. The two Case
    ''' constants are False and True, so one branch always runs. Example: 1.3 and 0.5 give 180 with
    ''' False and 1.8 with True.
    ''' </summary>
    Public ReadOnly Property Carico() As Double
        Get
            Const Chilogrammi_al_metro_quadro As Boolean = False
            Const Chilonewton_al_metro_quadro As Boolean = Not Chilogrammi_al_metro_quadro

            Dim C As Double = 0

            With Me
                Select Case m_NuoveNorme
                    Case Chilogrammi_al_metro_quadro : C = (.LoadBox1.Valore + .LoadBox2.Valore) * 100
                    Case Chilonewton_al_metro_quadro : C = (.LoadBox1.Valore + .LoadBox2.Valore)
                End Select
            End With

            Return C
        End Get
    End Property
    ''' <summary>
    ''' Applies the same rule as Carico to TorqueBox1 and TorqueBox2. Example: 0.96 plus 0 gives 96
    ''' when m_NuoveNorme is False and 0.96 when it is True.
    ''' </summary>
    Public ReadOnly Property Coppia() As Double
        Get
            Const ChilogrammiForza_al_metro_lineare As Boolean = False
            Const ChiloNewton_al_metro_lineare As Boolean = Not ChilogrammiForza_al_metro_lineare

            Dim C As Double = 0

            With Me
                Select Case m_NuoveNorme
                    Case ChilogrammiForza_al_metro_lineare : C = (.TorqueBox1.Valore + .TorqueBox2.Valore) * 100
                    Case ChiloNewton_al_metro_lineare : C = (.TorqueBox1.Valore + .TorqueBox2.Valore)
                End Select
            End With

            Return C
        End Get
    End Property
    ''' <summary>
    ''' Read only in FORM_Load, so a value set after the form has loaded changes nothing on screen.
    ''' </summary>
    Private m_Permanente As Boolean
    Public WriteOnly Property Permanente() As Boolean
        Set(ByVal value As Boolean)
            m_Permanente = value
        End Set
    End Property
    ''' <summary>
    ''' Built fresh on each read from the current box values and option states, so it always
    ''' reflects the last calculation.
    ''' </summary>
    Public ReadOnly Property DescrizioneCarichi() As String
        Get
            Return Me.Esegui_DescrizioneCarichi()
        End Get
    End Property
#End Region
#Region " DICHIARAZIONI PRIVATE "
    ''' <summary>
    ''' Passed to CenterTitle at load and used nowhere else here.
    ''' </summary>
    Private Const LimiteMinimo As Double = 5.8
#End Region
#Region " Carichi "
    ' Controls that Sbalzo_Putrelle presets: a parapet weight, the parapet height and an area type.
    Public Function O17() As Opzione.opzione
        ' These return the controls themselves, so a caller that checks O17 or C18 raises
        ' CheckedChanged here and EseguiCalcolo runs at once.
        Return ParapetWeightOption1
    End Function
    Public Function gamma() As BoxN.BoxN
        Return ParapetHeightBox
    End Function
    Public Function C18() As Opzione.opzione
        Return SpintaOption10
    End Function

#End Region
#Region " EVENTI FORM "
    Private Sub FORM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Const Chilogrammi_al_metro_quadro As Boolean = False
        Const Chilonewton_al_metro_quadro As Boolean = Not Chilogrammi_al_metro_quadro

        'Impostazione STANDARD
        Printing.ReportPrinter.CenterTitle(Me, LimiteMinimo)

        'IMPOSTAZIONI PARTICOLARI DOPO CARICO FORM.
        With Me
            ' CommentLabel is shown only when m_NuoveNorme is False.
            Select Case .m_NuoveNorme
                Case Chilogrammi_al_metro_quadro : .CommentLabel.Visible = True
                Case Chilonewton_al_metro_quadro : .CommentLabel.Visible = False
            End Select
        End With
        ' With Permanente set, the thrust frame is hidden and the thrust tab page is removed,
        ' leaving only the weight options reachable. The removal happens at load and is not undone
        ' afterwards.
        If m_Permanente = True Then
            With Me
                .fraCOPPIA.Visible = False                 'non sono usate nel calcolo..
                .LoadTabs.TabPages.Remove(.LoadTabPage2)   'tolgo pagina per Spinta sul Parapetto
            End With
        End If
    End Sub
    Private Sub CMD_ESCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Recalculate first: height and thrust edits raise no event here, so the totals could miss them.
        ' Close: a dialog shown with ShowDialog keeps its instance and values after Close
        Me.EseguiCalcolo()
        Me.Close()
    End Sub
    Private Sub OPZIONI_SelezioneMODIFICATA(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ParapetWeightOption1.CheckedChanged, ParapetWeightOption2.CheckedChanged, ParapetWeightOption3.CheckedChanged, SpintaOption10.CheckedChanged, _
    ParapetWeightOption4.CheckedChanged, ParapetWeightOption5.CheckedChanged, ParapetWeightOption6.CheckedChanged, ParapetWeightOption7.CheckedChanged, ParapetWeightOption8.CheckedChanged, _
    ParapetWeightOption9.CheckedChanged, SpintaOption11.CheckedChanged, SpintaOption12.CheckedChanged  'AREE
        ' All twelve weight and thrust options share this handler, and it fires on unchecking as
        ' well as checking, so the totals follow every change of selection.
        EseguiCalcolo()
    End Sub
    Private Sub TXT_SelezioneMODIFICATA(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ParapetWeightBox.TextChanged
        ' Only the parapet weight box is wired to a handler; ParapetHeightBox and SpintaBox have
        ' none.
        EseguiCalcolo()
    End Sub
#End Region
#Region " Codice nascosto "
    Private Sub EseguiCalcolo()
        Const PesoCorrimano As Double = 0.1
        Const PesoScossaline As Double = 0.18
        Const PesoTralicci_sminuzzati As Double = 1.1
        Const PesoTralicci_Rigidi As Double = 1.3
        Const PesoTralicci_Medi As Double = 1.7
        Const PesoPanconi_Leggeri As Double = 2.8
        Const PesoDistrib_Pedane As Double = 2.6
        Const PesoDistrib_Passerelle As Double = 2.5

        Const NormaleConProtezione As Double = 1.2
        Const Normale As Double = 0.8

        With Me

            ' Option 9 takes its weight from ParapetWeightBox instead of a constant. With no
            ' option checked the result is 0.
            LoadBox1.Valore = PesoCorrimano * Convert.ToDouble(.ParapetWeightOption1.Checked) +
                             PesoScossaline * Convert.ToDouble(.ParapetWeightOption2.Checked) +
                             PesoTralicci_sminuzzati * Convert.ToDouble(.ParapetWeightOption3.Checked) +
                             PesoTralicci_Rigidi * Convert.ToDouble(.ParapetWeightOption4.Checked) +
                             PesoTralicci_Medi * Convert.ToDouble(.ParapetWeightOption5.Checked) +
                             PesoPanconi_Leggeri * Convert.ToDouble(.ParapetWeightOption6.Checked) +
                             PesoDistrib_Pedane * Convert.ToDouble(.ParapetWeightOption7.Checked) +
                             PesoDistrib_Passerelle * Convert.ToDouble(.ParapetWeightOption8.Checked) +
                             .ParapetWeightBox.Valore * Convert.ToDouble(.ParapetWeightOption9.Checked)
            ' All three thrust terms are multiplied by ParapetHeightBox, so a zero height gives 0
            ' whatever option is chosen. Option 12 takes its rate from SpintaBox. Example:
            ' SpintaOption10 with a height of 1.5 gives 1.2 × 1.5 = 1.8.
            TorqueBox1.Valore = NormaleConProtezione * Convert.ToDouble(.SpintaOption10.Checked) * .ParapetHeightBox.Valore +
                             Normale * Convert.ToDouble(.SpintaOption11.Checked) * .ParapetHeightBox.Valore +
                             .SpintaBox.Valore * Convert.ToDouble(.SpintaOption12.Checked) * .ParapetHeightBox.Valore
        End With
    End Sub
    ''' <summary>
    ''' Appends one segment for each non-zero box, in the order LoadBox1, LoadBox2, TorqueBox1,
    ''' TorqueBox2. A ";" goes before a segment only when text already precedes it. With all four
    ''' boxes at zero the result is an empty string.
    ''' </summary>
    Private Function Esegui_DescrizioneCarichi() As String
        Dim Stringa As String = ""

        With Me
            If .LoadBox1.Valore <> 0 Then
                ' Each number in the summary goes through troncaDecDXaSX with -2 and then
                ' FitString with 6 and 0.
                Stringa = Stringa + " Cp. " + Printing.ReportPrinter.FitString(Formatting.NumberFormatter.troncaDecDXaSX(.LoadBox1.Valore, -2), 6, 0) + " "
                If .ParapetWeightOption1.Checked Then Stringa += .ParapetWeightOption1.Text
                If .ParapetWeightOption2.Checked Then Stringa += .ParapetWeightOption2.Text
                If .ParapetWeightOption3.Checked Then
                    ' Drops the single character at index 60 and puts " e " in its place.
                    ' Substring throws ArgumentOutOfRangeException if the option text is shorter
                    ' than 61 characters, and the cases below follow the same pattern at their own
                    ' positions.
                    Stringa = Stringa + .ParapetWeightOption3.Text.Substring(0, 60) + " e " + .ParapetWeightOption3.Text.Substring(61)
                End If
                If .ParapetWeightOption4.Checked Then
                    ' Left and Mid count from 1 and do not throw on short text. Left keeps
                    ' characters 1 to 61 and Mid resumes at 63, so character 62 is replaced by " e
                    ' ".
                    Stringa = Stringa + Microsoft.VisualBasic.Left(.ParapetWeightOption4.Text, 61) + " e " + Mid(.ParapetWeightOption4.Text, 63)
                End If
                If .ParapetWeightOption5.Checked Then
                    Stringa = Stringa + .ParapetWeightOption5.Text.Substring(0, 64) + " e " + .ParapetWeightOption5.Text.Substring(65)
                End If
                If .ParapetWeightOption6.Checked Then
                    Stringa = Stringa + .ParapetWeightOption6.Text.Substring(0, 60) + " e " + .ParapetWeightOption6.Text.Substring(61)
                End If
                If .ParapetWeightOption7.Checked Then
                    Stringa = Stringa + .ParapetWeightOption7.Text.Substring(0, 57) + " e " + .ParapetWeightOption7.Text.Substring(58)
                End If
                If .ParapetWeightOption8.Checked Then
                    Stringa = Stringa + .ParapetWeightOption8.Text.Substring(0, 58) + " e " + .ParapetWeightOption8.Text.Substring(59)
                End If
                If .ParapetWeightOption9.Checked Then Stringa += " Parapetto= "
            End If
            If .LoadBox2.Valore <> 0 Then
                If Stringa <> "" Then Stringa += ";"
                Stringa = Stringa + " Cp. Perm. " + Printing.ReportPrinter.FitString(Formatting.NumberFormatter.troncaDecDXaSX(.LoadBox2.Valore, -2), 6, 0) + " "
            End If
            ' The thrust segment also reports the parapet height and which area option is checked.
            ' Only option 12 adds its SpintaBox rate.
            If .TorqueBox1.Valore <> 0 Then
                If Stringa <> "" Then Stringa += ";"
                Stringa = Stringa + " Cp. " + Printing.ReportPrinter.FitString(Formatting.NumberFormatter.troncaDecDXaSX(.TorqueBox1.Valore, -2), 6, 0) + " "
                Stringa = Stringa + " Lungh.= " + Printing.ReportPrinter.FitString(Formatting.NumberFormatter.troncaDecDXaSX(.ParapetHeightBox.Valore, -2), 6, 0) + " "
                If .SpintaOption10.Checked Then Stringa += " Area normale"
                If .SpintaOption11.Checked Then Stringa = Stringa + " " + .SpintaOption11.Text
                If .SpintaOption12.Checked Then
                    Stringa += " Area affollata"
                    Stringa = Stringa + " Spinta= " + Printing.ReportPrinter.FitString(Formatting.NumberFormatter.troncaDecDXaSX(.SpintaBox.Valore, -2), 6, 0) + " "
                End If
            End If
            If .TorqueBox2.Valore <> 0 Then
                If Stringa <> "" Then Stringa += ";"
                Stringa = Stringa + " Cp. Perm. " + Printing.ReportPrinter.FitString(Formatting.NumberFormatter.troncaDecDXaSX(.TorqueBox2.Valore, -2), 6, 0) + " "
                ' Pads the final segment with two extra spaces.
                Stringa += New String(" "c, 2)
            End If
        End With

        Return Stringa
    End Function
#End Region
End Class
