''' <summary>
''' Lists the snippet library: one node per file, its text the file name without extension and its
''' tag the file's path.
''' </summary>
Public Class SnippetTree
    Inherits TreeView

    ''' <summary>
    ''' The setting LibraryLocation; when empty, the folder "Snippets" in the user's documents.
    ''' </summary>
    Public Shared Function LibraryFolder() As String
        If Settings.LibraryLocation <> "" Then Return Settings.LibraryLocation
        Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Snippets")
    End Function

    ''' <summary>
    ''' The library's files whose name or text contains the given text; all of them when it is empty.
    ''' </summary>
    Public Shared Function FindSnippets(ByVal text As String) As String()
        Return IO.Directory.GetFiles(LibraryFolder()).Where(Function(f) IO.Path.GetFileNameWithoutExtension(f).Contains(text) OrElse IO.File.ReadAllText(f).Contains(text)).ToArray()
    End Function

    Public Sub ShowSnippets(ByVal files As String())
        Nodes.Clear()
        For Each f In files.OrderBy(Function(x) IO.Path.GetFileNameWithoutExtension(x))
            Nodes.Add(New TreeNode(IO.Path.GetFileNameWithoutExtension(f)) With {.Tag = f})
        Next
    End Sub
End Class
