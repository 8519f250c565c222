<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G080_SrvTeikyoOutput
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblSvcYM = New System.Windows.Forms.Label()
        Me.btnRefJksy = New System.Windows.Forms.Button()
        Me.txtJksyNo = New System.Windows.Forms.TextBox()
        Me.lblJksyNo = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblOfficeNo = New System.Windows.Forms.Label()
        Me.lblSvcInfo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblOutSts = New System.Windows.Forms.Label()
        Me.rbSvcYM_N = New System.Windows.Forms.RadioButton()
        Me.rbSvcYM_Y = New System.Windows.Forms.RadioButton()
        Me.txtSvcYMEnd_MM = New System.Windows.Forms.TextBox()
        Me.txtSvcYMEnd_YY = New System.Windows.Forms.TextBox()
        Me.txtSvcYMSt_MM = New System.Windows.Forms.TextBox()
        Me.txtSvcYMSt_YY = New System.Windows.Forms.TextBox()
        Me.lblMMEnd = New System.Windows.Forms.Label()
        Me.lblYYEnd = New System.Windows.Forms.Label()
        Me.lblSvcYMEnd = New System.Windows.Forms.Label()
        Me.lblSmbl = New System.Windows.Forms.Label()
        Me.lblMMst = New System.Windows.Forms.Label()
        Me.lblYYst = New System.Windows.Forms.Label()
        Me.lblSvcYMSt = New System.Windows.Forms.Label()
        Me.lblGGEnd = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.dgvKensuList = New System.Windows.Forms.DataGridView()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSeikyuMM = New System.Windows.Forms.TextBox()
        Me.txtSeikyuYY = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblSeikyuYM = New System.Windows.Forms.Label()
        Me.lblSeikyuGG = New System.Windows.Forms.Label()
        Me.btnRefFldr = New System.Windows.Forms.Button()
        Me.txtOutFldr = New System.Windows.Forms.TextBox()
        Me.lblOutFldr = New System.Windows.Forms.Label()
        Me.btnAllCan = New System.Windows.Forms.Button()
        Me.btnAllSel = New System.Windows.Forms.Button()
        Me.dgvSearchList = New System.Windows.Forms.DataGridView()
        Me.CHK = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.REFERENCE = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SVC_YM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SVC_YM_W = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CITY_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CITY_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JKSY_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JKSY_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SVCKND_CODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SVC_INFO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CRE_STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CRE_DATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnCleate = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPDFConv = New System.Windows.Forms.Button()
        Me.lblGGst = New System.Windows.Forms.Label()
        Me.cmbSeikyuGG = New ChiikiSeikyuCreateTool.CsComboBox()
        Me.cmbOutSts = New ChiikiSeikyuCreateTool.CsComboBox()
        Me.cmbSvcInfo = New ChiikiSeikyuCreateTool.CsComboBox()
        Me.cmbCity = New ChiikiSeikyuCreateTool.CsComboBox()
        Me.cmbSvcYMEnd_GG = New ChiikiSeikyuCreateTool.CsComboBox()
        Me.cmbSvcYMSt_GG = New ChiikiSeikyuCreateTool.CsComboBox()
        CType(Me.dgvKensuList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSearchList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(1173, 48)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "サービス提供実績記録票情報検索・出力"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 23)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "検索条件"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 205)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 23)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "件数情報"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 332)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 23)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "検索結果"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(545, 205)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 23)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "出力条件"
        '
        'lblSvcYM
        '
        Me.lblSvcYM.BackColor = System.Drawing.Color.White
        Me.lblSvcYM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSvcYM.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSvcYM.Location = New System.Drawing.Point(169, 103)
        Me.lblSvcYM.Name = "lblSvcYM"
        Me.lblSvcYM.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSvcYM.Size = New System.Drawing.Size(210, 30)
        Me.lblSvcYM.TabIndex = 177
        Me.lblSvcYM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRefJksy
        '
        Me.btnRefJksy.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRefJksy.Location = New System.Drawing.Point(688, 133)
        Me.btnRefJksy.Name = "btnRefJksy"
        Me.btnRefJksy.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRefJksy.Size = New System.Drawing.Size(60, 28)
        Me.btnRefJksy.TabIndex = 131
        Me.btnRefJksy.Text = "参照"
        Me.btnRefJksy.UseVisualStyleBackColor = True
        '
        'txtJksyNo
        '
        Me.txtJksyNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJksyNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJksyNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJksyNo.Location = New System.Drawing.Point(552, 137)
        Me.txtJksyNo.MaxLength = 10
        Me.txtJksyNo.Name = "txtJksyNo"
        Me.txtJksyNo.Size = New System.Drawing.Size(131, 20)
        Me.txtJksyNo.TabIndex = 130
        '
        'lblJksyNo
        '
        Me.lblJksyNo.BackColor = System.Drawing.Color.White
        Me.lblJksyNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJksyNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJksyNo.Location = New System.Drawing.Point(542, 132)
        Me.lblJksyNo.Name = "lblJksyNo"
        Me.lblJksyNo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblJksyNo.Size = New System.Drawing.Size(207, 30)
        Me.lblJksyNo.TabIndex = 176
        Me.lblJksyNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(378, 132)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label22.Size = New System.Drawing.Size(165, 30)
        Me.Label22.TabIndex = 169
        Me.Label22.Text = " 受給者証番号"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCity
        '
        Me.lblCity.BackColor = System.Drawing.Color.White
        Me.lblCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCity.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCity.Location = New System.Drawing.Point(169, 132)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblCity.Size = New System.Drawing.Size(210, 30)
        Me.lblCity.TabIndex = 162
        Me.lblCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 161)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label5.Size = New System.Drawing.Size(158, 30)
        Me.Label5.TabIndex = 159
        Me.Label5.Text = " サービス情報"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(12, 132)
        Me.Label33.Name = "Label33"
        Me.Label33.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label33.Size = New System.Drawing.Size(158, 30)
        Me.Label33.TabIndex = 156
        Me.Label33.Text = " 市町村"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOfficeNo
        '
        Me.lblOfficeNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblOfficeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOfficeNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeNo.Location = New System.Drawing.Point(12, 103)
        Me.lblOfficeNo.Name = "lblOfficeNo"
        Me.lblOfficeNo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOfficeNo.Size = New System.Drawing.Size(158, 30)
        Me.lblOfficeNo.TabIndex = 150
        Me.lblOfficeNo.Text = " サービス提供年月"
        Me.lblOfficeNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSvcInfo
        '
        Me.lblSvcInfo.BackColor = System.Drawing.Color.White
        Me.lblSvcInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSvcInfo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSvcInfo.Location = New System.Drawing.Point(169, 161)
        Me.lblSvcInfo.Name = "lblSvcInfo"
        Me.lblSvcInfo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSvcInfo.Size = New System.Drawing.Size(210, 30)
        Me.lblSvcInfo.TabIndex = 161
        Me.lblSvcInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(378, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label8.Size = New System.Drawing.Size(165, 30)
        Me.Label8.TabIndex = 184
        Me.Label8.Text = " 作成状況"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutSts
        '
        Me.lblOutSts.BackColor = System.Drawing.Color.White
        Me.lblOutSts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOutSts.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOutSts.Location = New System.Drawing.Point(542, 161)
        Me.lblOutSts.Name = "lblOutSts"
        Me.lblOutSts.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOutSts.Size = New System.Drawing.Size(207, 30)
        Me.lblOutSts.TabIndex = 186
        Me.lblOutSts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbSvcYM_N
        '
        Me.rbSvcYM_N.BackColor = System.Drawing.SystemColors.Window
        Me.rbSvcYM_N.Checked = True
        Me.rbSvcYM_N.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbSvcYM_N.Location = New System.Drawing.Point(176, 104)
        Me.rbSvcYM_N.Name = "rbSvcYM_N"
        Me.rbSvcYM_N.Size = New System.Drawing.Size(94, 28)
        Me.rbSvcYM_N.TabIndex = 187
        Me.rbSvcYM_N.TabStop = True
        Me.rbSvcYM_N.Text = "指定なし"
        Me.rbSvcYM_N.UseVisualStyleBackColor = False
        '
        'rbSvcYM_Y
        '
        Me.rbSvcYM_Y.BackColor = System.Drawing.SystemColors.Window
        Me.rbSvcYM_Y.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbSvcYM_Y.Location = New System.Drawing.Point(276, 104)
        Me.rbSvcYM_Y.Name = "rbSvcYM_Y"
        Me.rbSvcYM_Y.Size = New System.Drawing.Size(94, 28)
        Me.rbSvcYM_Y.TabIndex = 188
        Me.rbSvcYM_Y.Text = "指定あり"
        Me.rbSvcYM_Y.UseVisualStyleBackColor = False
        '
        'txtSvcYMEnd_MM
        '
        Me.txtSvcYMEnd_MM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSvcYMEnd_MM.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSvcYMEnd_MM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSvcYMEnd_MM.Location = New System.Drawing.Point(704, 109)
        Me.txtSvcYMEnd_MM.MaxLength = 2
        Me.txtSvcYMEnd_MM.Name = "txtSvcYMEnd_MM"
        Me.txtSvcYMEnd_MM.Size = New System.Drawing.Size(18, 20)
        Me.txtSvcYMEnd_MM.TabIndex = 195
        Me.txtSvcYMEnd_MM.Text = "99"
        Me.txtSvcYMEnd_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSvcYMEnd_YY
        '
        Me.txtSvcYMEnd_YY.BackColor = System.Drawing.SystemColors.Window
        Me.txtSvcYMEnd_YY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSvcYMEnd_YY.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSvcYMEnd_YY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSvcYMEnd_YY.Location = New System.Drawing.Point(654, 109)
        Me.txtSvcYMEnd_YY.MaxLength = 2
        Me.txtSvcYMEnd_YY.Name = "txtSvcYMEnd_YY"
        Me.txtSvcYMEnd_YY.Size = New System.Drawing.Size(18, 20)
        Me.txtSvcYMEnd_YY.TabIndex = 194
        Me.txtSvcYMEnd_YY.Text = "99"
        Me.txtSvcYMEnd_YY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSvcYMSt_MM
        '
        Me.txtSvcYMSt_MM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSvcYMSt_MM.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSvcYMSt_MM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSvcYMSt_MM.Location = New System.Drawing.Point(495, 109)
        Me.txtSvcYMSt_MM.MaxLength = 2
        Me.txtSvcYMSt_MM.Name = "txtSvcYMSt_MM"
        Me.txtSvcYMSt_MM.Size = New System.Drawing.Size(18, 20)
        Me.txtSvcYMSt_MM.TabIndex = 191
        Me.txtSvcYMSt_MM.Text = "99"
        Me.txtSvcYMSt_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSvcYMSt_YY
        '
        Me.txtSvcYMSt_YY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSvcYMSt_YY.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSvcYMSt_YY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSvcYMSt_YY.Location = New System.Drawing.Point(445, 109)
        Me.txtSvcYMSt_YY.MaxLength = 2
        Me.txtSvcYMSt_YY.Name = "txtSvcYMSt_YY"
        Me.txtSvcYMSt_YY.Size = New System.Drawing.Size(18, 20)
        Me.txtSvcYMSt_YY.TabIndex = 190
        Me.txtSvcYMSt_YY.Text = "99"
        Me.txtSvcYMSt_YY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMMEnd
        '
        Me.lblMMEnd.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblMMEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMMEnd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMMEnd.Location = New System.Drawing.Point(727, 103)
        Me.lblMMEnd.Name = "lblMMEnd"
        Me.lblMMEnd.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblMMEnd.Size = New System.Drawing.Size(22, 30)
        Me.lblMMEnd.TabIndex = 207
        Me.lblMMEnd.Text = "月"
        Me.lblMMEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYYEnd
        '
        Me.lblYYEnd.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblYYEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYYEnd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYEnd.Location = New System.Drawing.Point(677, 103)
        Me.lblYYEnd.Name = "lblYYEnd"
        Me.lblYYEnd.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblYYEnd.Size = New System.Drawing.Size(22, 30)
        Me.lblYYEnd.TabIndex = 205
        Me.lblYYEnd.Text = "年"
        Me.lblYYEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSvcYMEnd
        '
        Me.lblSvcYMEnd.BackColor = System.Drawing.Color.White
        Me.lblSvcYMEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSvcYMEnd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSvcYMEnd.Location = New System.Drawing.Point(644, 103)
        Me.lblSvcYMEnd.Name = "lblSvcYMEnd"
        Me.lblSvcYMEnd.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSvcYMEnd.Size = New System.Drawing.Size(104, 30)
        Me.lblSvcYMEnd.TabIndex = 204
        Me.lblSvcYMEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSmbl
        '
        Me.lblSmbl.BackColor = System.Drawing.Color.White
        Me.lblSmbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSmbl.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSmbl.Location = New System.Drawing.Point(542, 103)
        Me.lblSmbl.Name = "lblSmbl"
        Me.lblSmbl.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSmbl.Size = New System.Drawing.Size(43, 30)
        Me.lblSmbl.TabIndex = 202
        Me.lblSmbl.Text = "～"
        Me.lblSmbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMMst
        '
        Me.lblMMst.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblMMst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMMst.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMMst.Location = New System.Drawing.Point(521, 103)
        Me.lblMMst.Name = "lblMMst"
        Me.lblMMst.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblMMst.Size = New System.Drawing.Size(22, 30)
        Me.lblMMst.TabIndex = 201
        Me.lblMMst.Text = "月"
        Me.lblMMst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYYst
        '
        Me.lblYYst.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblYYst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYYst.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYst.Location = New System.Drawing.Point(468, 103)
        Me.lblYYst.Name = "lblYYst"
        Me.lblYYst.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblYYst.Size = New System.Drawing.Size(22, 30)
        Me.lblYYst.TabIndex = 199
        Me.lblYYst.Text = "年"
        Me.lblYYst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSvcYMSt
        '
        Me.lblSvcYMSt.BackColor = System.Drawing.Color.White
        Me.lblSvcYMSt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSvcYMSt.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSvcYMSt.Location = New System.Drawing.Point(439, 103)
        Me.lblSvcYMSt.Name = "lblSvcYMSt"
        Me.lblSvcYMSt.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSvcYMSt.Size = New System.Drawing.Size(104, 30)
        Me.lblSvcYMSt.TabIndex = 198
        Me.lblSvcYMSt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGGEnd
        '
        Me.lblGGEnd.BackColor = System.Drawing.Color.White
        Me.lblGGEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGGEnd.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGGEnd.Location = New System.Drawing.Point(584, 103)
        Me.lblGGEnd.Name = "lblGGEnd"
        Me.lblGGEnd.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblGGEnd.Size = New System.Drawing.Size(62, 30)
        Me.lblGGEnd.TabIndex = 208
        Me.lblGGEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSearch
        '
        Me.btnSearch.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(776, 147)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnSearch.Size = New System.Drawing.Size(100, 44)
        Me.btnSearch.TabIndex = 209
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'dgvKensuList
        '
        Me.dgvKensuList.AllowUserToAddRows = False
        Me.dgvKensuList.AllowUserToDeleteRows = False
        Me.dgvKensuList.AllowUserToResizeColumns = False
        Me.dgvKensuList.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKensuList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvKensuList.ColumnHeadersHeight = 24
        Me.dgvKensuList.EnableHeadersVisualStyles = False
        Me.dgvKensuList.Location = New System.Drawing.Point(12, 228)
        Me.dgvKensuList.Name = "dgvKensuList"
        Me.dgvKensuList.ReadOnly = True
        Me.dgvKensuList.RowHeadersVisible = False
        Me.dgvKensuList.RowTemplate.Height = 24
        Me.dgvKensuList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKensuList.Size = New System.Drawing.Size(483, 91)
        Me.dgvKensuList.TabIndex = 210
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(542, 257)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label9.Size = New System.Drawing.Size(165, 30)
        Me.Label9.TabIndex = 212
        Me.Label9.Text = " 出力フォルダ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(542, 228)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label10.Size = New System.Drawing.Size(165, 30)
        Me.Label10.TabIndex = 211
        Me.Label10.Text = " 請求年月"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeikyuMM
        '
        Me.txtSeikyuMM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSeikyuMM.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeikyuMM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeikyuMM.Location = New System.Drawing.Point(824, 234)
        Me.txtSeikyuMM.MaxLength = 2
        Me.txtSeikyuMM.Name = "txtSeikyuMM"
        Me.txtSeikyuMM.Size = New System.Drawing.Size(18, 20)
        Me.txtSeikyuMM.TabIndex = 215
        Me.txtSeikyuMM.Text = "99"
        Me.txtSeikyuMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSeikyuYY
        '
        Me.txtSeikyuYY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSeikyuYY.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeikyuYY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeikyuYY.Location = New System.Drawing.Point(773, 234)
        Me.txtSeikyuYY.MaxLength = 2
        Me.txtSeikyuYY.Name = "txtSeikyuYY"
        Me.txtSeikyuYY.Size = New System.Drawing.Size(18, 20)
        Me.txtSeikyuYY.TabIndex = 214
        Me.txtSeikyuYY.Text = "99"
        Me.txtSeikyuYY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(849, 228)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label13.Size = New System.Drawing.Size(22, 30)
        Me.Label13.TabIndex = 218
        Me.Label13.Text = "月"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(797, 228)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label14.Size = New System.Drawing.Size(22, 30)
        Me.Label14.TabIndex = 217
        Me.Label14.Text = "年"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeikyuYM
        '
        Me.lblSeikyuYM.BackColor = System.Drawing.Color.White
        Me.lblSeikyuYM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSeikyuYM.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyuYM.Location = New System.Drawing.Point(767, 228)
        Me.lblSeikyuYM.Name = "lblSeikyuYM"
        Me.lblSeikyuYM.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSeikyuYM.Size = New System.Drawing.Size(104, 30)
        Me.lblSeikyuYM.TabIndex = 216
        Me.lblSeikyuYM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeikyuGG
        '
        Me.lblSeikyuGG.BackColor = System.Drawing.Color.White
        Me.lblSeikyuGG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSeikyuGG.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyuGG.Location = New System.Drawing.Point(706, 228)
        Me.lblSeikyuGG.Name = "lblSeikyuGG"
        Me.lblSeikyuGG.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblSeikyuGG.Size = New System.Drawing.Size(62, 30)
        Me.lblSeikyuGG.TabIndex = 219
        Me.lblSeikyuGG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRefFldr
        '
        Me.btnRefFldr.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRefFldr.Location = New System.Drawing.Point(1121, 258)
        Me.btnRefFldr.Name = "btnRefFldr"
        Me.btnRefFldr.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnRefFldr.Size = New System.Drawing.Size(60, 28)
        Me.btnRefFldr.TabIndex = 221
        Me.btnRefFldr.Text = "参照"
        Me.btnRefFldr.UseVisualStyleBackColor = True
        '
        'txtOutFldr
        '
        Me.txtOutFldr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOutFldr.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOutFldr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtOutFldr.Location = New System.Drawing.Point(713, 262)
        Me.txtOutFldr.MaxLength = 255
        Me.txtOutFldr.Name = "txtOutFldr"
        Me.txtOutFldr.Size = New System.Drawing.Size(402, 20)
        Me.txtOutFldr.TabIndex = 220
        '
        'lblOutFldr
        '
        Me.lblOutFldr.BackColor = System.Drawing.Color.White
        Me.lblOutFldr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOutFldr.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOutFldr.Location = New System.Drawing.Point(706, 257)
        Me.lblOutFldr.Name = "lblOutFldr"
        Me.lblOutFldr.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOutFldr.Size = New System.Drawing.Size(476, 30)
        Me.lblOutFldr.TabIndex = 222
        Me.lblOutFldr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAllCan
        '
        Me.btnAllCan.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllCan.Location = New System.Drawing.Point(118, 357)
        Me.btnAllCan.Name = "btnAllCan"
        Me.btnAllCan.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnAllCan.Size = New System.Drawing.Size(100, 26)
        Me.btnAllCan.TabIndex = 224
        Me.btnAllCan.Text = "全解除"
        Me.btnAllCan.UseVisualStyleBackColor = True
        '
        'btnAllSel
        '
        Me.btnAllSel.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllSel.Location = New System.Drawing.Point(12, 357)
        Me.btnAllSel.Name = "btnAllSel"
        Me.btnAllSel.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnAllSel.Size = New System.Drawing.Size(100, 26)
        Me.btnAllSel.TabIndex = 223
        Me.btnAllSel.Text = "全選択"
        Me.btnAllSel.UseVisualStyleBackColor = True
        '
        'dgvSearchList
        '
        Me.dgvSearchList.AllowUserToAddRows = False
        Me.dgvSearchList.AllowUserToDeleteRows = False
        Me.dgvSearchList.AllowUserToResizeColumns = False
        Me.dgvSearchList.AllowUserToResizeRows = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSearchList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvSearchList.ColumnHeadersHeight = 28
        Me.dgvSearchList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSearchList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CHK, Me.REFERENCE, Me.SVC_YM, Me.SVC_YM_W, Me.CITY_NO, Me.CITY_NAME, Me.JKSY_NO, Me.JKSY_NAME, Me.SVCKND_CODE, Me.SVC_INFO, Me.CRE_STATUS, Me.CRE_DATE})
        Me.dgvSearchList.EnableHeadersVisualStyles = False
        Me.dgvSearchList.Location = New System.Drawing.Point(12, 388)
        Me.dgvSearchList.Name = "dgvSearchList"
        Me.dgvSearchList.ReadOnly = True
        Me.dgvSearchList.RowHeadersVisible = False
        Me.dgvSearchList.RowHeadersWidth = 40
        Me.dgvSearchList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvSearchList.RowTemplate.Height = 24
        Me.dgvSearchList.RowTemplate.ReadOnly = True
        Me.dgvSearchList.ShowCellToolTips = False
        Me.dgvSearchList.Size = New System.Drawing.Size(1050, 269)
        Me.dgvSearchList.TabIndex = 225
        '
        'CHK
        '
        Me.CHK.DataPropertyName = "CHK"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.NullValue = False
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.CHK.DefaultCellStyle = DataGridViewCellStyle5
        Me.CHK.HeaderText = "選択"
        Me.CHK.Name = "CHK"
        Me.CHK.ReadOnly = True
        Me.CHK.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CHK.Width = 40
        '
        'REFERENCE
        '
        Me.REFERENCE.HeaderText = "参照"
        Me.REFERENCE.Name = "REFERENCE"
        Me.REFERENCE.ReadOnly = True
        Me.REFERENCE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.REFERENCE.Text = "参照"
        Me.REFERENCE.UseColumnTextForButtonValue = True
        Me.REFERENCE.Width = 40
        '
        'SVC_YM
        '
        Me.SVC_YM.DataPropertyName = "SVC_YM"
        Me.SVC_YM.HeaderText = "提供年月西暦"
        Me.SVC_YM.MaxInputLength = 6
        Me.SVC_YM.Name = "SVC_YM"
        Me.SVC_YM.ReadOnly = True
        Me.SVC_YM.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SVC_YM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SVC_YM.Visible = False
        '
        'SVC_YM_W
        '
        Me.SVC_YM_W.DataPropertyName = "SVC_YM_W"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SVC_YM_W.DefaultCellStyle = DataGridViewCellStyle6
        Me.SVC_YM_W.HeaderText = "サービス提供年月"
        Me.SVC_YM_W.MaxInputLength = 6
        Me.SVC_YM_W.Name = "SVC_YM_W"
        Me.SVC_YM_W.ReadOnly = True
        Me.SVC_YM_W.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SVC_YM_W.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SVC_YM_W.Width = 120
        '
        'CITY_NO
        '
        Me.CITY_NO.DataPropertyName = "CITY_NO"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.CITY_NO.DefaultCellStyle = DataGridViewCellStyle7
        Me.CITY_NO.HeaderText = "市町村番号"
        Me.CITY_NO.MaxInputLength = 6
        Me.CITY_NO.Name = "CITY_NO"
        Me.CITY_NO.ReadOnly = True
        Me.CITY_NO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CITY_NO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CITY_NO.Width = 90
        '
        'CITY_NAME
        '
        Me.CITY_NAME.DataPropertyName = "CITY_NAME"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CITY_NAME.DefaultCellStyle = DataGridViewCellStyle8
        Me.CITY_NAME.HeaderText = "市町村名"
        Me.CITY_NAME.MaxInputLength = 10
        Me.CITY_NAME.Name = "CITY_NAME"
        Me.CITY_NAME.ReadOnly = True
        Me.CITY_NAME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CITY_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CITY_NAME.Width = 130
        '
        'JKSY_NO
        '
        Me.JKSY_NO.DataPropertyName = "JKSY_NO"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.JKSY_NO.DefaultCellStyle = DataGridViewCellStyle9
        Me.JKSY_NO.HeaderText = "受給者証番号"
        Me.JKSY_NO.MaxInputLength = 10
        Me.JKSY_NO.Name = "JKSY_NO"
        Me.JKSY_NO.ReadOnly = True
        Me.JKSY_NO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JKSY_NO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JKSY_NO.Width = 120
        '
        'JKSY_NAME
        '
        Me.JKSY_NAME.DataPropertyName = "JKSY_NAME"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.JKSY_NAME.DefaultCellStyle = DataGridViewCellStyle1
        Me.JKSY_NAME.HeaderText = "受給者氏名"
        Me.JKSY_NAME.MaxInputLength = 40
        Me.JKSY_NAME.Name = "JKSY_NAME"
        Me.JKSY_NAME.ReadOnly = True
        Me.JKSY_NAME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JKSY_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JKSY_NAME.Width = 160
        '
        'SVCKND_CODE
        '
        Me.SVCKND_CODE.DataPropertyName = "SVCKND_CODE"
        Me.SVCKND_CODE.HeaderText = "サービス種類コード"
        Me.SVCKND_CODE.MaxInputLength = 2
        Me.SVCKND_CODE.Name = "SVCKND_CODE"
        Me.SVCKND_CODE.ReadOnly = True
        Me.SVCKND_CODE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SVCKND_CODE.Visible = False
        '
        'SVC_INFO
        '
        Me.SVC_INFO.DataPropertyName = "SVC_INFO"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.SVC_INFO.DefaultCellStyle = DataGridViewCellStyle2
        Me.SVC_INFO.HeaderText = "サービス情報"
        Me.SVC_INFO.MaxInputLength = 25
        Me.SVC_INFO.Name = "SVC_INFO"
        Me.SVC_INFO.ReadOnly = True
        Me.SVC_INFO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SVC_INFO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SVC_INFO.Width = 110
        '
        'CRE_STATUS
        '
        Me.CRE_STATUS.DataPropertyName = "CRE_STATUS"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.CRE_STATUS.DefaultCellStyle = DataGridViewCellStyle3
        Me.CRE_STATUS.FillWeight = 80.0!
        Me.CRE_STATUS.HeaderText = "作成状況"
        Me.CRE_STATUS.MaxInputLength = 10
        Me.CRE_STATUS.Name = "CRE_STATUS"
        Me.CRE_STATUS.ReadOnly = True
        Me.CRE_STATUS.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CRE_STATUS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CRE_STATUS.Width = 80
        '
        'CRE_DATE
        '
        Me.CRE_DATE.DataPropertyName = "CRE_DATE"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.CRE_DATE.DefaultCellStyle = DataGridViewCellStyle11
        Me.CRE_DATE.HeaderText = "前回作成日時"
        Me.CRE_DATE.MaxInputLength = 16
        Me.CRE_DATE.Name = "CRE_DATE"
        Me.CRE_DATE.ReadOnly = True
        Me.CRE_DATE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CRE_DATE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CRE_DATE.Width = 140
        '
        'btnCleate
        '
        Me.btnCleate.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCleate.Location = New System.Drawing.Point(1081, 484)
        Me.btnCleate.Name = "btnCleate"
        Me.btnCleate.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnCleate.Size = New System.Drawing.Size(97, 42)
        Me.btnCleate.TabIndex = 228
        Me.btnCleate.Text = "作成"
        Me.btnCleate.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(1081, 614)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(97, 42)
        Me.btnClose.TabIndex = 227
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPDFConv
        '
        Me.btnPDFConv.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPDFConv.Location = New System.Drawing.Point(1081, 549)
        Me.btnPDFConv.Name = "btnPDFConv"
        Me.btnPDFConv.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnPDFConv.Size = New System.Drawing.Size(97, 42)
        Me.btnPDFConv.TabIndex = 226
        Me.btnPDFConv.Text = "PDF出力"
        Me.btnPDFConv.UseVisualStyleBackColor = True
        '
        'lblGGst
        '
        Me.lblGGst.BackColor = System.Drawing.Color.White
        Me.lblGGst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGGst.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGGst.Location = New System.Drawing.Point(379, 103)
        Me.lblGGst.Name = "lblGGst"
        Me.lblGGst.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblGGst.Size = New System.Drawing.Size(62, 30)
        Me.lblGGst.TabIndex = 197
        Me.lblGGst.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSeikyuGG
        '
        Me.cmbSeikyuGG.BackColor = System.Drawing.Color.White
        Me.cmbSeikyuGG.BorderColor = System.Drawing.Color.White
        Me.cmbSeikyuGG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeikyuGG.DropDownWidth = 60
        Me.cmbSeikyuGG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSeikyuGG.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSeikyuGG.FormattingEnabled = True
        Me.cmbSeikyuGG.IntegralHeight = False
        Me.cmbSeikyuGG.ItemHeight = 20
        Me.cmbSeikyuGG.Location = New System.Drawing.Point(707, 229)
        Me.cmbSeikyuGG.MaxDropDownItems = 10
        Me.cmbSeikyuGG.Name = "cmbSeikyuGG"
        Me.cmbSeikyuGG.Size = New System.Drawing.Size(60, 28)
        Me.cmbSeikyuGG.TabIndex = 235
        '
        'cmbOutSts
        '
        Me.cmbOutSts.BackColor = System.Drawing.Color.White
        Me.cmbOutSts.BorderColor = System.Drawing.Color.White
        Me.cmbOutSts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutSts.DropDownWidth = 60
        Me.cmbOutSts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbOutSts.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbOutSts.FormattingEnabled = True
        Me.cmbOutSts.IntegralHeight = False
        Me.cmbOutSts.ItemHeight = 20
        Me.cmbOutSts.Location = New System.Drawing.Point(543, 162)
        Me.cmbOutSts.MaxDropDownItems = 10
        Me.cmbOutSts.Name = "cmbOutSts"
        Me.cmbOutSts.Size = New System.Drawing.Size(205, 28)
        Me.cmbOutSts.TabIndex = 234
        '
        'cmbSvcInfo
        '
        Me.cmbSvcInfo.BackColor = System.Drawing.Color.White
        Me.cmbSvcInfo.BorderColor = System.Drawing.Color.White
        Me.cmbSvcInfo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSvcInfo.DropDownWidth = 60
        Me.cmbSvcInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSvcInfo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSvcInfo.FormattingEnabled = True
        Me.cmbSvcInfo.IntegralHeight = False
        Me.cmbSvcInfo.ItemHeight = 20
        Me.cmbSvcInfo.Location = New System.Drawing.Point(170, 162)
        Me.cmbSvcInfo.MaxDropDownItems = 10
        Me.cmbSvcInfo.Name = "cmbSvcInfo"
        Me.cmbSvcInfo.Size = New System.Drawing.Size(208, 28)
        Me.cmbSvcInfo.TabIndex = 233
        '
        'cmbCity
        '
        Me.cmbCity.BackColor = System.Drawing.Color.White
        Me.cmbCity.BorderColor = System.Drawing.Color.White
        Me.cmbCity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCity.DropDownWidth = 60
        Me.cmbCity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCity.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCity.FormattingEnabled = True
        Me.cmbCity.IntegralHeight = False
        Me.cmbCity.ItemHeight = 20
        Me.cmbCity.Location = New System.Drawing.Point(170, 133)
        Me.cmbCity.MaxDropDownItems = 10
        Me.cmbCity.Name = "cmbCity"
        Me.cmbCity.Size = New System.Drawing.Size(208, 28)
        Me.cmbCity.TabIndex = 232
        '
        'cmbSvcYMEnd_GG
        '
        Me.cmbSvcYMEnd_GG.BackColor = System.Drawing.Color.White
        Me.cmbSvcYMEnd_GG.BorderColor = System.Drawing.Color.White
        Me.cmbSvcYMEnd_GG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSvcYMEnd_GG.DropDownWidth = 60
        Me.cmbSvcYMEnd_GG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSvcYMEnd_GG.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSvcYMEnd_GG.FormattingEnabled = True
        Me.cmbSvcYMEnd_GG.IntegralHeight = False
        Me.cmbSvcYMEnd_GG.ItemHeight = 20
        Me.cmbSvcYMEnd_GG.Location = New System.Drawing.Point(585, 104)
        Me.cmbSvcYMEnd_GG.MaxDropDownItems = 10
        Me.cmbSvcYMEnd_GG.Name = "cmbSvcYMEnd_GG"
        Me.cmbSvcYMEnd_GG.Size = New System.Drawing.Size(60, 28)
        Me.cmbSvcYMEnd_GG.TabIndex = 231
        '
        'cmbSvcYMSt_GG
        '
        Me.cmbSvcYMSt_GG.BackColor = System.Drawing.Color.White
        Me.cmbSvcYMSt_GG.BorderColor = System.Drawing.Color.White
        Me.cmbSvcYMSt_GG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSvcYMSt_GG.DropDownWidth = 60
        Me.cmbSvcYMSt_GG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSvcYMSt_GG.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSvcYMSt_GG.FormattingEnabled = True
        Me.cmbSvcYMSt_GG.IntegralHeight = False
        Me.cmbSvcYMSt_GG.ItemHeight = 20
        Me.cmbSvcYMSt_GG.Location = New System.Drawing.Point(379, 104)
        Me.cmbSvcYMSt_GG.MaxDropDownItems = 10
        Me.cmbSvcYMSt_GG.Name = "cmbSvcYMSt_GG"
        Me.cmbSvcYMSt_GG.Size = New System.Drawing.Size(60, 28)
        Me.cmbSvcYMSt_GG.TabIndex = 230
        '
        'G080_SrvTeikyoOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1197, 671)
        Me.Controls.Add(Me.cmbSeikyuGG)
        Me.Controls.Add(Me.cmbOutSts)
        Me.Controls.Add(Me.cmbSvcInfo)
        Me.Controls.Add(Me.cmbCity)
        Me.Controls.Add(Me.lblMMEnd)
        Me.Controls.Add(Me.txtSvcYMEnd_MM)
        Me.Controls.Add(Me.lblYYEnd)
        Me.Controls.Add(Me.txtSvcYMEnd_YY)
        Me.Controls.Add(Me.cmbSvcYMEnd_GG)
        Me.Controls.Add(Me.cmbSvcYMSt_GG)
        Me.Controls.Add(Me.btnCleate)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPDFConv)
        Me.Controls.Add(Me.dgvSearchList)
        Me.Controls.Add(Me.btnAllCan)
        Me.Controls.Add(Me.btnAllSel)
        Me.Controls.Add(Me.btnRefFldr)
        Me.Controls.Add(Me.txtOutFldr)
        Me.Controls.Add(Me.lblOutFldr)
        Me.Controls.Add(Me.lblSeikyuGG)
        Me.Controls.Add(Me.txtSeikyuMM)
        Me.Controls.Add(Me.txtSeikyuYY)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblSeikyuYM)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.dgvKensuList)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.lblGGEnd)
        Me.Controls.Add(Me.txtSvcYMSt_MM)
        Me.Controls.Add(Me.txtSvcYMSt_YY)
        Me.Controls.Add(Me.lblSvcYMEnd)
        Me.Controls.Add(Me.lblSmbl)
        Me.Controls.Add(Me.lblMMst)
        Me.Controls.Add(Me.lblYYst)
        Me.Controls.Add(Me.lblSvcYMSt)
        Me.Controls.Add(Me.lblGGst)
        Me.Controls.Add(Me.rbSvcYM_Y)
        Me.Controls.Add(Me.rbSvcYM_N)
        Me.Controls.Add(Me.lblOutSts)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblSvcYM)
        Me.Controls.Add(Me.btnRefJksy)
        Me.Controls.Add(Me.txtJksyNo)
        Me.Controls.Add(Me.lblJksyNo)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.lblOfficeNo)
        Me.Controls.Add(Me.lblSvcInfo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MaximizeBox = False
        Me.Name = "G080_SrvTeikyoOutput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール －サービス提供実績記録票情報検索・出力画面"
        CType(Me.dgvKensuList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSearchList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents lblSvcYM As Label
    Friend WithEvents btnRefJksy As Button
    Friend WithEvents txtJksyNo As TextBox
    Friend WithEvents lblJksyNo As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents lblCity As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents lblOfficeNo As Label
    Friend WithEvents lblSvcInfo As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents lblOutSts As Label
    Friend WithEvents rbSvcYM_N As RadioButton
    Friend WithEvents rbSvcYM_Y As RadioButton
    Friend WithEvents txtSvcYMEnd_MM As TextBox
    Friend WithEvents txtSvcYMEnd_YY As TextBox
    Friend WithEvents txtSvcYMSt_MM As TextBox
    Friend WithEvents txtSvcYMSt_YY As TextBox
    Friend WithEvents lblMMEnd As Label
    Friend WithEvents lblYYEnd As Label
    Friend WithEvents lblSvcYMEnd As Label
    Friend WithEvents lblSmbl As Label
    Friend WithEvents lblMMst As Label
    Friend WithEvents lblYYst As Label
    Friend WithEvents lblSvcYMSt As Label
    Friend WithEvents lblGGEnd As Label
    Friend WithEvents btnSearch As Button
    Friend WithEvents dgvKensuList As DataGridView
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents txtSeikyuMM As TextBox
    Friend WithEvents txtSeikyuYY As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents lblSeikyuYM As Label
    Friend WithEvents lblSeikyuGG As Label
    Friend WithEvents btnRefFldr As Button
    Friend WithEvents txtOutFldr As TextBox
    Friend WithEvents lblOutFldr As Label
    Friend WithEvents btnAllCan As Button
    Friend WithEvents btnAllSel As Button
    Friend WithEvents dgvSearchList As DataGridView
    Friend WithEvents btnCleate As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents btnPDFConv As Button
    Friend WithEvents lblGGst As Label
    Friend WithEvents cmbSvcYMSt_GG As CsComboBox
    Friend WithEvents cmbSvcYMEnd_GG As CsComboBox
    Friend WithEvents CHK As DataGridViewCheckBoxColumn
    Friend WithEvents REFERENCE As DataGridViewButtonColumn
    Friend WithEvents SVC_YM As DataGridViewTextBoxColumn
    Friend WithEvents SVC_YM_W As DataGridViewTextBoxColumn
    Friend WithEvents CITY_NO As DataGridViewTextBoxColumn
    Friend WithEvents CITY_NAME As DataGridViewTextBoxColumn
    Friend WithEvents JKSY_NO As DataGridViewTextBoxColumn
    Friend WithEvents JKSY_NAME As DataGridViewTextBoxColumn
    Friend WithEvents SVCKND_CODE As DataGridViewTextBoxColumn
    Friend WithEvents SVC_INFO As DataGridViewTextBoxColumn
    Friend WithEvents CRE_STATUS As DataGridViewTextBoxColumn
    Friend WithEvents CRE_DATE As DataGridViewTextBoxColumn
    Friend WithEvents cmbCity As CsComboBox
    Friend WithEvents cmbSvcInfo As CsComboBox
    Friend WithEvents cmbOutSts As CsComboBox
    Friend WithEvents cmbSeikyuGG As CsComboBox
End Class
