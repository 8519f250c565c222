' Imports a city's unit-count table from a Shift_JIS CSV file into the Access database. The browse
' button fills the path box, and the import button reads the file twice. The first pass only
' validates rows and checks the city, so a bad file is rejected before anything is written. After
' the user confirms, the second pass deletes the existing rows for that office and city and
' inserts every row inside one transaction. gBtnProcessing is shared by the button handlers and is
' cleared on Application.Idle, which is hooked in Load and unhooked in FormClosed.
Option Compare Text

Imports System.IO
Imports System.Text
Imports ChiikiSeikyuCreateTool.Common.DataBase
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.Message

Public Class G060_TaniCnt

    ''' <summary>
    ''' Set at the start of each button handler and cleared only by Application_Idle, so a second
    ''' click queued while a handler is still running is ignored until the message loop goes idle.
    ''' </summary>
    Private gBtnProcessing As Boolean

    ''' <summary>
    ''' Zero-based positions of the 20 CSV columns, which match the column-count check in the
    ''' import. DUMMY1 and DUMMY2 are the last two columns and are cut off before each insert.
    ''' </summary>
    Private Enum TANI_CNT
        KETTEI_SEIKYU_KBN
        CITY_NO
        SRV_KIND_CD
        SRV_KIND_NAME
        KETTEI_SRV_CD
        KETTEI_SRV_NAME
        KETTEI_SHIKYURYO_TANI
        SEIKYU_SRV_CD
        SEIKYU_SRV_NAME
        SEIKYU_GOSEI_TANI_CNT
        SEIKYU_SANTEI_TANI_KBN
        YUKOKIKAN_STR_YMD
        YUKOKIKAN_END_YMD
        RIYOFTN_RATE_TEIGAKU_KBN
        RIYOFTN_RATE
        RIYOFTN_TEIGAKU
        REGIST_DATE
        UPDATE_DATE
        DUMMY1
        DUMMY2
    End Enum

#Region "Form_Load"
    ''' <summary>
    ''' 画面Load
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub G060_TaniCnt_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '画面最終処理
        AddHandler Application.Idle, AddressOf Application_Idle

        Try
            txtImportFilePath.Text = String.Empty
            '最初に画面上でフォーカスを得るコントロールへフォーカスがあたる
            Me.lblTitle.Select()

        Catch ex As Exception
            ' Every handler follows the same error path: append the time, method name and full
            ' exception to the "_CSCT" log, then show the generic E900 message.
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCrLf & "エラー発生日時：" & DateAndTime.Now.ToString() & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & "エラー内容：" & ex.ToString() & vbCrLf)
            logWriter.Close() : logWriter = Nothing
            '例外が発生した時の処理
            ShowMessage("E900")
        End Try
    End Sub
#End Region

#Region "参照ボタンクリックイベント"
    ''' <summary>
    ''' 参照ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRefFilePath_Click(sender As Object, e As EventArgs) Handles btnRefFilePath.Click
        Dim dialog As OpenFileDialog = Nothing
        Try
            dialog = New OpenFileDialog()

            dialog.Title = "単位数表マスタを選択してください"
            dialog.Filter = "CSVファイル|*.csv"
            dialog.RestoreDirectory = True

            'ダイアログを表示し、戻り値が [OK] の場合は、選択したファイルを表示する
            If dialog.ShowDialog() = DialogResult.OK Then
                txtImportFilePath.Text = dialog.FileName
            End If

        Catch ex As Exception
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCrLf & "エラー発生日時：" & DateAndTime.Now.ToString() & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & "エラー内容：" & ex.ToString() & vbCrLf)
            logWriter.Close() : logWriter = Nothing
            '例外が発生した時の処理
            ShowMessage("E900")
        Finally
            dialog.Dispose() : dialog = Nothing
        End Try
    End Sub
#End Region

#Region "取込ボタンクリック"
    ''' <summary>
    ''' 取込ボタンクリック
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        Dim sr As StreamReader = Nothing
        Dim sr2 As StreamReader = Nothing
        Dim db As AccessAccdb = Nothing
        ' True only between TransStart and Commit, so the Catch rolls back only when a transaction
        ' is actually open.
        Dim isTrans As Boolean
        Try
            '二重処理の防止
            If gBtnProcessing = True Then
                Exit Sub
            End If

            ' Raised before validation, so every early Exit Sub below still blocks repeated clicks
            ' until the next idle.
            gBtnProcessing = True

            If String.IsNullOrWhiteSpace(txtImportFilePath.Text) Then
                ShowMessage("E003", "取込ファイル")
                Exit Sub
            End If

            '200文字を超えている場合は入力を受け付けない
            If txtImportFilePath.Text.Length > 200 Then
                ShowMessage("E005", "取込ファイル", "200文字以下")
                Exit Sub
            End If

            'インポート対象ファイルが存在しない場合は取込不可
            If Not File.Exists(txtImportFilePath.Text) Then
                ShowMessage("E009", "取込ファイル")
                Exit Sub
            End If

            ' Because of ToLower, ".CSV" is accepted as well as ".csv".
            If Path.GetExtension(txtImportFilePath.Text).ToLower() <> ".csv" Then
                ShowMessage("E005", "取込ファイル", "CSV形式")
                Exit Sub
            End If

            ' The first pass only reads and validates the file; nothing is written to the database
            ' while this reader is open.
            sr = New StreamReader(txtImportFilePath.Text, Encoding.GetEncoding("Shift_JIS"))

            Dim firstFlg As Boolean = True
            Dim importTargetCity As String = String.Empty

            'データベース接続
            db = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            db.Connect()

            ' The first row that fails any check ends the import with a message before the delete
            ' runs. With an empty file the loop never runs, and importTargetCity stays empty when
            ' it is passed to the city-name lookup below.
            While sr.EndOfStream = False
                ' Quotes are removed only after splitting on commas, so a quoted field that
                ' contains a comma becomes extra fields and fails the 20-column check.
                Dim csv As String() = Split(sr.ReadLine(), ",")

                For idx As Integer = 0 To csv.Length - 1
                    csv(idx) = csv(idx).Replace("""", "")
                Next

                '上流カラム数チェック
                If csv.Length <> 20 Then
                    ShowMessage("E010")
                    Exit Sub
                End If

                '上流生活支援サービス項目チェック_決定請求区分
                If Not {"1", "2"}.Contains(csv(TANI_CNT.KETTEI_SEIKYU_KBN)) Then
                    Call ShowMessage("E010")
                    Exit Sub
                End If


                ' The first row's city must be registered for this office (SEL_CityExistUmu
                ' returns CNT). Every later row must carry the same city number, so one file
                ' always covers a single city.
                If firstFlg Then

                    '市町村存在チェック
                    Dim ds As DataSet = db.GetDataSetForResource(gAsmName & ".TaniCnt", "SEL_CityExistUmu", {gOfficeNo, csv(TANI_CNT.CITY_NO)})
                    If ds.Tables(0).Rows(0)("CNT").ToString() = "0" Then
                        ShowMessage("E002", "登録されている市町村の単位数表マスタ")
                        Exit Sub
                    End If

                    '取込対象市町村をセット
                    importTargetCity = csv(TANI_CNT.CITY_NO)
                Else
                    '1件目の市町村と1件目以降の市町村が異なる
                    If Not importTargetCity.Equals(csv(TANI_CNT.CITY_NO)) Then
                        ShowMessage("E010")
                        Exit Sub
                    End If
                End If

                If firstFlg Then
                    firstFlg = False
                End If
            End While

            If Not IsNothing(sr) Then
                sr.Dispose() : sr = Nothing
            End If


            ' The city name is needed for the confirmation and completion messages; a city with no
            ' name row is rejected with E010.
            Dim dsCityName As DataSet = db.GetDataSetForResource(gAsmName & ".City", "SEL_CityName", {importTargetCity})
            If dsCityName.Tables(0).Rows.Count = 0 Then
                ShowMessage("E010")
                Exit Sub
            End If
            Dim cityName As String = dsCityName.Tables(0).Rows(0)("CITY_NAME").ToString()

            '確認メッセージ
            If ShowMessage("Q001", cityName & "の単位数表マスタの取込を開始") = DialogResult.Cancel Then
                Exit Sub
            End If

            ' A fresh reader restarts at the first line; the rows it reads have already passed the
            ' checks above.
            sr2 = New StreamReader(txtImportFilePath.Text, Encoding.GetEncoding("Shift_JIS"))

            'トランザクション開始
            db.TransStart()
            isTrans = True

            '指定された市町村の現在の単位数表マスタをDELETE
            db.ExecuteSqlForResource(gAsmName & ".TaniCnt", "DEL_TaniCnt", {gOfficeNo, importTargetCity})

            While sr2.EndOfStream = False

                Dim csv As String() = Split(sr2.ReadLine(), ",")

                For idx As Integer = 0 To csv.Length - 1
                    csv(idx) = csv(idx).Replace("""", "")
                Next

                '取込対象の列
                ReDim Preserve csv(csv.Length - 3)

                '先頭カラムに事業所NOセット
                Dim params() As String = {gOfficeNo}.Concat(csv).ToArray()
                'インサート
                db.ExecuteSqlForResource(gAsmName & ".TaniCnt", "INS_TaniCnt", params)

            End While

            db.Commit() : isTrans = False


            '取込が完了しました
            ShowMessage("I001", cityName & "の単位数表マスタの取込")

        Catch ex As Exception
            ' Undoes the delete and any inserts already made when an exception occurs after
            ' TransStart.
            If isTrans Then
                db.Rollback()
            End If

            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCrLf & "エラー発生日時：" & DateAndTime.Now.ToString() & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & "エラー内容：" & ex.ToString() & vbCrLf)
            logWriter.Close() : logWriter = Nothing
            '例外が発生した時の処理
            ShowMessage("E900")
        Finally
            ' Runs on every path, including the early Exit Subs. It disconnects the database and
            ' disposes whichever readers were opened.
            If Not IsNothing(db) Then
                If db.IsConnect Then
                    db.DisConnect()
                End If
                db = Nothing
            End If

            If Not IsNothing(sr) Then
                sr.Dispose() : sr = Nothing
            End If


            If Not IsNothing(sr2) Then
                sr2.Dispose() : sr2 = Nothing
            End If
        End Try

    End Sub
#End Region

#Region "閉じるボタンクリック"
    ''' <summary>
    ''' 閉じるボタンクリック
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Try
            '二重処理の防止
            If gBtnProcessing = True Then
                Exit Sub
            End If
            gBtnProcessing = True

            '画面を閉じる
            Me.Close()

        Catch ex As Exception
            Dim logWriter As New LogTextFile("_CSCT")
            logWriter.WriteLine(vbCrLf & "エラー発生日時：" & DateAndTime.Now.ToString() & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & "エラー内容：" & ex.ToString() & vbCrLf)
            logWriter.Close() : logWriter = Nothing
            '例外が発生した時の処理
            ShowMessage("E900")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Fires when the UI thread's message queue is empty, which lets the buttons respond again.
    ''' </summary>
    Private Sub Application_Idle(sender As Object, e As EventArgs)
        gBtnProcessing = False
    End Sub

    ''' <summary>
    ''' Application.Idle is a shared event, so without this unhook it would keep calling this closed
    ''' form.
    ''' </summary>
    Private Sub G060_TaniCnt_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' アイドルイベント解除
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub
End Class
