<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form参考文献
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox参考文献 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox参考文献
        '
        Me.TextBox参考文献.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox参考文献.Multiline = True
        Me.TextBox参考文献.Name = "TextBox参考文献"
        Me.TextBox参考文献.ReadOnly = True
        Me.TextBox参考文献.TabIndex = 0
        Me.TextBox参考文献.Text = "食材のおおまかな分類（18 の食品群）" & vbCrLf & _
            "　文部科学省 科学技術・学術審議会 資源調査分科会 「日本食品標準成分表」 の食品群による" & vbCrLf & vbCrLf & _
            "診療科目" & vbCrLf & _
            "　医療法施行令 第3条の2 に定める診療科名による"
        '
        'Form参考文献
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 140)
        Me.Controls.Add(Me.TextBox参考文献)
        Me.Name = "Form参考文献"
        Me.Text = "参考文献"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox参考文献 As System.Windows.Forms.TextBox
End Class
