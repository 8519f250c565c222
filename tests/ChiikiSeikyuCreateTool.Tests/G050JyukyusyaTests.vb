Imports ChiikiSeikyuCreateTool
Imports F = ChiikiSeikyuCreateTool.G050_Jyukyusya
Imports S = ChiikiSeikyuCreateTool.G051_JyukyusyaSearch

' 受給者情報管理（メニューの受給者情報から G050）と受給者情報検索（G051）
Public Class G050JyukyusyaTests
    ''' <summary>
    ''' No is registered in both 271021 and 272035, and No2 only in 272035, which decides whether
    ''' entering a number opens the search screen.
    ''' </summary>
    Private Const No As String = "1234567890", No2 As String = "2222222222"

    ''' <summary>事業所に 271021・272035、単位数表（271021 は本体番号 271007 の行）、受給者 3 名</summary>
    Public Sub New()
        NewLoggedInAppDir()
        ' xUnit builds a new instance for each test, so every test starts from this seed. 110002
        ' stops being valid after 20240331, and No has one burden row and one 110001 contract,
        ' both only under 271021.
        Query($"INSERT INTO TBD002_OFFICE_CITY VALUES ('{OfficeNo}','271021'),('{OfficeNo}','272035');
INSERT INTO TBD006_TANI_CNT (OFFICE_NO, CITY_NO, KETTEI_SRV_CD, KETTEI_SRV_NAME, YUKOKIKAN_STR_YMD, YUKOKIKAN_END_YMD, KETTEI_SRV_DISP) VALUES
('{OfficeNo}','271007','110001','移動身体','20190401','99991231','110001 移動身体'),('{OfficeNo}','271007','110002','移動家事','20190401','20240331','110002 移動家事'),
('{OfficeNo}','272035','120001','豊中移動','20190401','99991231','120001 豊中移動');
INSERT INTO TBD003_JKSY_KIHON VALUES ('{OfficeNo}','271021','{No}','ﾔﾏﾀﾞ ﾀﾛｳ','山田太郎','19800515','1','','','',''),
('{OfficeNo}','272035','{No}','','豊中一郎','','','','','',''),('{OfficeNo}','272035','{No2}','','豊中二郎','','','','','','');
INSERT INTO TBD004_JKSY_RIYOFTN VALUES ('{OfficeNo}','271021','{No}','37200','20240401','20250331');
INSERT INTO TBD005_JKSY_KEIYAKU VALUES ('{OfficeNo}','271021','{No}','110001','20','20240401','20250331');")
    End Sub

    ''' <summary>メニューから G050 を開いて手順を実行し、閉じてメニューに戻ったことを確かめる。表示されたメッセージを返す</summary>
    Private Shared Function Run(acts As Action(Of UiDriver), ParamArray answers() As DialogResult) As List(Of String)
        Using ui As New UiDriver
            ui.Answer(answers)
            ui.OnForm(Of G020_Menu)(Sub(m) m.btnG050.PerformClick())
            acts(ui)
            ' Closing G050 is always the last step. The menu step then checks that no G050 form
            ' remains open before it closes the menu.
            ui.OnForm(Of F)(Sub(f) f.btnClose.PerformClick())
            ui.OnForm(Of G020_Menu)(Sub(m)
                                        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is F)
                                        m.Close()
                                    End Sub)
            ui.Run(New G020_Menu)
            ' The message list is read before the Using block disposes the driver.
            Return ui.Messages
        End Using
    End Function

    Private Shared Function Run(ParamArray acts() As Action(Of F)) As List(Of String)
        ' Each action becomes its own step on the G050 form through G.
        Return Run(Sub(ui) G(ui, acts))
    End Function

    Private Shared Sub G(ui As UiDriver, ParamArray acts() As Action(Of F))
        ' Each action is registered as a separate step, in the given order.
        For Each a In acts : ui.OnForm(a) : Next
    End Sub

    Private Shared Sub G51(ui As UiDriver, ParamArray acts() As Action(Of S))
        For Each a In acts : ui.OnForm(a) : Next
    End Sub

    ''' <summary>番号を入れて市町村を選ぶ（選ぶと受給者が読み直される）</summary>
    Private Shared Sub Load(f As F, city As String, no As String)
        ' The number is set before the city because changing the city is what reloads the
        ' recipient; in the reverse order the load would use the old number.
        f.txtJksyNo.Text = no
        f.cmbSyokisaiCityNo.SelectedValue = city
    End Sub

    ''' <summary>和暦の日付欄 cmb{name}_E, txt{name}_Y/M/D に "元号 年 月 日" を入れる（元号 "0" は空）</summary>
    Private Shared Sub D(f As Form, name As String, v As String)
        ' For example, "令和 7 4 1" sets the era combo to 令和 and fills the year, month and day boxes
        ' with 7, 4 and 1. "0   " splits into "0" and three empty strings, which blanks the field.
        ' Controls are found recursively by name, and "YMD"(i - 1) supplies the suffix letter.
        Dim p = v.Split(" "c)
        CType(f.Controls.Find("cmb" & name & "_E", True)(0), ComboBox).SelectedValue = p(0)
        For i = 1 To 3 : f.Controls.Find("txt" & name & "_" & "YMD"(i - 1), True)(0).Text = p(i) : Next
    End Sub

    Private Shared Function Col(g As DataGridView, ParamArray names() As String) As String
        ' Rows are joined with commas and the named cells of a row with "|", using each cell's raw
        ' Value rather than its formatted text.
        Return String.Join(",", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", names.Select(Function(n) r.Cells(n).Value))))
    End Function

    Private Shared Function Texts(c As ComboBox) As String
        Return String.Join(",", c.Items.Cast(Of Object).Select(Function(i) c.GetItemText(i)))
    End Function

    Private Shared Function J(ParamArray v() As Object) As String
        ' Nothing joins as an empty string, which is why expected strings such as "-1   0 0 0"
        ' contain runs of spaces.
        Return String.Join(" ", v)
    End Function

    ''' <summary>G051 の一覧の「選択」リンクを実際のマウス操作（xdotool）で押す</summary>
    Private Shared Sub ClickLink(s As S, city As String, no As String)
        Dim g = s.dgvJksyInfoList
        ' The click lands on the centre of the row's LNK cell as currently displayed, so the row
        ' must be visible for that rectangle to be non-empty.
        Dim r = g.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells("SYOKISAI_CITY_NO").Value = city AndAlso x.Cells("JKSY_NO").Value = no)
        Dim c = g.GetCellDisplayRectangle(g.Columns("LNK").Index, r.Index, False)
        MouseClick(g, c.X + c.Width \ 2, c.Y + c.Height \ 2)
    End Sub

    <Fact>
    Public Sub 開くと事業所の市町村と元号と性別が並ぶ()
        Assert.Empty(Run(Sub(f)
            ' The birth era offers every era from 明治, while the contract end era offers only 平成
            ' and 令和, each after a blank entry; no city is preselected.
            Assert.Equal("271021 大阪市都島区,272035 豊中市|-1", Texts(f.cmbSyokisaiCityNo) & "|" & f.cmbSyokisaiCityNo.SelectedIndex)
            Assert.Equal(", 明治, 大正, 昭和, 平成, 令和|, 平成, 令和|,男,女", Texts(f.cmbJksyBD_E) & "|" & Texts(f.cmbKeiyakuEnd_E) & "|" & Texts(f.cmbJidoSex))
        End Sub))
    End Sub

    <Fact>
    Public Sub 市町村を選ぶと決定サービスが読まれ入力中の受給者が読み直される()
        Assert.Empty(Run(Sub(f)
            Load(f, "271021", No)
            ' 271021's services come from the 271007 rows, expired 110002 included. Switching to
            ' 272035 both reloads the services and reloads No, which is now 豊中一郎.
            Assert.Equal("110001 移動身体,110002 移動家事|-1|山田太郎", Texts(f.cmbKetteiSrvCd) & "|" & f.cmbKetteiSrvCd.SelectedIndex & "|" & f.txtJksyNameKanji.Text)
            f.cmbSyokisaiCityNo.SelectedValue = "272035"
            Assert.Equal("120001 豊中移動|豊中一郎", Texts(f.cmbKetteiSrvCd) & "|" & f.txtJksyNameKanji.Text)
        End Sub))
    End Sub

    <Fact>
    Public Sub 番号を入れると受給者が表示され二つの市町村にあれば検索画面で選ぶ()
        Dim type = Sub(f As F, no As String)
                       f.txtJksyNo.Focus()
                       f.txtJksyNo.Text = no
                       ' Moving focus out of the number box is what makes the form look the number
                       ' up.
                       f.txtJksyNameKana.Focus()
                   End Sub
        Assert.Empty(Run(Sub(ui)
            G(ui, Sub(f) type(f, No))
            ' No exists in two cities, so the lookup opens G051 with both rows instead of choosing
            ' one.
            G51(ui, Sub(s) Assert.Equal(2, s.dgvJksyInfoList.Rows.Count), Sub(s) ClickLink(s, "271021", No))
            G(ui, Sub(f)
                ' The stored birthday 19800515 is shown as 昭和 55 5 15, with no leading zeros in
                ' the boxes.
                Assert.Equal("271021 ﾔﾏﾀﾞ ﾀﾛｳ 山田太郎 1 昭和 55 5 15", J(f.cmbSyokisaiCityNo.SelectedValue, f.txtJksyNameKana.Text, f.txtJksyNameKanji.Text, f.cmbJksySex.SelectedValue, f.cmbJksyBD_E.SelectedValue, f.txtJksyBD_Y.Text, f.txtJksyBD_M.Text, f.txtJksyBD_D.Text))
                ' Grid cells hold display text: the amount gets a thousands separator and 円, dates
                ' are two-digit wareki, the service shows as "code name", and the quantity carries
                ' 時間／月.
                Assert.Equal("37,200 円|令和06年04月01日|令和07年03月31日", Col(f.dgvRiyoFtnList, "RIYOFTN_MAXGAKU", "TEKIYO_STR_YMD", "TEKIYO_END_YMD"))
                Assert.Equal("110001 移動身体|20 時間／月|令和06年04月01日|令和07年03月31日", Col(f.dgvKeiyakuList, "KETTEI_SRV_CD", "KEIYAKU_SHIKYURYO", "KEIYAKU_STR_YMD", "KEIYAKU_END_YMD"))
                f.btnClear.PerformClick()
            End Sub, Sub(f)
                ' 一つの市町村だけにある番号はそのまま読まれる
                type(f, No2)
                Assert.Equal("272035 豊中二郎", J(f.cmbSyokisaiCityNo.SelectedValue, f.txtJksyNameKanji.Text))
            End Sub)
        End Sub))
    End Sub

    <Fact>
    Public Sub 検索画面は市町村と番号で絞り選んだ受給者を返し閉じるとき何も返さない()
        Dim rows = Function(s As S) Col(s.dgvJksyInfoList, "SYOKISAI_CITY_NO", "JKSY_NO", "SYOKISAI_CITY_NAME")
        Dim search = Sub(s As S, city As String, no As String)
                         s.cmbSyokisaiCityNo.SelectedValue = city
                         s.txtJksyNo.Text = no
                         s.btnSearch.PerformClick()
                     End Sub
        Assert.Empty(Run(Sub(ui)
            G(ui, Sub(f) f.btnRefJksy.PerformClick())
            ' 番号が空なら全市町村・番号指定なしで検索して開く
            G51(ui, Sub(s) Assert.Equal($"271021|{No}|大阪市都島区,272035|{No}|豊中市,272035|{No2}|豊中市", rows(s)),
                Sub(s) search(s, "272035", ""),
                Sub(s)
                    ' Filtering on 272035 with no number leaves both of its recipients.
                    Assert.Equal($"272035|{No}|豊中市,272035|{No2}|豊中市", rows(s))
                    ' City value "0" is the blank entry and searches every city, so No is found
                    ' under both cities.
                    search(s, "0", No)
                End Sub,
                Sub(s)
                    Assert.Equal($"271021|{No}|大阪市都島区,272035|{No}|豊中市", rows(s))
                    ClickLink(s, "272035", No)
                End Sub)
            G(ui, Sub(f)
                ' The chosen 272035 row comes back into G050 along with its name.
                Assert.Equal($"272035 {No} 豊中一郎", J(f.cmbSyokisaiCityNo.SelectedValue, f.txtJksyNo.Text, f.txtJksyNameKanji.Text))
                f.btnClear.PerformClick()
            End Sub, Sub(f)
                f.txtJksyNo.Text = No2
                f.btnRefJksy.PerformClick()
            End Sub)
            ' A number typed before opening G051 limits the first search to that one recipient,
            ' and closing with the button returns no selection.
            G51(ui, Sub(s) Assert.Equal(1, s.dgvJksyInfoList.Rows.Count), Sub(s) s.btnClose.PerformClick())
            G(ui, Sub(f)
                ' The city stays unselected, with SelectedValue Nothing rather than the blank
                ' entry's "0", and the number is kept.
                Assert.Equal({Nothing, No2}, {f.cmbSyokisaiCityNo.SelectedValue, f.txtJksyNo.Text})
                f.btnRefJksy.PerformClick()
            End Sub)
            ' 番号を渡して開いた検索画面を×ボタンで閉じても選ばれたことにならない
            G51(ui, Sub(s) Assert.Equal(1, s.dgvJksyInfoList.Rows.Count), Sub(s) s.Close())
            G(ui, Sub(f) Assert.Equal({Nothing, No2}, {f.cmbSyokisaiCityNo.SelectedValue, f.txtJksyNo.Text}))
        End Sub))
    End Sub

    <Fact>
    Public Sub 上限月額を追加し選んで修正しチェックした行を削除しクリアする()
        Dim grid = Function(f As F) Col(f.dgvRiyoFtnList, "RIYOFTN_NO", "RIYOFTN_MAXGAKU", "TEKIYO_STR_YMD", "TEKIYO_END_YMD")
        Dim add = Sub(f As F, amount As String, str As String, [end] As String)
                      f.txtRiyoFtnMaxGaku.Text = amount
                      D(f, "RiyoFtnStr", str) : D(f, "RiyoFtnEnd", [end])
                      f.btnRiyoFtnAdd.PerformClick()
                  End Sub
        ' Messages pair with the steps in order: E003 for adding with no amount, E005 for "1a",
        ' E007 for the nonexistent 令和7 2 30, E012 for a start after the end, E008 for a period
        ' overlapping the existing row ending 令和7 3 31, and E002 for deleting with nothing ticked.
        ' Valid adds, updates and ticked deletes show nothing.
        Assert.Equal({"E003", "E005", "E007", "E012", "E008", "E002"}, Run(
            Sub(f) Load(f, "271021", No),
            Sub(f) f.btnRiyoFtnAdd.PerformClick(),
            Sub(f) add(f, "1a", "令和 7 4 1", "令和 8 3 31"),
            Sub(f) add(f, "1000", "令和 7 2 30", "令和 8 3 31"),
            Sub(f) add(f, "1000", "令和 8 4 1", "令和 8 3 31"),
            Sub(f) add(f, "1000", "令和 7 3 31", "令和 8 3 31"),
            Sub(f) add(f, "1000", "令和 7 4 1", "令和 8 3 31"),
            Sub(f)
                ' Making a cell current copies its row into the inputs, with the amount formatted
                ' and the year unpadded.
                f.dgvRiyoFtnList.CurrentCell = f.dgvRiyoFtnList.Rows(0).Cells("RIYOFTN_MAXGAKU")
                Assert.Equal("37,200 令和 6 4 1", J(f.txtRiyoFtnMaxGaku.Text, f.cmbRiyoFtnStr_E.SelectedValue, f.txtRiyoFtnStr_Y.Text, f.txtRiyoFtnStr_M.Text, f.txtRiyoFtnStr_D.Text))
                f.txtRiyoFtnMaxGaku.Text = "0"
                D(f, "RiyoFtnEnd", "令和 7 3 30")
                f.btnRiyoFtnUpd.PerformClick()
            End Sub,
            Sub(f)
                ' The update rewrote row 1 in place, and the valid add became row 2.
                Assert.Equal("1|0 円|令和06年04月01日|令和07年03月30日,2|1000 円|令和07年04月01日|令和08年03月31日", grid(f))
                f.btnRiyoFtnDelete.PerformClick()
            End Sub,
            Sub(f)
                f.dgvRiyoFtnList.Rows(0).Cells("RIYOFTN_CHECK").Value = True
                f.btnRiyoFtnDelete.PerformClick()
            End Sub,
            Sub(f)
                ' After row 1 is deleted, the remaining row is renumbered to 1.
                Assert.Equal("1|1000 円|令和07年04月01日|令和08年03月31日", grid(f))
                D(f, "RiyoFtnEnd", "令和 9 4 1")
                f.btnRiyoFtnClear.PerformClick()
                ' Clear resets the era to "0" and empties the day box, undoing the 令和 9 4 1 typed
                ' just before.
                Assert.Equal("0 ", J(f.cmbRiyoFtnEnd_E.SelectedValue, f.txtRiyoFtnEnd_D.Text))
            End Sub))
    End Sub

    <Fact>
    Public Sub 契約支給量を追加し選んで修正しチェックした行を削除しクリアする()
        Dim grid = Function(f As F) Col(f.dgvKeiyakuList, "KEIYAKU_NO", "KETTEI_SRV_CD", "KEIYAKU_SHIKYURYO", "KEIYAKU_STR_YMD")
        Dim add = Sub(f As F, srv As String, amount As String, str As String, [end] As String)
                      f.cmbKetteiSrvCd.SelectedValue = srv
                      f.txtKeiyakuShikyuryo.Text = amount
                      D(f, "KeiyakuStr", str) : D(f, "KeiyakuEnd", [end])
                      f.btnKeiyakuAdd.PerformClick()
                  End Sub
        ' Era "0" with three empty parts leaves a date field blank.
        Const none = "0   "
        ' In step order: E002 for adding with nothing entered, E003 for no amount, E007 for
        ' "1.2.3", E005 for "1234", E003 twice for a missing start and then a missing end, E007
        ' for 令和8 2 30, E012 for an end before the start, E008 for 110001 overlapping its existing
        ' contract, and E002 for deleting with nothing ticked. 110002 over that same period is
        ' accepted, so overlap is checked per service.
        Assert.Equal({"E002", "E003", "E007", "E005", "E003", "E003", "E007", "E012", "E008", "E002"}, Run(
            Sub(f)
                Load(f, "271021", No)
                f.TabControl1.SelectedIndex = 1
            End Sub,
            Sub(f) f.btnKeiyakuAdd.PerformClick(),
            Sub(f) add(f, "110002", "", none, none),
            Sub(f) add(f, "110002", "1.2.3", none, none),
            Sub(f) add(f, "110002", "1234", none, none),
            Sub(f) add(f, "110002", "12.5", none, none),
            Sub(f) add(f, "110002", "12.5", "令和 7 4 1", none),
            Sub(f) add(f, "110002", "12.5", "令和 7 4 1", "令和 8 2 30"),
            Sub(f) add(f, "110002", "12.5", "令和 7 4 1", "令和 7 3 31"),
            Sub(f) add(f, "110001", "12.5", "令和 7 3 1", "令和 8 3 31"),
            Sub(f) add(f, "110002", "12.5", "令和 7 3 1", "令和 8 3 31"),
            Sub(f)
                ' A successful add resets the service combo to no selection.
                Assert.Equal(-1, f.cmbKetteiSrvCd.SelectedIndex)
                f.dgvKeiyakuList.CurrentCell = f.dgvKeiyakuList.Rows(1).Cells("KEIYAKU_SHIKYURYO")
                Assert.Equal("110002 12.5 令和 8 3 31", J(f.cmbKetteiSrvCd.SelectedValue, f.txtKeiyakuShikyuryo.Text, f.cmbKeiyakuEnd_E.SelectedValue, f.txtKeiyakuEnd_Y.Text, f.txtKeiyakuEnd_M.Text, f.txtKeiyakuEnd_D.Text))
                f.txtKeiyakuShikyuryo.Text = "8"
                f.btnKeiyakuUpd.PerformClick()
            End Sub,
            Sub(f) f.btnKeiyakuDelete.PerformClick(),
            Sub(f) add(f, "110001", "5", "令和 8 4 1", "令和 9 3 31"),
            Sub(f)
                ' Rows are numbered from 1 in list order, and the quantity is shown with 時間／月.
                Assert.Equal("1|110001 移動身体|20 時間／月|令和06年04月01日,2|110002 移動家事|8 時間／月|令和07年03月01日,3|110001 移動身体|5 時間／月|令和08年04月01日", grid(f))
                f.dgvKeiyakuList.Rows(0).Cells("KEIYAKU_CHECK").Value = True
                f.dgvKeiyakuList.Rows(2).Cells("KEIYAKU_CHECK").Value = True
                f.btnKeiyakuDelete.PerformClick()
            End Sub,
            Sub(f)
                ' Deleting rows 1 and 3 leaves the 110002 row, renumbered 1.
                Assert.Equal("1|110002 移動家事|8 時間／月|令和07年03月01日", grid(f))
                f.cmbKetteiSrvCd.SelectedValue = "110001"
                f.txtKeiyakuShikyuryo.Text = "5"
                f.btnKeiyakuClear.PerformClick()
                Assert.Equal("-1 ", J(f.cmbKetteiSrvCd.SelectedIndex, f.txtKeiyakuShikyuryo.Text))
            End Sub))
    End Sub

    <Fact>
    Public Sub 受給者を上限月額と契約支給量とともに登録し読み直すと保存した内容が出る()
        Const No3 = "3333333333"
        ' Query returns rows separated by line feeds and columns separated by "|", so this is
        ' empty until a registration succeeds and then holds one line per table.
        Dim saved = Function() Query($"SELECT * FROM TBD003_JKSY_KIHON WHERE JKSY_NO = '{No3}'; SELECT RIYOFTN_MAXGAKU, TEKIYO_STR_YMD, TEKIYO_END_YMD FROM TBD004_JKSY_RIYOFTN WHERE JKSY_NO = '{No3}'; SELECT KETTEI_SRV_CD, KEIYAKU_SHIKYURYO, KEIYAKU_STR_YMD, KEIYAKU_END_YMD FROM TBD005_JKSY_KEIYAKU WHERE JKSY_NO = '{No3}';")
        Dim reg = Sub(f As F, c As Control, v As String)
                      c.Text = v
                      f.btnRegist.PerformClick()
                  End Sub
        ' Steps map to messages in order: E002 with no city, E003 for an empty number, E005 for a
        ' five-digit number, a hiragana kana and a Latin kanji name, E007 for 平成 2 2 30, E005
        ' twice for the child's kana and kanji, E007 for 令和 2 13 1, and E002 for the contract on
        ' 110002. Then comes Q001 answered Cancel, and then Q001 with I001 twice.
        Assert.Equal({"E002", "E003", "E005", "E005", "E005", "E007", "E005", "E005", "E007", "E002", "Q001", "Q001", "I001", "Q001", "I001"}, Run(Sub(ui) G(ui,
            Sub(f) f.btnRegist.PerformClick(),
            Sub(f) f.cmbSyokisaiCityNo.SelectedValue = "271021",
            Sub(f) reg(f, f.txtJksyNo, ""),
            Sub(f) reg(f, f.txtJksyNo, "12345"),
            Sub(f) f.txtJksyNo.Text = No3,
            Sub(f) reg(f, f.txtJksyNameKana, "すずき"),
            Sub(f) f.txtJksyNameKana.Text = "ｽｽﾞｷ ﾊﾅｺ",
            Sub(f) reg(f, f.txtJksyNameKanji, "Suzuki"),
            Sub(f) D(f, "JksyBD", "平成 2 2 30"),
            Sub(f) reg(f, f.txtJksyNameKanji, "鈴木花子"),
            Sub(f) D(f, "JksyBD", "平成 2 2 28"),
            Sub(f) reg(f, f.txtJidoNameKana, "たろう"),
            Sub(f) f.txtJidoNameKana.Text = "ｽｽﾞｷ ｼﾞﾛｳ",
            Sub(f) reg(f, f.txtJidoNameKanji, "A"),
            Sub(f) D(f, "JidoBD", "令和 2 13 1"),
            Sub(f) reg(f, f.txtJidoNameKanji, "鈴木次郎"),
            Sub(f)
                D(f, "JidoBD", "令和 2 5 1")
                f.cmbJksySex.SelectedValue = "2"
                f.cmbJidoSex.SelectedValue = "1"
                f.txtRiyoFtnMaxGaku.Text = "9300"
                D(f, "RiyoFtnStr", "令和 6 4 1") : D(f, "RiyoFtnEnd", "令和 7 3 31")
                f.btnRiyoFtnAdd.PerformClick()
            End Sub,
            Sub(f) f.TabControl1.SelectedIndex = 1,
            Sub(f)
                ' 110002 は契約終了月（令和7年3月）の単位数表に無い
                f.cmbKetteiSrvCd.SelectedValue = "110002"
                f.txtKeiyakuShikyuryo.Text = "10"
                D(f, "KeiyakuStr", "令和 6 4 1") : D(f, "KeiyakuEnd", "令和 7 3 31")
                f.btnKeiyakuAdd.PerformClick()
            End Sub,
            Sub(f) f.btnRegist.PerformClick(),
            Sub(f)
                f.dgvKeiyakuList.Rows(0).Cells("KETTEI_SRV_CD").Value = "110001 移動身体"
                ' Replacing the grid text with a service the table does hold clears the error;
                ' this register's Q001 gets the only queued answer, Cancel.
                f.btnRegist.PerformClick()
            End Sub,
            Sub(f)
                ' Cancelling the confirmation saves nothing.
                Assert.Equal("", saved())
                f.btnRegist.PerformClick()
            End Sub,
            Sub(f)
                Assert.Equal("", f.txtJksyNo.Text)
                ' 平成 2 and 令和 2 are stored as 19900228 and 20200501, and amounts are stored as
                ' entered, without formatting. A successful registration also clears the number
                ' box.
                Assert.Equal($"{OfficeNo}|271021|{No3}|ｽｽﾞｷ ﾊﾅｺ|鈴木花子|19900228|2|ｽｽﾞｷ ｼﾞﾛｳ|鈴木次郎|20200501|1" & vbLf & "9300|20240401|20250331" & vbLf & "110001|10|20240401|20250331", saved())
                ' 読み直した受給者をそのまま登録し直せる（契約の決定サービスは「コード 名称」で読まれる）
                Load(f, "271021", No3)
                ' Reloading splits 19900228 back into 平成, 2 and 28, with no padding.
                Assert.Equal("鈴木花子 平成 2 28 1", J(f.txtJksyNameKanji.Text, f.cmbJksyBD_E.SelectedValue, f.txtJksyBD_Y.Text, f.txtJksyBD_D.Text, f.cmbJidoSex.SelectedValue))
                Assert.Equal("9,300 円 110001 移動身体", J(Col(f.dgvRiyoFtnList, "RIYOFTN_MAXGAKU"), Col(f.dgvKeiyakuList, "KETTEI_SRV_CD")))
                f.btnRegist.PerformClick()
            End Sub), DialogResult.Cancel))
    End Sub

    <Fact>
    Public Sub 実績がある受給者は削除できず無ければ確認して削除し未登録ならE009()
        ' One service record for No under 271021 blocks deletion of that recipient with E014.
        Query($"INSERT INTO TBD007_SRVTEIKYO_JISSEKI (SRV_TEIKYO_YM, SYOKISAI_CITY_NO, OFFICE_NO, JKSY_NO, SRV_KIND_CD, ROW_NO) VALUES ('202404','271021','{OfficeNo}','{No}','01','1');")
        ' Concatenates three counts with ||; for example, "111" means one basic row in 271021, one
        ' burden row and one contract.
        Dim count = Function() Query("SELECT (SELECT COUNT(*) FROM TBD003_JKSY_KIHON WHERE SYOKISAI_CITY_NO = '271021') || (SELECT COUNT(*) FROM TBD004_JKSY_RIYOFTN) || (SELECT COUNT(*) FROM TBD005_JKSY_KEIYAKU);")
        Assert.Equal({"E014", "Q001", "I001", "E009"}, Run(
            Sub(f)
                Load(f, "271021", No)
                f.btnDelete.PerformClick()
            End Sub,
            Sub(f)
                Assert.Equal("111", count())
                Query("DELETE FROM TBD007_SRVTEIKYO_JISSEKI;")
                f.btnDelete.PerformClick()
            End Sub,
            Sub(f)
                ' All three counts drop to 0 and the number box is emptied, hence the trailing
                ' space. Deleting No again then gives E009.
                Assert.Equal("000 ", J(count(), f.txtJksyNo.Text))
                Load(f, "271021", No)
                f.btnDelete.PerformClick()
            End Sub))
    End Sub

    <Fact>
    Public Sub クリアで画面が空になり閉じるとメニューに戻る()
        Assert.Empty(Run(Sub(f)
            Load(f, "271021", No)
            f.btnClear.PerformClick()
            ' Clear leaves no city selected, an empty number and name, era value "0", and both
            ' grids empty.
            Assert.Equal("-1   0 0 0", J(f.cmbSyokisaiCityNo.SelectedIndex, f.txtJksyNo.Text, f.txtJksyNameKanji.Text, f.cmbJksyBD_E.SelectedValue, f.dgvRiyoFtnList.Rows.Count, f.dgvKeiyakuList.Rows.Count))
        End Sub))
    End Sub
End Class
