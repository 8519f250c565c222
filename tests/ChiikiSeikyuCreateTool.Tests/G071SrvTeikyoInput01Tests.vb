Imports ChiikiSeikyuCreateTool
Imports F71 = ChiikiSeikyuCreateTool.G071_SrvTeikyoInput01

' 移動支援サービス提供実績記録票入力（G020 → G070 → G071、G080 からの参照）
Public Class G071SrvTeikyoInput01Tests
    Implements IDisposable

    ''' <summary>
    ''' No is the recipient number. B is a BIKO value: pipe-joined seikyu code, use time, santei
    ''' time ×100 and a fourth four-digit field. The 集計画面 test shows "161003|0130|0150|0000" loading
    ''' as 161003, 01:30 and 1.5.
    ''' </summary>
    Private Const No As String = "1234567890", B As String = "161001|0030|0050|0000"
    ''' <summary>
    ''' Last month as yyyyMM, which is the month the form opens on from the menu.
    ''' </summary>
    Private ReadOnly lastYM As String = Date.Now.AddMonths(-1).ToString("yyyyMM")
    ''' <summary>
    ''' Each test gets its own UiDriver, which is disposed through IDisposable when the test ends.
    ''' </summary>
    Private ReadOnly ui As New UiDriver

    Public Sub Dispose() Implements IDisposable.Dispose
        ui.Dispose()
    End Sub

    ''' <summary>
    ''' The constructor runs before each test and gives it a fresh app directory with a logged-in
    ''' state.
    ''' </summary>
    Public Sub New()
        NewLoggedInAppDir()
    End Sub

    ''' <summary>受給者（契約 161111）と単位数表 0.5/1.0/1.5 時間（本体の番号でもよい）</summary>
    Private Sub AddRecipient(Optional city As String = "272035", Optional unitCity As String = "272035")
        Dim o = OfficeNo
        ' Adds the office–city link, the recipient, a user-burden limit of 37200 (shown later as
        ' "37,200 円") and contract 161111 at '20', valid from 20190401 onward.
        Query($"INSERT INTO TBD002_OFFICE_CITY VALUES ('{o}','{city}');
INSERT INTO TBD003_JKSY_KIHON VALUES ('{o}','{city}','{No}','ﾔﾏﾀﾞ','山田　太郎','19800101','1','','山田　花子','','');
INSERT INTO TBD004_JKSY_RIYOFTN VALUES ('{o}','{city}','{No}','37200','20190401','99991231');
INSERT INTO TBD005_JKSY_KEIYAKU VALUES ('{o}','{city}','{No}','161111','20','20190401','99991231');")
        ' Each entry is code, hours label and santei time ×100. Entering 1.5 hours picks 161003
        ' and 1 hour picks 161002. unitCity lets these rows sit under a different city number than
        ' the recipient.
        For Each s In {"161001,０．５,50", "161002,１．０,100", "161003,１．５,150"}
            Dim v = s.Split(","c)
            Query($"INSERT INTO TBD006_TANI_CNT VALUES ('{o}','2','{unitCity}','01','移動支援','161111','移動支援','時間','{v(0)}','身体有{v(1)}','256','{v(2)}','20190401','99991231','1','10','','','','161111 移動支援','{v(0)} 身体有{v(1)}');")
        Next
    End Sub

    ''' <summary>保存済みの明細（行 r は r+4 日、09:30～11:00）</summary>
    Private Sub AddRecords(ym As String, ParamArray bikos() As String)
        ' r is the 1-based ROW_NO and the day is r+4, so saved rows start on day 5. Each row runs
        ' 09:30–11:00 with NEXTDAY_FLG '0'.
        For r = 1 To bikos.Length
            Query($"INSERT INTO TBD007_SRVTEIKYO_JISSEKI VALUES ('{ym}','272035','{OfficeNo}','{No}','01','{r}','{r + 4}','161111','09:30','11:00','0','{bikos(r - 1)}','','','','','','買物','佐藤','1',NULL,NULL);")
        Next
    End Sub

    Private Function Records(Optional ym As String = Nothing) As String
        ' ROW_NO is stored as text, so multiplying by 1 sorts it as a number and puts row 10 after
        ' row 9. Rows come back joined by LF.
        Return Query($"SELECT ROW_NO, [DAY], KETTEI_SRV_CD, SRV_STR_TIME, SRV_END_TIME, NEXTDAY_FLG, BIKO, SRV_NAIYO FROM TBD007_SRVTEIKYO_JISSEKI WHERE SRV_TEIKYO_YM = '{If(ym, lastYM)}' ORDER BY ROW_NO * 1")
    End Function

    Private Sub Go(a As Action(Of F71))
        ui.OnForm(a)
    End Sub

    ''' <summary>セルの編集開始 → 入力 → 編集終了。翌日は True/False</summary>
    Private Sub Ed(row As Integer, col As String, text As String)
        Go(Sub(f)
            Dim g = f.dgvMeisai
            g.CurrentCell = g.Rows(row).Cells(col)
            g.BeginEdit(True)
            ' A check box cell has no text editing control, so its value goes in through
            ' EditingCellFormattedValue with CBool("True"). Other cells get typed text.
            If col = "NEXT_DAY" Then DirectCast(g.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = CBool(text) Else g.EditingControl.Text = text
            g.EndEdit()
        End Sub)
    End Sub

    ''' <summary>日付・10:00～11:30・算定時間の 1 行</summary>
    Private Sub FillRow(row As Integer, day As String, santei As String)
        ' The times are entered without a colon: "10" shows as 10:00 and "1130" as 11:30.
        Ed(row, "DAY", day) : Ed(row, "SRV_STA_TIME", "10") : Ed(row, "SRV_END_TIME", "1130") : Ed(row, "SANTEI_TIME_NUM", santei)
    End Sub

    ''' <summary>入力して欄を離れる（Validating）</summary>
    Private Sub Lv(box As Func(Of F71, Control), text As String)
        ' Focus goes into the box, then moves to dgvTotal. Leaving the box raises Validating, so
        ' the form checks the value as if a user had tabbed away.
        Go(Sub(f)
            f.ActiveControl = box(f)
            box(f).Text = text
            f.ActiveControl = f.dgvTotal
        End Sub)
    End Sub

    Private Sub Mon(text As String)
        Lv(Function(f) f.txtSrvTeikyoYM_M, text)
    End Sub

    Private Sub Jksy()
        Lv(Function(f) f.txtJksyNo, No)
    End Sub

    ''' <summary>受給者を用意し、メニューから開いて番号で選ぶ</summary>
    Private Sub Start(Optional city As String = "272035", Optional unitCity As String = "272035")
        AddRecipient(city, unitCity)
        FromMenu()
        Jksy()
    End Sub

    Private Sub FromMenu()
        ui.OnForm(Of G070_SrvTeikyoMenu)(Sub(m) m.btnSrvTeikyoInput01.PerformClick())
    End Sub

    Private Sub RunMenu()
        ui.Run(New G070_SrvTeikyoMenu)
    End Sub

    ''' <summary>先頭を現在のセルにし、指定のセルだけ選ぶ</summary>
    Private Shared Sub Pick(f As F71, ParamArray cells()() As Integer)
        ' The first pair becomes CurrentCell. ClearSelection then drops every selection, and only
        ' the listed cells are selected again.
        f.dgvMeisai.CurrentCell = f.dgvMeisai.Rows(cells(0)(0)).Cells(cells(0)(1))
        f.dgvMeisai.ClearSelection()
        For Each rc In cells : f.dgvMeisai.Rows(rc(0)).Cells(rc(1)).Selected = True : Next
    End Sub

    Private Shared Function Cells(f As F71, row As Integer, ParamArray cols() As String) As String
        ' Each cell Value is joined with a space; a Nothing value gives an empty piece, so blank
        ' rows show up as in "5  6 ".
        Return String.Join(" ", cols.Select(Function(k) f.dgvMeisai.Rows(row).Cells(k).Value))
    End Function

    Private Function Week(day As String) As String
        ' Gives the Japanese short weekday for a day of last month; for example, "05" becomes the
        ' weekday of the 5th.
        Return DateTime.ParseExact(lastYM & day, "yyyyMMdd", Nothing).ToString("ddd", New Globalization.CultureInfo("ja-JP"))
    End Function

    <Fact>
    Public Sub メニューから前月で開く()
        ' SERVICE02 = '1' is expected to disable btnSrvTeikyoInput02. Later, SERVICE01 = '1' with
        ' SERVICE02 = '2' gives "False True".
        Query("UPDATE TBD001_OFFICE SET SERVICE02 = '1'")
        ui.OnForm(Of G020_Menu)(Sub(m) m.btnG070.PerformClick())
        ui.OnForm(Of G070_SrvTeikyoMenu)(Sub(m) Assert.False(m.btnSrvTeikyoInput02.Enabled))
        FromMenu()
        Go(Sub(f)
            Assert.Equal("テスト事業所", f.lblSrvOfficeName.Text)
            ' The era, the zero-padded year and the month are rebuilt as a wareki string and
            ' converted back; the result must equal last month.
            Assert.Equal(lastYM, WarekiToSeireki(f.cmbSrvTeikyoYM_E.SelectedValue & f.txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & f.txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月", "ggyy年MM月"))
            ' 空の明細で Enter を押しても KeyDown が自分を呼び続けない
            GetType(DataGridView).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.dgvMeisai, {New KeyEventArgs(Keys.Enter)})
        End Sub)
        Go(Sub(f) f.btnSrvClose.PerformClick())
        ui.OnForm(Of G020_Menu)(Sub(m)
            ' The flags change before btnG070 is clicked again, so the reopened G070 shows the new
            ' state.
            Query("UPDATE TBD001_OFFICE SET SERVICE01 = '1', SERVICE02 = '2'")
            m.btnG070.PerformClick()
        End Sub)
        ui.OnForm(Of G070_SrvTeikyoMenu)(Sub(m)
            Assert.Equal("False True", m.btnSrvTeikyoInput01.Enabled & " " & m.btnSrvTeikyoInput02.Enabled)
            m.Close()
        End Sub)
        ui.OnForm(Of G020_Menu)(Sub(m) m.Close())
        ui.Run(New G020_Menu)
        Assert.Empty(ui.Messages)
    End Sub

    <Fact>
    Public Sub 提供年月と受給者の選択()
        AddRecipient()
        FromMenu()
        Mon("")
        Mon("13")
        Mon(lastYM.Substring(4).TrimStart("0"c))
        Lv(Function(f) f.txtJksyNo, "12345")
        Lv(Function(f) f.txtJksyNo, "9999999999")
        ' The codes follow the inputs in order: "" gives E003, "13" gives E007, "12345" gives E005
        ' and "9999999999" gives E011. A valid month gives no message.
        Go(Sub(f) Assert.Equal({"E003", "E007", "E005", "E011"}, ui.Messages))
        ' 同じ番号が 2 件 → 受給者検索（選ばずに閉じる）。参照からも選ぶ
        Query($"INSERT INTO TBD003_JKSY_KIHON VALUES ('{OfficeNo}','271021','{No}','ﾔﾏﾀﾞ','山田　次郎','','','','','','');")
        Jksy()
        ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s) s.btnClose.PerformClick())
        Go(Sub(f) Assert.Equal("", f.lblSrvJksyName.Text))
        Go(Sub(f) f.btnJksyRef.PerformClick())
        ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s)
            ' The chosen city and number are set on the search form before it closes, and G071
            ' then fills the recipient labels from them.
            s.pSyokisaiCityNo = "272035" : s.pJksyNo = No
            s.Close()
        End Sub)
        Go(Sub(f)
            Assert.Equal("山田　太郎/山田　花子/豊中市/37,200 円", String.Join("/", f.lblSrvJksyName.Text, f.lblSrvJidoName.Text, f.lblSrvCityName.Text, f.lblSrvRiyoFtnMaxGaku.Text))
            Assert.Equal("161111 20", f.dgvKeiyaku.Rows(0).Cells(0).Value & " " & f.dgvKeiyaku.Rows(0).Cells(1).Value)
            Assert.Equal(1, f.dgvMeisai.Rows.Count)
            ui.Messages.Clear()
            ' 単位数表が無い月
            f.cmbSrvTeikyoYM_E.SelectedValue = "平成"
            f.txtSrvTeikyoYM_Y.Text = "31"
        End Sub)
        Mon("3")
        ' そのまま離れ直しても受け付けない
        Mon("3")
        Go(Sub(f)
            Assert.Equal({"E009", "E009"}, ui.Messages)
            Assert.Equal("", f.lblSrvJksyName.Text)
            f.cmbSrvTeikyoYM_E.SelectedValue = "令和"
            ' The Reiwa year is the Western year minus 2018; for example, 2025 gives 7.
            f.txtSrvTeikyoYM_Y.Text = (CInt(lastYM.Substring(0, 4)) - 2018).ToString
        End Sub)
        Mon(lastYM.Substring(4).TrimStart("0"c))
        Go(Sub(f)
            Assert.Equal("山田　太郎", f.lblSrvJksyName.Text)
            f.Close()
        End Sub)
        RunMenu()
    End Sub

    <Fact>
    Public Sub 明細の入力と合計()
        Start()
        ' "32" gives E007 and "5" is accepted.
        Ed(0, "DAY", "32") : Ed(0, "DAY", "5")
        ' "1:2:3" gives E005. "22" and "1" become 22:00 and 01:00, and because the end comes
        ' before the start, use time stays blank.
        Ed(0, "SRV_STA_TIME", "1:2:3") : Ed(0, "SRV_STA_TIME", "22") : Ed(0, "SRV_END_TIME", "1")
        Go(Sub(f) Assert.Equal(Week("05") & " 22:00 01:00 ", Cells(f, 0, "WEEK", "SRV_STA_TIME", "SRV_END_TIME", "JITSURIYO_TIME")))
        ' With the next-day box checked, 22:00–01:00 counts as 3:00. Taking off 0:30 outside
        ' santei leaves 2:30.
        Ed(0, "NEXT_DAY", "True") : Ed(0, "SANTEIGAI_TIME", "0030")
        ' "2" gives E012, while "1.5" is accepted and picks 161003.
        Ed(0, "SANTEI_TIME_NUM", "2") : Ed(0, "SANTEI_TIME_NUM", "1.5")
        ' "abc" gives E009.
        Ed(0, "GO_OUT", "abc") : Ed(0, "GO_OUT", "買物")
        FillRow(1, "6", "1")
        Ed(1, "SEIKYU_SRV", "161002 身体有１．０")  ' 一覧から選ぶ
        Go(Sub(f)
            Assert.Equal({"E007", "E005", "E012", "E009", "E005"}, ui.Messages)
            Assert.Equal("02:30 00:30 1.5 161003 買物", Cells(f, 0, "JITSURIYO_TIME", "SANTEIGAI_TIME", "SANTEI_TIME_NUM", "SEIKYU_SRV", "GO_OUT"))
            Assert.Equal("161002", Cells(f, 1, "SEIKYU_SRV"))
            ' The two filled rows plus one new empty row.
            Assert.Equal(3, f.dgvMeisai.Rows.Count)
            ' The total holds contract 161111, use time 2:30 + 1:30 = 4:00, 0:30 outside santei,
            ' and santei time 1.5 + 1 = 2.50.
            Assert.Equal("161111 4:00 0:30 2.50", String.Join(" ", f.dgvTotal.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(x) x.Value)))
            f.Close()
        End Sub)
        RunMenu()
    End Sub

    <Fact>
    Public Sub 行と項目の操作()
        Start()
        FillRow(0, "5", "1.5")
        FillRow(1, "6", "1")
        Go(Sub(f)
            ' Adding with two rows selected gives E013. Adding with only row 1 selected inserts an
            ' empty row above it, giving days 5, blank, 6, blank.
            Pick(f, {0, 1}, {2, 1}) : f.btnRowAdd.PerformClick()
            Pick(f, {1, 1}) : f.btnRowAdd.PerformClick()
        End Sub)
        Go(Sub(f) Assert.Equal("5  6 ", String.Join(" ", {0, 1, 2, 3}.Select(Function(r) Cells(f, r, "DAY")))))
        Go(Sub(f)
            Pick(f, {1, 1}) : f.btnRowDel.PerformClick()
            ' With nothing selected, copying gives E002. With two rows selected, it gives E013.
            f.dgvMeisai.ClearSelection() : f.btnRowCopy.PerformClick()
            Pick(f, {0, 1}, {2, 1}) : f.btnRowCopy.PerformClick()
            Pick(f, {0, 1}) : f.btnRowCopy.PerformClick()
            ' Pasting onto row 1 inserts the copied row there, and SRVMEISAINO is renumbered 1 to
            ' 4.
            Pick(f, {1, 1}) : f.btnRowPast.PerformClick()
        End Sub)
        Go(Sub(f) Assert.Equal("1 5 161003,2 5 161003,3 6 161002,4  ", String.Join(",", {0, 1, 2, 3}.Select(Function(r) Cells(f, r, "SRVMEISAINO", "DAY", "SEIKYU_SRV")))))
        Go(Sub(f)
            ' Item copy and paste give E002 or E013 for these selections. Only copying row 2's day
            ' cell and pasting it alone onto row 0's day cell go through, which turns row 0 into
            ' day 6 with its weekday.
            f.dgvMeisai.ClearSelection() : f.btnItemCopy.PerformClick()
            Pick(f, {0, 0}) : f.btnItemCopy.PerformClick()
            Pick(f, {0, 1}, {0, 3}) : f.btnItemCopy.PerformClick()
            Pick(f, {2, 1}) : f.btnItemCopy.PerformClick()
            Pick(f, {0, 3}) : f.btnItemPast.PerformClick()
            Pick(f, {0, 1}, {1, 1}) : f.btnItemPast.PerformClick()
            Pick(f, {0, 1}) : f.btnItemPast.PerformClick()
        End Sub)
        Go(Sub(f)
            Assert.Equal({"E013", "E002", "E013", "E002", "E013", "E013", "E013", "E002"}, ui.Messages)
            Assert.Equal("6 " & Week("06"), Cells(f, 0, "DAY", "WEEK"))
            f.Close()
        End Sub)
        RunMenu()
    End Sub

    <Fact>
    Public Sub 登録は月の記録を置き換える()
        ' Three saved rows for last month, which registering should replace.
        AddRecords(lastYM, B, B, B)
        Start()
        FillRow(0, "5", "1.5")
        Ed(1, "DAY", "6")
        Go(Sub(f)
            Dim m = f.txtSrvTeikyoYM_M.Text
            ' A blank month gives E003, "13" gives E007, and a recipient number of "abc" gives
            ' E005.
            f.txtSrvTeikyoYM_M.Text = "" : f.btnSrvRegist.PerformClick()
            f.txtSrvTeikyoYM_M.Text = "13" : f.btnSrvRegist.PerformClick()
            f.txtSrvTeikyoYM_M.Text = m
            f.txtJksyNo.Text = "abc" : f.btnSrvRegist.PerformClick()
            f.txtJksyNo.Text = No
            ' Row 1 has only a day, so an error dialog titled エラー opens and row 1's use-time cell
            ' turns LightCoral.
            f.btnSrvRegist.PerformClick()  ' 2 行目が未入力
        End Sub)
        ui.OnForm(Of Form)(Sub(x)
            Assert.Equal("エラー", x.Text)
            x.DialogResult = DialogResult.OK
        End Sub)
        Go(Sub(f)
            Assert.Equal({"E003", "E007", "E005"}, ui.Messages)
            Assert.Equal(Drawing.Color.LightCoral, f.dgvMeisai.Rows(1).Cells("JITSURIYO_TIME").Style.BackColor)
            Assert.Equal(3, f.dgvMeisai.Rows.Count)
        End Sub)
        ' Only the first Q001 is answered Cancel. The second register goes ahead and gives I001.
        ui.Answer(DialogResult.Cancel)
        Go(Sub(f)
            Pick(f, {1, 1}) : f.btnRowDel.PerformClick()
            f.btnSrvRegist.PerformClick()
            f.btnSrvRegist.PerformClick()
        End Sub)
        Go(Sub(f)
            Assert.Equal({"E003", "E007", "E005", "Q001", "Q001", "I001"}, ui.Messages)
            ' Only the one entered row remains. For 10:00–11:30 at 1.5 hours, BIKO is written as
            ' 161003|0130|0150|0000.
            Assert.Equal("1|5|161111|10:00|11:30|0|161003|0130|0150|0000|", Records())
            ' After registering, the grid is empty and the recipient number is cleared.
            Assert.Equal("0 ", f.dgvMeisai.Rows.Count & " " & f.txtJksyNo.Text)
            f.Close()
        End Sub)
        RunMenu()
    End Sub

    <Fact>
    Public Sub 削除とクリアと閉じる()
        AddRecords(lastYM, B, B)
        ' The answers, in order: Cancel for the first delete, OK for the second, then Cancel and
        ' OK for the two Q002 prompts.
        ui.Answer(DialogResult.Cancel, DialogResult.OK, DialogResult.Cancel, DialogResult.OK)
        Start()
        Go(Sub(f) f.btnSrvDelete.PerformClick())
        ' Splitting on LF gives two parts, so both saved rows are still there after the cancelled
        ' delete.
        Go(Sub(f) Assert.Equal(2, Records().Split(CChar(vbLf)).Length))
        Go(Sub(f) f.btnSrvDelete.PerformClick())
        Go(Sub(f) Assert.Equal("/", Records() & "/" & f.txtJksyNo.Text))
        Jksy()
        Ed(0, "DAY", "5")
        Go(Sub(f)
            f.btnSrvClear.PerformClick()
            ' Clear empties the number, the name and every grid row, with no prompt.
            Assert.Equal("/0", f.txtJksyNo.Text & f.lblSrvJksyName.Text & "/" & f.dgvMeisai.Rows.Count)
        End Sub)
        Jksy()
        Go(Sub(f) f.btnSrvClose.PerformClick())
        ' The first close is cancelled at Q002 and the form stays open; the second is confirmed.
        Go(Sub(f) f.btnSrvClose.PerformClick())
        RunMenu()
        Assert.Equal({"Q001", "Q001", "I001", "Q002", "Q002"}, ui.Messages)
    End Sub

    <Fact>
    Public Sub 集計画面から開いて登録()
        AddRecipient()
        ' 169999 is not in the unit table, so loading gives E002 and row 1 shows no seikyu
        ' service.
        AddRecords("202404", "161003|0130|0150|0000", "169999|0100|0100|0000")  ' 2 行目は選べないコード
        Go(Sub(f)
            Assert.Equal({"E002"}, ui.Messages)
            ' When the month, city and number are passed in, the recipient number box is disabled.
            Assert.False(f.txtJksyNo.Enabled)
            ' 2024-04-05 is a Friday, shown as 金.
            Assert.Equal("5 金 01:30 1.5 161003 買物 佐藤", Cells(f, 0, "DAY", "WEEK", "JITSURIYO_TIME", "SANTEI_TIME_NUM", "SEIKYU_SRV", "GO_OUT", "SRVTEIKYO_NAME"))
            Assert.Equal("3 / 161111", f.dgvMeisai.Rows.Count & " /" & Cells(f, 1, "SEIKYU_SRV") & " " & f.dgvTotal.Rows(0).Cells(0).Value)
        End Sub)
        ' Entering 1 hour picks 161002, and that row is saved as 161002|0100|0100|0000.
        Ed(1, "SANTEI_TIME_NUM", "1")
        Go(Sub(f) f.btnSrvRegist.PerformClick())
        Go(Sub(f) f.btnSrvClose.PerformClick())
        Dim g071 As New F71 With {.pSrvTeikyoYM = "202404", .pSyokisaiCityNo = "272035", .pJksyNo = No}
        ' The steps registered above run on this G071, which is opened as a dialog with G080 as
        ' its owner.
        g071.ShowDialog(New G080_SrvTeikyoOutput)
        ui.Check()
        Assert.Equal({"E002", "Q001", "I001"}, ui.Messages)
        Assert.Equal("1|5|161111|09:30|11:00|0|161003|0130|0150|0000|買物" & vbLf & "2|6|161111|09:30|11:00|0|161002|0100|0100|0000|買物", Records("202404"))
    End Sub

    <Fact>
    Public Sub 行見出しで選んだ行を行削除する()
        Start()
        FillRow(0, "5", "1.5")
        FillRow(1, "6", "1")
        ' The current cell moves to the empty row 2 before the header click, so only row 0 is
        ' selected for deletion.
        Go(Sub(f) f.dgvMeisai.CurrentCell = f.dgvMeisai.Rows(2).Cells(1))
        ' The click lands at x = 15, 10 pixels below the top of row 0's display rectangle.
        Go(Sub(f) MouseClick(f.dgvMeisai, 15, f.dgvMeisai.GetRowDisplayRectangle(0, False).Y + 10))
        Go(Sub(f) f.btnRowDel.PerformClick())
        Go(Sub(f)
            Assert.Equal("6 ", String.Join(" ", {0, 1}.Select(Function(r) Cells(f, r, "DAY"))))
            f.Close()
        End Sub)
        RunMenu()
    End Sub

    <Fact>
    Public Sub 翌日の行は読み込みと行貼り付けでもチェックを表示し登録で1を書く()
        AddRecipient()
        AddRecords("202404", "161003|0130|0150|0000")
        ' 23:30–01:00 is saved with NEXTDAY_FLG '1'.
        Query("UPDATE TBD007_SRVTEIKYO_JISSEKI SET SRV_STR_TIME = '23:30', SRV_END_TIME = '01:00', NEXTDAY_FLG = '1'")
        Go(Sub(f)
            Assert.Equal(True, f.dgvMeisai.Rows(0).Cells("NEXT_DAY").FormattedValue)
            Pick(f, {0, 1}) : f.btnRowCopy.PerformClick()
            Pick(f, {0, 1}) : f.btnRowPast.PerformClick()
            Assert.Equal(True, f.dgvMeisai.Rows(0).Cells("NEXT_DAY").FormattedValue)
            f.btnSrvRegist.PerformClick()
            f.btnSrvClose.PerformClick()
        End Sub)
        Dim g071 As New F71 With {.pSrvTeikyoYM = "202404", .pSyokisaiCityNo = "272035", .pJksyNo = No}
        g071.ShowDialog(New G080_SrvTeikyoOutput)
        ui.Check()
        Assert.Equal({"Q001", "I001"}, ui.Messages)
        ' The pasted row adds a second record, and both are written with flag 1.
        Assert.Equal("1" & vbLf & "1", Query("SELECT NEXTDAY_FLG FROM TBD007_SRVTEIKYO_JISSEKI ORDER BY ROW_NO * 1"))
    End Sub

    <Fact>
    Public Sub 大阪市の外出目的と行き先()
        ' The recipient is under 271021, while the unit rows are under 271007.
        Start("271021", "271007")
        FillRow(0, "5", "1.5")
        ' "駅｜前" gives E013. ｜ is the character that joins purpose and destination in SRV_NAIYO, as
        ' the last assertion shows.
        Ed(0, "OSAKA_GO_OUT_DISTINATION", "駅｜前") : Ed(0, "OSAKA_GO_OUT_DISTINATION", "市役所")
        ' Clearing the purpose still leaves 公共機関での各種手続 in the cell.
        Ed(0, "OSAKA_GO_OUT_PURPOSE", "")
        Go(Sub(f)
            ' For this city, GO_OUT is hidden and the purpose column is shown.
            Assert.Equal("False True", f.dgvMeisai.Columns("GO_OUT").Visible & " " & f.dgvMeisai.Columns("OSAKA_GO_OUT_PURPOSE").Visible)
            Assert.Equal({"E013"}, ui.Messages)
            Assert.Equal("公共機関での各種手続 市役所", Cells(f, 0, "OSAKA_GO_OUT_PURPOSE", "OSAKA_GO_OUT_DISTINATION"))
        End Sub)
        Go(Sub(f) f.btnSrvRegist.PerformClick())
        Go(Sub(f) f.Close())
        RunMenu()
        Assert.Equal("公共機関での各種手続｜市役所", Query("SELECT SRV_NAIYO FROM TBD007_SRVTEIKYO_JISSEKI"))
    End Sub

End Class
