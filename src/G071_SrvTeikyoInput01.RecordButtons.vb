' Handles the record buttons of the service-provision record form and the helpers they use.
' Register and delete build a Japanese-era year-month from the era combo and the year/month text
' boxes, convert it to a Western year-month and check the recipient certificate number. They then
' open CSCTDATA.accdb and run named SQL resources inside a transaction. Register first deletes the
' stored rows for the key (office, city, certificate number, year-month, "01") and then inserts
' one row per detail-grid line. The shared gBtnProcessing flag stops re-entry into the button
' handlers, and only Application_Idle clears it. After a successful save or delete, and on clear,
' the form is reset through SetFormInit and the key fields are emptied.
Option Compare Text

Imports ChiikiSeikyuCreateTool.Common
Imports ChiikiSeikyuCreateTool.Common.DataBase

Partial Public Class G071_SrvTeikyoInput01
    Inherits Form

    ''' <summary>
    ''' Checks the header and the detail grid, asks for confirmation, then replaces the stored
    ''' record for the key. It does this with a delete followed by one insert per grid row, in a
    ''' single transaction.
    ''' </summary>
    Private Sub btnSrvRegist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSrvRegist.Click

        Dim db As AccessAccdb = Nothing
        ' NewFlag records whether the trailing grid row was removed before checking. Every exit
        ' taken after that point uses it to put a blank row back.
        Dim NewFlag As Boolean = False

        Try

            ' Re-entry guard: this method never clears the flag. Every exit path, including
            ' validation failures, leaves it set until Application_Idle resets it.
            If gBtnProcessing Then
                Exit Sub
            End If

            gBtnProcessing = True


            '提供年月がない、または受給者証番号がない場合、処理終了
            If cmbSrvTeikyoYM_E.SelectedValue.ToString = "0" OrElse
               String.IsNullOrWhiteSpace(txtSrvTeikyoYM_Y.Text) OrElse
               String.IsNullOrWhiteSpace(txtSrvTeikyoYM_M.Text) Then
                Message.ShowMessage("E003", {"提供年月"})
                Exit Sub
            End If
            Dim strSeirekiSrvTeikyoYM As String
            ' The era combo value is joined with the two-digit year and month. For example, year
            ' "5" and month "3" give the era value followed by "05年03月", which is the "ggyy年MM月"
            ' layout that CheckWareki and WarekiToSeireki expect.
            Dim strSrvTeikyoYM As String = cmbSrvTeikyoYM_E.SelectedValue.ToString() & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"

            If CheckWareki(strSrvTeikyoYM, "ggyy年MM月") Then
                strSeirekiSrvTeikyoYM = WarekiToSeireki(strSrvTeikyoYM, "ggyy年MM月")
            Else
                Message.ShowMessage("E007", {"提供年月"})
                Exit Sub
            End If

            If String.IsNullOrWhiteSpace(txtJksyNo.Text) Then
                Message.ShowMessage("E003", {"受給者証番号"})
                Exit Sub
            Else
                'IsLength関数でチェック
                If Not (IsLength(txtJksyNo.Text, 10) AndAlso
                     IsHalfAlphaNumber(txtJksyNo.Text)) Then
                    Message.ShowMessage("E005", {"受給者証番号", "半角英数字10桁"})
                    Exit Sub
                End If
            End If

            ' At least one detail row is required before the required-cell check runs.
            If dgvMeisai.Rows.Count <= 0 Then
                Message.ShowMessage("E003", {"明細は１行以上"})
                Exit Sub
            End If

            'サービス提供実績記録表入力チェック-----------------------------------------------
            NewFlag = False

            ' With two or more rows, the last row is dropped before checking and saving, so it is
            ' never validated or inserted. With exactly one row, that row is kept and checked.
            If dgvMeisai.Rows.Count >= 2 Then
                dgvMeisai.Rows.RemoveAt(dgvMeisai.Rows.Count - 1)
                NewFlag = True
            End If
            '明細行をチェック（必須項目で未入力項目があれば確定段階で未入力エラー）
            For MeisaiRow1 As Integer = 0 To dgvMeisai.Rows.Count - 1

                'DGV、必須（通所介護、第三者評価費（市町村独自サービス）の時の以外）
                For j As Integer = 0 To dgvMeisai.Columns.Count - 1
                    ' Required columns are index 1, indexes 6 to 9, and index 11 only when gCityNo
                    ' is "271007". Each checked cell is reset to white first, so highlights from
                    ' an earlier attempt disappear.
                    If j = 1 OrElse ((j >= 6 AndAlso j <= 9) OrElse (gCityNo = "271007" AndAlso j = 11)) Then

                        Me.dgvMeisai.Rows(MeisaiRow1).Cells(j).Style.BackColor = Color.White

                        ' Checking stops at the first empty required cell, so only that one cell
                        ' is coloured and a single error box is shown.
                        If String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(MeisaiRow1).Cells(j).Value) Then
                            Me.dgvMeisai.Rows(MeisaiRow1).Cells(j).Style.BackColor = Color.LightCoral
                            MessageBox.Show("明細の入力内容にエラーがあります。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            ' Puts back the blank row removed earlier, so the grid looks as it did
                            ' before the click.
                            If NewFlag Then
                                '新規扱いの場合、空行の削除は行わないので、エラー移動先の空行を追加
                                Dim dc As New DataGridViewRow()
                                dgvMeisai.Rows.Add(dc)
                                ' The row number shown is the new row count, so a grid of 3 rows
                                ' gets "3" in its new last row.
                                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").Value = dgvMeisai.Rows.Count.ToString()
                                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").ReadOnly = True

                                If String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV").Value) Then
                                    ' The combo is filled only when the direct caller of this
                                    ' method is not named btnRowPast_Click. Passing "" to
                                    ' SetCmbSeikyuSrv clears the cell and its list and returns
                                    ' without querying.
                                    If Not New StackFrame(1, False).GetMethod.Name = "btnRowPast_Click" Then

                                        Call Me.SetCmbSeikyuSrv(Me.dgvMeisai.Rows.Count - 1, "")
                                    End If
                                End If

                                If gCityNo = "271007" Then
                                    If String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("OSAKA_GO_OUT_PURPOSE").Value) Then

                                        Call Me.SetCmbOsakaGoOutPurpose(Me.dgvMeisai.Rows.Count - 1)
                                    End If
                                End If

                            End If


                            Exit Sub

                        End If

                    End If
                Next
            Next


            ' The connection is opened before the confirmation prompt. On Cancel, the Finally
            ' block still disconnects it.
            db = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            db.Connect()

            '更新確認メッセージ
            Select Case Message.ShowMessage("Q001", {"入力されているサービス提供実績記録票情報を登録"})
                ' Only Cancel stops the save, and it restores the removed blank row the same way
                ' as the validation path. Any other dialog result goes on to write.
                Case Windows.Forms.DialogResult.Cancel
                    If NewFlag Then
                        '新規扱いの場合、空行の削除は行わないので、エラー移動先の空行を追加
                        Dim dc As New DataGridViewRow()
                        dgvMeisai.Rows.Add(dc)
                        dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").Value = dgvMeisai.Rows.Count.ToString()
                        dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").ReadOnly = True

                        If String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV").Value) Then
                            If Not New StackFrame(1, False).GetMethod.Name = "btnRowPast_Click" Then

                                Call Me.SetCmbSeikyuSrv(Me.dgvMeisai.Rows.Count - 1, "")
                            End If
                        End If

                        If gCityNo = "271007" Then
                            If String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("OSAKA_GO_OUT_PURPOSE").Value) Then

                                Call Me.SetCmbOsakaGoOutPurpose(Me.dgvMeisai.Rows.Count - 1)
                            End If
                        End If

                    End If

                    Exit Sub
            End Select


            ' The delete and all inserts share this transaction, so the record for the key is
            ' replaced as a whole by Commit.
            db.TransStart()

            'DB更新処理を行う（既存データを削除してから登録する）
            db.ExecuteSqlForResource(gAsmName & ".SrvTeikyoInput", "DEL_SrvTeikyoJissekiRec", {gOfficeNo, pSyokisaiCityNo, txtJksyNo.Text, strSeirekiSrvTeikyoYM, "01"})

            '月表示明細（dgv）の内容をDBへ追加
            For MeisaiRow As Integer = 0 To dgvMeisai.Rows.Count - 1

                '時間数
                Dim StrSanteiTimeNum As String = CStr(CDbl(CDec(dgvMeisai.Rows(MeisaiRow).Cells("SANTEI_TIME_NUM").Value) * 100)).PadLeft(4, "0"c)

                '提供サービスコード
                Dim StrSRVCD As String = dgvMeisai.Rows(MeisaiRow).Cells("SEIKYU_SRV").Value.ToString

                '実利用時間数は、コロン(:)を取り除いてデータを登録する
                Dim StrJituRiyoTime As String = dgvMeisai.Rows(MeisaiRow).Cells("JITSURIYO_TIME").Value.ToString.Replace(":", "")

                '算定外時間数は、コロン(:)を取り除いてデータを登録する
                Dim StrSanteigaiTime As String = dgvMeisai.Rows(MeisaiRow).Cells("SANTEIGAI_TIME").Value.ToString.Replace(":", "")

                ' The service code and three times are packed into one pipe-separated field. For
                ' example, code C with use time "01:30", 1.5 hours and non-counted time "00:00"
                ' gives "C|0130|0150|0000".
                Dim strTeikyoInfoSITE As String = StrSRVCD & "|" & StrJituRiyoTime & "|" & StrSanteiTimeNum & "|" & StrSanteigaiTime

                '決定サービスコード取得
                Dim StrKetteiSRVCD As String = db.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_KetteiSRVCD", {gOfficeNo, pSyokisaiCityNo, "01", StrSRVCD, strSeirekiSrvTeikyoYM}).Tables(0).Rows(0).Item("KETTEI_SRV_CD").ToString

                '翌日初時チェックボックス
                Dim strNextDay As String = String.Empty
                ' An unset checkbox value converts to False through CBool and is stored as "0". A
                ' checked box is stored as "1".
                If Not CBool(dgvMeisai.Rows(MeisaiRow).Cells("NEXT_DAY").Value) Then
                    strNextDay = "0"
                ElseIf CBool(dgvMeisai.Rows(MeisaiRow).Cells("NEXT_DAY").Value) Then
                    strNextDay = "1"
                End If

                'おおさか版 外出内容と目的
                Dim strGO_OUT As String = String.Empty
                ' For city "271007", purpose and destination are joined with a full-width bar,
                ' unlike the ASCII pipe used in the time field. A purpose "P" with no destination
                ' gives "P｜", and both empty gives "".
                If gCityNo = "271007" Then
                    '外出内容,目的
                    Dim strGoOutDist As String = String.Empty
                    Dim strGoOutPurpose As String = String.Empty
                    If Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(MeisaiRow).Cells("OSAKA_GO_OUT_PURPOSE").Value) Then
                        strGoOutPurpose = Me.dgvMeisai.Rows(MeisaiRow).Cells("OSAKA_GO_OUT_PURPOSE").Value.ToString
                    End If
                    If Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(MeisaiRow).Cells("OSAKA_GO_OUT_DISTINATION").Value) Then
                        strGoOutDist = Me.dgvMeisai.Rows(MeisaiRow).Cells("OSAKA_GO_OUT_DISTINATION").Value.ToString
                    End If

                    If strGoOutPurpose = "" AndAlso strGoOutDist = "" Then
                        strGO_OUT = ""
                    Else
                        strGO_OUT = strGoOutPurpose & "｜" & strGoOutDist
                    End If

                Else
                    ' Other cities store the single GO_OUT cell as entered, or "" when it is
                    ' blank.
                    If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(MeisaiRow).Cells("GO_OUT").Value) Then
                        strGO_OUT = dgvMeisai.Rows(MeisaiRow).Cells("GO_OUT").Value.ToString
                    End If
                End If

                '市町村独自特定事業所加算対象事業所名
                Dim strSrvTeikyoName As String = String.Empty
                If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(MeisaiRow).Cells("SRVTEIKYO_NAME").Value) Then
                    strSrvTeikyoName = dgvMeisai.Rows(MeisaiRow).Cells("SRVTEIKYO_NAME").Value.ToString
                End If

                ' The insert takes year-month first, unlike the delete, which puts it fourth. The
                ' five blank strings and the trailing "1" are fixed values passed for every row.
                db.ExecuteSqlForResource(gAsmName & ".SrvTeikyoInput", "INS_SrvTeikyoJissekiRec", {strSeirekiSrvTeikyoYM, pSyokisaiCityNo, gOfficeNo, txtJksyNo.Text, "01", CStr(dgvMeisai.Rows(MeisaiRow).Cells("SRVMEISAINO").Value), CStr(dgvMeisai.Rows(MeisaiRow).Cells("DAY").Value), StrKetteiSRVCD, CStr(dgvMeisai.Rows(MeisaiRow).Cells("SRV_STA_TIME").Value), CStr(dgvMeisai.Rows(MeisaiRow).Cells("SRV_END_TIME").Value), strNextDay, strTeikyoInfoSITE, "", "", "", "", "", strGO_OUT, strSrvTeikyoName, "1"})

            Next


            db.Commit()

            Message.ShowMessage("I001", {"サービス提供実績記録票情報の登録"})

            ' After SetFormInit, the year-month is read again from the controls, so pSrvTeikyoYM
            ' reflects whatever values SetFormInit leaves in them.
            Call SetFormInit()

            'サービス提供実績記録票の新規情報を初期表示するために提供年月を設定する
            strSrvTeikyoYM = cmbSrvTeikyoYM_E.SelectedValue.ToString() & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
            pSrvTeikyoYM = WarekiToSeireki(strSrvTeikyoYM, "ggyy年MM月")

            ' Clearing the keys and setting Syokaiflg follows the same sequence as the clear and
            ' delete buttons. Keep the three in step when changing one.
            pSyokisaiCityNo = ""
            pJksyNo = ""
            gCityNo = ""
            Editflg = False
            Syokaiflg = True
            Exit Sub

        Catch ex As Exception
            ' Errors are appended to the "_CSCT" log with the time, method name and full exception
            ' text, and then the generic E900 message is shown.
            With New Log.LogTextFile("_CSCT")
                .WriteLine(vbCrLf &
                           "エラー発生日時：" & Now.ToString() & vbCrLf &
                           "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf &
                           "エラー内容：" & ex.ToString() & vbCrLf)
                .Close()
            End With

            Call Message.ShowMessage("E900", Nothing)

            ' Restores the blank trailing row on any failure after it was removed, including
            ' database errors.
            If NewFlag Then
                '新規扱いの場合、空行の削除は行わないので、エラー移動先の空行を追加
                Dim dc As New DataGridViewRow()
                dgvMeisai.Rows.Add(dc)
                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").Value = dgvMeisai.Rows.Count.ToString()
                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").ReadOnly = True

                If String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV").Value) Then
                    If Not New StackFrame(1, False).GetMethod.Name = "btnRowPast_Click" Then

                        Call Me.SetCmbSeikyuSrv(Me.dgvMeisai.Rows.Count - 1, "")
                    End If
                End If

                If gCityNo = "271007" Then
                    If String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("OSAKA_GO_OUT_PURPOSE").Value) Then

                        Call Me.SetCmbOsakaGoOutPurpose(Me.dgvMeisai.Rows.Count - 1)
                    End If
                End If

            End If

            Exit Sub
        Finally

            ' Disconnects whichever path was taken, as long as the connection object was created.
            If Not IsNothing(db) Then
                If db.IsConnect Then
                    db.DisConnect()
                End If
                db = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Resets the form to a new empty record for the current year-month without touching the
    ''' database. Unlike the other buttons, it does not check or set gBtnProcessing.
    ''' </summary>
    Private Sub btnSrvClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSrvClear.Click

        Try
            '提供年月関連変数初期化
            Call SetFormInit()
            'サービス提供実績記録票の新規情報を初期表示するために提供年月を設定する
            Dim SrvTeikyoYM As String = cmbSrvTeikyoYM_E.SelectedValue.ToString() & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
            pSrvTeikyoYM = WarekiToSeireki(SrvTeikyoYM, "ggyy年MM月")

            pSyokisaiCityNo = ""
            pJksyNo = ""
            gCityNo = ""
            Editflg = False
            Syokaiflg = True

        Catch ex As Exception
            With New Log.LogTextFile("_CSCT")
                .WriteLine(vbCrLf &
                           "エラー発生日時：" & Now.ToString() & vbCrLf &
                           "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf &
                           "エラー内容：" & ex.ToString() & vbCrLf)
                .Close()
            End With

            Call Message.ShowMessage("E900", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the stored record for the key after confirmation. It does not look at the detail
    ''' grid.
    ''' </summary>
    Private Sub btnSrvDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSrvDelete.Click

        Dim db As AccessAccdb = Nothing

        Try

            If gBtnProcessing Then
                Exit Sub
            End If

            gBtnProcessing = True

            '提供年月がない、または受給者証番号がない場合、処理終了
            If String.IsNullOrWhiteSpace(txtSrvTeikyoYM_Y.Text) OrElse
               String.IsNullOrWhiteSpace(txtSrvTeikyoYM_M.Text) Then
                Message.ShowMessage("E003", {"提供年月"})
                Exit Sub
            End If
            If String.IsNullOrWhiteSpace(txtJksyNo.Text) Then
                Message.ShowMessage("E003", {"受給者証番号"})
                Exit Sub
            End If

            Dim strSeirekiSrvTeikyoYM As String
            Dim strSrvTeikyoYM As String = cmbSrvTeikyoYM_E.SelectedValue.ToString() & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"

            If CheckWareki(strSrvTeikyoYM, "ggyy年MM月") Then
                strSeirekiSrvTeikyoYM = WarekiToSeireki(strSrvTeikyoYM, "ggyy年MM月")
            Else
                Message.ShowMessage("E007", {"提供年月"})
                Exit Sub
            End If

            If Not (IsLength(txtJksyNo.Text, 10) AndAlso
                    IsHalfAlphaNumber(txtJksyNo.Text)) Then
                Message.ShowMessage("E005", {"受給者証番号", "半角英数字10桁"})
                Exit Sub
            End If

            db = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            db.Connect()

            '削除確認メッセージ
            Select Case Message.ShowMessage("Q001", {"入力されているサービス提供実績記録票情報を削除"})
                Case Windows.Forms.DialogResult.Cancel
                    Exit Sub
            End Select

            db.TransStart()
            'DB更新処理を行う

            db.ExecuteSqlForResource(gAsmName & ".SrvTeikyoInput", "DEL_SrvTeikyoJissekiRec", {gOfficeNo, pSyokisaiCityNo, txtJksyNo.Text, strSeirekiSrvTeikyoYM, "01"})

            db.Commit()

            Message.ShowMessage("I001", {"サービス提供実績記録票情報の削除"})

            Call SetFormInit()


            'サービス提供実績記録票の新規情報を初期表示するために提供年月を設定する
            Dim SrvTeikyoYM As String = cmbSrvTeikyoYM_E.SelectedValue.ToString() & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
            pSrvTeikyoYM = WarekiToSeireki(SrvTeikyoYM, "ggyy年MM月")

            pSyokisaiCityNo = ""
            pJksyNo = ""
            gCityNo = ""
            Editflg = False
            Syokaiflg = True

            Exit Sub

        Catch ex As Exception
            With New Log.LogTextFile("_CSCT")
                .WriteLine(vbCrLf &
                           "エラー発生日時：" & Now.ToString() & vbCrLf &
                           "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf &
                           "エラー内容：" & ex.ToString() & vbCrLf)
                .Close()
            End With

            Call Message.ShowMessage("E900", Nothing)
            Exit Sub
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
    ''' Asks before discarding edits when Editflg is set, then closes the form and clears the shared
    ''' key values.
    ''' </summary>
    Private Sub btnSrvClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSrvClose.Click

        Try
            If gBtnProcessing Then
                Exit Sub
            End If

            gBtnProcessing = True

            '編集中フラグがTrueならば、確認メッセージを表示
            If Editflg Then
                Select Case Message.ShowMessage("Q002", {"編集中の情報が存在します。"})
                    Case Windows.Forms.DialogResult.Cancel
                        Exit Sub
                End Select
            End If


            ' Close は先に呼ぶ（Mono は閉じるときに全入力欄の Validating を起こすため、キーを消してからだと
            ' 受給者証番号が変わったと見なされ E009 で閉じられない）。キーはそのあと消す。
            Me.Close()
            pSyokisaiCityNo = ""
            pJksyNo = ""
            ' Only the close button also clears pSrvTeikyoYM. Register, clear and delete set it to
            ' the current year-month instead.
            pSrvTeikyoYM = ""
            gCityNo = ""

        Catch ex As Exception
            With New Log.LogTextFile("_CSCT")
                .WriteLine(vbCrLf &
                           "エラー発生日時：" & Now.ToString() & vbCrLf &
                           "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf &
                           "エラー内容：" & ex.ToString() & vbCrLf)
                .Close()
            End With

            Call Message.ShowMessage("E900", Nothing)
        End Try

    End Sub

    '画面更新時、キーの内容以外をクリアする
    Private Sub ClearNotKeyValue()
        Try

            '受給者氏名
            lblSrvJksyName.Text = String.Empty

            '受給者自動生成情報
            lblSrvJidoName.Text = String.Empty

            '所属市町村
            lblSrvCityName.Text = String.Empty

            '利用可能額（区分支給限度額）
            lblSrvRiyoFtnMaxGaku.Text = String.Empty

            '契約情報
            '項目１：支給決定サービスコード
            '項目２：支給決定事業所番号
            '項目３：サービス種類名称（上限額管理している種類の名称）
            '項目４：支給量（上限管理している種類の支給量）
            '項目５：算定外（上限管理している種類の算定外）
            '項目６：予定事業所

            '契約情報
            '項目１：支給決定サービスコード
            '項目２：支給決定事業所番号
            '項目３：サービス種類名称（上限額管理している種類の名称）
            '項目４：支給量（上限管理している種類の支給量）
            '項目５：算定外（上限管理している種類の算定外）
            '項目６：予定事業所

            '契約情報
            If dgvKeiyaku.Rows.Count > 0 Then
                ' DirectCast needs the contract grid's DataSource to be a DataTable. Clearing that
                ' table empties the grid while keeping its binding.
                DirectCast(dgvKeiyaku.DataSource, DataTable).Clear()
            End If

            '月表示明細(dgvMeisai) クリア
            If dgvMeisai.Rows.Count > 0 Then
                ' The detail grid may hold unbound rows, for example after rows are added through
                ' Rows.Add, so both the bound and unbound cases are handled.
                If dgvMeisai.DataSource IsNot Nothing Then
                    DirectCast(dgvMeisai.DataSource, DataTable).Clear()
                Else
                    dgvMeisai.Rows.Clear()
                End If
            End If

            '月集計単位表示(dgvTotal) クリア
            If dgvTotal.Rows.Count > 0 Then
                DirectCast(dgvTotal.DataSource, DataTable).Clear()
            End If

            ' After the data is cleared, the detail column layout is switched with an all-zero
            ' pattern and input is set to the not-allowed state.
            SwitchMaisaiColumns("000000")

            SetInputNG()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the header for a given city, certificate number and Western year-month. It fills the
    ''' era/year/month inputs, the recipient labels and the contract grid from two queries.
    ''' </summary>
    Private Sub SetSrvJksyInfo(SyokisaiCityNo As String,
                                      JksyNo As String,
                                      SrvTeikyoYM As String)

        Dim db As AccessAccdb = Nothing

        Try

            Dim strSeirekiSrvTeikyoYM As String = ComModule.SeirekiToWareki(SrvTeikyoYM, "yyyyMM")

            ' The converted string is sliced by position: characters 0-1 select the era, 2-3 are
            ' the year and 5-6 are the month. Leading zeros are trimmed, so "05" shows as "5".
            cmbSrvTeikyoYM_E.SelectedValue = strSeirekiSrvTeikyoYM.Substring(0, 2)
            txtSrvTeikyoYM_Y.Text = strSeirekiSrvTeikyoYM.Substring(2, 2).TrimStart("0"c)
            txtSrvTeikyoYM_M.Text = strSeirekiSrvTeikyoYM.Substring(5, 2).TrimStart("0"c)

            'DB接続オブジェクト
            db = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            db.Connect()

            'サービス提供実績記録票DBを抽出するSQLを設定
            Dim SrvTeikyoInfo As String() = {gOfficeNo, SyokisaiCityNo, JksyNo, SrvTeikyoYM, "01"}

            'SQL実行（データセット作成）
            Dim SrvTeikyoInfoDataTable As DataTable = db.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_JksyInfo", SrvTeikyoInfo).Tables(0)

            '受給者証番号
            txtJksyNo.Text = JksyNo

            '受給者氏名
            lblSrvJksyName.Text = SrvTeikyoInfoDataTable.Rows(0).Item("JKSY_NAME").ToString

            '受給者自動生成情報
            lblSrvJidoName.Text = SrvTeikyoInfoDataTable.Rows(0).Item("JIDO_NAME").ToString


            '所属市町村
            lblSrvCityName.Text = SrvTeikyoInfoDataTable.Rows(0).Item("SYOKISAI_CITY_NAME").ToString

            '利用可能額（区分支給限度額）
            If String.IsNullOrWhiteSpace(SrvTeikyoInfoDataTable.Rows(0).Item("RIYOFTN_MAXGAKU").ToString) Then
                lblSrvRiyoFtnMaxGaku.Text = ""
            Else
                ' The limit is shown with thousands separators and a yen suffix. For example,
                ' 123456 shows as "123,456 円". A blank value shows nothing.
                lblSrvRiyoFtnMaxGaku.Text = Integer.Parse(SrvTeikyoInfoDataTable.Rows(0).Item("RIYOFTN_MAXGAKU").ToString).ToString("#,##0 円")
            End If

            '契約情報
            '　・支給決定されている事業所の情報となります。
            '　・地域生活支援事業（モデル版・おおさか版）のみ表示対象となります。
            '項目１：支給決定サービスコード
            '項目２：支給決定事業所番号
            '項目３：サービス種類名称（上限額管理している種類の名称）
            '項目４：支給量（上限管理している種類の支給量）
            '項目５：算定外（上限管理している種類の算定外）
            '項目６：予定事業所

            Dim KeiyakuInfoDataTable As DataTable = db.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_JksyInfoKeiyaku", SrvTeikyoInfo).Tables(0)
            ' The contract grid is rebound to the new table each time. ClearSelection then removes
            ' the default first-row highlight.
            dgvKeiyaku.DataSource = KeiyakuInfoDataTable

            dgvKeiyaku.ClearSelection()

        Catch ex As Exception
            Throw ex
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
    ''' Runs when the message loop goes idle and re-enables the button handlers that set
    ''' gBtnProcessing.
    ''' </summary>
    Private Sub Application_Idle(sender As Object, e As EventArgs)

        gBtnProcessing = False

    End Sub

    Private Sub G071_SrvTeikyoInput01_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' アイドルイベント解除
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub

    ''' <summary>
    ''' Fills the billing-code combo cell of one detail row from a query keyed by the form-level
    ''' values pSyokisaiCityNo, pSrvTeikyoYM and pJksyNo. It also returns the number of choices
    ''' through SeikyuSrvCount.
    ''' </summary>
    Private Sub SetCmbSeikyuSrv(RowNo As Integer, TempSanteiNum As String, Optional ByRef SeikyuSrvCount As Integer = 0)
        '****************************************************************************************
        ' 機能：前月（契約量）から請求用サービスコードコンボを設定
        '       算定対象時間 *100のサービス提供時間(適当)を指定
        '       取得したTableのコンボSelectedIndexを0にしてセットされているリストを画面に反映
        '       DataGridViewComboBoxColumnに同じ名前のkey付きの項目があるとエラーになるみたい
        '       適当な名前をつけたDataColumn(key="0")を持つTableをコンボにBindingしていたが
        '       上記の問題で２０１９／２／２０限定でDisplayMember="TEXT_M" ValueMember="VALUE_M"に変更
        '戻り値：なし
        '****************************************************************************************
        Dim db As AccessAccdb = Nothing

        Try

            Dim SetSrvTime As String = ""

            Dim dtSeikyuSrv As New DataTable

            '月表示明細ヘッダー（DataGridView）指定行について
            '請求用サービスコード（ComboBox)に内容を設定
            Dim cboColumn1 As DataGridViewComboBoxCell = dgvMeisai.Rows(RowNo).Cells("SEIKYU_SRV")
            ' The cell value and its list are always emptied first. An empty TempSanteiNum
            ' therefore leaves a cleared combo, which the blank-row restore in register relies on.
            dgvMeisai.Rows(RowNo).Cells("SEIKYU_SRV").Value = ""
            '2019／2／20現在だと、重複処理（処理自体は必要）
            cboColumn1.DataSource = Nothing
            cboColumn1.Items.Clear()

            '算定時間数の指定があれば算定対象時間を*100してサービス提供体質に再設定
            If Not String.IsNullOrWhiteSpace(TempSanteiNum) Then
                ' The hours are scaled to hundredths with no padding. For example, "1.5" becomes
                ' "150".
                SetSrvTime = Format(Decimal.Parse(TempSanteiNum) * 100, "0")
            Else
                ' When this early return is taken, SeikyuSrvCount is left as the caller passed it.
                Exit Sub
            End If

            db = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            db.Connect()

            dtSeikyuSrv = db.GetDataSetForResource(gAsmName & ".TaniCnt", "SEL_SeikyuSrvList", {gOfficeNo, pSyokisaiCityNo, "01",
                                                                                                pSrvTeikyoYM,
                                                                                               SetSrvTime, pJksyNo}).Tables(0)

            'ComboBoxにDataTableデータをセット
            cboColumn1.DataSource = dtSeikyuSrv
            cboColumn1.DisplayMember = "TEXT_M"
            cboColumn1.ValueMember = "VALUE_M"

            SeikyuSrvCount = dtSeikyuSrv.Rows.Count

            '請求用サービスコードリストが取得できた場合は、リスト内の先頭をセットする
            If Not SeikyuSrvCount <= 0 Then
                ' The first list entry is preselected, using the second column of its row as the
                ' value.
                cboColumn1.Value = cboColumn1.Items(0).Row.ItemArray(1)
                cboColumn1.DropDownWidth = 370
            End If

        Catch ex As Exception
            Throw ex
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
    ''' Normalises typed time text to "HH:MM" by position only; it does not check the range of the
    ''' numbers.
    ''' </summary>
    Public Function Create_TimeFormat(BeforeTime As String) As String
        '******************************************************************
        '機能：入力された時間を、柔軟に解釈し、00:00形式に整形する関数
        '　　１００：００・・・１時００分
        '　　０１:    ・・・１時間（分の入力がない場合、「00」が入る）
        ' 　０１      ・・・１時間（分の入力がない場合、「00」が入る)
        '　　  :３０  ・・・０時３０分（時間の入力がない場合、「00」が入る）
        '　  3        ・・・０時３分
        '　        30・・・０時３０分
        '  １０:３０。・・・１０時３０分
        '戻り値：入力された時間を、柔軟に解釈し、00:00形式に整形した時間
        '******************************************************************

        Try

            Create_TimeFormat = ""
            Dim Setjikan As String = ""

            '「:」コロンが入っている場合
            If BeforeTime.IndexOf(":") >= 0 Then
                Dim Setjikan1, Setjikan2 As String
                Dim iJikan1Len As Integer = InStr(BeforeTime, ":") - 1
                Dim iJikan2Len As Integer = BeforeTime.Length - InStr(BeforeTime, ":")
                ' A bare ":" becomes "00:00". Otherwise the part before the colon is left-padded
                ' and the part after is right-padded. So ":3" gives "00:30", "1:" gives "01:00",
                ' and "123:4" gives "123:40" because nothing is cut short.
                If iJikan1Len = 0 And iJikan2Len = 0 Then
                    Setjikan1 = "00"
                    Setjikan2 = "00"
                Else
                    Dim tmpJikan1 As String = Strings.Left(BeforeTime, iJikan1Len)
                    Dim tmpJikan2 As String = Strings.Right(BeforeTime, iJikan2Len)
                    Setjikan1 = tmpJikan1.PadLeft(2, "0"c)
                    Setjikan2 = tmpJikan2.PadRight(2, "0"c)
                End If
                Setjikan = Setjikan1 & ":" & Setjikan2

                '「:」コロンが入っていない場合
            ElseIf BeforeTime.IndexOf(":") = -1 Then
                ' Without a colon, the digits are padded on the right to four and split after two.
                ' So "3" gives "03:00", "30" gives "30:00", "130" gives "13:00" and "1030" gives
                ' "10:30". An empty input, or one of five or more characters, returns "".
                Select Case BeforeTime.Length
                    Case 1
                        Setjikan = "0" & BeforeTime & "00"
                    Case 2
                        Setjikan = BeforeTime & "00"
                    Case 3
                        Setjikan = BeforeTime & "0"
                    Case 4
                        Setjikan = BeforeTime
                    Case Else
                        Setjikan = ""
                End Select
                If Setjikan <> "" Then
                    Setjikan = Setjikan.Insert(2, ":")
                End If

            Else
                Setjikan = ""
            End If

            Create_TimeFormat = Setjikan


        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Returns the length of time between two "HH:MM" times as "HH:MM", adding a day to the end
    ''' time when NextDayFlag is set. It returns "" when the end is before the start.
    ''' </summary>
    Public Function Calc_Time(StartTime As String, EndTime As String, NextDayFlag As Boolean) As String

        Try
            Dim StartTimeSpan As System.TimeSpan
            Dim EndTimeSpan As System.TimeSpan
            Dim wTimeSpan As System.TimeSpan
            Dim wTime As String

            Dim wNextDay As Integer

            If NextDayFlag = True Then
                wNextDay = 1
            Else
                wNextDay = 0
            End If

            '開始時間を時間の型にする
            Dim StrInt As Integer = Integer.Parse(Strings.Left(StartTime, InStr(StartTime, ":") - 1))
            ' The minute part is taken as many characters from the right as the hour part has.
            ' This assumes equal-width parts, as in "09:30", where Right(2) gives "30".
            Dim StarMinInt As Integer = Integer.Parse(Strings.Right(StartTime, InStr(StartTime, ":") - 1))

            '終了時間を時間の型にする
            Dim EndInt As Integer = Integer.Parse(Strings.Left(EndTime, InStr(EndTime, ":") - 1))
            Dim EndMinInt As Integer = Integer.Parse(Strings.Right(EndTime, InStr(EndTime, ":") - 1))

            StartTimeSpan = New System.TimeSpan(0, StrInt, StarMinInt, 0)
            EndTimeSpan = New System.TimeSpan(wNextDay, EndInt, EndMinInt, 0)

            wTimeSpan = EndTimeSpan - StartTimeSpan

            '開始時間から終了時間が経過しているか
            If wTimeSpan.TotalHours >= 0 Then
                ' Hours come from TotalHours with any fraction cut off. For example, 09:30 to
                ' 17:15 gives 7.75, then "7", then "07", and with ":45" the result is "07:45".
                ' 22:00 to 02:00 with the next-day flag gives "04:00".
                Dim wHHInt As String = wTimeSpan.TotalHours.ToString.PadLeft(2, "0"c)
                Dim wMMInt As String = wTimeSpan.ToString("\:mm")

                If wHHInt.IndexOf(".") >= 1 Then
                    wHHInt = Strings.Left(wHHInt, InStr(wHHInt, ".") - 1).ToString.PadLeft(2, "0"c)
                End If

                wTime = wHHInt + wMMInt
            Else
                '開始時間＞終了時間ならばブランクを返す
                wTime = ""
            End If

            Calc_Time = wTime

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Builds the era combo and preselects the era, year and month of the month before today, using
    ''' the Japanese calendar.
    ''' </summary>
    Private Sub TeikyoYM_Create()

        Try

            'サービス提供年月(コンボボックス)作成
            Dim dt As New DataTable

            ' The era list becomes the combo's data table. The loop below assumes that combo index
            ' i matches row i of eras.
            Dim eras(,) As String = ComModule.GetEraNameList(4, False)

            ComModule.fncCreateDataTable(dt, eras)

            cmbSrvTeikyoYM_E.DataSource = dt
            cmbSrvTeikyoYM_E.DisplayMember = "TEXT_M"
            cmbSrvTeikyoYM_E.ValueMember = "VALUE_M"

            '初期表示条件に基づいて、提供年月を処理月の先月にセットする
            Dim culture As Globalization.CultureInfo = New Globalization.CultureInfo("ja-JP", True)
            culture.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar()
            ' Going back one month from January lands on December of the previous year, and the
            ' era is chosen from that date.
            Dim dtm As DateTime = DateTime.Now.AddMonths(-1)
            Dim era As String = dtm.ToString("gg", culture)
            For i As Integer = 0 To cmbSrvTeikyoYM_E.Items.Count - 1
                ' Matches the era name of the target date against column 1 of the era list. If
                ' nothing matches, the combo selection is left unchanged.
                If era = eras(i, 1) Then
                    cmbSrvTeikyoYM_E.SelectedIndex = i
                    Exit For
                End If
            Next

            ' Formatting with "ggy" and then removing the era name leaves only the unpadded year
            ' number in that era.
            txtSrvTeikyoYM_Y.Text = dtm.ToString("ggy", culture).Replace(era, "")
            txtSrvTeikyoYM_M.Text = dtm.Month.ToString
        Catch ex As Exception
            Throw
        End Try

    End Sub

End Class
