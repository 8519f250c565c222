<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G040_City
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dgvCityList = New System.Windows.Forms.DataGridView()
        Me.CHECK = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SYOKISAI_CITY_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOKISAI_CITY_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEIREI_CITY_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEIREI_CITY_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnRegist = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblRequired01 = New System.Windows.Forms.Label()
        Me.cmbSyokisaiCityNo = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblSyokisaiCityName = New System.Windows.Forms.Label()
        Me.lblSeireiCityName = New System.Windows.Forms.Label()
        Me.lblSeireiCityNo = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.dgvCityList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(860, 48)
        Me.lblTitle.TabIndex = 8
        Me.lblTitle.Text = "市町村情報管理"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "市町村情報"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "市町村情報一覧"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(34, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(160, 30)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = " 証記載市町村番号"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(34, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label6.Size = New System.Drawing.Size(160, 30)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = " 市町村名"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 207)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(160, 30)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = " 政令市市町村名"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(34, 178)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label7.Size = New System.Drawing.Size(160, 30)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = " 政令市市町村番号"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvCityList
        '
        Me.dgvCityList.AllowUserToAddRows = False
        Me.dgvCityList.AllowUserToDeleteRows = False
        Me.dgvCityList.AllowUserToResizeColumns = False
        Me.dgvCityList.AllowUserToResizeRows = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCityList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvCityList.ColumnHeadersHeight = 28
        Me.dgvCityList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvCityList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CHECK, Me.SYOKISAI_CITY_NO, Me.SYOKISAI_CITY_NAME, Me.SEIREI_CITY_NO, Me.SEIREI_CITY_NAME})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCityList.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvCityList.EnableHeadersVisualStyles = False
        Me.dgvCityList.Location = New System.Drawing.Point(34, 280)
        Me.dgvCityList.Name = "dgvCityList"
        Me.dgvCityList.RowHeadersVisible = False
        Me.dgvCityList.RowTemplate.Height = 24
        Me.dgvCityList.Size = New System.Drawing.Size(710, 241)
        Me.dgvCityList.TabIndex = 22
        '
        'CHECK
        '
        Me.CHECK.DataPropertyName = "CHECK"
        Me.CHECK.HeaderText = "選択"
        Me.CHECK.Name = "CHECK"
        Me.CHECK.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CHECK.Width = 50
        '
        'SYOKISAI_CITY_NO
        '
        Me.SYOKISAI_CITY_NO.DataPropertyName = "SYOKISAI_CITY_NO"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYOKISAI_CITY_NO.DefaultCellStyle = DataGridViewCellStyle2
        Me.SYOKISAI_CITY_NO.HeaderText = "証記載市町村番号"
        Me.SYOKISAI_CITY_NO.MaxInputLength = 6
        Me.SYOKISAI_CITY_NO.Name = "SYOKISAI_CITY_NO"
        Me.SYOKISAI_CITY_NO.ReadOnly = True
        Me.SYOKISAI_CITY_NO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYOKISAI_CITY_NO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SYOKISAI_CITY_NO.Width = 120
        '
        'SYOKISAI_CITY_NAME
        '
        Me.SYOKISAI_CITY_NAME.DataPropertyName = "SYOKISAI_CITY_NAME"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SYOKISAI_CITY_NAME.DefaultCellStyle = DataGridViewCellStyle3
        Me.SYOKISAI_CITY_NAME.HeaderText = "市町村名"
        Me.SYOKISAI_CITY_NAME.MaxInputLength = 100
        Me.SYOKISAI_CITY_NAME.Name = "SYOKISAI_CITY_NAME"
        Me.SYOKISAI_CITY_NAME.ReadOnly = True
        Me.SYOKISAI_CITY_NAME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYOKISAI_CITY_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SYOKISAI_CITY_NAME.Width = 200
        '
        'SEIREI_CITY_NO
        '
        Me.SEIREI_CITY_NO.DataPropertyName = "SEIREI_CITY_NO"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SEIREI_CITY_NO.DefaultCellStyle = DataGridViewCellStyle4
        Me.SEIREI_CITY_NO.HeaderText = "政令市市町村番号"
        Me.SEIREI_CITY_NO.MaxInputLength = 6
        Me.SEIREI_CITY_NO.Name = "SEIREI_CITY_NO"
        Me.SEIREI_CITY_NO.ReadOnly = True
        Me.SEIREI_CITY_NO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SEIREI_CITY_NO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SEIREI_CITY_NO.Width = 120
        '
        'SEIREI_CITY_NAME
        '
        Me.SEIREI_CITY_NAME.DataPropertyName = "SEIREI_CITY_NAME"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SEIREI_CITY_NAME.DefaultCellStyle = DataGridViewCellStyle5
        Me.SEIREI_CITY_NAME.HeaderText = "政令市市町村名"
        Me.SEIREI_CITY_NAME.MaxInputLength = 100
        Me.SEIREI_CITY_NAME.Name = "SEIREI_CITY_NAME"
        Me.SEIREI_CITY_NAME.ReadOnly = True
        Me.SEIREI_CITY_NAME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SEIREI_CITY_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SEIREI_CITY_NAME.Width = 200
        '
        'btnRegist
        '
        Me.btnRegist.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRegist.Location = New System.Drawing.Point(483, 194)
        Me.btnRegist.Name = "btnRegist"
        Me.btnRegist.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRegist.Size = New System.Drawing.Size(100, 44)
        Me.btnRegist.TabIndex = 37
        Me.btnRegist.Text = "登録"
        Me.btnRegist.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(765, 423)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnDelete.Size = New System.Drawing.Size(100, 44)
        Me.btnDelete.TabIndex = 38
        Me.btnDelete.Text = "削除"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(765, 478)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(100, 44)
        Me.btnClose.TabIndex = 39
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblRequired01
        '
        Me.lblRequired01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(124, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblRequired01.Font = New System.Drawing.Font("メイリオ", 7.0!)
        Me.lblRequired01.Location = New System.Drawing.Point(159, 126)
        Me.lblRequired01.Name = "lblRequired01"
        Me.lblRequired01.Padding = New System.Windows.Forms.Padding(1)
        Me.lblRequired01.Size = New System.Drawing.Size(29, 18)
        Me.lblRequired01.TabIndex = 40
        Me.lblRequired01.Text = "必須"
        Me.lblRequired01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSyokisaiCityNo
        '
        Me.cmbSyokisaiCityNo.BackColor = System.Drawing.Color.White
        Me.cmbSyokisaiCityNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyokisaiCityNo.DropDownWidth = 200
        Me.cmbSyokisaiCityNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSyokisaiCityNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyokisaiCityNo.FormattingEnabled = True
        Me.cmbSyokisaiCityNo.IntegralHeight = False
        Me.cmbSyokisaiCityNo.Location = New System.Drawing.Point(194, 121)
        Me.cmbSyokisaiCityNo.MaxDropDownItems = 10
        Me.cmbSyokisaiCityNo.Name = "cmbSyokisaiCityNo"
        Me.cmbSyokisaiCityNo.Size = New System.Drawing.Size(82, 28)
        Me.cmbSyokisaiCityNo.TabIndex = 58
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(193, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label13.Size = New System.Drawing.Size(84, 30)
        Me.Label13.TabIndex = 59
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSyokisaiCityName
        '
        Me.lblSyokisaiCityName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSyokisaiCityName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSyokisaiCityName.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokisaiCityName.Location = New System.Drawing.Point(193, 149)
        Me.lblSyokisaiCityName.Name = "lblSyokisaiCityName"
        Me.lblSyokisaiCityName.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.lblSyokisaiCityName.Size = New System.Drawing.Size(272, 30)
        Me.lblSyokisaiCityName.TabIndex = 62
        Me.lblSyokisaiCityName.Text = "１２３４５６７８９０１２３４５６７８９０"
        Me.lblSyokisaiCityName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeireiCityName
        '
        Me.lblSeireiCityName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSeireiCityName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSeireiCityName.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireiCityName.Location = New System.Drawing.Point(193, 207)
        Me.lblSeireiCityName.Name = "lblSeireiCityName"
        Me.lblSeireiCityName.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.lblSeireiCityName.Size = New System.Drawing.Size(272, 30)
        Me.lblSeireiCityName.TabIndex = 63
        Me.lblSeireiCityName.Text = "１２３４５６７８９０１２３４５６７８９０"
        Me.lblSeireiCityName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeireiCityNo
        '
        Me.lblSeireiCityNo.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblSeireiCityNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSeireiCityNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireiCityNo.Location = New System.Drawing.Point(193, 178)
        Me.lblSeireiCityNo.Name = "lblSeireiCityNo"
        Me.lblSeireiCityNo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSeireiCityNo.Size = New System.Drawing.Size(84, 30)
        Me.lblSeireiCityNo.TabIndex = 64
        Me.lblSeireiCityNo.Text = "999999"
        Me.lblSeireiCityNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(277, 120)
        Me.Label50.Name = "Label50"
        Me.Label50.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label50.Size = New System.Drawing.Size(188, 30)
        Me.Label50.TabIndex = 119
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(277, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label5.Size = New System.Drawing.Size(188, 30)
        Me.Label5.TabIndex = 120
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G040_City
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(884, 541)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.lblSeireiCityNo)
        Me.Controls.Add(Me.lblSeireiCityName)
        Me.Controls.Add(Me.cmbSyokisaiCityNo)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblRequired01)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnRegist)
        Me.Controls.Add(Me.dgvCityList)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblSyokisaiCityName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "G040_City"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ー市町村情報管理画面"
        CType(Me.dgvCityList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents dgvCityList As DataGridView
    Friend WithEvents btnRegist As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents lblRequired01 As Label
    Friend WithEvents cmbSyokisaiCityNo As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents CHECK As DataGridViewCheckBoxColumn
    Friend WithEvents SYOKISAI_CITY_NO As DataGridViewTextBoxColumn
    Friend WithEvents SYOKISAI_CITY_NAME As DataGridViewTextBoxColumn
    Friend WithEvents SEIREI_CITY_NO As DataGridViewTextBoxColumn
    Friend WithEvents SEIREI_CITY_NAME As DataGridViewTextBoxColumn
    Friend WithEvents lblSyokisaiCityName As Label
    Friend WithEvents lblSeireiCityName As Label
    Friend WithEvents lblSeireiCityNo As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label5 As Label
End Class
