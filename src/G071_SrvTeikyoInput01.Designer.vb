Partial Class G071_SrvTeikyoInput01
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnJksyRef = New System.Windows.Forms.Button()
        Me.txtJksyNo = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSrvTeikyoYM_M = New System.Windows.Forms.TextBox()
        Me.txtSrvTeikyoYM_Y = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblBorder_SrvTeikyoYM = New System.Windows.Forms.Label()
        Me.cmbSrvTeikyoYM_E = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSrvOfficeName = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSrvRiyoFtnMaxGaku = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dgvMeisai = New System.Windows.Forms.DataGridView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblSrvJksyName = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblSrvJidoName = New System.Windows.Forms.Label()
        Me.lblSrvCityName = New System.Windows.Forms.Label()
        Me.btnItemPast = New System.Windows.Forms.Button()
        Me.btnRowAdd = New System.Windows.Forms.Button()
        Me.btnRowDel = New System.Windows.Forms.Button()
        Me.btnRowCopy = New System.Windows.Forms.Button()
        Me.btnRowPast = New System.Windows.Forms.Button()
        Me.btnItemCopy = New System.Windows.Forms.Button()
        Me.dgvTotal = New System.Windows.Forms.DataGridView()
        Me.KETTEI_SRV_CD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIYO_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_SANTEIGAI_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_SANTEI_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSrvDelete = New System.Windows.Forms.Button()
        Me.btnSrvRegist = New System.Windows.Forms.Button()
        Me.btnSrvClose = New System.Windows.Forms.Button()
        Me.btnSrvClear = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dgvKeiyaku = New System.Windows.Forms.DataGridView()
        Me.KT_SRV_CD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHIKYURYO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SRVMEISAINO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WEEK = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRV_STA_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRV_END_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NEXT_DAY = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.JITSURIYO_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SANTEIGAI_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SANTEI_TIME_NUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEIKYU_SRV = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.GO_OUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OSAKA_GO_OUT_PURPOSE = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.OSAKA_GO_OUT_DISTINATION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRVTEIKYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvKeiyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(1210, 48)
        Me.lblTitle.TabIndex = 10
        Me.lblTitle.Text = "移動支援サービス提供実績記録票入力"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnJksyRef
        '
        Me.btnJksyRef.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJksyRef.Location = New System.Drawing.Point(268, 110)
        Me.btnJksyRef.Name = "btnJksyRef"
        Me.btnJksyRef.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnJksyRef.Size = New System.Drawing.Size(60, 28)
        Me.btnJksyRef.TabIndex = 4
        Me.btnJksyRef.Text = "参照"
        Me.btnJksyRef.UseVisualStyleBackColor = True
        '
        'txtJksyNo
        '
        Me.txtJksyNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJksyNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJksyNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJksyNo.Location = New System.Drawing.Point(155, 114)
        Me.txtJksyNo.MaxLength = 10
        Me.txtJksyNo.Name = "txtJksyNo"
        Me.txtJksyNo.Size = New System.Drawing.Size(109, 20)
        Me.txtJksyNo.TabIndex = 3
        Me.txtJksyNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(149, 109)
        Me.Label31.Name = "Label31"
        Me.Label31.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label31.Size = New System.Drawing.Size(180, 30)
        Me.Label31.TabIndex = 103
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(115, 115)
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New System.Windows.Forms.Padding(1)
        Me.Label21.Size = New System.Drawing.Size(29, 18)
        Me.Label21.TabIndex = 101
        Me.Label21.Text = "必須"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(20, 109)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label22.Size = New System.Drawing.Size(130, 30)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = " 受給者証番号"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(130, 30)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = " 提供年月"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSrvTeikyoYM_M
        '
        Me.txtSrvTeikyoYM_M.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSrvTeikyoYM_M.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSrvTeikyoYM_M.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSrvTeikyoYM_M.Location = New System.Drawing.Point(266, 86)
        Me.txtSrvTeikyoYM_M.MaxLength = 2
        Me.txtSrvTeikyoYM_M.Name = "txtSrvTeikyoYM_M"
        Me.txtSrvTeikyoYM_M.Size = New System.Drawing.Size(18, 20)
        Me.txtSrvTeikyoYM_M.TabIndex = 2
        Me.txtSrvTeikyoYM_M.Text = "99"
        Me.txtSrvTeikyoYM_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSrvTeikyoYM_Y
        '
        Me.txtSrvTeikyoYM_Y.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSrvTeikyoYM_Y.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSrvTeikyoYM_Y.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSrvTeikyoYM_Y.Location = New System.Drawing.Point(216, 86)
        Me.txtSrvTeikyoYM_Y.MaxLength = 2
        Me.txtSrvTeikyoYM_Y.Name = "txtSrvTeikyoYM_Y"
        Me.txtSrvTeikyoYM_Y.Size = New System.Drawing.Size(18, 20)
        Me.txtSrvTeikyoYM_Y.TabIndex = 1
        Me.txtSrvTeikyoYM_Y.Text = "99"
        Me.txtSrvTeikyoYM_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(289, 80)
        Me.Label40.Name = "Label40"
        Me.Label40.Padding = New System.Windows.Forms.Padding(2, 2, 0, 0)
        Me.Label40.Size = New System.Drawing.Size(40, 30)
        Me.Label40.TabIndex = 116
        Me.Label40.Text = "月分"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(239, 80)
        Me.Label42.Name = "Label42"
        Me.Label42.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label42.Size = New System.Drawing.Size(22, 30)
        Me.Label42.TabIndex = 114
        Me.Label42.Text = "年"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBorder_SrvTeikyoYM
        '
        Me.lblBorder_SrvTeikyoYM.BackColor = System.Drawing.Color.White
        Me.lblBorder_SrvTeikyoYM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBorder_SrvTeikyoYM.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBorder_SrvTeikyoYM.Location = New System.Drawing.Point(210, 80)
        Me.lblBorder_SrvTeikyoYM.Name = "lblBorder_SrvTeikyoYM"
        Me.lblBorder_SrvTeikyoYM.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblBorder_SrvTeikyoYM.Size = New System.Drawing.Size(119, 30)
        Me.lblBorder_SrvTeikyoYM.TabIndex = 113
        Me.lblBorder_SrvTeikyoYM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSrvTeikyoYM_E
        '
        Me.cmbSrvTeikyoYM_E.BackColor = System.Drawing.Color.White
        Me.cmbSrvTeikyoYM_E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSrvTeikyoYM_E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSrvTeikyoYM_E.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSrvTeikyoYM_E.FormattingEnabled = True
        Me.cmbSrvTeikyoYM_E.IntegralHeight = False
        Me.cmbSrvTeikyoYM_E.Location = New System.Drawing.Point(150, 81)
        Me.cmbSrvTeikyoYM_E.MaxDropDownItems = 10
        Me.cmbSrvTeikyoYM_E.Name = "cmbSrvTeikyoYM_E"
        Me.cmbSrvTeikyoYM_E.Size = New System.Drawing.Size(60, 28)
        Me.cmbSrvTeikyoYM_E.TabIndex = 0
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(149, 80)
        Me.Label39.Name = "Label39"
        Me.Label39.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label39.Size = New System.Drawing.Size(62, 30)
        Me.Label39.TabIndex = 0
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(115, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(1)
        Me.Label2.Size = New System.Drawing.Size(29, 18)
        Me.Label2.TabIndex = 120
        Me.Label2.Text = "必須"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(328, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(92, 30)
        Me.Label3.TabIndex = 121
        Me.Label3.Text = " 事業所名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSrvOfficeName
        '
        Me.lblSrvOfficeName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSrvOfficeName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSrvOfficeName.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSrvOfficeName.Location = New System.Drawing.Point(419, 80)
        Me.lblSrvOfficeName.Name = "lblSrvOfficeName"
        Me.lblSrvOfficeName.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSrvOfficeName.Size = New System.Drawing.Size(514, 30)
        Me.lblSrvOfficeName.TabIndex = 123
        Me.lblSrvOfficeName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(328, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label6.Size = New System.Drawing.Size(142, 30)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = " 利用者負担上限月額"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSrvRiyoFtnMaxGaku
        '
        Me.lblSrvRiyoFtnMaxGaku.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSrvRiyoFtnMaxGaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSrvRiyoFtnMaxGaku.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSrvRiyoFtnMaxGaku.Location = New System.Drawing.Point(469, 138)
        Me.lblSrvRiyoFtnMaxGaku.Name = "lblSrvRiyoFtnMaxGaku"
        Me.lblSrvRiyoFtnMaxGaku.Padding = New System.Windows.Forms.Padding(0, 1, 2, 0)
        Me.lblSrvRiyoFtnMaxGaku.Size = New System.Drawing.Size(162, 30)
        Me.lblSrvRiyoFtnMaxGaku.TabIndex = 129
        Me.lblSrvRiyoFtnMaxGaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(328, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label9.Size = New System.Drawing.Size(92, 30)
        Me.Label9.TabIndex = 130
        Me.Label9.Text = " 受給者氏名"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvMeisai
        '
        Me.dgvMeisai.AllowUserToAddRows = False
        Me.dgvMeisai.AllowUserToDeleteRows = False
        Me.dgvMeisai.AllowUserToResizeColumns = False
        Me.dgvMeisai.AllowUserToResizeRows = False
        Me.dgvMeisai.BackgroundColor = System.Drawing.Color.White
        Me.dgvMeisai.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMeisai.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMeisai.ColumnHeadersHeight = 24
        Me.dgvMeisai.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMeisai.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SRVMEISAINO, Me.DAY, Me.WEEK, Me.SRV_STA_TIME, Me.SRV_END_TIME, Me.NEXT_DAY, Me.JITSURIYO_TIME, Me.SANTEIGAI_TIME, Me.SANTEI_TIME_NUM, Me.SEIKYU_SRV, Me.GO_OUT, Me.OSAKA_GO_OUT_PURPOSE, Me.OSAKA_GO_OUT_DISTINATION, Me.SRVTEIKYO_NAME})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMeisai.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvMeisai.EnableHeadersVisualStyles = False
        Me.dgvMeisai.Location = New System.Drawing.Point(20, 328)
        Me.dgvMeisai.Name = "dgvMeisai"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMeisai.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMeisai.RowHeadersWidth = 30
        Me.dgvMeisai.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvMeisai.RowTemplate.Height = 20
        Me.dgvMeisai.Size = New System.Drawing.Size(1080, 324)
        Me.dgvMeisai.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(630, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label10.Size = New System.Drawing.Size(92, 30)
        Me.Label10.TabIndex = 132
        Me.Label10.Text = " 障害児氏名"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSrvJksyName
        '
        Me.lblSrvJksyName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSrvJksyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSrvJksyName.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSrvJksyName.Location = New System.Drawing.Point(419, 109)
        Me.lblSrvJksyName.Name = "lblSrvJksyName"
        Me.lblSrvJksyName.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSrvJksyName.Size = New System.Drawing.Size(212, 30)
        Me.lblSrvJksyName.TabIndex = 134
        Me.lblSrvJksyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(20, 138)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label11.Size = New System.Drawing.Size(77, 30)
        Me.Label11.TabIndex = 135
        Me.Label11.Text = " 市町村名"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSrvJidoName
        '
        Me.lblSrvJidoName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSrvJidoName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSrvJidoName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSrvJidoName.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSrvJidoName.Location = New System.Drawing.Point(721, 109)
        Me.lblSrvJidoName.Name = "lblSrvJidoName"
        Me.lblSrvJidoName.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSrvJidoName.Size = New System.Drawing.Size(212, 30)
        Me.lblSrvJidoName.TabIndex = 137
        Me.lblSrvJidoName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSrvCityName
        '
        Me.lblSrvCityName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSrvCityName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSrvCityName.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSrvCityName.Location = New System.Drawing.Point(96, 138)
        Me.lblSrvCityName.Name = "lblSrvCityName"
        Me.lblSrvCityName.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSrvCityName.Size = New System.Drawing.Size(233, 30)
        Me.lblSrvCityName.TabIndex = 139
        Me.lblSrvCityName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnItemPast
        '
        Me.btnItemPast.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnItemPast.Location = New System.Drawing.Point(550, 295)
        Me.btnItemPast.Name = "btnItemPast"
        Me.btnItemPast.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnItemPast.Size = New System.Drawing.Size(100, 26)
        Me.btnItemPast.TabIndex = 11
        Me.btnItemPast.Text = "項目貼り付け"
        Me.btnItemPast.UseVisualStyleBackColor = True
        '
        'btnRowAdd
        '
        Me.btnRowAdd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRowAdd.Location = New System.Drawing.Point(20, 295)
        Me.btnRowAdd.Name = "btnRowAdd"
        Me.btnRowAdd.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnRowAdd.Size = New System.Drawing.Size(100, 26)
        Me.btnRowAdd.TabIndex = 6
        Me.btnRowAdd.Text = "行追加"
        Me.btnRowAdd.UseVisualStyleBackColor = True
        '
        'btnRowDel
        '
        Me.btnRowDel.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRowDel.Location = New System.Drawing.Point(126, 295)
        Me.btnRowDel.Name = "btnRowDel"
        Me.btnRowDel.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnRowDel.Size = New System.Drawing.Size(100, 26)
        Me.btnRowDel.TabIndex = 7
        Me.btnRowDel.Text = "行削除"
        Me.btnRowDel.UseVisualStyleBackColor = True
        '
        'btnRowCopy
        '
        Me.btnRowCopy.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRowCopy.Location = New System.Drawing.Point(232, 295)
        Me.btnRowCopy.Name = "btnRowCopy"
        Me.btnRowCopy.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnRowCopy.Size = New System.Drawing.Size(100, 26)
        Me.btnRowCopy.TabIndex = 8
        Me.btnRowCopy.Text = "行コピー"
        Me.btnRowCopy.UseVisualStyleBackColor = True
        '
        'btnRowPast
        '
        Me.btnRowPast.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRowPast.Location = New System.Drawing.Point(338, 295)
        Me.btnRowPast.Name = "btnRowPast"
        Me.btnRowPast.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnRowPast.Size = New System.Drawing.Size(100, 26)
        Me.btnRowPast.TabIndex = 9
        Me.btnRowPast.Text = "行貼り付け"
        Me.btnRowPast.UseVisualStyleBackColor = True
        '
        'btnItemCopy
        '
        Me.btnItemCopy.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnItemCopy.Location = New System.Drawing.Point(444, 295)
        Me.btnItemCopy.Name = "btnItemCopy"
        Me.btnItemCopy.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnItemCopy.Size = New System.Drawing.Size(100, 26)
        Me.btnItemCopy.TabIndex = 10
        Me.btnItemCopy.Text = "項目コピー"
        Me.btnItemCopy.UseVisualStyleBackColor = True
        '
        'dgvTotal
        '
        Me.dgvTotal.AllowUserToAddRows = False
        Me.dgvTotal.AllowUserToDeleteRows = False
        Me.dgvTotal.AllowUserToResizeColumns = False
        Me.dgvTotal.AllowUserToResizeRows = False
        Me.dgvTotal.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTotal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvTotal.ColumnHeadersHeight = 24
        Me.dgvTotal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvTotal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KETTEI_SRV_CD, Me.RIYO_TIME, Me.TOTAL_SANTEIGAI_TIME, Me.TOTAL_SANTEI_TIME})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTotal.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvTotal.EnableHeadersVisualStyles = False
        Me.dgvTotal.Location = New System.Drawing.Point(341, 199)
        Me.dgvTotal.Name = "dgvTotal"
        Me.dgvTotal.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTotal.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvTotal.RowHeadersVisible = False
        Me.dgvTotal.RowHeadersWidth = 40
        Me.dgvTotal.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvTotal.RowTemplate.Height = 24
        Me.dgvTotal.RowTemplate.ReadOnly = True
        Me.dgvTotal.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvTotal.Size = New System.Drawing.Size(492, 90)
        Me.dgvTotal.TabIndex = 153
        '
        'KETTEI_SRV_CD
        '
        Me.KETTEI_SRV_CD.DataPropertyName = "KETTEI_SRV_CD"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        Me.KETTEI_SRV_CD.DefaultCellStyle = DataGridViewCellStyle7
        Me.KETTEI_SRV_CD.HeaderText = "決定サービスコード"
        Me.KETTEI_SRV_CD.Name = "KETTEI_SRV_CD"
        Me.KETTEI_SRV_CD.ReadOnly = True
        Me.KETTEI_SRV_CD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KETTEI_SRV_CD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KETTEI_SRV_CD.Width = 150
        '
        'RIYO_TIME
        '
        Me.RIYO_TIME.DataPropertyName = "RIYO_TIME"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RIYO_TIME.DefaultCellStyle = DataGridViewCellStyle8
        Me.RIYO_TIME.HeaderText = "実利用時間"
        Me.RIYO_TIME.MaxInputLength = 50
        Me.RIYO_TIME.Name = "RIYO_TIME"
        Me.RIYO_TIME.ReadOnly = True
        Me.RIYO_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RIYO_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RIYO_TIME.Width = 110
        '
        'TOTAL_SANTEIGAI_TIME
        '
        Me.TOTAL_SANTEIGAI_TIME.DataPropertyName = "TOTAL_SANTEIGAI_TIME"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.TOTAL_SANTEIGAI_TIME.DefaultCellStyle = DataGridViewCellStyle9
        Me.TOTAL_SANTEIGAI_TIME.HeaderText = "算定外時間"
        Me.TOTAL_SANTEIGAI_TIME.MaxInputLength = 5
        Me.TOTAL_SANTEIGAI_TIME.Name = "TOTAL_SANTEIGAI_TIME"
        Me.TOTAL_SANTEIGAI_TIME.ReadOnly = True
        Me.TOTAL_SANTEIGAI_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TOTAL_SANTEIGAI_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TOTAL_SANTEIGAI_TIME.Width = 110
        '
        'TOTAL_SANTEI_TIME
        '
        Me.TOTAL_SANTEI_TIME.DataPropertyName = "TOTAL_SANTEI_TIME"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.TOTAL_SANTEI_TIME.DefaultCellStyle = DataGridViewCellStyle10
        Me.TOTAL_SANTEI_TIME.HeaderText = "算定時間"
        Me.TOTAL_SANTEI_TIME.MaxInputLength = 25
        Me.TOTAL_SANTEI_TIME.Name = "TOTAL_SANTEI_TIME"
        Me.TOTAL_SANTEI_TIME.ReadOnly = True
        Me.TOTAL_SANTEI_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TOTAL_SANTEI_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TOTAL_SANTEI_TIME.Width = 110
        '
        'btnSrvDelete
        '
        Me.btnSrvDelete.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSrvDelete.Location = New System.Drawing.Point(1118, 552)
        Me.btnSrvDelete.Name = "btnSrvDelete"
        Me.btnSrvDelete.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnSrvDelete.Size = New System.Drawing.Size(100, 44)
        Me.btnSrvDelete.TabIndex = 14
        Me.btnSrvDelete.Text = "削除"
        Me.btnSrvDelete.UseVisualStyleBackColor = True
        '
        'btnSrvRegist
        '
        Me.btnSrvRegist.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSrvRegist.Location = New System.Drawing.Point(1118, 436)
        Me.btnSrvRegist.Name = "btnSrvRegist"
        Me.btnSrvRegist.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnSrvRegist.Size = New System.Drawing.Size(100, 44)
        Me.btnSrvRegist.TabIndex = 12
        Me.btnSrvRegist.Text = "登録"
        Me.btnSrvRegist.UseVisualStyleBackColor = True
        '
        'btnSrvClose
        '
        Me.btnSrvClose.CausesValidation = False
        Me.btnSrvClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSrvClose.Location = New System.Drawing.Point(1118, 610)
        Me.btnSrvClose.Name = "btnSrvClose"
        Me.btnSrvClose.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnSrvClose.Size = New System.Drawing.Size(100, 44)
        Me.btnSrvClose.TabIndex = 15
        Me.btnSrvClose.Text = "閉じる"
        Me.btnSrvClose.UseVisualStyleBackColor = True
        '
        'btnSrvClear
        '
        Me.btnSrvClear.CausesValidation = False
        Me.btnSrvClear.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSrvClear.Location = New System.Drawing.Point(1118, 494)
        Me.btnSrvClear.Name = "btnSrvClear"
        Me.btnSrvClear.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnSrvClear.Size = New System.Drawing.Size(100, 44)
        Me.btnSrvClear.TabIndex = 13
        Me.btnSrvClear.Text = "クリア"
        Me.btnSrvClear.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(337, 176)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 23)
        Me.Label14.TabIndex = 158
        Me.Label14.Text = "合計"
        '
        'dgvKeiyaku
        '
        Me.dgvKeiyaku.AllowUserToAddRows = False
        Me.dgvKeiyaku.AllowUserToDeleteRows = False
        Me.dgvKeiyaku.AllowUserToResizeColumns = False
        Me.dgvKeiyaku.AllowUserToResizeRows = False
        Me.dgvKeiyaku.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKeiyaku.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvKeiyaku.ColumnHeadersHeight = 24
        Me.dgvKeiyaku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvKeiyaku.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KT_SRV_CD, Me.SHIKYURYO})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKeiyaku.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvKeiyaku.EnableHeadersVisualStyles = False
        Me.dgvKeiyaku.Location = New System.Drawing.Point(20, 199)
        Me.dgvKeiyaku.Name = "dgvKeiyaku"
        Me.dgvKeiyaku.ReadOnly = True
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvKeiyaku.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvKeiyaku.RowHeadersVisible = False
        Me.dgvKeiyaku.RowHeadersWidth = 40
        Me.dgvKeiyaku.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvKeiyaku.RowTemplate.Height = 24
        Me.dgvKeiyaku.RowTemplate.ReadOnly = True
        Me.dgvKeiyaku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvKeiyaku.Size = New System.Drawing.Size(312, 90)
        Me.dgvKeiyaku.TabIndex = 159
        '
        'KT_SRV_CD
        '
        Me.KT_SRV_CD.DataPropertyName = "KETTEI_SRV_CD"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        Me.KT_SRV_CD.DefaultCellStyle = DataGridViewCellStyle14
        Me.KT_SRV_CD.HeaderText = "決定サービスコード"
        Me.KT_SRV_CD.MaxInputLength = 50
        Me.KT_SRV_CD.Name = "KT_SRV_CD"
        Me.KT_SRV_CD.ReadOnly = True
        Me.KT_SRV_CD.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KT_SRV_CD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.KT_SRV_CD.Width = 150
        '
        'SHIKYURYO
        '
        Me.SHIKYURYO.DataPropertyName = "SHIKYURYO"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        Me.SHIKYURYO.DefaultCellStyle = DataGridViewCellStyle15
        Me.SHIKYURYO.HeaderText = "契約支給量"
        Me.SHIKYURYO.MaxInputLength = 5
        Me.SHIKYURYO.Name = "SHIKYURYO"
        Me.SHIKYURYO.ReadOnly = True
        Me.SHIKYURYO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SHIKYURYO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SHIKYURYO.Width = 150
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 23)
        Me.Label4.TabIndex = 160
        Me.Label4.Text = "契約支給量"
        '
        'SRVMEISAINO
        '
        Me.SRVMEISAINO.DataPropertyName = "SRVMEISAINO"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SRVMEISAINO.DefaultCellStyle = DataGridViewCellStyle16
        Me.SRVMEISAINO.HeaderText = "No."
        Me.SRVMEISAINO.MaxInputLength = 3
        Me.SRVMEISAINO.Name = "SRVMEISAINO"
        Me.SRVMEISAINO.ReadOnly = True
        Me.SRVMEISAINO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SRVMEISAINO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SRVMEISAINO.Width = 35
        '
        'DAY
        '
        Me.DAY.DataPropertyName = "DAY"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DAY.DefaultCellStyle = DataGridViewCellStyle17
        Me.DAY.HeaderText = "日付"
        Me.DAY.MaxInputLength = 2
        Me.DAY.Name = "DAY"
        Me.DAY.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DAY.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DAY.Width = 35
        '
        'WEEK
        '
        Me.WEEK.DataPropertyName = "WEEK"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WEEK.DefaultCellStyle = DataGridViewCellStyle18
        Me.WEEK.HeaderText = "曜日"
        Me.WEEK.MaxInputLength = 1
        Me.WEEK.Name = "WEEK"
        Me.WEEK.ReadOnly = True
        Me.WEEK.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WEEK.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WEEK.Width = 35
        '
        'SRV_STA_TIME
        '
        Me.SRV_STA_TIME.DataPropertyName = "SRV_STA_TIME"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SRV_STA_TIME.DefaultCellStyle = DataGridViewCellStyle19
        Me.SRV_STA_TIME.HeaderText = "開始時間"
        Me.SRV_STA_TIME.MaxInputLength = 5
        Me.SRV_STA_TIME.Name = "SRV_STA_TIME"
        Me.SRV_STA_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SRV_STA_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SRV_STA_TIME.Width = 65
        '
        'SRV_END_TIME
        '
        Me.SRV_END_TIME.DataPropertyName = "SRV_END_TIME"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.SRV_END_TIME.DefaultCellStyle = DataGridViewCellStyle20
        Me.SRV_END_TIME.HeaderText = "終了時間"
        Me.SRV_END_TIME.MaxInputLength = 5
        Me.SRV_END_TIME.Name = "SRV_END_TIME"
        Me.SRV_END_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SRV_END_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SRV_END_TIME.Width = 65
        '
        'NEXT_DAY
        '
        Me.NEXT_DAY.DataPropertyName = "NEXT_DAY"
        Me.NEXT_DAY.FalseValue = "0"
        Me.NEXT_DAY.HeaderText = "翌日"
        Me.NEXT_DAY.Name = "NEXT_DAY"
        Me.NEXT_DAY.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NEXT_DAY.TrueValue = "1"
        Me.NEXT_DAY.Width = 35
        '
        'JITSURIYO_TIME
        '
        Me.JITSURIYO_TIME.DataPropertyName = "JITSURIYO_TIME"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JITSURIYO_TIME.DefaultCellStyle = DataGridViewCellStyle21
        Me.JITSURIYO_TIME.HeaderText = "実利用時間"
        Me.JITSURIYO_TIME.MaxInputLength = 5
        Me.JITSURIYO_TIME.Name = "JITSURIYO_TIME"
        Me.JITSURIYO_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JITSURIYO_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JITSURIYO_TIME.Width = 75
        '
        'SANTEIGAI_TIME
        '
        Me.SANTEIGAI_TIME.DataPropertyName = "SANTEIGAI_TIME"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.SANTEIGAI_TIME.DefaultCellStyle = DataGridViewCellStyle22
        Me.SANTEIGAI_TIME.HeaderText = "算定外時間"
        Me.SANTEIGAI_TIME.MaxInputLength = 5
        Me.SANTEIGAI_TIME.Name = "SANTEIGAI_TIME"
        Me.SANTEIGAI_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SANTEIGAI_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SANTEIGAI_TIME.Width = 75
        '
        'SANTEI_TIME_NUM
        '
        Me.SANTEI_TIME_NUM.DataPropertyName = "SANTEI_TIME_NUM"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.SANTEI_TIME_NUM.DefaultCellStyle = DataGridViewCellStyle23
        Me.SANTEI_TIME_NUM.HeaderText = "算定時間"
        Me.SANTEI_TIME_NUM.MaxInputLength = 5
        Me.SANTEI_TIME_NUM.Name = "SANTEI_TIME_NUM"
        Me.SANTEI_TIME_NUM.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SANTEI_TIME_NUM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SANTEI_TIME_NUM.Width = 65
        '
        'SEIKYU_SRV
        '
        Me.SEIKYU_SRV.DataPropertyName = "SEIKYU_SRV"
        DataGridViewCellStyle24.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SEIKYU_SRV.DefaultCellStyle = DataGridViewCellStyle24
        Me.SEIKYU_SRV.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.SEIKYU_SRV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SEIKYU_SRV.HeaderText = "請求サービス"
        Me.SEIKYU_SRV.MaxDropDownItems = 10
        Me.SEIKYU_SRV.Name = "SEIKYU_SRV"
        Me.SEIKYU_SRV.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SEIKYU_SRV.Width = 200
        '
        'GO_OUT
        '
        Me.GO_OUT.DataPropertyName = "GO_OUT"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GO_OUT.DefaultCellStyle = DataGridViewCellStyle25
        Me.GO_OUT.HeaderText = "外出目的や行き先など"
        Me.GO_OUT.MaxInputLength = 50
        Me.GO_OUT.Name = "GO_OUT"
        Me.GO_OUT.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GO_OUT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GO_OUT.ToolTipText = "○○"
        Me.GO_OUT.Width = 225
        '
        'OSAKA_GO_OUT_PURPOSE
        '
        Me.OSAKA_GO_OUT_PURPOSE.DataPropertyName = "OSAKA_GO_OUT_PURPOSE"
        DataGridViewCellStyle26.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OSAKA_GO_OUT_PURPOSE.DefaultCellStyle = DataGridViewCellStyle26
        Me.OSAKA_GO_OUT_PURPOSE.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.OSAKA_GO_OUT_PURPOSE.DropDownWidth = 150
        Me.OSAKA_GO_OUT_PURPOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OSAKA_GO_OUT_PURPOSE.HeaderText = "外出目的"
        Me.OSAKA_GO_OUT_PURPOSE.MaxDropDownItems = 10
        Me.OSAKA_GO_OUT_PURPOSE.Name = "OSAKA_GO_OUT_PURPOSE"
        Me.OSAKA_GO_OUT_PURPOSE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OSAKA_GO_OUT_PURPOSE.Visible = False
        Me.OSAKA_GO_OUT_PURPOSE.Width = 125
        '
        'OSAKA_GO_OUT_DISTINATION
        '
        Me.OSAKA_GO_OUT_DISTINATION.DataPropertyName = "OSAKA_GO_OUT_DISTINATION"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OSAKA_GO_OUT_DISTINATION.DefaultCellStyle = DataGridViewCellStyle27
        Me.OSAKA_GO_OUT_DISTINATION.HeaderText = "行き先など"
        Me.OSAKA_GO_OUT_DISTINATION.MaxInputLength = 30
        Me.OSAKA_GO_OUT_DISTINATION.Name = "OSAKA_GO_OUT_DISTINATION"
        Me.OSAKA_GO_OUT_DISTINATION.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OSAKA_GO_OUT_DISTINATION.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OSAKA_GO_OUT_DISTINATION.Visible = False
        '
        'SRVTEIKYO_NAME
        '
        Me.SRVTEIKYO_NAME.DataPropertyName = "SRVTEIKYO_NAME"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle28.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.SRVTEIKYO_NAME.DefaultCellStyle = DataGridViewCellStyle28
        Me.SRVTEIKYO_NAME.HeaderText = "サービス提供者名"
        Me.SRVTEIKYO_NAME.MaxInputLength = 50
        Me.SRVTEIKYO_NAME.Name = "SRVTEIKYO_NAME"
        Me.SRVTEIKYO_NAME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SRVTEIKYO_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SRVTEIKYO_NAME.Width = 125
        '
        'G071_SrvTeikyoInput01
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1234, 671)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dgvKeiyaku)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnSrvClear)
        Me.Controls.Add(Me.btnSrvClose)
        Me.Controls.Add(Me.btnSrvRegist)
        Me.Controls.Add(Me.btnSrvDelete)
        Me.Controls.Add(Me.dgvTotal)
        Me.Controls.Add(Me.btnItemCopy)
        Me.Controls.Add(Me.btnRowPast)
        Me.Controls.Add(Me.btnRowCopy)
        Me.Controls.Add(Me.btnRowDel)
        Me.Controls.Add(Me.btnRowAdd)
        Me.Controls.Add(Me.btnItemPast)
        Me.Controls.Add(Me.lblSrvCityName)
        Me.Controls.Add(Me.lblSrvJidoName)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblSrvJksyName)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.dgvMeisai)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblSrvRiyoFtnMaxGaku)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblSrvOfficeName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSrvTeikyoYM_M)
        Me.Controls.Add(Me.txtSrvTeikyoYM_Y)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.lblBorder_SrvTeikyoYM)
        Me.Controls.Add(Me.cmbSrvTeikyoYM_E)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnJksyRef)
        Me.Controls.Add(Me.txtJksyNo)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "G071_SrvTeikyoInput01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ーサービス提供実績記録票入力画面"
        CType(Me.dgvMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvKeiyaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
