<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form文字入力_for_New_Data
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドして、コンポーネントの一覧をクリーンアップします。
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
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.Button決定 = New System.Windows.Forms.Button()
        Me.Label文字入力説明 = New System.Windows.Forms.Label()
        Me.TextBox文字入力 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(512, 75)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 24)
        Me.ButtonCancel.TabIndex = 7
        Me.ButtonCancel.Text = "キャンセル"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'Button決定
        '
        Me.Button決定.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button決定.Location = New System.Drawing.Point(332, 74)
        Me.Button決定.Margin = New System.Windows.Forms.Padding(4)
        Me.Button決定.Name = "Button決定"
        Me.Button決定.Size = New System.Drawing.Size(145, 25)
        Me.Button決定.TabIndex = 6
        Me.Button決定.Text = "決 定"
        Me.Button決定.UseVisualStyleBackColor = True
        '
        'Label文字入力説明
        '
        Me.Label文字入力説明.AutoSize = True
        Me.Label文字入力説明.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label文字入力説明.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label文字入力説明.Location = New System.Drawing.Point(28, 14)
        Me.Label文字入力説明.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label文字入力説明.Name = "Label文字入力説明"
        Me.Label文字入力説明.Size = New System.Drawing.Size(116, 17)
        Me.Label文字入力説明.TabIndex = 5
        Me.Label文字入力説明.Text = "文字入力説明"
        '
        'TextBox文字入力
        '
        Me.TextBox文字入力.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox文字入力.ForeColor = System.Drawing.Color.Red
        Me.TextBox文字入力.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox文字入力.Location = New System.Drawing.Point(4, 40)
        Me.TextBox文字入力.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox文字入力.Name = "TextBox文字入力"
        Me.TextBox文字入力.Size = New System.Drawing.Size(595, 27)
        Me.TextBox文字入力.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(29, 75)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(284, 14)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Enterを数回押すと、フォーカスが決定に移動します"
        '
        'Form文字入力_for_New_Data
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(603, 128)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.Button決定)
        Me.Controls.Add(Me.Label文字入力説明)
        Me.Controls.Add(Me.TextBox文字入力)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form文字入力_for_New_Data"
        Me.Text = "文字入力"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Button決定 As System.Windows.Forms.Button
    Friend WithEvents Label文字入力説明 As System.Windows.Forms.Label
    Friend WithEvents TextBox文字入力 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
