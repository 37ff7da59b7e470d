''' <summary>
''' The editors of the program: the word processor and the ASCII text editor that open the reports.
''' They are kept in the editors file, one "name;command" line each. Setting FiledegliEditor reads
''' them (FaseDiVariazione = False) or lets the user change them and keeps them in that file
''' (FaseDiVariazione = True). A command without a folder is taken from the editors file's folder.
''' </summary>
Public Class ELST_ProgrammiInterfaccia

    Private Const VOCE_WP As String = "WordProcessor"
    Private Const VOCE_ASCII As String = "EditorASCII"

    Private _fileEditor As String

    Public Property FaseDiVariazione As Boolean
    Public Property WordProcessor As String = ""
    Public Property EditorASCII As String = ""

    Public Property FiledegliEditor As String
        Get
            Return _fileEditor
        End Get
        Set(ByVal value As String)
            _fileEditor = value
            If FaseDiVariazione Then
                txtWordProcessor.Text = WordProcessor
                txtEditorASCII.Text = EditorASCII
                If Me.ShowDialog() = DialogResult.OK Then
                    WordProcessor = txtWordProcessor.Text.Trim()
                    EditorASCII = txtEditorASCII.Text.Trim()
                    System.IO.File.WriteAllLines(_fileEditor, {VOCE_WP & ";" & WordProcessor, VOCE_ASCII & ";" & EditorASCII})
                End If
            ElseIf System.IO.File.Exists(_fileEditor) Then
                WordProcessor = PercorsoEditor(Formatting.NumberFormatter.LoadSelezioniDefault(_fileEditor, VOCE_WP, WordProcessor))
                EditorASCII = PercorsoEditor(Formatting.NumberFormatter.LoadSelezioniDefault(_fileEditor, VOCE_ASCII, EditorASCII))
            End If
        End Set
    End Property

    Private Function PercorsoEditor(ByVal comando As String) As String
        comando = comando.Trim()
        If comando = "" OrElse System.IO.Path.IsPathRooted(comando) Then Return comando
        Return System.IO.Path.Combine(System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(_fileEditor)), comando)
    End Function

End Class
