' Validates and normalizes the dgvMeisai cell whose edit just ended, choosing the rule by the
' column's header text, and recomputes the values that depend on it. Start time, end time and the
' NEXT_DAY flag give Calc_Time the row's total span, which is split into actual usage time
' (JITSURIYO_TIME) and non-billable time (SANTEIGAI_TIME); editing either of those back-fills the
' other from the same span. Time changes blank the billing hours and reset the service combo
' through SetCmbSeikyuSrv, while entering billing hours selects a service. Rejected input shows a
' message, clears cells and exits early, but Finally still reruns SetTotalTable and sets Editflg.
' Option Compare Text makes every string = and <= here a text comparison.
Option Compare Text

Imports System.Data.SqlClient
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.AccessDB
Imports ChiikiSeikyuCreateTool.Common.Dt
Imports ChiikiSeikyuCreateTool.Common.UserInfoManagement
Imports ChiikiSeikyuCreateTool.Common.Report

Partial Public Class G071_SrvTeikyoInput01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' dgvMeisai セルの編集終了
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvMeisai_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs, Optional ByRef PasteFlg As Boolean = False, Optional ByRef PasteRow As Integer = 0, Optional ByRef PasteCol As Integer = 0) Handles dgvMeisai.CellEndEdit

        ' Everything runs inside Try, so an exception is logged and reported as E900 instead of
        ' escaping the grid event. Finally also runs after each Exit Sub below.
        Try
            Dim strStart_DateTime As String        '開始日時
            Dim strEnd_DateTime As String          '終了日時
            Dim lngRowIndex As Integer             '行数
            Dim lngColIndex As Integer             '列数
            Dim lngColCount As Integer             '列数
            Dim lngNullRowIndex As Integer
            Dim lngNullColIndex As Integer
            Dim lngCnt As Integer
            Dim strTime_Hh As String                                    '時間(時)
            Dim strTime_Mm As String
            Dim blnFirstNextDay As Boolean
            Dim strStartTimeMinute As String                            '開始時間(分)
            Dim strEndTimeMinute As String                              '終了時間(分)
            Dim strJITSURIYO_TIME As String                             '実利用時間
            Dim strNew As String                                        'フォーマット整形後の時間(新)
            Dim strGengou As String                                     '元号
            Dim strNenYmd As String                                     '年月日

            Dim strNen As String
            Dim strTski As String
            Dim strHi As String
            Dim dtHi As DateTime
            Dim strYoubi As String

            Dim strStartTime As String
            Dim strEndTime As String
            Dim Timeflg As Boolean              '時間型フラグ
            Dim strNextDay As String
            Dim blnNextDay As Boolean
            Dim subException As Exception

            Dim strJITSURIYO_TIMEH As String
            Dim strJITSURIYO_TIMEM As String

            Dim intErr As Integer

            Dim strSTA_TIME As String                                   '開始時間
            Dim strEND_TIME As String
            Dim strYoken As String
            Dim intHh As Integer
            Dim intMm As Integer
            Dim tspSTA_TIME As TimeSpan
            Dim tspEND_TIME As TimeSpan
            Dim blnEndNextDay As Boolean
            Dim strSTA_TIMENextDay As String
            Dim strEND_TIMENextDay As String
            Dim strYokenNextDay As String
            Dim tspSTA_TIMENextDay As TimeSpan
            Dim tspEND_TIMENextDay As TimeSpan

            ' A paste routine can call this handler directly with PasteFlg set and give the target
            ' cell through PasteRow and PasteCol; on that path e is not read. For a normal edit
            ' the cell comes from the event arguments.
            If PasteFlg Then
                lngRowIndex = PasteRow
                lngColIndex = PasteCol
            Else
                lngRowIndex = e.RowIndex
                lngColIndex = e.ColumnIndex
            End If

            lngColCount = Me.dgvMeisai.Columns.Count()

            ' Every DBNull in the edited row is first replaced with an empty string. Many checks
            ' below pass cell values straight into String parameters or String variables, and
            ' converting DBNull to String throws. Without this pass, a row with empty database
            ' columns would end in the Catch block.
            For lngNullColIndex = 0 To lngColCount - 1
                If Me.dgvMeisai.Rows(lngRowIndex).Cells(lngNullColIndex).Value Is DBNull.Value Then
                    Me.dgvMeisai.Rows(lngRowIndex).Cells(lngNullColIndex).Value = ""
                End If
            Next

            '日付
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "日付" Then
                ' Date column. DAY holds only the day of the month, and the year and month come
                ' from the era combo and the year and month text boxes. A blank day only clears
                ' the weekday.
                If Not String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("DAY").Value) Then
                    ' Input that IsHalfNumber rejects fails with E007. DAY and WEEK are both
                    ' cleared and the edit is committed, so the grid shows the emptied cells.
                    If Not IsHalfNumber(Me.dgvMeisai.Rows(lngRowIndex).Cells("DAY").Value.ToString) Then
                        Message.ShowMessage("E007", "日付")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("DAY").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("WEEK").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                    Dim strDayFormat As String
                    ' The day is converted to Integer here, so input such as "07" is later written
                    ' back as 7. The date text is built as era value, two-digit year, 年, two-digit
                    ' month, 月, two-digit day and 日, which is the layout the ggyy年MM月dd日 pattern
                    ' expects. For example, year 5, month 4 and day 9 give the era value followed
                    ' by 05年04月09日.
                    Dim strDay As Integer = CInt(Me.dgvMeisai.Rows(lngRowIndex).Cells("DAY").Value.ToString)
                    '現在の年月 + 日　6 + 1 = 7
                    strDayFormat = cmbSrvTeikyoYM_E.SelectedValue.ToString() &
                        txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) &
                        "年" &
                        txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) &
                        "月" &
                        strDay.ToString().PadLeft(2, "0"c) &
                        "日"

                    '日付が存在するかチェック
                    If CheckWareki(strDayFormat, "ggyy年MM月dd日") And IsHalfNumber(strDay.ToString) Then
                        ' CheckWareki decides whether the assembled date exists. A day that fails,
                        ' such as 31 in a 30-day month, ends in the same E007 clearing as
                        ' non-numeric input.
                        Dim strYmdTmp As String
                        '暦変換
                        strYmdTmp = WarekiToSeireki(strDayFormat, "ggyy年MM月dd日")

                        ' The result of WarekiToSeireki is read by position: the first four
                        ' characters are the Western year and the next two are the month. The
                        ' converted string must therefore start with yyyyMM.
                        strNen = strYmdTmp.Substring(0, 4)
                        strTski = strYmdTmp.Substring(4, 2)

                        ' The DateTime is built from the converted year and month plus the integer
                        ' day. ToString("ddd") then gives the current culture's abbreviated
                        ' weekday name for the WEEK column.
                        dtHi = New DateTime(CInt(strNen), CInt(strTski), strDay)
                        strYoubi = dtHi.ToString("ddd")

                        ' Writing the integer back normalizes the displayed day. WEEK is made
                        ' read-only because it is filled here from DAY.
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("DAY").Value = strDay
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("WEEK").Value = strYoubi
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("WEEK").ReadOnly = True
                    Else
                        Message.ShowMessage("E007", "日付")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("DAY").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("WEEK").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If
                Else
                    ' An emptied day leaves no date to derive a weekday from, so WEEK is blanked
                    ' and no message is shown.
                    Me.dgvMeisai.Rows(lngRowIndex).Cells("WEEK").Value = ""
                End If
            End If

            '開始時間
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "開始時間" Then
                ' Start time column. Nothing happens when the cell is left empty, so clearing a
                ' start time keeps the values that were computed from it.
                If Not String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value) Then

                    ' The check below rejects three shapes without parsing. The first is two or
                    ' more colons, detected because the length drops by at least 2 when colons are
                    ' removed, e.g. "1:2:3". The second is a colon at position 4 or later, meaning
                    ' three or more characters before it, e.g. "123:4". The third is a colon
                    ' followed by three or more characters, e.g. "12:345". AndAlso binds tighter
                    ' than OrElse, so the last test applies only when a colon is present.
                    strStart_DateTime = Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value

                    '開始時間が数字以外入力されている時
                    If strStart_DateTime.Length - strStart_DateTime.Replace(":".ToString, "").Length >= 2 OrElse
                        InStr(strStart_DateTime, ":") >= 4 OrElse InStr(strStart_DateTime, ":") <> 0 AndAlso Strings.Right(strStart_DateTime, strStart_DateTime.Length - InStr(strStart_DateTime, ":")).Length >= 3 Then
                        Message.ShowMessage("E005", "開始時間", "時間形式")
                        ' The actual time, non-billable time, billing hours, billing service and
                        ' next-day flag all derive from the start time, so they are cleared together
                        ' with the rejected value.
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        '日付の変わり、初期処理 180708
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If

                    '開始時間から「:」を削除する
                    Dim strSTA As String
                    ' With the colon removed, at most four characters may remain. So "12:34"
                    ' (1234) passes, while "12345" is rejected by the length test below with the
                    ' same reset.
                    If strStart_DateTime.IndexOf(":") >= 0 Then
                        strSTA = strStart_DateTime.Replace(":", "")
                    Else
                        strSTA = strStart_DateTime.ToString
                    End If
                    If strSTA.Length >= 5 Then
                        Message.ShowMessage("E005", "開始時間", "時間形式")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        '日付の変わり、初期処理 180708
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If
                    ' A lone colon leaves an empty string and is still handed to
                    ' Create_TimeFormat, and digit-only input is formatted the same way. Anything
                    ' IsHalfNumber rejects goes to the error branch.
                    If (strSTA = "") Then
                        '「:」しか入力されていない場合

                        'フォーマット整形
                        strNew = Create_TimeFormat(strStart_DateTime)
                    ElseIf (IsHalfNumber(strSTA)) Then

                        '正常な値

                        'フォーマット整形
                        strNew = Create_TimeFormat(strStart_DateTime)
                    Else
                        '「:」及び数値以外が入力された場合

                        '時間型外のエラー
                        Message.ShowMessage("E005", "開始時間", "時間形式")

                        '該当項目にて時間型不正エラーの場合、実利用時間、算定外時間、次日はクリアする
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value = ""
                        ' This is the same reset as for the other rejected start-time shapes, so
                        ' the row never keeps derived times for a start value that was discarded.
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        '日付の変わり、初期処理 180708
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If

                    '終了時間
                    strEndTimeMinute = Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value

                    '時間型が正常であるか？
                    If IsHhmm(strNew) Then
                        '時間整形した時間をセットする
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value = strNew

                        ' The formatted start is written back only after IsHhmm accepts it;
                        ' otherwise the range error further down clears the row's time values. The
                        ' end time is compared as a string, which orders correctly only when both
                        ' values are zero-padded HH:MM: 09:30 sorts before 10:00, but 9:30 would
                        ' not. Equal times count as valid. With no end time yet, only the
                        ' formatted start is stored.
                        If Not strEndTimeMinute Is DBNull.Value And Not String.IsNullOrWhiteSpace(strEndTimeMinute) Then
                            '開始時間の時間関係の妥当性
                            If strNew <= strEndTimeMinute Then
                                Debug.Print("OK")

                                '終了時間が入力されている場合

                                strSTA_TIME = strNew

                                ' A checked NEXT_DAY is passed on to Calc_Time even when the start
                                ' is not after the end. IsNothing covers a row whose checkbox
                                ' value was never set, and the ToString round trip lets CBool read
                                ' the stored value whether it is Boolean or text.
                                If Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                                    blnEndNextDay = CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value.ToString())
                                Else
                                    blnEndNextDay = False
                                End If
                                ' Calc_Time turns start, end and the next-day flag into the row's
                                ' total span. That span becomes the actual usage time before any
                                ' non-billable time is taken off.
                                strJITSURIYO_TIME = Calc_Time(strSTA_TIME, strEndTimeMinute, blnEndNextDay)

                                '入力されていない時
                                If String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value) Then
                                    '実利用時間を転記する
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                    ' When no non-billable time has been entered, the whole span
                                    ' is the actual time and the non-billable cell is set to
                                    ' 00:00, so later edits find a value there.
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"


                                Else
                                    ' The full span is kept in strEndTime as a fallback. A
                                    ' non-billable time of 00:00 leaves the span unchanged. Any
                                    ' other value is taken off by a second Calc_Time call that
                                    ' treats the non-billable time as the start and the span as
                                    ' the end; e.g. 00:30 against a span of 02:30 gives 02:00.
                                    strEndTime = strJITSURIYO_TIME
                                    strYoken = Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString
                                    If (strYoken = "00:00") Then
                                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                    Else

                                        strJITSURIYO_TIME = Calc_Time(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString, strJITSURIYO_TIME, False)
                                        If (strJITSURIYO_TIME.Equals("")) Then

                                            ' When that second call returns an empty string,
                                            ' strEndTime still holds the full span. The full span
                                            ' is then used as the actual time and the non-billable
                                            ' time is reset to 00:00.
                                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strEndTime
                                            Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                                        Else
                                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                        End If
                                    End If
                                End If

                                ' Billing hours depend on the times just recomputed, so they are
                                ' blanked and the billing service combo is rebuilt with no hours.
                                ' A service chosen for the old times therefore does not remain.
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                                'サービスコンボボックスに値をセット
                                SetCmbSeikyuSrv(lngRowIndex, "")
                            Else
                                '関係が不正の場合
                                If Not CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                                    ' A start later than the end is an error only while NEXT_DAY
                                    ' is unchecked. The formatted start stays in the cell, but the
                                    ' actual time and billing hours are cleared. With NEXT_DAY
                                    ' checked, the same pair is read as crossing midnight, e.g.
                                    ' 22:00 to 02:00.
                                    Message.ShowMessage("E012", "開始時間と終了時間の関係")
                                    '日付の変わり、初期処理 180708
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                                    'サービスコンボボックスに値をセット
                                    SetCmbSeikyuSrv(lngRowIndex, "")

                                Else
                                    '実利用時間
                                    strJITSURIYO_TIME = Calc_Time(strNew, strEndTimeMinute, True)

                                    '入力されていない時
                                    If String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value) Then
                                        '実利用時間を転記する
                                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                        ' The overnight span is split into actual and non-billable
                                        ' time in the same way as in the same-day path.
                                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"

                                    Else
                                        ' 0:00ＯＲ0ではない場合、実利用時間から算定外時間を削除する
                                        strEndTimeMinute = strJITSURIYO_TIME
                                        strYoken = Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString
                                        If (strYoken = "00:00") Then
                                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                        Else

                                            strJITSURIYO_TIME = Calc_Time(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString, strJITSURIYO_TIME, False)
                                            If (strJITSURIYO_TIME.Equals("")) Then
                                                Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strEndTimeMinute
                                                Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                                            Else
                                                Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                            End If


                                        End If
                                    End If

                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                                    'サービスコンボボックスに値をセット
                                    SetCmbSeikyuSrv(lngRowIndex, "")
                                End If
                            End If
                        End If
                    Else
                        '時間に矛盾があった場合
                        Message.ShowMessage("E005", "開始時間", "00:00～23:59の範囲")
                        ' IsHhmm rejected the formatted value, i.e. it is outside the 00:00 to
                        ' 23:59 range named in the message. The start and every value derived from
                        ' it are cleared.
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        '日付の変わり、初期処理 180708
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                        Exit Sub

                    End If

                End If
            End If

            '終了時間
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "終了時間" Then
                ' End time column. It mirrors the start-time block with the roles swapped: the
                ' same shape checks, formatting and split into actual and non-billable time. Here
                ' the stored start time is compared against the newly formatted end.
                If Not String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value) Then

                    strEnd_DateTime = Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value.ToString

                    '終了時間が数字以外入力されている時
                    If strEnd_DateTime.Length - strEnd_DateTime.Replace(":".ToString, "").Length >= 2 OrElse
                        InStr(strEnd_DateTime, ":") >= 4 OrElse InStr(strEnd_DateTime, ":") <> 0 AndAlso Strings.Right(strEnd_DateTime, strEnd_DateTime.Length - InStr(strEnd_DateTime, ":")).Length >= 3 Then
                        ' Rejected shapes clear the end time together with the actual time,
                        ' non-billable time, billing hours, billing service and next-day flag.
                        Message.ShowMessage("E005", "終了時間", "時間形式")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        '日付の変わり、初期処理 180708
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If

                    '終了時間から「:」を削除する
                    Dim strEND As String
                    ' As for the start time, more than four characters once the colon is removed,
                    ' e.g. "10000", is rejected.
                    If strEnd_DateTime.IndexOf(":") >= 0 Then
                        strEND = strEnd_DateTime.Replace(":", "")
                    Else
                        strEND = strEnd_DateTime
                    End If
                    If strEND.Length >= 5 Then
                        Message.ShowMessage("E005", "終了時間", "時間形式")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        '日付の変わり、初期処理 180708
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If
                    If (strEND = "") Then
                        '「:」しか入力されていない場合

                        'フォーマット整形
                        strNew = Create_TimeFormat(strEnd_DateTime)
                    ElseIf (IsHalfNumber(strEND)) Then

                        '正常な値

                        'フォーマット整形
                        strNew = Create_TimeFormat(strEnd_DateTime)
                    Else
                        '「:」及び数値以外が入力された場合

                        '時間型外のエラー
                        Message.ShowMessage("E005", "終了時間", "時間形式")

                        '該当項目にて時間型不正エラーの場合、実利用時間、算定外時間、次日はクリアする
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        '日付の変わり、初期処理 180708
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If

                    '開始時間
                    strStartTimeMinute = Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value
                    '時間型が正常であるか？
                    If IsHhmm(strNew) Then
                        '時間整形した時間をセットする
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value = strNew


                        ' The start time is read raw from its cell, not reformatted. The string
                        ' comparison that follows therefore relies on it already being in HH:MM
                        ' form from its own edit.
                        If Not strStartTimeMinute Is DBNull.Value And Not String.IsNullOrWhiteSpace(strStartTimeMinute) Then
                            '開始時間の時間関係の妥当性
                            If strStartTimeMinute <= strNew Then
                                Debug.Print("OK")

                                '開始時間が入力されている場合

                                strEND_TIME = strNew

                                ' NEXT_DAY is read the same way as in the start-time block and
                                ' passed to Calc_Time even when the start is not after the end.
                                If Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                                    blnFirstNextDay = CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value.ToString())
                                Else
                                    blnFirstNextDay = False
                                End If
                                strJITSURIYO_TIME = Calc_Time(strStartTimeMinute, strEND_TIME, blnFirstNextDay)

                                '入力されていない時
                                If String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value) Then
                                    '実利用時間を転記する
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                    ' Non-billable time defaults to 00:00 when empty.
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                                Else

                                    ' strStartTime here only holds the full span, used as the
                                    ' fallback when subtracting the non-billable time gives an
                                    ' empty result.
                                    strStartTime = strJITSURIYO_TIME
                                    strYoken = Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString
                                    If (strYoken = "00:00") Then
                                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                    Else

                                        strJITSURIYO_TIME = Calc_Time(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString, strJITSURIYO_TIME, False)
                                        If (strJITSURIYO_TIME.Equals("")) Then
                                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strStartTime
                                            Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                                        Else
                                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                        End If
                                    End If
                                End If

                                ' Billing hours and service are reset for the same reason as in
                                ' the start-time block.
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                                'サービスコンボボックスに値をセット
                                SetCmbSeikyuSrv(lngRowIndex, "")


                            Else
                                '関係が不正の場合
                                If Not CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                                    ' With NEXT_DAY unchecked, an end before the start is an
                                    ' error. The end stays in the cell, but the actual time and
                                    ' billing hours are cleared.
                                    Message.ShowMessage("E012", "開始時間と終了時間の関係")
                                    '日付の変わり、初期処理 180708
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                                    'サービスコンボボックスに値をセット
                                    SetCmbSeikyuSrv(lngRowIndex, "")
                                Else
                                    '実利用時間
                                    strJITSURIYO_TIME = Calc_Time(strStartTimeMinute, strNew, True)

                                    '入力されていない時
                                    If String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value) Then
                                        '実利用時間を転記する
                                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                                    Else

                                        strEndTime = strJITSURIYO_TIME
                                        strYoken = Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString
                                        If (strYoken = "00:00") Then
                                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                        Else

                                            strJITSURIYO_TIME = Calc_Time(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString, strJITSURIYO_TIME, False)
                                            If (strJITSURIYO_TIME.Equals("")) Then
                                                Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strEndTime
                                                Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                                            Else
                                                Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                            End If
                                        End If
                                    End If
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                                    'サービスコンボボックスに値をセット
                                    SetCmbSeikyuSrv(lngRowIndex, "")

                                End If
                            End If
                        End If
                    Else
                        ' An end time that IsHhmm rejects clears the end and all values derived
                        ' from it.
                        Message.ShowMessage("E005", "終了時間", "00:00～23:59の範囲")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        '日付の変わり、初期処理 180708
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value = False
                        Exit Sub
                    End If
                End If
            End If

            '翌日
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "翌日" Then

                ' Next-day checkbox, checked. When gblnHanteiNextDayFlg already equals the new
                ' checkbox state, the block stops here. Exit Sub still passes through Finally, so
                ' totals are recalculated anyway.
                If CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                    '関数で入力するため、処理の重複を防ぐフラグ
                    If gblnHanteiNextDayFlg = CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                        Exit Sub
                    End If
                    'チェックを入れた時

                    '開始時間
                    strSTA_TIME = Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value
                    '終了時間
                    strEND_TIME = Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value

                    ' The span is computed only when both start and end are present; if either is
                    ' blank, only the totals in Finally change. There is no order check, because
                    ' both times go to Calc_Time with the next-day flag True whatever their order.
                    If Not String.IsNullOrWhiteSpace(strSTA_TIME) And Not String.IsNullOrWhiteSpace(strEND_TIME) Then
                        '実利用時間
                        strJITSURIYO_TIME = Calc_Time(strSTA_TIME, strEND_TIME, True)

                        '入力されていない時
                        If String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value) Then
                            '実利用時間を転記する
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                        Else

                            ' strEndTimeMinute is reused here to hold the full span, as the
                            ' fallback when subtracting the non-billable time returns empty.
                            strEndTimeMinute = strJITSURIYO_TIME
                            strYoken = Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString
                            If (strYoken = "00:00") Then
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                            Else

                                strJITSURIYO_TIME = Calc_Time(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString, strJITSURIYO_TIME, False)
                                If (strJITSURIYO_TIME.Equals("")) Then
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strEndTimeMinute
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                                Else
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                End If

                            End If
                        End If

                        ' Billing hours are blanked and the service combo reset, as after any time
                        ' change.
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                        'サービスコンボボックスに値をセット
                        SetCmbSeikyuSrv(lngRowIndex, "")
                    End If

                End If
            End If

            ' Next-day checkbox, unchecked. Neither block changes NEXT_DAY, so this block and the
            ' previous one exclude each other and at most one runs for a given click.
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "翌日" Then

                If Not CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                    '関数で入力するため、処理の重複を防ぐフラグ
                    If gblnHanteiNextDayFlg = CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                        Exit Sub
                    End If
                    'チェックを外した時
                    '開始時間
                    strSTA_TIME = Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value
                    '終了時間
                    strEND_TIME = Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value

                    ' Unchecking brings back same-day rules when both times are present. A start
                    ' later than the end in text order (e.g. 22:00 > 02:00) is reported with E012,
                    ' and the actual time and billing hours are cleared. The checkbox stays
                    ' unchecked.
                    If Not String.IsNullOrWhiteSpace(strSTA_TIME) And Not String.IsNullOrWhiteSpace(strEND_TIME) Then

                        '関係が不正の場合
                        If strSTA_TIME > strEND_TIME Then
                            Message.ShowMessage("E012", "開始時間と終了時間の関係")
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                            'サービスコンボボックスに値をセット
                            SetCmbSeikyuSrv(lngRowIndex, "")
                        Else
                            '実利用時間
                            strJITSURIYO_TIME = Calc_Time(strSTA_TIME, strEND_TIME, False)

                            '入力されていない時
                            If String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value) Then
                                '実利用時間を転記する
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                            Else

                                strEndTime = strJITSURIYO_TIME
                                strYoken = Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString
                                If (strYoken = "00:00") Then
                                    Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                Else

                                    strJITSURIYO_TIME = Calc_Time(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString, strJITSURIYO_TIME, False)
                                    If (strJITSURIYO_TIME.Equals("")) Then
                                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strEndTime
                                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = "00:00"
                                    Else
                                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJITSURIYO_TIME
                                    End If
                                End If
                            End If

                            Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                            'サービスコンボボックスに値をセット
                            SetCmbSeikyuSrv(lngRowIndex, "")

                        End If
                    End If
                End If
            End If

            '実利用時間
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "実利用時間" Then
                ' Actual usage time column. The same shape checks as the time columns apply, but a
                ' rejection clears only this cell, not the start, end or non-billable time.
                If Not String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value) Then

                    strJITSURIYO_TIME = Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value

                    '実利用時間が数字以外入力されている時
                    If strJITSURIYO_TIME.Length - strJITSURIYO_TIME.Replace(":".ToString, "").Length >= 2 OrElse
                        InStr(strJITSURIYO_TIME, ":") >= 4 OrElse InStr(strJITSURIYO_TIME, ":") <> 0 AndAlso Strings.Right(strJITSURIYO_TIME, strJITSURIYO_TIME.Length - InStr(strJITSURIYO_TIME, ":")).Length >= 3 Then
                        Message.ShowMessage("E005", "実利用時間", "時間形式")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Exit Sub
                    End If

                    '時間から「:」を削除する
                    Dim strConvert As String
                    If strJITSURIYO_TIME.IndexOf(":") >= 0 Then
                        strConvert = strJITSURIYO_TIME.Replace(":", "")
                    Else
                        strConvert = strJITSURIYO_TIME
                    End If
                    If strConvert.Length >= 5 Then
                        Message.ShowMessage("E005", "実利用時間", "時間形式")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Exit Sub
                    End If
                    If (strConvert = "") Then
                        '「:」しか入力されていない場合

                        'フォーマット整形
                        strNew = Create_TimeFormat(strJITSURIYO_TIME)
                    ElseIf (IsHalfNumber(strConvert)) Then

                        '正常な値

                        'フォーマット整形
                        strNew = Create_TimeFormat(strJITSURIYO_TIME)

                        ' The hour is the text before the colon of the formatted value. The
                        ' minutes are taken as the same number of characters from the right end;
                        ' for HH:MM, with the colon at position 3, that is the two-digit minute.
                        intHh = Integer.Parse(Strings.Left(strNew, InStr(strNew, ":") - 1))
                        strJITSURIYO_TIMEM = Strings.Right(strNew, InStr(strNew, ":") - 1)

                        ' The hour is reduced modulo 24 through integer division, so 25:10 is
                        ' checked as 1:10. Only the IsHhmm check sees the reduced hour; the cell
                        ' receives strNew unreduced.
                        intHh = intHh - ((intHh \ 24) * 24)

                        If Not IsHhmm(Create_TimeFormat(intHh.ToString & ":" & strJITSURIYO_TIMEM)) Then
                            Message.ShowMessage("E005", "実利用時間", "時間形式")
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                            Exit Sub
                        End If
                    Else
                        '「:」及び数値以外が入力された場合
                        Message.ShowMessage("E005", "実利用時間", "時間形式")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                        Exit Sub
                    End If

                    ' The accepted value is stored in its formatted form. Billing hours and
                    ' service are reset because the time they were based on has changed.
                    Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strNew
                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""


                    'サービスコンボボックスに値をセット
                    SetCmbSeikyuSrv(lngRowIndex, "")


                    ' Non-billable time is back-filled only when start, end and the new actual
                    ' time are all non-blank. Each IsNothing test comes first, because AndAlso
                    ' stops before ToString is called on Nothing.
                    If Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value _
                                       ) AndAlso Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value.ToString()) _
                         AndAlso Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value) _
                             AndAlso Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value.ToString()) _
                             AndAlso Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value) _
                                 AndAlso Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value.ToString()) Then
                        '翌日
                        If Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                            blnNextDay = CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value.ToString())
                        Else
                            blnNextDay = False
                        End If
                        ' strTime_Hh receives the total span for the current start, end and
                        ' next-day flag. An empty result is reported as an inconsistent
                        ' relationship between start, end and actual time.
                        strTime_Hh = Calc_Time(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value.ToString(),
                                      Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value.ToString(),
                                      blnNextDay)

                        If Not strTime_Hh.Equals("") Then


                            ' Both spans are converted to TimeSpan so they compare numerically. If
                            ' the actual time exceeds the total span, Compare returns -1 and the
                            ' actual time is cleared. Otherwise the difference becomes the
                            ' non-billable time; e.g. 09:00 to 12:00 (03:00) with an actual time
                            ' of 02:15 gives 00:45.
                            tspSTA_TIME = GetStrTimeToTsTime(strTime_Hh)

                            tspEND_TIME = GetStrTimeToTsTime(strNew)

                            '関係が不正の場合
                            If TimeSpan.Compare(tspSTA_TIME, tspEND_TIME) = -1 Then

                                Message.ShowMessage("E012", "開始時間、終了時間と実利用時間の関係")
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                                'サービスコンボボックスに値をセット
                                SetCmbSeikyuSrv(lngRowIndex, "")
                                Exit Sub
                            Else
                                Dim strSanteigai_TIME As String
                                ' TimeSpan subtraction gives the remainder, which
                                ' GetTsTimeToStrTime turns back into the text stored as
                                ' non-billable time.
                                strSanteigai_TIME = GetTsTimeToStrTime(tspSTA_TIME - tspEND_TIME)
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = strSanteigai_TIME
                            End If
                        Else
                            ' Calc_Time returned empty for the stored start and end, so the actual
                            ' time cannot be checked against a span. It is cleared together with
                            ' the billing hours.
                            Message.ShowMessage("E012", "開始時間、終了時間と実利用時間の関係")
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = ""
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                            'サービスコンボボックスに値をセット
                            SetCmbSeikyuSrv(lngRowIndex, "")
                            Exit Sub
                        End If

                    End If
                End If
            End If

            '算定外時間
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "算定外時間" Then
                ' Non-billable time column, the counterpart of the actual time block. The same
                ' checks and hour folding apply, and then the actual time is back-filled as the
                ' total span minus the non-billable time.
                If Not String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value) Then

                    strSTA_TIME = Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value

                    '算定外時間が数字以外入力されている時
                    If strSTA_TIME.Length - strSTA_TIME.Replace(":".ToString, "").Length >= 2 OrElse
                        InStr(strSTA_TIME, ":") >= 4 OrElse InStr(strSTA_TIME, ":") <> 0 AndAlso Strings.Right(strSTA_TIME, strSTA_TIME.Length - InStr(strSTA_TIME, ":")).Length >= 3 Then
                        Message.ShowMessage("E005", "算定外時間", "時間形式")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Exit Sub
                    End If

                    '時間から「:」を削除する
                    Dim strSanteigai As String
                    If strSTA_TIME.IndexOf(":") >= 0 Then
                        strSanteigai = strSTA_TIME.Replace(":", "")
                    Else
                        strSanteigai = strSTA_TIME
                    End If
                    If strSanteigai.ToString.Length >= 5 Then
                        Message.ShowMessage("E005", "算定外時間", "時間形式")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If
                    If (strSanteigai = "") Then
                        '「:」しか入力されていない場合

                        'フォーマット整形
                        strNew = Create_TimeFormat(strSTA_TIME)
                    ElseIf (IsHalfNumber(strSanteigai)) Then

                        '正常な値

                        'フォーマット整形
                        strNew = Create_TimeFormat(strSTA_TIME)

                        ' Hour and minute are split, and the hour is reduced modulo 24 for
                        ' validation only, exactly as for the actual time.
                        intHh = Integer.Parse(Strings.Left(strNew, InStr(strNew, ":") - 1))
                        strJITSURIYO_TIMEM = Strings.Right(strNew, InStr(strNew, ":") - 1)

                        intHh = intHh - ((intHh \ 24) * 24)

                        If Not IsHhmm(Create_TimeFormat(intHh.ToString & ":" & strJITSURIYO_TIMEM)) Then
                            Message.ShowMessage("E005", "算定外時間", "時間形式")
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                            Exit Sub
                        End If
                    Else
                        '「:」及び数値以外が入力された場合
                        Message.ShowMessage("E005", "算定外時間", "時間形式")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                        Exit Sub
                    End If

                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = strNew
                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""


                    'サービスコンボボックスに値をセット
                    SetCmbSeikyuSrv(lngRowIndex, "")

                    ' Back-filling requires start, end and non-billable time to be non-blank. A
                    ' blank start or end leaves the actual time as it was.
                    If Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value _
                                       ) AndAlso Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value.ToString()) _
                         AndAlso Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value) _
                             AndAlso Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value.ToString()) _
                             AndAlso Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value) _
                                 AndAlso Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value.ToString()) Then
                        '翌日
                        If Not IsNothing(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value) Then
                            blnNextDay = CBool(Me.dgvMeisai.Rows(lngRowIndex).Cells("NEXT_DAY").Value.ToString())
                        Else
                            blnNextDay = False
                        End If
                        strTime_Hh = Calc_Time(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_STA_TIME").Value.ToString(),
                                      Me.dgvMeisai.Rows(lngRowIndex).Cells("SRV_END_TIME").Value.ToString(),
                                      blnNextDay)

                        If Not strTime_Hh.Equals("") Then


                            ' A non-billable time greater than the total span makes Compare return
                            ' -1 and is cleared with E012. Otherwise the actual time becomes the
                            ' span minus the non-billable time; e.g. a span of 02:00 with 00:20
                            ' non-billable gives 01:40.
                            tspSTA_TIME = GetStrTimeToTsTime(strTime_Hh)

                            tspEND_TIME = GetStrTimeToTsTime(strNew)

                            '関係が不正の場合
                            If TimeSpan.Compare(tspSTA_TIME, tspEND_TIME) = -1 Then
                                Message.ShowMessage("E012", "開始時間、終了時間と算定外時間の関係")
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""

                                'サービスコンボボックスに値をセット
                                SetCmbSeikyuSrv(lngRowIndex, "")
                                Exit Sub
                            Else
                                Dim strJitsuriyo As String
                                strJitsuriyo = GetTsTimeToStrTime(tspSTA_TIME - tspEND_TIME)
                                Me.dgvMeisai.Rows(lngRowIndex).Cells("JITSURIYO_TIME").Value = strJitsuriyo
                            End If
                        Else
                            Message.ShowMessage("E012", "開始時間、終了時間と算定外時間の関係")
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEIGAI_TIME").Value = ""
                            Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""


                            'サービスコンボボックスに値をセット
                            SetCmbSeikyuSrv(lngRowIndex, "")
                            Exit Sub
                        End If

                    End If
                End If
            End If

            '算定時間
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "算定時間" Then
                ' Billing hours column. A value is checked for full-width characters and then with
                ' IsNumeric before SetCmbSeikyuSrv is asked to pick the matching billing service.
                ' Clearing the cell empties the service combo instead.
                If Not String.IsNullOrEmpty(Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value) Then
                    strTime_Mm = Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value

                    ' 全角数字だった場合はエラー
                    If (ComModule.IsZenkaku(strTime_Mm)) Then
                        Message.ShowMessage("E005", "算定時間", "半角数字")

                        ' The edit is committed after clearing so the grid holds the emptied
                        ' value, and the service combo is reset with no hours.
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)

                        '方書を参照し請求サービスを設定
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        Exit Sub
                    End If

                    '数値以外の場合
                    If (IsNumeric(strTime_Mm) = False) Then
                        ' IsNumeric also accepts forms beyond plain digits, such as a decimal
                        ' point or a sign, so such values reach SetCmbSeikyuSrv.
                        Message.ShowMessage("E005", "算定時間", "半角数字")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)


                        '方書を参照し請求サービスを設定
                        SetCmbSeikyuSrv(lngRowIndex, "")
                        Exit Sub
                    End If
                    '正常な請求サービスのセット
                    SetCmbSeikyuSrv(lngRowIndex, strTime_Mm, intErr)

                    ' intErr starts at 0 and is passed to SetCmbSeikyuSrv. A zero after the call,
                    ' or a value of six or more characters such as 123456, is reported as having
                    ' no billing service for these hours, and the hours are cleared.
                    If intErr = 0 Or strTime_Mm.Length >= 6 Then
                        Message.ShowMessage("E009", "算定時間に対する請求サービス")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SANTEI_TIME_NUM").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If
                Else
                    ' With no billing hours the service combo is emptied. Its value is blanked and
                    ' DataSource is detached before Items.Clear, because the Items of a data-bound
                    ' cell cannot be modified. DropDownWidth 1 is the smallest width the property
                    ' allows.
                    Dim cmbSkeSrv As DataGridViewComboBoxCell
                    cmbSkeSrv = CType(dgvMeisai.Rows(lngRowIndex).Cells("SEIKYU_SRV"), DataGridViewComboBoxCell)
                    cmbSkeSrv.DropDownWidth = 1
                    Me.dgvMeisai.Rows(lngRowIndex).Cells("SEIKYU_SRV").Value = ""
                    cmbSkeSrv.DataSource = Nothing
                    cmbSkeSrv.Items.Clear()
                End If
            End If

            '請求サービス（Mono では選択後の値が表示文字列 TEXT_M になるため、コード VALUE_M に戻す）
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "請求サービス" Then
                ' Each item is a DataRowView with TEXT_M and VALUE_M columns. When the cell holds
                ' an item's TEXT_M, it is replaced by that item's VALUE_M. A value matching no
                ' TEXT_M, such as a code, is left as it is. String.Equals here is an ordinal,
                ' case-sensitive comparison regardless of Option Compare Text.
                For Each itm As DataRowView In CType(Me.dgvMeisai.Rows(lngRowIndex).Cells("SEIKYU_SRV"), DataGridViewComboBoxCell).Items
                    If itm("TEXT_M").ToString.Equals(CStr(Me.dgvMeisai.Rows(lngRowIndex).Cells("SEIKYU_SRV").Value)) Then Me.dgvMeisai.Rows(lngRowIndex).Cells("SEIKYU_SRV").Value = itm("VALUE_M")
                Next
            End If


            '外出目的や行先
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "外出目的や行き先など" Then

                ' Outing purpose and destination column. Blank input is accepted without checks.
                ' Non-blank text must pass IsZenkaku or it is cleared, and the character check
                ' runs before the length check.
                If Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("GO_OUT").Value) Then

                    Dim strGoOut As String = Me.dgvMeisai.Rows(lngRowIndex).Cells("GO_OUT").Value

                    ' 全角文字だけであること
                    If Not IsZenkaku(strGoOut) Then
                        Message.ShowMessage("E005", "外出目的や行き先など", "全角25文字以内")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("GO_OUT").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                    ' 全角文字25文字以内であること
                    If strGoOut.ToString.Length > 25 Then
                        ' Text longer than 25 characters is not cleared but cut to its first 25
                        ' characters after the message; a 30-character entry keeps characters 1 to
                        ' 25.
                        Message.ShowMessage("E005", "外出目的や行き先など", "全角25文字以内")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("GO_OUT").Value = strGoOut.Substring(0, 25)
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                End If
            End If


            'サービス提供者名
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "サービス提供者名" Then

                ' Provider name column, validated like the outing column. IsZenkaku runs first,
                ' and text longer than 25 characters is cut to 25 rather than cleared.
                If Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("SRVTEIKYO_NAME").Value) Then

                    Dim strSrvteikyo_name As String = Me.dgvMeisai.Rows(lngRowIndex).Cells("SRVTEIKYO_NAME").Value

                    ' 全角文字だけであること
                    If Not IsZenkaku(strSrvteikyo_name) Then
                        Message.ShowMessage("E005", "サービス提供者名", "全角25文字以内")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRVTEIKYO_NAME").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                    ' 全角文字25文字以内であること
                    If strSrvteikyo_name.ToString.Length > 25 Then
                        Message.ShowMessage("E005", "サービス提供者名", "全角25文字以内")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("SRVTEIKYO_NAME").Value = strSrvteikyo_name.Substring(0, 25)
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                End If
            End If


            '大阪市特例対応 2020/11/25 S
            '外出目的
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "外出目的" Then

                ' Outing purpose combo column. When the cell is left blank, it is refilled with
                ' the second column of the first item's row, so the combo does not stay empty. The
                ' items are read late-bound through Row.ItemArray; an empty item list throws and
                ' ends in the Catch block.
                If String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("OSAKA_GO_OUT_PURPOSE").Value) Then

                    Dim cmbComboBox As DataGridViewComboBoxCell
                    cmbComboBox = CType(Me.dgvMeisai.Rows(lngRowIndex).Cells("OSAKA_GO_OUT_PURPOSE"), DataGridViewComboBoxCell)

                    Me.dgvMeisai.Rows(lngRowIndex).Cells("OSAKA_GO_OUT_PURPOSE").Value = cmbComboBox.Items(0).Row.ItemArray(1)
                End If

            End If
            '大阪市特例対応 2020/11/25 E


            '大阪市特例対応 2020/11/04 S
            '行き先
            If CStr(Me.dgvMeisai.Columns(lngColIndex).HeaderCell.Value) = "行き先など" Then

                ' Destination column. The full-width vertical bar is checked first and clears the
                ' cell with E013 even when the text would otherwise pass. IsZenkaku is then
                ' required, and anything over 14 characters is cut to 14.
                If Not String.IsNullOrWhiteSpace(Me.dgvMeisai.Rows(lngRowIndex).Cells("OSAKA_GO_OUT_DISTINATION").Value) Then

                    Dim strOsakaGoOutDistination As String = Me.dgvMeisai.Rows(lngRowIndex).Cells("OSAKA_GO_OUT_DISTINATION").Value

                    If strOsakaGoOutDistination.Contains("｜") Then
                        Message.ShowMessage("E013", "行き先などに ""｜"" を入力すること")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("OSAKA_GO_OUT_DISTINATION").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                    ' 全角文字だけであること
                    If Not IsZenkaku(strOsakaGoOutDistination) Then
                        Message.ShowMessage("E005", "行き先など", "全角14文字以内")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("OSAKA_GO_OUT_DISTINATION").Value = ""
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                    ' 全角文字数14文字以内であること
                    If strOsakaGoOutDistination.ToString.Length > 14 Then
                        Message.ShowMessage("E005", "行き先など", "全角14文字以内")
                        Me.dgvMeisai.Rows(lngRowIndex).Cells("OSAKA_GO_OUT_DISTINATION").Value = strOsakaGoOutDistination.Substring(0, 14)
                        Me.dgvMeisai.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Exit Sub
                    End If

                End If
            End If
            '大阪市特例対応 2020/11/04 E


            'DataGridView行追加
            If Me.dgvMeisai.CurrentCell.RowIndex >= (Me.dgvMeisai.Rows.Count - 1) Then
                'データのある最終行がDataGridView内で行追加された場合

                If Not String.IsNullOrWhiteSpace(Me.dgvMeisai.CurrentCell.Value) Then
                    '行を追加
                    Me.dgvMeisai.Rows.Add(New DataGridViewRow)

                    ' A new row is appended only when the current cell is in the last row and
                    ' holds a non-blank value, and only if no check above exited. The test uses
                    ' the grid's CurrentCell, not the row worked on above, so in a paste call the
                    ' outcome depends on where the cursor is. SRVMEISAINO is the row count after
                    ' the add, i.e. the new row's 1-based position, so the fourth row gets "4".
                    Me.dgvMeisai.Rows(Me.dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").Value = Me.dgvMeisai.Rows.Count().ToString
                    Me.dgvMeisai.Rows(Me.dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").ReadOnly = True

                    ' The new row's billing service combo starts with no items and no data source,
                    ' as after clearing billing hours.
                    Dim cmbSkeSrv As DataGridViewComboBoxCell
                    cmbSkeSrv = CType(Me.dgvMeisai.Rows(Me.dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV"), DataGridViewComboBoxCell)
                    Me.dgvMeisai.Rows(Me.dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV").Value = ""
                    cmbSkeSrv.DataSource = Nothing
                    cmbSkeSrv.Items.Clear()

                    '外出目的
                    If gCityNo = "271007" Then
                        ' The purpose combo is populated only when gCityNo matches the literal
                        ' compared here; for other values it stays empty.
                        SetCmbOsakaGoOutPurpose(Me.dgvMeisai.Rows.Count - 1)
                    End If
                End If
            End If

        Catch ex As Exception
            ' Unexpected errors are appended to the _CSCT log with the time, this method's name
            ' and the full exception text. The user then sees the generic E900 message.
            Dim log As New LogTextFile("_CSCT")
            log.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & _
                          vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name &
                          vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            log.Close()
            log = Nothing

            Message.ShowMessage("E900", Nothing)
        Finally
            ' Finally runs on every path, including each Exit Sub and the Catch. SetTotalTable is
            ' rerun, with a False result shown as E900, and Editflg is set to True even when the
            ' input was rejected.
            If Not SetTotalTable(Nothing) Then
                Message.ShowMessage("E900", Nothing)
            End If

            Editflg = True
        End Try
    End Sub

End Class
