' Appends log text to a daily file in the Log folder under gExePath, named by the date in yyyyMMdd
' format followed by the application name. The constructor opens that file in append mode and
' wraps it in a UTF-16 writer. Each write method goes through that one writer, and Close must be
' called to flush the buffered text and release the file.
Namespace Common.Log
''' <summary>
''' ログファイル出力
''' </summary>
Public Class LogTextFile
    Implements ILog

    Private mstrAppName As String = ""
    Private mFs As System.IO.FileStream
    Private mSw As System.IO.StreamWriter

    Public Sub New(ByVal AppName As String)
        mstrAppName = AppName
        mFs = New System.IO.FileStream(gExePath & "\Log\" & Format(Now, "yyyyMMdd") & AppName & ".log", System.IO.FileMode.Append, System.IO.FileAccess.Write)
        mSw = New System.IO.StreamWriter(mFs, New System.Text.UnicodeEncoding())
    End Sub

    ''' <summary>
    ''' Writes a timestamped line, then the exception's full text on the following line, and always
    ''' returns True.
    ''' </summary>
    Public Function WriteTrace(ByVal e As System.Exception) As Boolean Implements ILog.WriteTrace
        mSw.WriteLine(Now.ToString & " ")
        mSw.WriteLine(e.ToString)
        Return True
    End Function

    Public Function Write(ByVal ErrorString As String) As Boolean Implements ILog.Write
        mSw.Write(ErrorString)
        Return True
    End Function

    Public Function WriteLine(ByVal ErrorString As String) As Boolean Implements ILog.WriteLine
        mSw.WriteLine(Now.ToString & " " & ErrorString)
        Return True
    End Function

    Public Sub Close()
        If Not IsNothing(mSw) Then
            mSw.Close()
            mSw = Nothing
        End If
    End Sub

End Class
End Namespace
