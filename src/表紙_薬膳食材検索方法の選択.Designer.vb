<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 表紙_薬膳食材検索方法の選択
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(表紙_薬膳食材検索方法の選択))
        Me.Button寒熱八綱弁証から = New System.Windows.Forms.Button()
        Me.Button寒熱八綱弁証と病名症状から = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.薬膳の実践ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.中医学用語と日本漢方用語ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.薬膳の重要なポイントToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.寒熱寒涼平温熱は複雑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.証は複雑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.料理法で変わる寒熱ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Web版薬膳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.食材データの登録訂正削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.食材の新規登録ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.食材がどの分類にはいるかの検索ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.病名症状検索用語登録ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.内容CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.本来の薬膳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button寒熱八綱弁証から
        '
        Me.Button寒熱八綱弁証から.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button寒熱八綱弁証から.Location = New System.Drawing.Point(13, 144)
        Me.Button寒熱八綱弁証から.Margin = New System.Windows.Forms.Padding(4)
        Me.Button寒熱八綱弁証から.Name = "Button寒熱八綱弁証から"
        Me.Button寒熱八綱弁証から.Size = New System.Drawing.Size(497, 56)
        Me.Button寒熱八綱弁証から.TabIndex = 0
        Me.Button寒熱八綱弁証から.Text = "寒熱八綱弁証から"
        Me.Button寒熱八綱弁証から.UseVisualStyleBackColor = True
        '
        'Button寒熱八綱弁証と病名症状から
        '
        Me.Button寒熱八綱弁証と病名症状から.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button寒熱八綱弁証と病名症状から.Location = New System.Drawing.Point(13, 210)
        Me.Button寒熱八綱弁証と病名症状から.Margin = New System.Windows.Forms.Padding(4)
        Me.Button寒熱八綱弁証と病名症状から.Name = "Button寒熱八綱弁証と病名症状から"
        Me.Button寒熱八綱弁証と病名症状から.Size = New System.Drawing.Size(497, 56)
        Me.Button寒熱八綱弁証と病名症状から.TabIndex = 1
        Me.Button寒熱八綱弁証と病名症状から.Text = "寒熱八綱弁証と病名症状から"
        Me.Button寒熱八綱弁証と病名症状から.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.薬膳の実践ToolStripMenuItem, Me.食材データの登録訂正削除ToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(523, 31)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '薬膳の実践ToolStripMenuItem
        '
        Me.薬膳の実践ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.本来の薬膳ToolStripMenuItem, Me.薬膳の重要なポイントToolStripMenuItem, Me.中医学用語と日本漢方用語ToolStripMenuItem, Me.寒熱寒涼平温熱は複雑ToolStripMenuItem, Me.証は複雑ToolStripMenuItem, Me.料理法で変わる寒熱ToolStripMenuItem, Me.Web版薬膳ToolStripMenuItem})
        Me.薬膳の実践ToolStripMenuItem.Name = "薬膳の実践ToolStripMenuItem"
        Me.薬膳の実践ToolStripMenuItem.Size = New System.Drawing.Size(97, 27)
        Me.薬膳の実践ToolStripMenuItem.Text = "薬膳の実践"
        '
        '中医学用語と日本漢方用語ToolStripMenuItem
        '
        Me.中医学用語と日本漢方用語ToolStripMenuItem.Name = "中医学用語と日本漢方用語ToolStripMenuItem"
        Me.中医学用語と日本漢方用語ToolStripMenuItem.Size = New System.Drawing.Size(260, 28)
        Me.中医学用語と日本漢方用語ToolStripMenuItem.Text = "中医学用語と日本漢方用語"
        '
        '薬膳の重要なポイントToolStripMenuItem
        '
        Me.薬膳の重要なポイントToolStripMenuItem.Name = "薬膳の重要なポイントToolStripMenuItem"
        Me.薬膳の重要なポイントToolStripMenuItem.Size = New System.Drawing.Size(260, 28)
        Me.薬膳の重要なポイントToolStripMenuItem.Text = "薬膳の重要なポイント"
        '
        '寒熱寒涼平温熱は複雑ToolStripMenuItem
        '
        Me.寒熱寒涼平温熱は複雑ToolStripMenuItem.Name = "寒熱寒涼平温熱は複雑ToolStripMenuItem"
        Me.寒熱寒涼平温熱は複雑ToolStripMenuItem.Size = New System.Drawing.Size(260, 28)
        Me.寒熱寒涼平温熱は複雑ToolStripMenuItem.Text = "寒熱(寒涼平温熱)は複雑"
        '
        '証は複雑ToolStripMenuItem
        '
        Me.証は複雑ToolStripMenuItem.Name = "証は複雑ToolStripMenuItem"
        Me.証は複雑ToolStripMenuItem.Size = New System.Drawing.Size(260, 28)
        Me.証は複雑ToolStripMenuItem.Text = "証は複雑"
        '
        '料理法で変わる寒熱ToolStripMenuItem
        '
        Me.料理法で変わる寒熱ToolStripMenuItem.Name = "料理法で変わる寒熱ToolStripMenuItem"
        Me.料理法で変わる寒熱ToolStripMenuItem.Size = New System.Drawing.Size(260, 28)
        Me.料理法で変わる寒熱ToolStripMenuItem.Text = "料理法で変わる寒熱"
        '
        'Web版薬膳ToolStripMenuItem
        '
        Me.Web版薬膳ToolStripMenuItem.Name = "Web版薬膳ToolStripMenuItem"
        Me.Web版薬膳ToolStripMenuItem.Size = New System.Drawing.Size(260, 28)
        Me.Web版薬膳ToolStripMenuItem.Text = "Web版薬膳"
        '
        '食材データの登録訂正削除ToolStripMenuItem
        '
        Me.食材データの登録訂正削除ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.食材の新規登録ToolStripMenuItem, Me.食材がどの分類にはいるかの検索ToolStripMenuItem, Me.病名症状検索用語登録ToolStripMenuItem})
        Me.食材データの登録訂正削除ToolStripMenuItem.Name = "食材データの登録訂正削除ToolStripMenuItem"
        Me.食材データの登録訂正削除ToolStripMenuItem.Size = New System.Drawing.Size(127, 27)
        Me.食材データの登録訂正削除ToolStripMenuItem.Text = "食材データ編集"
        '
        '食材の新規登録ToolStripMenuItem
        '
        Me.食材の新規登録ToolStripMenuItem.Name = "食材の新規登録ToolStripMenuItem"
        Me.食材の新規登録ToolStripMenuItem.Size = New System.Drawing.Size(545, 28)
        Me.食材の新規登録ToolStripMenuItem.Text = "食材の新規登録"
        '
        '食材がどの分類にはいるかの検索ToolStripMenuItem
        '
        Me.食材がどの分類にはいるかの検索ToolStripMenuItem.Name = "食材がどの分類にはいるかの検索ToolStripMenuItem"
        Me.食材がどの分類にはいるかの検索ToolStripMenuItem.Size = New System.Drawing.Size(545, 28)
        Me.食材がどの分類にはいるかの検索ToolStripMenuItem.Text = "食材データひらがな検索と訂正削除〔ここからも新規登録できます〕"
        '
        '病名症状検索用語登録ToolStripMenuItem
        '
        Me.病名症状検索用語登録ToolStripMenuItem.Name = "病名症状検索用語登録ToolStripMenuItem"
        Me.病名症状検索用語登録ToolStripMenuItem.Size = New System.Drawing.Size(545, 28)
        Me.病名症状検索用語登録ToolStripMenuItem.Text = "病名症状検索用語登録"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.内容CToolStripMenuItem, Me.toolStripSeparator5, Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(92, 27)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        '内容CToolStripMenuItem
        '
        Me.内容CToolStripMenuItem.Name = "内容CToolStripMenuItem"
        Me.内容CToolStripMenuItem.Size = New System.Drawing.Size(224, 28)
        Me.内容CToolStripMenuItem.Text = "参考文献"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(221, 6)
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(224, 28)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(360, 90)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 45)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "クリックした数だけ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "新しく" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "検索画面が開きます"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(33, 91)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(241, 40)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "体にやさしい食品と" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       避け" & _
            "たい食品の検索"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 44)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(421, 24)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "　中医学(中国漢方)理論による食材選択　"
        '
        '本来の薬膳ToolStripMenuItem
        '
        Me.本来の薬膳ToolStripMenuItem.Name = "本来の薬膳ToolStripMenuItem"
        Me.本来の薬膳ToolStripMenuItem.Size = New System.Drawing.Size(260, 28)
        Me.本来の薬膳ToolStripMenuItem.Text = "本来の薬膳"
        '
        '表紙_薬膳食材検索方法の選択
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(523, 276)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button寒熱八綱弁証と病名症状から)
        Me.Controls.Add(Me.Button寒熱八綱弁証から)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "表紙_薬膳食材検索方法の選択"
        Me.Text = "薬膳　Ver3"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button寒熱八綱弁証から As System.Windows.Forms.Button
    Friend WithEvents Button寒熱八綱弁証と病名症状から As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 食材データの登録訂正削除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 薬膳の実践ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 中医学用語と日本漢方用語ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 薬膳の重要なポイントToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 寒熱寒涼平温熱は複雑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 証は複雑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 料理法で変わる寒熱ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 食材がどの分類にはいるかの検索ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 食材の新規登録ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内容CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Web版薬膳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 病名症状検索用語登録ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 本来の薬膳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
