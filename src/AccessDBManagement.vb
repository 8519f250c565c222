' Starts the application and then opens the login form. Before that it refuses a second running
' instance, checks that both database files and the version log exist, and tests the database
' connection. If the version on the last line of Version.csv differs from the assembly version,
' SyncTables first rebuilds the TBM master tables in the data database and a new version line is
' appended. Any startup exception is logged and reported as E900. Option Compare Text makes string
' comparisons with = and <> here case-insensitive.
Option Compare Text

Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.Message

Module AccessDBManagement

    ''' <summary>
    ''' 開始処理
    ''' </summary>
    <STAThread>
    Public Sub Main()
        Try
            'ビジュアルスタイルの設定（コントロールのデザインを、ユーザーの現在のテーマを使用して設定）
            Application.EnableVisualStyles()
            'テキストの描画方法を設定（GDI+を既定として設定）
            Application.SetCompatibleTextRenderingDefault(False)

            '既に起動中の場合
            If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
                ' GetProcessesByName includes this process itself, so an upper bound above zero
                ' means another process with the same name is already running.
                ShowMessage("E001", Nothing)
                Return
            End If

            'AccessDBの存在確認
            If System.IO.File.Exists(gExePath & "\Data\CSCTDATA.accdb") = False Then
                ' Each missing file stops startup with E009, naming which file is absent.
                ShowMessage("E009", {"データベース（データ）"})
                Return
            End If
            If System.IO.File.Exists(gExePath & "\Data\CSCTMST.accdb") = False Then
                ShowMessage("E009", {"データベース（マスタ）"})
                Return
            End If

            'バージョン管理ファイルの存在確認
            If System.IO.File.Exists(gExePath & "\Log\Version.csv") = False Then
                ShowMessage("E009", {"バージョン管理ファイル"})
                Return
            End If

            'DB接続チェック
            Dim errMsg As String = String.Empty
            ' On failure the text returned in errMsg is shown and startup stops before any table
            ' sync.
            If AccessRuntimeGuide.TryConnectAccessDb(errMsg) = False Then
                ShowMessage(errMsg, Nothing)
                Return
            End If

            '　テーブル構成と初期データの同期
            Dim ver As String = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString()
            ver = ver.Substring(0, ver.Length - 2)

            Dim filePath As String = gExePath & "\Log\Version.csv"
            ' Each line has the form "version,timestamp", read in Shift_JIS.
            Dim data As List(Of String) = System.IO.File.ReadAllLines(filePath, System.Text.Encoding.GetEncoding("Shift_JIS")).ToList
            ' An empty file means no version was ever recorded, so the tables are synced
            ' unconditionally.
            If data.Count = 0 Then '未管理
                SyncTables()
                data.Add(ver & "," & Now.ToString("yyyyMMddHHmmss"))
                ' The line is written only after SyncTables returns, so a failed sync leaves the
                ' file unchanged and is retried at the next start.
                System.IO.File.WriteAllLines(filePath, data, System.Text.Encoding.GetEncoding("Shift_JIS"))
            Else
                ' Only the last line is compared; earlier lines are kept and rewritten unchanged
                ' as history.
                Dim row As String() = Split(data.Item(data.Count - 1), ",")
                ' A last line without a comma makes row(1) out of range, which ends in the E900
                ' handler.
                If row(0) <> ver OrElse String.IsNullOrWhiteSpace(row(1)) = True Then
                    SyncTables()
                    data.Add(ver & "," & Now.ToString("yyyyMMddHHmmss"))
                    System.IO.File.WriteAllLines(filePath, data, System.Text.Encoding.GetEncoding("Shift_JIS"))
                End If
            End If

            'ログイン画面起動
            Application.Run(New G010_Login)

        Catch ex As Exception
            ' Writes the time, the method name and the full exception text to the log before
            ' showing the message.
            Dim cLogTextFile As LogTextFile = New LogTextFile("_CSCT")
            cLogTextFile.WriteLine(ControlChars.CrLf _
                                    & "エラー発生日時：" & Now.ToString() & ControlChars.CrLf _
                                    & "エラー発生関数：" & Reflection.MethodInfo.GetCurrentMethod().Name & ControlChars.CrLf _
                                    & "エラー内容：" & ex.ToString() & ControlChars.CrLf)
            cLogTextFile.Close()
            cLogTextFile = Nothing
            ShowMessage("E900", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every master table whose name starts with TBM into the data database: it drops the
    ''' data copy, recreates it from the DDL resource, and inserts all master rows. It then sets
    ''' KEIYAKU_SHIKYURYO in TBD005_JKSY_KEIYAKU to TEXT(6). No transaction is used, so tables
    ''' replaced before a failure stay replaced.
    ''' </summary>
    Public Sub SyncTables()
        Dim masterCon As System.Data.OleDb.OleDbConnection = Nothing
        Dim dataCon As System.Data.OleDb.OleDbConnection = Nothing
        Try
            Dim masterPath = gExePath & "\Data\CSCTMST.accdb"
            Dim dataPath = gExePath & "\Data\CSCTDATA.accdb"
            Dim masterConStr As String =
                "Provider=Microsoft.ACE.OLEDB.16.0;" _
                & "Data Source=" & masterPath & ";" _
                & "Jet OLEDB:Database Password=<DB_PASSWORD>;"
            Dim dataConStr As String =
                "Provider=Microsoft.ACE.OLEDB.16.0;" _
                & "Data Source=" & dataPath & ";" _
                & "Jet OLEDB:Database Password=<DB_PASSWORD>;"
            masterCon = New System.Data.OleDb.OleDbConnection(masterConStr)
            dataCon = New System.Data.OleDb.OleDbConnection(dataConStr)
            masterCon.Open()
            dataCon.Open()

            Dim masterTables As DataTable = masterCon.GetSchema("Tables")
            For Each dtRow As DataRow In masterTables.Rows 'マスタＤＢのテーブルを走査
                Dim TableName As String = dtRow("TABLE_NAME").ToString()
                ' TABLE_TYPE "TABLE" leaves out views and system tables.
                If dtRow("TABLE_TYPE").ToString = "TABLE" _
                AndAlso TableName.StartsWith("TBM") Then
                    Try 'ユーザ用のマスタテーブルがある場合は削除する
                        ' The drop error is ignored only when its message carries the provider's
                        ' "does not exist" text, so a table that is not yet present passes while
                        ' other failures propagate.
                        Dim dropsql As String = "DROP TABLE [" & TableName & "]"
                        Dim cmdDrop As New System.Data.OleDb.OleDbCommand(dropsql, dataCon)
                        cmdDrop.ExecuteNonQuery()
                    Catch ex As Exception When ex.Message.Contains("は存在しません。") = True
                        'なにもしない
                    End Try

                    ' Each TBM table needs a CreateTable_ entry with the same name in the resource
                    ' gAsmName & ".DDL".
                    Dim createSql = GetSql(ComModule.gAsmName & ".DDL", "CreateTable_" & TableName)
                    Dim cmdCreate As New System.Data.OleDb.OleDbCommand(createSql, dataCon)
                    cmdCreate.ExecuteNonQuery()

                    Dim Sql As String = "SELECT * FROM [" & TableName & "]"
                    Dim command As New System.Data.OleDb.OleDbCommand(Sql, masterCon)
                    Dim adapter As New System.Data.OleDb.OleDbDataAdapter(command)
                    Dim cDataSet As New DataSet
                    adapter.Fill(cDataSet)
                    adapter.Dispose()
                    Dim cDataTable As DataTable = cDataSet.Tables(0)
                    Dim inssql As String = String.Empty
                    ' Each master row becomes one INSERT with one placeholder per column; for
                    ' example, three columns give "INSERT INTO [TBM…] VALUES (?,?,?)".
                    For i As Integer = 0 To cDataTable.Rows.Count - 1 Step 1
                        Dim cmdInsert As New System.Data.OleDb.OleDbCommand()
                        ' OLE DB parameters bind by position, so the @p names are ignored and the
                        ' created table must have the master's column order.
                        For c As Integer = 0 To cDataTable.Columns.Count - 1 Step 1
                            inssql = inssql & "?,"
                            ' Every non-null value is sent as text, and the provider converts each
                            ' value to its column type. DBNull is passed through as a null.
                            If IsDBNull(cDataTable.Rows(i).Item(c)) Then
                                cmdInsert.Parameters.AddWithValue("@p" & c, DBNull.Value)
                            Else
                                cmdInsert.Parameters.AddWithValue("@p" & c, cDataTable.Rows(i).Item(c).ToString())
                            End If
                        Next c
                        ' Removes the comma left after the last placeholder.
                        If inssql.EndsWith(",") = True Then inssql = inssql.Substring(0, inssql.Length - 1)
                        inssql = "INSERT INTO [" & TableName & "] VALUES (" & inssql & ")"
                        cmdInsert.CommandText = inssql
                        cmdInsert.Connection = dataCon
                        cmdInsert.ExecuteNonQuery()
                        ' Reset so the next row builds its own placeholder list.
                        inssql = String.Empty
                    Next i
                End If
            Next
            ' Runs after every sync, whether or not any TBM table was found.
            Dim insSql2 As String = "ALTER TABLE TBD005_JKSY_KEIYAKU ALTER COLUMN KEIYAKU_SHIKYURYO TEXT(6)"
            Dim cmdInsert2 As New System.Data.OleDb.OleDbCommand(insSql2, dataCon)
            cmdInsert2.ExecuteNonQuery()

        Catch ex As Exception
            Throw ex
        Finally
            ' Both connections are closed here on success and on failure, including a failed Open.
            If Not IsNothing(masterCon) Then
                masterCon.Close()
                masterCon = Nothing
            End If
            If Not IsNothing(dataCon) Then
                dataCon.Close()
                dataCon = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' SQLを取得
    ''' </summary>
    ''' <param name="ResourceName">リソース名</param>
    ''' <param name="ItemName">項目名</param>
    ''' <returns>SQL</returns>
    Private Function GetSql(ByVal ResourceName As String, ByVal ItemName As String) As String

        Dim rma As Resources.ResourceManager = Nothing
        Try
            ' GetCallingAssembly is the assembly of SyncTables, so the resource is looked up in
            ' this program's own assembly.
            rma = New Resources.ResourceManager(ResourceName, System.Reflection.Assembly.GetCallingAssembly)
            Return rma.GetString(ItemName)
        Catch ex As Exception
            Throw ex
        Finally
            If Not IsNothing(rma) Then
                rma = Nothing
            End If
        End Try

    End Function

End Module
