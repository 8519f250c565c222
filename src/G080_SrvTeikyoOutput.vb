' Drives a Windows Forms screen that searches service-provision records in the local Access
' database, lets the user tick rows, and turns the ticked rows into one CSV file or one PDF per
' row. Load fills era-based month defaults and the filter combos. SubSrvTeikyoSearch binds the
' results, ticks every row and sets gSelNum; the click handlers keep gSelNum in step, and both
' exports use it as their progress total. SubUpdateKensuList rebuilds the per-month summary after
' each change of ticks. CSV output marks each exported record's status inside one transaction,
' while PDF output hands each row to fncCreateRep01 or fncCreateRep02. Option Compare Text makes
' every = between strings in this file case-insensitive.
Option Compare Text

Imports ChiikiSeikyuCreateTool.Common.Message.Message

Public Class G080_SrvTeikyoOutput
    ''' <summary>
    ''' The search, recipient-lookup, CSV and PDF handlers set this flag on entry, and while it is
    ''' set any further click on them exits at once. Only Application_Idle clears it. Any path that
    ''' exits early, including a failed validation, therefore releases it once the message queue
    ''' empties, with no explicit reset needed.
    ''' </summary>
    Dim gBtnProcessing As Boolean
    ''' <summary>
    ''' Count of checked rows in dgvSearchList, kept by hand rather than recounted. A search or
    ''' select-all sets it to the row count, clear-all sets it to zero, and each checkbox click
    ''' moves it by one. CSV and PDF exports use it as the progress total and as the denominator of
    ''' the "n / total" text.
    ''' </summary>
    Dim gSelNum As Integer
    ''' <summary>
    ''' Shared, so code outside this instance can reach it. fncCreateRep01 and fncCreateRep02 set it
    ''' True just before showing the report form and throw if it reads False afterwards. Nothing in
    ''' this class sets it False.
    ''' </summary>
    Public Shared gRet As Boolean   '帳票作成処理実行結果



    ''' <summary>
    ''' 画面起動
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>メイン処理を実行する</remarks>
    Private Sub G080_SrvTeikyoOutput_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' フォームのイベントハンドラを追加
        AddHandler Application.Idle, AddressOf Application_Idle

        ' Declared outside Try so Finally can disconnect it. It stays Nothing if the method leaves
        ' before connecting, for example when an era conversion below returns empty.
        Dim lDb As Common.DataBase.AccessAccdb = Nothing
        Try

            ' 当日日付
            Dim TODAY As DateTime = DateTime.Now

            'コンボボックス初期化
            cmbSvcYMSt_GG.Items.Clear() '提供年月（開始）_元号
            cmbSvcYMEnd_GG.Items.Clear() '提供年月（終了）_元号
            cmbSeikyuGG.Items.Clear() '請求年月_元号
            cmbCity.Items.Clear()       '市町村選択
            cmbSvcInfo.Items.Clear()    'サービス情報選択
            cmbOutSts.Items.Clear()     '作成状況選択

            ' サービス提供年月（開始）の既定値 当日日付の前月
            Dim lSerchSvcYMSt As String = TODAY.AddMonths(-1).ToString("yyyyMM")
            ' The default provision month is the month before today, as a yyyyMM string. AddMonths
            ' handles the year rollover, so January yields December of the previous year.
            ' SeirekiToWareki turns that string into an era string; the code reads its first two
            ' characters as the era and the next two as the year.
            Dim lWareki As String = SeirekiToWareki(lSerchSvcYMSt, "yyyyMM")
            Dim lSrvYMStGG As String = ""
            Dim lSrvYMStYY As String = ""
            Dim lSrvYMStMM As String = ""

            ' An empty conversion ends Load at once, with the combos cleared and unbound and no
            ' message shown. Finally still runs, but there is no connection yet for it to close.
            If lWareki <> "" Then
                lSrvYMStGG = lWareki.Substring(0, 2)
                ' TrimStart drops leading zeros, so the box shows 5 rather than 05. The search and
                ' output paths pad it back with PadLeft(2, "0") before converting it again.
                lSrvYMStYY = lWareki.Substring(2, 2).TrimStart("0")
                ' The month comes from the western yyyyMM string rather than the era string,
                ' because the month is the same in both calendars. A string ending in 04 gives 04,
                ' which is shown as 4.
                lSrvYMStMM = lSerchSvcYMSt.Substring(4, 2).TrimStart("0")
            Else
                Exit Sub
            End If

            ' 請求年月の既定値　当日日付
            Dim lDefSeikyuGG As String = TODAY.ToString("yyyyMM")
            ' The billing month defaults to the current month and is split the same way; an empty
            ' conversion likewise ends Load without a message.
            lWareki = SeirekiToWareki(lDefSeikyuGG, "yyyyMM")
            Dim lSeikyuGG As String = ""
            Dim lSeikyuYY As String = ""
            Dim lSeikyuMM As String = ""

            If lWareki <> "" Then
                lSeikyuGG = lWareki.Substring(0, 2)
                lSeikyuYY = lWareki.Substring(2, 2).TrimStart("0")
                lSeikyuMM = lDefSeikyuGG.Substring(4, 2).TrimStart("0")
            Else
                Exit Sub
            End If

            ' 元号配列より和暦年月のindexを取得
            Dim lGGList As String(,) = GetEraNameList(4, False)
            ' An era missing from the table gives index 0, so that combo falls back to its first
            ' row.
            Dim lstIndexGGst As Integer = FncSelGengo(lGGList, lSrvYMStGG)  '提供年月（開始）
            Dim lstIndexGGSeikyu As Integer = FncSelGengo(lGGList, lSeikyuGG)  '請求年月

            ' サービス提供年月（開始）既定値セット
            Dim copy_table As DataTable = New DataTable
            ' Each era combo gets its own DataTable built from the same list. Controls bound to
            ' one data source on the same form share a currency manager, so changing one era would
            ' also move the others.
            fncCreateDataTable(copy_table, lGGList)
            'コンボボックスにデータをセット
            With cmbSvcYMSt_GG
                .DataSource = copy_table
                .DisplayMember = "TEXT_M"
                .ValueMember = "VALUE_M"
                ' SelectedIndex is set after DataSource and the member names, because before
                ' binding the combo has no rows to select.
                .SelectedIndex = lstIndexGGst
            End With

            txtSvcYMSt_YY.Text = lSrvYMStYY
            txtSvcYMSt_MM.Text = lSrvYMStMM

            ' サービス提供年月（終了）既定値セット（開始と同じ年月）
            Dim copy_table3 As DataTable = New DataTable
            ' This is a separate table again. The end month starts equal to the start month, so a
            ' default search covers a single month.
            fncCreateDataTable(copy_table3, lGGList)
            'コンボボックスにデータをセット
            With cmbSvcYMEnd_GG
                .DataSource = copy_table3
                .DisplayMember = "TEXT_M"
                .ValueMember = "VALUE_M"
                .SelectedIndex = lstIndexGGst
            End With

            txtSvcYMEnd_YY.Text = lSrvYMStYY
            txtSvcYMEnd_MM.Text = lSrvYMStMM


            ' 請求年月既定値セット
            Dim copy_table2 As DataTable = New DataTable
            ' A third separate table for the billing era, for the same reason as the two
            ' provision-month combos.
            fncCreateDataTable(copy_table2, lGGList)
            'コンボボックスにデータ（和暦年月）をセット
            With cmbSeikyuGG
                .DataSource = copy_table2
                .DisplayMember = "TEXT_M"
                .ValueMember = "VALUE_M"
                .SelectedIndex = lstIndexGGSeikyu
            End With

            txtSeikyuYY.Text = lSeikyuYY
            txtSeikyuMM.Text = lSeikyuMM

            ' サービス提供年月指定の項目設定
            SubSvcYmDspSet()

            'Accessデータベース接続
            lDb = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            ' The database is opened only after the date defaults are in place, so an era failure
            ' above never touches it. The connection stays open for the three lookups below and is
            ' closed in Finally.
            lDb.Connect()

            '検索条件設定

            '市町村情報を取得
            Dim dtCity As DataTable = lDb.GetDataSetForResource(gAsmName & ".City", "SEL_RegSyokisaiCityNoList02", gOfficeNo).Tables(0)
            'コンボボックスに値を設定する
            With cmbCity
                ' The city list is filtered by gOfficeNo, and index 0 selects its first row.
                ' SubSrvTeikyoSearch sends sStrNull instead of the city when the selected value is
                ' "0".
                .DataSource = dtCity
                .DisplayMember = "TEXT_M"
                .ValueMember = "VALUE_M"
                .SelectedIndex = 0
            End With

            'サービス情報取得
            Dim dtSvcInfo As DataTable = lDb.GetDataSetForResource(gAsmName & ".Common", "SEL_CodeList03", "CD04").Tables(0)
            'コンボボックスに値を設定する
            With cmbSvcInfo
                ' The service-info list and the status list come from the same resource query with
                ' different code-group arguments. A selected value of "0" in either is replaced by
                ' sStrNull at search time.
                .DataSource = dtSvcInfo
                .DisplayMember = "TEXT_M"
                .ValueMember = "VALUE_M"
                .SelectedIndex = 0
            End With

            '作成状況取得
            Dim dtOutSts As DataTable = lDb.GetDataSetForResource(gAsmName & ".Common", "SEL_CodeList03", "CD03").Tables(0)
            'コンボボックスに値を設定する
            With cmbOutSts
                .DataSource = dtOutSts
                .DisplayMember = "TEXT_M"
                .ValueMember = "VALUE_M"
                ' Unlike the other combos, the status combo starts on index 1, the second row of
                ' its returned list.
                .SelectedIndex = 1
            End With

            '選択件数初期化
            gSelNum = 0

            '出力パス
            If (System.IO.Directory.Exists(My.Settings.G080_OutputPath_CSV)) Then
                txtOutFldr.Text = My.Settings.G080_OutputPath_CSV
            End If

            'ロードが完了した後、タイトルラベルをフォーカス
            lblTitle.Select()
        Catch ex As Exception
            ' Any setup failure is logged and shown as E900, but the form stays open, possibly
            ' with only some of its combos filled.
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString() & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

        Finally
            ' Only an open connection is disconnected. lDb can be non-Nothing but unconnected if
            ' the constructor succeeded and Connect then threw.
            If Not IsNothing(lDb) Then
                If lDb.IsConnect Then
                    ' 切断する
                    lDb.DisConnect()
                End If
                lDb = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 元号の和暦配列indexを返す
    ''' </summary>
    ''' <param name="lGGList">配列</param>
    ''' <param name="lGengo">元号</param>
    ''' <returns>index</returns>
    ''' <remarks></remarks>
    Private Function FncSelGengo(ByVal lGGList As String(,), ByVal lGengo As String) As Integer

        ' The default of 0 means an era that is not in the table selects the first row instead of
        ' failing.
        FncSelGengo = 0

        For i As Integer = 0 To lGGList.GetLength(0) - 1
            ' Column 1 of each row holds the era being compared. Under Option Compare Text this
            ' comparison ignores case.
            If lGGList(i, 1) = lGengo Then
                ' The first match wins and the loop stops there, so a duplicated era resolves to
                ' its lowest index.
                FncSelGengo = i
                Exit For
            End If
        Next i

    End Function

    ''' <summary>
    ''' サービス提供年月指定の項目設定
    ''' </summary>
    Private Sub SubSvcYmDspSet()
        Try
            ' When rbSvcYM_N is checked there is no month filter, so every start and end month
            ' control is disabled and greyed. Any other state, including neither radio being
            ' checked, takes the enabled branch.
            If rbSvcYM_N.Checked Then
                cmbSvcYMSt_GG.Enabled = False
                txtSvcYMSt_YY.Enabled = False
                lblYYst.Enabled = False
                txtSvcYMSt_MM.Enabled = False
                lblMMst.Enabled = False
                lblSmbl.Enabled = False

                cmbSvcYMEnd_GG.Enabled = False
                txtSvcYMEnd_YY.Enabled = False
                lblYYEnd.Enabled = False
                txtSvcYMEnd_MM.Enabled = False
                lblMMEnd.Enabled = False

                cmbSvcYMSt_GG.BackColor = SystemColors.ControlLight
                txtSvcYMSt_YY.BackColor = SystemColors.ControlLight
                txtSvcYMSt_MM.BackColor = SystemColors.ControlLight
                lblSvcYMSt.BackColor = SystemColors.ControlLight
                lblSmbl.BackColor = SystemColors.ControlLight

                cmbSvcYMEnd_GG.BackColor = SystemColors.ControlLight
                txtSvcYMEnd_YY.BackColor = SystemColors.ControlLight
                txtSvcYMEnd_MM.BackColor = SystemColors.ControlLight
                lblSvcYMEnd.BackColor = SystemColors.ControlLight

                ' The era combos expose a BorderColor, which is kept equal to their background
                ' colour in both branches.
                cmbSvcYMSt_GG.BorderColor = SystemColors.ControlLight
                cmbSvcYMEnd_GG.BorderColor = SystemColors.ControlLight

            Else
                ' In the enabled state the era combos use Color.White, while text boxes and labels
                ' use SystemColors.Window. The two differ only under a non-default system colour
                ' scheme.
                cmbSvcYMSt_GG.Enabled = True
                txtSvcYMSt_YY.Enabled = True
                lblYYst.Enabled = True
                txtSvcYMSt_MM.Enabled = True
                lblMMst.Enabled = True
                lblSmbl.Enabled = True

                cmbSvcYMEnd_GG.Enabled = True
                txtSvcYMEnd_YY.Enabled = True
                lblYYEnd.Enabled = True
                txtSvcYMEnd_MM.Enabled = True
                lblMMEnd.Enabled = True

                cmbSvcYMSt_GG.BackColor = Color.White
                txtSvcYMSt_YY.BackColor = SystemColors.Window
                txtSvcYMSt_MM.BackColor = SystemColors.Window
                lblSvcYMSt.BackColor = SystemColors.Window
                lblSmbl.BackColor = SystemColors.Window

                cmbSvcYMEnd_GG.BackColor = Color.White
                txtSvcYMEnd_YY.BackColor = SystemColors.Window
                txtSvcYMEnd_MM.BackColor = SystemColors.Window
                lblSvcYMEnd.BackColor = SystemColors.Window

                cmbSvcYMSt_GG.BorderColor = Color.White
                cmbSvcYMEnd_GG.BorderColor = Color.White

            End If

        Catch ex As Exception
            ' Rethrows so that the calling handler logs the error and shows E900. Load and both
            ' radio handlers call this method.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 指定なしラジオボタンがチェックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rbSvcYM_N_CheckedChanged(sender As Object, e As EventArgs) Handles rbSvcYM_N.CheckedChanged
        Try
            ' When the selection moves, CheckedChanged fires for both radios: once for the radio
            ' losing the check and once for the one gaining it. Each handler acts only when its
            ' own radio has become checked, so the layout is applied once per switch.
            If rbSvcYM_N.Checked Then
                SubSvcYmDspSet()
            End If

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' 指定ありラジオボタンがチェックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rbSvcYM_Y_CheckedChanged(sender As Object, e As EventArgs) Handles rbSvcYM_Y.CheckedChanged
        Try
            ' Same guard as the other radio, so only the newly checked one refreshes the layout.
            If rbSvcYM_Y.Checked Then
                SubSvcYmDspSet()
            End If

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' 利用者検索ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRefJksy_Click(sender As Object, e As EventArgs) Handles btnRefJksy.Click

        ' Declared before Try so Finally can dispose the search dialog on every path, including
        ' the early exit after ShowDialog.
        Dim sfrmJksySearch As G051_JyukyusyaSearch = Nothing

        Try
            ' Re-entry guard shared with the other button handlers; only Application_Idle clears
            ' it.
            If gBtnProcessing Then
                Exit Sub
            End If

            gBtnProcessing = True

            sfrmJksySearch = New G051_JyukyusyaSearch()

            '受給者証番号と初期表示_市町村に条件を満たしているデータが存在する場合、値をセット
            If IsLength(txtJksyNo.Text, 10) _
                And IsHalfAlphaNumber(txtJksyNo.Text) Then

                ' Auto-search is requested only when the typed number is exactly 10 half-width
                ' alphanumeric characters. Otherwise the dialog opens with no preset number, city
                ' or auto-search flag.
                sfrmJksySearch.pJksyNo = txtJksyNo.Text
                ' The current city selection is passed as a string; the value the dialog hands
                ' back may name a different city.
                sfrmJksySearch.pSyokisaiCityNo = cmbCity.SelectedValue.ToString
                sfrmJksySearch.pAutoSearch = True
            End If

            sfrmJksySearch.ShowDialog()

            '各項目に選択した値をセット
            If String.IsNullOrWhiteSpace(sfrmJksySearch.pSyokisaiCityNo) OrElse String.IsNullOrWhiteSpace(sfrmJksySearch.pJksyNo) Then
                ' If the dialog returns a blank city or a blank number, both fields on this form
                ' keep their current values.
                Exit Sub
            End If

            Dim blnCheck As Boolean = False
            ' The returned city is matched against the second column of each bound row.
            ' SelectedValue is assigned only when a row matches; otherwise the first city is
            ' selected.
            For Each item In cmbCity.Items
                If item.Row.itemArray(1).ToString = sfrmJksySearch.pSyokisaiCityNo Then
                    blnCheck = True
                    Exit For
                End If
            Next

            If blnCheck Then
                cmbCity.SelectedValue = sfrmJksySearch.pSyokisaiCityNo
            Else
                cmbCity.SelectedIndex = 0
            End If

            ' The number is copied even when the city has fallen back to the first row.
            txtJksyNo.Text = sfrmJksySearch.pJksyNo

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

        Finally
            If Not IsNothing(sfrmJksySearch) Then
                ' Dispose is in Finally, so it runs after the early Exit Sub as well as after
                ' errors.
                sfrmJksySearch.Dispose()
                sfrmJksySearch = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 検索ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        Try

            ' Re-entry guard; only Application_Idle clears it.
            If gBtnProcessing Then
                Exit Sub
            End If

            gBtnProcessing = True

            'チェック項目
            Dim Year1 As String = String.Empty
            Dim Year2 As String = String.Empty
            Dim num1 As Integer = 0
            Dim num2 As Integer = 0
            'サービス提供年月指定
            If rbSvcYM_Y.Checked Then
                '開始年月をチェック
                Dim svcYmSt As String = cmbSvcYMSt_GG.SelectedValue.ToString() & txtSvcYMSt_YY.Text.PadLeft(2, "0") & "年" & _
                                        txtSvcYMSt_MM.Text.PadLeft(2, "0") & "月"
                ' The era value, the zero-padded year and month and the 年/月 markers are joined
                ' into the ggyy年MM月 pattern before validation. A typed year 5 and month 4 become
                ' 05年04月 after the era value.
                If CheckWareki(svcYmSt, "ggyy年MM月") = True Then
                    ' Only a month that passes CheckWareki is converted; the converted value is
                    ' compared with the end month below.
                    Year1 = WarekiToSeireki(svcYmSt, "ggyy年MM月")
                Else
                    ShowMessage("E007", "サービス提供年月（開始）")
                    Exit Sub
                End If

                '終了年月をチェック
                Dim svcYmEnd As String = cmbSvcYMEnd_GG.SelectedValue.ToString() & txtSvcYMEnd_YY.Text.PadLeft(2, "0") & "年" & _
                                        txtSvcYMEnd_MM.Text.PadLeft(2, "0") & "月"
                If CheckWareki(svcYmEnd, "ggyy年MM月") = True Then
                    Year2 = WarekiToSeireki(svcYmEnd, "ggyy年MM月")
                Else
                    ShowMessage("E007", "サービス提供年月（終了）")
                    Exit Sub
                End If

                '大小関係チェック
                Int32.TryParse(Year1, num1)
                ' Both converted months are compared as integers, and a value that fails to parse
                ' stays 0. Equal start and end pass, so a single month is a valid range.
                Int32.TryParse(Year2, num2)
                ' A start yyyyMM greater than the end, such as month 04 against 03 of the same
                ' year, shows E012 and runs no search.
                If num1 > num2 Then
                    ShowMessage("E012", "サービス提供年月の開始と終了の関係")
                    Exit Sub
                End If
            End If

            'データセットサブに処理を飛ばす
            SubSrvTeikyoSearch(False)

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' 出力フォルダ選択ボタンクリック
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnRefFldr_Click(sender As Object, e As EventArgs) Handles btnRefFldr.Click
        Try
            ' The dialog opens on the current folder only if that folder exists. Cancelling leaves
            ' the text box unchanged.
            Dim fileDialog As New FolderBrowserDialog
            fileDialog.Description = "出力フォルダを選択してください"

            '初期表示のフォルダをセットする
            If System.IO.Directory.Exists(txtOutFldr.Text) Then
                fileDialog.SelectedPath = txtOutFldr.Text
            End If
            If fileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                txtOutFldr.Text = fileDialog.SelectedPath
            End If

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' 全選択ボタンクリック
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnAllSel_Click(sender As Object, e As EventArgs) Handles btnAllSel.Click
        Try
            ' Sets every row's CHK cell from code, which does not go through CellContentClick.
            ' gSelNum is therefore set to the full row count here rather than counted up.
            For dgvindex As Integer = 0 To dgvSearchList.RowCount - 1
                dgvSearchList.Rows(dgvindex).Cells("CHK").Value = True
            Next

            '選択件数を全件とする
            gSelNum = dgvSearchList.RowCount

            'サマリー部の件数更新
            SubUpdateKensuList()

            ' Clears any highlighted cells left after the bulk change.
            dgvSearchList.ClearSelection()

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

        End Try


    End Sub

    ''' <summary>
    ''' 全選択解除クリック
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnAllCan_Click(sender As Object, e As EventArgs) Handles btnAllCan.Click

        Try
            ' Mirror of select-all: every CHK cell is cleared and the count is zeroed. The summary
            ' then recounts checked rows only, so all its counts become 0.
            For dgvindex As Integer = 0 To dgvSearchList.RowCount - 1
                dgvSearchList.Rows(dgvindex).Cells("CHK").Value = False
            Next
            '選択件数を0とする
            gSelNum = 0

            'サマリー部の件数更新
            SubUpdateKensuList()

            dgvSearchList.ClearSelection()

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

        End Try


    End Sub

    ''' <summary>
    ''' データグリッドビューをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvSearchList_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSearchList.CellContentClick

        ' Header clicks arrive with a RowIndex of -1 and are ignored.
        If e.RowIndex >= 0 Then

            'チェックボックスがクリックされた時
            If e.ColumnIndex = 0 Then
                'チェック状態を切り替える
                If dgvSearchList.Rows(e.RowIndex).Cells("CHK").Value = False Then
                    '選択件数を+1にする
                    dgvSearchList.Rows(e.RowIndex).Cells("CHK").Value = True
                    ' Each click on column 0 toggles the value here and moves gSelNum by one. The
                    ' count matches the number of checked rows only as long as every change goes
                    ' through this handler, the bulk handlers or a search.
                    gSelNum += 1
                Else
                    '選択件数を―1にする
                    dgvSearchList.Rows(e.RowIndex).Cells("CHK").Value = False
                    ' The count is never taken below zero, even if it has already drifted from the
                    ' grid.
                    If gSelNum >= 1 Then
                        gSelNum -= 1
                    End If

                End If

                'サマリー部の件数更新
                SubUpdateKensuList()

            End If
            '参照ボタン押下時、入力画面に遷移する
            If e.ColumnIndex = 1 Then

                ' Both input forms are declared outside the inner Try so that Finally can dispose
                ' whichever one was created.
                Dim sfrmNyuryokuG01 As G071_SrvTeikyoInput01 = Nothing
                Dim sfrmNyuryokuG02 As G072_SrvTeikyoInput02 = Nothing

                ' The row's SVCKND_CODE picks the input form: 01 and 02 each open their own form,
                ' passing the row's SVC_YM, CITY_NO and JKSY_NO. Any other code opens nothing, yet
                ' the list is still re-searched and this form shown again. The form is hidden
                ' first and shown again after the modal dialog closes.
                Try

                    'キーとなる情報はわたす
                    '提供年月(6桁)　市町村番号（6桁） 受給者証番号（10桁）
                    Me.Hide()

                    'サービス種類コードにより呼び出す画面を分ける
                    If dgvSearchList.Rows(e.RowIndex).Cells("SVCKND_CODE").Value = "01" Then
                        '移動支援
                        sfrmNyuryokuG01 = New G071_SrvTeikyoInput01
                        ' 提供年月
                        sfrmNyuryokuG01.pSrvTeikyoYM = dgvSearchList.Rows(e.RowIndex).Cells("SVC_YM").Value
                        ' 市町村番号
                        sfrmNyuryokuG01.pSyokisaiCityNo = dgvSearchList.Rows(e.RowIndex).Cells("CITY_NO").Value
                        ' 受給者番号
                        sfrmNyuryokuG01.pJksyNo = dgvSearchList.Rows(e.RowIndex).Cells("JKSY_NO").Value
                        'オーナーを渡してモーダル表示
                        sfrmNyuryokuG01.ShowDialog(Me)

                    ElseIf dgvSearchList.Rows(e.RowIndex).Cells("SVCKND_CODE").Value = "02" Then
                        '日中一時
                        sfrmNyuryokuG02 = New G072_SrvTeikyoInput02
                        ' 提供年月
                        sfrmNyuryokuG02.pSrvTeikyoYM = dgvSearchList.Rows(e.RowIndex).Cells("SVC_YM").Value
                        ' 市町村番号
                        sfrmNyuryokuG02.pSyokisaiCityNo = dgvSearchList.Rows(e.RowIndex).Cells("CITY_NO").Value
                        ' 受給者番号
                        sfrmNyuryokuG02.pJksyNo = dgvSearchList.Rows(e.RowIndex).Cells("JKSY_NO").Value
                        'オーナーを渡してモーダル表示
                        sfrmNyuryokuG02.ShowDialog(Me)

                    End If
                    '再検索する
                    SubSrvTeikyoSearch(True)

                    '自身の画面を再表示
                    MyBase.Show()

                Catch ex As Exception
                    ' On error the hidden form is shown again before the message appears.
                    Dim logText = New Common.Log.LogTextFile("_CSCT")
                    logText.WriteLine(vbCrLf & _
                            "エラー発生日時：" & Now.ToString & vbCrLf & _
                            "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                            "エラー内容：" & ex.ToString & vbCrLf)
                    logText.Close()
                    logText = Nothing

                    MyBase.Show()
                    ShowMessage("E900", Nothing)

                Finally
                    ' Only the form that was created is non-Nothing, so at most one of the two
                    ' Dispose calls runs.
                    If Not IsNothing(sfrmNyuryokuG01) Then
                        sfrmNyuryokuG01.Dispose()
                        sfrmNyuryokuG01 = Nothing
                    End If
                    If Not IsNothing(sfrmNyuryokuG02) Then
                        sfrmNyuryokuG02.Dispose()
                        sfrmNyuryokuG02 = Nothing
                    End If

                End Try
            End If
        End If

    End Sub
    ''' <summary>
    ''' サービス提供実績記録票の作成ボタン押下
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnCleate_Click(sender As Object, e As EventArgs) Handles btnCleate.Click

        Try

            ' Re-entry guard; only Application_Idle clears it.
            If gBtnProcessing Then
                Exit Sub
            End If

            gBtnProcessing = True

            '入力チェック
            '請求年月：必須入力・和暦存在する年月、出力フォルダ：必須入力・200文字以下・存在するフォルダ
            If String.IsNullOrWhiteSpace(txtSeikyuYY.Text) OrElse String.IsNullOrWhiteSpace(txtSeikyuMM.Text) Then
                ' The checks run in a fixed order and stop at the first failure. The order is:
                ' billing month present, folder present and at most 200 characters, billing month
                ' a valid era month, folder exists, at least one row checked, then user
                ' confirmation.
                ShowMessage("E003", "請求年月")
                Exit Sub
            End If

            If String.IsNullOrWhiteSpace(txtOutFldr.Text) Then
                ShowMessage("E003", "出力フォルダ")
                Exit Sub
            ElseIf txtOutFldr.Text.Length > 200 Then
                ShowMessage("E005", "出力フォルダ", "200文字以下")
                Exit Sub
            End If

            ' Built the same way as the search check. A blank year or month has already been
            ' rejected above, so PadLeft always gets at least one digit.
            If CheckWareki(cmbSeikyuGG.SelectedValue.ToString() & _
                           txtSeikyuYY.Text.PadLeft(2, "0") & "年" & _
                           txtSeikyuMM.Text.PadLeft(2, "0") & "月", _
                           "ggyy年MM月") = False Then
                ShowMessage("E007", "請求年月")
                Exit Sub
            End If

            If Not System.IO.Directory.Exists(txtOutFldr.Text) Then
                '選択されたフォルダが存在しない場合はエラー
                ShowMessage("E009", "出力フォルダ")
                Exit Sub
            End If

            '1件は選択されていることのチェック
            Dim blnCheck As Boolean = False
            ' Scans the grid rather than relying on gSelNum, so this check holds even if the
            ' counter has drifted. The first checked row ends the scan.
            For i = 0 To dgvSearchList.Rows.Count - 1
                If dgvSearchList.Rows(i).Cells("CHK").Value = True Then
                    blnCheck = True
                    Exit For
                End If
            Next

            If blnCheck = False Then
                ShowMessage("E002", "作成するサービス提供実績記録票情報")
                Exit Sub
            End If

            '確認メッセージ
            If ShowMessage("Q001", "選択されているサービス提供実績記録票情報を" & vbCrLf & "作成") = MsgBoxResult.Cancel Then
                ' Cancel ends the operation; any other answer goes on to the export.
                Exit Sub
            End If

            ' FncZ61CsvOutput returns 0 on success, 1 when the user declines to overwrite an
            ' existing file, and -1 after an error it has already logged and reported. Only 0
            ' saves the folder and re-searches.
            Dim iRet As Integer
            'サービス提供実績記録票CSV作成処理
            iRet = FncZ61CsvOutput()

            '成功の場合、メッセージを表示
            If iRet = 0 Then
                ' The folder is saved only after a successful write, so a failed export keeps the
                ' previously saved folder.
                My.Settings.G080_OutputPath_CSV = txtOutFldr.Text
                My.Settings.Save()
                ShowMessage("I001", "サービス提供実績記録票情報の作成")

                'データセットに飛ばす。
                SubSrvTeikyoSearch(True)
            End If

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing


            ShowMessage("E900", Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' PDF出力ボタン押下
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnPDFConv_Click(sender As Object, e As EventArgs) Handles btnPDFConv.Click

        Try
            If gBtnProcessing Then
                Exit Sub
            End If

            gBtnProcessing = True

            ' PDF output validates the folder and the selection the same way as CSV output, but it
            ' does not check the billing month, which it never reads.
            If String.IsNullOrWhiteSpace(txtOutFldr.Text) Then
                ShowMessage("E003", "出力フォルダ")
                Exit Sub
            ElseIf txtOutFldr.Text.Length > 200 Then
                ShowMessage("E005", "出力フォルダ", "200文字以下")
                Exit Sub
            End If

            If Not System.IO.Directory.Exists(txtOutFldr.Text) Then
                '選択されたエクスポートフォルダが存在しない場合はエラー
                ShowMessage("E009", "出力フォルダ")
                Exit Sub
            End If

            '1件は選択されていることのチェック
            Dim blnCheck As Boolean = False
            For i = 0 To dgvSearchList.Rows.Count - 1
                If dgvSearchList.Rows(i).Cells("CHK").Value = True Then
                    blnCheck = True
                    Exit For
                End If
            Next

            If blnCheck = False Then
                ShowMessage("E002", "PDF出力するサービス提供実績記録票情報")
                Exit Sub
            End If

            '確認メッセージ
            If ShowMessage("Q001", "選択されているサービス提供実績記録票情報を" & vbCrLf & "PDF出力") = MsgBoxResult.Cancel Then
                Exit Sub
            End If

            '帳票PDF作成処理
            If FncRepOutput() Then
                ' On success the folder is saved under the same setting the CSV export uses.
                ' Unlike CSV output, no re-search follows, so the ticks and counts stay as they
                ' were.
                My.Settings.G080_OutputPath_CSV = txtOutFldr.Text
                My.Settings.Save()
                ShowMessage("I001", "サービス提供実績記録票情報のPDF出力")
            End If

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing


            ShowMessage("E900", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' 閉じるボタンクリック
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' データをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubSrvTeikyoSearch(ByVal bReFlg As Boolean)

        Dim tmpDb As Common.DataBase.AccessAccdb = Nothing
        ' apList is filled in the positional order the SEL_SearchList query expects: office
        ' number, provision start, provision end, city, recipient number, service info, creation
        ' status. Reordering these Adds changes which condition each value fills.
        Dim apList As New List(Of String)
        Dim sSvcYMSt As String = String.Empty
        Dim sSvcYMEnd As String = String.Empty
        ' Sent in place of the selected value for any filter combo whose selected value is "0".
        Dim sStrNull As String = String.Empty

        Try
            ' The wait cursor is restored in Finally on every path.
            Cursor = Cursors.WaitCursor
            '条件をリストに詰める
            'sql文の順番に追加する
            '事業所番号
            apList.Add(gOfficeNo)

            '提供年月 は指定なしの場合空で渡す
            If rbSvcYM_Y.Checked Then
                ' The month range is converted only when the range radio is checked; otherwise
                ' both positions get the initial empty strings. The refresh callers pass True and
                ' reach this point without the checks in btnSearch_Click.
                sSvcYMSt = WarekiToSeireki(cmbSvcYMSt_GG.SelectedValue.ToString() & txtSvcYMSt_YY.Text.PadLeft(2, "0") & "年" & _
                                       txtSvcYMSt_MM.Text.PadLeft(2, "0") & "月", "ggyy年MM月")
                sSvcYMEnd = WarekiToSeireki(cmbSvcYMEnd_GG.SelectedValue.ToString() & txtSvcYMEnd_YY.Text.PadLeft(2, "0") & "年" & _
                                       txtSvcYMEnd_MM.Text.PadLeft(2, "0") & "月", "ggyy年MM月")
            End If
            apList.Add(sSvcYMSt)
            apList.Add(sSvcYMEnd)


            '市区町村コード 条件が0の場合は空を渡す
            If cmbCity.SelectedValue.ToString = "0" Then
                ' Each filter combo sends its selected value unless that value is "0", in which
                ' case sStrNull is sent instead.
                apList.Add(sStrNull)
            Else
                apList.Add(cmbCity.SelectedValue.ToString)
            End If

            '受給者番号
            apList.Add(txtJksyNo.Text)

            'サービス情報 条件が0の場合は空を渡す
            If cmbSvcInfo.SelectedValue.ToString = "0" Then
                apList.Add(sStrNull)
            Else
                apList.Add(cmbSvcInfo.SelectedValue.ToString)
            End If

            '作成状況 条件が0の場合は空を渡す
            If cmbOutSts.SelectedValue.ToString = "0" Then
                apList.Add(sStrNull)
            Else
                apList.Add(cmbOutSts.SelectedValue.ToString)
            End If


            'Accessデータベース接続
            tmpDb = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            tmpDb.Connect()

            ' データセットを生成する
            Dim sltb As DataTable = tmpDb.GetDataSetForResource(gAsmName & ".SrvTeikyoOutput", "SEL_SearchList", apList.ToArray).Tables(0)

            '取得した検索結果の行数が1件以上の場合はDatagridviewに値をセットする
            '検索結果が0件の場合はメッセージを表示し、処理を終了する
            If sltb.Rows.Count >= 1 Then
                '該当データがある場合DataGridviewに値をセットする
                dgvSearchList.DataSource = sltb
            Else
                ' bReFlg is True on refreshes after an edit or a CSV export. In that case an empty
                ' result clears the grid silently instead of showing E009.
                If Not bReFlg Then
                    ShowMessage("E009", "検索条件に一致するデータ")
                End If
                ' The empty table is still bound so the previous results disappear. The summary is
                ' then rebuilt, which stops early because the grid is empty.
                dgvSearchList.DataSource = sltb
                SubUpdateKensuList()
                Exit Sub
            End If


            ' A new result set starts with every row checked and gSelNum equal to the row count,
            ' so a refresh discards the user's earlier ticks.
            For dgvindex As Integer = 0 To dgvSearchList.RowCount - 1
                dgvSearchList.Rows(dgvindex).Cells("CHK").Value = True
            Next

            '選択件数を全件とする
            gSelNum = dgvSearchList.RowCount

            dgvSearchList.ClearSelection()

            'サマリー部の件数更新
            Call SubUpdateKensuList()


        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)
        Finally
            ' オブジェクトがメモリ上に存在しているかチェック
            If Not IsNothing(tmpDb) Then
                If tmpDb.IsConnect Then
                    ' 切断する
                    tmpDb.DisConnect()
                End If

                tmpDb = Nothing
            End If
            Cursor = Cursors.Default

        End Try
    End Sub
    ''' <summary>
    ''' サービス提供実績記録票のCSV出力を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Function FncZ61CsvOutput() As Integer

        Dim tmpDb As Common.DataBase.AccessAccdb = Nothing
        Dim apList As List(Of String)
        Dim sFileName As String = String.Empty      '出力ファイル名
        ' Tells Catch whether Rollback is needed. It is set right after TransStart and cleared
        ' right after Commit, so an error after the commit does not try to roll back.
        Dim bTranStart As Boolean = False   'トランザクション開始済フラグ
        ' The first query result defines the columns of dtTmp through Clone. Later results are
        ' appended with ImportRow, which copies values into columns of the same name.
        Dim FirstFlg As Boolean = False     'テーブルコピー制御フラグ
        ' Starts at 1 so that the progress display shows the position of the row being processed.
        Dim SorNum As Integer = 1           '処理済件数
        ' Created up front so that Finally can close it on any path, including the early Return 1.
        Dim frmProcess As New G081_Process

        Try
            '請求年月（西暦）取得
            Dim sSeikyuYM As String = WarekiToSeireki(cmbSeikyuGG.SelectedValue.ToString & _
                          txtSeikyuYY.Text.PadLeft(2, "0") & "年" & txtSeikyuMM.Text.PadLeft(2, "0") & "月", "ggyy年MM月")

            '「出力フォルダ」＋「\Z61_」＋「請求年月（西暦ＹＹＹＹＭＭ）」＋「_」＋「事業所番号」＋「_」＋「YYYYMMDDHH24MISS」＋「.csv」
            'ファイル生成
            sFileName = txtOutFldr.Text & "\Z61_" & sSeikyuYM & "_" & gOfficeNo & "_" & _
                Now.ToString("yyyyMMddHHmmss") & ".csv"

            '出力ファイル存在チェック
            If System.IO.File.Exists(sFileName) = True Then
                ' The file name carries a timestamp to the second, so this prompt appears only
                ' when a file of exactly that name already exists. Declining returns 1 before the
                ' database is opened.
                If ShowMessage("Q001", "出力フォルダに同名のファイルが存在します。" & vbCrLf & "上書き") = MsgBoxResult.Cancel Then
                    'メッセージが「いいえ」の場合
                    Return 1
                End If
            End If
            ' The cursor is set only after the prompt, so a declined overwrite never shows a wait
            ' cursor.
            Cursor = Cursors.WaitCursor

            'データ出力処理
            Dim dtTmp As New DataTable

            'Accessデータベース接続
            tmpDb = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            ' Every status update runs inside the one transaction opened next, so either every
            ' checked row is marked or, after any error, none is.
            tmpDb.Connect()

            'トランザクション開始
            tmpDb.TransStart()
            'トランザクション開始済
            bTranStart = True

            ' One list is reused for every row and cleared at the end of each iteration. The
            ' select and the status update for a row therefore receive the same six values: month,
            ' city, office, recipient, service kind and billing month.
            apList = New List(Of String)

            With frmProcess
                ' 処理件数を設定する
                .ProcessCount = gSelNum
                ' 進行状況を表示するフォームを表示する
                .Show()
                'タイトル用の文言を設定
                .txtTitle.Text = "処理中・・・"
                ' 画面上部にテキストボックスのカーソルがあると動きが目視できないため
                ' わざとフォーカス位置をタイトル位置に移動する
                .ActiveControl = Nothing
                '一旦テキストボックスを再表示して動きを反映させる
                .txtTitle.Refresh()

                ' Rows are visited in grid order and only checked ones are exported, so the CSV
                ' follows the on-screen order.
                For i As Integer = 0 To dgvSearchList.RowCount - 1

                    ' The progress text and bar show SorNum, the 1-based position among the
                    ' checked rows, against gSelNum.
                    If dgvSearchList.Rows(i).Cells("CHK").Value = True Then
                        ' 処理件数を設定する
                        .txtPrecess.Text = SorNum & " / " & gSelNum & " 件"
                        ' 進行状況バーの設定
                        .pbProgress.Value = SorNum         ' 現在の処理数
                        ' 画面上部にテキストボックスのカーソルがあると動きが目視できないため
                        ' わざとフォーカス位置をタイトル位置に移動する
                        .ActiveControl = Nothing
                        '一旦テキストボックスを再表示して動きを反映させる
                        .txtPrecess.Refresh()

                        '取得・更新条件
                        apList.Add(dgvSearchList.Rows(i).Cells("SVC_YM").Value.ToString())
                        apList.Add(dgvSearchList.Rows(i).Cells("CITY_NO").Value.ToString())
                        apList.Add(gOfficeNo)
                        apList.Add(dgvSearchList.Rows(i).Cells("JKSY_NO").Value.ToString())
                        apList.Add(dgvSearchList.Rows(i).Cells("SVCKND_CODE").Value.ToString())
                        apList.Add(sSeikyuYM)

                        Dim dTmp As DataTable
                        ' Each row may return zero or more records, and all of them are appended
                        ' to dtTmp. Three checked rows returning 2, 0 and 5 records give a 7-line
                        ' CSV.
                        dTmp = tmpDb.GetDataSetForResource(gAsmName & ".SrvTeikyoOutput", "SEL_GetTBD007Rec", apList.ToArray).Tables(0)

                        '初回だけコピーする
                        If (Not FirstFlg) Then
                            ' Clone copies only the schema, not the rows. The first result's rows
                            ' are then imported by the loop below like any other result's.
                            dtTmp = dTmp.Clone
                            FirstFlg = True
                        End If

                        For j As Integer = 0 To dTmp.Rows.Count - 1
                            dtTmp.ImportRow(dTmp.Rows(j))
                        Next

                        '作成ステータス更新
                        tmpDb.ExecuteSqlForResource(gAsmName & ".SrvTeikyoOutput", "UPD_CreateStatus", apList.ToArray)

                        ' Clearing here is needed because the next checked row builds its six
                        ' parameters starting from an empty list.
                        apList.Clear()

                        SorNum += 1

                    End If
                Next

                ' 処理件数を設定する
                .txtPrecess.Text = gSelNum & " / " & gSelNum & " 件"
                .txtPrecess.Refresh()
                ' 進行状況バーの設定
                .pbProgress.Value = gSelNum         ' 現在の処理数
                ' 画面上部にテキストボックスのカーソルがあると動きが目視できないため
                ' わざとフォーカス位置をタイトル位置に移動する
                .ActiveControl = Nothing
                .pbProgress.Refresh()
                'タイトル表示をCSV出力処理中に変更
                .txtTitle.Text = "CSV出力処理中・・・"
                ' 画面上部にテキストボックスのカーソルがあると動きが目視できないため
                ' わざとフォーカス位置をタイトル位置に移動する
                .ActiveControl = Nothing
                '一旦テキストボックスを再表示して動きを反映させる
                .txtTitle.Refresh()
                .txtPrecess.Text = String.Empty
                ' 画面上部にテキストボックスのカーソルがあると動きが目視できないため
                ' わざとフォーカス位置をタイトル位置に移動する
                .ActiveControl = Nothing
                '一旦テキストボックスを再表示して動きを反映させる
                .txtPrecess.Refresh()

                'CSV出力
                Using declOffice As New System.IO.StreamWriter(sFileName, False, System.Text.Encoding.GetEncoding("Shift_JIS"))

                    ' The file is opened with append set to False, so a same-named file, already
                    ' confirmed above, is overwritten; the text is written as Shift_JIS. cntLast
                    ' is the index of the final column, and a comma follows every column before
                    ' it, so three columns are written as a,b,c and then CRLF.
                    Dim cnt As Integer = dtTmp.Columns.Count
                    Dim cntLast As Integer = cnt - 1

                    'データ出力
                    For Each dr As DataRow In dtTmp.Rows
                        For i As Integer = 0 To cnt - 1
                            ' Each value is written with ToString and no quoting, so a DBNull
                            ' becomes an empty field.
                            Dim SndStr As String = dr(i).ToString
                            declOffice.Write(SndStr)
                            If (cntLast > i) Then
                                declOffice.Write(","c)
                            End If
                        Next
                        declOffice.Write(vbCrLf)
                    Next

                End Using

                'コミット
                tmpDb.Commit()
                ' The commit comes after the file has been written. A failure while writing
                ' therefore rolls back the status changes, and Catch deletes the file.
                bTranStart = False

                'ラベルを空に戻す
                .txtTitle.Text = String.Empty

                'Close処理
                .Close()

            End With

            Return 0

        Catch ex As Exception
            ' Rollback runs only if the transaction was begun and has not yet been committed.
            If bTranStart Then
                tmpDb.Rollback()
            End If

            ' On any error a file with this name is deleted. That includes a file that existed
            ' before this run and was confirmed for overwrite but not yet rewritten.
            If System.IO.File.Exists(sFileName) Then
                System.IO.File.Delete(sFileName)
            End If

            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf &
                              "エラー発生日時：" & Now.ToString & vbCrLf &
                              "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf &
                              "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)

            ' -1 marks a failure that has already been reported, so the caller shows nothing more.
            Return -1

        Finally
            'プログレスを閉じる
            If Not frmProcess.IsDisposed Then
                ' Closing a form opened with Show disposes it, so after the success path's Close
                ' there is nothing left to do here. On errors this closes the progress form that
                ' is still open.
                frmProcess.Close()
            End If

            If Not IsNothing(tmpDb) Then
                If tmpDb.IsConnect Then
                    ' 切断する
                    tmpDb.DisConnect()
                End If

                tmpDb = Nothing
            End If
            ' Resetting the cursor in Finally also covers the early Return 1.
            Cursor = Cursors.Default

        End Try

    End Function

    ''' <summary>
    ''' 帳票出力
    ''' </summary>
    ''' <remarks></remarks>
    Private Function FncRepOutput() As Boolean

        ' Writes one PDF per checked row through fncCreateRep01 or fncCreateRep02. There is no
        ' transaction and no status update, so PDFs written before a failure stay in the folder.
        ' The office name is read from Rows(0) before the loop, so a missing office record fails
        ' the whole run before any file is written. On error this logs, shows E900 and returns
        ' False.
        Dim tmpDb As Common.DataBase.AccessAccdb = Nothing
        Dim SorNum As Integer = 1           '処理済件数
        Dim frmProcess As New G081_Process

        Try
            Cursor = Cursors.WaitCursor

            'Accessデータベース接続
            tmpDb = New Common.DataBase.AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            tmpDb.Connect()

            '事業所名称を取得
            Dim OfficeName As String = tmpDb.GetDataSetForResource(gAsmName & ".Office", "SEL_OfficeInfo", gOfficeNo).Tables(0).Rows(0).Item("OFFICE_NAME_KANJI").ToString

            With frmProcess
                ' 処理件数を設定する
                .ProcessCount = gSelNum
                ' 進行状況を表示するフォームを表示する
                .Show()
                'タイトル用の文言を設定
                .txtTitle.Text = "処理中・・・"
                ' 画面上部にテキストボックスのカーソルがあると動きが目視できないため
                ' わざとフォーカス位置をタイトル位置に移動する
                .ActiveControl = Nothing
                '一旦テキストボックスを再表示して動きを反映させる
                .txtTitle.Refresh()


                ' Same grid-order scan as the CSV export; each checked row produces exactly one
                ' PDF.
                For i As Integer = 0 To dgvSearchList.RowCount - 1

                    If dgvSearchList.Rows(i).Cells("CHK").Value = True Then
                        ' 処理件数を設定する
                        .txtPrecess.Text = SorNum & "  /  " & gSelNum & " 件"
                        ' 進行状況バーの設定
                        .pbProgress.Value = SorNum         ' 現在の処理数
                        ' 画面上部にテキストボックスのカーソルがあると動きが目視できないため
                        ' わざとフォーカス位置をタイトル位置に移動する
                        .ActiveControl = Nothing
                        '一旦テキストボックスを再表示して動きを反映させる
                        .txtPrecess.Refresh()

                        ' SVC_YM is the western yyyyMM used in queries and file names, while
                        ' SVC_YM_W is the era text printed on the form.
                        Dim SrvTeikyoYM_S As String = dgvSearchList.Rows(i).Cells("SVC_YM").Value.ToString()       '提供年月（西暦）
                        Dim SrvTeikyoYM_W As String = dgvSearchList.Rows(i).Cells("SVC_YM_W").Value.ToString()      '提供年月（和暦）
                        Dim SyokisaiCityNo As String = dgvSearchList.Rows(i).Cells("CITY_NO").Value.ToString()      '市町村番号
                        Dim SyokisaiCityName As String = dgvSearchList.Rows(i).Cells("CITY_NAME").Value.ToString()      '市町村名
                        Dim JksyNo As String = dgvSearchList.Rows(i).Cells("JKSY_NO").Value.ToString()
                        Dim SrvKndCode As String = dgvSearchList.Rows(i).Cells("SVCKND_CODE").Value.ToString()

                        '市町村番号と政令指定都市の住所コードは6桁目が異なる
                        Dim MastCityDt As DataTable = tmpDb.GetDataSetForResource(gAsmName & ".City", "SEL_CityNo", SyokisaiCityNo).Tables(0)
                        Dim CityNo As String = String.Empty
                        ' If the city table returns a row, its CITY_NO becomes CityNo, the value
                        ' the report functions compare with their special city numbers. With no
                        ' row, the registered city number is used unchanged.
                        If MastCityDt.Rows.Count > 0 Then
                            CityNo = MastCityDt.Rows(0)("CITY_NO").ToString
                        Else
                            CityNo = SyokisaiCityNo
                        End If

                        '利用者情報の取得
                        Dim JksyInfoDt As DataTable = tmpDb.GetDataSetForResource(gAsmName & ".Jyukyusya", "SEL_JksyInfoKihon",
                                                                                    gOfficeNo, SyokisaiCityNo, JksyNo).Tables(0)
                        Dim JksyNameKana As String = String.Empty        'ふりがな（氏名）
                        Dim JidoNameKana As String = String.Empty        'ふりがな（児童氏名）

                        ' Missing recipient info leaves both kana names empty rather than failing.
                        If JksyInfoDt.Rows.Count > 0 Then
                            JksyNameKana = JksyInfoDt.Rows(0)("JKSY_NAME_KANA").ToString
                            JidoNameKana = JksyInfoDt.Rows(0)("JIDO_NAME_KANA").ToString
                        End If

                        ' The prefix joins office, service kind, provision month, city and
                        ' recipient with underscores; the _NNN suffix and .pdf follow it.
                        Dim FilePreFix As String = gOfficeNo & "_" & SrvKndCode & "_" & SrvTeikyoYM_S & "_" & SyokisaiCityNo & "_" & JksyNo

                        '出力ファイル名作成
                        Dim FileSetNum As Integer
                        ' The sequence number is one more than the number of PDFs whose names
                        ' begin with this prefix, so repeated exports add new files. Example: with
                        ' _001 and _002 present, the next file ends in _003.pdf. If a file was
                        ' deleted, the number is raised until it names no existing file.
                        FileSetNum = System.IO.Directory.GetFiles(txtOutFldr.Text, FilePreFix & "*.pdf", System.IO.SearchOption.TopDirectoryOnly).Length + 1
                        Do While System.IO.File.Exists(txtOutFldr.Text & "\" & FilePreFix & "_" & FileSetNum.ToString("000") & ".pdf")
                            FileSetNum += 1
                        Loop
                        ' ToString("000") pads the sequence to three digits; past 999 the number
                        ' simply grows to four digits.
                        Dim FilePath As String = txtOutFldr.Text & "\" & FilePreFix & "_" & FileSetNum.ToString("000") & ".pdf"

                        'サービス種類コードにより作成する帳票を分ける
                        If SrvKndCode = "01" Then

                            '提供年月　市町村番号　事業所番号　受給者証番号が同一の組み合わせのデータ
                            fncCreateRep01(tmpDb, SrvTeikyoYM_S, SrvTeikyoYM_W, gOfficeNo, OfficeName, CityNo, SyokisaiCityNo, SyokisaiCityName, JksyNo, JksyNameKana,
                                        JidoNameKana, FilePath)
                        Else
                            ' Every service kind other than 01 goes to fncCreateRep02, not only
                            ' 02.
                            fncCreateRep02(tmpDb, SrvTeikyoYM_S, SrvTeikyoYM_W, gOfficeNo, OfficeName, CityNo, SyokisaiCityNo, SyokisaiCityName, JksyNo, JksyNameKana,
                                        JidoNameKana, FilePath)

                        End If

                        ' SorNum advances only after a PDF call returns. An exception inside
                        ' either report function leaves the loop through the Catch below.
                        SorNum += 1

                    End If

                Next

                ' 処理件数を設定する
                .txtPrecess.Text = gSelNum & " / " & gSelNum & " 件"
                .txtPrecess.Refresh()
                ' 進行状況バーの設定
                .pbProgress.Value = gSelNum         ' 現在の処理数
                ' 画面上部にテキストボックスのカーソルがあると動きが目視できないため
                ' わざとフォーカス位置をタイトル位置に移動する
                .ActiveControl = Nothing
                .pbProgress.Refresh()
                '終了後にタイトル表示を消す処理
                .txtTitle.Text = String.Empty
                'Close処理
                .Close()

            End With

            ' True lets the caller save the folder and show I001; False follows an error that has
            ' already been logged and shown.
            Return True

        Catch ex As Exception

            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                    "エラー発生日時：" & Now.ToString & vbCrLf & _
                    "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                    "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing
            ShowMessage("E900", Nothing)
            Return False

        Finally
            If Not frmProcess.IsDisposed Then
                frmProcess.Close()
            End If


            If Not IsNothing(tmpDb) Then
                If tmpDb.IsConnect Then
                    ' 切断する
                    tmpDb.DisConnect()
                End If

                tmpDb = Nothing
            End If
            Cursor = Cursors.Default

        End Try
    End Function

#Region "帳票作成処理実行結果"

    ''' <summary>
    ''' Rebuilds the summary grid with one column per run of consecutive search rows sharing
    ''' SVC_YM_W, and two rows counting the checked rows of service kind 01 and 02. Runs are found
    ''' by a control break over grid order, so a month that appears in two separate runs gets two
    ''' columns. Kinds other than 01 and 02 are not counted.
    ''' </summary>
    Private Sub SubUpdateKensuList()

        Try
            ' These three lists stay parallel: index n holds one month label and its two counts.
            Dim llistSvcYmW As List(Of String) = New List(Of String)     '提供年月(和暦)
            Dim lobjPoSvc01 As List(Of String) = New List(Of String)      ' 移動支援
            Dim lobjPoSvc02 As List(Of String) = New List(Of String)      ' 日中一時支援

            Dim lstPreSvcYmW As String = String.Empty
            Dim lstSndSvcYmW As String = String.Empty
            Dim leadDataKnd As Integer = 0
            Dim lackSrvTeikyoKnd As Integer = 0
            ' True until the first row has been read, marking that row as the start of the first
            ' run.
            Dim lflgSetCityNo As Boolean = True

            '件数情報のデータグリッドビュー初期化
            dgvKensuList.Rows.Clear()

            ' DataGridViewの「列」をクリア
            If dgvKensuList.Columns.Count > 0 Then
                ' RemoveAt(0) repeated Count times empties the collection. The loop bound is
                ' evaluated once at the start, so removing from the front never skips a column.
                For i As Integer = 0 To dgvKensuList.Columns.Count - 1
                    dgvKensuList.Columns.RemoveAt(0)
                Next
            End If

            '検索結果がなければ処理を終了する
            If dgvSearchList.Rows.Count = 0 Then
                ' With no search rows, the summary is left with no rows and no columns.
                Exit Sub
            End If

            ' Rows in order W1 (01, checked), W1 (02, checked), W2 (01, unchecked) give columns W1
            ' and W2, with 移動支援 counts of 1 and 0 and 日中一時支援 counts of 1 and 0.
            For dtaindex As Integer = 0 To (dgvSearchList.Rows.Count - 1)

                '提供年月(和暦)取得
                lstSndSvcYmW = dgvSearchList.Rows(dtaindex).Cells("SVC_YM_W").Value.ToString()

                ' 一回目はそのまま採用(２回目からデータ比較を行う)
                If lflgSetCityNo Then
                    lstPreSvcYmW = lstSndSvcYmW
                    'チェックされている行のみ数える
                    If dgvSearchList.Rows(dtaindex).Cells("CHK").Value = True Then
                        '#サービスコード
                        If dgvSearchList.Rows(dtaindex).Cells("SVCKND_CODE").Value.ToString() = "01" Then
                            leadDataKnd += 1
                        ElseIf dgvSearchList.Rows(dtaindex).Cells("SVCKND_CODE").Value.ToString() = "02" Then
                            lackSrvTeikyoKnd += 1
                        End If

                    End If
                    lflgSetCityNo = False


                Else
                    ' ２つの提供年月が一致しないブレイク処理
                    If lstPreSvcYmW <> lstSndSvcYmW Then
                        'そのブレイク前のデータのリストへの格納
                        llistSvcYmW.Add(lstPreSvcYmW)
                        ' On a month change the finished run's label and counts are stored.
                        ' Counting then restarts at zero, and the current row is counted in the
                        ' new run.
                        lobjPoSvc01.Add(leadDataKnd)
                        lobjPoSvc02.Add(lackSrvTeikyoKnd)

                        lstPreSvcYmW = lstSndSvcYmW

                        '0からカウントスタート
                        leadDataKnd = 0
                        lackSrvTeikyoKnd = 0
                        If dgvSearchList.Rows(dtaindex).Cells("CHK").Value = True Then
                            '#サービスコード
                            If dgvSearchList.Rows(dtaindex).Cells("SVCKND_CODE").Value.ToString() = "01" Then
                                leadDataKnd += 1
                            ElseIf dgvSearchList.Rows(dtaindex).Cells("SVCKND_CODE").Value.ToString() = "02" Then
                                lackSrvTeikyoKnd += 1
                            End If

                        End If

                    Else
                        'チェックされている行のみ数える
                        If dgvSearchList.Rows(dtaindex).Cells("CHK").Value = True Then
                            '#サービスコード
                            If dgvSearchList.Rows(dtaindex).Cells("SVCKND_CODE").Value.ToString() = "01" Then
                                leadDataKnd += 1
                            ElseIf dgvSearchList.Rows(dtaindex).Cells("SVCKND_CODE").Value.ToString() = "02" Then
                                lackSrvTeikyoKnd += 1
                            End If

                        End If

                    End If
                End If
            Next
            'ループを抜けた後、最後の行の値をリストに格納
            llistSvcYmW.Add(lstSndSvcYmW)
            ' After the loop the last run is stored. lstSndSvcYmW holds the last row's month,
            ' which is also the open run's month.
            lobjPoSvc01.Add(leadDataKnd)
            lobjPoSvc02.Add(lackSrvTeikyoKnd)

            ' -------------------------------------
            ' データグリッドビューにカラムおよびリストの値を表示
            ' -------------------------------------
            ' 自動列作成をOFF
            dgvKensuList.AutoGenerateColumns = False
            ' 列数を指定
            dgvKensuList.ColumnCount = llistSvcYmW.Count + 1

            ' -------------------------------------
            ' ①明細のカラム名（見出し）設定
            ' -------------------------------------
            dgvKensuList.Columns(0).HeaderText = "サービス情報"

            '列ヘッダーデフォルトのCellStyleを変更
            'ヘッダーのフォントを設定
            dgvKensuList.ColumnHeadersDefaultCellStyle.Font = New Font("メイリオ", 9.75!)
            ' Column 0 holds the service label; columns 1 to n match list indexes 0 to n-1.
            dgvKensuList.Columns(0).Width = 120

            For i As Integer = 0 To llistSvcYmW.Count - 1
                dgvKensuList.Columns(i + 1).HeaderText = llistSvcYmW(i).ToString
                dgvKensuList.Columns(i + 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                dgvKensuList.Columns(i + 1).Width = 120
            Next


            Dim fccnt As Integer

            '移動支援の行を追加
            dgvKensuList.Rows.Add()

            '現在の行数を取得
            fccnt = dgvKensuList.Rows.Count - 1

            ' Each service row is added and then addressed through Rows.Count - 1, the index of
            ' the row just added.
            dgvKensuList.Rows(fccnt).Cells(0).Value = " 移動支援"
            'DataGridViewのフォントを設定
            dgvKensuList.DefaultCellStyle.Font = New Font("メイリオ", 9.75!)

            '件数
            For i As Integer = 0 To lobjPoSvc01.Count - 1
                ' lobjPoSvc01 has the same length as llistSvcYmW, so every month column receives a
                ' count.
                dgvKensuList.Rows(fccnt).Cells(i + 1).Value = lobjPoSvc01(i).ToString
            Next

            '日中一時支援の行を追加
            dgvKensuList.Rows.Add()

            '現在の行数を取得
            fccnt = dgvKensuList.Rows.Count - 1

            dgvKensuList.Rows(fccnt).Cells(0).Value = " 日中一時支援"
            'DataGridViewのフォントを設定
            dgvKensuList.DefaultCellStyle.Font = New Font("メイリオ", 9.75!)

            '件数
            For i As Integer = 0 To lobjPoSvc02.Count - 1
                dgvKensuList.Rows(fccnt).Cells(i + 1).Value = lobjPoSvc02(i).ToString
            Next

        Catch ex As Exception
            Dim logText = New Common.Log.LogTextFile("_CSCT")
            logText.WriteLine(vbCrLf & _
                "エラー発生日時：" & Now.ToString & vbCrLf & _
                "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & _
                "エラー内容：" & ex.ToString & vbCrLf)
            logText.Close()
            logText = Nothing

            ShowMessage("E900", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the report rows for service kind 01, with 20 detail slots per DataTable row, then
    ''' renders them to FilePath through G082_RepForm. The header fields are repeated on every row,
    ''' so each row carries them.
    ''' </summary>
    Private Sub fncCreateRep01(ByVal ldb As Common.DataBase.AccessAccdb, ByVal SrvTeikyoYM_S As String, ByVal SrvTeikyoYM_W As String, ByVal OfficeNo As String, ByVal OfficeName As String, ByVal CityNo As String, ByVal SyokisaiCityNo As String, ByVal SyokisaiCityName As String, ByVal JksyNo As String, ByVal JksyNameKana As String,
                         ByVal JidoNameKana As String, ByVal FilePath As String)

        Dim rptForm As G082_RepForm = Nothing
        Dim dtRep01 As G082_DataSet.dtRep01DataTable = Nothing

        Try
            dtRep01 = New G082_DataSet.dtRep01DataTable

            Dim row01 As G082_DataSet.dtRep01Row = dtRep01.NewdtRep01Row

            row01.Item("SVCYM") = SrvTeikyoYM_W & "分"
            row01.Item("OFFICENO") = OfficeNo
            row01.Item("OFFICENAME") = OfficeName
            row01.Item("CITYNO") = SyokisaiCityNo
            row01.Item("CITYNAME") = SyokisaiCityName
            row01.Item("JKSYNO") = JksyNo
            row01.Item("JKSYKANA") = JksyNameKana
            row01.Item("JIDOKANA") = JidoNameKana

            'ポインタを初期化
            Dim pointer As Integer = 1
            ' The running totals cover the whole month across all rows. They are written only to
            ' the row that is open when the final detail is processed.
            Dim ZeroTime As TimeSpan = New TimeSpan(0, 0, 0)
            Dim RiyouTotal As TimeSpan = ZeroTime
            Dim SnganTotal As TimeSpan = ZeroTime
            Dim SanteiSum As Double = 0
            '明細データ取得
            Dim SvcTeikyoDt01 As DataTable = ldb.GetDataSetForResource(gAsmName & ".SrvTeikyoOutput", "SEL_ReportData", SrvTeikyoYM_S, SyokisaiCityNo, OfficeNo, JksyNo, "01").Tables(0)
            For i = 0 To SvcTeikyoDt01.Rows.Count - 1

                '曜日を調べる
                Dim sDate As Date = New DateTime(SrvTeikyoYM_S.Substring(0, 4), CType(SrvTeikyoYM_S.Substring(4, 2), Integer), CType(SvcTeikyoDt01.Rows(i).Item("DAY"), Integer))
                ' The weekday uses the current culture's ddd abbreviation. DAY must be a valid day
                ' of the provision month, or the DateTime constructor throws.
                Dim dayOfWeek As String = sDate.ToString("ddd")

                '備考: サービスコード|利用時間(HHMM)|算定時間|算定外時間(HHMM)
                Dim bikoTmp = SvcTeikyoDt01.Rows(i).Item("BIKO").ToString.Split("|")
                Dim srvCode As String = String.Empty
                Dim riyouST As String = String.Empty
                Dim riyouED As String = String.Empty
                Dim santei As Double = 0
                Dim snganST As String = String.Empty
                Dim snganED As String = String.Empty

                ' BIKO is split on the half-width bar. With fewer than four parts, the derived
                ' fields stay empty or zero and that detail adds nothing to the totals. With four
                ' or more, parts 1 and 3 need at least four characters and part 2 at least two, or
                ' Substring or Insert throws.
                If bikoTmp.Length >= 4 Then
                    srvCode = bikoTmp(0)
                    ' Part 1 is read as HHMM: 0130 gives hour 01 and minute 30, shown as 01:30.
                    riyouST = bikoTmp(1).Substring(0, 2)
                    riyouED = bikoTmp(1).Substring(2, 2)
                    ' A decimal point is inserted after the first two digits, so 0150 becomes
                    ' 01.50 and parses as 1.5.
                    santei = Double.Parse(bikoTmp(2).Insert(2, "."))
                    snganST = bikoTmp(3).Substring(0, 2)
                    snganED = bikoTmp(3).Substring(2, 2)
                End If

                ' no is the two-digit slot from 01 to 20 within the current row, and it selects
                ' columns such as DAY01 or NAIYO20.
                Dim no As String = pointer.ToString("00")
                row01.Item("NO" & no) = SvcTeikyoDt01.Rows(i).Item("ROW_NO")
                row01.Item("DAY" & no) = SvcTeikyoDt01.Rows(i).Item("DAY")
                row01.Item("DOW" & no) = dayOfWeek
                row01.Item("STIME" & no) = SvcTeikyoDt01.Rows(i).Item("SRV_STR_TIME")
                row01.Item("ETIME" & no) = SvcTeikyoDt01.Rows(i).Item("SRV_END_TIME")
                row01.Item("RIYOTIME" & no) = riyouST & ":" & riyouED
                row01.Item("SNGAI" & no) = snganST & ":" & snganED
                row01.Item("SANTEI" & no) = santei
                row01.Item("SVC_CD" & no) = srvCode
                row01.Item("SVC_NAME" & no) = SvcTeikyoDt01.Rows(i).Item("SEIKYU_SRV_NAME")

                '大阪市では提供目的を分けて出力し、内容は14文字で切り捨て
                If CityNo = "271007" Then
                    ' For CityNo 271007 the content is split on the full-width bar, which differs
                    ' from the half-width bar used in BIKO.
                    Dim naiyo As String = SvcTeikyoDt01.Rows(i).Item("SRV_NAIYO").ToString
                    If naiyo.Contains("｜") Then
                        Dim naiyoTmp As String() = naiyo.Split("｜")
                        ' If the first part appears in gOsakaGoOutPurposeItems on the default
                        ' G071_SrvTeikyoInput01 instance, it goes to OSK_GO_PP and the remaining
                        ' parts are joined without separators. A｜BC｜D with A listed gives
                        ' OSK_GO_PP A and NAIYO BCD.
                        If My.Forms.G071_SrvTeikyoInput01.gOsakaGoOutPurposeItems.Contains(naiyoTmp(0)) Then
                            '提供目的であればデータ先頭はそのまま取り出す
                            row01.Item("OSK_GO_PP" & no) = naiyoTmp(0)
                            Dim naiyoImp As String = String.Empty
                            For j As Integer = 1 To naiyoTmp.Count - 1

                                naiyoImp += naiyoTmp(j)
                            Next
                            ' Every 271007 branch cuts the content to its first 14 characters;
                            ' other cities get SRV_NAIYO as it is, with no cut.
                            If naiyoImp.Length > 14 Then
                                row01.Item("NAIYO" & no) = naiyoImp.Substring(0, 14)
                            Else
                                row01.Item("NAIYO" & no) = naiyoImp
                            End If
                        Else
                            row01.Item("OSK_GO_PP" & no) = ""
                            ' When the first part is not a listed purpose, the bars are removed
                            ' and the whole text is treated as content.
                            Dim naiyoImp As String = naiyo.Replace("｜", "")
                            If naiyoImp.Length > 14 Then
                                row01.Item("NAIYO" & no) = naiyoImp.Substring(0, 14)
                            Else
                                row01.Item("NAIYO" & no) = naiyoImp
                            End If
                        End If
                    Else
                        '14文字を超える分は切り捨て
                        row01.Item("OSK_GO_PP" & no) = ""
                        If naiyo.Length > 14 Then
                            row01.Item("NAIYO" & no) = naiyo.Substring(0, 14)
                        Else
                            row01.Item("NAIYO" & no) = naiyo
                        End If
                    End If
                Else
                    row01.Item("NAIYO" & no) = SvcTeikyoDt01.Rows(i).Item("SRV_NAIYO")
                End If
                row01.Item("SVC_TKY_NM" & no) = SvcTeikyoDt01.Rows(i).Item("SRV_TEIKYO_NAME")

                Dim TmpRiyouST As TimeSpan = ZeroTime
                Dim TmpSnganED As TimeSpan = ZeroTime
                If bikoTmp.Length >= 4 Then
                    ' Only the two BIKO times are added to the totals; STIME and ETIME are copied
                    ' for display only.
                    TmpRiyouST = New TimeSpan(Integer.Parse(riyouST), Integer.Parse(riyouED), 0)
                    TmpSnganED = New TimeSpan(Integer.Parse(snganST), Integer.Parse(snganED), 0)
                End If
                RiyouTotal = RiyouTotal + TmpRiyouST
                SnganTotal = SnganTotal + TmpSnganED
                ' SanteiSum adds decimal hours, so 1.5 and 2.25 total 3.75.
                SanteiSum = SanteiSum + santei

                ' After the 20th slot the row is queued and a fresh row with the same header
                ' fields starts again at slot 1; i <> 0 keeps the first detail from triggering
                ' this. With exactly 20 details, the 20th fills the row, and the totals then go to
                ' the fresh row, which holds no details.
                If ((i <> 0) AndAlso (pointer Mod 20 = 0)) Then
                    dtRep01.Rows.Add(row01)
                    row01 = dtRep01.NewdtRep01Row
                    row01.Item("SVCYM") = SrvTeikyoYM_W & "分"
                    row01.Item("OFFICENO") = OfficeNo
                    row01.Item("OFFICENAME") = OfficeName
                    row01.Item("CITYNO") = SyokisaiCityNo
                    row01.Item("CITYNAME") = SyokisaiCityName
                    row01.Item("JKSYNO") = JksyNo
                    row01.Item("JKSYKANA") = JksyNameKana
                    row01.Item("JIDOKANA") = JidoNameKana
                    pointer = 1
                Else
                    pointer += 1
                End If
                If i = SvcTeikyoDt01.Rows.Count - 1 Then
                    ' Totals are formatted from minutes: 150 minutes gives 150 \ 60 = 2 hours and
                    ' 150 Mod 60 = 30, shown as 02:30. The hour is not capped at 24, so 1500
                    ' minutes shows 25:00.
                    Dim riyoudTime As Double = RiyouTotal.TotalMinutes
                    Dim rHourDisp As Integer = CType(riyoudTime, Integer) \ 60
                    Dim rMinDisp As Double = riyoudTime Mod 60
                    row01.Item("RIYOTOTAL") = rHourDisp.ToString("00") & ":" & rMinDisp.ToString("00")

                    Dim snganTime As Double = SnganTotal.TotalMinutes
                    Dim SHourDisp As Integer = CType(snganTime, Integer) \ 60
                    Dim SMinDisp As Double = snganTime Mod 60
                    row01.Item("SNGAI_TOTAL") = SHourDisp.ToString("00") & ":" & SMinDisp.ToString("00")

                    row01.Item("SANTEITOTAL") = SanteiSum

                    '合計を初期化
                    RiyouTotal = ZeroTime
                    SnganTotal = ZeroTime
                    SanteiSum = 0
                End If
            Next


            ' The open row is always added, so a month with no details still yields one row that
            ' holds only the header fields and no totals.
            dtRep01.Rows.Add(row01)

            'ここでは戻し値により処理の成否をチェックする。
            gRet = True

            ' gRet is set True just before the report form is created. The check after Show throws
            ' if it reads False, and the rethrow makes FncRepOutput's Catch end the whole run.
            rptForm = New G082_RepForm(dtRep01, "01", CityNo, FilePath)
            ' The report form is shown and sent behind other windows, then disposed in Finally
            ' once this method finishes.
            rptForm.Show()
            rptForm.SendToBack()

            '帳票作成処理が成功しているかチェック
            If Not gRet Then
                Throw New ApplicationException("G082：帳票作成処理（移動支援）が異常終了しました。")
            End If

        Catch ex As Exception
            ' Throw ex restarts the stack trace at this line, so a logged trace for a report
            ' failure begins here.
            Throw ex
        Finally
            If Not IsNothing(rptForm) Then
                rptForm.Dispose()

            End If

            If Not IsNothing(dtRep01) Then
                dtRep01.Clear()
                dtRep01.Dispose()
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same paging and header scheme as fncCreateRep01, without the out-of-calculation
    ''' time. When CityNo is 273011 it adds six indicator columns and their totals.
    ''' </summary>
    Private Sub fncCreateRep02(ByVal ldb As Common.DataBase.AccessAccdb, ByVal SrvTeikyoYM_S As String, ByVal SrvTeikyoYM_W As String, ByVal OfficeNo As String, ByVal OfficeName As String, ByVal CityNo As String, ByVal SyokisaiCityNo As String, ByVal SyokisaiCityName As String, ByVal JksyNo As String, ByVal JksyNameKana As String,
                         ByVal JidoNameKana As String, ByVal FilePath As String)

        Dim rptForm As G082_RepForm = Nothing
        Dim dtRep02 As G082_DataSet.dtRep02DataTable = Nothing

        Try
            dtRep02 = New G082_DataSet.dtRep02DataTable

            Dim row02 As G082_DataSet.dtRep02Row = dtRep02.NewdtRep02Row

            row02.Item("SVCYM") = SrvTeikyoYM_W & "分"
            row02.Item("OFFICENO") = OfficeNo
            row02.Item("OFFICENAME") = OfficeName
            row02.Item("CITYNO") = SyokisaiCityNo
            row02.Item("CITYNAME") = SyokisaiCityName
            row02.Item("JKSYNO") = JksyNo
            row02.Item("JKSYKANA") = JksyNameKana
            row02.Item("JIDOKANA") = JidoNameKana

            'ポインタを初期化
            Dim pointer As Integer = 1
            Dim RiyouTotal As TimeSpan = New TimeSpan(0, 0, 0)
            Dim SanteiSum As Double = 0
            '個別項目の合計を初期化
            Dim SmmtSogeiTotal As Integer = 0
            ' The indicator totals are filled only for CityNo 273011. Elsewhere they stay 0 and
            ' are never written.
            Dim SmmtTyokyoriTotal As Integer = 0
            Dim SmmtSyokujiTotal As Integer = 0
            Dim SmmtJyudoTotal As Integer = 0
            Dim SmmtNyuyokuTotal As Integer = 0
            Dim SmmtIryoCareTotal As Integer = 0

            ' 明細データ取得
            Dim SvcTeikyoDt02 As DataTable

            '市町村番号273011の場合テンプレート構成に変更があるため個別対応
            If CityNo = "273011" Then

                ' CityNo 273011 uses its own query, which has to return the IND_1 to IND_6 columns
                ' read below; other cities use the shared SEL_ReportData query with kind 02.
                SvcTeikyoDt02 = ldb.GetDataSetForResource(gAsmName & ".SrvTeikyoOutput", _
                                                          "SEL_ReportData_273011_02", _
                                                          SrvTeikyoYM_S,
                                                          SyokisaiCityNo,
                                                          OfficeNo,
                                                          JksyNo,
                                                          "02").Tables(0)
            Else
                SvcTeikyoDt02 = ldb.GetDataSetForResource(gAsmName & ".SrvTeikyoOutput", _
                                                              "SEL_ReportData", _
                                                              SrvTeikyoYM_S,
                                                              SyokisaiCityNo,
                                                              OfficeNo,
                                                              JksyNo,
                                                              "02").Tables(0)

            End If

            For i = 0 To SvcTeikyoDt02.Rows.Count - 1

                '曜日を調べる
                Dim sDate As Date = New DateTime(SrvTeikyoYM_S.Substring(0, 4), CType(SrvTeikyoYM_S.Substring(4, 2), Integer), CType(SvcTeikyoDt02.Rows(i).Item("DAY"), Integer))
                Dim dayOfWeek As String = sDate.ToString("ddd")

                '備考: サービスコード|利用時間(HHMM)|算定時間|...
                Dim bikoTmp = SvcTeikyoDt02.Rows(i).Item("BIKO").ToString.Split("|")
                Dim srvCode As String = String.Empty
                Dim riyouST As String = String.Empty
                Dim riyouED As String = String.Empty
                Dim santei As Double = 0

                ' Only the first three BIKO parts are used here, but at least four are still
                ' required before any of them is read.
                If bikoTmp.Length >= 4 Then
                    srvCode = bikoTmp(0)
                    riyouST = bikoTmp(1).Substring(0, 2)
                    riyouED = bikoTmp(1).Substring(2, 2)
                    santei = Double.Parse(bikoTmp(2).Insert(2, "."))
                End If

                Dim no As String = pointer.ToString("00")
                row02.Item("NO" & no) = SvcTeikyoDt02.Rows(i).Item("ROW_NO")
                row02.Item("DAY" & no) = SvcTeikyoDt02.Rows(i).Item("DAY")
                row02.Item("DOW" & no) = dayOfWeek
                row02.Item("STIME" & no) = SvcTeikyoDt02.Rows(i).Item("SRV_STR_TIME")
                row02.Item("ETIME" & no) = SvcTeikyoDt02.Rows(i).Item("SRV_END_TIME")
                row02.Item("RIYOTIME" & no) = riyouST & ":" & riyouED
                row02.Item("SANTEI" & no) = santei
                row02.Item("SVC_CD" & no) = srvCode
                row02.Item("SVC_NAME" & no) = SvcTeikyoDt02.Rows(i).Item("SEIKYU_SRV_NAME")
                row02.Item("SVC_TKY_NM" & no) = SvcTeikyoDt02.Rows(i).Item("SRV_TEIKYO_NAME")

                '市町村番号273011の場合テンプレート構成に変更があるため個別対応
                If CityNo = "273011" Then
                    'チェック項目
                    '空文字の場合は指定なしとする
                    Dim SmmtSogeiCbox As String = SvcTeikyoDt02.Rows(i).Item("IND_1").ToString
                    ' Each IND value is copied as text to its slot. If it is not blank, it is
                    ' parsed as an integer and added to its total; a blank adds nothing, while
                    ' non-numeric text makes Integer.Parse throw.
                    Dim SmmtTyokyoriCbox As String = SvcTeikyoDt02.Rows(i).Item("IND_2").ToString
                    Dim SmmtSyokujiCbox As String = SvcTeikyoDt02.Rows(i).Item("IND_3").ToString
                    Dim SmmtJyudoCbox As String = SvcTeikyoDt02.Rows(i).Item("IND_4").ToString
                    Dim SmmtNyuyokuCbox As String = SvcTeikyoDt02.Rows(i).Item("IND_5").ToString
                    Dim SmmtIryoCareCbox As String = SvcTeikyoDt02.Rows(i).Item("IND_6").ToString


                    row02.Item("SMMT_SOGEI" & no) = SmmtSogeiCbox
                    row02.Item("SMMT_TYOKYORI" & no) = SmmtTyokyoriCbox
                    row02.Item("SMMT_SYOKUJI" & no) = SmmtSyokujiCbox
                    row02.Item("SMMT_JYUDO" & no) = SmmtJyudoCbox
                    row02.Item("SMMT_NYUYOKU" & no) = SmmtNyuyokuCbox
                    row02.Item("SMMT_IRYOCARE" & no) = SmmtIryoCareCbox

                    ' IND_1 values of 1, blank and 1 over three details give SMMT_SOGEI_TOTAL 2.
                    If Not String.IsNullOrWhiteSpace(SmmtSogeiCbox) Then
                        SmmtSogeiTotal = SmmtSogeiTotal + Integer.Parse(SmmtSogeiCbox)
                    End If

                    If Not String.IsNullOrWhiteSpace(SmmtTyokyoriCbox) Then
                        SmmtTyokyoriTotal = SmmtTyokyoriTotal + Integer.Parse(SmmtTyokyoriCbox)
                    End If

                    If Not String.IsNullOrWhiteSpace(SmmtSyokujiCbox) Then
                        SmmtSyokujiTotal = SmmtSyokujiTotal + Integer.Parse(SmmtSyokujiCbox)
                    End If

                    If Not String.IsNullOrWhiteSpace(SmmtJyudoCbox) Then
                        SmmtJyudoTotal = SmmtJyudoTotal + Integer.Parse(SmmtJyudoCbox)
                    End If

                    If Not String.IsNullOrWhiteSpace(SmmtNyuyokuCbox) Then
                        SmmtNyuyokuTotal = SmmtNyuyokuTotal + Integer.Parse(SmmtNyuyokuCbox)
                    End If

                    If Not String.IsNullOrWhiteSpace(SmmtIryoCareCbox) Then
                        SmmtIryoCareTotal = SmmtIryoCareTotal + Integer.Parse(SmmtIryoCareCbox)
                    End If


                End If
                Dim TmpRiyouST As TimeSpan = TimeSpan.Zero
                If bikoTmp.Length >= 4 Then
                    TmpRiyouST = New TimeSpan(Integer.Parse(riyouST), Integer.Parse(riyouED), 0)
                End If
                ' Only the utilisation time is totalled in this report.
                RiyouTotal = RiyouTotal + TmpRiyouST
                SanteiSum = SanteiSum + santei

                ' Same 20-slot paging as fncCreateRep01. The indicator totals, like the other
                ' totals, land only on the row that is open at the last detail.
                If ((i <> 0) AndAlso (pointer Mod 20 = 0)) Then
                    dtRep02.Rows.Add(row02)
                    row02 = dtRep02.NewdtRep02Row
                    row02.Item("SVCYM") = SrvTeikyoYM_W & "分"
                    row02.Item("OFFICENO") = OfficeNo
                    row02.Item("OFFICENAME") = OfficeName
                    row02.Item("CITYNO") = SyokisaiCityNo
                    row02.Item("CITYNAME") = SyokisaiCityName
                    row02.Item("JKSYNO") = JksyNo
                    row02.Item("JKSYKANA") = JksyNameKana
                    row02.Item("JIDOKANA") = JidoNameKana
                    pointer = 1
                Else
                    pointer += 1
                End If
                If i = SvcTeikyoDt02.Rows.Count - 1 Then
                    Dim riyoudTime As Double = RiyouTotal.TotalMinutes
                    Dim rHourDisp As Integer = CType(riyoudTime, Integer) \ 60
                    Dim rMinDisp As Double = riyoudTime Mod 60
                    row02.Item("RIYOTOTAL") = rHourDisp.ToString("00") & ":" & rMinDisp.ToString("00")

                    row02.Item("SANTEITOTAL") = SanteiSum

                    '市町村番号273011の場合テンプレート構成に変更があるため個別対応
                    If CityNo = "273011" Then
                        ' These columns are written only for 273011, so for other cities they keep
                        ' the DataTable default.
                        row02.Item("SMMT_SOGEI_TOTAL") = SmmtSogeiTotal
                        row02.Item("SMMT_TYOKYORI_TOTAL") = SmmtTyokyoriTotal
                        row02.Item("SMMT_SYOKUJI_TOTAL") = SmmtSyokujiTotal
                        row02.Item("SMMT_JYUDO_TOTAL") = SmmtJyudoTotal
                        row02.Item("SMMT_NYUYOKU_TOTAL") = SmmtNyuyokuTotal
                        row02.Item("SMMT_IRYOCARE_TOTAL") = SmmtIryoCareTotal

                    End If


                End If
            Next

            ' As in fncCreateRep01, the open row is added even when no details were found.
            dtRep02.Rows.Add(row02)

            'ここでは戻し値により処理の成否をチェックする。
            gRet = True

            ' The kind passed to G082_RepForm is the literal 02, even when FncRepOutput sent a
            ' different non-01 kind here.
            rptForm = New G082_RepForm(dtRep02, "02", CityNo, FilePath)
            rptForm.Show()
            rptForm.SendToBack()

            '帳票作成処理が成功しているかチェック
            If Not gRet Then
                Throw New ApplicationException("G082：帳票作成処理（日中一時支援）が異常終了しました。")
            End If

        Catch ex As Exception
            Throw ex
        Finally
            If Not IsNothing(rptForm) Then
                rptForm.Dispose()

            End If

            If Not IsNothing(dtRep02) Then
                dtRep02.Clear()
                dtRep02.Dispose()

            End If

        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Idle fires once the message queue empties, so the flag drops only after any clicks queued
    ''' during a busy period have been processed and ignored.
    ''' </summary>
    Private Sub Application_Idle(ByVal sender As Object, ByVal e As EventArgs)
        gBtnProcessing = False
    End Sub

    ''' <summary>
    ''' Application.Idle is a static event, so the handler added in Load keeps this form reachable
    ''' until it is removed here.
    ''' </summary>
    Private Sub G080_SrvTeikyoOutput_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' アイドルイベント解除
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub

End Class
