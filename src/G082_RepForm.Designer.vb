<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G082_RepForm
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Rep082Viewer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SuspendLayout()
        '
        'Rep082Viewer
        '
        Me.Rep082Viewer.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Rep082Viewer.DocumentMapWidth = 8
        Me.Rep082Viewer.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Nothing
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Nothing
        Me.Rep082Viewer.LocalReport.DataSources.Add(ReportDataSource1)
        Me.Rep082Viewer.LocalReport.DataSources.Add(ReportDataSource2)
        Me.Rep082Viewer.LocalReport.ReportEmbeddedResource = "ChiikiSeikyuCreateTool.G082_Report.rdlc"
        Me.Rep082Viewer.Location = New System.Drawing.Point(12, 12)
        Me.Rep082Viewer.Name = "Rep082Viewer"
        Me.Rep082Viewer.ServerReport.BearerToken = Nothing
        Me.Rep082Viewer.Size = New System.Drawing.Size(110, 90)
        Me.Rep082Viewer.TabIndex = 0
        '
        'G082_RepForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(134, 111)
        Me.Controls.Add(Me.Rep082Viewer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "G082_RepForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "G082_RepForm"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Rep082Viewer As Microsoft.Reporting.WinForms.ReportViewer
End Class
