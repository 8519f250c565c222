' Copies the CSCTDATA.accdb data file into a timestamped subfolder of a folder the user chooses,
' after validating that folder and asking for confirmation. The backup and close handlers set
' gBtnProcessing, and only Application_Idle clears it. That idle handler is registered in Load and
' removed in Disposed, so repeated backup or close clicks queued while a handler runs are ignored.
' Each handler catches its own exceptions, writes them to the _CSCT log and shows E900.
Imports ChiikiSeikyuCreateTool.Common

Public Class G910_Backup

#Region "定数・変数定義"

    ''' <summary>
    ''' 多重ボタン押下防止用フラグ
    ''' </summary>
    Dim gBtnProcessing As Boolean

#End Region

#Region "イベント・プロシージャー"

    ''' <summary>
    ''' 画面のLoad処理
    ''' </summary>
    Private Sub G910_Backup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' メッセージループのアイドル時処理を登録
        AddHandler Application.Idle, AddressOf Application_Idle

        ' AddHandler sits outside the Try, so the idle handler stays registered even if the reset
        ' below throws.
        Try
            ' テキストボックスをリセット
            txtBackupDirPath.Text = String.Empty

            ' フォーカスを固定するためのLabelにFocusを設定する
            lblTitle.Select()

        Catch ex As Exception

            ' エラーログ出力
            Dim LogTextFile As New Log.LogTextFile("_CSCT")
            ' Reflection supplies the running handler's name, so each log entry identifies its
            ' source without a hard-coded string.
            LogTextFile.WriteLine(ControlChars.NewLine &
                                  "エラー発生日時：" & Now.ToString() & ControlChars.NewLine &
                                  "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & ControlChars.NewLine &
                                  "エラー内容：" & ex.ToString() & ControlChars.NewLine)
            LogTextFile.Close()
            LogTextFile = Nothing

            Message.Message.ShowMessage("E900", Nothing)


        End Try

    End Sub


    ''' <summary>
    ''' ファイル参照ボタン押下処理
    ''' </summary>
    Private Sub btnRefBackupDirPath_Click(sender As Object, e As EventArgs) Handles btnRefBackupDirPath.Click

        ' Declared before the Try so the Finally block can dispose the dialog on every exit path.
        Dim FBDialog As FolderBrowserDialog = Nothing

        ' This handler does not check gBtnProcessing. Cancelling the dialog leaves any earlier
        ' path in the text box unchanged.
        Try

            ' フォルダブラウザダイアログオブジェクトの生成
            FBDialog = New FolderBrowserDialog

            ' ダイアログに表示する説明文を指定する
            FBDialog.Description = "バックアップデータの出力フォルダを選択してください"

            ' ShowDialogメソッドでダイアログボックスを表示する
            If FBDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' OKされたときは、選択したパス名をテキストボックスに表示する
                txtBackupDirPath.Text = FBDialog.SelectedPath
            End If

        Catch ex As Exception

            ' エラーログ出力
            Dim LogTextFile As New Log.LogTextFile("_CSCT")
            LogTextFile.WriteLine(ControlChars.NewLine &
                                  "エラー発生日時：" & Now.ToString() & ControlChars.NewLine &
                                  "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & ControlChars.NewLine &
                                  "エラー内容：" & ex.ToString() & ControlChars.NewLine)
            LogTextFile.Close()
            LogTextFile = Nothing

            Message.Message.ShowMessage("E900", Nothing)

        Finally

            ' 変数のDispose
            FBDialog.Dispose()
            FBDialog = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' バックアップボタン押下処理
    ''' </summary>
    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click

        Try

            ' The flag is set before validation, so it stays on after an early Exit Sub until the
            ' next idle pass. Clicks already queued behind this one are discarded instead of
            ' starting a second backup.
            If gBtnProcessing Then Exit Sub
            gBtnProcessing = True

            ' 入力チェック
            If String.IsNullOrWhiteSpace(txtBackupDirPath.Text) Then
                Message.Message.ShowMessage("E003", "出力フォルダ")
                Exit Sub
            End If
            ' The limit is inclusive: 200 characters pass, while 201 show E005.
            If txtBackupDirPath.Text.Length > 200 Then
                Message.Message.ShowMessage("E005", "出力フォルダ", "200文字以下")
                Exit Sub
            End If

            '出力パスのディレクトリの存在チェック
            If Not System.IO.Directory.Exists(txtBackupDirPath.Text) Then
                Message.Message.ShowMessage("E009", "出力フォルダ")
                Exit Sub
            End If

            ' 確認メッセージ表示（OKならばバックアップ処理へ）
            If Message.Message.ShowMessage("Q001", "バックアップを取得") = MsgBoxResult.Cancel Then Exit Sub

            ' 出力パスに "yyyyMMddHHmmss_バックアップデータ"ディレクトリが存在しなければ作成する。
            Dim btnBackupDirPath As String = Now.ToString("yyyyMMddHHmmss") & "_バックアップデータ"
            ' Reached only when the confirmation returned something other than Cancel. The folder
            ' name is a 14-digit local timestamp plus a fixed suffix, so two backups within the
            ' same second share a folder, and the copy's True overwrite flag replaces the earlier
            ' file instead of failing.
            If Not System.IO.Directory.Exists(txtBackupDirPath.Text & "\" & btnBackupDirPath) Then
                System.IO.Directory.CreateDirectory(txtBackupDirPath.Text & "\" & btnBackupDirPath)
            End If

            'DBのコピー
            System.IO.File.Copy(ComModule.gExePath & "\Data\CSCTDATA.accdb", txtBackupDirPath.Text & "\" & btnBackupDirPath & "\CSCTDATA.accdb", True)

            ' 処理が完了しました。
            Message.Message.ShowMessage("I001", "バックアップの取得")

        Catch ex As Exception

            ' エラーログ出力
            Dim LogTextFile As New Log.LogTextFile("_CSCT")
            LogTextFile.WriteLine(ControlChars.NewLine &
                                  "エラー発生日時：" & Now.ToString() & ControlChars.NewLine &
                                  "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & ControlChars.NewLine &
                                  "エラー内容：" & ex.ToString() & ControlChars.NewLine)
            LogTextFile.Close()
            LogTextFile = Nothing

            Message.Message.ShowMessage("E900", Nothing)

        End Try


    End Sub

    ''' <summary>
    ''' 閉じるボタン押下処理
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Try

            If gBtnProcessing Then Exit Sub
            ' Stops a second queued close click from calling Close again while this one is closing
            ' the form.
            gBtnProcessing = True

            ' 画面を閉じる
            Me.Close()

        Catch ex As Exception

            ' エラーログ出力
            Dim LogTextFile As New Log.LogTextFile("_CSCT")
            LogTextFile.WriteLine(ControlChars.NewLine &
                                  "エラー発生日時：" & Now.ToString() & ControlChars.NewLine &
                                  "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & ControlChars.NewLine &
                                  "エラー内容：" & ex.ToString() & ControlChars.NewLine)
            LogTextFile.Close()
            LogTextFile = Nothing

            Message.Message.ShowMessage("E900", Nothing)


        End Try

    End Sub


#End Region

#Region "メソッド処理"

    ''' <summary>
    ''' 各メッセージループの最後にコールされる処理
    ''' </summary>
    Private Sub Application_Idle(ByVal sender As Object, ByVal e As EventArgs)

        ' Idle is raised only once pending messages are drained, so the flag stays set for every
        ' click that was already waiting.
        gBtnProcessing = False

    End Sub

    ''' <summary>
    ''' 画面破棄時にアイドル時処理の登録を解除する
    ''' </summary>
    Private Sub G910_Backup_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed

        ' Application.Idle is a shared event that holds a reference to this form. Without removal,
        ' the disposed form stays reachable and this handler keeps running.
        RemoveHandler Application.Idle, AddressOf Application_Idle

    End Sub

#End Region

End Class
