Imports ChiikiSeikyuCreateTool.Common.File

Namespace Common.DataBase

    ''' <summary>
    ''' AbstractDataBaseクラス
    ''' すべてのデータベースに共通する動作を実装する
    ''' </summary>
    Public MustInherit Class AbstractDataBase
        Inherits FileReplace
        Implements IDataBase

#Region "変数の宣言"

        ''' <summary>OleDb用コネクション</summary>
        Friend myConnection As System.Data.OleDb.OleDbConnection

        ''' <summary>OleDb用トランザクション</summary>
        Friend myTrans As System.Data.OleDb.OleDbTransaction
#End Region

        ''' <summary>データベースへ接続する</summary>
        ''' <returns>True:成功 False:失敗</returns>
        Public Function Connect() As Boolean Implements  _
    IDataBase.Connect
            ' myConnection is created by the derived class's constructor; AccessAccdb builds it
            ' from a file path. Open throws if the connection is already open or was released by
            ' DisConnect.
            myConnection.Open()
            Return True
        End Function

        ''' <summary>データベースへの接続を解除する</summary>
        ''' <returns>True:成功 False:失敗</returns>
        Public Function DisConnect() As Boolean Implements  _
            IDataBase.DisConnect
            ' Close, Dispose and clearing the field leave this instance unable to Connect again.
            ' IsConnect then reports False.
            myConnection.Close()
            myConnection.Dispose()
            myConnection = Nothing

            Return True
        End Function

        ''' <summary>トランザクションを開始する</summary>
        ''' <returns>True:成功 False:失敗</returns>
        Public Function TransStart() As Boolean Implements  _
            IDataBase.TransStart
            ' Only one transaction exists at a time: a second TransStart before Commit or Rollback
            ' raises error -9999. The connection must already be open.
            If IsNothing(myTrans) = True Then
                myTrans = myConnection.BeginTransaction()
            Else
                Err.Raise(-9999, , "トランザクションは既に開始されています")
            End If
            Return True
        End Function

        ''' <summary>コミットする</summary>
        ''' <returns>True:成功 False:失敗</returns>
        Public Function Commit() As Boolean Implements  _
            IDataBase.Commit
            ' Commit and Rollback both need a started transaction. Clearing myTrans afterwards
            ' lets TransStart begin a new one, and commands built later run without a transaction.
            If IsNothing(myTrans) Then
                Err.Raise(-9999, , "トランザクションは開始されていません")
            Else
                myTrans.Commit()
                myTrans = Nothing
            End If
            Return True
        End Function

        ''' <summary>ロールバックする</summary>
        ''' <returns>True:成功 False:失敗</returns>
        Public Function Rollback() As Boolean Implements  _
            IDataBase.Rollback
            If IsNothing(myTrans) Then
                Err.Raise(-9999, , "トランザクションは開始されていません")
            Else
                myTrans.Rollback()
                myTrans = Nothing
            End If
            Return True
        End Function

        ''' <summary>SQLを実行する</summary>
        ''' <param name="Sql">実行するSQL文</param>
        Public Function ExecuteSql(ByVal Sql As String) As Boolean Implements  _
            IDataBase.ExecuteSql
            ' Runs on the connection opened by Connect, enlisted in the current transaction if
            ' there is one. It returns True or throws.
            Return lExecuteSQL(Sql)
        End Function

        ''' <summary>ストアドプロシージャを実行する(パラメータ有り)</summary>
        ''' <param name="ProcedureName">ストアドプロシージャ名</param>
        ''' <param name="Params">パラメータ</param>
        Public Function ExecuteSp(ByVal ProcedureName As String, ByVal Params As System.Collections.ArrayList) As Boolean Implements  _
                IDataBase.ExecuteSp
            Dim tOdbCom As System.Data.OleDb.OleDbCommand
            ' A command on a connection with a pending local transaction must carry that
            ' transaction, or OleDb refuses to run it. That is why this method and the private
            ' helpers below attach myTrans whenever it is set.
            If IsNothing(myTrans) = True Then
                tOdbCom = New System.Data.OleDb.OleDbCommand(ProcedureName, myConnection)
            Else
                tOdbCom = New System.Data.OleDb.OleDbCommand(ProcedureName, myConnection, myTrans)
            End If
            tOdbCom.CommandType = CommandType.StoredProcedure

            Dim myParameter As System.Data.OleDb.OleDbParameter

            ' Every item in Params must be an OleDbParameter, or the loop's conversion throws
            ' InvalidCastException. They are added in list order, and that order matters because
            ' OleDb binds parameters by position.
            For Each myParameter In Params
                tOdbCom.Parameters.Add(myParameter)
            Next
            tOdbCom.ExecuteNonQuery()
            tOdbCom.Dispose()
            tOdbCom = Nothing
            Return True
        End Function

        ''' <summary>ストアドプロシージャを実行する(入出力パラメータ有り)</summary>
        ''' <param name="ProcedureName">ストアドプロシージャ名</param>
        ''' <param name="Params">パラメータ</param>
        ''' <param name="OutParam">パラメータ</param>
        Public Function ExecuteStoredProcedure(ByVal ProcedureName As String, ByVal Params As DataTable, ByVal OutParam As DataTable) As Integer Implements  _
                IDataBase.ExecuteStoredProcedure
            Dim tOpened As Boolean = False
            ' Opens the connection only if it is not already open. tOpened records this so the
            ' Finally block closes only a connection this method opened, and a caller's open
            ' connection stays open.
            If myConnection.State <> ConnectionState.Open Then
                myConnection.Open()
                tOpened = True
            End If
            ' myTrans may be Nothing here, in which case the command runs without a transaction.
            Dim tOdbCom As New System.Data.OleDb.OleDbCommand(ProcedureName, myConnection, myTrans)
            Try
                With tOdbCom
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ProcedureName
                End With

                '入力パラメータ設定
                For i As Integer = 0 To Params.Rows.Count - 1
                    If Params.Rows(i).Item("型").Equals("VARCHAR2") Then
                        tOdbCom.Parameters.Add(CStr(Params.Rows(i).Item("パラメータ名")), _
                                                        OleDb.OleDbType.VarChar).Value = _
                                                                CStr(Params.Rows(i).Item("値"))
                    ElseIf Params.Rows(i).Item("型").Equals("INT") Then
                        tOdbCom.Parameters.Add(CStr(Params.Rows(i).Item("パラメータ名")), _
                                                        OleDb.OleDbType.Decimal).Value = _
                                                                CInt(Params.Rows(i).Item("値"))
                    End If
                Next

                '出力パラメータ設定
                Dim paramOut As OleDb.OleDbParameter = Nothing

                ' Only row 0 of OutParam is read, and its type must be VARCHAR2 or INT for
                ' paramOut to be created. VARCHAR2 gets a size of 4000.
                If OutParam.Rows(0).Item("型").Equals("VARCHAR2") Then
                    paramOut = New System.Data.OleDb.OleDbParameter(CStr(OutParam.Rows(0).Item("パラメータ名")), _
                    OleDb.OleDbType.VarChar, 4000)

                ElseIf OutParam.Rows(0).Item("型").Equals("INT") Then
                    paramOut = New System.Data.OleDb.OleDbParameter(CStr(OutParam.Rows(0).Item("パラメータ名")), _
                                    OleDb.OleDbType.Decimal)

                End If

                ' The output parameter is added after all input parameters, so it binds last.
                paramOut.Direction = System.Data.ParameterDirection.Output
                tOdbCom.Parameters.Add(paramOut)

                tOdbCom.ExecuteNonQuery()

                ' The output value goes through ToString and then CInt, so even a VARCHAR2 output
                ' must hold integer text; for example, "12" returns 12. The Finally block runs
                ' after this value is computed.
                Return CInt(paramOut.Value.ToString())
            Finally
                tOdbCom.Dispose()
                tOdbCom = Nothing

                If tOpened Then
                    myConnection.Close()
                End If
            End Try
        End Function
        ''' <summary>ファイルに記載されたSQLを実行する(Where等の変更可)</summary>
        ''' <param name="SqlFilePath">ファイルパス</param>
        ''' <param name="ChangeString">変更する文字の配列</param>
        Public Function ExecuteSqlForFile(ByVal SqlFilePath As String, _
                                          ByVal ChangeString As String()) As Boolean Implements  _
                IDataBase.ExecuteSqlForFile
            Dim tSql As String
            ' ChangeStrings reads the file as Shift_JIS and fills %ChangeString0%, %ChangeString1%
            ' and so on from ChangeString before the SQL runs.
            tSql = Me.ChangeStrings(SqlFilePath, ChangeString)
            Return lExecuteSQL(tSql)

        End Function

        ''' <summary>SQLを実行し、DataReaderを返す</summary>
        ''' <param name="Sql">実行するSQL文</param>
        ''' <returns>データリーダ</returns>
        Public Function GetDataReader(ByVal Sql As String) As System.Data.IDataReader Implements  _
            IDataBase.GetDataReader
            ' The reader comes back open and its command is not disposed, so the caller must close
            ' the reader.
            Return lGetDataReader(Sql)
        End Function

        ''' <summary>ファイルに記載されたSQLを実行し、DataReaderを返す</summary>
        ''' <param name="SqlFilePath">ファイルパス</param>
        ''' <param name="ChangeString">変更する文字の配列</param>
        ''' <returns>データリーダ</returns>
        Public Function GetDataReaderForFile(ByVal SqlFilePath As String, ByVal ChangeString As String()) As System.Data.IDataReader Implements  _
            IDataBase.GetDataReaderForFile
            Dim tSql As String
            tSql = Me.ChangeStrings(SqlFilePath, ChangeString)
            Return lGetDataReader(tSql)
        End Function

        Private Function lGetDataReader(ByVal Sql As String) As System.Data.IDataReader
            Dim tDataReader As System.Data.IDataReader
            Dim tOdbCom As System.Data.OleDb.OleDbCommand
            If IsNothing(myTrans) = True Then
                tOdbCom = New System.Data.OleDb.OleDbCommand(Sql, myConnection)
            Else
                tOdbCom = New System.Data.OleDb.OleDbCommand(Sql, myConnection, myTrans)
            End If
            ' ExecuteReader needs the connection opened by Connect; unlike ExecuteStoredProcedure,
            ' it does not open one itself.
            tDataReader = tOdbCom.ExecuteReader()
            Return tDataReader
        End Function

        Private Function lExecuteSQL(ByVal Sql As String) As Boolean
            Dim tOdbCom As System.Data.OleDb.OleDbCommand
            If IsNothing(myTrans) = True Then
                tOdbCom = New System.Data.OleDb.OleDbCommand(Sql, myConnection)
            Else
                tOdbCom = New System.Data.OleDb.OleDbCommand(Sql, myConnection, myTrans)
            End If
            ' The row count from ExecuteNonQuery is discarded; the result is True or an exception.
            tOdbCom.ExecuteNonQuery()

            tOdbCom.Dispose()
            tOdbCom = Nothing
            Return True
        End Function

        ''' <summary>SQLを実行し、DataSetを返す</summary>
        ''' <param name="Sql">実行するSQL文</param>
        ''' <returns>データセット</returns>
        Public Function GetDataSet(ByVal Sql As String) As System.Data.DataSet Implements  _
            IDataBase.GetDataSet
            Return lGetDataSet(Sql)
        End Function


        Private Function lGetDataSet(ByVal Sql As String) As System.Data.DataSet
            Dim tDataSet As New System.Data.DataSet
            Dim tOdbCom As System.Data.OleDb.OleDbCommand
            If IsNothing(myTrans) = True Then
                tOdbCom = New System.Data.OleDb.OleDbCommand(Sql, myConnection)
            Else
                tOdbCom = New System.Data.OleDb.OleDbCommand(Sql, myConnection, myTrans)
            End If

            ' The adapter's Fill opens a closed connection for the query and closes it again. So
            ' the DataSet methods work before Connect, while lGetDataReader and lExecuteSQL do
            ' not.
            Dim tDataAdapter As New System.Data.OleDb.OleDbDataAdapter(tOdbCom)
            tDataAdapter.Fill(tDataSet)

            tDataAdapter.Dispose()
            tOdbCom.Dispose()
            tOdbCom = Nothing

            Return tDataSet
        End Function

        ''' <summary>ファイルに記載されたSQLを実行し、DataSetを返す</summary>
        ''' <param name="SqlFilePath">SQLファイル名</param>
        ''' <param name="ChangeString">変更する文字の配列</param>
        ''' <returns>データセット</returns>
        Public Function GetDataSetForFile(ByVal SqlFilePath As String, ByVal ChangeString As String()) As System.Data.DataSet Implements  _
            IDataBase.GetDataSetForFile
            Dim tSql As String
            tSql = Me.ChangeStrings(SqlFilePath, ChangeString)
            Return lGetDataSet(tSql)
        End Function

        ''' <summary>データベースに接続しているか判定する</summary>
        ''' <returns>真偽値</returns>
        Public Function IsConnect() As Boolean Implements  _
            IDataBase.IsConnect
            ' Only the Open state counts. A connection cleared by DisConnect, or any other state,
            ' returns False.
            If IsNothing(myConnection) Then
                Return False
            End If
            If myConnection.State = ConnectionState.Open Then
                Return True
            End If
            If myConnection.State = ConnectionState.Closed Then

            End If
            Return False
        End Function

        ''' <summary>リソースからSQLを取得する</summary>
        ''' <param name="CallingAssembly">呼び出し元のAssembly</param>
        ''' <param name="ResourceName">リソースファイル名</param>
        ''' <param name="ItemName">リソース中のアイテム名</param>
        ''' <param name="ChangeString">アイテム中の変更する文字列の配列</param>
        ''' <returns>SQL文</returns>
        Public Function GetSqlResource(ByVal CallingAssembly As System.Reflection.Assembly, _
                                       ByVal ResourceName As String, _
                                       ByVal ItemName As String, _
                                       ByVal ChangeString As String()) As String
            ' ResourceName is a resource base name looked up in CallingAssembly, not necessarily
            ' this assembly. ItemName must exist, because GetString returns Nothing for a missing
            ' item.
            Dim tResManager As New System.Resources.ResourceManager( _
                    ResourceName, _
                    CallingAssembly)
            Dim tSql As String
            tSql = tResManager.GetString(ItemName)
            ' Placeholders are filled the same way as in the file-based methods.
            tSql = Me.ChangeStringData(tSql, ChangeString)
            Return tSql
        End Function

 
        ''' <summary>リソースファイルに格納されたSQLを実行する(パラメータ有り)</summary>
        ''' <param name="ResourceFileName">リソースファイル名</param>
        ''' <param name="ResourceItemName">リソース中のアイテム名</param>
        ''' <param name="ChangeString">変更する文字の配列</param>
        Public Function ExecuteSqlForResource(ByVal ResourceFileName As String, ByVal ResourceItemName As String, ByVal ParamArray ChangeString As String()) As Boolean Implements  _
            IDataBase.ExecuteSqlForResource
            Dim tSql As String
            ' GetCallingAssembly runs inside this method, so it names the assembly of the code
            ' that called ExecuteSqlForResource, and the resource is looked up there. With no
            ' ParamArray values, the SQL runs as stored.
            tSql = Me.GetSqlResource(System.Reflection.Assembly.GetCallingAssembly, ResourceFileName, ResourceItemName, ChangeString)
            Return lExecuteSQL(tSql)
        End Function

        ''' <summary>リソースファイルに格納されたSQLでデータリーダを取得する(パラメータ有り)</summary>
        ''' <param name="ResourceFileName">リソースファイル名</param>
        ''' <param name="ResourceItemName">リソース中のアイテム名</param>
        ''' <param name="ChangeString">変更する文字の配列</param>
        ''' <returns>データリーダ</returns>
        Public Function GetDataReaderResource(ByVal ResourceFileName As String, ByVal ResourceItemName As String, ByVal ParamArray ChangeString As String()) As System.Data.IDataReader Implements  _
            IDataBase.GetDataReaderResource
            Dim tSql As String
            ' The resource lookup matches ExecuteSqlForResource. The returned reader is open and
            ' must be closed by the caller.
            tSql = Me.GetSqlResource(System.Reflection.Assembly.GetCallingAssembly, ResourceFileName, ResourceItemName, ChangeString)

            Return lGetDataReader(tSql)
        End Function

        ''' <summary>リソースファイルに格納されたSQLでデータセットを取得する(パラメータ有り)</summary>
        ''' <param name="ResourceFileName">リソースファイル名</param>
        ''' <param name="ResourceItemName">リソース中のアイテム名</param>
        ''' <param name="ChangeString">変更する文字の配列</param>
        ''' <returns>データセット</returns>
        Public Function GetDataSetForResource(ByVal ResourceFileName As String, ByVal ResourceItemName As String, ByVal ParamArray ChangeString As String()) As System.Data.DataSet Implements  _
            IDataBase.GetDataSetForResource
            Dim tSql As String
            ' The resource lookup matches ExecuteSqlForResource. lGetDataSet opens and closes a
            ' closed connection by itself.
            tSql = Me.GetSqlResource(System.Reflection.Assembly.GetCallingAssembly, ResourceFileName, ResourceItemName, ChangeString)

            Return lGetDataSet(tSql)
        End Function

    End Class

End Namespace
