' Restores a backup database. The user picks a folder, and the restore button checks it, asks for
' confirmation, copies CSCTDATA.accdb over the copy in the program's Data folder, and then calls
' AccessDBManagement.SyncTables if a master database exists. The gBtnProcessing flag blocks
' repeated clicks: button handlers set it, and the Application.Idle handler clears it. That Idle
' handler is attached on load and detached on close. Every handler writes caught exceptions to the
' "_CSCT" log and then shows E900.
Imports System.IO
Imports System.Reflection
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.Message.Message

Public Class G920_Restore

    ''' <summary>連打対策フラグ</summary>
    Private gBtnProcessing As Boolean

    ''' <summary>
    ''' 画面ロード処理
    ''' </summary>
    ''' <param name="sender">イベントの発生したコンポーネント</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub G920_Restore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Idle fires only once the message queue is empty, so the click flag is cleared after all
        ' queued clicks have been handled.
        AddHandler Application.Idle, AddressOf Application_Idle

        Try
            txtRestoreDirPath.Text = String.Empty

            lblTitle.Select()

        Catch ex As Exception

            ' Each entry records the time, the failing method's name and the full exception text,
            ' surrounded by blank lines.
            Dim fileobj As New LogTextFile("_CSCT")
            fileobj.WriteLine(vbNewLine + "エラー発生日時：" + Now.ToString() +
                             vbNewLine + "エラー発生関数：" + MethodBase.GetCurrentMethod().Name +
                             vbNewLine + "エラー内容：" + ex.ToString() + vbNewLine)
            fileobj.Close()
            fileobj = Nothing

            ShowMessage("E900", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' 参照（入力フォルダ）ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントの発生したコンポーネント</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnRefRestoreDirPath_Click(sender As Object, e As EventArgs) Handles btnRefRestoreDirPath.Click

        Dim folderBrowser As FolderBrowserDialog = Nothing

        Try
            'フォルダブラウザを使用してフォルダを選択
            folderBrowser = New FolderBrowserDialog()

            'ダイアログの説明文
            folderBrowser.Description = "バックアップデータの入力フォルダを選択してください"

            'OKボタンがクリックされたとき
            If folderBrowser.ShowDialog() = DialogResult.OK Then
                '選択されたフォルダ名を表示する
                txtRestoreDirPath.Text = folderBrowser.SelectedPath
            End If

        Catch ex As Exception

            Dim fileobj As New LogTextFile("_CSCT")
            fileobj.WriteLine(vbNewLine + "エラー発生日時：" + Now.ToString() +
                             vbNewLine + "エラー発生関数：" + MethodBase.GetCurrentMethod().Name +
                             vbNewLine + "エラー内容：" + ex.ToString() + vbNewLine)
            fileobj.Close()
            fileobj = Nothing

            ShowMessage("E900", Nothing)
        Finally
            ' Runs whether or not a folder was chosen, releasing the dialog in every path.
            folderBrowser.Dispose()
            folderBrowser = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' リストアボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントの発生したコンポーネント</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnRestore_Click(sender As Object, e As EventArgs) Handles btnRestore.Click

        ' Checks run in a fixed order: empty, then length, then folder existence, then backup file
        ' existence. The first failure shows its message and returns. Only after confirmation is
        ' the data file overwritten and the master tables synced. Any exception jumps to the
        ' catch.
        Try

            ' Example: two clicks queued during a long copy. The second click runs before Idle,
            ' sees True and returns, so the restore happens only once.
            If gBtnProcessing Then Return
            gBtnProcessing = True

            '入力チェック
            If String.IsNullOrWhiteSpace(txtRestoreDirPath.Text) Then
                ShowMessage("E003", {"入力フォルダ"})
                Return
            End If

            ' The limit counts the raw text, including any leading or trailing spaces.
            If txtRestoreDirPath.Text.Length > 200 Then
                ShowMessage("E005", {"入力フォルダ", "200文字以下"})
                Return
            End If

            If Not Directory.Exists(txtRestoreDirPath.Text) Then
                ShowMessage("E009", {"入力フォルダ"})
                Return
            End If

            ' The backup must sit directly in the chosen folder under this exact name; subfolders
            ' are not searched.
            If Not File.Exists(txtRestoreDirPath.Text + "\CSCTDATA.accdb") Then
                ShowMessage("E009", {"入力フォルダにバックアップデータ"})
                Return
            End If

            'リストア開始処理の問いに対しキャンセルしたとき
            If ShowMessage("Q001", {"リストアを開始"}) = MsgBoxResult.Cancel Then Exit Sub

            '入力フォルダのデータベースをプログラムのデータフォルダにコピー
            File.Copy(txtRestoreDirPath.Text + "\CSCTDATA.accdb", ComModule.gExePath & "\Data\CSCTDATA.accdb", True)

            'マスタデータベースが存在する場合
            If File.Exists(ComModule.gExePath & "\Data\CSCTMST.accdb") Then
                'マスタデータベースのテーブル内容を、新しいデータベースに設定
                AccessDBManagement.SyncTables()
            End If

            '処理終了メッセージを表示
            ShowMessage("I001", {"リストア"})

        Catch ex As Exception

            ' This also catches copy and sync failures, so the user sees E900 rather than a crash.
            Dim fileobj As New LogTextFile("_CSCT")
            fileobj.WriteLine(vbNewLine + "エラー発生日時：" + Now.ToString() +
                             vbNewLine + "エラー発生関数：" + MethodBase.GetCurrentMethod().Name +
                             vbNewLine + "エラー内容：" + ex.ToString() + vbNewLine)
            fileobj.Close()
            fileobj = Nothing

            ShowMessage("E900", Nothing)
        End Try


    End Sub

    ''' <summary>
    ''' 閉じるボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントの発生したコンポーネント</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Try

            ' Setting the flag before closing makes any further queued click on this form return
            ' at once.
            If gBtnProcessing Then Return
            gBtnProcessing = True

            Me.Close()

        Catch ex As Exception

            Dim fileobj As New LogTextFile("_CSCT")
            fileobj.WriteLine(vbNewLine + "エラー発生日時：" + Now.ToString() +
                             vbNewLine + "エラー発生関数：" + MethodBase.GetCurrentMethod().Name +
                             vbNewLine + "エラー内容：" + ex.ToString() + vbNewLine)
            fileobj.Close()
            fileobj = Nothing

            ShowMessage("E900", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' 画面クローズ処理
    ''' </summary>
    ''' <param name="sender">イベントの発生したコンポーネント</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub G920_Restore_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Application.Idle is a shared event, so the handler must be removed here. Otherwise the
        ' closed form stays referenced and its handler keeps running.
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub

    ''' <summary>
    ''' ボタンの連続押下抑止
    ''' </summary>
    ''' <param name="sender">イベントの発生したコンポーネント</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub Application_Idle(sender As Object, e As EventArgs)
        '「まだ処理中かどうか」フラグを落とす
        gBtnProcessing = False
    End Sub

End Class
