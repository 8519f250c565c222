Imports ChiikiSeikyuCreateTool

' 日中一時支援の実績記録票入力（G072）: G070 から開く新規入力と G080 から開く編集、島本町の加算列
Public Class G072SrvTeikyoInput02Tests
    Private Const JksyNo As String = "1234567890"
    Private ReadOnly ym As String = Now.AddMonths(-1).ToString("yyyyMM")

    ''' <summary>事業所の市町村登録・受給者・契約・単位数（4時間 029101、1.5時間 029102、加算 0292xx）</summary>
    Private Sub Seed(city As String, Optional jksy As String = JksyNo)
        Dim o = TestEnv.OfficeNo
        Dim sql = $"INSERT INTO TBD002_OFFICE_CITY VALUES ('{o}','{city}');
INSERT INTO TBD003_JKSY_KIHON VALUES ('{o}','{city}','{jksy}','ｼｹﾝ','試験太郎','20000101','1','','','','');
INSERT INTO TBD004_JKSY_RIYOFTN VALUES ('{o}','{city}','{jksy}','37200','20000101','99991231');
INSERT INTO TBD005_JKSY_KEIYAKU VALUES ('{o}','{city}','{jksy}','021001','20','20000101','99991231');"
        For Each t In {"029101|日中一時4時間|400", "029102|日中一時1.5時間|150", "029202|送迎|", "029203|長距離|", "029205|食事|",
                       "029206|重度|", "029207|入浴|", "029208|医療ケア|"}
            Dim p = t.Split("|"c)
            sql &= $"INSERT INTO TBD006_TANI_CNT VALUES ('{o}','2','{city}','02','日中一時支援','021001','日中一時','時間','{p(0)}','{p(1)}','100','{p(2)}',
'20000101','99991231','01','10','','','','021001 日中一時','{p(0)} {p(1)}');"
        Next
        TestEnv.Query(sql)
    End Sub

    ''' <summary>セルを編集する（利用者の入力と同じく BeginEdit → 値 → EndEdit で CellEndEdit が走る）</summary>
    Private Shared Sub Cell(f As G072_SrvTeikyoInput02, row As Integer, col As String, value As Object)
        Dim g = f.dgvMeisai
        IO.File.AppendAllText("/tmp/in02_trace.txt", vbLf & "cell " & row & col & "=" & CStr(value))
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(True)
        If TypeOf g.CurrentCell Is DataGridViewCheckBoxCell Then
            DirectCast(g.CurrentCell, DataGridViewCheckBoxCell).EditingCellFormattedValue = value
        ElseIf TypeOf g.EditingControl Is ComboBox Then
            DirectCast(g.EditingControl, ComboBox).SelectedIndex = CInt(value)
        Else
            g.EditingControl.Text = CStr(value)
        End If
        g.EndEdit()
    End Sub

    ''' <summary>受給者証番号を入力してフォーカスを移す（Validating が走る）</summary>
    Private Shared Sub EnterJksy(f As G072_SrvTeikyoInput02, no As String)
        IO.File.AppendAllText("/tmp/in02_trace.txt", vbLf & "jksy " & no)
        f.txtJksyNo.Focus()
        f.txtJksyNo.Text = no
        f.btnJksyRef.Focus()
    End Sub

    <Fact>
    Public Sub 探索()
        TestEnv.NewLoggedInAppDir()
        Seed("272035")
        Using ui As New UiDriver
            ui.OnForm(Of G070_SrvTeikyoMenu)(Sub(m) m.btnSrvTeikyoInput02.PerformClick())
            ui.OnForm(Of G072_SrvTeikyoInput02)(Sub(f)
                                                   IO.File.AppendAllText("/tmp/in02_trace.txt", vbLf & "office=" & f.lblSrvOfficeName.Text & " Y=" & f.txtSrvTeikyoYM_Y.Text & " M=" & f.txtSrvTeikyoYM_M.Text & " msgs=" & String.Join(",", ui.Messages))
                                                   EnterJksy(f, JksyNo)
                                               End Sub)
            ui.OnForm(Of G072_SrvTeikyoInput02)(Sub(f)
                                                   IO.File.AppendAllText("/tmp/in02_trace.txt", vbLf & "name=" & f.lblSrvJksyName.Text & " rows=" & f.dgvMeisai.Rows.Count & " msgs=" & String.Join(",", ui.Messages))
                                                   Cell(f, 0, "DAY", "3")
                                                   Cell(f, 0, "SRV_STA_TIME", "0900")
                                                   Cell(f, 0, "SRV_END_TIME", "1300")
                                                   Cell(f, 0, "SANTEI_TIME_NUM", "4")
                                                   Dim c = f.dgvMeisai.Rows(0).Cells("SEIKYU_SRV")
                                                   IO.File.AppendAllText("/tmp/in02_trace.txt", vbLf & "week=" & f.dgvMeisai.Rows(0).Cells("WEEK").Value & " jitsu=" & f.dgvMeisai.Rows(0).Cells("JITSURIYO_TIME").Value & " seikyu=" & c.Value & " fmt=" & c.FormattedValue & " rows=" & f.dgvMeisai.Rows.Count & " msgs=" & String.Join(",", ui.Messages))
                                                   Cell(f, 0, "SEIKYU_SRV", 0)
                                                   IO.File.AppendAllText("/tmp/in02_trace.txt", vbLf & "after pick seikyu=" & c.Value & " fmt=" & c.FormattedValue & " total=" & f.dgvTotal.Rows.Count & " msgs=" & String.Join(",", ui.Messages))
                                                   f.btnSrvRegist.PerformClick()
                                               End Sub)
            ui.OnForm(Of G072_SrvTeikyoInput02)(Sub(f)
                                                   IO.File.AppendAllText("/tmp/in02_trace.txt", vbLf & "db=" & TestEnv.Query("SELECT * FROM TBD007_SRVTEIKYO_JISSEKI") & " msgs=" & String.Join(",", ui.Messages))
                                                   f.btnSrvClose.PerformClick()
                                               End Sub)
            ui.Run(New G070_SrvTeikyoMenu)
        End Using
    End Sub
End Class
