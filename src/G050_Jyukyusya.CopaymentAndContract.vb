' Manages two entry panels on this form: one for copayment cap rows and one for contract supply
' rows. Selecting a grid row copies its stored strings back into the edit controls. The contract
' add and update handlers validate those controls, build date strings in the fixed layout of era
' code plus yy年MM月dd日, and write them into the grid. The button handlers share gBtnProcessing as a
' double-click guard: a handler returns at once while it is set, sets it itself, and
' Application_Idle clears it. Handler errors are logged to a text file and reported with message
' E900, while the Init helpers rethrow to their caller.
Option Compare Text
Imports System.Windows
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.Message
Imports System.Data.OleDb

Partial Public Class G050_Jyukyusya
    Inherits System.Windows.Forms.Form

#Region " 利用者負担上限額情報関連 "
    ''' <summary>
    ''' Deletes every checked copayment row once at least one is confirmed checked, then clears the
    ''' edit fields and renumbers RIYOFTN_NO from 1.
    ''' </summary>
    Private Sub btnRiyoFtnDelete_Click(sender As Object, e As EventArgs) Handles btnRiyoFtnDelete.Click
        Try
            ' gBtnProcessing stays set on every exit path, including validation exits. Only
            ' Application_Idle clears it, so a repeat click handled before the loop goes idle is
            ' ignored.
            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True

            '未チェックなら処理せず終了して確認メッセージを表示
            Dim flg As Boolean = False
            ' One checked row is enough, so the scan stops at the first one it finds.
            For i As Integer = 0 To dgvRiyoFtnList.Rows.Count - 1
                ' Under late binding, a cell whose value is Nothing compares as False, so rows
                ' whose box was never touched count as unchecked.
                If dgvRiyoFtnList.Rows(i).Cells("RIYOFTN_CHECK").Value = True Then
                    flg = True
                    Exit For
                End If
            Next
            If flg = False OrElse dgvRiyoFtnList.Rows.Count = 0 Then
                Message.ShowMessage("E002", "削除する利用者負担上限月額情報")
                Exit Sub
            End If

            ' Walks from the last row to the first so removing a row does not shift the indexes of
            ' rows still to be visited. For example, with rows 1 and 3 checked, removing 3 first
            ' leaves row 1 at index 1.
            For index As Integer = dgvRiyoFtnList.Rows.Count - 1 To 0 Step -1
                If dgvRiyoFtnList.Rows(index).Cells("RIYOFTN_CHECK").Value = True Then
                    ' 連結中は元の DataTable の行を削除する（Mono の RemoveAt は一覧の行だけを消し DataTable の行を残す）
                    If dgvRiyoFtnList.DataSource Is Nothing Then dgvRiyoFtnList.Rows.RemoveAt(index) Else CType(dgvRiyoFtnList.Rows(index).DataBoundItem, DataRowView).Delete()
                End If
            Next index

            '情報項目クリア
            Call InitRiyoFtn()

            '行番号クリア＆振り直し
            For index As Integer = 0 To dgvRiyoFtnList.Rows.Count - 1
                ' Rewriting the numbers keeps the remaining rows at 1..n with no gaps; deleting
                ' the second of three rows turns 1,3 into 1,2.
                dgvRiyoFtnList.Rows(index).Cells("RIYOFTN_NO").Value = (index + 1).ToString
            Next index

        Catch ex As Exception
            ' Records the time, method name and full exception text in the "_CSCT" log, then shows
            ' the generic E900 message instead of letting the exception leave the event handler.
            Dim lf As New LogTextFile("_CSCT")
            lf.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            lf.Close()
            lf = Nothing
            ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Setting Handled suppresses the keystroke, so a rejected character never reaches the amount
    ''' text.
    ''' </summary>
    Private Sub txtRiyoFtnMaxGaku_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRiyoFtnMaxGaku.KeyPress
        '数字とバックスペース以外の時は、イベントをキャンセルする
        If e.KeyChar < Chr(&H30) OrElse Chr(&H39) < e.KeyChar Then
            If e.KeyChar <> Chr(&H8) Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removing the separators on entry lets the user edit bare digits, e.g. "12,345" becomes
    ''' "12345".
    ''' </summary>
    Private Sub txtRiyoFtnMaxGaku_Enter(sender As Object, e As EventArgs) Handles txtRiyoFtnMaxGaku.Enter
        '入力されている場合はコンマを外す
        If (Not String.IsNullOrWhiteSpace(txtRiyoFtnMaxGaku.Text)) Then
            txtRiyoFtnMaxGaku.Text = txtRiyoFtnMaxGaku.Text.Replace(",", "")
        End If
    End Sub
    Private Sub txtRiyoFtnMaxGaku_Leave(sender As Object, e As EventArgs) Handles txtRiyoFtnMaxGaku.Leave
        '入力されている場合はコンマを付加する
        If (Not String.IsNullOrWhiteSpace(txtRiyoFtnMaxGaku.Text)) AndAlso IsHalfNumber(txtRiyoFtnMaxGaku.Text) = True Then
            ' Reformats only when the text passed IsHalfNumber, so Integer.Parse receives a digit
            ' string; "12345" becomes "12,345".
            txtRiyoFtnMaxGaku.Text = Integer.Parse(txtRiyoFtnMaxGaku.Text).ToString("#,##0")
        End If
    End Sub
    ''' <summary>
    ''' Copies the entered row back into the edit controls so its values can be reviewed or changed.
    ''' </summary>
    Private Sub dgvRiyoFtnList_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRiyoFtnList.RowEnter
        Try
            'グリッド内のデータが空の場合には入力ボックスへのデータ反映処理を行わない
            If dgvRiyoFtnList.Rows(e.RowIndex).Cells("RIYOFTN_MAXGAKU").Value Is DBNull.Value Or dgvRiyoFtnList.Rows(e.RowIndex).Cells("RIYOFTN_MAXGAKU").Value Is Nothing Then
                Exit Sub
            End If

            ' The grid stores the amount with a " 円" suffix. Stripping it leaves the
            ' comma-formatted number, and the Enter handler removes the commas once the box gets
            ' focus.
            txtRiyoFtnMaxGaku.Text = dgvRiyoFtnList.Rows(e.RowIndex).Cells("RIYOFTN_MAXGAKU").Value.ToString.Replace(" 円", "")

            '暦／和暦区分
            Dim RiyoFutanStrYmdValue As String = dgvRiyoFtnList.Rows(e.RowIndex).Cells("TEKIYO_STR_YMD").Value.ToString
            ' Date cells are read by fixed positions: 0–1 era, 2–3 year, 5–6 month, 8–9 day. A
            ' stored "ee05年04月01日" fills the boxes with 5, 4 and 1 after TrimStart drops the
            ' leading zeros.
            cmbRiyoFtnStr_E.SelectedValue = RiyoFutanStrYmdValue.Substring(0, 2)
            txtRiyoFtnStr_Y.Text = RiyoFutanStrYmdValue.Substring(2, 2).TrimStart("0")     '年月日
            txtRiyoFtnStr_M.Text = RiyoFutanStrYmdValue.Substring(5, 2).TrimStart("0")     '年月日
            txtRiyoFtnStr_D.Text = RiyoFutanStrYmdValue.Substring(8, 2).TrimStart("0")     '年月日

            '暦／和暦区分
            Dim RiyoFutanEndYmdValue As String = dgvRiyoFtnList.Rows(e.RowIndex).Cells("TEKIYO_END_YMD").Value.ToString
            cmbRiyoFtnEnd_E.SelectedValue = RiyoFutanEndYmdValue.Substring(0, 2)
            txtRiyoFtnEnd_Y.Text = RiyoFutanEndYmdValue.Substring(2, 2).TrimStart("0")    '年月日
            txtRiyoFtnEnd_M.Text = RiyoFutanEndYmdValue.Substring(5, 2).TrimStart("0")    '年月日
            txtRiyoFtnEnd_D.Text = RiyoFutanEndYmdValue.Substring(8, 2).TrimStart("0")    '年月日

        Catch ex As Exception
            Dim lf As New LogTextFile("_CSCT")
            lf.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            lf.Close()
            lf = Nothing
            ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' 利用者負担上限額情報関連項目クリア処理
    ''' </summary>
    Private Sub InitRiyoFtn()
        ' Resets the copayment edit controls and returns both era combos to their first entry.
        ' Exceptions are rethrown so the calling handler's Catch logs them and shows E900.
        Try
            txtRiyoFtnMaxGaku.Text = String.Empty
            cmbRiyoFtnStr_E.SelectedIndex = 0
            txtRiyoFtnStr_Y.Text = String.Empty
            txtRiyoFtnStr_M.Text = String.Empty
            txtRiyoFtnStr_D.Text = String.Empty
            cmbRiyoFtnEnd_E.SelectedIndex = 0
            txtRiyoFtnEnd_Y.Text = String.Empty
            txtRiyoFtnEnd_M.Text = String.Empty
            txtRiyoFtnEnd_D.Text = String.Empty

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region " 契約支給量情報関連 "
    ''' <summary>
    ''' Clears only the contract edit controls; the grid rows are left unchanged.
    ''' </summary>
    Private Sub btnKeiyakuClear_Click(sender As Object, e As EventArgs) Handles btnKeiyakuClear.Click
        Try
            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True
            Call InitKeiyaku()
        Catch ex As Exception
            Dim lf As New LogTextFile("_CSCT")
            lf.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            lf.Close()
            lf = Nothing
            ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Validates the contract edit controls and rejects a period that overlaps an existing row with
    ''' the same service code. It then appends a row, renumbers KEIYAKU_NO and clears the inputs.
    ''' </summary>
    Private Sub btnKeiyakuAdd_Click(sender As Object, e As EventArgs) Handles btnKeiyakuAdd.Click
        Try

            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True

#Region "入力チェック処理"
            ' The combo's displayed text is the value stored in the grid. Its first six characters
            ' serve as the service code in the overlap check and in RowEnter.
            Dim cmbKetteiSrvCdVal As String = cmbKetteiSrvCd.Text
            '決定サービスコード必須エラーチェック
            If String.IsNullOrWhiteSpace(cmbKetteiSrvCdVal) Then
                ShowMessage("E002", "決定サービスコード")
                Exit Sub
            End If


            '契約支給量チェック
            Dim txtKeiyakuShikyuryoVal As String = txtKeiyakuShikyuryo.Text
            '必須チェック
            If String.IsNullOrWhiteSpace(txtKeiyakuShikyuryoVal) Then
                ShowMessage("E003", "契約支給量")
                Exit Sub
            End If
            '数値精度チェック
            Dim TxtKeiyakuShikyuryoVal_Split As String() = txtKeiyakuShikyuryoVal.Split(".")
            If TxtKeiyakuShikyuryoVal_Split.Length > 2 Then
                ShowMessage("E007", "契約支給量")
                Exit Sub
            ElseIf TxtKeiyakuShikyuryoVal_Split.Length = 2 Then
                If TxtKeiyakuShikyuryoVal_Split(0).Length > 3 OrElse
                   TxtKeiyakuShikyuryoVal_Split(1).Length > 2 OrElse
                   IsHalfNumber(TxtKeiyakuShikyuryoVal_Split(0)) = False OrElse
                   IsHalfNumber(TxtKeiyakuShikyuryoVal_Split(1)) = False OrElse
                   String.IsNullOrWhiteSpace(TxtKeiyakuShikyuryoVal_Split(0)) OrElse
                   String.IsNullOrWhiteSpace(TxtKeiyakuShikyuryoVal_Split(1)) Then
                    ShowMessage("E005", "契約支給量", "整数部3桁、小数部2桁の形式")
                    Exit Sub
                End If
            Else
                If txtKeiyakuShikyuryoVal.Length > 3 OrElse
                   IsHalfNumber(txtKeiyakuShikyuryoVal) = False Then
                    ShowMessage("E005", "契約支給量", "整数部3桁、小数部2桁の形式")
                    Exit Sub
                End If
            End If

            '契約期間（開始）必須チェック
            If cmbKeiyakuStr_E.SelectedValue.ToString = "0" OrElse String.IsNullOrWhiteSpace(txtKeiyakuStr_Y.Text) OrElse String.IsNullOrWhiteSpace(txtKeiyakuStr_M.Text) OrElse String.IsNullOrWhiteSpace(txtKeiyakuStr_D.Text) Then
                ShowMessage("E003", "契約期間（開始）")
                Exit Sub
            End If

            '契約期間（終了）必須チェック
            If cmbKeiyakuEnd_E.SelectedValue.ToString = "0" OrElse String.IsNullOrWhiteSpace(txtKeiyakuEnd_Y.Text) OrElse String.IsNullOrWhiteSpace(txtKeiyakuEnd_M.Text) OrElse String.IsNullOrWhiteSpace(txtKeiyakuEnd_D.Text) Then
                ShowMessage("E003", "契約期間（終了）")
                Exit Sub
            End If

            '契約期間（開始）の日付の妥当性チェック
            Dim tmpkeiyakuYmd As String = (cmbKeiyakuStr_E.SelectedValue.ToString() + txtKeiyakuStr_Y.Text.PadLeft(2, "0"c) + "年" + txtKeiyakuStr_M.Text.PadLeft(2, "0"c) + "月" + txtKeiyakuStr_D.Text.PadLeft(2, "0"c) + "日")
            ' Validity is checked with CheckWareki first, before WarekiToSeireki converts the same
            ' string for the order and overlap comparisons below.
            If CheckWareki(tmpkeiyakuYmd, "ggyy年MM月dd日") = False Then
                ShowMessage("E007", "契約期間（開始）")
                Exit Sub
            End If

            '契約期間（終了）の日付の妥当性チェック
            Dim tmpkeiyakuEndYmd As String = (cmbKeiyakuEnd_E.SelectedValue.ToString() + txtKeiyakuEnd_Y.Text.PadLeft(2, "0"c) + "年" + txtKeiyakuEnd_M.Text.PadLeft(2, "0"c) + "月" + txtKeiyakuEnd_D.Text.PadLeft(2, "0"c) + "日")
            If CheckWareki(tmpkeiyakuEndYmd, "ggyy年MM月dd日") = False Then
                ShowMessage("E007", "契約期間（終了）")
                Exit Sub
            End If

            '契約期間（開始）＞契約期間（終了）チェック
            If WarekiToSeireki(tmpkeiyakuYmd, "ggyy年MM月dd日") > WarekiToSeireki(tmpkeiyakuEndYmd, "ggyy年MM月dd日") Then
                ShowMessage("E012", "契約期間（開始）と契約期間（終了）の関係")
                Exit Sub
            End If


            ' Two periods with the same six-character code overlap when each starts no later than
            ' the other ends. Bounds are inclusive, so an existing Apr 1–Jun 30 row and a new Jun
            ' 30–Jul 31 entry collide and show E008.
            If (dgvKeiyakuList.Rows.Count > 0) Then
                For index As Integer = 0 To dgvKeiyakuList.Rows.Count - 1
                    '決定サービスコードが一致していて再度期間が重複している場合はエラー
                    If cmbKetteiSrvCd.Text.TrimStart("").Substring(0, 6) = CStr(dgvKeiyakuList.Rows(index).Cells("KETTEI_SRV_CD").Value.ToString().TrimStart("").Substring(0, 6)) AndAlso
                        (WarekiToSeireki(CStr(dgvKeiyakuList.Rows(index).Cells("KEIYAKU_STR_YMD").Value), "ggyy年MM月dd日") <= WarekiToSeireki(tmpkeiyakuEndYmd, "ggyy年MM月dd日")) AndAlso
                        (WarekiToSeireki(tmpkeiyakuYmd, "ggyy年MM月dd日") <= WarekiToSeireki(CStr(dgvKeiyakuList.Rows(index).Cells("Keiyaku_END_YMD").Value), "ggyy年MM月dd日")) Then
                        ShowMessage("E008", "すでに追加されている契約期間")
                        Exit Sub
                    End If
                Next index

            End If

#End Region

            ' An unbound grid gets its row directly, and a bound grid gets it through its data
            ' source. In both cases the code then treats the last grid row as the new one.
            If dgvKeiyakuList.DataSource Is Nothing Then
                dgvKeiyakuList.Rows.Add()
            Else
                dgvKeiyakuList.DataSource.Rows.Add()
            End If
            Dim setIndex As Integer = dgvKeiyakuList.Rows.Count - 1
            dgvKeiyakuList.Rows(setIndex).Cells("KETTEI_SRV_CD").Value = cmbKetteiSrvCdVal.TrimStart("")
            ' The supply is stored with a " 時間／月" suffix, which RowEnter strips when the row is
            ' loaded back.
            dgvKeiyakuList.Rows(setIndex).Cells("KEIYAKU_SHIKYURYO").Value = txtKeiyakuShikyuryoVal + " 時間／月"
            dgvKeiyakuList.Rows(setIndex).Cells("KEIYAKU_STR_YMD").Value = tmpkeiyakuYmd
            dgvKeiyakuList.Rows(setIndex).Cells("KEIYAKU_END_YMD").Value = tmpkeiyakuEndYmd

            '行番号クリア＆振り直し
            For index As Integer = 0 To dgvKeiyakuList.Rows.Count - 1
                dgvKeiyakuList.Rows(index).Cells("KEIYAKU_NO").Value = (index + 1).ToString
            Next index


            Call InitKeiyaku()
            ' Clearing the selection leaves no row marked, so a following Update has no target
            ' until a row is selected again.
            dgvKeiyakuList.ClearSelection()

        Catch ex As Exception
            Dim lf As New LogTextFile("_CSCT")
            lf.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            lf.Close()
            lf = Nothing
            ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites the current row with validated input and exits silently when no row is selected.
    ''' The overlap check skips selected rows, so a row is not compared with its own previous
    ''' period.
    ''' </summary>
    Private Sub btnKeiyakuUpd_Click(sender As Object, e As EventArgs) Handles btnKeiyakuUpd.Click
        Try
            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True

            If dgvKeiyakuList.SelectedRows.Count <= 0 Then
                Exit Sub
            End If

#Region "入力チェック処理"
            Dim cmbKetteiSrvCdVal As String = cmbKetteiSrvCd.Text
            '決定サービスコード必須エラーチェック
            If String.IsNullOrWhiteSpace(cmbKetteiSrvCdVal) Then
                ShowMessage("E002", "決定サービスコード")
                Exit Sub
            End If


            '契約支給量チェック
            Dim txtKeiyakuShikyuryoVal As String = txtKeiyakuShikyuryo.Text
            '必須チェック
            If String.IsNullOrWhiteSpace(txtKeiyakuShikyuryoVal) Then
                ShowMessage("E003", "契約支給量")
                Exit Sub
            End If
            '数値精度チェック
            Dim TxtKeiyakuShikyuryoVal_Split As String() = txtKeiyakuShikyuryoVal.Split(".")
            If TxtKeiyakuShikyuryoVal_Split.Length > 2 Then
                ShowMessage("E007", "契約支給量")
                Exit Sub
            ElseIf TxtKeiyakuShikyuryoVal_Split.Length = 2 Then
                If TxtKeiyakuShikyuryoVal_Split(0).Length > 3 OrElse
                   TxtKeiyakuShikyuryoVal_Split(1).Length > 2 OrElse
                   IsHalfNumber(TxtKeiyakuShikyuryoVal_Split(0)) = False OrElse
                   IsHalfNumber(TxtKeiyakuShikyuryoVal_Split(1)) = False OrElse
                   String.IsNullOrWhiteSpace(TxtKeiyakuShikyuryoVal_Split(0)) OrElse
                   String.IsNullOrWhiteSpace(TxtKeiyakuShikyuryoVal_Split(1)) Then
                    ShowMessage("E005", "契約支給量", "整数部3桁、小数部2桁の形式")
                    Exit Sub
                End If
            Else
                If txtKeiyakuShikyuryoVal.Length > 3 OrElse
                   IsHalfNumber(txtKeiyakuShikyuryoVal) = False Then
                    ShowMessage("E005", "契約支給量", "整数部3桁、小数部2桁の形式")
                    Exit Sub
                End If
            End If

            '契約期間（開始）必須チェック
            If cmbKeiyakuStr_E.SelectedValue.ToString = "0" OrElse String.IsNullOrWhiteSpace(txtKeiyakuStr_Y.Text) OrElse String.IsNullOrWhiteSpace(txtKeiyakuStr_M.Text) OrElse String.IsNullOrWhiteSpace(txtKeiyakuStr_D.Text) Then
                ShowMessage("E003", "契約期間（開始）")
                Exit Sub
            End If

            '契約期間（終了）必須チェック
            If cmbKeiyakuEnd_E.SelectedValue.ToString = "0" OrElse String.IsNullOrWhiteSpace(txtKeiyakuEnd_Y.Text) OrElse String.IsNullOrWhiteSpace(txtKeiyakuEnd_M.Text) OrElse String.IsNullOrWhiteSpace(txtKeiyakuEnd_D.Text) Then
                ShowMessage("E003", "契約期間（終了）")
                Exit Sub
            End If

            '契約期間（開始）の日付の妥当性チェック
            Dim tmpkeiyakuYmd As String = (cmbKeiyakuStr_E.SelectedValue.ToString() + txtKeiyakuStr_Y.Text.PadLeft(2, "0"c) + "年" + txtKeiyakuStr_M.Text.PadLeft(2, "0"c) + "月" + txtKeiyakuStr_D.Text.PadLeft(2, "0"c) + "日")
            If CheckWareki(tmpkeiyakuYmd, "ggyy年MM月dd日") = False Then
                ShowMessage("E007", "契約期間（開始）")
                Exit Sub
            End If

            '契約期間（終了）の日付の妥当性チェック
            Dim tmpkeiyakuEndYmd As String = (cmbKeiyakuEnd_E.SelectedValue.ToString() + txtKeiyakuEnd_Y.Text.PadLeft(2, "0"c) + "年" + txtKeiyakuEnd_M.Text.PadLeft(2, "0"c) + "月" + txtKeiyakuEnd_D.Text.PadLeft(2, "0"c) + "日")
            If CheckWareki(tmpkeiyakuEndYmd, "ggyy年MM月dd日") = False Then
                ShowMessage("E007", "契約期間（終了）")
                Exit Sub
            End If

            '契約期間（開始）＞契約期間（終了）チェック
            If WarekiToSeireki(tmpkeiyakuYmd, "ggyy年MM月dd日") > WarekiToSeireki(tmpkeiyakuEndYmd, "ggyy年MM月dd日") Then
                ShowMessage("E012", "契約期間（開始）と契約期間（終了）の関係")
                Exit Sub
            End If


            If (dgvKeiyakuList.Rows.Count > 0) Then
                For index As Integer = 0 To dgvKeiyakuList.Rows.Count - 1
                    ' Skipping the selected row lets an unchanged or shortened period be saved
                    ' back without colliding with itself.
                    If dgvKeiyakuList.Rows(index).Selected = True Then
                        Continue For
                    End If
                    '決定サービスコードが一致していて再度期間が重複している場合はエラー
                    If cmbKetteiSrvCd.Text.TrimStart("").Substring(0, 6) = CStr(dgvKeiyakuList.Rows(index).Cells("KETTEI_SRV_CD").Value.ToString().TrimStart("").Substring(0, 6)) AndAlso
                        (WarekiToSeireki(CStr(dgvKeiyakuList.Rows(index).Cells("KEIYAKU_STR_YMD").Value), "ggyy年MM月dd日") <= WarekiToSeireki(tmpkeiyakuEndYmd, "ggyy年MM月dd日")) AndAlso
                        (WarekiToSeireki(tmpkeiyakuYmd, "ggyy年MM月dd日") <= WarekiToSeireki(CStr(dgvKeiyakuList.Rows(index).Cells("Keiyaku_END_YMD").Value), "ggyy年MM月dd日")) Then
                        ShowMessage("E008", "すでに追加されている契約期間")
                        Exit Sub
                    End If
                Next index

            End If

#End Region
            ' The target row comes from CurrentCell rather than from SelectedRows, so it is
            ' whichever row holds the current cell.
            Dim setIndex As Integer = dgvKeiyakuList.CurrentCell.RowIndex
            dgvKeiyakuList.Rows(setIndex).Cells("KETTEI_SRV_CD").Value = cmbKetteiSrvCdVal.TrimStart("")
            dgvKeiyakuList.Rows(setIndex).Cells("KEIYAKU_SHIKYURYO").Value = txtKeiyakuShikyuryoVal + " 時間／月"
            dgvKeiyakuList.Rows(setIndex).Cells("KEIYAKU_STR_YMD").Value = tmpkeiyakuYmd
            dgvKeiyakuList.Rows(setIndex).Cells("KEIYAKU_END_YMD").Value = tmpkeiyakuEndYmd

            '行番号クリア＆振り直し
            For index As Integer = 0 To dgvKeiyakuList.Rows.Count - 1
                dgvKeiyakuList.Rows(index).Cells("KEIYAKU_NO").Value = (index + 1).ToString
            Next index


            Call InitKeiyaku()
            dgvKeiyakuList.ClearSelection()

        Catch ex As Exception
            Dim lf As New LogTextFile("_CSCT")
            lf.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            lf.Close()
            lf = Nothing
            ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the copayment delete for the contract grid. It requires at least one KEIYAKU_CHECK,
    ''' deletes checked rows from the bottom up, clears the inputs and renumbers.
    ''' </summary>
    Private Sub btnKeiyakuDelete_Click(sender As Object, e As EventArgs) Handles btnKeiyakuDelete.Click
        Try
            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True

            '未チェックなら処理せず終了して確認メッセージを表示
            Dim flg As Boolean = False
            For i As Integer = 0 To dgvKeiyakuList.Rows.Count - 1
                If dgvKeiyakuList.Rows(i).Cells("KEIYAKU_CHECK").Value = True Then
                    flg = True
                    Exit For
                End If
            Next
            If flg = False OrElse dgvKeiyakuList.Rows.Count = 0 Then
                Message.ShowMessage("E002", "削除する契約支給量情報")
                Exit Sub
            End If

            ' Iterating backwards keeps the unvisited row indexes stable while rows are removed.
            For index As Integer = dgvKeiyakuList.Rows.Count - 1 To 0 Step -1
                If dgvKeiyakuList.Rows(index).Cells("KEIYAKU_CHECK").Value = True Then
                    ' 連結中は元の DataTable の行を削除する（Mono の RemoveAt は一覧の行だけを消し DataTable の行を残す）
                    If dgvKeiyakuList.DataSource Is Nothing Then dgvKeiyakuList.Rows.RemoveAt(index) Else CType(dgvKeiyakuList.Rows(index).DataBoundItem, DataRowView).Delete()
                End If
            Next index

            '情報項目クリア
            Call InitKeiyaku()

            '行番号クリア＆振り直し
            For index As Integer = 0 To dgvKeiyakuList.Rows.Count - 1
                dgvKeiyakuList.Rows(index).Cells("KEIYAKU_NO").Value = (index + 1).ToString
            Next index

        Catch ex As Exception
            Dim lf As New LogTextFile("_CSCT")
            lf.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            lf.Close()
            lf = Nothing
            ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' 契約支給量情報関連項目クリア処理
    ''' </summary>
    Private Sub InitKeiyaku()
        Try
            ' Index -1 leaves no service code selected, so the next Add or Update starts from an
            ' empty code.
            cmbKetteiSrvCd.SelectedIndex = -1
            ' Mono では選択中の行から -1 にすると先頭行が選ばれるため、もう一度 -1 にする（Windows では変化なし）
            cmbKetteiSrvCd.SelectedIndex = -1
            txtKeiyakuShikyuryo.Text = String.Empty
            cmbKeiyakuStr_E.SelectedIndex = 0
            txtKeiyakuStr_Y.Text = String.Empty
            txtKeiyakuStr_M.Text = String.Empty
            txtKeiyakuStr_D.Text = String.Empty
            cmbKeiyakuEnd_E.SelectedIndex = 0
            txtKeiyakuEnd_Y.Text = String.Empty
            txtKeiyakuEnd_M.Text = String.Empty
            txtKeiyakuEnd_D.Text = String.Empty

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Loads the entered contract row into the edit controls, matching the service code by its
    ''' first six characters and stripping the supply suffix.
    ''' </summary>
    Private Sub dgvKeiyakuList_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvKeiyakuList.RowEnter
        Try
            'グリッド内のデータが空の場合には入力ボックスへのデータ反映処理を行わない
            If dgvKeiyakuList.Rows(e.RowIndex).Cells("KETTEI_SRV_CD").Value Is DBNull.Value Or dgvKeiyakuList.Rows(e.RowIndex).Cells("KETTEI_SRV_CD").Value Is Nothing Then
                Exit Sub
            End If

            ' The combo is matched on the same six-character prefix that the overlap check
            ' compares.
            cmbKetteiSrvCd.SelectedValue = dgvKeiyakuList.Rows(e.RowIndex).Cells("KETTEI_SRV_CD").Value.ToString.Substring(0, 6)
            txtKeiyakuShikyuryo.Text = dgvKeiyakuList.Rows(e.RowIndex).Cells("KEIYAKU_SHIKYURYO").Value.ToString.Replace(" 時間／月", "")

            '暦／和暦区分
            Dim KeiyakuStrYmdValue As String = dgvKeiyakuList.Rows(e.RowIndex).Cells("KEIYAKU_STR_YMD").Value.ToString
            cmbKeiyakuStr_E.SelectedValue = KeiyakuStrYmdValue.Substring(0, 2)
            txtKeiyakuStr_Y.Text = KeiyakuStrYmdValue.Substring(2, 2).TrimStart("0")     '年月日
            txtKeiyakuStr_M.Text = KeiyakuStrYmdValue.Substring(5, 2).TrimStart("0")     '年月日
            txtKeiyakuStr_D.Text = KeiyakuStrYmdValue.Substring(8, 2).TrimStart("0")     '年月日
            '暦／和暦区分
            Dim KeiyakuEndYmdValue As String = dgvKeiyakuList.Rows(e.RowIndex).Cells("KEIYAKU_END_YMD").Value.ToString
            cmbKeiyakuEnd_E.SelectedValue = KeiyakuEndYmdValue.Substring(0, 2)
            txtKeiyakuEnd_Y.Text = KeiyakuEndYmdValue.Substring(2, 2).TrimStart("0")    '年月日
            txtKeiyakuEnd_M.Text = KeiyakuEndYmdValue.Substring(5, 2).TrimStart("0")    '年月日
            txtKeiyakuEnd_D.Text = KeiyakuEndYmdValue.Substring(8, 2).TrimStart("0")    '年月日

        Catch ex As Exception
            Dim lf As New LogTextFile("_CSCT")
            lf.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            lf.Close()
            lf = Nothing
            ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Accepts digits, backspace and a dot. A dot is also cancelled when the text already contains
    ''' one, so at most one decimal point can be typed.
    ''' </summary>
    Private Sub txtKeiyakuShikyuryo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtKeiyakuShikyuryo.KeyPress
        '数字とバックスペースとドット以外の時は、イベントをキャンセルする
        If e.KeyChar < Chr(&H30) OrElse Chr(&H39) < e.KeyChar Then
            If e.KeyChar <> Chr(&H8) AndAlso e.KeyChar <> CChar(".") Then
                e.Handled = True
            End If

        End If

        Dim tb As TextBox = CType(sender, TextBox)

        ' .(ドット) が存在する場合
        If e.KeyChar = CChar(".") AndAlso tb.Text.Contains(".") Then
            ' ドットの入力をキャンセル
            e.Handled = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Switching tabs clears both grids' selections and edit panels, so values loaded on one tab do
    ''' not stay in the controls.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        dgvRiyoFtnList.ClearSelection()
        Call InitRiyoFtn()
        dgvKeiyakuList.ClearSelection()
        Call InitKeiyaku()
    End Sub

    '二重クリック防止用のイベント
    Private Sub Application_Idle(sender As Object, e As EventArgs)
        gBtnProcessing = False
    End Sub

    ''' <summary>
    ''' Detaching on close stops the shared Application.Idle event from holding this form and
    ''' calling into it after it is closed.
    ''' </summary>
    Private Sub G050_Jyukyusya_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' アイドルイベント解除
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub

End Class
