''' <summary>
''' Paints two-band, merged column headers over WinForms DataGridView grids by drawing on the grid's
''' Graphics during a Paint event, after the grid has drawn its own headers. Three public HeaderCell
''' arrays each describe one grid's header layout, and each PaintHeader_ routine reads only its own
''' array. Each routine runs two passes: it first blanks every header cell in every band, then draws
''' each configured cell as a bordered box over its bands and visible columns, with text placed by
''' GetTextFormatFlags. The shared ColumnHeaderRowCount splits ColumnHeadersHeight into equal bands,
''' so every Row and RowSpan must fit that count. InvalidateUnitColumns queues a repaint so the
''' custom header is drawn again.
''' </summary>
Module PaintHeader

    ''' <summary>
    ''' One merged header box in band units: Row is the 0-based band counted from the top, Column is
    ''' the grid column index of its left edge, and the spans count how many bands and grid columns
    ''' it covers.
    ''' </summary>
    Structure HeaderCell
        Public Row As Integer
        Public Column As Integer
        Public RowSpan As Integer
        Public ColumnSpan As Integer
        Public Text As String
        Public Sub New(ByVal paramRow As Integer, ByVal paramColumn As Integer, ByVal paramRowSpan As Integer, ByVal paramColumnSpan As Integer, ByVal paramText As String)
            Row = paramRow
            Column = paramColumn
            RowSpan = paramRowSpan
            ColumnSpan = paramColumnSpan
            Text = paramText
        End Sub
    End Structure

    'ヘッダ数設定
    Public HC_G050_dgvRiyoFtnList() As HeaderCell
    ''' <summary>
    ''' Each array must be assigned before the grid paints, because while it is Nothing its paint
    ''' routine returns at once and only the grid's standard header shows.
    ''' </summary>
    Public HC_G050_dgvKeiyakuList() As HeaderCell
    Public HC_G070_dgvMeisai() As HeaderCell
    ''' <summary>
    ''' Band height is ColumnHeadersHeight divided by this count, so it must be at least 1, and
    ''' every Row in the arrays must be below it to be drawn.
    ''' </summary>
    Public ColumnHeaderRowCount As Integer = 2
    Public ColumnHeaderRowHeight As Integer = 24

    ''' <summary>
    ''' Must be called from the grid's Paint handler with that event's arguments, so the boxes drawn
    ''' here cover the standard header the grid has just painted.
    ''' </summary>
    Public Sub PaintHeader_dgvRiyoFtnList(ByVal dgvDataGridView As DataGridView, ByVal e As PaintEventArgs)

        '列が１つもないとき、見出しがない時は、処理終了
        If (dgvDataGridView.ColumnCount = 0) Or _
           (HC_G050_dgvRiyoFtnList Is Nothing) Then
            Exit Sub
        End If

        ' CInt rounds to even, so a 49-pixel header over 2 bands gives h = 24, not 25. The last
        ' band takes its height from the real header bottom, so it absorbs any such leftover.
        Dim h As Integer = CInt(dgvDataGridView.ColumnHeadersHeight / ColumnHeaderRowCount)
        Dim line_width As Integer = 1

        '見出し背景を描く
        For column As Integer = 0 To dgvDataGridView.ColumnCount - 1
            ' First pass: every column in every band is outlined and filled so that no standard
            ' header text shows through where no configured cell is drawn.
            For row As Integer = 0 To ColumnHeaderRowCount - 1
                '列見出し画面内の表示部分の長方形を取得する
                Dim rect As Rectangle = dgvDataGridView.GetCellDisplayRectangle(column, -1, True)
                ' Captured before Y is overwritten, because the last band's height is measured
                ' down to the header's real bottom edge.
                Dim bottom As Integer = rect.Bottom
                '見出しセルの高さ
                Select Case dgvDataGridView.BorderStyle
                    ' The grid's outer border lies above the header, so band tops move down by its
                    ' width. For band 1 with h = 24, Y becomes 24, 25 or 26 for None, FixedSingle
                    ' and Fixed3D.
                    Case BorderStyle.None
                        rect.Y = h * row
                    Case BorderStyle.FixedSingle
                        rect.Y = h * row + line_width
                    Case BorderStyle.Fixed3D
                        rect.Y = h * row + line_width * 2
                End Select

                ' The box moves one pixel left so that its outline falls on the grid line left of
                ' the cell, rather than one pixel inside it.
                rect.X -= line_width
                rect.Height = h

                ' Worked case for the last band: with bottom 50, FixedSingle and h = 24, band 1
                ' has Y = 25 and height 50 − 25 − 1 = 24.
                If row = ColumnHeaderRowCount - 1 Then
                    rect.Height = bottom - rect.Y - line_width
                End If

                Dim pen As New Pen(dgvDataGridView.GridColor)
                e.Graphics.DrawRectangle(pen, rect)

                ' The box shrinks by one pixel on the top and left so the fill starts inside the
                ' outline. DrawRectangle covers Width+1 pixels, so the right and bottom edges of
                ' the outline also stay visible.
                rect.Y += line_width
                rect.X += line_width
                rect.Height -= line_width
                rect.Width -= line_width

                ' The blanking fill uses the grid's BackColor, not the header colour, so bands
                ' left without a configured cell look empty.
                Dim brush As New SolidBrush(dgvDataGridView.BackColor)
                e.Graphics.FillRectangle(brush, rect)

                pen.Dispose()
                brush.Dispose()
            Next
        Next

        '見出しセルの文字を描く
        For i As Integer = 0 To HC_G050_dgvRiyoFtnList.Count - 1
            ' A cell whose Row is past the last band, or whose Column is past the last grid
            ' column, is skipped without error.
            If (HC_G050_dgvRiyoFtnList(i).Row <= ColumnHeaderRowCount - 1) _
                AndAlso (HC_G050_dgvRiyoFtnList(i).Column <= dgvDataGridView.ColumnCount - 1) Then
                '見出しセルの長方形を取得する
                Dim rect As New Rectangle
                Dim sWork As String = String.Empty
                ' The span's rectangle is built from displayed columns only. The first one gives
                ' the position and each later one adds its width. For example, columns 2 to 4 with
                ' widths 80, 60 and 50 all visible give width 190, while a span partly scrolled
                ' off shrinks to its visible part.
                For scol As Integer = HC_G050_dgvRiyoFtnList(i).Column To HC_G050_dgvRiyoFtnList(i).Column + HC_G050_dgvRiyoFtnList(i).ColumnSpan - 1
                    If dgvDataGridView.Columns(scol).Displayed Then
                        ' A Rectangle compared with Nothing tests for Rectangle.Empty, which here
                        ' means no displayed column has been found yet in this span.
                        If rect = Nothing Then
                            rect = dgvDataGridView.GetCellDisplayRectangle(scol, -1, True)
                        Else
                            rect.Width += dgvDataGridView.GetCellDisplayRectangle(scol, -1, True).Width
                        End If
                    End If
                Next

                ' If none of the spanned columns is displayed, the rectangle stays empty and the
                ' whole cell is skipped.
                If Not rect = Nothing Then
                    Dim rowspan As Integer = HC_G050_dgvRiyoFtnList(i).RowSpan
                    Dim bottom As Integer = rect.Bottom
                    Select Case dgvDataGridView.BorderStyle
                        Case BorderStyle.None
                            rect.Y = h * HC_G050_dgvRiyoFtnList(i).Row
                        Case BorderStyle.FixedSingle
                            rect.Y = h * HC_G050_dgvRiyoFtnList(i).Row + line_width
                        Case BorderStyle.Fixed3D
                            rect.Y = h * HC_G050_dgvRiyoFtnList(i).Row + line_width * 2
                    End Select

                    rect.X -= line_width
                    ' A cell spanning one band with h = 24 is 24 pixels high; with RowSpan 2 it
                    ' would be 48 before the adjustment below.
                    rect.Height = h * rowspan

                    ' A cell that reaches the last band stretches to the header bottom. For
                    ' example, Row 0 with RowSpan 2 in two bands, FixedSingle and bottom 50, gives
                    ' Y = 1 and height 48. A cell reaching past the band count keeps h × RowSpan.
                    If HC_G050_dgvRiyoFtnList(i).Row + rowspan = ColumnHeaderRowCount Then
                        rect.Height = bottom - rect.Y - line_width
                    End If

                    Dim pen As New Pen(dgvDataGridView.GridColor)
                    ' The configured cells use the header's default back colour, so they stand out
                    ' from the BackColor blanking of the first pass.
                    Dim headerBackColor As Color = dgvDataGridView.ColumnHeadersDefaultCellStyle.BackColor
                    Dim brush As New SolidBrush(headerBackColor)
                    Dim brushWhite As New SolidBrush(Color.White)

                    'rectの位置に四角を描画する
                    e.Graphics.DrawRectangle(pen, rect)
                    rect.Y += line_width
                    rect.X += line_width
                    rect.Height -= line_width
                    rect.Width -= line_width
                    e.Graphics.FillRectangle(brush, rect)

                    'DrawTextメソッドを使ってテキストを描画する

                    Dim hca_forecolor As Color = dgvDataGridView.ColumnHeadersDefaultCellStyle.ForeColor
                    ' Every configured cell shares one alignment, taken from the header's default
                    ' style rather than from the individual columns.
                    Dim flags As TextFormatFlags = GetTextFormatFlags(dgvDataGridView.ColumnHeadersDefaultCellStyle.Alignment)
                    '[ヘッダーテキスト]をrectの範囲に描画する
                    TextRenderer.DrawText(e.Graphics, HC_G050_dgvRiyoFtnList(i).Text & sWork, dgvDataGridView.ColumnHeadersDefaultCellStyle.Font, rect, hca_forecolor, flags)

                    pen.Dispose()
                    brush.Dispose()
                    brushWhite.Dispose()
                    ' Fixing the header height keeps ColumnHeadersHeight, and so the band height
                    ' h, from being changed by the user dragging the header edge.
                    dgvDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Uses the same two passes and band arithmetic as PaintHeader_dgvRiyoFtnList, driven by
    ''' HC_G050_dgvKeiyakuList. A change to the layout arithmetic has to be repeated in all three
    ''' routines to keep the grids alike.
    ''' </summary>
    Public Sub PaintHeader_dgvKeiyakuList(ByVal dgvDataGridView As DataGridView, ByVal e As PaintEventArgs)

        '列が１つもないとき、見出しがない時は、処理終了
        If (dgvDataGridView.ColumnCount = 0) Or _
           (HC_G050_dgvKeiyakuList Is Nothing) Then
            Exit Sub
        End If

        ' The band height is computed afresh on every paint, so a changed ColumnHeadersHeight or
        ' ColumnHeaderRowCount takes effect on the next repaint.
        Dim h As Integer = CInt(dgvDataGridView.ColumnHeadersHeight / ColumnHeaderRowCount)
        Dim line_width As Integer = 1

        '見出し背景を描く
        For column As Integer = 0 To dgvDataGridView.ColumnCount - 1
            For row As Integer = 0 To ColumnHeaderRowCount - 1
                '列見出し画面内の表示部分の長方形を取得する
                Dim rect As Rectangle = dgvDataGridView.GetCellDisplayRectangle(column, -1, True)
                Dim bottom As Integer = rect.Bottom
                '見出しセルの高さ
                Select Case dgvDataGridView.BorderStyle
                    Case BorderStyle.None
                        rect.Y = h * row
                    Case BorderStyle.FixedSingle
                        rect.Y = h * row + line_width
                    Case BorderStyle.Fixed3D
                        rect.Y = h * row + line_width * 2
                End Select

                rect.X -= line_width
                rect.Height = h

                If row = ColumnHeaderRowCount - 1 Then
                    rect.Height = bottom - rect.Y - line_width
                End If

                Dim pen As New Pen(dgvDataGridView.GridColor)
                e.Graphics.DrawRectangle(pen, rect)

                rect.Y += line_width
                rect.X += line_width
                rect.Height -= line_width
                rect.Width -= line_width

                Dim brush As New SolidBrush(dgvDataGridView.BackColor)
                e.Graphics.FillRectangle(brush, rect)

                pen.Dispose()
                brush.Dispose()
            Next
        Next

        '見出しセルの文字を描く
        For i As Integer = 0 To HC_G050_dgvKeiyakuList.Count - 1
            If (HC_G050_dgvKeiyakuList(i).Row <= ColumnHeaderRowCount - 1) _
                AndAlso (HC_G050_dgvKeiyakuList(i).Column <= dgvDataGridView.ColumnCount - 1) Then
                '見出しセルの長方形を取得する
                Dim rect As New Rectangle
                Dim sWork As String = String.Empty
                ' Width adds up over displayed columns only, as in the other routines. The loop
                ' indexes Columns directly, so Column + ColumnSpan must stay within the grid's
                ' columns.
                For scol As Integer = HC_G050_dgvKeiyakuList(i).Column To HC_G050_dgvKeiyakuList(i).Column + HC_G050_dgvKeiyakuList(i).ColumnSpan - 1
                    If dgvDataGridView.Columns(scol).Displayed Then
                        If rect = Nothing Then
                            rect = dgvDataGridView.GetCellDisplayRectangle(scol, -1, True)
                        Else
                            rect.Width += dgvDataGridView.GetCellDisplayRectangle(scol, -1, True).Width
                        End If
                    End If
                Next

                If Not rect = Nothing Then
                    Dim rowspan As Integer = HC_G050_dgvKeiyakuList(i).RowSpan
                    Dim bottom As Integer = rect.Bottom
                    Select Case dgvDataGridView.BorderStyle
                        Case BorderStyle.None
                            rect.Y = h * HC_G050_dgvKeiyakuList(i).Row
                        Case BorderStyle.FixedSingle
                            rect.Y = h * HC_G050_dgvKeiyakuList(i).Row + line_width
                        Case BorderStyle.Fixed3D
                            rect.Y = h * HC_G050_dgvKeiyakuList(i).Row + line_width * 2
                    End Select

                    rect.X -= line_width
                    rect.Height = h * rowspan

                    ' The stretch applies only when Row + RowSpan equals the band count exactly.
                    If HC_G050_dgvKeiyakuList(i).Row + rowspan = ColumnHeaderRowCount Then
                        rect.Height = bottom - rect.Y - line_width
                    End If

                    Dim pen As New Pen(dgvDataGridView.GridColor)
                    Dim headerBackColor As Color = dgvDataGridView.ColumnHeadersDefaultCellStyle.BackColor
                    Dim brush As New SolidBrush(headerBackColor)
                    Dim brushWhite As New SolidBrush(Color.White)

                    'rectの位置に四角を描画する
                    e.Graphics.DrawRectangle(pen, rect)
                    rect.Y += line_width
                    rect.X += line_width
                    rect.Height -= line_width
                    rect.Width -= line_width
                    e.Graphics.FillRectangle(brush, rect)

                    'DrawTextメソッドを使ってテキストを描画する

                    Dim hca_forecolor As Color = dgvDataGridView.ColumnHeadersDefaultCellStyle.ForeColor
                    Dim flags As TextFormatFlags = GetTextFormatFlags(dgvDataGridView.ColumnHeadersDefaultCellStyle.Alignment)
                    '[ヘッダーテキスト]をrectの範囲に描画する
                    TextRenderer.DrawText(e.Graphics, HC_G050_dgvKeiyakuList(i).Text & sWork, dgvDataGridView.ColumnHeadersDefaultCellStyle.Font, rect, hca_forecolor, flags)

                    pen.Dispose()
                    brush.Dispose()
                    brushWhite.Dispose()
                    dgvDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Uses the same two passes as the routines above, driven by HC_G070_dgvMeisai and returning at
    ''' once while that array is Nothing.
    ''' </summary>
    Public Sub PaintHeader_dgvMeisai(ByVal dgvDataGridView As DataGridView, ByVal e As PaintEventArgs)

        '列が１つもないとき、見出しがない時は、処理終了
        If (dgvDataGridView.ColumnCount = 0) Or _
           (HC_G070_dgvMeisai Is Nothing) Then
            Exit Sub
        End If

        Dim h As Integer = CInt(dgvDataGridView.ColumnHeadersHeight / ColumnHeaderRowCount)
        Dim line_width As Integer = 1

        '見出し背景を描く
        For column As Integer = 0 To dgvDataGridView.ColumnCount - 1
            For row As Integer = 0 To ColumnHeaderRowCount - 1
                '列見出し画面内の表示部分の長方形を取得する
                Dim rect As Rectangle = dgvDataGridView.GetCellDisplayRectangle(column, -1, True)
                Dim bottom As Integer = rect.Bottom
                '見出しセルの高さ
                Select Case dgvDataGridView.BorderStyle
                    Case BorderStyle.None
                        rect.Y = h * row
                    Case BorderStyle.FixedSingle
                        rect.Y = h * row + line_width
                    Case BorderStyle.Fixed3D
                        rect.Y = h * row + line_width * 2
                End Select

                rect.X -= line_width
                rect.Height = h

                If row = ColumnHeaderRowCount - 1 Then
                    rect.Height = bottom - rect.Y - line_width
                End If

                Dim pen As New Pen(dgvDataGridView.GridColor)
                e.Graphics.DrawRectangle(pen, rect)

                rect.Y += line_width
                rect.X += line_width
                rect.Height -= line_width
                rect.Width -= line_width

                Dim brush As New SolidBrush(dgvDataGridView.BackColor)
                e.Graphics.FillRectangle(brush, rect)

                pen.Dispose()
                brush.Dispose()
            Next
        Next

        '見出しセルの文字を描く
        For i As Integer = 0 To HC_G070_dgvMeisai.Count - 1
            If (HC_G070_dgvMeisai(i).Row <= ColumnHeaderRowCount - 1) _
                AndAlso (HC_G070_dgvMeisai(i).Column <= dgvDataGridView.ColumnCount - 1) Then
                '見出しセルの長方形を取得する
                Dim rect As New Rectangle
                Dim sWork As String = String.Empty
                ' Hidden or scrolled-off columns add no width, so the text is recentred on
                ' whatever part of the span is visible.
                For scol As Integer = HC_G070_dgvMeisai(i).Column To HC_G070_dgvMeisai(i).Column + HC_G070_dgvMeisai(i).ColumnSpan - 1
                    If dgvDataGridView.Columns(scol).Displayed Then
                        If rect = Nothing Then
                            rect = dgvDataGridView.GetCellDisplayRectangle(scol, -1, True)
                        Else
                            rect.Width += dgvDataGridView.GetCellDisplayRectangle(scol, -1, True).Width
                        End If
                    End If
                Next

                If Not rect = Nothing Then
                    Dim rowspan As Integer = HC_G070_dgvMeisai(i).RowSpan
                    Dim bottom As Integer = rect.Bottom
                    Select Case dgvDataGridView.BorderStyle
                        Case BorderStyle.None
                            rect.Y = h * HC_G070_dgvMeisai(i).Row
                        Case BorderStyle.FixedSingle
                            rect.Y = h * HC_G070_dgvMeisai(i).Row + line_width
                        Case BorderStyle.Fixed3D
                            rect.Y = h * HC_G070_dgvMeisai(i).Row + line_width * 2
                    End Select

                    rect.X -= line_width
                    rect.Height = h * rowspan

                    ' The last band absorbs the rounding leftover from h, so the boxes always end
                    ' one pixel above the real header bottom.
                    If HC_G070_dgvMeisai(i).Row + rowspan = ColumnHeaderRowCount Then
                        rect.Height = bottom - rect.Y - line_width
                    End If

                    Dim pen As New Pen(dgvDataGridView.GridColor)
                    Dim headerBackColor As Color = dgvDataGridView.ColumnHeadersDefaultCellStyle.BackColor
                    Dim brush As New SolidBrush(headerBackColor)
                    Dim brushWhite As New SolidBrush(Color.White)

                    'rectの位置に四角を描画する
                    e.Graphics.DrawRectangle(pen, rect)
                    rect.Y += line_width
                    rect.X += line_width
                    rect.Height -= line_width
                    rect.Width -= line_width
                    e.Graphics.FillRectangle(brush, rect)

                    'DrawTextメソッドを使ってテキストを描画する

                    Dim hca_forecolor As Color = dgvDataGridView.ColumnHeadersDefaultCellStyle.ForeColor
                    Dim flags As TextFormatFlags = GetTextFormatFlags(dgvDataGridView.ColumnHeadersDefaultCellStyle.Alignment)
                    '[ヘッダーテキスト]をrectの範囲に描画する
                    TextRenderer.DrawText(e.Graphics, HC_G070_dgvMeisai(i).Text & sWork, dgvDataGridView.ColumnHeadersDefaultCellStyle.Font, rect, hca_forecolor, flags)

                    pen.Dispose()
                    brush.Dispose()
                    brushWhite.Dispose()
                    dgvDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                End If
            End If
        Next

    End Sub


    ''' <summary>
    ''' Maps a DataGridViewContentAlignment value to TextRenderer flags. Every branch keeps
    ''' EndEllipsis, so overlong header text is cut short with an ellipsis instead of spilling out
    ''' of its box. Left and Top need no flag of their own because they are the zero values of
    ''' TextFormatFlags.
    ''' </summary>
    Public Function GetTextFormatFlags(ByVal alignment As DataGridViewContentAlignment) As TextFormatFlags

        Try
            ' This default of right-aligned and vertically centred is returned for NotSet and for
            ' any value not matched below.
            Dim flags As TextFormatFlags = TextFormatFlags.EndEllipsis _
                                            Or TextFormatFlags.Right _
                                            Or TextFormatFlags.VerticalCenter
            Select Case alignment
                Case DataGridViewContentAlignment.BottomCenter
                    flags = TextFormatFlags.EndEllipsis Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.Bottom

                Case DataGridViewContentAlignment.BottomRight
                    flags = TextFormatFlags.EndEllipsis Or TextFormatFlags.Right Or TextFormatFlags.Bottom

                Case DataGridViewContentAlignment.BottomLeft
                    flags = TextFormatFlags.EndEllipsis Or TextFormatFlags.Bottom

                Case DataGridViewContentAlignment.MiddleCenter
                    flags = TextFormatFlags.EndEllipsis Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter

                Case DataGridViewContentAlignment.MiddleRight
                    flags = TextFormatFlags.EndEllipsis Or TextFormatFlags.Right Or TextFormatFlags.VerticalCenter

                Case DataGridViewContentAlignment.MiddleLeft
                    flags = TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter

                Case DataGridViewContentAlignment.TopCenter
                    flags = TextFormatFlags.EndEllipsis Or TextFormatFlags.HorizontalCenter

                Case DataGridViewContentAlignment.TopRight
                    flags = TextFormatFlags.EndEllipsis Or TextFormatFlags.Right

                Case DataGridViewContentAlignment.TopLeft
                    flags = TextFormatFlags.EndEllipsis

            End Select

            Return flags
        Catch ex As Exception
            ' Throw with no argument rethrows the same exception with its original stack trace.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Queues a repaint of the grid's display area, so the Paint event fires again and the header
    ''' routines redraw over the fresh standard header.
    ''' </summary>
    Public Sub InvalidateUnitColumns(ByVal dgvDataGridView As DataGridView)
        Try
            If dgvDataGridView.RowCount >= 0 Then
                Dim rect As Rectangle = dgvDataGridView.DisplayRectangle
                ' Invalidate only marks the area as needing a repaint; the painting happens later,
                ' when the grid processes its paint message.
                dgvDataGridView.Invalidate(rect)
            End If
        Catch ex As Exception
            Throw
        End Try

    End Sub

End Module
