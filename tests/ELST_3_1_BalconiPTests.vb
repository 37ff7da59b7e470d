Imports System.IO

''' <summary>
''' ELST_3_1_BalconiP (Scale > In Aria): lastra in pietra a sbalzo, su mensole o su putrelle. Le
''' pietre vengono dal file [188978] (Granito 2700 kg/m3, σ 150/10, τ 60/5/2; Pietra di Luserna
''' 2650, σ 200/10, τ 80/5/2); all'avvio carichi 35 e 400, parete (Alta) con 0,4 e rapporto 0,1.
''' </summary>
Public Class ELST_3_1_BalconiPTests

    Private Shared Function Apri() As ELST_3_1_BalconiP
        Dim f As New ELST_3_1_BalconiP()
        f.Show()
        Return f
    End Function

    ' tipo 1: altezza 20, lastra 8, incastro 100, sbalzo 120, rastremazione 30, larghezza 100 cm
    Private Shared Sub LastraASbalzo(ByVal f As ELST_3_1_BalconiP)
        ' No option is clicked, so this is the startup type. FirstValueBox means the total height
        ' here but the slab thickness in LastraSuMensole, because each box's meaning depends on
        ' the selected type.
        f.FirstValueBox.Valore = 20
        f.LeaveNumericInput8.Valore = 8
        f.LeaveNumericInput7.Valore = 100
        f.LeaveNumericInput6.Valore = 120
        f.ThetaBox.Valore = 30
        f.LeaveNumericInput5.Valore = 100
    End Sub

    ' tipo 2: lastra 8, larghezze 100 e 120, asse 100; mensola 20 x 30, ala 15, incastro 40,
    ' sbalzo 120, rastremazione 30 cm
    Private Shared Sub LastraSuMensole(ByVal f As ELST_3_1_BalconiP, ByVal larghezzaEsterna As Double)
        ' RadioOption2 is clicked before the values are written because a type change zeroes the
        ' boxes, as the validation test further down checks.
        f.RadioOption2.PerformClick()
        f.FirstValueBox.Valore = 8
        f.LeaveNumericInput8.Valore = 100
        f.LeaveNumericInput7.Valore = larghezzaEsterna
        f.LeaveNumericInput6.Valore = 100
        f.LeaveNumericInput4.Valore = 20
        f.LeaveNumericInput3.Valore = 30
        f.LeaveNumericInput2.Valore = 15
        f.LeaveNumericInput1.Valore = 40
        f.KappaBox.Valore = 120
        f.IotaBox.Valore = 30
    End Sub

    ''' <summary>
    ''' risposta is the answer given to any Yes/No question raised during the click. The default Yes
    ''' lets the calculation go on past the overturning question.
    ''' </summary>
    Private Shared Function Calcola(ByVal f As ELST_3_1_BalconiP, Optional ByVal risposta As DialogResult = DialogResult.Yes) As List(Of String)
        Return Modali.Esegui(Sub() f.ButtonCalculate.PerformClick(), risposta:=risposta)
    End Function

    <Fact>
    Public Sub LastraASbalzoConEsenzaLaParete()
        Dim f = Apri()
        Try
            ' The first stone of the catalogue is chosen at startup, and its limits fill the
            ' boxes: 15 = 150 / 10 and 6 = 60 / 5 / 2.
            Assert.Equal("Granito", f.cboPietra_Lastra.Text)
            Assert.Equal({2700.0, 15.0, 6.0}, {f.NumericInput6.Valore, f.NumericInput4.Valore, f.NumericInput3.Valore})
            Assert.False(f.ButtonCalculate.Enabled)
            LastraASbalzo(f)
            Assert.True(f.ButtonCalculate.Enabled)
            Assert.Empty(Calcola(f))
            ' pesi per m: lastra 2700·0,08 = 216, nervatura 2700·0,12 = 324; parete 0,4·(216 + 70 + 0,1·400)
            ' V = 599,4 + 84 + 480 + 292,56 + 35 + 14, M = 335,34 + 50,4 + 288 + 165,816 + 42 + 16,8
            Assert.Equal(1504.96, f.BoxR08.Valore, 6)
            ' Summing the terms above: shear 599.4 + 84 + 480 + 292.56 + 35 + 14 = 1504.96, and
            ' moment 335.34 + 50.4 + 288 + 165.816 + 42 + 16.8 = 898.356.
            Assert.Equal(898.356, f.BoxR09.Valore, 6)
            ' 6 M / (1 m × 0.2²) is in kg/m², and × 0.0001 turns it into kg/cm². This gives 13.48,
            ' under granite's 15, the same figure the report test expects.
            Assert.Equal(6 * 898.356 * 0.0001 / 0.04, f.SlabSigmaBox.Valore, 6)
            Assert.Equal(9 * 1504.96 * 0.0001 / 0.4, f.SlabTauBox.Valore, 6)
            Assert.Equal(2 * (2 * 1504.96 + 3 * 898.356) / 10000, f.EpsilonBox.Valore, 6)
            ' The passing status is the single character ü on a green background, and printing is
            ' enabled only in that state.
            Assert.Equal("ü", f.StatusLabel.Text)
            Assert.True(f.cmdSTAMPA.Enabled)
            ' senza la parete (Destra) i suoi termini cadono e il carico accidentale resta intero
            f.RadioOption4.Checked = True
            Assert.False(f.GroupCriteria.Visible)
            Assert.Equal(0.0, f.BoxR08.Valore)
            Calcola(f)
            ' 1504.96 − 292.56 − 14 = 1198.4 and 898.356 − 165.816 − 16.8 = 715.74. Only the
            ' wall's terms drop, while the live-load terms 480 and 288 stay.
            Assert.Equal(1198.4, f.BoxR08.Valore, 6)
            Assert.Equal(715.74, f.BoxR09.Valore, 6)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnaLastraNonVerificataNonSiStampa()
        Dim f = Apri()
        Try
            Assert.False(f.cmdSTAMPA.Enabled)
            LastraASbalzo(f)
            ' Complete input is not enough to print; only a calculation that passes enables
            ' cmdSTAMPA.
            Assert.False(f.cmdSTAMPA.Enabled)
            Calcola(f)
            Assert.Equal(Color.Green, f.StatusLabel.BackColor)
            ' sbalzo 200 cm: σ lastra 37,6 kg/cm2 oltre i 15 del granito
            f.LeaveNumericInput6.Valore = 200
            Assert.Empty(Calcola(f))
            Assert.True(f.SlabSigmaBox.Valore > 15)
            Assert.Equal(Color.Red, f.StatusLabel.BackColor)
            ' After a failed check the print button goes back to disabled, even though it was
            ' enabled by the earlier pass.
            Assert.False(f.cmdSTAMPA.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnCatalogoSenzaPietreApreLaFinestra()
        ' The trailing slash is normalised because the file names are joined by plain
        ' concatenation.
        Dim dati As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
        Modali.NellaCartellaDiProva(Sub(cartella)
                                        File.Copy(dati & "[188936]", cartella & "[188936]")
                                        ' This writes a catalogue with a header of ten quoted
                                        ' fields and one short row. From this file the form loads
                                        ' no stone.
                                        File.WriteAllText(cartella & "[188978]", String.Join(",", Enumerable.Repeat("""x""", 10)) & vbCrLf & "0,""*""" & vbCrLf)
                                        Dim f As New ELST_3_1_BalconiP()
                                        Try
                                            ' Show runs inside Esegui because the catalogue is
                                            ' read when the form is shown. With an empty catalogue
                                            ' no message comes back and the form stays open.
                                            Assert.Empty(Modali.Esegui(Sub() f.Show()))
                                            Assert.True(f.Visible)
                                            Assert.Empty(f.cboPietra_Lastra.Items)
                                            Assert.False(f.ButtonCalculate.Enabled)
                                        Finally
                                            f.Close()
                                        End Try
                                    End Sub)
    End Sub

    <Fact>
    Public Sub LastraSuMensoleVerificaAncheLaMensola()
        Dim f = Apri()
        Try
            ' The bracket stone is chosen before the geometry is typed, so its values are in place
            ' for the check below.
            f.cboPietra_Mensole.SelectedIndex = 1
            LastraSuMensole(f, 120)
            ' la pietra delle mensole dà γ, σ e τ della mensola; il carico accidentale resta 400
            Assert.Equal({2650.0, 20.0, 8.0, 400.0}, {f.NumericInput5.Valore, f.NumericInput2.Valore, f.NumericInput1.Valore, f.NumericInput7.Valore})
            Assert.Empty(Calcola(f))
            ' nessuno sbalzo interno né esterno: R = 0,5·(216·1,2 + 35·1,2 + 400·1,2) = 390,6,
            ' M campata = 390,6·0,6 - 0,5·216·0,36 - 0,5·35·0,36 - 0,5·400·0,36 = 117,18 = 651·1,2²/8
            Assert.Equal(1000.0, f.BoxR12.Valore)
            Assert.Equal(1000.0, f.BoxR13.Valore)
            Assert.Equal(390.6, f.BoxR08.Valore, 6)
            Assert.Equal(117.18, f.BoxR09.Valore, 6)
            ' 0.0064 = 0.08², the slab thickness squared over a 1 m strip. 6 × 117.18 × 0.0001 /
            ' 0.0064 = 10.99 kg/cm².
            Assert.Equal(6 * 117.18 * 0.0001 / 0.0064, f.SlabSigmaBox.Valore, 6)
            ' mensola: peso 0,0945·2650 + 509,44 di taglio, 0,05355·2650 + 275,3 di momento
            Assert.Equal(759.865, f.BeamShearBox.Valore, 6)
            ' 0.0945 × 2650 + 509.44 = 759.865, and 0.05355 × 2650 + 275.3 = 417.2075.
            Assert.Equal(417.2075, f.BeamMomentBox.Valore, 6)
            ' 0.018 = 0.2 × 0.3², the 20 × 30 bracket. This gives σ = 13.91, under the bracket
            ' stone's 20.
            Assert.Equal(6 * 417.2075 * 0.0001 / 0.018, f.ZetaBox.Valore, 6)
            ' 3 V / (2 × 0.2 × 0.3) is 1.5 times the mean shear: 1.90 kg/cm², under 8.
            Assert.Equal(3 * 759.865 * 0.0001 / 0.12, f.TauBox.Valore, 6)
            Assert.Equal("ü", f.StatusLabel.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub IlRibaltamentoSottoUnoEMezzoChiedeSeProseguire()
        Dim f = Apri()
        Try
            ' larghezza esterna 300: sbalzo interno 0,8 m (braccio 0,9), Ms = 0,6·0,5·216·2,1² = 285,768
            ' contro Mr = 87,48 + 14,175 + 162 + 47,142 + 31,5 + 12,6 = 354,897
            LastraSuMensole(f, 300)
            Dim messaggi = Calcola(f, DialogResult.No)
            Assert.Equal({"[424472][423802][424614]"}, messaggi.ToArray())
            ' The ratio 285.768 / 354.897 = 0.805 stays shown after the No answer, while the slab
            ' and bracket results remain 0.
            Assert.Equal(285.768 / 354.897, f.BoxR12.Valore, 6)
            Assert.Equal(0.0, f.BoxR08.Valore)
            Assert.Equal(0.0, f.BeamShearBox.Valore)
            ' The same input with a Yes answer runs the calculation to the end.
            Calcola(f, DialogResult.Yes)
            Assert.NotEqual(0.0, f.BoxR08.Valore)
            Assert.NotEqual(0.0, f.BeamShearBox.Valore)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ValoriMancantiOIncongruentiFermanoIlCalcolo()
        Dim f = Apri()
        Try
            LastraASbalzo(f)
            ' A taper of 0 still leaves the button enabled, but a width of 0 disables it.
            f.ThetaBox.Valore = 0
            Assert.True(f.ButtonCalculate.Enabled)
            f.LeaveNumericInput5.Valore = 0
            Assert.Equal("ARMATURA INCOMPLETA", f.StatusLabel.Text)
            Assert.False(f.ButtonCalculate.Enabled)
            f.LeaveNumericInput5.Valore = 100
            ' altezza totale minore di quella della lastra: lasciando la casella viene il suo errore
            ' e il fuoco passa alla casella della lastra
            f.FirstValueBox.Focus()
            ' Text is set rather than Valore, and focus then moves inside Esegui, so the box's
            ' leave check runs and its message is collected.
            f.FirstValueBox.Text = "5"
            Dim messaggi = Modali.Esegui(Sub() f.NumericInput8.Focus())
            Assert.Equal({"[413620][410566][413708][410566][414626]"}, messaggi.ToArray())
            Assert.Equal("ARMATURA INCOMPLETA", f.StatusLabel.Text)
            Assert.False(f.ButtonCalculate.Enabled)
            ' After the error, focus goes to the slab box so that its value can be fixed.
            Assert.True(f.LeaveNumericInput8.Focused)
            ' cambiando tipo le caselle si azzerano e restano solo quelle del tipo
            f.RadioOption1.PerformClick()
            Assert.Equal(0.0, f.FirstValueBox.Valore)
            Assert.False(f.ThetaBox.Visible)
            Assert.True(f.cboPutrella.Visible)
            Assert.Equal("P", f.BeamGroupBox.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaStampaScriveLaRelazioneELaPassaAllEditor()
        ' The folder is unique and ends with a separator, because file names are appended by
        ' concatenation.
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "balconip_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(cartella & "copia")
        ' These shared settings are saved so that Finally can restore them for other tests.
        Dim vecchiaCartella As String = Formatting.NumberFormatter.directoryPgm
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorWP
        Dim f = Apri()
        Try
            LastraASbalzo(f)
            Calcola(f)
            ' The folder is switched only after Calcola, so only the print writes into it.
            Formatting.NumberFormatter.directoryPgm = cartella
            ' l'"editor" copia la relazione, che la finestra cancella quando l'editor termina
            File.WriteAllText(cartella & "copia.sh", "#!/bin/sh" & vbLf & "cp -t """ & cartella & "copia"" ""$@""" & vbLf)
            ' The script must be executable before the print starts it, which is why the test
            ' waits for chmod to exit.
            Process.Start("chmod", "+x " & cartella & "copia.sh").WaitForExit()
            Formatting.NumberFormatter.EditorWP = cartella & "copia.sh"
            Assert.Empty(Modali.Esegui(Sub() f.cmdSTAMPA.PerformClick()))
            ' The report is gone from the work folder once the editor ends, so only the copy made
            ' by the script proves it was passed on.
            Assert.False(File.Exists(cartella & "ELST_3_1_BalconiP.rtf"))
            Dim relazione As String = File.ReadAllText(cartella & "copia/ELST_3_1_BalconiP.rtf")
            Assert.StartsWith("{\rtf", relazione)
            Assert.Contains("LASTRA A SBALZO           lastra in pietra", relazione)
            Assert.Contains("PIETRA LASTRA:Granito", relazione)
            ' Numbers are printed with a dot for thousands and a comma for decimals, as in
            ' 1.504,96.
            Assert.Matches("Taglio lastra \[kg\] +1\.504,96", relazione)
            Assert.Matches("Sigma lastra \[kg/cm2\] +13,48", relazione)
            Assert.Matches("Carico neve +400", relazione)
        Finally
            ' The form closes before the settings are restored and the folder is deleted, so
            ' nothing it holds points into a folder that is gone.
            f.Close()
            Formatting.NumberFormatter.directoryPgm = vecchiaCartella
            Formatting.NumberFormatter.EditorWP = vecchioEditor
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Class
