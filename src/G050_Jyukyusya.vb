' Designer half of a Windows Forms form: the constructor builds its controls through
' InitializeComponent, and Dispose frees the component container before the base form cleans up.
Option Explicit On
Imports ChiikiSeikyuCreateTool.Common
Imports System.Drawing                     'G094
Imports Microsoft.Reporting.WinForms       'G094
Imports System.Runtime.InteropServices     'G094
Imports System.Security.Cryptography

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class G050_Jyukyusya
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnKeiyakuUpd As Button
    Friend WithEvents btnRiyoFtnUpd As Button

    Dim gBtnProcessing As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is freed only on an explicit Dispose call, not during finalization,
            ' and only if one exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so base disposal still runs if freeing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
