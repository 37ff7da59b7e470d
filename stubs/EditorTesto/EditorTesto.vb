' Stand-in for the host programs that open the reports (the word processor and the ASCII text
' editor named in the editors file): it shows the file given on its command line.
Public Class EditorTesto
    Inherits Form

    Private ReadOnly _testo As New RichTextBox With {.Dock = DockStyle.Fill, .ReadOnly = True, .Font = New Font(FontFamily.GenericMonospace, 9)}

    Public Sub New(ByVal percorso As String)
        Text = percorso
        ClientSize = New Size(800, 600)
        Controls.Add(_testo)
        If IO.File.Exists(percorso) Then
            Dim contenuto As String = IO.File.ReadAllText(percorso, System.Text.Encoding.Default)
            If contenuto.StartsWith("{\rtf") Then _testo.Rtf = contenuto Else _testo.Text = contenuto
        End If
    End Sub

    ' Leading switches such as /T /C are skipped; the rest is the file.
    <STAThread>
    Public Shared Sub Main(ByVal argomenti() As String)
        Dim nome = argomenti.SkipWhile(Function(a) a.Length = 2 AndAlso a.StartsWith("/"))
        Application.Run(New EditorTesto(String.Join(" ", nome).Trim(""""c, " "c)))
    End Sub

End Class
