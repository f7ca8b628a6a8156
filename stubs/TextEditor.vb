' Stand-in for ICSharpCode.TextEditor's TextEditorControl, which is not served here: a plain
' multi-line text control.
Namespace ICSharpCode.TextEditor
    Public Class TextEditorControl : Inherits RichTextBox : End Class
End Namespace
