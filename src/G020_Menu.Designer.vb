<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G020_Menu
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
        Me.lblOfficeNo_Name = New System.Windows.Forms.Label()
        Me.lblKihonKanri = New System.Windows.Forms.Label()
        Me.lblSeikyuKanri = New System.Windows.Forms.Label()
        Me.btnG080 = New System.Windows.Forms.Button()
        Me.btnG070 = New System.Windows.Forms.Button()
        Me.btnG060 = New System.Windows.Forms.Button()
        Me.btnG050 = New System.Windows.Forms.Button()
        Me.btnG040 = New System.Windows.Forms.Button()
        Me.btnG030 = New System.Windows.Forms.Button()
        Me.btnLogout = New System.Windows.Forms.Button()
        Me.lblDummyBorder = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(640, 48)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "メニュー"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOfficeNo_Name
        '
        Me.lblOfficeNo_Name.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeNo_Name.Location = New System.Drawing.Point(22, 90)
        Me.lblOfficeNo_Name.Name = "lblOfficeNo_Name"
        Me.lblOfficeNo_Name.Size = New System.Drawing.Size(620, 20)
        Me.lblOfficeNo_Name.TabIndex = 2
        Me.lblOfficeNo_Name.Text = "2769999999：１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.lblOfficeNo_Name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKihonKanri
        '
        Me.lblKihonKanri.AutoSize = True
        Me.lblKihonKanri.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKihonKanri.Location = New System.Drawing.Point(24, 130)
        Me.lblKihonKanri.Name = "lblKihonKanri"
        Me.lblKihonKanri.Size = New System.Drawing.Size(100, 23)
        Me.lblKihonKanri.TabIndex = 3
        Me.lblKihonKanri.Text = "基本情報管理"
        '
        'lblSeikyuKanri
        '
        Me.lblSeikyuKanri.AutoSize = True
        Me.lblSeikyuKanri.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyuKanri.Location = New System.Drawing.Point(24, 310)
        Me.lblSeikyuKanri.Name = "lblSeikyuKanri"
        Me.lblSeikyuKanri.Size = New System.Drawing.Size(100, 23)
        Me.lblSeikyuKanri.TabIndex = 8
        Me.lblSeikyuKanri.Text = "請求情報管理"
        '
        'btnG080
        '
        Me.btnG080.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnG080.Location = New System.Drawing.Point(365, 350)
        Me.btnG080.Name = "btnG080"
        Me.btnG080.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnG080.Size = New System.Drawing.Size(240, 44)
        Me.btnG080.TabIndex = 10
        Me.btnG080.Text = "サービス提供実績記録票検索・出力"
        Me.btnG080.UseVisualStyleBackColor = True
        '
        'btnG070
        '
        Me.btnG070.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnG070.Location = New System.Drawing.Point(60, 350)
        Me.btnG070.Name = "btnG070"
        Me.btnG070.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnG070.Size = New System.Drawing.Size(240, 44)
        Me.btnG070.TabIndex = 9
        Me.btnG070.Text = "サービス提供実績記録票入力"
        Me.btnG070.UseVisualStyleBackColor = True
        '
        'btnG060
        '
        Me.btnG060.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnG060.Location = New System.Drawing.Point(365, 240)
        Me.btnG060.Name = "btnG060"
        Me.btnG060.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnG060.Size = New System.Drawing.Size(240, 44)
        Me.btnG060.TabIndex = 7
        Me.btnG060.Text = "単位数表マスタ取込"
        Me.btnG060.UseVisualStyleBackColor = True
        '
        'btnG050
        '
        Me.btnG050.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnG050.Location = New System.Drawing.Point(60, 240)
        Me.btnG050.Name = "btnG050"
        Me.btnG050.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnG050.Size = New System.Drawing.Size(240, 44)
        Me.btnG050.TabIndex = 6
        Me.btnG050.Text = "受給者情報"
        Me.btnG050.UseVisualStyleBackColor = True
        '
        'btnG040
        '
        Me.btnG040.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnG040.Location = New System.Drawing.Point(365, 170)
        Me.btnG040.Name = "btnG040"
        Me.btnG040.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnG040.Size = New System.Drawing.Size(240, 44)
        Me.btnG040.TabIndex = 5
        Me.btnG040.Text = "市町村情報"
        Me.btnG040.UseVisualStyleBackColor = True
        '
        'btnG030
        '
        Me.btnG030.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnG030.Location = New System.Drawing.Point(60, 170)
        Me.btnG030.Name = "btnG030"
        Me.btnG030.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnG030.Size = New System.Drawing.Size(240, 44)
        Me.btnG030.TabIndex = 4
        Me.btnG030.Text = "事業所情報"
        Me.btnG030.UseVisualStyleBackColor = True
        '
        'btnLogout
        '
        Me.btnLogout.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLogout.Location = New System.Drawing.Point(465, 430)
        Me.btnLogout.Name = "btnLogout"
        Me.btnLogout.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnLogout.Size = New System.Drawing.Size(140, 44)
        Me.btnLogout.TabIndex = 11
        Me.btnLogout.Text = "ログアウト"
        Me.btnLogout.UseVisualStyleBackColor = True
        '
        'lblDummyBorder
        '
        Me.lblDummyBorder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDummyBorder.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDummyBorder.Location = New System.Drawing.Point(22, 93)
        Me.lblDummyBorder.Name = "lblDummyBorder"
        Me.lblDummyBorder.Size = New System.Drawing.Size(620, 18)
        Me.lblDummyBorder.TabIndex = 1
        Me.lblDummyBorder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'G020_Menu
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(664, 501)
        Me.Controls.Add(Me.btnLogout)
        Me.Controls.Add(Me.btnG030)
        Me.Controls.Add(Me.btnG040)
        Me.Controls.Add(Me.btnG050)
        Me.Controls.Add(Me.btnG060)
        Me.Controls.Add(Me.btnG070)
        Me.Controls.Add(Me.btnG080)
        Me.Controls.Add(Me.lblSeikyuKanri)
        Me.Controls.Add(Me.lblKihonKanri)
        Me.Controls.Add(Me.lblOfficeNo_Name)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblDummyBorder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "G020_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ーメニュー画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As Label
    Friend WithEvents lblOfficeNo_Name As Label
    Friend WithEvents lblKihonKanri As Label
    Friend WithEvents lblSeikyuKanri As Label
    Friend WithEvents btnG080 As Button
    Friend WithEvents btnG070 As Button
    Friend WithEvents btnG060 As Button
    Friend WithEvents btnG050 As Button
    Friend WithEvents btnG040 As Button
    Friend WithEvents btnG030 As Button
    Friend WithEvents btnLogout As Button
    Friend WithEvents lblDummyBorder As Label
End Class
