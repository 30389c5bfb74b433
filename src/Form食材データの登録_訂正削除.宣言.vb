' Partial form class that releases its designer components on disposal, builds its controls in the
' constructor, and holds form-level fields: a flag, a data reader and two fixed-size arrays.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form食材データの登録_訂正削除
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, base disposal still runs if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Dim フラグ As Boolean = False
    Dim reader As System.Data.OleDb.OleDbDataReader
    ''' <summary>
    ''' Bound 30 gives indices 0 through 30, so 31 elements.
    ''' </summary>
    Dim 診療科No(30) As Integer

    Dim I As Integer
    ''' <summary>
    ''' With no As clause, the 51 elements (indices 0 to 50) are Object.
    ''' </summary>
    Dim ListBox食材のおおまかな分類No(50)

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
