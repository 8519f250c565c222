Option Compare Text
Option Strict Off
Option Explicit On
Imports ChiikiSeikyuCreateTool.Functions.Comm.mzUtility
Partial Public Class G072_SrvTeikyoInput02
    Inherits System.Windows.Forms.Form

    Friend WithEvents SYTAVEL_SOGEI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYTAVEL_TYOKYORI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYTAVEL_SYOKUJI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYTAVEL_JYUDO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYTAVEL_NYUYOKU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SYTAVEL_IRYOCARE As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' 島本独自加算ワーク設定
    ''' </summary>
    ''' <param name="dtMeisai">明細データ</param>
    ''' <returns>変換後のテーブル</returns>
    Private Function SetSytavelKasanTable(ByVal dtMeisai As DataTable) As DataTable
        Dim dtWork As DataTable = Nothing
        Try
            Dim tgtSvc As String = String.Empty
            Dim row As Integer = 0

            'データテーブル作成
            dtWork = New DataTable
            ' The column names held in gSytavelKasanMst(j, 0) must be among the columns added
            ' here, because they are used as keys when add-on counts are written.
            dtWork.Columns.Add("ROW_NO", GetType(String))
            dtWork.Columns.Add("SYTAVEL_HONTAI_SEIKYU_SRV", GetType(String))
            dtWork.Columns.Add("SYTAVEL_SOGEI", GetType(String))
            dtWork.Columns.Add("SYTAVEL_TYOKYORI", GetType(String))
            dtWork.Columns.Add("SYTAVEL_SYOKUJI", GetType(String))
            dtWork.Columns.Add("SYTAVEL_JYUDO", GetType(String))
            dtWork.Columns.Add("SYTAVEL_NYUYOKU", GetType(String))
            dtWork.Columns.Add("SYTAVEL_IRYOCARE", GetType(String))

            ' tgtSvc is the text before the first "|" in BIKO, or all of BIKO when it has no "|".
            For i As Integer = 0 To dtMeisai.Rows.Count - 1

                '明細からサービス名取得
                Dim tmpCommaSplit() As String = dtMeisai.Rows(i)("BIKO").ToString.Split("|"c)
                If tmpCommaSplit.Length > 0 Then
                    tgtSvc = tmpCommaSplit(0)
                End If

                ' Any line whose service name does not start with "029" becomes a new row. row
                ' counts the rows added so far, so row - 1 is the latest service row.
                If Not tgtSvc.StartsWith("029", StringComparison.Ordinal) Then
                    dtWork.Rows.Add(dtMeisai.Rows(i)("ROW_NO").ToString, tgtSvc, "", "", "", "", "", "")
                    row = row + 1
                Else
                    '島本依存_Start--------------------------------------------------------------------------------------------
                    For j As Integer = 0 To gSytavelKasanMst.GetLength(0) - 1

                        'サービス名抽出
                        If (gSytavelKasanMst(j, 1) = tgtSvc) Then
                            ' Each gSytavelKasanMst entry pairs a column name (index 0) with a
                            ' service name (index 1). Every matching entry updates that column in
                            ' the latest service row: a blank cell becomes "0", and a filled cell
                            ' gets its integer value plus one, so "0" becomes "1".
                            If String.IsNullOrWhiteSpace(dtWork.Rows(row - 1).Item(gSytavelKasanMst(j, 0)).ToString) Then
                                dtWork.Rows(row - 1).Item(gSytavelKasanMst(j, 0)) = "0"
                            Else
                                Dim tmp As String = (Integer.Parse(dtWork.Rows(row - 1).Item(gSytavelKasanMst(j, 0)).ToString) + 1).ToString
                                dtWork.Rows(row - 1).Item(gSytavelKasanMst(j, 0)) = tmp
                            End If
                        End If

                    Next
                    '島本依存_End----------------------------------------------------------------------------------------------
                End If
            Next
            ' Marks every added row as Unchanged, so the returned table reports no pending
            ' changes.
            dtWork.AcceptChanges()
            Return dtWork

        Catch ex As Exception
            Throw ex

        Finally
            If Not IsNothing(dtWork) Then dtWork.Dispose()
        End Try

    End Function

End Class
