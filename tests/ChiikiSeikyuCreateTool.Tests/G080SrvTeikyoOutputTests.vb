Imports System.IO
Imports System.Reflection
Imports ChiikiSeikyuCreateTool

' サービス提供実績記録票検索・出力（G080）: メニューから開き、検索・CSV 作成・PDF 出力を行う
Public Class G080SrvTeikyoOutputTests
    Private Shared ReadOnly Settings As Global.ChiikiSeikyuCreateTool.My.MySettings = Global.ChiikiSeikyuCreateTool.My.MySettings.Default
    Private Shared OutDir As String

    ' 実績: 令和6年4月 都島区 移動支援 2行、5月 豊中市 移動支援（作成済）、5月 島本町 日中一時 1行（+送迎の加算行）
    Private Shared Sub Setup()
        NewLoggedInAppDir()
        OutDir = Path.Combine(gExePath, "out")
        Directory.CreateDirectory(OutDir)
        Dim o = OfficeNo
        Query($"INSERT INTO TBD002_OFFICE_CITY VALUES ('{o}','271021'),('{o}','273011'),('{o}','272035');" &
              $"INSERT INTO TBD003_JKSY_KIHON VALUES ('{o}','271021','0000000001','ﾄﾞｳｼﾞﾏ','都島太郎','','','ｼﾞﾄﾞｳ','','','')," &
              $"('{o}','273011','0000000002','ｼﾏﾓﾄ','島本次郎','','','','','',''),('{o}','272035','0000000003','ﾄﾖﾅｶ','豊中三郎','','','','','','');" &
              "INSERT INTO TBD006_TANI_CNT (OFFICE_NO, CITY_NO, SRV_KIND_CD, KETTEI_SRV_CD, SEIKYU_SRV_CD, SEIKYU_SRV_NAME, YUKOKIKAN_STR_YMD, YUKOKIKAN_END_YMD) VALUES " &
              $"('{o}','271007','01','A00001','S00001','移動身体介護','20240101','99991231'),('{o}','273011','02','B00001','S00002','日中一時４時間','20240101','99991231');" &
              "INSERT INTO TBD007_SRVTEIKYO_JISSEKI VALUES " & String.Join(",",
              Rec("202404", "271021", "0000000001", "01", "1", "1", "A00001", "S00001|0130|0150|0000", "", "趣味・買物・レジャー｜スーパー", "1"),
              Rec("202404", "271021", "0000000001", "01", "2", "2", "A00001", "S00001|0200|0200|0030", "", "その他｜公園", "1"),
              Rec("202405", "273011", "0000000002", "02", "1", "7", "B00001", "S00002|0400|0400|", "", "", "1"),
              Rec("202405", "273011", "0000000002", "02", "2", "7", "", "029202|0000|0000|", "1", "", "1"),
              Rec("202405", "272035", "0000000003", "01", "1", "9", "A00001", "S00001|0100|0100|0000", "", "通院", "2", "'2024/06/01 10:00'")) & ";")
    End Sub

    Private Shared Function Rec(ym$, city$, jksy$, kind$, rowNo$, day$, kettei$, biko$, oya$, naiyo$, status$, Optional created$ = "NULL") As String
        Return $"('{ym}','{city}','{OfficeNo}','{jksy}','{kind}','{rowNo}','{day}','{kettei}','09:00','13:00','0','{biko}','{oya}','','','','','{naiyo}','提供者{rowNo}','{status}',{created},NULL)"
    End Function

    ''' <summary>メニューから G080 を開いて手順を実行し、閉じるボタンでメニューへ戻り、メニューを閉じる</summary>
    Private Shared Sub RunG080(ui As UiDriver, ParamArray steps() As Action(Of G080_SrvTeikyoOutput))
        OpenG080(ui)
        For Each s In steps : ui.OnForm(s) : Next
        CloseG080(ui)
    End Sub

    Private Shared Sub OpenG080(ui As UiDriver)
        ui.OnForm(Of G020_Menu)(Sub(m) Post(m, AddressOf m.btnG080.PerformClick))
    End Sub

    Private Shared Sub CloseG080(ui As UiDriver)
        ui.OnForm(Of G080_SrvTeikyoOutput)(Sub(f) f.btnClose.PerformClick())
        ui.OnForm(Of G020_Menu)(Sub(m)
                                    Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is G080_SrvTeikyoOutput)
                                    m.Close()
                                End Sub)
        ui.Run(New G020_Menu)
    End Sub

    ''' <summary>画面の操作をメッセージループから実行する（モーダル画面・メッセージを開く操作は手順の外で動かす）</summary>
    Private Shared Sub Post(c As Control, act As Action)
        c.BeginInvoke(act)
    End Sub

    ''' <summary>一覧のセルのクリック（CellContentClick）</summary>
    Private Shared Sub ClickCell(f As G080_SrvTeikyoOutput, col As Integer, row As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(f.dgvSearchList, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ' 作成状況「すべて」で検索する
    Private Shared ReadOnly SearchAll As Action(Of G080_SrvTeikyoOutput) =
        Sub(f)
            f.cmbOutSts.SelectedIndex = 0
            Post(f, AddressOf f.btnSearch.PerformClick)
        End Sub

    Private Shared Function Col(f As G080_SrvTeikyoOutput, name As String) As String
        Return String.Join(",", f.dgvSearchList.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(name).Value))
    End Function

    ' 件数情報: 行（移動支援;日中一時支援）ごとに月の列の件数
    Private Shared Function Kensu(f As G080_SrvTeikyoOutput) As String
        Return String.Join(";", f.dgvKensuList.Rows.Cast(Of DataGridViewRow).Select(
                           Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Skip(1).Select(Function(c) c.Value))))
    End Function

    <Fact>
    Public Sub 開くと前月_当月_各リストと保存した出力先を表示し閉じるとメニューへ戻る()
        Setup()
        Settings.G080_OutputPath_CSV = OutDir
        Dim prev = SeirekiToWareki(Now.AddMonths(-1).ToString("yyyyMM"), "yyyyMM")
        Dim cur = SeirekiToWareki(Now.ToString("yyyyMM"), "yyyyMM")
        Dim ymd = Function(w As String) w.Substring(0, 2) & w.Substring(2, 2).TrimStart("0"c) & "/" & w.Substring(5, 2).TrimStart("0"c)
        Using ui As New UiDriver
            RunG080(ui, Sub(f)
                            Assert.Equal(ymd(prev), f.cmbSvcYMSt_GG.SelectedValue & f.txtSvcYMSt_YY.Text & "/" & f.txtSvcYMSt_MM.Text)
                            Assert.Equal(ymd(prev), f.cmbSvcYMEnd_GG.SelectedValue & f.txtSvcYMEnd_YY.Text & "/" & f.txtSvcYMEnd_MM.Text)
                            Assert.Equal(ymd(cur), f.cmbSeikyuGG.SelectedValue & f.txtSeikyuYY.Text & "/" & f.txtSeikyuMM.Text)
                            Assert.False(f.txtSvcYMSt_YY.Enabled)
                            Assert.Equal({"0", "271021", "272035", "273011"}, f.cmbCity.Items.Cast(Of DataRowView).Select(Function(r) r(1).ToString))
                            Assert.Equal("271021 大阪市都島区", f.cmbCity.Items(1)(0))
                            Assert.Equal({"", "移動支援", "日中一時支援"}, f.cmbSvcInfo.Items.Cast(Of DataRowView).Select(Function(r) r(0).ToString))
                            Assert.Equal("未作成", f.cmbOutSts.Text)
                            Assert.Equal(3, f.cmbOutSts.Items.Count)
                            Assert.Equal(OutDir, f.txtOutFldr.Text)
                        End Sub)
            Assert.Empty(ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub 検索は年月範囲と各条件で絞り込み_件数情報はチェックに従う()
        Setup()
        Dim search = Sub(f As G080_SrvTeikyoOutput) Post(f, AddressOf f.btnSearch.PerformClick)
        Dim range = Sub(f As G080_SrvTeikyoOutput, st As String, en As String)
                        f.txtSvcYMSt_YY.Text = "6" : f.txtSvcYMSt_MM.Text = st : f.txtSvcYMEnd_YY.Text = "6" : f.txtSvcYMEnd_MM.Text = en
                        search(f)
                    End Sub
        Using ui As New UiDriver
            RunG080(ui, SearchAll,
                    Sub(f)
                        Assert.Equal("202404,202405,202405", Col(f, "SVC_YM"))
                        Assert.Equal("令和06年04月,令和06年05月,令和06年05月", Col(f, "SVC_YM_W"))
                        Assert.Equal("大阪市都島区,豊中市,島本町", Col(f, "CITY_NAME"))
                        Assert.Equal("都島太郎,豊中三郎,島本次郎", Col(f, "JKSY_NAME"))
                        Assert.Equal("移動支援,移動支援,日中一時支援", Col(f, "SVC_INFO"))
                        Assert.Equal("未作成,作成済,未作成", Col(f, "CRE_STATUS"))
                        Assert.Equal(",2024/06/01 10:00,", Col(f, "CRE_DATE"))
                        Assert.Equal(12, f.dgvSearchList.Columns.Count)
                        Assert.Equal({"令和06年04月", "令和06年05月"}, f.dgvKensuList.Columns.Cast(Of DataGridViewColumn).Skip(1).Select(Function(c) c.HeaderText))
                        Assert.Equal("1,1;0,1", Kensu(f))
                        ClickCell(f, 0, 1)
                        Assert.Equal("1,0;0,1", Kensu(f))
                        f.btnAllCan.PerformClick()
                        Assert.Equal("0,0;0,0", Kensu(f))
                        f.btnAllSel.PerformClick()
                        Assert.Equal("1,1;0,1", Kensu(f))
                        f.cmbOutSts.SelectedIndex = 1
                        search(f)
                    End Sub,
                    Sub(f)
                        Assert.Equal("0000000001,0000000002", Col(f, "JKSY_NO"))
                        f.cmbCity.SelectedValue = "273011"
                        search(f)
                    End Sub,
                    Sub(f)
                        Assert.Equal("0000000002", Col(f, "JKSY_NO"))
                        f.cmbCity.SelectedIndex = 0 : f.cmbOutSts.SelectedIndex = 0 : f.txtJksyNo.Text = "0000000003"
                        search(f)
                    End Sub,
                    Sub(f)
                        Assert.Equal("0000000003", Col(f, "JKSY_NO"))
                        f.txtJksyNo.Text = "" : f.cmbSvcInfo.SelectedValue = "02"
                        search(f)
                    End Sub,
                    Sub(f)
                        Assert.Equal("0000000002", Col(f, "JKSY_NO"))
                        f.cmbSvcInfo.SelectedIndex = 0 : f.rbSvcYM_Y.Checked = True
                        Assert.True(f.txtSvcYMSt_YY.Enabled)
                        range(f, "5", "5")
                    End Sub,
                    Sub(f)
                        Assert.Equal("0000000003,0000000002", Col(f, "JKSY_NO"))
                        Assert.Empty(ui.Messages)
                        range(f, "13", "5")
                    End Sub,
                    Sub(f) range(f, "5", "13"),
                    Sub(f) range(f, "5", "4"),
                    Sub(f)
                        Assert.Equal("0000000003,0000000002", Col(f, "JKSY_NO"))
                        f.txtJksyNo.Text = "9999999999"
                        range(f, "4", "5")
                    End Sub,
                    Sub(f)
                        Assert.Equal(0, f.dgvSearchList.Rows.Count)
                        Assert.Equal(0, f.dgvKensuList.Columns.Count)
                    End Sub)
            Assert.Equal({"E007", "E007", "E012", "E009"}, ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub 参照は種類に応じた入力画面を受給者と月で開き_閉じると再検索する()
        Setup()
        Dim seen As New List(Of String)
        Using ui As New UiDriver
            OpenG080(ui)
            ui.OnForm(SearchAll)
            ui.OnForm(Of G080_SrvTeikyoOutput)(Sub(f) Post(f, Sub() ClickCell(f, 1, 0)))
            ui.OnForm(Of G071_SrvTeikyoInput01)(
                Sub(g)
                    seen.Add(g.pSrvTeikyoYM & g.pSyokisaiCityNo & g.pJksyNo & TypeOf g.Owner Is G080_SrvTeikyoOutput)
                    Query("INSERT INTO TBD007_SRVTEIKYO_JISSEKI VALUES " & Rec("202406", "271021", "0000000001", "01", "1", "3", "A00001", "S00001|0100|0100|0000", "", "", "1") & ";")
                    g.DialogResult = DialogResult.Cancel
                End Sub)
            ui.OnForm(Of G080_SrvTeikyoOutput)(
                Sub(f)
                    Assert.Equal("202404,202405,202405,202406", Col(f, "SVC_YM"))
                    Post(f, Sub() ClickCell(f, 1, 2))
                End Sub)
            ui.OnForm(Of G072_SrvTeikyoInput02)(
                Sub(g)
                    seen.Add(g.pSrvTeikyoYM & g.pSyokisaiCityNo & g.pJksyNo & TypeOf g.Owner Is G080_SrvTeikyoOutput)
                    g.DialogResult = DialogResult.Cancel
                End Sub)
            CloseG080(ui)
        End Using
        Assert.Equal({"2024042710210000000001True", "2024052730110000000002True"}, seen)
    End Sub

    <Fact>
    Public Sub 作成はチェックした月の行をShiftJISのCSVに書き作成済にして出力先を保存する()
        Setup()
        Settings.G080_OutputPath_CSV = ""
        Dim sjis = Text.Encoding.GetEncoding("Shift_JIS")
        Dim create = Sub(f As G080_SrvTeikyoOutput) Post(f, AddressOf f.btnCleate.PerformClick)
        Dim csvs = Function() Directory.GetFiles(OutDir, "Z61_*.csv")
        ' 同名ファイル: これから数秒の間に作られる名前の CSV を先に置く
        Dim occupy = Sub()
                         For i = 0 To 4
                             File.WriteAllText(Path.Combine(OutDir, $"Z61_202406_{OfficeNo}_{Now.AddSeconds(i):yyyyMMddHHmmss}.csv"), "old")
                         Next
                     End Sub
        Using ui As New UiDriver
            RunG080(ui, SearchAll,
                    Sub(f)
                        f.txtSeikyuYY.Text = ""
                        create(f)
                    End Sub,
                    Sub(f)
                        f.txtSeikyuYY.Text = "6" : f.txtSeikyuMM.Text = "6"
                        create(f)
                    End Sub,
                    Sub(f)
                        f.txtOutFldr.Text = New String("a"c, 201)
                        create(f)
                    End Sub,
                    Sub(f)
                        f.txtOutFldr.Text = OutDir : f.txtSeikyuMM.Text = "13"
                        create(f)
                    End Sub,
                    Sub(f)
                        f.txtSeikyuMM.Text = "6" : f.txtOutFldr.Text = OutDir & "x"
                        create(f)
                    End Sub,
                    Sub(f)
                        f.txtOutFldr.Text = OutDir
                        f.btnAllCan.PerformClick()
                        create(f)
                    End Sub,
                    Sub(f)
                        f.btnAllSel.PerformClick()
                        ClickCell(f, 0, 0)
                        ui.Answer(DialogResult.Cancel)
                        create(f)
                    End Sub,
                    Sub(f)
                        Assert.Empty(csvs())
                        create(f)
                    End Sub,
                    Sub(f)
                        Assert.Equal("未作成,作成済,作成済", Col(f, "CRE_STATUS"))
                        Assert.Equal($"202404|1||{vbLf}202404|1||{vbLf}202405|2|202406|1{vbLf}202405|2|202406|1{vbLf}202405|2|202406|1",
                                     Query($"SELECT SRV_TEIKYO_YM, CREATE_STATUS, SEIKYU_YM, CREATE_DATE LIKE '{Now:yyyy/MM/dd} __:__' FROM TBD007_SRVTEIKYO_JISSEKI ORDER BY SRV_TEIKYO_YM, SYOKISAI_CITY_NO, ROW_NO;"))
                        Assert.Equal(OutDir, Settings.G080_OutputPath_CSV)
                        Dim csv = Assert.Single(csvs())
                        Assert.Matches($"Z61_202406_{OfficeNo}_\d{{14}}\.csv$", csv)
                        Assert.Equal($"202406,202405,272035,{OfficeNo},0000000003,01,1,9,A00001,09:00,13:00,0,S00001|0100|0100|0000,,,,,,通院,提供者1" & vbCrLf &
                                     $"202406,202405,273011,{OfficeNo},0000000002,02,1,7,B00001,09:00,13:00,0,S00002|0400|0400|,,,,,,,提供者1" & vbCrLf &
                                     $"202406,202405,273011,{OfficeNo},0000000002,02,2,7,,09:00,13:00,0,029202|0000|0000|,1,,,,,,提供者2" & vbCrLf,
                                     File.ReadAllText(csv, sjis))
                        Assert.Contains(BitConverter.ToString(sjis.GetBytes("通院")), BitConverter.ToString(File.ReadAllBytes(csv)))
                        File.Delete(csv)
                        occupy()
                        ui.Answer(DialogResult.OK, DialogResult.Cancel)
                        create(f)
                    End Sub,
                    Sub(f)
                        Assert.All(csvs(), Sub(c) Assert.Equal("old", File.ReadAllText(c)))
                        occupy()
                        create(f)
                    End Sub)
            Assert.Equal({"E003", "E003", "E005", "E007", "E009", "E002", "Q001", "Q001", "I001", "Q001", "Q001", "Q001", "Q001", "I001"}, ui.Messages)
        End Using
        Assert.Single(Directory.GetFiles(OutDir, "Z61_*.csv"), Function(c) File.ReadAllText(c) <> "old")
    End Sub

End Class
