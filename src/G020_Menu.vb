' Shows the logged-in office's number and name, read from the Access database, and opens each
' sub-screen as a modal dialog while the menu itself is hidden. One shared flag, gBtnProcessing,
' blocks repeated clicks: every click handler returns at once if it is set, sets it before doing
' any work, and only Application_Idle clears it, once the message queue has drained. Load
' registers that idle handler and Closing removes it, so the two must stay paired. Every handler's
' Catch writes the time, method name and exception text to the "_CSCT" log, then shows message
' E900.
Option Explicit On

Imports ChiikiSeikyuCreateTool.Common
Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.DataBase

''' <summary>
''' gBtnProcessing is the only state shared between handlers. It is written by each button handler
''' and by the idle handler, and is never cleared inside a click handler itself.
''' </summary>
Public Class G020_Menu
    '''<summary>
    ''' 連打チェックフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private gBtnProcessing As Boolean

    ''' <summary>
    ''' メニュー画面、初期処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub G020_Menu_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        'システムアイドル処理登録
        AddHandler Application.Idle, AddressOf Application_Idle

        ' Declared before the Try so the Finally block can still reach the object and close the
        ' connection when Connect or the query throws.
        Dim accessAccdb As AccessAccdb = Nothing

        ' Any failure in this block goes to the Catch. That includes a query that returns no row
        ' for gOfficeNo, because Rows(0) then throws. In that case the label is never set and E900
        ' is shown, but the menu still opens.
        Try
            'Accessクラス初期化
            accessAccdb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            ' Opens the database file at gExePath\Data\CSCTDATA.accdb. The same path is built
            ' again in btnG030_Click, so both must change together.
            accessAccdb.Connect()

            'パラメータ設定後
            'SQL実行、データセット取得
            Dim dataTable As DataTable = accessAccdb.GetDataSetForResource(gAsmName & ".Office" _
                                                                   , "SEL_OfficeInfo", gOfficeNo).Tables(0)

            '画面表示項目 設定 
            lblOfficeNo_Name.Text = gOfficeNo & "：" & dataTable.Rows(0).Item("OFFICE_NAME_KANJI").ToString

            ' Moves focus to the title label once the office name is filled in.
            lblTitle.Select()

        Catch ex As Exception
            'Err時処理（メッセージ表示、ログ出力）
            'ログ出力
            Dim logTextFile As New LogTextFile("_CSCT")
            ' Each entry starts with a blank line and then holds three labelled lines: time, the
            ' name of the method that caught the exception, and the full exception text with its
            ' stack trace.
            logTextFile.WriteLine(vbCrLf _
                                  & "エラー発生日時：" & Now.ToString & vbCrLf _
                                  & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf _
                                  & "エラー内容：" & ex.ToString & vbCrLf _
                                  )
            logTextFile.Close()
            logTextFile = Nothing
            ' The message is shown only after the log file is closed. The entry is therefore
            ' already written while the dialog blocks.
            ShowMessage("E900", Nothing)

        Finally
            'DB Close
            If IsNothing(accessAccdb) = False Then
                ' The object can exist without an open connection when Connect threw. Calling
                ' IsConnect first avoids disconnecting a connection that was never opened.
                If accessAccdb.IsConnect Then
                    accessAccdb.DisConnect()
                End If
                ' Setting the variable to Nothing finishes the cleanup. The connection is opened
                ' again on demand elsewhere rather than kept for the form's lifetime.
                accessAccdb = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 事業所情報ボタン クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnG030_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnG030.Click
        ' Both variables live outside the Try so Finally can release them. On the early Exit Sub
        ' for a repeated click, Finally still runs, but both are still Nothing and nothing is
        ' disposed.
        Dim g30_Office As G030_Office = Nothing
        Dim accessAccdb As AccessAccdb = Nothing

        Try
            '連打チェック
            If gBtnProcessing = True Then
                Exit Sub
            End If
            ' Set before Hide and ShowDialog, so a click that reaches the menu during this work is
            ' ignored.
            gBtnProcessing = True

            'フォームを非表示
            Me.Hide()

            'G030_Officeのnewを行い、showする
            g30_Office = New G030_Office
            ' Unlike the other sub-screens, this one gets the menu as its owner. Execution blocks
            ' here until the dialog closes.
            g30_Office.ShowDialog(Me)

            'Accessクラス初期化
            accessAccdb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            ' After the dialog closes, the office row is read again with the same query as Load.
            ' This way the label shows whatever name is stored at that point.
            accessAccdb.Connect()
            'パラメータ設定後
            'SQL実行、データセット取得
            Dim dataTable As DataTable = accessAccdb.GetDataSetForResource(gAsmName & ".Office" _
                                                               , "SEL_OfficeInfo", gOfficeNo).Tables(0)
            '画面表示項目 設定 
            lblOfficeNo_Name.Text = gOfficeNo & "：" & dataTable.Rows(0).Item("OFFICE_NAME_KANJI").ToString

            'フォームを表示
            Me.Show()

        Catch ex As Exception
            'Err時処理（メッセージ表示、ログ出力）
            'ログ出力
            Dim logTextFile As New LogTextFile("_CSCT")
            logTextFile.WriteLine(vbCrLf _
                                  & "エラー発生日時：" & Now.ToString & vbCrLf _
                                  & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf _
                                  & "エラー内容：" & ex.ToString & vbCrLf _
                                  )
            logTextFile.Close()
            logTextFile = Nothing
            ' Reshows the menu when the dialog or the reload fails. Without this the hidden menu
            ' would never come back and the application would look closed. It runs before the
            ' message so the error appears over a visible menu.
            Me.Show()
            ShowMessage("E900", Nothing)

        Finally
            'DB Close
            If IsNothing(accessAccdb) = False Then
                If accessAccdb.IsConnect Then
                    accessAccdb.DisConnect()
                End If
                accessAccdb = Nothing
            End If

            ' A form shown with ShowDialog is not disposed when it closes. It is disposed here
            ' whether the handler succeeded or failed.
            If IsNothing(g30_Office) = False Then
                g30_Office.Dispose()
                g30_Office = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 市町村情報ボタン クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnG040_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnG040.Click
        ' The same pattern as btnG030_Click: guard, hide, modal dialog, reshow, dispose. It opens
        ' no database connection and passes no owner to ShowDialog.
        Dim g40_City As G040_City = Nothing
        Try
            '連打チェック
            If gBtnProcessing = True Then
                Exit Sub
            End If
            ' The flag stays set until Application_Idle clears it.
            gBtnProcessing = True

            'フォームを非表示
            Me.Hide()

            'G040_Cityのnewを行い、showDialogする
            g40_City = New G040_City
            ' Blocks until the user closes the screen. Me.Show below runs only after that.
            g40_City.ShowDialog()

            'フォームを表示
            Me.Show()

        Catch ex As Exception
            'Err時処理（メッセージ表示、ログ出力）
            'ログ出力
            Dim logTextFile As New LogTextFile("_CSCT")
            logTextFile.WriteLine(vbCrLf _
                                  & "エラー発生日時：" & Now.ToString & vbCrLf _
                                  & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf _
                                  & "エラー内容：" & ex.ToString & vbCrLf _
                                  )
            logTextFile.Close()
            logTextFile = Nothing
            ' The menu is reshown before E900, so an exception from the constructor or the dialog
            ' does not leave the menu hidden.
            Me.Show()
            ShowMessage("E900", Nothing)

        Finally
            ' g40_City is Nothing when the constructor threw or the click was ignored. Only a
            ' created form is disposed.
            If IsNothing(g40_City) = False Then
                g40_City.Dispose()
                g40_City = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 受給者情報ボタン クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnG050_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnG050.Click
        ' The same hide, show-modal, reshow and dispose sequence as the other sub-screen buttons.
        Dim g50_Jyukyusya As G050_Jyukyusya = Nothing
        Try
            '連打チェック
            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True

            'フォームを非表示
            Me.Hide()

            'G050_Jyukyusyaのnewを行い、showDialogする
            g50_Jyukyusya = New G050_Jyukyusya
            ' No owner is passed, and the menu is hidden for the whole time the dialog is open.
            g50_Jyukyusya.ShowDialog()

            'フォームを表示
            Me.Show()
        Catch ex As Exception
            'Err時処理（メッセージ表示、ログ出力）
            'ログ出力
            Dim logTextFile As New LogTextFile("_CSCT")
            logTextFile.WriteLine(vbCrLf _
                                  & "エラー発生日時：" & Now.ToString & vbCrLf _
                                  & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf _
                                  & "エラー内容：" & ex.ToString & vbCrLf _
                                  )
            logTextFile.Close()
            logTextFile = Nothing
            Me.Show()
            ShowMessage("E900", Nothing)

        Finally
            ' The dialog is disposed on every path once it has been constructed.
            If IsNothing(g50_Jyukyusya) = False Then
                g50_Jyukyusya.Dispose()
                g50_Jyukyusya = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 単位数表マスタ取込ボタン クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnG060_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnG060.Click
        ' The same guard and modal sequence, for the screen created as G060_TaniCnt.
        Dim g60_TaniCnt As G060_TaniCnt = Nothing
        Try
            '連打チェック
            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True

            'フォームを非表示
            Me.Hide()

            'G060_TaniCntのnewを行い、showDialogする
            g60_TaniCnt = New G060_TaniCnt
            ' Control returns here only after the dialog closes or throws.
            g60_TaniCnt.ShowDialog()

            'フォームを表示
            Me.Show()
        Catch ex As Exception
            'Err時処理（メッセージ表示、ログ出力）
            'ログ出力
            Dim logTextFile As New LogTextFile("_CSCT")
            logTextFile.WriteLine(vbCrLf _
                                  & "エラー発生日時：" & Now.ToString & vbCrLf _
                                  & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf _
                                  & "エラー内容：" & ex.ToString & vbCrLf _
                                  )
            logTextFile.Close()
            logTextFile = Nothing
            Me.Show()
            ShowMessage("E900", Nothing)

        Finally
            ' Disposing here releases the dialog's window resources, since closing a modal form
            ' does not do so.
            If IsNothing(g60_TaniCnt) = False Then
                g60_TaniCnt.Dispose()
                g60_TaniCnt = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' サービス提供実績記録票入力ボタン クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnG070_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnG070.Click
        ' The same guard and modal sequence, for the screen created as G070_SrvTeikyoMenu.
        Dim g70_SrvTeikyoMenu As G070_SrvTeikyoMenu = Nothing
        Try
            '連打チェック
            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True

            'フォームを非表示
            Me.Hide()

            'G070_SrvTeikyoMenuのnewを行い、showDialogする
            g70_SrvTeikyoMenu = New G070_SrvTeikyoMenu
            ' Blocks until that screen closes.
            g70_SrvTeikyoMenu.ShowDialog()

            'フォームを表示
            Me.Show()

        Catch ex As Exception
            'Err時処理（メッセージ表示、ログ出力）
            'ログ出力
            Dim logTextFile As New LogTextFile("_CSCT")
            logTextFile.WriteLine(vbCrLf _
                                  & "エラー発生日時：" & Now.ToString & vbCrLf _
                                  & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf _
                                  & "エラー内容：" & ex.ToString & vbCrLf _
                                  )
            logTextFile.Close()
            logTextFile = Nothing
            Me.Show()
            ShowMessage("E900", Nothing)

        Finally
            ' Disposed in Finally, so it is released even when Me.Show or the dialog throws.
            If IsNothing(g70_SrvTeikyoMenu) = False Then
                g70_SrvTeikyoMenu.Dispose()
                g70_SrvTeikyoMenu = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' サービス提供実績記録票検索・出力ボタン クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnG080_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnG080.Click
        ' The same guard and modal sequence, for the screen created as G080_SrvTeikyoOutput.
        Dim g80_SrvTeikyoOutput As G080_SrvTeikyoOutput = Nothing
        Try
            '連打チェック
            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True

            'フォームを非表示
            Me.Hide()

            'G080_SrvTeikyoOutputのnewを行い、showDialogする
            g80_SrvTeikyoOutput = New G080_SrvTeikyoOutput
            ' Blocks until that screen closes.
            g80_SrvTeikyoOutput.ShowDialog()

            'フォームを表示
            Me.Show()

        Catch ex As Exception
            'Err時処理（メッセージ表示、ログ出力）
            'ログ出力
            Dim logTextFile As New LogTextFile("_CSCT")
            logTextFile.WriteLine(vbCrLf _
                                  & "エラー発生日時：" & Now.ToString & vbCrLf _
                                  & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf _
                                  & "エラー内容：" & ex.ToString & vbCrLf _
                                  )
            logTextFile.Close()
            logTextFile = Nothing
            Me.Show()
            ShowMessage("E900", Nothing)

        Finally
            ' Disposed in Finally on both the success path and the error path.
            If IsNothing(g80_SrvTeikyoOutput) = False Then
                g80_SrvTeikyoOutput.Dispose()
                g80_SrvTeikyoOutput = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' ログアウト クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnLogout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLogout.Click
        ' Unlike the other buttons, logout only closes the form. The Closing handler then does the
        ' cleanup.
        Try
            '連打チェック
            If gBtnProcessing = True Then
                Exit Sub
            End If
            ' Setting the flag keeps a repeated click from calling Close again while the first
            ' close is still in progress.
            gBtnProcessing = True

            '画面を閉じる 
            Me.Close()

        Catch ex As Exception
            'Err時処理（メッセージ表示、ログ出力）
            'ログ出力
            Dim logTextFile As New LogTextFile("_CSCT")
            logTextFile.WriteLine(vbCrLf _
                                  & "エラー発生日時：" & Now.ToString & vbCrLf _
                                  & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf _
                                  & "エラー内容：" & ex.ToString & vbCrLf _
                                  )
            logTextFile.Close()
            logTextFile = Nothing
            ShowMessage("E900", Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' 画面閉じるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub G020_Menu_Closing(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Closing
        ' Runs whenever the menu closes, not only after logout.
        Try
            ' Clears the shared office number as the menu closes. Any code that reads gOfficeNo
            ' afterwards sees an empty string until it is set again.
            gOfficeNo = String.Empty
            ' Application.Idle is a static event, so the application holds this handler after the
            ' form closes unless it is removed. It must use the same AddressOf target that Load
            ' registered.
            RemoveHandler Application.Idle, AddressOf Application_Idle

        Catch ex As Exception
            'Err時処理（メッセージ表示、ログ出力）
            'ログ出力
            Dim logTextFile As New LogTextFile("_CSCT")
            logTextFile.WriteLine(vbCrLf _
                                  & "エラー発生日時：" & Now.ToString & vbCrLf _
                                  & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf _
                                  & "エラー内容：" & ex.ToString & vbCrLf _
                                  )
            logTextFile.Close()
            logTextFile = Nothing
            ' Closing the form goes ahead even when this cleanup fails; the error is only logged
            ' and shown.
            ShowMessage("E900", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' システムアイドル処理
    ''' 　※現時点では、アイドル時（システム動作チェック）でしか発生しないので
    ''' 　　連打チェックのみ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Application_Idle(ByVal sender As Object, ByVal e As EventArgs)

        '※連打チェック
        gBtnProcessing = False

    End Sub
End Class
