' A Windows Forms input form that holds the caller's city number, recipient number and service
' year-month as public string properties, each starting empty rather than Nothing. It defines two
' header layouts for a 16-column detail grid, covering column indices 0 to 15, along with copy
' buffers and edit flags. It also keeps a table of six name and code pairs for the addition
' columns. Disposal releases the designer's components before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class G072_SrvTeikyoInput02
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the components throws.
        Try
            ' components stays Nothing when the form has no designer components. A disposing value
            ' of False skips managed cleanup.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SRVTEIKYO_NAME As DataGridViewTextBoxColumn

    '市区町村No
    Public Property pSyokisaiCityNo As String = String.Empty
    '受給者番号
    Public Property pJksyNo As String = String.Empty
    '提供年月 
    Public Property pSrvTeikyoYM As String = String.Empty

    Dim gBtnProcessing As Boolean
    '現在貼り付け処理中の列Index
    Dim gCopyColNo As Integer

    'ヘッダー定義用
    Dim gMeisaiHeaderCell() As PaintHeader.HeaderCell = New PaintHeader.HeaderCell() _
    {
    New PaintHeader.HeaderCell(0, 0, 2, 1, "No."),
    New PaintHeader.HeaderCell(0, 1, 2, 1, "日付"),
    New PaintHeader.HeaderCell(0, 2, 2, 1, "曜日"),
    New PaintHeader.HeaderCell(0, 3, 1, 3, "サービス提供時間"),
    New PaintHeader.HeaderCell(1, 3, 1, 1, "開始時間"),
    New PaintHeader.HeaderCell(1, 4, 1, 1, "終了時間"),
    New PaintHeader.HeaderCell(1, 5, 1, 1, "翌日"),
    New PaintHeader.HeaderCell(0, 6, 2, 1, "実利用時間"),
    New PaintHeader.HeaderCell(0, 7, 2, 1, "算定時間"),
    New PaintHeader.HeaderCell(0, 8, 2, 1, "請求サービス"),
    New PaintHeader.HeaderCell(0, 9, 1, 6, "加算"),
    New PaintHeader.HeaderCell(1, 9, 1, 1, "送迎"),
    New PaintHeader.HeaderCell(1, 10, 1, 1, "長" & vbCrLf & "距離"),
    New PaintHeader.HeaderCell(1, 11, 1, 1, "食事" & vbCrLf & "提供"),
    New PaintHeader.HeaderCell(1, 12, 1, 1, "重度"),
    New PaintHeader.HeaderCell(1, 13, 1, 1, "入浴"),
    New PaintHeader.HeaderCell(1, 14, 1, 1, "医療" & vbCrLf & "ケア"),
    New PaintHeader.HeaderCell(0, 15, 2, 1, "サービス" & vbCrLf & "提供者名")
    }

    ''' <summary>
    ''' This array has the same cells as gMeisaiHeaderCell, but the third argument is 3 for
    ''' top-level cells and 2 for second-row cells, instead of 2 and 1. The other arguments are
    ''' unchanged.
    ''' </summary>
    Dim gMeisaiHeaderCell_Sytavel() As PaintHeader.HeaderCell = New PaintHeader.HeaderCell() _
    {
    New PaintHeader.HeaderCell(0, 0, 3, 1, "No."),
    New PaintHeader.HeaderCell(0, 1, 3, 1, "日付"),
    New PaintHeader.HeaderCell(0, 2, 3, 1, "曜日"),
    New PaintHeader.HeaderCell(0, 3, 1, 3, "サービス提供時間"),
    New PaintHeader.HeaderCell(1, 3, 2, 1, "開始時間"),
    New PaintHeader.HeaderCell(1, 4, 2, 1, "終了時間"),
    New PaintHeader.HeaderCell(1, 5, 2, 1, "翌日"),
    New PaintHeader.HeaderCell(0, 6, 3, 1, "実利用時間"),
    New PaintHeader.HeaderCell(0, 7, 3, 1, "算定時間"),
    New PaintHeader.HeaderCell(0, 8, 3, 1, "請求サービス"),
    New PaintHeader.HeaderCell(0, 9, 1, 6, "加算"),
    New PaintHeader.HeaderCell(1, 9, 2, 1, "送迎"),
    New PaintHeader.HeaderCell(1, 10, 2, 1, "長" & vbCrLf & "距離"),
    New PaintHeader.HeaderCell(1, 11, 2, 1, "食事" & vbCrLf & "提供"),
    New PaintHeader.HeaderCell(1, 12, 2, 1, "重度"),
    New PaintHeader.HeaderCell(1, 13, 2, 1, "入浴"),
    New PaintHeader.HeaderCell(1, 14, 2, 1, "医療" & vbCrLf & "ケア"),
    New PaintHeader.HeaderCell(0, 15, 3, 1, "サービス" & vbCrLf & "提供者名")
    }

    ''' <summary>
    ''' RowCopyData is a two-dimensional buffer of any cell values. ItemCopyData holds a single
    ''' value.
    ''' </summary>
    Dim RowCopyData As Object(,)
    Dim ItemCopyData As Object

    '起動確認処理
    Dim Syokaiflg As Boolean = False

    '入力変更チェック
    Dim Editflg As Boolean = False

    '請求単位数取得フラグ
    Dim intSeikyuSrvChkErrCnt As Integer = 0

    Dim gblnHanteiNextDayFlg As Boolean = False

    '処理対象市区町村番号
    Dim gCityNo As String = String.Empty

    ''' <summary>
    ''' The six rows follow the same order as the addition header columns 9 to 14, from 送迎 through
    ''' 医療ケア. Each row pairs a name with a code string.
    ''' </summary>
    Dim gSytavelKasanMst As String(,) = {
        {"SYTAVEL_SOGEI", "029202"},
    {"SYTAVEL_TYOKYORI", "029203"},
    {"SYTAVEL_SYOKUJI", "029205"},
    {"SYTAVEL_JYUDO", "029206"},
    {"SYTAVEL_NYUYOKU", "029207"},
    {"SYTAVEL_IRYOCARE", "029208"}
        }

    ''' <summary>
    ''' InitializeComponent must run first so the designer's controls exist before other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
