' Handles recipient lookup and the detail grid's display for this form. The search button opens a
' modal search dialog, takes back the selected city and recipient numbers, and reloads the form's
' recipient data and detail grid from them. CreateHeader chooses the header cell set and header
' row count in PaintHeader, which the Paint and Scroll handlers then use to draw the grid's
' multi-row column headers. Entering a cell opens combo drop-downs, sets the IME mode from the
' column's header text, and records the row's next-day flag.
Option Compare Text
Option Explicit On
Option Strict On

Imports System.Data.OleDb
Imports System.Reflection
Imports ChiikiSeikyuCreateTool.Common.Message

Partial Public Class G072_SrvTeikyoInput02
    Inherits System.Windows.Forms.Form

    '二度押し防止

    '==================================================================================================
    '処理名  ：version.1　6.編集者(管理者)条件追加
    '機能    ：編集権限があるか否か
    '返り値  ：True:編集権限有 , False:編集権限無
    '==================================================================================================

    ''' ------------------------------------------------------------------------
    ''' <summary>
    '''     受給者検索ボタン押下時処理 </summary>
    ''' <example bad="使用しない例">
    '''     なし
    ''' </example>
    ''' <param name="sender">コントロール自身を指すオブジェクト</param>
    ''' <param name="e">何らかのイベントのデータを保持しているオブジェクト</param>
    ''' <remarks>
    ''' <para>Date        :2021/12/08</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Private Sub btnJksyRef_Click(sender As Object, e As EventArgs) Handles btnJksyRef.Click

      Dim G051_JyukyusyaSearchForm As G051_JyukyusyaSearch = Nothing

      Try

        ' While gBtnProcessing is True, further clicks return at once, so a second dialog is not
        ' opened by a repeated click.
        If gBtnProcessing = True Then Exit Sub
        gBtnProcessing = True

        'デフォルトインスタンスを使用せずにインスタンス生成
        G051_JyukyusyaSearchForm = New G051_JyukyusyaSearch

        'Version3.0　受給者番号の桁数チェック追加
        If IsLength(txtJksyNo.Text, 10) And IsHalfAlphaNumber(txtJksyNo.Text) = True Then

          ' The dialog is pre-filled and told to search automatically only when the entered number
          ' is 10 characters and half-width alphanumeric; otherwise it opens empty.
          G051_JyukyusyaSearchForm.pJksyNo = txtJksyNo.Text
          G051_JyukyusyaSearchForm.pSyokisaiCityNo = "0"
          G051_JyukyusyaSearchForm.pAutoSearch = True

        End If

        'フォームの表示
        G051_JyukyusyaSearchForm.ShowDialog()

        ' If either value comes back blank, the form is left unchanged.
        If String.IsNullOrWhiteSpace(G051_JyukyusyaSearchForm.pSyokisaiCityNo) _
        OrElse String.IsNullOrWhiteSpace(G051_JyukyusyaSearchForm.pJksyNo) Then Exit Sub

        pSyokisaiCityNo = G051_JyukyusyaSearchForm.pSyokisaiCityNo
        pJksyNo = G051_JyukyusyaSearchForm.pJksyNo

        ' gCityNo is derived from the returned city number and later chooses the detail columns in
        ' SwitchMaisaiColumns.
        gCityNo = GetCityNo(pSyokisaiCityNo)

        ' Non-key values are cleared before the unit master check, so a failed check leaves the
        ' form empty with focus on the recipient number field.
        ClearNotKeyValue()

        '版4-14
        If CheckTaniMstUmu() = False Then
          txtJksyNo.Focus()
          Exit Sub
        End If

        SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)

        SwitchMaisaiColumns(gCityNo)

        SetInputOK()

        ' When loading produced no detail rows, one row is added through the add-row handler;
        ' Editflg is set only if Syokaiflg is True.
        If dgvMeisai.Rows.Count = 0 Then
          btnRowAdd_Click(sender, e)
          If Syokaiflg = True Then
            Editflg = True
          End If
        End If

      Catch ex As Exception
        ' Errors are written to the log file with time, method name and exception text, then
        ' message E900 is shown.
        Dim logFile As New Common.Log.LogTextFile("_CSCT")
        logFile.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString() & vbCrLf & "エラー発生関数：" & MethodBase.GetCurrentMethod().Name & vbCrLf & "エラー内容：" & ex.ToString() & vbCrLf)
        logFile.Close()
        logFile = Nothing
        ShowMessage("E900")
      Finally
        ' The dialog is disposed in Finally, so this runs on success, on an early exit and after
        ' an error.
        If IsNothing(G051_JyukyusyaSearchForm) = False Then
          G051_JyukyusyaSearchForm.Dispose()
          G051_JyukyusyaSearchForm = Nothing
        End If
      End Try

    End Sub
    '---------------------------------------------------------------------------
    '　処理名  Version.1 Ver.2.2　
    '　機能    dgvMeisai_Paint
    '---------------------------------------------------------------------------
    Private Sub dgvMeisai_Paint(sender As Object, e As PaintEventArgs) Handles dgvMeisai.Paint
      'Header描画
      Call PaintHeader.PaintHeader_dgvMeisai(dgvMeisai, e)
    End Sub
    Private Function CreateHeader(CityNo As String, dgvDataGridView As System.Windows.Forms.DataGridView) As Boolean
      Try
        ' DoubleBuffered is a non-public DataGridView property, so it is set through reflection to
        ' cut flicker while the custom headers are drawn.
        GetType(System.Windows.Forms.DataGridView).GetProperty( _
                    "DoubleBuffered", _
                    Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(dgvDataGridView, True, Nothing)

        ' City "273011" uses its own header cell set with 3 header rows; any other city uses 2.
        ' The header height is the row height times this count, so 3 rows give three times the row
        ' height.
        If CityNo = "273011" Then
          PaintHeader.HC_G070_dgvMeisai = gMeisaiHeaderCell_Sytavel
          PaintHeader.ColumnHeaderRowCount = 3
        Else
          PaintHeader.HC_G070_dgvMeisai = gMeisaiHeaderCell
          PaintHeader.ColumnHeaderRowCount = 2
        End If
        ' Resizing mode is set first so that the height assigned next is kept and not auto-sized.
        dgvDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        dgvDataGridView.ColumnHeadersHeight = PaintHeader.ColumnHeaderRowHeight * PaintHeader.ColumnHeaderRowCount
        Return True

      Catch ex As Exception
        Throw ex
      End Try
    End Function
    ''' <summary>
    ''' Scrolling invalidates the unit columns so that the painted headers are redrawn at the new
    ''' position.
    ''' </summary>
    Private Sub dgvMeisai_Scroll(sender As Object, e As ScrollEventArgs) Handles dgvMeisai.Scroll
      'Header描画
      Call PaintHeader.InvalidateUnitColumns(dgvMeisai)
    End Sub
    Private Sub dgvMeisai_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvMeisai.MouseDown
    End Sub
    Private Sub dgvMeisai_MouseUp(sender As Object, e As MouseEventArgs) Handles dgvMeisai.MouseUp
      Try
        GetType(System.Windows.Forms.DataGridView).GetProperty( _
                    "DoubleBuffered", _
                    Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(dgvMeisai, True, Nothing)

      Catch ex As Exception
        MessageBox.Show(ex.ToString)
      End Try
    End Sub
    Private Sub dgvMeisai_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMeisai.CellEnter
      Try
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        'ComboBoxカラムならF4キーを押す
        If TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
          ' Sending F4 opens the combo box list as soon as the cell is entered.
          SendKeys.Send("{F4}")
        End If

        'IMEモード設定
        Select Case CStr(dgv.Columns(e.ColumnIndex).HeaderCell.Value)
          ' Columns not named in either list keep the IME mode that was last set.
          Case "日付", "開始時間", "終了時間", "実利用時間", "算定時間"
            dgvMeisai.ImeMode = ImeMode.Disable
          Case "サービス提供者名"
            dgvMeisai.ImeMode = ImeMode.Hiragana
        End Select


        'IMEモード設定
        Select Case CStr(dgv.Columns(e.ColumnIndex).HeaderCell.Value)
          Case "送迎", "長距離", "食事提供", "重度", "入浴", "医療ケア"
            dgvMeisai.ImeMode = ImeMode.Disable
        End Select

        If CStr(dgv.Columns(e.ColumnIndex).HeaderCell.Value) = "翌日" Then
          ' An empty NEXT_DAY cell gives False; otherwise its text is converted with CBool.
          If IsNothing(dgv.Rows(e.RowIndex).Cells("NEXT_DAY").Value) Then
            gblnHanteiNextDayFlg = False
          Else
            gblnHanteiNextDayFlg = CBool(dgv.Rows(e.RowIndex).Cells("NEXT_DAY").Value.ToString)
          End If
        End If

      Catch ex As Exception
        Throw ex
      End Try
    End Sub
  End Class
