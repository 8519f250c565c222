<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class G910_Backup
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnBackup = New System.Windows.Forms.Button()
        Me.btnRefBackupDirPath = New System.Windows.Forms.Button()
        Me.txtBackupDirPath = New System.Windows.Forms.TextBox()
        Me.lblBorder01 = New System.Windows.Forms.Label()
        Me.lblRequired01 = New System.Windows.Forms.Label()
        Me.lblImportFile = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(740, 48)
        Me.lblTitle.TabIndex = 106
        Me.lblTitle.Text = "バックアップ"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBackup
        '
        Me.btnBackup.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBackup.Location = New System.Drawing.Point(307, 190)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnBackup.Size = New System.Drawing.Size(150, 44)
        Me.btnBackup.TabIndex = 128
        Me.btnBackup.Text = "バックアップ"
        Me.btnBackup.UseVisualStyleBackColor = True
        '
        'btnRefBackupDirPath
        '
        Me.btnRefBackupDirPath.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRefBackupDirPath.Location = New System.Drawing.Point(658, 111)
        Me.btnRefBackupDirPath.Name = "btnRefBackupDirPath"
        Me.btnRefBackupDirPath.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRefBackupDirPath.Size = New System.Drawing.Size(60, 28)
        Me.btnRefBackupDirPath.TabIndex = 109
        Me.btnRefBackupDirPath.Text = "参照"
        Me.btnRefBackupDirPath.UseVisualStyleBackColor = True
        '
        'txtBackupDirPath
        '
        Me.txtBackupDirPath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBackupDirPath.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBackupDirPath.Location = New System.Drawing.Point(184, 115)
        Me.txtBackupDirPath.MaxLength = 255
        Me.txtBackupDirPath.Name = "txtBackupDirPath"
        Me.txtBackupDirPath.Size = New System.Drawing.Size(470, 20)
        Me.txtBackupDirPath.TabIndex = 107
        '
        'lblBorder01
        '
        Me.lblBorder01.BackColor = System.Drawing.Color.White
        Me.lblBorder01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder01.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder01.Location = New System.Drawing.Point(179, 110)
        Me.lblBorder01.Name = "lblBorder01"
        Me.lblBorder01.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder01.Size = New System.Drawing.Size(540, 30)
        Me.lblBorder01.TabIndex = 108
        Me.lblBorder01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRequired01
        '
        Me.lblRequired01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblRequired01.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.lblRequired01.Location = New System.Drawing.Point(144, 116)
        Me.lblRequired01.Name = "lblRequired01"
        Me.lblRequired01.Padding = New System.Windows.Forms.Padding(1)
        Me.lblRequired01.Size = New System.Drawing.Size(29, 18)
        Me.lblRequired01.TabIndex = 106
        Me.lblRequired01.Text = "必須"
        Me.lblRequired01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblImportFile
        '
        Me.lblImportFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblImportFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImportFile.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblImportFile.Location = New System.Drawing.Point(42, 110)
        Me.lblImportFile.Name = "lblImportFile"
        Me.lblImportFile.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblImportFile.Size = New System.Drawing.Size(138, 30)
        Me.lblImportFile.TabIndex = 105
        Me.lblImportFile.Text = "出力フォルダ"
        Me.lblImportFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(619, 190)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(100, 44)
        Me.btnClose.TabIndex = 129
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'G910_Backup
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(764, 261)
        Me.Controls.Add(Me.btnBackup)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnRefBackupDirPath)
        Me.Controls.Add(Me.txtBackupDirPath)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblBorder01)
        Me.Controls.Add(Me.lblRequired01)
        Me.Controls.Add(Me.lblImportFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "G910_Backup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ーバックアップ画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As Label
    Friend WithEvents btnRefBackupDirPath As Button
    Friend WithEvents txtBackupDirPath As TextBox
    Friend WithEvents lblBorder01 As Label
    Friend WithEvents lblRequired01 As Label
    Friend WithEvents lblImportFile As Label
    Friend WithEvents btnBackup As Button
    Friend WithEvents btnClose As Button
End Class
