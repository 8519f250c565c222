Imports ChiikiSeikyuCreateTool
Imports F72 = ChiikiSeikyuCreateTool.G072_SrvTeikyoInput02

' 日中一時支援サービス提供実績記録票入力（G070 → G072、G080 からの参照、島本町の加算列）
Public Class G072SrvTeikyoInput02Tests
    Implements IDisposable

    ''' <summary>
    ''' Recipient number shared by Seed, AddRecords and Jksy, so typing it on the form finds the
    ''' seeded recipient.
    ''' </summary>
    Private Const No As String = "1234567890"
    ''' <summary>
    ''' The previous month as yyyyMM, the month the form opens with from the menu; Records reads
    ''' this month unless given another.
    ''' </summary>
    Private ReadOnly ym As String = Now.AddMonths(-1).ToString("yyyyMM")
    ''' <summary>
    ''' Driver that runs queued steps on forms as they appear and collects the message codes shown.
    ''' It is disposed after each test.
    ''' </summary>
    Private ReadOnly ui As New UiDriver

    ''' <summary>
    ''' xUnit builds the class once per test, so every test starts from a fresh logged-in
    ''' application directory.
    ''' </summary>
    Public Sub New()
        NewLoggedInAppDir()
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        ui.Dispose()
    End Sub

    ' 市町村登録・受給者・契約 021001・単位数表（4時間 029101、1.5時間 029102、加算の送迎と医療ケア）
    Private Sub Seed(city As String)
        ' OfficeNo is read once so that every inserted row uses the same office.
        Dim o = OfficeNo
        ' The recipient, burden limit 37200 and contract 021001 for 20 are valid from 20000101 to
        ' 99991231, so any test month falls inside them. The name screen later shows these values
        ' as 37,200 円 and 021001 20.
        Query($"INSERT INTO TBD002_OFFICE_CITY VALUES ('{o}','{city}');
INSERT INTO TBD003_JKSY_KIHON VALUES ('{o}','{city}','{No}','ｼｹﾝ','試験　太郎','','','','試験　花子','','');
INSERT INTO TBD004_JKSY_RIYOFTN VALUES ('{o}','{city}','{No}','37200','20000101','99991231');
INSERT INTO TBD005_JKSY_KEIYAKU VALUES ('{o}','{city}','{No}','021001','20','20000101','99991231');")
        ' Each entry is code, name and units. The add-on entries end in a comma, so Split still
        ' yields three parts and v(2) is empty.
        For Each t In {"029101,4時間,400", "029102,1.5時間,150", "029202,送迎,", "029208,医療ケア,"}
            Dim v = t.Split(","c)
            ' Every row uses class '2', kind '02' and decision code 021001, so the form offers
            ' these claim codes for the contract. The last column joins the code and its name.
            Query($"INSERT INTO TBD006_TANI_CNT VALUES ('{o}','2','{city}','02','','021001','','','{v(0)}','{v(1)}','','{v(2)}','20000101','99991231','','','','','','','{v(0)} {v(1)}');")
        Next
    End Sub

    ' 保存済みの本体の行（行 r は r+2 日、09:00～13:00）
    Private Sub AddRecords(month As String, ParamArray bikos() As String)
        ' Row r gets ROW_NO r and day r+2, so the first saved row falls on day 3. Each biko holds
        ' code|actual|santei|, for example 029101|0400|0400| loads as code 029101, 04:00 and 4.
        For r = 1 To bikos.Length
            ' Every row is for city 272035, kind '02', contract 021001 and provider 佐藤, with times
            ' 09:00 to 13:00.
            Query($"INSERT INTO TBD007_SRVTEIKYO_JISSEKI VALUES ('{month}','272035','{OfficeNo}','{No}','02','{r}','{r + 2}','021001','09:00','13:00','0','{bikos(r - 1)}','','','','','','','佐藤','1',NULL,NULL);")
        Next
    End Sub

    Private Function Records(Optional month As String = Nothing) As String
        ' ROW_NO*1 sorts numerically, so row 10 comes after row 9. Columns come back joined by "|"
        ' and rows by a line feed. Because BIKO itself contains pipes, a saved row reads as
        ' 1|3|021001|10:00|029101|0400|0400|||.
        Return Query($"SELECT ROW_NO,[DAY],KETTEI_SRV_CD,SRV_STR_TIME,BIKO,OYA_ROW_NO,SRV_TEIKYO_NAME FROM TBD007_SRVTEIKYO_JISSEKI WHERE SRV_TEIKYO_YM='{If(month, ym)}' ORDER BY ROW_NO*1")
    End Function

    Private Sub Go(a As Action(Of F72))
        ui.OnForm(a)
    End Sub

    ' セルの編集開始 → 入力 → 編集終了（翌日は True/False、請求サービスは一覧の番号）
    Private Sub Ed(row As Integer, col As String, value As String)
        Go(Sub(f)
               Dim g = f.dgvMeisai
               ' Setting CurrentCell first makes BeginEdit open the editor on that cell.
               g.CurrentCell = g.Rows(row).Cells(col)
               g.BeginEdit(True)
               ' The check-box cell has no text editor, so its formatted value is set late-bound.
               ' The claim-service editor is a list, so an index is chosen. Every other column
               ' takes typed text.
               If col = "NEXT_DAY" Then CObj(g.CurrentCell).EditingCellFormattedValue = CBool(value) Else If col = "SEIKYU_SRV" Then CObj(g.EditingControl).SelectedIndex = CInt(value) Else g.EditingControl.Text = value
               ' EndEdit commits the value and runs the grid's validation, which is where rejected
               ' entries add their message codes.
               g.EndEdit()
           End Sub)
    End Sub

    ' 日付・10:00～14:00・算定時間の 1 行
    Private Sub FillRow(row As Integer, day As String, santei As String)
        ' Start and end times are typed short, as "10" and "1400". They are saved as 10:00, as the
        ' register test's records show.
        Ed(row, "DAY", day) : Ed(row, "SRV_STA_TIME", "10") : Ed(row, "SRV_END_TIME", "1400") : Ed(row, "SANTEI_TIME_NUM", santei)
    End Sub

    ' 入力して欄を離れる（Validating）
    Private Sub Lv(box As Func(Of F72, Control), text As String)
        Go(Sub(f)
               ' Focusing the box and then moving focus to dgvTotal makes the box raise
               ' Validating, as leaving it by hand would.
               f.ActiveControl = box(f)
               box(f).Text = text
               f.ActiveControl = f.dgvTotal
           End Sub)
    End Sub

    Private Sub Jksy()
        Lv(Function(f) f.txtJksyNo, No)
    End Sub

    ''' <summary>
    ''' Queues the click on the menu button that opens this form. It runs only once RunMenu starts
    ''' the menu.
    ''' </summary>
    Private Sub FromMenu()
        ui.OnForm(Of G070_SrvTeikyoMenu)(Sub(m) m.btnSrvTeikyoInput02.PerformClick())
    End Sub

    Private Sub Start(Optional city As String = "272035")
        ' Seeds the city, opens the form from the menu, then loads the seeded recipient. City
        ' 272035 shows as 豊中市.
        Seed(city) : FromMenu() : Jksy()
    End Sub

    Private Sub RunMenu()
        ' Starts the menu's message loop. The steps queued earlier run in order inside it, so
        ' every test calls this last.
        ui.Run(New G070_SrvTeikyoMenu)
    End Sub

    ' G080 の参照と同じく、キーを渡して G080 を持ち主に開く
    Private Sub RunFromG080(month As String, city As String)
        ' Presets the month, city and recipient as G080's reference does, and gives a G080
        ' instance as owner. The form then loads those saved rows without the recipient being
        ' typed.
        Dim g072 As New F72 With {.pSrvTeikyoYM = month, .pSyokisaiCityNo = city, .pJksyNo = No}
        g072.ShowDialog(New G080_SrvTeikyoOutput)
        ui.Check()
    End Sub

    ' 先頭を現在のセルにし、指定のセルだけ選ぶ
    Private Shared Sub Pick(f As F72, ParamArray cells()() As Integer)
        ' The first pair becomes the current cell. Making a cell current also selects it, so the
        ' selection is cleared before only the listed cells are selected.
        f.dgvMeisai.CurrentCell = f.dgvMeisai.Rows(cells(0)(0)).Cells(cells(0)(1))
        f.dgvMeisai.ClearSelection()
        For Each rc In cells : f.dgvMeisai.Rows(rc(0)).Cells(rc(1)).Selected = True : Next
    End Sub

    Private Shared Function Cells(f As F72, row As Integer, ParamArray cols() As String) As String
        ' A null cell value joins as an empty string. For example, an empty second row yields "4 "
        ' for two DAY cells.
        Return String.Join(" ", cols.Select(Function(k) f.dgvMeisai.Rows(row).Cells(k).Value))
    End Function

    ' Enter キーを、メッセージループと同じく前処理してからコントロールに送り、移動先のセルを返す
    Private Shared Function PressEnter(f As F72, c As Control) As String
        Dim m = Message.Create(c.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
        ' If pre-processing does not consume the key, the message goes to the protected WndProc by
        ' reflection, as the message loop would dispatch it. The result is "row column" of the new
        ' current cell, or "" when there is none.
        If c.PreProcessControlMessage(m) <> PreProcessControlState.MessageProcessed Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {m})
        Return If(f.dgvMeisai.CurrentCell Is Nothing, "", f.dgvMeisai.CurrentCell.RowIndex & " " & f.dgvMeisai.CurrentCell.ColumnIndex)
    End Function

    <Fact>
    Public Sub メニューから前月で開く()
        FromMenu()
        Go(Sub(f)
               Assert.Equal("テスト事業所", f.lblSrvOfficeName.Text)
               Assert.Equal(ym, WarekiToSeireki(f.cmbSrvTeikyoYM_E.SelectedValue & f.txtSrvTeikyoYM_Y.Text.PadLeft(2, "0"c) & "年" & f.txtSrvTeikyoYM_M.Text.PadLeft(2, "0"c) & "月", "ggyy年MM月"))
               ' For city 272035 the add-on column is hidden, the grid has no rows and the header
               ' uses 2 rows. Shimamoto shows 3 header rows.
               Assert.Equal("False 0 2", f.dgvMeisai.Columns("SYTAVEL_SOGEI").Visible & " " & f.dgvMeisai.Rows.Count & " " & PaintHeader.ColumnHeaderRowCount)
               ' 空の明細で Enter を押しても KeyDown が自分を呼び続けない
               f.ActiveControl = f.dgvMeisai
               ' With no rows there is no current cell, so "" means Enter returned without moving
               ' anywhere.
               Assert.Equal("", PressEnter(f, f.dgvMeisai))
               f.btnSrvClose.PerformClick()
           End Sub)
        RunMenu()
        ' Opening and closing an empty form must show no message at all.
        Assert.Empty(ui.Messages)
    End Sub

    <Fact>
    Public Sub 提供年月と受給者の選択()
        Seed("272035") : FromMenu()
        ' The month entries empty, 13 and valid, followed by numbers 12345 and 9999999999, produce
        ' E003, E007, no message, E005 and E011. This follows the order of the final assertion.
        Lv(Function(f) f.txtSrvTeikyoYM_M, "")
        Lv(Function(f) f.txtSrvTeikyoYM_M, "13")
        Lv(Function(f) f.txtSrvTeikyoYM_M, CInt(ym.Substring(4)).ToString)
        Lv(Function(f) f.txtJksyNo, "12345")
        Lv(Function(f) f.txtJksyNo, "9999999999")
        ' 同じ番号が 2 件 → 受給者検索。単位数表の無い市町村を選ぶと E009、参照から選び直す
        Query($"INSERT INTO TBD003_JKSY_KIHON VALUES ('{OfficeNo}','271021','{No}','ｼｹﾝ','試験　次郎','','','','','','');")
        Jksy()
        ' The first pass picks 271021, which has no unit table, so E009 leaves the grid empty and
        ' btnJksyRef reopens the search. The second pass picks 272035, the grid fills, and no
        ' reopen happens.
        For Each c In {"271021", "272035"}
            ui.OnForm(Of G051_JyukyusyaSearch)(Sub(s)
                                                  s.pSyokisaiCityNo = c : s.pJksyNo = No
                                                  s.Close()
                                              End Sub)
            Go(Sub(f) If f.dgvMeisai.Rows.Count = 0 Then f.btnJksyRef.PerformClick())
        Next
        Go(Sub(f)
               ' After a load with no saved records the grid holds one empty input row.
               Assert.Equal("試験　太郎/試験　花子/豊中市/37,200 円/021001 20/1", String.Join("/", f.lblSrvJksyName.Text, f.lblSrvJidoName.Text, f.lblSrvCityName.Text, f.lblSrvRiyoFtnMaxGaku.Text, f.dgvKeiyaku.Rows(0).Cells(0).Value & " " & f.dgvKeiyaku.Rows(0).Cells(1).Value, f.dgvMeisai.Rows.Count))
               f.Close()
           End Sub)
        RunMenu()
        Assert.Equal({"E003", "E007", "E005", "E011", "E009"}, ui.Messages)
    End Sub

    <Fact>
    Public Sub 明細の入力と決定サービスごとの合計()
        Start()
        ' Day 32 is rejected with E007, then day 3 is kept.
        Ed(0, "DAY", "32") : Ed(0, "DAY", "3")
        ' "1:2:3" is rejected. "22" and "2" become 22:00 and 02:00, and NEXT_DAY marks the end as
        ' the next day.
        Ed(0, "SRV_STA_TIME", "1:2:3") : Ed(0, "SRV_STA_TIME", "22") : Ed(0, "SRV_END_TIME", "2") : Ed(0, "NEXT_DAY", "True")
        ' Santei 2 is rejected against the four actual hours from 22:00 to 02:00, then 4 is
        ' accepted.
        Ed(0, "SANTEI_TIME_NUM", "2") : Ed(0, "SANTEI_TIME_NUM", "4")
        Ed(0, "SRVTEIKYO_NAME", "abc") : Ed(0, "SRVTEIKYO_NAME", "山田")
        FillRow(1, "4", "")
        Ed(1, "JITSURIYO_TIME", "0130") : Ed(1, "SANTEI_TIME_NUM", "1.5")
        Ed(1, "SEIKYU_SRV", "0")  ' 一覧から選ぶ
        Go(Sub(f)
               ' The codes follow the rejected entries in order: day 32, time 1:2:3, santei 2,
               ' name abc, then one entry on the second row.
               Assert.Equal({"E007", "E005", "E012", "E009", "E005"}, ui.Messages)
               Dim week = DateTime.ParseExact(ym & "03", "yyyyMMdd", Nothing).ToString("ddd", New Globalization.CultureInfo("ja-JP"))
               ' Santei 4 picks claim code 029101, the 4-hour unit. The weekday comes from day 3
               ' of the test month in Japanese culture.
               Assert.Equal(week & " 22:00 02:00 True 04:00 4 029101 山田", Cells(f, 0, "WEEK", "SRV_STA_TIME", "SRV_END_TIME", "NEXT_DAY", "JITSURIYO_TIME", "SANTEI_TIME_NUM", "SEIKYU_SRV", "SRVTEIKYO_NAME"))
               ' Santei 1.5 picks 029102. The grid now has 3 rows because an empty row stays after
               ' the two filled ones.
               Assert.Equal("01:30 1.5 029102 3", Cells(f, 1, "JITSURIYO_TIME", "SANTEI_TIME_NUM", "SEIKYU_SRV") & " " & f.dgvMeisai.Rows.Count)
               ' The contract total adds 4:00 and 1:30 to give 5:30, and 4 plus 1.5 to give 5.50.
               Assert.Equal("021001 5:30 5.50", String.Join(" ", f.dgvTotal.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(x) x.Value)))
               f.Close()
           End Sub)
        RunMenu()
    End Sub

    <Fact>
    Public Sub 行と項目の操作とEnterでの移動()
        Start()
        FillRow(0, "3", "4") : FillRow(1, "4", "1.5")
        Go(Sub(f)
               Pick(f, {0, 1}, {2, 1}) : f.btnRowAdd.PerformClick()
               Pick(f, {1, 1}) : f.btnRowAdd.PerformClick()
               Pick(f, {1, 1}) : f.btnRowDel.PerformClick()
               f.dgvMeisai.ClearSelection() : f.btnRowCopy.PerformClick()
               Pick(f, {0, 1}, {2, 1}) : f.btnRowCopy.PerformClick()
               Pick(f, {0, 1}) : f.btnRowCopy.PerformClick()
               Pick(f, {1, 1}) : f.btnRowPast.PerformClick()
               ' Pasting at row 1 inserts the copy of row 0 above it, so days read 3, 3 and 4. The
               ' detail numbers are renumbered 1 to 4, and the empty last row stays.
               Assert.Equal("1 3 029101,2 3 029101,3 4 029102,4  ", String.Join(",", {0, 1, 2, 3}.Select(Function(r) Cells(f, r, "SRVMEISAINO", "DAY", "SEIKYU_SRV"))))
               Pick(f, {0, 0}) : f.btnItemCopy.PerformClick()
               Pick(f, {0, 1}, {0, 3}) : f.btnItemCopy.PerformClick()
               Pick(f, {2, 7}) : f.btnItemCopy.PerformClick()
               Pick(f, {0, 3}) : f.btnItemPast.PerformClick()
               ' Pasting row 2's item at column 7 into row 0 sets santei to 1.5. Its claim code
               ' follows to 029102, while the actual time stays 04:00.
               Pick(f, {0, 7}) : f.btnItemPast.PerformClick()
               Assert.Equal({"E013", "E002", "E013", "E013", "E013", "E013"}, ui.Messages)
               Assert.Equal("1.5 029102 04:00", Cells(f, 0, "SANTEI_TIME_NUM", "SEIKYU_SRV", "JITSURIYO_TIME"))
               ' Enter は（編集中でも）右のセルへ、最後のセルでは先頭のセルへ
               f.ActiveControl = f.dgvMeisai
               f.dgvMeisai.CurrentCell = f.dgvMeisai.Rows(0).Cells("DAY")
               ' Enter moves one cell to the right of DAY even without editing.
               Assert.Equal("0 2", PressEnter(f, f.dgvMeisai))
               f.dgvMeisai.CurrentCell = f.dgvMeisai.Rows(0).Cells("SRV_END_TIME")
               f.dgvMeisai.BeginEdit(True)
               ' Enter sent to the editing control still moves right, leaving edit mode.
               Assert.Equal("0 5", PressEnter(f, f.dgvMeisai.EditingControl))
               f.dgvMeisai.CurrentCell = f.dgvMeisai.Rows(3).Cells("SRVTEIKYO_NAME")
               ' On the last cell of the last row, Enter wraps to row 0, column 0.
               Assert.Equal("0 0", PressEnter(f, f.dgvMeisai))
               f.Close()
           End Sub)
        RunMenu()
    End Sub

    <Fact>
    Public Sub 登録と削除とクリアと閉じる()
        AddRecords(ym, "029101|0400|0400|", "029101|0400|0400|")
        ui.Answer(DialogResult.Cancel)
        Start()
        FillRow(0, "3", "4")
        Ed(1, "DAY", "4")
        Go(Sub(f)
               f.txtJksyNo.Text = "abc" : f.btnSrvRegist.PerformClick()
               f.txtJksyNo.Text = No
               ' Row 1 has only a day, so registering shows the エラー dialog and colours its missing
               ' field instead of saving.
               f.btnSrvRegist.PerformClick()  ' 2 行目が未入力
           End Sub)
        ui.OnForm(Of Form)(Sub(b)
                               Assert.Equal("エラー", b.Text)
                               b.DialogResult = DialogResult.OK
                           End Sub)
        Go(Sub(f)
               Assert.Equal(Drawing.Color.LightCoral, f.dgvMeisai.Rows(1).Cells("JITSURIYO_TIME").Style.BackColor)
               Assert.Equal(3, f.dgvMeisai.Rows.Count)
               Pick(f, {1, 1}) : f.btnRowDel.PerformClick()
               f.btnSrvRegist.PerformClick()  ' Q001 取消
               f.btnSrvRegist.PerformClick()
           End Sub)
        Go(Sub(f)
               ' Only the single edited row is saved, replacing both earlier rows. After saving,
               ' the grid and recipient number are cleared.
               Assert.Equal("1|3|021001|10:00|029101|0400|0400|||/0", Records() & "/" & f.dgvMeisai.Rows.Count & f.txtJksyNo.Text)
           End Sub)
        ' 削除、クリア、閉じる（編集中は Q002）
        Jksy()
        Go(Sub(f) f.btnSrvDelete.PerformClick())
        ' Deleting after Q001 and I001 removes all of the month's rows and clears the number.
        Go(Sub(f) Assert.Equal("/", Records() & "/" & f.txtJksyNo.Text))
        Jksy()
        Go(Sub(f)
               f.btnSrvClear.PerformClick()
               ' Clear empties the number, the name label and the grid without asking anything.
               Assert.Equal("/0", f.txtJksyNo.Text & f.lblSrvJksyName.Text & "/" & f.dgvMeisai.Rows.Count)
               ' Cancel answers the first Q002, so the first close keeps the form open and the
               ' second one closes it.
               ui.Answer(DialogResult.Cancel)
           End Sub)
        Jksy()
        Go(Sub(f) f.btnSrvClose.PerformClick())
        Go(Sub(f) f.btnSrvClose.PerformClick())
        RunMenu()
        Assert.Equal({"E005", "Q001", "Q001", "I001", "Q001", "I001", "Q002", "Q002"}, ui.Messages)
    End Sub

    <Fact>
    Public Sub 集計画面から保存済みの月を開く()
        Seed("272035")
        ' Code 029999 is not in the unit table, so loading reports E002 and leaves that row's
        ' claim code empty.
        AddRecords("202404", "029101|0400|0400|", "029999|0130|0150|")  ' 2 行目は選べないコード
        Go(Sub(f)
               Assert.Equal({"E002"}, ui.Messages)
               ' When opened with keys the number box is disabled. Day 3 of April 2024 shows as 水.
               Assert.Equal("False 3 水 04:00 4 029101 佐藤", f.txtJksyNo.Enabled & " " & Cells(f, 0, "DAY", "WEEK", "JITSURIYO_TIME", "SANTEI_TIME_NUM", "SEIKYU_SRV", "SRVTEIKYO_NAME"))
               ' Only row 0 counts toward the total, 4:00, because row 1 has no claim code.
               Assert.Equal("3 / 1.5 021001 4:00", f.dgvMeisai.Rows.Count & " /" & Cells(f, 1, "SEIKYU_SRV", "SANTEI_TIME_NUM") & " " & f.dgvTotal.Rows(0).Cells(0).Value & " " & f.dgvTotal.Rows(0).Cells(1).Value)
           End Sub)
        ' Index 0 of the list is 029102, which the saved row then carries with its original
        ' 0130|0150.
        Ed(1, "SEIKYU_SRV", "0")
        Go(Sub(f)
               f.btnSrvRegist.PerformClick()
               f.btnSrvClose.PerformClick()
           End Sub)
        RunFromG080("202404", "272035")
        Assert.Equal({"E002", "Q001", "I001"}, ui.Messages)
        Assert.Equal("1|3|021001|09:00|029101|0400|0400|||佐藤" & vbLf & "2|4|021001|09:00|029102|0130|0150|||佐藤", Records("202404"))
    End Sub

    <Fact>
    Public Sub 島本町の加算列()
        Start("273011")
        FillRow(0, "3", "4")
        ' Transport 3 and meal "a" are rejected with E005. Transport 2 and medical care 1 are
        ' kept.
        Ed(0, "SYTAVEL_SOGEI", "3") : Ed(0, "SYTAVEL_SOGEI", "2") : Ed(0, "SYTAVEL_SYOKUJI", "a") : Ed(0, "SYTAVEL_IRYOCARE", "1")
        Go(Sub(f)
               Assert.Equal({"E005", "E005"}, ui.Messages)
               ' Shimamoto shows the add-on columns, uses 3 header rows and 18 header cells, and
               ' the first header spans all 3 rows.
               Assert.Equal("True 3 3 18", f.dgvMeisai.Columns("SYTAVEL_IRYOCARE").Visible & " " & PaintHeader.ColumnHeaderRowCount & " " & PaintHeader.HC_G070_dgvMeisai(0).RowSpan & " " & PaintHeader.HC_G070_dgvMeisai.Length)
               f.btnSrvRegist.PerformClick()
               f.btnSrvClose.PerformClick()
           End Sub)
        RunMenu()
        ' Each add-on unit is saved as its own row on day 3 with OYA_ROW_NO 1, code 0292xx and
        ' 0000|0000. Transport 2 gives two 029202 rows and medical care 1 gives one 029208 row.
        Dim kasan = "|3|021001|10:00|0292{0}|0000|0000||1|"
        Assert.Equal("1|3|021001|10:00|029101|0400|0400|||" & vbLf & "2" & String.Format(kasan, "02") & vbLf & "3" & String.Format(kasan, "02") & vbLf & "4" & String.Format(kasan, "08"), Records())
        ' 集計画面から開くと同じ欄に戻る
        Go(Sub(f)
               ' Loading folds the add-on rows back into counts on their parent row: transport 2
               ' and medical care 1.
               Assert.Equal("2 0 0 0 0 1", Cells(f, 0, "SYTAVEL_SOGEI", "SYTAVEL_TYOKYORI", "SYTAVEL_SYOKUJI", "SYTAVEL_JYUDO", "SYTAVEL_NYUYOKU", "SYTAVEL_IRYOCARE"))
               Assert.Equal("2 3", f.dgvMeisai.Rows.Count & " " & PaintHeader.ColumnHeaderRowCount)
               f.Close()
           End Sub)
        RunFromG080(ym, "273011")
    End Sub

    <Fact>
    Public Sub 行見出しで選んだ行を行削除する()
        Start()
        FillRow(0, "3", "4")
        FillRow(1, "4", "4")
        ' The current cell sits on the empty third row, so the row-header click must decide which
        ' row is deleted.
        Go(Sub(f) f.dgvMeisai.CurrentCell = f.dgvMeisai.Rows(2).Cells(1))
        ' A click 15 pixels from the left edge lands in the row header of row 0 and selects that
        ' whole row.
        Go(Sub(f) MouseClick(f.dgvMeisai, 15, f.dgvMeisai.GetRowDisplayRectangle(0, False).Y + 10))
        Go(Sub(f) f.btnRowDel.PerformClick())
        Go(Sub(f)
               ' Row 0 is gone, leaving day 4 followed by the empty row.
               Assert.Equal("4 ", String.Join(" ", {0, 1}.Select(Function(r) Cells(f, r, "DAY"))))
               f.Close()
           End Sub)
        RunMenu()
    End Sub

    <Fact>
    Public Sub 翌日の行は読み込みと行貼り付けでもチェックを表示し登録で1を書く()
        Seed("272035")
        AddRecords("202404", "029101|0400|0400|")
        ' The saved row now crosses midnight, with NEXTDAY_FLG set to '1'.
        Query("UPDATE TBD007_SRVTEIKYO_JISSEKI SET SRV_STR_TIME = '22:00', SRV_END_TIME = '02:00', NEXTDAY_FLG = '1'")
        Go(Sub(f)
               Assert.Equal(True, f.dgvMeisai.Rows(0).Cells("NEXT_DAY").FormattedValue)
               Pick(f, {0, 1}) : f.btnRowCopy.PerformClick()
               ' Paste inserts the copy above row 0, so two rows are registered.
               Pick(f, {0, 1}) : f.btnRowPast.PerformClick()
               Assert.Equal(True, f.dgvMeisai.Rows(0).Cells("NEXT_DAY").FormattedValue)
               f.btnSrvRegist.PerformClick()
               f.btnSrvClose.PerformClick()
           End Sub)
        RunFromG080("202404", "272035")
        Assert.Equal({"Q001", "I001"}, ui.Messages)
        ' Both saved rows, the original and the pasted copy, keep NEXTDAY_FLG 1.
        Assert.Equal("1" & vbLf & "1", Query("SELECT NEXTDAY_FLG FROM TBD007_SRVTEIKYO_JISSEKI ORDER BY ROW_NO * 1"))
    End Sub
End Class
