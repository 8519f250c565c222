' A partial Windows Forms form class whose constructor builds its controls through
' InitializeComponent, and whose Dispose override releases the component container before the base
' form. Its fields hold five grid column references (two combo box columns and three text box
' columns), a fifteen-entry header layout for the detail grid, buffers for copied rows and items,
' several mode flags and counters, and the list of outing-purpose choices.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class G071_SrvTeikyoInput01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls exist only after InitializeComponent returns, so any code added to the
    ''' constructor must come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call (disposing is True) and
            ' only if the container was ever assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form is still disposed even when releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these column objects.
    ''' </summary>
    Friend WithEvents SEIKYU_SRV As DataGridViewComboBoxColumn
    Friend WithEvents GO_OUT As DataGridViewTextBoxColumn
    Friend WithEvents OSAKA_GO_OUT_PURPOSE As DataGridViewComboBoxColumn
    Friend WithEvents OSAKA_GO_OUT_DISTINATION As DataGridViewTextBoxColumn
    Friend WithEvents SRVTEIKYO_NAME As DataGridViewTextBoxColumn

    Dim gBtnProcessing As Boolean
    ' コピー選択時の行
    Dim gCopyColNo As Integer

    '' ヘッダー結合用
    Dim gMeisaiHeaderCell() As PaintHeader.HeaderCell = {
            New PaintHeader.HeaderCell(0, 0, 2, 1, "No."),                            ' No.
            New PaintHeader.HeaderCell(0, 1, 2, 1, "日付"),                           ' 日付
            New PaintHeader.HeaderCell(0, 2, 2, 1, "曜日"),                           ' 曜日
            New PaintHeader.HeaderCell(0, 3, 1, 3, "サービス提供時間"),              ' サービス提供時間
            New PaintHeader.HeaderCell(1, 3, 1, 1, "開始時間"),                       ' 開始時間
            New PaintHeader.HeaderCell(1, 4, 1, 1, "終了時間"),                       ' 終了時間
            New PaintHeader.HeaderCell(1, 5, 1, 1, "翌日"),                           ' 翌日
            New PaintHeader.HeaderCell(0, 6, 2, 1, "実利用時間"),                    ' 実利用時間
            New PaintHeader.HeaderCell(0, 7, 2, 1, "算定外時間"),                    ' 算定外時間
            New PaintHeader.HeaderCell(0, 8, 2, 1, "算定時間"),                      ' 算定時間
            New PaintHeader.HeaderCell(0, 9, 2, 1, "請求サービス"),                  '請求サービス
            New PaintHeader.HeaderCell(0, 10, 2, 1, "外出目的や行き先など"),         '外出目的や行き先など
            New PaintHeader.HeaderCell(0, 11, 2, 1, "外出目的"),                         '外出目的
            New PaintHeader.HeaderCell(0, 12, 2, 1, "行き先など"),                       '行き先など
            New PaintHeader.HeaderCell(0, 13, 2, 1, "サービス" & vbCrLf & "提供者名")}  'サービス提供者名
    '----------------------------------------------------------------------------
    ' フォーム定義
    '----------------------------------------------------------------------------
    ' コントロール格納クラスの定義

    ' アイテムコピー時のデータ格納
    Dim RowCopyData(,) As Object
    ''' <summary>
    ''' Typed as Object so a single copied cell value of any type fits, while RowCopyData is a
    ''' two-dimensional array.
    ''' </summary>
    Dim ItemCopyData As Object

    Dim Syokaiflg As Boolean = False
    Dim Editflg As Boolean = False              'データの更新モードフラグ

    ''' <summary>
    ''' The counter starts at zero, so no errors are counted before a check runs.
    ''' </summary>
    Dim intSeikyuSrvChkErrCnt As Integer = 0    '**請求サービス項目の未選択チェック、重複チェック

    ' 実行フラグ
    Dim gblnHanteiNextDayFlg As Boolean = False  '**翌日判定の計算処理中

    Dim gCityNo As String = String.Empty

    ''' <summary>
    ''' Public and not read-only, so code outside the form can read this nine-item list or replace
    ''' it entirely.
    ''' </summary>
    Public gOsakaGoOutPurposeItems As String() = {"公共機関での各種手続", "緊急避難的な通院対応", "自己啓発・習い事など", "運動等による健康増進", "地域生活の関連行事", "趣味・買物・レジャー", "宿泊を伴う旅行", "冠婚葬祭・墓参など", "その他（上記以外）"}

End Class
