Imports ChiikiSeikyuCreateTool

' 受給者情報管理（G050、メニューの受給者情報ボタンから）と受給者情報検索（G051）
' Mono のタイマーは自分の Tick の実行中は再び動かないため、画面やメッセージを開く操作は
' Post でメッセージループから行う（手順の中で開くと、開いた画面の間に次の手順が動かない）。
Public Class G050JyukyusyaTests
    Private Const No As String = "1234567890"

    ''' <summary>事業所に 271021・272035 を登録し、271007 の単位数表（区の本体番号）と受給者 1 名を用意する</summary>
    Private Shared Sub Seed(Optional more As String = "")
        NewLoggedInAppDir()
        Query($"INSERT INTO TBD002_OFFICE_CITY VALUES ('{OfficeNo}','271021'),('{OfficeNo}','272035');
INSERT INTO TBD006_TANI_CNT (OFFICE_NO, CITY_NO, KETTEI_SRV_CD, KETTEI_SRV_NAME, YUKOKIKAN_STR_YMD, YUKOKIKAN_END_YMD, KETTEI_SRV_DISP) VALUES
 ('{OfficeNo}','271007','110001','移動身体','20190401','99991231','110001 移動身体'),
 ('{OfficeNo}','271007','110002','移動家事','20190401','20240331','110002 移動家事'),
 ('{OfficeNo}','272035','120001','豊中移動','20190401','99991231','120001 豊中移動');
INSERT INTO TBD003_JKSY_KIHON VALUES ('{OfficeNo}','271021','{No}','ﾔﾏﾀﾞ ﾀﾛｳ','山田太郎','19800515','1','','','','');
INSERT INTO TBD004_JKSY_RIYOFTN VALUES ('{OfficeNo}','271021','{No}','37200','20240401','20250331');
INSERT INTO TBD005_JKSY_KEIYAKU VALUES ('{OfficeNo}','271021','{No}','110001','20','20240401','20250331');" & more)
    End Sub

    ''' <summary>メニューから G050 を開き、手順を 1 刻みに 1 つずつ実行して閉じ、メニューも閉じる</summary>
    Private Shared Sub RunG050(ui As UiDriver, ParamArray acts() As Action(Of G050_Jyukyusya))
        Open(ui, acts)
        Finish(ui)
    End Sub

    Private Shared Sub Open(ui As UiDriver, ParamArray acts() As Action(Of G050_Jyukyusya))
        ui.OnForm(Of G020_Menu)(Sub(m) Click(m.btnG050))
        Steps(ui, acts)
    End Sub

    Private Shared Sub Steps(ui As UiDriver, ParamArray acts() As Action(Of G050_Jyukyusya))
        For Each a In acts : ui.OnForm(a) : Next
    End Sub

    Private Shared Sub Finish(ui As UiDriver)
        ui.OnForm(Of G050_Jyukyusya)(Sub(f) Click(f.btnClose))
        ui.OnForm(Of G020_Menu)(Sub(m) m.Close())
        ui.Run(New G020_Menu)
    End Sub

    Private Shared Sub Post(c As Control, a As Action)
        c.BeginInvoke(a)
    End Sub

    Private Shared Sub Click(b As Button)
        Post(b, AddressOf b.PerformClick)
    End Sub

    ''' <summary>受給者を読む: 市町村を選び（番号が入っていれば読み直される）</summary>
    Private Shared Sub Load(f As G050_Jyukyusya, city As String, no As String)
        f.txtJksyNo.Text = no
        Post(f, Sub() f.cmbSyokisaiCityNo.SelectedValue = city)
    End Sub

    ''' <summary>和暦の日付欄（cmb{name}_E と txt{name}_Y/M/D）に入力する</summary>
    Private Shared Sub SetDate(f As Form, name As String, era As String, y As String, m As String, d As String)
        CType(f.Controls.Find("cmb" & name & "_E", True)(0), ComboBox).SelectedValue = era
        f.Controls.Find("txt" & name & "_Y", True)(0).Text = y
        f.Controls.Find("txt" & name & "_M", True)(0).Text = m
        f.Controls.Find("txt" & name & "_D", True)(0).Text = d
    End Sub

    Private Shared Function Col(g As DataGridView, name As String) As String()
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    Private Shared Function Texts(c As ComboBox) As String()
        Return c.Items.Cast(Of Object).Select(Function(i) c.GetItemText(i)).ToArray()
    End Function

    ''' <summary>G051 の一覧の「選択」リンクを実際のマウス操作（xdotool）で押し、押されて閉じるまで待つ</summary>
    Private Shared Sub ClickLink(s As G051_JyukyusyaSearch, city As String, no As String)
        Dim g = s.dgvJksyInfoList
        Dim r = g.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells("SYOKISAI_CITY_NO").Value) = city AndAlso CStr(x.Cells("JKSY_NO").Value) = no)
        Dim rect = g.GetCellDisplayRectangle(g.Columns("LNK").Index, r.Index, False)
        Dim p = g.PointToScreen(New Drawing.Point(rect.X + rect.Width \ 2, rect.Y + rect.Height \ 2))
        Process.Start("xdotool", $"mousemove {p.X} {p.Y} click 1").WaitForExit()
        ' 押したクリックが処理されて検索画面が閉じるまで待つ（次の手順が先に動かないように）
        For i = 1 To 100
            If Not s.Visible Then Exit For
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Next
    End Sub

    <Fact>
    Public Sub 画面を開くと事業所の市町村と元号と性別が並ぶ()
        Seed()
        Using ui As New UiDriver
            RunG050(ui, Sub(f)
                            Assert.Equal({"271021 大阪市都島区", "272035 豊中市"}, Texts(f.cmbSyokisaiCityNo))
                            Assert.Equal(-1, f.cmbSyokisaiCityNo.SelectedIndex)
                            Assert.Equal({"", " 明治", " 大正", " 昭和", " 平成", " 令和"}, Texts(f.cmbJksyBD_E))
                            Assert.Equal({"", " 平成", " 令和"}, Texts(f.cmbKeiyakuEnd_E))
                            Assert.Equal({"", "男", "女"}, Texts(f.cmbJidoSex))
                        End Sub)
            Assert.Empty(ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub 市町村を選ぶと決定サービスが読まれ入力中の受給者が読み直される()
        Seed()
        Using ui As New UiDriver
            RunG050(ui, Sub(f) Load(f, "271021", No),
                        Sub(f)
                            Assert.Equal({"110001 移動身体", "110002 移動家事"}, Texts(f.cmbKetteiSrvCd))
                            Assert.Equal(-1, f.cmbKetteiSrvCd.SelectedIndex)
                            Assert.Equal("山田太郎", f.txtJksyNameKanji.Text)
                            Post(f, Sub() f.cmbSyokisaiCityNo.SelectedValue = "272035")
                        End Sub,
                        Sub(f) Assert.Equal({"120001 豊中移動"}, Texts(f.cmbKetteiSrvCd)))
            Assert.Empty(ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub 受給者証番号を入れると登録済みの受給者が表示され二重登録なら検索画面で選ぶ()
        Seed($"INSERT INTO TBD003_JKSY_KIHON VALUES ('{OfficeNo}','272035','{No}','','豊中一郎','','','','','','');")
        Using ui As New UiDriver
            Open(ui, Sub(f) f.txtJksyNo.Focus(),
                        Sub(f)
                            f.txtJksyNo.Text = No
                            Post(f, Sub() f.txtJksyNameKana.Focus())
                        End Sub)
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s) Assert.Equal(2, s.dgvJksyInfoList.Rows.Count))
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s) ClickLink(s, "272035", No))
            Steps(ui, Sub(f)
                          Assert.Equal("272035", f.cmbSyokisaiCityNo.SelectedValue)
                          Assert.Equal("豊中一郎", f.txtJksyNameKanji.Text)
                          Post(f, Sub() f.cmbSyokisaiCityNo.SelectedValue = "271021")
                      End Sub,
                      Sub(f)
                                             Assert.Equal("ﾔﾏﾀﾞ ﾀﾛｳ", f.txtJksyNameKana.Text)
                                             Assert.Equal("1", f.cmbJksySex.SelectedValue)
                                             Assert.Equal({"昭和", "55", "5", "15"}, {f.cmbJksyBD_E.SelectedValue, f.txtJksyBD_Y.Text, f.txtJksyBD_M.Text, f.txtJksyBD_D.Text})
                                             Assert.Equal({"37,200 円"}, Col(f.dgvRiyoFtnList, "RIYOFTN_MAXGAKU"))
                                             Assert.Equal({"令和06年04月01日"}, Col(f.dgvRiyoFtnList, "TEKIYO_STR_YMD"))
                                             Assert.Equal({"110001 移動身体"}, Col(f.dgvKeiyakuList, "KETTEI_SRV_CD"))
                                             Assert.Equal({"20 時間／月"}, Col(f.dgvKeiyakuList, "KEIYAKU_SHIKYURYO"))
                                             Assert.Equal({"令和07年03月31日"}, Col(f.dgvKeiyakuList, "KEIYAKU_END_YMD"))
                      End Sub)
            Finish(ui)
            Assert.Empty(ui.Messages)
        End Using
    End Sub
    <Fact>
    Public Sub 検索画面で市町村と番号で絞って選んだ受給者が表示され閉じると何も選ばれない()
        Seed($"INSERT INTO TBD003_JKSY_KIHON VALUES ('{OfficeNo}','272035','{No}','','豊中一郎','','','','','',''),('{OfficeNo}','272035','2222222222','','豊中二郎','','','','','','');")
        Using ui As New UiDriver
            Dim rows = Function(s As G051_JyukyusyaSearch) String.Join(",", Col(s.dgvJksyInfoList, "JKSY_NO"))
            Open(ui, Sub(f) Click(f.btnRefJksy))
            ' 番号が空でも呼出元の条件（全市町村・番号指定なし）で検索して開く
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s) Assert.Equal($"{No},{No},2222222222", rows(s)))
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s)
                                                   s.cmbSyokisaiCityNo.SelectedValue = "272035"
                                                   Click(s.btnSearch)
                                               End Sub)
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s)
                                                   Assert.Equal($"{No},2222222222", rows(s))
                                                   Assert.Equal("豊中市", s.dgvJksyInfoList.Rows(0).Cells("SYOKISAI_CITY_NAME").Value)
                                                   s.cmbSyokisaiCityNo.SelectedIndex = 0
                                                   s.txtJksyNo.Text = No
                                                   Click(s.btnSearch)
                                               End Sub)
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s)
                                                   Assert.Equal($"{No},{No}", rows(s))
                                                   ClickLink(s, "272035", No)
                                               End Sub)
            Steps(ui, Sub(f)
                          Assert.Equal({"272035", No, "豊中一郎"}, {f.cmbSyokisaiCityNo.SelectedValue, f.txtJksyNo.Text, f.txtJksyNameKanji.Text})
                          f.txtJksyNo.Text = "2222222222"
                          Click(f.btnRefJksy)
                      End Sub)
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s) Assert.Equal(1, s.dgvJksyInfoList.Rows.Count))
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s) ClickLink(s, "272035", "2222222222"))
            Steps(ui, Sub(f)
                          Assert.Equal({"2222222222", "豊中二郎"}, {f.txtJksyNo.Text, f.txtJksyNameKanji.Text})
                          Click(f.btnRefJksy)
                      End Sub)
            ' 閉じるボタンも、番号を渡して開いたときの×ボタンも、未選択を返して画面はそのまま
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s) Assert.Equal(1, s.dgvJksyInfoList.Rows.Count))
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s) Click(s.btnClose))
            Steps(ui, Sub(f)
                          Assert.Equal("豊中二郎", f.txtJksyNameKanji.Text)
                          Click(f.btnClear)
                      End Sub,
                      Sub(f)
                          f.txtJksyNo.Text = "2222222222"
                          Click(f.btnRefJksy)
                      End Sub)
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s)
                                                   Assert.Equal(1, s.dgvJksyInfoList.Rows.Count)
                                                   s.Close()
                                               End Sub)
            Steps(ui, Sub(f) Assert.Equal({Nothing, "2222222222"}, {f.cmbSyokisaiCityNo.SelectedValue, f.txtJksyNo.Text}))
            Finish(ui)
            Assert.Empty(ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub 利用者負担上限月額を追加し選んで修正しチェックした行を削除しクリアする()
        Seed()
        Using ui As New UiDriver
            Dim grid = Function(f As G050_Jyukyusya) String.Join(",", f.dgvRiyoFtnList.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("RIYOFTN_NO").Value & ":" & r.Cells("RIYOFTN_MAXGAKU").Value & ":" & r.Cells("TEKIYO_STR_YMD").Value & "-" & r.Cells("TEKIYO_END_YMD").Value))
            Dim input = Sub(f As G050_Jyukyusya, amount As String, s As String(), e As String())
                            f.txtRiyoFtnMaxGaku.Text = amount
                            SetDate(f, "RiyoFtnStr", s(0), s(1), s(2), s(3))
                            SetDate(f, "RiyoFtnEnd", e(0), e(1), e(2), e(3))
                        End Sub
            RunG050(ui, Sub(f) Load(f, "271021", No),
                        Sub(f) Click(f.btnRiyoFtnAdd),
                        Sub(f)
                            input(f, "1a", {"令和", "7", "4", "1"}, {"令和", "8", "3", "31"})
                            Click(f.btnRiyoFtnAdd)
                        End Sub,
                        Sub(f)
                            input(f, "1000", {"令和", "7", "2", "30"}, {"令和", "8", "3", "31"})
                            Click(f.btnRiyoFtnAdd)
                        End Sub,
                        Sub(f)
                            SetDate(f, "RiyoFtnStr", "令和", "8", "4", "1")
                            Click(f.btnRiyoFtnAdd)
                        End Sub,
                        Sub(f)
                            SetDate(f, "RiyoFtnStr", "令和", "7", "3", "31")
                            Click(f.btnRiyoFtnAdd)
                        End Sub,
                        Sub(f)
                            SetDate(f, "RiyoFtnStr", "令和", "7", "4", "1")
                            Click(f.btnRiyoFtnAdd)
                        End Sub,
                        Sub(f)
                            Assert.Equal("1:37,200 円:令和06年04月01日-令和07年03月31日,2:1000 円:令和07年04月01日-令和08年03月31日", grid(f))
                            Assert.Equal("", f.txtRiyoFtnMaxGaku.Text)
                            f.dgvRiyoFtnList.CurrentCell = f.dgvRiyoFtnList.Rows(0).Cells("RIYOFTN_MAXGAKU")
                            Assert.Equal({"37,200", "令和", "6", "4", "1"}, {f.txtRiyoFtnMaxGaku.Text, f.cmbRiyoFtnStr_E.SelectedValue, f.txtRiyoFtnStr_Y.Text, f.txtRiyoFtnStr_M.Text, f.txtRiyoFtnStr_D.Text})
                            f.txtRiyoFtnMaxGaku.Text = "0"
                            SetDate(f, "RiyoFtnEnd", "令和", "7", "3", "30")
                            Click(f.btnRiyoFtnUpd)
                        End Sub,
                        Sub(f) Click(f.btnRiyoFtnDelete),
                        Sub(f)
                            f.dgvRiyoFtnList.Rows(0).Cells("RIYOFTN_CHECK").Value = True
                            Click(f.btnRiyoFtnDelete)
                        End Sub,
                        Sub(f)
                            Assert.Equal("1:1000 円:令和07年04月01日-令和08年03月31日", grid(f))
                            input(f, "5", {"令和", "9", "4", "1"}, {"令和", "9", "4", "1"})
                            Click(f.btnRiyoFtnAdd)
                        End Sub,
                        Sub(f)
                            Assert.Equal("1:1000 円:令和07年04月01日-令和08年03月31日,2:5 円:令和09年04月01日-令和09年04月01日", grid(f))
                            input(f, "5", {"令和", "9", "4", "1"}, {"令和", "9", "4", "1"})
                            Click(f.btnRiyoFtnClear)
                        End Sub,
                        Sub(f) Assert.Equal({"", "0", ""}, {f.txtRiyoFtnMaxGaku.Text, f.cmbRiyoFtnEnd_E.SelectedValue, f.txtRiyoFtnEnd_D.Text}))
            Assert.Equal({"E003", "E005", "E007", "E012", "E008", "E002"}, ui.Messages)
        End Using
    End Sub
    <Fact>
    Public Sub 契約支給量を追加し選んで修正しチェックした行を削除しクリアする()
        Seed()
        Using ui As New UiDriver
            Dim grid = Function(f As G050_Jyukyusya) String.Join(",", f.dgvKeiyakuList.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("KEIYAKU_NO").Value & ":" & r.Cells("KETTEI_SRV_CD").Value & ":" & r.Cells("KEIYAKU_SHIKYURYO").Value & ":" & r.Cells("KEIYAKU_STR_YMD").Value))
            Dim add = Sub(f As G050_Jyukyusya, srv As String, amount As String, s As String(), e As String())
                          f.cmbKetteiSrvCd.SelectedValue = srv
                          f.txtKeiyakuShikyuryo.Text = amount
                          SetDate(f, "KeiyakuStr", s(0), s(1), s(2), s(3))
                          SetDate(f, "KeiyakuEnd", e(0), e(1), e(2), e(3))
                          Click(f.btnKeiyakuAdd)
                      End Sub
            Dim none = {"0", "", "", ""}
            RunG050(ui, Sub(f) Load(f, "271021", No),
                        Sub(f) f.TabControl1.SelectedIndex = 1,
                        Sub(f) Click(f.btnKeiyakuAdd),
                        Sub(f) add(f, "110002", "", none, none),
                        Sub(f) add(f, "110002", "1.2.3", none, none),
                        Sub(f) add(f, "110002", "1234", none, none),
                        Sub(f) add(f, "110002", "12.5", none, none),
                        Sub(f) add(f, "110002", "12.5", {"令和", "7", "4", "1"}, none),
                        Sub(f) add(f, "110002", "12.5", {"令和", "7", "4", "1"}, {"令和", "8", "2", "30"}),
                        Sub(f) add(f, "110002", "12.5", {"令和", "7", "4", "1"}, {"令和", "7", "3", "31"}),
                        Sub(f) add(f, "110001", "12.5", {"令和", "7", "3", "1"}, {"令和", "8", "3", "31"}),
                        Sub(f) add(f, "110002", "12.5", {"令和", "7", "3", "1"}, {"令和", "8", "3", "31"}),
                        Sub(f)
                            Assert.Equal(-1, f.cmbKetteiSrvCd.SelectedIndex)
                            f.dgvKeiyakuList.CurrentCell = f.dgvKeiyakuList.Rows(1).Cells("KEIYAKU_SHIKYURYO")
                            Assert.Equal({"110002", "12.5", "令和", "8", "3", "31"}, {f.cmbKetteiSrvCd.SelectedValue, f.txtKeiyakuShikyuryo.Text, f.cmbKeiyakuEnd_E.SelectedValue, f.txtKeiyakuEnd_Y.Text, f.txtKeiyakuEnd_M.Text, f.txtKeiyakuEnd_D.Text})
                            f.txtKeiyakuShikyuryo.Text = "8"
                            Click(f.btnKeiyakuUpd)
                        End Sub,
                        Sub(f) Click(f.btnKeiyakuDelete),
                        Sub(f) add(f, "110001", "5", {"令和", "8", "4", "1"}, {"令和", "9", "3", "31"}),
                        Sub(f)
                            Assert.Equal("1:110001 移動身体:20 時間／月:令和06年04月01日,2:110002 移動家事:8 時間／月:令和07年03月01日,3:110001 移動身体:5 時間／月:令和08年04月01日", grid(f))
                            f.dgvKeiyakuList.Rows(0).Cells("KEIYAKU_CHECK").Value = True
                            f.dgvKeiyakuList.Rows(2).Cells("KEIYAKU_CHECK").Value = True
                            Click(f.btnKeiyakuDelete)
                        End Sub,
                        Sub(f)
                            Assert.Equal("1:110002 移動家事:8 時間／月:令和07年03月01日", grid(f))
                            f.cmbKetteiSrvCd.SelectedValue = "110001"
                            f.txtKeiyakuShikyuryo.Text = "5"
                            Click(f.btnKeiyakuClear)
                        End Sub,
                        Sub(f) Assert.Equal({"-1", ""}, {f.cmbKetteiSrvCd.SelectedIndex.ToString, f.txtKeiyakuShikyuryo.Text}))
            Assert.Equal({"E002", "E003", "E007", "E005", "E003", "E003", "E007", "E012", "E008", "E002"}, ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub 受給者を上限月額と契約支給量とともに登録し読み直すと保存した内容が出る()
        Seed()
        Using ui As New UiDriver
            ui.Answer(DialogResult.Cancel)
            Dim regist = Sub(f As G050_Jyukyusya) Click(f.btnRegist)
            RunG050(ui, regist,
                        Sub(f) Load(f, "271021", ""),
                        regist,
                        Sub(f)
                            f.txtJksyNo.Text = "12345"
                            regist(f)
                        End Sub,
                        Sub(f)
                            f.txtJksyNo.Text = "9999999999"
                            f.txtJksyNameKana.Text = "すずき"
                            regist(f)
                        End Sub,
                        Sub(f)
                            f.txtJksyNameKana.Text = "ｽｽﾞｷ ﾊﾅｺ"
                            f.txtJksyNameKanji.Text = "Suzuki"
                            regist(f)
                        End Sub,
                        Sub(f)
                            f.txtJksyNameKanji.Text = "鈴木花子"
                            SetDate(f, "JksyBD", "平成", "2", "2", "30")
                            regist(f)
                        End Sub,
                        Sub(f)
                            SetDate(f, "JksyBD", "平成", "2", "2", "28")
                            f.txtJidoNameKana.Text = "たろう"
                            regist(f)
                        End Sub,
                        Sub(f)
                            f.txtJidoNameKana.Text = "ｽｽﾞｷ ｼﾞﾛｳ"
                            f.txtJidoNameKanji.Text = "A"
                            regist(f)
                        End Sub,
                        Sub(f)
                            f.txtJidoNameKanji.Text = "鈴木次郎"
                            SetDate(f, "JidoBD", "令和", "2", "13", "1")
                            regist(f)
                        End Sub,
                        Sub(f)
                            SetDate(f, "JidoBD", "令和", "2", "5", "1")
                            f.cmbJksySex.SelectedValue = "2"
                            f.cmbJidoSex.SelectedValue = "1"
                            f.txtRiyoFtnMaxGaku.Text = "9300"
                            SetDate(f, "RiyoFtnStr", "令和", "6", "4", "1")
                            SetDate(f, "RiyoFtnEnd", "令和", "7", "3", "31")
                            Click(f.btnRiyoFtnAdd)
                        End Sub,
                        Sub(f) f.TabControl1.SelectedIndex = 1,
                        Sub(f)
                            f.cmbKetteiSrvCd.SelectedValue = "110002"
                            f.txtKeiyakuShikyuryo.Text = "10"
                            SetDate(f, "KeiyakuStr", "令和", "6", "4", "1")
                            SetDate(f, "KeiyakuEnd", "令和", "7", "3", "31")
                            Click(f.btnKeiyakuAdd)
                        End Sub,
                        regist,
                        Sub(f)
                            f.dgvKeiyakuList.Rows(0).Cells("KETTEI_SRV_CD").Value = "110001 移動身体"
                            regist(f)
                        End Sub,
                        regist,
                        Sub(f)
                            Assert.Equal("", f.txtJksyNo.Text)
                            Assert.Equal($"{OfficeNo}|271021|9999999999|ｽｽﾞｷ ﾊﾅｺ|鈴木花子|19900228|2|ｽｽﾞｷ ｼﾞﾛｳ|鈴木次郎|20200501|1" & vbLf & "9300|20240401|20250331" & vbLf & "110001|10|20240401|20250331",
                                         Query("SELECT * FROM TBD003_JKSY_KIHON WHERE JKSY_NO = '9999999999'; SELECT RIYOFTN_MAXGAKU, TEKIYO_STR_YMD, TEKIYO_END_YMD FROM TBD004_JKSY_RIYOFTN WHERE JKSY_NO = '9999999999'; SELECT KETTEI_SRV_CD, KEIYAKU_SHIKYURYO, KEIYAKU_STR_YMD, KEIYAKU_END_YMD FROM TBD005_JKSY_KEIYAKU WHERE JKSY_NO = '9999999999';"))
                            Load(f, "271021", "9999999999")
                        End Sub,
                        Sub(f)
                            Assert.Equal({"鈴木花子", "平成", "2", "28", "1"}, {f.txtJksyNameKanji.Text, f.cmbJksyBD_E.SelectedValue, f.txtJksyBD_Y.Text, f.txtJksyBD_D.Text, f.cmbJidoSex.SelectedValue})
                            Assert.Equal({"9,300 円"}, Col(f.dgvRiyoFtnList, "RIYOFTN_MAXGAKU"))
                            Assert.Equal({"110001 移動身体"}, Col(f.dgvKeiyakuList, "KETTEI_SRV_CD"))
                            regist(f)
                        End Sub)
            Assert.Equal({"E002", "E003", "E005", "E005", "E005", "E007", "E005", "E005", "E007", "E002", "Q001", "Q001", "I001", "Q001", "I001"}, ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub 実績がある受給者は削除できず無ければ確認して削除し未登録ならE009()
        Seed($"INSERT INTO TBD007_SRVTEIKYO_JISSEKI (SRV_TEIKYO_YM, SYOKISAI_CITY_NO, OFFICE_NO, JKSY_NO, SRV_KIND_CD, ROW_NO, CREATE_STATUS) VALUES ('202404','271021','{OfficeNo}','{No}','01','1','1');")
        Using ui As New UiDriver
            Dim count = Function() Query($"SELECT (SELECT COUNT(*) FROM TBD003_JKSY_KIHON) || (SELECT COUNT(*) FROM TBD004_JKSY_RIYOFTN) || (SELECT COUNT(*) FROM TBD005_JKSY_KEIYAKU);")
            RunG050(ui, Sub(f) Load(f, "271021", No),
                        Sub(f) Click(f.btnDelete),
                        Sub(f)
                            Assert.Equal("111", count())
                            Query("DELETE FROM TBD007_SRVTEIKYO_JISSEKI;")
                            Click(f.btnDelete)
                        End Sub,
                        Sub(f)
                            Assert.Equal({"000", ""}, {count(), f.txtJksyNo.Text})
                            Load(f, "271021", No)
                        End Sub,
                        Sub(f) Click(f.btnDelete))
            Assert.Equal({"E014", "Q001", "I001", "E009"}, ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub クリアで画面が空になり閉じるとメニューに戻る()
        Seed()
        Using ui As New UiDriver
            Open(ui, Sub(f) Load(f, "271021", No),
                     Sub(f)
                         Assert.Equal(1, f.dgvKeiyakuList.Rows.Count)
                         Click(f.btnClear)
                     End Sub,
                     Sub(f)
                         Assert.Equal({"-1", "", "", "0", "0", "0"}, {f.cmbSyokisaiCityNo.SelectedIndex.ToString, f.txtJksyNo.Text, f.txtJksyNameKanji.Text, f.cmbJksyBD_E.SelectedValue, f.dgvRiyoFtnList.Rows.Count.ToString, f.dgvKeiyakuList.Rows.Count.ToString})
                         Click(f.btnClose)
                     End Sub)
            ui.OnForm(Of G020_Menu)(Sub(m)
                                        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is G050_Jyukyusya)
                                        m.Close()
                                    End Sub)
            ui.Run(New G020_Menu)
            Assert.Empty(ui.Messages)
        End Using
    End Sub
End Class
