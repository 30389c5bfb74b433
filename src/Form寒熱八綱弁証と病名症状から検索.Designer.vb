<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form寒熱八綱弁証と病名症状から検索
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form寒熱八綱弁証と病名症状から検索))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DataGridView八綱弁証禁忌検索結果 = New System.Windows.Forms.DataGridView
        Me.Column不適食材 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column不適性味 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column禁忌弁証名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Columnこの食材の注意点 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column禁忌ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.DataGridView病名症状検索結果 = New System.Windows.Forms.DataGridView
        Me.Column適応食材 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column適応性味 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column病適応弁証名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column適応病名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column適応症状 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column病人注意点 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column病人ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox病名症状選択 = New System.Windows.Forms.GroupBox
        Me.GroupBox病名症状 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.ComboBox症状3 = New System.Windows.Forms.ComboBox
        Me.ComboBox症状2 = New System.Windows.Forms.ComboBox
        Me.ComboBox症状1 = New System.Windows.Forms.ComboBox
        Me.ComboBox病名2 = New System.Windows.Forms.ComboBox
        Me.ComboBox病名1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox診療科 = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.CheckBox風 = New System.Windows.Forms.CheckBox
        Me.CheckBox湿 = New System.Windows.Forms.CheckBox
        Me.CheckBox痰 = New System.Windows.Forms.CheckBox
        Me.CheckBox血瘀 = New System.Windows.Forms.CheckBox
        Me.CheckBox気滞 = New System.Windows.Forms.CheckBox
        Me.CheckBox血虚 = New System.Windows.Forms.CheckBox
        Me.CheckBox気虚 = New System.Windows.Forms.CheckBox
        Me.CheckBox陰虚 = New System.Windows.Forms.CheckBox
        Me.CheckBox陽虚 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.RadioButtonAndOr2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonAndOr1 = New System.Windows.Forms.RadioButton
        Me.GroupBox寒熱 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.RadioButton熱 = New System.Windows.Forms.RadioButton
        Me.RadioButton温 = New System.Windows.Forms.RadioButton
        Me.RadioButton平 = New System.Windows.Forms.RadioButton
        Me.RadioButton涼 = New System.Windows.Forms.RadioButton
        Me.RadioButton寒 = New System.Windows.Forms.RadioButton
        Me.Button病名症状選択 = New System.Windows.Forms.Button
        Me.Button食材名リストの印刷 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView八綱弁証禁忌検索結果, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView病名症状検索結果, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox病名症状選択.SuspendLayout()
        Me.GroupBox病名症状.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox寒熱.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DataGridView八綱弁証禁忌検索結果)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(381, 14)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(877, 718)
        Me.Panel1.TabIndex = 12
        '
        'DataGridView八綱弁証禁忌検索結果
        '
        Me.DataGridView八綱弁証禁忌検索結果.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView八綱弁証禁忌検索結果.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView八綱弁証禁忌検索結果.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column不適食材, Me.Column不適性味, Me.Column禁忌弁証名, Me.Columnこの食材の注意点, Me.Column禁忌ID})
        Me.DataGridView八綱弁証禁忌検索結果.GridColor = System.Drawing.Color.Gray
        Me.DataGridView八綱弁証禁忌検索結果.Location = New System.Drawing.Point(7, 386)
        Me.DataGridView八綱弁証禁忌検索結果.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView八綱弁証禁忌検索結果.Name = "DataGridView八綱弁証禁忌検索結果"
        Me.DataGridView八綱弁証禁忌検索結果.ReadOnly = True
        Me.DataGridView八綱弁証禁忌検索結果.RowTemplate.Height = 21
        Me.DataGridView八綱弁証禁忌検索結果.Size = New System.Drawing.Size(865, 329)
        Me.DataGridView八綱弁証禁忌検索結果.TabIndex = 10
        '
        'Column不適食材
        '
        Me.Column不適食材.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column不適食材.HeaderText = "不適食材"
        Me.Column不適食材.Name = "Column不適食材"
        Me.Column不適食材.ReadOnly = True
        Me.Column不適食材.Width = 92
        '
        'Column不適性味
        '
        Me.Column不適性味.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column不適性味.HeaderText = "性味"
        Me.Column不適性味.Name = "Column不適性味"
        Me.Column不適性味.ReadOnly = True
        Me.Column不適性味.Width = 62
        '
        'Column禁忌弁証名
        '
        Me.Column禁忌弁証名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column禁忌弁証名.HeaderText = "禁忌弁証名"
        Me.Column禁忌弁証名.Name = "Column禁忌弁証名"
        Me.Column禁忌弁証名.ReadOnly = True
        Me.Column禁忌弁証名.Width = 107
        '
        'Columnこの食材の注意点
        '
        Me.Columnこの食材の注意点.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Columnこの食材の注意点.HeaderText = "不適理由"
        Me.Columnこの食材の注意点.Name = "Columnこの食材の注意点"
        Me.Columnこの食材の注意点.ReadOnly = True
        Me.Columnこの食材の注意点.Width = 92
        '
        'Column禁忌ID
        '
        Me.Column禁忌ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column禁忌ID.HeaderText = "ID"
        Me.Column禁忌ID.Name = "Column禁忌ID"
        Me.Column禁忌ID.ReadOnly = True
        Me.Column禁忌ID.Width = 46
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DataGridView病名症状検索結果)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Location = New System.Drawing.Point(3, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(869, 365)
        Me.Panel2.TabIndex = 13
        Me.Panel2.Visible = False
        '
        'DataGridView病名症状検索結果
        '
        Me.DataGridView病名症状検索結果.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView病名症状検索結果.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column適応食材, Me.Column適応性味, Me.Column病適応弁証名, Me.Column適応病名, Me.Column適応症状, Me.Column病人注意点, Me.Column病人ID})
        Me.DataGridView病名症状検索結果.Location = New System.Drawing.Point(7, 29)
        Me.DataGridView病名症状検索結果.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView病名症状検索結果.Name = "DataGridView病名症状検索結果"
        Me.DataGridView病名症状検索結果.RowTemplate.Height = 21
        Me.DataGridView病名症状検索結果.Size = New System.Drawing.Size(864, 322)
        Me.DataGridView病名症状検索結果.TabIndex = 0
        '
        'Column適応食材
        '
        Me.Column適応食材.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column適応食材.HeaderText = "　食材"
        Me.Column適応食材.Name = "Column適応食材"
        Me.Column適応食材.Width = 72
        '
        'Column適応性味
        '
        Me.Column適応性味.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column適応性味.HeaderText = "  性味"
        Me.Column適応性味.Name = "Column適応性味"
        Me.Column適応性味.Width = 72
        '
        'Column病適応弁証名
        '
        Me.Column病適応弁証名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column病適応弁証名.HeaderText = " 適応弁証名"
        Me.Column病適応弁証名.Name = "Column病適応弁証名"
        Me.Column病適応弁証名.Width = 112
        '
        'Column適応病名
        '
        Me.Column適応病名.HeaderText = "　適応病名"
        Me.Column適応病名.Name = "Column適応病名"
        '
        'Column適応症状
        '
        Me.Column適応症状.HeaderText = "　適応症状"
        Me.Column適応症状.Name = "Column適応症状"
        '
        'Column病人注意点
        '
        Me.Column病人注意点.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column病人注意点.HeaderText = "  注意点"
        Me.Column病人注意点.Name = "Column病人注意点"
        Me.Column病人注意点.Width = 87
        '
        'Column病人ID
        '
        Me.Column病人ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column病人ID.HeaderText = " ID"
        Me.Column病人ID.Name = "Column病人ID"
        Me.Column病人ID.Width = 51
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(541, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 15)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "ただし、偏食しないこと"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(48, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(482, 19)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "　左記の病気・症状や弁証から見て、体質にやさしい食品　"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(507, 372)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(167, 15)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "短期間・少量なら問題なし"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(48, 369)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(435, 19)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "左記の弁証名から見て、体質のために減らしたい食品"
        '
        'GroupBox病名症状選択
        '
        Me.GroupBox病名症状選択.Controls.Add(Me.GroupBox病名症状)
        Me.GroupBox病名症状選択.Controls.Add(Me.Label1)
        Me.GroupBox病名症状選択.Controls.Add(Me.ListBox診療科)
        Me.GroupBox病名症状選択.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox病名症状選択.Location = New System.Drawing.Point(175, 42)
        Me.GroupBox病名症状選択.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox病名症状選択.Name = "GroupBox病名症状選択"
        Me.GroupBox病名症状選択.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox病名症状選択.Size = New System.Drawing.Size(201, 584)
        Me.GroupBox病名症状選択.TabIndex = 11
        Me.GroupBox病名症状選択.TabStop = False
        Me.GroupBox病名症状選択.Text = "③ 病名症状選択"
        Me.GroupBox病名症状選択.Visible = False
        '
        'GroupBox病名症状
        '
        Me.GroupBox病名症状.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox病名症状.Controls.Add(Me.Label4)
        Me.GroupBox病名症状.Controls.Add(Me.Label3)
        Me.GroupBox病名症状.Controls.Add(Me.Label2)
        Me.GroupBox病名症状.Controls.Add(Me.ButtonClear)
        Me.GroupBox病名症状.Controls.Add(Me.ComboBox症状3)
        Me.GroupBox病名症状.Controls.Add(Me.ComboBox症状2)
        Me.GroupBox病名症状.Controls.Add(Me.ComboBox症状1)
        Me.GroupBox病名症状.Controls.Add(Me.ComboBox病名2)
        Me.GroupBox病名症状.Controls.Add(Me.ComboBox病名1)
        Me.GroupBox病名症状.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox病名症状.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox病名症状.Location = New System.Drawing.Point(5, 282)
        Me.GroupBox病名症状.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox病名症状.Name = "GroupBox病名症状"
        Me.GroupBox病名症状.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox病名症状.Size = New System.Drawing.Size(205, 296)
        Me.GroupBox病名症状.TabIndex = 3
        Me.GroupBox病名症状.TabStop = False
        Me.GroupBox病名症状.Text = "病名または症状をクリック"
        Me.GroupBox病名症状.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(28, 179)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "症状選択"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "病名選択"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 30)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "ここで、一つ以上を " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  選択してください"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonClear
        '
        Me.ButtonClear.Location = New System.Drawing.Point(159, 61)
        Me.ButtonClear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(32, 228)
        Me.ButtonClear.TabIndex = 5
        Me.ButtonClear.Text = "選択された病名症状候補の削除"
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'ComboBox症状3
        '
        Me.ComboBox症状3.FormattingEnabled = True
        Me.ComboBox症状3.Location = New System.Drawing.Point(11, 256)
        Me.ComboBox症状3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox症状3.Name = "ComboBox症状3"
        Me.ComboBox症状3.Size = New System.Drawing.Size(137, 23)
        Me.ComboBox症状3.TabIndex = 4
        '
        'ComboBox症状2
        '
        Me.ComboBox症状2.FormattingEnabled = True
        Me.ComboBox症状2.Location = New System.Drawing.Point(11, 226)
        Me.ComboBox症状2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox症状2.Name = "ComboBox症状2"
        Me.ComboBox症状2.Size = New System.Drawing.Size(139, 23)
        Me.ComboBox症状2.TabIndex = 3
        '
        'ComboBox症状1
        '
        Me.ComboBox症状1.FormattingEnabled = True
        Me.ComboBox症状1.Location = New System.Drawing.Point(11, 196)
        Me.ComboBox症状1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox症状1.Name = "ComboBox症状1"
        Me.ComboBox症状1.Size = New System.Drawing.Size(140, 23)
        Me.ComboBox症状1.TabIndex = 2
        '
        'ComboBox病名2
        '
        Me.ComboBox病名2.FormattingEnabled = True
        Me.ComboBox病名2.Location = New System.Drawing.Point(11, 130)
        Me.ComboBox病名2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox病名2.Name = "ComboBox病名2"
        Me.ComboBox病名2.Size = New System.Drawing.Size(117, 23)
        Me.ComboBox病名2.TabIndex = 1
        '
        'ComboBox病名1
        '
        Me.ComboBox病名1.FormattingEnabled = True
        Me.ComboBox病名1.Location = New System.Drawing.Point(12, 98)
        Me.ComboBox病名1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox病名1.Name = "ComboBox病名1"
        Me.ComboBox病名1.Size = New System.Drawing.Size(116, 23)
        Me.ComboBox病名1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(5, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "診療科をクリック"
        '
        'ListBox診療科
        '
        Me.ListBox診療科.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox診療科.FormattingEnabled = True
        Me.ListBox診療科.ItemHeight = 15
        Me.ListBox診療科.Location = New System.Drawing.Point(34, 51)
        Me.ListBox診療科.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ListBox診療科.Name = "ListBox診療科"
        Me.ListBox診療科.Size = New System.Drawing.Size(136, 214)
        Me.ListBox診療科.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 266)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(165, 348)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "② 八綱弁証"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(35, 28)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 28)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "該当するものに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "チェック"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel3.Controls.Add(Me.CheckBox風)
        Me.Panel3.Controls.Add(Me.CheckBox湿)
        Me.Panel3.Controls.Add(Me.CheckBox痰)
        Me.Panel3.Controls.Add(Me.CheckBox血瘀)
        Me.Panel3.Controls.Add(Me.CheckBox気滞)
        Me.Panel3.Controls.Add(Me.CheckBox血虚)
        Me.Panel3.Controls.Add(Me.CheckBox気虚)
        Me.Panel3.Controls.Add(Me.CheckBox陰虚)
        Me.Panel3.Controls.Add(Me.CheckBox陽虚)
        Me.Panel3.Location = New System.Drawing.Point(2, 59)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(161, 128)
        Me.Panel3.TabIndex = 28
        '
        'CheckBox風
        '
        Me.CheckBox風.AutoSize = True
        Me.CheckBox風.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox風.Location = New System.Drawing.Point(112, 102)
        Me.CheckBox風.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox風.Name = "CheckBox風"
        Me.CheckBox風.Size = New System.Drawing.Size(45, 19)
        Me.CheckBox風.TabIndex = 31
        Me.CheckBox風.Text = "風"
        Me.CheckBox風.UseVisualStyleBackColor = True
        '
        'CheckBox湿
        '
        Me.CheckBox湿.AutoSize = True
        Me.CheckBox湿.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox湿.Location = New System.Drawing.Point(57, 102)
        Me.CheckBox湿.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox湿.Name = "CheckBox湿"
        Me.CheckBox湿.Size = New System.Drawing.Size(45, 19)
        Me.CheckBox湿.TabIndex = 30
        Me.CheckBox湿.Text = "湿"
        Me.CheckBox湿.UseVisualStyleBackColor = True
        '
        'CheckBox痰
        '
        Me.CheckBox痰.AutoSize = True
        Me.CheckBox痰.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox痰.Location = New System.Drawing.Point(4, 102)
        Me.CheckBox痰.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox痰.Name = "CheckBox痰"
        Me.CheckBox痰.Size = New System.Drawing.Size(45, 19)
        Me.CheckBox痰.TabIndex = 29
        Me.CheckBox痰.Text = "痰"
        Me.CheckBox痰.UseVisualStyleBackColor = True
        '
        'CheckBox血瘀
        '
        Me.CheckBox血瘀.AutoSize = True
        Me.CheckBox血瘀.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox血瘀.Location = New System.Drawing.Point(79, 62)
        Me.CheckBox血瘀.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox血瘀.Name = "CheckBox血瘀"
        Me.CheckBox血瘀.Size = New System.Drawing.Size(61, 19)
        Me.CheckBox血瘀.TabIndex = 28
        Me.CheckBox血瘀.Text = "血瘀"
        Me.CheckBox血瘀.UseVisualStyleBackColor = True
        '
        'CheckBox気滞
        '
        Me.CheckBox気滞.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox気滞.Location = New System.Drawing.Point(4, 62)
        Me.CheckBox気滞.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox気滞.Name = "CheckBox気滞"
        Me.CheckBox気滞.Size = New System.Drawing.Size(67, 20)
        Me.CheckBox気滞.TabIndex = 27
        Me.CheckBox気滞.Text = "気滞"
        Me.CheckBox気滞.UseVisualStyleBackColor = True
        '
        'CheckBox血虚
        '
        Me.CheckBox血虚.AutoSize = True
        Me.CheckBox血虚.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox血虚.Location = New System.Drawing.Point(79, 34)
        Me.CheckBox血虚.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox血虚.Name = "CheckBox血虚"
        Me.CheckBox血虚.Size = New System.Drawing.Size(61, 19)
        Me.CheckBox血虚.TabIndex = 26
        Me.CheckBox血虚.Text = "血虚"
        Me.CheckBox血虚.UseVisualStyleBackColor = True
        '
        'CheckBox気虚
        '
        Me.CheckBox気虚.AutoSize = True
        Me.CheckBox気虚.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox気虚.Location = New System.Drawing.Point(4, 34)
        Me.CheckBox気虚.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox気虚.Name = "CheckBox気虚"
        Me.CheckBox気虚.Size = New System.Drawing.Size(61, 19)
        Me.CheckBox気虚.TabIndex = 25
        Me.CheckBox気虚.Text = "気虚"
        Me.CheckBox気虚.UseVisualStyleBackColor = True
        '
        'CheckBox陰虚
        '
        Me.CheckBox陰虚.AutoSize = True
        Me.CheckBox陰虚.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox陰虚.Location = New System.Drawing.Point(79, 5)
        Me.CheckBox陰虚.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox陰虚.Name = "CheckBox陰虚"
        Me.CheckBox陰虚.Size = New System.Drawing.Size(61, 19)
        Me.CheckBox陰虚.TabIndex = 24
        Me.CheckBox陰虚.Text = "陰虚"
        Me.CheckBox陰虚.UseVisualStyleBackColor = True
        '
        'CheckBox陽虚
        '
        Me.CheckBox陽虚.AutoSize = True
        Me.CheckBox陽虚.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox陽虚.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox陽虚.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox陽虚.Name = "CheckBox陽虚"
        Me.CheckBox陽虚.Size = New System.Drawing.Size(61, 19)
        Me.CheckBox陽虚.TabIndex = 23
        Me.CheckBox陽虚.Text = "陽虚"
        Me.CheckBox陽虚.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAndOr2)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAndOr1)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 1.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 205)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(149, 134)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 74)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 14)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "八綱弁証の"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 4)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 14)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "八綱弁証の"
        '
        'RadioButtonAndOr2
        '
        Me.RadioButtonAndOr2.AutoSize = True
        Me.RadioButtonAndOr2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAndOr2.Location = New System.Drawing.Point(1, 85)
        Me.RadioButtonAndOr2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonAndOr2.Name = "RadioButtonAndOr2"
        Me.RadioButtonAndOr2.Size = New System.Drawing.Size(119, 46)
        Me.RadioButtonAndOr2.TabIndex = 28
        Me.RadioButtonAndOr2.Text = "チェック項目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " すべてを含む" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "食品検索"
        Me.RadioButtonAndOr2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButtonAndOr2.UseVisualStyleBackColor = True
        '
        'RadioButtonAndOr1
        '
        Me.RadioButtonAndOr1.Checked = True
        Me.RadioButtonAndOr1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButtonAndOr1.Location = New System.Drawing.Point(1, 15)
        Me.RadioButtonAndOr1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonAndOr1.Name = "RadioButtonAndOr1"
        Me.RadioButtonAndOr1.Size = New System.Drawing.Size(145, 51)
        Me.RadioButtonAndOr1.TabIndex = 27
        Me.RadioButtonAndOr1.TabStop = True
        Me.RadioButtonAndOr1.Text = "チェック項目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "いずれかを含む" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "食品検索"
        Me.RadioButtonAndOr1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButtonAndOr1.UseVisualStyleBackColor = True
        '
        'GroupBox寒熱
        '
        Me.GroupBox寒熱.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox寒熱.Controls.Add(Me.Panel4)
        Me.GroupBox寒熱.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox寒熱.Location = New System.Drawing.Point(7, 15)
        Me.GroupBox寒熱.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox寒熱.Name = "GroupBox寒熱"
        Me.GroupBox寒熱.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox寒熱.Size = New System.Drawing.Size(153, 226)
        Me.GroupBox寒熱.TabIndex = 13
        Me.GroupBox寒熱.TabStop = False
        Me.GroupBox寒熱.Text = "① 寒熱診断"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.RadioButton熱)
        Me.Panel4.Controls.Add(Me.RadioButton温)
        Me.Panel4.Controls.Add(Me.RadioButton平)
        Me.Panel4.Controls.Add(Me.RadioButton涼)
        Me.Panel4.Controls.Add(Me.RadioButton寒)
        Me.Panel4.Location = New System.Drawing.Point(17, 26)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(123, 192)
        Me.Panel4.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 0)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 17)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "いずれか選択"
        '
        'RadioButton熱
        '
        Me.RadioButton熱.AutoSize = True
        Me.RadioButton熱.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton熱.ForeColor = System.Drawing.Color.Red
        Me.RadioButton熱.Location = New System.Drawing.Point(61, 158)
        Me.RadioButton熱.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton熱.Name = "RadioButton熱"
        Me.RadioButton熱.Size = New System.Drawing.Size(47, 21)
        Me.RadioButton熱.TabIndex = 9
        Me.RadioButton熱.Text = "熱"
        Me.RadioButton熱.UseVisualStyleBackColor = True
        '
        'RadioButton温
        '
        Me.RadioButton温.AutoSize = True
        Me.RadioButton温.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton温.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton温.Location = New System.Drawing.Point(48, 126)
        Me.RadioButton温.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton温.Name = "RadioButton温"
        Me.RadioButton温.Size = New System.Drawing.Size(47, 21)
        Me.RadioButton温.TabIndex = 8
        Me.RadioButton温.Text = "温"
        Me.RadioButton温.UseVisualStyleBackColor = True
        '
        'RadioButton平
        '
        Me.RadioButton平.AutoSize = True
        Me.RadioButton平.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton平.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButton平.Location = New System.Drawing.Point(35, 95)
        Me.RadioButton平.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton平.Name = "RadioButton平"
        Me.RadioButton平.Size = New System.Drawing.Size(47, 21)
        Me.RadioButton平.TabIndex = 7
        Me.RadioButton平.Text = "平"
        Me.RadioButton平.UseVisualStyleBackColor = True
        '
        'RadioButton涼
        '
        Me.RadioButton涼.AutoSize = True
        Me.RadioButton涼.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton涼.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton涼.Location = New System.Drawing.Point(21, 64)
        Me.RadioButton涼.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton涼.Name = "RadioButton涼"
        Me.RadioButton涼.Size = New System.Drawing.Size(47, 21)
        Me.RadioButton涼.TabIndex = 6
        Me.RadioButton涼.Text = "涼"
        Me.RadioButton涼.UseVisualStyleBackColor = True
        '
        'RadioButton寒
        '
        Me.RadioButton寒.AutoSize = True
        Me.RadioButton寒.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton寒.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton寒.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton寒.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton寒.Name = "RadioButton寒"
        Me.RadioButton寒.Size = New System.Drawing.Size(47, 21)
        Me.RadioButton寒.TabIndex = 5
        Me.RadioButton寒.Text = "寒"
        Me.RadioButton寒.UseVisualStyleBackColor = True
        '
        'Button病名症状選択
        '
        Me.Button病名症状選択.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button病名症状選択.ForeColor = System.Drawing.Color.Maroon
        Me.Button病名症状選択.Location = New System.Drawing.Point(55, 651)
        Me.Button病名症状選択.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button病名症状選択.Name = "Button病名症状選択"
        Me.Button病名症状選択.Size = New System.Drawing.Size(273, 59)
        Me.Button病名症状選択.TabIndex = 20
        Me.Button病名症状選択.Text = "　八綱弁証に" & "　　　　　" & "　　　　　" & "　　　　　" & "　　　　" & "病名・症状でしぼり込んだ食材選択"
        Me.Button病名症状選択.UseVisualStyleBackColor = True
        Me.Button病名症状選択.Visible = False
        '
        'Button食材名リストの印刷
        '
        Me.Button食材名リストの印刷.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button食材名リストの印刷.Location = New System.Drawing.Point(940, 750)
        Me.Button食材名リストの印刷.Margin = New System.Windows.Forms.Padding(4)
        Me.Button食材名リストの印刷.Name = "Button食材名リストの印刷"
        Me.Button食材名リストの印刷.Size = New System.Drawing.Size(304, 51)
        Me.Button食材名リストの印刷.TabIndex = 21
        Me.Button食材名リストの印刷.Text = "食材名リストの印刷"
        Me.Button食材名リストの印刷.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(453, 769)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(219, 17)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "食材データは各品目をクリック"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(453, 736)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(403, 17)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "寒熱不適の食材も組み合わせを工夫すれば使用できる"
        '
        'Form寒熱八綱弁証と病名症状から検索
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1274, 816)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Button食材名リストの印刷)
        Me.Controls.Add(Me.Button病名症状選択)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox寒熱)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox病名症状選択)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form寒熱八綱弁証と病名症状から検索"
        Me.Text = "Form寒熱八綱弁証と病名症状から検索"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView八綱弁証禁忌検索結果, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridView病名症状検索結果, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox病名症状選択.ResumeLayout(False)
        Me.GroupBox病名症状選択.PerformLayout()
        Me.GroupBox病名症状.ResumeLayout(False)
        Me.GroupBox病名症状.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox寒熱.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView八綱弁証禁忌検索結果 As System.Windows.Forms.DataGridView
    Friend WithEvents Column不適食材 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column不適性味 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column禁忌弁証名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Columnこの食材の注意点 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column禁忌ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView病名症状検索結果 As System.Windows.Forms.DataGridView
    Friend WithEvents Column適応食材 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column適応性味 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column病適応弁証名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column適応病名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column適応症状 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column病人注意点 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column病人ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox病名症状選択 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox病名症状 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents ComboBox症状3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox症状2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox症状1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox病名2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox病名1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox診療科 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox風 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox湿 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox痰 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox血瘀 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox気滞 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox血虚 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox気虚 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox陰虚 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox陽虚 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonAndOr2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAndOr1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox寒熱 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RadioButton熱 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton温 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton平 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton涼 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton寒 As System.Windows.Forms.RadioButton
    Friend WithEvents Button病名症状選択 As System.Windows.Forms.Button
    Friend WithEvents Button食材名リストの印刷 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
