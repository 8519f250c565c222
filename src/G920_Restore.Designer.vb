<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G920_Restore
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnRestore = New System.Windows.Forms.Button()
        Me.btnRefRestoreDirPath = New System.Windows.Forms.Button()
        Me.txtRestoreDirPath = New System.Windows.Forms.TextBox()
        Me.lblBorder02 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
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
        Me.lblTitle.TabIndex = 107
        Me.lblTitle.Text = "リストア"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(45, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(657, 15)
        Me.Label4.TabIndex = 136
        Me.Label4.Text = "※リストアをすると、現在登録されている全てのデータが削除されます。削除されたデータは復元す" & _
    "ることができないため、注意してください。"
        '
        'btnRestore
        '
        Me.btnRestore.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRestore.Location = New System.Drawing.Point(307, 190)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRestore.Size = New System.Drawing.Size(150, 44)
        Me.btnRestore.TabIndex = 135
        Me.btnRestore.Text = "リストア"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'btnRefRestoreDirPath
        '
        Me.btnRefRestoreDirPath.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRefRestoreDirPath.Location = New System.Drawing.Point(658, 111)
        Me.btnRefRestoreDirPath.Name = "btnRefRestoreDirPath"
        Me.btnRefRestoreDirPath.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRefRestoreDirPath.Size = New System.Drawing.Size(60, 28)
        Me.btnRefRestoreDirPath.TabIndex = 134
        Me.btnRefRestoreDirPath.Text = "参照"
        Me.btnRefRestoreDirPath.UseVisualStyleBackColor = True
        '
        'txtRestoreDirPath
        '
        Me.txtRestoreDirPath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRestoreDirPath.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRestoreDirPath.Location = New System.Drawing.Point(184, 115)
        Me.txtRestoreDirPath.MaxLength = 255
        Me.txtRestoreDirPath.Name = "txtRestoreDirPath"
        Me.txtRestoreDirPath.Size = New System.Drawing.Size(470, 20)
        Me.txtRestoreDirPath.TabIndex = 132
        '
        'lblBorder02
        '
        Me.lblBorder02.BackColor = System.Drawing.Color.White
        Me.lblBorder02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder02.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder02.Location = New System.Drawing.Point(179, 110)
        Me.lblBorder02.Name = "lblBorder02"
        Me.lblBorder02.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder02.Size = New System.Drawing.Size(540, 30)
        Me.lblBorder02.TabIndex = 133
        Me.lblBorder02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(144, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(1)
        Me.Label2.Size = New System.Drawing.Size(29, 18)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "必須"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(138, 30)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "入力フォルダ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(619, 190)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(100, 44)
        Me.btnClose.TabIndex = 137
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'G920_Restore
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(764, 261)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnRefRestoreDirPath)
        Me.Controls.Add(Me.txtRestoreDirPath)
        Me.Controls.Add(Me.lblBorder02)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "G920_Restore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ーリストア画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents btnRestore As Button
    Friend WithEvents btnRefRestoreDirPath As Button
    Friend WithEvents txtRestoreDirPath As TextBox
    Friend WithEvents lblBorder02 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnClose As Button
End Class
