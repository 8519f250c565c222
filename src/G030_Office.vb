Option Compare Text

Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.DataBase
Imports ChiikiSeikyuCreateTool.Common.Message
Imports System.Reflection

''' <summary>
''' Lets the user register a new office record, or edit an existing one, in the local Access
''' database. On load, both service combo boxes are bound to a code list. If the owner is the login
''' form, the fields are cleared for a new entry; otherwise they are filled from the stored row for
''' gOfficeNo and the office number is locked. The register button validates the input, refuses a
''' duplicate number in new mode, and then replaces the row by a delete and an insert in one
''' transaction. A flag set by the button handlers and cleared on Application.Idle blocks repeated
''' clicks; the idle handler is attached at load and removed when the form closes.
''' </summary>
Public Class G030_Office

    'ボタンの二重起動を阻止するためのフラグ
    Private gBtnProcessing As Boolean

    ''' <summary>
    ''' Holds "G010" when the form was opened from the login form (new registration) and "G020"
    ''' otherwise; btnRegist_Click reads it to decide on the duplicate check and on the reset after
    ''' saving.
    ''' </summary>
    Private gPrevFormID As String

    ''' <summary>
    ''' 画面ロード時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub G030_Office_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Idle fires only after the message queue is empty, so clicks queued while a handler is
        ' still running find gBtnProcessing set and return.
        AddHandler Application.Idle, AddressOf Application_Idle

        Dim lAccdb As AccessAccdb = Nothing

        Try
            lAccdb = New AccessAccdb(gExePath + "\Data\CSCTDATA.accdb")
            lAccdb.Connect()

            ' Each combo gets its own DataTable from the same query, so the two bindings do not
            ' share a current position and choosing in one does not change the other.
            Dim lCodeListCd01 As DataTable = lAccdb.GetDataSetForResource(gAsmName + ".Common", "SEL_CodeList01", "CD01").Tables(0)
            cmbSrv01.DataSource = lCodeListCd01
            cmbSrv01.DisplayMember = "TEXT_M"
            cmbSrv01.ValueMember = "VALUE_M"

            Dim lCodeListCd02 As DataTable = lAccdb.GetDataSetForResource(gAsmName + ".Common", "SEL_CodeList01", "CD01").Tables(0)
            cmbSrv02.DataSource = lCodeListCd02
            cmbSrv02.DisplayMember = "TEXT_M"
            cmbSrv02.ValueMember = "VALUE_M"

            If TypeOf (Me.Owner) Is G010_Login Then

                gPrevFormID = "G010"

                ' Init sets SelectedIndex to 0, so it must run after both combos are bound.
                Init()

                txtOfficeNo.Enabled = True
                txtOfficeNo.BackColor = Color.White
                lblBorder_OfficeNo.BackColor = Color.White

                ' 事業所番号の登録画面から来た場合は暫定でパスワードをセット
                txtPassword.Text = "00000000"

            Else

                gPrevFormID = "G020"

                ' 事業所情報取得し画面表示
                Dim lDt As DataTable = lAccdb.GetDataSetForResource(gAsmName + ".Office", "SEL_OfficeInfo", gOfficeNo).Tables(0)

                ' Rows(0) assumes a row exists for gOfficeNo; an empty result throws here and ends
                ' in the catch with E900.
                txtOfficeNo.Text = gOfficeNo
                txtOfficeNameKana.Text = lDt.Rows(0)("OFFICE_NAME_KANA").ToString
                txtOfficeNameKanji.Text = lDt.Rows(0)("OFFICE_NAME_KANJI").ToString
                txtPassword.Text = lDt.Rows(0)("PASSWORD").ToString
                ' The stored codes are matched as strings against the VALUE_M column of the bound
                ' tables.
                cmbSrv01.SelectedValue = lDt.Rows(0)("SERVICE01").ToString
                cmbSrv02.SelectedValue = lDt.Rows(0)("SERVICE02").ToString

                txtOfficeNo.Enabled = False
                txtOfficeNo.BackColor = SystemColors.ControlLight
                lblBorder_OfficeNo.BackColor = SystemColors.ControlLight

                txtPassword.PasswordChar = "*"c

            End If

            ' Moves focus to the title label so that no input box starts with focus, and
            ' txtPassword_Enter does not unmask the password at load.
            lblTitle.Select()

        Catch ex As Exception

            Dim iLogTextFile As New LogTextFile("_CSCT")
            iLogTextFile.WriteLine(vbCrLf & "エラー発生日時：" + DateAndTime.Now.ToString + vbCrLf +
                             "エラー発生関数：" + MethodBase.GetCurrentMethod().Name + vbCrLf +
                             "エラー内容：" + ex.ToString + vbCrLf)
            iLogTextFile.Close()
            iLogTextFile = Nothing

            ' 予期せぬエラー
            ShowMessage("E900", Nothing)

        Finally
            If (Not IsNothing(lAccdb)) Then
                If lAccdb.IsConnect() Then lAccdb.DisConnect()
                lAccdb = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 登録ボタン押下時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRegist_Click(sender As Object, e As EventArgs) Handles btnRegist.Click

        Dim lAccdb As AccessAccdb = Nothing
        ' True only between TransStart and Commit, so the catch rolls back only a transaction that
        ' is still open.
        Dim lIsTrans As Boolean

        Try

            ' ボタンの二重起動を阻止
            If Not gBtnProcessing Then
                ' Early returns below leave the flag set until the next Idle event, which clears
                ' it.
                gBtnProcessing = True
            Else
                Return
            End If

            ' 入力チェック
            If String.IsNullOrWhiteSpace(txtOfficeNo.Text) Then
                ShowMessage("E003", "事業所番号")
                Return
            End If
            If String.IsNullOrWhiteSpace(txtOfficeNameKanji.Text) Then
                ShowMessage("E003", "事業所名称（漢字）")
                Return
            End If

            If String.IsNullOrWhiteSpace(txtPassword.Text) Then
                ShowMessage("E003", "パスワード")
                Return
            End If

            If Not IsLength(txtOfficeNo.Text, 10) OrElse
               Not IsHalfAlphaNumber(txtOfficeNo.Text) Then
                ShowMessage("E005", "事業所番号", "半角英数字10桁")
                Return
            End If

            ' Substring(2, 1) is the third character and is safe only because the 10-character
            ' check above has already passed; for example, "1363000001" is accepted because its
            ' third character is "6".
            If Not txtOfficeNo.Text.Substring(2, 1).Equals("6") Then
                ShowMessage("E003", "事業所番号の3桁目は6")
                Return
            End If

            ' The kana name is optional; an empty value skips the half-width kana check.
            If Not String.IsNullOrWhiteSpace(txtOfficeNameKana.Text) AndAlso
               Not IsHalfKana(txtOfficeNameKana.Text) Then
                ShowMessage("E005", "事業所名称（カナ）", "半角カナ")
                Return
            End If
            If Not IsZenkaku(txtOfficeNameKanji.Text) Then
                ShowMessage("E005", "事業所名称（漢字）", "全角")
                Return
            End If

            ' Accepts 8 to 128 half-width alphanumerics; "abc12345" (8 characters) passes, while
            ' "abc1234" (7 characters) fails.
            If txtPassword.Text.Length < 8 OrElse
               txtPassword.Text.Length > 128 OrElse
               Not IsHalfAlphaNumber(txtPassword.Text) Then
                ShowMessage("E005", "パスワード", "半角英数字8桁以上")
                Return
            End If

            lAccdb = New AccessAccdb(gExePath + "\Data\CSCTDATA.accdb")
            lAccdb.Connect()

            ' 新規登録時は登録しようとしている事業所番号が存在すればエラー
            If gPrevFormID = "G010" Then

                ' Only new mode checks for a duplicate; in edit mode the office number box is
                ' locked, so the number is the one that was loaded.
                Dim lDt As DataTable = lAccdb.GetDataSetForResource(gAsmName + ".Office", "SEL_OfficeInfo", txtOfficeNo.Text).Tables(0)
                If lDt.Rows.Count > 0 Then
                    ShowMessage("E006", "入力されている事業所番号")
                    Return
                End If

            End If

            ' Cancelling returns before any write; the Finally block still disconnects.
            If ShowMessage("Q001", "事業所情報を登録") = DialogResult.Cancel Then Return

            lAccdb.TransStart()
            lIsTrans = True

            ' The delete followed by the insert works as an upsert: in edit mode it replaces the
            ' row, and in new mode it normally removes nothing. Because both run in one
            ' transaction, a failed insert also rolls back the delete.
            lAccdb.ExecuteSqlForResource(gAsmName + ".Office", "DEL_OfficeInfo", txtOfficeNo.Text)
            ' SelectedValue.ToString throws if a combo has no selection, which goes to the catch
            ' and the rollback.
            lAccdb.ExecuteSqlForResource(gAsmName + ".Office", "INS_OfficeInfo", txtOfficeNo.Text, txtOfficeNameKana.Text, txtOfficeNameKanji.Text, txtPassword.Text, cmbSrv01.SelectedValue.ToString, cmbSrv02.SelectedValue.ToString)

            lAccdb.Commit()
            lIsTrans = False

            ShowMessage("I001", "事業所情報の登録")

            ' 事業所番号情報登録画面から事業所情報登録画面へ来た時の処理
            If gPrevFormID = "G010" Then

                ' In new mode the form stays open for another entry, reset with the provisional
                ' password shown unmasked; in edit mode the entered values simply remain on
                ' screen.
                Init()
                txtPassword.Text = "00000000"
                txtPassword.PasswordChar = ControlChars.NullChar
                Return

            End If

        Catch ex As Exception

            If lIsTrans Then lAccdb.Rollback()

            Dim iLogTextFile As New LogTextFile("_CSCT")
            iLogTextFile.WriteLine(vbCrLf & "エラー発生日時：" + DateAndTime.Now.ToString + vbCrLf +
                             "エラー発生関数：" + MethodBase.GetCurrentMethod().Name + vbCrLf +
                             "エラー内容：" + ex.ToString + vbCrLf)
            iLogTextFile.Close()
            iLogTextFile = Nothing

            ' 予期せぬエラー
            ShowMessage("E900", Nothing)

        Finally
            If (Not IsNothing(lAccdb)) Then
                If lAccdb.IsConnect() Then lAccdb.DisConnect()
                lAccdb = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 閉じるボタン押下時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Try

            ' ボタンの二重起動を阻止
            If Not gBtnProcessing Then
                ' The flag is not cleared here because the form closes and FormClosed detaches the
                ' idle handler.
                gBtnProcessing = True
            Else
                Return
            End If

            Me.Close()


        Catch ex As Exception

            Dim iLogTextFile As New LogTextFile("_CSCT")
            iLogTextFile.WriteLine(vbCrLf & "エラー発生日時：" + DateAndTime.Now.ToString + vbCrLf +
                             "エラー発生関数：" + MethodBase.GetCurrentMethod().Name + vbCrLf +
                             "エラー内容：" + ex.ToString + vbCrLf)
            iLogTextFile.Close()
            iLogTextFile = Nothing

            ' 予期せぬエラー
            ShowMessage("E900", Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Shows the password in plain text while the box has focus; Leave masks it again.
    ''' </summary>
    Private Sub txtPassword_Enter(sender As Object, e As EventArgs) Handles txtPassword.Enter
        txtPassword.PasswordChar = ControlChars.NullChar
    End Sub

    Private Sub txtPassword_Leave(sender As Object, e As EventArgs) Handles txtPassword.Leave
        txtPassword.PasswordChar = "*"c
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to 0 needs at least one row in each code list; any exception is
    ''' rethrown to the caller's catch, which logs it.
    ''' </summary>
    Private Sub Init()

        Try
            txtOfficeNo.Text = String.Empty
            txtOfficeNameKana.Text = String.Empty
            txtOfficeNameKanji.Text = String.Empty
            txtPassword.Text = String.Empty
            cmbSrv01.SelectedIndex = 0
            cmbSrv02.SelectedIndex = 0

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub Application_Idle(sender As Object, e As EventArgs)
        gBtnProcessing = False
    End Sub

    Private Sub G030_Office_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Application.Idle is a static event, so the handler must be removed here or it keeps the
        ' closed form referenced and continues to run.
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub
End Class
