' Declares part of a Windows Forms form, with a panel-state string starting as "close", a
' constructor, disposal of its component container, and an event-wired label, two buttons and a
' text box.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 食材の新規登録
    Inherits System.Windows.Forms.Form

#Region "宣言"
    'パネル展開用変数
    'メモ　一度使って閉じたら、最初の状態に戻すこと。
    Dim GroupOpen As String = "close"

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skip when called with disposing False or when no components container was ever
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally runs base disposal even if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label検索平仮名の変更キャンセル As System.Windows.Forms.Label
    Friend WithEvents Button検索平仮名の変更Cancel As System.Windows.Forms.Button
    Friend WithEvents Button検索平仮名の変更決定 As System.Windows.Forms.Button
    Friend WithEvents TextBox検索平仮名の変更 As System.Windows.Forms.TextBox

End Class
