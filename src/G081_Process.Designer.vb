<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G081_Process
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
        Me.pbProgress = New System.Windows.Forms.ProgressBar()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.txtPrecess = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'pbProgress
        '
        Me.pbProgress.Location = New System.Drawing.Point(12, 114)
        Me.pbProgress.Name = "pbProgress"
        Me.pbProgress.Size = New System.Drawing.Size(370, 30)
        Me.pbProgress.TabIndex = 0
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.SystemColors.Control
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTitle.Location = New System.Drawing.Point(78, 26)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(230, 20)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.Text = "処理中・・・"
        Me.txtTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrecess
        '
        Me.txtPrecess.BackColor = System.Drawing.SystemColors.Control
        Me.txtPrecess.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPrecess.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPrecess.Location = New System.Drawing.Point(78, 68)
        Me.txtPrecess.Name = "txtPrecess"
        Me.txtPrecess.ReadOnly = True
        Me.txtPrecess.Size = New System.Drawing.Size(230, 20)
        Me.txtPrecess.TabIndex = 2
        Me.txtPrecess.Text = "1 / 1 件"
        Me.txtPrecess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'G081_Process
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(394, 171)
        Me.Controls.Add(Me.txtPrecess)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.pbProgress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "G081_Process"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール －情報出力画面"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pbProgress As ProgressBar
    Friend WithEvents txtTitle As TextBox
    Friend WithEvents txtPrecess As TextBox
End Class
