Option Compare Text
Option Explicit On
Imports System.Globalization

Partial Public Class G072_SrvTeikyoInput02
    Inherits System.Windows.Forms.Form

    'btnの連続処置を制御するための変数定義
    '初回起動フラグ

#Region "画面内でのイベント"
#Region "ボタンのイベント"
    ''' <summary>
    ''' サービス提供記録票　登録ボタンをクリックしたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnSrvRegist_Click(sender As Object, e As EventArgs) Handles btnSrvRegist.Click
        ' Starts as Nothing so the Finally block can tell whether a connection was ever created.
        ' Every validation exit before the connect leaves it Nothing, and the disconnect is
        ' skipped.
        Dim datbase As Common.DataBase.AccessAccdb = Nothing
        Try
            ' The same shared flag guards the delete and close handlers. While any of the three is
            ' still pending, a click on another of them is ignored as well.
            If gBtnProcessing = True Then
                ' Returning inside Try still runs Finally, which finds no connection to close at
                ' this point.
                Return
            End If
            ' The flag is set back to False only in Application_Idle. It blocks repeat clicks,
            ' including after the early returns below, until the message queue goes idle.
            gBtnProcessing = True

            ' A combo value of "0" counts as no era selected.
            If cmbSrvTeikyoYM_E.SelectedValue.ToString = "0" _
                OrElse String.IsNullOrWhiteSpace(txtSrvTeikyoYM_Y.Text) _
                OrElse String.IsNullOrWhiteSpace(txtSrvTeikyoYM_M.Text) Then
                'E003	{0}を入力してください
                Common.Message.Message.ShowMessage("E003", "提供年月")
                ' Leaving here keeps gBtnProcessing True. It is cleared by Application_Idle, not
                ' by this handler.
                Return
            End If

            ' Holds the converted year-month. It is the key for the delete, the decided-code
            ' lookup and each insert below.
            Dim targetYM As String
            ' Year and month are left-padded to two digits after the era value. For example, year
            ' "5" and month "4" become "05年04月" following the era part, which matches the
            ' "ggyy年MM月" pattern.
            Dim targetYM_WareStr As String = cmbSrvTeikyoYM_E.SelectedValue.ToString & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
            ' The same pattern string goes to both the check and the conversion, so the conversion
            ' only ever sees text that passed the check.
            If CheckWareki(targetYM_WareStr, "ggyy年MM月") Then
                targetYM = WarekiToSeireki(targetYM_WareStr, "ggyy年MM月")
            Else
                'E007 {0}を正しい和暦(ggyy年MM月))で入力してください。
                Common.Message.Message.ShowMessage("E007", "提供年月")
                ' An invalid era date stops here, before the recipient number is looked at.
                Return
            End If

            ' The blank check comes before the length and character check, so an empty number
            ' reports E003 instead of E005.
            If String.IsNullOrWhiteSpace(txtJksyNo.Text) Then
                'E003	{0}を入力してください
                Common.Message.Message.ShowMessage("E003", "受給者証番号")
                Return
            End If

            ' The recipient number must be exactly 10 half-width alphanumeric characters.
            If Not ComModule.IsLength(txtJksyNo.Text, 10) _
            OrElse Not ComModule.IsHalfAlphaNumber(txtJksyNo.Text) Then
                'E005	{0}は{1}で入力してください。
                Common.Message.Message.ShowMessage("E005", "受給者証番号", "半角英数字10桁")
                ' Both conditions share one message. A 10-character value with a full-width
                ' character and a short half-width value are reported the same way.
                Return
            End If

            ' At least one detail row is required before anything is checked or saved.
            If dgvMeisai.Rows.Count <= 0 Then
                ' The grid's own row count is used here, so it includes a trailing row that the
                ' next step may drop.
                Common.Message.Message.ShowMessage("E003", "明細は１行以上")
                Return
            End If

            ' Records whether the trailing row was removed, so that each exit before saving can
            ' add an empty row back in its place.
            Dim isAddedDgvMeisai As Boolean = False
            ' With two or more rows the last grid row is dropped before checking and saving, so it
            ' is never validated or stored. On a validation failure or a cancel it is added back,
            ' renumbered to the row count.
            If dgvMeisai.Rows.Count >= 2 Then
                ' With exactly one row nothing is removed, and that single row is checked and
                ' saved.
                dgvMeisai.Rows.RemoveAt(dgvMeisai.Rows.Count - 1)
                isAddedDgvMeisai = True
            End If

            '明細必須入力チェック
            Dim dgvMeisaiHiniNinRow As Integer = 0
            ' Required cells are chosen by column index, not by name. Reordering or inserting grid
            ' columns changes which cells must be filled.
            While dgvMeisaiHiniNinRow <= dgvMeisai.Rows.Count - 1
                ' Every column is walked, but only the column indexes 1, 6, 7 and 8 are tested
                ' below.
                Dim colCnt As Integer = 0
                While colCnt <= dgvMeisai.Columns.Count - 1
                    'カラーセット
                    If colCnt = 1 Or (colCnt >= 6 And colCnt <= 8) Then
                        ' Each required cell is reset to white before its test, so a cell marked
                        ' red on an earlier attempt returns to white once it has a value.
                        dgvMeisai.Rows(dgvMeisaiHiniNinRow).Cells(colCnt).Style.BackColor = Color.White
                        ' Whitespace-only text counts as empty, the same as Nothing.
                        If String.IsNullOrWhiteSpace(CType(dgvMeisai.Rows(dgvMeisaiHiniNinRow).Cells(colCnt).Value, String)) Then
                            'FALSEの場合はエラーサインを表示し、メッセージを表示するため関数を抜ける
                            dgvMeisai.Rows(dgvMeisaiHiniNinRow).Cells(colCnt).Style.BackColor = Color.LightCoral
                            ' The scan stops at the first empty required cell. Later empty cells
                            ' in the same or following rows are not marked on this pass.
                            MessageBox.Show("明細の入力内容にエラーがあります。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            If isAddedDgvMeisai = True Then
                                ' The row added back is a new blank row. The values that the
                                ' removed last row held are not put back.
                                Dim addRow As New DataGridViewRow
                                dgvMeisai.Rows.Add(addRow)
                                ' The number is the new row count. For example, five rows with one
                                ' removed and one added back gives "5".
                                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").Value = dgvMeisai.Rows.Count.ToString
                                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").ReadOnly = True
                                ' StackFrame(1) is this handler's caller. The combo is reset only
                                ' when that caller is not btnRowPast_Click.
                                If String.IsNullOrWhiteSpace(CType(dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV").Value, String)) _
                                     AndAlso Not New StackFrame(1).GetMethod.Name = NameOf(btnRowPast_Click) Then
                                    ' An empty TempSanteiNum makes SetCmbSeikyuSrv clear the cell
                                    ' value and its item list and then exit before any database
                                    ' access.
                                    SetCmbSeikyuSrv(dgvMeisai.Rows.Count - 1, "")
                                End If
                            End If
                            ' Return leaves the first missing cell marked and goes through
                            ' Finally, where no connection exists yet.
                            Return
                        End If
                    End If
                    colCnt += 1
                End While
                dgvMeisaiHiniNinRow += 1
            End While

            ' The connection is opened before the confirmation prompt, so a cancel still relies on
            ' Finally to close it.
            datbase = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            datbase.Connect()

            ' Q001 {0}してもよろしいですか？
            If Common.Message.Message.ShowMessage("Q001", "入力されているサービス提供実績記録票情報を登録") = MsgBoxResult.Cancel Then
                ' The same restoration as on a validation failure, so the grid looks as it did
                ' before the click, apart from the removed row's values.
                If isAddedDgvMeisai = True Then
                    Dim addRow As New DataGridViewRow
                    dgvMeisai.Rows.Add(addRow)
                    dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").Value = dgvMeisai.Rows.Count.ToString
                    dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").ReadOnly = True
                    If String.IsNullOrWhiteSpace(CType(dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV").Value, String)) _
                         AndAlso Not New StackFrame(1).GetMethod.Name = NameOf(btnRowPast_Click) Then
                        SetCmbSeikyuSrv(dgvMeisai.Rows.Count - 1, "")
                    End If
                End If
                ' Exit Sub inside Try runs Finally, which disconnects. No transaction has been
                ' started at this point.
                Exit Sub
            End If

            ' The delete and every row insert run in one transaction. Registering therefore
            ' replaces the whole month's records for this office, city, recipient and year-month
            ' with the grid rows.
            datbase.TransStart()

            'サービス実績記録票明細から削除
            datbase.ExecuteSqlForResource(gAsmName & ".SrvTeikyoInput", "DEL_SrvTeikyoJissekiRec", gOfficeNo,
                                             pSyokisaiCityNo, txtJksyNo.Text, targetYM, "02")

            'SrvTeikyoJissekiRec
            For dgvMeisaiRowsCnt As Integer = 0 To dgvMeisai.Rows.Count - 1
                ' The billable time count is scaled by 100 and zero-padded to 4, e.g. 1.5 becomes
                ' "0150" and 0.5 becomes "0050".
                Dim StanNum_100_Conv As String = CStr(CDbl(CDec(dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("SANTEI_TIME_NUM").Value) * 100)).PadLeft(4, "0"c)
                ' A row whose service cell holds no value throws here. The exception goes to the
                ' Catch block, and the Commit below is never reached.
                Dim SEIKYU_SRV As String = dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("SEIKYU_SRV").Value.ToString
                ' Removing the colon turns an actual-use time such as "03:30" into "0330".
                Dim JitsuTime As String = dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("JITSURIYO_TIME").Value.ToString.Replace(":", "")
                ' The stored actual-use field is "service|hhmm|count×100|", e.g. a 03:30 use at
                ' 1.5 gives "<service>|0330|0150|".
                Dim JitsuTime_AfterEdit As String = SEIKYU_SRV & "|" & JitsuTime & "|" & StanNum_100_Conv & "|"

                ' Rows(0) needs at least one matching decided service code. An empty result raises
                ' before Commit and ends in the E900 message.
                Dim KETTEI_SRW_CD As String =
                    datbase.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_KetteiSRVCD", gOfficeNo,
                                            pSyokisaiCityNo, "02", SEIKYU_SRV, targetYM).Tables(0).Rows(0).Item("KETTEI_SRV_CD").ToString

                ' Starts empty, but the two branches below cover both results of CBool, so every
                ' insert receives "0" or "1".
                Dim NextDay As String = String.Empty
                ' The next-day checkbox is stored as "1" when checked and "0" otherwise.
                If Not CBool(dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("NEXT_DAY").Value) Then
                    NextDay = "0"
                ElseIf CBool(dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("NEXT_DAY").Value) Then
                    NextDay = "1"
                End If

                ' Starts empty so that a blank provider cell is sent as an empty string rather
                ' than Nothing.
                Dim SrvTeikyoName As String = String.Empty
                ' A blank provider name is stored as an empty string.
                If Not String.IsNullOrWhiteSpace(CType(dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("SRVTEIKYO_NAME").Value, String)) Then
                    SrvTeikyoName = dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("SRVTEIKYO_NAME").Value.ToString
                End If

                ' The insert takes its arguments in a different order from the delete: year-month
                ' first, then city, office and recipient. The row number, day and start and end
                ' times come straight from the grid cells, six empty strings sit before the
                ' provider name, and "1" is passed last for every row.
                datbase.ExecuteSqlForResource(gAsmName & ".SrvTeikyoInput", "INS_SrvTeikyoJissekiRec",
                                              targetYM, pSyokisaiCityNo, gOfficeNo, txtJksyNo.Text, "02", dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("SRVMEISAINO").Value,
                                              dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("DAY").Value, KETTEI_SRW_CD,
                                              dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("SRV_STA_TIME").Value, dgvMeisai.Rows(dgvMeisaiRowsCnt).Cells("SRV_END_TIME").Value, NextDay,
                                              JitsuTime_AfterEdit, "", "", "", "",
                                              "", "", SrvTeikyoName, "1")


            Next

            '市町村独自項目登録
            If gCityNo = "273011" Then
                ' The same open connection and transaction are passed in, so the city-specific
                ' records commit or fail together with the detail rows. The call happens only when
                ' gCityNo equals that one value.
                Call RegSrvTeikyo_ShimamotoKasan(datbase, targetYM, txtJksyNo.Text)
            End If

            ' Commit runs only after the delete, every insert and any city-specific step have
            ' succeeded. An exception before it goes straight to the Catch block.
            datbase.Commit()

            'I001	{0}が成功しました。
            Common.Message.Message.ShowMessage("I001", "サービス提供実績記録票情報の登録")

            ' SetFormInit resets the screen. Everything after this reads the reset controls, not
            ' the values just saved.
            Call SetFormInit()


            'セットしたデータを取得し、初期表示情報をセットする
            targetYM_WareStr = cmbSrvTeikyoYM_E.SelectedValue.ToString & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
            ' This is read after SetFormInit, so pSrvTeikyoYM follows the year-month the reset
            ' form shows, not the one just saved.
            pSrvTeikyoYM = WarekiToSeireki(targetYM_WareStr, "ggyy年MM月")
            ' With the key fields cleared, a later combo rebuild by SetCmbSeikyuSrv queries with
            ' an empty city and recipient until they are set again.
            pSyokisaiCityNo = ""
            pJksyNo = ""
            ' With gCityNo empty, the city-specific registration above is skipped until the value
            ' is set again.
            gCityNo = ""

            ' Cleared so that the close handler does not ask for confirmation right after a save.
            Editflg = False
            ' Set together with the other resets, as the clear and delete handlers also do.
            Syokaiflg = True

        Catch ex As Exception
            ' The log entry records the time, this handler's name from reflection and the full
            ' exception text. The file is closed before the message box is shown.
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
        Finally
            ' The connection is closed here on every path, including the cancel and error exits.
            If IsNothing(datbase) = False Then
                ' DisConnect is called only while the connection reports itself open.
                If datbase.IsConnect() = True Then
                    datbase.DisConnect()
                End If
                datbase = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' 入力画面クリア
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnSrvClear_Click(sender As Object, e As EventArgs) Handles btnSrvClear.Click

        ' Unlike the register, delete and close handlers, this one neither checks nor sets
        ' gBtnProcessing. It asks for no confirmation even while Editflg is set.
        Try
            'クリア処理部分は画面初期表示と同じ処理呼び出し
            Call SetFormInit()

            ' No CheckWareki call here. The conversion relies on SetFormInit having put a valid
            ' era, year and month into the controls.
            Dim targetYM_WareStr As String = cmbSrvTeikyoYM_E.SelectedValue.ToString & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
            pSrvTeikyoYM = WarekiToSeireki(targetYM_WareStr, "ggyy年MM月")
            ' The same key resets as after a successful save, so the next record must be loaded or
            ' entered from the start.
            pSyokisaiCityNo = ""
            pJksyNo = ""
            gCityNo = ""

            ' Cleared because the screen no longer holds unsaved edits.
            Editflg = False

            Syokaiflg = True

        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' サービス提供実績記録票　削除ボタンをクリックしたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnSrvDelete_Click(sender As Object, e As EventArgs) Handles btnSrvDelete.Click
        ' Starts as Nothing so that Finally disconnects only when the connect below was reached.
        Dim database As Common.DataBase.AccessAccdb = Nothing
        Try
            ' Shares the repeat-click guard with the register and close handlers.
            If gBtnProcessing = True Then
                Return
            End If
            gBtnProcessing = True

            '対象情報チェック
            If String.IsNullOrWhiteSpace(txtSrvTeikyoYM_Y.Text) _
                OrElse String.IsNullOrWhiteSpace(txtSrvTeikyoYM_M.Text) Then
                'E003	{0}を入力してください
                Common.Message.Message.ShowMessage("E003", "提供年月")
                Return
            End If

            ' Here the recipient number is tested for blank before the year-month conversion, and
            ' its format only after it.
            If String.IsNullOrWhiteSpace(txtJksyNo.Text) Then
                'E003	{0}を入力してください
                Common.Message.Message.ShowMessage("E003", "受給者証番号")
                Return
            End If


            Dim targetYM As String
            ' The era combo is checked only through CheckWareki here, without the separate "0"
            ' test the register handler makes.
            Dim targetYM_WareStr As String = cmbSrvTeikyoYM_E.SelectedValue.ToString & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
            If CheckWareki(targetYM_WareStr, "ggyy年MM月") Then
                ' This is the same key the register handler deletes by. Deleting here removes
                ' exactly the rows that a registration for this year-month would replace.
                targetYM = WarekiToSeireki(targetYM_WareStr, "ggyy年MM月")
            Else
                'E007 {0}を正しい和暦(ggyy年MM月))で入力してください。
                Common.Message.Message.ShowMessage("E007", "提供年月")
                Return
            End If


            ' The format check comes after the conversion here, the reverse of the register
            ' handler's order. Both report the same E005 message.
            If Not ComModule.IsLength(txtJksyNo.Text, 10) _
           OrElse Not ComModule.IsHalfAlphaNumber(txtJksyNo.Text) Then
                'E005	{0}は{1}で入力してください。
                Common.Message.Message.ShowMessage("E005", "受給者証番号", "半角英数字10桁")
                Return
            End If

            ' Opened before the prompt, so cancelling relies on Finally to disconnect.
            database = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            database.Connect()

            ' Q001 {0}してもよろしいですか？
            If Common.Message.Message.ShowMessage("Q001", "入力されているサービス提供実績記録票情報を削除") = MsgBoxResult.Cancel Then
                ' Nothing has been changed yet, and Finally closes the connection.
                Exit Sub
            End If

            ' The single delete runs in its own transaction. It filters on pSyokisaiCityNo, which
            ' the clear and post-save paths set to empty, so the rows matched depend on the city
            ' held in that field.
            database.TransStart()

            'サービス実績記録票明細　削除
            database.ExecuteSqlForResource(gAsmName & ".SrvTeikyoInput", "DEL_SrvTeikyoJissekiRec", gOfficeNo,
                                             pSyokisaiCityNo, txtJksyNo.Text, targetYM, "02")

            ' Commit is reached only when the delete did not throw.
            database.Commit()

            'I001	{0}が成功しました
            Common.Message.Message.ShowMessage("I001", "サービス提供実績記録票情報の削除")


            ' The screen is reset only after the success message has been shown.
            Call SetFormInit()

            targetYM_WareStr = cmbSrvTeikyoYM_E.SelectedValue.ToString & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
            pSrvTeikyoYM = WarekiToSeireki(targetYM_WareStr, "ggyy年MM月")
            pSyokisaiCityNo = ""
            pJksyNo = ""
            gCityNo = ""

            Editflg = False

            Syokaiflg = True

        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
        Finally
            If IsNothing(database) = False Then
                If database.IsConnect() = True Then
                    database.DisConnect()
                End If
                database = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' サービス提供実績記録票　閉じるボタンをクリックしたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnSrvClose_Click(sender As Object, e As EventArgs) Handles btnSrvClose.Click
        Try
            ' Shares the repeat-click guard, so a close click is ignored while a save or delete is
            ' still pending.
            If gBtnProcessing = True Then
                Return
            End If
            gBtnProcessing = True

            ' The confirmation is asked only while Editflg is set. Cancelling keeps the form open.
            If Editflg = True Then
                'Q002 {0}してもよろしいですか？
                If Common.Message.Message.ShowMessage("Q002", "編集中の情報が存在します。") = MsgBoxResult.Cancel Then
                    ' Cancelling leaves gBtnProcessing True until the next idle. The form stays
                    ' open with its edits intact.
                    Exit Sub
                End If
            End If

            ' Close は先に呼ぶ（Mono は閉じるときに全入力欄の Validating を起こすため、キーを消してからだと
            ' 受給者証番号が変わったと見なされ E009 で閉じられない）。キーはそのあと消す。
            Me.Close()
            ' The keys are cleared only after Close, for the reason given above. pSrvTeikyoYM is
            ' emptied here, whereas the clear and post-save paths recompute it.
            pSyokisaiCityNo = ""
            pJksyNo = ""
            pSrvTeikyoYM = ""
            gCityNo = ""

        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)

        End Try
    End Sub
    ''' <summary>
    ''' 「行追加」ボタンを作動する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>選択された行が連続した行の場合、選択された行の位置に行を追加する</remarks>
    Private Sub btnRowAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowAdd.Click
        ' Inserts blank rows at the top of a contiguous selection, or appends a first row to an
        ' empty grid. Every row is then renumbered, and blank service combos are reset.
        Try
            '追加する行
            Dim addRow As DataGridViewRow = Nothing
            '選択された行番号を格納するリスト
            Dim Index As List(Of Integer) = New List(Of Integer)
            '選択された行をリストに格納する
            For i As Integer = 0 To dgvMeisai.SelectedCells.Count - 1
                ' Several selected cells can share a row, so each row index is added only once.
                If Index.IndexOf(dgvMeisai.SelectedCells.Item(i).RowIndex) <= -1 Then
                    Index.Add(dgvMeisai.SelectedCells.Item(i).RowIndex)
                    ' Sorting after each addition keeps the list ascending so the adjacency test
                    ' below can compare neighbours. For example, cells selected in rows 4, 2 and 3
                    ' give [2, 3, 4].
                    Index.Sort()
                End If
            Next
            '行が追加できるかをチェックする
            For i As Integer = 0 To Index.Count - 1
                ' Each listed row is selected as a whole row. The second and later rows must
                ' follow the previous one directly; for example, [2, 3, 5] stops at 5 with E013.
                If i = 0 Then
                    dgvMeisai.Rows(Index(i)).Selected = True
                ElseIf Index(i - 1) + 1 = Index(i) Then
                    dgvMeisai.Rows(Index(i)).Selected = True
                Else
                    'E013 連続していない行選択では行追加しない
                    Common.Message.Message.ShowMessage("E013", "連続した行が選択されていないため、行追加")
                    ' Rows already selected before the gap stay selected when this exits.
                    Exit Sub
                End If
            Next
            '明細の行数が0の場合、デフォルトの行追加
            If dgvMeisai.Rows.Count = 0 Then
                ' With no rows there is no position to insert at, so a single row is appended.
                addRow = New DataGridViewRow
                dgvMeisai.Rows.Add(addRow)
            Else
                '行を追加する場所を確認し行を追加する
                Dim addIndex As Integer = dgvMeisai.CurrentCell.RowIndex
                ' The first selected row found from the top wins. With none selected, the index
                ' stays at the current cell's row.
                For i As Integer = 0 To dgvMeisai.Rows.Count - 1
                    If dgvMeisai.Rows(i).Selected = True Then
                        addIndex = i
                        Exit For
                    End If
                Next

                '選択行数分の空行を、先頭の選択行の位置に挿入する
                For i As Integer = 0 To dgvMeisai.SelectedRows.Count - 1
                    ' One blank row is inserted per selected row, each directly below the previous
                    ' insert. For example, rows 2 to 4 selected gives three blank rows at 2, 3 and
                    ' 4, and the originals move down to 5, 6 and 7. With no selected rows, nothing
                    ' is inserted.
                    addRow = New DataGridViewRow
                    dgvMeisai.Rows.Insert(addIndex + i, addRow)
                Next
            End If

            'No.を振り直す
            For i As Integer = 0 To dgvMeisai.Rows.Count - 1
                ' Every row is renumbered from 1 because the insert shifted all rows below it.
                dgvMeisai.Rows(i).Cells("SRVMEISAINO").Value = (i + 1).ToString()
                dgvMeisai.Rows(i).Cells("SRVMEISAINO").ReadOnly = True

                '請求サービス未設定の行はコンボを初期化する(行貼付からの呼び出しを除く)
                If String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells("SEIKYU_SRV").Value) AndAlso (New System.Diagnostics.StackFrame(1, False)).GetMethod().Name <> "btnRowPast_Click" Then
                    SetCmbSeikyuSrv(i, "")
                End If
            Next
            '画面に更新があったことを記録，前の画面でこの変数による制御を行われる
            Editflg = True
        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' 「行貼付」ボタンを作動する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>1.行貼付処理。複数の行も可能
    '''          2.選択された行の位置に行を挿入し、セル単位でコピーする
    ''' </remarks>
    Private Sub btnRowPast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowPast.Click
        ' Inserts each row of RowCopyData above the first selected row and copies its cells. The
        ' service combo is rebuilt from the pasted count, and then the copied service is chosen if
        ' the new list holds it.
        Try
            ' Pasting needs an existing row to insert beside, so an empty grid is refused.
            If dgvMeisai.Rows.Count = 0 Then
                'E002 {0}を選択してください。
                Common.Message.Message.ShowMessage("E002", "貼り付けをする行")
                Exit Sub
            End If
            '1.
            Dim index As Integer = dgvMeisai.CurrentCell.RowIndex
            ' RowCopyData is filled by the row copy handler, and its first dimension is the number
            ' of copied rows. If nothing has been copied yet, this line throws and the Catch block
            ' disables pasting.
            Dim rowscnt As Integer = RowCopyData.GetLength(0)
            '算定時間・請求サービスの列位置
            Dim santeiCol As Integer = dgvMeisai.Columns("SANTEI_TIME_NUM").Index
            Dim seikyuCol As Integer = dgvMeisai.Columns("SEIKYU_SRV").Index

            If rowscnt >= 1 Then

                For i As Integer = 0 To rowscnt - 1
                    ' The second dimension is the grid's column count at copy time.
                    Dim colcnt As Integer = RowCopyData.GetLength(1)

                    ' A mismatch means the grid's columns changed since the copy. The exception
                    ' lands in the Catch block, which disables pasting until the next copy.
                    If colcnt <> dgvMeisai.ColumnCount Then
                        Throw New ApplicationException("列数が違います。")
                    End If

                    '2.選択セルのある先頭行の位置に行を挿入する
                    Dim sel As Boolean = False
                    ' The row of the first selected cell, scanning from the top, becomes the
                    ' insert position. It is searched again for every copied row because each
                    ' insert moves the rows below it.
                    For j As Integer = 0 To dgvMeisai.Rows.Count - 1
                        For m As Integer = 0 To dgvMeisai.ColumnCount - 1
                            If dgvMeisai.Rows(j).Cells(m).Selected = True Then
                                index = j
                                sel = True
                                Exit For
                            End If
                        Next
                        If sel = True Then
                            Exit For
                        End If
                    Next

                    ' The new row goes above the target row, which moves down by one.
                    dgvMeisai.Rows.Insert(index, New DataGridViewRow)

                    For j As Integer = 0 To dgvMeisai.Rows.Count - 1
                        ' Renumbering runs once per pasted row, so the numbers stay in sequence
                        ' after each insert.
                        dgvMeisai.Rows(j).Cells("SRVMEISAINO").Value = (j + 1).ToString()
                    Next

                    'No.と請求サービス以外をコピーする
                    For j As Integer = 0 To colcnt - 1
                        ' Column 0 keeps its fresh number. The service combo is filled separately
                        ' below because its list must exist before a value can be chosen.
                        If j <> 0 And j <> seikyuCol Then
                            ' The next-day flag was copied as "0" or "1" and is turned back into a
                            ' Boolean; for example, "1" becomes True. Columns that were hidden at
                            ' copy time hold Nothing and set the cell to Nothing.
                            dgvMeisai.Rows(index).Cells(j).Value = If(j = dgvMeisai.Columns("NEXT_DAY").Index, CBool(RowCopyData(i, j)), RowCopyData(i, j))
                        End If
                    Next

                    '算定時間から請求サービスのコンボを作成する
                    If String.IsNullOrEmpty(dgvMeisai.Rows(index).Cells("SANTEI_TIME_NUM").Value) = False Then
                        ' Rebuilding the combo from the pasted count also preselects its first
                        ' entry.
                        Call SetCmbSeikyuSrv(index, dgvMeisai.Rows(index).Cells("SANTEI_TIME_NUM").Value)
                    End If

                    'コピーした請求サービスがコンボにあれば選択する
                    If String.IsNullOrEmpty(RowCopyData(i, santeiCol)) = False Then
                        Dim dc As DataGridViewComboBoxCell
                        dc = dgvMeisai.Rows(index).Cells(seikyuCol)

                        ' The data source is the DataTable that SetCmbSeikyuSrv bound, accessed
                        ' late-bound.
                        Dim maxCount As Integer = dc.DataSource.Rows.Count - 1
                        For k As Integer = 0 To maxCount
                            ' The copied service is matched against column 1 of each list row. If
                            ' it appears several times, the last match is kept; if it is absent,
                            ' the preselected first entry stays.
                            If RowCopyData(i, seikyuCol) = dc.DataSource.rows(k).ItemArray(1) Then
                                dc.Value = dc.Items(k).row.itemArray(1)
                            End If
                        Next
                    End If
                Next

            End If

            SetInputOK()

            ' A False result shows E900 without going through the Catch block, so pasting stays
            ' enabled in that case.
            If Not SetTotalTable() Then
                'E900	想定外のエラーが発生しました。処理を終了します。
                Common.Message.Message.ShowMessage("E900", Nothing)
            End If

        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            '貼付に失敗した場合は、次の行コピーまで行貼付を不可にする
            btnRowPast.Enabled = False
            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
            SetInputOK()
        End Try
    End Sub

    ''' <summary>
    ''' 「行削除」ボタンを作動する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>1.最後の行のセルが選択されている場合は削除しない
    '''          2.選択されたセルが属する行を選択状態にする
    '''          3.選択状態の行が1つ、またはセルが1つの場合に行削除
    '''          4.複数のセルが選択されている場合は、それに属される行を行削除
    '''          5.削除後、番号を表示する
    ''' </remarks>
    Private Sub btnRowDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowDel.Click
        ' Removes the rows that hold selected cells, but never the last grid row. Then renumbers
        ' the rows and rebuilds the totals.
        Try
            ' Deletion needs at least one row.
            If dgvMeisai.Rows.Count = 0 Then
                'E002 {0}を選択してください。
                Common.Message.Message.ShowMessage("E002", "削除する行")
                Exit Sub
            End If
            '1.
            For i As Integer = 0 To dgvMeisai.ColumnCount - 1
                ' Any selected cell in the last row cancels the whole deletion without a message.
                If dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells(i).Selected Then
                    Exit Sub
                End If
            Next
            '2.
            For j As Integer = 0 To dgvMeisai.Rows.Count - 1
                For k As Integer = 0 To dgvMeisai.ColumnCount - 1
                    If dgvMeisai.Rows(j).Cells(k).Selected = True Then
                        dgvMeisai.Rows(j).Selected = True
                        Exit For
                    End If
                Next
            Next
            '3
            Dim selRows As Integer = dgvMeisai.SelectedRows.Count

            ' Checked again after the promotion. The last row is never removed by this handler.
            If dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Selected Then
                Exit Sub
            ElseIf selRows = 1 Or dgvMeisai.SelectedCells.Count = 1 Then
                ' With one selected row, that row is removed. Otherwise, with a single selected
                ' cell, the current cell's row is removed.
                dgvMeisai.Rows.RemoveAt(If(selRows = 1, dgvMeisai.SelectedRows(0).Index, dgvMeisai.CurrentCell.RowIndex))
            ElseIf selRows > 1 Then
                ' Each selected row is removed in turn, and the grid's new-row placeholder is
                ' skipped.
                For Each Row As DataGridViewRow In dgvMeisai.SelectedRows
                    If Row.IsNewRow = False Then
                        dgvMeisai.Rows.Remove(Row)
                    End If
                Next
            ElseIf dgvMeisai.SelectedCells.Count > 1 Then
                '4
                Dim index As New List(Of Integer)
                ' Collects each row index once, in the order in which the cells appear in
                ' SelectedCells.
                For i As Integer = 0 To dgvMeisai.SelectedCells.Count - 1
                    If index.IndexOf(dgvMeisai.SelectedCells.Item(i).RowIndex) <= -1 Then
                        index.Add(dgvMeisai.SelectedCells.Item(i).RowIndex)
                    End If
                Next

                For i As Integer = 0 To index.Count - 1
                    If i <= index.Count - 1 Then
                        ' Indexes are removed in the collected order, without sorting.
                        dgvMeisai.Rows.RemoveAt(index(i))
                    End If
                Next
            End If
            '5
            For i As Integer = 0 To dgvMeisai.Rows.Count - 1
                ' Numbers are rewritten from 1 so the gaps left by removed rows close up.
                dgvMeisai.Rows(i).Cells("SRVMEISAINO").Value = (i + 1).ToString()
            Next
            ' When the totals cannot be rebuilt, the handler exits before Editflg is set.
            If Not SetTotalTable() Then
                'E900	想定外のエラーが発生しました。処理を終了します。
                Common.Message.Message.ShowMessage("E900", Nothing)
                Exit Sub
            End If
            '画面に更新があったことを記録，前の画面でこの変数による制御を行われる
            Editflg = True
        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' 「行コピー」ボタンを作動する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>1.複数行コピーが可能
    '''          2.選択されていない状態でコピー処理を行われた場合メッセージを表示する
    ''' </remarks>
    Private Sub btnRowCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowCopy.Click
        ' Stores the selected contiguous rows in RowCopyData for the row paste handler. A single
        ' selected cell copies its whole row and also writes the selection to the system
        ' clipboard.
        Try
            ' An empty selection shows E002 and leaves RowCopyData and the paste button as they
            ' were.
            If dgvMeisai.SelectedCells.Count = 0 Then
                'E002 {0}を選択してください。
                Common.Message.Message.ShowMessage("E002", "コピーする行")
                Exit Sub
            End If

            If dgvMeisai.SelectedCells.Count = 1 Then
                ' The current cell's row is marked selected before its values are read.
                dgvMeisai.Rows(dgvMeisai.CurrentCell.RowIndex).Selected = True

                '表示されている列だけを保持する（翌日は"0"/"1"）
                ReDim RowCopyData(0, dgvMeisai.ColumnCount - 1)
                ' The array has a slot for every column, but only visible columns are filled.
                ' Hidden ones stay Nothing, and a paste writes Nothing back into them.
                For j As Integer = 0 To dgvMeisai.ColumnCount - 1
                    If dgvMeisai.Columns(j).Visible Then
                        ' The next-day column is found by comparing header text, so any column
                        ' sharing that header would also be stored as "0" or "1".
                        If dgvMeisai.Columns(j).HeaderText = dgvMeisai.Columns("NEXT_DAY").HeaderText Then
                            ' Stored as text so the paste handler can convert it back with CBool.
                            If Not CBool(dgvMeisai.Rows(dgvMeisai.CurrentCell.RowIndex).Cells("NEXT_DAY").Value) Then
                                RowCopyData(0, j) = "0"
                            ElseIf CBool(dgvMeisai.Rows(dgvMeisai.CurrentCell.RowIndex).Cells("NEXT_DAY").Value) Then
                                RowCopyData(0, j) = "1"
                            End If
                        Else
                            RowCopyData(0, j) = dgvMeisai.Rows(dgvMeisai.CurrentCell.RowIndex).Cells(j).Value
                        End If
                    End If
                Next

                ' The system clipboard is written only in this single-cell case. The paste handler
                ' reads RowCopyData, not the clipboard.
                dgvMeisai.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
                Clipboard.SetDataObject(dgvMeisai.GetClipboardContent())

                SetInputOK()
                ' Paste is enabled only after RowCopyData has been filled.
                btnRowPast.Enabled = True
            ElseIf dgvMeisai.SelectedCells.Count > 1 Then
                ' The same de-duplicated, sorted row list as in the add handler.
                Dim index As New List(Of Integer)
                For i As Integer = 0 To dgvMeisai.SelectedCells.Count - 1
                    If index.IndexOf(dgvMeisai.SelectedCells.Item(i).RowIndex) <= -1 Then
                        index.Add(dgvMeisai.SelectedCells.Item(i).RowIndex)
                        index.Sort()
                    End If
                Next

                For i As Integer = 0 To index.Count - 1
                    If i = 0 Then
                        ' The same contiguity rule as for adding rows. A gap between selected rows
                        ' stops the copy with E013 and leaves RowCopyData unchanged.
                        dgvMeisai.Rows(index(i)).Selected = True
                    ElseIf index(i - 1) + 1 = index(i) Then
                        dgvMeisai.Rows(index(i)).Selected = True
                    Else
                        'E013 連続していない行選択では行コピーしない
                        Common.Message.Message.ShowMessage("E013", "連続した行が選択されていないため、行コピー")
                        Exit Sub
                    End If
                Next

                ' One array row per selected grid row.
                ReDim RowCopyData(index.Count - 1, dgvMeisai.ColumnCount - 1)
                ' Because the rows are contiguous, i - index(0) runs from 0 upward. For example,
                ' rows 3 to 5 fill array rows 0 to 2.
                For i As Integer = index(0) To index(index.Count - 1)
                    For j As Integer = 0 To dgvMeisai.ColumnCount - 1
                        If dgvMeisai.Columns(j).Visible Then
                            If dgvMeisai.Columns(j).HeaderText = dgvMeisai.Columns("NEXT_DAY").HeaderText Then
                                If Not CBool(dgvMeisai.Rows(i).Cells("NEXT_DAY").Value) Then
                                    RowCopyData(i - index(0), j) = "0"
                                ElseIf CBool(dgvMeisai.Rows(i).Cells("NEXT_DAY").Value) Then
                                    RowCopyData(i - index(0), j) = "1"
                                End If
                            Else
                                RowCopyData(i - index(0), j) = dgvMeisai.Rows(i).Cells(j).Value
                            End If
                        End If
                    Next
                Next

                SetInputOK()
                btnRowPast.Enabled = True
            End If
            '画面に更新があったことを記録，前の画面でこの変数による制御を行われる
            Editflg = True
        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' 「項目コピー」ボタンを作動する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>1.複数の項目コピーが不可能(複数選択されている場合エラー)
    ''' </remarks>
    Private Sub btnItemCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemCopy.Click
        ' Stores one cell's value and its column index for the item paste handler, refusing the
        ' number, weekday and service columns.
        Try
            ' An empty selection leaves the previous item copy and the paste button unchanged.
            If dgvMeisai.SelectedCells.Count = 0 Then
                'E002 {0}を選択してください。
                Common.Message.Message.ShowMessage("E002", "コピーする項目")
                Exit Sub
            End If

            'E013 No.・曜日・請求サービスは項目コピーしない
            If CStr(dgvMeisai.Columns.Item(dgvMeisai.CurrentCell.ColumnIndex).HeaderCell.Value) = "No." Then
                Common.Message.Message.ShowMessage("E013", "No.の項目コピー")
                Exit Sub
            ElseIf CStr(dgvMeisai.Columns.Item(dgvMeisai.CurrentCell.ColumnIndex).HeaderCell.Value) = "曜日" Then
                Common.Message.Message.ShowMessage("E013", "曜日の項目コピー")
                Exit Sub
            ElseIf CStr(dgvMeisai.Columns.Item(dgvMeisai.CurrentCell.ColumnIndex).HeaderCell.Value) = "請求サービス" Then
                Common.Message.Message.ShowMessage("E013", "請求サービスの項目コピー")
                Exit Sub
            End If

            '1.
            If dgvMeisai.SelectedCells.Count = 1 Then
                ' The next-day column is found by header text, as in the row copy.
                If dgvMeisai.Columns(dgvMeisai.CurrentCell.ColumnIndex).HeaderText = dgvMeisai.Columns("NEXT_DAY").HeaderText Then
                    If Not CBool(dgvMeisai.Rows(dgvMeisai.CurrentCell.RowIndex).Cells("NEXT_DAY").Value) Then
                        ' Stored as "0" or "1", which the item paste turns back into a Boolean
                        ' with CBool.
                        ItemCopyData = "0"
                    ElseIf CBool(dgvMeisai.Rows(dgvMeisai.CurrentCell.RowIndex).Cells("NEXT_DAY").Value) Then
                        ItemCopyData = "1"
                    End If
                Else
                    ' Any other cell's value is kept as it is, including Nothing for an empty
                    ' cell.
                    ItemCopyData = dgvMeisai.CurrentCell.Value
                End If

                'コピー元の列（項目貼付は同じ列にのみ可能）
                gCopyColNo = dgvMeisai.CurrentCell.ColumnIndex
                SetInputOK()
                ' Paste is enabled only after both the value and its source column are stored.
                btnItemPast.Enabled = True
            Else
                ' More than one selected cell is refused, and the previous copy stays in place.
                Common.Message.Message.ShowMessage("E013", "複数の項目コピー")
                Exit Sub
            End If
            '画面に更新があったことを記録，前の画面でこの変数による制御を行われる
            Editflg = True
        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' 「項目貼付」ボタンを作動する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnItemPast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemPast.Click
        ' Writes the stored item into the single selected cell, only within the column it was
        ' copied from. Then it runs the usual end-of-edit checks on that cell.
        Try
            ' Pasting needs at least one row.
            If dgvMeisai.Rows.Count = 0 Then
                'E002 {0}を選択してください。
                Common.Message.Message.ShowMessage("E002", "貼り付けをする項目")
                Exit Sub
            End If
            '貼り付け先は1セルのみ
            If dgvMeisai.GetCellCount(DataGridViewElementStates.Selected) <> 1 Then
                ' The same E002 message as for an empty grid, so a multi-cell selection reads as
                ' no target chosen.
                Common.Message.Message.ShowMessage("E002", "貼り付けをする項目")
                Exit Sub
            End If
            Dim index As Integer = dgvMeisai.CurrentCell.ColumnIndex
            Dim indexRow As Integer = dgvMeisai.CurrentCell.RowIndex
            ' The service column is refused outright, because its value depends on the combo list
            ' built from the count.
            If CStr(dgvMeisai.Columns.Item(index).HeaderCell.Value) <> "請求サービス" Then
                ' gCopyColNo holds the column of the last item copy, so a value only goes back
                ' into the column it came from.
                If gCopyColNo = index Then
                    ' Next-day text "0" or "1" becomes a Boolean again. Other columns get the
                    ' stored value unchanged.
                    dgvMeisai.Rows(indexRow).Cells(index).Value = If(index = dgvMeisai.Columns("NEXT_DAY").Index, CBool(ItemCopyData), ItemCopyData)
                    '算定時間を貼り付けた場合は請求サービスのコンボを作成する
                    If index = dgvMeisai.Columns("SANTEI_TIME_NUM").Index AndAlso Not String.IsNullOrWhiteSpace(ItemCopyData) Then
                        ' Rebuilding the combo clears the row's current service and preselects the
                        ' first entry of the new list.
                        Call SetCmbSeikyuSrv(indexRow, ItemCopyData)
                    End If
                Else
                    'E013 コピー元と異なる列には貼り付けしない
                    Common.Message.Message.ShowMessage("E013", "項目コピーをした列と貼り付け先の列が異なるため、貼り付け")
                    Exit Sub
                End If
            Else
                Common.Message.Message.ShowMessage("E013", "項目コピーをした列と貼り付け先の列が異なるため、貼り付け")
                Exit Sub
            End If
            '貼り付けたセルの入力チェックと再計算
            Call dgvMeisai_CellEndEdit(sender, Nothing, True, indexRow, index)
            SetInputOK()
        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
            SetInputOK()
        End Try
    End Sub

#End Region 'ボタンのイベント

#Region "セルの編集"

    ''' <summary>
    ''' 編集中のセルの編集用コントロールを入手
    ''' </summary>
    Private Sub dgvMeisai_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles dgvMeisai.EditingControlShowing
        ' The editing control is stored in a WithEvents field, so the PreviewKeyDown handler below
        ' follows whichever editor is currently shown.
        dgvEditorControl = CType(sender, DataGridView).EditingControl
    End Sub

    ''' <summary>
    ''' 編集中のEnterキーは明細のキーダウンと同じ移動を行う
    ''' </summary>
    Private Sub dgvEditorControl_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs) Handles dgvEditorControl.PreviewKeyDown
        Try
            ' A KeyEventArgs is built from the same key data, so the grid's KeyDown logic can be
            ' reused and its Handled flag read back.
            Dim ex As KeyEventArgs = New KeyEventArgs(e.KeyData)
            If e.KeyCode = Keys.Enter Then
                ' The grid that owns the editor is passed as sender, so dgvMeisai_KeyDown moves
                ' that grid's current cell.
                Call dgvMeisai_KeyDown(DirectCast(sender, IDataGridViewEditingControl).EditingControlDataGridView, ex)
                If ex.Handled = True Then
                    ' When the move was handled, Enter is not treated as an input key, and the
                    ' editor does not process it itself.
                    e.IsInputKey = False
                End If
            End If
        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' データグリッドのキーダウンイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">キーイベント</param>
    ''' <remarks>エンター押下で右のセルに移動する(右のセルがない場合は最初の列の次の行へ移動)</remarks>
    Private Sub dgvMeisai_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgvMeisai.KeyDown
        Try
            ' Enter moves to the next visible cell to the right, wrapping to the next visible row,
            ' and from the end back to the first visible cell.
            Dim dgv As DataGridView = CType(sender, DataGridView)
            If e.KeyCode = Keys.Enter Then
                Dim cn As Integer
                Dim rn As Integer
                ' With no current cell, the search starts at the top-left cell. The recursive call
                ' below relies on this to wrap around.
                If dgv.CurrentCell Is Nothing Then
                    cn = 0
                    rn = 0
                Else
                    ' The search starts one column to the right of the current cell, in the same
                    ' row.
                    cn = dgv.CurrentCell.ColumnIndex + 1
                    rn = dgv.CurrentCell.RowIndex
                End If

                For i As Integer = rn To dgv.Rows.Count - 1
                    ' Hidden rows are skipped entirely.
                    If dgv.Rows(i).Visible Then
                        For j As Integer = cn To dgv.Columns.Count - 1
                            ' The first visible cell found after the current one becomes current.
                            If dgv.Columns(j).Visible Then
                                '移動先のセルが見えている時
                                '現在のセルを変更する
                                dgv.CurrentCell = dgv(j, i)

                                '行の先頭に移ったとき、元の行の最終列がDBNullなら最終列へ移動する
                                If dgv.CurrentCell.ColumnIndex = 0 Then

                                    ' Index of the last column; for example, 10 columns give 9.
                                    Dim DelColumnsCnt As Integer = dgvMeisai.Columns.Count - 1

                                    ' Looks at the row that was left. When its last cell holds
                                    ' DBNull, the jump goes to column j + 9 in that example, the
                                    ' new row's last column, instead of column 0.
                                    If dgvMeisai.Rows(rn).Cells(DelColumnsCnt).Value Is DBNull.Value Then
                                        dgv.CurrentCell = dgv(j + DelColumnsCnt, i)
                                    End If
                                End If

                                'イベントを処理したとする
                                e.Handled = True
                                Exit Sub
                            End If
                        Next
                        ' Rows after the first are searched from column 0.
                        cn = 0
                    End If
                Next
                '移動先のセルが無い時（先頭から探しても無い時は移動しない）
                If dgv.CurrentCell IsNot Nothing Then
                    ' No later visible cell exists, so the current cell is cleared and the search
                    ' repeats once from the top-left. If that also finds nothing, the current cell
                    ' stays Nothing and no further recursion happens.
                    dgv.CurrentCell = Nothing

                    '現在のセルが無い状態で再実行し、先頭のセルへ移動する
                    dgvMeisai_KeyDown(sender, e)
                End If

                ' Enter is reported handled even when no cell could be reached.
                e.Handled = True
            End If
        Catch ex As Exception
            Dim logger As Common.Log.LogTextFile = New Common.Log.LogTextFile("_CSCT")
            logger.WriteLine(vbCrLf _
                             & "エラー発生日時：" & Now.ToString & vbCrLf _
                             & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf _
                             & "エラー内容：" & ex.ToString & vbCrLf)
            logger.Close()
            logger = Nothing

            'E900	想定外のエラーが発生しました。処理を終了します。
            Common.Message.Message.ShowMessage("E900", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' 明細にフォーカスがあるときのEnterはフォームで先に処理する
    ''' </summary>
    ''' <remarks>Mono の DataGridView は KeyDown の Handled を見ずに Enter で下の行へ移るため（Windows では同じ結果）</remarks>
    Private Sub G072_SrvTeikyoInput02_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' A form's KeyDown sees keys aimed at its child controls only when its KeyPreview property
        ' is set. The grid must also be the active control for this to act.
        If e.KeyCode = Keys.Enter AndAlso Me.ActiveControl Is dgvMeisai Then
            Call dgvMeisai_KeyDown(dgvMeisai, e)
        End If
    End Sub

#End Region 'セルの編集

#End Region '画面内でのイベント

#Region "表示制御関数"
    ''' <summary>
    ''' 受給者証を入力された状態だけどメインキー項目以外が未入力の場合の初期化
    ''' </summary>
    Private Sub ClearNotKeyValue()
        ' Clears the labels and grids shown for a recipient, resets the detail columns through
        ' SwitchMaisaiColumns and disables input through SetInputNG. The key fields are left as
        ' they are.
        Try
            '表示用 初期化
            lblSrvJksyName.Text = String.Empty
            lblSrvJidoName.Text = String.Empty
            lblSrvCityName.Text = String.Empty
            lblSrvRiyoFtnMaxGaku.Text = String.Empty
            If dgvKeiyaku.Rows.Count > 0 Then
                ' The contract and total grids are assumed to be bound to a DataTable whenever
                ' they have rows.
                CType(dgvKeiyaku.DataSource, DataTable).Clear()
            End If

            If dgvMeisai.Rows.Count > 0 Then
                ' The detail grid may be bound or unbound, so it is cleared through the DataTable
                ' or through the Rows collection to match.
                If Not dgvMeisai.DataSource Is Nothing Then
                    CType(dgvMeisai.DataSource, DataTable).Clear()
                Else
                    dgvMeisai.Rows.Clear()
                End If
            End If

            ' The total grid is cleared through its DataTable, on the same assumption as the
            ' contract grid above.
            If dgvTotal.Rows.Count > 0 Then
                CType(dgvTotal.DataSource, DataTable).Clear()
            End If

            '明細１行目以降の列表示制御
            Call SwitchMaisaiColumns("000000")

            '以降　入力系初期化
            Call SetInputNG()

            '合計明細はグリッド再描画時に表示列を制御する

        Catch ex As Exception
            ' The error is rethrown, so the caller's handler logs and reports it.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Shows the key year-month in the era, year and month controls. Then it reads the recipient's
    ''' details and contracts for the given city, recipient and year-month.
    ''' </summary>
    Private Sub SetSrvJksyInfo(ByVal SyokisaiCityNo As String, ByVal JksyNo As String, ByVal SrvTeikyoYM As String)

        ' Starts as Nothing so Finally disconnects only when the connect below was reached.
        Dim datbase As Common.DataBase.AccessAccdb = Nothing
        Try
            ' The year-month is read with the "yyyyMM" pattern. The pieces of the result feed the
            ' era combo and the year and month boxes.
            Dim targetYM_WareStr As String = SeirekiToWareki(SrvTeikyoYM, "yyyyMM") '提供年月の年号変換
            ' This relies on the converted string's character positions: 0–1 are the era, 2–3 the
            ' year and 5–6 the month. Leading zeros are trimmed for the text boxes, e.g. "05"
            ' becomes "5".
            cmbSrvTeikyoYM_E.SelectedValue = targetYM_WareStr.Substring(0, 2)
            txtSrvTeikyoYM_Y.Text = targetYM_WareStr.Substring(2, 2).TrimStart(CChar("0"))
            txtSrvTeikyoYM_M.Text = targetYM_WareStr.Substring(5, 2).TrimStart(CChar("0"))

            datbase = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            datbase.Connect()

            Dim prmArray() As String
            ' The same parameters feed both the recipient query and the contract query, in this
            ' order.
            prmArray = New String() {gOfficeNo, SyokisaiCityNo, JksyNo, SrvTeikyoYM, "02"}

            ' Rows(0) is read without a count check. A recipient with no matching row throws, and
            ' the error goes to the caller.
            Dim JksyInfoDT As DataTable = datbase.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_JksyInfo",
                                                                        prmArray).Tables(0)
            '受給者証番号
            txtJksyNo.Text = JksyNo
            '受給者氏名
            lblSrvJksyName.Text = JksyInfoDT.Rows(0).Item("JKSY_NAME").ToString
            '自動作成区分
            lblSrvJidoName.Text = JksyInfoDT.Rows(0).Item("JIDO_NAME").ToString
            '所管地域名称 対象とした所管地域名称
            lblSrvCityName.Text = JksyInfoDT.Rows(0).Item("SYOKISAI_CITY_NAME").ToString
            '最大利用可能額
            If String.IsNullOrWhiteSpace(JksyInfoDT.Rows(0).Item("RIYOFTN_MAXGAKU").ToString) Then
                ' A blank maximum leaves the label empty instead of showing "0 円".
                lblSrvRiyoFtnMaxGaku.Text = ""
            Else
                ' The value must parse as an Integer, e.g. 37200 shows as "37,200 円". A blank
                ' value leaves the label empty.
                lblSrvRiyoFtnMaxGaku.Text = Integer.Parse(JksyInfoDT.Rows(0).Item("RIYOFTN_MAXGAKU").ToString).ToString("#,##0 円")
            End If

            ' The contracts use the same parameter array, so they share the recipient query's
            ' keys.
            Dim KeiyakuDT As DataTable = datbase.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_JksyInfoKeiyaku",
                                                                        prmArray).Tables(0)
            '表示用 契約内容
            dgvKeiyaku.DataSource = KeiyakuDT
            ' Cleared so that no contract row appears selected after binding.
            dgvKeiyaku.ClearSelection()

        Catch ex As Exception
            ' Rethrown after Finally has disconnected.
            Throw ex
        Finally
            If IsNothing(datbase) = False Then
                If datbase.IsConnect() = True Then
                    datbase.DisConnect()
                End If
                datbase = Nothing
            End If
        End Try

    End Sub
#End Region '表示制御関数

#Region "データグリッド"

    ''' <summary>
    ''' Application.Idle fires when the message queue empties, after the click handler and any
    ''' message boxes it showed have finished. This is where the repeat-click guard is released.
    ''' </summary>
    Private Sub Application_Idle(sender As Object, e As EventArgs)
        gBtnProcessing = False
    End Sub

    ''' <summary>
    ''' Application.Idle is a static event, so removing the handler stops the closed form from still
    ''' receiving it.
    ''' </summary>
    Private Sub G072_SrvTeikyoInput02_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' アイドルイベント解除
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub

    '------------------セルコンボボックス変換部分 ※メイン処理内で呼び出し------------------
    '請求給付費種類　コンボボックスオンジェネレート
    Private Sub SetCmbSeikyuSrv(ByVal RowNo As Integer, ByVal TempSanteiNum As String, Optional ByRef SeikyuSrvCount As Integer = 0)

        ' Rebuilds one row's service combo from a count. The list query uses the form's keys
        ' pSyokisaiCityNo, pSrvTeikyoYM and pJksyNo, so those must hold the current record's keys
        ' when this runs.
        Dim datbase As Common.DataBase.AccessAccdb = Nothing
        Try
            Dim TempSanteiNum_100 As String = ""
            Dim MeisaiSeikyuSrvList As New DataTable
            Dim MeisaiSeikyuSrvCmbc As DataGridViewComboBoxCell

            ' The cast requires the service column to hold combo cells.
            MeisaiSeikyuSrvCmbc = CType(dgvMeisai.Rows(RowNo).Cells("SEIKYU_SRV"), DataGridViewComboBoxCell)

            ' The cell value, data source and items are cleared first, so a blank count always
            ' leaves an empty combo.
            dgvMeisai.Rows(RowNo).Cells("SEIKYU_SRV").Value = ""
            ' The data source is detached before Items.Clear, since a combo cell's Items cannot be
            ' changed while a data source is bound.
            MeisaiSeikyuSrvCmbc.DataSource = Nothing
            MeisaiSeikyuSrvCmbc.Items.Clear()
            If Not String.IsNullOrWhiteSpace(TempSanteiNum) Then
                ' The count is scaled by 100 and rounded to a whole number for the query, e.g.
                ' "1.5" becomes "150".
                TempSanteiNum_100 = Format(Decimal.Parse(TempSanteiNum) * 100, "0")
            Else
                ' Exit Sub still runs Finally, where no connection exists yet.
                Exit Sub
            End If

            datbase = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            datbase.Connect()
            ' The count is passed in its scaled form, for example "150" for 1.5.
            MeisaiSeikyuSrvList = datbase.GetDataSetForResource(gAsmName & ".TaniCnt", "SEL_SeikyuSrvList",
                                                                gOfficeNo, pSyokisaiCityNo, "02", pSrvTeikyoYM, TempSanteiNum_100, pJksyNo).Tables(0)

            MeisaiSeikyuSrvCmbc.DataSource = MeisaiSeikyuSrvList
            MeisaiSeikyuSrvCmbc.DisplayMember = "TEXT_M"
            ' TEXT_M is shown in the list, while VALUE_M is the value stored in the cell.
            MeisaiSeikyuSrvCmbc.ValueMember = "VALUE_M"
            ' The item count is returned to the caller through the ByRef parameter.
            SeikyuSrvCount = MeisaiSeikyuSrvList.Rows.Count
            If SeikyuSrvCount > 0 Then
                ' When the list is not empty, the first row's second column is preselected.
                MeisaiSeikyuSrvCmbc.Value = MeisaiSeikyuSrvCmbc.Items(0).Row.ItemArray(1)
                ' The drop-down width is changed only when there are entries.
                MeisaiSeikyuSrvCmbc.DropDownWidth = 370
            End If

        Catch ex As Exception
            ' A non-numeric count fails in Decimal.Parse and reaches the caller from here.
            Throw ex
        Finally
            If IsNothing(datbase) = False Then
                If datbase.IsConnect() = True Then
                    datbase.DisConnect()
                End If
                datbase = Nothing
            End If
        End Try

    End Sub

    '時間の修正関数
    Function Create_TimeFormat(ByVal BeforeTime As String) As String
        ' Normalises typed time text into "HH:mm". Input with no colon and an unsupported length
        ' gives an empty string.
        Dim ResultTime As String
        Try
            ' Examples: "9:5" gives "09:50" because the minutes are right-padded, and ":" alone
            ' gives "00:00".
            If BeforeTime.IndexOf(":") >= 0 Then
                Dim LeftTime As String
                Dim RightTime As String

                ' InStr is 1-based, so this is the number of characters before the colon, for
                ' example 1 for "9:5". RightPos is the number after it, also 1 there.
                Dim LeftPos As Integer = InStr(BeforeTime, ":") - 1
                Dim RightPos As Integer = BeforeTime.Length - InStr(BeforeTime, ":")
                ' Both counts are zero only for a lone ":".
                If LeftPos = 0 And RightPos = 0 Then
                    LeftTime = "00"
                    RightTime = "00"
                Else
                    ' Hours are left-padded and minutes right-padded. For example, ":5" gives
                    ' "00:50" and "12:3" gives "12:30".
                    Dim LeftTime_Before As String = Microsoft.VisualBasic.Left(BeforeTime, LeftPos)
                    Dim RightTime_Before As String = Microsoft.VisualBasic.Right(BeforeTime, RightPos)
                    LeftTime = LeftTime_Before.PadLeft(2, "0"c)
                    RightTime = RightTime_Before.PadRight(2, "0"c)
                End If

                ResultTime = LeftTime & ":" & RightTime
            ElseIf BeforeTime.IndexOf(":") = -1 Then
                ' Without a colon the digits are read as hour then minutes, e.g. "9" gives
                ' "09:00", "10" gives "10:00" and "0930" gives "09:30".
                Select Case BeforeTime.Length
                    Case 1
                        ' A single digit is an hour, for example "9" becomes "0900".
                        ResultTime = "0" & BeforeTime & "00"
                    Case 2
                        ResultTime = BeforeTime & "00"
                    Case 3
                        ' Three digits take the first two as the hour. For example, "123" becomes
                        ' "1230" and then "12:30".
                        ResultTime = BeforeTime & "0"
                    Case 4
                        ResultTime = BeforeTime
                    Case Else
                        ' An empty string, or five or more characters, gives an empty result.
                        ResultTime = ""
                End Select
                ' The colon goes after the second digit of the four-digit form.
                If ResultTime <> "" Then ResultTime = ResultTime.Insert(2, ":")
            Else
                '非該当
                ResultTime = ""
            End If

        Catch ex As Exception
            Throw ex
        End Try

        Return ResultTime
    End Function
    '実利用時間の計算
    Function Calc_Time(ByVal StartTime As String, ByVal EndTime As String, ByVal NextDayFlag As Boolean) As String
        ' Returns the span between two "HH:mm" times as hours and minutes. The end is moved one
        ' day later when the next-day flag is set.
        Try
            Dim ResultTime As String
            Dim ResultTimeSpan As TimeSpan
            Dim TimeSpan_Add As Integer
            If NextDayFlag = True Then
                TimeSpan_Add = 1
            Else
                TimeSpan_Add = 0
            End If

            ' Both times must be "HH:mm" with a two-digit hour. Minutes are taken from the right
            ' using the colon position counted from the left, so "9:30" would not split correctly.
            Dim Start_Hour As Integer = Integer.Parse(Microsoft.VisualBasic.Left(StartTime, InStr(StartTime, ":") - 1))
            ' For "09:30" the colon is at position 3, so two characters are taken from each side:
            ' "09" and "30".
            Dim Start_Minute As Integer = Integer.Parse(Microsoft.VisualBasic.Right(StartTime, InStr(StartTime, ":") - 1))
            Dim End_Hour As Integer = Integer.Parse(Microsoft.VisualBasic.Left(EndTime, InStr(EndTime, ":") - 1))
            Dim End_Minute As Integer = Integer.Parse(Microsoft.VisualBasic.Right(EndTime, InStr(EndTime, ":") - 1))

            Dim StartTS As New TimeSpan(0, Start_Hour, Start_Minute, 0)
            ' A next-day end adds one day, e.g. 22:00 to 01:30 next day gives 1.01:30 − 22:00 =
            ' 3:30.
            Dim EndTS As New TimeSpan(TimeSpan_Add, End_Hour, End_Minute, 0)

            ' Without the flag, 22:00 to 01:30 gives a negative span and so an empty result below.
            ResultTimeSpan = EndTS - StartTS

            ' A negative span (end before start without the next-day flag) yields an empty string.
            If ResultTimeSpan.TotalHours >= 0 Then
                ' A whole-hour span such as 3:00 gives "3", padded to "03". A fractional one gives
                ' text such as "3.5".
                Dim TempTotalHours As String = ResultTimeSpan.TotalHours.ToString.PadLeft(2, "0"c)
                ' Only the minutes component of the span is formatted, with a leading colon, for
                ' example ":30".
                Dim TempRightTime As String = ResultTimeSpan.ToString("\:mm")
                ' TotalHours can be fractional, e.g. 3.5 for 3:30. Only the whole-hour part is
                ' kept and padded, giving "03", then ":30" is appended. Spans over 24 hours keep
                ' all hours, e.g. "25:00".
                If TempTotalHours.IndexOf(".") >= 1 Then
                    TempTotalHours = Strings.Left(TempTotalHours, Strings.InStr(TempTotalHours, ".") - 1).PadLeft(2, "0"c)
                End If
                ' For example, "03" and ":30" give "03:30".
                ResultTime = TempTotalHours & TempRightTime
            Else
                ResultTime = ""
            End If

            Return ResultTime

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "プルダウンリスト作成"
    'サービス提供年月　和暦プルダウンリスト作成
    Private Sub TeikyoYM_Create()
        ' Fills the era combo, then sets the era, year and month controls to the month before the
        ' current date.
        Try
            Dim EraComboboxDt As New DataTable
            ' The loop below assumes the combo items come in the same order as the rows of this
            ' array.
            Dim EraComboboxArray As String(,) = GetEraNameList(4, False)
            ' The array becomes the combo's DataTable, whose TEXT_M and VALUE_M columns are bound
            ' next.
            fncCreateDataTable(EraComboboxDt, EraComboboxArray)
            cmbSrvTeikyoYM_E.DataSource = EraComboboxDt
            cmbSrvTeikyoYM_E.DisplayMember = "TEXT_M"
            cmbSrvTeikyoYM_E.ValueMember = "VALUE_M"

            ' With the Japanese calendar set on the culture, the "gg" format gives the era name
            ' instead of a Western year.
            Dim Jpcalendar As New CultureInfo("ja-JP", True)
            Jpcalendar.DateTimeFormat.Calendar = New JapaneseCalendar()
            ' The default provision month is the month before today.
            Dim SysDt As DateTime = DateTime.Now.AddMonths(-1)
            ' Taken from a date one month back, so in January the era of the previous December is
            ' used.
            Dim JapaneseEra As String = SysDt.ToString("gg", Jpcalendar)

            ' The era is matched against column 1 of the array, and the same position is selected
            ' in the combo. Without a match, the selection left by binding is kept.
            For counter = 0 To cmbSrvTeikyoYM_E.Items.Count - 1
                If JapaneseEra = EraComboboxArray(counter, 1) Then
                    cmbSrvTeikyoYM_E.SelectedIndex = counter
                    Exit For
                End If
            Next
            ' "ggy" minus the era text leaves the bare era year, e.g. "6", with no padding.
            txtSrvTeikyoYM_Y.Text = SysDt.ToString("ggy", Jpcalendar).Replace(JapaneseEra, "")
            ' The month is not padded, for example "4". Registration pads it to two digits.
            txtSrvTeikyoYM_M.Text = SysDt.Month.ToString

        Catch ex As Exception
            ' A plain Throw keeps the original stack trace for the caller.
            Throw
        End Try
    End Sub

#End Region
End Class
