<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 病名_症状登録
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
        Me.ListBox病名 = New System.Windows.Forms.ListBox()
        Me.TextBox病名 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox症状 = New System.Windows.Forms.TextBox()
        Me.ListBox症状 = New System.Windows.Forms.ListBox()
        Me.Button病名 = New System.Windows.Forms.Button()
        Me.Button症状 = New System.Windows.Forms.Button()
        Me.ComboBox診療科目 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label線1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ListBox病名
        '
        Me.ListBox病名.FormattingEnabled = True
        Me.ListBox病名.ItemHeight = 15
        Me.ListBox病名.Location = New System.Drawing.Point(16, 161)
        Me.ListBox病名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox病名.Name = "ListBox病名"
        Me.ListBox病名.Size = New System.Drawing.Size(223, 784)
        Me.ListBox病名.TabIndex = 0
        '
        'TextBox病名
        '
        Me.TextBox病名.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox病名.Location = New System.Drawing.Point(4, 102)
        Me.TextBox病名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox病名.Name = "TextBox病名"
        Me.TextBox病名.Size = New System.Drawing.Size(219, 22)
        Me.TextBox病名.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 86)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "新規登録する病名"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 141)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "登録済み病名"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(345, 141)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "登録済み症状"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(327, 86)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "新規登録する症状"
        '
        'TextBox症状
        '
        Me.TextBox症状.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox症状.Location = New System.Drawing.Point(303, 102)
        Me.TextBox症状.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox症状.Name = "TextBox症状"
        Me.TextBox症状.Size = New System.Drawing.Size(219, 22)
        Me.TextBox症状.TabIndex = 5
        '
        'ListBox症状
        '
        Me.ListBox症状.FormattingEnabled = True
        Me.ListBox症状.ItemHeight = 15
        Me.ListBox症状.Location = New System.Drawing.Point(315, 161)
        Me.ListBox症状.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox症状.Name = "ListBox症状"
        Me.ListBox症状.Size = New System.Drawing.Size(223, 784)
        Me.ListBox症状.TabIndex = 4
        '
        'Button病名
        '
        Me.Button病名.Location = New System.Drawing.Point(224, 92)
        Me.Button病名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button病名.Name = "Button病名"
        Me.Button病名.Size = New System.Drawing.Size(29, 44)
        Me.Button病名.TabIndex = 8
        Me.Button病名.Text = "登録"
        Me.Button病名.UseVisualStyleBackColor = True
        Me.Button病名.Visible = False
        '
        'Button症状
        '
        Me.Button症状.Location = New System.Drawing.Point(523, 92)
        Me.Button症状.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button症状.Name = "Button症状"
        Me.Button症状.Size = New System.Drawing.Size(29, 44)
        Me.Button症状.TabIndex = 9
        Me.Button症状.Text = "登録"
        Me.Button症状.UseVisualStyleBackColor = True
        Me.Button症状.Visible = False
        '
        'ComboBox診療科目
        '
        Me.ComboBox診療科目.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox診療科目.FormattingEnabled = True
        Me.ComboBox診療科目.Location = New System.Drawing.Point(143, 14)
        Me.ComboBox診療科目.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox診療科目.Name = "ComboBox診療科目"
        Me.ComboBox診療科目.Size = New System.Drawing.Size(331, 27)
        Me.ComboBox診療科目.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(17, 21)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 15)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "登録する診療科"
        '
        'Label線1
        '
        Me.Label線1.ForeColor = System.Drawing.Color.Gray
        Me.Label線1.Location = New System.Drawing.Point(31, 60)
        Me.Label線1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label線1.Name = "Label線1"
        Me.Label線1.Size = New System.Drawing.Size(507, 12)
        Me.Label線1.TabIndex = 13
        Me.Label線1.Text = "───────────────────────────────────────────────"
        '
        '病名_症状登録
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(572, 961)
        Me.Controls.Add(Me.Label線1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox診療科目)
        Me.Controls.Add(Me.Button症状)
        Me.Controls.Add(Me.Button病名)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox症状)
        Me.Controls.Add(Me.ListBox症状)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox病名)
        Me.Controls.Add(Me.ListBox病名)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "病名_症状登録"
        Me.Text = "病名_症状登録"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox病名 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox病名 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox症状 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox症状 As System.Windows.Forms.ListBox
    Friend WithEvents Button病名 As System.Windows.Forms.Button
    Friend WithEvents Button症状 As System.Windows.Forms.Button
    Friend WithEvents ComboBox診療科目 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label線1 As System.Windows.Forms.Label
End Class
