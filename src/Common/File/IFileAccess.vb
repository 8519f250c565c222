' Contract for loading a file, saving it with or without a path, and closing it.
Namespace Common.File
    Public Interface IFileAccess
        Function Load(FilePath As String) As Boolean
        Function SaveAs(FilePath As String, Optional OverWrite As Boolean = False) As Boolean
        Function Save() As Boolean
        Function Close() As Boolean
    End Interface
End Namespace
