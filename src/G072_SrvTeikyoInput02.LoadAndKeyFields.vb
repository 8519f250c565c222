' Sets up the service-record entry form and handles its key fields: the era/year/month inputs and
' the recipient number. On load it reads the office name, then either loads the saved records into
' dgvMeisai and locks the key fields (when the owner is G080_SrvTeikyoOutput), or starts blank
' with only pSrvTeikyoYM derived from the inputs. The three month validators and
' txtJksyNo_Validating share the key state pSrvTeikyoYM, pJksyNo, pSyokisaiCityNo and gCityNo.
' When both keys are known and CheckTaniMstUmu passes, each one clears the non-key input and then
' runs SetSrvJksyInfo, SwitchMaisaiColumns and SetInputOK, in that order. intSeikyuSrvChkErrCnt
' carries combo mismatches found in Load to the Shown handler. Option Compare Text makes "="
' string comparisons in this file case-insensitive, while String.Equals calls stay ordinal.
Option Compare Text

Imports ChiikiSeikyuCreateTool.Common.DataBase
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.Message
Imports System.ComponentModel

Partial Public Class G072_SrvTeikyoInput02
    Inherits System.Windows.Forms.Form

#Region "プロパティ"
#End Region

#Region "フィールド"
    Private WithEvents dgvEditorControl As Control

#End Region

#Region "コントロールイベントメソッド"
    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub G072_SrvTeikyoInput02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' From here on, Application_Idle runs each time the message loop goes idle. The handler is
        ' added on every load.
        AddHandler Application.Idle, AddressOf Application_Idle
        Dim CSCTDB As AccessAccdb = Nothing
        ' The form now sees key events before the focused control receives them.
        Me.KeyPreview = True
        Try
            CSCTDB = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            CSCTDB.Connect()
            ' Rows(0) assumes the office lookup returns at least one row. An empty result throws,
            ' which ends up in the Catch below and shows E900.
            Dim OfficeDT As DataTable = CSCTDB.GetDataSetForResource(gAsmName & ".Office", "SEL_OfficeInfo", gOfficeNo).Tables(0)
            Me.lblSrvOfficeName.Text = OfficeDT.Rows(0)("OFFICE_NAME_KANJI").ToString
            SetFormInit()
            ' A G080_SrvTeikyoOutput owner means an existing month is opened for editing, so the
            ' keys already sit in pSyokisaiCityNo, pJksyNo and pSrvTeikyoYM. Any other owner
            ' starts a new entry.
            If TypeOf Me.Owner Is G080_SrvTeikyoOutput Then
                Dim seikyuSrvDT As DataTable

                ' gCityNo is set first because the 273011 branches below, including the choice of
                ' query, depend on it.
                gCityNo = GetCityNo(pSyokisaiCityNo)

                SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)

                If gCityNo = "273011" Then
                    seikyuSrvDT = CSCTDB.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_SrvTeikyoJissekiRec_273011_02", gOfficeNo, pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM, "02").Tables(0)
                Else
                    seikyuSrvDT = CSCTDB.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_SrvTeikyoJissekiRec", gOfficeNo, pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM, "02").Tables(0)
                End If

                ' Each record gets a grid row from the same handler the add-row button uses. All
                ' rows are created before the fill loop writes into them by index from 0.
                For cnt = 0 To seikyuSrvDT.Rows.Count - 1
                    btnRowAdd_Click(sender, e)
                Next

                For rowIdx = 0 To seikyuSrvDT.Rows.Count - 1
                    dgvMeisai.Rows(rowIdx).Cells("SRVMEISAINO").Value = seikyuSrvDT.Rows(rowIdx)("ROW_NO").ToString
                    dgvMeisai.Rows(rowIdx).Cells("DAY").Value = seikyuSrvDT.Rows(rowIdx)("DAY").ToString
                    dgvMeisai.Rows(rowIdx).Cells("SRV_STA_TIME").Value = seikyuSrvDT.Rows(rowIdx)("SRV_STR_TIME").ToString
                    dgvMeisai.Rows(rowIdx).Cells("SRV_END_TIME").Value = seikyuSrvDT.Rows(rowIdx)("SRV_END_TIME").ToString
                    ' The checkbox is ticked only when NEXTDAY_FLG is "1". Any other value,
                    ' including empty, leaves it unticked.
                    dgvMeisai.Rows(rowIdx).Cells("NEXT_DAY").Value = seikyuSrvDT.Rows(rowIdx)("NEXTDAY_FLG").ToString = "1"
                    dgvMeisai.Rows(rowIdx).Cells("SRVTEIKYO_NAME").Value = seikyuSrvDT.Rows(rowIdx)("SRV_TEIKYO_NAME").ToString

                    'WEEK列
                    Dim yyyymmdd As New Date(CInt(pSrvTeikyoYM.Substring(0, 4)), CInt(pSrvTeikyoYM.Substring(4, 2)), CInt(seikyuSrvDT.Rows(rowIdx)("DAY").ToString.PadLeft(2, "0"c)))
                    ' The date is built from the first four characters of pSrvTeikyoYM as the
                    ' year, the next two as the month and DAY as the day. For example, "202304"
                    ' with DAY "5" gives 2023-04-05, and "ddd" gives its abbreviated weekday in
                    ' the current culture. A day that does not exist in that month throws and
                    ' lands in the Catch.
                    dgvMeisai.Rows(rowIdx).Cells("WEEK").Value = yyyymmdd.ToString("ddd")

                    'SEIKYU_SRV
                    Dim sp() As String = seikyuSrvDT.Rows(rowIdx)("BIKO").ToString.Split("|"c)
                    ' Split always returns at least one element, so this block always runs. BIKO
                    ' holds "|"-separated fields (service code, actual time, billed hours); when
                    ' the billed-hours field is missing the combo is loaded without it.
                    If sp.Length > 0 Then
                        ' The third BIKO field gets a decimal point two characters from its end,
                        ' so "0150" becomes "01.50". With fewer than three fields the combo is
                        ' filled with an empty code. A field shorter than two characters would
                        ' throw.
                        Dim sansyoSrvCode As String = If(sp.Length > 2, sp(2).Insert(sp(2).Length - 2, "."), "")
                        SetCmbSeikyuSrv(rowIdx, sansyoSrvCode, 0)

                        '請求サービスコンボ_契約支給量マスタの内容がコンボの一覧に存在するか判定
                        Dim cellSeikyuSrv As DataGridViewComboBoxCell = DirectCast(dgvMeisai.Rows(rowIdx).Cells("SEIKYU_SRV"), DataGridViewComboBoxCell)
                        ' The saved code in sp(0) is kept only if one of the combo items, each a
                        ' DataRowView, has that code in its ValueMember column.
                        Dim blnisCmbObj As Boolean = False
                        For Each cmbObj In cellSeikyuSrv.Items
                            If DirectCast(cmbObj, DataRowView)(cellSeikyuSrv.ValueMember).ToString.Equals(sp(0)) Then
                                blnisCmbObj = True
                                Exit For
                            End If
                        Next

                        ' If the saved code is missing from the list, the cell is highlighted and
                        ' emptied, and the count is raised. The Shown handler reports the count
                        ' once the form is visible.
                        If Not blnisCmbObj Then
                            dgvMeisai.Rows(rowIdx).Cells("SEIKYU_SRV").Style.BackColor = Color.LightCoral
                            dgvMeisai.Rows(rowIdx).Cells("SEIKYU_SRV").Value = ""
                            Me.intSeikyuSrvChkErrCnt += 1
                        Else
                            dgvMeisai.Rows(rowIdx).Cells("SEIKYU_SRV").Value = sp(0)
                        End If
                    End If

                    '実利用時間
                    If sp.Length > 1 Then
                        ' The second BIKO field is read as hhmm, so "0130" is shown as "01:30".
                        dgvMeisai.Rows(rowIdx).Cells("JITSURIYO_TIME").Value = sp(1).Insert(2, ":")
                    End If

                    '算定時間数
                    If sp.Length > 2 Then
                        ' Here the point goes after the second character, so "0150" becomes
                        ' "01.50", which parses to 1.5 and is shown as "1.5". For four-character
                        ' values this matches the code built for the combo above.
                        dgvMeisai.Rows(rowIdx).Cells("SANTEI_TIME_NUM").Value = Double.Parse(sp(2).Insert(2, ".")).ToString
                    End If

                    If gCityNo = "273011" Then
                        ' For this city the row number becomes the 1-based grid position,
                        ' replacing the ROW_NO written earlier. IND_1 to IND_6 then fill six extra
                        ' columns in order.
                        dgvMeisai.Rows(rowIdx).Cells("SRVMEISAINO").Value = (rowIdx + 1).ToString
                        dgvMeisai.Rows(rowIdx).Cells("SYTAVEL_SOGEI").Value = seikyuSrvDT.Rows(rowIdx)("IND_1").ToString
                        dgvMeisai.Rows(rowIdx).Cells("SYTAVEL_TYOKYORI").Value = seikyuSrvDT.Rows(rowIdx)("IND_2").ToString
                        dgvMeisai.Rows(rowIdx).Cells("SYTAVEL_SYOKUJI").Value = seikyuSrvDT.Rows(rowIdx)("IND_3").ToString
                        dgvMeisai.Rows(rowIdx).Cells("SYTAVEL_JYUDO").Value = seikyuSrvDT.Rows(rowIdx)("IND_4").ToString
                        dgvMeisai.Rows(rowIdx).Cells("SYTAVEL_NYUYOKU").Value = seikyuSrvDT.Rows(rowIdx)("IND_5").ToString
                        dgvMeisai.Rows(rowIdx).Cells("SYTAVEL_IRYOCARE").Value = seikyuSrvDT.Rows(rowIdx)("IND_6").ToString
                    End If
                Next

                ' If SetTotalTable fails, only E900 is shown; the rest of the load still runs.
                If Not (SetTotalTable(CSCTDB)) Then
                    ShowMessage("E900", Nothing)
                End If

                '選択解除
                dgvMeisai.ClearSelection()
                '項目入力制御（2回目以降の処理を無効化）
                Me.cmbSrvTeikyoYM_E.Enabled = False
                ' In edit mode the month and recipient keys stay fixed, so the key validators
                ' below cannot change what was loaded.
                Me.txtSrvTeikyoYM_Y.Enabled = False
                Me.txtSrvTeikyoYM_M.Enabled = False
                Me.txtJksyNo.Enabled = False
                Me.btnJksyRef.Enabled = False
                ' When the office's SERVICE02 value is "1", the loaded records are shown read-only
                ' and the register, clear and delete buttons are off. Any other value enables
                ' them.
                If OfficeDT.Rows(0)("SERVICE02").ToString = "1" Then
                    SetInputNG()
                    Me.btnSrvRegist.Enabled = False
                    Me.btnSrvClear.Enabled = False
                    Me.btnSrvDelete.Enabled = False
                Else
                    SetInputOK()
                    Me.btnSrvRegist.Enabled = True
                    Me.btnSrvClear.Enabled = True
                    Me.btnSrvDelete.Enabled = True
                End If

                ' A blank row is appended after the loaded records, numbered with the new row
                ' count. For example, three records leave this row numbered "4", and its number
                ' cell cannot be edited.
                Dim aInstance As System.Windows.Forms.DataGridViewRow = New System.Windows.Forms.DataGridViewRow
                dgvMeisai.Rows.Add(aInstance)
                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").Value = (dgvMeisai.Rows.Count).ToString
                dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SRVMEISAINO").ReadOnly = True

                '明細ID1行目の場合
                If String.IsNullOrWhiteSpace(CStr(dgvMeisai.Rows(dgvMeisai.Rows.Count - 1).Cells("SEIKYU_SRV").Value)) AndAlso
                   New StackFrame(1, False).GetMethod.Name <> "btnRowPast_Click" Then
                    'コンボ_請求サービス用データ読込
                    SetCmbSeikyuSrv(dgvMeisai.Rows.Count - 1, "", 0)
                End If

                ' Only this city switches the detail columns during load; other cities keep the
                ' default layout.
                If gCityNo = "273011" Then
                    SwitchMaisaiColumns(gCityNo)
                End If

                ' Syokaiflg False marks edit mode. The validators set Editflg to True only when
                ' Syokaiflg is True and they had to add a first row.
                Syokaiflg = False
                Editflg = False

            Else
                ' In a new entry the era value, the year padded to two digits and the month padded
                ' to two digits form a "ggyy年MM月" string. For example, year "5" and month "4" give
                ' the era value followed by "05年04月", which WarekiToSeireki converts into
                ' pSrvTeikyoYM.
                Dim SrvTeikyoNen As String = cmbSrvTeikyoYM_E.SelectedValue.ToString() & Me.txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & Me.txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
                pSrvTeikyoYM = WarekiToSeireki(SrvTeikyoNen, "ggyy年MM月")

                ' The recipient keys start empty, so the month validators only store the month
                ' until a recipient number is accepted.
                pSyokisaiCityNo = ""
                pJksyNo = ""
                gCityNo = ""

                Syokaiflg = True
                Editflg = False
            End If

            ' Focus starts on the title label rather than on an entry field.
            lblTitle.Select()

        Catch ex As Exception
            ' Every failure is written to the "_CSCT" log with the time, this method's name and
            ' the full exception text before E900 is shown.
            Dim LogText As New LogTextFile("_CSCT")
            LogText.WriteLine(vbCrLf &
                              "エラー発生日時：" & System.DateTime.Now.ToString & vbCrLf &
                              "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf &
                              "エラー内容：" & ex.ToString & vbCrLf)
            LogText.Close()
            LogText = Nothing
            ShowMessage("E900", Nothing)
        Finally
            ' The connection is closed here so that the success path and the exception path both
            ' release it.
            If Not (IsNothing(CSCTDB)) Then
                If CSCTDB.IsConnect() Then
                    CSCTDB.DisConnect()
                End If
                CSCTDB = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 画面表示(OnShown)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub G072_SrvTeikyoInput02_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Only edit-mode loads can raise the count, so the message is shown once and the count
            ' reset so it does not appear again.
            If TypeOf Me.Owner Is G080_SrvTeikyoOutput Then
                If Me.intSeikyuSrvChkErrCnt > 0 Then
                    ShowMessage("E002", "登録されていた請求サービスが受給者情報管理の契約支給量に登録されている内容と異なるため、該当する項目が初期化されています。ご確認のうえ、正しい請求サービス")
                    Me.intSeikyuSrvChkErrCnt = 0
                End If
            End If

        Catch ex As Exception
            Dim LogText As New LogTextFile("_CSCT")
            LogText.WriteLine(vbCrLf &
                              "エラー発生日時：" & System.DateTime.Now.ToString & vbCrLf &
                              "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf &
                              "エラー内容：" & ex.ToString & vbCrLf)
            LogText.Close()
            LogText = Nothing
            ShowMessage("E900", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' 提供年月_元号コンボのバリデート
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSrvTeikyoYM_E_Validating(sender As Object, e As CancelEventArgs) Handles cmbSrvTeikyoYM_E.Validating
        Try
            ' Validation is skipped while this combo is still the active control, so it only runs
            ' once focus has really moved on.
            If Me.ActiveControl Is Me.cmbSrvTeikyoYM_E Then
                Exit Sub
            End If

            ' All three month parts must be filled. If any is blank, E003 is shown and Cancel
            ' keeps focus here. A SelectedValue of Nothing would throw on ToString and be handled
            ' by the Catch.
            If Not (String.IsNullOrWhiteSpace(cmbSrvTeikyoYM_E.SelectedValue.ToString()) OrElse
                    String.IsNullOrWhiteSpace(Me.txtSrvTeikyoYM_Y.Text) OrElse
                    String.IsNullOrWhiteSpace(Me.txtSrvTeikyoYM_M.Text)) Then

                Dim SrvTeikyoNen As String = cmbSrvTeikyoYM_E.SelectedValue.ToString() & Me.txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & Me.txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
                ' An era/year/month that CheckWareki rejects shows E007 and keeps focus here
                ' without changing pSrvTeikyoYM.
                If CheckWareki(SrvTeikyoNen, "ggyy年MM月") Then
                    ' If the converted month equals the stored one, nothing is cleared or
                    ' reloaded, so leaving the field again keeps the rows already entered.
                    If pSrvTeikyoYM.Equals(WarekiToSeireki(SrvTeikyoNen, "ggyy年MM月")) Then
                        Exit Sub
                    End If

                    pSrvTeikyoYM = WarekiToSeireki(SrvTeikyoNen, "ggyy年MM月")

                    ' Clearing happens only after pSrvTeikyoYM holds the new month, which means a
                    ' real change.
                    ClearNotKeyValue()

                    ' Without an accepted recipient number the new month is only stored. The
                    ' recipient validator later loads the data using it.
                    If Not (String.IsNullOrWhiteSpace(pJksyNo)) Then
                        '提供年月が確定したら契約支給量取得
                        If Not CheckTaniMstUmu() Then
                            pSrvTeikyoYM = ""
                            e.Cancel = True
                            Exit Sub
                        End If

                        SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)
                        SwitchMaisaiColumns(gCityNo)
                        SetInputOK()

                        ' A first row is added only if the grid is empty after the reload. Editflg
                        ' is raised only for a new entry.
                        If dgvMeisai.Rows.Count = 0 Then
                            btnRowAdd_Click(sender, e)

                            If Syokaiflg Then
                                Editflg = True
                            End If

                        End If
                    End If

                Else
                    ShowMessage("E007", "提供年月")
                    e.Cancel = True
                End If

            Else

                ShowMessage("E003", "提供年月")
                e.Cancel = True

            End If

        Catch ex As Exception
            Dim LogText As New LogTextFile("_CSCT")
            LogText.WriteLine(vbCrLf &
                              "エラー発生日時：" & System.DateTime.Now.ToString & vbCrLf &
                              "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf &
                              "エラー内容：" & ex.ToString & vbCrLf)
            LogText.Close()
            LogText = Nothing
            ShowMessage("E900", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' 提供年月_年のバリデート
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSrvTeikyoYM_Y_Validating(sender As Object, e As CancelEventArgs) Handles txtSrvTeikyoYM_Y.Validating
        Try
            ' Same checks as the era combo. The difference is that the year text is normalised
            ' after a real change.
            If Me.ActiveControl Is Me.txtSrvTeikyoYM_Y Then
                Exit Sub
            End If

            If Not (String.IsNullOrWhiteSpace(cmbSrvTeikyoYM_E.SelectedValue.ToString()) OrElse
                    String.IsNullOrWhiteSpace(Me.txtSrvTeikyoYM_Y.Text) OrElse
                    String.IsNullOrWhiteSpace(Me.txtSrvTeikyoYM_M.Text)) Then

                Dim SrvTeikyoNen As String = cmbSrvTeikyoYM_E.SelectedValue.ToString() & Me.txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & Me.txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
                If CheckWareki(SrvTeikyoNen, "ggyy年MM月") Then
                    If pSrvTeikyoYM.Equals(WarekiToSeireki(SrvTeikyoNen, "ggyy年MM月")) Then
                        Exit Sub
                    End If

                    pSrvTeikyoYM = WarekiToSeireki(SrvTeikyoNen, "ggyy年MM月")

                    ' The year text is made unpadded, for example "05" becomes "5". This happens
                    ' after the padded value has been converted and compared, and a non-number
                    ' here would already have failed CheckWareki.
                    Me.txtSrvTeikyoYM_Y.Text = Int32.Parse(Me.txtSrvTeikyoYM_Y.Text).ToString

                    ClearNotKeyValue()

                    If Not (String.IsNullOrWhiteSpace(pJksyNo)) Then
                        '提供年月が確定したら契約支給量取得
                        If Not CheckTaniMstUmu() Then
                            pSrvTeikyoYM = ""
                            e.Cancel = True
                            Exit Sub
                        End If

                        SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)
                        SwitchMaisaiColumns(gCityNo)
                        SetInputOK()

                        If Me.dgvMeisai.Rows.Count = 0 Then
                            btnRowAdd_Click(sender, e)

                            If Syokaiflg Then
                                Editflg = True
                            End If

                        End If
                    End If

                Else
                    ShowMessage("E007", "提供年月")
                    e.Cancel = True
                End If

            Else

                ShowMessage("E003", "提供年月")
                e.Cancel = True

            End If

        Catch ex As Exception
            Dim LogText As New LogTextFile("_CSCT")
            LogText.WriteLine(vbCrLf &
                              "エラー発生日時：" & System.DateTime.Now.ToString & vbCrLf &
                              "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf &
                              "エラー内容：" & ex.ToString & vbCrLf)
            LogText.Close()
            LogText = Nothing
            ShowMessage("E900", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' 提供年月_月のバリデート
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtSrvTeikyoYM_M_Validating(sender As Object, e As CancelEventArgs) Handles txtSrvTeikyoYM_M.Validating
        Try
            ' Same flow as the year field, with the month text normalised instead.
            If Me.ActiveControl Is Me.txtSrvTeikyoYM_M Then
                Exit Sub
            End If

            If Not (String.IsNullOrWhiteSpace(cmbSrvTeikyoYM_E.SelectedValue.ToString()) OrElse
                    String.IsNullOrWhiteSpace(Me.txtSrvTeikyoYM_Y.Text) OrElse
                    String.IsNullOrWhiteSpace(Me.txtSrvTeikyoYM_M.Text)) Then

                Dim SrvTeikyoNen As String = cmbSrvTeikyoYM_E.SelectedValue.ToString() & Me.txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & Me.txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月"
                If CheckWareki(SrvTeikyoNen, "ggyy年MM月") Then
                    If pSrvTeikyoYM.Equals(WarekiToSeireki(SrvTeikyoNen, "ggyy年MM月")) Then
                        Exit Sub
                    End If

                    pSrvTeikyoYM = WarekiToSeireki(SrvTeikyoNen, "ggyy年MM月")

                    ' The month text is made unpadded, for example "04" becomes "4". This runs
                    ' after the comparison with the stored month.
                    Me.txtSrvTeikyoYM_M.Text = Int32.Parse(Me.txtSrvTeikyoYM_M.Text).ToString

                    ClearNotKeyValue()

                    If Not (String.IsNullOrWhiteSpace(pJksyNo)) Then
                        '提供年月が確定したら契約支給量取得
                        If Not CheckTaniMstUmu() Then
                            pSrvTeikyoYM = ""
                            e.Cancel = True
                            Exit Sub
                        End If

                        SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)
                        SwitchMaisaiColumns(gCityNo)
                        SetInputOK()

                        If Me.dgvMeisai.Rows.Count = 0 Then
                            btnRowAdd_Click(sender, e)

                            If Syokaiflg Then
                                Editflg = True
                            End If

                        End If
                    End If

                Else
                    ShowMessage("E007", "提供年月")
                    e.Cancel = True
                End If

            Else

                ShowMessage("E003", "提供年月")
                e.Cancel = True

            End If

        Catch ex As Exception
            Dim LogText As New LogTextFile("_CSCT")
            LogText.WriteLine(vbCrLf &
                              "エラー発生日時：" & System.DateTime.Now.ToString & vbCrLf &
                              "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf &
                              "エラー内容：" & ex.ToString & vbCrLf)
            LogText.Close()
            LogText = Nothing
            ShowMessage("E900", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' 受給者証番号_入力チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtJksyNo_Validating(sender As Object, e As CancelEventArgs) Handles txtJksyNo.Validating
        Dim CSCTDB As AccessAccdb = Nothing

        Try
            ' Validation is skipped while the number field itself is still active.
            If Me.ActiveControl Is Me.txtJksyNo Then
                Exit Sub
            End If

            ' An empty number is allowed: the key state and non-key input are cleared without
            ' Cancel, so focus can leave.
            If Not (String.IsNullOrWhiteSpace(txtJksyNo.Text)) Then
                ' The number must pass both checks, length 10 and IsHalfAlphaNumber. Otherwise
                ' E005 is shown and the key state is cleared.
                If (IsLength(Me.txtJksyNo.Text, 10) And IsHalfAlphaNumber(Me.txtJksyNo.Text)) Then

                    '---2022-12-01 受給者証番号の名寄せの反映
                    CSCTDB = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
                    CSCTDB.Connect()
                    ' The lookup uses the office and the typed number. One row is taken directly,
                    ' several rows open a search dialog, and none shows E011.
                    Dim JksyDT As DataTable = CSCTDB.GetDataSetForResource(gAsmName & ".SrvTeikyoInput", "SEL_Jksy_SyokisaiCityNo", gOfficeNo, Me.txtJksyNo.Text).Tables(0)
                    If JksyDT.Rows.Count = 1 Then
                        ' String.Equals is ordinal, so the same number typed with different letter
                        ' case counts as a change and reloads.
                        If pJksyNo.Equals(Me.txtJksyNo.Text) Then
                            Exit Sub
                        Else
                            '画面項目の更新
                            pSyokisaiCityNo = JksyDT.Rows(0)("SYOKISAI_CITY_NO").ToString
                            ' pJksyNo and pSyokisaiCityNo are set before CheckTaniMstUmu. If the
                            ' check fails, pJksyNo is emptied so the same number entered again is
                            ' looked up anew.
                            pJksyNo = Me.txtJksyNo.Text
                            '---2022-12-01 自治体番号の取得
                            gCityNo = GetCityNo(pSyokisaiCityNo)

                            ClearNotKeyValue()

                            '提供年月が確定したら契約支給量取得
                            If Not CheckTaniMstUmu() Then
                                pJksyNo = ""
                                e.Cancel = True
                                Exit Sub
                            End If

                            ' This runs even when pSrvTeikyoYM was emptied by a failed month
                            ' check.
                            SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)
                            SwitchMaisaiColumns(gCityNo)
                            SetInputOK()

                            If Me.dgvMeisai.Rows.Count = 0 Then
                                btnRowAdd_Click(sender, e)

                                If Syokaiflg Then
                                    Editflg = True
                                End If

                            End If
                        End If
                    ElseIf JksyDT.Rows.Count > 1 Then
                        '受給者一覧_記録未作成フレームの表示
                        If pJksyNo.Equals(Me.txtJksyNo.Text) Then
                            Exit Sub
                        Else
                            ' The search dialog opens with the typed number, city "0" and
                            ' auto-search on. The chosen city and number are read back from it
                            ' after it closes.
                            Dim G051 As G051_JyukyusyaSearch = Nothing
                            G051 = New G051_JyukyusyaSearch
                            G051.pJksyNo = Me.txtJksyNo.Text
                            G051.pSyokisaiCityNo = "0"
                            G051.pAutoSearch = True
                            G051.ShowDialog()
                            G051.Dispose()
                            ' If the dialog returns a blank city or number, the method exits
                            ' without Cancel and leaves the previous key state unchanged.
                            If String.IsNullOrWhiteSpace(G051.pSyokisaiCityNo) OrElse String.IsNullOrWhiteSpace(G051.pJksyNo) Then
                                Exit Sub
                            End If

                            '画面項目の更新
                            pSyokisaiCityNo = G051.pSyokisaiCityNo
                            pJksyNo = G051.pJksyNo
                            ' From here on the steps are the same as for a single match, using the
                            ' pair chosen in the dialog.
                            gCityNo = GetCityNo(pSyokisaiCityNo)

                            ClearNotKeyValue()

                            '提供年月が確定したら契約支給量取得
                            If Not CheckTaniMstUmu() Then
                                pJksyNo = ""
                                e.Cancel = True
                                Exit Sub
                            End If

                            SetSrvJksyInfo(pSyokisaiCityNo, pJksyNo, pSrvTeikyoYM)
                            SwitchMaisaiColumns(gCityNo)
                            SetInputOK()

                            If Me.dgvMeisai.Rows.Count = 0 Then
                                btnRowAdd_Click(sender, e)

                                If Syokaiflg Then
                                    Editflg = True
                                End If

                            End If
                        End If
                    Else
                        ' No matching recipient shows E011, clears the key state and non-key
                        ' input, and keeps focus here.
                        ShowMessage("E011", "受給者証番号")
                        pSyokisaiCityNo = ""
                        pJksyNo = ""
                        gCityNo = ""
                        ClearNotKeyValue()
                        e.Cancel = True
                    End If
                Else
                    ShowMessage("E005", "受給者証番号", "半角英数字10桁")
                    pSyokisaiCityNo = ""
                    pJksyNo = ""
                    gCityNo = ""
                    ClearNotKeyValue()
                    e.Cancel = True
                End If
            Else
                pSyokisaiCityNo = ""
                pJksyNo = ""
                gCityNo = ""
                ClearNotKeyValue()
            End If

        Catch ex As Exception
            Dim LogText As New LogTextFile("_CSCT")
            LogText.WriteLine(vbCrLf &
                             "エラー発生日時：" & System.DateTime.Now.ToString & vbCrLf &
                             "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf &
                             "エラー内容：" & ex.ToString & vbCrLf)
            LogText.Close()
            LogText = Nothing
            ShowMessage("E900", Nothing)
        Finally
            ' The Exit Sub paths inside Try also pass through here, so the connection opened for
            ' the lookup is always closed.
            If Not (IsNothing(CSCTDB)) Then
                If CSCTDB.IsConnect() Then
                    CSCTDB.DisConnect()
                End If
                CSCTDB = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 受給者証番号_KeyDown(Enter)によるタブ遷移制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtJksyNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtJksyNo.KeyDown
        ' Enter moves focus like Tab, and Shift+Enter moves it backwards, which also triggers the
        ' Validating handler above.
        If e.KeyCode = Keys.Enter Then
            ProcessTabKey(Not ((e.Modifiers And Keys.Shift) = Keys.Shift))
        End If
    End Sub
#End Region

End Class
