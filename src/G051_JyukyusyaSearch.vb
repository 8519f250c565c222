' Provides a search dialog that lists recipients for the current office, filtered by a
' municipality chosen from a combo box and an optional certificate number, and hands the picked
' row back to the caller through two public properties. On load the combo box is filled from the
' database. When pAutoSearch is set, the caller's values are copied into the inputs and a search
' runs at once. Search, close and row-link clicks share the gBtnProcessing flag: each handler sets
' it and only the Application.Idle handler clears it, so repeated clicks before the message queue
' drains are ignored. Each database use opens its own connection and closes it in Finally.
Imports ChiikiSeikyuCreateTool.Common.DataBase
Imports ChiikiSeikyuCreateTool.Common.Message
Imports ChiikiSeikyuCreateTool.Common.Log

''' <summary>
''' 受給者情報検索画面クラス
''' </summary>
''' <remarks></remarks>
Public Class G051_JyukyusyaSearch

    ''' <summary>
    ''' 選択された証記載市町村番号プロパティ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property pSyokisaiCityNo As String = String.Empty

    ''' <summary>
    ''' 選択された受給者証番号プロパティ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property pJksyNo As String = String.Empty

    ''' <summary>
    ''' 自動検索を試行するかが格納されるプロパティ
    ''' True：試行する
    ''' False：試行しない
    ''' </summary>
    ''' <remarks></remarks>
    Public Property pAutoSearch As Boolean = False

    ''' <summary>
    ''' ボタンを連続でクリックされることを防ぐフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private gBtnProcessing As Boolean

    ''' <summary>
    ''' 画面ロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub G051_JyukyusyaSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The handler is attached first so the processing flag is cleared whenever pending
        ' messages drain. FormClosed removes it again, because Application.Idle is a shared event
        ' that would otherwise keep this form referenced.
        AddHandler Application.Idle, AddressOf Application_Idle

        Dim DB As AccessAccdb = Nothing

        Try

            ' DB接続のインスタンスを生成
            DB = New AccessAccdb(gExePath + "\Data\CSCTDATA.accdb")

            ' DB接続
            DB.Connect()

            '-------------------------------------------------------------------------------
            ' 【コンボボックスへの値の設定】
            '-------------------------------------------------------------------------------
            ' データテーブルを取得
            Dim dataTable As DataTable = DB.GetDataSetForResource(gAsmName + ".City", "SEL_RegSyokisaiCityNoList02", {gOfficeNo}).Tables(0)
            ' The bound table supplies TEXT_M for display and VALUE_M as the value later sent to
            ' the search query as the municipality condition.
            cmbSyokisaiCityNo.DataSource = dataTable
            cmbSyokisaiCityNo.DisplayMember = "TEXT_M"
            cmbSyokisaiCityNo.ValueMember = "VALUE_M"
            ' Starts with the first entry selected so that SelectedValue already holds a value
            ' when a search reads it.
            cmbSyokisaiCityNo.SelectedIndex = 0

            '実績選択画面から自動検索する条件で呼ばれた場合は、画面起動後に自動検索を実施する
            '自動検索後は自動検索フラグをOFFに戻す
            If pAutoSearch = True Then
                ' The caller's values go into the inputs before the search call, because
                ' btnSearch_Click reads its conditions from the controls, not from the properties.
                txtJksyNo.Text = pJksyNo
                cmbSyokisaiCityNo.SelectedValue = pSyokisaiCityNo
                ' This call also sets gBtnProcessing, so clicks made before the first idle event
                ' after load are ignored.
                Call btnSearch_Click(sender, e)
                pAutoSearch = False
            Else
                txtJksyNo.Text = String.Empty
            End If

            ' Moves focus to the title label so that neither an input control nor a button starts
            ' focused.
            lblTitle.Select()

        Catch ex As Exception
            ' Errors are appended to the log file and the user sees the generic E900 message. The
            ' form stays open with whatever was set up before the failure.
            Dim Log As New LogTextFile("_CSCT")
            Log.WriteLine(vbCrLf + "エラー発生日時：" + Now.ToString() + vbCrLf +
              "エラー発生関数：" + System.Reflection.MethodBase.GetCurrentMethod().Name + vbCrLf +
              "エラー内容：" + ex.ToString + vbCrLf)
            Log.Close()
            Log = Nothing

            ShowMessage("E900", Nothing)
        Finally
            ' 呼出元から渡された値は検索条件にのみ使う。選択されるまでは未選択（空文字）とし、
            ' ×ボタンで閉じた場合も閉じるボタンと同じく未選択を返す
            pSyokisaiCityNo = String.Empty
            pJksyNo = String.Empty
            ' DB is Nothing if the constructor threw, and may be unconnected if Connect failed,
            ' hence both checks.
            If Not IsNothing(DB) Then
                If DB.IsConnect() = True Then
                    ' DB切断
                    DB.DisConnect()
                End If
                DB = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 検索ボタンクリック時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim DB As AccessAccdb = Nothing

        Try

            '連続で処理が行われないためのチェック
            If gBtnProcessing = True Then Return
            ' Set before the query and left True until the next Application.Idle, so a second
            ' click queued during a slow search returns at once.
            gBtnProcessing = True

            Dim WK_JksyNo As String = String.Empty

            ' A blank or whitespace-only entry is replaced by the literal text "NULL". For
            ' example, "  " is sent as "NULL", while "123" is sent unchanged as the third query
            ' parameter after the office and municipality numbers.
            If String.IsNullOrWhiteSpace(txtJksyNo.Text) = True Then
                WK_JksyNo = "NULL"
            Else
                WK_JksyNo = txtJksyNo.Text
            End If

            ' DB接続のインスタンスを生成
            DB = New AccessAccdb(gExePath + "\Data\CSCTDATA.accdb")

            ' DB接続
            DB.Connect()

            ' データテーブルを取得
            Dim dataTable As DataTable = DB.GetDataSetForResource(gAsmName + ".Jyukyusya", "SEL_JksyInfoListSearch", {gOfficeNo, cmbSyokisaiCityNo.SelectedValue.ToString, WK_JksyNo}).Tables(0)
            ' Replacing the data source discards the previous results. ClearSelection removes the
            ' default highlight on the first row, so no row looks chosen until the user acts.
            dgvJksyInfoList.DataSource = dataTable
            dgvJksyInfoList.ClearSelection()

        Catch ex As Exception
            Dim Log As New LogTextFile("_CSCT")
            Log.WriteLine(vbCrLf + "エラー発生日時：" + Now.ToString() + vbCrLf +
              "エラー発生関数：" + System.Reflection.MethodBase.GetCurrentMethod().Name + vbCrLf +
              "エラー内容：" + ex.ToString + vbCrLf)
            Log.Close()
            Log = Nothing

            ShowMessage("E900", Nothing)
        Finally
            If Not IsNothing(DB) Then
                If DB.IsConnect() = True Then
                    ' DB切断
                    DB.DisConnect()
                End If
                DB = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 検索ボタンフォーカスアウト時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSearch_Leave(sender As Object, e As EventArgs) Handles btnSearch.Leave

        ' When focus leaves the search button and results exist, the first cell of the first row
        ' becomes current so keyboard navigation starts in the grid. An empty grid has no cell to
        ' select.
        If dgvJksyInfoList.Rows.Count <> 0 Then
            dgvJksyInfoList.CurrentCell = dgvJksyInfoList(0, 0)
        End If
    End Sub

    ''' <summary>
    ''' 閉じるボタンクリック時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' 処理中フラグのチェック
        Try

            '連続で処理が行われないためのチェック
            If gBtnProcessing = True Then Return
            gBtnProcessing = True

            ' Empty properties tell the caller that no recipient was chosen.
            pSyokisaiCityNo = String.Empty
            pJksyNo = String.Empty
            Me.Close()

        Catch ex As Exception
            Dim Log As New LogTextFile("_CSCT")
            Log.WriteLine(vbCrLf + "エラー発生日時：" + Now.ToString() + vbCrLf +
              "エラー発生関数：" + System.Reflection.MethodBase.GetCurrentMethod().Name + vbCrLf +
              "エラー内容：" + ex.ToString + vbCrLf)
            Log.Close()
            Log = Nothing

            ShowMessage("E900", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' 結果行が選択された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvJksyInfoList_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvJksyInfoList.CellContentClick
        Try

            '連続で処理が行われないためのチェック
            If gBtnProcessing = True Then Return
            gBtnProcessing = True

            ' Only clicks on link-column cells count, and RowIndex -1, the column header, is
            ' excluded. Clicks elsewhere still leave gBtnProcessing set until the next idle event.
            If TypeOf dgvJksyInfoList.Columns(e.ColumnIndex) Is DataGridViewLinkColumn AndAlso
               e.RowIndex <> -1 Then

                ' The chosen row's SYOKISAI_CITY_NO and JKSY_NO values are returned through the
                ' public properties, which the caller reads after the form closes.
                pSyokisaiCityNo = CStr(dgvJksyInfoList.Rows(e.RowIndex).Cells("SYOKISAI_CITY_NO").Value)
                pJksyNo = CStr(dgvJksyInfoList.Rows(e.RowIndex).Cells("JKSY_NO").Value)
                Me.Close()

            End If

        Catch ex As Exception
            Dim Log As New LogTextFile("_CSCT")
            Log.WriteLine(vbCrLf + "エラー発生日時：" + Now.ToString() + vbCrLf +
              "エラー発生関数：" + System.Reflection.MethodBase.GetCurrentMethod().Name + vbCrLf +
              "エラー内容：" + ex.ToString + vbCrLf)
            Log.Close()
            Log = Nothing

            ShowMessage("E900", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' 処理中フラグを解除する処理
    ''' 一度フォームが、Windowsメッセージのアイドル時を処理しないと、その後メッセージが飛んでこない
    ''' アイドル状態とは
    ''' →全てのWindowsメッセージが処理された後にApplicationオブジェクトのIdleイベントが発生する。
    ''' つまり、フォームがロードされた後に一度Windowsメッセージのアイドル状態を処理しないと
    ''' 画面がロードされた後、一度もIdleイベントが発生せず、Form_Loadイベントが処理されない不具合があります。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Application_Idle(sender As Object, e As EventArgs)
        ' Runs once the message queue is empty, re-enabling the search, close and row-link
        ' handlers.
        gBtnProcessing = False
    End Sub

    ''' <summary>
    ''' 画面クローズ時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub G051_JyukyusyaSearch_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Detaching is needed because Application.Idle is application-wide. Without it, the
        ' handler would keep firing and keep this closed form alive.
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub

End Class
