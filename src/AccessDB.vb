' Wraps one OLE DB connection to a password-protected database file, plus at most one transaction
' open on it. A caller constructs it with the file path and calls Connect before anything else. It
' may then pair TransStart with Commit or Rollback, and it finishes with DisConnect. The
' connection and transaction fields are shared by every method. Misuse of the transaction methods
' raises error -9999 rather than returning False.
Imports System.Data.OleDb

''' <summary>
''' Accessデータベース操作
''' </summary>
Public Class AccessDB

    ''' <summary>
    ''' 接続オブジェクト
    ''' </summary>
    Friend gConnection As OleDbConnection

    ''' <summary>
    ''' トランザクションオブジェクト
    ''' </summary>
    Friend gTransaction As OleDbTransaction

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="FilePath">DBファイルパス</param>
    '''-------------------------------------------------------------------------------
    '''　機能：コンストラクタ
    '''　引数：FilePath DBファイルパス
    '''　戻値：なし
    '''-------------------------------------------------------------------------------
    Public Sub New(ByVal FilePath As String)
        ' 接続オブジェクト生成
        Dim ConnectionString As String = _
"Provider=Microsoft.ACE.OLEDB.16.0;" _
& "Data Source=" & FilePath & ";" _
       & "Jet OLEDB:Database Password=<DB_PASSWORD>;"
        ' The constructor only builds the connection object; nothing is opened until Connect runs.
        gConnection = New OleDbConnection(ConnectionString)
    End Sub

    '''-------------------------------------------------------------------------------
    '''　機能：データベースに接続する
    '''　引数：なし
    '''　戻値：True:成功、False:失敗
    '''-------------------------------------------------------------------------------
    Public Function Connect() As Boolean

        ' Open is not guarded, so a failure surfaces as an exception; the method returns True
        ' whenever Open completes.
        gConnection.Open()
        Return True

    End Function

    '''-------------------------------------------------------------------------------
    '''　機能：データベースの接続を解除する
    '''　引数：なし
    '''　戻値：True:成功、False:失敗
    '''-------------------------------------------------------------------------------
    Public Function DisConnect() As Boolean

        gConnection.Close()
        ' Afterwards gConnection is Nothing, so any further call on this instance, including a
        ' second DisConnect, fails with a null reference.
        gConnection.Dispose()
        gConnection = Nothing
        Return True

    End Function

    '''-------------------------------------------------------------------------------
    '''　機能：トランザクションを開始する
    '''　引数：なし
    '''　戻値：True:成功、False:失敗
    '''-------------------------------------------------------------------------------
    Public Function TransStart() As Boolean

        ' gTransaction being Nothing is the only marker of "no transaction", which allows one open
        ' transaction at a time.
        If IsNothing(gTransaction) = True Then
            gTransaction = gConnection.BeginTransaction()
        Else
            Err.Raise(-9999, , "トランザクションは既に開始されています")
        End If

        Return True

    End Function

    '''-------------------------------------------------------------------------------
    '''　機能：トランザクションをコミットする
    '''　引数：なし
    '''　戻値：True:成功、False:失敗
    '''-------------------------------------------------------------------------------
    Public Function Commit() As Boolean

        If IsNothing(gTransaction) = True Then
            Err.Raise(-9999, , "トランザクションは開始されていません")
        Else
            gTransaction.Commit()
            ' Clearing the field lets a later TransStart begin a new transaction; Rollback does
            ' the same below.
            gTransaction = Nothing
        End If

        Return True

    End Function

    '''-------------------------------------------------------------------------------
    '''　機能：トランザクションをロールバックする
    '''　引数：なし
    '''　戻値：True:成功、False:失敗
    '''-------------------------------------------------------------------------------
    Public Function Rollback() As Boolean

        If IsNothing(gTransaction) = True Then
            Err.Raise(-9999, , "トランザクションは開始されていません")
        Else
            gTransaction.Rollback()
            gTransaction = Nothing
        End If

        Return True

    End Function

    '''-------------------------------------------------------------------------------
    '''　機能：データテーブル取得
    '''　引数：なし
    '''　戻値：データテーブル
    '''-------------------------------------------------------------------------------
    Public Function GetDataTable() As DataTable
        Dim ret As New DataTable
        ' No Transaction is assigned to this command, and OleDbCommand refuses to run on a
        ' connection with a pending local transaction, so this must be called outside
        ' TransStart/Commit.
        Dim cmd As New OleDbCommand("select * from TBD001_OFFICE", gConnection)
        ' Load reads the reader to the end, so the table holds every row of TBD001_OFFICE.
        ret.Load(cmd.ExecuteReader)
        Return ret
    End Function

End Class
