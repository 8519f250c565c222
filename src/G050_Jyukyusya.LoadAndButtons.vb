' Lets staff look up, register and delete one benefit recipient's data, stored in a local Access
' database under the executable's Data folder. The Load handler fills the combo boxes from
' database lists and era lists, sets up the two list grids' multi-row headers, then calls
' InitAll(0) to reset the inputs. Every button handler first checks and then sets the shared
' gBtnProcessing flag, so a click is ignored while that flag is still set. Register and delete
' open their own connection, run their checks, and replace or remove rows in three tables inside
' one transaction. The connection is always closed in Finally, and any error is written to the
' _CSCT log file and reported with message E900.
Option Compare Text

Partial Public Class G050_Jyukyusya
    Inherits System.Windows.Forms.Form

    Public Property pSyokisaiCityNo As String
    Public Property pJksyNo As String

    ''' <summary>
    ''' 0.2.フォームロード
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントバッファ</param>
    Private Sub G050_Jyukyusya_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Application.Idle is a static, application-wide event, so this subscription keeps a
        ' reference to the form until the handler is removed again.
        AddHandler Application.Idle, AddressOf Application_Idle

        ' Declared outside the Try so the Finally block can disconnect even when Connect or a
        ' later query throws.
        Dim accdb As Common.DataBase.AccessAccdb = Nothing

        Try

            '***** オブジェクト作成 *****
            accdb = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")

            '***** データベースへの接続処理 *****
            accdb.Connect()

            '***** 証記載市町村番号コンボボックス作成 *****
            Dim dt_city = accdb.GetDataSetForResource(gAsmName & ".City", "SEL_RegSyokisaiCityNoList01", {gOfficeNo}).Tables(0)
            ' Each combo is bound to a DataTable whose TEXT_M column is shown and whose VALUE_M
            ' column becomes SelectedValue, which register and delete later read through ToString.
            Me.cmbSyokisaiCityNo.DataSource = dt_city
            Me.cmbSyokisaiCityNo.DisplayMember = "TEXT_M"
            Me.cmbSyokisaiCityNo.ValueMember = "VALUE_M"
            ' No city is selected at first. Register and delete reject this state with E002, and
            ' the search button sends "0" instead.
            Me.cmbSyokisaiCityNo.SelectedIndex = -1

            '受給者情報(生年月日)コンボボックス作成
            Dim array_era = GetEraNameList(1, True)
            ' array_era feeds the two birth-date era combos and array_erayear feeds the four
            ' period-start and period-end combos.
            Dim array_erayear = GetEraNameList(4, True)
            ' Each combo gets its own DataTable, and the two sex combos each run their own query.
            ' Combos bound to the same list object share one CurrencyManager, so a choice in one
            ' would move the others.
            Dim dt_jksyBD_E As New DataTable
            fncCreateDataTable(dt_jksyBD_E, array_era)
            Me.cmbJksyBD_E.DataSource = dt_jksyBD_E
            Me.cmbJksyBD_E.DisplayMember = "TEXT_M"
            Me.cmbJksyBD_E.ValueMember = "VALUE_M"
            ' Register treats an era value of "0" with blank year, month and day as no birth date.
            ' Starting at the first row lets an untouched field pass that test.
            Me.cmbJksyBD_E.SelectedIndex = 0

            '受給者情報(障害者性別)コンボボックス作成
            Dim dt_jksySex = accdb.GetDataSetForResource(gAsmName & ".Common", "SEL_CodeList02", {"CD02"}).Tables(0)
            ' Filled from the SEL_CodeList02 query with "CD02". The same list is fetched again for
            ' the child's sex combo below.
            Me.cmbJksySex.DataSource = dt_jksySex
            Me.cmbJksySex.DisplayMember = "TEXT_M"
            Me.cmbJksySex.ValueMember = "VALUE_M"
            Me.cmbJksySex.SelectedIndex = 0

            '受給者情報(障害児生年月日)コンボボックス作成
            Dim dt_jidoBD_E As New DataTable
            fncCreateDataTable(dt_jidoBD_E, array_era)
            Me.cmbJidoBD_E.DataSource = dt_jidoBD_E
            Me.cmbJidoBD_E.DisplayMember = "TEXT_M"
            Me.cmbJidoBD_E.ValueMember = "VALUE_M"
            Me.cmbJidoBD_E.SelectedIndex = 0

            '受給者情報(障害児性別)コンボボックス作成
            Dim dt_jidoSex = accdb.GetDataSetForResource(gAsmName & ".Common", "SEL_CodeList02", {"CD02"}).Tables(0)
            Me.cmbJidoSex.DataSource = dt_jidoSex
            Me.cmbJidoSex.DisplayMember = "TEXT_M"
            Me.cmbJidoSex.ValueMember = "VALUE_M"
            Me.cmbJidoSex.SelectedIndex = 0

            '受給者情報(利用者負担上限月額開始年月日)コンボボックス作成
            Dim dt_riyoFtnStr_E As New DataTable
            fncCreateDataTable(dt_riyoFtnStr_E, array_erayear)
            Me.cmbRiyoFtnStr_E.DataSource = dt_riyoFtnStr_E
            Me.cmbRiyoFtnStr_E.DisplayMember = "TEXT_M"
            Me.cmbRiyoFtnStr_E.ValueMember = "VALUE_M"
            Me.cmbRiyoFtnStr_E.SelectedIndex = 0

            '受給者情報(利用者負担上限月額終了年月日)コンボボックス作成
            Dim dt_riyoFtnEnd_E As New DataTable
            fncCreateDataTable(dt_riyoFtnEnd_E, array_erayear)
            Me.cmbRiyoFtnEnd_E.DataSource = dt_riyoFtnEnd_E
            Me.cmbRiyoFtnEnd_E.DisplayMember = "TEXT_M"
            Me.cmbRiyoFtnEnd_E.ValueMember = "VALUE_M"
            Me.cmbRiyoFtnEnd_E.SelectedIndex = 0

            '受給者情報(利用者負担上限月額リストヘッダ)作成
            CreateHeaderRiyoFtnList(Me.dgvRiyoFtnList)

            '受給者情報(契約支給量開始年月日)コンボボックス作成
            Dim dt_keiyakuStr_E As New DataTable
            fncCreateDataTable(dt_keiyakuStr_E, array_erayear)
            Me.cmbKeiyakuStr_E.DataSource = dt_keiyakuStr_E
            Me.cmbKeiyakuStr_E.DisplayMember = "TEXT_M"
            Me.cmbKeiyakuStr_E.ValueMember = "VALUE_M"
            Me.cmbKeiyakuStr_E.SelectedIndex = 0

            '受給者情報(契約支給量終了年月日)コンボボックス作成
            Dim dt_keiyakuEnd_E As New DataTable
            fncCreateDataTable(dt_keiyakuEnd_E, array_erayear)
            Me.cmbKeiyakuEnd_E.DataSource = dt_keiyakuEnd_E
            Me.cmbKeiyakuEnd_E.DisplayMember = "TEXT_M"
            Me.cmbKeiyakuEnd_E.ValueMember = "VALUE_M"
            Me.cmbKeiyakuEnd_E.SelectedIndex = 0

            '受給者情報(契約支給量リストヘッダ)作成
            CreateHeaderKeiyakuList(Me.dgvKeiyakuList)

            '初期化処理
            InitAll(0)

            ' Focus moves to the title label so that no input control holds the initial focus.
            Me.lblTitle.Select()

        Catch ex As Exception

            ' Any failure while building the lists ends up here. The form still opens, with the
            ' controls filled so far.
            Dim log As New Common.Log.LogTextFile("_CSCT")
            'エラーログ書き込み
            log.WriteLine(vbNewLine &
                 "エラー発生日時：" & Now.ToString & vbNewLine &
                 "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine &
                 "エラー内容：" & ex.ToString & vbNewLine)
            log.Close()
            log = Nothing

            '***** メッセージ表示 *****
            Common.Message.Message.ShowMessage("E900", Nothing)

        Finally

            '***** オブジェクト破棄 *****
            If Not IsNothing(accdb) Then
                ' Connect may itself have thrown, so DisConnect is called only when the connection
                ' is actually open.
                If accdb.IsConnect Then accdb.DisConnect()
                accdb = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' 利用者負担上限月額リストヘッダ描画
    ''' </summary>
    Private Sub dgvRiyoFtnList_Paint(sender As Object, e As PaintEventArgs) Handles dgvRiyoFtnList.Paint
        ' Draws the merged column headers from PaintHeader.HC_G050_dgvRiyoFtnList. Load fills that
        ' array through CreateHeaderRiyoFtnList before the form is first shown.
        Call PaintHeader.PaintHeader_dgvRiyoFtnList(Me.dgvRiyoFtnList, e)
    End Sub

    ''' <summary>
    ''' Prepares dgvRiyoFtnList for the custom header and stores its header-cell layout in
    ''' PaintHeader. Any exception is rethrown to the Load handler's Catch.
    ''' </summary>
    Private Function CreateHeaderRiyoFtnList(dgvDataGridView As DataGridView) As Boolean

        Try

            'DataGridViewのダブルバッファを有効化（ちらつき軽減）
            Dim doubleBufferPropertyInfo As System.Reflection.PropertyInfo = GetType(DataGridView).GetProperty("DoubleBuffered",
                                                    System.Reflection.BindingFlags.Instance Or
                                                    System.Reflection.BindingFlags.NonPublic)
            ' DoubleBuffered is protected on Control, so it can only be reached by reflection with
            ' BindingFlags.NonPublic.
            doubleBufferPropertyInfo.SetValue(dgvDataGridView, True, Nothing)

            ' 複数行ヘッダーであることを認識させる
            dgvDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing

            'ヘッダーの高さを適切な高さに変更
            dgvDataGridView.ColumnHeadersHeight = PaintHeader.ColumnHeaderRowHeight * PaintHeader.ColumnHeaderRowCount

            '**********************************************************************************
            '                         G050_dgvRiyoFtnList ヘッダー情報を定義
            ' XIndex, YIndex, カラム数, 行数, ヘッダーテキスト
            PaintHeader.HC_G050_dgvRiyoFtnList = {
                    New PaintHeader.HeaderCell(0, 0, 2, 1, "選択"),           '選択
                    New PaintHeader.HeaderCell(0, 1, 2, 1, "項番"),           '項番
                    New PaintHeader.HeaderCell(0, 2, 2, 1, "利用者負担上限月額"),      '利用者負担上限月額
                    New PaintHeader.HeaderCell(0, 3, 1, 2, "適用期間"),           '適用期間
                    New PaintHeader.HeaderCell(1, 3, 1, 1, "開始年月日"),          '開始年月日
                    New PaintHeader.HeaderCell(1, 4, 1, 1, "終了年月日")           '終了年月日
            }

            ' The period heading is at (0,3) and its start and end sub-headings are at (1,3) and
            ' (1,4). So the period spans grid columns 3 and 4 across two header rows, and the
            ' other headings fill both rows on their own columns.
            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 利用者負担上限月額リストスクロール
    ''' </summary>
    Private Sub dgvRiyoFtnList_Scroll(sender As Object, e As ScrollEventArgs) Handles dgvRiyoFtnList.Scroll

        ' Scrolling moves columns under the custom-drawn header, so PaintHeader invalidates the
        ' header area and the Paint handler draws it again at the new offset.
        Call PaintHeader.InvalidateUnitColumns(dgvRiyoFtnList)

    End Sub

    ''' <summary>
    ''' 契約支給量リストヘッダ描画
    ''' </summary>
    Private Sub dgvKeiyakuList_Paint(sender As Object, e As PaintEventArgs) Handles dgvKeiyakuList.Paint
        ' Draws dgvKeiyakuList's merged headers from PaintHeader.HC_G050_dgvKeiyakuList, which
        ' CreateHeaderKeiyakuList fills during Load.
        Call PaintHeader.PaintHeader_dgvKeiyakuList(Me.dgvKeiyakuList, e)
    End Sub

    ''' <summary>
    ''' Same setup as CreateHeaderRiyoFtnList but with seven header cells. Here the contract-period
    ''' heading covers grid columns 4 and 5, with its start and end sub-headings below it.
    ''' </summary>
    Private Function CreateHeaderKeiyakuList(dgvDataGridView As DataGridView) As Boolean

        Try

            'DataGridViewのダブルバッファを有効化（ちらつき軽減）
            Dim doubleBufferPropertyInfo As System.Reflection.PropertyInfo = GetType(DataGridView).GetProperty("DoubleBuffered",
                                                    System.Reflection.BindingFlags.Instance Or
                                                    System.Reflection.BindingFlags.NonPublic)
            doubleBufferPropertyInfo.SetValue(dgvDataGridView, True, Nothing)

            ' 複数行ヘッダーであることを認識させる
            dgvDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing

            'ヘッダーの高さを適切な高さに変更
            dgvDataGridView.ColumnHeadersHeight = PaintHeader.ColumnHeaderRowHeight * PaintHeader.ColumnHeaderRowCount

            '**********************************************************************************
            '                         G050_dgvKeiyakuList ヘッダー情報を定義
            ' XIndex, YIndex, カラム数, 行数, ヘッダーテキスト
            PaintHeader.HC_G050_dgvKeiyakuList = {
                    New PaintHeader.HeaderCell(0, 0, 2, 1, "選択"),           '選択
                    New PaintHeader.HeaderCell(0, 1, 2, 1, "項番"),           '項番
                    New PaintHeader.HeaderCell(0, 2, 2, 1, "決定サービスコード"),          '決定サービスコード
                    New PaintHeader.HeaderCell(0, 3, 2, 1, "契約支給量"),              '契約支給量
                    New PaintHeader.HeaderCell(0, 4, 1, 2, "契約期間"),           '契約期間
                    New PaintHeader.HeaderCell(1, 4, 1, 1, "開始年月日"),          '開始年月日
                    New PaintHeader.HeaderCell(1, 5, 1, 1, "終了年月日")           '終了年月日
            }

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 契約支給量リストスクロール
    ''' </summary>
    Private Sub dgvKeiyakuList_Scroll(sender As Object, e As ScrollEventArgs) Handles dgvKeiyakuList.Scroll

        ' Repaints the multi-row header after a scroll, as for the other list.
        Call PaintHeader.InvalidateUnitColumns(dgvKeiyakuList)

    End Sub

    ''' <summary>
    ''' 13.14.受給者選択ボタンクリック
    ''' </summary>
    Private Sub btnRefJksy_Click(sender As Object, e As EventArgs) Handles btnRefJksy.Click

        ' Declared outside the Try so the Finally block can dispose the search form on every path.
        Dim frm As G051_JyukyusyaSearch = Nothing

        Try

            'ボタン処理済の場合は抜ける
            If gBtnProcessing = True Then
                ' gBtnProcessing is shared by every button here, and none of these handlers clears
                ' it. A later click proceeds only once other code has reset the flag.
                Exit Sub
            Else
                gBtnProcessing = True 'ボタン処理中にする
            End If

            '***** オブジェクト作成 *****
            frm = New G051_JyukyusyaSearch()

            '***** 前項目引数セット *****
            If IsLength(txtJksyNo.Text, 10) And IsHalfAlphaNumber(txtJksyNo.Text) Then
                ' The search form is prefilled and told to search at once only when the number is
                ' exactly 10 half-width alphanumeric characters. Otherwise it opens empty.
                frm.pJksyNo = txtJksyNo.Text
                If cmbSyokisaiCityNo.SelectedIndex = -1 Then
                    ' "0" is passed when no city is selected, because SelectedValue would be
                    ' Nothing.
                    frm.pSyokisaiCityNo = "0"
                Else
                    frm.pSyokisaiCityNo = cmbSyokisaiCityNo.SelectedValue.ToString
                End If
                frm.pAutoSearch = True
            End If

            '***** フォームの表示 *****
            frm.ShowDialog()

            ' A blank city or number after the dialog closes leaves the form untouched. Otherwise
            ' InitAll(0) clears the screen first, and SetJksyInfo then loads the chosen recipient
            ' into it.
            If String.IsNullOrWhiteSpace(frm.pSyokisaiCityNo) OrElse String.IsNullOrWhiteSpace(frm.pJksyNo) = True Then
                Exit Sub
            End If

            '***** 初期化処理 *****
            InitAll(0)

            '***** 親項目セット *****
            SetJksyInfo(frm.pSyokisaiCityNo, frm.pJksyNo)

        Catch ex As Exception

            Dim log As New Common.Log.LogTextFile("_CSCT")
            'エラーログ書き込み
            log.WriteLine(vbNewLine &
                     "エラー発生日時：" & Now.ToString & vbNewLine &
                     "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine &
                     "エラー内容：" & ex.ToString & vbNewLine)
            log.Close()
            log = Nothing

            '***** メッセージ表示 *****
            Common.Message.Message.ShowMessage("E900", Nothing)

        Finally

            '***** オブジェクト破棄 *****
            If Not IsNothing(frm) Then
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here after its properties have been read.
                frm.Dispose()
                frm = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' 16.クリアボタンクリック
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントバッファ</param>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click

        ' Guarded by the same shared flag as the other buttons, then resets every input with
        ' InitAll(0).
        Try
            'ボタン処理済の場合は抜ける
            If gBtnProcessing = True Then
                Exit Sub
            Else
                gBtnProcessing = True 'ボタン処理中にする
            End If

            '***** 初期化処理 *****
            InitAll(0)

        Catch ex As Exception

            Dim log As New Common.Log.LogTextFile("_CSCT")
            'エラーログ書き込み
            log.WriteLine(vbNewLine &
                  "エラー発生日時：" & Now.ToString & vbNewLine &
                  "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine &
                  "エラー内容：" & ex.ToString & vbNewLine)
            log.Close()
            log = Nothing

            '***** メッセージ表示 *****
            Common.Message.Message.ShowMessage("E900", Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' 49.登録ボタンクリック
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントバッファ</param>
    Private Sub btnRegist_Click(sender As Object, e As EventArgs) Handles btnRegist.Click

        ' Declared outside the Try so the Finally block can disconnect.
        Dim accdb As Common.DataBase.AccessAccdb = Nothing
        ' RollBackFlg stays False until TransStart succeeds, so the Catch rolls back only a
        ' transaction that is actually open.
        Dim RollBackFlg As Boolean

        Try

            'ボタン処理済の場合は抜ける
            If gBtnProcessing = True Then
                Exit Sub
            Else
                gBtnProcessing = True 'ボタン処理中にする
            End If

            '***** チェック処理 *****
            If cmbSyokisaiCityNo.SelectedIndex = -1 Then
                '未選択の場合、エラーメッセージ表示
                Common.Message.Message.ShowMessage("E002", {"証記載市町村番号"})
                ' The checks run in screen order. The first failure shows its message and exits
                ' before any database connection is opened.
                Exit Sub
            End If

            ' A blank number gets E003, while any other number that is not exactly 10 half-width
            ' alphanumerics gets E005.
            If String.IsNullOrWhiteSpace(txtJksyNo.Text) Then
                '未入力の場合、エラーメッセージ表示
                Common.Message.Message.ShowMessage("E003", {"受給者証番号"})
                Exit Sub
            ElseIf Not IsLength(txtJksyNo.Text, 10) OrElse Not IsHalfAlphaNumber(txtJksyNo.Text) Then
                '桁数が10桁以外の場合、エラーメッセージ表示
                Common.Message.Message.ShowMessage("E005", {"受給者証番号", "半角英数字10桁"})
                Exit Sub
            End If

            ' The name fields are optional. Their format is checked only when something was typed.
            If Not String.IsNullOrWhiteSpace(txtJksyNameKana.Text) AndAlso Not IsHalfKana(txtJksyNameKana.Text) Then
                Common.Message.Message.ShowMessage("E005", {"障害者（フリガナ）", "半角カナ"})
                Exit Sub
            End If

            If Not String.IsNullOrWhiteSpace(txtJksyNameKanji.Text) AndAlso Not IsZenkaku(txtJksyNameKanji.Text) Then
                Common.Message.Message.ShowMessage("E005", {"障害者（氏名）", "全角"})
                Exit Sub
            End If

            ' Birth date becomes an empty string only when the era value is "0" and year, month
            ' and day are all blank. Any partial entry goes through CheckWareki, and a failed
            ' check shows E007.
            Dim jksyBirthDate As String
            If cmbJksyBD_E.SelectedValue.ToString = "0" AndAlso
                String.IsNullOrWhiteSpace(txtJksyBD_Y.Text) AndAlso
                String.IsNullOrWhiteSpace(txtJksyBD_M.Text) AndAlso
                String.IsNullOrWhiteSpace(txtJksyBD_D.Text) Then
                jksyBirthDate = String.Empty
            Else
                ' Year, month and day are left-padded to two digits. For example, year "5", month
                ' "4" and day "1" with era value E give "E05年04月01日". PadLeft never truncates, so
                ' "123" stays three digits.
                Dim tmp = cmbJksyBD_E.SelectedValue.ToString & txtJksyBD_Y.Text.PadLeft(2, "0"c) &
                    "年" & txtJksyBD_M.Text.PadLeft(2, "0"c) & "月" & txtJksyBD_D.Text.PadLeft(2, "0"c) & "日"
                ' The era-form text is checked against the pattern first, and only a valid date is
                ' passed to WarekiToSeireki for the stored value.
                If CheckWareki(tmp, "ggyy年MM月dd日") Then
                    jksyBirthDate = WarekiToSeireki(tmp, "ggyy年MM月dd日")
                Else
                    '障害者（生年月日）空チェックに引っかからず正しい日付でない場合、エラーメッセージ表示
                    Common.Message.Message.ShowMessage("E007", {"障害者（生年月日）"})
                    Exit Sub
                End If
            End If

            If Not String.IsNullOrWhiteSpace(txtJidoNameKana.Text) AndAlso Not IsHalfKana(txtJidoNameKana.Text) Then
                Common.Message.Message.ShowMessage("E005", {"障害児（フリガナ）", "半角カナ"})
                Exit Sub
            End If

            If Not String.IsNullOrWhiteSpace(txtJidoNameKanji.Text) AndAlso Not IsZenkaku(txtJidoNameKanji.Text) Then
                Common.Message.Message.ShowMessage("E005", {"障害児（氏名）", "全角"})
                Exit Sub
            End If

            ' Same rules for the child's birth date: all blank with era "0" stores an empty
            ' string, and anything else must pass CheckWareki.
            Dim jidoBirthDate As String
            If cmbJidoBD_E.SelectedValue.ToString = "0" AndAlso
                String.IsNullOrWhiteSpace(txtJidoBD_Y.Text) AndAlso
                String.IsNullOrWhiteSpace(txtJidoBD_M.Text) AndAlso
                String.IsNullOrWhiteSpace(txtJidoBD_D.Text) Then
                jidoBirthDate = String.Empty
            Else
                Dim tmp = cmbJidoBD_E.SelectedValue.ToString & txtJidoBD_Y.Text.PadLeft(2, "0"c) &
                    "年" & txtJidoBD_M.Text.PadLeft(2, "0"c) & "月" & txtJidoBD_D.Text.PadLeft(2, "0"c) & "日"
                If CheckWareki(tmp, "ggyy年MM月dd日") Then
                    jidoBirthDate = WarekiToSeireki(tmp, "ggyy年MM月dd日")
                Else
                    '障害児（生年月日）空チェックに引っかからず正しい日付でない場合、エラーメッセージ表示
                    Common.Message.Message.ShowMessage("E007", {"障害児（生年月日）"})
                    Exit Sub
                End If
            End If

            '***** オブジェクト作成 *****
            accdb = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")

            '***** データベースへの接続処理 *****
            accdb.Connect()

            ' Each contract row must name a decision service code that belongs to the selected
            ' city. This check runs before the confirmation prompt, so no transaction is open yet.
            For i As Integer = 0 To dgvKeiyakuList.Rows.Count - 1
                ' The cell is trimmed at the start and its first six characters are the code. The
                ' query also gets the first six characters of the converted contract end date. For
                ' "123456 ABC", the code is "123456".
                Dim DT_KetteiSrvName_E = accdb.GetDataSetForResource(gAsmName & ".TaniCnt", "SEL_KetteiSrvName",
                                                                 {gOfficeNo,
                                                                  cmbSyokisaiCityNo.SelectedValue.ToString,
                                                                  dgvKeiyakuList.Rows(i).Cells("KETTEI_SRV_CD").Value.ToString.TrimStart.Substring(0, 6),
                                                                  WarekiToSeireki(CStr(dgvKeiyakuList.Rows(i).Cells("KEIYAKU_END_YMD").Value), "ggyy年MM月dd日").Substring(0, 6)}).Tables(0)
                ' Exactly one row must come back, and its first column must equal the cell text
                ' from index 7 on, skipping the character at index 6. For "123456 ABC" that text
                ' is "ABC".
                If DT_KetteiSrvName_E.Rows.Count <> 1 OrElse
                    Not DT_KetteiSrvName_E.Rows(0)(0).ToString.Equals(dgvKeiyakuList.Rows(i).Cells("KETTEI_SRV_CD").Value.ToString.TrimStart.Substring(7)) Then
                    Common.Message.Message.ShowMessage("E002", {"契約支給量の決定サービスコードは証記載市町村番号に紐づく決定サービスコード"})
                    Exit Sub
                End If

            Next

            '***** DB変更チェック *****
            If Common.Message.Message.ShowMessage("Q001", {"受給者情報を登録"}) = DialogResult.Cancel Then Exit Sub

            '***** トランザクション開始 *****
            accdb.TransStart()
            ' From here until the commit, the Catch block rolls back any failed statement.
            RollBackFlg = True

            '現在情報の削除
            accdb.ExecuteSqlForResource(gAsmName & ".Jyukyusya", "DEL_JksyInfoKihon", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text})
            ' The recipient's current rows in all three tables are deleted and then written again
            ' from the screen. Rows removed from either grid therefore disappear from the database
            ' too.
            accdb.ExecuteSqlForResource(gAsmName & ".Jyukyusya", "DEL_JksyInfoRiyoFTN", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text})
            accdb.ExecuteSqlForResource(gAsmName & ".Jyukyusya", "DEL_JksyInfoKeiyaku", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text})
            '現在情報の追加
            accdb.ExecuteSqlForResource(gAsmName & ".Jyukyusya", "INS_JksyInfoKihon", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text,
                                                                                           txtJksyNameKana.Text, txtJksyNameKanji.Text, jksyBirthDate, cmbJksySex.SelectedValue.ToString,
                                                                                           txtJidoNameKana.Text, txtJidoNameKanji.Text, jidoBirthDate, cmbJidoSex.SelectedValue.ToString})
            ' One insert per grid row. The amount cell has " 円" and commas removed, so "1,200 円"
            ' is stored as "1200".
            For i As Integer = 0 To dgvRiyoFtnList.Rows.Count - 1
                accdb.ExecuteSqlForResource(gAsmName & ".Jyukyusya", "INS_JksyInfoRiyoFTN", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text,
                                                                                               dgvRiyoFtnList.Rows(i).Cells("RIYOFTN_MAXGAKU").Value.ToString.Replace(" 円", "").Replace(",", ""),
                                                                                               WarekiToSeireki(CStr(dgvRiyoFtnList.Rows(i).Cells("TEKIYO_STR_YMD").Value), "ggyy年MM月dd日"),
                                                                                               WarekiToSeireki(CStr(dgvRiyoFtnList.Rows(i).Cells("TEKIYO_END_YMD").Value), "ggyy年MM月dd日")})
            Next

            ' The service code is the first six characters of the trimmed cell. The quantity has "
            ' 時間／月" removed, so "20 時間／月" is stored as "20".
            For i As Integer = 0 To dgvKeiyakuList.Rows.Count - 1
                accdb.ExecuteSqlForResource(gAsmName & ".Jyukyusya", "INS_JksyInfoKeiyaku", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text,
                                                                                                  dgvKeiyakuList.Rows(i).Cells("KETTEI_SRV_CD").Value.ToString.TrimStart.Substring(0, 6),
                                                                                                  dgvKeiyakuList.Rows(i).Cells("KEIYAKU_SHIKYURYO").Value.ToString.Replace(" 時間／月", ""),
                                                                                                  WarekiToSeireki(CStr(dgvKeiyakuList.Rows(i).Cells("KEIYAKU_STR_YMD").Value), "ggyy年MM月dd日"),
                                                                                                  WarekiToSeireki(CStr(dgvKeiyakuList.Rows(i).Cells("KEIYAKU_END_YMD").Value), "ggyy年MM月dd日")})
            Next

            '***** コミット *****
            accdb.Commit()
            ' Cleared right after the commit so that an error in the message or InitAll does not
            ' try to roll back a transaction that is already committed.
            RollBackFlg = False

            '***** 登録処理終了メッセージ *****
            Common.Message.Message.ShowMessage("I001", {"受給者情報の登録"})

            '初期化処理
            InitAll(0)

        Catch ex As Exception

            '***** ロールバック *****
            If RollBackFlg Then accdb.Rollback()

            ' Logging and the E900 message follow any rollback, and the Finally block still closes
            ' the connection.
            Dim log As New Common.Log.LogTextFile("_CSCT")
            'エラーログ書き込み
            log.WriteLine(vbNewLine &
                   "エラー発生日時：" & Now.ToString & vbNewLine &
                   "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine &
                   "エラー内容：" & ex.ToString & vbNewLine)
            log.Close()
            log = Nothing

            '***** メッセージ表示 *****
            Common.Message.Message.ShowMessage("E900", Nothing)

        Finally

            '***** オブジェクト破棄 *****
            If Not IsNothing(accdb) Then
                ' Closes the connection on every path, including the early validation exits.
                If accdb.IsConnect Then accdb.DisConnect()
                accdb = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' 42.43.削除ボタンクリック
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントバッファ</param>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        ' Same connection and rollback-flag pattern as the register handler.
        Dim accdb As Common.DataBase.AccessAccdb = Nothing
        Dim RollBackFlg As Boolean

        Try

            'ボタン処理済の場合は抜ける
            If gBtnProcessing = True Then
                Exit Sub
            Else
                gBtnProcessing = True 'ボタン処理中にする
            End If

            '***** チェック処理 *****
            If cmbSyokisaiCityNo.SelectedIndex = -1 Then
                '未選択の場合、エラーメッセージ表示
                Common.Message.Message.ShowMessage("E002", {"証記載市町村番号"})
                ' Delete repeats register's city and number checks, but does not validate the
                ' other fields.
                Exit Sub
            End If

            If String.IsNullOrWhiteSpace(txtJksyNo.Text) Then
                '未入力の場合、エラーメッセージ表示
                Common.Message.Message.ShowMessage("E003", {"受給者証番号"})
                Exit Sub
            ElseIf Not IsLength(txtJksyNo.Text, 10) OrElse Not IsHalfAlphaNumber(txtJksyNo.Text) Then
                '桁数が10桁以外の場合、エラーメッセージ表示
                Common.Message.Message.ShowMessage("E005", {"受給者証番号", "半角英数字10桁"})
                Exit Sub
            End If


            '***** オブジェクト作成 *****
            accdb = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")

            '***** データベースへの接続処理 *****
            accdb.Connect()

            ' The other search filters are passed as empty strings, so any service-record row for
            ' this city and recipient number blocks the delete with E014.
            Dim dt = accdb.GetDataSetForResource(gAsmName & ".SrvTeikyoOutput", "SEL_SearchList", {gOfficeNo, "", "", cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text, "", ""}).Tables(0)
            If dt.Rows.Count <> 0 Then
                'サービス提供実績記録票情報が存在する場合は削除不可
                Common.Message.Message.ShowMessage("E014", {"受給者", "サービス提供実績記録票情報"})
                Exit Sub
            End If

            '***** DB存在チェック *****
            dt = accdb.GetDataSetForResource(gAsmName & ".Jyukyusya", "SEL_JksyInfoKihon", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text}).Tables(0)
            ' Nothing is deleted when the basic record is missing. E009 is shown instead of
            ' running three deletes that would match no rows.
            If dt.Rows.Count = 0 Then
                '対象の受給者情報が存在しない場合、エラーメッセージ表示
                Common.Message.Message.ShowMessage("E009", {"対象の受給者情報"})
                Exit Sub
            End If

            '***** DB変更チェック *****
            If Common.Message.Message.ShowMessage("Q001", {"受給者情報を削除"}) = DialogResult.Cancel Then Exit Sub

            '***** トランザクション開始 *****
            accdb.TransStart()
            ' Set right after TransStart so the Catch can roll back.
            RollBackFlg = True

            '***** 指定レコードの削除 *****
            accdb.ExecuteSqlForResource(gAsmName & ".Jyukyusya", "DEL_JksyInfoKihon", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text})
            ' Removes the same three tables that register rewrites, all keyed by office, city and
            ' recipient number.
            accdb.ExecuteSqlForResource(gAsmName & ".Jyukyusya", "DEL_JksyInfoRiyoFTN", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text})
            accdb.ExecuteSqlForResource(gAsmName & ".Jyukyusya", "DEL_JksyInfoKeiyaku", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text})

            '***** コミット *****
            accdb.Commit()
            ' Cleared after the commit, so later failures do not roll back. Unlike register, the
            ' form is cleared before the completion message appears.
            RollBackFlg = False

            '初期化処理
            InitAll(0)

            '***** 削除処理終了メッセージ *****
            Common.Message.Message.ShowMessage("I001", {"受給者情報の削除"})

        Catch ex As Exception

            '***** ロールバック *****
            If RollBackFlg Then accdb.Rollback()

            ' Same error log and E900 message as the other handlers, after any rollback.
            Dim log As New Common.Log.LogTextFile("_CSCT")
            'エラーログ書き込み
            log.WriteLine(vbNewLine &
                    "エラー発生日時：" & Now.ToString & vbNewLine &
                    "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine &
                    "エラー内容：" & ex.ToString & vbNewLine)
            log.Close()
            log = Nothing

            '***** メッセージ表示 *****
            Common.Message.Message.ShowMessage("E900", Nothing)

        Finally

            '***** オブジェクト破棄 *****
            If Not IsNothing(accdb) Then
                If accdb.IsConnect Then accdb.DisConnect()
                accdb = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' 51.閉じるボタンクリック
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントバッファ</param>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        ' The shared flag is set before closing, so further clicks that arrive while the form
        ' closes are ignored.
        Try

            'ボタン処理済の場合は抜ける
            If gBtnProcessing = True Then
                Exit Sub
            Else
                gBtnProcessing = True 'ボタン処理中にする
            End If

            '***** クローズ *****
            Me.Close()

        Catch ex As Exception

            Dim log As New Common.Log.LogTextFile("_CSCT")
            'エラーログ書き込み
            log.WriteLine(vbNewLine &
                  "エラー発生日時：" & Now.ToString & vbNewLine &
                  "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine &
                  "エラー内容：" & ex.ToString & vbNewLine)
            log.Close()
            log = Nothing

            '***** メッセージ表示 *****
            Common.Message.Message.ShowMessage("E900", Nothing)

        End Try

    End Sub

End Class
