Partial Class G072_SrvTeikyoInput02
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblSrvCityName = New System.Windows.Forms.Label()
        Me.lblSrvJidoName = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblSrvJksyName = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblSrvRiyoFtnMaxGaku = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSrvOfficeName = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSrvTeikyoYM_M = New System.Windows.Forms.TextBox()
        Me.txtSrvTeikyoYM_Y = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblBorder_SrvTeikyoYM = New System.Windows.Forms.Label()
        Me.cmbSrvTeikyoYM_E = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnJksyRef = New System.Windows.Forms.Button()
        Me.txtJksyNo = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.dgvMeisai = New System.Windows.Forms.DataGridView()
        Me.btnItemCopy = New System.Windows.Forms.Button()
        Me.btnRowPast = New System.Windows.Forms.Button()
        Me.btnRowCopy = New System.Windows.Forms.Button()
        Me.btnRowDel = New System.Windows.Forms.Button()
        Me.btnRowAdd = New System.Windows.Forms.Button()
        Me.btnItemPast = New System.Windows.Forms.Button()
        Me.btnSrvClear = New System.Windows.Forms.Button()
        Me.btnSrvClose = New System.Windows.Forms.Button()
        Me.btnSrvRegist = New System.Windows.Forms.Button()
        Me.btnSrvDelete = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dgvTotal = New System.Windows.Forms.DataGridView()
        Me.KETTEI_SRV_CD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RIYO_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_SANTEI_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgvKeiyaku = New System.Windows.Forms.DataGridView()
        Me.KT_SRV_CD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHIKYURYO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRVMEISAINO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WEEK = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRV_STA_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRV_END_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NEXT_DAY = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.JITSURIYO_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SANTEI_TIME_NUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEIKYU_SRV = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SYTAVEL_SOGEI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYTAVEL_TYOKYORI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYTAVEL_SYOKUJI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYTAVEL_JYUDO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYTAVEL_NYUYOKU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYTAVEL_IRYOCARE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SRVTEIKYO_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvKeiyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.lblSrvCityName.TabIndex = 180
        Me.lblSrvCityName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSrvJidoName
        '
        Me.lblSrvJidoName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSrvJidoName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSrvJidoName.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSrvJidoName.Location = New System.Drawing.Point(721, 109)
        Me.lblSrvJidoName.Name = "lblSrvJidoName"
        Me.lblSrvJidoName.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSrvJidoName.Size = New System.Drawing.Size(212, 30)
        Me.lblSrvJidoName.TabIndex = 178
        Me.lblSrvJidoName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label11.TabIndex = 176
        Me.Label11.Text = " 市町村名"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblSrvJksyName.TabIndex = 175
        Me.lblSrvJksyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label10.TabIndex = 173
        Me.Label10.Text = " 障害児氏名"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label9.TabIndex = 171
        Me.Label9.Text = " 受給者氏名"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblSrvRiyoFtnMaxGaku.TabIndex = 170
        Me.lblSrvRiyoFtnMaxGaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.Label6.TabIndex = 166
        Me.Label6.Text = " 利用者負担上限月額"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblSrvOfficeName.TabIndex = 164
        Me.lblSrvOfficeName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label3.TabIndex = 162
        Me.Label3.Text = " 事業所名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(115, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(1)
        Me.Label2.Size = New System.Drawing.Size(29, 18)
        Me.Label2.TabIndex = 161
        Me.Label2.Text = "必須"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Label40.TabIndex = 158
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
        Me.Label42.TabIndex = 157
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
        Me.lblBorder_SrvTeikyoYM.TabIndex = 156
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
        Me.Label39.TabIndex = 155
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label1.TabIndex = 153
        Me.Label1.Text = " 提供年月"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label31.TabIndex = 151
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
        Me.Label21.TabIndex = 149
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
        Me.Label22.TabIndex = 148
        Me.Label22.Text = " 受給者証番号"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Size = New System.Drawing.Size(1210, 48)
        Me.lblTitle.TabIndex = 147
        Me.lblTitle.Text = "日中一時支援サービス提供実績記録票入力"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvMeisai
        '
        Me.dgvMeisai.AllowUserToAddRows = False
        Me.dgvMeisai.AllowUserToDeleteRows = False
        Me.dgvMeisai.AllowUserToResizeColumns = False
        Me.dgvMeisai.AllowUserToResizeRows = False
        Me.dgvMeisai.BackgroundColor = System.Drawing.Color.White
        Me.dgvMeisai.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMeisai.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvMeisai.ColumnHeadersHeight = 24
        Me.dgvMeisai.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMeisai.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SRVMEISAINO, Me.DAY, Me.WEEK, Me.SRV_STA_TIME, Me.SRV_END_TIME, Me.NEXT_DAY, Me.JITSURIYO_TIME, Me.SANTEI_TIME_NUM, Me.SEIKYU_SRV, Me.SYTAVEL_SOGEI, Me.SYTAVEL_TYOKYORI, Me.SYTAVEL_SYOKUJI, Me.SYTAVEL_JYUDO, Me.SYTAVEL_NYUYOKU, Me.SYTAVEL_IRYOCARE, Me.SRVTEIKYO_NAME})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMeisai.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMeisai.EnableHeadersVisualStyles = False
        Me.dgvMeisai.Location = New System.Drawing.Point(20, 328)
        Me.dgvMeisai.Name = "dgvMeisai"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMeisai.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvMeisai.RowHeadersWidth = 30
        Me.dgvMeisai.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvMeisai.RowTemplate.Height = 20
        Me.dgvMeisai.Size = New System.Drawing.Size(1080, 324)
        Me.dgvMeisai.TabIndex = 5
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
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(337, 176)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 23)
        Me.Label14.TabIndex = 205
        Me.Label14.Text = "合計"
        '
        'dgvTotal
        '
        Me.dgvTotal.AllowUserToAddRows = False
        Me.dgvTotal.AllowUserToDeleteRows = False
        Me.dgvTotal.AllowUserToResizeColumns = False
        Me.dgvTotal.AllowUserToResizeRows = False
        Me.dgvTotal.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTotal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvTotal.ColumnHeadersHeight = 24
        Me.dgvTotal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvTotal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KETTEI_SRV_CD, Me.RIYO_TIME, Me.TOTAL_SANTEI_TIME})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTotal.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTotal.EnableHeadersVisualStyles = False
        Me.dgvTotal.Location = New System.Drawing.Point(341, 199)
        Me.dgvTotal.Name = "dgvTotal"
        Me.dgvTotal.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTotal.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvTotal.RowHeadersVisible = False
        Me.dgvTotal.RowHeadersWidth = 40
        Me.dgvTotal.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvTotal.RowTemplate.Height = 24
        Me.dgvTotal.RowTemplate.ReadOnly = True
        Me.dgvTotal.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvTotal.Size = New System.Drawing.Size(439, 90)
        Me.dgvTotal.TabIndex = 204
        '
        'KETTEI_SRV_CD
        '
        Me.KETTEI_SRV_CD.DataPropertyName = "KETTEI_SRV_CD"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KETTEI_SRV_CD.DefaultCellStyle = DataGridViewCellStyle8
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
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RIYO_TIME.DefaultCellStyle = DataGridViewCellStyle11
        Me.RIYO_TIME.HeaderText = "実利用時間"
        Me.RIYO_TIME.MaxInputLength = 50
        Me.RIYO_TIME.Name = "RIYO_TIME"
        Me.RIYO_TIME.ReadOnly = True
        Me.RIYO_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RIYO_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RIYO_TIME.Width = 110
        '
        'TOTAL_SANTEI_TIME
        '
        Me.TOTAL_SANTEI_TIME.DataPropertyName = "TOTAL_SANTEI_TIME"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 23)
        Me.Label4.TabIndex = 207
        Me.Label4.Text = "契約支給量"
        '
        'dgvKeiyaku
        '
        Me.dgvKeiyaku.AllowUserToAddRows = False
        Me.dgvKeiyaku.AllowUserToDeleteRows = False
        Me.dgvKeiyaku.AllowUserToResizeColumns = False
        Me.dgvKeiyaku.AllowUserToResizeRows = False
        Me.dgvKeiyaku.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKeiyaku.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvKeiyaku.ColumnHeadersHeight = 24
        Me.dgvKeiyaku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvKeiyaku.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KT_SRV_CD, Me.SHIKYURYO})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKeiyaku.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgvKeiyaku.EnableHeadersVisualStyles = False
        Me.dgvKeiyaku.Location = New System.Drawing.Point(20, 199)
        Me.dgvKeiyaku.Name = "dgvKeiyaku"
        Me.dgvKeiyaku.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvKeiyaku.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgvKeiyaku.RowHeadersVisible = False
        Me.dgvKeiyaku.RowHeadersWidth = 40
        Me.dgvKeiyaku.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvKeiyaku.RowTemplate.Height = 24
        Me.dgvKeiyaku.RowTemplate.ReadOnly = True
        Me.dgvKeiyaku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvKeiyaku.Size = New System.Drawing.Size(312, 90)
        Me.dgvKeiyaku.TabIndex = 206
        '
        'KT_SRV_CD
        '
        Me.KT_SRV_CD.DataPropertyName = "KETTEI_SRV_CD"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        Me.KT_SRV_CD.DefaultCellStyle = DataGridViewCellStyle15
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
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.SHIKYURYO.DefaultCellStyle = DataGridViewCellStyle16
        Me.SHIKYURYO.HeaderText = "契約支給量"
        Me.SHIKYURYO.MaxInputLength = 5
        Me.SHIKYURYO.Name = "SHIKYURYO"
        Me.SHIKYURYO.ReadOnly = True
        Me.SHIKYURYO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SHIKYURYO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SHIKYURYO.Width = 150
        '
        'SRVMEISAINO
        '
        Me.SRVMEISAINO.DataPropertyName = "SRVMEISAINO"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SRVMEISAINO.DefaultCellStyle = DataGridViewCellStyle17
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
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DAY.DefaultCellStyle = DataGridViewCellStyle18
        Me.DAY.HeaderText = "日付"
        Me.DAY.MaxInputLength = 2
        Me.DAY.Name = "DAY"
        Me.DAY.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DAY.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DAY.Width = 40
        '
        'WEEK
        '
        Me.WEEK.DataPropertyName = "WEEK"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle19.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WEEK.DefaultCellStyle = DataGridViewCellStyle19
        Me.WEEK.HeaderText = "曜日"
        Me.WEEK.MaxInputLength = 1
        Me.WEEK.Name = "WEEK"
        Me.WEEK.ReadOnly = True
        Me.WEEK.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WEEK.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.WEEK.Width = 40
        '
        'SRV_STA_TIME
        '
        Me.SRV_STA_TIME.DataPropertyName = "SRV_STA_TIME"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SRV_STA_TIME.DefaultCellStyle = DataGridViewCellStyle21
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
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.SRV_END_TIME.DefaultCellStyle = DataGridViewCellStyle22
        Me.SRV_END_TIME.HeaderText = "終了時間"
        Me.SRV_END_TIME.MaxInputLength = 5
        Me.SRV_END_TIME.Name = "SRV_END_TIME"
        Me.SRV_END_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SRV_END_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SRV_END_TIME.Width = 65
        '
        'NEXT_DAY
        '
        Me.NEXT_DAY.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.NEXT_DAY.DataPropertyName = "NEXT_DAY"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.NullValue = False
        Me.NEXT_DAY.DefaultCellStyle = DataGridViewCellStyle23
        Me.NEXT_DAY.FalseValue = "0"
        Me.NEXT_DAY.HeaderText = "翌日"
        Me.NEXT_DAY.Name = "NEXT_DAY"
        Me.NEXT_DAY.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NEXT_DAY.TrueValue = "1"
        Me.NEXT_DAY.Width = 40
        '
        'JITSURIYO_TIME
        '
        Me.JITSURIYO_TIME.DataPropertyName = "JITSURIYO_TIME"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JITSURIYO_TIME.DefaultCellStyle = DataGridViewCellStyle24
        Me.JITSURIYO_TIME.HeaderText = "実利用時間"
        Me.JITSURIYO_TIME.MaxInputLength = 5
        Me.JITSURIYO_TIME.Name = "JITSURIYO_TIME"
        Me.JITSURIYO_TIME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JITSURIYO_TIME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JITSURIYO_TIME.Width = 80
        '
        'SANTEI_TIME_NUM
        '
        Me.SANTEI_TIME_NUM.DataPropertyName = "SANTEI_TIME_NUM"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.SANTEI_TIME_NUM.DefaultCellStyle = DataGridViewCellStyle25
        Me.SANTEI_TIME_NUM.HeaderText = "算定時間"
        Me.SANTEI_TIME_NUM.MaxInputLength = 5
        Me.SANTEI_TIME_NUM.Name = "SANTEI_TIME_NUM"
        Me.SANTEI_TIME_NUM.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SANTEI_TIME_NUM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SANTEI_TIME_NUM.Width = 80
        '
        'SEIKYU_SRV
        '
        Me.SEIKYU_SRV.DataPropertyName = "SEIKYU_SRV"
        DataGridViewCellStyle26.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SEIKYU_SRV.DefaultCellStyle = DataGridViewCellStyle26
        Me.SEIKYU_SRV.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.SEIKYU_SRV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SEIKYU_SRV.HeaderText = "請求サービス"
        Me.SEIKYU_SRV.MaxDropDownItems = 10
        Me.SEIKYU_SRV.Name = "SEIKYU_SRV"
        Me.SEIKYU_SRV.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SEIKYU_SRV.Width = 200
        '
        'SYTAVEL_SOGEI
        '
        Me.SYTAVEL_SOGEI.DataPropertyName = "SYTAVEL_SOGEI"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.SYTAVEL_SOGEI.DefaultCellStyle = DataGridViewCellStyle27
        Me.SYTAVEL_SOGEI.HeaderText = "送迎"
        Me.SYTAVEL_SOGEI.MaxInputLength = 1
        Me.SYTAVEL_SOGEI.Name = "SYTAVEL_SOGEI"
        Me.SYTAVEL_SOGEI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYTAVEL_SOGEI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SYTAVEL_SOGEI.Visible = False
        Me.SYTAVEL_SOGEI.Width = 40
        '
        'SYTAVEL_TYOKYORI
        '
        Me.SYTAVEL_TYOKYORI.DataPropertyName = "SYTAVEL_TYOKYORI"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle28.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.SYTAVEL_TYOKYORI.DefaultCellStyle = DataGridViewCellStyle28
        Me.SYTAVEL_TYOKYORI.HeaderText = "長距離"
        Me.SYTAVEL_TYOKYORI.MaxInputLength = 1
        Me.SYTAVEL_TYOKYORI.Name = "SYTAVEL_TYOKYORI"
        Me.SYTAVEL_TYOKYORI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYTAVEL_TYOKYORI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SYTAVEL_TYOKYORI.Visible = False
        Me.SYTAVEL_TYOKYORI.Width = 40
        '
        'SYTAVEL_SYOKUJI
        '
        Me.SYTAVEL_SYOKUJI.DataPropertyName = "SYTAVEL_SYOKUJI"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.SYTAVEL_SYOKUJI.DefaultCellStyle = DataGridViewCellStyle29
        Me.SYTAVEL_SYOKUJI.HeaderText = "食事提供"
        Me.SYTAVEL_SYOKUJI.MaxInputLength = 1
        Me.SYTAVEL_SYOKUJI.Name = "SYTAVEL_SYOKUJI"
        Me.SYTAVEL_SYOKUJI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYTAVEL_SYOKUJI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SYTAVEL_SYOKUJI.Visible = False
        Me.SYTAVEL_SYOKUJI.Width = 40
        '
        'SYTAVEL_JYUDO
        '
        Me.SYTAVEL_JYUDO.DataPropertyName = "SYTAVEL_JYUDO"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle30.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.SYTAVEL_JYUDO.DefaultCellStyle = DataGridViewCellStyle30
        Me.SYTAVEL_JYUDO.HeaderText = "重度"
        Me.SYTAVEL_JYUDO.MaxInputLength = 1
        Me.SYTAVEL_JYUDO.Name = "SYTAVEL_JYUDO"
        Me.SYTAVEL_JYUDO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYTAVEL_JYUDO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SYTAVEL_JYUDO.Visible = False
        Me.SYTAVEL_JYUDO.Width = 40
        '
        'SYTAVEL_NYUYOKU
        '
        Me.SYTAVEL_NYUYOKU.DataPropertyName = "SYTAVEL_NYUYOKU"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle31.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.SYTAVEL_NYUYOKU.DefaultCellStyle = DataGridViewCellStyle31
        Me.SYTAVEL_NYUYOKU.HeaderText = "入浴"
        Me.SYTAVEL_NYUYOKU.MaxInputLength = 1
        Me.SYTAVEL_NYUYOKU.Name = "SYTAVEL_NYUYOKU"
        Me.SYTAVEL_NYUYOKU.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYTAVEL_NYUYOKU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SYTAVEL_NYUYOKU.Visible = False
        Me.SYTAVEL_NYUYOKU.Width = 40
        '
        'SYTAVEL_IRYOCARE
        '
        Me.SYTAVEL_IRYOCARE.DataPropertyName = "SYTAVEL_IRYOCARE"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle32.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.SYTAVEL_IRYOCARE.DefaultCellStyle = DataGridViewCellStyle32
        Me.SYTAVEL_IRYOCARE.HeaderText = "医療ケア"
        Me.SYTAVEL_IRYOCARE.MaxInputLength = 1
        Me.SYTAVEL_IRYOCARE.Name = "SYTAVEL_IRYOCARE"
        Me.SYTAVEL_IRYOCARE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYTAVEL_IRYOCARE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SYTAVEL_IRYOCARE.Visible = False
        Me.SYTAVEL_IRYOCARE.Width = 40
        '
        'SRVTEIKYO_NAME
        '
        Me.SRVTEIKYO_NAME.DataPropertyName = "SRVTEIKYO_NAME"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.Font = New System.Drawing.Font("メイリオ", 9.75!)
        DataGridViewCellStyle33.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.SRVTEIKYO_NAME.DefaultCellStyle = DataGridViewCellStyle33
        Me.SRVTEIKYO_NAME.HeaderText = "サービス提供者名"
        Me.SRVTEIKYO_NAME.MaxInputLength = 50
        Me.SRVTEIKYO_NAME.Name = "SRVTEIKYO_NAME"
        Me.SRVTEIKYO_NAME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SRVTEIKYO_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SRVTEIKYO_NAME.Width = 125
        '
        'G072_SrvTeikyoInput02
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1234, 671)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dgvKeiyaku)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.dgvTotal)
        Me.Controls.Add(Me.btnSrvClear)
        Me.Controls.Add(Me.btnSrvClose)
        Me.Controls.Add(Me.btnSrvRegist)
        Me.Controls.Add(Me.btnSrvDelete)
        Me.Controls.Add(Me.btnItemCopy)
        Me.Controls.Add(Me.btnRowPast)
        Me.Controls.Add(Me.btnRowCopy)
        Me.Controls.Add(Me.btnRowDel)
        Me.Controls.Add(Me.btnRowAdd)
        Me.Controls.Add(Me.btnItemPast)
        Me.Controls.Add(Me.dgvMeisai)
        Me.Controls.Add(Me.lblSrvCityName)
        Me.Controls.Add(Me.lblSrvJidoName)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblSrvJksyName)
        Me.Controls.Add(Me.Label10)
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
        Me.Name = "G072_SrvTeikyoInput02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ーサービス提供実績記録票入力画面"
        CType(Me.dgvMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvKeiyaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
