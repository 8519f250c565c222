Imports System.IO
Imports ChiikiSeikyuCreateTool

' 起動、ログイン、事業所、メニュー、バックアップとリストア
Public Class StartTests

    <Fact>
    Public Sub 起動はファイルを確かめマスタを同期してログイン画面を出す()
        ' NewAppDir makes an empty temporary program folder and points gExePath at it, so each
        ' Main call below checks the files in that folder.
        Dim dir = NewAppDir()
        Using ui As New UiDriver
            ' 必要なファイルが無ければ E009 で終わる
            File.Delete(Path.Combine(dir, "Log", "Version.csv"))
            AccessDBManagement.Main()
            File.Move(Path.Combine(dir, "Data", "CSCTMST.accdb"), Path.Combine(dir, "mst"))
            AccessDBManagement.Main()
            File.Move(Path.Combine(dir, "Data", "CSCTDATA.accdb"), Path.Combine(dir, "data"))
            AccessDBManagement.Main()
            ' Every file is put back before the next start, so the following Main call can pass
            ' the file check.
            File.Move(Path.Combine(dir, "mst"), Path.Combine(dir, "Data", "CSCTMST.accdb"))
            File.Move(Path.Combine(dir, "data"), Path.Combine(dir, "Data", "CSCTDATA.accdb"))
            File.WriteAllText(Path.Combine(dir, "Log", "Version.csv"), "")
            Assert.Equal({"E009", "E009", "E009"}, ui.Messages)

            ' 同期後にログイン画面（事業所なし）
            ui.OnForm(Of G010_Login)(Sub(f)
                                         Assert.Equal(-1, f.cmbOfficeNo.SelectedIndex)
                                         f.Close()
                                     End Sub)
            ' This Main call has every file present, so it syncs the masters and then shows the
            ' login form handled by the step above.
            AccessDBManagement.Main()
            ui.Check()
        End Using
        ' Query reads the data file through sqlite3, which prints the count as text. Eight rows
        ' show that the sync filled TBM001_CODE.
        Assert.Equal("8", Query("SELECT COUNT(*) FROM TBM001_CODE;"))
        ' After the sync, Version.csv holds exactly one line: the version, a comma and a 14-digit
        ' stamp.
        Assert.Matches("^1\.0\.0,\d{14}\r?\n?$", File.ReadAllText(Path.Combine(dir, "Log", "Version.csv")))
        ' 同じバージョンなら再同期しない（行は増えない）
        Using ui As New UiDriver
            ' A second start with the same version must not sync again; the single-line check
            ' after this block is how the test shows it.
            ui.OnForm(Of G010_Login)(Sub(f) f.Close())
            AccessDBManagement.Main()
            ui.Check()
        End Using
        Assert.Single(File.ReadAllLines(Path.Combine(dir, "Log", "Version.csv")))
    End Sub

    <Fact>
    Public Sub データベースエンジンが無ければ案内のメッセージで終わる()
        NewAppDir()
        ' 代替エンジンの登録済みプロバイダーを外す（プログラムの型。System.Data の同名の型と区別する）
        Dim provider = GetType(G010_Login).Assembly.GetType("System.Data.OleDb.OleDbConnection").GetField("AceProvider", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        ' The field is static and outlives this test, so the old value is saved here and put back
        ' in Finally even when an assertion fails.
        Dim saved = provider.GetValue(Nothing)
        provider.SetValue(Nothing, "-")
        Try
            Using ui As New UiDriver
                AccessDBManagement.Main()
                ui.Check()
                ' Any code from E901 to E908 is accepted as the engine message.
                Assert.Matches("^E90[1-8]$", ui.LastMessage)
            End Using
        Finally
            provider.SetValue(Nothing, saved)
        End Try
    End Sub

    <Fact>
    Public Sub ログインは入力を検査しメニューに事業所を表示しログアウトで戻る()
        NewLoggedInAppDir()
        ' A second office is added so that the combo holds two entries. Clearing gOfficeNo starts
        ' the test logged out.
        Query("INSERT INTO TBD001_OFFICE VALUES ('2760000002', '', '二番目事業所', 'password2', '2', '2');")
        gOfficeNo = Nothing
        Using ui As New UiDriver
            ui.OnForm(Of G010_Login)(Sub(f)
                                         Assert.Equal(2, f.cmbOfficeNo.Items.Count)
                                         f.cmbOfficeNo.SelectedIndex = 1
                                         Assert.Equal("二番目事業所", f.lblOfficeName.Text)
                                         f.cmbOfficeNo.SelectedIndex = 0
                                         Assert.Equal("テスト事業所", f.lblOfficeName.Text)
                                         ' Clicking with the password box empty gives the first
                                         ' expected message, E003.
                                         f.btnLogin.PerformClick()
                                     End Sub)
            ' "abc12" gives E005.
            ui.OnForm(Of G010_Login)(Sub(f)
                f.txtPassword.Text = "abc12"
                f.btnLogin.PerformClick()
            End Sub)
            ' "password2" belongs to the second office while the first office is selected, so this
            ' gives E004.
            ui.OnForm(Of G010_Login)(Sub(f)
                f.txtPassword.Text = "password2"
                f.btnLogin.PerformClick()
            End Sub)
            ' With no office selected, the click gives E002.
            ui.OnForm(Of G010_Login)(Sub(f)
                f.cmbOfficeNo.SelectedIndex = -1
                f.btnLogin.PerformClick()
            End Sub)
            ui.OnForm(Of G010_Login)(Sub(f)
                                         f.cmbOfficeNo.SelectedIndex = 0
                                         ' The correct office and password open the menu, whose
                                         ' label joins number and name with a full-width colon.
                                         f.txtPassword.Text = Password
                                         f.btnLogin.PerformClick()
                                     End Sub)
            ui.OnForm(Of G020_Menu)(Sub(m)
                                        Assert.Equal(OfficeNo & "：テスト事業所", m.lblOfficeNo_Name.Text)
                                        Assert.Equal(OfficeNo, gOfficeNo)
                                        m.btnLogout.PerformClick()
                                    End Sub)
            ' Logout returns to the login form with gOfficeNo cleared and the password box
            ' emptied.
            ui.OnForm(Of G010_Login)(Sub(f)
                                         Assert.True(String.IsNullOrEmpty(gOfficeNo))
                                         Assert.Equal("", f.txtPassword.Text)
                                         f.Close()
                                     End Sub)
            ' Run shows the login form modally; the queued steps run in order while it is open.
            ui.Run(New G010_Login)
            Assert.Equal({"E003", "E005", "E004", "E002"}, ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub 新規事業所はすべての検査の後に登録されログイン画面に並ぶ()
        NewAppDir()
        ' SyncTables is called directly so the master data exists before G030 opens; no office row
        ' is inserted.
        AccessDBManagement.SyncTables()
        ' The helper fills number, kana name, kanji name and password, then clicks register. Each
        ' call produces exactly one expected message.
        Dim input = Sub(f As G030_Office, no As String, kana As String, kanji As String, pw As String)
                        f.txtOfficeNo.Text = no : f.txtOfficeNameKana.Text = kana
                        f.txtOfficeNameKanji.Text = kanji : f.txtPassword.Text = pw
                        f.btnRegist.PerformClick()
                    End Sub
        Using ui As New UiDriver
            ' Opened from the login form, G030 is in new mode: the number box is editable, the
            ' password defaults to "00000000" and cmbSrv01 shows "有".
            ui.OnForm(Of G010_Login)(Sub(f) f.btnRegist.PerformClick())
            ui.OnForm(Of G030_Office)(Sub(f)
                                          Assert.True(f.txtOfficeNo.Enabled)
                                          Assert.Equal("00000000", f.txtPassword.Text)
                                          Assert.Equal("有", f.cmbSrv01.Text)
                                          input(f, "", "", "事業所", "password1")
                                      End Sub)
            ' The checks are expected to give, in order: missing number E003, missing kanji name
            ' E003, missing password E003, nine digits E005, a number starting 275 E003,
            ' full-width kana E005, an ASCII letter in the kanji name E005, and a four-character
            ' password E005.
            ui.OnForm(Of G030_Office)(Sub(f) input(f, "2760000009", "", "", "password1"))
            ui.OnForm(Of G030_Office)(Sub(f) input(f, "2760000009", "", "事業所", ""))
            ui.OnForm(Of G030_Office)(Sub(f) input(f, "276000000", "", "事業所", "password1"))
            ui.OnForm(Of G030_Office)(Sub(f) input(f, "2750000009", "", "事業所", "password1"))
            ui.OnForm(Of G030_Office)(Sub(f) input(f, "2760000009", "カナ", "事業所", "password1"))
            ui.OnForm(Of G030_Office)(Sub(f) input(f, "2760000009", "ｶﾅ", "事業所A", "password1"))
            ui.OnForm(Of G030_Office)(Sub(f) input(f, "2760000009", "ｶﾅ", "事業所", "pass"))
            ' Valid input asks Q001, which the driver answers OK by default, and then reports
            ' I001. cmbSrv02 is set to "1" here to be checked in the stored row.
            ui.OnForm(Of G030_Office)(Sub(f)
                                          f.cmbSrv02.SelectedValue = "1"
                                          input(f, "2760000009", "ｶﾅ", "新しい事業所", "password9")
                                      End Sub)
            ' Registering the same number a second time gives E006.
            ui.OnForm(Of G030_Office)(Sub(f) input(f, "2760000009", "ｶﾅ", "同じ番号", "password9"))
            ui.OnForm(Of G030_Office)(Sub(f) f.btnClose.PerformClick())
            ' After closing G030, the login combo selects the new office and shows its name.
            ui.OnForm(Of G010_Login)(Sub(f)
                                         Assert.Equal("2760000009", f.cmbOfficeNo.SelectedValue)
                                         Assert.Equal("新しい事業所", f.lblOfficeName.Text)
                                         f.Close()
                                     End Sub)
            ui.Run(New G010_Login)
            Assert.Equal({"E003", "E003", "E003", "E005", "E003", "E005", "E005", "E005", "Q001", "I001", "E006"}, ui.Messages)
        End Using
        ' sqlite3 prints columns separated by "|". The row shows cmbSrv01 left at "2" and cmbSrv02
        ' at "1", and it is the only office.
        Assert.Equal("2760000009|ｶﾅ|新しい事業所|password9|2|1", Query("SELECT * FROM TBD001_OFFICE;"))
    End Sub

    <Fact>
    Public Sub メニューから事業所を編集し各画面を開いて戻る()
        NewLoggedInAppDir()
        Dim opened As New List(Of String)
        Using ui As New UiDriver
            ui.OnForm(Of G020_Menu)(Sub(m) m.btnG030.PerformClick())
            ui.OnForm(Of G030_Office)(Sub(f)
                                          ' From the menu, G030 opens in edit mode: the number is
                                          ' locked and the logged-in office's values are loaded.
                                          Assert.False(f.txtOfficeNo.Enabled)
                                          Assert.Equal(OfficeNo, f.txtOfficeNo.Text)
                                          Assert.Equal(Password, f.txtPassword.Text)
                                          f.txtOfficeNameKanji.Text = "変更後事業所"
                                          f.btnRegist.PerformClick()
                                      End Sub)
            ui.OnForm(Of G030_Office)(Sub(f) f.btnClose.PerformClick())
            ui.OnForm(Of G020_Menu)(Sub(m)
                                        Assert.Equal(OfficeNo & "：変更後事業所", m.lblOfficeNo_Name.Text)
                                        m.btnG040.PerformClick()
                                    End Sub)
            ' Each pair is a form the menu should open and the menu button to press after closing
            ' it. An empty name means logout, which ends the menu's Run.
            For Each pair In {(GetType(G040_City), "btnG050"), (GetType(G050_Jyukyusya), "btnG060"), (GetType(G060_TaniCnt), "btnG070"),
                              (GetType(G070_SrvTeikyoMenu), "btnG080"), (GetType(G080_SrvTeikyoOutput), "")}
                Dim formType = pair.Item1, nextButton = pair.Item2
                ' The Form step skips the menu while the menu's own click step is still running,
                ' so it lands on the form that click opened; IsType then checks that it is the
                ' expected form.
                ui.OnForm(Of Form)(Sub(f)
                                       Assert.IsType(formType, f)
                                       opened.Add(f.Name)
                                       f.Close()
                                   End Sub)
                ui.OnForm(Of G020_Menu)(Sub(m)
                                            ' Controls.Find with True searches nested containers,
                                            ' so buttons inside panels are found by name.
                                            If nextButton = "" Then m.btnLogout.PerformClick() Else CType(m.Controls.Find(nextButton, True)(0), Button).PerformClick()
                                        End Sub)
            Next
            ui.Run(New G020_Menu)
        End Using
        Assert.Equal({"G040_City", "G050_Jyukyusya", "G060_TaniCnt", "G070_SrvTeikyoMenu", "G080_SrvTeikyoOutput"}, opened)
        ' Logout leaves gOfficeNo as an empty string, not Nothing.
        Assert.Equal("", gOfficeNo)
        Assert.Equal("変更後事業所", Query("SELECT OFFICE_NAME_KANJI FROM TBD001_OFFICE;"))
    End Sub

    <Fact>
    Public Sub バックアップしたデータをリストアで戻す()
        Dim dir = NewLoggedInAppDir()
        Dim outDir = Path.Combine(dir, "out")
        Directory.CreateDirectory(outDir)
        Using ui As New UiDriver
            ' The backup checks give, in order: empty path E003, a 201-character path E005, a
            ' folder that does not exist E009, then a valid folder Q001 and I001.
            ui.OnForm(Of G910_Backup)(Sub(f) f.btnBackup.PerformClick())
            ui.OnForm(Of G910_Backup)(Sub(f)
                f.txtBackupDirPath.Text = New String("a"c, 201)
                f.btnBackup.PerformClick()
            End Sub)
            ui.OnForm(Of G910_Backup)(Sub(f)
                f.txtBackupDirPath.Text = Path.Combine(dir, "none")
                f.btnBackup.PerformClick()
            End Sub)
            ui.OnForm(Of G910_Backup)(Sub(f)
                f.txtBackupDirPath.Text = outDir
                f.btnBackup.PerformClick()
            End Sub)
            ui.OnForm(Of G910_Backup)(Sub(f) f.btnClose.PerformClick())
            ui.Run(New G910_Backup)
            Assert.Equal({"E003", "E005", "E009", "Q001", "I001"}, ui.Messages)
        End Using
        ' The backup creates exactly one subfolder, named with a 14-digit stamp and a fixed
        ' suffix, that holds the data file.
        Dim backup = Directory.GetDirectories(outDir).Single()
        Assert.Matches("\d{14}_バックアップデータ$", backup)
        Assert.True(File.Exists(Path.Combine(backup, "CSCTDATA.accdb")))

        ' バックアップ後の変更はリストアで消える
        Query("DELETE FROM TBD001_OFFICE; DROP TABLE TBM001_CODE;")
        Using ui As New UiDriver
            ' Restore is opened from the login form's menu item, so no login is needed.
            ui.OnForm(Of G010_Login)(Sub(f) f.リストアToolStripMenuItem.PerformClick())
            ui.OnForm(Of G920_Restore)(Sub(f) f.btnRestore.PerformClick())
            ui.OnForm(Of G920_Restore)(Sub(f)
                f.txtRestoreDirPath.Text = New String("a"c, 201)
                f.btnRestore.PerformClick()
            End Sub)
            ui.OnForm(Of G920_Restore)(Sub(f)
                f.txtRestoreDirPath.Text = Path.Combine(dir, "none")
                f.btnRestore.PerformClick()
            End Sub)
            ui.OnForm(Of G920_Restore)(Sub(f)
                ' outDir itself holds only the backup subfolder, not the data file, so it gives a
                ' second E009.
                f.txtRestoreDirPath.Text = outDir
                f.btnRestore.PerformClick()
            End Sub)
            ui.OnForm(Of G920_Restore)(Sub(f)
                ' The real backup folder passes the checks, and restore asks Q001 and then reports
                ' I001.
                f.txtRestoreDirPath.Text = backup
                f.btnRestore.PerformClick()
            End Sub)
            ui.OnForm(Of G920_Restore)(Sub(f) f.btnClose.PerformClick())
            ' After the restore, the login combo lists the office again, and the dropped code
            ' table is back with eight rows.
            ui.OnForm(Of G010_Login)(Sub(f)
                                         Assert.Equal(OfficeNo, f.cmbOfficeNo.SelectedValue)
                                         f.Close()
                                     End Sub)
            ui.Run(New G010_Login)
            Assert.Equal({"E003", "E005", "E009", "E009", "Q001", "I001"}, ui.Messages)
        End Using
        Assert.Equal("8", Query("SELECT COUNT(*) FROM TBM001_CODE;"))
    End Sub
End Class

