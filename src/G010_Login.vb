' Implements the login window for the Access data file under the executable's Data folder. On load
' it shows the version, fills the office-number combo and shows the selected office's name. Login
' checks the input, asks the database whether the office and password match, stores the office
' number in gOfficeNo, hides this form and opens the menu modally, then clears the password and
' reappears. Button handlers share gBtnProcessing, which Application_Idle resets, so repeated
' clicks are ignored until the message loop goes idle. Each handler catches its own exceptions,
' writes them to the "_CSCT" log and shows message E900.
Option Compare Text
Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.DataBase
''' <summary>
''' ログイン
''' </summary>
''' <remarks></remarks>
Public Class G010_Login

#Region "変数とプロパティ"
    '----------------------------------------------------------------------------------------------------
    '変数とプロパティ
    '----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' ボタン二度押し制御フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private gBtnProcessing As Boolean
#End Region

#Region "イベント定義"
    '----------------------------------------------------------------------------------------------------
    'Form関連イベント定義
    '----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 起動時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub G010_Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Idleイベント
        AddHandler Application.Idle, AddressOf Application_Idle

        ' The Idle handler is attached before the Try block, so the double-press guard is reset
        ' even if the rest of the load fails.
        Try

            'バージョン情報取得
            Dim tVersion As String = Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
            lblVersion.text = "バージョン：" & tVersion.Substring(0, tVersion.Length - 2)

            '事業所番号コンボボックスhセット
            SetCmbOfficeNo()

            '初期フォーカスセット
            lblTitle.Select()

        Catch ex As Exception
            'エラーログ出力
            With New LogTextFile("_CSCT")
                ' Each error entry starts with a blank line, followed by the time, the name of the
                ' method that failed, and the full exception text including its stack trace.
                .WriteLine(vbCrLf _
                            & "エラー発生日時：" & DateAndTime.Now.ToString & vbCrLf _
                            & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                            & "エラー内容：" & ex.ToString & vbCrLf)
                ' Closed right after writing so the log is not held open between errors.
                .Close()
            End With
            'エラーメッセージ
            Call ShowMessage("E900", Nothing)
            '画面を閉じる
            Call Me.Close()
        End Try


    End Sub

    '----------------------------------------------------------------------------------------------------
    '各ボタンイベント定義
    '----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 新規事業所登録
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRegist_Click(sender As Object, e As EventArgs) Handles btnRegist.Click

        ' Declared outside Try so the Finally block can dispose it even when ShowDialog throws.
        Dim g030OfficeForm As G030_Office = Nothing

        Try

            '処理実行中なら折り返し
            If gBtnProcessing = True Then Exit Sub
            ' Stays True until Application_Idle runs, so a second click raised before the message
            ' loop goes idle returns at the check above.
            gBtnProcessing = True

            '非表示にする
            Call Me.Hide()

            '新規事業所登録ウィンドウを開く
            g030OfficeForm = New G030_Office
            ' Blocks until the registration window closes. The combo is then reloaded so a newly
            ' registered office appears in the list.
            call g030OfficeForm.ShowDialog(me)

            '事業所番号コンボボックスhセット
            SetCmbOfficeNo()

            'パスワード初期化
            txtPassword.Text = String.Empty

            '再表示する
            show()

        Catch ex As Exception
            'エラーログ出力
            With New LogTextFile("_CSCT")
                .WriteLine(vbCrLf _
                            & "エラー発生日時：" & DateAndTime.Now.ToString & vbCrLf _
                            & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                            & "エラー内容：" & ex.ToString & vbCrLf)
                .Close()
            End With
            '再表示する
            Call Me.Show()
            'エラーメッセージ
            Call ShowMessage("E900", Nothing)
        Finally
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' on both the normal path and the error path.
            If Not IsNothing(g030OfficeForm) Then
                g030OfficeForm.Dispose()
                g030OfficeForm = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' ログイン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click

        ' Both are declared before Try so Finally can release them after an early Exit Sub or an
        ' exception.
        Dim tAccdb As AccessAccdb = Nothing
        Dim tG020_MenuForm As G020_Menu = Nothing

        Try

            '処理実行中なら折り返し
            If gBtnProcessing = True Then Exit Sub
            gBtnProcessing = True

            '入力チェック
            '事業所番号
            If cmbOfficeNo.SelectedIndex = -1 Then
                ' Each early Exit Sub still runs Finally, and gBtnProcessing stays True until the
                ' next idle.
                Call ShowMessage("E002", {"事業所番号"})
                Exit Sub
            End If
            'パスワード
            If String.IsNullOrWhiteSpace(txtPassword.Text) Then
                Call ShowMessage("E003", {"パスワード"})
                Exit Sub
            End If

            ' Accepts 8 to 128 characters that pass IsHalfAlphaNumber. "abc12345" (8) passes, but
            ' "abc1234" (7) fails. The message shows only the lower bound.
            If txtPassword.Text.Length < 8 OrElse
                128 < txtPassword.Text.Length OrElse
                Not IsHalfAlphaNumber(txtPassword.Text) Then
                Call ShowMessage("E005", {"パスワード", "半角英数字8桁以上"})
                Exit Sub
            End If

            'ログインチェック
            tAccdb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            ' Connect is called before the query because GetDataSetForResource runs on this open
            ' connection.
            tAccdb.Connect()
            ' Runs the query SEL_OfficeExistUmu from the "<assembly>.Office" resource with the
            ' office number and password. It reads CNT from the first row, and "0" means no
            ' matching pair, so login is refused.
            If tAccdb.GetDataSetForResource($"{ gAsmName }.Office", "SEL_OfficeExistUmu", {cmbOfficeNo.SelectedValue.ToString, txtPassword.Text}).Tables(0).Rows(0)("CNT").ToString = "0" Then
                Call ShowMessage("E004", {"パスワード"})
                Exit Sub
            End If

            ' Set only after a successful match, before the menu opens.
            gOfficeNo = cmbOfficeNo.SelectedValue.ToString

            'ログインチェック用の接続を閉じる
            tAccdb.DisConnect()
            ' Cleared after disconnecting so the Finally block skips it and no connection is held
            ' while the menu is open.
            tAccdb = Nothing

            '自身を非表示にする
            Call Me.Hide()

            'メニュー画面に遷移する
            tG020_MenuForm = New G020_Menu
            ' Modal with no owner, so this handler waits here until the menu closes. The password
            ' is cleared afterwards, so returning to this window requires typing it again.
            Call tG020_MenuForm.ShowDialog()

            'パスワード初期化
            txtPassword.Text = String.Empty

            '自身を再表示する
            Call Me.Show()

        Catch ex As Exception
            'エラーログ出力
            With New LogTextFile("_CSCT")
                .WriteLine(vbCrLf _
                            & "エラー発生日時：" & DateAndTime.Now.ToString & vbCrLf _
                            & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                            & "エラー内容：" & ex.ToString & vbCrLf)
                .Close()
            End With
            '再表示する
            Call Me.Show()
            'エラーメッセージ
            Call ShowMessage("E900", Nothing)
        Finally
            ' Closes the connection if an error or an early exit left it open. After a successful
            ' check it is already closed before the menu opens.
            If Not IsNothing(tAccdb) Then
                If tAccdb.IsConnect() Then
                    tAccdb.DisConnect()
                End If
                tAccdb = Nothing
            End If

            ' The menu form is disposed here whether the menu closed normally or an exception
            ' occurred.
            If Not IsNothing(tG020_MenuForm) Then
                tG020_MenuForm.Dispose()
                tG020_MenuForm = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 終了
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click

        Try

            '処理実行中なら折り返し
            If gBtnProcessing = True Then Exit Sub
            ' The flag is set before closing so a repeated click before idle does nothing.
            gBtnProcessing = True

            '画面を閉じる
            Call Me.Close()

        Catch ex As Exception
            'エラーログ出力
            With New LogTextFile("_CSCT")
                .WriteLine(vbCrLf _
                            & "エラー発生日時：" & DateAndTime.Now.ToString & vbCrLf _
                            & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                            & "エラー内容：" & ex.ToString & vbCrLf)
                .Close()
            End With
            'エラーメッセージ
            Call ShowMessage("E900", Nothing)
        End Try

    End Sub

    '----------------------------------------------------------------------------------------------------
    'コンボボックスイベント定義
    '----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 事業所番号コンボボックス選択時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbOfficeNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOfficeNo.SelectedIndexChanged
        Dim tAccdb As AccessAccdb = Nothing
        Dim tDt As DataTable = Nothing

        Try

            ' Setting SelectedIndex to -1 in Init raises this event. This guard skips the lookup
            ' and leaves the label as Init cleared it.
            If cmbOfficeNo.SelectedIndex <> -1 Then

                tAccdb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
                ' The lookup below reads Rows(0). If SEL_OfficeInfo returns no row, the exception
                ' is logged by the Catch block and E900 is shown.
                tAccdb.Connect()

                'コンボボックス選択値に該当する事業所情報取得
                tDt = tAccdb.GetDataSetForResource($"{ gAsmName }.Office", "SEL_OfficeInfo", {cmbOfficeNo.SelectedValue.ToString}).Tables(0)

                'ラベルに事業所名をバインド
                lblOfficeName.Text = tDt.Rows(0)("OFFICE_NAME_KANJI").ToString

            End If


        Catch ex As Exception
            'エラーログ出力
            With New LogTextFile("_CSCT")
                .WriteLine(vbCrLf _
                            & "エラー発生日時：" & DateAndTime.Now.ToString & vbCrLf _
                            & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                            & "エラー内容：" & ex.ToString & vbCrLf)
                .Close()
            End With
            'エラーメッセージ
            Call ShowMessage("E900", Nothing)
        Finally
            ' Closes the connection only if it is still open, whether the lookup succeeded or
            ' failed.
            If Not IsNothing(tAccdb) Then
                If tAccdb.IsConnect() Then
                    tAccdb.DisConnect()
                End If
                tAccdb = Nothing
            End If
        End Try

    End Sub

    '----------------------------------------------------------------------------------------------------
    'テキストボックスイベント定義
    '----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' キー押下時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPassword.KeyDown
        Try

            ' Enter in the password box runs btnLogin_Click through PerformClick, so the same
            ' validation and double-press guard apply.
            If e.KeyCode = Keys.Enter Then
                btnLogin.PerformClick()
            End If
        Catch ex As Exception
            'エラーログ出力
            With New LogTextFile("_CSCT")
                .WriteLine(vbCrLf _
                            & "エラー発生日時：" & DateAndTime.Now.ToString & vbCrLf _
                            & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                            & "エラー内容：" & ex.ToString & vbCrLf)
                .Close()
            End With
            'エラーメッセージ
            Call ShowMessage("E900", Nothing)
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------------
    '自作メソッド
    '----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 事業所番号コンボボックスhセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCmbOfficeNo()

        ' Loads the office list with SEL_OfficeNoList, which takes no parameters. TEXT_M is shown
        ' and VALUE_M is the value. If there are no rows it calls Init, otherwise it selects the
        ' first item and shows its name. Called on load, after registration and after restore.
        ' Errors are rethrown so the caller logs them.
        Dim tAccdb As AccessAccdb = Nothing
        Dim tDt As DataTable = Nothing

        Try

            'AccessDB接続インスタンスに現在の実行パス上の拡張子.accdbファイルを格納する
            tAccdb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            tAccdb.Connect()

            'コンボボックス項目取得
            tDt = tAccdb.GetDataSetForResource($"{ gAsmName }.Office", "SEL_OfficeNoList", Nothing).Tables(0)

            '初期表示
            If tDt.Rows.Count = 0 Then
                '0件なら初期化
                Init()

            Else
                'コンボボックスにバインド
                RemoveHandler cmbOfficeNo.SelectedIndexChanged, AddressOf cmbOfficeNo_SelectedIndexChanged
                ' Assigning DataSource and SelectedIndex raise SelectedIndexChanged, and each
                ' event would open another connection. The handler is detached during binding, and
                ' the name is then read once on the connection already open here.
                cmbOfficeNo.DataSource = tDt
                cmbOfficeNo.DisplayMember = "TEXT_M"
                cmbOfficeNo.ValueMember = "VALUE_M"
                ' Index 0 is the first row returned by SEL_OfficeNoList.
                cmbOfficeNo.SelectedIndex = 0
                AddHandler cmbOfficeNo.SelectedIndexChanged, AddressOf cmbOfficeNo_SelectedIndexChanged

                'ラベルに事業所名をバインド
                Dim tOfficeNoDt = tAccdb.GetDataSetForResource($"{ gAsmName }.Office", "SEL_OfficeInfo", {cmbOfficeNo.SelectedValue.ToString}).Tables(0)
                ' Uses the same Rows(0) lookup as the selection handler, so no row here throws
                ' into the Catch block below.
                lblOfficeName.Text = tOfficeNoDt.Rows(0)("OFFICE_NAME_KANJI").ToString

            End If


        Catch ex As Exception
            ' Passes the error to the calling handler, which logs it and shows E900. On load that
            ' also closes the window.
            Throw ex
        Finally
            ' Releases the connection on both the success and the error path.
            If Not IsNothing(tAccdb) Then
                If tAccdb.IsConnect() Then
                    tAccdb.DisConnect()
                End If
                tAccdb = Nothing
            End If
        End Try

    End Sub
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Init()

        Try
            ' Used when no offices exist. Setting -1 raises SelectedIndexChanged, which its guard
            ' ignores, and login then stops at message E002.
            cmbOfficeNo.SelectedIndex = -1
            lblOfficeName.Text = String.Empty
            txtPassword.Text = String.Empty

        Catch ex As Exception
            ' Errors go to the caller, which logs them.
            Throw ex
        End Try

    End Sub

#End Region

#Region "他メニューロード"
    '------------------------------------------------------------------------------------------------------------------------
    '
    '  各管理ツール等
    '
    '------------------------------------------------------------------------------------------------------------------------

    ''' <summary>
    ''' メンテナンス
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub メンテナンスToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles メンテナンスToolStripMenuItem.Click

        ' Declared before Try so Finally can dispose the backup form.
        Dim tG910_BackupForm As G910_Backup = Nothing

        Try


            '非表示にする
            Call Me.Hide()

            ' バックアップウィンドウ呼び出し
            tG910_BackupForm = New G910_Backup
            ' Modal, so this window stays hidden until the backup window closes. The combo is not
            ' reloaded afterwards.
            Call tG910_BackupForm.ShowDialog()

            '再表示する
            Call Me.Show()

        Catch ex As Exception
            'エラーログ出力
            With New LogTextFile("_CSCT")
                .WriteLine(vbCrLf _
                            & "エラー発生日時：" & DateAndTime.Now.ToString & vbCrLf _
                            & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                            & "エラー内容：" & ex.ToString & vbCrLf)
                .Close()
            End With
            '再表示する
            Call Me.Show()
            'エラーメッセージ
            Call ShowMessage("E900", Nothing)
        Finally
            ' The backup form is disposed even if showing it threw.
            If Not IsNothing(tG910_BackupForm) Then
                tG910_BackupForm.Dispose()
                tG910_BackupForm = Nothing
            End If
        End Try

    End Sub
    ''' <summary>
    ''' リストア
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub リストアToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles リストアToolStripMenuItem.Click
        Dim tG920_RestoreForm As G920_Restore = Nothing

        Try

            '非表示にする
            Call Me.Hide()

            ' Declared earlier so Finally can dispose it.
            tG920_RestoreForm = New G920_Restore
            ' Blocks until the restore window closes. The combo is then rebuilt from whatever data
            ' the database file holds at that point.
            Call tG920_RestoreForm.ShowDialog()

            'コンボボックス再構築
            Call SetCmbOfficeNo()

            '再表示する
            Call Me.Show()

        Catch ex As Exception
            'エラーログ出力
            With New LogTextFile("_CSCT")
                .WriteLine(vbCrLf _
                            & "エラー発生日時：" & DateAndTime.Now.ToString & vbCrLf _
                            & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                            & "エラー内容：" & ex.ToString & vbCrLf)
                .Close()
            End With
            '再表示する
            Call Me.Show()
            'エラーメッセージ
            Call ShowMessage("E900", Nothing)
        Finally
            ' The restore form is disposed on every path out of the Try block.
            If Not IsNothing(tG920_RestoreForm) Then
                tG920_RestoreForm.Dispose()
                tG920_RestoreForm = Nothing
            End If
        End Try

    End Sub

#End Region

#Region "共通のイベント"
    ''' <summary>
    ''' Idleイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Application_Idle(sender As Object, e As EventArgs)
        'Idleイベント　ボタン二度押し制御フラグ
        gBtnProcessing = False
    End Sub

#End Region

End Class
