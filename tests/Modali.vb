Imports System.IO
Imports System.Reflection

' The tests drive windows and message boxes of one program: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the modal windows that the code under test opens: each message box is answered with
''' risposta and its text kept; each other modal window is handed to gestisci (which may type into
''' it and press its buttons) and then closed if still open.
''' </summary>
Friend Module Modali

    Public Function Esegui(ByVal azione As Action, Optional ByVal gestisci As Action(Of Form) = Nothing,
                           Optional ByVal risposta As DialogResult = DialogResult.OK) As List(Of String)
        Dim messaggi As New List(Of String)
        Dim gestiti As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If gestiti.Contains(f) OrElse Not f.Visible OrElse Not f.Enabled Then Continue For
                    If f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                        gestiti.Add(f)
                        messaggi.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                        f.DialogResult = risposta
                    ElseIf f.Modal Then
                        gestiti.Add(f)
                        If gestisci IsNot Nothing Then gestisci(f)
                        If f.Visible Then f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            azione()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return messaggi
    End Function

    ' Leaves a box as the user would: the box rounds its value and raises Leave.
    Public Sub Lascia(ByVal c As Control)
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' Runs azione with a new temporary folder (ending with the separator) as the program folder and
    ' /bin/true as the word processor; then puts both back and deletes the folder.
    Public Sub NellaCartellaDiProva(ByVal azione As Action(Of String))
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "prova_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(cartella)
        Dim vecchiaCartella As String = Formatting.NumberFormatter.directoryPgm
        Dim vecchioEditor As String = Formatting.NumberFormatter.EditorWP
        Formatting.NumberFormatter.directoryPgm = cartella
        Formatting.NumberFormatter.EditorWP = "/bin/true"
        Try
            azione(cartella)
        Finally
            Formatting.NumberFormatter.directoryPgm = vecchiaCartella
            Formatting.NumberFormatter.EditorWP = vecchioEditor
            Directory.Delete(cartella, True)
        End Try
    End Sub

End Module
