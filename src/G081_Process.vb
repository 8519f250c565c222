''' <summary>
''' Holds a step count set by the caller and, when the form loads, sizes the progress bar to it and
''' clears both text boxes.
''' </summary>
Public Class G081_Process
    Private G_ProcessCount As Integer

    Public Property ProcessCount As Integer
        Get
            Return G_ProcessCount
        End Get
        Set(ByVal value As Integer)
            G_ProcessCount = value
        End Set
    End Property

    Private Sub G081_Process_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ProcessCount must be set before the form loads, because only this handler copies it into
        ' the bar.
        pbProgress.Maximum = ProcessCount
        pbProgress.Minimum = 0
        pbProgress.Value = 0

        txtTitle.Text = ""
        txtPrecess.Text = ""
    End Sub
End Class
