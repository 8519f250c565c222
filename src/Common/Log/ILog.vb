Namespace Common.Log
    ''' <summary>
    ''' Logging contract whose three members each take one argument and return a Boolean.
    ''' </summary>
    Public Interface ILog
        Function WriteTrace(e As Exception) As Boolean
        Function Write(ErrorString As String) As Boolean
        Function WriteLine(ErrorString As String) As Boolean
    End Interface
End Namespace
