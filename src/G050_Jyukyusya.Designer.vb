Partial Class G050_Jyukyusya
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblKihon = New System.Windows.Forms.Label()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.lblRequired01 = New System.Windows.Forms.Label()
        Me.lblOfficeNo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbSyokisaiCityNo = New System.Windows.Forms.ComboBox()
        Me.txtJksyNameKana = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtJksyNameKanji = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbJksySex = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbJidoSex = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtJidoNameKanji = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtJidoNameKana = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtJksyNo = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnRefJksy = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnRegist = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.txtJksyBD_M = New System.Windows.Forms.TextBox()
        Me.txtJksyBD_D = New System.Windows.Forms.TextBox()
        Me.txtJksyBD_Y = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbJksyBD_E = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtJidoBD_M = New System.Windows.Forms.TextBox()
        Me.txtJidoBD_D = New System.Windows.Forms.TextBox()
        Me.txtJidoBD_Y = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbJidoBD_E = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnKeiyakuUpd = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtKeiyakuShikyuryo = New System.Windows.Forms.TextBox()
        Me.dgvKeiyakuList = New System.Windows.Forms.DataGridView()
        Me.KEIYAKU_CHECK = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.KEIYAKU_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KETTEI_SRV_CD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KEIYAKU_SHIKYURYO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KEIYAKU_STR_YMD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KEIYAKU_END_YMD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtKeiyakuEnd_M = New System.Windows.Forms.TextBox()
        Me.txtKeiyakuEnd_D = New System.Windows.Forms.TextBox()
        Me.txtKeiyakuEnd_Y = New System.Windows.Forms.TextBox()
        Me.txtKeiyakuStr_M = New System.Windows.Forms.TextBox()
        Me.txtKeiyakuStr_D = New System.Windows.Forms.TextBox()
        Me.txtKeiyakuStr_Y = New System.Windows.Forms.TextBox()
        Me.cmbKetteiSrvCd = New System.Windows.Forms.ComboBox()
        Me.btnKeiyakuDelete = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.btnKeiyakuAdd = New System.Windows.Forms.Button()
        Me.btnKeiyakuClear = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.cmbKeiyakuEnd_E = New System.Windows.Forms.ComboBox()
        Me.cmbKeiyakuStr_E = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnRiyoFtnUpd = New System.Windows.Forms.Button()
        Me.btnRiyoFtnDelete = New System.Windows.Forms.Button()
        Me.dgvRiyoFtnList = New System.Windows.Forms.DataGridView()
        Me.RIYOFTN_CHECK = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RIYOFTN_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIYOFTN_MAXGAKU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEKIYO_STR_YMD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEKIYO_END_YMD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtRiyoFtnEnd_M = New System.Windows.Forms.TextBox()
        Me.txtRiyoFtnEnd_D = New System.Windows.Forms.TextBox()
        Me.txtRiyoFtnEnd_Y = New System.Windows.Forms.TextBox()
        Me.txtRiyoFtnStr_M = New System.Windows.Forms.TextBox()
        Me.txtRiyoFtnStr_D = New System.Windows.Forms.TextBox()
        Me.txtRiyoFtnStr_Y = New System.Windows.Forms.TextBox()
        Me.txtRiyoFtnMaxGaku = New System.Windows.Forms.TextBox()
        Me.btnRiyoFtnAdd = New System.Windows.Forms.Button()
        Me.btnRiyoFtnClear = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.cmbRiyoFtnEnd_E = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cmbRiyoFtnStr_E = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgvKeiyakuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgvRiyoFtnList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(1060, 48)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "受給者情報管理"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKihon
        '
        Me.lblKihon.AutoSize = True
        Me.lblKihon.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKihon.Location = New System.Drawing.Point(24, 90)
        Me.lblKihon.Name = "lblKihon"
        Me.lblKihon.Size = New System.Drawing.Size(145, 23)
        Me.lblKihon.TabIndex = 12
        Me.lblKihon.Text = "受給者情報（基本）"
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDetail.Location = New System.Drawing.Point(24, 280)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(145, 23)
        Me.lblDetail.TabIndex = 11
        Me.lblDetail.Text = "受給者情報（詳細）"
        '
        'lblRequired01
        '
        Me.lblRequired01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblRequired01.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.lblRequired01.Location = New System.Drawing.Point(157, 126)
        Me.lblRequired01.Name = "lblRequired01"
        Me.lblRequired01.Padding = New System.Windows.Forms.Padding(1)
        Me.lblRequired01.Size = New System.Drawing.Size(29, 18)
        Me.lblRequired01.TabIndex = 16
        Me.lblRequired01.Text = "必須"
        Me.lblRequired01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOfficeNo
        '
        Me.lblOfficeNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblOfficeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOfficeNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeNo.Location = New System.Drawing.Point(34, 120)
        Me.lblOfficeNo.Name = "lblOfficeNo"
        Me.lblOfficeNo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOfficeNo.Size = New System.Drawing.Size(158, 30)
        Me.lblOfficeNo.TabIndex = 15
        Me.lblOfficeNo.Text = " 証記載市町村番号"
        Me.lblOfficeNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(34, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(81, 117)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "支給決定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "障害者等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(114, 149)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label2.Size = New System.Drawing.Size(78, 30)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = " フリガナ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(114, 236)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(78, 30)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = " 性別"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(114, 207)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(78, 30)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = " 生年月日"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(114, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label5.Size = New System.Drawing.Size(78, 30)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = " 氏名"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSyokisaiCityNo
        '
        Me.cmbSyokisaiCityNo.BackColor = System.Drawing.Color.White
        Me.cmbSyokisaiCityNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyokisaiCityNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSyokisaiCityNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyokisaiCityNo.FormattingEnabled = True
        Me.cmbSyokisaiCityNo.IntegralHeight = False
        Me.cmbSyokisaiCityNo.Location = New System.Drawing.Point(192, 121)
        Me.cmbSyokisaiCityNo.MaxDropDownItems = 10
        Me.cmbSyokisaiCityNo.Name = "cmbSyokisaiCityNo"
        Me.cmbSyokisaiCityNo.Size = New System.Drawing.Size(270, 28)
        Me.cmbSyokisaiCityNo.TabIndex = 0
        '
        'txtJksyNameKana
        '
        Me.txtJksyNameKana.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJksyNameKana.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJksyNameKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtJksyNameKana.Location = New System.Drawing.Point(197, 155)
        Me.txtJksyNameKana.MaxLength = 25
        Me.txtJksyNameKana.Name = "txtJksyNameKana"
        Me.txtJksyNameKana.Size = New System.Drawing.Size(262, 20)
        Me.txtJksyNameKana.TabIndex = 3
        Me.txtJksyNameKana.Text = "1234567890123456789012345"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(191, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label13.Size = New System.Drawing.Size(272, 30)
        Me.Label13.TabIndex = 55
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(191, 149)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label14.Size = New System.Drawing.Size(272, 30)
        Me.Label14.TabIndex = 56
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtJksyNameKanji
        '
        Me.txtJksyNameKanji.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJksyNameKanji.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJksyNameKanji.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJksyNameKanji.Location = New System.Drawing.Point(197, 184)
        Me.txtJksyNameKanji.MaxLength = 20
        Me.txtJksyNameKanji.Name = "txtJksyNameKanji"
        Me.txtJksyNameKanji.Size = New System.Drawing.Size(262, 20)
        Me.txtJksyNameKanji.TabIndex = 4
        Me.txtJksyNameKanji.Text = "１２３４５６７８９０１２３４５６７８９０"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(191, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label6.Size = New System.Drawing.Size(272, 30)
        Me.Label6.TabIndex = 58
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbJksySex
        '
        Me.cmbJksySex.BackColor = System.Drawing.Color.White
        Me.cmbJksySex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbJksySex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbJksySex.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJksySex.FormattingEnabled = True
        Me.cmbJksySex.IntegralHeight = False
        Me.cmbJksySex.Location = New System.Drawing.Point(192, 237)
        Me.cmbJksySex.MaxDropDownItems = 5
        Me.cmbJksySex.Name = "cmbJksySex"
        Me.cmbJksySex.Size = New System.Drawing.Size(60, 28)
        Me.cmbJksySex.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(191, 236)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label12.Size = New System.Drawing.Size(62, 30)
        Me.Label12.TabIndex = 66
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(542, 178)
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label16.Size = New System.Drawing.Size(78, 30)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = " 氏名"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(542, 207)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label17.Size = New System.Drawing.Size(78, 30)
        Me.Label17.TabIndex = 74
        Me.Label17.Text = " 生年月日"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(542, 236)
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label18.Size = New System.Drawing.Size(78, 30)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = " 性別"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(542, 149)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label19.Size = New System.Drawing.Size(78, 30)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = " フリガナ"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(462, 149)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label20.Size = New System.Drawing.Size(81, 117)
        Me.Label20.TabIndex = 71
        Me.Label20.Text = "障害児"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(585, 126)
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New System.Windows.Forms.Padding(1)
        Me.Label21.Size = New System.Drawing.Size(29, 18)
        Me.Label21.TabIndex = 77
        Me.Label21.Text = "必須"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(462, 120)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label22.Size = New System.Drawing.Size(158, 30)
        Me.Label22.TabIndex = 76
        Me.Label22.Text = " 受給者証番号"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(681, 236)
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label23.Size = New System.Drawing.Size(210, 30)
        Me.Label23.TabIndex = 96
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbJidoSex
        '
        Me.cmbJidoSex.BackColor = System.Drawing.Color.White
        Me.cmbJidoSex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbJidoSex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbJidoSex.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJidoSex.FormattingEnabled = True
        Me.cmbJidoSex.IntegralHeight = False
        Me.cmbJidoSex.Location = New System.Drawing.Point(620, 237)
        Me.cmbJidoSex.MaxDropDownItems = 5
        Me.cmbJidoSex.Name = "cmbJidoSex"
        Me.cmbJidoSex.Size = New System.Drawing.Size(60, 28)
        Me.cmbJidoSex.TabIndex = 16
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(619, 236)
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label24.Size = New System.Drawing.Size(62, 30)
        Me.Label24.TabIndex = 92
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtJidoNameKanji
        '
        Me.txtJidoNameKanji.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJidoNameKanji.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJidoNameKanji.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJidoNameKanji.Location = New System.Drawing.Point(625, 184)
        Me.txtJidoNameKanji.MaxLength = 20
        Me.txtJidoNameKanji.Name = "txtJidoNameKanji"
        Me.txtJidoNameKanji.Size = New System.Drawing.Size(262, 20)
        Me.txtJidoNameKanji.TabIndex = 11
        Me.txtJidoNameKanji.Text = "１２３４５６７８９０１２３４５６７８９０"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(619, 178)
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label30.Size = New System.Drawing.Size(272, 30)
        Me.Label30.TabIndex = 84
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtJidoNameKana
        '
        Me.txtJidoNameKana.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJidoNameKana.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJidoNameKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtJidoNameKana.Location = New System.Drawing.Point(625, 155)
        Me.txtJidoNameKana.MaxLength = 25
        Me.txtJidoNameKana.Name = "txtJidoNameKana"
        Me.txtJidoNameKana.Size = New System.Drawing.Size(262, 20)
        Me.txtJidoNameKana.TabIndex = 10
        Me.txtJidoNameKana.Text = "1234567890123456789012345"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(619, 149)
        Me.Label32.Name = "Label32"
        Me.Label32.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label32.Size = New System.Drawing.Size(272, 30)
        Me.Label32.TabIndex = 82
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtJksyNo
        '
        Me.txtJksyNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJksyNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJksyNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJksyNo.Location = New System.Drawing.Point(623, 126)
        Me.txtJksyNo.MaxLength = 10
        Me.txtJksyNo.Name = "txtJksyNo"
        Me.txtJksyNo.Size = New System.Drawing.Size(205, 20)
        Me.txtJksyNo.TabIndex = 1
        Me.txtJksyNo.Text = "9999999999"
        Me.txtJksyNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(619, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label31.Size = New System.Drawing.Size(272, 30)
        Me.Label31.TabIndex = 98
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRefJksy
        '
        Me.btnRefJksy.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRefJksy.Location = New System.Drawing.Point(830, 121)
        Me.btnRefJksy.Name = "btnRefJksy"
        Me.btnRefJksy.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRefJksy.Size = New System.Drawing.Size(60, 28)
        Me.btnRefJksy.TabIndex = 2
        Me.btnRefJksy.Text = "参照"
        Me.btnRefJksy.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(968, 602)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(100, 44)
        Me.btnClose.TabIndex = 20
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(968, 541)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnDelete.Size = New System.Drawing.Size(100, 44)
        Me.btnDelete.TabIndex = 19
        Me.btnDelete.Text = "削除"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnRegist
        '
        Me.btnRegist.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRegist.Location = New System.Drawing.Point(968, 482)
        Me.btnRegist.Name = "btnRegist"
        Me.btnRegist.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRegist.Size = New System.Drawing.Size(100, 44)
        Me.btnRegist.TabIndex = 18
        Me.btnRegist.Text = "登録"
        Me.btnRegist.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClear.Location = New System.Drawing.Point(968, 421)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnClear.Size = New System.Drawing.Size(100, 44)
        Me.btnClear.TabIndex = 17
        Me.btnClear.Text = "クリア"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'txtJksyBD_M
        '
        Me.txtJksyBD_M.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJksyBD_M.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJksyBD_M.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJksyBD_M.Location = New System.Drawing.Point(308, 213)
        Me.txtJksyBD_M.MaxLength = 2
        Me.txtJksyBD_M.Name = "txtJksyBD_M"
        Me.txtJksyBD_M.Size = New System.Drawing.Size(18, 20)
        Me.txtJksyBD_M.TabIndex = 7
        Me.txtJksyBD_M.Text = "99"
        Me.txtJksyBD_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJksyBD_D
        '
        Me.txtJksyBD_D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJksyBD_D.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJksyBD_D.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJksyBD_D.Location = New System.Drawing.Point(358, 213)
        Me.txtJksyBD_D.MaxLength = 2
        Me.txtJksyBD_D.Name = "txtJksyBD_D"
        Me.txtJksyBD_D.Size = New System.Drawing.Size(18, 20)
        Me.txtJksyBD_D.TabIndex = 8
        Me.txtJksyBD_D.Text = "99"
        Me.txtJksyBD_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJksyBD_Y
        '
        Me.txtJksyBD_Y.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJksyBD_Y.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJksyBD_Y.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJksyBD_Y.Location = New System.Drawing.Point(258, 213)
        Me.txtJksyBD_Y.MaxLength = 2
        Me.txtJksyBD_Y.Name = "txtJksyBD_Y"
        Me.txtJksyBD_Y.Size = New System.Drawing.Size(18, 20)
        Me.txtJksyBD_Y.TabIndex = 6
        Me.txtJksyBD_Y.Text = "99"
        Me.txtJksyBD_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(331, 207)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label7.Size = New System.Drawing.Size(22, 30)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "月"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(381, 207)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label8.Size = New System.Drawing.Size(22, 30)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "日"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(281, 207)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label9.Size = New System.Drawing.Size(22, 30)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "年"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(252, 207)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label10.Size = New System.Drawing.Size(151, 30)
        Me.Label10.TabIndex = 111
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbJksyBD_E
        '
        Me.cmbJksyBD_E.BackColor = System.Drawing.Color.White
        Me.cmbJksyBD_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbJksyBD_E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbJksyBD_E.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJksyBD_E.FormattingEnabled = True
        Me.cmbJksyBD_E.IntegralHeight = False
        Me.cmbJksyBD_E.Location = New System.Drawing.Point(192, 208)
        Me.cmbJksyBD_E.MaxDropDownItems = 10
        Me.cmbJksyBD_E.Name = "cmbJksyBD_E"
        Me.cmbJksyBD_E.Size = New System.Drawing.Size(60, 28)
        Me.cmbJksyBD_E.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(191, 207)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label11.Size = New System.Drawing.Size(62, 30)
        Me.Label11.TabIndex = 110
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(403, 208)
        Me.Label50.Name = "Label50"
        Me.Label50.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label50.Size = New System.Drawing.Size(60, 30)
        Me.Label50.TabIndex = 118
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(252, 236)
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label15.Size = New System.Drawing.Size(210, 30)
        Me.Label15.TabIndex = 78
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtJidoBD_M
        '
        Me.txtJidoBD_M.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJidoBD_M.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJidoBD_M.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJidoBD_M.Location = New System.Drawing.Point(736, 213)
        Me.txtJidoBD_M.MaxLength = 2
        Me.txtJidoBD_M.Name = "txtJidoBD_M"
        Me.txtJidoBD_M.Size = New System.Drawing.Size(18, 20)
        Me.txtJidoBD_M.TabIndex = 14
        Me.txtJidoBD_M.Text = "99"
        Me.txtJidoBD_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJidoBD_D
        '
        Me.txtJidoBD_D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJidoBD_D.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJidoBD_D.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJidoBD_D.Location = New System.Drawing.Point(786, 213)
        Me.txtJidoBD_D.MaxLength = 2
        Me.txtJidoBD_D.Name = "txtJidoBD_D"
        Me.txtJidoBD_D.Size = New System.Drawing.Size(18, 20)
        Me.txtJidoBD_D.TabIndex = 15
        Me.txtJidoBD_D.Text = "99"
        Me.txtJidoBD_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJidoBD_Y
        '
        Me.txtJidoBD_Y.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJidoBD_Y.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJidoBD_Y.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJidoBD_Y.Location = New System.Drawing.Point(686, 213)
        Me.txtJidoBD_Y.MaxLength = 2
        Me.txtJidoBD_Y.Name = "txtJidoBD_Y"
        Me.txtJidoBD_Y.Size = New System.Drawing.Size(18, 20)
        Me.txtJidoBD_Y.TabIndex = 13
        Me.txtJidoBD_Y.Text = "99"
        Me.txtJidoBD_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(759, 207)
        Me.Label25.Name = "Label25"
        Me.Label25.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label25.Size = New System.Drawing.Size(22, 30)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "月"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(809, 207)
        Me.Label26.Name = "Label26"
        Me.Label26.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label26.Size = New System.Drawing.Size(22, 30)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "日"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(709, 207)
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label27.Size = New System.Drawing.Size(22, 30)
        Me.Label27.TabIndex = 122
        Me.Label27.Text = "年"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(680, 207)
        Me.Label28.Name = "Label28"
        Me.Label28.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label28.Size = New System.Drawing.Size(151, 30)
        Me.Label28.TabIndex = 121
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbJidoBD_E
        '
        Me.cmbJidoBD_E.BackColor = System.Drawing.Color.White
        Me.cmbJidoBD_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbJidoBD_E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbJidoBD_E.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJidoBD_E.FormattingEnabled = True
        Me.cmbJidoBD_E.IntegralHeight = False
        Me.cmbJidoBD_E.Location = New System.Drawing.Point(620, 208)
        Me.cmbJidoBD_E.MaxDropDownItems = 10
        Me.cmbJidoBD_E.Name = "cmbJidoBD_E"
        Me.cmbJidoBD_E.Size = New System.Drawing.Size(60, 28)
        Me.cmbJidoBD_E.TabIndex = 12
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(619, 207)
        Me.Label29.Name = "Label29"
        Me.Label29.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label29.Size = New System.Drawing.Size(62, 30)
        Me.Label29.TabIndex = 13
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(831, 207)
        Me.Label51.Name = "Label51"
        Me.Label51.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label51.Size = New System.Drawing.Size(60, 30)
        Me.Label51.TabIndex = 128
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.btnKeiyakuUpd)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.txtKeiyakuShikyuryo)
        Me.TabPage2.Controls.Add(Me.dgvKeiyakuList)
        Me.TabPage2.Controls.Add(Me.txtKeiyakuEnd_M)
        Me.TabPage2.Controls.Add(Me.txtKeiyakuEnd_D)
        Me.TabPage2.Controls.Add(Me.txtKeiyakuEnd_Y)
        Me.TabPage2.Controls.Add(Me.txtKeiyakuStr_M)
        Me.TabPage2.Controls.Add(Me.txtKeiyakuStr_D)
        Me.TabPage2.Controls.Add(Me.txtKeiyakuStr_Y)
        Me.TabPage2.Controls.Add(Me.cmbKetteiSrvCd)
        Me.TabPage2.Controls.Add(Me.btnKeiyakuDelete)
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.btnKeiyakuAdd)
        Me.TabPage2.Controls.Add(Me.btnKeiyakuClear)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.cmbKeiyakuEnd_E)
        Me.TabPage2.Controls.Add(Me.cmbKeiyakuStr_E)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.Label68)
        Me.TabPage2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(912, 309)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " 　　　契約支給量　　　 "
        '
        'btnKeiyakuUpd
        '
        Me.btnKeiyakuUpd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKeiyakuUpd.Location = New System.Drawing.Point(826, 84)
        Me.btnKeiyakuUpd.Name = "btnKeiyakuUpd"
        Me.btnKeiyakuUpd.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnKeiyakuUpd.Size = New System.Drawing.Size(72, 30)
        Me.btnKeiyakuUpd.TabIndex = 157
        Me.btnKeiyakuUpd.Text = "修正"
        Me.btnKeiyakuUpd.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(488, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label65.Size = New System.Drawing.Size(90, 30)
        Me.Label65.TabIndex = 155
        Me.Label65.Text = "契約支給量"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKeiyakuShikyuryo
        '
        Me.txtKeiyakuShikyuryo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKeiyakuShikyuryo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiyakuShikyuryo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeiyakuShikyuryo.Location = New System.Drawing.Point(583, 18)
        Me.txtKeiyakuShikyuryo.MaxLength = 6
        Me.txtKeiyakuShikyuryo.Name = "txtKeiyakuShikyuryo"
        Me.txtKeiyakuShikyuryo.Size = New System.Drawing.Size(70, 20)
        Me.txtKeiyakuShikyuryo.TabIndex = 2
        Me.txtKeiyakuShikyuryo.Text = "999999"
        Me.txtKeiyakuShikyuryo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvKeiyakuList
        '
        Me.dgvKeiyakuList.AllowUserToAddRows = False
        Me.dgvKeiyakuList.AllowUserToDeleteRows = False
        Me.dgvKeiyakuList.AllowUserToResizeColumns = False
        Me.dgvKeiyakuList.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKeiyakuList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvKeiyakuList.ColumnHeadersHeight = 24
        Me.dgvKeiyakuList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KEIYAKU_CHECK, Me.KEIYAKU_NO, Me.KETTEI_SRV_CD, Me.KEIYAKU_SHIKYURYO, Me.KEIYAKU_STR_YMD, Me.KEIYAKU_END_YMD})
        Me.dgvKeiyakuList.EnableHeadersVisualStyles = False
        Me.dgvKeiyakuList.Location = New System.Drawing.Point(12, 91)
        Me.dgvKeiyakuList.MultiSelect = False
        Me.dgvKeiyakuList.Name = "dgvKeiyakuList"
        Me.dgvKeiyakuList.RowHeadersVisible = False
        Me.dgvKeiyakuList.RowTemplate.Height = 24
        Me.dgvKeiyakuList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKeiyakuList.Size = New System.Drawing.Size(800, 205)
        Me.dgvKeiyakuList.TabIndex = 14
        '
        'KEIYAKU_CHECK
        '
        Me.KEIYAKU_CHECK.DataPropertyName = "KEIYAKU_CHECK"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.NullValue = False
        Me.KEIYAKU_CHECK.DefaultCellStyle = DataGridViewCellStyle2
        Me.KEIYAKU_CHECK.HeaderText = "選択"
        Me.KEIYAKU_CHECK.Name = "KEIYAKU_CHECK"
        Me.KEIYAKU_CHECK.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KEIYAKU_CHECK.Width = 50
        '
        'KEIYAKU_NO
        '
        Me.KEIYAKU_NO.DataPropertyName = "KEIYAKU_NO"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KEIYAKU_NO.DefaultCellStyle = DataGridViewCellStyle3
        Me.KEIYAKU_NO.HeaderText = "項番"
        Me.KEIYAKU_NO.MaxInputLength = 100
        Me.KEIYAKU_NO.Name = "KEIYAKU_NO"
        Me.KEIYAKU_NO.ReadOnly = True
        Me.KEIYAKU_NO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KEIYAKU_NO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KEIYAKU_NO.Width = 50
        '
        'KETTEI_SRV_CD
        '
        Me.KETTEI_SRV_CD.DataPropertyName = "KETTEI_SRV_CD"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.NullValue = Nothing
        Me.KETTEI_SRV_CD.DefaultCellStyle = DataGridViewCellStyle4
        Me.KETTEI_SRV_CD.HeaderText = "決定サービスコード"
        Me.KETTEI_SRV_CD.MaxInputLength = 100
        Me.KETTEI_SRV_CD.Name = "KETTEI_SRV_CD"
        Me.KETTEI_SRV_CD.ReadOnly = True
        Me.KETTEI_SRV_CD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KETTEI_SRV_CD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KETTEI_SRV_CD.Width = 270
        '
        'KEIYAKU_SHIKYURYO
        '
        Me.KEIYAKU_SHIKYURYO.DataPropertyName = "KEIYAKU_SHIKYURYO"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KEIYAKU_SHIKYURYO.DefaultCellStyle = DataGridViewCellStyle5
        Me.KEIYAKU_SHIKYURYO.HeaderText = "契約支給量"
        Me.KEIYAKU_SHIKYURYO.MaxInputLength = 100
        Me.KEIYAKU_SHIKYURYO.Name = "KEIYAKU_SHIKYURYO"
        Me.KEIYAKU_SHIKYURYO.ReadOnly = True
        Me.KEIYAKU_SHIKYURYO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KEIYAKU_SHIKYURYO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KEIYAKU_SHIKYURYO.Width = 130
        '
        'KEIYAKU_STR_YMD
        '
        Me.KEIYAKU_STR_YMD.DataPropertyName = "KEIYAKU_STR_YMD"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KEIYAKU_STR_YMD.DefaultCellStyle = DataGridViewCellStyle6
        Me.KEIYAKU_STR_YMD.HeaderText = "開始年月日"
        Me.KEIYAKU_STR_YMD.MaxInputLength = 100
        Me.KEIYAKU_STR_YMD.Name = "KEIYAKU_STR_YMD"
        Me.KEIYAKU_STR_YMD.ReadOnly = True
        Me.KEIYAKU_STR_YMD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KEIYAKU_STR_YMD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KEIYAKU_STR_YMD.Width = 140
        '
        'KEIYAKU_END_YMD
        '
        Me.KEIYAKU_END_YMD.DataPropertyName = "KEIYAKU_END_YMD"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KEIYAKU_END_YMD.DefaultCellStyle = DataGridViewCellStyle7
        Me.KEIYAKU_END_YMD.HeaderText = "終了年月日"
        Me.KEIYAKU_END_YMD.MaxInputLength = 100
        Me.KEIYAKU_END_YMD.Name = "KEIYAKU_END_YMD"
        Me.KEIYAKU_END_YMD.ReadOnly = True
        Me.KEIYAKU_END_YMD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KEIYAKU_END_YMD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KEIYAKU_END_YMD.Width = 140
        '
        'txtKeiyakuEnd_M
        '
        Me.txtKeiyakuEnd_M.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKeiyakuEnd_M.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiyakuEnd_M.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeiyakuEnd_M.Location = New System.Drawing.Point(444, 47)
        Me.txtKeiyakuEnd_M.MaxLength = 2
        Me.txtKeiyakuEnd_M.Name = "txtKeiyakuEnd_M"
        Me.txtKeiyakuEnd_M.Size = New System.Drawing.Size(18, 20)
        Me.txtKeiyakuEnd_M.TabIndex = 9
        Me.txtKeiyakuEnd_M.Text = "99"
        Me.txtKeiyakuEnd_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKeiyakuEnd_D
        '
        Me.txtKeiyakuEnd_D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKeiyakuEnd_D.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiyakuEnd_D.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeiyakuEnd_D.Location = New System.Drawing.Point(494, 47)
        Me.txtKeiyakuEnd_D.MaxLength = 2
        Me.txtKeiyakuEnd_D.Name = "txtKeiyakuEnd_D"
        Me.txtKeiyakuEnd_D.Size = New System.Drawing.Size(18, 20)
        Me.txtKeiyakuEnd_D.TabIndex = 10
        Me.txtKeiyakuEnd_D.Text = "99"
        Me.txtKeiyakuEnd_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKeiyakuEnd_Y
        '
        Me.txtKeiyakuEnd_Y.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKeiyakuEnd_Y.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiyakuEnd_Y.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKeiyakuEnd_Y.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeiyakuEnd_Y.Location = New System.Drawing.Point(394, 47)
        Me.txtKeiyakuEnd_Y.MaxLength = 2
        Me.txtKeiyakuEnd_Y.Name = "txtKeiyakuEnd_Y"
        Me.txtKeiyakuEnd_Y.Size = New System.Drawing.Size(18, 20)
        Me.txtKeiyakuEnd_Y.TabIndex = 8
        Me.txtKeiyakuEnd_Y.Text = "99"
        Me.txtKeiyakuEnd_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKeiyakuStr_M
        '
        Me.txtKeiyakuStr_M.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKeiyakuStr_M.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiyakuStr_M.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeiyakuStr_M.Location = New System.Drawing.Point(202, 47)
        Me.txtKeiyakuStr_M.MaxLength = 2
        Me.txtKeiyakuStr_M.Name = "txtKeiyakuStr_M"
        Me.txtKeiyakuStr_M.Size = New System.Drawing.Size(18, 20)
        Me.txtKeiyakuStr_M.TabIndex = 5
        Me.txtKeiyakuStr_M.Text = "99"
        Me.txtKeiyakuStr_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKeiyakuStr_D
        '
        Me.txtKeiyakuStr_D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKeiyakuStr_D.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiyakuStr_D.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeiyakuStr_D.Location = New System.Drawing.Point(252, 47)
        Me.txtKeiyakuStr_D.MaxLength = 2
        Me.txtKeiyakuStr_D.Name = "txtKeiyakuStr_D"
        Me.txtKeiyakuStr_D.Size = New System.Drawing.Size(18, 20)
        Me.txtKeiyakuStr_D.TabIndex = 6
        Me.txtKeiyakuStr_D.Text = "99"
        Me.txtKeiyakuStr_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKeiyakuStr_Y
        '
        Me.txtKeiyakuStr_Y.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKeiyakuStr_Y.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiyakuStr_Y.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeiyakuStr_Y.Location = New System.Drawing.Point(152, 47)
        Me.txtKeiyakuStr_Y.MaxLength = 2
        Me.txtKeiyakuStr_Y.Name = "txtKeiyakuStr_Y"
        Me.txtKeiyakuStr_Y.Size = New System.Drawing.Size(18, 20)
        Me.txtKeiyakuStr_Y.TabIndex = 4
        Me.txtKeiyakuStr_Y.Text = "99"
        Me.txtKeiyakuStr_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbKetteiSrvCd
        '
        Me.cmbKetteiSrvCd.BackColor = System.Drawing.Color.White
        Me.cmbKetteiSrvCd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKetteiSrvCd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbKetteiSrvCd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKetteiSrvCd.FormattingEnabled = True
        Me.cmbKetteiSrvCd.IntegralHeight = False
        Me.cmbKetteiSrvCd.Location = New System.Drawing.Point(153, 13)
        Me.cmbKetteiSrvCd.MaxDropDownItems = 10
        Me.cmbKetteiSrvCd.Name = "cmbKetteiSrvCd"
        Me.cmbKetteiSrvCd.Size = New System.Drawing.Size(336, 28)
        Me.cmbKetteiSrvCd.TabIndex = 1
        '
        'btnKeiyakuDelete
        '
        Me.btnKeiyakuDelete.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKeiyakuDelete.Location = New System.Drawing.Point(826, 266)
        Me.btnKeiyakuDelete.Name = "btnKeiyakuDelete"
        Me.btnKeiyakuDelete.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnKeiyakuDelete.Size = New System.Drawing.Size(72, 30)
        Me.btnKeiyakuDelete.TabIndex = 13
        Me.btnKeiyakuDelete.Text = "削除"
        Me.btnKeiyakuDelete.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(146, 12)
        Me.Label63.Name = "Label63"
        Me.Label63.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label63.Size = New System.Drawing.Size(343, 30)
        Me.Label63.TabIndex = 154
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(577, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label67.Size = New System.Drawing.Size(141, 30)
        Me.Label67.TabIndex = 2
        Me.Label67.Text = "時間／月"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnKeiyakuAdd
        '
        Me.btnKeiyakuAdd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKeiyakuAdd.Location = New System.Drawing.Point(826, 48)
        Me.btnKeiyakuAdd.Name = "btnKeiyakuAdd"
        Me.btnKeiyakuAdd.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnKeiyakuAdd.Size = New System.Drawing.Size(72, 30)
        Me.btnKeiyakuAdd.TabIndex = 12
        Me.btnKeiyakuAdd.Text = "追加"
        Me.btnKeiyakuAdd.UseVisualStyleBackColor = True
        '
        'btnKeiyakuClear
        '
        Me.btnKeiyakuClear.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKeiyakuClear.Location = New System.Drawing.Point(826, 12)
        Me.btnKeiyakuClear.Name = "btnKeiyakuClear"
        Me.btnKeiyakuClear.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnKeiyakuClear.Size = New System.Drawing.Size(72, 30)
        Me.btnKeiyakuClear.TabIndex = 11
        Me.btnKeiyakuClear.Text = "クリア"
        Me.btnKeiyakuClear.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(467, 41)
        Me.Label35.Name = "Label35"
        Me.Label35.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label35.Size = New System.Drawing.Size(22, 30)
        Me.Label35.TabIndex = 145
        Me.Label35.Text = "月"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(517, 41)
        Me.Label52.Name = "Label52"
        Me.Label52.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label52.Size = New System.Drawing.Size(22, 30)
        Me.Label52.TabIndex = 144
        Me.Label52.Text = "日"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(417, 41)
        Me.Label53.Name = "Label53"
        Me.Label53.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label53.Size = New System.Drawing.Size(22, 30)
        Me.Label53.TabIndex = 143
        Me.Label53.Text = "年"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(388, 41)
        Me.Label54.Name = "Label54"
        Me.Label54.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label54.Size = New System.Drawing.Size(151, 30)
        Me.Label54.TabIndex = 142
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbKeiyakuEnd_E
        '
        Me.cmbKeiyakuEnd_E.BackColor = System.Drawing.Color.White
        Me.cmbKeiyakuEnd_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKeiyakuEnd_E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbKeiyakuEnd_E.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKeiyakuEnd_E.FormattingEnabled = True
        Me.cmbKeiyakuEnd_E.IntegralHeight = False
        Me.cmbKeiyakuEnd_E.Location = New System.Drawing.Point(328, 42)
        Me.cmbKeiyakuEnd_E.MaxDropDownItems = 10
        Me.cmbKeiyakuEnd_E.Name = "cmbKeiyakuEnd_E"
        Me.cmbKeiyakuEnd_E.Size = New System.Drawing.Size(60, 28)
        Me.cmbKeiyakuEnd_E.TabIndex = 7
        '
        'cmbKeiyakuStr_E
        '
        Me.cmbKeiyakuStr_E.BackColor = System.Drawing.Color.White
        Me.cmbKeiyakuStr_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKeiyakuStr_E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbKeiyakuStr_E.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKeiyakuStr_E.FormattingEnabled = True
        Me.cmbKeiyakuStr_E.IntegralHeight = False
        Me.cmbKeiyakuStr_E.Location = New System.Drawing.Point(86, 42)
        Me.cmbKeiyakuStr_E.MaxDropDownItems = 10
        Me.cmbKeiyakuStr_E.Name = "cmbKeiyakuStr_E"
        Me.cmbKeiyakuStr_E.Size = New System.Drawing.Size(60, 28)
        Me.cmbKeiyakuStr_E.TabIndex = 3
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(327, 41)
        Me.Label55.Name = "Label55"
        Me.Label55.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label55.Size = New System.Drawing.Size(62, 30)
        Me.Label55.TabIndex = 141
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(296, 41)
        Me.Label56.Name = "Label56"
        Me.Label56.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label56.Size = New System.Drawing.Size(32, 30)
        Me.Label56.TabIndex = 139
        Me.Label56.Text = "～"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(225, 41)
        Me.Label57.Name = "Label57"
        Me.Label57.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label57.Size = New System.Drawing.Size(22, 30)
        Me.Label57.TabIndex = 135
        Me.Label57.Text = "月"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(275, 41)
        Me.Label58.Name = "Label58"
        Me.Label58.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label58.Size = New System.Drawing.Size(22, 30)
        Me.Label58.TabIndex = 134
        Me.Label58.Text = "日"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(175, 41)
        Me.Label59.Name = "Label59"
        Me.Label59.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label59.Size = New System.Drawing.Size(22, 30)
        Me.Label59.TabIndex = 133
        Me.Label59.Text = "年"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(146, 41)
        Me.Label60.Name = "Label60"
        Me.Label60.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label60.Size = New System.Drawing.Size(151, 30)
        Me.Label60.TabIndex = 132
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(12, 41)
        Me.Label61.Name = "Label61"
        Me.Label61.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label61.Size = New System.Drawing.Size(74, 30)
        Me.Label61.TabIndex = 129
        Me.Label61.Text = "契約期間"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(12, 12)
        Me.Label64.Name = "Label64"
        Me.Label64.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label64.Size = New System.Drawing.Size(135, 30)
        Me.Label64.TabIndex = 125
        Me.Label64.Text = "決定サービスコード"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(85, 41)
        Me.Label68.Name = "Label68"
        Me.Label68.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label68.Size = New System.Drawing.Size(62, 30)
        Me.Label68.TabIndex = 156
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(34, 310)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(920, 340)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.btnRiyoFtnUpd)
        Me.TabPage1.Controls.Add(Me.btnRiyoFtnDelete)
        Me.TabPage1.Controls.Add(Me.dgvRiyoFtnList)
        Me.TabPage1.Controls.Add(Me.txtRiyoFtnEnd_M)
        Me.TabPage1.Controls.Add(Me.txtRiyoFtnEnd_D)
        Me.TabPage1.Controls.Add(Me.txtRiyoFtnEnd_Y)
        Me.TabPage1.Controls.Add(Me.txtRiyoFtnStr_M)
        Me.TabPage1.Controls.Add(Me.txtRiyoFtnStr_D)
        Me.TabPage1.Controls.Add(Me.txtRiyoFtnStr_Y)
        Me.TabPage1.Controls.Add(Me.txtRiyoFtnMaxGaku)
        Me.TabPage1.Controls.Add(Me.btnRiyoFtnAdd)
        Me.TabPage1.Controls.Add(Me.btnRiyoFtnClear)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.cmbRiyoFtnEnd_E)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.cmbRiyoFtnStr_E)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(912, 309)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " 利用者負担上限月額 "
        '
        'btnRiyoFtnUpd
        '
        Me.btnRiyoFtnUpd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRiyoFtnUpd.Location = New System.Drawing.Point(604, 84)
        Me.btnRiyoFtnUpd.Name = "btnRiyoFtnUpd"
        Me.btnRiyoFtnUpd.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRiyoFtnUpd.Size = New System.Drawing.Size(72, 30)
        Me.btnRiyoFtnUpd.TabIndex = 116
        Me.btnRiyoFtnUpd.Text = "修正"
        Me.btnRiyoFtnUpd.UseVisualStyleBackColor = True
        '
        'btnRiyoFtnDelete
        '
        Me.btnRiyoFtnDelete.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRiyoFtnDelete.Location = New System.Drawing.Point(604, 266)
        Me.btnRiyoFtnDelete.Name = "btnRiyoFtnDelete"
        Me.btnRiyoFtnDelete.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRiyoFtnDelete.Size = New System.Drawing.Size(72, 30)
        Me.btnRiyoFtnDelete.TabIndex = 12
        Me.btnRiyoFtnDelete.Text = "削除"
        Me.btnRiyoFtnDelete.UseVisualStyleBackColor = True
        '
        'dgvRiyoFtnList
        '
        Me.dgvRiyoFtnList.AllowUserToAddRows = False
        Me.dgvRiyoFtnList.AllowUserToDeleteRows = False
        Me.dgvRiyoFtnList.AllowUserToResizeColumns = False
        Me.dgvRiyoFtnList.AllowUserToResizeRows = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRiyoFtnList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvRiyoFtnList.ColumnHeadersHeight = 24
        Me.dgvRiyoFtnList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RIYOFTN_CHECK, Me.RIYOFTN_NO, Me.RIYOFTN_MAXGAKU, Me.TEKIYO_STR_YMD, Me.TEKIYO_END_YMD})
        Me.dgvRiyoFtnList.EnableHeadersVisualStyles = False
        Me.dgvRiyoFtnList.Location = New System.Drawing.Point(12, 91)
        Me.dgvRiyoFtnList.MultiSelect = False
        Me.dgvRiyoFtnList.Name = "dgvRiyoFtnList"
        Me.dgvRiyoFtnList.RowHeadersVisible = False
        Me.dgvRiyoFtnList.RowTemplate.Height = 24
        Me.dgvRiyoFtnList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRiyoFtnList.Size = New System.Drawing.Size(550, 205)
        Me.dgvRiyoFtnList.TabIndex = 13
        '
        'RIYOFTN_CHECK
        '
        Me.RIYOFTN_CHECK.DataPropertyName = "RIYOFTN_CHECK"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.NullValue = False
        Me.RIYOFTN_CHECK.DefaultCellStyle = DataGridViewCellStyle9
        Me.RIYOFTN_CHECK.HeaderText = "選択"
        Me.RIYOFTN_CHECK.Name = "RIYOFTN_CHECK"
        Me.RIYOFTN_CHECK.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RIYOFTN_CHECK.Width = 50
        '
        'RIYOFTN_NO
        '
        Me.RIYOFTN_NO.DataPropertyName = "RIYOFTN_NO"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RIYOFTN_NO.DefaultCellStyle = DataGridViewCellStyle10
        Me.RIYOFTN_NO.HeaderText = "項番"
        Me.RIYOFTN_NO.MaxInputLength = 100
        Me.RIYOFTN_NO.Name = "RIYOFTN_NO"
        Me.RIYOFTN_NO.ReadOnly = True
        Me.RIYOFTN_NO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RIYOFTN_NO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RIYOFTN_NO.Width = 50
        '
        'RIYOFTN_MAXGAKU
        '
        Me.RIYOFTN_MAXGAKU.DataPropertyName = "RIYOFTN_MAXGAKU"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.RIYOFTN_MAXGAKU.DefaultCellStyle = DataGridViewCellStyle11
        Me.RIYOFTN_MAXGAKU.HeaderText = "利用者負担上限月額"
        Me.RIYOFTN_MAXGAKU.MaxInputLength = 100
        Me.RIYOFTN_MAXGAKU.Name = "RIYOFTN_MAXGAKU"
        Me.RIYOFTN_MAXGAKU.ReadOnly = True
        Me.RIYOFTN_MAXGAKU.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RIYOFTN_MAXGAKU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RIYOFTN_MAXGAKU.Width = 150
        '
        'TEKIYO_STR_YMD
        '
        Me.TEKIYO_STR_YMD.DataPropertyName = "TEKIYO_STR_YMD"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TEKIYO_STR_YMD.DefaultCellStyle = DataGridViewCellStyle12
        Me.TEKIYO_STR_YMD.HeaderText = "開始年月日"
        Me.TEKIYO_STR_YMD.MaxInputLength = 100
        Me.TEKIYO_STR_YMD.Name = "TEKIYO_STR_YMD"
        Me.TEKIYO_STR_YMD.ReadOnly = True
        Me.TEKIYO_STR_YMD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TEKIYO_STR_YMD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TEKIYO_STR_YMD.Width = 140
        '
        'TEKIYO_END_YMD
        '
        Me.TEKIYO_END_YMD.DataPropertyName = "TEKIYO_END_YMD"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TEKIYO_END_YMD.DefaultCellStyle = DataGridViewCellStyle13
        Me.TEKIYO_END_YMD.HeaderText = "終了年月日"
        Me.TEKIYO_END_YMD.MaxInputLength = 100
        Me.TEKIYO_END_YMD.Name = "TEKIYO_END_YMD"
        Me.TEKIYO_END_YMD.ReadOnly = True
        Me.TEKIYO_END_YMD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TEKIYO_END_YMD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TEKIYO_END_YMD.Width = 140
        '
        'txtRiyoFtnEnd_M
        '
        Me.txtRiyoFtnEnd_M.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRiyoFtnEnd_M.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiyoFtnEnd_M.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRiyoFtnEnd_M.Location = New System.Drawing.Point(444, 47)
        Me.txtRiyoFtnEnd_M.MaxLength = 2
        Me.txtRiyoFtnEnd_M.Name = "txtRiyoFtnEnd_M"
        Me.txtRiyoFtnEnd_M.Size = New System.Drawing.Size(18, 20)
        Me.txtRiyoFtnEnd_M.TabIndex = 8
        Me.txtRiyoFtnEnd_M.Text = "99"
        Me.txtRiyoFtnEnd_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRiyoFtnEnd_D
        '
        Me.txtRiyoFtnEnd_D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRiyoFtnEnd_D.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiyoFtnEnd_D.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRiyoFtnEnd_D.Location = New System.Drawing.Point(494, 47)
        Me.txtRiyoFtnEnd_D.MaxLength = 2
        Me.txtRiyoFtnEnd_D.Name = "txtRiyoFtnEnd_D"
        Me.txtRiyoFtnEnd_D.Size = New System.Drawing.Size(18, 20)
        Me.txtRiyoFtnEnd_D.TabIndex = 9
        Me.txtRiyoFtnEnd_D.Text = "99"
        Me.txtRiyoFtnEnd_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRiyoFtnEnd_Y
        '
        Me.txtRiyoFtnEnd_Y.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRiyoFtnEnd_Y.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiyoFtnEnd_Y.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRiyoFtnEnd_Y.Location = New System.Drawing.Point(394, 47)
        Me.txtRiyoFtnEnd_Y.MaxLength = 2
        Me.txtRiyoFtnEnd_Y.Name = "txtRiyoFtnEnd_Y"
        Me.txtRiyoFtnEnd_Y.Size = New System.Drawing.Size(18, 20)
        Me.txtRiyoFtnEnd_Y.TabIndex = 7
        Me.txtRiyoFtnEnd_Y.Text = "99"
        Me.txtRiyoFtnEnd_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRiyoFtnStr_M
        '
        Me.txtRiyoFtnStr_M.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRiyoFtnStr_M.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiyoFtnStr_M.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRiyoFtnStr_M.Location = New System.Drawing.Point(202, 47)
        Me.txtRiyoFtnStr_M.MaxLength = 2
        Me.txtRiyoFtnStr_M.Name = "txtRiyoFtnStr_M"
        Me.txtRiyoFtnStr_M.Size = New System.Drawing.Size(18, 20)
        Me.txtRiyoFtnStr_M.TabIndex = 4
        Me.txtRiyoFtnStr_M.Text = "99"
        Me.txtRiyoFtnStr_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRiyoFtnStr_D
        '
        Me.txtRiyoFtnStr_D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRiyoFtnStr_D.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiyoFtnStr_D.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRiyoFtnStr_D.Location = New System.Drawing.Point(252, 47)
        Me.txtRiyoFtnStr_D.MaxLength = 2
        Me.txtRiyoFtnStr_D.Name = "txtRiyoFtnStr_D"
        Me.txtRiyoFtnStr_D.Size = New System.Drawing.Size(18, 20)
        Me.txtRiyoFtnStr_D.TabIndex = 5
        Me.txtRiyoFtnStr_D.Text = "99"
        Me.txtRiyoFtnStr_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRiyoFtnStr_Y
        '
        Me.txtRiyoFtnStr_Y.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRiyoFtnStr_Y.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiyoFtnStr_Y.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRiyoFtnStr_Y.Location = New System.Drawing.Point(152, 47)
        Me.txtRiyoFtnStr_Y.MaxLength = 2
        Me.txtRiyoFtnStr_Y.Name = "txtRiyoFtnStr_Y"
        Me.txtRiyoFtnStr_Y.Size = New System.Drawing.Size(18, 20)
        Me.txtRiyoFtnStr_Y.TabIndex = 3
        Me.txtRiyoFtnStr_Y.Text = "99"
        Me.txtRiyoFtnStr_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRiyoFtnMaxGaku
        '
        Me.txtRiyoFtnMaxGaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRiyoFtnMaxGaku.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiyoFtnMaxGaku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRiyoFtnMaxGaku.Location = New System.Drawing.Point(153, 18)
        Me.txtRiyoFtnMaxGaku.MaxLength = 6
        Me.txtRiyoFtnMaxGaku.Name = "txtRiyoFtnMaxGaku"
        Me.txtRiyoFtnMaxGaku.Size = New System.Drawing.Size(120, 20)
        Me.txtRiyoFtnMaxGaku.TabIndex = 1
        Me.txtRiyoFtnMaxGaku.Text = "999999"
        Me.txtRiyoFtnMaxGaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnRiyoFtnAdd
        '
        Me.btnRiyoFtnAdd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRiyoFtnAdd.Location = New System.Drawing.Point(604, 48)
        Me.btnRiyoFtnAdd.Name = "btnRiyoFtnAdd"
        Me.btnRiyoFtnAdd.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRiyoFtnAdd.Size = New System.Drawing.Size(72, 30)
        Me.btnRiyoFtnAdd.TabIndex = 11
        Me.btnRiyoFtnAdd.Text = "追加"
        Me.btnRiyoFtnAdd.UseVisualStyleBackColor = True
        '
        'btnRiyoFtnClear
        '
        Me.btnRiyoFtnClear.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRiyoFtnClear.Location = New System.Drawing.Point(604, 12)
        Me.btnRiyoFtnClear.Name = "btnRiyoFtnClear"
        Me.btnRiyoFtnClear.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRiyoFtnClear.Size = New System.Drawing.Size(72, 30)
        Me.btnRiyoFtnClear.TabIndex = 10
        Me.btnRiyoFtnClear.Text = "クリア"
        Me.btnRiyoFtnClear.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(467, 41)
        Me.Label45.Name = "Label45"
        Me.Label45.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label45.Size = New System.Drawing.Size(22, 30)
        Me.Label45.TabIndex = 115
        Me.Label45.Text = "月"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(517, 41)
        Me.Label46.Name = "Label46"
        Me.Label46.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label46.Size = New System.Drawing.Size(22, 30)
        Me.Label46.TabIndex = 114
        Me.Label46.Text = "日"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(417, 41)
        Me.Label47.Name = "Label47"
        Me.Label47.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label47.Size = New System.Drawing.Size(22, 30)
        Me.Label47.TabIndex = 113
        Me.Label47.Text = "年"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(388, 41)
        Me.Label48.Name = "Label48"
        Me.Label48.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label48.Size = New System.Drawing.Size(151, 30)
        Me.Label48.TabIndex = 112
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRiyoFtnEnd_E
        '
        Me.cmbRiyoFtnEnd_E.BackColor = System.Drawing.Color.White
        Me.cmbRiyoFtnEnd_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRiyoFtnEnd_E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRiyoFtnEnd_E.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbRiyoFtnEnd_E.FormattingEnabled = True
        Me.cmbRiyoFtnEnd_E.IntegralHeight = False
        Me.cmbRiyoFtnEnd_E.Location = New System.Drawing.Point(328, 42)
        Me.cmbRiyoFtnEnd_E.MaxDropDownItems = 10
        Me.cmbRiyoFtnEnd_E.Name = "cmbRiyoFtnEnd_E"
        Me.cmbRiyoFtnEnd_E.Size = New System.Drawing.Size(60, 28)
        Me.cmbRiyoFtnEnd_E.TabIndex = 6
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(327, 41)
        Me.Label49.Name = "Label49"
        Me.Label49.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label49.Size = New System.Drawing.Size(62, 30)
        Me.Label49.TabIndex = 111
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(296, 41)
        Me.Label44.Name = "Label44"
        Me.Label44.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label44.Size = New System.Drawing.Size(32, 30)
        Me.Label44.TabIndex = 109
        Me.Label44.Text = "～"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(225, 41)
        Me.Label40.Name = "Label40"
        Me.Label40.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label40.Size = New System.Drawing.Size(22, 30)
        Me.Label40.TabIndex = 105
        Me.Label40.Text = "月"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(275, 41)
        Me.Label41.Name = "Label41"
        Me.Label41.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label41.Size = New System.Drawing.Size(22, 30)
        Me.Label41.TabIndex = 104
        Me.Label41.Text = "日"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(175, 41)
        Me.Label42.Name = "Label42"
        Me.Label42.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label42.Size = New System.Drawing.Size(22, 30)
        Me.Label42.TabIndex = 103
        Me.Label42.Text = "年"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(146, 41)
        Me.Label43.Name = "Label43"
        Me.Label43.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label43.Size = New System.Drawing.Size(151, 30)
        Me.Label43.TabIndex = 102
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRiyoFtnStr_E
        '
        Me.cmbRiyoFtnStr_E.BackColor = System.Drawing.Color.White
        Me.cmbRiyoFtnStr_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRiyoFtnStr_E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRiyoFtnStr_E.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbRiyoFtnStr_E.FormattingEnabled = True
        Me.cmbRiyoFtnStr_E.IntegralHeight = False
        Me.cmbRiyoFtnStr_E.Location = New System.Drawing.Point(86, 42)
        Me.cmbRiyoFtnStr_E.MaxDropDownItems = 10
        Me.cmbRiyoFtnStr_E.Name = "cmbRiyoFtnStr_E"
        Me.cmbRiyoFtnStr_E.Size = New System.Drawing.Size(60, 28)
        Me.cmbRiyoFtnStr_E.TabIndex = 2
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(12, 41)
        Me.Label38.Name = "Label38"
        Me.Label38.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label38.Size = New System.Drawing.Size(74, 30)
        Me.Label38.TabIndex = 100
        Me.Label38.Text = "適用期間"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(85, 41)
        Me.Label39.Name = "Label39"
        Me.Label39.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label39.Size = New System.Drawing.Size(62, 30)
        Me.Label39.TabIndex = 101
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(12, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label33.Size = New System.Drawing.Size(135, 30)
        Me.Label33.TabIndex = 60
        Me.Label33.Text = "利用者負担上限月額"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(146, 12)
        Me.Label36.Name = "Label36"
        Me.Label36.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label36.Size = New System.Drawing.Size(151, 30)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = "円"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'G050_Jyukyusya
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1084, 661)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.txtJidoBD_M)
        Me.Controls.Add(Me.txtJidoBD_D)
        Me.Controls.Add(Me.txtJidoBD_Y)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.cmbJidoBD_E)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.txtJksyBD_M)
        Me.Controls.Add(Me.txtJksyBD_D)
        Me.Controls.Add(Me.txtJksyBD_Y)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmbJksyBD_E)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnRegist)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnRefJksy)
        Me.Controls.Add(Me.txtJksyNo)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cmbJidoSex)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtJidoNameKanji)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtJidoNameKana)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.cmbJksySex)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtJksyNameKanji)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtJksyNameKana)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblRequired01)
        Me.Controls.Add(Me.lblOfficeNo)
        Me.Controls.Add(Me.lblKihon)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmbSyokisaiCityNo)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "G050_Jyukyusya"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ー受給者情報管理画面"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.dgvKeiyakuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dgvRiyoFtnList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
