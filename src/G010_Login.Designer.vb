<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G010_Login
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
        Me.btnRegist = New System.Windows.Forms.Button()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.cmbOfficeNo = New System.Windows.Forms.ComboBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblBorder_Underline = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.lblOfficeName = New System.Windows.Forms.Label()
        Me.lblBorder_OfficeNo = New System.Windows.Forms.Label()
        Me.lblOfficeNo = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblBorder_Password = New System.Windows.Forms.Label()
        Me.msKanriTool = New System.Windows.Forms.MenuStrip()
        Me.管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.メンテナンスToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.リストアToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.msKanriTool.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRegist
        '
        Me.btnRegist.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRegist.Location = New System.Drawing.Point(32, 211)
        Me.btnRegist.Name = "btnRegist"
        Me.btnRegist.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRegist.Size = New System.Drawing.Size(140, 44)
        Me.btnRegist.TabIndex = 4
        Me.btnRegist.Text = "新規事業所登録"
        Me.btnRegist.UseVisualStyleBackColor = True
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 25)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(660, 48)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "ログイン"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbOfficeNo
        '
        Me.cmbOfficeNo.BackColor = System.Drawing.Color.White
        Me.cmbOfficeNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOfficeNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbOfficeNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbOfficeNo.FormattingEnabled = True
        Me.cmbOfficeNo.IntegralHeight = False
        Me.cmbOfficeNo.Location = New System.Drawing.Point(128, 108)
        Me.cmbOfficeNo.MaxDropDownItems = 5
        Me.cmbOfficeNo.Name = "cmbOfficeNo"
        Me.cmbOfficeNo.Size = New System.Drawing.Size(114, 28)
        Me.cmbOfficeNo.TabIndex = 1
        '
        'txtPassword
        '
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPassword.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(133, 156)
        Me.txtPassword.MaxLength = 128
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(106, 20)
        Me.txtPassword.TabIndex = 2
        '
        'lblBorder_Underline
        '
        Me.lblBorder_Underline.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_Underline.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_Underline.Location = New System.Drawing.Point(269, 109)
        Me.lblBorder_Underline.Name = "lblBorder_Underline"
        Me.lblBorder_Underline.Size = New System.Drawing.Size(380, 28)
        Me.lblBorder_Underline.TabIndex = 8
        Me.lblBorder_Underline.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExit.Location = New System.Drawing.Point(512, 211)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnExit.Size = New System.Drawing.Size(140, 45)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "終了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnLogin
        '
        Me.btnLogin.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLogin.Location = New System.Drawing.Point(272, 211)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnLogin.Size = New System.Drawing.Size(140, 44)
        Me.btnLogin.TabIndex = 3
        Me.btnLogin.Text = "ログイン"
        Me.btnLogin.UseVisualStyleBackColor = True
        '
        'lblOfficeName
        '
        Me.lblOfficeName.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeName.Location = New System.Drawing.Point(269, 108)
        Me.lblOfficeName.Name = "lblOfficeName"
        Me.lblOfficeName.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOfficeName.Size = New System.Drawing.Size(380, 28)
        Me.lblOfficeName.TabIndex = 4
        Me.lblOfficeName.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５"
        Me.lblOfficeName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBorder_OfficeNo
        '
        Me.lblBorder_OfficeNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblBorder_OfficeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_OfficeNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_OfficeNo.Location = New System.Drawing.Point(127, 107)
        Me.lblBorder_OfficeNo.Name = "lblBorder_OfficeNo"
        Me.lblBorder_OfficeNo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder_OfficeNo.Size = New System.Drawing.Size(116, 30)
        Me.lblBorder_OfficeNo.TabIndex = 2
        Me.lblBorder_OfficeNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOfficeNo
        '
        Me.lblOfficeNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblOfficeNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeNo.Location = New System.Drawing.Point(24, 107)
        Me.lblOfficeNo.Name = "lblOfficeNo"
        Me.lblOfficeNo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOfficeNo.Size = New System.Drawing.Size(104, 30)
        Me.lblOfficeNo.TabIndex = 1
        Me.lblOfficeNo.Text = "　事業所番号"
        Me.lblOfficeNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPassword
        '
        Me.lblPassword.BackColor = System.Drawing.SystemColors.Control
        Me.lblPassword.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(24, 150)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblPassword.Size = New System.Drawing.Size(104, 30)
        Me.lblPassword.TabIndex = 5
        Me.lblPassword.Text = "　パスワード"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBorder_Password
        '
        Me.lblBorder_Password.BackColor = System.Drawing.Color.White
        Me.lblBorder_Password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_Password.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_Password.Location = New System.Drawing.Point(127, 150)
        Me.lblBorder_Password.Name = "lblBorder_Password"
        Me.lblBorder_Password.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder_Password.Size = New System.Drawing.Size(116, 30)
        Me.lblBorder_Password.TabIndex = 6
        Me.lblBorder_Password.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'msKanriTool
        '
        Me.msKanriTool.BackColor = System.Drawing.SystemColors.Control
        Me.msKanriTool.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.管理ToolStripMenuItem})
        Me.msKanriTool.Location = New System.Drawing.Point(0, 0)
        Me.msKanriTool.Name = "msKanriTool"
        Me.msKanriTool.Size = New System.Drawing.Size(684, 26)
        Me.msKanriTool.TabIndex = 9
        Me.msKanriTool.Text = "MenuStrip1"
        '
        '管理ToolStripMenuItem
        '
        Me.管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.メンテナンスToolStripMenuItem, Me.リストアToolStripMenuItem})
        Me.管理ToolStripMenuItem.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.管理ToolStripMenuItem.Name = "管理ToolStripMenuItem"
        Me.管理ToolStripMenuItem.Size = New System.Drawing.Size(80, 22)
        Me.管理ToolStripMenuItem.Text = "管理ツール"
        '
        'メンテナンスToolStripMenuItem
        '
        Me.メンテナンスToolStripMenuItem.Name = "メンテナンスToolStripMenuItem"
        Me.メンテナンスToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.メンテナンスToolStripMenuItem.Text = "バックアップ"
        '
        'リストアToolStripMenuItem
        '
        Me.リストアToolStripMenuItem.Name = "リストアToolStripMenuItem"
        Me.リストアToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.リストアToolStripMenuItem.Text = "リストア"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblVersion.Font = New System.Drawing.Font("メイリオ", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(470, 3)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblVersion.Size = New System.Drawing.Size(200, 20)
        Me.lblVersion.TabIndex = 10
        Me.lblVersion.Text = "バージョン：1.0.0"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'G010_Login
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(684, 271)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblOfficeName)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblBorder_Underline)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.cmbOfficeNo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnRegist)
        Me.Controls.Add(Me.lblBorder_OfficeNo)
        Me.Controls.Add(Me.lblOfficeNo)
        Me.Controls.Add(Me.lblBorder_Password)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.msKanriTool)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.msKanriTool
        Me.MaximizeBox = False
        Me.Name = "G010_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ーログイン画面"
        Me.msKanriTool.ResumeLayout(False)
        Me.msKanriTool.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnRegist As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents cmbOfficeNo As System.Windows.Forms.ComboBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblBorder_Underline As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnLogin As System.Windows.Forms.Button
    Friend WithEvents lblOfficeName As System.Windows.Forms.Label
    Friend WithEvents lblBorder_OfficeNo As System.Windows.Forms.Label
    Friend WithEvents lblOfficeNo As System.Windows.Forms.Label
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblBorder_Password As System.Windows.Forms.Label
    Friend WithEvents msKanriTool As System.Windows.Forms.MenuStrip
    Friend WithEvents 管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents メンテナンスToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents リストアToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblVersion As System.Windows.Forms.Label
End Class
