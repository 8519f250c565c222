' Sets up the screen for entering the service records of one recipient for one month, and keeps it
' in step with the three key values: municipality, recipient number and year-month. On load it
' reads the office from the local Access database and prepares the form. When the owner is
' G080_SrvTeikyoOutput, it fills the detail grid with the saved records and locks the header key
' controls; otherwise it only takes the month from the header. The Validating handlers of the era,
' year, month and recipient fields update the shared key properties and gCityNo. Each accepted key
' change runs the same order: ClearNotKeyValue, CheckTaniMstUmu, SetSrvJksyInfo,
' SwitchMaisaiColumns, SetInputOK, then a first row if the grid is empty. Option Compare Text
' makes every "=" string test in this file case-insensitive, while .Equals calls stay ordinal.
Option Compare Text

Imports ChiikiSeikyuCreateTool.Common.DataBase
Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.Log

Partial Public Class G071_SrvTeikyoInput01
    Inherits System.Windows.Forms.Form

    '=========================================================================================
    '　変数定義
    '=========================================================================================
    '-----------------------------------------------------------------------------------------
    '　フォームからの値を受け取る変数
    '-----------------------------------------------------------------------------------------
    'タイトル領域指定変数
    Public Property pSyokisaiCityNo As String
    ''' <summary>
    ''' Recipient number of the current key. An empty value means no recipient is chosen yet, and
    ''' the month handlers then only store the month without refreshing anything.
    ''' </summary>
    Public Property pJksyNo As String
    ''' <summary>
    ''' Year-month of the current key as four year digits followed by two month digits, because Load
    ''' splits it with Substring(0, 4) and Substring(4, 2). The handlers compare it with
    ''' WarekiToSeireki output to tell whether the month really changed.
    ''' </summary>
    Public Property pSrvTeikyoYM As String

    '-----------------------------------------------------------------------------------------
    '　フォームモジュール内で使用する変数
    '-----------------------------------------------------------------------------------------
    '編集中のデータグリッドビューのインスタンスを保持する変数
    Private WithEvents dgvEditorControl As System.Windows.Forms.Control

    '=========================================================================================
    '　フォームイベント処理
    '=========================================================================================
    Private Sub G071_SrvTeikyoInput01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Application.Idle fires each time the message loop empties, so Application_Idle runs
        ' repeatedly for as long as this handler stays attached.
        AddHandler Application.Idle, AddressOf Application_Idle
        ' Declared outside the Try so the Finally block can close whatever connection was opened,
        ' even after an exception.
        Dim cDB As AccessAccdb = Nothing
        ' Lets the form see key presses before the focused control does, which the function-key
        ' handling of this screen depends on.
        Me.KeyPreview = True

        Try
            '================================================
            'ＤＢオープン
            '================================================
            cDB = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            ' The office query below and the record query share this one connection, and the
            ' Finally block closes it.
            cDB.Connect()

            ' Reads the office row for gOfficeNo. If the query returns no rows, Rows(0) throws and
            ' the Catch logs it. The same dt is read again later for the SERVICE01 restriction
            ' flag.
            Dim dt As DataTable = cDB.GetDataSetForResource(gAsmName & ".Office", "SEL_OfficeInfo", gOfficeNo).Tables(0)
            ' Only the first row is used, so a duplicate office row would be ignored.
            lblSrvOfficeName.Text = dt.Rows(0).Item("OFFICE_NAME_KANJI").ToString

            '================================================
            'フォームの初期化
            '================================================
            '前処理関数
            '複数の箇所から呼ばれる処理はここで一括処理
            'ボタンのイメージの設定
            'DatagridViewのセットアップ
            'コンボボックスなどのアイテムセット
            'Tagプロパティの設定
            SetFormInit()


            'サービス（実績入力）画面から表示された場合、自動的に該当情報を表示する。
            If TypeOf Owner Is G080_SrvTeikyoOutput Then
                '本体市町村コード取得
                gCityNo = GetCityNo(pSyokisaiCityNo)
                'ヘッダー部事業所、対象者情報を呼び出し元画面から取得
                SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)

                ' Loads the saved records for office, municipality, recipient and month, with the
                ' fixed last argument "01". The BIKO field of each row is expanded below. For
                ' example, element 1 "0130" becomes "01:30" for the actual time, and element 2
                ' "0150" becomes "01.50", which Double.Parse turns into "1.5" for the billable
                ' hours.
                Dim dtMeisai = cDB.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_SrvTeikyoJissekiRec", gOfficeNo, pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM, "01").Tables(0)
                '行数分だけ行を追加します。
                For rowCnt As Integer = 0 To dtMeisai.Rows.Count - 1
                    ' One row is added per record through the row-add button logic. The fill loop
                    ' then writes to dgvMeisai.Rows(rowIdx), so it relies on these new rows being
                    ' indexed from 0.
                    btnRowAdd_Click(sender, e)
                Next

                '明細DataGridViewに配置する。
                For rowIdx As Integer = 0 To dtMeisai.Rows.Count - 1
                    '行項目数分だけ項目をセットする	
                    '通番
                    dgvMeisai.Rows(rowIdx).Cells("SRVMEISAINO").Value = dtMeisai.Rows(rowIdx).Item("ROW_NO").ToString
                    '日
                    dgvMeisai.Rows(rowIdx).Cells("DAY").Value = dtMeisai.Rows(rowIdx).Item("DAY").ToString
                    '開始時刻
                    dgvMeisai.Rows(rowIdx).Cells("SRV_STA_TIME").Value = dtMeisai.Rows(rowIdx).Item("SRV_STR_TIME").ToString
                    '終了時刻
                    dgvMeisai.Rows(rowIdx).Cells("SRV_END_TIME").Value = dtMeisai.Rows(rowIdx).Item("SRV_END_TIME").ToString
                    '翌日フラグ
                    dgvMeisai.Rows(rowIdx).Cells("NEXT_DAY").Value = dtMeisai.Rows(rowIdx).Item("NEXTDAY_FLG").ToString = "1"
                    '外出先/内容
                    dgvMeisai.Rows(rowIdx).Cells("GO_OUT").Value = dtMeisai.Rows(rowIdx).Item("SRV_NAIYO").ToString
                    'サービス提供者
                    dgvMeisai.Rows(rowIdx).Cells("SRVTEIKYO_NAME").Value = dtMeisai.Rows(rowIdx).Item("SRV_TEIKYO_NAME").ToString
                    '曜日
                    Dim dtm As New DateTime(pSrvTeikyoYM.Substring(0, 4), pSrvTeikyoYM.Substring(4, 2), dtMeisai.Rows(rowIdx).Item("DAY").ToString.PadLeft(2, "0"c))
                    ' The date is built from the key month and the DAY column, with strings
                    ' converted to Integer implicitly. For example, "202404" with DAY "5" gives
                    ' 2024-04-05, a Friday, shown in the current culture's short day name. A DAY
                    ' that does not exist in that month throws, and the Catch handles it.
                    dgvMeisai.Rows(rowIdx).Cells("WEEK").Value = dtm.ToString("ddd")
                    '契約内容がある場合、項目分割し、サービス内容コンボボックス、実際提供時間、算定対象時間、算定対象時間外をセットする
                    '分割後　Array(0):サービス内容コンボボックス、Array(1):実際提供時間、Array(2):算定対象時間、Array(3):算定対象時間外
                    Dim keiyakuNaiyoArray() As String = dtMeisai.Rows(rowIdx).Item("BIKO").ToString.Split("|"c)
                    ' BIKO is split on "|" into code, actual time, billable hours and non-billable
                    ' time. This block reads element 2, so it runs only when at least three
                    ' fields are present. For example, "0150" in element 2 becomes "01.50" for
                    ' SetCmbSeikyuSrv.
                    If keiyakuNaiyoArray.Length > 2 Then
                        'サービス内容コンボボックスのコード取得
                        Dim oldSantei_Time_Num As String = keiyakuNaiyoArray(2).Insert(keiyakuNaiyoArray(2).Length - 2, ".")
                        'コンボボックスに追加
                        SetCmbSeikyuSrv(rowIdx, oldSantei_Time_Num)
                        '追加後、特例対応として、該当セルが無ければ（BIKO項目はコードになっているので選択肢があればコードでコンボボックスになっているはず）エラーとする。
                        With CType(dgvMeisai.Rows(rowIdx).Cells("SEIKYU_SRV"), DataGridViewComboBoxCell)
                            ' Checks whether the stored service code, element 0 of BIKO, is among
                            ' the items that SetCmbSeikyuSrv has just put in this row's combo.
                            ' Each item is read as a DataRowView, so the combo's items must come
                            ' from a data view or table.
                            Dim eFlg As Boolean = False
                            '選択コンボの有無チェック
                            For Each itm As DataRowView In .Items
                                ' Equals is an ordinal comparison, so a code that differs only in
                                ' letter case counts as missing, unlike the "=" comparisons in
                                ' this file.
                                If itm(.ValueMember).ToString.Equals(keiyakuNaiyoArray(0)) Then
                                    eFlg = True
                                    Exit For
                                End If
                            Next
                            ' When the code is missing, the cell is cleared and coloured. The
                            ' count is kept so that the Shown handler can report it once the form
                            ' is visible, rather than during Load.
                            If Not eFlg Then
                                dgvMeisai.Rows(rowIdx).Cells("SEIKYU_SRV").Style.BackColor = Color.LightCoral
                                dgvMeisai.Rows(rowIdx).Cells("SEIKYU_SRV").Value = ""
                                '表示後にエラーメッセージ出すためカウント
                                intSeikyuSrvChkErrCnt += 1
                            Else
                                'サービス内容コンボボックスにコード指定
                                dgvMeisai.Rows(rowIdx).Cells("SEIKYU_SRV").Value = keiyakuNaiyoArray(0)
                            End If
                        End With

                    End If
                    '実際提供時間（時：分）
                    If keiyakuNaiyoArray.Length > 1 Then
                        'Textboxに格納
                        dgvMeisai.Rows(rowIdx).Cells("JITSURIYO_TIME").Value = keiyakuNaiyoArray(1).Insert(2, ":")
                    End If
                    '算定対象時間数
                    If keiyakuNaiyoArray.Length > 2 Then
                        'Textboxに格納
                        dgvMeisai.Rows(rowIdx).Cells("SANTEI_TIME_NUM").Value = Double.Parse(keiyakuNaiyoArray(2).Insert(2, ".")).ToString
                    End If
                    '算定対象時間外
                    If keiyakuNaiyoArray.Length > 3 Then
                        'Textboxに格納
                        dgvMeisai.Rows(rowIdx).Cells("SANTEIGAI_TIME").Value = keiyakuNaiyoArray(3).Insert(2, ":")
                    End If
                    '大阪のみ、かつ契約内容がある場合、外出目的コンボボックス、外出先テキストボックスをセットする
                    If gCityNo = "271007" Then
                        ' Runs only when gCityNo matches this code. It passes the raw SRV_NAIYO
                        ' text so those extra columns can be filled for the row.
                        SetOsakaGoOutItems(rowIdx, dtMeisai.Rows(rowIdx).Item("SRV_NAIYO").ToString)
                    End If
                Next

                '合計レコード処理内部で設定する。	
                If SetTotalTable(cDB) = False Then
                    ' A False result only shows E900. The grid stays filled and the rest of Load
                    ' still runs.
                    ShowMessage("E900", Nothing)
                End If

                '明細表示後セルの全選択を解除
                dgvMeisai.ClearSelection()
                '項目編集･･･Ｆ２押下で遷移するため、ヘッダー項目は使用不可とする。
                ' 「提供年月」開始は初期表示時の選択状態となるため単独のコンボボックスから値が変更されることがない。
                '  このため、extender.dllのsetPrimaryKeyメソッドが正しく動作せず、選択値をvalidatingしない仕組みを回避する必要がある。
                '  コンボボックスの"Enable"が TrueからFalseに切り替わる初回に"Enable=False"しないとvalidatingが実行される模様（厳密に確認していない）
                '   このため、利用しない場合も"False"指定する。
                cmbSrvTeikyoYM_E.Enabled = False
                ' With the year, month and recipient controls disabled, none of the key Validating
                ' handlers below can change the keys while the loaded records are on screen.
                txtSrvTeikyoYM_Y.Enabled = False
                txtSrvTeikyoYM_M.Enabled = False
                txtJksyNo.Enabled = False
                btnJksyRef.Enabled = False

                'サービス制限を設定していた場合、編集不可となる。
                If dt.Rows(0).Item("SERVICE01").ToString() = "1" Then
                    ' SERVICE01 = "1" on the office row puts the grid in read-only mode and
                    ' disables the register, clear and delete buttons. Any other value enables
                    ' them.
                    SetInputNG()
                    'ボタンをdisableに設定
                    btnSrvRegist.Enabled = False
                    btnSrvClear.Enabled = False
                    btnSrvDelete.Enabled = False
                Else
                    'データグリッドビュー入力制限解除関数
                    SetInputOK()
                    'ボタンをenableに設定
                    btnSrvRegist.Enabled = True
                    btnSrvClear.Enabled = True
                    btnSrvDelete.Enabled = True
                End If

                ' Appends one blank row after the loaded ones and numbers it with the new row
                ' count. For example, after three loaded records the grid has four rows and this
                ' row gets "4", which cannot be edited.
                Dim drMeisai As New DataGridViewRow()
                dgvMeisai.Rows.Add(drMeisai)
                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").Value = dgvMeisai.Rows.Count.ToString
                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").ReadOnly = True
                'サービス内容コンボボックス
                If String.IsNullOrWhiteSpace(dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV").Value) AndAlso (New System.Diagnostics.StackFrame(1)).GetMethod.Name <> "btnRowPast_Click" Then
                    SetCmbSeikyuSrv(dgvMeisai.Rows.Count - 1, "")
                End If

                '大阪のみ、
                If gCityNo = "271007" Then
                    '外出目的コンボボックス
                    SetCmbOsakaGoOutPurpose(dgvMeisai.Rows.Count - 1)
                    '行追加対応
                    '当関数内部で前回ヘッダー部をチェックして表示構成を決める。
                    SwitchMaisaiColumns(gCityNo)
                End If
                ' Syokaiflg False marks the G080 path. The key handlers set Editflg to True only
                ' when Syokaiflg is True, so adding rows there does not mark this screen as
                ' edited.
                Syokaiflg = False
                Editflg = False

            Else
                '呼び出し元がメニューから表示された場合、ヘッダー部の情報を更新し、処理を終了する。
                'F2処理で呼び出した時も同じパスを通る。	
                Dim bfr_SrvTeikyoYM As String = cmbSrvTeikyoYM_E.SelectedValue.ToString +
                                            txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) + "年" + txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) + "月"
                ' Builds the same era-year-month text that the Validating handlers build and
                ' stores it as western year-month. If the combo has no selected value,
                ' SelectedValue.ToString throws and the Catch handles it.
                pSrvTeikyoYM = WarekiToSeireki(bfr_SrvTeikyoYM, "ggyy年MM月")
                ' Keys are reset to empty strings rather than Nothing because the handlers call
                ' pJksyNo.Equals and pSrvTeikyoYM.Equals on them, which would fail on Nothing.
                pSyokisaiCityNo = ""
                pJksyNo = ""
                gCityNo = ""
                ' Syokaiflg True marks the menu and F2 path, where the first row added after a key
                ' change also sets Editflg.
                Syokaiflg = True
                Editflg = False
            End If


            '最後にTab処理で提供時間入力の1行目、700,100にフォーカスを移す。
            lblTitle.Select()


        Catch ex As Exception
            ' Each handler logs the same block: time, the name of the handler found by reflection,
            ' and the full exception text, into the "_CSCT" log file, then shows E900.
            Dim sf As New LogTextFile("_CSCT")
            sf.WriteLine(vbCrLf &
                        "エラー発生日時：" & Now.ToString & vbCrLf &
                        "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf &
                        "エラー内容：" & ex.ToString & vbCrLf)
            sf.Close()
            sf = Nothing
            'アプリケーションエラーが発生しました。(Log参照）
            ShowMessage("E900", Nothing)
        Finally
            'ＤＢクローズ
            If Not IsNothing(cDB) Then
                ' DisConnect is called only when IsConnect reports an open connection, so a
                ' failure in the constructor or in Connect does not lead to a second failure here.
                If cDB.IsConnect Then
                    cDB.DisConnect()
                End If
                cDB = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Shown runs after Load has finished and the form is visible, so the mismatch message counted
    ''' in Load appears over the filled grid.
    ''' </summary>
    Private Sub G071_SrvTeikyoInput01_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            'サービス提供実績入力からの連動、かつ、契約内容とのサービス内容コンボボックスの値が異なる場合、エラーメッセージを出す
            If TypeOf Owner Is G080_SrvTeikyoOutput AndAlso intSeikyuSrvChkErrCnt > 0 Then
                ShowMessage("E002", "登録されていた請求サービスが受給者情報管理の契約支給量に登録されている内容と異なるため、該当する項目が初期化されています。ご確認のうえ、正しい請求サービス")
                ' The count is reset after the message is shown, so it is reported only once.
                intSeikyuSrvChkErrCnt = 0
            End If

        Catch ex As Exception
            Dim sf As New LogTextFile("_CSCT")
            sf.WriteLine(vbCrLf &
                        "エラー発生日時：" & Now.ToString & vbCrLf &
                        "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf &
                        "エラー内容：" & ex.ToString & vbCrLf)
            sf.Close()
            sf = Nothing
            'アプリケーションエラーが発生しました。(Log参照）
            ShowMessage("E900", Nothing)
        End Try

    End Sub
    '-----------------------------------------------------------------------------------------
    '　Validating 
    '-----------------------------------------------------------------------------------------

    Private Sub cmbSrvTeikyoYM_E_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cmbSrvTeikyoYM_E.Validating
        ' Returns without any check while the form still reports this combo as its active control.
        ' This matches the same guard in the year, month and recipient handlers.
        Try
            '元号（）の値が指定されている場合
            If Me.ActiveControl Is cmbSrvTeikyoYM_E Then
                '新規ボタン押下時は処理を行わずスルー
                Exit Sub
            End If

            ' All three header parts must be present. Otherwise E003 is shown and e.Cancel keeps
            ' the focus here. A combo with no selection throws on ToString, and the Catch handles
            ' it.
            If Not String.IsNullOrWhiteSpace(cmbSrvTeikyoYM_E.SelectedValue.ToString) AndAlso
               Not String.IsNullOrWhiteSpace(txtSrvTeikyoYM_Y.Text) AndAlso
               Not String.IsNullOrWhiteSpace(txtSrvTeikyoYM_M.Text) Then

                ' Pads year and month to two digits and joins them with 年 and 月 so the text fits
                ' the "ggyy年MM月" format. For example, year "6" and month "4" become "06年04月" after
                ' the era value.
                Dim bfr_SrvTeikyoYM As String = cmbSrvTeikyoYM_E.SelectedValue.ToString +
                                        txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) + "年" + txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) + "月"
                '提供年月が正しい場合
                If CheckWareki(bfr_SrvTeikyoYM, "ggyy年MM月") Then
                    '値に変更がない場合、再表示を行わない
                    '自分自身の中で呼んでも選択値が変わらなければ、初期表示モードのまま。
                    If pSrvTeikyoYM.Equals(WarekiToSeireki(bfr_SrvTeikyoYM, "ggyy年MM月")) Then
                        ' An unchanged month exits here, so the rows and header already on screen
                        ' are kept.
                        Exit Sub
                    End If
                    ' The new month is stored before the refresh steps, because SetSrvJksyInfo and
                    ' CheckTaniMstUmu run on the key properties.
                    pSrvTeikyoYM = WarekiToSeireki(bfr_SrvTeikyoYM, "ggyy年MM月")

                    'グリッドテキストボックスコントロールのフォーカス位置を保持しているため、重複する箇所を当関数内部に取り込んだ
                    'キーとなる項目が変わったタイミングで各処理にフォーカスが遷移するため、 フォーカスを喪失させた時点でグリッドコントロールの保持フォーカス箇所は初期化する必要がある。
                    'データグリッドコントロールのフォーカスインデックスを初期化する処理を追加
                    '保持していると、フォーカス位置とコントロール値の中身が一緒にならない不具合が発生する
                    'この対応は提供年月のチェック処理などで保持するをフォーカス位置が存在しない行インデックスとは列インデックスに
                    'セットするとForcusRowMove関数で範囲外の行とみなされ最終行へジャンプするように
                    'ForcusRowMove内部で指定している。
                    ClearNotKeyValue()

                    ' Without a recipient, the new month is only stored. The refresh happens
                    ' later, when txtJksyNo is validated.
                    If Not String.IsNullOrWhiteSpace(pJksyNo) Then

                        ' On failure the stored month is emptied, so the next validation with the
                        ' same month does not stop at the unchanged check above, and all checks
                        ' run again.
                        If Not CheckTaniMstUmu() Then
                            pSrvTeikyoYM = ""
                            e.Cancel = True
                            Exit Sub
                        End If

                        'ヘッダー部承認情報初期化・再表示
                        SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)

                        '明細入力部グリッドの列の再表示が必要か判定し、状態により再設定
                        '対応方法としてデータグリッドの全てに対して行の追加を行い数を前回行取得取得処理で作成する。前回行取得時に
                        'それぞれが中身埋め、行非表示を行う。
                        '再表示後旧テーブルと処理が異なるため、情報を再表示後vgClickで全ての行クリアを行う。
                        SwitchMaisaiColumns(gCityNo)

                        '入力項目を有効にする。
                        SetInputOK()

                        'サービス（実績入力）遷移用　初期表示時1行追加、Editflgオンする
                        If dgvMeisai.Rows.Count = 0 Then
                            ' After the refresh, an empty grid gets one starting row. Editflg is
                            ' set only in the Syokaiflg (menu) mode.
                            btnRowAdd_Click(sender, e)

                            If Syokaiflg Then
                                Editflg = True
                            End If

                        End If

                    End If

                Else
                    '提供年月が正しくありません。
                    ShowMessage("E007", "提供年月")
                    ' The era, year and month make no valid date, so e.Cancel keeps the focus in
                    ' the header until it is corrected.
                    e.Cancel = True
                End If

            Else
                '提供年月が入力されていません
                ShowMessage("E003", "提供年月")
                e.Cancel = True

            End If

        Catch ex As Exception
            Dim sf As New LogTextFile("_CSCT")
            sf.WriteLine(vbCrLf &
                         "エラー発生日時：" & Now.ToString & vbCrLf &
                         "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf &
                         "エラー内容：" & ex.ToString & vbCrLf)
            sf.Close()
            sf = Nothing
            'アプリケーションエラーが発生しました。(Log参照）
            ShowMessage("E900", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Works in the same order as the era handler. The one difference is that it also normalises
    ''' the year text once a change is accepted.
    ''' </summary>
    Private Sub txtSrvTeikyoYM_Y_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSrvTeikyoYM_Y.Validating
        Try
            '元号（）の値が指定されている場合
            If Me.ActiveControl Is txtSrvTeikyoYM_Y Then
                '新規ボタン押下時は処理を行わずスルー
                Exit Sub
            End If

            If Not String.IsNullOrWhiteSpace(cmbSrvTeikyoYM_E.SelectedValue.ToString) AndAlso
               Not String.IsNullOrWhiteSpace(txtSrvTeikyoYM_Y.Text) AndAlso
               Not String.IsNullOrWhiteSpace(txtSrvTeikyoYM_M.Text) Then

                Dim bfr_SrvTeikyoYM As String = cmbSrvTeikyoYM_E.SelectedValue.ToString +
                                        txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) + "年" + txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) + "月"
                '提供年月が正しい場合
                If CheckWareki(bfr_SrvTeikyoYM, "ggyy年MM月") Then
                    '値に変更がない場合、再表示を行わない
                    '自分自身の中で呼んでも選択値が変わらなければ、初期表示モードのまま。
                    If pSrvTeikyoYM.Equals(WarekiToSeireki(bfr_SrvTeikyoYM, "ggyy年MM月")) Then
                        Exit Sub
                    End If

                    pSrvTeikyoYM = WarekiToSeireki(bfr_SrvTeikyoYM, "ggyy年MM月")
                    ' Integer.Parse removes leading zeros, so "06" is shown as "6". The text built
                    ' for comparison pads it back to "06", so this rewrite does not count as a
                    ' change on the next validation.
                    txtSrvTeikyoYM_Y.Text = Integer.Parse(txtSrvTeikyoYM_Y.Text).ToString
                    'データグリッドコントロールのフォーカスインデックスを初期化する処理を追加
                    '保持していると、フォーカス位置とコントロール値の中身が一緒にならない不具合が発生する
                    'キーとなる項目が変わったタイミングで各処理にフォーカスが遷移するため、 フォーカスを喪失させた時点でグリッドコントロールの保持フォーカス箇所は初期化する必要がある。
                    '項目が変わるとフォーカス次項目に飛ぶのでそもそも保持している必要がない
                    ClearNotKeyValue()

                    If Not String.IsNullOrWhiteSpace(pJksyNo) Then

                        If Not CheckTaniMstUmu() Then
                            pSrvTeikyoYM = ""
                            e.Cancel = True
                            Exit Sub
                        End If

                        'ヘッダー部承認情報初期化・再表示
                        SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)
                        '明細入力部グリッドの列の再表示が必要か判定し、状態により再設定
                        '対応方法としてデータグリッドの全てに対して行の追加を行い数を前回行取得取得処理で作成する。前回行取得時にそれぞれが中身埋め、行非表示を行う。

                        '再表示後旧テーブルと処理が異なるため、情報を再表示後vgClickで全ての行クリアを行う。
                        SwitchMaisaiColumns(gCityNo)

                        '入力項目を有効にする。
                        SetInputOK()

                        'サービス（実績入力）遷移用　初期表示時1行追加、Editflgオンする
                        If dgvMeisai.Rows.Count = 0 Then
                            btnRowAdd_Click(sender, e)

                            If Syokaiflg Then
                                Editflg = True
                            End If

                        End If

                    End If
                Else
                    '提供年月が正しくありません。
                    ShowMessage("E007", "提供年月")
                    e.Cancel = True
                End If
            Else
                '提供年月が入力されていません
                ShowMessage("E003", "提供年月")
                e.Cancel = True
            End If
        Catch ex As Exception
            Dim sf As New LogTextFile("_CSCT")
            sf.WriteLine(vbCrLf &
                        "エラー発生日時：" & Now.ToString & vbCrLf &
                        "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf &
                        "エラー内容：" & ex.ToString & vbCrLf)
            sf.Close()
            sf = Nothing
            'アプリケーションエラーが発生しました。(Log参照）
            ShowMessage("E900", Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the year handler, applied to the month box.
    ''' </summary>
    Private Sub txtSrvTeikyoYM_M_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSrvTeikyoYM_M.Validating
        Try
            '元号（）の値が指定されている場合
            If Me.ActiveControl Is txtSrvTeikyoYM_M Then
                '新規ボタン押下時は処理を行わずスルー
                Exit Sub
            End If

            If Not String.IsNullOrWhiteSpace(cmbSrvTeikyoYM_E.SelectedValue.ToString) AndAlso
               Not String.IsNullOrWhiteSpace(txtSrvTeikyoYM_Y.Text) AndAlso
               Not String.IsNullOrWhiteSpace(txtSrvTeikyoYM_M.Text) Then

                Dim bfr_SrvTeikyoYM As String = cmbSrvTeikyoYM_E.SelectedValue.ToString +
                                        txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) + "年" + txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) + "月"
                '提供年月が正しい場合
                If CheckWareki(bfr_SrvTeikyoYM, "ggyy年MM月") Then
                    '値に変更がない場合、再表示を行わない
                    '自分自身の中で呼んでも選択値が変わらなければ、初期表示モードのまま。
                    If pSrvTeikyoYM.Equals(WarekiToSeireki(bfr_SrvTeikyoYM, "ggyy年MM月")) Then
                        Exit Sub
                    End If

                    pSrvTeikyoYM = WarekiToSeireki(bfr_SrvTeikyoYM, "ggyy年MM月")
                    ' Removes the leading zero of the month, for example "04" becomes "4". It is
                    ' padded back when the comparison text is built.
                    txtSrvTeikyoYM_M.Text = Integer.Parse(txtSrvTeikyoYM_M.Text).ToString
                    'データグリッドコントロールのフォーカスインデックスを初期化する処理を追加
                    '保持していると、フォーカス位置とコントロール値の中身が一緒にならない不具合が発生する
                    'キーとなる項目が変わったタイミングで各処理にフォーカスが遷移するため、 フォーカスを喪失させた時点でグリッドコントロールの保持フォーカス箇所は初期化する必要がある。
                    '項目が変わるとフォーカス次項目に飛ぶのでそもそも保持している必要がない
                    ClearNotKeyValue()

                    If Not String.IsNullOrWhiteSpace(pJksyNo) Then

                        If Not CheckTaniMstUmu() Then
                            pSrvTeikyoYM = ""
                            e.Cancel = True
                            Exit Sub
                        End If

                        'ヘッダー部承認情報初期化・再表示
                        SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)
                        '明細入力部グリッドの列の再表示が必要か判定し、状態により再設定
                        '対応方法としてデータグリッドの全てに対して行の追加を行い数を前回行取得取得処理で作成する。前回行取得時にそれぞれが中身埋め、行非表示を行う。
                        '再表示後旧テーブルと処理が異なるため、情報を再表示後vgClickで全ての行クリアを行う。
                        SwitchMaisaiColumns(gCityNo)

                        '入力項目を有効にする。
                        SetInputOK()

                        'サービス（実績入力）遷移用　初期表示時1行追加、Editflgオンする
                        If dgvMeisai.Rows.Count = 0 Then
                            btnRowAdd_Click(sender, e)

                            If Syokaiflg Then
                                Editflg = True
                            End If

                        End If

                    End If
                Else
                    '提供年月が正しくありません。
                    ShowMessage("E007", "提供年月")
                    e.Cancel = True
                End If
            Else
                '提供年月が入力されていません
                ShowMessage("E003", "提供年月")
                e.Cancel = True
            End If
        Catch ex As Exception
            Dim sf As New LogTextFile("_CSCT")
            sf.WriteLine(vbCrLf &
                        "エラー発生日時：" & Now.ToString & vbCrLf &
                        "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf &
                        "エラー内容：" & ex.ToString & vbCrLf)
            sf.Close()
            sf = Nothing
            'アプリケーションエラーが発生しました。(Log参照）
            ShowMessage("E900", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the typed recipient number into the keys. One match in the database is used directly,
    ''' several matches open the search dialog, and no match or a wrong format clears the keys and
    ''' cancels. An empty box clears the keys but lets the focus leave.
    ''' </summary>
    Private Sub txtJksyNo_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtJksyNo.Validating
        Dim cDB As AccessAccdb = Nothing

        Try
            If Me.ActiveControl Is txtJksyNo Then
                '新規ボタン押下時は処理を行わずスルー
                Exit Sub
            End If

            If Not String.IsNullOrWhiteSpace(txtJksyNo.Text) Then
                '半角英数字10桁の場合、名称、契約支給決定内容を表示する
                If IsLength(txtJksyNo.Text, 10) And IsHalfAlphaNumber(txtJksyNo.Text) Then

                    '================================================
                    'ＤＢオープン
                    '================================================
                    cDB = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
                    ' The database is opened only when the number has a valid format. The Finally
                    ' block closes it on every exit, including the early Exit Sub returns.
                    cDB.Connect()

                    ' Looks up the recipient number within gOfficeNo. The number of rows returned
                    ' decides which branch below runs.
                    Dim dt3 As DataTable = cDB.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_Jksy_SyokisaiCityNo", gOfficeNo, txtJksyNo.Text).Tables(0)

                    If dt3.Rows.Count = 1 Then
                        '対象者重複処理で選ぶ場合、同じ受給者証番号が選択されるが、処理は続行する。
                        If pJksyNo.Equals(txtJksyNo.Text) Then
                            ' The same number as the current key exits without a refresh. Equals
                            ' is ordinal, so a change only in letter case is treated as a new
                            ' number.
                            Exit Sub
                        End If

                        ' The municipality comes from the matched row and must be set before
                        ' GetCityNo, because gCityNo is derived from it.
                        pSyokisaiCityNo = dt3.Rows(0).Item("SYOKISAI_CITY_NO").ToString
                        pJksyNo = txtJksyNo.Text
                        '本体市町村コード取得　一旦DB接続終了
                        gCityNo = GetCityNo(pSyokisaiCityNo)

                        'データグリッドコントロールのフォーカスインデックスを初期化する処理を追加
                        '保持していると、フォーカス位置とコントロール値の中身が一緒にならない不具合が発生する
                        'キーとなる項目が変わったタイミングで各処理にフォーカスが遷移するため、 フォーカスを喪失させた時点でグリッドコントロールの保持フォーカス箇所は初期化する必要がある。
                        '項目が変わるとフォーカス次項目に飛ぶのでそもそも保持している必要がない
                        ClearNotKeyValue()

                        ' On failure only pJksyNo is emptied, so typing the same number again is
                        ' not skipped by the Equals test. The municipality and gCityNo keep the
                        ' values just set.
                        If Not CheckTaniMstUmu() Then
                            pJksyNo = ""
                            e.Cancel = True
                            Exit Sub
                        End If
                        'ヘッダー部初期化・再表示
                        SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)
                        '明細入力部グリッドの列の再表示が必要か判定し、状態により再設定
                        '対応方法としてデータグリッドの全てに対して行の追加を行い数を前回行取得取得処理で作成する。前回行取得時にそれぞれが中身埋め、行非表示を行う。

                        '再表示後旧テーブルと処理が異なるため、情報を再表示後vgClickで全ての行クリアを行う。
                        SwitchMaisaiColumns(gCityNo)

                        '入力項目を有効にする。
                        SetInputOK()

                        'サービス（実績入力）遷移用　初期表示時1行追加、Editflgオンする
                        If dgvMeisai.Rows.Count = 0 Then
                            btnRowAdd_Click(sender, e)

                            If Syokaiflg Then
                                Editflg = True
                            End If
                        End If

                    ElseIf dt3.Rows.Count > 1 Then
                        '同じ受給者証番号が選択されるが、処理は続行する。
                        If pJksyNo.Equals(txtJksyNo.Text) Then
                            Exit Sub
                        End If

                        ' Several rows share this number, so the search dialog opens pre-filled
                        ' with it, with municipality "0" and automatic search on. The user's
                        ' choice comes back in the dialog's pSyokisaiCityNo and pJksyNo
                        ' properties.
                        Dim jksyInfoDialog As G051_JyukyusyaSearch = Nothing
                        jksyInfoDialog = New G051_JyukyusyaSearch With {
                                    .pJksyNo = txtJksyNo.Text,
                                    .pSyokisaiCityNo = "0",
                                    .pAutoSearch = True
                                    }

                        jksyInfoDialog.ShowDialog()
                        ' If either property is empty, the handler exits without e.Cancel, and the
                        ' previous keys stay as they were.
                        jksyInfoDialog.Dispose()
                        'ダイアログが閉じられた段階でデータベースはclose済
                        If String.IsNullOrWhiteSpace(jksyInfoDialog.pSyokisaiCityNo) OrElse String.IsNullOrWhiteSpace(jksyInfoDialog.pJksyNo) Then
                            '重複行のため処理を中断
                            Exit Sub
                        Else
                            ' The keys come from the dialog, not from the text box. The steps
                            ' after this are the same as in the single-match branch.
                            pSyokisaiCityNo = jksyInfoDialog.pSyokisaiCityNo
                            pJksyNo = jksyInfoDialog.pJksyNo
                            '本体市町村コード取得　一旦DB接続終了
                            gCityNo = GetCityNo(pSyokisaiCityNo)

                            'データグリッドコントロールのフォーカスインデックスを初期化する処理を追加
                            '保持していると、フォーカス位置とコントロール値の中身が一緒にならない不具合が発生する
                            'キーとなる項目が変わったタイミングで各処理にフォーカスが遷移するため、 フォーカスを喪失させた時点でグリッドコントロールの保持フォーカス箇所は初期化する必要がある。
                            '項目が変わるとフォーカス次項目に飛ぶのでそもそも保持している必要がない
                            ClearNotKeyValue()

                            If Not CheckTaniMstUmu() Then
                                pJksyNo = ""
                                e.Cancel = True
                                Exit Sub
                            End If
                            'ヘッダー部初期化・再表示
                            SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)
                            '明細入力部グリッドの列の再表示が必要か判定し、状態により再設定
                            '対応方法としてデータグリッドの全てに対して行の追加を行い数を前回行取得取得処理で作成する。前回行取得時にそれぞれが中身埋め、行非表示を行う。

                            '再表示後旧テーブルと処理が異なるため、情報を再表示後vgClickで全ての行クリアを行う。
                            SwitchMaisaiColumns(gCityNo)

                            '入力項目を有効にする。
                            SetInputOK()

                            'サービス（実績入力）遷移用　初期表示時1行追加、Editflgオンする
                            If dgvMeisai.Rows.Count = 0 Then
                                btnRowAdd_Click(sender, e)

                                If Syokaiflg Then
                                    Editflg = True
                                End If
                            End If

                        End If

                        '該当データがない場合
                    Else
                        '受給者証番号が存在しません。
                        ShowMessage("E011", "受給者証番号")
                        ' No matching recipient: all three keys and the non-key values are
                        ' cleared, and e.Cancel keeps the focus on the number.
                        pSyokisaiCityNo = ""
                        pJksyNo = ""
                        gCityNo = ""
                        ClearNotKeyValue()
                        e.Cancel = True

                    End If
                Else
                    '受給者証番号は半角英数字10桁で入力してください。
                    ShowMessage("E005", "受給者証番号", "半角英数字10桁")
                    ' A number that is not 10 half-width alphanumeric characters is treated like
                    ' an unknown number: the keys are cleared and the focus stays.
                    pSyokisaiCityNo = ""
                    pJksyNo = ""
                    gCityNo = ""
                    ClearNotKeyValue()
                    e.Cancel = True
                End If

            Else
                ' An empty box clears the keys and non-key values, but does not cancel, so the
                ' user can leave the field blank.
                pSyokisaiCityNo = ""
                pJksyNo = ""
                gCityNo = ""
                ClearNotKeyValue()
            End If

        Catch ex As Exception
            Dim sf As New LogTextFile("_CSCT")
            sf.WriteLine(vbCrLf &
                        "エラー発生日時：" & Now.ToString & vbCrLf &
                        "エラー発生関数：" & System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf &
                        "エラー内容：" & ex.ToString & vbCrLf)
            sf.Close()
            sf = Nothing
            'アプリケーションエラーが発生しました。(Log参照）
            ShowMessage("E900", Nothing)
        Finally
            'ＤＢクローズ
            If Not IsNothing(cDB) Then
                If cDB.IsConnect Then
                    cDB.DisConnect()
                End If
                cDB = Nothing
            End If
        End Try
    End Sub

    'KeyDown
    Private Sub txtJksyNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtJksyNo.KeyDown
        ' Enter moves the focus like Tab. The expression passes True (forward) when Shift is not
        ' held, and False (backward) when Shift+Enter is pressed.
        If (e.KeyCode = Keys.Enter) Then
            'Shiftキーが押されているか調べ、Tab移動の方向を決定する
            ProcessTabKey(Not (e.Modifiers And Keys.Shift) = Keys.Shift)
        End If
    End Sub

End Class
