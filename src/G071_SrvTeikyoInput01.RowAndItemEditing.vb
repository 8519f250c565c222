' Handles keyboard navigation and the row and item copy/paste buttons for the detail grid
' dgvMeisai. An Enter key pressed inside a cell editor is caught in PreviewKeyDown and sent to
' dgvMeisai_KeyDown, which moves to the next visible cell to the right, wraps to the next row, and
' finally wraps to the top. The add, delete and copy buttons turn the selected cells into whole
' selected rows. Copy stores values in the shared RowCopyData array, or in ItemCopyData with
' gCopyColNo, and the matching paste button reads them back. Most edits then renumber SRVMEISAINO
' and rebuild combo lists. Option Compare Text makes every string "=" in this file, such as
' header-text checks and combo matching, ignore case.
Option Compare Text

Imports System.ComponentModel
Imports ChiikiSeikyuCreateTool.Common
Imports ChiikiSeikyuCreateTool.Common.Message.Message
Imports ChiikiSeikyuCreateTool.Common.Log

Partial Public Class G071_SrvTeikyoInput01
    Inherits System.Windows.Forms.Form

#Region "セルの編集"

    ''' <summary>
    ''' 編集中のセルの編集用コントロールを入手
    ''' </summary>
    Private Sub dgvMeisai_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles dgvMeisai.EditingControlShowing
        ' The WithEvents field dgvEditorControl is what connects dgvEditorControl_PreviewKeyDown
        ' to the editor. It is reassigned each time editing starts, so the handler always follows
        ' the editor of the current cell.
        dgvEditorControl = CType(sender, DataGridView).EditingControl
    End Sub

    ''' <summary>
    ''' An editing control normally handles Enter itself before the grid's KeyDown sees it.
    ''' Forwarding the key from here gives Enter the same move-right behaviour while a cell is being
    ''' edited.
    ''' </summary>
    Private Sub dgvEditorControl_PreviewKeyDown(ByVal sender As Object, _
                            ByVal e As PreviewKeyDownEventArgs) Handles dgvEditorControl.PreviewKeyDown
        Try
            ' A separate KeyEventArgs is built from KeyData so that dgvMeisai_KeyDown sees the
            ' same key and modifiers, and so its Handled result can be read back afterwards.
            Dim ex As KeyEventArgs = New KeyEventArgs(e.KeyData)
            If e.KeyCode = Keys.Enter Then
                ' The editor's owning grid is passed as sender because dgvMeisai_KeyDown casts
                ' sender to DataGridView.
                Call dgvMeisai_KeyDown(DirectCast(sender, IDataGridViewEditingControl).EditingControlDataGridView, ex)
                If ex.Handled = True Then
                    ' Once the move has been done, Enter is no longer marked as an input key for
                    ' the editor.
                    e.IsInputKey = False
                End If
            End If
        Catch ex As Exception
            ' Every catch block in this file follows the same pattern. It writes the time, the
            ' method name from reflection and the full exception text to a LogTextFile opened with
            ' "_CSCT", closes it, and shows message E900.
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCr _
                       & vbLf & "エラー発生日時：" & Now.ToString _
                       & vbCr & vbLf & "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name _
                       & vbCrLf & "エラー内容：" & ex.ToString _
                       & vbCrLf)
            logWriter.Close()
            logWriter = Nothing
            ShowMessage("E900")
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
            Dim dgv As DataGridView = CType(sender, DataGridView)
            If e.KeyCode = Keys.Enter Then
                Dim cn As Integer
                Dim rn As Integer
                ' With no current cell, the search starts at row 0, column 0, so the first visible
                ' cell of the grid is chosen.
                If dgv.CurrentCell Is Nothing Then
                    cn = 0
                    rn = 0
                Else
                    ' The search starts one column to the right of the current cell. When the
                    ' current cell is in the last column, cn equals Columns.Count, so the first
                    ' row is skipped and the search continues at column 0 of the next row.
                    cn = dgv.CurrentCell.ColumnIndex + 1
                    rn = dgv.CurrentCell.RowIndex
                End If

                ' Invisible rows and columns are skipped. Example: 6 columns, current cell at
                ' column 5 of row 2. Then cn = 6, row 2 yields nothing, cn resets to 0, and the
                ' first visible cell of row 3 becomes current.
                For i As Integer = rn To dgv.Rows.Count - 1
                    If dgv.Rows(i).Visible Then
                        For j As Integer = cn To dgv.Columns.Count - 1
                            If dgv.Columns(j).Visible Then
                                '移動先のセルが見えている時
                                '現在のセルを変更する
                                dgv.CurrentCell = dgv(j, i)

                                ' Column 0 is only reached after wrapping to a new row or starting
                                ' from no cell. In that case the last column of row rn, the row
                                ' the search began in, is checked. If it holds DBNull, the cursor
                                ' jumps to the last column of row i, because j is 0 here.
                                If dgv.CurrentCell.ColumnIndex = 0 Then

                                    Dim DelColumnsCnt As Integer = dgvMeisai.Columns.Count - 1

                                    If dgvMeisai.Rows(rn).Cells(DelColumnsCnt).Value Is DBNull.Value Then
                                        dgv.CurrentCell = dgv(j + DelColumnsCnt, i)
                                    End If
                                End If

                                'イベントを処理したとする
                                e.Handled = True
                                ' The method stops after the first move, so only one cell step
                                ' happens per Enter.
                                Exit Sub
                            End If
                        Next
                        ' Resetting cn after the first scanned row is what makes later rows start
                        ' from their first column.
                        cn = 0
                    End If
                Next
                '移動先のセルが無い時（先頭から探しても無い時は移動しない）
                If dgv.CurrentCell IsNot Nothing Then
                    dgv.CurrentCell = Nothing

                    dgvMeisai_KeyDown(sender, e)
                End If

                ' Handled is set even when no move happened, so the grid's own Enter handling
                ' never runs.
                e.Handled = True
            End If
        Catch ex As Exception
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCr _
                       & vbLf & "エラー発生日時：" & Now.ToString _
                       & vbCr & vbLf & "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name _
                       & vbCrLf & "エラー内容：" & ex.ToString _
                       & vbCrLf)
            logWriter.Close()
            logWriter = Nothing
            ShowMessage("E900")
        End Try
    End Sub

#End Region

#Region "ボタン処理"
    ''' <summary>
    ''' 「行追加」ボタンを作動する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>選択された行が連続した行の場合、選択された行の位置に行を追加する</remarks>
    Private Sub btnRowAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowAdd.Click
        Try
            '追加する行
            Dim addRow As DataGridViewRow = Nothing
            '選択された行番号を格納するリスト
            Dim Index As List(Of Integer) = New List(Of Integer)
            '選択された行をリストに格納する
            For i As Integer = 0 To dgvMeisai.SelectedCells.Count - 1

                ' Each distinct row index of the selected cells is collected once. The list is
                ' re-sorted after every addition so it stays in ascending order for the contiguity
                ' check.
                If Index.IndexOf(dgvMeisai.SelectedCells.Item(i).RowIndex) <= -1 Then
                    Index.Add(dgvMeisai.SelectedCells.Item(i).RowIndex)
                    Index.Sort()
                End If
            Next
            '行が追加できるかをチェックする
            For i As Integer = 0 To Index.Count - 1
                If i > Index.Count - 1 Then
                    Exit For
                End If

                ' Each collected row is marked as a selected row, but only while the indices stay
                ' consecutive. Example: rows 2, 3, 4 pass. For rows 2 and 4, row 2 is marked
                ' selected and then E013 stops the add at row 4.
                If i = 0 Then
                    dgvMeisai.Rows(Index(i)).Selected = True
                ElseIf i > 0 Then
                    If Index(i - 1) + 1 = Index(i) Then
                        If dgvMeisai.Rows(Index(i)).Selected = False Then
                            dgvMeisai.Rows(Index(i)).Selected = True
                        End If
                    Else
                        ShowMessage("E013", New String() {"連続した行が選択されていないため、行追加"})
                        Exit Sub
                    End If
                End If
            Next
            '明細の行数が0の場合、デフォルトの行追加
            If dgvMeisai.Rows.Count = 0 Then
                addRow = New DataGridViewRow
                dgvMeisai.Rows.Add(addRow)
            Else
                '行を追加する場所を確認し行を追加する
                Dim addIndex As Integer = dgvMeisai.CurrentCell.RowIndex
                ' The first selected row in grid order is the insertion point. If no row is
                ' selected, the current row is kept.
                For i As Integer = 0 To dgvMeisai.Rows.Count - 1
                    If dgvMeisai.Rows(i).Selected = True Then
                        addIndex = i
                        Exit For
                    End If
                Next

                ' One blank row is inserted per selected row, at consecutive positions, so the new
                ' block lands above the selection. Example: with rows 2–4 selected, three rows go
                ' in at 2, 3 and 4, and the old rows move to 5–7. With no selected rows, nothing
                ' is inserted.
                For i As Integer = 0 To dgvMeisai.SelectedRows.Count - 1
                    addRow = New DataGridViewRow
                    dgvMeisai.Rows.Insert(addIndex + i, addRow)
                Next

            End If

            For i As Integer = 0 To dgvMeisai.Rows.Count - 1
                ' Every row is renumbered 1..n and the number cell is made read-only, because
                ' inserting rows shifts the positions.
                dgvMeisai.Rows(i).Cells("SRVMEISAINO").Value = (i + 1).ToString()
                dgvMeisai.Rows(i).Cells("SRVMEISAINO").ReadOnly = True

                ' An empty SEIKYU_SRV cell gets a reset combo list, except when the method that
                ' called this one, read from the stack frame, is named btnRowPast_Click.
                If String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells("SEIKYU_SRV").Value) AndAlso (New System.Diagnostics.StackFrame(1, False)).GetMethod().Name <> "btnRowPast_Click" Then
                    SetCmbSeikyuSrv(i, "")
                End If

                ' OSAKA_GO_OUT_PURPOSE combos are filled only when gCityNo is "271007", and only
                ' in rows where that cell is still empty.
                If gCityNo = "271007" AndAlso String.IsNullOrWhiteSpace(dgvMeisai.Rows(i).Cells("OSAKA_GO_OUT_PURPOSE").Value) Then
                    Call SetCmbOsakaGoOutPurpose(i)
                End If
            Next
            '画面に更新があったことを記録，前の画面でこの変数による制御を行われる

            Editflg = True
        Catch ex As Exception
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCr _
                       & vbLf & "エラー発生日時：" & Now.ToString _
                       & vbCr & vbLf & "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name _
                       & vbCrLf & "エラー内容：" & ex.ToString _
                       & vbCrLf)
            logWriter.Close()
            logWriter = Nothing
            ShowMessage("E900")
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
        Try
            ' An empty grid cannot have rows deleted, so this shows E002.
            If dgvMeisai.Rows.Count = 0 Then
                ShowMessage("E002", New String() {"削除する行"})
                Exit Sub
            End If
            '1.
            For i As Integer = 0 To dgvMeisai.ColumnCount - 1
                ' If any cell of the last row is selected, the method exits silently without
                ' deleting anything or showing a message.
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

            If dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Selected Then
                Exit Sub
            ElseIf selRows = 1 Or dgvMeisai.SelectedCells.Count = 1 Then
                ' With one selected row, that row is removed. With only a single selected cell and
                ' no single selected row, the current cell's row is removed.
                dgvMeisai.Rows.RemoveAt(If(selRows = 1, dgvMeisai.SelectedRows(0).Index, dgvMeisai.CurrentCell.RowIndex))
            ElseIf selRows > 1 Then

                For Each Row As DataGridViewRow In dgvMeisai.SelectedRows
                    ' The grid's new-row placeholder is never removed. Only real rows in the
                    ' selection are deleted.
                    If Row.IsNewRow = False Then
                        dgvMeisai.Rows.Remove(Row)
                    End If
                Next
            ElseIf dgvMeisai.SelectedCells.Count > 1 Then
                '4
                Dim index As New List(Of Integer)
                ' Collects the distinct row indices of the selected cells. Unlike the add and copy
                ' buttons, this list is not sorted.
                For i As Integer = 0 To dgvMeisai.SelectedCells.Count - 1
                    If index.IndexOf(dgvMeisai.SelectedCells.Item(i).RowIndex) <= -1 Then
                        index.Add(dgvMeisai.SelectedCells.Item(i).RowIndex)
                    End If
                Next

                For i As Integer = 0 To index.Count - 1
                    If i <= index.Count - 1 Then
                        dgvMeisai.Rows.RemoveAt(index(i))
                    End If
                Next

            End If
            '5
            For i As Integer = 0 To dgvMeisai.Rows.Count - 1
                ' The remaining rows are renumbered 1..n after the deletion.
                dgvMeisai.Rows(i).Cells("SRVMEISAINO").Value = (i + 1).ToString()
            Next
            ' If SetTotalTable reports failure, E900 is shown and the method returns before
            ' Editflg is set.
            If Not SetTotalTable() Then
                ShowMessage("E900")
                Exit Sub
            End If
            '画面に更新があったことを記録，前の画面でこの変数による制御を行われる
            Editflg = True
        Catch ex As Exception
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCr _
                       & vbLf & "エラー発生日時：" & Now.ToString _
                       & vbCr & vbLf & "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name _
                       & vbCrLf & "エラー内容：" & ex.ToString _
                       & vbCrLf)
            logWriter.Close()
            logWriter = Nothing
            ShowMessage("E900")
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
        Try
            ' With nothing selected, E002 is shown and RowCopyData keeps its earlier content.
            If dgvMeisai.SelectedCells.Count = 0 Then
                ShowMessage("E002", New String() {"コピーする行"})
                Exit Sub
            End If

            If dgvMeisai.SelectedCells.Count = 1 Then
                ' A single selected cell copies its whole row. RowCopyData is resized to one row
                ' by ColumnCount columns, and its old content is discarded.
                dgvMeisai.Rows(dgvMeisai.CurrentCell.RowIndex).Selected = True

                ReDim RowCopyData(0, dgvMeisai.ColumnCount - 1)
                For j As Integer = 0 To dgvMeisai.ColumnCount - 1
                    ' Only visible columns are copied. Hidden columns stay Nothing in the array,
                    ' and later paste writes those back as well.
                    If dgvMeisai.Columns(j).Visible Then
                        ' NEXT_DAY is found by matching header text. Its value is stored as "0" or
                        ' "1" through CBool, and btnRowPast_Click and btnItemPast_Click turn it
                        ' back with CBool. Example: True is stored as "1".
                        If dgvMeisai.Columns(j).HeaderText = dgvMeisai.Columns("NEXT_DAY").HeaderText Then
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

                ' Only the single-row branch also puts the selection on the system clipboard as
                ' text without headers. The paste button reads RowCopyData, not the clipboard.
                dgvMeisai.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
                Clipboard.SetDataObject(dgvMeisai.GetClipboardContent())

                SetInputOK()
                btnRowPast.Enabled = True
            ElseIf dgvMeisai.SelectedCells.Count > 1 Then
                ' With several cells selected, their distinct rows must be consecutive, using the
                ' same check as btnRowAdd_Click. A gap shows E013 and leaves RowCopyData
                ' unchanged.
                Dim index As New List(Of Integer)
                For i As Integer = 0 To dgvMeisai.SelectedCells.Count - 1
                    If index.IndexOf(dgvMeisai.SelectedCells.Item(i).RowIndex) <= -1 Then
                        index.Add(dgvMeisai.SelectedCells.Item(i).RowIndex)
                        index.Sort()
                    End If
                Next

                For i As Integer = 0 To index.Count - 1
                    If i > index.Count - 1 Then
                        Exit For
                    End If

                    If i = 0 Then
                        dgvMeisai.Rows(index(i)).Selected = True
                    ElseIf i > 0 Then
                        If index(i - 1) + 1 = index(i) Then
                            If dgvMeisai.Rows(index(i)).Selected = False Then
                                dgvMeisai.Rows(index(i)).Selected = True
                            End If
                        Else
                            ShowMessage("E013", New String() {"連続した行が選択されていないため、行コピー"})
                            Exit Sub
                        End If
                    End If
                Next

                ' The array has one row per distinct row. Each grid row i is stored at offset i -
                ' index(0). Example: copying rows 5–7 fills array rows 0–2.
                ReDim RowCopyData(index.Count - 1, dgvMeisai.ColumnCount - 1)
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
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCr _
                       & vbLf & "エラー発生日時：" & Now.ToString _
                       & vbCr & vbLf & "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name _
                       & vbCrLf & "エラー内容：" & ex.ToString _
                       & vbCrLf)
            logWriter.Close()
            logWriter = Nothing
            ShowMessage("E900")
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
        Try
            ' Pasting needs an existing row, because the copied rows are inserted relative to a
            ' selected or current row.
            If dgvMeisai.Rows.Count = 0 Then
                ShowMessage("E002", New String() {"貼り付けをする行"})
                Exit Sub
            End If
            '1.
            Dim index As Integer = dgvMeisai.CurrentCell.RowIndex
            ' Before any row copy, RowCopyData is Nothing and this throws. The catch below then
            ' logs the error and disables paste.
            Dim rowscnt As Integer = RowCopyData.GetLength(0)

            ' Each copied row is inserted and filled one at a time, in the order it was copied.
            If rowscnt >= 1 Then

                For i As Integer = 0 To rowscnt - 1
                    Dim colcnt As Integer = RowCopyData.GetLength(1)

                    ' The grid must have the same number of columns as at copy time. Otherwise the
                    ' exception goes to the catch, which disables the paste button.
                    If colcnt <> dgvMeisai.ColumnCount Then
                        Throw New ApplicationException("列数が違います。")
                    End If

                    Dim sel As Boolean = False
                    ' The insertion point is the first row that has a selected cell. The search is
                    ' repeated each pass because the previous insert pushed the selected rows down
                    ' by one.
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

                    dgvMeisai.Rows.Insert(index, New DataGridViewRow)

                    For j As Integer = 0 To dgvMeisai.Rows.Count - 1
                        ' All rows are renumbered straight after each insert, so the numbers stay
                        ' 1..n throughout the loop.
                        dgvMeisai.Rows(j).Cells("SRVMEISAINO").Value = (j + 1).ToString()
                    Next

                    If gCityNo = "271007" Then
                        Call SetCmbOsakaGoOutPurpose(index)
                    End If

                    For j As Integer = 0 To colcnt - 1
                        ' Column 0, the number, and column 9 are not copied directly. NEXT_DAY's
                        ' "0" or "1" is turned back into a Boolean, and every other column gets
                        ' the stored value, including Nothing for hidden columns.
                        If j <> 0 And j <> 9 Then
                            dgvMeisai.Rows(index).Cells(j).Value = If(j = dgvMeisai.Columns("NEXT_DAY").Index, CBool(RowCopyData(i, j)), RowCopyData(i, j))
                        End If
                    Next

                    ' When SANTEI_TIME_NUM has a value, SetCmbSeikyuSrv is called with that value
                    ' for the new row.
                    If String.IsNullOrEmpty(dgvMeisai.Rows(index).Cells("SANTEI_TIME_NUM").Value) = False Then
                        Call SetCmbSeikyuSrv(index, dgvMeisai.Rows(index).Cells("SANTEI_TIME_NUM").Value)
                    End If

                    ' Column 9 is restored only when the copied column 8 is non-empty. It is set
                    ' by finding the entry in its combo DataSource whose second field equals the
                    ' copied value, compared without case because of Option Compare Text. If no
                    ' entry matches, the cell stays as it is.
                    If String.IsNullOrEmpty(RowCopyData(i, 8)) = False Then
                        Dim dc As DataGridViewComboBoxCell
                        dc = dgvMeisai.Rows(index).Cells(9)

                        Dim maxCount As Integer = dc.DataSource.Rows.Count - 1
                        For k As Integer = 0 To maxCount

                            If RowCopyData(i, 9) = dc.DataSource.rows(k).ItemArray(1) Then
                                dc.Value = dc.Items(k).row.itemArray(1)

                            End If
                        Next

                    End If
                Next

            End If

            SetInputOK()

            ' SetInputOK and SetTotalTable run once after all rows are pasted. A failed total
            ' shows E900.
            If Not SetTotalTable() Then
                ShowMessage("E900")
            End If

        Catch ex As Exception
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCr _
                       & vbLf & "エラー発生日時：" & Now.ToString _
                       & vbCr & vbLf & "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name _
                       & vbCrLf & "エラー内容：" & ex.ToString _
                       & vbCrLf)
            logWriter.Close()
            logWriter = Nothing
            ' Any failure disables paste, including a paste before any copy or a column-count
            ' mismatch, so the user must copy again before pasting.
            btnRowPast.Enabled = False
            ShowMessage("E900")
            SetInputOK()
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
        Try

            If dgvMeisai.SelectedCells.Count = 0 Then
                ShowMessage("E002", New String() {"コピーする項目"})
                Exit Sub
            End If

            ' The No., 曜日 and 請求サービス columns, identified by the current cell's header text, cannot
            ' be copied as items.
            If CStr(dgvMeisai.Columns.Item(dgvMeisai.CurrentCell.ColumnIndex).HeaderCell.Value) = "No." Then
                ShowMessage("E013", New String() {"No.の項目コピー"})
                Exit Sub
            ElseIf CStr(dgvMeisai.Columns.Item(dgvMeisai.CurrentCell.ColumnIndex).HeaderCell.Value) = "曜日" Then
                ShowMessage("E013", New String() {"曜日の項目コピー"})
                Exit Sub
            ElseIf CStr(dgvMeisai.Columns.Item(dgvMeisai.CurrentCell.ColumnIndex).HeaderCell.Value) = "請求サービス" Then
                ShowMessage("E013", New String() {"請求サービスの項目コピー"})
                Exit Sub
            End If

            '1.
            If dgvMeisai.SelectedCells.Count = 1 Then
                If dgvMeisai.Columns(dgvMeisai.CurrentCell.ColumnIndex).HeaderText = dgvMeisai.Columns("NEXT_DAY").HeaderText Then
                    If Not CBool(dgvMeisai.Rows(dgvMeisai.CurrentCell.RowIndex).Cells("NEXT_DAY").Value) Then
                        ItemCopyData = "0"
                    ElseIf CBool(dgvMeisai.Rows(dgvMeisai.CurrentCell.RowIndex).Cells("NEXT_DAY").Value) Then
                        ItemCopyData = "1"
                    End If
                Else
                    ItemCopyData = dgvMeisai.CurrentCell.Value
                End If

                ' gCopyColNo records the source column, and btnItemPast_Click only accepts a paste
                ' into this same column.
                gCopyColNo = dgvMeisai.CurrentCell.ColumnIndex
                SetInputOK()
                btnItemPast.Enabled = True
            Else
                ShowMessage("E013", New String() {"複数の項目コピー"})
                Exit Sub
            End If
            '画面に更新があったことを記録，前の画面でこの変数による制御を行われる
            Editflg = True
        Catch ex As Exception
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCr _
                       & vbLf & "エラー発生日時：" & Now.ToString _
                       & vbCr & vbLf & "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name _
                       & vbCrLf & "エラー内容：" & ex.ToString _
                       & vbCrLf)
            logWriter.Close()
            logWriter = Nothing
            ShowMessage("E900")
        End Try
    End Sub

    ''' <summary>
    ''' 「項目貼付」ボタンを作動する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnItemPast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemPast.Click
        Try
            If dgvMeisai.Rows.Count = 0 Then
                ShowMessage("E002", New String() {"貼り付けをする項目"})
                Exit Sub
            End If
            ' The paste needs exactly one selected cell. Zero cells or several cells both show
            ' E002.
            If dgvMeisai.GetCellCount(DataGridViewElementStates.Selected) <> 1 Then
                ShowMessage("E002", New String() {"貼り付けをする項目"})
                Exit Sub
            End If
            Dim index As Integer = dgvMeisai.CurrentCell.ColumnIndex
            Dim indexRow As Integer = dgvMeisai.CurrentCell.RowIndex
            ' The target must not be 請求サービス and must have the same column index as the copy.
            ' Example: copied from column 5 and pasted into column 6 gives E013 and no change.
            If CStr(dgvMeisai.Columns.Item(index).HeaderCell.Value) <> "請求サービス" Then
                If gCopyColNo = index Then
                    dgvMeisai.Rows(indexRow).Cells(index).Value = If(index = dgvMeisai.Columns("NEXT_DAY").Index, CBool(ItemCopyData), ItemCopyData)
                    ' Pasting a non-empty value into column 8 also calls SetCmbSeikyuSrv with that
                    ' value for the same row.
                    If index = 8 AndAlso Not String.IsNullOrWhiteSpace(ItemCopyData) Then
                        Call SetCmbSeikyuSrv(indexRow, ItemCopyData)
                    End If
                Else
                    ShowMessage("E013", New String() {"項目コピーをした列と貼り付け先の列が異なるため、貼り付け"})
                    Exit Sub
                End If
            Else
                ShowMessage("E013", New String() {"項目コピーをした列と貼り付け先の列が異なるため、貼り付け"})
                Exit Sub
            End If
            ' Setting a cell's Value in code does not raise CellEndEdit, so the handler is called
            ' directly with the pasted cell's row and column.
            Call dgvMeisai_CellEndEdit(sender, Nothing, True, indexRow, index)
            SetInputOK()
        Catch ex As Exception
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCr _
                       & vbLf & "エラー発生日時：" & Now.ToString _
                       & vbCr & vbLf & "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name _
                       & vbCrLf & "エラー内容：" & ex.ToString _
                       & vbCrLf)
            logWriter.Close()
            logWriter = Nothing
            ShowMessage("E900")
            ' SetInputOK runs here too, so it is called whether or not the paste succeeded.
            SetInputOK()
        End Try
    End Sub

#End Region

End Class
