' Drives the recipient screen: finding a recipient by city and insured number, loading their
' record into the form, and keeping the copayment-cap list (利用者負担) in the grid. The city combo's
' change handler and the number box's Leave handler both look the recipient up in CSCTDATA.accdb,
' then call InitAll(1) and SetJksyInfo. SetJksyInfo fills the fields and binds both grids,
' rewriting each row's dates as wareki text. The add and update handlers check each new period
' against that same wareki text. The Option Compare Text line makes the "=" string comparisons
' here text-based, including the city-number matching and the era "0" checks; String.Equals is not
' affected.
Option Compare Text

Imports ChiikiSeikyuCreateTool.Common.DataBase
Imports ChiikiSeikyuCreateTool.Common.PDF
Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.Log
Imports System.Reflection

Partial Public Class G050_Jyukyusya
    Inherits Form

    '20240222 ADD STR
    Private Sub cmbSyokisaiCityNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSyokisaiCityNo.SelectedIndexChanged

        Dim db As AccessAccdb = Nothing

        Try
            ' Each handler opens its own connection to the local Access file; the Finally block
            ' below closes it whatever path the code takes.
            db = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            db.Connect()

            ' The decision-service list depends on the office and the chosen city, so it is
            ' reloaded every time the city changes. SelectedIndex -1 leaves no service chosen.
            If Not cmbSyokisaiCityNo.SelectedIndex = -1 Then
                Dim dtSrvInfo As DataTable = db.GetDataSetForResource(gAsmName & ".TaniCnt", "SEL_KetteiSrvList", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString}).Tables(0)
                cmbKetteiSrvCd.DataSource = dtSrvInfo
                cmbKetteiSrvCd.DisplayMember = "TEXT_M"
                cmbKetteiSrvCd.ValueMember = "VALUE_M"
                cmbKetteiSrvCd.SelectedIndex = -1
            End If

            ' The recipient is loaded only once a city is chosen and the number passes the
            ' IsLength check with 10; an unknown number leaves the screen as it is.
            If Not cmbSyokisaiCityNo.SelectedIndex = -1 Then
                If IsLength(txtJksyNo.Text, 10) Then
                    Dim dtJksyInfo As DataTable = db.GetDataSetForResource(gAsmName & ".Jyukyusya", "SEL_JksyInfoKihon", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text}).Tables(0)
                    If dtJksyInfo.Rows.Count = 0 Then
                    Else
                        ' InitAll(1) keeps the city and number the user entered and clears
                        ' everything else before SetJksyInfo refills it.
                        InitAll(1)
                        SetJksyInfo(cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text)
                    End If
                End If
            End If

        Catch ex As Exception

            ' Errors are written to the "_CSCT" log with the time, the failing method name and the
            ' full exception, and then the generic E900 message is shown; they are not passed to
            ' the caller.
            Dim logger As LogTextFile = New LogTextFile("_CSCT")
            logger.WriteLine(ControlChars.NewLine _
                             & "エラー発生日時：" & Now.ToString & ControlChars.NewLine _
                             & "エラー発生関数：" & MethodBase.GetCurrentMethod.Name & ControlChars.NewLine _
                             & "エラー内容：" & ex.ToString & ControlChars.NewLine)
            logger.Close()
            logger = Nothing
            ShowMessage("E900", Nothing)

        Finally
            ' db stays Nothing when the code fails before the connection is created, so the check
            ' keeps the cleanup itself from throwing.
            If Not IsNothing(db) Then
                If db.IsConnect Then
                    db.DisConnect()
                End If

                db = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 被保険者番号_Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtJksyNo_Leave(sender As Object, e As EventArgs) Handles txtJksyNo.Leave

        Dim db As AccessAccdb = Nothing

        Try
            ' There are two cases. With a city chosen, the lookup works the same way as in the
            ' city handler. With no city chosen, the code first finds which cities hold this
            ' number for the office.
            If Not cmbSyokisaiCityNo.SelectedIndex = -1 AndAlso IsLength(txtJksyNo.Text, 10) Then
                '初期表示市町村と被保険者番号が入力されたとき
                db = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
                db.Connect()
                Dim dtJksyInfo As DataTable = db.GetDataSetForResource(gAsmName & ".Jyukyusya", "SEL_JksyInfoKihon",
                                                                        {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text}).Tables(0)
                If dtJksyInfo.Rows.Count = 0 Then
                Else
                    InitAll(1)
                    SetJksyInfo(cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text)
                End If
                '20230509 ADD STR
            ElseIf cmbSyokisaiCityNo.SelectedIndex = -1 AndAlso IsLength(txtJksyNo.Text, 10) Then
                '初期表示市町村は未入力で、被保険者番号が入力されたとき

                db = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
                ' This branch looks the number up across all cities so that the city combo can be
                ' filled in for the user.
                db.Connect()

                '該当する被保険者の初期表示市町村を取得する
                Dim dtJksyInfo As DataTable = db.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_Jksy_SyokisaiCityNo", {gOfficeNo, txtJksyNo.Text}).Tables(0)

                '2重登録されている可能性があるため、本当にdtJksyInfo.Rows.Count = 1なのかをちゃんと確認
                If dtJksyInfo.Rows.Count <= 0 Then
                    ' Exit Sub inside the Try still runs the Finally block, so the connection is
                    ' closed on each early return.
                    Exit Sub
                Else

                    '結果１件のかつ、pJksyNo = txtJksyNo.Textの場合
                    '同じ被保険者番号は処理を行わない
                    If pJksyNo.Equals(txtJksyNo.Text) Then
                        ' pJksyNo remembers the last number that this branch resolved. Leaving the
                        ' box again with the same number does nothing, so the search dialog is not
                        ' reopened. InitAll(0) resets it to empty.
                        Exit Sub
                    End If

                    '結果２件以上の場合、検索画面から初期表示市町村を選んでもらう
                    If dtJksyInfo.Rows.Count >= 2 Then

                        ' More than one matching row means the number is registered under several
                        ' cities. The search form is opened with this number, city "0" and
                        ' pAutoSearch set, so the user can pick one.
                        Dim frmG052 As G051_JyukyusyaSearch = Nothing

                        frmG052 = New G051_JyukyusyaSearch()
                        frmG052.pJksyNo = txtJksyNo.Text
                        frmG052.pSyokisaiCityNo = "0"
                        frmG052.pAutoSearch = True

                        frmG052.ShowDialog()

                        ' A blank city or number coming back from the dialog is taken as no
                        ' choice, and the screen is left unchanged.
                        If String.IsNullOrWhiteSpace(frmG052.pSyokisaiCityNo) OrElse String.IsNullOrWhiteSpace(frmG052.pJksyNo) Then
                            Exit Sub
                        Else
                            'cmbSyokisaiCityNoで再検索
                            pSyokisaiCityNo = frmG052.pSyokisaiCityNo
                            pJksyNo = frmG052.pJksyNo

                            ' Each combo item is read late-bound as a row, and column 1 is matched
                            ' against the chosen city. Setting SelectedIndex raises the city
                            ' change handler, which reloads the service list for that city and,
                            ' because the number already qualifies, also fills the screen.
                            For i As Integer = 0 To cmbSyokisaiCityNo.Items.Count - 1
                                If cmbSyokisaiCityNo.Items(i).Row.ItemArray(1).ToString = pSyokisaiCityNo Then
                                    cmbSyokisaiCityNo.SelectedIndex = i
                                    Exit For
                                End If
                            Next

                            ' SetJksyInfo is given the combo's SelectedValue. If no item matched
                            ' the city, that value stays empty and the lookup returns no row.
                            InitAll(1)
                            SetJksyInfo(cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text)
                        End If
                    Else
                        'アクセスファイルから該当の初期表示市町を取得するコンボボックスで市町村を選択する
                        pSyokisaiCityNo = dtJksyInfo.Rows(0)("SYOKISAI_CITY_NO")
                        ' With exactly one match, the city comes straight from the query row, with
                        ' no dialog.
                        pJksyNo = txtJksyNo.Text

                        For i As Integer = 0 To cmbSyokisaiCityNo.Items.Count - 1
                            If cmbSyokisaiCityNo.Items(i).Row.ItemArray(1).ToString = pSyokisaiCityNo Then
                                cmbSyokisaiCityNo.SelectedIndex = i
                                Exit For
                            End If
                        Next

                        InitAll(1)
                        SetJksyInfo(cmbSyokisaiCityNo.SelectedValue.ToString, txtJksyNo.Text)
                    End If
                End If
                '20230509 ADD END

            End If

        Catch ex As Exception

            ' The logging and E900 message are the same as in the city handler.
            Dim logger As LogTextFile = New LogTextFile("_CSCT")
            logger.WriteLine(ControlChars.NewLine _
                             & "エラー発生日時：" & Now.ToString & ControlChars.NewLine _
                             & "エラー発生関数：" & MethodBase.GetCurrentMethod.Name & ControlChars.NewLine _
                             & "エラー内容：" & ex.ToString & ControlChars.NewLine)
            logger.Close()
            logger = Nothing
            ShowMessage("E900", Nothing)

        Finally
            If Not IsNothing(db) Then
                If db.IsConnect Then
                    db.DisConnect()
                End If

                db = Nothing
            End If
        End Try

    End Sub
    '20240222 ADD END

    ''' <summary>
    ''' 画面初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitAll(Optional InitScope As Integer = 0)

        Try
            ' Scope 0 is a full reset that also clears the city, the number and the remembered
            ' pJksyNo. The callers in this file pass 1, which keeps what the user typed.
            If InitScope = 0 Then
                ' 初期表示市町村
                cmbSyokisaiCityNo.SelectedIndex = -1
                ' Mono では選択中の行から -1 にすると先頭行が選ばれるため、もう一度 -1 にする（Windows では変化なし）
                cmbSyokisaiCityNo.SelectedIndex = -1
                ' 被保険者番号
                txtJksyNo.Text = String.Empty
                ' Clearing pJksyNo means the next Leave with any 10-character number runs the city
                ' lookup again.
                pJksyNo = String.Empty
            End If
            ' 受給者氏名（カナ）
            txtJksyNameKana.Text = String.Empty
            ' 受給者氏名（漢字）
            txtJksyNameKanji.Text = String.Empty
            ' 受給者生年月日（和暦）
            cmbJksyBD_E.SelectedIndex = 0
            ' The era combos go back to index 0, and the year, month and day boxes are emptied.
            txtJksyBD_Y.Text = String.Empty
            txtJksyBD_M.Text = String.Empty
            txtJksyBD_D.Text = String.Empty
            ' 受給者　性別（コード）
            cmbJksySex.SelectedIndex = 0
            ' 主たる介護者（機関の場合は代表者氏名）氏名（カナ）
            txtJidoNameKana.Text = String.Empty
            ' 主たる介護者（機関の場合は代表者氏名）氏名（漢字）
            txtJidoNameKanji.Text = String.Empty
            ' 主たる介護者（機関の場合は代表者氏名）生年月日（和暦）
            cmbJidoBD_E.SelectedIndex = 0
            txtJidoBD_Y.Text = String.Empty
            txtJidoBD_M.Text = String.Empty
            txtJidoBD_D.Text = String.Empty
            ' 主たる介護者（機関の場合は代表者氏名）性別（コード）
            cmbJidoSex.SelectedIndex = 0
            ' 利用者負担（その他1）（月額上限）
            If dgvRiyoFtnList.Rows.Count > 0 Then
                ' A bound grid is emptied by clearing its DataTable, which keeps the columns for
                ' the next bind. An unbound grid has its rows removed directly.
                If dgvRiyoFtnList.DataSource Is Nothing Then
                    dgvRiyoFtnList.Rows.Clear()
                Else
                    CType(dgvRiyoFtnList.DataSource, DataTable).Clear()
                End If
            End If
            ' InitRiyoFtn and InitKeiyaku reset the entry areas under each grid. The same
            ' copayment reset follows a successful add or update.
            InitRiyoFtn()
            ' 契約内容（決定サービス名称）
            If dgvKeiyakuList.Rows.Count > 0 Then
                If dgvKeiyakuList.DataSource Is Nothing Then
                    dgvKeiyakuList.Rows.Clear()
                Else
                    CType(dgvKeiyakuList.DataSource, DataTable).Clear()
                End If
            End If
            InitKeiyaku()

        Catch ex As Exception
            ' Errors are passed back to the calling handler, which logs them and shows E900.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 被保険者データ存在時処理
    ''' </summary>
    ''' <param name="SyokisaiCityNo">市町村番号</param>
    ''' <param name="JksyNo">被保険者番号</param>
    ''' <remarks></remarks>
    Private Sub SetJksyInfo(SyokisaiCityNo As String, JksyNo As String)

        Dim db As AccessAccdb = Nothing
        ' The same office, city and number key is used for all three queries: the basic record,
        ' the copayment list and the contract list.
        Dim jyuKey() As String = {gOfficeNo,
                                  SyokisaiCityNo,
                                  JksyNo}

        Try
            db = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")

            db.Connect()

            ' Row 0 is read with no count check, so callers must already have seen at least one
            ' row for this key, as both lookup handlers do.
            Dim dtJksyInfo As DataTable = db.GetDataSetForResource(gAsmName & ".Jyukyusya", "SEL_JksyInfoKihon",
                                                                    jyuKey).Tables(0)

            ' 初期表示市町村
            cmbSyokisaiCityNo.SelectedValue = dtJksyInfo.Rows(0).Item("SYOKISAI_CITY_NO").ToString

            ' 被保険者番号
            txtJksyNo.Text = dtJksyInfo.Rows(0).Item("JKSY_NO").ToString

            ' 受給者氏名（カナ）
            txtJksyNameKana.Text = dtJksyInfo.Rows(0).Item("JKSY_NAME_KANA").ToString

            ' 受給者氏名（漢字）
            txtJksyNameKanji.Text = dtJksyInfo.Rows(0).Item("JKSY_NAME_KANJI").ToString

            ' 受給者性別
            cmbJksySex.SelectedValue = dtJksyInfo.Rows(0).Item("JKSY_SEX").ToString

            ' 介護者氏名（カナ）
            txtJidoNameKana.Text = dtJksyInfo.Rows(0).Item("JIDO_NAME_KANA").ToString

            ' 介護者氏名（漢字）
            txtJidoNameKanji.Text = dtJksyInfo.Rows(0).Item("JIDO_NAME_KANJI").ToString

            ' 介護者性別
            cmbJidoSex.SelectedValue = dtJksyInfo.Rows(0).Item("JIDO_SEX").ToString

            ' 受給者誕生日
            If Not String.IsNullOrWhiteSpace(dtJksyInfo.Rows(0).Item("JKSY_BIRTHDAY").ToString) Then
                ' Birthdays are stored as yyyyMMdd. The wareki text that comes back is split by
                ' fixed position, which assumes the layout ggyy年MM月dd日.
                Dim jksyWareki As String = SeirekiToWareki(dtJksyInfo.Rows(0).Item("JKSY_BIRTHDAY").ToString, "yyyyMMdd")

                ' Positions 0–1 are the era code matched to the combo value, 2–3 the year, 5–6 the
                ' month and 8–9 the day. TrimStart turns "05" into "5", the same form the user
                ' types.
                cmbJksyBD_E.SelectedValue = jksyWareki.Substring(0, 2)
                txtJksyBD_Y.Text = jksyWareki.Substring(2, 2).TrimStart("0"c)
                txtJksyBD_M.Text = jksyWareki.Substring(5, 2).TrimStart("0"c)
                txtJksyBD_D.Text = jksyWareki.Substring(8, 2).TrimStart("0"c)
            End If

            ' 介護者誕生日
            If Not String.IsNullOrWhiteSpace(dtJksyInfo.Rows(0).Item("JIDO_BIRTHDAY").ToString) Then
                Dim jidoWareki As String = SeirekiToWareki(dtJksyInfo.Rows(0).Item("JIDO_BIRTHDAY").ToString, "yyyyMMdd")

                cmbJidoBD_E.SelectedValue = jidoWareki.Substring(0, 2)
                txtJidoBD_Y.Text = jidoWareki.Substring(2, 2).TrimStart("0"c)
                txtJidoBD_M.Text = jidoWareki.Substring(5, 2).TrimStart("0"c)
                txtJidoBD_D.Text = jidoWareki.Substring(8, 2).TrimStart("0"c)
            End If

            ' 利用者負担（その他1）（月額上限）
            RemoveHandler dgvRiyoFtnList.RowEnter, AddressOf dgvRiyoFtnList_RowEnter    '2024/02/27
            ' The RowEnter handler is detached while the grid is rebound and its cells rewritten,
            ' so binding and cell edits do not run it. It is reattached at the end, so it is
            ' attached exactly once afterwards.
            Dim dtKaigoInfoRiyoFtn As DataTable = db.GetDataSetForResource(gAsmName & ".Jyukyusya", "SEL_JksyInfoRiyoFTN",
                                                                            jyuKey).Tables(0)

            ' Binding replaces whatever InitAll cleared; from here on, additions go into this
            ' DataTable.
            dgvRiyoFtnList.DataSource = dtKaigoInfoRiyoFtn
            dgvRiyoFtnList.ClearSelection()

            ' Each row is numbered from 1 and its stored values are turned into display text.
            For i As Integer = 0 To dgvRiyoFtnList.Rows.Count - 1
                dgvRiyoFtnList.Rows(i).Cells("RIYOFTN_NO").Value = i + 1
                ' The stored amount is parsed as an Integer and shown with thousands separators;
                ' for example 9300 becomes "9,300 円". The add and update handlers write the amount
                ' in this same "… 円" form.
                dgvRiyoFtnList.Rows(i).Cells("RIYOFTN_MAXGAKU").Value = Integer.Parse(dgvRiyoFtnList.Rows(i).Cells("RIYOFTN_MAXGAKU").Value.ToString).ToString("#,##0 円")
                ' Dates become wareki text here because the overlap checks in the add and update
                ' handlers read these cells back with the ggyy年MM月dd日 format.
                dgvRiyoFtnList.Rows(i).Cells("TEKIYO_STR_YMD").Value = SeirekiToWareki(dgvRiyoFtnList.Rows(i).Cells("TEKIYO_STR_YMD").Value.ToString, "yyyyMMdd")
                dgvRiyoFtnList.Rows(i).Cells("TEKIYO_END_YMD").Value = SeirekiToWareki(dgvRiyoFtnList.Rows(i).Cells("TEKIYO_END_YMD").Value.ToString, "yyyyMMdd")
            Next
            ' With no current cell and no selection, the update button does nothing until the user
            ' picks a row.
            dgvRiyoFtnList.CurrentCell = Nothing
            ' The handler is attached again only after every cell has been rewritten.
            AddHandler dgvRiyoFtnList.RowEnter, AddressOf dgvRiyoFtnList_RowEnter    '2024/02/27

            ' 契約内容（決定サービス名称）
            RemoveHandler dgvKeiyakuList.RowEnter, AddressOf dgvKeiyakuList_RowEnter    '2024/02/27
            Dim dtKaigoInfoMain As DataTable = db.GetDataSetForResource(gAsmName & ".Jyukyusya", "SEL_JksyInfoKeiyaku",
                                                                       jyuKey).Tables(0)

            ' The contract grid is bound and reformatted in the same way as the copayment grid,
            ' with its own RowEnter handler detached during the work.
            dgvKeiyakuList.DataSource = dtKaigoInfoMain
            dgvKeiyakuList.ClearSelection()

            For i As Integer = 0 To dgvKeiyakuList.Rows.Count - 1
                dgvKeiyakuList.Rows(i).Cells("KEIYAKU_NO").Value = i + 1
                dgvKeiyakuList.Rows(i).Cells("KETTEI_SRV_CD").Value = dgvKeiyakuList.Rows(i).Cells("KETTEI_SRV_CD").Value.ToString
                ' The monthly hours amount gets the " 時間／月" unit added for display only.
                dgvKeiyakuList.Rows(i).Cells("KEIYAKU_SHIKYURYO").Value = dgvKeiyakuList.Rows(i).Cells("KEIYAKU_SHIKYURYO").Value.ToString & " 時間／月"
                dgvKeiyakuList.Rows(i).Cells("KEIYAKU_STR_YMD").Value = SeirekiToWareki(dgvKeiyakuList.Rows(i).Cells("KEIYAKU_STR_YMD").Value.ToString, "yyyyMMdd")
                dgvKeiyakuList.Rows(i).Cells("KEIYAKU_END_YMD").Value = SeirekiToWareki(dgvKeiyakuList.Rows(i).Cells("KEIYAKU_END_YMD").Value.ToString, "yyyyMMdd")

            Next
            ' Clearing the current cell and the selection again leaves no contract row highlighted
            ' after the load.
            dgvKeiyakuList.CurrentCell = Nothing
            dgvKeiyakuList.ClearSelection()
            AddHandler dgvKeiyakuList.RowEnter, AddressOf dgvKeiyakuList_RowEnter  '2024/02/27

        Catch ex As Exception
            Throw ex
        Finally
            If Not IsNothing(db) Then
                If db.IsConnect Then
                    db.DisConnect()
                End If

                db = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Enter acts like Tab on the number box, so pressing it also fires Leave and the lookup.
    ''' Shift+Enter moves focus backwards.
    ''' </summary>
    Private Sub txtJksyNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtJksyNo.KeyDown

        If e.KeyCode = Keys.Enter Then
            ProcessTabKey(Not ((e.Modifiers And Keys.Shift) = Keys.Shift))
        End If

    End Sub

    ''' <summary>
    ''' 利用者負担（その他1）_クリアボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRiyoFtnClear_Click(sender As Object, e As EventArgs) Handles btnRiyoFtnClear.Click

        Try
            ' gBtnProcessing is a shared flag: when it is already set, button handlers return at
            ' once without acting.
            If gBtnProcessing Then
                Exit Sub
            End If
            gBtnProcessing = True

            ' Only the copayment entry fields are reset; rows already in the grid are kept.
            InitRiyoFtn()

        Catch ex As Exception

            Dim logger As LogTextFile = New LogTextFile("_CSCT")
            logger.WriteLine(ControlChars.NewLine _
                             & "エラー発生日時：" & Now.ToString & ControlChars.NewLine _
                             & "エラー発生関数：" & MethodBase.GetCurrentMethod.Name & ControlChars.NewLine _
                             & "エラー内容：" & ex.ToString & ControlChars.NewLine)
            logger.Close()
            logger = Nothing
            ShowMessage("E900", Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' 利用者負担（その他1）_追加ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRiyoFtnAdd_Click(sender As Object, e As EventArgs) Handles btnRiyoFtnAdd.Click

        Try
            ' Same shared flag check as the clear button; the flag is set before any validation
            ' runs.
            If gBtnProcessing Then
                Exit Sub
            End If
            gBtnProcessing = True

            '入力チェック
            '利用者負担上限月額
            If String.IsNullOrWhiteSpace(txtRiyoFtnMaxGaku.Text) Then
                ' Checks run in a fixed order, and the first failure shows its message and stops:
                ' required fields (E003), digits (E005), real dates (E007), start not after end
                ' (E012), then overlap with other rows (E008).
                ShowMessage("E003", "利用者負担上限月額")
                Exit Sub
            End If
            '適用期間（開始）
            If cmbRiyoFtnStr_E.SelectedValue.ToString = "0" OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnStr_Y.Text) OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnStr_M.Text) OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnStr_D.Text) Then
                ' An era value of "0" counts as not chosen, just like an empty year, month or day.
                ShowMessage("E003", "適用期間（開始）")
                Exit Sub
            End If
            '適用期間（終了）
            If cmbRiyoFtnEnd_E.SelectedValue.ToString = "0" OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnEnd_Y.Text) OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnEnd_M.Text) OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnEnd_D.Text) Then
                ShowMessage("E003", "適用期間（終了）")
                Exit Sub
            End If


            '利用者負担上限月額
            Dim sRiyoFtnMaxGaku = txtRiyoFtnMaxGaku.Text
            ' Commas are removed only for the digit check; the amount is stored as typed, so
            ' "9,300" is shown as "9,300 円".
            If Not IsHalfNumber(sRiyoFtnMaxGaku.Replace(",", "")) Then
                ShowMessage("E005", "利用者負担上限月額", "半角数字")
                Exit Sub
            End If
            '適用期間（開始）
            Dim sStrWareki As String = cmbRiyoFtnStr_E.SelectedValue.ToString &
                                        txtRiyoFtnStr_Y.Text.PadLeft(2, "0"c) & "年" &
                                        txtRiyoFtnStr_M.Text.PadLeft(2, "0"c) & "月" &
                                        txtRiyoFtnStr_D.Text.PadLeft(2, "0"c) & "日"
            ' Each part is padded to two digits to fit ggyy年MM月dd日; for example year 5, month 4,
            ' day 1 becomes the era followed by "05年04月01日".
            If Not CheckWareki(sStrWareki, "ggyy年MM月dd日") Then
                ShowMessage("E007", "適用期間（開始）")
                Exit Sub
            End If
            '適用期間（終了）
            Dim sEndWareki As String = cmbRiyoFtnEnd_E.SelectedValue.ToString &
                                        txtRiyoFtnEnd_Y.Text.PadLeft(2, "0"c) & "年" &
                                        txtRiyoFtnEnd_M.Text.PadLeft(2, "0"c) & "月" &
                                        txtRiyoFtnEnd_D.Text.PadLeft(2, "0"c) & "日"

            If Not CheckWareki(sEndWareki, "ggyy年MM月dd日") Then
                ShowMessage("E007", "適用期間（終了）")
                Exit Sub
            End If

            '適用期間の関係性チェック
            If WarekiToSeireki(sStrWareki, "ggyy年MM月dd日") > WarekiToSeireki(sEndWareki, "ggyy年MM月dd日") Then
                ' Start and end are compared after conversion, so a period may begin and end on
                ' the same day.
                ShowMessage("E012", "適用期間（開始）と適用期間（終了）の関係")
                Exit Sub
            End If

            '登録されている日付と重複しないかチェック
            If dgvRiyoFtnList.Rows.Count > 0 Then
                ' The test is inclusive on both ends. For example, an existing period 04/01–06/30
                ' and a new one 06/30–07/31 share 06/30 and are rejected.
                For i As Integer = 0 To dgvRiyoFtnList.Rows.Count - 1
                    'その他のチェック
                    '同じ期間があった場合、E008とする
                    If WarekiToSeireki(dgvRiyoFtnList.Rows(i).Cells("TEKIYO_STR_YMD").Value.ToString, "ggyy年MM月dd日") <= WarekiToSeireki(sEndWareki, "ggyy年MM月dd日") AndAlso
                       WarekiToSeireki(sStrWareki, "ggyy年MM月dd日") <= WarekiToSeireki(dgvRiyoFtnList.Rows(i).Cells("TEKIYO_END_YMD").Value.ToString, "ggyy年MM月dd日") Then
                        ' One clash is enough to reject the new period, and no row is added.
                        ShowMessage("E008", "すでに追加されている適用期間")
                        Exit Sub
                    End If
                Next
            End If

            ' A grid that was never bound gets an unbound row. A grid bound by SetJksyInfo gets a
            ' new row in its DataTable, reached late-bound through DataSource.
            If dgvRiyoFtnList.DataSource Is Nothing Then
                dgvRiyoFtnList.Rows.Add()
            Else
                dgvRiyoFtnList.DataSource.Rows.Add()
            End If

            ' The new row is taken to be the last grid row; its cells get the same display formats
            ' that SetJksyInfo produces.
            Dim rowCnt As Integer = dgvRiyoFtnList.Rows.Count - 1
            '   利用者負担（その他1）（月額上限）
            dgvRiyoFtnList.Rows(rowCnt).Cells("RIYOFTN_MAXGAKU").Value = sRiyoFtnMaxGaku & " 円"
            ' 適用期間（開始）
            dgvRiyoFtnList.Rows(rowCnt).Cells("TEKIYO_STR_YMD").Value = sStrWareki
            ' 適用期間（終了）
            dgvRiyoFtnList.Rows(rowCnt).Cells("TEKIYO_END_YMD").Value = sEndWareki


            ' Every row is renumbered from 1 so that the numbers stay consecutive.
            For i As Integer = 0 To dgvRiyoFtnList.Rows.Count - 1
                dgvRiyoFtnList.Rows(i).Cells("RIYOFTN_NO").Value = (i + 1).ToString
            Next

            ' The entry fields are cleared only after the row has been written.
            InitRiyoFtn()

            ' With no row selected, the next update needs a fresh choice.
            dgvRiyoFtnList.ClearSelection()

        Catch ex As Exception

            Dim logger As LogTextFile = New LogTextFile("_CSCT")
            logger.WriteLine(ControlChars.NewLine _
                             & "エラー発生日時：" & Now.ToString & ControlChars.NewLine _
                             & "エラー発生関数：" & MethodBase.GetCurrentMethod.Name & ControlChars.NewLine _
                             & "エラー内容：" & ex.ToString & ControlChars.NewLine)
            logger.Close()
            logger = Nothing
            ShowMessage("E900", Nothing)

        End Try


    End Sub

    ''' <summary>
    ''' 利用者負担（その他1）_更新ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRiyoFtnUpd_Click(sender As Object, e As EventArgs) Handles btnRiyoFtnUpd.Click

        Try
            ' Without a selected row there is nothing to update, and the shared flag is left
            ' unchanged.
            If dgvRiyoFtnList.SelectedRows.Count <= 0 Then
                Exit Sub
            End If
            ' The rest of the validation repeats the add handler's rules and order.
            If gBtnProcessing Then
                Exit Sub
            End If
            gBtnProcessing = True

            '入力チェック
            '利用者負担上限月額
            If String.IsNullOrWhiteSpace(txtRiyoFtnMaxGaku.Text) Then
                ShowMessage("E003", "利用者負担上限月額")
                Exit Sub
            End If
            '適用期間（開始）
            If cmbRiyoFtnStr_E.SelectedValue.ToString = "0" OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnStr_Y.Text) OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnStr_M.Text) OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnStr_D.Text) Then
                ShowMessage("E003", "適用期間（開始）")
                Exit Sub
            End If
            '適用期間（終了）
            If cmbRiyoFtnEnd_E.SelectedValue.ToString = "0" OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnEnd_Y.Text) OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnEnd_M.Text) OrElse
                String.IsNullOrWhiteSpace(txtRiyoFtnEnd_D.Text) Then
                ShowMessage("E003", "適用期間（終了）")
                Exit Sub
            End If


            '利用者負担上限月額
            Dim sRiyoFtnMaxGaku = txtRiyoFtnMaxGaku.Text
            If Not IsHalfNumber(sRiyoFtnMaxGaku.Replace(",", "")) Then
                ShowMessage("E005", "利用者負担上限月額", "半角数字")
                Exit Sub
            End If
            '適用期間（開始）
            Dim sStrWareki As String = cmbRiyoFtnStr_E.SelectedValue.ToString &
                                        txtRiyoFtnStr_Y.Text.PadLeft(2, "0"c) & "年" &
                                        txtRiyoFtnStr_M.Text.PadLeft(2, "0"c) & "月" &
                                        txtRiyoFtnStr_D.Text.PadLeft(2, "0"c) & "日"
            If Not CheckWareki(sStrWareki, "ggyy年MM月dd日") Then
                ShowMessage("E007", "適用期間（開始）")
                Exit Sub
            End If
            '適用期間（終了）
            Dim sEndWareki As String = cmbRiyoFtnEnd_E.SelectedValue.ToString &
                                        txtRiyoFtnEnd_Y.Text.PadLeft(2, "0"c) & "年" &
                                        txtRiyoFtnEnd_M.Text.PadLeft(2, "0"c) & "月" &
                                        txtRiyoFtnEnd_D.Text.PadLeft(2, "0"c) & "日"
            If Not CheckWareki(sEndWareki, "ggyy年MM月dd日") Then
                ShowMessage("E007", "適用期間（終了）")
                Exit Sub
            End If

            '適用期間の関係性チェック
            If WarekiToSeireki(sStrWareki, "ggyy年MM月dd日") > WarekiToSeireki(sEndWareki, "ggyy年MM月dd日") Then
                ShowMessage("E012", "適用期間（開始）と適用期間（終了）の関係")
                Exit Sub
            End If

            '登録されている日付と重複しないかチェック
            If dgvRiyoFtnList.Rows.Count > 0 Then
                For i As Integer = 0 To dgvRiyoFtnList.Rows.Count - 1
                    'その他のチェック
                    '選択中の行以外に同じ期間があった場合、E008とする
                    If Not dgvRiyoFtnList.Rows(i).Selected AndAlso
                    WarekiToSeireki(dgvRiyoFtnList.Rows(i).Cells("TEKIYO_STR_YMD").Value.ToString, "ggyy年MM月dd日") <= WarekiToSeireki(sEndWareki, "ggyy年MM月dd日") AndAlso
                       WarekiToSeireki(sStrWareki, "ggyy年MM月dd日") <= WarekiToSeireki(dgvRiyoFtnList.Rows(i).Cells("TEKIYO_END_YMD").Value.ToString, "ggyy年MM月dd日") Then
                        ' Selected rows are left out of the overlap test, so the row being edited
                        ' does not clash with its own old period.
                        ShowMessage("E008", "すでに追加されている適用期間")
                        Exit Sub
                    End If
                Next
            End If

            ' The row written is the current cell's row, which is taken to be the selected row
            ' that the check above skipped.
            Dim rowCnt As Integer = dgvRiyoFtnList.CurrentCell.RowIndex
            '   利用者負担（その他1）（月額上限）
            dgvRiyoFtnList.Rows(rowCnt).Cells("RIYOFTN_MAXGAKU").Value = sRiyoFtnMaxGaku & " 円"
            ' 適用期間（開始）
            dgvRiyoFtnList.Rows(rowCnt).Cells("TEKIYO_STR_YMD").Value = sStrWareki
            ' 適用期間（終了）
            dgvRiyoFtnList.Rows(rowCnt).Cells("TEKIYO_END_YMD").Value = sEndWareki


            ' Renumbering keeps the display the same as after an add, even though the row count
            ' has not changed.
            For i As Integer = 0 To dgvRiyoFtnList.Rows.Count - 1
                dgvRiyoFtnList.Rows(i).Cells("RIYOFTN_NO").Value = (i + 1).ToString
            Next

            ' The entry fields are cleared, and the selection is cleared next, so a second update
            ' needs the user to pick a row again.
            InitRiyoFtn()

            dgvRiyoFtnList.ClearSelection()

        Catch ex As Exception

            Dim logger As LogTextFile = New LogTextFile("_CSCT")
            logger.WriteLine(ControlChars.NewLine _
                             & "エラー発生日時：" & Now.ToString & ControlChars.NewLine _
                             & "エラー発生関数：" & MethodBase.GetCurrentMethod.Name & ControlChars.NewLine _
                             & "エラー内容：" & ex.ToString & ControlChars.NewLine)
            logger.Close()
            logger = Nothing
            ShowMessage("E900", Nothing)

        End Try

    End Sub

End Class
