Imports System.IO
Imports System.Text
Imports ChiikiSeikyuCreateTool
Imports ChiikiSeikyuCreateTool.Common.DataBase

' 単位数表マスタ取込（G060_TaniCnt）: メニューから開き、同梱の例（Sample/TaniCnt_*.csv）を取り込む
Public Class G060TaniCntTests
    Private Shared ReadOnly SampleDir As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sample")
    Private Const Cols As String = "OFFICE_NO, KETTEI_SEIKYU_KBN, CITY_NO, SRV_KIND_CD, KETTEI_SRV_CD, SEIKYU_SRV_CD"

    ''' <summary>
    ''' Builds the sample path for a city code; for example, "272035" gives
    ''' Sample\TaniCnt_272035.csv under the test run's base directory.
    ''' </summary>
    Private Shared Function Sample(city As String) As String
        Return Path.Combine(SampleDir, "TaniCnt_" & city & ".csv")
    End Function

    ''' <summary>取込ファイルを Shift_JIS で書く</summary>
    Private Shared Function WriteCsv(dir As String, name As String, ParamArray lines() As String) As String
        ' Lines are joined with CRLF, with one more CRLF after the last line, and written as
        ' Shift_JIS, the same encoding SampleLine uses to read the samples.
        Dim p = Path.Combine(dir, name)
        File.WriteAllText(p, String.Join(vbCrLf, lines) & vbCrLf, Encoding.GetEncoding("Shift_JIS"))
        Return p
    End Function

    Private Shared Function SampleLine(city As String, n As Integer) As String
        ' The index n is zero-based: 0 is the file's first line and 1 is its second.
        Return File.ReadAllLines(Sample(city), Encoding.GetEncoding("Shift_JIS"))(n)
    End Function

    ''' <summary>画面に取込ファイルを入れて取込を押す（1 手順）</summary>
    Private Shared Sub Import(ui As UiDriver, filePath As String, Optional check As Action = Nothing)
        ' Setting the path and clicking Import happen in one callback. The optional check gets its
        ' own OnForm step after it, so a test can inspect the database right after a single
        ' import.
        ui.OnForm(Of G060_TaniCnt)(Sub(f)
                                       f.txtImportFilePath.Text = filePath
                                       f.btnImport.PerformClick()
                                   End Sub)
        If check IsNot Nothing Then ui.OnForm(Of G060_TaniCnt)(Sub(f) check())
    End Sub

    ''' <summary>メニューから単位数表マスタ取込を開き、手順のあと閉じるでメニューへ戻り、メニューを閉じる</summary>
    Private Shared Sub RunFromMenu(ui As UiDriver, steps As Action)
        ' The steps are registered in this order: open G060 from the menu, run the caller's steps,
        ' close G060, then close the menu. ui.Run is called only after every step has been
        ' registered.
        ui.OnForm(Of G020_Menu)(Sub(m) m.btnG060.PerformClick())
        steps()
        ui.OnForm(Of G060_TaniCnt)(Sub(f) f.btnClose.PerformClick())
        ui.OnForm(Of G020_Menu)(Sub(m) m.Close())
        ui.Run(New G020_Menu)
    End Sub

    Private Shared Function Count(where As String) As String
        ' The where text goes into the SQL unchanged, and the count comes back as a string, for
        ' example "21".
        Return Query("SELECT COUNT(*) FROM TBD006_TANI_CNT WHERE " & where & ";")
    End Function

    <Fact>
    Public Sub 取込は検査のあと確認して事業所と市町村の行を作る()
        Dim dir = NewLoggedInAppDir()
        ' The office is linked only to 272035, so the 273011 sample further down is expected to
        ' give E002.
        Query($"INSERT INTO TBD002_OFFICE_CITY VALUES ('{OfficeNo}', '272035');")
        Dim first = SampleLine("272035", 1)
        Dim txt = WriteCsv(dir, "a.txt", first)
        ' The first sample data line loses its last character, then goes through the checks as a
        ' malformed line.
        Dim short19 = WriteCsv(dir, "b.csv", first.Substring(0, first.Length - 1))
        ' The first character of the line is replaced with "3".
        Dim kbn3 = WriteCsv(dir, "c.csv", "3" & first.Substring(1))
        ' The second line copies the first one with 272035 changed to 271007, so the file holds
        ' two city numbers.
        Dim mixed = WriteCsv(dir, "d.csv", first, first.Replace("272035", "271007"))
        Dim empty = Path.Combine(dir, "e.csv")
        File.WriteAllText(empty, "")
        Using ui As New UiDriver
            ' These answers line up with the two Q001 prompts: Cancel for the first 272035 import
            ' and OK for the second.
            ui.Answer(DialogResult.Cancel, DialogResult.OK)
            RunFromMenu(ui, Sub()
                                Import(ui, "")
                                ' The path has length dir.Length + 1 + (200 - dir.Length) + 4,
                                ' which is always 205. For example, a 50-character dir gets 150
                                ' x's.
                                Import(ui, dir & "/" & New String("x"c, 200 - dir.Length) & ".csv")
                                Import(ui, Path.Combine(dir, "none.csv"))
                                Import(ui, txt)
                                Import(ui, short19)
                                Import(ui, kbn3)
                                Import(ui, mixed)
                                Import(ui, empty)
                                Import(ui, Sample("273011"))
                                ' 確認で取り消すと何も変わらない
                                Import(ui, Sample("272035"), Sub() Assert.Equal("0", Count("1=1")))
                                Import(ui, Sample("272035"))
                            End Sub)
            ' The codes match the imports in order. They are E003 for the blank path, E005 for the
            ' long path, E009 for the missing file, E005 for the .txt file, and E010 for the
            ' short, "3", mixed and empty files. Then come E002 for 273011, Q001 for the cancelled
            ' import, and Q001 plus I001 for the one that completes.
            Assert.Equal({"E003", "E005", "E009", "E005", "E010", "E010", "E010", "E010", "E002", "Q001", "Q001", "I001"}, ui.Messages)
        End Using
        ' 21 rows show the one confirmed import completed and the cancelled one added nothing.
        Assert.Equal("21", Count($"OFFICE_NO = '{OfficeNo}' AND CITY_NO = '272035'"))
        ' Fields are joined with "|". The trailing empty field is SEIKYU_SRV_CD, and
        ' KETTEI_SRV_DISP is the code and the name joined by a space.
        Assert.Equal("1|272035|01|011100|011100 移動支援（身体介護あり）|",
                     Query("SELECT KETTEI_SEIKYU_KBN, CITY_NO, SRV_KIND_CD, KETTEI_SRV_CD, KETTEI_SRV_DISP, SEIKYU_SRV_CD FROM TBD006_TANI_CNT WHERE ROWID = 1;"))
        Assert.Equal("02|021103 日中一時支援１．５時間|204|150|20240101|99991231|20240101",
                     Query("SELECT SRV_KIND_CD, SEIKYU_SRV_DISP, SEIKYU_GOSEI_TANI_CNT, SEIKYU_SANTEI_TANI_KBN, YUKOKIKAN_STR_YMD, YUKOKIKAN_END_YMD, UPDATE_DATE FROM TBD006_TANI_CNT WHERE SEIKYU_SRV_CD = '021103';"))
    End Sub

    <Fact>
    Public Sub 取込み直すとその市町村の行だけが入れ替わり失敗すると元に戻る()
        Dim dir = NewLoggedInAppDir()
        ' 区（271021）を登録した事業所は本体（271007）の番号の表も取り込める
        Query($"INSERT INTO TBD002_OFFICE_CITY VALUES ('{OfficeNo}', '272035'); INSERT INTO TBD002_OFFICE_CITY VALUES ('{OfficeNo}', '271021');
               INSERT INTO TBD006_TANI_CNT ({Cols}) VALUES ('{OfficeNo}', '2', '272035', '01', 'OLD001', 'OLD101');
               INSERT INTO TBD006_TANI_CNT ({Cols}) VALUES ('{OfficeNo}', '2', '271007', '01', 'OSA001', 'OSA101');
               INSERT INTO TBD006_TANI_CNT ({Cols}) VALUES ('{OfficeNo}', '2', '273011', '02', 'SHI001', 'SHI101');
               INSERT INTO TBD006_TANI_CNT ({Cols}) VALUES ('2760000002', '2', '272035', '01', 'OTH001', 'OTH101');")
        Dim broken = WriteCsv(dir, "broken.csv", SampleLine("272035", 0), SampleLine("272035", 1).Replace("時間,", "時'間,"))
        Using ui As New UiDriver
            RunFromMenu(ui, Sub()
                                Import(ui, Sample("272035"))
                                Import(ui, Sample("272035"))
                                Import(ui, broken)
                                Import(ui, Sample("271007"))
                            End Sub)
            ' Each import asks Q001 first. The broken file then gives E900 instead of I001.
            Assert.Equal({"Q001", "I001", "Q001", "I001", "Q001", "E900", "Q001", "I001"}, ui.Messages)
        End Using
        ' 21, and not 42, shows that reimporting replaces the rows. It also shows the failed
        ' import left the earlier 272035 rows in place.
        Assert.Equal("21", Count($"OFFICE_NO = '{OfficeNo}' AND CITY_NO = '272035'"))
        Assert.Equal("10", Count($"OFFICE_NO = '{OfficeNo}' AND CITY_NO = '271007'"))
        ' The seeded rows for this office under 272035 and 271007 were replaced by the imports.
        Assert.Equal("0", Count("KETTEI_SRV_CD IN ('OLD001', 'OSA001')"))
        ' The 273011 row and the other office's 272035 row survive, so replacement touches only
        ' this office and the imported city.
        Assert.Equal("2", Count("KETTEI_SRV_CD IN ('OTH001', 'SHI001')"))
    End Sub

    <Fact>
    Public Sub 閉じるとメニューへ戻る()
        NewLoggedInAppDir()
        Dim back As Boolean
        Using ui As New UiDriver
            ui.OnForm(Of G020_Menu)(Sub(m) m.btnG060.PerformClick())
            ui.OnForm(Of G060_TaniCnt)(Sub(f) f.btnClose.PerformClick())
            ui.OnForm(Of G020_Menu)(Sub(m)
                                        ' This is checked in the menu step after Close is clicked,
                                        ' so back is True only if no G060 form is still open.
                                        back = Not Application.OpenForms.OfType(Of G060_TaniCnt).Any()
                                        m.Close()
                                    End Sub)
            ui.Run(New G020_Menu)
            Assert.Empty(ui.Messages)
        End Using
        Assert.True(back)
    End Sub

    ''' <summary>取り込んだ表から他の画面が読む一覧（G050 の決定サービス、G071/G072 の請求サービス）</summary>
    <Fact>
    Public Sub 取り込んだ表から証記載市町村と月と算定時間と契約で一覧が引ける()
        Dim dir = NewLoggedInAppDir()
        Query($"INSERT INTO TBD002_OFFICE_CITY VALUES ('{OfficeNo}', '271021');
               INSERT INTO TBD005_JKSY_KEIYAKU VALUES ('{OfficeNo}', '271021', '0000000001', '011100', '20', '20260401', '20270331');")
        Using ui As New UiDriver
            ' The import is registered first, then a close. ui.Run opens G060 directly, without
            ' going through the menu.
            Import(ui, Sample("271007"))
            ui.OnForm(Of G060_TaniCnt)(Sub(f) f.Close())
            ui.Run(New G060_TaniCnt)
        End Using
        Dim db As New AccessAccdb(Path.Combine(dir, "Data", "CSCTDATA.accdb"))
        db.Connect()
        ' Loads the named SQL item from the application assembly's
        ' "ChiikiSeikyuCreateTool.TaniCnt" resources with args, runs it, and joins each row's
        ' fields with "|".
        Dim rows = Function(item As String, args As String()) db.GetDataSet(db.GetSqlResource(GetType(G060_TaniCnt).Assembly, "ChiikiSeikyuCreateTool.TaniCnt", item, args)).Tables(0).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
        Try
            Assert.Equal({"011100 移動支援（身体介護あり）|011100", "021100 日中一時支援|021100"}, rows("SEL_KetteiSrvList", {OfficeNo, "271021"}))
            Assert.Equal({"日中一時支援"}, rows("SEL_KetteiSrvName", {OfficeNo, "271021", "021100", "202612"}))
            ' The same service and city with month 202612 return a name, but 202312 returns
            ' nothing, so the lookup depends on the month.
            Assert.Empty(rows("SEL_KetteiSrvName", {OfficeNo, "271021", "021100", "202312"}))
            ' 請求サービス: 種類・月・算定時間×100・契約の決定サービスがすべて合う行だけ
            Assert.Equal({"011103 移動支援身体有１．５時間|011103"}, rows("SEL_SeikyuSrvList", {OfficeNo, "271021", "01", "202612", "150", "0000000001"}))
            ' 202603 falls before the contract start of 20260401, while 202612 falls inside it.
            Assert.Empty(rows("SEL_SeikyuSrvList", {OfficeNo, "271021", "01", "202603", "150", "0000000001"}))
            ' 350 stands for 3.5 hours against the 1.5-hour (150) service.
            Assert.Empty(rows("SEL_SeikyuSrvList", {OfficeNo, "271021", "01", "202612", "350", "0000000001"}))
            Assert.Empty(rows("SEL_SeikyuSrvList", {OfficeNo, "271021", "02", "202612", "100", "0000000001"}))
            ' Contract number 0000000002 has no TBD005 row.
            Assert.Empty(rows("SEL_SeikyuSrvList", {OfficeNo, "271021", "01", "202612", "150", "0000000002"}))
        Finally
            ' The Finally block disconnects even when an assertion fails.
            db.DisConnect()
        End Try
    End Sub
End Class
