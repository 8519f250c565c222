' Maintains, for the current office (gOfficeNo), the list of cities registered in the local Access
' database: a combo box offers candidate city numbers, labels show the chosen city's details, and
' a grid lists the cities already registered. Register inserts the selected city after checking it
' is not already present. Delete removes the checked grid rows, but only after confirming that no
' checked city is still referenced by recipient data. Each handler opens its own connection and
' closes it in Finally. A shared busy flag blocks re-entry and is cleared by Application.Idle,
' which is hooked on Load and unhooked on FormClosed. Option Compare Text makes string "=" in this
' file case-insensitive.
Option Compare Text

Imports System.Reflection
Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.DataBase

Public Class G040_City

    ' ボタン処理中フラグ
    Dim gBtnProcessing As Boolean

    ''' <summary>
    ''' 市町村情報管理画面・ロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub G040_City_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' アイドルイベント
        AddHandler Application.Idle, AddressOf Application_Idle
        ' Declared outside Try so that Finally can close the connection even when Init, Connect or
        ' a query throws.
        Dim db As AccessAccdb = Nothing

        Try
            ' 初期処理
            Call Init()
            db = New AccessAccdb(gExePath + "\Data\" + "CSCTDATA.accdb")
            db.Connect()

            'コンボボックスセット
            Dim dtSyokisaiCity As DataTable = db.GetDataSetForResource(gAsmName & ".City", "SEL_SyokisaiCityNoList", Nothing).Tables(0)
            cmbSyokisaiCityNo.DataSource = dtSyokisaiCity
            cmbSyokisaiCityNo.DisplayMember = "TEXT_M"
            cmbSyokisaiCityNo.ValueMember = "VALUE_M"
            ' With index -1 no city is chosen, so the SelectedIndexChanged handler skips its
            ' lookup and the required check in btnRegist_Click fails until the user picks a city.
            cmbSyokisaiCityNo.SelectedIndex = -1

            ' データグリッドセット
            Dim dtCity As DataTable = db.GetDataSetForResource(gAsmName & ".City", "SEL_CityInfoList", New String() {gOfficeNo}).Tables(0)
            dgvCityList.DataSource = dtCity
            ' Binding selects a row by default; clearing it leaves the grid with no row
            ' highlighted.
            dgvCityList.ClearSelection()

        Catch ex As Exception
            ' 例外が発生した時の処理
            Dim objLog = New LogTextFile("_CSCT")
            ' Every handler writes the same block to the log: time, the method name taken by
            ' reflection, and the full exception text including the stack.
            objLog.WriteLine(vbNewLine + "エラー発生日時：" + Now.ToString + vbNewLine + "エラー発生関数：" + MethodBase.GetCurrentMethod.Name + _
                        vbNewLine + "エラー内容：" + ex.ToString() + vbNewLine)
            objLog.Close()
            objLog = Nothing
            Call Message.ShowMessage("E900", Nothing)

        Finally
            ' IsConnect is checked because Connect itself may have thrown, leaving an object with
            ' no open connection.
            If Not IsNothing(db) Then
                If db.IsConnect Then
                    db.DisConnect()
                End If
                db = Nothing
            End If

        End Try


    End Sub

    ''' <summary>
    ''' 市町村情報登録ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRegist_Click(sender As Object, e As EventArgs) Handles btnRegist.Click


        Dim db As AccessAccdb = Nothing
        ' True only between TransStart and Commit, so Catch rolls back just a transaction that is
        ' still open, and never work that has already been committed.
        Dim boolTrans As Boolean

        Try
            ' ボタン処理中の場合、処理を抜ける
            If gBtnProcessing = True Then
                ' Leaving from inside Try still runs Finally; db is still Nothing here, so nothing
                ' is closed.
                Exit Sub
            End If

            ' ボタン処理中フラグ設定
            gBtnProcessing = True

            ' 必須チェック
            If cmbSyokisaiCityNo.SelectedIndex = -1 Then
                ' The busy flag stays True after this exit; Application_Idle clears it once the
                ' message box is dismissed and the queue empties.
                Call Message.ShowMessage("E002", New String() {"証記載市町村番号"})
                Exit Sub
            End If

            db = New AccessAccdb(gExePath + "\Data\" + "CSCTDATA.accdb")
            db.Connect()

            ' 市町村情報存在チェック
            If db.GetDataSetForResource(gAsmName & ".City", "SEL_CityExistUmu", New String() {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString}).Tables(0).Rows(0).Item("CNT").ToString = "0" Then

                ' 確認メッセージ
                If Message.ShowMessage("Q001", New String() {"選択されている市町村情報を登録"}) = DialogResult.Cancel Then
                    ' Cancelling before TransStart leaves nothing to roll back; Finally only
                    ' disconnects.
                    Exit Sub
                End If

                ' トランザクション開始
                db.TransStart()
                boolTrans = True
                db.ExecuteSqlForResource(gAsmName & ".City", "INS_CityInfo", New String() {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString})
                ' トランザクション終了
                db.Commit()
                ' Reset right after Commit so that an error while reloading the grid below is
                ' logged but does not call Rollback on the committed insert.
                boolTrans = False
                Call Message.ShowMessage("I001", New String() {"市町村情報の登録"})

                'データグリッドセット
                Dim dtCity As DataTable = db.GetDataSetForResource(gAsmName & ".City", "SEL_CityInfoList", New String() {gOfficeNo}).Tables(0)
                ' The grid is reloaded from the database instead of having a row added, so it
                ' shows exactly what SEL_CityInfoList returns for this office.
                dgvCityList.DataSource = dtCity
                dgvCityList.ClearSelection()

                ' 初期処理
                Call Init()
            Else
                ' A count other than "0" means this office already has the city, so nothing is
                ' inserted.
                Call Message.ShowMessage("E006", New String() {"選択されている市町村情報"})

                Exit Sub

            End If

        Catch ex As Exception
            ' エラーが発生した時にロールバック
            If boolTrans = True Then
                ' ロールバック
                db.Rollback()
            End If
            ' 例外が発生した時の処理
            Dim objLog = New LogTextFile("_CSCT")
            objLog.WriteLine(vbNewLine + "エラー発生日時：" + Now.ToString + vbNewLine + "エラー発生関数：" + MethodBase.GetCurrentMethod.Name + _
                        vbNewLine + "エラー内容：" + ex.ToString() + vbNewLine)
            objLog.Close()
            objLog = Nothing
            Call Message.ShowMessage("E900", Nothing)

        Finally
            If Not IsNothing(db) Then
                If db.IsConnect Then
                    db.DisConnect()
                End If
                db = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' 市町村情報削除ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        Dim db As AccessAccdb = Nothing

        Dim boolTrans As Boolean

        Try
            ' ボタン処理中の場合、処理を抜ける
            If gBtnProcessing = True Then
                Exit Sub
            End If

            ' ボタン処理中フラグ設定
            gBtnProcessing = True

            ' Set by the first checked row; the loop stops there because one checked row is enough
            ' to continue.
            Dim chkFlg As Boolean = False

            Dim dt As DataTable
            ' チェックボックスチェック
            For i = 0 To dgvCityList.Rows.Count - 1
                If dgvCityList.Rows(i).Cells("CHECK").Value = True Then
                    chkFlg = True
                    Exit For
                End If
            Next

            ' 必須チェック
            If chkFlg = False OrElse dgvCityList.Rows.Count = 0 Then
                Call Message.ShowMessage("E002", New String() {"削除する市町村情報"})
                Exit Sub
            End If

            db = New AccessAccdb(gExePath + "\Data\" + "CSCTDATA.accdb")
            db.Connect()

            ' 市町村情報が削除対象に登録されていないか確認
            For ii As Integer = 0 To dgvCityList.Rows.Count - 1
                ' Every checked row is checked before any delete runs, so a single city still used
                ' by recipient data blocks the whole batch and the database is left unchanged.
                If dgvCityList.Rows(ii).Cells("CHECK").Value = True Then
                    ' 依存関係チェック
                    If db.GetDataSetForResource(gAsmName & ".Jyukyusya", "SEL_JksyInfoListSearch", New String() {gOfficeNo, dgvCityList.Rows(ii).Cells("SYOKISAI_CITY_NO").Value.ToString, ""}).Tables(0).Rows.Count <> 0 Then
                        ' E014 is given both names, the city and the recipient data that still
                        ' refers to it.
                        Call Message.ShowMessage("E014", New String() {"市町村", "受給者管理情報"})
                        Exit Sub
                    End If
                End If
            Next

            ' 確認メッセージ
            If Message.ShowMessage("Q001", New String() {"選択されている市町村情報を削除"}) = DialogResult.Cancel Then
                Exit Sub
            End If

            ' トランザクション開始
            db.TransStart()
            ' From here until Commit, an exception in any delete rolls back all of the deletes in
            ' this batch.
            boolTrans = True
            ' 市町村情報が削除対象に登録されていないとき
            For ii As Integer = 0 To dgvCityList.Rows.Count - 1
                If dgvCityList.Rows(ii).Cells("CHECK").Value = True Then
                    ' Each city is deleted by office number plus its own SYOKISAI_CITY_NO, so the
                    ' same city registered under another office is untouched.
                    db.ExecuteSqlForResource(gAsmName & ".City", "DEL_CityInfo", New String() {gOfficeNo, dgvCityList.Rows(ii).Cells("SYOKISAI_CITY_NO").Value.ToString})
                End If

            Next
            ' トランザクション終了
            db.Commit()
            ' Cleared before the message and the reload so that errors after Commit do not attempt
            ' a rollback.
            boolTrans = False
            Call Message.ShowMessage("I001", New String() {"市町村情報の削除"})

            'データグリッドセット
            dt = db.GetDataSetForResource(gAsmName & ".City", "SEL_CityInfoList", New String() {gOfficeNo}).Tables(0)
            dgvCityList.DataSource = dt
            dgvCityList.ClearSelection()


        Catch ex As Exception
            ' エラーが発生した時にロールバック
            If boolTrans = True Then
                ' ロールバック
                db.Rollback()
            End If
            ' 例外が発生した時の処理
            Dim objLog = New LogTextFile("_CSCT")
            objLog.WriteLine(vbNewLine + "エラー発生日時：" + Now.ToString + vbNewLine + "エラー発生関数：" + MethodBase.GetCurrentMethod.Name + _
                        vbNewLine + "エラー内容：" + ex.ToString() + vbNewLine)
            objLog.Close()
            objLog = Nothing
            Call Message.ShowMessage("E900", Nothing)
        Finally
            If Not IsNothing(db) Then
                If db.IsConnect Then
                    db.DisConnect()
                End If
                db = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 市町村情報管理画面「閉じる」ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' No connection is opened here, so the handler has no Finally.
        Try
            ' ボタン処理中の場合、処理を抜ける
            If gBtnProcessing = True Then
                ' Setting the flag before Close stops a second queued click from closing the form
                ' again.
                Exit Sub
            End If

            ' ボタン処理中フラグ設定
            gBtnProcessing = True

            ' 画面を閉じる
            Me.Close()

        Catch ex As Exception
            ' 例外が発生した時の処理
            Dim objLog = New LogTextFile("_CSCT")
            objLog.WriteLine(vbNewLine + "エラー発生日時：" + Now.ToString + vbNewLine + "エラー発生関数：" + MethodBase.GetCurrentMethod.Name + _
                        vbNewLine + "エラー内容：" + ex.ToString() + vbNewLine)
            objLog.Close()
            objLog = Nothing
            Call Message.ShowMessage("E900", Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' 証記載者市町村番号変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSyokisaiCityNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSyokisaiCityNo.SelectedIndexChanged
        Dim db As AccessAccdb = Nothing

        Try
            db = New AccessAccdb(gExePath + "\Data\" + "CSCTDATA.accdb")
            db.Connect()

            ' Changes to index -1 (from Init, Load or binding) fall through without a lookup.
            If cmbSyokisaiCityNo.SelectedIndex > -1 Then
                Dim dt As DataTable = db.GetDataSetForResource(gAsmName & ".City", "SEL_CityInfo", New String() {cmbSyokisaiCityNo.SelectedValue.ToString}).Tables(0)
                ' When SEL_CityInfo returns no row, the labels keep whatever text they had before.
                If dt.Rows.Count > 0 Then
                    lblSyokisaiCityName.Text = dt.Rows(0).Item("SYOKISAI_CITY_NAME").ToString
                    lblSeireiCityNo.Text = dt.Rows(0).Item("SEIREI_CITY_NO").ToString
                    lblSeireiCityName.Text = dt.Rows(0).Item("SEIREI_CITY_NAME").ToString
                End If
            End If


        Catch ex As Exception
            ' 例外が発生した時の処理
            Dim objLog = New LogTextFile("_CSCT")
            objLog.WriteLine(vbNewLine + "エラー発生日時：" + Now.ToString + vbNewLine + "エラー発生関数：" + MethodBase.GetCurrentMethod.Name + _
                        vbNewLine + "エラー内容：" + ex.ToString() + vbNewLine)
            objLog.Close()
            objLog = Nothing
            Call Message.ShowMessage("E900", Nothing)

        Finally
            If Not IsNothing(db) Then
                If db.IsConnect Then
                    db.DisConnect()
                End If
                db = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Init()

        Try
            cmbSyokisaiCityNo.SelectedIndex = -1
            ' Mono ではバインド中の選択を -1 にすると先頭行へ戻るため、もう一度 -1 にする（Windows では何もしない）
            cmbSyokisaiCityNo.SelectedIndex = -1
            ' Clearing the labels keeps them from describing a city the combo no longer shows.
            lblSyokisaiCityName.Text = String.Empty
            lblSeireiCityNo.Text = String.Empty
            lblSeireiCityName.Text = String.Empty

        Catch ex As Exception
            ' Init has no logging of its own; errors pass up to the calling handler's Catch, which
            ' logs them and shows E900.
            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' Application.Idle is a shared event; without this removal it would keep calling this closed
    ''' form's handler and keep the form alive.
    ''' </summary>
    Private Sub G040_City_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' アイドルイベント解除
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub

    Private Sub Application_Idle(sender As Object, e As EventArgs)
        ' Runs once the message queue is empty after a handler returns, so clicks queued while a
        ' button was busy are ignored and the next real click goes through. It also covers every
        ' early Exit Sub that leaves the flag set.
        gBtnProcessing = False
    End Sub
End Class
