' 代替品: Access データベースエンジン (ACE OLE DB 16.0) と System.Data.OleDb の代わり (Linux/Mono 用)。
' Mono には OleDb が無いため、プロジェクトが呼ぶメンバーだけをここに置き、処理はすべて
' Mono.Data.Sqlite (SQLite) で実行する。.accdb ファイルは SQLite のファイルとして扱う。
'
' ・接続文字列: Provider=Microsoft.ACE.OLEDB.16.0 のみ受け付ける (他は ACE と同じ「登録されていません」)。
'   Data Source の "\" は "/" に変える。ファイルが無ければ作らずに例外。パスワードは無視する。
'   プールなし・journal_mode DELETE (バックアップ/復元がファイルをコピーするため)。Close で全て解放する。
' ・"?" パラメータは位置で結び付ける。
' ・SQL の書き換え (文字列 '...' "..." と [名前] の外側のみ):
'     &        → ||          (Access の文字列連結。Null の扱いと優先順位は SQLite の || のまま)
'   #yyyy/mm/dd# の日付リテラルは書き換えない (値はパラメータで渡すこと)。"..." も '...' に変えない
'   (SQLite は同名の列が無いときだけ文字列として読む。文字列は '...' で書くこと)。
' ・ALTER TABLE t ALTER COLUMN c 型 は、新しい型の表を作り、行を写し、元の表を削除して改名する。
' ・Access の関数 (SqliteFunction で登録): NOW, FORMAT, MID, CSTR, INSTR。IIF と TRIM は SQLite 自身の
'   iif() / trim() を使う。
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Only two OleDbType members are defined here, with the same numeric values as in
    ''' System.Data.OleDb; the parameter calls accept a type but never use it.
    ''' </summary>
    Public Enum OleDbType
        [Decimal] = 14
        VarChar = 200
    End Enum

    ''' <summary>エンジンが返すエラー</summary>
    Public NotInheritable Class OleDbException
        Inherits System.Data.Common.DbException

        Friend Sub New(ByVal message As String, Optional ByVal inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        ' 登録されているプロバイダー。テストだけが変えて「未登録」の応答を確かめる
        Friend Shared AceProvider As String = "Microsoft.ACE.OLEDB.16.0"

        Private ReadOnly mConnectionString As String
        Friend mSqlite As SqliteConnection
        Friend mTransaction As OleDbTransaction
        ''' <summary>DataReader を返したコマンド (Close でリーダーと共に解放する)</summary>
        Private ReadOnly mReaders As New List(Of KeyValuePair(Of SqliteCommand, SqliteDataReader))

        Shared Sub New()
            AceFunctions.Register()
        End Sub

        Public Sub New(ByVal connectionString As String)
            mConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(mSqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Sub Open()
            If mSqlite IsNot Nothing Then
                Throw New InvalidOperationException("接続は閉じられていません。接続の現在の状態は開いています。")
            End If
            Dim tBuilder As New System.Data.Common.DbConnectionStringBuilder()
            tBuilder.ConnectionString = mConnectionString
            Dim tProvider As String = If(tBuilder.ContainsKey("Provider"), CStr(tBuilder("Provider")), "")
            If Not String.Equals(tProvider, AceProvider, StringComparison.OrdinalIgnoreCase) Then
                Throw New InvalidOperationException("'" & tProvider & "' プロバイダーはローカルのコンピューターに登録されていません。")
            End If
            Dim tSource As String = If(tBuilder.ContainsKey("Data Source"), CStr(tBuilder("Data Source")), "")
            Dim tPath As String = tSource.Replace("\", "/")
            If Not System.IO.File.Exists(tPath) Then
                Throw New OleDbException("ファイル '" & tSource & "' が見つかりませんでした。")
            End If

            Dim tSqliteBuilder As New System.Data.Common.DbConnectionStringBuilder()
            tSqliteBuilder("Data Source") = tPath
            tSqliteBuilder("Pooling") = "False"
            tSqliteBuilder("FailIfMissing") = "True"
            tSqliteBuilder("Journal Mode") = "Delete"
            Dim tConnection As New SqliteConnection(tSqliteBuilder.ConnectionString)
            tConnection.Open()
            mSqlite = tConnection
        End Sub

        Public Sub Close()
            If mSqlite Is Nothing Then Return
            For Each tPair In mReaders
                tPair.Value.Close()
                tPair.Key.Dispose()
            Next
            mReaders.Clear()
            ' 保留中のトランザクションは SQLite が閉じるときにロールバックする
            mTransaction = Nothing
            mSqlite.Close()
            mSqlite.Dispose()
            mSqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ''' <summary>
        ''' System.Data.OleDb throws InvalidOperationException for a closed connection or a second
        ''' pending transaction; this stub checks neither, so a closed connection fails on the null
        ''' SQLite connection and a second call replaces mTransaction.
        ''' </summary>
        Public Function BeginTransaction() As OleDbTransaction
            mTransaction = New OleDbTransaction(Me, mSqlite.BeginTransaction())
            Return mTransaction
        End Function

        ''' <summary>"Tables" のみ: TABLE_NAME と TABLE_TYPE ("TABLE" / "VIEW")。sqlite_* は除く</summary>
        Public Function GetSchema(ByVal collectionName As String) As DataTable
            ' System.Data.OleDb offers many schema collections, and its Tables collection has more
            ' columns and also lists system tables; here only Tables is accepted, with four
            ' columns and the types TABLE or VIEW.
            If Not String.Equals(collectionName, "Tables", StringComparison.OrdinalIgnoreCase) Then
                Throw New ArgumentException("要求されたコレクション (" & collectionName & ") は定義されていません。")
            End If
            Dim tTable As New DataTable("Tables")
            tTable.Columns.Add("TABLE_CATALOG", GetType(String))
            tTable.Columns.Add("TABLE_SCHEMA", GetType(String))
            tTable.Columns.Add("TABLE_NAME", GetType(String))
            tTable.Columns.Add("TABLE_TYPE", GetType(String))
            Using tCommand As New SqliteCommand("SELECT name, type FROM sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE 'sqlite\_%' ESCAPE '\' ORDER BY name", mSqlite)
                Using tReader = tCommand.ExecuteReader()
                    While tReader.Read()
                        tTable.Rows.Add(DBNull.Value, DBNull.Value, tReader.GetString(0), If(tReader.GetString(1) = "view", "VIEW", "TABLE"))
                    End While
                End Using
            End Using
            Return tTable
        End Function

        Friend Sub TrackReader(ByVal command As SqliteCommand, ByVal reader As SqliteDataReader)
            ' 閉じ終わったリーダーのコマンドはここで解放する
            For Each tPair In mReaders.Where(Function(p) p.Value.IsClosed).ToList()
                tPair.Key.Dispose()
                mReaders.Remove(tPair)
            Next
            mReaders.Add(New KeyValuePair(Of SqliteCommand, SqliteDataReader)(command, reader))
        End Sub
    End Class

    Public Class OleDbTransaction
        Private ReadOnly mConnection As OleDbConnection
        Friend ReadOnly mSqlite As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As SqliteTransaction)
            mConnection = connection
            mSqlite = transaction
        End Sub

        Public Sub Commit()
            mSqlite.Commit()
            Finish()
        End Sub

        Public Sub Rollback()
            mSqlite.Rollback()
            Finish()
        End Sub

        Private Sub Finish()
            mSqlite.Dispose()
            If mConnection.mTransaction Is Me Then mConnection.mTransaction = Nothing
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Public Property Direction As ParameterDirection = ParameterDirection.Input

        Friend Sub New(ByVal name As String)
            ParameterName = name
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        ''' <summary>型と長さは SQLite では値から決まるため保持しない</summary>
        Public Sub New(ByVal name As String, ByVal type As OleDbType, Optional ByVal size As Integer = 0)
            ParameterName = name
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly mItems As New List(Of OleDbParameter)

        Public Function Add(ByVal value As OleDbParameter) As OleDbParameter
            mItems.Add(value)
            Return value
        End Function

        ''' <summary>型は SQLite では値から決まるため保持しない</summary>
        Public Function Add(ByVal name As String, ByVal type As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name))
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        ''' <summary>
        ''' CommandType is stored but ignored: CommandText always runs as SQL, whereas
        ''' System.Data.OleDb handles StoredProcedure and TableDirect differently.
        ''' </summary>
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            Me.Transaction = transaction
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Dim tAlter As Match = Regex.Match(If(CommandText, ""),
                "^\s*ALTER\s+TABLE\s+\[?([^\]\s]+)\]?\s+ALTER\s+COLUMN\s+\[?([^\]\s]+)\]?\s+(.+?)\s*;?\s*$",
                RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If tAlter.Success Then
                AlterColumn(tAlter.Groups(1).Value, tAlter.Groups(2).Value, tAlter.Groups(3).Value)
                Return 0
            End If
            Using tCommand As SqliteCommand = BuildCommand("ExecuteNonQuery")
                Try
                    Return tCommand.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw ToOleDbException(ex)
                End Try
            End Using
        End Function

        ''' <summary>
        ''' Returns the SqliteDataReader typed as IDataReader, not an OleDbDataReader as
        ''' System.Data.OleDb does.
        ''' </summary>
        Public Function ExecuteReader() As IDataReader
            Dim tCommand As SqliteCommand = BuildCommand("ExecuteReader")
            Dim tReader As SqliteDataReader
            Try
                tReader = tCommand.ExecuteReader()
            Catch ex As SqliteException
                tCommand.Dispose()
                Throw ToOleDbException(ex)
            End Try
            Connection.TrackReader(tCommand, tReader)
            Return tReader
        End Function

        ''' <summary>実行ごとの SqliteCommand は実行後 (リーダーは接続の Close) に解放済みのため、ここで解放するものは無い</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>SQLite のコマンドを作る (SQL の書き換えと "?" パラメータの位置順の結び付け)</summary>
        Friend Function BuildCommand(ByVal methodName As String) As SqliteCommand
            If Connection IsNot Nothing AndAlso Connection.mTransaction IsNot Nothing AndAlso Transaction Is Nothing Then
                Throw New InvalidOperationException(methodName & " requires the command to have a transaction when the connection assigned to the command is in a pending local transaction.  The Transaction property of the command has not been initialized.")
            End If
            ' System.Data.OleDb throws InvalidOperationException when Connection is unset or
            ' closed; this stub makes no such check and hands Nothing on to SqliteCommand.
            Dim tCommand As New SqliteCommand(ToSqliteSql(CommandText), If(Connection Is Nothing, Nothing, Connection.mSqlite))
            ' There is no check that Transaction belongs to this Connection or is still pending,
            ' which System.Data.OleDb enforces with InvalidOperationException.
            If Transaction IsNot Nothing Then tCommand.Transaction = Transaction.mSqlite
            For Each tParam In Parameters.mItems
                ' Output and ReturnValue parameters are dropped, so they never receive a value
                ' here, while System.Data.OleDb fills them after execution; an InputOutput
                ' parameter is bound as input only.
                If tParam.Direction = ParameterDirection.Output OrElse tParam.Direction = ParameterDirection.ReturnValue Then Continue For
                Dim tSqliteParam As New SqliteParameter()
                tSqliteParam.Value = If(tParam.Value, DBNull.Value)
                tCommand.Parameters.Add(tSqliteParam)
            Next
            Return tCommand
        End Function

        Friend Function ToOleDbException(ByVal ex As SqliteException) As OleDbException
            Dim tMissing As Match = Regex.Match(ex.Message, "no such table: (\S+)")
            If tMissing.Success AndAlso Regex.IsMatch(If(CommandText, ""), "^\s*DROP\s", RegexOptions.IgnoreCase) Then
                Return New OleDbException("テーブル '" & tMissing.Groups(1).Value & "' は存在しません。", ex)
            End If
            Return New OleDbException(ex.Message, ex)
        End Function

        ''' <summary>Access の SQL を SQLite で通るように書き換える (ファイル先頭の説明を参照)</summary>
        Private Shared Function ToSqliteSql(ByVal sql As String) As String
            If sql Is Nothing Then Return Nothing
            Dim tResult As New Text.StringBuilder(sql.Length + 8)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c OrElse c = """"c OrElse c = "["c Then
                    ' 文字列と [名前] はそのまま写す
                    Dim tEnd As Integer = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                    If tEnd < 0 Then tEnd = sql.Length - 1
                    tResult.Append(sql, i, tEnd - i + 1)
                    i = tEnd + 1
                ElseIf c = "&"c Then
                    tResult.Append("||")
                    i += 1
                Else
                    tResult.Append(c)
                    i += 1
                End If
            End While
            Return tResult.ToString()
        End Function

        ''' <summary>
        ''' ALTER COLUMN: 列の型を置き換えた表を作り、行を写して (新しい型に変換される)、元の表を削除し、
        ''' 改名する。表の索引は作り直す。
        ''' </summary>
        Private Sub AlterColumn(ByVal tableName As String, ByVal columnName As String, ByVal newType As String)
            Dim tSqlite As SqliteConnection = Connection.mSqlite
            Dim tCreateSql As String = Nothing
            Dim tIndexSqls As New List(Of String)
            Using tCommand As New SqliteCommand("SELECT type, sql FROM sqlite_master WHERE tbl_name = ? AND sql IS NOT NULL", tSqlite)
                tCommand.Parameters.Add(New SqliteParameter() With {.Value = tableName})
                Using tReader = tCommand.ExecuteReader()
                    While tReader.Read()
                        If tReader.GetString(0) = "table" Then tCreateSql = tReader.GetString(1)
                        If tReader.GetString(0) = "index" Then tIndexSqls.Add(tReader.GetString(1))
                    End While
                End Using
            End Using
            If tCreateSql Is Nothing Then Throw New OleDbException("テーブル '" & tableName & "' は存在しません。")

            ' 列定義を最上位のカンマで分け、対象列の型だけを置き換える (制約は残す)
            Dim tOpen As Integer = tCreateSql.IndexOf("("c)
            Dim tClose As Integer = tCreateSql.LastIndexOf(")"c)
            Dim tDefs As New List(Of String)
            Dim tDepth As Integer = 0
            Dim tStart As Integer = tOpen + 1
            For i As Integer = tOpen + 1 To tClose
                Dim c As Char = tCreateSql(i)
                If c = "("c Then tDepth += 1
                If c = ")"c Then tDepth -= 1
                If (c = ","c AndAlso tDepth = 0) OrElse i = tClose Then
                    tDefs.Add(tCreateSql.Substring(tStart, i - tStart).Trim())
                    tStart = i + 1
                End If
            Next
            Dim tFound As Boolean = False
            For n As Integer = 0 To tDefs.Count - 1
                Dim tName As Match = Regex.Match(tDefs(n), "^(\[([^\]]+)\]|""([^""]+)""|`([^`]+)`|(\S+))\s*(.*)$", RegexOptions.Singleline)
                Dim tBareName As String = tName.Groups(2).Value & tName.Groups(3).Value & tName.Groups(4).Value & tName.Groups(5).Value
                If String.Equals(tBareName, columnName, StringComparison.OrdinalIgnoreCase) Then
                    Dim tRest As String = tName.Groups(6).Value
                    Dim tConstraint As Match = Regex.Match(tRest, "\b(CONSTRAINT|PRIMARY|NOT|NULL|UNIQUE|CHECK|DEFAULT|COLLATE|REFERENCES|GENERATED|AS)\b", RegexOptions.IgnoreCase)
                    tDefs(n) = tName.Groups(1).Value & " " & newType & If(tConstraint.Success, " " & tRest.Substring(tConstraint.Index), "")
                    tFound = True
                End If
            Next
            If Not tFound Then Throw New OleDbException("フィールド '" & columnName & "' が見つかりません。")

            Dim tTempName As String = tableName & "_ALTER_COLUMN"
            Dim tSteps As New List(Of String) From {
                "CREATE TABLE [" & tTempName & "] (" & String.Join(", ", tDefs) & ")" & tCreateSql.Substring(tClose + 1),
                "INSERT INTO [" & tTempName & "] SELECT * FROM [" & tableName & "]",
                "DROP TABLE [" & tableName & "]",
                "ALTER TABLE [" & tTempName & "] RENAME TO [" & tableName & "]"}
            tSteps.AddRange(tIndexSqls)

            ' 保留中のトランザクションが無ければ、この変更だけのトランザクションで行う
            Dim tOwnTransaction As SqliteTransaction = If(Connection.mTransaction Is Nothing, tSqlite.BeginTransaction(), Nothing)
            Try
                For Each tStep In tSteps
                    Using tCommand As New SqliteCommand(tStep, tSqlite)
                        tCommand.ExecuteNonQuery()
                    End Using
                Next
                If tOwnTransaction IsNot Nothing Then tOwnTransaction.Commit()
            Catch ex As SqliteException
                If tOwnTransaction IsNot Nothing Then tOwnTransaction.Rollback()
                Throw ToOleDbException(ex)
            Finally
                If tOwnTransaction IsNot Nothing Then tOwnTransaction.Dispose()
            End Try
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly mSelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            mSelectCommand = selectCommand
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Using tCommand As SqliteCommand = mSelectCommand.BuildCommand("Fill")
                Using tAdapter As New SqliteDataAdapter(tCommand)
                    Try
                        Return tAdapter.Fill(dataSet)
                    Catch ex As SqliteException
                        Throw mSelectCommand.ToOleDbException(ex)
                    End Try
                End Using
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>
    ''' SQLite に無い Access の関数。Null (DBNull) を受けた文字列関数は Null を返し、変換関数は
    ''' Access と同じく「Null の使い方が不正です。」のエラーにする。
    ''' </summary>
    Friend NotInheritable Class AceFunctions

        Private Shared ReadOnly JaCulture As CultureInfo = CreateJaCulture()

        Private Shared Function CreateJaCulture() As CultureInfo
            Dim tCulture As New CultureInfo("ja-JP")
            tCulture.DateTimeFormat.Calendar = New JapaneseCalendar()
            Return tCulture
        End Function

        Friend Shared Sub Register()
            For Each tType In GetType(AceFunctions).GetNestedTypes(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
                If tType.IsSubclassOf(GetType(AceFunction)) Then SqliteFunction.RegisterFunction(tType)
            Next
        End Sub

        Private Shared Function NullUseError() As Exception
            Return New InvalidCastException("Null の使い方が不正です。")
        End Function

        ''' <summary>
        ''' 関数の基底: 例外はネイティブのコールバックから投げずに SQLite のエラーとして返す。
        ''' Mono.Data.Sqlite はエラー文の長さを文字数で渡す (UTF-8 のバイト数でない) ため、空白で補う。
        ''' </summary>
        Friend MustInherit Class AceFunction
            Inherits SqliteFunction
            Public NotOverridable Overrides Function Invoke(ByVal args() As Object) As Object
                Try
                    Return Calculate(args)
                Catch ex As Exception
                    Dim tMessage As String = ex.Message
                    Return New OleDbException(tMessage & New String(" "c, Text.Encoding.UTF8.GetByteCount(tMessage) - tMessage.Length))
                End Try
            End Function
            Protected MustOverride Function Calculate(ByVal args() As Object) As Object
        End Class

        ' Now(): 現在日時を日付文字列で返す (FORMAT がそのまま読める形)
        <SqliteFunction(Name:="NOW", Arguments:=0, FuncType:=FunctionType.Scalar)>
        Friend Class NowFunction
            Inherits AceFunction
            Protected Overrides Function Calculate(ByVal args() As Object) As Object
                ' Access's Now() returns a Date/Time value; this one returns text, so whatever is
                ' stored or compared is a string.
                Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            End Function
        End Class

        <SqliteFunction(Name:="MID", Arguments:=-1, FuncType:=FunctionType.Scalar)>
        Friend Class MidFunction
            Inherits AceFunction
            Protected Overrides Function Calculate(ByVal args() As Object) As Object
                If IsDBNull(args(0)) Then Return DBNull.Value
                If args.Length > 2 Then Return Strings.Mid(CStr(args(0)), CInt(args(1)), CInt(args(2)))
                Return Strings.Mid(CStr(args(0)), CInt(args(1)))
            End Function
        End Class

        ''' <summary>InStr([開始位置,] 文字列, 検索文字列): Access の SQL と同じく大文字小文字を区別しない</summary>
        <SqliteFunction(Name:="INSTR", Arguments:=-1, FuncType:=FunctionType.Scalar)>
        Friend Class InStrFunction
            Inherits AceFunction
            Protected Overrides Function Calculate(ByVal args() As Object) As Object
                If args.Any(Function(a) IsDBNull(a)) Then Return DBNull.Value
                If args.Length > 2 Then Return Strings.InStr(CInt(args(0)), CStr(args(1)), CStr(args(2)), CompareMethod.Text)
                Return Strings.InStr(CStr(args(0)), CStr(args(1)), CompareMethod.Text)
            End Function
        End Class

        <SqliteFunction(Name:="CSTR", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Friend Class CStrFunction
            Inherits AceFunction
            Protected Overrides Function Calculate(ByVal args() As Object) As Object
                If IsDBNull(args(0)) Then Throw NullUseError()
                Return CStr(args(0))
            End Function
        End Class

        ''' <summary>Format(値[, 書式]): 日付文字列の値を Access の日付書式で整える (日付でなければそのまま)</summary>
        <SqliteFunction(Name:="FORMAT", Arguments:=-1, FuncType:=FunctionType.Scalar)>
        Friend Class FormatFunction
            Inherits AceFunction
            Protected Overrides Function Calculate(ByVal args() As Object) As Object
                Dim tValue As Object = args(0)
                If IsDBNull(tValue) Then Return DBNull.Value
                Dim tFormat As String = If(args.Length > 1 AndAlso Not IsDBNull(args(1)), CStr(args(1)), "")
                Dim tDate As Date
                ' Access Format also applies number formats such as "0.00"; here any value that
                ' does not parse as a date, or any call without a format, comes back as its text
                ' unchanged.
                If tFormat = "" OrElse Not Date.TryParse(CStr(tValue), CultureInfo.InvariantCulture, DateTimeStyles.None, tDate) Then Return CStr(tValue)
                Return FormatDate(tDate, tFormat)
            End Function
        End Class

        Private Const DateTokens As String = "ymdhnsgea"

        ''' <summary>
        ''' Access の日付書式: yyyy yy y(年内の日) / m mm mmm mmmm / d dd ddd dddd / h hh / n nn
        ''' (h の次の m も分) / s ss / g(R) gg(令) ggg(令和) / e ee(和暦年) / aaa aaaa(曜日)
        ''' "..." と \x は文字として出す
        ''' </summary>
        Private Shared Function FormatDate(ByVal value As Date, ByVal format As String) As String
            Dim tCalendar As Calendar = JaCulture.DateTimeFormat.Calendar
            Dim tResult As New Text.StringBuilder()
            Dim tAfterHour As Boolean = False
            Dim i As Integer = 0
            While i < format.Length
                Dim c As Char = format(i)
                Dim tLower As Char = Char.ToLowerInvariant(c)
                If c = """"c Then
                    Dim tEnd As Integer = format.IndexOf(""""c, i + 1)
                    If tEnd < 0 Then tEnd = format.Length
                    tResult.Append(format, i + 1, tEnd - i - 1)
                    i = tEnd + 1
                    Continue While
                End If
                If c = "\"c Then
                    If i + 1 < format.Length Then tResult.Append(format(i + 1))
                    i += 2
                    Continue While
                End If
                If DateTokens.IndexOf(tLower) < 0 Then
                    tResult.Append(c)
                    i += 1
                    Continue While
                End If
                Dim tCount As Integer = 1
                While i + tCount < format.Length AndAlso Char.ToLowerInvariant(format(i + tCount)) = tLower
                    tCount += 1
                End While
                i += tCount
                Select Case tLower
                    Case "y"c
                        tResult.Append(If(tCount >= 3, value.Year.ToString("0000"), If(tCount = 2, (value.Year Mod 100).ToString("00"), value.DayOfYear.ToString())))
                    Case "m"c
                        If tAfterHour Then
                            tResult.Append(value.Minute.ToString(If(tCount >= 2, "00", "0")))
                        ElseIf tCount >= 4 Then
                            tResult.Append(JaCulture.DateTimeFormat.GetMonthName(value.Month))
                        ElseIf tCount = 3 Then
                            tResult.Append(JaCulture.DateTimeFormat.GetAbbreviatedMonthName(value.Month))
                        Else
                            tResult.Append(value.Month.ToString(If(tCount = 2, "00", "0")))
                        End If
                    Case "d"c
                        If tCount >= 4 Then
                            tResult.Append(CultureInfo.InvariantCulture.DateTimeFormat.GetDayName(value.DayOfWeek))
                        ElseIf tCount = 3 Then
                            tResult.Append(CultureInfo.InvariantCulture.DateTimeFormat.GetAbbreviatedDayName(value.DayOfWeek))
                        Else
                            tResult.Append(value.Day.ToString(If(tCount = 2, "00", "0")))
                        End If
                    Case "h"c
                        tResult.Append(value.Hour.ToString(If(tCount >= 2, "00", "0")))
                    Case "n"c
                        tResult.Append(value.Minute.ToString(If(tCount >= 2, "00", "0")))
                    Case "s"c
                        tResult.Append(value.Second.ToString(If(tCount >= 2, "00", "0")))
                    Case "g"c
                        Dim tEra As Integer = tCalendar.GetEra(value)
                        Dim tEraName As String = JaCulture.DateTimeFormat.GetEraName(tEra)
                        tResult.Append(If(tCount >= 3, tEraName, If(tCount = 2, tEraName.Substring(0, 1), "MTSHR".Substring(tEra - 1, 1))))
                    Case "e"c
                        tResult.Append(tCalendar.GetYear(value).ToString(If(tCount >= 2, "00", "0")))
                    Case "a"c
                        If tCount >= 4 Then
                            tResult.Append(JaCulture.DateTimeFormat.GetDayName(value.DayOfWeek))
                        ElseIf tCount = 3 Then
                            tResult.Append(JaCulture.DateTimeFormat.GetAbbreviatedDayName(value.DayOfWeek))
                        Else
                            tResult.Append(c, tCount)
                        End If
                End Select
                tAfterHour = (tLower = "h"c)
            End While
            Return tResult.ToString()
        End Function
    End Class

End Namespace
