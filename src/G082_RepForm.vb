' Renders a local RDLC report from a typed data table and writes it as a PDF file, then closes the
' form. The constructor stores the data, report kind, city number and output path. The Load
' handler uses them to pick a template, bind the data, render and write the file, so the PDF is
' produced only once the form is shown. On any error it deletes the output file, sets
' G080_SrvTeikyoOutput.gRet to False and logs the exception.
Option Compare Text

Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Class G082_RepForm
    Private G_Report As Object
    Private G_RepKind As String
    Private G_CityNo As String
    Private G_FilePath As String

    Public Sub New(ByVal IN_Report As Object, IN_RepKind As String, IN_CityNo As String, IN_FilePath As String)

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        If IN_RepKind = "01" Then
            ' Kind "01" expects a dtRep01DataTable, and every other kind is cast to
            ' dtRep02DataTable, so a table of the wrong type throws here.
            G_Report = CType(IN_Report, G082_DataSet.dtRep01DataTable)
        Else
            G_Report = CType(IN_Report, G082_DataSet.dtRep02DataTable)
        End If

        G_RepKind = IN_RepKind
        G_CityNo = IN_CityNo
        G_FilePath = IN_FilePath
    End Sub

    Private Sub G082_RepForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Dim rpDs1 As New ReportDataSource()
            ' This name must match the data set name used in the chosen template.
            rpDs1.Name = "DataSet1"

            '地域生活支援
            rpDs1.Value = G_Report

            ' Kind "01" uses the Rep01 template, with its own version for city 271007. Any other
            ' kind uses Rep02, with its own version for city 273011.
            If G_RepKind = "01" Then
                If G_CityNo = "271007" Then
                    Rep082Viewer.LocalReport.ReportPath = gExePath & "\Template\G082_Rep01_271007.rdlc"
                Else
                    Rep082Viewer.LocalReport.ReportPath = gExePath & "\Template\G082_Rep01.rdlc"
                End If

            ElseIf G_CityNo = "273011" Then
                Rep082Viewer.LocalReport.ReportPath = gExePath & "\Template\G082_Rep02_273011.rdlc"
            Else
                Rep082Viewer.LocalReport.ReportPath = gExePath & "\Template\G082_Rep02.rdlc"
            End If

            ' Clearing first leaves exactly one bound source, even if Load runs again.
            Rep082Viewer.LocalReport.DataSources.Clear()
            Rep082Viewer.LocalReport.DataSources.Add(rpDs1)
            Rep082Viewer.RefreshReport()

            Dim mimeType As String = String.Empty
            Dim encoding As String = String.Empty
            Dim extension As String = String.Empty
            Dim streamids As String()
            Dim warnings As Warning()

            ' FileMode.Create replaces any existing file at this path.
            Using fs As FileStream = New FileStream(G_FilePath, FileMode.Create)
                Dim bytes As Byte() = Rep082Viewer.LocalReport.Render("pdf", "", mimeType, encoding, extension, streamids, warnings)
                fs.Write(bytes, 0, bytes.Length)
            End Using

            Exit Sub

        Catch ex As Exception
            ' Removes an empty or partly written file left when rendering or writing fails.
            If IO.File.Exists(G_FilePath) Then
                IO.File.Delete(G_FilePath)
            End If

            G080_SrvTeikyoOutput.gRet = False
            Dim cFl As Common.Log.LogTextFile
            cFl = New Common.Log.LogTextFile("_CSCT")
            cFl.WriteLine(vbCrLf & "エラー発生日時：" & Now.ToString() & vbCrLf & "エラー発生関数：" & System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & "エラー内容：" & ex.ToString() & vbCrLf)
            cFl.Close()
            cFl = Nothing

            Exit Sub
        Finally
            ' Finally also runs after Exit Sub, so the form closes after both success and failure.
            Me.Close()
        End Try
    End Sub
End Class
