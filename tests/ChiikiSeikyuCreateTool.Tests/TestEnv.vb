Imports System.IO
Imports ChiikiSeikyuCreateTool

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' テスト用の実行フォルダ: Data（SQL テキストから新しく作成）、Log（空の Version.csv）、Template の写し。
''' gExePath をそこへ向ける。
''' </summary>
Public Module TestEnv
    Private ReadOnly binDir As String = AppDomain.CurrentDomain.BaseDirectory

    Public Const OfficeNo As String = "2760000001"
    Public Const Password As String = "password1"

    ''' <summary>新しい実行フォルダを作り、マスタを同期し（起動時と同じ SyncTables）、事業所を 1 件登録してログイン状態にする</summary>
    Public Function NewLoggedInAppDir(Optional service01 As String = "2", Optional service02 As String = "2") As String
        Dim dir = NewAppDir()
        AccessDBManagement.SyncTables()
        ' The office row uses the shared constants; both service flags default to "2".
        Query($"INSERT INTO TBD001_OFFICE VALUES ('{OfficeNo}', 'ﾃｽﾄ', 'テスト事業所', '{Password}', '{service01}', '{service02}');")
        ' Setting gOfficeNo directly puts tests into the logged-in state without going through
        ' G010.
        gOfficeNo = OfficeNo
        Return dir
    End Function

    Public Function NewAppDir() As String
        ' A GUID in "N" format (32 hex digits, no hyphens) gives each call its own folder under
        ' the temp directory.
        Dim dir = Path.Combine(Path.GetTempPath(), "csct-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "Data"))
        Directory.CreateDirectory(Path.Combine(dir, "Log"))
        ' An empty Version.csv is enough for the startup file check and makes the first start
        ' sync.
        File.WriteAllText(Path.Combine(dir, "Log", "Version.csv"), "")
        For Each name In {"CSCTMST", "CSCTDATA"}
            ' The .accdb files are SQLite databases built by sqlite3 from the SQL scripts.
            RunSqlite(Path.Combine(dir, "Data", name & ".accdb"), File.ReadAllText(Path.Combine(binDir, "Data", name & ".sql")))
        Next
        ' The Template folder is copied only when the build output has one.
        If Directory.Exists(Path.Combine(binDir, "Template")) Then
            Directory.CreateDirectory(Path.Combine(dir, "Template"))
            For Each f In Directory.GetFiles(Path.Combine(binDir, "Template"))
                File.Copy(f, Path.Combine(dir, "Template", Path.GetFileName(f)))
            Next
        End If
        ' gExePath and gOfficeNo are shared globals, so every test resets them here and the
        ' assembly turns off parallel runs.
        gExePath = dir
        gOfficeNo = Nothing
        Return dir
    End Function

    ''' <summary>sqlite3 でデータファイルに SQL を流す（テストデータの用意と確認用）</summary>
    Public Function RunSqlite(dbFile As String, sql As String) As String
        ' sqlite3 must be on PATH. The file path is quoted so that spaces survive.
        Dim psi As New ProcessStartInfo("sqlite3", """" & dbFile & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True,
            .StandardOutputEncoding = Text.Encoding.UTF8}
        Using p = Process.Start(psi)
            ' UTF-8 without a byte order mark, so no extra bytes come before the first SQL
            ' statement.
            Dim w As New StreamWriter(p.StandardInput.BaseStream, New Text.UTF8Encoding(False))
            ' Closing the writer closes sqlite3's standard input, which ends its input so it can
            ' exit.
            w.Write(sql) : w.Close()
            ' Reading all output before WaitForExit stops a full output pipe from blocking both
            ' processes.
            Dim out = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            ' TrimEnd drops the trailing newline, so a single value compares directly, as "8"
            ' does.
            Return out.TrimEnd()
        End Using
    End Function

    ''' <summary>現在のデータ DB への問い合わせ結果（sqlite3 の既定出力）</summary>
    Public Function Query(sql As String) As String
        ' The path follows gExePath, so queries always hit the folder of the current test.
        Return RunSqlite(Path.Combine(gExePath, "Data", "CSCTDATA.accdb"), sql)
    End Function

    ''' <summary>コントロール上の点を実際のマウス操作（xdotool）でクリックする</summary>
    Public Sub MouseClick(c As Control, x As Integer, y As Integer)
        ' The point is converted from control coordinates to screen coordinates because xdotool
        ' moves the real pointer.
        Dim p = c.PointToScreen(New Drawing.Point(x, y))
        Process.Start("xdotool", $"mousemove {p.X} {p.Y} click 1").WaitForExit()
    End Sub
End Module

''' <summary>
''' 画面操作の手順を 1 タイマー刻みに 1 つずつ実行し、メッセージボックスには答えて ID を記録する。
''' 手順は登録順に、対象のフォームが表示されたときに実行する。
''' </summary>
Public Class UiDriver
    Implements IDisposable

    ''' <summary>
    ''' Message IDs in the order the boxes were answered.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Answers for Q messages only; when the queue is empty, OK is used.
    ''' </summary>
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private ReadOnly steps As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    ''' <summary>
    ''' Message forms already answered, so a box still visible on a later tick is not recorded
    ''' twice.
    ''' </summary>
    Private ReadOnly answered As New HashSet(Of Form)
    ''' <summary>
    ''' Forms whose step action has not returned yet, for example while it waits on a modal it
    ''' opened.
    ''' </summary>
    Private ReadOnly running As New HashSet(Of Form)
    ''' <summary>
    ''' A WinForms timer ticks on the UI thread, so steps can touch controls directly.
    ''' </summary>
    Private WithEvents tmr As New Timer With {.Interval = 40}
    ''' <summary>
    ''' Sixty seconds after construction, Tick throws and Fail closes every form.
    ''' </summary>
    Private ReadOnly deadline As Date = Now.AddSeconds(60)
    Private failure As Exception

    ''' <summary>
    ''' Set by Application.Idle and cleared each time a step runs or a message is answered.
    ''' </summary>
    Private idleSeen As Boolean

    ''' <summary>
    ''' The driver must be created on the UI thread before Main or Run starts the message loop.
    ''' </summary>
    Public Sub New()
        AddHandler Application.Idle, AddressOf OnIdle
        tmr.Start()
    End Sub

    ' 画面の二度押し防止フラグは Idle で戻るので、前の手順の後に Idle が来てから次の手順を実行する
    Private Sub OnIdle(sender As Object, e As EventArgs)
        idleSeen = True
    End Sub

    ''' <summary>次の確認（Q）メッセージへの答え。既定は OK。</summary>
    Public Sub Answer(ParamArray results() As DialogResult)
        For Each r In results : answers.Enqueue(r) : Next
    End Sub

    Public Sub OnForm(Of T As Form)(act As Action(Of T))
        ' The action is wrapped with a cast so that steps of different form types share one queue;
        ' the stored type is matched against open forms.
        steps.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) act(DirectCast(f, T))))
    End Sub

    Public ReadOnly Property LastMessage As String
        Get
            Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
        End Get
    End Property

    Private Sub Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        Try
            Dim forms = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).ToList()
            For Each f In forms
                ' Message boxes are recognised by a caption starting with "ﾒｯｾｰｼﾞ:". At most one
                ' is answered per tick.
                If f.Text.StartsWith("ﾒｯｾｰｼﾞ:") AndAlso Not answered.Contains(f) Then
                    ' 人と同じく、画面が Idle になって（二度押し防止フラグが戻って）から答える
                    If Not idleSeen Then Return
                    answered.Add(f) : idleSeen = False
                    ' The ID is the caption text after the first colon.
                    Dim id = f.Text.Substring(f.Text.IndexOf(":") + 1)
                    Messages.Add(id)
                    ' Setting DialogResult closes the modal box.
                    f.DialogResult = If(id.StartsWith("Q") AndAlso answers.Count > 0, answers.Dequeue(), DialogResult.OK)
                    Return
                End If
            Next
            ' The exception is caught below, and Fail closes all forms so the blocked ShowDialog
            ' returns.
            If Now > deadline Then Throw New TimeoutException("画面操作が終わらない: " & String.Join(",", forms.Select(Function(f) f.Text)))
            If steps.Count = 0 Then Return
            ' 手順実行中のフォーム（その手順が開いた画面やメッセージを待っている）には次の手順を重ねない
            Dim target = forms.FirstOrDefault(Function(f) steps.Peek().Key.IsInstanceOfType(f) AndAlso Not running.Contains(f))
            If target Is Nothing OrElse Not idleSeen Then Return
            idleSeen = False
            Dim act = steps.Dequeue().Value
            running.Add(target)
            ' タイマーの Tick の中では入れ子のモーダル中に Tick が来ないので、メッセージループから実行する
            target.BeginInvoke(New Action(Sub()
                                              Try
                                                  act.Invoke(target)
                                              Catch ex As Exception
                                                  Fail(ex)
                                              Finally
                                                  running.Remove(target)
                                              End Try
                                          End Sub))
        Catch ex As Exception
            Fail(ex)
        End Try
    End Sub

    Private Sub Fail(ex As Exception)
        ' Only the first exception is kept. Closing every form ends any modal loop so that Run
        ' returns.
        If failure Is Nothing Then failure = ex
        steps.Clear()
        For Each f In Application.OpenForms.Cast(Of Form).ToList() : f.Close() : Next
    End Sub

    ''' <summary>画面を開き、閉じるまで待つ（その間に手順を実行する）</summary>
    Public Sub Run(form As Form)
        ' ShowDialog pumps messages, which drives the timer and Idle until the form closes.
        form.ShowDialog()
        Check()
    End Sub

    Public Sub Check()
        ' A stored failure is rethrown first. Any leftover step means its form never appeared.
        If failure IsNot Nothing Then Throw New Exception("画面操作中の失敗", failure)
        Assert.Empty(steps)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Application.Idle is a static event, so the handler must be removed or the driver would
        ' keep receiving Idle events after it is disposed.
        RemoveHandler Application.Idle, AddressOf OnIdle
        tmr.Stop()
        tmr.Dispose()
    End Sub
End Class
