' Builds and maintains a service-record input form's grids: it adds per-city extra columns to the
' detail grid from a database definition, totals detail rows per decided service code into a
' summary grid, resets and locks or unlocks input, checks that unit master data exists, converts
' between hour:minute strings and TimeSpan, and writes add-on records for each detail row. Most
' database helpers open their own connection to the accdb file under the executable path and close
' it in Finally. SetTotalTable closes a connection only if it opened it, and
' RegSrvTeikyo_ShimamotoKasan only uses the connection it is given. Option Compare Text makes
' string equality and Select Case matching text-based.
Option Compare Text

Imports System.Data.SqlClient
Imports System.Resources
Imports ChiikiSeikyuCreateTool.Common.DataBase
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.Dialog

Partial Public Class G072_SrvTeikyoInput02
    Inherits Form

#Region "独自関数"

    ''' <summary>
    ''' 明細その他項目追加処理
    ''' </summary>
    ''' <param name="SyokisaiCityNo">初期起動時市町コード</param>
    ''' <param name="SrvKindCd">サービス項目区分</param>
    ''' <remarks></remarks>
    Private Sub AddCityOtherItem(SyokisaiCityNo As String, SrvKindCd As String)
        ' Declared outside Try so that Finally can close the connection even when opening it or
        ' running the query fails.
        Dim CognosSqlDb As AccessAccdb = Nothing
        Try

            'PaintHeaderの定義
            Dim sHeaderRaw As PaintHeader.HeaderCell() = gMeisaiHeaderCell

            '-----------------------------------------------------
            '過去に追加された可変項目を削除
            '-----------------------------------------------------
            'dgvMeisai
            If dgvMeisai.Columns.Count <> 12 Then
                ' Only columns beyond the fixed first 12 are removed, so columns added by an
                ' earlier call go away; deleting from the highest index down keeps the remaining
                ' indexes valid, e.g. 15 columns removes 14, 13 and 12.
                For i As Integer = dgvMeisai.Columns.Count - 1 To 12 Step -1
                    dgvMeisai.Columns.RemoveAt(i)
                Next
            End If
            'dgvTotal
            If dgvTotal.Columns.Count <> 3 Then
                ' Same clean-up for the total grid, which keeps its first 3 columns and loses any
                ' that were added earlier for totalled items.
                For i As Integer = dgvTotal.Columns.Count - 1 To 3 Step -1
                    dgvTotal.Columns.RemoveAt(i)
                Next
            End If

            '-----------------------------------------------------

            CognosSqlDb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            CognosSqlDb.Connect()

            'その他項目情報を取得
            Dim ds As DataSet = CognosSqlDb.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_CityOtherItem", New String() {SyokisaiCityNo, SrvKindCd})

            ' Each row describes one extra item for this city and service kind: its control type,
            ' size, alignment, header layout and the data field it binds to.
            Dim Dt As DataTable = ds.Tables(0)

            'その他項目情報がある場合
            If Dt.Rows.Count > 0 Then

                ' ReDim Preserve allocates a new, longer array and copies the base cells, so
                ' gMeisaiHeaderCell itself keeps its base size and later calls start from it
                ' again. With 12 base cells and 3 rows the upper bound becomes 14. When the query
                ' returns no rows this block is skipped, and the header previously stored in
                ' PaintHeader stays in place.
                ReDim Preserve sHeaderRaw(sHeaderRaw.Count - 1 + Dt.Rows.Count)

                For rc As Integer = 0 To Dt.Rows.Count - 1

                    Dim ITEM_TYPE As String = Dt.Rows(rc)("ITEM_TYPE").ToString
                    Dim SrvCre As String = Dt.Rows(rc)("TOTAL_FLG").ToString
                    ' Declared As Object so the type-specific members set below, such as
                    ' MaxInputLength or MaxDropDownItems, are resolved late against whichever
                    ' column type is created.
                    Dim col As Object = Nothing

                    '項目種類で切り分け
                    Select Case ITEM_TYPE
                        Case "1" '直接入力
                            col = New DataGridViewTextBoxColumn
                            ' ITEM_MAXLENGTH must be numeric here; Integer.Parse throws on an
                            ' empty or non-numeric value, and the exception leaves the method
                            ' after the connection is closed.
                            col.MaxInputLength = Integer.Parse(Dt.Rows(rc)("ITEM_MAXLENGTH"))
                            Select Case Dt.Rows(rc)("ITEM_ALIGNMENT").ToString
                                Case "1" '左揃え
                                    col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                                Case "2" '中央揃え
                                    col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                                Case "3" '右揃え
                                    col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                                Case Else '中央揃え
                                    col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                            End Select
                        Case "2" 'プルダウン
                            col = New DataGridViewComboBoxColumn
                            ' For drop-down items the same ITEM_MAXLENGTH field sets how many list
                            ' entries show at once, not an input length.
                            col.MaxDropDownItems = Integer.Parse(Dt.Rows(rc)("ITEM_MAXLENGTH"))
                            col.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
                            col.FlatStyle = FlatStyle.Flat
                        Case "3" 'チェックボックス
                            col = New DataGridViewCheckBoxColumn
                        ' Unknown item types fall back to a plain text column with the default
                        ' alignment and no length limit.
                        Case Else 'それ以外
                            col = New DataGridViewTextBoxColumn
                    End Select

                    With col
                        .Resizable = DataGridViewTriState.False
                        .SortMode = DataGridViewColumnSortMode.NotSortable
                        .DefaultCellStyle.Font = New Font("メイリオ", 10)
                        .HeaderText = Dt.Rows(rc)("ITEM_NAME").ToString
                        ' Name and DataPropertyName both come from ITEM_DATANAME, so the column
                        ' binds to the data field of that name and other code can find it by that
                        ' name.
                        .Name = Dt.Rows(rc)("ITEM_DATANAME").ToString
                        .DataPropertyName = Dt.Rows(rc)("ITEM_DATANAME").ToString
                        .Width = Integer.Parse(Dt.Rows(rc)("ITEM_WIDTH"))
                    End With
                    ' Item rc goes into the slot after all base cells, e.g. with 12 base cells the
                    ' first item lands at index 12; its row, column and spans place it in the
                    ' painted multi-row header.
                    sHeaderRaw(gMeisaiHeaderCell.Count + rc) = New PaintHeader.HeaderCell(Integer.Parse(Dt.Rows(rc)("ITEM_ROW")), Integer.Parse(Dt.Rows(rc)("ITEM_COLUMN")), Integer.Parse(Dt.Rows(rc)("ITEM_ROW_SPAN")), Integer.Parse(Dt.Rows(rc)("ITEM_COLUMN_SPAN")), Dt.Rows(rc)("ITEM_NAME").ToString)
                    dgvMeisai.Columns.Add(col)

                    'トータル集計用のフラグが2の場合は合計列に追加する
                    If SrvCre = "2" Then
                        ' The total grid always gets a text column, whatever the detail item's
                        ' type, and it carries the same name and data field as the detail column.
                        Dim txt As New DataGridViewTextBoxColumn
                        With txt
                            .Resizable = DataGridViewTriState.False
                            .SortMode = DataGridViewColumnSortMode.NotSortable
                            .DefaultCellStyle.Font = New Font("メイリオ", 10)
                            .HeaderText = Dt.Rows(rc)("ITEM_NAME").ToString
                            .Name = Dt.Rows(rc)("ITEM_DATANAME").ToString
                            .DataPropertyName = Dt.Rows(rc)("ITEM_DATANAME").ToString
                            .Width = Integer.Parse(Dt.Rows(rc)("ITEM_WIDTH"))
                            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        End With
                        Select Case Dt.Rows(rc)("ITEM_ALIGNMENT").ToString
                            Case "1" '左揃え
                                txt.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                            Case "2" '中央揃え
                                txt.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                            Case "3" '右揃え
                                txt.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            Case Else '中央揃え
                                txt.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        End Select
                        dgvTotal.Columns.Add(txt)
                    End If
                Next
                'Header情報を書き込み
                PaintHeader.HC_G070_dgvMeisai = sHeaderRaw
            End If
        Catch ex As Exception
            ' Errors are passed to the caller; Finally still closes the connection first.
            Throw ex
        Finally
            ' The connection is closed only if it was created and is still open, so a failure
            ' before or during Connect does not cause a second error here.
            If IsNothing(CognosSqlDb) = False Then
                If CognosSqlDb.IsConnect Then
                    CognosSqlDb.DisConnect()
                End If
                CognosSqlDb = Nothing
            End If
        End Try
    End Sub


    ''' <summary>
    ''' dgvMeisaiのデータをもとにdgvTotalを設定する
    ''' </summary>
    ''' <param name="MdbDb">再集計時に既に開いているDBクラス</param>
    ''' <returns>True:成功  False:失敗</returns>
    ''' <remarks></remarks>
    Public Function SetTotalTable(Optional ByVal MdbDb As AccessAccdb = Nothing) As Boolean
        ' Records whether this call opened the connection itself, so Finally closes only that one
        ' and leaves a connection supplied by the caller open.
        Dim bIsCloseFlg As Boolean = False
        Try
            If IsNothing(MdbDb) = True Then
                bIsCloseFlg = True
                MdbDb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
                MdbDb.Connect()
            End If

            ' A fresh table is built on every call and bound at the end, replacing the earlier
            ' totals. Its columns are untyped, so they hold strings.
            Dim SrvTotalTable As New DataTable
            SrvTotalTable.Columns.Add("KETTEI_SRV_CD")
            SrvTotalTable.Columns.Add("RIYO_TIME")
            SrvTotalTable.Columns.Add("TOTAL_SANTEI_TIME")
            For i As Integer = 0 To dgvMeisai.Rows.Count - 1
                ' Detail rows whose request service cell holds Nothing are skipped and add nothing
                ' to the totals.
                If IsNothing(dgvMeisai.Rows(i).Cells("SEIKYU_SRV").Value) = False Then
                    ' Maps the row's request service code to its decided code for this office,
                    ' city, service kind "02" and service year-month.
                    Dim SeikyuSRVCdDs As DataSet = MdbDb.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_KetteiSRVCD", New String() _
                                        {gOfficeNo, pSyokisaiCityNo, "02", dgvMeisai.Rows(i).Cells("SEIKYU_SRV").Value.ToString.Trim, pSrvTeikyoYM})
                    ' If the lookup returns no row or more than one, the detail row is left out of
                    ' the totals.
                    If SeikyuSRVCdDs.Tables(0).Rows.Count = 1 Then
                        Dim KetteiSrvCd As String = SeikyuSRVCdDs.Tables(0).Rows(0)("KETTEI_SRV_CD").ToString
                        Dim drSelTotal As DataRow() = SrvTotalTable.Select("KETTEI_SRV_CD = '" & KetteiSrvCd & "'")
                        Dim dr As DataRow
                        ' The first detail row for a decided code creates its total row seeded
                        ' with "00:00" and "0.00", then selects again so drSelTotal points at that
                        ' new row.
                        If drSelTotal.Count = 0 Then
                            Dim drNew As DataRow = SrvTotalTable.NewRow
                            drNew("KETTEI_SRV_CD") = KetteiSrvCd
                            drNew("RIYO_TIME") = "00:00"
                            drNew("TOTAL_SANTEI_TIME") = "0.00"
                            SrvTotalTable.Rows.Add(drNew)
                            drSelTotal = SrvTotalTable.Select("KETTEI_SRV_CD = '" & KetteiSrvCd & "'")
                        ElseIf drSelTotal.Count <> 1 Then
                            '同一のサービスコードにて先に登録されたデータがあった場合はエラーとする
                            Dim log As New LogTextFile("_CSCT")
                            ' Finding two or more total rows for one code is logged and ends the
                            ' method with False, so the grid is not rebound.
                            log.WriteLine(vbNewLine & "エラー発生日時：" & Now.ToString & vbNewLine _
                                         & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine _
                                         & "エラー内容：合計テーブルに同一決定サービスコードが複数あります。" & vbNewLine)
                            log.Close()
                            log = Nothing
                            Return False
                        End If
                        ' dr is the single total row that this detail row's time and count are
                        ' added to.
                        dr = drSelTotal(0)
                        If IsDBNull(dgvMeisai.Rows(i).Cells("JITSURIYO_TIME").Value) = False AndAlso String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells("JITSURIYO_TIME").Value) = False Then
                            '利用時間を加算
                            Dim intTotalRiyoTimeHour As Decimal = 0
                            Dim intTotalRiyoTimeMinutes As Decimal = 0
                            Dim strKeiyakuTime As String = dgvMeisai.Rows(i).Cells("JITSURIYO_TIME").Value.ToString.Trim
                            ' Only a value exactly five characters long, with a colon in the
                            ' middle and both parts passing IsHalfNumber, is added; any other
                            ' format is skipped without an error.
                            If strKeiyakuTime.Length = 5 AndAlso strKeiyakuTime.Substring(2, 1).Equals(":") _
                            AndAlso IsHalfNumber(strKeiyakuTime.Substring(0, 2)) = True AndAlso IsHalfNumber(strKeiyakuTime.Substring(3, 2)) = True Then
                                ' The running total is split at its first colon, so its hour part
                                ' may have any number of digits. Example: total "1:50" plus
                                ' "02:20" gives hours 1+2=3 and minutes 50+20=70.
                                intTotalRiyoTimeHour = CDec(dr.Item("RIYO_TIME").ToString.Substring(0, InStr(dr.Item("RIYO_TIME").ToString, ":", CompareMethod.Text) - 1)) + CDec(strKeiyakuTime.Substring(0, 2))
                                intTotalRiyoTimeMinutes = CDec(dr.Item("RIYO_TIME").ToString.Substring(InStr(dr.Item("RIYO_TIME").ToString, ":", CompareMethod.Text))) + CDec(strKeiyakuTime.Substring(3, 2))
                                ' Whole hours are carried out of the minutes: 70 \ 60 = 1 makes
                                ' the hours 4, and 70 Mod 60 leaves 10 minutes.
                                intTotalRiyoTimeHour = intTotalRiyoTimeHour + CInt(intTotalRiyoTimeMinutes) \ 60
                                intTotalRiyoTimeMinutes = intTotalRiyoTimeMinutes Mod 60
                                ' Hours are written unpadded and minutes padded to two digits, so
                                ' the example becomes "4:10" and the next detail row can parse it
                                ' again.
                                dr.Item("RIYO_TIME") = CStr(intTotalRiyoTimeHour) & ":" & CStr(intTotalRiyoTimeMinutes).PadLeft(2, "0")
                            End If
                        End If
                        If IsDBNull(dgvMeisai.Rows(i).Cells("SANTEI_TIME_NUM").Value) = False AndAlso String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells("SANTEI_TIME_NUM").Value) = False Then
                            Dim strSanteiTimeNum As String = dgvMeisai.Rows(i).Cells("SANTEI_TIME_NUM").Value.ToString.Trim
                            ' Any value IsNumeric accepts is added as a Double and stored with two
                            ' decimals, e.g. "1.50" plus "2.25" becomes "3.75".
                            If IsNumeric(strSanteiTimeNum) = True Then
                                dr.Item("TOTAL_SANTEI_TIME") = Format(CDbl(dr.Item("TOTAL_SANTEI_TIME").ToString) + CDbl(strSanteiTimeNum), "0.00")
                            End If
                        End If
                    End If
                End If
            Next
            ' Because the table's columns hold strings, this ascending sort compares codes as text
            ' rather than as numbers.
            dgvTotal.DataSource = SrvTotalTable
            dgvTotal.Sort(dgvTotal.Columns("KETTEI_SRV_CD"), System.ComponentModel.ListSortDirection.Ascending)
            dgvTotal.ClearSelection()

            '正常終了
            Return True
        Catch ex As Exception
            ' Unlike the other helpers, this method does not rethrow: any error is written to the
            ' log file and reported to the caller as False.
            Dim log As New LogTextFile("_CSCT")
            log.WriteLine(vbNewLine & "エラー発生日時：" & Now.ToString & vbNewLine _
                         & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine _
                         & "エラー内容：" & ex.ToString & vbNewLine)
            log.Close()
            log = Nothing
            Return False
        Finally
            ' Only a connection opened by this call is closed and released.
            If bIsCloseFlg = True AndAlso IsNothing(MdbDb) = False Then
                If MdbDb.IsConnect Then
                    MdbDb.DisConnect()
                End If
                MdbDb = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the form to its blank key-entry state: it clears key fields and labels, empties the
    ''' grids' tables while keeping them bound, rebuilds the year-month choices and enables the key
    ''' inputs.
    ''' </summary>
    Private Sub SetFormInit()
        Try
            '受給者番号
            txtJksyNo.Text = String.Empty
            '受給者名
            lblSrvJksyName.Text = String.Empty
            '事業者名
            lblSrvJidoName.Text = String.Empty
            '地域生活支援事業者市町
            lblSrvCityName.Text = String.Empty
            '支援費上限額
            lblSrvRiyoFtnMaxGaku.Text = String.Empty

            'データグリッドビュー
            '契約時間区分
            If dgvKeiyaku.Rows.Count > 0 Then
                ' Clear removes the rows but keeps the same DataTable bound, with its columns
                ' intact for the next load; when rows exist, DataSource has to be a DataTable.
                CType(dgvKeiyaku.DataSource, DataTable).Clear()
            End If
            'サービス提供等日別情報
            If dgvMeisai.Rows.Count > 0 Then
                ' The detail grid may also be unbound, and then its rows are removed directly.
                If dgvMeisai.DataSource IsNot Nothing Then
                    CType(dgvMeisai.DataSource, DataTable).Clear()
                Else
                    dgvMeisai.Rows.Clear()
                End If
            End If
            'トータル
            If dgvTotal.Rows.Count > 0 Then
                CType(dgvTotal.DataSource, DataTable).Clear()
            End If

            TeikyoYM_Create() 'サービス提供年月の作成

            'コントロール状態：入力可/不可
            cmbSrvTeikyoYM_E.Enabled = True  '元号
            txtSrvTeikyoYM_Y.Enabled = True  '年
            txtSrvTeikyoYM_M.Enabled = True  '月分
            txtJksyNo.Enabled = True         '受給者番号
            btnJksyRef.Enabled = True

            '実績記録票欄初期化
            SwitchMaisaiColumns("000000")

            ' The code "000000" above matches no city, so the SYTAVEL_ columns are hidden. The
            ' grid then stays read-only, with the row buttons off, until input is enabled again.
            SetInputNG()

        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Unlocks the detail grid for editing while the row-number and weekday columns stay read-only,
    ''' enables the row and item buttons, and keeps both paste buttons disabled.
    ''' </summary>
    Private Sub SetInputOK()
        Try
            dgvMeisai.ReadOnly = False
            ' These column-level settings come after the grid-level ReadOnly = False, so these two
            ' columns stay locked.
            dgvMeisai.Columns("SRVMEISAINO").ReadOnly = True
            dgvMeisai.Columns("WEEK").ReadOnly = True

            btnRowAdd.Enabled = True
            btnRowDel.Enabled = True
            btnRowCopy.Enabled = True
            btnRowPast.Enabled = False
            btnItemCopy.Enabled = True
            btnItemPast.Enabled = False
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Locks the whole detail grid and disables all six row and item buttons; this undoes
    ''' SetInputOK.
    ''' </summary>
    Private Sub SetInputNG()
        Try
            dgvMeisai.ReadOnly = True

            btnRowAdd.Enabled = False
            btnRowDel.Enabled = False
            btnRowCopy.Enabled = False
            btnRowPast.Enabled = False
            btnItemCopy.Enabled = False
            btnItemPast.Enabled = False
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Counts unit master entries for this office, city, service kind "02" and service year-month.
    ''' A count of zero shows message E009, clears the non-key inputs and returns False; otherwise
    ''' it returns True.
    ''' </summary>
    Private Function CheckTaniMstUmu() As Boolean
        Dim CognosSqlDb As AccessAccdb = Nothing

        Try
            CognosSqlDb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            CognosSqlDb.Connect()

            Dim ds As DataSet = CognosSqlDb.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_TaniMstUmu", New String() _
                                {gOfficeNo, pSyokisaiCityNo, "02", pSrvTeikyoYM})

            Dim dt As DataTable = ds.Tables(0)
            '単位数マスタが存在しない場合エラー終了
            If dt.Rows(0)("CNT").ToString = "0" Then
                Call ShowMessage("E009", "日中一時支援の単位数マスタ")
                ClearNotKeyValue()
                Return False
            End If
            '単位数マスタが存在する場合
            Return True
        Catch ex As Exception
            Throw ex
        Finally
            If IsNothing(CognosSqlDb) = False Then
                If CognosSqlDb.IsConnect Then
                    CognosSqlDb.DisConnect()
                End If
                CognosSqlDb = Nothing
            End If
        End Try

    End Function
    ''' <summary>
    ''' 文字列で時間を受取りTimeSpanに変換するメソッド
    ''' </summary>
    ''' <param name="strInputTime"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetStrTimeToTsTime(strInputTime As String) As TimeSpan
        ' Turns an hour:minute string into a TimeSpan; the string must contain a colon, otherwise
        ' the substring calls throw.
        Dim tsReturnTime As TimeSpan

        Try
            ' InStr gives the colon's 1-based position, so for "12:30" the colon is at 3 and the
            ' two characters before it, "12", are the hours.
            Dim intHourTime As Integer = Integer.Parse(Strings.Left(strInputTime, InStr(strInputTime, ":", CompareMethod.Text) - 1)) '時間部分のみ
            ' The minutes take as many characters from the right as the hour part has, so "12:30"
            ' gives the last two characters, "30".
            Dim intMinuteTime As Integer = Integer.Parse(Strings.Right(strInputTime, InStr(strInputTime, ":", CompareMethod.Text) - 1)) '分部分のみ

            ' The TimeSpan constructor normalises its values, so minutes above 59 carry over into
            ' hours.
            tsReturnTime = New TimeSpan(0, intHourTime, intMinuteTime, 0)
        Catch ex As Exception
            Throw ex
        End Try

        Return tsReturnTime

    End Function

    ''' <summary>
    ''' 時間型で時間を受取り文字列に変換するメソッド
    ''' </summary>
    ''' <param name="tsInputTime"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTsTimeToStrTime(tsInputTime As TimeSpan) As String
        ' Formats a TimeSpan as hours:minutes, with hours counted in total so that they can go
        ' past 24.
        Dim strReturnTime As String

        Try
            ' TotalHours is fractional: 25 hours 30 minutes gives 25.5, whose string is "25.5".
            Dim strHourTime As String = tsInputTime.TotalHours.ToString.PadLeft(2, "0"c) '時間部分のみ
            ' The escaped colon is literal, so this gives a colon and the two-digit minutes
            ' component, e.g. ":30".
            Dim strMinuteTime As String = tsInputTime.ToString("\:mm") '分部分のみ

            ' Any fraction is cut off at the decimal point and the result padded again: "25.5"
            ' becomes "25", and "1.5" for 1 hour 30 minutes becomes "01".
            If strHourTime.IndexOf(".") >= 1 Then
                strHourTime = Strings.Left(strHourTime, InStr(strHourTime, ".", CompareMethod.Text) - 1).PadLeft(2, "0"c)
            End If

            strReturnTime = strHourTime & strMinuteTime

        Catch ex As Exception
            Throw ex
        End Try

        Return strReturnTime

    End Function

    ''' <summary>
    ''' CityNoを取得
    ''' </summary>
    ''' <param name="SyokisaiCityNo">市町コード</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetCityNo(ByVal SyokisaiCityNo As String) As String
        ' Looks up CITY_NO for the given code and returns it from the first row; when there is no
        ' match the code that was passed in is returned.
        Dim CognosSqlDb As AccessAccdb = Nothing
        Try
            CognosSqlDb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            CognosSqlDb.Connect()

            'クエリの実行
            Dim ds3 As DataSet = CognosSqlDb.GetDataSetForResource(gAsmName & ".City", "SEL_CityNo", New String() {SyokisaiCityNo})
            Dim CityNo As DataTable = ds3.Tables(0)

            Dim dtrow As String = String.Empty
            If CityNo.Rows.Count > 0 Then
                dtrow = CityNo.Rows(0)("CITY_NO").ToString
            Else
                dtrow = SyokisaiCityNo
            End If

            Return dtrow
        Catch ex As Exception
            Throw ex
        Finally
            If IsNothing(CognosSqlDb) = False Then
                If CognosSqlDb.IsConnect Then
                    CognosSqlDb.DisConnect()
                End If
                CognosSqlDb = Nothing
            End If
        End Try

    End Function

    ''' <summary>
    ''' 抽出カラムの切替
    ''' </summary>
    ''' <param name="CityNo">市町No</param>
    Private Sub SwitchMaisaiColumns(ByVal CityNo As String)
        ' Shows or hides the six SYTAVEL_ columns for the given code, then passes the same code to
        ' CreateHeader for the detail grid. All six columns must exist in the detail grid.
        Try
            ' Only code "273011" shows the SYTAVEL_ columns. Every other code hides them.
            If CityNo = "273011" Then
                dgvMeisai.Columns("SYTAVEL_SOGEI").Visible = True
                dgvMeisai.Columns("SYTAVEL_TYOKYORI").Visible = True
                dgvMeisai.Columns("SYTAVEL_SYOKUJI").Visible = True  '島本町_食事提供
                dgvMeisai.Columns("SYTAVEL_JYUDO").Visible = True  '島本町_充実加算_中重度
                dgvMeisai.Columns("SYTAVEL_NYUYOKU").Visible = True  '島本町_充実加算_入浴介助加算
                dgvMeisai.Columns("SYTAVEL_IRYOCARE").Visible = True  '島本町_医療的ケア支援
            Else
                dgvMeisai.Columns("SYTAVEL_SOGEI").Visible = False
                dgvMeisai.Columns("SYTAVEL_TYOKYORI").Visible = False
                dgvMeisai.Columns("SYTAVEL_SYOKUJI").Visible = False  '島本町_食事提供
                dgvMeisai.Columns("SYTAVEL_JYUDO").Visible = False  '島本町_充実加算_中重度
                dgvMeisai.Columns("SYTAVEL_NYUYOKU").Visible = False  '島本町_充実加算_入浴介助加算
                dgvMeisai.Columns("SYTAVEL_IRYOCARE").Visible = False  '島本町_医療的ケア支援
            End If

            CreateHeader(CityNo, dgvMeisai)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' サービス提供その他項目登録処理(タブページ項目加算)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RegSrvTeikyo_ShimamotoKasan(ByVal ldb As AccessAccdb, ByVal SrvTeikyoYM As String, ByVal JksyNo As String)
        ' For every detail row and each add-on item defined for the city, inserts one record per
        ' unit of the entered count, e.g. a count of 3 gives three records, using the caller's
        ' connection.
        Try
            'その他項目の連番
            Dim SrvOtherItemNo As Integer = 0

            'SrvOtherItemNoは各日付の項目を登録する前に再採番
            SrvOtherItemNo = dgvMeisai.Rows.Count + 1

            '事業所別加算項目のマスタレコードをtableで取得
            Dim JigyoKasunDt As DataTable = ldb.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_CityKasanSrvCd", New String() {pSyokisaiCityNo, "02", SrvTeikyoYM}).Tables(0)

            '明細の行数分処理
            For i As Integer = 0 To dgvMeisai.Rows.Count - 1

                ' NextDay becomes "0" or "1" from NEXT_DAY. An empty cell converts to False,
                ' while a DBNull value throws.
                Dim NextDay As String = String.Empty
                Dim MainKasan As String = String.Empty
                Dim SrvTeikyoNameNo As String = String.Empty


                '翌月フラグの変換
                If CBool(dgvMeisai.Rows(i).Cells("NEXT_DAY").Value) = False Then
                    NextDay = "0"
                ElseIf CBool(dgvMeisai.Rows(i).Cells("NEXT_DAY").Value) = True Then
                    NextDay = "1"
                End If

                'サービス提供_名称処理
                SrvTeikyoNameNo = String.Empty
                ' The service-provision name is passed only when the cell is not blank; otherwise
                ' an empty string is used.
                If String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells("SRVTEIKYO_NAME").Value) = False Then
                    SrvTeikyoNameNo = dgvMeisai.Rows(i).Cells("SRVTEIKYO_NAME").Value.ToString
                End If

                ''事業所別加算項目列の数分処理
                For j As Integer = 0 To JigyoKasunDt.Rows.Count - 1

                    '加算項目に加算サービスコードに対する入力値があった場合
                    If String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells(JigyoKasunDt.Rows(j)("COLUMN_NAME").ToString).Value) = False AndAlso Integer.Parse(dgvMeisai.Rows(i).Cells(JigyoKasunDt.Rows(j)("COLUMN_NAME").ToString).Value) > 0 Then
                        '事業所別加算項目の入力値をセット
                        Dim CountMainKasan As Integer = Integer.Parse(dgvMeisai.Rows(i).Cells(JigyoKasunDt.Rows(j)("COLUMN_NAME").ToString).Value)

                        ' Only cells that are not blank and parse to a positive integer reach this
                        ' point; a non-numeric value throws and ends the whole registration.
                        Dim SrvCdKasan As String = JigyoKasunDt.Rows(j)("SRV_CD").ToString

                        ' The decided-code lookup has to return at least one row here, because the
                        ' first row is read without a check.
                        Dim KetteiFruiCd As String = ldb.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_KetteiSRVCD", New String() _
                            {gOfficeNo, pSyokisaiCityNo, "02", SrvCdKasan, SrvTeikyoYM}).Tables(0).Rows(0)("KETTEI_SRV_CD").ToString

                        ' Packs the add-on code with two fixed "0000" fields into a pipe-delimited
                        ' value, which is stored on each record created below.
                        MainKasan = SrvCdKasan & "|" & "0000" & "|" & "0000" & "|"

                        '事業所別加算項目に対して入力のあったオプション列の数毎に、レコードを作成する
                        For k As Integer = 0 To CountMainKasan - 1


                            ' The arguments are positional and must match the order of the
                            ' parameters in the insert query resource; the five empty strings and
                            ' the closing "1" are fixed for add-on records.
                            ldb.ExecuteSqlForResource(gAsmName & ".SrvTeikyoInput", "INS_SrvTeikyoJissekiRec", New String() _
                                  {SrvTeikyoYM, pSyokisaiCityNo, gOfficeNo, JksyNo, "02", SrvOtherItemNo.ToString, dgvMeisai.Rows(i).Cells("DAY").Value, KetteiFruiCd _
                                 , dgvMeisai.Rows(i).Cells("SRV_STA_TIME").Value, dgvMeisai.Rows(i).Cells("SRV_END_TIME").Value, NextDay, MainKasan _
                                 , dgvMeisai.Rows(i).Cells("SRVMEISAINO").Value, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty _
                                 , SrvTeikyoNameNo, "1"})
                            SrvOtherItemNo += 1
                        Next

                    End If
                Next
            Next

        Catch ex As Exception
            ' Records inserted before an error are not removed here; the exception goes to the
            ' caller.
            Throw ex
        End Try
    End Sub
#End Region

End Class
