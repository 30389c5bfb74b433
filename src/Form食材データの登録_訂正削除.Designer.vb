Partial Class Form食材データの登録_訂正削除
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox食材のおおまかな分類 = New System.Windows.Forms.ListBox()
        Me.DataGridView食材データ参考表示 = New System.Windows.Forms.DataGridView()
        Me.Column食材 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column性味 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column経絡 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column食品機能 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column適応弁証名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column適応病名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column適応症状 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column禁忌弁証名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column注意点 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column検索平仮名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl処理選択 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox検索平仮名 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label食材のおおまかな分類の数字 = New System.Windows.Forms.Label()
        Me.ComboBox性味候補 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label線4 = New System.Windows.Forms.Label()
        Me.Label線3 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox食品機能 = New System.Windows.Forms.TextBox()
        Me.TextBox注意点 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox禁忌弁証名 = New System.Windows.Forms.TextBox()
        Me.ComboBox禁忌弁証名候補 = New System.Windows.Forms.ComboBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox適応弁証名 = New System.Windows.Forms.TextBox()
        Me.ComboBox適応弁証名候補 = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Button新規データ保存 = New System.Windows.Forms.Button()
        Me.ComboBox寒熱候補 = New System.Windows.Forms.ComboBox()
        Me.TextBox症状 = New System.Windows.Forms.TextBox()
        Me.ListBox症状候補 = New System.Windows.Forms.ListBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox病名 = New System.Windows.Forms.TextBox()
        Me.ListBox病名候補 = New System.Windows.Forms.ListBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox性味 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ListBox診療科 = New System.Windows.Forms.ListBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button症状病名候補追加 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox経絡候補 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox経絡 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label食材のおおまかな分類 = New System.Windows.Forms.Label()
        Me.TextBox食材名 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox更新検索平仮名 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LabelDataBaseID = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label変更食材のおおまかな分類の数字 = New System.Windows.Forms.Label()
        Me.TextBox更新経絡 = New System.Windows.Forms.TextBox()
        Me.TextBox更新性味 = New System.Windows.Forms.TextBox()
        Me.TextBox変更禁忌弁証名 = New System.Windows.Forms.TextBox()
        Me.TextBox変更適応弁証名 = New System.Windows.Forms.TextBox()
        Me.Buttonデータ削除 = New System.Windows.Forms.Button()
        Me.Label線2 = New System.Windows.Forms.Label()
        Me.Label線1 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox変更注意点 = New System.Windows.Forms.TextBox()
        Me.ComboBox変更適応弁証名候補 = New System.Windows.Forms.ComboBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ComboBox変更禁忌弁証名候補 = New System.Windows.Forms.ComboBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox変更食品機能 = New System.Windows.Forms.TextBox()
        Me.Button変更データ保存 = New System.Windows.Forms.Button()
        Me.ComboBox更新寒熱候補 = New System.Windows.Forms.ComboBox()
        Me.TextBox変更適応症状 = New System.Windows.Forms.TextBox()
        Me.ListBox変更症状候補 = New System.Windows.Forms.ListBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox変更適応病名 = New System.Windows.Forms.TextBox()
        Me.ListBox変更病名候補 = New System.Windows.Forms.ListBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ComboBox更新性味候補 = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ListBox更新診療科 = New System.Windows.Forms.ListBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Buttonデータ更新での症状病名候補追加 = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ComboBox更新経絡候補 = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label変更食材のおおまかな分類 = New System.Windows.Forms.Label()
        Me.TextBox変更食材名 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Labelおおまか分類表示 = New System.Windows.Forms.Label()
        Me.Button大まか分類変更 = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        CType(Me.DataGridView食材データ参考表示, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl処理選択.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "食材のおおまかな分類"
        '
        'ListBox食材のおおまかな分類
        '
        Me.ListBox食材のおおまかな分類.FormattingEnabled = True
        Me.ListBox食材のおおまかな分類.ItemHeight = 15
        Me.ListBox食材のおおまかな分類.Location = New System.Drawing.Point(4, 30)
        Me.ListBox食材のおおまかな分類.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox食材のおおまかな分類.Name = "ListBox食材のおおまかな分類"
        Me.ListBox食材のおおまかな分類.Size = New System.Drawing.Size(197, 274)
        Me.ListBox食材のおおまかな分類.TabIndex = 2
        '
        'DataGridView食材データ参考表示
        '
        Me.DataGridView食材データ参考表示.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView食材データ参考表示.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column食材, Me.Column性味, Me.Column経絡, Me.Column食品機能, Me.Column適応弁証名, Me.Column適応病名, Me.Column適応症状, Me.Column禁忌弁証名, Me.Column注意点, Me.ColumnID, Me.Column検索平仮名})
        Me.DataGridView食材データ参考表示.Location = New System.Drawing.Point(211, 15)
        Me.DataGridView食材データ参考表示.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView食材データ参考表示.Name = "DataGridView食材データ参考表示"
        Me.DataGridView食材データ参考表示.RowTemplate.Height = 21
        Me.DataGridView食材データ参考表示.Size = New System.Drawing.Size(1076, 290)
        Me.DataGridView食材データ参考表示.TabIndex = 3
        Me.DataGridView食材データ参考表示.Visible = False
        '
        'Column食材
        '
        Me.Column食材.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column食材.HeaderText = "食材"
        Me.Column食材.Name = "Column食材"
        Me.Column食材.Width = 62
        '
        'Column性味
        '
        Me.Column性味.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column性味.HeaderText = "性味"
        Me.Column性味.Name = "Column性味"
        Me.Column性味.Width = 62
        '
        'Column経絡
        '
        Me.Column経絡.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column経絡.HeaderText = "経絡"
        Me.Column経絡.Name = "Column経絡"
        Me.Column経絡.Width = 62
        '
        'Column食品機能
        '
        Me.Column食品機能.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column食品機能.HeaderText = "食品機能"
        Me.Column食品機能.Name = "Column食品機能"
        Me.Column食品機能.Width = 92
        '
        'Column適応弁証名
        '
        Me.Column適応弁証名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column適応弁証名.HeaderText = "適応弁証名"
        Me.Column適応弁証名.Name = "Column適応弁証名"
        Me.Column適応弁証名.Width = 107
        '
        'Column適応病名
        '
        Me.Column適応病名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column適応病名.HeaderText = "適応病名"
        Me.Column適応病名.Name = "Column適応病名"
        Me.Column適応病名.Width = 92
        '
        'Column適応症状
        '
        Me.Column適応症状.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column適応症状.HeaderText = "適応症状"
        Me.Column適応症状.Name = "Column適応症状"
        Me.Column適応症状.Width = 92
        '
        'Column禁忌弁証名
        '
        Me.Column禁忌弁証名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column禁忌弁証名.HeaderText = "禁忌弁証名"
        Me.Column禁忌弁証名.Name = "Column禁忌弁証名"
        Me.Column禁忌弁証名.Width = 107
        '
        'Column注意点
        '
        Me.Column注意点.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column注意点.HeaderText = "注意点"
        Me.Column注意点.Name = "Column注意点"
        Me.Column注意点.Width = 77
        '
        'ColumnID
        '
        Me.ColumnID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.ColumnID.HeaderText = "ID"
        Me.ColumnID.Name = "ColumnID"
        Me.ColumnID.Width = 21
        '
        'Column検索平仮名
        '
        Me.Column検索平仮名.HeaderText = "検索平仮名"
        Me.Column検索平仮名.Name = "Column検索平仮名"
        '
        'TabControl処理選択
        '
        Me.TabControl処理選択.Controls.Add(Me.TabPage1)
        Me.TabControl処理選択.Controls.Add(Me.TabPage2)
        Me.TabControl処理選択.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl処理選択.Location = New System.Drawing.Point(4, 325)
        Me.TabControl処理選択.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl処理選択.Name = "TabControl処理選択"
        Me.TabControl処理選択.SelectedIndex = 0
        Me.TabControl処理選択.Size = New System.Drawing.Size(1271, 588)
        Me.TabControl処理選択.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.ForeColor = System.Drawing.Color.Blue
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(1263, 555)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "　食材データ追加　"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox検索平仮名)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label食材のおおまかな分類の数字)
        Me.Panel1.Controls.Add(Me.ComboBox性味候補)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label線4)
        Me.Panel1.Controls.Add(Me.Label線3)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.TextBox食品機能)
        Me.Panel1.Controls.Add(Me.TextBox注意点)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.TextBox禁忌弁証名)
        Me.Panel1.Controls.Add(Me.ComboBox禁忌弁証名候補)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.TextBox適応弁証名)
        Me.Panel1.Controls.Add(Me.ComboBox適応弁証名候補)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Button新規データ保存)
        Me.Panel1.Controls.Add(Me.ComboBox寒熱候補)
        Me.Panel1.Controls.Add(Me.TextBox症状)
        Me.Panel1.Controls.Add(Me.ListBox症状候補)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.TextBox病名)
        Me.Panel1.Controls.Add(Me.ListBox病名候補)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.TextBox性味)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.ListBox診療科)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Button症状病名候補追加)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.ComboBox経絡候補)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TextBox経絡)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label食材のおおまかな分類)
        Me.Panel1.Controls.Add(Me.TextBox食材名)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1255, 542)
        Me.Panel1.TabIndex = 5
        '
        'TextBox検索平仮名
        '
        Me.TextBox検索平仮名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox検索平仮名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox検索平仮名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox検索平仮名.Location = New System.Drawing.Point(32, 130)
        Me.TextBox検索平仮名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox検索平仮名.Name = "TextBox検索平仮名"
        Me.TextBox検索平仮名.Size = New System.Drawing.Size(275, 24)
        Me.TextBox検索平仮名.TabIndex = 56
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(31, 115)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(231, 14)
        Me.Label27.TabIndex = 55
        Me.Label27.Text = "検索で使用する可能性のある平仮名"
        '
        'Label食材のおおまかな分類の数字
        '
        Me.Label食材のおおまかな分類の数字.AutoSize = True
        Me.Label食材のおおまかな分類の数字.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label食材のおおまかな分類の数字.Location = New System.Drawing.Point(192, 12)
        Me.Label食材のおおまかな分類の数字.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label食材のおおまかな分類の数字.Name = "Label食材のおおまかな分類の数字"
        Me.Label食材のおおまかな分類の数字.Size = New System.Drawing.Size(56, 14)
        Me.Label食材のおおまかな分類の数字.TabIndex = 54
        Me.Label食材のおおまかな分類の数字.Text = "Label24"
        '
        'ComboBox性味候補
        '
        Me.ComboBox性味候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox性味候補.FormattingEnabled = True
        Me.ComboBox性味候補.Location = New System.Drawing.Point(368, 85)
        Me.ComboBox性味候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox性味候補.Name = "ComboBox性味候補"
        Me.ComboBox性味候補.Size = New System.Drawing.Size(97, 24)
        Me.ComboBox性味候補.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(305, 90)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "性味候補"
        '
        'Label線4
        '
        Me.Label線4.ForeColor = System.Drawing.Color.Gray
        Me.Label線4.Location = New System.Drawing.Point(39, 266)
        Me.Label線4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label線4.Name = "Label線4"
        Me.Label線4.Size = New System.Drawing.Size(985, 12)
        Me.Label線4.TabIndex = 52
        Me.Label線4.Text = "────────────────────────────────────────────────────────────────"
        '
        'Label線3
        '
        Me.Label線3.ForeColor = System.Drawing.Color.Gray
        Me.Label線3.Location = New System.Drawing.Point(36, 160)
        Me.Label線3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label線3.Name = "Label線3"
        Me.Label線3.Size = New System.Drawing.Size(987, 12)
        Me.Label線3.TabIndex = 51
        Me.Label線3.Text = "─────────────────────────────────────────────────────────────────"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(1047, 82)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(63, 14)
        Me.Label83.TabIndex = 50
        Me.Label83.Text = "食品機能"
        '
        'TextBox食品機能
        '
        Me.TextBox食品機能.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox食品機能.Location = New System.Drawing.Point(1040, 100)
        Me.TextBox食品機能.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox食品機能.Multiline = True
        Me.TextBox食品機能.Name = "TextBox食品機能"
        Me.TextBox食品機能.Size = New System.Drawing.Size(199, 140)
        Me.TextBox食品機能.TabIndex = 49
        '
        'TextBox注意点
        '
        Me.TextBox注意点.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox注意点.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox注意点.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox注意点.Location = New System.Drawing.Point(559, 205)
        Me.TextBox注意点.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox注意点.Multiline = True
        Me.TextBox注意点.Name = "TextBox注意点"
        Me.TextBox注意点.Size = New System.Drawing.Size(452, 59)
        Me.TextBox注意点.TabIndex = 48
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(572, 191)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(98, 14)
        Me.Label75.TabIndex = 47
        Me.Label75.Text = "注意点・編集可"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(305, 228)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(126, 14)
        Me.Label74.TabIndex = 46
        Me.Label74.Text = "禁忌弁証名・編集可"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(61, 226)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(126, 14)
        Me.Label73.TabIndex = 45
        Me.Label73.Text = "適応弁証名・編集可"
        '
        'TextBox禁忌弁証名
        '
        Me.TextBox禁忌弁証名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox禁忌弁証名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox禁忌弁証名.Location = New System.Drawing.Point(267, 241)
        Me.TextBox禁忌弁証名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox禁忌弁証名.Name = "TextBox禁忌弁証名"
        Me.TextBox禁忌弁証名.Size = New System.Drawing.Size(165, 24)
        Me.TextBox禁忌弁証名.TabIndex = 44
        '
        'ComboBox禁忌弁証名候補
        '
        Me.ComboBox禁忌弁証名候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox禁忌弁証名候補.FormattingEnabled = True
        Me.ComboBox禁忌弁証名候補.Location = New System.Drawing.Point(280, 191)
        Me.ComboBox禁忌弁証名候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox禁忌弁証名候補.Name = "ComboBox禁忌弁証名候補"
        Me.ComboBox禁忌弁証名候補.Size = New System.Drawing.Size(107, 24)
        Me.ComboBox禁忌弁証名候補.TabIndex = 42
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(280, 218)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(35, 24)
        Me.Label71.TabIndex = 43
        Me.Label71.Text = "↓"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(283, 179)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(147, 14)
        Me.Label72.TabIndex = 41
        Me.Label72.Text = "禁忌弁証名弁証名候補"
        '
        'TextBox適応弁証名
        '
        Me.TextBox適応弁証名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox適応弁証名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox適応弁証名.Location = New System.Drawing.Point(12, 241)
        Me.TextBox適応弁証名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox適応弁証名.Name = "TextBox適応弁証名"
        Me.TextBox適応弁証名.Size = New System.Drawing.Size(165, 24)
        Me.TextBox適応弁証名.TabIndex = 40
        '
        'ComboBox適応弁証名候補
        '
        Me.ComboBox適応弁証名候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox適応弁証名候補.FormattingEnabled = True
        Me.ComboBox適応弁証名候補.Location = New System.Drawing.Point(25, 191)
        Me.ComboBox適応弁証名候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox適応弁証名候補.Name = "ComboBox適応弁証名候補"
        Me.ComboBox適応弁証名候補.Size = New System.Drawing.Size(107, 24)
        Me.ComboBox適応弁証名候補.TabIndex = 38
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(41, 216)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(35, 24)
        Me.Label70.TabIndex = 39
        Me.Label70.Text = "↓"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(28, 179)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(105, 14)
        Me.Label69.TabIndex = 36
        Me.Label69.Text = "適応弁証名候補"
        '
        'Button新規データ保存
        '
        Me.Button新規データ保存.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button新規データ保存.Location = New System.Drawing.Point(469, 12)
        Me.Button新規データ保存.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button新規データ保存.Name = "Button新規データ保存"
        Me.Button新規データ保存.Size = New System.Drawing.Size(409, 36)
        Me.Button新規データ保存.TabIndex = 35
        Me.Button新規データ保存.Text = "　赤字部分を新規データとして保存"
        Me.Button新規データ保存.UseVisualStyleBackColor = True
        '
        'ComboBox寒熱候補
        '
        Me.ComboBox寒熱候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox寒熱候補.FormattingEnabled = True
        Me.ComboBox寒熱候補.Location = New System.Drawing.Point(560, 85)
        Me.ComboBox寒熱候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox寒熱候補.Name = "ComboBox寒熱候補"
        Me.ComboBox寒熱候補.Size = New System.Drawing.Size(99, 24)
        Me.ComboBox寒熱候補.TabIndex = 9
        '
        'TextBox症状
        '
        Me.TextBox症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox症状.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox症状.Location = New System.Drawing.Point(991, 401)
        Me.TextBox症状.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox症状.Multiline = True
        Me.TextBox症状.Name = "TextBox症状"
        Me.TextBox症状.Size = New System.Drawing.Size(249, 135)
        Me.TextBox症状.TabIndex = 34
        '
        'ListBox症状候補
        '
        Me.ListBox症状候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox症状候補.FormattingEnabled = True
        Me.ListBox症状候補.ItemHeight = 15
        Me.ListBox症状候補.Location = New System.Drawing.Point(741, 339)
        Me.ListBox症状候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox症状候補.Name = "ListBox症状候補"
        Me.ListBox症状候補.Size = New System.Drawing.Size(211, 199)
        Me.ListBox症状候補.TabIndex = 31
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(949, 448)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 30)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "⇒"
        '
        'TextBox病名
        '
        Me.TextBox病名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox病名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox病名.Location = New System.Drawing.Point(444, 401)
        Me.TextBox病名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox病名.Multiline = True
        Me.TextBox病名.Name = "TextBox病名"
        Me.TextBox病名.Size = New System.Drawing.Size(267, 136)
        Me.TextBox病名.TabIndex = 32
        '
        'ListBox病名候補
        '
        Me.ListBox病名候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox病名候補.FormattingEnabled = True
        Me.ListBox病名候補.ItemHeight = 15
        Me.ListBox病名候補.Location = New System.Drawing.Point(219, 339)
        Me.ListBox病名候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox病名候補.Name = "ListBox病名候補"
        Me.ListBox病名候補.Size = New System.Drawing.Size(189, 199)
        Me.ListBox病名候補.TabIndex = 30
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(171, 284)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(891, 19)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "病名または症状の候補をクリックすると、その右の編集可のテキストに表示され、それがデータとして保存されます。"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(23, 525)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(125, 14)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "これは登録されません"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(576, 118)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 14)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "必須"
        '
        'TextBox性味
        '
        Me.TextBox性味.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox性味.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox性味.Location = New System.Drawing.Point(400, 135)
        Me.TextBox性味.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox性味.Name = "TextBox性味"
        Me.TextBox性味.Size = New System.Drawing.Size(211, 24)
        Me.TextBox性味.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(44, 301)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 14)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "登録されている"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(116, 319)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(49, 14)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "診療科"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(19, 284)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 14)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "症状病名が"
        '
        'ListBox診療科
        '
        Me.ListBox診療科.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox診療科.FormattingEnabled = True
        Me.ListBox診療科.ItemHeight = 16
        Me.ListBox診療科.Location = New System.Drawing.Point(12, 336)
        Me.ListBox診療科.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox診療科.Name = "ListBox診療科"
        Me.ListBox診療科.Size = New System.Drawing.Size(157, 180)
        Me.ListBox診療科.TabIndex = 21
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(792, 319)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 14)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "症状候補"
        '
        'Button症状病名候補追加
        '
        Me.Button症状病名候補追加.Location = New System.Drawing.Point(175, 351)
        Me.Button症状病名候補追加.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button症状病名候補追加.Name = "Button症状病名候補追加"
        Me.Button症状病名候補追加.Size = New System.Drawing.Size(36, 169)
        Me.Button症状病名候補追加.TabIndex = 19
        Me.Button症状病名候補追加.Text = "症状病名候補追加"
        Me.Button症状病名候補追加.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(276, 58)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(714, 19)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "候補をクリックすると、下の編集可のテキストに表示され、それがデータとして保存されます。"
        '
        'ComboBox経絡候補
        '
        Me.ComboBox経絡候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox経絡候補.FormattingEnabled = True
        Me.ComboBox経絡候補.Location = New System.Drawing.Point(819, 85)
        Me.ComboBox経絡候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox経絡候補.Name = "ComboBox経絡候補"
        Me.ComboBox経絡候補.Size = New System.Drawing.Size(179, 24)
        Me.ComboBox経絡候補.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(884, 111)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 24)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "↓"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(404, 448)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 30)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "⇒"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(555, 111)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 24)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "↓"
        '
        'TextBox経絡
        '
        Me.TextBox経絡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox経絡.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox経絡.Location = New System.Drawing.Point(788, 135)
        Me.TextBox経絡.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox経絡.Name = "TextBox経絡"
        Me.TextBox経絡.Size = New System.Drawing.Size(224, 24)
        Me.TextBox経絡.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(412, 111)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 24)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "↓"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(277, 319)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "病名候補"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(705, 140)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 14)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "経絡・編集可"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(759, 90)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "経絡候補"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(499, 90)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "寒熱候補"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 14)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "食材のおおまかな分類"
        '
        'Label食材のおおまかな分類
        '
        Me.Label食材のおおまかな分類.AutoSize = True
        Me.Label食材のおおまかな分類.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label食材のおおまかな分類.Location = New System.Drawing.Point(25, 30)
        Me.Label食材のおおまかな分類.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label食材のおおまかな分類.Name = "Label食材のおおまかな分類"
        Me.Label食材のおおまかな分類.Size = New System.Drawing.Size(53, 19)
        Me.Label食材のおおまかな分類.TabIndex = 1
        Me.Label食材のおおまかな分類.Text = "...."
        '
        'TextBox食材名
        '
        Me.TextBox食材名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox食材名.ForeColor = System.Drawing.Color.Red
        Me.TextBox食材名.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox食材名.Location = New System.Drawing.Point(29, 75)
        Me.TextBox食材名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox食材名.Name = "TextBox食材名"
        Me.TextBox食材名.Size = New System.Drawing.Size(212, 31)
        Me.TextBox食材名.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 56)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "食材名"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(1263, 555)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "　上の表から読み込んだ食材データの変更・削除　"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBox更新検索平仮名)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.LabelDataBaseID)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label変更食材のおおまかな分類の数字)
        Me.Panel2.Controls.Add(Me.TextBox更新経絡)
        Me.Panel2.Controls.Add(Me.TextBox更新性味)
        Me.Panel2.Controls.Add(Me.TextBox変更禁忌弁証名)
        Me.Panel2.Controls.Add(Me.TextBox変更適応弁証名)
        Me.Panel2.Controls.Add(Me.Buttonデータ削除)
        Me.Panel2.Controls.Add(Me.Label線2)
        Me.Panel2.Controls.Add(Me.Label線1)
        Me.Panel2.Controls.Add(Me.Label78)
        Me.Panel2.Controls.Add(Me.TextBox変更注意点)
        Me.Panel2.Controls.Add(Me.ComboBox変更適応弁証名候補)
        Me.Panel2.Controls.Add(Me.Label76)
        Me.Panel2.Controls.Add(Me.Label82)
        Me.Panel2.Controls.Add(Me.Label77)
        Me.Panel2.Controls.Add(Me.Label81)
        Me.Panel2.Controls.Add(Me.Label80)
        Me.Panel2.Controls.Add(Me.ComboBox変更禁忌弁証名候補)
        Me.Panel2.Controls.Add(Me.Label79)
        Me.Panel2.Controls.Add(Me.Label68)
        Me.Panel2.Controls.Add(Me.TextBox変更食品機能)
        Me.Panel2.Controls.Add(Me.Button変更データ保存)
        Me.Panel2.Controls.Add(Me.ComboBox更新寒熱候補)
        Me.Panel2.Controls.Add(Me.TextBox変更適応症状)
        Me.Panel2.Controls.Add(Me.ListBox変更症状候補)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.TextBox変更適応病名)
        Me.Panel2.Controls.Add(Me.ListBox変更病名候補)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.ComboBox更新性味候補)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.Label51)
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.ListBox更新診療科)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.Buttonデータ更新での症状病名候補追加)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.ComboBox更新経絡候補)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label57)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Controls.Add(Me.Label59)
        Me.Panel2.Controls.Add(Me.Label60)
        Me.Panel2.Controls.Add(Me.Label61)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.Label63)
        Me.Panel2.Controls.Add(Me.Label64)
        Me.Panel2.Controls.Add(Me.Label65)
        Me.Panel2.Controls.Add(Me.Label変更食材のおおまかな分類)
        Me.Panel2.Controls.Add(Me.TextBox変更食材名)
        Me.Panel2.Controls.Add(Me.Label67)
        Me.Panel2.Location = New System.Drawing.Point(3, 1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1255, 551)
        Me.Panel2.TabIndex = 6
        '
        'TextBox更新検索平仮名
        '
        Me.TextBox更新検索平仮名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox更新検索平仮名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox更新検索平仮名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox更新検索平仮名.Location = New System.Drawing.Point(33, 126)
        Me.TextBox更新検索平仮名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox更新検索平仮名.Name = "TextBox更新検索平仮名"
        Me.TextBox更新検索平仮名.Size = New System.Drawing.Size(275, 24)
        Me.TextBox更新検索平仮名.TabIndex = 68
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(29, 111)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(231, 14)
        Me.Label28.TabIndex = 67
        Me.Label28.Text = "検索で使用する可能性のある平仮名"
        '
        'LabelDataBaseID
        '
        Me.LabelDataBaseID.AutoSize = True
        Me.LabelDataBaseID.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDataBaseID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDataBaseID.Location = New System.Drawing.Point(307, 14)
        Me.LabelDataBaseID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelDataBaseID.Name = "LabelDataBaseID"
        Me.LabelDataBaseID.Size = New System.Drawing.Size(70, 15)
        Me.LabelDataBaseID.TabIndex = 65
        Me.LabelDataBaseID.Text = "Label24"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(225, 16)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 14)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "DataBaseID"
        '
        'Label変更食材のおおまかな分類の数字
        '
        Me.Label変更食材のおおまかな分類の数字.AutoSize = True
        Me.Label変更食材のおおまかな分類の数字.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label変更食材のおおまかな分類の数字.Location = New System.Drawing.Point(179, 12)
        Me.Label変更食材のおおまかな分類の数字.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label変更食材のおおまかな分類の数字.Name = "Label変更食材のおおまかな分類の数字"
        Me.Label変更食材のおおまかな分類の数字.Size = New System.Drawing.Size(224, 14)
        Me.Label変更食材のおおまかな分類の数字.TabIndex = 66
        Me.Label変更食材のおおまかな分類の数字.Text = "Label食材のおおまかな分類の数字"
        '
        'TextBox更新経絡
        '
        Me.TextBox更新経絡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox更新経絡.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox更新経絡.Location = New System.Drawing.Point(788, 135)
        Me.TextBox更新経絡.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox更新経絡.Name = "TextBox更新経絡"
        Me.TextBox更新経絡.Size = New System.Drawing.Size(224, 24)
        Me.TextBox更新経絡.TabIndex = 12
        '
        'TextBox更新性味
        '
        Me.TextBox更新性味.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox更新性味.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox更新性味.Location = New System.Drawing.Point(400, 135)
        Me.TextBox更新性味.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox更新性味.Name = "TextBox更新性味"
        Me.TextBox更新性味.Size = New System.Drawing.Size(211, 24)
        Me.TextBox更新性味.TabIndex = 10
        '
        'TextBox変更禁忌弁証名
        '
        Me.TextBox変更禁忌弁証名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox変更禁忌弁証名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox変更禁忌弁証名.Location = New System.Drawing.Point(268, 245)
        Me.TextBox変更禁忌弁証名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox変更禁忌弁証名.Name = "TextBox変更禁忌弁証名"
        Me.TextBox変更禁忌弁証名.Size = New System.Drawing.Size(165, 24)
        Me.TextBox変更禁忌弁証名.TabIndex = 56
        '
        'TextBox変更適応弁証名
        '
        Me.TextBox変更適応弁証名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox変更適応弁証名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox変更適応弁証名.Location = New System.Drawing.Point(13, 245)
        Me.TextBox変更適応弁証名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox変更適応弁証名.Name = "TextBox変更適応弁証名"
        Me.TextBox変更適応弁証名.Size = New System.Drawing.Size(165, 24)
        Me.TextBox変更適応弁証名.TabIndex = 52
        '
        'Buttonデータ削除
        '
        Me.Buttonデータ削除.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Buttonデータ削除.ForeColor = System.Drawing.Color.Red
        Me.Buttonデータ削除.Location = New System.Drawing.Point(1064, 16)
        Me.Buttonデータ削除.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Buttonデータ削除.Name = "Buttonデータ削除"
        Me.Buttonデータ削除.Size = New System.Drawing.Size(176, 32)
        Me.Buttonデータ削除.TabIndex = 63
        Me.Buttonデータ削除.Text = "このデータを削除"
        Me.Buttonデータ削除.UseVisualStyleBackColor = True
        '
        'Label線2
        '
        Me.Label線2.ForeColor = System.Drawing.Color.Gray
        Me.Label線2.Location = New System.Drawing.Point(40, 269)
        Me.Label線2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label線2.Name = "Label線2"
        Me.Label線2.Size = New System.Drawing.Size(988, 12)
        Me.Label線2.TabIndex = 62
        Me.Label線2.Text = "───────────────────────────────────────────────────────────────────────────────────────"
        '
        'Label線1
        '
        Me.Label線1.ForeColor = System.Drawing.Color.Gray
        Me.Label線1.Location = New System.Drawing.Point(44, 158)
        Me.Label線1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label線1.Name = "Label線1"
        Me.Label線1.Size = New System.Drawing.Size(988, 12)
        Me.Label線1.TabIndex = 61
        Me.Label線1.Text = "──────────────────────────────────────────────────────────────────────"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(63, 230)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(126, 14)
        Me.Label78.TabIndex = 57
        Me.Label78.Text = "適応弁証名・編集可"
        '
        'TextBox変更注意点
        '
        Me.TextBox変更注意点.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox変更注意点.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox変更注意点.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox変更注意点.Location = New System.Drawing.Point(560, 209)
        Me.TextBox変更注意点.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox変更注意点.Multiline = True
        Me.TextBox変更注意点.Name = "TextBox変更注意点"
        Me.TextBox変更注意点.Size = New System.Drawing.Size(452, 59)
        Me.TextBox変更注意点.TabIndex = 60
        '
        'ComboBox変更適応弁証名候補
        '
        Me.ComboBox変更適応弁証名候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox変更適応弁証名候補.FormattingEnabled = True
        Me.ComboBox変更適応弁証名候補.Location = New System.Drawing.Point(27, 195)
        Me.ComboBox変更適応弁証名候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox変更適応弁証名候補.Name = "ComboBox変更適応弁証名候補"
        Me.ComboBox変更適応弁証名候補.Size = New System.Drawing.Size(107, 24)
        Me.ComboBox変更適応弁証名候補.TabIndex = 50
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(573, 195)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(98, 14)
        Me.Label76.TabIndex = 59
        Me.Label76.Text = "注意点・編集可"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(29, 182)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(105, 14)
        Me.Label82.TabIndex = 49
        Me.Label82.Text = "適応弁証名候補"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(307, 231)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(126, 14)
        Me.Label77.TabIndex = 58
        Me.Label77.Text = "禁忌弁証名・編集可"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(40, 220)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(35, 24)
        Me.Label81.TabIndex = 51
        Me.Label81.Text = "↓"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(284, 182)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(105, 14)
        Me.Label80.TabIndex = 53
        Me.Label80.Text = "禁忌弁証名候補"
        '
        'ComboBox変更禁忌弁証名候補
        '
        Me.ComboBox変更禁忌弁証名候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox変更禁忌弁証名候補.FormattingEnabled = True
        Me.ComboBox変更禁忌弁証名候補.Location = New System.Drawing.Point(281, 195)
        Me.ComboBox変更禁忌弁証名候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox変更禁忌弁証名候補.Name = "ComboBox変更禁忌弁証名候補"
        Me.ComboBox変更禁忌弁証名候補.Size = New System.Drawing.Size(107, 24)
        Me.ComboBox変更禁忌弁証名候補.TabIndex = 54
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(281, 221)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(35, 24)
        Me.Label79.TabIndex = 55
        Me.Label79.Text = "↓"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(1037, 80)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(63, 14)
        Me.Label68.TabIndex = 37
        Me.Label68.Text = "食品機能"
        '
        'TextBox変更食品機能
        '
        Me.TextBox変更食品機能.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox変更食品機能.Location = New System.Drawing.Point(1040, 98)
        Me.TextBox変更食品機能.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox変更食品機能.Multiline = True
        Me.TextBox変更食品機能.Name = "TextBox変更食品機能"
        Me.TextBox変更食品機能.Size = New System.Drawing.Size(199, 98)
        Me.TextBox変更食品機能.TabIndex = 36
        '
        'Button変更データ保存
        '
        Me.Button変更データ保存.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button変更データ保存.Location = New System.Drawing.Point(579, 12)
        Me.Button変更データ保存.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button変更データ保存.Name = "Button変更データ保存"
        Me.Button変更データ保存.Size = New System.Drawing.Size(420, 35)
        Me.Button変更データ保存.TabIndex = 35
        Me.Button変更データ保存.Text = "　赤字部分を変更データとして保存"
        Me.Button変更データ保存.UseVisualStyleBackColor = True
        '
        'ComboBox更新寒熱候補
        '
        Me.ComboBox更新寒熱候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox更新寒熱候補.FormattingEnabled = True
        Me.ComboBox更新寒熱候補.Location = New System.Drawing.Point(560, 85)
        Me.ComboBox更新寒熱候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox更新寒熱候補.Name = "ComboBox更新寒熱候補"
        Me.ComboBox更新寒熱候補.Size = New System.Drawing.Size(99, 24)
        Me.ComboBox更新寒熱候補.TabIndex = 9
        '
        'TextBox変更適応症状
        '
        Me.TextBox変更適応症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox変更適応症状.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox変更適応症状.Location = New System.Drawing.Point(987, 404)
        Me.TextBox変更適応症状.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox変更適応症状.Multiline = True
        Me.TextBox変更適応症状.Name = "TextBox変更適応症状"
        Me.TextBox変更適応症状.Size = New System.Drawing.Size(249, 135)
        Me.TextBox変更適応症状.TabIndex = 34
        '
        'ListBox変更症状候補
        '
        Me.ListBox変更症状候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox変更症状候補.FormattingEnabled = True
        Me.ListBox変更症状候補.ItemHeight = 15
        Me.ListBox変更症状候補.Location = New System.Drawing.Point(737, 341)
        Me.ListBox変更症状候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox変更症状候補.Name = "ListBox変更症状候補"
        Me.ListBox変更症状候補.Size = New System.Drawing.Size(211, 199)
        Me.ListBox変更症状候補.TabIndex = 31
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(945, 450)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(44, 30)
        Me.Label46.TabIndex = 33
        Me.Label46.Text = "⇒"
        '
        'TextBox変更適応病名
        '
        Me.TextBox変更適応病名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox変更適応病名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox変更適応病名.Location = New System.Drawing.Point(440, 404)
        Me.TextBox変更適応病名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox変更適応病名.Multiline = True
        Me.TextBox変更適応病名.Name = "TextBox変更適応病名"
        Me.TextBox変更適応病名.Size = New System.Drawing.Size(267, 136)
        Me.TextBox変更適応病名.TabIndex = 32
        '
        'ListBox変更病名候補
        '
        Me.ListBox変更病名候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox変更病名候補.FormattingEnabled = True
        Me.ListBox変更病名候補.ItemHeight = 15
        Me.ListBox変更病名候補.Location = New System.Drawing.Point(215, 341)
        Me.ListBox変更病名候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox変更病名候補.Name = "ListBox変更病名候補"
        Me.ListBox変更病名候補.Size = New System.Drawing.Size(189, 199)
        Me.ListBox変更病名候補.TabIndex = 30
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(167, 286)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(891, 19)
        Me.Label47.TabIndex = 29
        Me.Label47.Text = "病名または症状の候補をクリックすると、その右の編集可のテキストに表示され、それがデータとして保存されます。"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(19, 528)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(125, 14)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "これは登録されません"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Red
        Me.Label49.Location = New System.Drawing.Point(576, 118)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 14)
        Me.Label49.TabIndex = 27
        Me.Label49.Text = "必須"
        '
        'ComboBox更新性味候補
        '
        Me.ComboBox更新性味候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox更新性味候補.FormattingEnabled = True
        Me.ComboBox更新性味候補.Location = New System.Drawing.Point(368, 85)
        Me.ComboBox更新性味候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox更新性味候補.Name = "ComboBox更新性味候補"
        Me.ComboBox更新性味候補.Size = New System.Drawing.Size(97, 24)
        Me.ComboBox更新性味候補.TabIndex = 26
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(305, 90)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(63, 14)
        Me.Label50.TabIndex = 25
        Me.Label50.Text = "性味候補"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(40, 304)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(105, 14)
        Me.Label51.TabIndex = 24
        Me.Label51.Text = "登録されている"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(112, 321)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(49, 14)
        Me.Label52.TabIndex = 23
        Me.Label52.Text = "診療科"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(15, 286)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 14)
        Me.Label53.TabIndex = 22
        Me.Label53.Text = "症状病名が"
        '
        'ListBox更新診療科
        '
        Me.ListBox更新診療科.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox更新診療科.FormattingEnabled = True
        Me.ListBox更新診療科.ItemHeight = 16
        Me.ListBox更新診療科.Location = New System.Drawing.Point(8, 339)
        Me.ListBox更新診療科.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListBox更新診療科.Name = "ListBox更新診療科"
        Me.ListBox更新診療科.Size = New System.Drawing.Size(157, 180)
        Me.ListBox更新診療科.TabIndex = 21
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(788, 321)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(63, 14)
        Me.Label54.TabIndex = 20
        Me.Label54.Text = "症状候補"
        '
        'Buttonデータ更新での症状病名候補追加
        '
        Me.Buttonデータ更新での症状病名候補追加.Location = New System.Drawing.Point(171, 354)
        Me.Buttonデータ更新での症状病名候補追加.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Buttonデータ更新での症状病名候補追加.Name = "Buttonデータ更新での症状病名候補追加"
        Me.Buttonデータ更新での症状病名候補追加.Size = New System.Drawing.Size(36, 169)
        Me.Buttonデータ更新での症状病名候補追加.TabIndex = 19
        Me.Buttonデータ更新での症状病名候補追加.Text = "症状病名候補追加"
        Me.Buttonデータ更新での症状病名候補追加.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Blue
        Me.Label55.Location = New System.Drawing.Point(276, 58)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(714, 19)
        Me.Label55.TabIndex = 17
        Me.Label55.Text = "候補をクリックすると、下の編集可のテキストに表示され、それがデータとして保存されます。"
        '
        'ComboBox更新経絡候補
        '
        Me.ComboBox更新経絡候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox更新経絡候補.FormattingEnabled = True
        Me.ComboBox更新経絡候補.Location = New System.Drawing.Point(819, 85)
        Me.ComboBox更新経絡候補.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox更新経絡候補.Name = "ComboBox更新経絡候補"
        Me.ComboBox更新経絡候補.Size = New System.Drawing.Size(179, 24)
        Me.ComboBox更新経絡候補.TabIndex = 16
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(884, 111)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(35, 24)
        Me.Label56.TabIndex = 15
        Me.Label56.Text = "↓"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(400, 450)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(44, 30)
        Me.Label57.TabIndex = 14
        Me.Label57.Text = "⇒"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(555, 111)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(35, 24)
        Me.Label58.TabIndex = 13
        Me.Label58.Text = "↓"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(412, 111)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(35, 24)
        Me.Label59.TabIndex = 11
        Me.Label59.Text = "↓"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(273, 321)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(63, 14)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "病名候補"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(705, 140)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(84, 14)
        Me.Label61.TabIndex = 7
        Me.Label61.Text = "経絡・編集可"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(317, 140)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(84, 14)
        Me.Label62.TabIndex = 6
        Me.Label62.Text = "性味・編集可"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(759, 90)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(63, 14)
        Me.Label63.TabIndex = 5
        Me.Label63.Text = "経絡候補"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(499, 90)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(63, 14)
        Me.Label64.TabIndex = 4
        Me.Label64.Text = "寒熱候補"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(4, 12)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(147, 14)
        Me.Label65.TabIndex = 2
        Me.Label65.Text = "食材のおおまかな分類"
        '
        'Label変更食材のおおまかな分類
        '
        Me.Label変更食材のおおまかな分類.AutoSize = True
        Me.Label変更食材のおおまかな分類.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label変更食材のおおまかな分類.Location = New System.Drawing.Point(25, 30)
        Me.Label変更食材のおおまかな分類.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label変更食材のおおまかな分類.Name = "Label変更食材のおおまかな分類"
        Me.Label変更食材のおおまかな分類.Size = New System.Drawing.Size(53, 19)
        Me.Label変更食材のおおまかな分類.TabIndex = 1
        Me.Label変更食材のおおまかな分類.Text = "...."
        '
        'TextBox変更食材名
        '
        Me.TextBox変更食材名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox変更食材名.ForeColor = System.Drawing.Color.Red
        Me.TextBox変更食材名.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox変更食材名.Location = New System.Drawing.Point(29, 75)
        Me.TextBox変更食材名.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox変更食材名.Name = "TextBox変更食材名"
        Me.TextBox変更食材名.Size = New System.Drawing.Size(212, 31)
        Me.TextBox変更食材名.TabIndex = 0
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(15, 56)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(52, 15)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "食材名"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(369, 138)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(669, 20)
        Me.Label84.TabIndex = 9
        Me.Label84.Text = "食材データを変更・削除するときは、該当項目をクリックしてください。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(236, 89)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(829, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "左をクリックすると、おおまかな分類に該当する食品のデータを参考のために表示します。"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(427, 306)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(321, 15)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "データ内容変更または削除のときは該当食材をクリック"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(961, 308)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(247, 45)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "食品機能・注意点以外は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　漢字の直接入力をせず" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リストから選択入力してください"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(925, 316)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 30)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "↓"
        '
        'Labelおおまか分類表示
        '
        Me.Labelおおまか分類表示.AutoSize = True
        Me.Labelおおまか分類表示.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelおおまか分類表示.Location = New System.Drawing.Point(7, 39)
        Me.Labelおおまか分類表示.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Labelおおまか分類表示.Name = "Labelおおまか分類表示"
        Me.Labelおおまか分類表示.Size = New System.Drawing.Size(26, 17)
        Me.Labelおおまか分類表示.TabIndex = 13
        Me.Labelおおまか分類表示.Text = "   "
        '
        'Button大まか分類変更
        '
        Me.Button大まか分類変更.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button大まか分類変更.Location = New System.Drawing.Point(73, 56)
        Me.Button大まか分類変更.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button大まか分類変更.Name = "Button大まか分類変更"
        Me.Button大まか分類変更.Size = New System.Drawing.Size(105, 101)
        Me.Button大まか分類変更.TabIndex = 14
        Me.Button大まか分類変更.Text = "おおまかな分類を変更"
        Me.Button大まか分類変更.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(1216, 316)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(73, 30)
        Me.ButtonCancel.TabIndex = 15
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'Form食材データの登録_訂正削除
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1305, 914)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ListBox食材のおおまかな分類)
        Me.Controls.Add(Me.Button大まか分類変更)
        Me.Controls.Add(Me.Labelおおまか分類表示)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.DataGridView食材データ参考表示)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TabControl処理選択)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Form食材データの登録_訂正削除"
        Me.Text = "食材データの登録_訂正削除"
        CType(Me.DataGridView食材データ参考表示, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl処理選択.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
