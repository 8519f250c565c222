Namespace Common.Log
    Public Interface ILog
        Function WriteTrace(e As Exception) As Boolean
        ''' <summary>
        ''' Calls by named argument must use the declared spelling ErrroString.
        ''' </summary>
        Function Write(ErrroString As String) As Boolean
        Function WriteLine(ErrroString As String) As Boolean
    End Interface
End Namespace
