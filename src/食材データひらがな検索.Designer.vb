Partial Class 食材データひらがな検索
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(食材データひらがな検索))
        Me.TextBoxひらがな検索 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridViewひらがな検索結果表示 = New System.Windows.Forms.DataGridView()
        Me.Column食材名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column性味 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column経絡 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column食品機能 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column適応弁証名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column適応病名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column適応症状 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column禁忌弁証名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column注意点 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column検索ひらがな = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column大まかな分類 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column分類番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox個別食材データ表示 = New System.Windows.Forms.GroupBox()
        Me.GroupBox適応症状編集 = New System.Windows.Forms.GroupBox()
        Me.Button適応症状編集決定 = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox症状 = New System.Windows.Forms.TextBox()
        Me.ListBox症状候補 = New System.Windows.Forms.ListBox()
        Me.Panel適応症状 = New System.Windows.Forms.Panel()
        Me.Label適応症状編集 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button症状病名候補追加2 = New System.Windows.Forms.Button()
        Me.ListBox診療科2 = New System.Windows.Forms.ListBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button削除 = New System.Windows.Forms.Button()
        Me.LabelDataBaseID = New System.Windows.Forms.Label()
        Me.Button最初のページに戻る = New System.Windows.Forms.Button()
        Me.Buttonデータを保存 = New System.Windows.Forms.Button()
        Me.Buttonリストに戻る = New System.Windows.Forms.Button()
        Me.GroupBox分類変更中 = New System.Windows.Forms.GroupBox()
        Me.PanelCance分類 = New System.Windows.Forms.Panel()
        Me.LabelCancel = New System.Windows.Forms.Label()
        Me.ListBox食材のおおまかな分類 = New System.Windows.Forms.ListBox()
        Me.GroupBox適応病名 = New System.Windows.Forms.GroupBox()
        Me.Button適応病名編集 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ListBox病名候補 = New System.Windows.Forms.ListBox()
        Me.TextBox病名 = New System.Windows.Forms.TextBox()
        Me.Panel適応病名 = New System.Windows.Forms.Panel()
        Me.Label適応病名編集 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button症状病名候補追加1 = New System.Windows.Forms.Button()
        Me.ListBox診療科1 = New System.Windows.Forms.ListBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button適応症状編集 = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label適応症状 = New System.Windows.Forms.Label()
        Me.Button適応病名 = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label適応病名 = New System.Windows.Forms.Label()
        Me.Panel弁証弁病 = New System.Windows.Forms.Panel()
        Me.GroupBox経絡編集 = New System.Windows.Forms.GroupBox()
        Me.ComboBox経絡候補 = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button変更経絡 = New System.Windows.Forms.Button()
        Me.TextBox変更経絡 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel経絡編集 = New System.Windows.Forms.Panel()
        Me.LabelCancel経絡編集 = New System.Windows.Forms.Label()
        Me.GroupBox性味編集 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button性味編集決定 = New System.Windows.Forms.Button()
        Me.TextBox性味 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox性味候補 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox寒熱候補 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelCancel性味編集 = New System.Windows.Forms.Panel()
        Me.LabelCancel性味編集 = New System.Windows.Forms.Label()
        Me.GroupBox禁忌弁証名 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelCancel禁忌弁証名編集 = New System.Windows.Forms.Label()
        Me.TextBox禁忌弁証名 = New System.Windows.Forms.TextBox()
        Me.ComboBox禁忌弁証名候補 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button禁忌弁証名決定 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox適応弁証名編集 = New System.Windows.Forms.GroupBox()
        Me.TextBox適応弁証名 = New System.Windows.Forms.TextBox()
        Me.ComboBox適応弁証名候補 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button適応弁証名決定 = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel適応弁証名編集 = New System.Windows.Forms.Panel()
        Me.LabelCancel適応弁証名編集 = New System.Windows.Forms.Label()
        Me.Button禁忌弁証名 = New System.Windows.Forms.Button()
        Me.Button適応弁証名 = New System.Windows.Forms.Button()
        Me.Label禁忌弁証名 = New System.Windows.Forms.Label()
        Me.Label適応弁証名 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox注意点 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label線3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox食品機能 = New System.Windows.Forms.TextBox()
        Me.Button経絡 = New System.Windows.Forms.Button()
        Me.Label経絡 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button性味 = New System.Windows.Forms.Button()
        Me.Label性味 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label検索平仮名 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button平仮名変更 = New System.Windows.Forms.Button()
        Me.Label変更食材名 = New System.Windows.Forms.Label()
        Me.Button変更食材名 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button大まか分類変更 = New System.Windows.Forms.Button()
        Me.Label食材のおおまかな分類の数字 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Labelおおまか分類表示 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Button新規登録 = New System.Windows.Forms.Button()
        CType(Me.DataGridViewひらがな検索結果表示, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox個別食材データ表示.SuspendLayout()
        Me.GroupBox適応症状編集.SuspendLayout()
        Me.Panel適応症状.SuspendLayout()
        Me.GroupBox分類変更中.SuspendLayout()
        Me.PanelCance分類.SuspendLayout()
        Me.GroupBox適応病名.SuspendLayout()
        Me.Panel適応病名.SuspendLayout()
        Me.Panel弁証弁病.SuspendLayout()
        Me.GroupBox経絡編集.SuspendLayout()
        Me.Panel経絡編集.SuspendLayout()
        Me.GroupBox性味編集.SuspendLayout()
        Me.PanelCancel性味編集.SuspendLayout()
        Me.GroupBox禁忌弁証名.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox適応弁証名編集.SuspendLayout()
        Me.Panel適応弁証名編集.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxひらがな検索
        '
        Me.TextBoxひらがな検索.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxひらがな検索.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBoxひらがな検索.Location = New System.Drawing.Point(7, 76)
        Me.TextBoxひらがな検索.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxひらがな検索.Name = "TextBoxひらがな検索"
        Me.TextBoxひらがな検索.Size = New System.Drawing.Size(156, 27)
        Me.TextBoxひらがな検索.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "検索したい" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    食品名の一部を"
        '
        'DataGridViewひらがな検索結果表示
        '
        Me.DataGridViewひらがな検索結果表示.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewひらがな検索結果表示.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column食材名, Me.Column性味, Me.Column経絡, Me.Column食品機能, Me.Column適応弁証名, Me.Column適応病名, Me.Column適応症状, Me.Column禁忌弁証名, Me.Column注意点, Me.ColumnID, Me.Column検索ひらがな, Me.Column大まかな分類, Me.Column分類番号})
        Me.DataGridViewひらがな検索結果表示.Location = New System.Drawing.Point(176, 15)
        Me.DataGridViewひらがな検索結果表示.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridViewひらがな検索結果表示.Name = "DataGridViewひらがな検索結果表示"
        Me.DataGridViewひらがな検索結果表示.RowTemplate.Height = 21
        Me.DataGridViewひらがな検索結果表示.Size = New System.Drawing.Size(1327, 804)
        Me.DataGridViewひらがな検索結果表示.TabIndex = 2
        '
        'Column食材名
        '
        Me.Column食材名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column食材名.HeaderText = "食材名"
        Me.Column食材名.Name = "Column食材名"
        Me.Column食材名.Width = 77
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
        Me.ColumnID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColumnID.HeaderText = "ID"
        Me.ColumnID.Name = "ColumnID"
        Me.ColumnID.Width = 46
        '
        'Column検索ひらがな
        '
        Me.Column検索ひらがな.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column検索ひらがな.HeaderText = "検索ひらがな"
        Me.Column検索ひらがな.Name = "Column検索ひらがな"
        Me.Column検索ひらがな.Width = 109
        '
        'Column大まかな分類
        '
        Me.Column大まかな分類.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column大まかな分類.HeaderText = "大まかな分類"
        Me.Column大まかな分類.Name = "Column大まかな分類"
        Me.Column大まかな分類.Width = 113
        '
        'Column分類番号
        '
        Me.Column分類番号.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column分類番号.HeaderText = "分類番号"
        Me.Column分類番号.Name = "Column分類番号"
        Me.Column分類番号.Width = 92
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(8, 45)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(147, 30)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "平仮名で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 下の枠に書いてください"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Location = New System.Drawing.Point(11, 158)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 119)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "食材項目を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  クリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その項目の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 食材データが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   表示され" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　データの更新や" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　削除ができます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox個別食材データ表示
        '
        Me.GroupBox個別食材データ表示.Controls.Add(Me.GroupBox適応症状編集)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Button削除)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.LabelDataBaseID)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Button最初のページに戻る)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Buttonデータを保存)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Buttonリストに戻る)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.GroupBox分類変更中)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.GroupBox適応病名)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Button適応症状編集)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label50)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label適応症状)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Button適応病名)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label46)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label適応病名)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Panel弁証弁病)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label28)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label検索平仮名)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label27)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Button平仮名変更)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label変更食材名)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Button変更食材名)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label26)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Button大まか分類変更)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label食材のおおまかな分類の数字)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label4)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Labelおおまか分類表示)
        Me.GroupBox個別食材データ表示.Controls.Add(Me.Label19)
        Me.GroupBox個別食材データ表示.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox個別食材データ表示.ForeColor = System.Drawing.Color.Black
        Me.GroupBox個別食材データ表示.Location = New System.Drawing.Point(7, 12)
        Me.GroupBox個別食材データ表示.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox個別食材データ表示.Name = "GroupBox個別食材データ表示"
        Me.GroupBox個別食材データ表示.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox個別食材データ表示.Size = New System.Drawing.Size(1511, 828)
        Me.GroupBox個別食材データ表示.TabIndex = 5
        Me.GroupBox個別食材データ表示.TabStop = False
        Me.GroupBox個別食材データ表示.Visible = False
        '
        'GroupBox適応症状編集
        '
        Me.GroupBox適応症状編集.Controls.Add(Me.Button適応症状編集決定)
        Me.GroupBox適応症状編集.Controls.Add(Me.Label51)
        Me.GroupBox適応症状編集.Controls.Add(Me.TextBox症状)
        Me.GroupBox適応症状編集.Controls.Add(Me.ListBox症状候補)
        Me.GroupBox適応症状編集.Controls.Add(Me.Panel適応症状)
        Me.GroupBox適応症状編集.Controls.Add(Me.Label23)
        Me.GroupBox適応症状編集.Controls.Add(Me.Button症状病名候補追加2)
        Me.GroupBox適応症状編集.Controls.Add(Me.ListBox診療科2)
        Me.GroupBox適応症状編集.Controls.Add(Me.Label22)
        Me.GroupBox適応症状編集.Controls.Add(Me.Label47)
        Me.GroupBox適応症状編集.Controls.Add(Me.Label48)
        Me.GroupBox適応症状編集.Controls.Add(Me.Label15)
        Me.GroupBox適応症状編集.Location = New System.Drawing.Point(317, 560)
        Me.GroupBox適応症状編集.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox適応症状編集.Name = "GroupBox適応症状編集"
        Me.GroupBox適応症状編集.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox適応症状編集.Size = New System.Drawing.Size(743, 246)
        Me.GroupBox適応症状編集.TabIndex = 91
        Me.GroupBox適応症状編集.TabStop = False
        Me.GroupBox適応症状編集.Text = "適応症状編集"
        Me.GroupBox適応症状編集.Visible = False
        '
        'Button適応症状編集決定
        '
        Me.Button適応症状編集決定.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button適応症状編集決定.ForeColor = System.Drawing.Color.Red
        Me.Button適応症状編集決定.Location = New System.Drawing.Point(684, 190)
        Me.Button適応症状編集決定.Margin = New System.Windows.Forms.Padding(4)
        Me.Button適応症状編集決定.Name = "Button適応症状編集決定"
        Me.Button適応症状編集決定.Size = New System.Drawing.Size(53, 25)
        Me.Button適応症状編集決定.TabIndex = 70
        Me.Button適応症状編集決定.Text = "決定"
        Me.Button適応症状編集決定.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button適応症状編集決定.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(456, 185)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(231, 45)
        Me.Label51.TabIndex = 71
        Me.Label51.Text = "ここでは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　削除のみにしてください" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "また、改行はしないでください"
        '
        'TextBox症状
        '
        Me.TextBox症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox症状.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox症状.Location = New System.Drawing.Point(471, 61)
        Me.TextBox症状.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox症状.Multiline = True
        Me.TextBox症状.Name = "TextBox症状"
        Me.TextBox症状.Size = New System.Drawing.Size(269, 120)
        Me.TextBox症状.TabIndex = 42
        '
        'ListBox症状候補
        '
        Me.ListBox症状候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox症状候補.FormattingEnabled = True
        Me.ListBox症状候補.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ListBox症状候補.ItemHeight = 15
        Me.ListBox症状候補.Location = New System.Drawing.Point(224, 59)
        Me.ListBox症状候補.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox症状候補.Name = "ListBox症状候補"
        Me.ListBox症状候補.Size = New System.Drawing.Size(223, 169)
        Me.ListBox症状候補.TabIndex = 41
        '
        'Panel適応症状
        '
        Me.Panel適応症状.BackColor = System.Drawing.Color.Red
        Me.Panel適応症状.Controls.Add(Me.Label適応症状編集)
        Me.Panel適応症状.Location = New System.Drawing.Point(715, 20)
        Me.Panel適応症状.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel適応症状.Name = "Panel適応症状"
        Me.Panel適応症状.Size = New System.Drawing.Size(24, 20)
        Me.Panel適応症状.TabIndex = 49
        '
        'Label適応症状編集
        '
        Me.Label適応症状編集.AutoSize = True
        Me.Label適応症状編集.ForeColor = System.Drawing.Color.White
        Me.Label適応症状編集.Location = New System.Drawing.Point(-4, 0)
        Me.Label適応症状編集.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label適応症状編集.Name = "Label適応症状編集"
        Me.Label適応症状編集.Size = New System.Drawing.Size(30, 20)
        Me.Label適応症状編集.TabIndex = 0
        Me.Label適応症状編集.Text = "×"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(439, 100)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 30)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "⇒"
        '
        'Button症状病名候補追加2
        '
        Me.Button症状病名候補追加2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button症状病名候補追加2.Location = New System.Drawing.Point(179, 79)
        Me.Button症状病名候補追加2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button症状病名候補追加2.Name = "Button症状病名候補追加2"
        Me.Button症状病名候補追加2.Size = New System.Drawing.Size(36, 146)
        Me.Button症状病名候補追加2.TabIndex = 47
        Me.Button症状病名候補追加2.Text = "症状病名候補追加"
        Me.Button症状病名候補追加2.UseVisualStyleBackColor = True
        '
        'ListBox診療科2
        '
        Me.ListBox診療科2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox診療科2.FormattingEnabled = True
        Me.ListBox診療科2.ItemHeight = 16
        Me.ListBox診療科2.Location = New System.Drawing.Point(12, 78)
        Me.ListBox診療科2.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox診療科2.Name = "ListBox診療科2"
        Me.ListBox診療科2.Size = New System.Drawing.Size(157, 148)
        Me.ListBox診療科2.TabIndex = 46
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(35, 44)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(105, 14)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "登録されている"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(107, 61)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(49, 14)
        Me.Label47.TabIndex = 44
        Me.Label47.Text = "診療科"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(9, 26)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(49, 14)
        Me.Label48.TabIndex = 43
        Me.Label48.Text = "症状が"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(275, 44)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(237, 14)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "症状候補をクリックすると右に転記します。"
        '
        'Button削除
        '
        Me.Button削除.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button削除.Location = New System.Drawing.Point(1293, 729)
        Me.Button削除.Margin = New System.Windows.Forms.Padding(4)
        Me.Button削除.Name = "Button削除"
        Me.Button削除.Size = New System.Drawing.Size(107, 45)
        Me.Button削除.TabIndex = 96
        Me.Button削除.Text = "このデータを削除"
        Me.Button削除.UseVisualStyleBackColor = True
        '
        'LabelDataBaseID
        '
        Me.LabelDataBaseID.AutoSize = True
        Me.LabelDataBaseID.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDataBaseID.ForeColor = System.Drawing.Color.Gray
        Me.LabelDataBaseID.Location = New System.Drawing.Point(123, 40)
        Me.LabelDataBaseID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelDataBaseID.Name = "LabelDataBaseID"
        Me.LabelDataBaseID.Size = New System.Drawing.Size(76, 14)
        Me.LabelDataBaseID.TabIndex = 95
        Me.LabelDataBaseID.Text = "DataBaseID"
        '
        'Button最初のページに戻る
        '
        Me.Button最初のページに戻る.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button最初のページに戻る.Location = New System.Drawing.Point(1024, 760)
        Me.Button最初のページに戻る.Margin = New System.Windows.Forms.Padding(4)
        Me.Button最初のページに戻る.Name = "Button最初のページに戻る"
        Me.Button最初のページに戻る.Size = New System.Drawing.Size(189, 36)
        Me.Button最初のページに戻る.TabIndex = 94
        Me.Button最初のページに戻る.Text = "最初のページに戻る"
        Me.Button最初のページに戻る.UseVisualStyleBackColor = True
        '
        'Buttonデータを保存
        '
        Me.Buttonデータを保存.Location = New System.Drawing.Point(795, 705)
        Me.Buttonデータを保存.Margin = New System.Windows.Forms.Padding(4)
        Me.Buttonデータを保存.Name = "Buttonデータを保存"
        Me.Buttonデータを保存.Size = New System.Drawing.Size(192, 90)
        Me.Buttonデータを保存.TabIndex = 93
        Me.Buttonデータを保存.Text = "データを保存"
        Me.Buttonデータを保存.UseVisualStyleBackColor = True
        '
        'Buttonリストに戻る
        '
        Me.Buttonリストに戻る.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Buttonリストに戻る.Location = New System.Drawing.Point(1024, 705)
        Me.Buttonリストに戻る.Margin = New System.Windows.Forms.Padding(4)
        Me.Buttonリストに戻る.Name = "Buttonリストに戻る"
        Me.Buttonリストに戻る.Size = New System.Drawing.Size(189, 36)
        Me.Buttonリストに戻る.TabIndex = 92
        Me.Buttonリストに戻る.Text = "リストに戻る"
        Me.Buttonリストに戻る.UseVisualStyleBackColor = True
        '
        'GroupBox分類変更中
        '
        Me.GroupBox分類変更中.Controls.Add(Me.PanelCance分類)
        Me.GroupBox分類変更中.Controls.Add(Me.ListBox食材のおおまかな分類)
        Me.GroupBox分類変更中.ForeColor = System.Drawing.Color.Red
        Me.GroupBox分類変更中.Location = New System.Drawing.Point(728, 19)
        Me.GroupBox分類変更中.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox分類変更中.Name = "GroupBox分類変更中"
        Me.GroupBox分類変更中.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox分類変更中.Size = New System.Drawing.Size(232, 175)
        Me.GroupBox分類変更中.TabIndex = 67
        Me.GroupBox分類変更中.TabStop = False
        Me.GroupBox分類変更中.Text = "分類変更中"
        Me.GroupBox分類変更中.Visible = False
        '
        'PanelCance分類
        '
        Me.PanelCance分類.BackColor = System.Drawing.Color.Red
        Me.PanelCance分類.Controls.Add(Me.LabelCancel)
        Me.PanelCance分類.Location = New System.Drawing.Point(199, 2)
        Me.PanelCance分類.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelCance分類.Name = "PanelCance分類"
        Me.PanelCance分類.Size = New System.Drawing.Size(24, 20)
        Me.PanelCance分類.TabIndex = 1
        '
        'LabelCancel
        '
        Me.LabelCancel.AutoSize = True
        Me.LabelCancel.ForeColor = System.Drawing.Color.White
        Me.LabelCancel.Location = New System.Drawing.Point(-4, 0)
        Me.LabelCancel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCancel.Name = "LabelCancel"
        Me.LabelCancel.Size = New System.Drawing.Size(30, 20)
        Me.LabelCancel.TabIndex = 0
        Me.LabelCancel.Text = "×"
        '
        'ListBox食材のおおまかな分類
        '
        Me.ListBox食材のおおまかな分類.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox食材のおおまかな分類.FormattingEnabled = True
        Me.ListBox食材のおおまかな分類.ItemHeight = 15
        Me.ListBox食材のおおまかな分類.Location = New System.Drawing.Point(8, 28)
        Me.ListBox食材のおおまかな分類.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox食材のおおまかな分類.Name = "ListBox食材のおおまかな分類"
        Me.ListBox食材のおおまかな分類.Size = New System.Drawing.Size(213, 289)
        Me.ListBox食材のおおまかな分類.TabIndex = 0
        '
        'GroupBox適応病名
        '
        Me.GroupBox適応病名.Controls.Add(Me.Button適応病名編集)
        Me.GroupBox適応病名.Controls.Add(Me.Label49)
        Me.GroupBox適応病名.Controls.Add(Me.ListBox病名候補)
        Me.GroupBox適応病名.Controls.Add(Me.TextBox病名)
        Me.GroupBox適応病名.Controls.Add(Me.Panel適応病名)
        Me.GroupBox適応病名.Controls.Add(Me.Label12)
        Me.GroupBox適応病名.Controls.Add(Me.Label9)
        Me.GroupBox適応病名.Controls.Add(Me.Button症状病名候補追加1)
        Me.GroupBox適応病名.Controls.Add(Me.ListBox診療科1)
        Me.GroupBox適応病名.Controls.Add(Me.Label18)
        Me.GroupBox適応病名.Controls.Add(Me.Label17)
        Me.GroupBox適応病名.Controls.Add(Me.Label16)
        Me.GroupBox適応病名.Location = New System.Drawing.Point(0, 511)
        Me.GroupBox適応病名.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox適応病名.Name = "GroupBox適応病名"
        Me.GroupBox適応病名.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox適応病名.Size = New System.Drawing.Size(729, 102)
        Me.GroupBox適応病名.TabIndex = 87
        Me.GroupBox適応病名.TabStop = False
        Me.GroupBox適応病名.Text = "適応病名編集"
        Me.GroupBox適応病名.Visible = False
        '
        'Button適応病名編集
        '
        Me.Button適応病名編集.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button適応病名編集.ForeColor = System.Drawing.Color.Red
        Me.Button適応病名編集.Location = New System.Drawing.Point(657, 175)
        Me.Button適応病名編集.Margin = New System.Windows.Forms.Padding(4)
        Me.Button適応病名編集.Name = "Button適応病名編集"
        Me.Button適応病名編集.Size = New System.Drawing.Size(53, 25)
        Me.Button適応病名編集.TabIndex = 68
        Me.Button適応病名編集.Text = "決定"
        Me.Button適応病名編集.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button適応病名編集.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Red
        Me.Label49.Location = New System.Drawing.Point(429, 175)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(231, 45)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "ここでは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　削除のみにしてください" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "また、改行はしないでください"
        '
        'ListBox病名候補
        '
        Me.ListBox病名候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox病名候補.FormattingEnabled = True
        Me.ListBox病名候補.ItemHeight = 15
        Me.ListBox病名候補.Location = New System.Drawing.Point(228, 39)
        Me.ListBox病名候補.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox病名候補.Name = "ListBox病名候補"
        Me.ListBox病名候補.Size = New System.Drawing.Size(189, 184)
        Me.ListBox病名候補.TabIndex = 31
        '
        'TextBox病名
        '
        Me.TextBox病名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox病名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox病名.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox病名.Location = New System.Drawing.Point(448, 39)
        Me.TextBox病名.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox病名.Multiline = True
        Me.TextBox病名.Name = "TextBox病名"
        Me.TextBox病名.Size = New System.Drawing.Size(267, 132)
        Me.TextBox病名.TabIndex = 33
        '
        'Panel適応病名
        '
        Me.Panel適応病名.BackColor = System.Drawing.Color.Red
        Me.Panel適応病名.Controls.Add(Me.Label適応病名編集)
        Me.Panel適応病名.Location = New System.Drawing.Point(696, 18)
        Me.Panel適応病名.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel適応病名.Name = "Panel適応病名"
        Me.Panel適応病名.Size = New System.Drawing.Size(24, 20)
        Me.Panel適応病名.TabIndex = 35
        '
        'Label適応病名編集
        '
        Me.Label適応病名編集.AutoSize = True
        Me.Label適応病名編集.ForeColor = System.Drawing.Color.White
        Me.Label適応病名編集.Location = New System.Drawing.Point(-4, 0)
        Me.Label適応病名編集.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label適応病名編集.Name = "Label適応病名編集"
        Me.Label適応病名編集.Size = New System.Drawing.Size(30, 20)
        Me.Label適応病名編集.TabIndex = 0
        Me.Label適応病名編集.Text = "×"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(412, 102)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 30)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "⇒"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(235, 24)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(237, 14)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "病名候補をクリックすると右に転記します。"
        '
        'Button症状病名候補追加1
        '
        Me.Button症状病名候補追加1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button症状病名候補追加1.Location = New System.Drawing.Point(184, 76)
        Me.Button症状病名候補追加1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button症状病名候補追加1.Name = "Button症状病名候補追加1"
        Me.Button症状病名候補追加1.Size = New System.Drawing.Size(36, 146)
        Me.Button症状病名候補追加1.TabIndex = 29
        Me.Button症状病名候補追加1.Text = "症状病名候補追加"
        Me.Button症状病名候補追加1.UseVisualStyleBackColor = True
        '
        'ListBox診療科1
        '
        Me.ListBox診療科1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox診療科1.FormattingEnabled = True
        Me.ListBox診療科1.ItemHeight = 16
        Me.ListBox診療科1.Location = New System.Drawing.Point(17, 75)
        Me.ListBox診療科1.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox診療科1.Name = "ListBox診療科1"
        Me.ListBox診療科1.Size = New System.Drawing.Size(157, 148)
        Me.ListBox診療科1.TabIndex = 28
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(40, 41)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 14)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "登録されている"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(112, 59)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(49, 14)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "診療科"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(15, 24)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 14)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "病名が"
        '
        'Button適応症状編集
        '
        Me.Button適応症状編集.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button適応症状編集.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button適応症状編集.Location = New System.Drawing.Point(20, 631)
        Me.Button適応症状編集.Margin = New System.Windows.Forms.Padding(4)
        Me.Button適応症状編集.Name = "Button適応症状編集"
        Me.Button適応症状編集.Size = New System.Drawing.Size(53, 21)
        Me.Button適応症状編集.TabIndex = 90
        Me.Button適応症状編集.Text = "変更"
        Me.Button適応症状編集.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button適応症状編集.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(9, 614)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(63, 14)
        Me.Label50.TabIndex = 89
        Me.Label50.Text = "適応症状"
        '
        'Label適応症状
        '
        Me.Label適応症状.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label適応症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label適応症状.Location = New System.Drawing.Point(81, 614)
        Me.Label適応症状.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label適応症状.Name = "Label適応症状"
        Me.Label適応症状.Size = New System.Drawing.Size(1276, 52)
        Me.Label適応症状.TabIndex = 88
        Me.Label適応症状.Text = "Label適応症状"
        '
        'Button適応病名
        '
        Me.Button適応病名.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button適応病名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button適応病名.Location = New System.Drawing.Point(20, 529)
        Me.Button適応病名.Margin = New System.Windows.Forms.Padding(4)
        Me.Button適応病名.Name = "Button適応病名"
        Me.Button適応病名.Size = New System.Drawing.Size(53, 21)
        Me.Button適応病名.TabIndex = 86
        Me.Button適応病名.Text = "変更"
        Me.Button適応病名.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button適応病名.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(9, 511)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 14)
        Me.Label46.TabIndex = 81
        Me.Label46.Text = "適応病名"
        '
        'Label適応病名
        '
        Me.Label適応病名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label適応病名.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label適応病名.Location = New System.Drawing.Point(81, 511)
        Me.Label適応病名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label適応病名.Name = "Label適応病名"
        Me.Label適応病名.Size = New System.Drawing.Size(1276, 52)
        Me.Label適応病名.TabIndex = 74
        Me.Label適応病名.Text = "Label適応病名"
        '
        'Panel弁証弁病
        '
        Me.Panel弁証弁病.Controls.Add(Me.GroupBox経絡編集)
        Me.Panel弁証弁病.Controls.Add(Me.GroupBox性味編集)
        Me.Panel弁証弁病.Controls.Add(Me.GroupBox禁忌弁証名)
        Me.Panel弁証弁病.Controls.Add(Me.GroupBox適応弁証名編集)
        Me.Panel弁証弁病.Controls.Add(Me.Button禁忌弁証名)
        Me.Panel弁証弁病.Controls.Add(Me.Button適応弁証名)
        Me.Panel弁証弁病.Controls.Add(Me.Label禁忌弁証名)
        Me.Panel弁証弁病.Controls.Add(Me.Label適応弁証名)
        Me.Panel弁証弁病.Controls.Add(Me.Label13)
        Me.Panel弁証弁病.Controls.Add(Me.Label32)
        Me.Panel弁証弁病.Controls.Add(Me.Label8)
        Me.Panel弁証弁病.Controls.Add(Me.TextBox注意点)
        Me.Panel弁証弁病.Controls.Add(Me.Label75)
        Me.Panel弁証弁病.Controls.Add(Me.Label線3)
        Me.Panel弁証弁病.Controls.Add(Me.Label6)
        Me.Panel弁証弁病.Controls.Add(Me.Label83)
        Me.Panel弁証弁病.Controls.Add(Me.TextBox食品機能)
        Me.Panel弁証弁病.Controls.Add(Me.Button経絡)
        Me.Panel弁証弁病.Controls.Add(Me.Label経絡)
        Me.Panel弁証弁病.Controls.Add(Me.Label24)
        Me.Panel弁証弁病.Controls.Add(Me.Button性味)
        Me.Panel弁証弁病.Controls.Add(Me.Label性味)
        Me.Panel弁証弁病.Controls.Add(Me.Label25)
        Me.Panel弁証弁病.Location = New System.Drawing.Point(4, 134)
        Me.Panel弁証弁病.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel弁証弁病.Name = "Panel弁証弁病"
        Me.Panel弁証弁病.Size = New System.Drawing.Size(1353, 364)
        Me.Panel弁証弁病.TabIndex = 68
        '
        'GroupBox経絡編集
        '
        Me.GroupBox経絡編集.Controls.Add(Me.ComboBox経絡候補)
        Me.GroupBox経絡編集.Controls.Add(Me.Label29)
        Me.GroupBox経絡編集.Controls.Add(Me.Button変更経絡)
        Me.GroupBox経絡編集.Controls.Add(Me.TextBox変更経絡)
        Me.GroupBox経絡編集.Controls.Add(Me.Label30)
        Me.GroupBox経絡編集.Controls.Add(Me.Label31)
        Me.GroupBox経絡編集.Controls.Add(Me.Label34)
        Me.GroupBox経絡編集.Controls.Add(Me.Panel経絡編集)
        Me.GroupBox経絡編集.ForeColor = System.Drawing.Color.Red
        Me.GroupBox経絡編集.Location = New System.Drawing.Point(255, 4)
        Me.GroupBox経絡編集.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox経絡編集.Name = "GroupBox経絡編集"
        Me.GroupBox経絡編集.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox経絡編集.Size = New System.Drawing.Size(129, 169)
        Me.GroupBox経絡編集.TabIndex = 72
        Me.GroupBox経絡編集.TabStop = False
        Me.GroupBox経絡編集.Text = "経絡編集"
        Me.GroupBox経絡編集.Visible = False
        '
        'ComboBox経絡候補
        '
        Me.ComboBox経絡候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox経絡候補.FormattingEnabled = True
        Me.ComboBox経絡候補.Location = New System.Drawing.Point(77, 60)
        Me.ComboBox経絡候補.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox経絡候補.Name = "ComboBox経絡候補"
        Me.ComboBox経絡候補.Size = New System.Drawing.Size(179, 24)
        Me.ComboBox経絡候補.TabIndex = 69
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(47, 26)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(226, 30)
        Me.Label29.TabIndex = 68
        Me.Label29.Text = "経絡候補のVマークをクリックして" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択してください"
        '
        'Button変更経絡
        '
        Me.Button変更経絡.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button変更経絡.ForeColor = System.Drawing.Color.Red
        Me.Button変更経絡.Location = New System.Drawing.Point(301, 112)
        Me.Button変更経絡.Margin = New System.Windows.Forms.Padding(4)
        Me.Button変更経絡.Name = "Button変更経絡"
        Me.Button変更経絡.Size = New System.Drawing.Size(35, 44)
        Me.Button変更経絡.TabIndex = 67
        Me.Button変更経絡.Text = "決" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "定"
        Me.Button変更経絡.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button変更経絡.UseVisualStyleBackColor = True
        '
        'TextBox変更経絡
        '
        Me.TextBox変更経絡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox変更経絡.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox変更経絡.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox変更経絡.Location = New System.Drawing.Point(81, 112)
        Me.TextBox変更経絡.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox変更経絡.Name = "TextBox変更経絡"
        Me.TextBox変更経絡.Size = New System.Drawing.Size(211, 24)
        Me.TextBox変更経絡.TabIndex = 56
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 126)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(199, 30)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "ここでは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　削除のみにしてください"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(16, 66)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 14)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "経絡候補"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(123, 88)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 24)
        Me.Label34.TabIndex = 57
        Me.Label34.Text = "↓"
        '
        'Panel経絡編集
        '
        Me.Panel経絡編集.BackColor = System.Drawing.Color.Red
        Me.Panel経絡編集.Controls.Add(Me.LabelCancel経絡編集)
        Me.Panel経絡編集.Location = New System.Drawing.Point(312, 15)
        Me.Panel経絡編集.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel経絡編集.Name = "Panel経絡編集"
        Me.Panel経絡編集.Size = New System.Drawing.Size(24, 20)
        Me.Panel経絡編集.TabIndex = 2
        '
        'LabelCancel経絡編集
        '
        Me.LabelCancel経絡編集.AutoSize = True
        Me.LabelCancel経絡編集.ForeColor = System.Drawing.Color.White
        Me.LabelCancel経絡編集.Location = New System.Drawing.Point(-4, 0)
        Me.LabelCancel経絡編集.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCancel経絡編集.Name = "LabelCancel経絡編集"
        Me.LabelCancel経絡編集.Size = New System.Drawing.Size(30, 20)
        Me.LabelCancel経絡編集.TabIndex = 0
        Me.LabelCancel経絡編集.Text = "×"
        '
        'GroupBox性味編集
        '
        Me.GroupBox性味編集.Controls.Add(Me.Label14)
        Me.GroupBox性味編集.Controls.Add(Me.Button性味編集決定)
        Me.GroupBox性味編集.Controls.Add(Me.TextBox性味)
        Me.GroupBox性味編集.Controls.Add(Me.Label21)
        Me.GroupBox性味編集.Controls.Add(Me.ComboBox性味候補)
        Me.GroupBox性味編集.Controls.Add(Me.Label7)
        Me.GroupBox性味編集.Controls.Add(Me.ComboBox寒熱候補)
        Me.GroupBox性味編集.Controls.Add(Me.Label20)
        Me.GroupBox性味編集.Controls.Add(Me.Label11)
        Me.GroupBox性味編集.Controls.Add(Me.Label10)
        Me.GroupBox性味編集.Controls.Add(Me.Label5)
        Me.GroupBox性味編集.Controls.Add(Me.PanelCancel性味編集)
        Me.GroupBox性味編集.ForeColor = System.Drawing.Color.Red
        Me.GroupBox性味編集.Location = New System.Drawing.Point(0, 4)
        Me.GroupBox性味編集.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox性味編集.Name = "GroupBox性味編集"
        Me.GroupBox性味編集.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox性味編集.Size = New System.Drawing.Size(131, 164)
        Me.GroupBox性味編集.TabIndex = 68
        Me.GroupBox性味編集.TabStop = False
        Me.GroupBox性味編集.Text = "性味編集"
        Me.GroupBox性味編集.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(97, 16)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(240, 44)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "性味候補のVマークと" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "寒熱候補のVマークをクリックして、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択してください"
        '
        'Button性味編集決定
        '
        Me.Button性味編集決定.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button性味編集決定.ForeColor = System.Drawing.Color.Red
        Me.Button性味編集決定.Location = New System.Drawing.Point(349, 130)
        Me.Button性味編集決定.Margin = New System.Windows.Forms.Padding(4)
        Me.Button性味編集決定.Name = "Button性味編集決定"
        Me.Button性味編集決定.Size = New System.Drawing.Size(53, 25)
        Me.Button性味編集決定.TabIndex = 67
        Me.Button性味編集決定.Text = "決定"
        Me.Button性味編集決定.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button性味編集決定.UseVisualStyleBackColor = True
        '
        'TextBox性味
        '
        Me.TextBox性味.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox性味.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox性味.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox性味.Location = New System.Drawing.Point(111, 111)
        Me.TextBox性味.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox性味.Name = "TextBox性味"
        Me.TextBox性味.Size = New System.Drawing.Size(211, 24)
        Me.TextBox性味.TabIndex = 56
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(32, 125)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(199, 30)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "ここでは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　削除のみにしてください"
        '
        'ComboBox性味候補
        '
        Me.ComboBox性味候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox性味候補.FormattingEnabled = True
        Me.ComboBox性味候補.Location = New System.Drawing.Point(81, 65)
        Me.ComboBox性味候補.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox性味候補.Name = "ComboBox性味候補"
        Me.ComboBox性味候補.Size = New System.Drawing.Size(97, 24)
        Me.ComboBox性味候補.TabIndex = 59
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 70)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "性味候補"
        '
        'ComboBox寒熱候補
        '
        Me.ComboBox寒熱候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox寒熱候補.FormattingEnabled = True
        Me.ComboBox寒熱候補.Location = New System.Drawing.Point(273, 65)
        Me.ComboBox寒熱候補.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox寒熱候補.Name = "ComboBox寒熱候補"
        Me.ComboBox寒熱候補.Size = New System.Drawing.Size(99, 24)
        Me.ComboBox寒熱候補.TabIndex = 55
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(287, 94)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 14)
        Me.Label20.TabIndex = 60
        Me.Label20.Text = "必須"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(265, 88)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 24)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "↓"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(123, 88)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 24)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "↓"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(212, 70)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "寒熱候補"
        '
        'PanelCancel性味編集
        '
        Me.PanelCancel性味編集.BackColor = System.Drawing.Color.Red
        Me.PanelCancel性味編集.Controls.Add(Me.LabelCancel性味編集)
        Me.PanelCancel性味編集.Location = New System.Drawing.Point(375, 10)
        Me.PanelCancel性味編集.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelCancel性味編集.Name = "PanelCancel性味編集"
        Me.PanelCancel性味編集.Size = New System.Drawing.Size(24, 20)
        Me.PanelCancel性味編集.TabIndex = 2
        '
        'LabelCancel性味編集
        '
        Me.LabelCancel性味編集.AutoSize = True
        Me.LabelCancel性味編集.ForeColor = System.Drawing.Color.White
        Me.LabelCancel性味編集.Location = New System.Drawing.Point(-4, 0)
        Me.LabelCancel性味編集.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCancel性味編集.Name = "LabelCancel性味編集"
        Me.LabelCancel性味編集.Size = New System.Drawing.Size(30, 20)
        Me.LabelCancel性味編集.TabIndex = 0
        Me.LabelCancel性味編集.Text = "×"
        '
        'GroupBox禁忌弁証名
        '
        Me.GroupBox禁忌弁証名.Controls.Add(Me.Panel1)
        Me.GroupBox禁忌弁証名.Controls.Add(Me.TextBox禁忌弁証名)
        Me.GroupBox禁忌弁証名.Controls.Add(Me.ComboBox禁忌弁証名候補)
        Me.GroupBox禁忌弁証名.Controls.Add(Me.Label38)
        Me.GroupBox禁忌弁証名.Controls.Add(Me.Button禁忌弁証名決定)
        Me.GroupBox禁忌弁証名.Controls.Add(Me.Label40)
        Me.GroupBox禁忌弁証名.Controls.Add(Me.Label42)
        Me.GroupBox禁忌弁証名.Controls.Add(Me.Label43)
        Me.GroupBox禁忌弁証名.Controls.Add(Me.Label44)
        Me.GroupBox禁忌弁証名.ForeColor = System.Drawing.Color.Red
        Me.GroupBox禁忌弁証名.Location = New System.Drawing.Point(435, 202)
        Me.GroupBox禁忌弁証名.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox禁忌弁証名.Name = "GroupBox禁忌弁証名"
        Me.GroupBox禁忌弁証名.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox禁忌弁証名.Size = New System.Drawing.Size(361, 158)
        Me.GroupBox禁忌弁証名.TabIndex = 87
        Me.GroupBox禁忌弁証名.TabStop = False
        Me.GroupBox禁忌弁証名.Text = "禁忌弁証名編集"
        Me.GroupBox禁忌弁証名.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Controls.Add(Me.LabelCancel禁忌弁証名編集)
        Me.Panel1.Location = New System.Drawing.Point(319, 19)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(24, 20)
        Me.Panel1.TabIndex = 71
        '
        'LabelCancel禁忌弁証名編集
        '
        Me.LabelCancel禁忌弁証名編集.AutoSize = True
        Me.LabelCancel禁忌弁証名編集.ForeColor = System.Drawing.Color.White
        Me.LabelCancel禁忌弁証名編集.Location = New System.Drawing.Point(-4, 0)
        Me.LabelCancel禁忌弁証名編集.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCancel禁忌弁証名編集.Name = "LabelCancel禁忌弁証名編集"
        Me.LabelCancel禁忌弁証名編集.Size = New System.Drawing.Size(30, 20)
        Me.LabelCancel禁忌弁証名編集.TabIndex = 0
        Me.LabelCancel禁忌弁証名編集.Text = "×"
        '
        'TextBox禁忌弁証名
        '
        Me.TextBox禁忌弁証名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox禁忌弁証名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox禁忌弁証名.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox禁忌弁証名.Location = New System.Drawing.Point(101, 110)
        Me.TextBox禁忌弁証名.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox禁忌弁証名.Name = "TextBox禁忌弁証名"
        Me.TextBox禁忌弁証名.Size = New System.Drawing.Size(181, 24)
        Me.TextBox禁忌弁証名.TabIndex = 70
        '
        'ComboBox禁忌弁証名候補
        '
        Me.ComboBox禁忌弁証名候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox禁忌弁証名候補.FormattingEnabled = True
        Me.ComboBox禁忌弁証名候補.Location = New System.Drawing.Point(123, 60)
        Me.ComboBox禁忌弁証名候補.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox禁忌弁証名候補.Name = "ComboBox禁忌弁証名候補"
        Me.ComboBox禁忌弁証名候補.Size = New System.Drawing.Size(107, 24)
        Me.ComboBox禁忌弁証名候補.TabIndex = 69
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(55, 26)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(219, 30)
        Me.Label38.TabIndex = 68
        Me.Label38.Text = "禁忌弁証名候補のVマークを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クリックして、選択してください"
        '
        'Button禁忌弁証名決定
        '
        Me.Button禁忌弁証名決定.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button禁忌弁証名決定.ForeColor = System.Drawing.Color.Red
        Me.Button禁忌弁証名決定.Location = New System.Drawing.Point(292, 110)
        Me.Button禁忌弁証名決定.Margin = New System.Windows.Forms.Padding(4)
        Me.Button禁忌弁証名決定.Name = "Button禁忌弁証名決定"
        Me.Button禁忌弁証名決定.Size = New System.Drawing.Size(53, 25)
        Me.Button禁忌弁証名決定.TabIndex = 67
        Me.Button禁忌弁証名決定.Text = "決定"
        Me.Button禁忌弁証名決定.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button禁忌弁証名決定.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(35, 120)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(199, 30)
        Me.Label40.TabIndex = 62
        Me.Label40.Text = "ここでは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　削除のみにしてください"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(16, 66)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(105, 14)
        Me.Label42.TabIndex = 61
        Me.Label42.Text = "禁忌弁証名候補"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.Location = New System.Drawing.Point(144, 94)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(35, 14)
        Me.Label43.TabIndex = 60
        Me.Label43.Text = "必須"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(123, 88)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 24)
        Me.Label44.TabIndex = 57
        Me.Label44.Text = "↓"
        '
        'GroupBox適応弁証名編集
        '
        Me.GroupBox適応弁証名編集.Controls.Add(Me.TextBox適応弁証名)
        Me.GroupBox適応弁証名編集.Controls.Add(Me.ComboBox適応弁証名候補)
        Me.GroupBox適応弁証名編集.Controls.Add(Me.Label33)
        Me.GroupBox適応弁証名編集.Controls.Add(Me.Button適応弁証名決定)
        Me.GroupBox適応弁証名編集.Controls.Add(Me.Label35)
        Me.GroupBox適応弁証名編集.Controls.Add(Me.Label36)
        Me.GroupBox適応弁証名編集.Controls.Add(Me.Label37)
        Me.GroupBox適応弁証名編集.Controls.Add(Me.Label39)
        Me.GroupBox適応弁証名編集.Controls.Add(Me.Panel適応弁証名編集)
        Me.GroupBox適応弁証名編集.ForeColor = System.Drawing.Color.Red
        Me.GroupBox適応弁証名編集.Location = New System.Drawing.Point(23, 176)
        Me.GroupBox適応弁証名編集.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox適応弁証名編集.Name = "GroupBox適応弁証名編集"
        Me.GroupBox適応弁証名編集.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox適応弁証名編集.Size = New System.Drawing.Size(361, 161)
        Me.GroupBox適応弁証名編集.TabIndex = 86
        Me.GroupBox適応弁証名編集.TabStop = False
        Me.GroupBox適応弁証名編集.Text = "適応弁証名編集"
        Me.GroupBox適応弁証名編集.Visible = False
        '
        'TextBox適応弁証名
        '
        Me.TextBox適応弁証名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox適応弁証名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox適応弁証名.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox適応弁証名.Location = New System.Drawing.Point(99, 115)
        Me.TextBox適応弁証名.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox適応弁証名.Name = "TextBox適応弁証名"
        Me.TextBox適応弁証名.Size = New System.Drawing.Size(181, 24)
        Me.TextBox適応弁証名.TabIndex = 70
        '
        'ComboBox適応弁証名候補
        '
        Me.ComboBox適応弁証名候補.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox適応弁証名候補.FormattingEnabled = True
        Me.ComboBox適応弁証名候補.Location = New System.Drawing.Point(123, 74)
        Me.ComboBox適応弁証名候補.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox適応弁証名候補.Name = "ComboBox適応弁証名候補"
        Me.ComboBox適応弁証名候補.Size = New System.Drawing.Size(107, 24)
        Me.ComboBox適応弁証名候補.TabIndex = 69
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(55, 26)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(170, 44)
        Me.Label33.TabIndex = 68
        Me.Label33.Text = "適応弁証名候補の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vマークをクリックして、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "選択してください"
        '
        'Button適応弁証名決定
        '
        Me.Button適応弁証名決定.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button適応弁証名決定.ForeColor = System.Drawing.Color.Red
        Me.Button適応弁証名決定.Location = New System.Drawing.Point(289, 115)
        Me.Button適応弁証名決定.Margin = New System.Windows.Forms.Padding(4)
        Me.Button適応弁証名決定.Name = "Button適応弁証名決定"
        Me.Button適応弁証名決定.Size = New System.Drawing.Size(53, 25)
        Me.Button適応弁証名決定.TabIndex = 67
        Me.Button適応弁証名決定.Text = "決定"
        Me.Button適応弁証名決定.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button適応弁証名決定.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(32, 125)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(199, 30)
        Me.Label35.TabIndex = 62
        Me.Label35.Text = "ここでは" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　削除のみにしてください"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(16, 80)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(105, 14)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = "適応弁証名候補"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(147, 104)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 14)
        Me.Label37.TabIndex = 60
        Me.Label37.Text = "必須"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(123, 92)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 24)
        Me.Label39.TabIndex = 57
        Me.Label39.Text = "↓"
        '
        'Panel適応弁証名編集
        '
        Me.Panel適応弁証名編集.BackColor = System.Drawing.Color.Red
        Me.Panel適応弁証名編集.Controls.Add(Me.LabelCancel適応弁証名編集)
        Me.Panel適応弁証名編集.Location = New System.Drawing.Point(319, 9)
        Me.Panel適応弁証名編集.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel適応弁証名編集.Name = "Panel適応弁証名編集"
        Me.Panel適応弁証名編集.Size = New System.Drawing.Size(24, 20)
        Me.Panel適応弁証名編集.TabIndex = 2
        '
        'LabelCancel適応弁証名編集
        '
        Me.LabelCancel適応弁証名編集.AutoSize = True
        Me.LabelCancel適応弁証名編集.ForeColor = System.Drawing.Color.White
        Me.LabelCancel適応弁証名編集.Location = New System.Drawing.Point(-4, 0)
        Me.LabelCancel適応弁証名編集.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCancel適応弁証名編集.Name = "LabelCancel適応弁証名編集"
        Me.LabelCancel適応弁証名編集.Size = New System.Drawing.Size(30, 20)
        Me.LabelCancel適応弁証名編集.TabIndex = 0
        Me.LabelCancel適応弁証名編集.Text = "×"
        '
        'Button禁忌弁証名
        '
        Me.Button禁忌弁証名.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button禁忌弁証名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button禁忌弁証名.Location = New System.Drawing.Point(632, 214)
        Me.Button禁忌弁証名.Margin = New System.Windows.Forms.Padding(4)
        Me.Button禁忌弁証名.Name = "Button禁忌弁証名"
        Me.Button禁忌弁証名.Size = New System.Drawing.Size(53, 21)
        Me.Button禁忌弁証名.TabIndex = 85
        Me.Button禁忌弁証名.Text = "変更"
        Me.Button禁忌弁証名.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button禁忌弁証名.UseVisualStyleBackColor = True
        '
        'Button適応弁証名
        '
        Me.Button適応弁証名.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button適応弁証名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button適応弁証名.Location = New System.Drawing.Point(224, 181)
        Me.Button適応弁証名.Margin = New System.Windows.Forms.Padding(4)
        Me.Button適応弁証名.Name = "Button適応弁証名"
        Me.Button適応弁証名.Size = New System.Drawing.Size(53, 21)
        Me.Button適応弁証名.TabIndex = 84
        Me.Button適応弁証名.Text = "変更"
        Me.Button適応弁証名.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button適応弁証名.UseVisualStyleBackColor = True
        '
        'Label禁忌弁証名
        '
        Me.Label禁忌弁証名.AutoSize = True
        Me.Label禁忌弁証名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label禁忌弁証名.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label禁忌弁証名.Location = New System.Drawing.Point(516, 214)
        Me.Label禁忌弁証名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label禁忌弁証名.Name = "Label禁忌弁証名"
        Me.Label禁忌弁証名.Size = New System.Drawing.Size(111, 22)
        Me.Label禁忌弁証名.TabIndex = 83
        Me.Label禁忌弁証名.Text = "禁忌弁証名"
        '
        'Label適応弁証名
        '
        Me.Label適応弁証名.AutoSize = True
        Me.Label適応弁証名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label適応弁証名.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label適応弁証名.Location = New System.Drawing.Point(108, 179)
        Me.Label適応弁証名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label適応弁証名.Name = "Label適応弁証名"
        Me.Label適応弁証名.Size = New System.Drawing.Size(111, 22)
        Me.Label適応弁証名.TabIndex = 82
        Me.Label適応弁証名.Text = "適応弁証名"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(432, 221)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 14)
        Me.Label13.TabIndex = 81
        Me.Label13.Text = "禁忌弁証名"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(32, 185)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(77, 14)
        Me.Label32.TabIndex = 80
        Me.Label32.Text = "適応弁証名"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(997, 206)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(217, 14)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = "必要に応じて、編集してください"
        '
        'TextBox注意点
        '
        Me.TextBox注意点.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox注意点.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox注意点.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox注意点.Location = New System.Drawing.Point(791, 160)
        Me.TextBox注意点.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox注意点.Multiline = True
        Me.TextBox注意点.Name = "TextBox注意点"
        Me.TextBox注意点.Size = New System.Drawing.Size(452, 42)
        Me.TextBox注意点.TabIndex = 78
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(804, 146)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(98, 14)
        Me.Label75.TabIndex = 77
        Me.Label75.Text = "注意点・編集可"
        '
        'Label線3
        '
        Me.Label線3.ForeColor = System.Drawing.Color.Gray
        Me.Label線3.Location = New System.Drawing.Point(12, 130)
        Me.Label線3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label線3.Name = "Label線3"
        Me.Label線3.Size = New System.Drawing.Size(1232, 26)
        Me.Label線3.TabIndex = 76
        Me.Label線3.Text = "─────────────────────────────────────────────────────────────────"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(851, 81)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(217, 14)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "必要に応じて、編集してください"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(660, 10)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(63, 14)
        Me.Label83.TabIndex = 74
        Me.Label83.Text = "食品機能"
        '
        'TextBox食品機能
        '
        Me.TextBox食品機能.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox食品機能.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox食品機能.Location = New System.Drawing.Point(653, 28)
        Me.TextBox食品機能.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox食品機能.Multiline = True
        Me.TextBox食品機能.Name = "TextBox食品機能"
        Me.TextBox食品機能.Size = New System.Drawing.Size(449, 42)
        Me.TextBox食品機能.TabIndex = 73
        '
        'Button経絡
        '
        Me.Button経絡.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button経絡.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button経絡.Location = New System.Drawing.Point(385, 11)
        Me.Button経絡.Margin = New System.Windows.Forms.Padding(4)
        Me.Button経絡.Name = "Button経絡"
        Me.Button経絡.Size = New System.Drawing.Size(53, 21)
        Me.Button経絡.TabIndex = 71
        Me.Button経絡.Text = "変更"
        Me.Button経絡.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button経絡.UseVisualStyleBackColor = True
        '
        'Label経絡
        '
        Me.Label経絡.AutoSize = True
        Me.Label経絡.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label経絡.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label経絡.Location = New System.Drawing.Point(293, 8)
        Me.Label経絡.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label経絡.Name = "Label経絡"
        Me.Label経絡.Size = New System.Drawing.Size(51, 22)
        Me.Label経絡.TabIndex = 70
        Me.Label経絡.Text = "経絡"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(252, 16)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 14)
        Me.Label24.TabIndex = 69
        Me.Label24.Text = "経絡"
        '
        'Button性味
        '
        Me.Button性味.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button性味.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button性味.Location = New System.Drawing.Point(124, 11)
        Me.Button性味.Margin = New System.Windows.Forms.Padding(4)
        Me.Button性味.Name = "Button性味"
        Me.Button性味.Size = New System.Drawing.Size(53, 21)
        Me.Button性味.TabIndex = 67
        Me.Button性味.Text = "変更"
        Me.Button性味.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button性味.UseVisualStyleBackColor = True
        '
        'Label性味
        '
        Me.Label性味.AutoSize = True
        Me.Label性味.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label性味.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label性味.Location = New System.Drawing.Point(60, 10)
        Me.Label性味.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label性味.Name = "Label性味"
        Me.Label性味.Size = New System.Drawing.Size(51, 22)
        Me.Label性味.TabIndex = 1
        Me.Label性味.Text = "性味"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(16, 16)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 14)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "性味"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(27, 116)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(1248, 20)
        Me.Label28.TabIndex = 73
        Me.Label28.Text = "───────────────────────────────────────────────────────────"
        '
        'Label検索平仮名
        '
        Me.Label検索平仮名.AutoSize = True
        Me.Label検索平仮名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label検索平仮名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label検索平仮名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label検索平仮名.Location = New System.Drawing.Point(201, 66)
        Me.Label検索平仮名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label検索平仮名.Name = "Label検索平仮名"
        Me.Label検索平仮名.Size = New System.Drawing.Size(111, 22)
        Me.Label検索平仮名.TabIndex = 70
        Me.Label検索平仮名.Text = "検索平仮名"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(11, 59)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(175, 42)
        Me.Label27.TabIndex = 69
        Me.Label27.Text = "検索で　　　　　　　　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "使用する可能性のある " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "平仮名"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button平仮名変更
        '
        Me.Button平仮名変更.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button平仮名変更.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button平仮名変更.Location = New System.Drawing.Point(335, 70)
        Me.Button平仮名変更.Margin = New System.Windows.Forms.Padding(4)
        Me.Button平仮名変更.Name = "Button平仮名変更"
        Me.Button平仮名変更.Size = New System.Drawing.Size(53, 21)
        Me.Button平仮名変更.TabIndex = 72
        Me.Button平仮名変更.Text = "変更"
        Me.Button平仮名変更.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button平仮名変更.UseVisualStyleBackColor = True
        '
        'Label変更食材名
        '
        Me.Label変更食材名.AutoSize = True
        Me.Label変更食材名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label変更食材名.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label変更食材名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label変更食材名.Location = New System.Drawing.Point(63, 4)
        Me.Label変更食材名.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label変更食材名.Name = "Label変更食材名"
        Me.Label変更食材名.Size = New System.Drawing.Size(241, 32)
        Me.Label変更食材名.TabIndex = 65
        Me.Label変更食材名.Text = "Label変更食材名"
        '
        'Button変更食材名
        '
        Me.Button変更食材名.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button変更食材名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button変更食材名.Location = New System.Drawing.Point(317, 10)
        Me.Button変更食材名.Margin = New System.Windows.Forms.Padding(4)
        Me.Button変更食材名.Name = "Button変更食材名"
        Me.Button変更食材名.Size = New System.Drawing.Size(53, 21)
        Me.Button変更食材名.TabIndex = 66
        Me.Button変更食材名.Text = "変更"
        Me.Button変更食材名.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button変更食材名.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(5, 30)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(303, 20)
        Me.Label26.TabIndex = 71
        Me.Label26.Text = "──────────────"
        '
        'Button大まか分類変更
        '
        Me.Button大まか分類変更.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button大まか分類変更.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button大まか分類変更.Location = New System.Drawing.Point(968, 72)
        Me.Button大まか分類変更.Margin = New System.Windows.Forms.Padding(4)
        Me.Button大まか分類変更.Name = "Button大まか分類変更"
        Me.Button大まか分類変更.Size = New System.Drawing.Size(53, 21)
        Me.Button大まか分類変更.TabIndex = 64
        Me.Button大まか分類変更.Text = "変更"
        Me.Button大まか分類変更.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button大まか分類変更.UseVisualStyleBackColor = True
        '
        'Label食材のおおまかな分類の数字
        '
        Me.Label食材のおおまかな分類の数字.AutoSize = True
        Me.Label食材のおおまかな分類の数字.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label食材のおおまかな分類の数字.Location = New System.Drawing.Point(1035, 45)
        Me.Label食材のおおまかな分類の数字.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label食材のおおまかな分類の数字.Name = "Label食材のおおまかな分類の数字"
        Me.Label食材のおおまかな分類の数字.Size = New System.Drawing.Size(77, 14)
        Me.Label食材のおおまかな分類の数字.TabIndex = 63
        Me.Label食材のおおまかな分類の数字.Text = "分類の数字"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ 明朝", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(855, 45)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(161, 14)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "食材のおおまかな分類ID"
        '
        'Labelおおまか分類表示
        '
        Me.Labelおおまか分類表示.AutoSize = True
        Me.Labelおおまか分類表示.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Labelおおまか分類表示.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelおおまか分類表示.ForeColor = System.Drawing.Color.Black
        Me.Labelおおまか分類表示.Location = New System.Drawing.Point(876, 59)
        Me.Labelおおまか分類表示.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Labelおおまか分類表示.Name = "Labelおおまか分類表示"
        Me.Labelおおまか分類表示.Size = New System.Drawing.Size(51, 22)
        Me.Labelおおまか分類表示.TabIndex = 60
        Me.Labelおおまか分類表示.Text = "...."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 16)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 15)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "食材名"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(31, 105)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(106, 42)
        Me.Label52.TabIndex = 6
        Me.Label52.Text = "文字確定後" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enterで検索開始" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　(Enter 2回)"
        '
        'Button新規登録
        '
        Me.Button新規登録.Location = New System.Drawing.Point(24, 319)
        Me.Button新規登録.Margin = New System.Windows.Forms.Padding(4)
        Me.Button新規登録.Name = "Button新規登録"
        Me.Button新規登録.Size = New System.Drawing.Size(131, 31)
        Me.Button新規登録.TabIndex = 7
        Me.Button新規登録.Text = "新規登録"
        Me.Button新規登録.UseVisualStyleBackColor = True
        '
        '食材データひらがな検索
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1516, 932)
        Me.Controls.Add(Me.GroupBox個別食材データ表示)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridViewひらがな検索結果表示)
        Me.Controls.Add(Me.TextBoxひらがな検索)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button新規登録)
        Me.Controls.Add(Me.Label52)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "食材データひらがな検索"
        Me.Text = "食材平仮名検索と訂正削除"
        CType(Me.DataGridViewひらがな検索結果表示, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox個別食材データ表示.ResumeLayout(False)
        Me.GroupBox個別食材データ表示.PerformLayout()
        Me.GroupBox適応症状編集.ResumeLayout(False)
        Me.GroupBox適応症状編集.PerformLayout()
        Me.Panel適応症状.ResumeLayout(False)
        Me.Panel適応症状.PerformLayout()
        Me.GroupBox分類変更中.ResumeLayout(False)
        Me.PanelCance分類.ResumeLayout(False)
        Me.PanelCance分類.PerformLayout()
        Me.GroupBox適応病名.ResumeLayout(False)
        Me.GroupBox適応病名.PerformLayout()
        Me.Panel適応病名.ResumeLayout(False)
        Me.Panel適応病名.PerformLayout()
        Me.Panel弁証弁病.ResumeLayout(False)
        Me.Panel弁証弁病.PerformLayout()
        Me.GroupBox経絡編集.ResumeLayout(False)
        Me.GroupBox経絡編集.PerformLayout()
        Me.Panel経絡編集.ResumeLayout(False)
        Me.Panel経絡編集.PerformLayout()
        Me.GroupBox性味編集.ResumeLayout(False)
        Me.GroupBox性味編集.PerformLayout()
        Me.PanelCancel性味編集.ResumeLayout(False)
        Me.PanelCancel性味編集.PerformLayout()
        Me.GroupBox禁忌弁証名.ResumeLayout(False)
        Me.GroupBox禁忌弁証名.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox適応弁証名編集.ResumeLayout(False)
        Me.GroupBox適応弁証名編集.PerformLayout()
        Me.Panel適応弁証名編集.ResumeLayout(False)
        Me.Panel適応弁証名編集.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
