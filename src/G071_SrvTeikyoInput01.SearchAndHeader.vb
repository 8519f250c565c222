' Drives the recipient lookup button and the detail grid's header drawing, scrolling and
' cell-entry behavior for this input form. The lookup button opens a search dialog, pre-filled and
' set to auto-search when the typed number is valid. It then copies the chosen city and recipient
' numbers into form properties, clears the non-key fields, checks the unit master, loads recipient
' data, adjusts the detail columns and adds a first row if the grid is empty. CreateHeader turns
' on double buffering and sizes a two-row header, which the Paint and Scroll handlers keep
' redrawn. Option Compare Text makes the header-text matches below case-insensitive.
Option Compare Text

Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.Message

Partial Public Class G071_SrvTeikyoInput01
    Inherits System.Windows.Forms.Form


#Region "イベント"
    ''' <summary>
    ''' [受給者検索]ボタン押下時の動作
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnJksyRef_Click(sender As Object, e As EventArgs) Handles btnJksyRef.Click
        ' Declared before Try so that Finally can dispose the dialog on every exit path, including
        ' early Exit Sub and errors.
        Dim G051 As G051_JyukyusyaSearch = Nothing

        Try
            ' Ignores clicks while another button action is running.
            If gBtnProcessing = True Then Exit Sub                                  '処理中は終了
            gBtnProcessing = True                                               '制御用フラグを処理中に変更

            G051 = New G051_JyukyusyaSearch

            '受給者番号が正しい時は自動で検索するように設定
            If IsLength(Me.txtJksyNo.Text, 10) = True And IsHalfAlphaNumber(txtJksyNo.Text) = True Then
                ' Only a 10-character half-width alphanumeric number is passed on, with city
                ' number "0" and auto-search enabled.
                G051.pJksyNo = Me.txtJksyNo.Text
                G051.pSyokisaiCityNo = "0"
                G051.pAutoSearch = True
            End If

            ' Modal, so the lines below run only after the dialog closes.
            G051.ShowDialog()

            ' If either value is empty or whitespace after the dialog closes, the form is left
            ' unchanged.
            If String.IsNullOrWhiteSpace(G051.pSyokisaiCityNo) = True OrElse String.IsNullOrWhiteSpace(G051.pJksyNo) = True Then Exit Sub

            Me.pSyokisaiCityNo = G051.pSyokisaiCityNo                                   '所管市町村番号
            Me.pJksyNo = G051.pJksyNo                                           '受給者番号の取得

            ' gCityNo is derived from the chosen city number and is later used by
            ' SwitchMaisaiColumns to pick the detail columns.
            gCityNo = GetCityNo(Me.pSyokisaiCityNo)

            ' Clears the old recipient's data before the master check, so a failed check leaves no
            ' stale values on screen.
            ClearNotKeyValue()                                                  '画面クリア

            ' If the check fails, focus returns to the recipient number and nothing is loaded.
            If CheckTaniMstUmu() = False Then
                Me.txtJksyNo.Focus()
                Exit Sub
            End If

            '受給者情報セット
            SetSrvJksyInfo(Me.pSyokisaiCityNo, Me.pJksyNo, Me.pSrvTeikyoYM)

            '明細項目の調整
            SwitchMaisaiColumns(gCityNo)

            'データセット
            SetInputOK()

            ' Ensures at least one input row exists, and marks the form as edited when Syokaiflg
            ' is set.
            If dgvMeisai.Rows.Count = 0 Then
                btnRowAdd_Click(sender, e)
                If Syokaiflg = True Then
                    Editflg = True
                End If
            End If

            Exit Sub
        Catch ex As Exception
            ' Errors are written to a log file with the "_CSCT" suffix and reported with message
            ' E900; Finally still disposes the dialog.
            Dim LogTxt As New LogTextFile("_CSCT")
            LogTxt.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf &
                                       "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf &
                                       "エラー内容：" & ex.ToString & vbCrLf)
            LogTxt.Close()
            LogTxt = Nothing
            ShowMessage("E900")
            Exit Sub
        Finally
            If IsNothing(G051) = False Then
                G051.Dispose()
                G051 = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 大項目の再描画
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvMeisai_Paint(sender As Object, e As PaintEventArgs) Handles dgvMeisai.Paint
        ' Header painting is delegated, so the grouped header is drawn on every grid repaint.
        PaintHeader_dgvMeisai(Me.dgvMeisai, e)
    End Sub

    ''' <summary>
    ''' 大項目ヘッダー設定
    ''' </summary>
    ''' <param name="dgvDataGridView"></param>
    Private Function CreateHeader(ByVal CityNo As String, ByVal dgvDataGridView As DataGridView) As Boolean
        Try

            '-------------------------------------------
            'ダブルバッファリングでちらつきを抑える
            '-------------------------------------------
            Dim myDataGridViewType As Type = GetType(DataGridView)
            ' DoubleBuffered is a protected property, so it can only be reached through reflection
            ' with NonPublic and Instance flags.
            Dim methodInfo As System.Reflection.PropertyInfo = myDataGridViewType.GetProperty("DoubleBuffered", System.Reflection.BindingFlags.Instance _
                                                                                              Or System.Reflection.BindingFlags.NonPublic)
            methodInfo.SetValue(dgvDataGridView, True, Nothing)

            ' Points the grid's header definition at the shared header cell data used by the paint
            ' routine.
            HC_G070_dgvMeisai = gMeisaiHeaderCell                                       'ヘッダー情報を書き込み

            '-------------------------------------------
            'ヘッダーの段数
            '-------------------------------------------
            '項目見出し + サブ見出しの2
            ColumnHeaderRowCount = 2

            '-------------------------------------------
            'ヘッダーの高さを再計算
            '-------------------------------------------
            dgvDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
            ' The header height is per-row height times row count; for example, a row height of 20
            ' gives 40.
            dgvDataGridView.ColumnHeadersHeight = ColumnHeaderRowHeight * ColumnHeaderRowCount
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' スクロールされたらヘッダー項目を再描画
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvMeisai_Scroll(sender As Object, e As ScrollEventArgs) Handles dgvMeisai.Scroll
        ' Scrolling shifts the columns, so the unit columns are invalidated to redraw the grouped
        ' header at the new offset.
        InvalidateUnitColumns(Me.dgvMeisai)
    End Sub

    Private Sub dgvMeisai_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvMeisai.MouseDown

    End Sub

    Private Sub dgvMeisai_MouseUp(sender As Object, e As MouseEventArgs) Handles dgvMeisai.MouseUp
        Try
            Dim myDataGridViewType As Type = GetType(DataGridView)
            Dim methodInfo As System.Reflection.PropertyInfo = myDataGridViewType.GetProperty("DoubleBuffered", System.Reflection.BindingFlags.Instance _
                                                                                              Or System.Reflection.BindingFlags.NonPublic)
            ' Reapplies double buffering after each mouse release; errors here are shown in a
            ' message box rather than rethrown.
            methodInfo.SetValue(Me.dgvMeisai, True, Nothing)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' セルフォーカス時の動作
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvMeisai_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMeisai.CellEnter                   'セル移動検知
        Try
            Dim tmpDgv As DataGridView = CType(sender, DataGridView)
            'フォーカスした時にコンボボックスドロップダウンが開くようにする
            If TypeOf tmpDgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                ' F4 opens the combo box drop-down when the cell is entered.
                SendKeys.Send("{F4}")
            End If

            ' Time and date columns disable the IME, and free-text columns switch it to Hiragana.
            Select Case CStr(tmpDgv.Columns(e.ColumnIndex).HeaderCell.Value)
                Case "日付", "開始時間", "終了時間", "実利用時間", "算定外時間", "算定時間"
                    '半角
                    dgvMeisai.ImeMode = ImeMode.Disable
                Case "外出目的や行き先など", "サービス提供者名"
                    dgvMeisai.ImeMode = ImeMode.Hiragana
            End Select

            ' A column headed "行き先など" also gets Hiragana input.
            If CStr(tmpDgv.Columns(e.ColumnIndex).HeaderCell.Value) = "行き先など" Then
                dgvMeisai.ImeMode = ImeMode.Hiragana
            End If
            If CStr(tmpDgv.Columns(e.ColumnIndex).HeaderCell.Value) = "翌日" Then

                ' An empty NEXT_DAY cell counts as False; otherwise its text is converted, so
                ' "True" gives True, and text that is not a Boolean raises an error that is
                ' rethrown.
                If IsNothing(CType(tmpDgv.Rows(e.RowIndex).Cells("NEXT_DAY").Value, Object)) Then
                    gblnHanteiNextDayFlg = False
                Else
                    gblnHanteiNextDayFlg = CType(tmpDgv.Rows(e.RowIndex).Cells("NEXT_DAY").Value.ToString, Boolean)
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "実装"


#End Region
End Class
