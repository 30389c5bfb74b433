<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form食材指導箋弁証のみ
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label弁証名 = New System.Windows.Forms.Label()
        Me.Label病名症状 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox体質にやさしい食材 = New System.Windows.Forms.GroupBox()
        Me.Label体質にやさしい食材 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox量を控えたい食材 = New System.Windows.Forms.GroupBox()
        Me.Label量を控えたい食材 = New System.Windows.Forms.Label()
        Me.Button印刷 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox病気症状から見て体質にやさしい食品 = New System.Windows.Forms.GroupBox()
        Me.Label病気症状から見て体質にやさしい食品 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox体質にやさしい食材.SuspendLayout()
        Me.GroupBox量を控えたい食材.SuspendLayout()
        Me.GroupBox病気症状から見て体質にやさしい食品.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(91, 64)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 34)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "食材選択の基礎になった　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "弁証名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label弁証名
        '
        Me.Label弁証名.AutoSize = True
        Me.Label弁証名.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label弁証名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label弁証名.Location = New System.Drawing.Point(332, 78)
        Me.Label弁証名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label弁証名.Name = "Label弁証名"
        Me.Label弁証名.Size = New System.Drawing.Size(72, 19)
        Me.Label弁証名.TabIndex = 1
        Me.Label弁証名.Text = "　　　"
        '
        'Label病名症状
        '
        Me.Label病名症状.AutoSize = True
        Me.Label病名症状.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label病名症状.Location = New System.Drawing.Point(263, 110)
        Me.Label病名症状.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label病名症状.Name = "Label病名症状"
        Me.Label病名症状.Size = New System.Drawing.Size(72, 19)
        Me.Label病名症状.TabIndex = 3
        Me.Label病名症状.Text = "　　　"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 110)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(229, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "検索対象病名・対象症状"
        '
        'GroupBox体質にやさしい食材
        '
        Me.GroupBox体質にやさしい食材.Controls.Add(Me.Label体質にやさしい食材)
        Me.GroupBox体質にやさしい食材.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox体質にやさしい食材.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox体質にやさしい食材.Location = New System.Drawing.Point(20, 162)
        Me.GroupBox体質にやさしい食材.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox体質にやさしい食材.Name = "GroupBox体質にやさしい食材"
        Me.GroupBox体質にやさしい食材.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox体質にやさしい食材.Size = New System.Drawing.Size(867, 232)
        Me.GroupBox体質にやさしい食材.TabIndex = 7
        Me.GroupBox体質にやさしい食材.TabStop = False
        Me.GroupBox体質にやさしい食材.Text = " 上記弁証名から選んだ、体質にやさしい食材 "
        '
        'Label体質にやさしい食材
        '
        Me.Label体質にやさしい食材.AutoSize = True
        Me.Label体質にやさしい食材.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label体質にやさしい食材.Location = New System.Drawing.Point(8, 35)
        Me.Label体質にやさしい食材.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label体質にやさしい食材.Name = "Label体質にやさしい食材"
        Me.Label体質にやさしい食材.Size = New System.Drawing.Size(66, 209)
        Me.Label体質にやさしい食材.TabIndex = 6
        Me.Label体質にやさしい食材.Text = "なつめ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "もやし" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "馬鈴薯" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大根" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "発破" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なにか"
        Me.Label体質にやさしい食材.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(219, 21)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(346, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "中医学(中国漢方)による食事指導箋"
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(201, 41)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(412, 1)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'GroupBox量を控えたい食材
        '
        Me.GroupBox量を控えたい食材.Controls.Add(Me.Label量を控えたい食材)
        Me.GroupBox量を控えたい食材.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox量を控えたい食材.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox量を控えたい食材.Location = New System.Drawing.Point(20, 395)
        Me.GroupBox量を控えたい食材.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox量を控えたい食材.Name = "GroupBox量を控えたい食材"
        Me.GroupBox量を控えたい食材.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox量を控えたい食材.Size = New System.Drawing.Size(867, 232)
        Me.GroupBox量を控えたい食材.TabIndex = 10
        Me.GroupBox量を控えたい食材.TabStop = False
        Me.GroupBox量を控えたい食材.Text = "　上記弁証名から選んだ、量を控えたい食材　"
        '
        'Label量を控えたい食材
        '
        Me.Label量を控えたい食材.AutoSize = True
        Me.Label量を控えたい食材.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label量を控えたい食材.Location = New System.Drawing.Point(8, 36)
        Me.Label量を控えたい食材.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label量を控えたい食材.Name = "Label量を控えたい食材"
        Me.Label量を控えたい食材.Size = New System.Drawing.Size(66, 209)
        Me.Label量を控えたい食材.TabIndex = 7
        Me.Label量を控えたい食材.Text = "なつめ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "もやし" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "馬鈴薯" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大根" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "発破" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なにか"
        Me.Label量を控えたい食材.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button印刷
        '
        Me.Button印刷.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button印刷.Location = New System.Drawing.Point(776, 11)
        Me.Button印刷.Margin = New System.Windows.Forms.Padding(4)
        Me.Button印刷.Name = "Button印刷"
        Me.Button印刷.Size = New System.Drawing.Size(111, 69)
        Me.Button印刷.TabIndex = 11
        Me.Button印刷.Text = "指導箋" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B5用紙" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷"
        Me.Button印刷.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(267, 100)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(412, 1)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        '
        'GroupBox病気症状から見て体質にやさしい食品
        '
        Me.GroupBox病気症状から見て体質にやさしい食品.Controls.Add(Me.Label病気症状から見て体質にやさしい食品)
        Me.GroupBox病気症状から見て体質にやさしい食品.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox病気症状から見て体質にやさしい食品.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox病気症状から見て体質にやさしい食品.Location = New System.Drawing.Point(20, 640)
        Me.GroupBox病気症状から見て体質にやさしい食品.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox病気症状から見て体質にやさしい食品.Name = "GroupBox病気症状から見て体質にやさしい食品"
        Me.GroupBox病気症状から見て体質にやさしい食品.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox病気症状から見て体質にやさしい食品.Size = New System.Drawing.Size(867, 208)
        Me.GroupBox病気症状から見て体質にやさしい食品.TabIndex = 13
        Me.GroupBox病気症状から見て体質にやさしい食品.TabStop = False
        Me.GroupBox病気症状から見て体質にやさしい食品.Text = "　病気・症状や弁証名から見て体質にやさしい食品　"
        '
        'Label病気症状から見て体質にやさしい食品
        '
        Me.Label病気症状から見て体質にやさしい食品.AutoSize = True
        Me.Label病気症状から見て体質にやさしい食品.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label病気症状から見て体質にやさしい食品.Location = New System.Drawing.Point(8, 34)
        Me.Label病気症状から見て体質にやさしい食品.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label病気症状から見て体質にやさしい食品.Name = "Label病気症状から見て体質にやさしい食品"
        Me.Label病気症状から見て体質にやさしい食品.Size = New System.Drawing.Size(66, 209)
        Me.Label病気症状から見て体質にやさしい食品.TabIndex = 8
        Me.Label病気症状から見て体質にやさしい食品.Text = "なつめ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "もやし" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "馬鈴薯" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大根" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "発破" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なにか"
        Me.Label病気症状から見て体質にやさしい食品.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Font = New System.Drawing.Font("MS UI Gothic", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(268, 130)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(412, 1)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        '
        'Form食材指導箋弁証のみ
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(893, 1064)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox病気症状から見て体質にやさしい食品)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button印刷)
        Me.Controls.Add(Me.GroupBox量を控えたい食材)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox体質にやさしい食材)
        Me.Controls.Add(Me.Label病名症状)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label弁証名)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form食材指導箋弁証のみ"
        Me.Text = "食材指導箋"
        Me.GroupBox体質にやさしい食材.ResumeLayout(False)
        Me.GroupBox体質にやさしい食材.PerformLayout()
        Me.GroupBox量を控えたい食材.ResumeLayout(False)
        Me.GroupBox量を控えたい食材.PerformLayout()
        Me.GroupBox病気症状から見て体質にやさしい食品.ResumeLayout(False)
        Me.GroupBox病気症状から見て体質にやさしい食品.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label弁証名 As System.Windows.Forms.Label
    Friend WithEvents Label病名症状 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox体質にやさしい食材 As System.Windows.Forms.GroupBox
    Friend WithEvents Label体質にやさしい食材 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox量を控えたい食材 As System.Windows.Forms.GroupBox
    Friend WithEvents Label量を控えたい食材 As System.Windows.Forms.Label
    Friend WithEvents Button印刷 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox病気症状から見て体質にやさしい食品 As System.Windows.Forms.GroupBox
    Friend WithEvents Label病気症状から見て体質にやさしい食品 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
End Class
