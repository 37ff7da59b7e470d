Imports System.IO

''' <summary>ELST_3_4_MensoloniP: mensolone in pietra a sbalzo ammorsato nel muro.</summary>
Public Class ELST_3_4_MensoloniPTests

    ' la finestra legge il catalogo ELSTPI.Z0Z e l'immagine di fondo dalla cartella del programma
    Private Shared Function Apri(Optional ByVal cartella As String = Nothing) As ELST_3_4_MensoloniP
        ' directoryPgm is set through the type name, so it is shared by every window; TrimEnd then
        ' appending "/" leaves exactly one trailing slash, and passing a folder makes the window
        ' look for its files there.
        Formatting.NumberFormatter.directoryPgm = If(cartella, AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/")
        Dim f As New ELST_3_4_MensoloniP()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub CalcolaIlMensolone()
        ' granito (γ 2,7, σ 120/8 = 15, τ 150/5/3 = 10); b 50, H 40, h 25, L 35, a 120, t 30 cm,
        ' q 400 kg/mq, P 300 kg/m, zona 2 (4C = 4·7/100 = 0,28):
        ' V = 1,28·(337,5·1,2 + 202,5·0,9 + ½·202,5·0,3 + 200·1,2 + 150) = 1289,76 kg
        Dim f As ELST_3_4_MensoloniP = Apri()
        Try
            ' The stone starts as granite, so the allowable values from the comment above (120/8 =
            ' 15 and 150/5/3 = 10) are checked before any input changes.
            Assert.Equal(15.0, f.BoxNumerico_A.Valore)
            Assert.Equal(10.0, f.BoxNumerico_B.Valore)
            f.BoxNumericoG06a.Valore = 50
            f.BoxNumericoG03.Valore = 40
            f.BoxNumericoG01a.Valore = 25
            f.BoxNumericoG04.Valore = 35
            f.BoxNumericoG03a.Valore = 120
            f.BoxNumericoG02.Valore = 30
            f.BoxNumerico_D2.Valore = 400
            f.BoxNumerico_C2.Valore = 300
            ' Index 1 stands for zone 2 here, which gives the 1.28 factor (1 + 4C = 1 + 0.28) in
            ' the shear above.
            f.nAlfa.SelectedIndex = 1
            ' Modali.Esegui returns the messages raised during the action, so an empty list means
            ' the calculation showed no message.
            Assert.Empty(Modali.Esegui(Sub() f.btnCalcolo_Teta.PerformClick()))
            ' The third argument is the number of decimal places compared, so 1289.76 must match
            ' to two places.
            Assert.Equal(1289.76, f.BoxNumericoS2.Valore, 2)
            Assert.Equal(869.616, f.BoxNumericoS1.Valore, 3)
            Assert.Equal(6.5221, f.BoxNumericoR5.Valore, 4)
            Assert.Equal(0.9673, f.BoxNumericoR4.Valore, 4)
            Assert.Equal(11.4667, f.BoxNumericoR3.Valore, 4)
            Assert.Equal("VERIFICA SODDISFATTA", f.lblEsito_Sfilamento.Text)
            Assert.Equal(Color.Green, f.lblEsito_Sfilamento.BackColor)
            Assert.True(f.cmdSTAMPA.Enabled)
        Finally
            ' Closing in Finally disposes the window even when an assertion throws.
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SenzaSismaLaPietraDeboleNonRegge()
        ' arenaria (σ 40/8 = 5), a 250 cm, zona non sismica: V = 368·2,5 + 184·2,3 + ½·184·0,2 +
        ' 60·2,5 + 80 = 1591,6 kg, σ = 8,62 > 5
        Dim f As ELST_3_4_MensoloniP = Apri()
        Try
            ' Index 3 is the sandstone of the comment above, whose allowable stress of 5 the
            ' computed 8.62 exceeds.
            f.cboPietra_Mensole.SelectedIndex = 3
            f.optSismaZ2.Checked = True
            ' Choosing the non-seismic option hides both the seismic panel and its group.
            Assert.False(f.pnlMisto.Visible)
            Assert.False(f.groupBox1.Visible)
            f.BoxNumericoG03a.Valore = 250
            Modali.Esegui(Sub() f.btnCalcolo_Teta.PerformClick())
            Assert.Equal(1591.6, f.BoxNumericoS2.Valore, 2)
            Assert.Equal(8.62, f.BoxNumericoR5.Valore, 2)
            ' The suffix pairs with the colour: 20 goes with red failures, 40 with yellow
            ' incomplete data, and 00 with ready-to-calculate.
            Assert.Equal("VERIFICA NON SODDISFATTA - 20", f.lblEsito_Sfilamento.Text)
            Assert.Equal(Color.Red, f.lblEsito_Sfilamento.BackColor)
            Assert.False(f.cmdSTAMPA.Enabled)
            ' cambiare un dato azzera i risultati
            f.BoxNumerico_D2.Valore = 100
            ' The reset of results is checked after Lascia on the edited box, run inside
            ' Modali.Esegui.
            Modali.Esegui(Sub() Lascia(f.BoxNumerico_D2))
            Assert.Equal(0.0, f.BoxNumericoS2.Valore)
            Assert.Equal("DATI COMPLETI: ESEGUIRE IL CALCOLO - 00", f.lblEsito_Sfilamento.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub GeometriaNonAmmissibile()
        Dim f As ELST_3_4_MensoloniP = Apri()
        Try
            ' altezza all'incastro minore di quella in punta: messaggio 1.1, calcolo spento
            f.BoxNumericoG03.Valore = 30
            Dim messaggi As List(Of String) = Modali.Esegui(Sub() Lascia(f.BoxNumericoG01a))
            ' Assert.Single both requires exactly one message and returns it, so the bracketed
            ' code must be in the only message shown.
            Assert.Contains("[413708]", Assert.Single(messaggi))
            Assert.Equal("GEOMETRIA NON AMMISSIBILE - 20", f.lblEsito_Sfilamento.Text)
            Assert.Equal(Color.Red, f.lblEsito_Sfilamento.BackColor)
            Assert.False(f.btnCalcolo_Teta.Enabled)
            ' sbalzo minore del tratto rastremato: messaggio 1.9
            f.BoxNumericoG03.Valore = 60
            ' A cantilever of 10 cm is shorter than the 30 cm tapered length, which triggers the
            ' second geometry message.
            f.BoxNumericoG03a.Valore = 10
            Assert.Contains("[414444]", Assert.Single(Modali.Esegui(Sub() Lascia(f.BoxNumericoG02))))
            ' premuto senza lasciare la casella, il calcolo dà il suo messaggio e non scrive risultati
            f.btnCalcolo_Teta.Enabled = True
            Assert.Contains("[417050]", Assert.Single(Modali.Esegui(Sub() f.btnCalcolo_Teta.PerformClick())))
            Assert.Equal(0.0, f.BoxNumericoS2.Valore)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DatiIncompleti()
        Dim f As ELST_3_4_MensoloniP = Apri()
        Try
            ' A zero width gives the yellow incomplete state without any message box.
            f.BoxNumericoG06a.Valore = 0
            Assert.Empty(Modali.Esegui(Sub() Lascia(f.BoxNumericoG06a)))
            Assert.Equal("DATI INCOMPLETI - 40", f.lblEsito_Sfilamento.Text)
            Assert.Equal(Color.Yellow, f.lblEsito_Sfilamento.BackColor)
            Assert.False(f.btnCalcolo_Teta.Enabled)
            ' il tratto rastremato può mancare
            f.BoxNumericoG06a.Valore = 40
            ' A zero tapered length still counts as complete data, so the button comes back on.
            f.BoxNumericoG02.Valore = 0
            Modali.Esegui(Sub() Lascia(f.BoxNumericoG02))
            Assert.True(f.btnCalcolo_Teta.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaStampaScriveLaRelazioneELaPassaAlVisore()
        ' nella cartella del programma un RICH.EXE che copia il file ricevuto
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "mensoloni_" & Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(cartella)
        For Each nome As String In {"ELSTPI.Z0Z", "ELST_MensoloniP.png"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nome), cartella & nome)
        Next
        ' The fake viewer is a shell script that copies its first argument to copia.erd, so the
        ' test can read the report the window handed over.
        File.WriteAllText(cartella & "RICH.EXE", "#!/bin/sh" & vbLf & "cp ""$1"" """ & cartella & "copia.erd""" & vbLf)
        ' chmod makes the script executable, so it can be launched as a program.
        Process.Start("chmod", "+x " & cartella & "RICH.EXE").WaitForExit()
        Dim f As ELST_3_4_MensoloniP = Apri(cartella)
        Try
            Modali.Esegui(Sub() f.btnCalcolo_Teta.PerformClick())
            Modali.Esegui(Sub() f.cmdSTAMPA.PerformClick())
            Dim relazione As String = File.ReadAllText(cartella & "copia.erd")
            Assert.Contains("Pietra: Granito", relazione)
            Assert.Matches("Incastro +Sbalzo\[211538\] +40", relazione)
            Assert.Matches("A +\[211930\] +973,84", relazione)
            ' After printing, no Elab.erd is left in the folder.
            Assert.False(File.Exists(cartella & "Elab.erd"))
        Finally
            f.Close()
            ' The shared folder is reset before deletion so later tests do not look in a removed
            ' directory.
            Formatting.NumberFormatter.directoryPgm = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Class
