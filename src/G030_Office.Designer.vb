<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G030_Office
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
        Me.lblSrvInfo = New System.Windows.Forms.Label()
        Me.lblKihonInfo = New System.Windows.Forms.Label()
        Me.lblOfficeNo = New System.Windows.Forms.Label()
        Me.txtOfficeNo = New System.Windows.Forms.TextBox()
        Me.lblOfficeNameKana = New System.Windows.Forms.Label()
        Me.lblOfficeNameKanji = New System.Windows.Forms.Label()
        Me.lblOfficeName = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtOfficeNameKana = New System.Windows.Forms.TextBox()
        Me.txtOfficeNameKanji = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblSrv02 = New System.Windows.Forms.Label()
        Me.lblSrv01 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnRegist = New System.Windows.Forms.Button()
        Me.lblRequired01 = New System.Windows.Forms.Label()
        Me.lblRequired02 = New System.Windows.Forms.Label()
        Me.lblRequired03 = New System.Windows.Forms.Label()
        Me.cmbSrv01 = New System.Windows.Forms.ComboBox()
        Me.lblBorder_Srv01 = New System.Windows.Forms.Label()
        Me.cmbSrv02 = New System.Windows.Forms.ComboBox()
        Me.lblBorder_Srv02 = New System.Windows.Forms.Label()
        Me.lblBorder_OfficeNo = New System.Windows.Forms.Label()
        Me.lblBorder_OfficeNameKana = New System.Windows.Forms.Label()
        Me.lblBorder_OfficeNameKanji = New System.Windows.Forms.Label()
        Me.lblBorder_Password = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(710, 48)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "事業所情報管理"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSrvInfo
        '
        Me.lblSrvInfo.AutoSize = True
        Me.lblSrvInfo.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSrvInfo.Location = New System.Drawing.Point(24, 275)
        Me.lblSrvInfo.Name = "lblSrvInfo"
        Me.lblSrvInfo.Size = New System.Drawing.Size(100, 23)
        Me.lblSrvInfo.TabIndex = 9
        Me.lblSrvInfo.Text = "サービス情報"
        '
        'lblKihonInfo
        '
        Me.lblKihonInfo.AutoSize = True
        Me.lblKihonInfo.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKihonInfo.Location = New System.Drawing.Point(24, 90)
        Me.lblKihonInfo.Name = "lblKihonInfo"
        Me.lblKihonInfo.Size = New System.Drawing.Size(70, 23)
        Me.lblKihonInfo.TabIndex = 10
        Me.lblKihonInfo.Text = "基本情報"
        '
        'lblOfficeNo
        '
        Me.lblOfficeNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblOfficeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOfficeNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeNo.Location = New System.Drawing.Point(34, 120)
        Me.lblOfficeNo.Name = "lblOfficeNo"
        Me.lblOfficeNo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOfficeNo.Size = New System.Drawing.Size(128, 30)
        Me.lblOfficeNo.TabIndex = 11
        Me.lblOfficeNo.Text = " 事業所番号"
        Me.lblOfficeNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOfficeNo
        '
        Me.txtOfficeNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOfficeNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOfficeNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOfficeNo.Location = New System.Drawing.Point(166, 126)
        Me.txtOfficeNo.MaxLength = 10
        Me.txtOfficeNo.Name = "txtOfficeNo"
        Me.txtOfficeNo.Size = New System.Drawing.Size(110, 20)
        Me.txtOfficeNo.TabIndex = 1
        Me.txtOfficeNo.Text = "2769999999"
        Me.txtOfficeNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOfficeNameKana
        '
        Me.lblOfficeNameKana.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblOfficeNameKana.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOfficeNameKana.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeNameKana.Location = New System.Drawing.Point(82, 149)
        Me.lblOfficeNameKana.Name = "lblOfficeNameKana"
        Me.lblOfficeNameKana.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOfficeNameKana.Size = New System.Drawing.Size(80, 30)
        Me.lblOfficeNameKana.TabIndex = 15
        Me.lblOfficeNameKana.Text = " カナ"
        Me.lblOfficeNameKana.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOfficeNameKanji
        '
        Me.lblOfficeNameKanji.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblOfficeNameKanji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOfficeNameKanji.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeNameKanji.Location = New System.Drawing.Point(82, 178)
        Me.lblOfficeNameKanji.Name = "lblOfficeNameKanji"
        Me.lblOfficeNameKanji.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOfficeNameKanji.Size = New System.Drawing.Size(80, 30)
        Me.lblOfficeNameKanji.TabIndex = 17
        Me.lblOfficeNameKanji.Text = " 漢字"
        Me.lblOfficeNameKanji.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOfficeName
        '
        Me.lblOfficeName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblOfficeName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOfficeName.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeName.Location = New System.Drawing.Point(34, 149)
        Me.lblOfficeName.Name = "lblOfficeName"
        Me.lblOfficeName.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.lblOfficeName.Size = New System.Drawing.Size(49, 59)
        Me.lblOfficeName.TabIndex = 18
        Me.lblOfficeName.Text = "名称"
        Me.lblOfficeName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPassword
        '
        Me.lblPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPassword.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(34, 207)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblPassword.Size = New System.Drawing.Size(128, 30)
        Me.lblPassword.TabIndex = 20
        Me.lblPassword.Text = " パスワード"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOfficeNameKana
        '
        Me.txtOfficeNameKana.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOfficeNameKana.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOfficeNameKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtOfficeNameKana.Location = New System.Drawing.Point(167, 155)
        Me.txtOfficeNameKana.MaxLength = 25
        Me.txtOfficeNameKana.Name = "txtOfficeNameKana"
        Me.txtOfficeNameKana.Size = New System.Drawing.Size(530, 20)
        Me.txtOfficeNameKana.TabIndex = 2
        Me.txtOfficeNameKana.Text = "1234567890123456789012345"
        '
        'txtOfficeNameKanji
        '
        Me.txtOfficeNameKanji.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOfficeNameKanji.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOfficeNameKanji.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtOfficeNameKanji.Location = New System.Drawing.Point(167, 184)
        Me.txtOfficeNameKanji.MaxLength = 40
        Me.txtOfficeNameKanji.Name = "txtOfficeNameKanji"
        Me.txtOfficeNameKanji.Size = New System.Drawing.Size(530, 20)
        Me.txtOfficeNameKanji.TabIndex = 3
        Me.txtOfficeNameKanji.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'txtPassword
        '
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPassword.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPassword.Location = New System.Drawing.Point(167, 213)
        Me.txtPassword.MaxLength = 128
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(530, 20)
        Me.txtPassword.TabIndex = 4
        '
        'lblSrv02
        '
        Me.lblSrv02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblSrv02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSrv02.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSrv02.Location = New System.Drawing.Point(34, 334)
        Me.lblSrv02.Name = "lblSrv02"
        Me.lblSrv02.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSrv02.Size = New System.Drawing.Size(128, 30)
        Me.lblSrv02.TabIndex = 26
        Me.lblSrv02.Text = " 日中一時支援"
        Me.lblSrv02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSrv01
        '
        Me.lblSrv01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblSrv01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSrv01.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSrv01.Location = New System.Drawing.Point(34, 305)
        Me.lblSrv01.Name = "lblSrv01"
        Me.lblSrv01.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSrv01.Size = New System.Drawing.Size(128, 30)
        Me.lblSrv01.TabIndex = 27
        Me.lblSrv01.Text = " 移動支援"
        Me.lblSrv01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(600, 374)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(100, 44)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRegist
        '
        Me.btnRegist.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRegist.Location = New System.Drawing.Point(317, 374)
        Me.btnRegist.Name = "btnRegist"
        Me.btnRegist.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRegist.Size = New System.Drawing.Size(100, 44)
        Me.btnRegist.TabIndex = 7
        Me.btnRegist.Text = "登録"
        Me.btnRegist.UseVisualStyleBackColor = True
        '
        'lblRequired01
        '
        Me.lblRequired01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblRequired01.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.lblRequired01.Location = New System.Drawing.Point(127, 126)
        Me.lblRequired01.Name = "lblRequired01"
        Me.lblRequired01.Padding = New System.Windows.Forms.Padding(1)
        Me.lblRequired01.Size = New System.Drawing.Size(29, 18)
        Me.lblRequired01.TabIndex = 33
        Me.lblRequired01.Text = "必須"
        Me.lblRequired01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRequired02
        '
        Me.lblRequired02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblRequired02.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.lblRequired02.Location = New System.Drawing.Point(127, 184)
        Me.lblRequired02.Name = "lblRequired02"
        Me.lblRequired02.Padding = New System.Windows.Forms.Padding(1)
        Me.lblRequired02.Size = New System.Drawing.Size(29, 18)
        Me.lblRequired02.TabIndex = 34
        Me.lblRequired02.Text = "必須"
        Me.lblRequired02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRequired03
        '
        Me.lblRequired03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblRequired03.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.lblRequired03.Location = New System.Drawing.Point(127, 213)
        Me.lblRequired03.Name = "lblRequired03"
        Me.lblRequired03.Padding = New System.Windows.Forms.Padding(1)
        Me.lblRequired03.Size = New System.Drawing.Size(29, 18)
        Me.lblRequired03.TabIndex = 35
        Me.lblRequired03.Text = "必須"
        Me.lblRequired03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSrv01
        '
        Me.cmbSrv01.BackColor = System.Drawing.Color.White
        Me.cmbSrv01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSrv01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSrv01.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSrv01.FormattingEnabled = True
        Me.cmbSrv01.IntegralHeight = False
        Me.cmbSrv01.Location = New System.Drawing.Point(162, 306)
        Me.cmbSrv01.MaxDropDownItems = 10
        Me.cmbSrv01.Name = "cmbSrv01"
        Me.cmbSrv01.Size = New System.Drawing.Size(52, 28)
        Me.cmbSrv01.TabIndex = 5
        '
        'lblBorder_Srv01
        '
        Me.lblBorder_Srv01.BackColor = System.Drawing.Color.White
        Me.lblBorder_Srv01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_Srv01.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_Srv01.Location = New System.Drawing.Point(161, 305)
        Me.lblBorder_Srv01.Name = "lblBorder_Srv01"
        Me.lblBorder_Srv01.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder_Srv01.Size = New System.Drawing.Size(54, 30)
        Me.lblBorder_Srv01.TabIndex = 57
        Me.lblBorder_Srv01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSrv02
        '
        Me.cmbSrv02.BackColor = System.Drawing.Color.White
        Me.cmbSrv02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSrv02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSrv02.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSrv02.FormattingEnabled = True
        Me.cmbSrv02.IntegralHeight = False
        Me.cmbSrv02.Location = New System.Drawing.Point(162, 335)
        Me.cmbSrv02.MaxDropDownItems = 10
        Me.cmbSrv02.Name = "cmbSrv02"
        Me.cmbSrv02.Size = New System.Drawing.Size(52, 28)
        Me.cmbSrv02.TabIndex = 6
        '
        'lblBorder_Srv02
        '
        Me.lblBorder_Srv02.BackColor = System.Drawing.Color.White
        Me.lblBorder_Srv02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_Srv02.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_Srv02.Location = New System.Drawing.Point(161, 334)
        Me.lblBorder_Srv02.Name = "lblBorder_Srv02"
        Me.lblBorder_Srv02.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder_Srv02.Size = New System.Drawing.Size(54, 30)
        Me.lblBorder_Srv02.TabIndex = 59
        Me.lblBorder_Srv02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBorder_OfficeNo
        '
        Me.lblBorder_OfficeNo.BackColor = System.Drawing.Color.White
        Me.lblBorder_OfficeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_OfficeNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_OfficeNo.Location = New System.Drawing.Point(161, 120)
        Me.lblBorder_OfficeNo.Name = "lblBorder_OfficeNo"
        Me.lblBorder_OfficeNo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder_OfficeNo.Size = New System.Drawing.Size(120, 30)
        Me.lblBorder_OfficeNo.TabIndex = 60
        Me.lblBorder_OfficeNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBorder_OfficeNameKana
        '
        Me.lblBorder_OfficeNameKana.BackColor = System.Drawing.Color.White
        Me.lblBorder_OfficeNameKana.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_OfficeNameKana.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_OfficeNameKana.Location = New System.Drawing.Point(161, 149)
        Me.lblBorder_OfficeNameKana.Name = "lblBorder_OfficeNameKana"
        Me.lblBorder_OfficeNameKana.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder_OfficeNameKana.Size = New System.Drawing.Size(540, 30)
        Me.lblBorder_OfficeNameKana.TabIndex = 63
        Me.lblBorder_OfficeNameKana.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBorder_OfficeNameKanji
        '
        Me.lblBorder_OfficeNameKanji.BackColor = System.Drawing.Color.White
        Me.lblBorder_OfficeNameKanji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_OfficeNameKanji.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_OfficeNameKanji.Location = New System.Drawing.Point(161, 178)
        Me.lblBorder_OfficeNameKanji.Name = "lblBorder_OfficeNameKanji"
        Me.lblBorder_OfficeNameKanji.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder_OfficeNameKanji.Size = New System.Drawing.Size(540, 30)
        Me.lblBorder_OfficeNameKanji.TabIndex = 64
        Me.lblBorder_OfficeNameKanji.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBorder_Password
        '
        Me.lblBorder_Password.BackColor = System.Drawing.Color.White
        Me.lblBorder_Password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_Password.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_Password.Location = New System.Drawing.Point(161, 207)
        Me.lblBorder_Password.Name = "lblBorder_Password"
        Me.lblBorder_Password.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder_Password.Size = New System.Drawing.Size(540, 30)
        Me.lblBorder_Password.TabIndex = 65
        Me.lblBorder_Password.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(37, 239)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(657, 30)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "※設定したパスワードはログイン時に必要です。忘れないように大切に管理してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　パスワードを忘れた場合は、本ツールの再インストールが必要です。再インストールをすると、登" &
    "録されている全てのデータが削除されます。"
        '
        'G030_Office
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(734, 435)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtOfficeNo)
        Me.Controls.Add(Me.lblBorder_OfficeNo)
        Me.Controls.Add(Me.cmbSrv02)
        Me.Controls.Add(Me.lblBorder_Srv02)
        Me.Controls.Add(Me.cmbSrv01)
        Me.Controls.Add(Me.lblBorder_Srv01)
        Me.Controls.Add(Me.lblRequired03)
        Me.Controls.Add(Me.lblRequired02)
        Me.Controls.Add(Me.lblRequired01)
        Me.Controls.Add(Me.btnRegist)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblSrv01)
        Me.Controls.Add(Me.lblSrv02)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtOfficeNameKanji)
        Me.Controls.Add(Me.txtOfficeNameKana)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.lblOfficeName)
        Me.Controls.Add(Me.lblOfficeNameKanji)
        Me.Controls.Add(Me.lblOfficeNameKana)
        Me.Controls.Add(Me.lblOfficeNo)
        Me.Controls.Add(Me.lblKihonInfo)
        Me.Controls.Add(Me.lblSrvInfo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblBorder_OfficeNameKana)
        Me.Controls.Add(Me.lblBorder_OfficeNameKanji)
        Me.Controls.Add(Me.lblBorder_Password)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "G030_Office"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ー事業所情報管理画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As Label
    Friend WithEvents lblSrvInfo As Label
    Friend WithEvents lblKihonInfo As Label
    Friend WithEvents lblOfficeNo As Label
    Friend WithEvents txtOfficeNo As TextBox
    Friend WithEvents lblOfficeNameKana As Label
    Friend WithEvents lblOfficeNameKanji As Label
    Friend WithEvents lblOfficeName As Label
    Friend WithEvents lblPassword As Label
    Friend WithEvents txtOfficeNameKana As TextBox
    Friend WithEvents txtOfficeNameKanji As TextBox
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents lblSrv02 As Label
    Friend WithEvents lblSrv01 As Label
    Friend WithEvents btnClose As Button
    Friend WithEvents btnRegist As Button
    Friend WithEvents lblRequired01 As Label
    Friend WithEvents lblRequired02 As Label
    Friend WithEvents lblRequired03 As Label
    Friend WithEvents cmbSrv01 As ComboBox
    Friend WithEvents lblBorder_Srv01 As Label
    Friend WithEvents cmbSrv02 As ComboBox
    Friend WithEvents lblBorder_Srv02 As Label
    Friend WithEvents lblBorder_OfficeNo As Label
    Friend WithEvents lblBorder_OfficeNameKana As Label
    Friend WithEvents lblBorder_OfficeNameKanji As Label
    Friend WithEvents lblBorder_Password As Label
    Friend WithEvents Label1 As Label
End Class
