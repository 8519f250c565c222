Imports System.IO
Imports System.Reflection
Imports ChiikiSeikyuCreateTool
Imports G080 = ChiikiSeikyuCreateTool.G080_SrvTeikyoOutput
Imports AppSettings = ChiikiSeikyuCreateTool.My.MySettings

' サービス提供実績記録票検索・出力（G080）: メニューから開き、検索・CSV 作成・PDF 出力を行う
Public Class G080SrvTeikyoOutputTests
    ''' <summary>
    ''' Set by Setup to the out folder under the executable's path. It is Shared, so each test's
    ''' Setup replaces it.
    ''' </summary>
    Private Shared OutDir As String
    Private Delegate Sub Steps(f As G080)

    ' 実績: 令和6年4月 都島区 移動支援 2行、5月 豊中市 移動支援（作成済）、5月 島本町 日中一時 1行（+送迎の加算行）、単位数は決定と請求の 2 区分
    Private Shared Sub Setup()
        NewLoggedInAppDir()
        OutDir = Path.Combine(gExePath, "out")
        Directory.CreateDirectory(OutDir)
        Dim o = OfficeNo
        ' Three cities and recipients are inserted. The unit rows map decision A00001 to claim
        ' S00001 and B00001 to S00002. Five records follow: two April rows for 0000000001, one
        ' Shimamoto row with its transport add-on row (parent 1), and one Toyonaka row already
        ' created with a creation date.
        Query($"INSERT INTO TBD002_OFFICE_CITY VALUES ('{o}','271021'),('{o}','273011'),('{o}','272035');" &
              $"INSERT INTO TBD003_JKSY_KIHON VALUES ('{o}','271021','0000000001','ﾄﾞｳｼﾞﾏ','都島太郎','','','ｼﾞﾄﾞｳ','','','')," &
              $"('{o}','273011','0000000002','ｼﾏﾓﾄ','島本次郎','','','','','',''),('{o}','272035','0000000003','ﾄﾖﾅｶ','豊中三郎','','','','','','');" &
              "INSERT INTO TBD006_TANI_CNT (OFFICE_NO, KETTEI_SEIKYU_KBN, CITY_NO, SRV_KIND_CD, KETTEI_SRV_CD, SEIKYU_SRV_CD, SEIKYU_SRV_NAME, YUKOKIKAN_STR_YMD, YUKOKIKAN_END_YMD) VALUES " &
              $"('{o}','1','271007','01','A00001','','','20240101','99991231'),('{o}','2','271007','01','A00001','S00001','移動身体介護','20240101','99991231')," &
              $"('{o}','1','273011','02','B00001','','','20240101','99991231'),('{o}','2','273011','02','B00001','S00002','日中一時４時間','20240101','99991231');" &
              "INSERT INTO TBD007_SRVTEIKYO_JISSEKI VALUES " & String.Join(",",
              Rec("202404", "271021", "0000000001", "01", "1", "1", "A00001", "S00001|0130|0150|0000", "", "趣味・買物・レジャー｜スーパー", "1"),
              Rec("202404", "271021", "0000000001", "01", "2", "2", "A00001", "S00001|0200|0200|0030", "", "その他｜公園", "1"),
              Rec("202405", "273011", "0000000002", "02", "1", "7", "B00001", "S00002|0400|0400|", "", "", "1"),
              Rec("202405", "273011", "0000000002", "02", "2", "7", "", "029202|0000|0000|", "1", "", "1"),
              Rec("202405", "272035", "0000000003", "01", "1", "9", "A00001", "S00001|0100|0100|0000", "", "通院", "2", "'2024/06/01 10:00'")) & ";")
    End Sub

    Private Shared Function Rec(ym$, city$, jksy$, kind$, rowNo$, day$, kettei$, biko$, oya$, naiyo$, status$, Optional created$ = "NULL") As String
        ' Provider names are 提供者 plus the row number. The created value is inserted unquoted, so
        ' callers pass NULL or a quoted literal.
        Return $"('{ym}','{city}','{OfficeNo}','{jksy}','{kind}','{rowNo}','{day}','{kettei}','09:00','13:00','0','{biko}','{oya}','','','','','{naiyo}','提供者{rowNo}','{status}',{created},NULL)"
    End Function

    ''' <summary>メニューから G080 を開いて手順を実行し、閉じるボタンでメニューへ戻り、メニューを閉じる</summary>
    Private Shared Sub RunG080(ui As UiDriver, ParamArray steps() As Steps)
        OpenG080(ui, steps)
        CloseG080(ui)
    End Sub

    Private Shared Sub OpenG080(ui As UiDriver, ParamArray steps() As Steps)
        ui.OnForm(Of G020_Menu)(Sub(m) m.btnG080.PerformClick())
        ' Each step is queued to run on the next appearance of G080, one per step, in the given
        ' order.
        For Each s In steps : ui.OnForm(Of G080)(Sub(f) s(f)) : Next
    End Sub

    Private Shared Sub CloseG080(ui As UiDriver)
        ' Closing G080 must leave no G080 among the open forms before the menu closes. Nothing
        ' queued runs until ui.Run starts the menu here.
        ui.OnForm(Of G080)(Sub(f) f.btnClose.PerformClick())
        ui.OnForm(Of G020_Menu)(Sub(m)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is G080)
            m.Close()
        End Sub)
        ui.Run(New G020_Menu)
    End Sub

    ''' <summary>準備してからボタンを押す手順</summary>
    Private Shared Function Press(btn As Func(Of G080, Button), prepare As Steps) As Steps
        Return Sub(f)
            prepare(f)
            btn(f).PerformClick()
        End Sub
    End Function

    ''' <summary>一覧のセルのクリック（CellContentClick）</summary>
    Private Shared Sub ClickCell(f As G080, col As Integer, row As Integer)
        ' Calls the grid's protected OnCellContentClick by reflection, so the form's handler runs
        ' as for a real click. Column 0 toggles the check, and column 1 opens the input screen.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(f.dgvSearchList, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ' 作成状況「すべて」で検索する
    Private Shared ReadOnly SearchAll As Steps = Press(Function(f) f.btnSearch, Sub(f) f.cmbOutSts.SelectedIndex = 0)

    Private Shared Function Col(f As G080, name As String) As String
        Return String.Join(",", f.dgvSearchList.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(name).Value))
    End Function

    ' 件数情報: 行（移動支援;日中一時支援）ごとの月の列の件数
    Private Shared Function Kensu(f As G080) As String
        ' The first cell is skipped as the row label. "1,1;0,1" reads as 移動支援 with one each in
        ' April and May, and 日中一時支援 with one in May only.
        Return String.Join(";", f.dgvKensuList.Rows.Cast(Of DataGridViewRow).Select(
            Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Skip(1).Select(Function(c) c.Value))))
    End Function

    <Fact>
    Public Sub 開くと前月_当月_各リストと保存した出力先を表示し閉じるとメニューへ戻る()
        Setup()
        AppSettings.Default.G080_OutputPath_CSV = OutDir
        ' Removes zero padding, so a wareki such as 令和06年04月 becomes 令和6/4. This matches the era
        ' value joined with the unpadded year and month boxes.
        Dim ym = Function(d As Date) SeirekiToWareki(d.ToString("yyyyMM"), "yyyyMM").Replace("年0", "年").Replace("和0", "和").Replace("年", "/").Replace("月", "")
        ' Column 1 of each list row is its value and column 0 its display text.
        Dim items = Function(c As ComboBox, i As Integer) String.Join(",", c.Items.Cast(Of DataRowView).Select(Function(r) r(i)))
        Using ui As New UiDriver
            RunG080(ui, Sub(f)
                Assert.Equal(New Drawing.Size(1197, 671), f.ClientSize) ' 設計どおりの大きさ（フォントで縮めない）
                Assert.Equal(ym(Now.AddMonths(-1)), f.cmbSvcYMSt_GG.SelectedValue & f.txtSvcYMSt_YY.Text & "/" & f.txtSvcYMSt_MM.Text)
                Assert.Equal(ym(Now.AddMonths(-1)), f.cmbSvcYMEnd_GG.SelectedValue & f.txtSvcYMEnd_YY.Text & "/" & f.txtSvcYMEnd_MM.Text)
                Assert.Equal(ym(Now), f.cmbSeikyuGG.SelectedValue & f.txtSeikyuYY.Text & "/" & f.txtSeikyuMM.Text)
                Assert.False(f.txtSvcYMSt_YY.Enabled)
                Assert.Equal("0,271021,272035,273011", items(f.cmbCity, 1))
                Assert.Equal(",271021 大阪市都島区,272035 豊中市,273011 島本町", items(f.cmbCity, 0))
                Assert.Equal(",移動支援,日中一時支援", items(f.cmbSvcInfo, 0))
                Assert.Equal(",未作成,作成済", items(f.cmbOutSts, 0))
                ' The status list opens on 未作成 rather than on "all".
                Assert.Equal(1, f.cmbOutSts.SelectedIndex)
                Assert.Equal(OutDir, f.txtOutFldr.Text)
            End Sub)
            Assert.Empty(ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub 検索は年月範囲と各条件で絞り込み_件数情報はチェックに従う()
        Setup()
        ' 前の検索結果の受給者を確かめ、条件を変えて検索する
        Dim search = Function(jksy As String, prepare As Steps) Press(Function(f) f.btnSearch, Sub(f)
            If jksy IsNot Nothing Then Assert.Equal(jksy, Col(f, "JKSY_NO"))
            prepare(f)
        End Sub)
        ' Switches to the year range of 令和6 with the given months, for all service kinds.
        Dim range = Function(jksy As String, st As String, en As String) search(jksy, Sub(f)
            f.cmbSvcInfo.SelectedIndex = 0 : f.rbSvcYM_Y.Checked = True
            f.txtSvcYMSt_YY.Text = "6" : f.txtSvcYMSt_MM.Text = st
            f.txtSvcYMEnd_YY.Text = "6" : f.txtSvcYMEnd_MM.Text = en
        End Sub)
        Using ui As New UiDriver
            RunG080(ui, SearchAll, search("0000000001,0000000003,0000000002", Sub(f)
                ' Five records give three list rows, one for each recipient and month: both April
                ' rows for 0000000001 share one row.
                Assert.Equal("令和06年04月,令和06年05月,令和06年05月", Col(f, "SVC_YM_W"))
                Assert.Equal("大阪市都島区,豊中市,島本町|都島太郎,豊中三郎,島本次郎|移動支援,移動支援,日中一時支援|未作成,作成済,未作成|,2024/06/01 10:00,",
                             String.Join("|", {"CITY_NAME", "JKSY_NAME", "SVC_INFO", "CRE_STATUS", "CRE_DATE"}.Select(Function(c) Col(f, c))))
                Assert.Equal(12, f.dgvSearchList.Columns.Count)
                Assert.Equal({"令和06年04月", "令和06年05月"}, f.dgvKensuList.Columns.Cast(Of DataGridViewColumn).Skip(1).Select(Function(c) c.HeaderText))
                Assert.Equal("1,1;0,1", Kensu(f))
                ' Unchecking row 1, the Toyonaka May row, lowers 移動支援's May count to 0.
                ClickCell(f, 0, 1)
                Assert.Equal("1,0;0,1", Kensu(f))
                f.btnAllCan.PerformClick()
                Assert.Equal("0,0;0,0", Kensu(f))
                f.btnAllSel.PerformClick()
                Assert.Equal("1,1;0,1", Kensu(f))
                ' With 未作成 only, the created Toyonaka row drops out of the next search.
                f.cmbOutSts.SelectedIndex = 1
            End Sub),
            search("0000000001,0000000002", Sub(f) f.cmbCity.SelectedValue = "273011"),
            search("0000000002", Sub(f)
                f.cmbCity.SelectedIndex = 0 : f.cmbOutSts.SelectedIndex = 0 : f.txtJksyNo.Text = "0000000003"
            End Sub),
            search("0000000003", Sub(f)
                f.txtJksyNo.Text = "" : f.cmbSvcInfo.SelectedValue = "02"
            End Sub),
            range("0000000002", "5", "5"),
            range("0000000003,0000000002", "13", "5"), range(Nothing, "5", "13"), range(Nothing, "5", "4"),
            search("0000000003,0000000002", Sub(f)
                ' An unknown recipient number leaves an empty list and no count columns. This is
                ' the final E009.
                f.txtJksyNo.Text = "9999999999" : f.txtSvcYMEnd_MM.Text = "5"
            End Sub),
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
        Dim look = Sub(g As Form, ym$, city$, jksy$)
            ' Records the keys the input form was opened with and whether G080 owns it, then
            ' cancels the form.
            seen.Add(ym & city & jksy & TypeOf g.Owner Is G080)
            g.DialogResult = DialogResult.Cancel
        End Sub
        Using ui As New UiDriver
            ' Row 0 is 移動支援, so the reference opens G071.
            OpenG080(ui, SearchAll, Sub(f) ClickCell(f, 1, 0))
            ui.OnForm(Of G071_SrvTeikyoInput01)(Sub(g)
                ' The June row is added while G071 is open. It appearing afterwards shows that
                ' closing the input form searches again.
                Query("INSERT INTO TBD007_SRVTEIKYO_JISSEKI VALUES " & Rec("202406", "271021", "0000000001", "01", "1", "3", "A00001", "S00001|0100|0100|0000", "", "", "1") & ";")
                look(g, g.pSrvTeikyoYM, g.pSyokisaiCityNo, g.pJksyNo)
            End Sub)
            ui.OnForm(Of G080)(Sub(f)
                Assert.Equal("202404,202405,202405,202406", Col(f, "SVC_YM"))
                ' Row 2 is the Shimamoto 日中一時支援 row, so the reference opens G072.
                ClickCell(f, 1, 2)
            End Sub)
            ui.OnForm(Of G072_SrvTeikyoInput02)(Sub(g) look(g, g.pSrvTeikyoYM, g.pSyokisaiCityNo, g.pJksyNo))
            CloseG080(ui)
        End Using
        ' Keys read month, city and recipient, for example 202404, 271021, 0000000001, then True
        ' for the G080 owner.
        Assert.Equal({"2024042710210000000001True", "2024052730110000000002True"}, seen)
    End Sub

    <Fact>
    Public Sub 作成はチェックした月の行をShiftJISのCSVに書き作成済にして出力先を保存する()
        Setup()
        ' An empty saved path makes the first create fail with E003 and lets the test check that a
        ' successful create stores the path.
        AppSettings.Default.G080_OutputPath_CSV = ""
        Dim sjis = Text.Encoding.GetEncoding("Shift_JIS")
        Dim create = Function(prepare As Steps) Press(Function(f) f.btnCleate, prepare)
        Dim csvs = Function() Directory.GetFiles(OutDir, "Z61_*.csv")
        ' 同名ファイル: これから数秒の間に作られる名前の CSV を先に置く
        Dim occupy = Sub()
            For i = 0 To 4
                File.WriteAllText(Path.Combine(OutDir, $"Z61_202406_{OfficeNo}_{Now.AddSeconds(i):yyyyMMddHHmmss}.csv"), "old")
            Next
        End Sub
        Using ui As New UiDriver
            RunG080(ui, SearchAll,
            create(Sub(f) f.txtSeikyuYY.Text = ""),
            create(Sub(f) f.txtSeikyuYY.Text = "6"),
            create(Sub(f) f.txtOutFldr.Text = New String("a"c, 201)),
            create(Sub(f) f.txtOutFldr.Text = OutDir & "x"),
            create(Sub(f) f.txtSeikyuMM.Text = "13"),
            create(Sub(f)
                f.txtSeikyuMM.Text = "6" : f.txtOutFldr.Text = OutDir
                f.btnAllCan.PerformClick()
            End Sub),
            create(Sub(f)
                f.btnAllSel.PerformClick()
                ' Unchecking row 0 leaves only the two May recipients to be created.
                ClickCell(f, 0, 0)
                ui.Answer(DialogResult.Cancel)
            End Sub),
            create(Sub(f) Assert.Empty(csvs())),
            create(Sub(f)
                Assert.Equal("未作成,作成済,作成済", Col(f, "CRE_STATUS"))
                ' Only the May rows, including the add-on row, become status 2 with claim month
                ' 202406 and today's creation date. The April rows are untouched.
                Assert.Equal($"202404|1||{vbLf}202404|1||{vbLf}202405|2|202406|1{vbLf}202405|2|202406|1{vbLf}202405|2|202406|1",
                             Query($"SELECT SRV_TEIKYO_YM, CREATE_STATUS, SEIKYU_YM, CREATE_DATE LIKE '{Now:yyyy/MM/dd} __:__' FROM TBD007_SRVTEIKYO_JISSEKI ORDER BY 1, SYOKISAI_CITY_NO, ROW_NO;"))
                Assert.Equal(OutDir, AppSettings.Default.G080_OutputPath_CSV)
                Dim csv = Assert.Single(csvs())
                Assert.Matches($"Z61_202406_{OfficeNo}_\d{{14}}\.csv$", csv)
                ' Each line starts with the claim month, then the service month, city and office.
                ' Rows are in city order, 272035 before 273011.
                Assert.Equal($"202406,202405,272035,{OfficeNo},0000000003,01,1,9,A00001,09:00,13:00,0,S00001|0100|0100|0000,,,,,,通院,提供者1" & vbCrLf &
                             $"202406,202405,273011,{OfficeNo},0000000002,02,1,7,B00001,09:00,13:00,0,S00002|0400|0400|,,,,,,,提供者1" & vbCrLf &
                             $"202406,202405,273011,{OfficeNo},0000000002,02,2,7,,09:00,13:00,0,029202|0000|0000|,1,,,,,,提供者2" & vbCrLf,
                             File.ReadAllText(csv, sjis))
                ' The text is checked as Shift_JIS bytes, not just as decoded text.
                Assert.Contains(BitConverter.ToString(sjis.GetBytes("通院")), BitConverter.ToString(File.ReadAllBytes(csv)))
                File.Delete(csv)
                occupy()
                ' OK accepts the first confirmation and Cancel declines the second. Afterwards
                ' every occupied file still reads "old".
                ui.Answer(DialogResult.OK, DialogResult.Cancel)
            End Sub),
            create(Sub(f)
                Assert.All(csvs(), Sub(c) Assert.Equal("old", File.ReadAllText(c)))
                occupy()
            End Sub))
            Assert.Equal({"E003", "E003", "E005", "E009", "E007", "E002", "Q001", "Q001", "I001", "Q001", "Q001", "Q001", "Q001", "I001"}, ui.Messages)
        End Using
        ' The last create, using default answers, wrote exactly one new file under a name not
        ' taken by the "old" files.
        Assert.Single(Directory.GetFiles(OutDir, "Z61_*.csv"), Function(c) File.ReadAllText(c) <> "old")
    End Sub

    Private Shared Function PdfText(file As String) As String
        ' Runs the external pdftotext tool writing to standard output, and reads that output as
        ' UTF-8.
        Dim psi As New ProcessStartInfo("pdftotext", $"""{file}"" -") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using p = Process.Start(psi)
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub PDF出力はチェックした行ごとに種類と市町村の様式で連番のPDFを作る()
        Setup()
        Dim pdf = Function(prepare As Steps) Press(Function(f) f.btnPDFConv, prepare)
        Dim text = Function(kind$, ym$, city$, jksy$, n$) PdfText(Path.Combine(OutDir, $"{OfficeNo}_{kind}_{ym}_{city}_{jksy}_{n}.pdf"))
        Using ui As New UiDriver
            RunG080(ui, SearchAll,
            pdf(Sub(f) f.txtOutFldr.Text = ""),
            pdf(Sub(f) f.txtOutFldr.Text = OutDir & "x"),
            pdf(Sub(f)
                f.txtOutFldr.Text = OutDir
                f.btnAllCan.PerformClick()
            End Sub),
            pdf(Sub(f)
                f.btnAllSel.PerformClick()
                ui.Answer(DialogResult.Cancel)
            End Sub),
            pdf(Sub(f) Assert.Empty(Directory.GetFiles(OutDir))),
            pdf(Sub(f) Assert.Equal(3, Directory.GetFiles(OutDir).Length)),
            pdf(Sub(f) File.Delete(Path.Combine(OutDir, $"{OfficeNo}_01_202405_272035_0000000003_001.pdf"))),
            pdf(Sub(f)
                ' 様式がなければ PDF は残らない
                File.Delete(Path.Combine(gExePath, "Template", "G082_Rep02_273011.rdlc"))
                f.btnAllCan.PerformClick()
                ClickCell(f, 0, 2)
            End Sub))
            ' The last run, without the Shimamoto template, ends in E900 instead of I001.
            Assert.Equal({"E003", "E009", "E002", "Q001", "Q001", "I001", "Q001", "I001", "Q001", "I001", "Q001", "E900"}, ui.Messages)
        End Using
        ' Left False after the failed output.
        Assert.False(G080.gRet)
        ' 途中の PDF を消しても、残っている PDF は上書きしない
        Assert.Equal(8, Directory.GetFiles(OutDir).Length)
        Dim osaka = text("01", "202404", "271021", "0000000001", "001")
        ' Two runs over unchanged data give the same text.
        Assert.Equal(osaka, text("01", "202404", "271021", "0000000001", "002"))
        ' Day 1 of April 2024 shows as 月, and santei 0150 as 1.5. The content is split at "｜" into
        ' purpose and place. The last biko field 0030 gives 00:30, and the actual times 01:30 plus
        ' 02:00 total 03:30.
        For Each t In {"SVCYM: 令和06年04月分", "OFFICENAME: テスト事業所", "CITYNAME: 大阪市都島区", "JKSYNO: 0000000001", "JKSYKANA: ﾄﾞｳｼﾞﾏ",
                       "DOW01: 月", "SANTEI01: 1.5", "SVC_NAME01: 移動身体介護", "OSK_GO_PP01: 趣味・買物・レジャー", "NAIYO01: スーパー", "SNGAI02: 00:30", "RIYOTOTAL: 03:30"}
            Assert.Contains(t, osaka)
        Next
        Dim toyonaka = text("01", "202405", "272035", "0000000003", "002")
        Assert.Contains("NAIYO01: 通院", toyonaka)
        ' The Toyonaka form carries no OSK_GO_PP fields.
        Assert.DoesNotContain("OSK_GO_PP", toyonaka)
        Dim shimamoto = text("02", "202405", "273011", "0000000002", "002")
        ' Day 7 of May 2024 shows as 火. The 029202 add-on row under parent row 1 counts as one
        ' transport on the first line and in the total.
        For Each t In {"SVCYM: 令和06年05月分", "DOW01: 火", "SVC_NAME01: 日中一時４時間", "SMMT_SOGEI01: 1", "SMMT_SOGEI_TOTAL: 1", "SMMT_NYUYOKU_TOTAL: 0"}
            Assert.Contains(t, shimamoto)
        Next
    End Sub

End Class
