<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G070_SrvTeikyoMenu
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.btnSrvTeikyoInput01 = New System.Windows.Forms.Button()
    Me.btnSrvTeikyoInput02 = New System.Windows.Forms.Button()
    Me.lblTitle = New System.Windows.Forms.Label()
    Me.SuspendLayout
    '
    'btnSrvTeikyoInput01
    '
    Me.btnSrvTeikyoInput01.Font = New System.Drawing.Font("メイリオ", 9.75!)
    Me.btnSrvTeikyoInput01.Location = New System.Drawing.Point(162, 100)
    Me.btnSrvTeikyoInput01.Name = "btnSrvTeikyoInput01"
    Me.btnSrvTeikyoInput01.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
    Me.btnSrvTeikyoInput01.Size = New System.Drawing.Size(180, 44)
    Me.btnSrvTeikyoInput01.TabIndex = 8
    Me.btnSrvTeikyoInput01.Text = "移動支援"
    Me.btnSrvTeikyoInput01.UseVisualStyleBackColor = true
    '
    'btnSrvTeikyoInput02
    '
    Me.btnSrvTeikyoInput02.Font = New System.Drawing.Font("メイリオ", 9.75!)
    Me.btnSrvTeikyoInput02.Location = New System.Drawing.Point(162, 180)
    Me.btnSrvTeikyoInput02.Name = "btnSrvTeikyoInput02"
    Me.btnSrvTeikyoInput02.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
    Me.btnSrvTeikyoInput02.Size = New System.Drawing.Size(180, 44)
    Me.btnSrvTeikyoInput02.TabIndex = 9
    Me.btnSrvTeikyoInput02.Text = "日中一時支援"
    Me.btnSrvTeikyoInput02.UseVisualStyleBackColor = true
    '
    'lblTitle
    '
    Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(230,Byte),Integer), CType(CType(153,Byte),Integer))
    Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.lblTitle.Location = New System.Drawing.Point(12, 20)
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
    Me.lblTitle.Size = New System.Drawing.Size(480, 48)
    Me.lblTitle.TabIndex = 10
    Me.lblTitle.Text = "サービス情報選択"
    Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'G070_SrvTeikyoMenu
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.ClientSize = New System.Drawing.Size(504, 261)
    Me.Controls.Add(Me.lblTitle)
    Me.Controls.Add(Me.btnSrvTeikyoInput02)
    Me.Controls.Add(Me.btnSrvTeikyoInput01)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = false
    Me.Name = "G070_SrvTeikyoMenu"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "地域生活支援事業 実績記録票入力ツール  ーサービス情報選択画面"
    Me.ResumeLayout(false)

End Sub

    Friend WithEvents btnSrvTeikyoInput01 As Button
    Friend WithEvents btnSrvTeikyoInput02 As Button
    Friend WithEvents lblTitle As Label
End Class
