Imports ChiikiSeikyuCreateTool

' 市町村情報管理（G040_City）: メニューの「市町村情報」から開いて操作する
Public Class G040CityTests

    ''' <summary>メニューから G040 を開き、手順を実行して閉じ、メニューも閉じる</summary>
    Private Shared Function RunFromMenu(steps As Action(Of UiDriver), ParamArray answers() As DialogResult) As UiDriver
        ' The answers are handed over before anything runs, and the menu steps are registered in
        ' order around the caller's steps before Run shows the menu. The driver is disposed before
        ' it is returned, so callers only read its Messages.
        Dim ui As New UiDriver
        ui.Answer(answers)
        ui.OnForm(Of G020_Menu)(Sub(m) m.btnG040.PerformClick())
        steps(ui)
        ui.OnForm(Of G020_Menu)(Sub(m) m.Close())
        ui.Run(New G020_Menu)
        ui.Dispose()
        Return ui
    End Function

    Private Shared Function GridCities(f As G040_City) As String
        ' Joins the city number of every grid row with commas, for example "271021,272035".
        Return String.Join(",", f.dgvCityList.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("SYOKISAI_CITY_NO").Value.ToString))
    End Function

    Private Shared Sub Tick(f As G040_City, ParamArray cities() As String)
        For Each r As DataGridViewRow In f.dgvCityList.Rows
            ' Every row is written, so cities that are not listed are unticked and ticks from an
            ' earlier step never carry over.
            r.Cells("CHECK").Value = cities.Contains(r.Cells("SYOKISAI_CITY_NO").Value.ToString)
        Next
    End Sub

    <Fact>
    Public Sub 開くと市町村マスタがコンボに事業所の登録市町村が一覧に出る()
        NewLoggedInAppDir()
        ' The second row belongs to another office and must not reach the grid.
        Query("INSERT INTO TBD002_OFFICE_CITY VALUES ('" & OfficeNo & "', '271021'), ('9990000001', '272035');")
        Dim combo As String = Nothing, index = 0, row As String = Nothing
        Dim ui = RunFromMenu(Sub(d) d.OnForm(Of G040_City)(
            Sub(f)
                combo = String.Join(",", f.cmbSyokisaiCityNo.Items.Cast(Of DataRowView).Select(Function(v) v("TEXT_M") & "=" & v("VALUE_M")))
                index = f.cmbSyokisaiCityNo.SelectedIndex
                row = GridCities(f) & ":" & String.Join("/", {"SYOKISAI_CITY_NAME", "SEIREI_CITY_NO", "SEIREI_CITY_NAME"}.Select(Function(c) f.dgvCityList.Rows(0).Cells(c).FormattedValue))
                f.btnClose.PerformClick()
            End Sub))
        ' The combo lists the whole city master with the code as both text and value, nothing is
        ' preselected, and the grid holds only this office's 271021 with its name and its
        ' ordinance city 271007 大阪市.
        Assert.Equal("271007=271007,271021=271021,271039=271039,272035=272035,273011=273011", combo)
        Assert.Equal(-1, index)
        Assert.Equal("271021:大阪市都島区/271007/大阪市", row)
        Assert.Empty(ui.Messages)
    End Sub

    <Fact>
    Public Sub 市町村を選ぶと名称と政令市の番号と名称が出る()
        NewLoggedInAppDir()
        Dim shown As New List(Of String)
        RunFromMenu(Sub(ui) ui.OnForm(Of G040_City)(
            Sub(f)
                For Each city In {"271021", "272035"}
                    f.cmbSyokisaiCityNo.SelectedValue = city
                    shown.Add(f.lblSyokisaiCityName.Text & "/" & f.lblSeireiCityNo.Text & "/" & f.lblSeireiCityName.Text)
                Next
                f.btnClose.PerformClick()
            End Sub))
        ' 272035 has no ordinance city, so both ordinance labels come out empty.
        Assert.Equal({"大阪市都島区/271007/大阪市", "豊中市//"}, shown)
    End Sub

    <Fact>
    Public Sub 登録は未選択と登録済みを拒み確認の後に登録して一覧に出す()
        NewLoggedInAppDir()
        Query("INSERT INTO TBD002_OFFICE_CITY VALUES ('" & OfficeNo & "', '271021');")
        Dim grid As String = Nothing, after As String = Nothing
        Dim ui = RunFromMenu(Sub(d)
                                 d.OnForm(Of G040_City)(Sub(f) f.btnRegist.PerformClick())
                                 d.OnForm(Of G040_City)(Sub(f) f.cmbSyokisaiCityNo.SelectedValue = "271021")
                                 d.OnForm(Of G040_City)(Sub(f) f.btnRegist.PerformClick())
                                 ' 確認で取り消すと登録しない
                                 d.OnForm(Of G040_City)(Sub(f) f.cmbSyokisaiCityNo.SelectedValue = "272035")
                                 d.OnForm(Of G040_City)(Sub(f) f.btnRegist.PerformClick())
                                 d.OnForm(Of G040_City)(Sub(f) after = Query("SELECT COUNT(*) FROM TBD002_OFFICE_CITY;"))
                                 d.OnForm(Of G040_City)(Sub(f) f.btnRegist.PerformClick())
                                 d.OnForm(Of G040_City)(Sub(f)
                                                            grid = GridCities(f) & ":" & f.cmbSyokisaiCityNo.SelectedIndex & f.lblSyokisaiCityName.Text
                                                            f.btnClose.PerformClick()
                                                        End Sub)
                             End Sub, DialogResult.Cancel, DialogResult.OK)
        ' E002 is for registering with nothing chosen and E006 for the already registered 271021.
        ' The first Q001 is answered Cancel, which leaves one row, and the second is answered OK,
        ' which gives I001.
        Assert.Equal({"E002", "E006", "Q001", "Q001", "I001"}, ui.Messages)
        Assert.Equal("1", after)
        ' After registering, the combo is reset to no selection and the name label is cleared, so
        ' nothing follows the -1.
        Assert.Equal("271021,272035:-1", grid)
        Assert.Equal("2760000001|271021" & vbLf & "2760000001|272035", Query("SELECT * FROM TBD002_OFFICE_CITY ORDER BY 2;"))
    End Sub

    <Fact>
    Public Sub 削除は未選択と受給者のいる市町村を拒み確認の後にチェックした市町村を消す()
        NewLoggedInAppDir()
        Query("INSERT INTO TBD002_OFFICE_CITY VALUES ('" & OfficeNo & "', '271021'), ('" & OfficeNo & "', '272035'), ('" & OfficeNo & "', '273011'), ('9990000001', '272035');" &
              "INSERT INTO TBD003_JKSY_KIHON (OFFICE_NO, SYOKISAI_CITY_NO, JKSY_NO) VALUES ('" & OfficeNo & "', '271021', '0000000001'), ('9990000001', '272035', '0000000002');")
        Dim grid As String = Nothing
        Dim ui = RunFromMenu(Sub(d)
                                 d.OnForm(Of G040_City)(Sub(f) f.btnDelete.PerformClick())
                                 d.OnForm(Of G040_City)(Sub(f) Tick(f, "271021", "272035"))
                                 d.OnForm(Of G040_City)(Sub(f) f.btnDelete.PerformClick())
                                 ' 他の事業所の受給者は妨げにならない
                                 d.OnForm(Of G040_City)(Sub(f) Tick(f, "272035", "273011"))
                                 d.OnForm(Of G040_City)(Sub(f) f.btnDelete.PerformClick())
                                 d.OnForm(Of G040_City)(Sub(f)
                                                            grid = GridCities(f)
                                                            f.btnClose.PerformClick()
                                                        End Sub)
                             End Sub)
        ' E002 comes from deleting with nothing ticked. Ticking 271021, which has a recipient of
        ' this office, gives E014 and deletes neither ticked city. The last attempt confirms and
        ' removes 272035 and 273011.
        Assert.Equal({"E002", "E014", "Q001", "I001"}, ui.Messages)
        Assert.Equal("271021", grid)
        ' The other office's 272035 row survives, because deletion only touches this office's
        ' rows.
        Assert.Equal("2760000001|271021" & vbLf & "9990000001|272035", Query("SELECT * FROM TBD002_OFFICE_CITY ORDER BY 1, 2;"))
    End Sub

    <Fact>
    Public Sub 閉じるとメニューに戻る()
        NewLoggedInAppDir()
        Dim menuBack = False, screen As G040_City = Nothing
        Dim ui As New UiDriver
        ui.OnForm(Of G020_Menu)(Sub(m) m.btnG040.PerformClick())
        ui.OnForm(Of G040_City)(Sub(f)
                                    screen = f
                                    f.btnClose.PerformClick()
                                End Sub)
        ui.OnForm(Of G020_Menu)(Sub(m)
                                    ' Both must hold: the menu is shown again, and the closed city
                                    ' screen has been disposed rather than just hidden.
                                    menuBack = m.Visible AndAlso screen.IsDisposed
                                    m.Close()
                                End Sub)
        ui.Run(New G020_Menu)
        ui.Dispose()
        Assert.True(menuBack)
    End Sub
End Class
