' Contract for keyword-to-string settings that also load and save as files.
Namespace Common.Config
    Public Interface IConf
        Inherits File.IFileAccess
        Function GetValue(KeyWord As String) As String
        Function SetValue(KeyWord As String, Value As String) As Boolean
    End Interface
End Namespace
