<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G060_TaniCnt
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnRefFilePath = New System.Windows.Forms.Button()
        Me.txtImportFilePath = New System.Windows.Forms.TextBox()
        Me.lblBorder01 = New System.Windows.Forms.Label()
        Me.lblRequired01 = New System.Windows.Forms.Label()
        Me.lblImportFile = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnImport = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnRefFilePath
        '
        Me.btnRefFilePath.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRefFilePath.Location = New System.Drawing.Point(634, 104)
        Me.btnRefFilePath.Name = "btnRefFilePath"
        Me.btnRefFilePath.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRefFilePath.Size = New System.Drawing.Size(60, 28)
        Me.btnRefFilePath.TabIndex = 104
        Me.btnRefFilePath.Text = "参照"
        Me.btnRefFilePath.UseVisualStyleBackColor = True
        '
        'txtImportFilePath
        '
        Me.txtImportFilePath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImportFilePath.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImportFilePath.Location = New System.Drawing.Point(160, 108)
        Me.txtImportFilePath.MaxLength = 255
        Me.txtImportFilePath.Name = "txtImportFilePath"
        Me.txtImportFilePath.Size = New System.Drawing.Size(470, 20)
        Me.txtImportFilePath.TabIndex = 102
        '
        'lblBorder01
        '
        Me.lblBorder01.BackColor = System.Drawing.Color.White
        Me.lblBorder01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder01.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder01.Location = New System.Drawing.Point(155, 103)
        Me.lblBorder01.Name = "lblBorder01"
        Me.lblBorder01.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder01.Size = New System.Drawing.Size(540, 30)
        Me.lblBorder01.TabIndex = 103
        Me.lblBorder01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRequired01
        '
        Me.lblRequired01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblRequired01.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.lblRequired01.Location = New System.Drawing.Point(120, 109)
        Me.lblRequired01.Name = "lblRequired01"
        Me.lblRequired01.Padding = New System.Windows.Forms.Padding(1)
        Me.lblRequired01.Size = New System.Drawing.Size(29, 18)
        Me.lblRequired01.TabIndex = 101
        Me.lblRequired01.Text = "必須"
        Me.lblRequired01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblImportFile
        '
        Me.lblImportFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblImportFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImportFile.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblImportFile.Location = New System.Drawing.Point(18, 103)
        Me.lblImportFile.Name = "lblImportFile"
        Me.lblImportFile.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblImportFile.Size = New System.Drawing.Size(138, 30)
        Me.lblImportFile.TabIndex = 100
        Me.lblImportFile.Text = " 取込ファイル"
        Me.lblImportFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(690, 48)
        Me.lblTitle.TabIndex = 105
        Me.lblTitle.Text = "単位数表マスタ取込"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnImport
        '
        Me.btnImport.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnImport.Location = New System.Drawing.Point(307, 173)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnImport.Size = New System.Drawing.Size(100, 44)
        Me.btnImport.TabIndex = 127
        Me.btnImport.Text = "取込"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(594, 173)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(100, 44)
        Me.btnClose.TabIndex = 128
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'G060_TaniCnt
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(714, 231)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnRefFilePath)
        Me.Controls.Add(Me.txtImportFilePath)
        Me.Controls.Add(Me.lblBorder01)
        Me.Controls.Add(Me.lblRequired01)
        Me.Controls.Add(Me.lblImportFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "G060_TaniCnt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ー単位数表マスタ取込画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnRefFilePath As Button
    Friend WithEvents txtImportFilePath As TextBox
    Friend WithEvents lblBorder01 As Label
    Friend WithEvents lblRequired01 As Label
    Friend WithEvents lblImportFile As Label
    Friend WithEvents lblTitle As Label
    Friend WithEvents btnImport As Button
    Friend WithEvents btnClose As Button
End Class
