' Helpers for the service-provision input form, working on the detail grid dgvMeisai and the total
' grid dgvTotal. AddCityOtherItem adds extra columns to both grids, using a per-city, per-service
' item master read from the Access database CSCTDATA.accdb. SetTotalTable groups the detail rows
' by decision service code and sums their time fields into dgvTotal. Other helpers reset the form,
' switch input on or off, check the unit master, convert between "H:MM" strings and TimeSpan, and
' switch city-specific columns. Each method that touches the database opens its own connection and
' closes it in Finally, except that SetTotalTable can reuse a caller's connection. Option Compare
' Text makes every "=" string comparison and Select Case in the file case-insensitive.
Option Compare Text

Imports System.Reflection
Imports ChiikiSeikyuCreateTool.Common
Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.ExcelCom
Imports ChiikiSeikyuCreateTool.Common.DataBase
Imports ChiikiSeikyuCreateTool.Common.Config
Imports System.Data.SqlClient
Imports ChiikiSeikyuCreateTool.SeikyuModule

Partial Public Class G071_SrvTeikyoInput01
    Inherits System.Windows.Forms.Form

#Region "AddCityOtherItem メイン画面の項目を追加する"
    ''' <summary>
    ''' Rebuilds the city-specific columns in two stages. First it trims both grids back to their
    ''' base columns, then it appends one column per master row. HC_G070_dgvMeisai receives the
    ''' extended header array only when the master returns at least one row. With no rows, the
    ''' columns are still trimmed but the header variable keeps its previous value.
    ''' </summary>
    Private Sub AddCityOtherItem(ByVal SyokisaiCityNo As String, ByVal SrvKindCd As String)
        Dim MdbDb As AccessAccdb = Nothing

        Try
            ' This starts as a reference to the shared gMeisaiHeaderCell array. ReDim Preserve
            ' later allocates a new array and copies into it, so the global array keeps its
            ' original length.
            Dim MeisaiHeaderCellOther As PaintHeader.HeaderCell() = gMeisaiHeaderCell

            '前に追加した項目がある場合はいったん削除しておく
            If dgvMeisai.Columns.Count <> 12 Then
                ' Removes columns from the highest index down to 12, so removing one never shifts
                ' the index of another still to be removed. For example, 15 columns means indexes
                ' 14, 13 and 12 are removed, leaving 0–11. With fewer than 12 columns the loop
                ' does not run.
                For ColumnIDX As Integer = dgvMeisai.Columns.Count - 1 To 12 Step -1
                    dgvMeisai.Columns.RemoveAt(ColumnIDX)
                Next
            End If

            ' Same trimming for the total grid, whose base layout is its first 3 columns.
            If dgvTotal.Columns.Count <> 3 Then
                For ColumnIDX As Integer = dgvTotal.Columns.Count - 1 To 3 Step -1
                    dgvTotal.Columns.RemoveAt(ColumnIDX)
                Next
            End If

            MdbDb = New AccessAccdb(gExePath & "\Data\" & "CSCTDATA.accdb")
            MdbDb.Connect()

            ' The item master is filtered by the city number and service kind code passed in. Each
            ' row returned describes one extra column.
            Dim MstDT As DataTable = MdbDb.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_CityOtherItem", SyokisaiCityNo, SrvKindCd).Tables(0)
            If MstDT.Rows.Count > 0 Then
                ' The new upper bound is old count − 1 + row count. For example, 10 base header
                ' cells and 2 rows gives upper bound 11, and the new cells are filled at indexes
                ' 10 and 11 by the loop.
                ReDim Preserve MeisaiHeaderCellOther(MeisaiHeaderCellOther.Count - 1 + MstDT.Rows.Count)
                For rowcnt As Integer = 0 To MstDT.Rows.Count - 1

                    Dim ItemType As String = MstDT.Rows(rowcnt)("ITEM_TYPE").ToString()
                    Dim TotalFlg As String = MstDT.Rows(rowcnt)("TOTAL_FLG").ToString()
                    ' addColumn is typed Object, so the properties below are late-bound. Each
                    ' type-specific property (MaxInputLength, MaxDropDownItems, DisplayStyle) is
                    ' set only in the branch that creates a column supporting it.
                    Dim addColumn As Object = Nothing
                    Select Case ItemType
                        Case "1" 'TextBox
                            addColumn = New DataGridViewTextBoxColumn()
                            ' ITEM_MAXLENGTH must parse as an integer. A non-numeric value throws,
                            ' and the exception propagates to the caller after the connection is
                            ' closed.
                            addColumn.MaxInputLength = Integer.Parse(MstDT.Rows(rowcnt)("ITEM_MAXLENGTH"))
                            Select Case MstDT.Rows(rowcnt)("ITEM_ALIGNMENT").ToString()
                                Case "1" '左揃え
                                    addColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                                Case "2" '中央揃え
                                    addColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                                Case "3" '右揃え
                                    addColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                                Case Else
                                    addColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                            End Select
                        Case "2" 'Combo
                            addColumn = New DataGridViewComboBoxColumn()
                            ' For combo columns, the same ITEM_MAXLENGTH field sets how many
                            ' drop-down items are visible, not a text length.
                            addColumn.MaxDropDownItems = Integer.Parse(MstDT.Rows(rowcnt)("ITEM_MAXLENGTH"))
                            addColumn.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
                            addColumn.FlatStyle = FlatStyle.Flat
                        Case "3" 'CheckBox
                            addColumn = New DataGridViewCheckBoxColumn()
                        Case Else
                            addColumn = New DataGridViewTextBoxColumn()

                    End Select
                    ' These settings apply to every column type created above.
                    addColumn.Resizable = DataGridViewTriState.False
                    addColumn.SortMode = DataGridViewColumnSortMode.NotSortable

                    addColumn.DefaultCellStyle.Font = New Font("メイリオ", 10)

                    addColumn.HeaderText = MstDT.Rows(rowcnt)("ITEM_NAME").ToString()
                    ' Name and DataPropertyName both come from ITEM_DATANAME. When a DataTable is
                    ' bound, its column of that name fills this grid column, and code can look the
                    ' column up by that name.
                    addColumn.Name = MstDT.Rows(rowcnt)("ITEM_DATANAME").ToString()
                    addColumn.DataPropertyName = MstDT.Rows(rowcnt)("ITEM_DATANAME").ToString()
                    addColumn.Width = Integer.Parse(MstDT.Rows(rowcnt)("ITEM_WIDTH"))
                    ' Header cell position and span come from ITEM_ROW, ITEM_COLUMN, ITEM_ROW_SPAN
                    ' and ITEM_COLUMN_SPAN. The cell goes at the base header count plus the row
                    ' index.
                    MeisaiHeaderCellOther(gMeisaiHeaderCell.Count + rowcnt) = New PaintHeader.HeaderCell(Integer.Parse(MstDT.Rows(rowcnt)("ITEM_ROW")), Integer.Parse(MstDT.Rows(rowcnt)("ITEM_COLUMN")), Integer.Parse(MstDT.Rows(rowcnt)("ITEM_ROW_SPAN")), Integer.Parse(MstDT.Rows(rowcnt)("ITEM_COLUMN_SPAN")), MstDT.Rows(rowcnt)("ITEM_NAME").ToString())

                    dgvMeisai.Columns.Add(addColumn)

                    ' When TOTAL_FLG is "2", a matching column with the same name is added to the
                    ' total grid. It is always a text box column, whatever ITEM_TYPE is. This is
                    ' how SetTotalTable's bound table or later code can fill it by name.
                    If TotalFlg = "2" Then
                        Dim addTotalColumn As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()

                        addTotalColumn.Resizable = DataGridViewTriState.False
                        addTotalColumn.SortMode = DataGridViewColumnSortMode.NotSortable
                        addTotalColumn.DefaultCellStyle.Font = New Font("メイリオ", 10)

                        addTotalColumn.HeaderText = MstDT.Rows(rowcnt)("ITEM_NAME").ToString()
                        addTotalColumn.Name = MstDT.Rows(rowcnt)("ITEM_DATANAME").ToString()
                        addTotalColumn.DataPropertyName = MstDT.Rows(rowcnt)("ITEM_DATANAME").ToString()
                        addTotalColumn.Width = Integer.Parse(MstDT.Rows(rowcnt)("ITEM_WIDTH"))
                        addTotalColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                        Select Case MstDT.Rows(rowcnt)("ITEM_ALIGNMENT").ToString()
                            Case "1" '左揃え
                                addTotalColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                            Case "2" '中央揃え
                                addTotalColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                            Case "3" '右揃え
                                addTotalColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            Case Else
                                addTotalColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        End Select
                        dgvTotal.Columns.Add(addTotalColumn)
                    End If
                Next
                HC_G070_dgvMeisai = MeisaiHeaderCellOther                               'ヘッダー情報を書き込み
            End If

        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on both success and failure, so the connection opened above is always released
            ' before an exception reaches the caller.
            If Not IsNothing(MdbDb) Then
                If MdbDb.IsConnect Then
                    MdbDb.DisConnect()
                End If
                MdbDb = Nothing
            End If
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' 合計テーブル・合計テーブル設定
    ''' </summary>
    ''' <history>
    ''' 0.1.0.0.00 2023/03/14 新規
    ''' </history>
    Public Function SetTotalTable(Optional ByVal MdbDb As AccessAccdb = Nothing) As Boolean
        ' True only when this method opened the connection itself. Finally then disconnects only
        ' that connection and leaves a connection passed in by the caller open.
        Dim Conn As Boolean = False   '呼出し元の接続状態

        Try
            ' データベース接続
            If IsNothing(MdbDb) Then
                Conn = True
                MdbDb = New AccessAccdb(gExePath & "\Data\" & "CSCTDATA.accdb")
                MdbDb.Connect()
            End If

            ' テーブル設定
            Dim Table As DataTable = New DataTable()
            ' Columns are added without a type, so they hold strings. Times are kept as "H:MM"
            ' text and counted hours as "0.00" text, and they are re-parsed on every addition.
            Table.Columns.Add("KETTEI_SRV_CD")
            Table.Columns.Add("RIYO_TIME")
            Table.Columns.Add("TOTAL_SANTEIGAI_TIME")
            Table.Columns.Add("TOTAL_SANTEI_TIME")
            For i As Integer = 0 To dgvMeisai.Rows.Count - 1
                ' Detail rows with no billing service value are skipped entirely.
                If Not IsNothing(dgvMeisai.Rows(i).Cells("SEIKYU_SRV").Value) Then
                    ' Looks up the decision service code for this row's billing service, for the
                    ' office, city, fixed code "01" and provision month. A row counts only when
                    ' exactly one master row comes back; zero or several matches skip the row
                    ' without any log.
                    Dim MstDT As DataTable = MdbDb.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_KetteiSRVCD", gOfficeNo, pSyokisaiCityNo, "01",
                                          dgvMeisai.Rows(i).Cells("SEIKYU_SRV").Value.ToString.Trim, pSrvTeikyoYM).Tables(0)
                    '取得した値存在判断
                    If MstDT.Rows.Count = 1 Then
                        Dim KETTEI_SRV_CD As String = MstDT.Rows(0)("KETTEI_SRV_CD").ToString
                        ' Table acts as a group-by keyed on KETTEI_SRV_CD. An unseen code gets a
                        ' new row initialised to zero totals, so the additions below always find a
                        ' parsable value.
                        Dim dr As DataRow() = Table.Select("KETTEI_SRV_CD = '" + KETTEI_SRV_CD + "'")
                        If dr.Count = 0 Then
                            Dim newrow As DataRow = Table.NewRow()
                            newrow("KETTEI_SRV_CD") = KETTEI_SRV_CD
                            newrow("RIYO_TIME") = "00:00"
                            newrow("TOTAL_SANTEIGAI_TIME") = "00:00"
                            newrow("TOTAL_SANTEI_TIME") = "0.00"
                            Table.Rows.Add(newrow)
                            ' Selects again so that dr(0) below refers to the row just added.
                            dr = Table.Select("KETTEI_SRV_CD = '" + KETTEI_SRV_CD + "'")
                        ElseIf dr.Count <> 1 Then
                            'エラーログ出力
                            Dim logTextFile2 As New Common.Log.LogTextFile("_CSCT")
                            ' The insert logic keeps one row per code, so a duplicate breaks that
                            ' rule. The method logs it and returns False without rebinding
                            ' dgvTotal.
                            logTextFile2.WriteLine(vbCrLf +
                                                           "エラー発生日時：" & Now.ToString + vbCrLf +
                                                           "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name + vbCrLf +
                                                           "エラー内容：" & "合計テーブルに同一決定サービスコードが複数あります。" & vbCrLf)
                            logTextFile2.Close()
                            logTextFile2 = Nothing
                            Return False
                        End If
                        Dim SingleData As DataRow = dr(0)

                        ' 月利用量　加算
                        If Not IsDBNull(dgvMeisai.Rows(i).Cells("JITSURIYO_TIME").Value) Then
                            If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells("JITSURIYO_TIME").Value) Then
                                Dim iHour As Decimal = 0D
                                Dim iMin As Decimal = 0D
                                Dim strVal As String = dgvMeisai.Rows(i).Cells("JITSURIYO_TIME").Value.ToString.Trim
                                ' Only values in exact "HH:MM" form with two-digit numeric parts
                                ' are added. For example, "1:30" (4 characters) is silently
                                ' ignored.
                                If strVal.Length = 5 AndAlso strVal.Substring(2, 1).Equals(":") Then
                                    If IsHalfNumber(strVal.Substring(0, 2)) AndAlso IsHalfNumber(strVal.Substring(3, 2)) Then
                                        ' Splits the running total at its colon, because the hour
                                        ' part can grow past two digits. For example, total "1:50"
                                        ' plus "02:25" gives hour 1+2=3 and minute 50+25=75.
                                        iHour = CDec(SingleData("RIYO_TIME").ToString().Substring(0, InStr(SingleData("RIYO_TIME").ToString(), ":") - 1)) + CDec(strVal.Substring(0, 2))
                                        iMin = CDec(SingleData("RIYO_TIME").ToString().Substring(InStr(SingleData("RIYO_TIME").ToString(), ":"))) + CDec(strVal.Substring(3, 2))
                                        ' 65分などの場合の対応
                                        iHour = CDec(iHour + Convert.ToInt32(iMin) \ 60)
                                        ' Normalises overflow minutes: 75\60 = 1 carries into the
                                        ' hour (3→4) and 75 Mod 60 = 15, stored as "4:15". Hours
                                        ' are not padded; minutes are padded to two digits.
                                        iMin = CDec(iMin) Mod 60
                                        SingleData("RIYO_TIME") = CStr(iHour) & ":" & CStr(iMin).PadLeft(2, "0")
                                    End If
                                End If
                            End If
                        End If

                        ' 算定外時間 加算
                        If Not IsDBNull(dgvMeisai.Rows(i).Cells("SANTEIGAI_TIME").Value) Then
                            If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells("SANTEIGAI_TIME").Value) Then
                                Dim iHour As Decimal = 0D
                                Dim iMin As Decimal = 0D
                                Dim strVal As String = dgvMeisai.Rows(i).Cells("SANTEIGAI_TIME").Value.ToString.Trim
                                If strVal.Length = 5 AndAlso strVal.Substring(2, 1).Equals(":") Then
                                    If IsHalfNumber(strVal.Substring(0, 2)) AndAlso IsHalfNumber(strVal.Substring(3, 2)) Then
                                        ' Same parse, add and carry as the usage time above,
                                        ' applied to the non-counted time total.
                                        iHour = CDec(SingleData("TOTAL_SANTEIGAI_TIME").ToString().Substring(0, InStr(SingleData("TOTAL_SANTEIGAI_TIME").ToString(), ":") - 1)) + CDec(strVal.Substring(0, 2))
                                        iMin = CDec(SingleData("TOTAL_SANTEIGAI_TIME").ToString().Substring(InStr(SingleData("TOTAL_SANTEIGAI_TIME").ToString(), ":"))) + CDec(strVal.Substring(3, 2))
                                        ' 65分などの場合の対応
                                        iHour = CDec(iHour + Convert.ToInt32(iMin) \ 60)
                                        iMin = CDec(iMin) Mod 60
                                        SingleData("TOTAL_SANTEIGAI_TIME") = CStr(iHour) & ":" & CStr(iMin).PadLeft(2, "0")
                                    End If
                                End If
                            End If
                        End If

                        ' 算定時間数 加算
                        If Not IsDBNull(dgvMeisai.Rows(i).Cells("SANTEI_TIME_NUM").Value) Then
                            If Not String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells("SANTEI_TIME_NUM").Value) Then
                                Dim INum As String = dgvMeisai.Rows(i).Cells("SANTEI_TIME_NUM").Value.ToString.Trim
                                If IsNumeric(INum) Then
                                    ' Counted hours are summed as Double and reformatted to two
                                    ' decimals. For example, "0.00" plus "1.5" gives "1.50".
                                    ' Values that fail IsNumeric are skipped.
                                    SingleData("TOTAL_SANTEI_TIME") = Format(CDbl(SingleData("TOTAL_SANTEI_TIME").ToString) + CDbl(INum), "0.00")
                                End If
                            End If
                        End If

                    End If
                End If
            Next

            ' Sorting is by the string column, so codes compare as text: "10" sorts before "9".
            dgvTotal.DataSource = Table
            dgvTotal.Sort(dgvTotal.Columns("KETTEI_SRV_CD"), System.ComponentModel.ListSortDirection.Ascending)
            dgvTotal.ClearSelection()

            Return True
        Catch ex As Exception
            ' Unlike the other helpers, this method logs any exception and returns False instead
            ' of throwing. Callers must check the return value.
            Dim logTextFile2 As New Common.Log.LogTextFile("_CSCT")
            logTextFile2.WriteLine(vbCrLf +
                                           "エラー発生日時：" & Now.ToString + vbCrLf +
                                           "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name + vbCrLf +
                                           "エラー内容：" & ex.ToString + vbCrLf)
            logTextFile2.Close()
            logTextFile2 = Nothing
            Return False
        Finally
            If Conn Then
                If Not IsNothing(MdbDb) Then
                    If MdbDb.IsConnect Then
                        MdbDb.DisConnect()
                    End If
                    MdbDb = Nothing
                End If
            End If
        End Try

    End Function
#Region "SetFormInit 画面情報を初期に戻す"
    ''' <summary>
    ''' Clears the key input, the labels and all three grids, then re-enables the key fields. It
    ''' finishes by restoring the default column layout with a non-special city code and locking the
    ''' detail input.
    ''' </summary>
    Private Sub SetFormInit()
        Try
            txtJksyNo.Text = String.Empty

            lblSrvJksyName.Text = String.Empty
            lblSrvJidoName.Text = String.Empty
            lblSrvCityName.Text = String.Empty
            lblSrvRiyoFtnMaxGaku.Text = String.Empty

            ' Assumes dgvKeiyaku is bound to a DataTable whenever it has rows. Clearing the table
            ' keeps the binding and the column layout.
            If dgvKeiyaku.Rows.Count > 0 Then
                DirectCast(dgvKeiyaku.DataSource, DataTable).Clear()
            End If

            If dgvMeisai.Rows.Count > 0 Then
                ' The detail grid can be either bound or unbound, so it is cleared through its
                ' DataTable when one is set, and through Rows otherwise.
                If Not dgvMeisai.DataSource Is Nothing Then
                    DirectCast(dgvMeisai.DataSource, DataTable).Clear()
                Else
                    dgvMeisai.Rows.Clear()
                End If

            End If

            ' Like dgvKeiyaku, dgvTotal is assumed to be bound to a DataTable whenever it has
            ' rows.
            If dgvTotal.Rows.Count > 0 Then
                DirectCast(dgvTotal.DataSource, DataTable).Clear()
            End If

            TeikyoYM_Create()

            ' Key fields are re-enabled so that a new provision month and recipient can be
            ' entered.
            cmbSrvTeikyoYM_E.Enabled = True
            txtSrvTeikyoYM_Y.Enabled = True
            txtSrvTeikyoYM_M.Enabled = True
            txtJksyNo.Enabled = True
            btnJksyRef.Enabled = True

            '2023/05/24 実績記録票対応
            SwitchMaisaiColumns("000000")
            '入力NG
            SetInputNG()

        Catch ex As Exception
            Throw
        End Try
    End Sub
#End Region
#Region "SetInputOK 入力制御を行い可にする"
    ''' <summary>
    ''' Makes the detail grid editable except SRVMEISAINO and WEEK. Row add, delete and copy and
    ''' item copy are enabled, while both paste buttons are set disabled here.
    ''' </summary>
    Private Sub SetInputOK()
        Try
            dgvMeisai.ReadOnly = False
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
#End Region
#Region "SetInputNG 入力制御を行い否にする"
    ''' <summary>
    ''' Counterpart of SetInputOK: the whole detail grid becomes read-only and all six row and item
    ''' buttons are disabled.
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
#End Region
#Region "CheckTaniMstUmu_ 各サービス単位数マスタのレコード有無チェック"
    ''' <summary>
    ''' 各サービス単位数マスタのレコード有無チェック
    ''' </summary>
    Private Function CheckTaniMstUmu() As Boolean

        Dim MdbDb As AccessAccdb = Nothing

        Try

            MdbDb = New AccessAccdb(gExePath & "\Data\" & "CSCTDATA.accdb")
            MdbDb.Connect()

            ' Counts unit-master records for the office, city, fixed code "01" and provision
            ' month, the same key used in SetTotalTable. The first row's CNT is read, so the query
            ' is expected to return one row.
            Dim MstDT As DataTable = MdbDb.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_TaniMstUmu", gOfficeNo, pSyokisaiCityNo, "01", pSrvTeikyoYM).Tables(0)

            ' A count of "0" shows message E009, clears the non-key values and returns False.
            If MstDT.Rows(0)("CNT").ToString = "0" Then
                ShowMessage("E009", "移動支援の単位数マスタ")
                ClearNotKeyValue()
                Return False
            End If

            Return True

        Catch ex As Exception
            Throw ex
        Finally
            If Not IsNothing(MdbDb) Then
                If MdbDb.IsConnect Then MdbDb.DisConnect()
                MdbDb = Nothing
            End If
        End Try

    End Function
#End Region
#Region "GetStrTimeToTsTime 時間文字列をTimeSpanに変換する"
    Public Function GetStrTimeToTsTime(ByVal strInputTime As String) As TimeSpan

        Try

            ' Splits at the first colon. For example, "12:30": InStr returns 3, Left takes "12",
            ' and Mid from position 4 takes "30". With no colon, Left receives length −1 and
            ' throws.
            Dim iHour As Integer = Integer.Parse(Strings.Left(strInputTime, InStr(strInputTime, ":") - 1))
            Dim iMin As Integer = Integer.Parse(Mid(strInputTime, InStr(strInputTime, ":") + 1))

            ' Hours above 23 are accepted; TimeSpan carries them into days, so "30:00" becomes 1
            ' day 6 hours.
            Return New TimeSpan(0, iHour, iMin, 0)

        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region
#Region "GetTsTimeToStrTime TimeSpanを時間文字列に変換する"
    Public Function GetTsTimeToStrTime(ByVal tsInputTime As TimeSpan) As String

        Try
            ' TotalHours is fractional. For 1 hour 5 minutes it is about 1.083, and for exactly 3
            ' hours it is "3", padded to "03".
            Dim strHour As String = tsInputTime.TotalHours.ToString.PadLeft(2, "0")
            ' The minute field of the TimeSpan with an escaped colon, for example ":05".
            Dim strMin As String = tsInputTime.ToString("\:mm")
            ' 3日(72時間)を超えた場合、04687：3とならず 072:00としてしまう為
            If strHour.IndexOf(".") >= 1 Then
                ' Keeps only the whole hours, for example "1.083…" becomes "01", giving "01:05".
                strHour = Strings.Left(strHour, InStr(strHour, ".") - 1).PadLeft(2, "0")
            End If
            '戻り値としは値を編集
            GetTsTimeToStrTime = strHour & strMin

        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region

    '年月の範囲に該当するの自治体番号取得
    Private Function GetCityNo(ByVal SyokisaiCityNo As String) As String
        Dim MdbDb As AccessAccdb = Nothing

        Try
            MdbDb = New AccessAccdb(gExePath & "\Data\" & "CSCTDATA.accdb")
            MdbDb.Connect()

            ' Reads the city master for the given number. The first row's CITY_NO is used when any
            ' row exists; otherwise the input number is returned unchanged.
            Dim MstDT As DataTable = MdbDb.GetDataSetForResource(gAsmName & ".City", "SEL_CityNo", SyokisaiCityNo).Tables(0)

            Dim CITY_NO As String = String.Empty

            If MstDT.Rows.Count > 0 Then
                CITY_NO = MstDT.Rows(0)("CITY_NO").ToString
            Else
                CITY_NO = SyokisaiCityNo
            End If

            Return CITY_NO

        Catch ex As Exception
            Throw ex
        Finally
            If Not IsNothing(MdbDb) Then
                If MdbDb.IsConnect Then
                    MdbDb.DisConnect()
                End If
                MdbDb = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' 編集可能なディテールのレイアウト
    ''' </summary>
    ''' <param name="CityNo">自治体番号</param>
    ''' <history>
    ''' 0.1.0.0.00 2023/05/24 新規
    ''' </history>
    Private Sub SwitchMaisaiColumns(ByVal CityNo As String)

        Try

            '大阪対応
            If CityNo = "271007" Then
                dgvMeisai.Columns("GO_OUT").Visible = False                   '通院時等付添
                dgvMeisai.Columns("OSAKA_GO_OUT_PURPOSE").Visible = True      '通院目的選択
                dgvMeisai.Columns("OSAKA_GO_OUT_DISTINATION").Visible = True '通院先
            Else
                dgvMeisai.Columns("GO_OUT").Visible = True                   '通院時等付添
                dgvMeisai.Columns("OSAKA_GO_OUT_PURPOSE").Visible = False    '通院目的選択
                dgvMeisai.Columns("OSAKA_GO_OUT_DISTINATION").Visible = False     '通院先
            End If

            ' Header painting for the grid is rebuilt for the same city code after the visible
            ' columns change.
            Call CreateHeader(CityNo, dgvMeisai)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 通院目的選択コンボの選択肢を設定する
    ''' </summary>
    ''' <param name="RowNo">明細の行番号</param>
    ''' <history>
    ''' 0.1.0.0.00 2023/05/24 新規
    ''' </history>
    Private Sub SetCmbOsakaGoOutPurpose(ByVal RowNo As Integer)
        Dim comboCell As DataGridViewComboBoxCell = Nothing
        Dim DTable As DataTable = Nothing
        Try
            comboCell = dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_PURPOSE")
            DTable = New DataTable
            DTable.Columns.Add("TEXT", GetType(String))
            DTable.Columns.Add("VALUE", GetType(String))
            ' Text and value are the same string for each entry in the first dimension of
            ' gOsakaGoOutPurposeItems.
            For i As Integer = 0 To gOsakaGoOutPurposeItems.GetLength(0) - 1
                DTable.Rows.Add(gOsakaGoOutPurposeItems(i), gOsakaGoOutPurposeItems(i))
            Next
            ' DataSource is cleared before Items.Clear, because WinForms does not allow a combo
            ' cell's Items to be modified while a DataSource is set.
            comboCell.DataSource = Nothing
            comboCell.Items.Clear()
            ' The cell is given a copy, so the data it uses survives DTable being disposed in
            ' Finally.
            comboCell.DataSource = DTable.Copy()
            comboCell.DisplayMember = "TEXT"
            comboCell.ValueMember = "VALUE"
            ' Resets the row's selection to an empty string after its choices are replaced.
            dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_PURPOSE").Value = ""

        Catch ex As Exception
            Throw ex
        Finally
            If Not IsNothing(DTable) Then
                DTable.Dispose()
            End If

        End Try

    End Sub

End Class
