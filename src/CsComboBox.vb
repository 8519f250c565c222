''' <summary>
''' WindowsコントロールライブラリのComboBoxから
''' 直接継承していると、デザイナ上に表示されない。
''' 枠線の色を指定可能
''' </summary>
Public Class CsComboBox
    Inherits System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Windows paint message, 0xF.
    ''' </summary>
    Private Const WM_PAINT As Integer = &HF

    Private _BorderColor As System.Drawing.Color = SystemColors.ControlText


    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        'WM_PAINTメッセージを受信したとき
        If m.Msg = WM_PAINT Then
            '枠を描画する
            MyBase.WndProc(m)
            ' The border is drawn after the base paint so that the default drawing does not cover
            ' it.
            DrawRectangle()
        Else
            'それ以外のときは、通常のメッセージ処理を行う
            MyBase.WndProc(m)
        End If
    End Sub

    ''' <summary>
    ''' 枠を描画する
    ''' </summary>
    Protected Overridable Sub DrawRectangle()
        'Graphicsの作成
        Dim g As System.Drawing.Graphics = Me.CreateGraphics()
        'コントロールの内側の長方形を取得
        Dim r As System.Drawing.Rectangle = Me.ClientRectangle
        '長方形を描くペンを作成
        Dim p As New System.Drawing.Pen(Me.BorderColor)

        ' Width and height are reduced by 1 so the right and bottom edges stay inside the client
        ' area. For example, a 100x20 client draws the rectangle from (0,0) to (99,19).
        Try
            '長方形を描く
            g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
        Catch ex As Exception
            ' A drawing failure is ignored, and the Finally block still disposes the pen and
            ' graphics.
            Exit Sub
        Finally
            'リソースを解放する
            p.Dispose()
            g.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' 枠の色。デフォルトは黒
    ''' </summary>
    Public Property BorderColor() As System.Drawing.Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' The setter does not repaint, so a new color appears only at the next WM_PAINT.
            _BorderColor = Value
        End Set
    End Property

End Class
