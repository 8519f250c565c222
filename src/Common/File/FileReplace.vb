Namespace Common.File

    ''' <summary>
    ''' ファイル置換えクラス
    ''' 特定のファイルを読み込み、指定されたキーワードを置換える
    ''' </summary>
    Public Class FileReplace

        Private mstrFilePath As String

        ''' <summary>
        ''' ファイルを読み込んで、文字列の配列に該当する文字を置換えた文字列を返す
        ''' </summary>
        ''' <param name="FilePath">読み込むファイル名</param>
        ''' <param name="Strings">置換える文字列</param>
        ''' <returns>置換えた文字列</returns>
        Public Function ChangeStrings(ByVal FilePath As String, ByVal Strings As String()) As String
            ' Reads the whole file as Shift_JIS text and then applies ChangeStringData. The file
            ' must exist, or the FileStream constructor throws.
            Dim tFs As New System.IO.FileStream(FilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim tSr As New System.IO.StreamReader(tFs, System.Text.Encoding.GetEncoding("sjis"))

            Dim tStrRet As String


            tStrRet = tSr.ReadToEnd()

            tStrRet = Me.ChangeStringData(tStrRet, Strings)

            tSr.Close()
            tFs.Close()
            tFs = Nothing
            Return tStrRet
        End Function

        ''' <summary>
        ''' 文字列の配列に該当する文字を置換えた文字列を返す
        ''' </summary>
        ''' <param name="Value">置換える文字列</param>
        ''' <param name="Strings">変換する文字列の配列</param>
        ''' <returns>置換えた文字列</returns>
        Public Function ChangeStringData(ByVal Value As String, ByVal Strings As String()) As String

            Dim tStrRet As String

            tStrRet = Value

            ' A Nothing array leaves the text unchanged, and so does an empty one.
            If Not IsNothing(Strings) Then
                Dim tInt As Integer = 0
                For tInt = 0 To Strings.Length - 1
                    ' Each Strings(i) replaces every "%ChangeString" & i & "%" verbatim, in index
                    ' order; for example, "ID = '%ChangeString0%'" with {"A1"} gives "ID = 'A1'".
                    ' The closing % keeps "%ChangeString1%" from matching inside
                    ' "%ChangeString10%".
                    tStrRet = tStrRet.Replace("%ChangeString" & tInt.ToString & "%", Strings(tInt))
                Next
            End If
            Return tStrRet
        End Function

    End Class
End Namespace
