<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G051_JyukyusyaSearch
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblKihonInfo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblOfficeNo = New System.Windows.Forms.Label()
        Me.cmbSyokisaiCityNo = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dgvJksyInfoList = New System.Windows.Forms.DataGridView()
        Me.LNK = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.SYOKISAI_CITY_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SYOKISAI_CITY_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JKSY_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JKSY_NAME_KANA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JKSY_NAME_KANJI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JIDO_NAME_KANA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JIDO_NAME_KANJI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtJksyNo = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        CType(Me.dgvJksyInfoList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(1030, 48)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "受給者情報検索"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKihonInfo
        '
        Me.lblKihonInfo.AutoSize = True
        Me.lblKihonInfo.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKihonInfo.Location = New System.Drawing.Point(24, 90)
        Me.lblKihonInfo.Name = "lblKihonInfo"
        Me.lblKihonInfo.Size = New System.Drawing.Size(70, 23)
        Me.lblKihonInfo.TabIndex = 11
        Me.lblKihonInfo.Text = "検索条件"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "検索結果"
        '
        'lblOfficeNo
        '
        Me.lblOfficeNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lblOfficeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOfficeNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOfficeNo.Location = New System.Drawing.Point(34, 120)
        Me.lblOfficeNo.Name = "lblOfficeNo"
        Me.lblOfficeNo.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblOfficeNo.Size = New System.Drawing.Size(130, 30)
        Me.lblOfficeNo.TabIndex = 56
        Me.lblOfficeNo.Text = " 市町村"
        Me.lblOfficeNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSyokisaiCityNo
        '
        Me.cmbSyokisaiCityNo.BackColor = System.Drawing.Color.White
        Me.cmbSyokisaiCityNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyokisaiCityNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSyokisaiCityNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyokisaiCityNo.FormattingEnabled = True
        Me.cmbSyokisaiCityNo.IntegralHeight = False
        Me.cmbSyokisaiCityNo.Location = New System.Drawing.Point(164, 121)
        Me.cmbSyokisaiCityNo.MaxDropDownItems = 5
        Me.cmbSyokisaiCityNo.Name = "cmbSyokisaiCityNo"
        Me.cmbSyokisaiCityNo.Size = New System.Drawing.Size(194, 28)
        Me.cmbSyokisaiCityNo.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(163, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label13.Size = New System.Drawing.Size(196, 30)
        Me.Label13.TabIndex = 59
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvJksyInfoList
        '
        Me.dgvJksyInfoList.AllowUserToAddRows = False
        Me.dgvJksyInfoList.AllowUserToDeleteRows = False
        Me.dgvJksyInfoList.AllowUserToResizeColumns = False
        Me.dgvJksyInfoList.AllowUserToResizeRows = False
        Me.dgvJksyInfoList.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvJksyInfoList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvJksyInfoList.ColumnHeadersHeight = 28
        Me.dgvJksyInfoList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvJksyInfoList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LNK, Me.SYOKISAI_CITY_NO, Me.SYOKISAI_CITY_NAME, Me.JKSY_NO, Me.JKSY_NAME_KANA, Me.JKSY_NAME_KANJI, Me.JIDO_NAME_KANA, Me.JIDO_NAME_KANJI})
        Me.dgvJksyInfoList.EnableHeadersVisualStyles = False
        Me.dgvJksyInfoList.Location = New System.Drawing.Point(34, 220)
        Me.dgvJksyInfoList.Name = "dgvJksyInfoList"
        Me.dgvJksyInfoList.ReadOnly = True
        Me.dgvJksyInfoList.RowHeadersVisible = False
        Me.dgvJksyInfoList.RowHeadersWidth = 40
        Me.dgvJksyInfoList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvJksyInfoList.RowTemplate.Height = 24
        Me.dgvJksyInfoList.RowTemplate.ReadOnly = True
        Me.dgvJksyInfoList.Size = New System.Drawing.Size(880, 295)
        Me.dgvJksyInfoList.TabIndex = 4
        '
        'LNK
        '
        Me.LNK.DataPropertyName = "LNK"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.LNK.DefaultCellStyle = DataGridViewCellStyle2
        Me.LNK.HeaderText = "選択"
        Me.LNK.LinkColor = System.Drawing.Color.RoyalBlue
        Me.LNK.Name = "LNK"
        Me.LNK.ReadOnly = True
        Me.LNK.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LNK.Text = "選択"
        Me.LNK.TrackVisitedState = False
        Me.LNK.UseColumnTextForLinkValue = True
        Me.LNK.Width = 40
        '
        'SYOKISAI_CITY_NO
        '
        Me.SYOKISAI_CITY_NO.DataPropertyName = "SYOKISAI_CITY_NO"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYOKISAI_CITY_NO.DefaultCellStyle = DataGridViewCellStyle3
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.SYOKISAI_CITY_NAME.DefaultCellStyle = DataGridViewCellStyle4
        Me.SYOKISAI_CITY_NAME.HeaderText = "市町村名"
        Me.SYOKISAI_CITY_NAME.MaxInputLength = 40
        Me.SYOKISAI_CITY_NAME.Name = "SYOKISAI_CITY_NAME"
        Me.SYOKISAI_CITY_NAME.ReadOnly = True
        Me.SYOKISAI_CITY_NAME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SYOKISAI_CITY_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SYOKISAI_CITY_NAME.Width = 120
        '
        'JKSY_NO
        '
        Me.JKSY_NO.DataPropertyName = "JKSY_NO"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JKSY_NO.DefaultCellStyle = DataGridViewCellStyle5
        Me.JKSY_NO.HeaderText = "受給者証番号"
        Me.JKSY_NO.MaxInputLength = 10
        Me.JKSY_NO.Name = "JKSY_NO"
        Me.JKSY_NO.ReadOnly = True
        Me.JKSY_NO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JKSY_NO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'JKSY_NAME_KANA
        '
        Me.JKSY_NAME_KANA.DataPropertyName = "JKSY_NAME_KANA"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.JKSY_NAME_KANA.DefaultCellStyle = DataGridViewCellStyle6
        Me.JKSY_NAME_KANA.HeaderText = "受給者氏名(カナ)"
        Me.JKSY_NAME_KANA.MaxInputLength = 25
        Me.JKSY_NAME_KANA.Name = "JKSY_NAME_KANA"
        Me.JKSY_NAME_KANA.ReadOnly = True
        Me.JKSY_NAME_KANA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JKSY_NAME_KANA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JKSY_NAME_KANA.Width = 120
        '
        'JKSY_NAME_KANJI
        '
        Me.JKSY_NAME_KANJI.DataPropertyName = "JKSY_NAME_KANJI"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.JKSY_NAME_KANJI.DefaultCellStyle = DataGridViewCellStyle7
        Me.JKSY_NAME_KANJI.HeaderText = "受給者氏名(漢字)"
        Me.JKSY_NAME_KANJI.MaxInputLength = 40
        Me.JKSY_NAME_KANJI.Name = "JKSY_NAME_KANJI"
        Me.JKSY_NAME_KANJI.ReadOnly = True
        Me.JKSY_NAME_KANJI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JKSY_NAME_KANJI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JKSY_NAME_KANJI.Width = 120
        '
        'JIDO_NAME_KANA
        '
        Me.JIDO_NAME_KANA.DataPropertyName = "JIDO_NAME_KANA"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.JIDO_NAME_KANA.DefaultCellStyle = DataGridViewCellStyle8
        Me.JIDO_NAME_KANA.HeaderText = "障害児氏名(カナ)"
        Me.JIDO_NAME_KANA.MaxInputLength = 25
        Me.JIDO_NAME_KANA.Name = "JIDO_NAME_KANA"
        Me.JIDO_NAME_KANA.ReadOnly = True
        Me.JIDO_NAME_KANA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JIDO_NAME_KANA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JIDO_NAME_KANA.Width = 120
        '
        'JIDO_NAME_KANJI
        '
        Me.JIDO_NAME_KANJI.DataPropertyName = "JIDO_NAME_KANJI"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.JIDO_NAME_KANJI.DefaultCellStyle = DataGridViewCellStyle9
        Me.JIDO_NAME_KANJI.HeaderText = "障害児氏名(漢字)"
        Me.JIDO_NAME_KANJI.MaxInputLength = 40
        Me.JIDO_NAME_KANJI.Name = "JIDO_NAME_KANJI"
        Me.JIDO_NAME_KANJI.ReadOnly = True
        Me.JIDO_NAME_KANJI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.JIDO_NAME_KANJI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.JIDO_NAME_KANJI.Width = 120
        '
        'txtJksyNo
        '
        Me.txtJksyNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJksyNo.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJksyNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJksyNo.Location = New System.Drawing.Point(169, 155)
        Me.txtJksyNo.MaxLength = 10
        Me.txtJksyNo.Name = "txtJksyNo"
        Me.txtJksyNo.Size = New System.Drawing.Size(186, 20)
        Me.txtJksyNo.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(163, 149)
        Me.Label32.Name = "Label32"
        Me.Label32.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label32.Size = New System.Drawing.Size(196, 30)
        Me.Label32.TabIndex = 125
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(34, 149)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label19.Size = New System.Drawing.Size(130, 30)
        Me.Label19.TabIndex = 123
        Me.Label19.Text = " 受給者証番号"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSearch
        '
        Me.btnSearch.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(377, 136)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnSearch.Size = New System.Drawing.Size(100, 44)
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(936, 471)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(100, 44)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'G051_JyukyusyaSearch
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1054, 531)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtJksyNo)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.dgvJksyInfoList)
        Me.Controls.Add(Me.lblOfficeNo)
        Me.Controls.Add(Me.cmbSyokisaiCityNo)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblKihonInfo)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "G051_JyukyusyaSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地域生活支援事業 実績記録票入力ツール  ー受給者情報検索画面"
        CType(Me.dgvJksyInfoList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As Label
    Friend WithEvents lblKihonInfo As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblOfficeNo As Label
    Friend WithEvents cmbSyokisaiCityNo As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents dgvJksyInfoList As DataGridView
    Friend WithEvents txtJksyNo As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents btnSearch As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents LNK As DataGridViewLinkColumn
    Friend WithEvents SYOKISAI_CITY_NO As DataGridViewTextBoxColumn
    Friend WithEvents SYOKISAI_CITY_NAME As DataGridViewTextBoxColumn
    Friend WithEvents JKSY_NO As DataGridViewTextBoxColumn
    Friend WithEvents JKSY_NAME_KANA As DataGridViewTextBoxColumn
    Friend WithEvents JKSY_NAME_KANJI As DataGridViewTextBoxColumn
    Friend WithEvents JIDO_NAME_KANA As DataGridViewTextBoxColumn
    Friend WithEvents JIDO_NAME_KANJI As DataGridViewTextBoxColumn
End Class
