' Menu form that enables up to two service input buttons from the office's settings in an Access
' database, then opens the chosen input form as a modal dialog. Load reads SERVICE01 and SERVICE02
' for gOfficeNo: "1" disables the matching button and "2" enables it. Each click handler hides the
' menu, shows its dialog, and closes the menu when the dialog returns. gBtnProcessing is set by a
' click and cleared by the Application.Idle handler, which is added at Load and removed at
' FormClosed. Every error is logged to the _CSCT log and shown as message E900.
Option Compare Text
Option Strict Off

Imports ChiikiSeikyuCreateTool.Common.DataBase
Imports ChiikiSeikyuCreateTool.Common.File
Imports ChiikiSeikyuCreateTool.Common.Log
Imports ChiikiSeikyuCreateTool.Common.Message

''' <summary>
''' サービス情報選択画面　クラス
''' </summary>
Public Class G070_SrvTeikyoMenu

#Region "変数"

    '二重起動防止用
    Private gBtnProcessing As Boolean

#End Region

#Region "フォームロード"
    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    Private Sub G070_SrvTeikyoMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '二重起動防止用
        AddHandler Application.Idle, AddressOf Application_Idle

        Try
            ' The database file sits in the Data folder under the executable path.
            Dim accdbEXE As AccessAccdb = New AccessAccdb(gExePath & "\Data\CSCTDATA.accdb")
            accdbEXE.Connect()

            Dim tblCount As DataTable
            ' Runs the SEL_OfficeInfo query stored in the Office resource, with the office number
            ' as its parameter. If no row matches, Rows(0) throws, and the Catch block logs the
            ' error and shows E900.
            tblCount = accdbEXE.GetDataSetForResource(gAsmName & ".Office", "SEL_OfficeInfo", New String() {gOfficeNo}).Tables(0)

            Dim SERVICE01 = tblCount.Rows(0)("SERVICE01").ToString
            Dim SERVICE02 = tblCount.Rows(0)("SERVICE02").ToString

            ' Any value other than "1" or "2" leaves the button in its designer state.
            Select Case SERVICE01
                Case "1"
                    btnSrvTeikyoInput01.Enabled = False
                Case "2"
                    btnSrvTeikyoInput01.Enabled = True
            End Select

            Select Case SERVICE02
                Case "1"
                    btnSrvTeikyoInput02.Enabled = False
                Case "2"
                    btnSrvTeikyoInput02.Enabled = True
            End Select

            ' Focus moves to the title label, so neither button starts out focused.
            lblTitle.Select()

        Catch ex As Exception
            Dim LogText As New LogTextFile("_CSCT")
            LogText.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name() & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            LogText.Close()
            LogText = Nothing
            Message.ShowMessage("E900")
        End Try

    End Sub
#End Region

#Region "サービス情報入力ボタンクリックイベント"
    ''' <summary>
    ''' サービス情報入力ボタンクリックイベント
    ''' </summary>
    Private Sub btnSrvTeikyoInput01_Click(sender As Object, e As EventArgs) Handles btnSrvTeikyoInput01.Click

        'フォーム定義
        Dim frmSrvTeikyoInput01 As G071_SrvTeikyoInput01 = Nothing

        Try
            ' The flag is cleared only by Application_Idle, so a click that arrives before the
            ' application next goes idle is ignored.
            If gBtnProcessing Then
                Exit Sub
            End If
            gBtnProcessing = True

            '自画面非表示
            Me.Hide()

            'フォームインスタンス作成
            frmSrvTeikyoInput01 = New G071_SrvTeikyoInput01

            'フォーム呼出
            frmSrvTeikyoInput01.ShowDialog(Me)

            ' The menu closes once the dialog returns, whatever its result.
            Close()

        Catch ex As Exception
            Dim LogText As New LogTextFile("_CSCT")
            LogText.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name() & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            LogText.Close()
            LogText = Nothing
            ' The menu may already be hidden, so it is shown again before the error message.
            Me.Show()
            Message.ShowMessage("E900")
        Finally
            'フォームインスタンス破棄
            If Not IsNothing(frmSrvTeikyoInput01) Then
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here.
                frmSrvTeikyoInput01.Dispose()
                frmSrvTeikyoInput01 = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same flow as the first button, but opens G072_SrvTeikyoInput02.
    ''' </summary>
    Private Sub btnSrvTeikyoInput02_Click(sender As Object, e As EventArgs) Handles btnSrvTeikyoInput02.Click

        'フォーム定義
        Dim frmSrvTeikyoInput02 As G072_SrvTeikyoInput02 = Nothing

        Try
            If gBtnProcessing Then
                Exit Sub
            End If
            gBtnProcessing = True

            '自画面非表示
            Me.Hide()

            'フォームインスタンス作成
            frmSrvTeikyoInput02 = New G072_SrvTeikyoInput02

            'フォーム呼出
            frmSrvTeikyoInput02.ShowDialog(Me)

            Close()

        Catch ex As Exception
            Dim LogText As New LogTextFile("_CSCT")
            LogText.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name() & vbCrLf & "エラー内容：" & ex.ToString & vbCrLf)
            LogText.Close()
            LogText = Nothing
            Me.Show()
            Message.ShowMessage("E900")
        Finally
            'フォームインスタンス破棄
            If Not IsNothing(frmSrvTeikyoInput02) Then
                frmSrvTeikyoInput02.Dispose()
                frmSrvTeikyoInput02 = Nothing
            End If
        End Try

    End Sub

#End Region

    '二重起動防止用イベント
    Private Sub Application_Idle(sender As Object, e As EventArgs)
        ' Allows the next button click once pending messages have been processed.
        gBtnProcessing = False
    End Sub

    '二重起動防止用イベント解除
    Private Sub G070_SrvTeikyoMenu_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Application.Idle is shared, so without this removal the closed form stays referenced and
        ' its handler keeps running.
        RemoveHandler Application.Idle, AddressOf Application_Idle
    End Sub

End Class
