' Microsoft ReportViewer (Microsoft.Reporting.WinForms) の代替です。Linux (Mono) では ReportViewer が使えないため、
' G082_RepForm が使うメンバーだけを持ちます。レポートの描画は行わず、Render("pdf") はレポート定義 (RDLC) の
' DataSet が宣言する各フィールドとその値をデータ行ごとに並べた簡単な PDF を返します。
' Stand-in for the Microsoft ReportViewer (Microsoft.Reporting.WinForms), which is not available on Linux (Mono).
' It has only the members G082_RepForm uses. Nothing is laid out: Render("pdf") returns a plain PDF that lists,
' for each data row, every field the report definition (RDLC) declares in its DataSet, with the field's value.

Imports System.IO
Imports System.Text
Imports System.Xml

Namespace Global.Microsoft.Reporting.WinForms

    ''' <summary>ReportViewer コントロールの代替（画面には何も表示しない）</summary>
    Public Class ReportViewer
        Inherits Control

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        Public Property DocumentMapWidth As Integer

        ''' <summary>表示の更新（表示しないので何もしない）</summary>
        Public Sub RefreshReport()
        End Sub
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>
    ''' Warning has no members here, while the real class exposes the warning's code, message and
    ''' severity.
    ''' </summary>
    Public Class Warning
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)

        ' 1 ページの行数（A4 縦、9pt）
        Private Const LinesPerPage As Integer = 70

        ''' <summary>
        ''' ReportPath のレポート定義を読み、DataSet ごとに、同名のデータソースの各データ行を新しいページから
        ''' 「フィールド名: 値」の行で出力した PDF を返す。レポート定義が無い・読めない場合は例外。
        ''' </summary>
        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            ' Only pdf is accepted here and deviceInfo is ignored, whereas the real
            ' LocalReport.Render also produces formats such as Excel, Word and Image and applies
            ' the deviceInfo settings.
            If Not String.Equals(format, "pdf", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("この代替は PDF 出力のみです。(Only PDF is supported: " & format & ")")
            End If

            Dim rdl As New XmlDocument
            ' The definition is read only from ReportPath and ReportEmbeddedResource is never
            ' consulted, while the real LocalReport can load the report from that embedded
            ' resource.
            Using fs As FileStream = File.OpenRead(ReportPath)
                rdl.Load(fs)
            End Using

            ' 名前空間 (2008/2010/2016) に関係なく要素はローカル名で探す
            Dim pages As New List(Of List(Of String))
            For Each dsNode As XmlNode In rdl.SelectNodes("//*[local-name()='DataSets']/*[local-name()='DataSet']")
                Dim table As DataTable = FindTable(dsNode.Attributes("Name").Value)
                Dim fields As XmlNodeList = dsNode.SelectNodes("*[local-name()='Fields']/*[local-name()='Field']")
                For Each row As DataRow In table.Rows
                    Dim page As New List(Of String)
                    pages.Add(page)
                    For Each field As XmlNode In fields
                        Dim dataField As XmlNode = field.SelectSingleNode("*[local-name()='DataField']")
                        Dim value As String = ""
                        If dataField IsNot Nothing AndAlso table.Columns.Contains(dataField.InnerText) Then
                            value = Convert.ToString(row(dataField.InnerText))
                        End If
                        If page.Count = LinesPerPage Then
                            page = New List(Of String)
                            pages.Add(page)
                        End If
                        page.Add(field.Attributes("Name").Value & ": " & value)
                    Next
                Next
            Next
            If pages.Count = 0 Then
                pages.Add(New List(Of String))
            End If

            mimeType = "application/pdf"
            encoding = Nothing
            fileNameExtension = "pdf"
            streams = New String() {}
            warnings = New Warning() {}
            Return WritePdf(pages)
        End Function

        ''' <summary>同名のデータソースのうち最初のもののデータ</summary>
        Private Function FindTable(name As String) As DataTable
            Dim tSource = DataSources.FirstOrDefault(Function(d) d.Name = name)
            ' Value must be a DataTable here or the cast fails, whereas the real ReportDataSource
            ' also takes other sources such as an IEnumerable or a BindingSource.
            If tSource IsNot Nothing AndAlso tSource.Value IsNot Nothing Then Return CType(tSource.Value, DataTable)
            Throw New InvalidOperationException("データソース '" & name & "' のデータが渡されていません。" &
                                                "(A data source instance has not been supplied for the data source '" & name & "'.)")
        End Function

        ''' <summary>
        ''' 行の一覧から PDF を作る。フォントは埋め込まない小塚明朝 (KozMinPr6N-Regular, UniJIS-UCS2-H) で、
        ''' 文字は UTF-16BE の16進文字列で書く。内容はすべて ASCII なので文字数がそのままバイト位置になる。
        ''' </summary>
        Private Shared Function WritePdf(pages As List(Of List(Of String))) As Byte()
            Dim kids As New StringBuilder
            For i As Integer = 0 To pages.Count - 1
                kids.Append(7 + i * 2 & " 0 R ")
            Next

            ' pdftotext などの抽出用に、文字コード (UCS-2) をそのまま Unicode とする ToUnicode
            ' （Adobe-Japan1 の CID→Unicode 表では "_" が U+0332 になるため）
            Dim cmap As New StringBuilder("/CIDInit /ProcSet findresource begin 12 dict begin begincmap" &
                                          " /CIDSystemInfo << /Registry (Adobe) /Ordering (UCS) /Supplement 0 >> def" &
                                          " /CMapName /Adobe-Identity-UCS def /CMapType 2 def" & vbLf &
                                          "1 begincodespacerange <0000> <FFFF> endcodespacerange" & vbLf)
            For h As Integer = 0 To 255
                cmap.Append("1 beginbfrange <" & h.ToString("X2") & "00> <" & h.ToString("X2") & "FF> <" & h.ToString("X2") & "00> endbfrange" & vbLf)
            Next
            cmap.Append("endcmap CMapName currentdict /CMap defineresource pop end end")

            ' オブジェクト番号 = 添字 + 1（1:カタログ 2:ページツリー 3-6:フォント 7以降:ページと内容の組）
            Dim objs As New List(Of String)
            objs.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objs.Add("<< /Type /Pages /Kids [" & kids.ToString & "] /Count " & pages.Count & " >>")
            objs.Add("<< /Type /Font /Subtype /Type0 /BaseFont /KozMinPr6N-Regular /Encoding /UniJIS-UCS2-H /DescendantFonts [4 0 R] /ToUnicode 6 0 R >>")
            objs.Add("<< /Type /Font /Subtype /CIDFontType0 /BaseFont /KozMinPr6N-Regular" &
                     " /CIDSystemInfo << /Registry (Adobe) /Ordering (Japan1) /Supplement 6 >>" &
                     " /FontDescriptor 5 0 R /DW 1000 /W [1 95 500] >>")
            objs.Add("<< /Type /FontDescriptor /FontName /KozMinPr6N-Regular /Flags 6 /FontBBox [-437 -340 1144 1317]" &
                     " /ItalicAngle 0 /Ascent 880 /Descent -120 /CapHeight 742 /StemV 80 >>")
            objs.Add("<< /Length " & cmap.Length & " >>" & vbLf & "stream" & vbLf & cmap.ToString & vbLf & "endstream")
            For Each page As List(Of String) In pages
                Dim text As New StringBuilder("BT /F1 9 Tf 11 TL 40 806 Td" & vbLf)
                For Each line As String In page
                    text.Append("<" & BitConverter.ToString(Encoding.BigEndianUnicode.GetBytes(line)).Replace("-", "") & "> Tj T*" & vbLf)
                Next
                text.Append("ET")
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " &
                         objs.Count + 2 & " 0 R >>")
                objs.Add("<< /Length " & text.Length & " >>" & vbLf & "stream" & vbLf & text.ToString & vbLf & "endstream")
            Next

            Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objs.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append(i + 1 & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & objs.Count + 1 & vbLf & "0000000000 65535 f " & vbLf)
            For Each offset As Integer In offsets
                pdf.Append(offset.ToString("D10") & " 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size " & objs.Count + 1 & " /Root 1 0 R >>" & vbLf &
                       "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return Encoding.ASCII.GetBytes(pdf.ToString)
        End Function
    End Class

End Namespace
