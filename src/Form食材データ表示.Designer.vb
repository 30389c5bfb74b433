<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form食材データ表示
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
        Me.Label食品名 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label性味 = New System.Windows.Forms.Label()
        Me.Label経絡 = New System.Windows.Forms.Label()
        Me.Label適応弁証名 = New System.Windows.Forms.Label()
        Me.Label禁忌弁証名 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button閉じる = New System.Windows.Forms.Button()
        Me.TextBox食品機能 = New System.Windows.Forms.TextBox()
        Me.TextBox注意点 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label食品名
        '
        Me.Label食品名.AutoSize = True
        Me.Label食品名.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label食品名.Location = New System.Drawing.Point(67, 11)
        Me.Label食品名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label食品名.Name = "Label食品名"
        Me.Label食品名.Size = New System.Drawing.Size(72, 20)
        Me.Label食品名.TabIndex = 0
        Me.Label食品名.Text = "食品名"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(4, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "食品名"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 40)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "性味"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(304, 40)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(37, 15)
        Me.Label100.TabIndex = 3
        Me.Label100.Text = "経絡"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(4, 79)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "食品機能"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(5, 145)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "適応弁証名"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(5, 190)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "禁忌弁証名"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(20, 230)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 15)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "注意点"
        '
        'Label性味
        '
        Me.Label性味.AutoSize = True
        Me.Label性味.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label性味.Location = New System.Drawing.Point(43, 39)
        Me.Label性味.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label性味.Name = "Label性味"
        Me.Label性味.Size = New System.Drawing.Size(44, 17)
        Me.Label性味.TabIndex = 8
        Me.Label性味.Text = "性味"
        '
        'Label経絡
        '
        Me.Label経絡.AutoSize = True
        Me.Label経絡.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label経絡.Location = New System.Drawing.Point(336, 39)
        Me.Label経絡.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label経絡.Name = "Label経絡"
        Me.Label経絡.Size = New System.Drawing.Size(44, 17)
        Me.Label経絡.TabIndex = 9
        Me.Label経絡.Text = "経絡"
        '
        'Label適応弁証名
        '
        Me.Label適応弁証名.AutoSize = True
        Me.Label適応弁証名.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label適応弁証名.Location = New System.Drawing.Point(88, 145)
        Me.Label適応弁証名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label適応弁証名.Name = "Label適応弁証名"
        Me.Label適応弁証名.Size = New System.Drawing.Size(98, 17)
        Me.Label適応弁証名.TabIndex = 11
        Me.Label適応弁証名.Text = "適応弁証名"
        '
        'Label禁忌弁証名
        '
        Me.Label禁忌弁証名.AutoSize = True
        Me.Label禁忌弁証名.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label禁忌弁証名.Location = New System.Drawing.Point(88, 189)
        Me.Label禁忌弁証名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label禁忌弁証名.Name = "Label禁忌弁証名"
        Me.Label禁忌弁証名.Size = New System.Drawing.Size(98, 17)
        Me.Label禁忌弁証名.TabIndex = 12
        Me.Label禁忌弁証名.Text = "禁忌弁証名"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(9, 62)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(607, 15)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "────────────────────────────────────────"
        '
        'Button閉じる
        '
        Me.Button閉じる.Location = New System.Drawing.Point(611, 10)
        Me.Button閉じる.Margin = New System.Windows.Forms.Padding(4)
        Me.Button閉じる.Name = "Button閉じる"
        Me.Button閉じる.Size = New System.Drawing.Size(44, 68)
        Me.Button閉じる.TabIndex = 0
        Me.Button閉じる.Text = "閉" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "じ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る"
        Me.Button閉じる.UseVisualStyleBackColor = True
        '
        'TextBox食品機能
        '
        Me.TextBox食品機能.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox食品機能.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox食品機能.Location = New System.Drawing.Point(83, 79)
        Me.TextBox食品機能.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox食品機能.Multiline = True
        Me.TextBox食品機能.Name = "TextBox食品機能"
        Me.TextBox食品機能.Size = New System.Drawing.Size(584, 58)
        Me.TextBox食品機能.TabIndex = 15
        '
        'TextBox注意点
        '
        Me.TextBox注意点.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox注意点.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox注意点.Location = New System.Drawing.Point(83, 230)
        Me.TextBox注意点.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox注意点.Multiline = True
        Me.TextBox注意点.Name = "TextBox注意点"
        Me.TextBox注意点.Size = New System.Drawing.Size(571, 105)
        Me.TextBox注意点.TabIndex = 16
        '
        'Form食材データ表示
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(673, 350)
        Me.Controls.Add(Me.TextBox食品機能)
        Me.Controls.Add(Me.Button閉じる)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label禁忌弁証名)
        Me.Controls.Add(Me.Label適応弁証名)
        Me.Controls.Add(Me.Label経絡)
        Me.Controls.Add(Me.Label性味)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label食品名)
        Me.Controls.Add(Me.TextBox注意点)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form食材データ表示"
        Me.Text = "食材データ表示"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label食品名 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label性味 As System.Windows.Forms.Label
    Friend WithEvents Label経絡 As System.Windows.Forms.Label
    Friend WithEvents Label適応弁証名 As System.Windows.Forms.Label
    Friend WithEvents Label禁忌弁証名 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button閉じる As System.Windows.Forms.Button
    Friend WithEvents TextBox食品機能 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox注意点 As System.Windows.Forms.TextBox
End Class
