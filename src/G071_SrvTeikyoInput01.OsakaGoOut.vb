' Splits one combined outing text into the purpose and destination cells of a row in dgvMeisai,
' for use by the rest of this partial form.
Partial Public Class G071_SrvTeikyoInput01
    Inherits System.Windows.Forms.Form

#Region "区間入力をDgvにセット"
    ''' <summary>
    ''' When GoOut contains the full-width bar and its first piece is listed in
    ''' gOsakaGoOutPurposeItems, that piece becomes the purpose and the remaining pieces are joined
    ''' without bars. Otherwise the purpose is blank and the destination is the whole text with its
    ''' bars removed. In both cases the destination is cut to 14 characters. For example, "A｜B｜C"
    ''' with A listed gives purpose A and destination BC, while an unlisted A gives destination ABC.
    ''' </summary>
    Private Sub SetOsakaGoOutItems(ByVal RowNo As Integer, ByVal GoOut As String)
        Try

            If GoOut.Contains("｜") Then
                Dim StArr() As String = GoOut.Split("｜"c)
                If gOsakaGoOutPurposeItems.Contains(StArr(0)) Then
                    dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_PURPOSE").Value = StArr(0)

                    Dim sWork As String = String.Empty
                    For i As Integer = 1 To StArr.Count - 1
                        sWork += StArr(i)
                    Next
                    If sWork.Length > 14 Then
                        dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_DISTINATION").Value = sWork.Substring(0, 14)
                    Else
                        dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_DISTINATION").Value = sWork
                    End If
                Else
                    dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_PURPOSE").Value = ""
                    Dim sWork As String = GoOut.Replace("｜", "")
                    If sWork.Length > 14 Then
                        dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_DISTINATION").Value = sWork.Substring(0, 14)
                    Else
                        dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_DISTINATION").Value = sWork
                    End If
                End If
            Else
                dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_PURPOSE").Value = ""
                If GoOut.Length > 14 Then
                    dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_DISTINATION").Value = GoOut.Substring(0, 14)
                Else
                    dgvMeisai.Rows(RowNo).Cells("OSAKA_GO_OUT_DISTINATION").Value = GoOut
                End If
            End If



        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region

End Class
