Option Compare Text

Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.Log

Partial Public Class G072_SrvTeikyoInput02
    Inherits Form


#Region "イベント"

    ''' <summary>
    ''' セルの内容が変更された
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    Private Sub dgvMeisai_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs, Optional ByRef PasteFlg As Boolean = False, Optional ByRef PasteRow As Integer = 0, Optional ByRef PasteCol As Integer = 0) Handles dgvMeisai.CellEndEdit

        ' Every Exit Sub below leaves through the Finally block, so totals are recalculated and
        ' Editflg is set even when the edit is rejected; any exception, such as a digit string too
        ' large for CInt or Integer.Parse, is logged and reported by the Catch block instead of
        ' propagating out of the handler.
        Try

            ' These locals are shared by the time blocks: strTimeFormat holds the normalized form
            ' of whichever time was just typed, and the start and end strings hold either the
            ' digits-only input or the value read back from the other time cell.
            Dim strSrvStaTime As String
            Dim strSrvEndTime As String
            Dim strTimeFormat As String
            Dim strJitsuriyoTime As String
            Dim iRow As Integer
            Dim iCol As Integer

            '貼り付けの場合
            If PasteFlg = True Then
                ' In paste mode the caller passes the target cell explicitly, and the event
                ' arguments are not used for the row or column.
                iRow = PasteRow
                iCol = PasteCol
            Else
                iRow = e.RowIndex
                iCol = e.ColumnIndex
            End If

            Dim i As Integer

            '各セルのDBNullを空文字に変換
            For i = 0 To dgvMeisai.Columns.Count - 1
                ' Only the edited row is scanned; turning DBNull into an empty string lets the
                ' emptiness tests and CStr conversions below treat a database null like a blank
                ' cell.
                If dgvMeisai.Rows(iRow).Cells(i).Value Is DBNull.Value Then
                    dgvMeisai.Rows(iRow).Cells(i).Value = ""
                End If
            Next


            '日付を入力
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "日付" Then
                ' Each column block is a separate If keyed on the header caption, so renaming a
                ' caption disables its rule; at most one caption matches per call, and the two
                ' NEXT_DAY blocks exclude each other by the flag's value.
                If Not String.IsNullOrEmpty(dgvMeisai.Rows(iRow).Cells("DAY").Value) Then

                    '入力チェック
                    If IsHalfNumber(dgvMeisai.Rows(iRow).Cells("DAY").Value.ToString) = False Then
                        '半角数字ではない場合、エラーメッセージを表示する
                        Call ShowMessage("E007", "日付")
                        ' A non-digit day clears both the day and its derived weekday, and the
                        ' blank is committed before leaving so the row keeps no half-valid date.
                        dgvMeisai.Rows(iRow).Cells("DAY").Value = ""
                        dgvMeisai.Rows(iRow).Cells("WEEK").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                    ' IsHalfNumber has already accepted the text, so CInt only drops leading
                    ' zeros, for example "07" becomes 7.
                    Dim iDay As Integer = CInt(dgvMeisai.Rows(iRow).Cells("DAY").Value.ToString)
                    ' The wareki string is the era combo's SelectedValue followed by zero-padded
                    ' year, month and day, so year 5, month 3 and day 7 give the era value plus
                    ' "05年03月07日", matching the format passed to CheckWareki and WarekiToSeireki.
                    Dim strWareki As String = cmbSrvTeikyoYM_E.SelectedValue.ToString & txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月" & iDay.ToString.PadLeft(2, "0"c) & "日"

                    ' When CheckWareki rejects the assembled date, the Else branch clears day and
                    ' weekday with the same E007 message; the second IsHalfNumber repeats the
                    ' digit check on the converted number.
                    If CheckWareki(strWareki, "ggyy年MM月dd日") = True And IsHalfNumber(iDay.ToString) = True Then
                        Dim strSeireki As String = WarekiToSeireki(strWareki, "ggyy年MM月dd日")
                        ' The Gregorian result is read by position: its first four characters are
                        ' the year and the next two the month, so a result beginning yyyyMM
                        ' supplies the year and month for the Date used to find the weekday.
                        Dim strYear As String = strSeireki.Substring(0, 4)
                        Dim strMonth As String = strSeireki.Substring(4, 2)
                        Dim datDay As Date = New Date(CInt(strYear), CInt(strMonth), iDay)
                        ' The "ddd" format yields the abbreviated day name of the current culture,
                        ' which is what WEEK displays.
                        Dim strWeek As String = datDay.ToString("ddd")
                        ' The day is written back as an integer so "07" shows as 7, and WEEK is
                        ' made read-only because its value comes from DAY.
                        dgvMeisai.Rows(iRow).Cells("DAY").Value = iDay
                        dgvMeisai.Rows(iRow).Cells("WEEK").Value = strWeek
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        dgvMeisai.Rows(iRow).Cells("WEEK").ReadOnly = True

                    Else
                        '日付の範囲外チェック
                        Call ShowMessage("E007", "日付")
                        dgvMeisai.Rows(iRow).Cells("DAY").Value = ""
                        dgvMeisai.Rows(iRow).Cells("WEEK").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If
                Else
                    'クリアされた場合、曜日をクリアする
                    dgvMeisai.Rows(iRow).Cells("WEEK").Value = ""
                End If
            End If

            '開始時間入力の場合
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "開始時間" Then
                ' An emptied start time is not handled here, so the previous JITSURIYO_TIME and
                ' billing values stay as they were.
                If Not String.IsNullOrEmpty(dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value) Then

                    '入力チェック
                    Dim strCheckTime As String = CStr(dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value)
                    ' Counts colons as the length lost when they are removed, so "12:30" gives 1
                    ' and "1:2:3" gives 2, which is rejected.
                    Dim strCheckTimeResult1 As Integer = strCheckTime.Length - (strCheckTime.Replace(":".ToString, "").Length)                          ':は0か1個
                    ' InStr is 1-based and returns 0 when there is no colon; "12:30" gives 3,
                    ' while "123:0" gives 4 and is rejected as more than two hour digits.
                    Dim strCheckTimeResult2 As Integer = InStr(strCheckTime, ":")                                                                       ':は3文字目まで
                    ' With no colon InStr is 0 and Right returns the whole string, which is why
                    ' the minutes-length test below applies only when a colon exists; "9:305"
                    ' leaves "305", three characters, and is rejected.
                    Dim strCheckTimeResult3 As String = Microsoft.VisualBasic.Right(strCheckTime, strCheckTime.Length - InStr(strCheckTime, ":"))       ':の次は2文字

                    If strCheckTimeResult1 >= 2 Or strCheckTimeResult2 >= 4 Or (strCheckTimeResult2 <> 0 AndAlso strCheckTimeResult3.Length >= 3) Then
                        Call ShowMessage("E005", "開始時間", "時間形式")
                        dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                        ' Rejecting a start time also clears time used, billed hours, the billing
                        ' service and the overnight flag, because none is valid without a start.
                        dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If

                    ' The colon is removed only for the digit tests, so "9:30" becomes "930";
                    ' Create_TimeFormat still receives the original text with its colon.
                    If strCheckTime.IndexOf(":") >= 0 Then
                        strSrvStaTime = strCheckTime.Replace(":", "")
                    Else
                        strSrvStaTime = strCheckTime.ToString
                    End If

                    '5桁以上入力するとエラー
                    If strSrvStaTime.Length >= 5 Then
                        Call ShowMessage("E005", "開始時間", "時間形式")
                        dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                        dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If

                    ' Because the cell was non-empty and held at most one colon, an empty digit
                    ' string means the entry was a lone ":", which is formatted without the digit
                    ' check and left to IsHhmm to accept or reject.
                    If strSrvStaTime = "" Then
                        strTimeFormat = Create_TimeFormat(strCheckTime)
                    Else
                        If IsHalfNumber(strSrvStaTime) = True Then
                            strTimeFormat = Create_TimeFormat(strCheckTime)
                        Else
                            '半角数字ではない場合、エラーメッセージを表示する
                            Call ShowMessage("E005", "開始時間", "時間形式")
                            dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value = ""
                            dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                            dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                            Call SetCmbSeikyuSrv(iRow, "", 0)
                            dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                            Exit Sub
                        End If
                    End If

                    ' The end time is read as stored; after a successful end-time edit it is the
                    ' formatted value written by the end-time branch, otherwise it may be blank.
                    strSrvEndTime = CStr(dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value)

                    '入力時間チェック
                    If IsHhmm(strTimeFormat) = True Then
                        dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value = strTimeFormat

                        '終了時間が入力済みの場合、実利用時間を入力
                        If (Not strSrvEndTime Is DBNull.Value) And (Not String.IsNullOrWhiteSpace(strSrvEndTime)) Then

                            ' The order test compares strings, which matches time order only when
                            ' both values share the same zero-padded layout, for example "09:00"
                            ' <= "17:30".
                            If strTimeFormat <= strSrvEndTime Then

                                '翌日がNULLの場合、暫定フラグをFalseで登録する
                                Dim blnSetNextDayFlg As Boolean = False

                                '翌日がNULLでない場合、設定された値に翌日フラグを設定する
                                If IsNothing(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value) = False Then
                                    ' The flag is converted through its text, so a stored True
                                    ' makes Calc_Time treat the span as overnight even though the
                                    ' start is not later than the end; a Nothing value keeps the
                                    ' default False.
                                    blnSetNextDayFlg = CBool(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value.ToString)
                                End If

                                ' Calc_Time turns start, end and the overnight flag into the
                                ' usage-time text stored in JITSURIYO_TIME.
                                strJitsuriyoTime = Calc_Time(strTimeFormat, strSrvEndTime, blnSetNextDayFlg)

                                dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = strJitsuriyoTime

                                '計算に必要な値が変わったので、算定時間に対する請求サービスをリセットする。
                                dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                                Call SetCmbSeikyuSrv(iRow, "", 0)
                            Else
                                '開始時間が終了時間より遅い場合、翌日に1をセットしなければ入力エラー
                                If Not CBool(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value) Then
                                    Call ShowMessage("E012", "開始時間と終了時間の関係")
                                    ' The flag is written back as an explicit False so a missing
                                    ' value becomes a stored one.
                                    dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                                    dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                                    '計算に必要な値が変わったので、算定時間に対する請求サービスをリセットする。
                                    dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                                    Call SetCmbSeikyuSrv(iRow, "", 0)
                                Else
                                    '開始時間が終了時間より遅い場合、翌日として実利用時間を算出する。
                                    strJitsuriyoTime = Calc_Time(strTimeFormat, strSrvEndTime, True)

                                    dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = strJitsuriyoTime

                                    '計算に必要な値が変わったので、算定時間に対する請求サービスをリセットする。
                                    dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                                    Call SetCmbSeikyuSrv(iRow, "", 0)
                                End If
                            End If
                        End If
                    Else
                        '時間として成立しない場合、エラーメッセージを表示する
                        Call ShowMessage("E005", "開始時間", "00:00～23:59の範囲")
                        dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                        dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If
                End If
            End If

            '終了時間入力時
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "終了時間" Then
                ' The end-time branch mirrors the start-time branch with the roles swapped: the
                ' same format checks, the same clearing on rejection, and usage time computed
                ' against the stored start time.
                If Not String.IsNullOrEmpty(dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value) Then

                    '入力チェック
                    Dim strCheckTime As String = dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value.ToString
                    Dim strCheckTimeResult1 As Integer = strCheckTime.Length - (strCheckTime.Replace(":".ToString, "").Length)                          ':は0か1個
                    Dim strCheckTimeResult2 As Integer = InStr(strCheckTime, ":")                                                                       ':は3文字目まで
                    Dim strCheckTimeResult3 As String = Microsoft.VisualBasic.Right(strCheckTime, strCheckTime.Length - InStr(strCheckTime, ":"))       ':の次は2文字

                    If strCheckTimeResult1 >= 2 Or strCheckTimeResult2 >= 4 Or (strCheckTimeResult2 <> 0 AndAlso strCheckTimeResult3.Length >= 3) Then
                        Call ShowMessage("E005", "終了時間", "時間形式")
                        dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                        dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If

                    If strCheckTime.IndexOf(":") >= 0 Then
                        strSrvEndTime = strCheckTime.Replace(":", "")
                    Else
                        strSrvEndTime = strCheckTime
                    End If

                    '5桁以上入力するとエラー
                    If strSrvEndTime.Length >= 5 Then
                        Call ShowMessage("E005", "終了時間", "時間形式")
                        dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                        dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If

                    ' As in the start branch, an empty digit string here means the entry was a
                    ' lone ":".
                    If strSrvEndTime = "" Then
                        strTimeFormat = Create_TimeFormat(strCheckTime)
                    Else
                        If IsHalfNumber(strSrvEndTime) = True Then
                            strTimeFormat = Create_TimeFormat(strCheckTime)
                        Else
                            '半角数字ではない場合、エラーメッセージを表示する
                            Call ShowMessage("E005", "終了時間", "時間形式")
                            dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value = ""
                            dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                            dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                            Call SetCmbSeikyuSrv(iRow, "", 0)
                            dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                            Exit Sub
                        End If
                    End If

                    ' The start time is read as stored in its cell and compared as-is against the
                    ' newly formatted end.
                    strSrvStaTime = CStr(dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value)

                    '入力時間チェック
                    If IsHhmm(strTimeFormat) = True Then
                        dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value = strTimeFormat

                        '開始時間が入力済みの場合、実利用時間を入力
                        If (Not strSrvStaTime Is DBNull.Value) And (Not String.IsNullOrWhiteSpace(strSrvStaTime)) Then

                            ' Equal start and end count as in order here and take the same-day
                            ' path.
                            If strSrvStaTime <= strTimeFormat Then
                                '翌日がNULLの場合、暫定フラグをFalseで登録する
                                Dim blnSetNextDayFlg As Boolean = False

                                '翌日がNULLでない場合、設定された値に翌日フラグを設定する
                                If IsNothing(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value) = False Then
                                    blnSetNextDayFlg = CBool(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value.ToString)
                                End If

                                strJitsuriyoTime = Calc_Time(strSrvStaTime, strTimeFormat, blnSetNextDayFlg)

                                dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = strJitsuriyoTime

                                '計算に必要な値が変わったので、算定時間に対する請求サービスをリセットする。
                                dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                                Call SetCmbSeikyuSrv(iRow, "", 0)
                            Else
                                '開始時間が終了時間より遅い場合、翌日に1をセットしなければ入力エラー
                                If Not CBool(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value) = True Then
                                    Call ShowMessage("E012", "開始時間と終了時間の関係")
                                    dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                                    dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                                    '計算に必要な値が変わったので、算定時間に対する請求サービスをリセットする。
                                    dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                                    Call SetCmbSeikyuSrv(iRow, "", 0)
                                Else
                                    '開始時間が終了時間より遅い場合、翌日として実利用時間を算出する。
                                    strJitsuriyoTime = Calc_Time(strSrvStaTime, strTimeFormat, True)

                                    dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = strJitsuriyoTime

                                    '計算に必要な値が変わったので、算定時間に対する請求サービスをリセットする。
                                    dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                                    Call SetCmbSeikyuSrv(iRow, "", 0)
                                End If
                            End If
                        End If
                    Else
                        '時間として成立しない場合、エラーメッセージを表示する
                        Call ShowMessage("E005", "終了時間", "00:00～23:59の範囲")
                        dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                        dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If
                End If
            End If

            '翌日 TRUEの時 時間生成情報設定
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "翌日" Then
                ' Ticking NEXT_DAY recomputes the usage time from the stored start and end with
                ' the overnight flag.
                If CBool(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value) = True Then

                    '翌日に何も変更がない場合は再検索しない
                    If gblnHanteiNextDayFlg = CBool(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value) Then
                        Exit Sub
                    End If

                    strSrvStaTime = CStr(dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value)
                    strSrvEndTime = CStr(dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value)
                    '開始、終了時間入力済みなの場合、実利用時間を入力
                    If Not String.IsNullOrWhiteSpace(strSrvStaTime) And Not String.IsNullOrWhiteSpace(strSrvEndTime) Then

                        '翌日として実利用時間を算出する
                        strJitsuriyoTime = Calc_Time(strSrvStaTime, strSrvEndTime, True)
                        dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = strJitsuriyoTime

                        '計算に必要な値が変わったので、算定時間に対する請求サービスをリセットする。
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                    End If
                End If
            End If

            '翌日 FALSEの時 時間生成情報設定
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "翌日" Then
                ' Unticking the flag re-checks the order, because a start later than the end is
                ' accepted only with the flag set.
                If CBool(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value) = False Then

                    '翌日に何も変更がない場合は再検索しない
                    If gblnHanteiNextDayFlg = CBool(dgvMeisai.Rows(iRow).Cells("NEXT_DAY").Value) Then
                        Exit Sub
                    End If

                    strSrvStaTime = CStr(dgvMeisai.Rows(iRow).Cells("SRV_STA_TIME").Value)
                    strSrvEndTime = CStr(dgvMeisai.Rows(iRow).Cells("SRV_END_TIME").Value)
                    '開始、終了時間入力済みなの場合、実利用時間を入力
                    If Not String.IsNullOrWhiteSpace(strSrvStaTime) And Not String.IsNullOrWhiteSpace(strSrvEndTime) Then

                        ' On an order error only the usage time and billing are cleared; both
                        ' times and the unticked flag stay, so the user must change one of them.
                        If strSrvStaTime > strSrvEndTime Then
                            '開始時間＞終了時間の場合、エラーメッセージを表示する
                            Call ShowMessage("E012", "開始時間と終了時間の関係")

                            dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""

                            '計算に必要な値が変わったので、算定時間に対する請求サービスをリセットする。
                            dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                            Call SetCmbSeikyuSrv(iRow, "", 0)

                        Else

                            ' Times in order are recomputed as a same-day span.
                            strJitsuriyoTime = Calc_Time(strSrvStaTime, strSrvEndTime, False)
                            dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = strJitsuriyoTime

                            '計算に必要な値が変わったので、算定時間に対する請求サービスをリセットする。
                            dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                            Call SetCmbSeikyuSrv(iRow, "", 0)

                        End If

                    End If
                End If
            End If

            ' Editing JITSURIYO_TIME directly uses the same colon and digit checks as the time
            ' columns, but a rejection clears only this cell and leaves the billing combo
            ' untouched.
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "実利用時間" Then
                If Not String.IsNullOrEmpty(dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value) Then

                    Dim strKey As String = dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value
                    Dim strCheckTimeResult1 As Integer = strKey.Length - (strKey.Replace(":".ToString, "").Length)
                    Dim strCheckTimeResult2 As Integer = InStr(strKey, ":")
                    Dim strCheckTimeResult3 As String = Microsoft.VisualBasic.Right(strKey, strKey.Length - InStr(strKey, ":"))

                    If strCheckTimeResult1 >= 2 Or strCheckTimeResult2 >= 4 Or (strCheckTimeResult2 <> 0 AndAlso strCheckTimeResult3.Length >= 3) Then
                        Call ShowMessage("E005", "実利用時間", "時間形式")
                        dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""

                        Exit Sub
                    End If

                    Dim strSrvJitsuriyoTime As String

                    If strKey.IndexOf(":") >= 0 Then
                        strSrvJitsuriyoTime = strKey.Replace(":", "")
                    Else
                        strSrvJitsuriyoTime = strKey
                    End If

                    ' Four digits at most, as for start and end times, so "12345" is rejected
                    ' while "2530" goes on to the hour check.
                    If strSrvJitsuriyoTime.Length >= 5 Then
                        Call ShowMessage("E005", "実利用時間", "時間形式")
                        dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""

                        Exit Sub
                    End If

                    Dim strStdJitsuriyoTIme As String
                    Dim stdJitsuriyoTime1 As Integer
                    Dim stdJitsuriyoTime2 As String
                    Dim strTmpTimeFormat As String

                    ' A lone ":" is formatted without the hour check below.
                    If strSrvJitsuriyoTime = "" Then
                        strStdJitsuriyoTIme = Create_TimeFormat(strKey)
                    Else
                        If IsHalfNumber(strSrvJitsuriyoTime) = True Then
                            strStdJitsuriyoTIme = Create_TimeFormat(strKey)
                            ' The hours are the text before the colon of the formatted value, so
                            ' "25:30" gives 25.
                            stdJitsuriyoTime1 = Integer.Parse(Microsoft.VisualBasic.Left(strStdJitsuriyoTIme, InStr(strStdJitsuriyoTIme, ":", CompareMethod.Text) - 1))
                            ' Right takes as many trailing characters as there are characters
                            ' before the colon, so a two-digit hour such as "25:30" yields the
                            ' minutes "30".
                            stdJitsuriyoTime2 = Microsoft.VisualBasic.Right(strStdJitsuriyoTIme, InStr(strStdJitsuriyoTIme, ":", CompareMethod.Text) - 1)
                            ' Hours are reduced modulo 24 only for validation: 25 becomes 1 and 48
                            ' becomes 0, so "25:30" is checked as the formatted form of 1:30,
                            ' while the cell still receives strStdJitsuriyoTIme built from the
                            ' unreduced hours.
                            stdJitsuriyoTime1 = stdJitsuriyoTime1 - ((stdJitsuriyoTime1 \ 24) * 24)
                            strTmpTimeFormat = Create_TimeFormat(stdJitsuriyoTime1.ToString + ":" + stdJitsuriyoTime2)
                            ' The minutes must still pass IsHhmm, so an impossible minute part is
                            ' rejected even after the hours are reduced.
                            If IsHhmm(strTmpTimeFormat) = False Then
                                Call ShowMessage("E005", "実利用時間", "時間形式")
                                dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                                Exit Sub
                            End If

                        Else
                            '半角数字ではない場合、エラーメッセージを表示する
                            Call ShowMessage("E005", "実利用時間", "時間形式")
                            dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = ""
                            Exit Sub
                        End If
                    End If

                    '表示の加工処理
                    dgvMeisai.Rows(iRow).Cells("JITSURIYO_TIME").Value = strStdJitsuriyoTIme

                    'グリッドの値に応じてコンボボックスを設定する
                    '算定時間に対する請求サービスを編集するので、値をクリア
                    dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                    ' A changed usage time clears billed hours and resets the billing combo, as
                    ' the start and end branches do.
                    Call SetCmbSeikyuSrv(iRow, "", 0)

                End If
            End If

            '算定時間編集時
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "算定時間" Then
                ' A non-empty value here drives the billing combo; clearing the cell empties the
                ' combo instead.
                If Not String.IsNullOrEmpty(dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value) Then

                    Dim strCheckTime As String = dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value

                    ' Full-width input is rejected first with the half-width digit message, and
                    ' IsNumeric then rejects any other non-numeric text.
                    If IsZenkaku(strCheckTime) Then
                        Call ShowMessage("E005", "算定時間", "半角数字")
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                        Exit Sub
                    End If

                    If Not IsNumeric(strCheckTime) Then
                        Call ShowMessage("E005", "算定時間", "半角数字")
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                        Exit Sub
                    End If

                    Dim intSizeWork As Integer


                    '算定時間の編集可否判定
                    '請求サービスコンボボックスのアイテムが一つも作成されなければエラー
                    Call SetCmbSeikyuSrv(iRow, strCheckTime, intSizeWork)
                    ' intSizeWork starts at 0 and is filled by SetCmbSeikyuSrv after it builds the
                    ' combo for the entered hours; a result of 0, or an entry of six or more
                    ' characters such as "123456", rejects the hours and resets the combo to
                    ' empty.
                    If intSizeWork = 0 Or strCheckTime.Length >= 6 Then
                        Call ShowMessage("E009", "算定時間に対する請求サービス")
                        dgvMeisai.Rows(iRow).Cells("SANTEI_TIME_NUM").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Call SetCmbSeikyuSrv(iRow, "", 0)
                        Exit Sub
                    End If

                Else
                    'グリッドのNULL値を初期化する
                    Dim cmbDgvSeikyuSrvWork As DataGridViewComboBoxCell
                    ' A cleared billed-hours cell leaves no basis for a billing service, so the
                    ' SEIKYU_SRV combo is blanked and its list removed.
                    Dim strGridSetValueWork As String

                    '算定時間に対する請求サービス

                    cmbDgvSeikyuSrvWork = dgvMeisai.Rows(iRow).Cells("SEIKYU_SRV")

                    'ドロップダウンリストの幅を定義
                    cmbDgvSeikyuSrvWork.DropDownWidth = 1

                    'セットする値
                    strGridSetValueWork = ""

                    'グリッドにブランクセット
                    dgvMeisai.Rows(iRow).Cells("SEIKYU_SRV").Value = strGridSetValueWork

                    'DataSourceとItemsをクリア
                    cmbDgvSeikyuSrvWork.DataSource = Nothing
                    ' DataSource is set to Nothing before Items.Clear because a combo cell's Items
                    ' cannot be modified while a data source is bound.
                    cmbDgvSeikyuSrvWork.Items.Clear()

                End If
            End If

            '文字列
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "サービス提供者名" Then
                ' Whitespace-only names skip the checks and stay in the cell.
                If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(iRow).Cells("SRVTEIKYO_NAME").Value) Then

                    '入力チェック
                    Dim strNameWork As String = dgvMeisai.Rows(iRow).Cells("SRVTEIKYO_NAME").Value

                    '全角ではない場合、エラーメッセージを表示する
                    If IsZenkaku(strNameWork) = False Then
                        ' A name that IsZenkaku rejects is cleared rather than trimmed.
                        Call ShowMessage("E005", "サービス提供者名", "全角25文字以内")
                        dgvMeisai.Rows(iRow).Cells("SRVTEIKYO_NAME").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                    If strNameWork.ToString.Length > 25 Then
                        Call ShowMessage("E005", "サービス提供者名", "全角25文字以内")
                        ' An overlong full-width name is cut to its first 25 characters and kept,
                        ' so a 30-character name loses its last 5.
                        dgvMeisai.Rows(iRow).Cells("SRVTEIKYO_NAME").Value = strNameWork.Substring(0, 25)
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                End If
            End If

            '請求サービス（Mono では選択後の値が表示文字列 TEXT_M になるため、コード VALUE_M に戻す）
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "請求サービス" Then
                ' Each item must be a DataRowView with TEXT_M and VALUE_M columns; a cell value
                ' equal to an item's TEXT_M is replaced by that item's VALUE_M, and a value
                ' matching no TEXT_M is left unchanged. String.Equals compares ordinally, so
                ' Option Compare Text does not affect this match.
                For Each itm As DataRowView In CType(dgvMeisai.Rows(iRow).Cells("SEIKYU_SRV"), DataGridViewComboBoxCell).Items
                    If itm("TEXT_M").ToString.Equals(CStr(dgvMeisai.Rows(iRow).Cells("SEIKYU_SRV").Value)) Then dgvMeisai.Rows(iRow).Cells("SEIKYU_SRV").Value = itm("VALUE_M")
                Next
            End If

            '送迎入力時
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "送迎" Then
                ' The transport count accepts only half-width digits and at most 2, so "0" through
                ' "2" pass and "3" is cleared with a message.
                If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(iRow).Cells("SYTAVEL_SOGEI").Value) Then

                    '入力チェック
                    Dim strCheckTime As String = dgvMeisai.Rows(iRow).Cells("SYTAVEL_SOGEI").Value

                    '半角数字ではない場合、エラーメッセージを表示する
                    If IsHalfNumber(strCheckTime) = False Then
                        Call ShowMessage("E005", "送迎", "半角数字")
                        dgvMeisai.Rows(iRow).Cells("SYTAVEL_SOGEI").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    Else
                        If Integer.Parse(strCheckTime) > 2 Then
                            Call ShowMessage("E005", "送迎", "2回以下")
                            dgvMeisai.Rows(iRow).Cells("SYTAVEL_SOGEI").Value = ""
                            dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            '長距離入力時
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "長距離" Then
                ' The long-distance count follows the same rule: half-width digits, at most 2.
                If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(iRow).Cells("SYTAVEL_TYOKYORI").Value) Then

                    '入力チェック
                    Dim strCheckTime As String = dgvMeisai.Rows(iRow).Cells("SYTAVEL_TYOKYORI").Value

                    '半角数字ではない場合、エラーメッセージを表示する
                    If IsHalfNumber(strCheckTime) = False Then
                        Call ShowMessage("E005", "長距離", "半角数字")
                        dgvMeisai.Rows(iRow).Cells("SYTAVEL_TYOKYORI").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    Else
                        If Integer.Parse(strCheckTime) > 2 Then
                            Call ShowMessage("E005", "長距離", "2回以下")
                            dgvMeisai.Rows(iRow).Cells("SYTAVEL_TYOKYORI").Value = ""
                            dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            '食事提供入力時
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "食事提供" Then
                ' The meal count allows half-width digits up to 3.
                If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(iRow).Cells("SYTAVEL_SYOKUJI").Value) Then

                    '入力チェック
                    Dim strCheckNum As String = dgvMeisai.Rows(iRow).Cells("SYTAVEL_SYOKUJI").Value

                    '半角数字ではない場合、エラーメッセージを表示する
                    If IsHalfNumber(strCheckNum) = False Then
                        Call ShowMessage("E005", "食事提供", "半角数字")
                        dgvMeisai.Rows(iRow).Cells("SYTAVEL_SYOKUJI").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    Else
                        If Integer.Parse(strCheckNum) > 3 Then
                            Call ShowMessage("E005", "食事提供", "3回以下")
                            dgvMeisai.Rows(iRow).Cells("SYTAVEL_SYOKUJI").Value = ""
                            dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            '重度
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "重度" Then
                ' This count allows half-width digits up to 1.
                If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(iRow).Cells("SYTAVEL_JYUDO").Value) Then

                    '入力チェック
                    Dim strCheckNum As String = dgvMeisai.Rows(iRow).Cells("SYTAVEL_JYUDO").Value

                    '半角数字ではない場合、エラーメッセージを表示する
                    If IsHalfNumber(strCheckNum) = False Then
                        Call ShowMessage("E005", "重度", "半角数字")
                        dgvMeisai.Rows(iRow).Cells("SYTAVEL_JYUDO").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    Else
                        If Integer.Parse(strCheckNum) > 1 Then
                            Call ShowMessage("E005", "重度", "1回以下")
                            dgvMeisai.Rows(iRow).Cells("SYTAVEL_JYUDO").Value = ""
                            dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            '入浴
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "入浴" Then
                ' The bathing count allows half-width digits up to 1.
                If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(iRow).Cells("SYTAVEL_NYUYOKU").Value) Then

                    '入力チェック
                    Dim strCheckNum As String = dgvMeisai.Rows(iRow).Cells("SYTAVEL_NYUYOKU").Value

                    '半角数字ではない場合、エラーメッセージを表示する
                    If IsHalfNumber(strCheckNum) = False Then
                        Call ShowMessage("E005", "入浴", "半角数字")
                        dgvMeisai.Rows(iRow).Cells("SYTAVEL_NYUYOKU").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    Else
                        If Integer.Parse(strCheckNum) > 1 Then
                            Call ShowMessage("E005", "入浴", "1回以下")
                            dgvMeisai.Rows(iRow).Cells("SYTAVEL_NYUYOKU").Value = ""
                            dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            '医療ケア
            If dgvMeisai.Columns(iCol).HeaderCell.Value = "医療ケア" Then
                ' The medical-care count allows half-width digits up to 1.
                If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(iRow).Cells("SYTAVEL_IRYOCARE").Value) Then

                    '入力チェック
                    Dim strCheckNum As String = dgvMeisai.Rows(iRow).Cells("SYTAVEL_IRYOCARE").Value

                    '半角数字ではない場合、エラーメッセージを表示する
                    If IsHalfNumber(strCheckNum) = False Then
                        Call ShowMessage("E005", "医療ケア", "半角数字")
                        dgvMeisai.Rows(iRow).Cells("SYTAVEL_IRYOCARE").Value = ""
                        dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    Else
                        If Integer.Parse(strCheckNum) > 1 Then
                            Call ShowMessage("E005", "医療ケア", "1回以下")
                            dgvMeisai.Rows(iRow).Cells("SYTAVEL_IRYOCARE").Value = ""
                            dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            '最下行で文字が入力されたとき、下の行に移行可能にする
            If dgvMeisai.CurrentCell.RowIndex >= dgvMeisai.Rows.Count - 1 AndAlso Not String.IsNullOrWhiteSpace(dgvMeisai.CurrentCell.Value) Then
                '新しい行を追加（厳密には一度に複数行コピーすることも可能だが、そこまでの使用性はなし）
                dgvMeisai.Rows.Add(New DataGridViewRow)

                'No
                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").Value = dgvMeisai.Rows.Count.ToString

                '行が追加されたら変更不可に設定
                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").ReadOnly = True

                '算定時間に対する請求サービス
                'コンボボックスの設定

                Dim cmbDgvSeikyuSrvWork As DataGridViewComboBoxCell
                ' The append test above uses the grid's current cell rather than iRow, adding a
                ' row when that cell is on the last row and holds text; the new row's SRVMEISAINO
                ' is the new row count as text, so a grid that grows to 6 rows numbers it "6", and
                ' that number is read-only.
                Dim strGridSetValueWork As String

                '算定時間に対する請求サービス

                cmbDgvSeikyuSrvWork = dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV")

                'セットする値
                strGridSetValueWork = ""

                'グリッドにブランクセット
                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV").Value = strGridSetValueWork

                'DataSourceとItemsをクリア
                cmbDgvSeikyuSrvWork.DataSource = Nothing
                ' The same DataSource-before-Items order as when billed hours are cleared leaves
                ' the new row's billing combo empty and unbound.
                cmbDgvSeikyuSrvWork.Items.Clear()


            End If

        Catch ex As Exception

            ' The log entry records the time, this method's name and the full exception text, and
            ' the file is closed right after writing.
            Dim log = New LogTextFile("_CSCT")
            log.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString() & vbCrLf &
                            "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf &
                            "エラー内容：" & ex.ToString & vbCrLf)
            log.Close()
            log = Nothing

            ' E900 is shown without detail; the specifics exist only in the log.
            Call ShowMessage("E900", Nothing)
        Finally
            ' Totals are recalculated after every call, rejected or not, and a failed
            ' recalculation shows the same E900.
            If SetTotalTable(Nothing) = False Then
                Call ShowMessage("E900", Nothing)
            End If

            ' Editflg is raised even when the edit was rejected or raised an exception.
            Editflg = True
        End Try

    End Sub

#End Region
End Class
