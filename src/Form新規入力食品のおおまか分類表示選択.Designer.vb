<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form新規入力食品のおおまか分類表示選択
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
        Me.ListBox食材のおおまかな分類 = New System.Windows.Forms.ListBox()
        Me.Button決定 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label選択された分類名 = New System.Windows.Forms.Label()
        Me.Label食材のおおまかな分類の数字 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ListBox食材のおおまかな分類
        '
        Me.ListBox食材のおおまかな分類.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox食材のおおまかな分類.FormattingEnabled = True
        Me.ListBox食材のおおまかな分類.ItemHeight = 15
        Me.ListBox食材のおおまかな分類.Location = New System.Drawing.Point(16, 15)
        Me.ListBox食材のおおまかな分類.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox食材のおおまかな分類.Name = "ListBox食材のおおまかな分類"
        Me.ListBox食材のおおまかな分類.Size = New System.Drawing.Size(213, 379)
        Me.ListBox食材のおおまかな分類.TabIndex = 1
        '
        'Button決定
        '
        Me.Button決定.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button決定.Location = New System.Drawing.Point(281, 215)
        Me.Button決定.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button決定.Name = "Button決定"
        Me.Button決定.Size = New System.Drawing.Size(144, 76)
        Me.Button決定.TabIndex = 2
        Me.Button決定.Text = "決 定"
        Me.Button決定.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(279, 69)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 45)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "左のリストから選んで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここの下を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックしてください"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label選択された分類名
        '
        Me.Label選択された分類名.AutoSize = True
        Me.Label選択された分類名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label選択された分類名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label選択された分類名.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label選択された分類名.Location = New System.Drawing.Point(243, 148)
        Me.Label選択された分類名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label選択された分類名.Name = "Label選択された分類名"
        Me.Label選択された分類名.Size = New System.Drawing.Size(44, 17)
        Me.Label選択された分類名.TabIndex = 4
        Me.Label選択された分類名.Text = "未定"
        '
        'Label食材のおおまかな分類の数字
        '
        Me.Label食材のおおまかな分類の数字.AutoSize = True
        Me.Label食材のおおまかな分類の数字.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label食材のおおまかな分類の数字.Location = New System.Drawing.Point(291, 170)
        Me.Label食材のおおまかな分類の数字.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label食材のおおまかな分類の数字.Name = "Label食材のおおまかな分類の数字"
        Me.Label食材のおおまかな分類の数字.Size = New System.Drawing.Size(77, 14)
        Me.Label食材のおおまかな分類の数字.TabIndex = 64
        Me.Label食材のおおまかな分類の数字.Text = "分類の数字"
        '
        'Form新規入力食品のおおまか分類表示選択
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(477, 410)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label食材のおおまかな分類の数字)
        Me.Controls.Add(Me.Label選択された分類名)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button決定)
        Me.Controls.Add(Me.ListBox食材のおおまかな分類)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Form新規入力食品のおおまか分類表示選択"
        Me.Text = "新規入力食品のおおまか分類表示選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox食材のおおまかな分類 As System.Windows.Forms.ListBox
    Friend WithEvents Button決定 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label選択された分類名 As System.Windows.Forms.Label
    Friend WithEvents Label食材のおおまかな分類の数字 As System.Windows.Forms.Label
End Class
