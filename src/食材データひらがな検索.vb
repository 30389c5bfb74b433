' Searches a Jet (Access) database of food items by a substring of their kana search key, lists
' the matches in a grid, and lets the user edit one item's fields in a detail panel. Pressing
' Enter in the search box runs 検索開始, which fills thirteen grid columns per row; clicking a row
' copies those columns, by the same indices, into labels and text boxes. Each field's edit button
' first calls すべての編集を閉じる, which reports through the shared GroupOpen string whether another panel
' or the text-input window is still blocking. Callers open their panel only when GroupOpen reads
' "close". Edits change only on-screen labels, and every query reuses the shared cn, command and
' reader objects, opening and closing the connection within one method.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Partial Public Class 食材データひらがな検索
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the search only when the box has text and the key is Enter. The empty check comes
    ''' first, so Enter on an empty box does nothing, and other keys are ignored whatever the text.
    ''' </summary>
    Private Sub TextBoxひらがな検索_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxひらがな検索.KeyPress

        If TextBoxひらがな検索.Text = "" Then
            Exit Sub
        End If
        ' ChrW(Keys.Return) is the carriage-return character (13), which is what KeyPress reports
        ' for Enter.
        If e.KeyChar <> ChrW(Keys.Return) Then
            Exit Sub
        End If
        検索開始()
    End Sub

    ''' <summary>
    ''' Rebuilds the result grid from scratch. It clears all rows, then for each matching record
    ''' adds one row and fills columns 0 to 12 by index. CellClick reads the same indices back, so
    ''' the column order here and there must change together.
    ''' </summary>
    Private Sub 検索開始()
        DataGridViewひらがな検索結果表示.Rows.Clear()
        ' The database is the 薬膳.mdb file inside the FilePath folder.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand

        Dim I As Integer
        I = 0
        '選択食材の登録データを全部アウトプット
        command.CommandText = "SELECT 分類ID, 分類名, ID, 食品名, 検索, 性味, 経絡, 食品機能, 適応弁証名, 適応症状, 適応病名, 禁忌弁証名, 注意点, 検索 FROM 食材データ INNER JOIN " & _
        "食材のおおまかな分類 ON 食材データ.食材の大まかな分類 = 食材のおおまかな分類.分類ID WHERE 食材データ.検索 LIKE ?"
        ' The single positional parameter is wrapped in % on both sides. Input にん becomes %にん%,
        ' which matches any 検索 value that contains it anywhere. Because it is a parameter, quotes
        ' in the input are not parsed as SQL.
        command.Parameters.AddWithValue("?", "%" & TextBoxひらがな検索.Text & "%")

        reader = command.ExecuteReader
        While reader.Read
            DataGridViewひらがな検索結果表示.RowCount = DataGridViewひらがな検索結果表示.RowCount + 1
            DataGridViewひらがな検索結果表示.Item(0, I).Value = reader.Item("食品名")
            DataGridViewひらがな検索結果表示.Item(1, I).Value = reader.Item("性味")
            DataGridViewひらがな検索結果表示.Item(2, I).Value = reader.Item("経絡")
            DataGridViewひらがな検索結果表示.Item(3, I).Value = reader.Item("食品機能")
            DataGridViewひらがな検索結果表示.Item(4, I).Value = reader.Item("適応弁証名")
            DataGridViewひらがな検索結果表示.Item(5, I).Value = reader.Item("適応病名")
            DataGridViewひらがな検索結果表示.Item(6, I).Value = reader.Item("適応症状")
            DataGridViewひらがな検索結果表示.Item(7, I).Value = reader.Item("禁忌弁証名")
            DataGridViewひらがな検索結果表示.Item(8, I).Value = reader.Item("注意点")
            DataGridViewひらがな検索結果表示.Item(9, I).Value = reader.Item("ID")
            DataGridViewひらがな検索結果表示.Item(10, I).Value = reader.Item("検索")
            DataGridViewひらがな検索結果表示.Item(11, I).Value = reader.Item("分類名")
            DataGridViewひらがな検索結果表示.Item(12, I).Value = reader.Item("分類ID")
            I = I + 1
        End While

        cn.Close()
        command.Dispose()
        cn.Dispose()
        ' Once results are loaded the form is enlarged to 1550×870, up from the 189×205 that Init
        ' sets.
        Me.Height = 870
        Me.Width = 1550
    End Sub

    Private Sub DataGridViewひらがな検索結果表示_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewひらがな検索結果表示.CellContentClick

    End Sub

    ''' <summary>
    ''' Shows the detail panel and copies the current row's thirteen cells into it. After each label
    ''' is filled, its edit button is moved to sit just right of the label's new width. For example,
    ''' Left 100 and Width 60 put the button at 165: a gap of 5, or 4 for the name button.
    ''' </summary>
    Private Sub DataGridViewひらがな検索結果表示_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewひらがな検索結果表示.CellClick
        GroupBox個別食材データ表示.Visible = True

        Dim nRow As Integer = Me.DataGridViewひらがな検索結果表示.CurrentCellAddress.Y

        ' CurrentCellAddress.Y is -1 when there is no current cell, for example after a header
        ' click. An empty (NULL) field reads as blank through BlankIfNull.
        If nRow < 0 Then
            Exit Sub
        End If
        Label変更食材名.Text = DataGridViewひらがな検索結果表示.Item(0, nRow).Value
        Button変更食材名.Left = Label変更食材名.Left + Label変更食材名.Width + 4

        Label性味.Text = DataGridViewひらがな検索結果表示.Item(1, nRow).Value
        Button性味.Left = Label性味.Left + Label性味.Width + 5

        Label経絡.Text = BlankIfNull(DataGridViewひらがな検索結果表示.Item(2, nRow).Value)
        Button経絡.Left = Label経絡.Left + Label経絡.Width + 5

        TextBox食品機能.Text = BlankIfNull(DataGridViewひらがな検索結果表示.Item(3, nRow).Value)

        Label適応弁証名.Text = BlankIfNull(DataGridViewひらがな検索結果表示.Item(4, nRow).Value)
        Button適応弁証名.Left = Label適応弁証名.Left + Label適応弁証名.Width + 5

        Label適応病名.Text = BlankIfNull(DataGridViewひらがな検索結果表示.Item(5, nRow).Value)
        Label適応症状.Text = BlankIfNull(DataGridViewひらがな検索結果表示.Item(6, nRow).Value)

        Label禁忌弁証名.Text = BlankIfNull(DataGridViewひらがな検索結果表示.Item(7, nRow).Value)
        Button禁忌弁証名.Left = Label禁忌弁証名.Left + Label禁忌弁証名.Width + 5

        TextBox注意点.Text = BlankIfNull(DataGridViewひらがな検索結果表示.Item(8, nRow).Value)

        LabelDataBaseID.Text = DataGridViewひらがな検索結果表示.Item(9, nRow).Value
        Label検索平仮名.Text = DataGridViewひらがな検索結果表示.Item(10, nRow).Value
        Button平仮名変更.Left = Label検索平仮名.Left + Label検索平仮名.Width + 5

        Labelおおまか分類表示.Text = DataGridViewひらがな検索結果表示.Item(11, nRow).Value
        Button大まか分類変更.Left = Labelおおまか分類表示.Left + Labelおおまか分類表示.Width + 5
        ' The 分類ID is held in a label next to the name, so a later classification pick can replace
        ' both together.
        Label食材のおおまかな分類の数字.Text = DataGridViewひらがな検索結果表示.Item(12, nRow).Value

    End Sub

    Private Sub 食材データひらがな検索_Closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closing
    End Sub

    Sub Init()
        Me.Width = 189
        Me.Height = 205
        DataGridViewひらがな検索結果表示.Columns(0).Frozen = True

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand

        command.CommandText = "SELECT ID, 診療科目名 FROM 診療科目データ"

        reader = command.ExecuteReader
        I = 0
        While reader.Read
            ListBox診療科1.Items.Add(reader.Item("診療科目名"))
            ListBox診療科2.Items.Add(reader.Item("診療科目名"))
            診療科No(I) = reader.Item("ID")
            I = I + 1
        End While

        cn.Close()
        command.Dispose()
        cn.Dispose()
    End Sub

    ''' <summary>
    ''' Opens a new text-input window prefilled with the current name. すべての編集を閉じる compares the
    ''' description text set here to tell which input window is open, so the two strings must stay
    ''' identical.
    ''' </summary>
    Private Sub Button変更食材名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button変更食材名.Click
        clone文字入力 = New Form文字入力
        clone文字入力.Show()
        clone文字入力.Text = "食材名入力"
        clone文字入力.TextBox文字入力.Text = Label変更食材名.Text
        clone文字入力.Label文字入力説明.Text = "表示や印刷に使用する食材名を入力してください"
        文字入力FormOpen = "yes"

    End Sub

    ''' <summary>
    ''' Hides the classification panel and leaves the current classification unchanged.
    ''' </summary>
    Private Sub LabelCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel.Click
        GroupBox分類変更中.Visible = False
    End Sub

    Private Sub Button大まか分類変更_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button大まか分類変更.Click

        すべての編集を閉じる()
        ' すべての編集を閉じる never sets GroupOpen back to "close". It only overwrites it with a message
        ' when a blocking panel or input window is open. Resetting it here before leaving lets the
        ' next click start from "close" again. Without the reset, every later click would be refused.
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        ' The list and its ID array are rebuilt on each open, so ListBox食材のおおまかな分類No(I) is the
        ' 分類ID of list item I.
        GroupBox分類変更中.Width = 350
        GroupBox分類変更中.Height = 350
        ' Clearing first prevents duplicate entries across opens. The SelectedIndexChanged handler
        ' skips the -1 index that a cleared list can report.
        ListBox食材のおおまかな分類.Items.Clear()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand

        command.CommandText = "SELECT 分類ID, 分類名 FROM 食材のおおまかな分類"

        reader = command.ExecuteReader
        I = 0
        While reader.Read
            ListBox食材のおおまかな分類.Items.Add(reader.Item("分類名"))
            ListBox食材のおおまかな分類No(I) = reader.Item("分類ID")
            I = I + 1
        End While

        cn.Close()
        command.Dispose()
        cn.Dispose()

        GroupBox分類変更中.Visible = True
    End Sub

    ''' <summary>
    ''' Opens the 性味 editor. The text box is prefilled from the label unless the label shows the
    ''' placeholder 未入力; in that case the box keeps whatever text it last held.
    ''' </summary>
    Private Sub Button性味_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button性味.Click
        すべての編集を閉じる()
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        If Label性味.Text <> "未入力" Then
            TextBox性味.Text = Label性味.Text
        End If

        ' Both candidate lists are cleared and refilled on every open, so repeated opens do not
        ' stack duplicate entries.
        ComboBox寒熱候補.Items.Clear()
        ComboBox性味候補.Items.Clear()
        ComboBox寒熱候補.Items.Add("寒")
        ComboBox寒熱候補.Items.Add("微寒")
        ComboBox寒熱候補.Items.Add("涼")
        ComboBox寒熱候補.Items.Add("平")
        ComboBox寒熱候補.Items.Add("微温")
        ComboBox寒熱候補.Items.Add("温")
        ComboBox寒熱候補.Items.Add("微熱")
        ComboBox寒熱候補.Items.Add("熱")
        ComboBox寒熱候補.Items.Add("大熱")
        ComboBox性味候補.Items.Add("微酸")
        ComboBox性味候補.Items.Add("酸")
        ComboBox性味候補.Items.Add("微苦")
        ComboBox性味候補.Items.Add("苦")
        ComboBox性味候補.Items.Add("甘")
        ComboBox性味候補.Items.Add("微辛")
        ComboBox性味候補.Items.Add("辛")
        ComboBox性味候補.Items.Add("大辛")
        ComboBox性味候補.Items.Add("鹹")
        ComboBox性味候補.Items.Add("淡")
        ComboBox性味候補.Items.Add("無毒")
        ComboBox性味候補.Items.Add("微渋")
        ComboBox性味候補.Items.Add("渋")
        GroupBox性味編集.Visible = True
        GroupBox性味編集.Width = 426
    End Sub

    ''' <summary>
    ''' Same open pattern as the 性味 editor, with a single candidate list of meridian names.
    ''' </summary>
    Private Sub Button経絡_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button経絡.Click
        すべての編集を閉じる()
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        GroupBox経絡編集.Visible = True
        If Label経絡.Text <> "未入力" Then
            TextBox変更経絡.Text = Label経絡.Text
        End If

        ComboBox経絡候補.Items.Clear()
        ComboBox経絡候補.Items.Add("肝")
        ComboBox経絡候補.Items.Add("心")
        ComboBox経絡候補.Items.Add("脾")
        ComboBox経絡候補.Items.Add("肺")
        ComboBox経絡候補.Items.Add("腎")
        ComboBox経絡候補.Items.Add("胆")
        ComboBox経絡候補.Items.Add("小腸")
        ComboBox経絡候補.Items.Add("胃")
        ComboBox経絡候補.Items.Add("大腸")
        ComboBox経絡候補.Items.Add("膀胱")
        ComboBox経絡候補.Items.Add("陽明経")
        ComboBox経絡候補.Items.Add("太陰")
        ComboBox経絡候補.Items.Add("心包")
        ComboBox経絡候補.Items.Add("十二経")
        ComboBox経絡候補.Items.Add("三焦")
        ComboBox経絡候補.Items.Add("奇経")
        ComboBox経絡候補.Items.Add("腸")
        GroupBox経絡編集.Width = 370
    End Sub

    ''' <summary>
    ''' Same open pattern. The nine candidates are also offered by the 禁忌弁証名 editor.
    ''' </summary>
    Private Sub Button適応弁証名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応弁証名.Click
        すべての編集を閉じる()
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        If Label適応弁証名.Text <> "未入力" Then
            TextBox適応弁証名.Text = Label適応弁証名.Text
        End If

        GroupBox適応弁証名編集.Visible = True
        GroupBox適応弁証名編集.Width = 1500
        ComboBox適応弁証名候補.Items.Clear()
        ComboBox適応弁証名候補.Items.Add("気虚")
        ComboBox適応弁証名候補.Items.Add("血虚")
        ComboBox適応弁証名候補.Items.Add("陽虚")
        ComboBox適応弁証名候補.Items.Add("陰虚")
        ComboBox適応弁証名候補.Items.Add("気滞")
        ComboBox適応弁証名候補.Items.Add("血瘀")
        ComboBox適応弁証名候補.Items.Add("痰")
        ComboBox適応弁証名候補.Items.Add("湿")
        ComboBox適応弁証名候補.Items.Add("風")
    End Sub

    ''' <summary>
    ''' Same open pattern and same nine candidates as 適応弁証名.
    ''' </summary>
    Private Sub Button禁忌弁証名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button禁忌弁証名.Click
        すべての編集を閉じる()
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        If Label禁忌弁証名.Text <> "未入力" Then
            TextBox禁忌弁証名.Text = Label禁忌弁証名.Text
        End If

        GroupBox禁忌弁証名.Visible = True
        GroupBox禁忌弁証名.Width = 361
        ComboBox禁忌弁証名候補.Items.Clear()
        ComboBox禁忌弁証名候補.Items.Add("気虚")
        ComboBox禁忌弁証名候補.Items.Add("血虚")
        ComboBox禁忌弁証名候補.Items.Add("陽虚")
        ComboBox禁忌弁証名候補.Items.Add("陰虚")
        ComboBox禁忌弁証名候補.Items.Add("気滞")
        ComboBox禁忌弁証名候補.Items.Add("血瘀")
        ComboBox禁忌弁証名候補.Items.Add("痰")
        ComboBox禁忌弁証名候補.Items.Add("湿")
        ComboBox禁忌弁証名候補.Items.Add("風")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Unlike the panels above, this editor does not block others: すべての編集を閉じる commits its text to
    ''' Label適応病名 and closes it. Opening moves the panel to X=0, hides the label it covers and
    ''' copies the label's text in. Clicking again while it is open commits first, then reopens it
    ''' with the committed text.
    ''' </summary>
    Private Sub Button適応病名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応病名.Click

        すべての編集を閉じる()
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        GroupBox適応病名.Visible = True
        Dim pointA As Point = GroupBox適応病名.Location
        pointA.X = 0
        GroupBox適応病名.Location = pointA
        GroupBox適応病名.Width = 740
        GroupBox適応病名.Height = 239
        Label適応病名.Visible = False
        TextBox病名.Text = Label適応病名.Text
    End Sub
    ''' <summary>
    ''' Works the same way as the 適応病名 editor, for Label適応症状.
    ''' </summary>
    Private Sub Button適応症状編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応症状編集.Click

        すべての編集を閉じる()
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        GroupBox適応症状編集.Visible = True
        GroupBox適応症状編集.Width = 743
        GroupBox適応症状編集.Height = 259
        Dim pointA As Point = GroupBox適応症状編集.Location
        pointA.X = 0
        GroupBox適応症状編集.Location = pointA
        Label適応症状.Visible = False
        TextBox症状.Text = Label適応症状.Text
    End Sub

    ''' <summary>
    ''' Checks in a fixed order for anything the user must close first: the text-input window, then
    ''' the classification, 性味, 経絡, 適応弁証名 and 禁忌弁証名 panels. The first one found sets GroupOpen to
    ''' its message, shows it and returns, so a call shows at most one message. Only when none is
    ''' open does it go on to commit and close the 適応病名 and 適応症状 editors.
    ''' </summary>
    Private Sub すべての編集を閉じる()
        If 文字入力FormOpen = "yes" Then
            ' The open input window is identified by its description text. If 文字入力FormOpen is
            ' "yes" but the text matches neither string, nothing is reported and the panel checks
            ' continue.
            If clone文字入力.Label文字入力説明.Text = "表示や印刷に使用する食材名を入力してください" Then
                GroupOpen = "食材名入力画面を閉じてください"
                MsgBox(GroupOpen)
                Exit Sub
            ElseIf clone文字入力.Label文字入力説明.Text = "検索の役に立ちそうな平仮名を入力してください" Then
                GroupOpen = "検索平仮名入力画面を閉じてください"
                MsgBox(GroupOpen)
                Exit Sub
            End If
        End If

        If GroupBox分類変更中.Visible = True Then
            GroupOpen = "分類選択画面が開いたままです。"
            MsgBox(GroupOpen)
            Exit Sub
        End If
        If GroupBox性味編集.Visible = True Then
            GroupOpen = "性味編集画面が開いたままです。"
            MsgBox(GroupOpen)
            Exit Sub
        End If
        If GroupBox経絡編集.Visible = True Then
            GroupOpen = "経絡編集画面が開いたままです。"
            MsgBox(GroupOpen)
            Exit Sub
        End If
        If GroupBox適応弁証名編集.Visible = True Then
            GroupOpen = "適応弁証名編集画面が開いたままです。"
            MsgBox(GroupOpen)
            Exit Sub
        End If
        If GroupBox禁忌弁証名.Visible = True Then
            GroupOpen = "禁忌弁証名編集画面が開いたままです。"
            MsgBox(GroupOpen)
            Exit Sub
        End If

        ' These two editors are saved rather than refused. The text box contents go to the label,
        ' and the label is shown again in place of the panel.
        If GroupBox適応病名.Visible = True Then
            Label適応病名.Text = TextBox病名.Text
            GroupBox適応病名.Visible = False
            Label適応病名.Visible = True
        End If
        If GroupBox適応症状編集.Visible = True Then
            Label適応症状.Text = TextBox症状.Text
            GroupBox適応症状編集.Visible = False
            Label適応症状.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Cancel only hides the panel. Label性味 keeps its old value, and the text box keeps the edited
    ''' text, which the next open replaces unless the label is 未入力.
    ''' </summary>
    Private Sub LabelCancel性味編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel性味編集.Click
        GroupBox性味編集.Visible = False
    End Sub

    ''' <summary>
    ''' Commits the edited text to the label and moves the button to follow the label's new width.
    ''' </summary>
    Private Sub Button性味編集決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button性味編集決定.Click
        GroupBox性味編集.Visible = False
        Label性味.Text = TextBox性味.Text
        Button性味.Left = Label性味.Left + Label性味.Width + 5
    End Sub

    ''' <summary>
    ''' Each pick appends to the text box with a ･ separator. A box that is empty, or only spaces
    ''' before RTrim, is replaced instead. For example, 甘 followed by a pick of 辛 gives 甘･辛, while
    ''' picking 辛 into an empty box gives just 辛.
    ''' </summary>
    Private Sub ComboBox性味候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox性味候補.SelectedIndexChanged
        If RTrim(TextBox性味.Text) = "" Then
            TextBox性味.Text = ComboBox性味候補.Text
        Else
            TextBox性味.Text = TextBox性味.Text & "･" & ComboBox性味候補.Text
        End If
    End Sub

    ''' <summary>
    ''' Writes to the same text box as the 性味 list, so picks from both lists mix in click order. For
    ''' example, 温 then 甘 gives 温･甘.
    ''' </summary>
    Private Sub ComboBox寒熱候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox寒熱候補.SelectedIndexChanged
        If RTrim(TextBox性味.Text) = "" Then
            TextBox性味.Text = ComboBox寒熱候補.Text
        Else
            TextBox性味.Text = TextBox性味.Text & "･" & ComboBox寒熱候補.Text
        End If
    End Sub

    ''' <summary>
    ''' A pick applies at once: the ID comes from the parallel array at the list index, the name
    ''' comes from the list text, and the panel closes.
    ''' </summary>
    Private Sub ListBox食材のおおまかな分類_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox食材のおおまかな分類.SelectedIndexChanged
        If ListBox食材のおおまかな分類.SelectedIndex < 0 Then Exit Sub

        Label食材のおおまかな分類の数字.Text = ListBox食材のおおまかな分類No(ListBox食材のおおまかな分類.SelectedIndex)
        Labelおおまか分類表示.Text = ListBox食材のおおまかな分類.Text
        GroupBox分類変更中.Visible = False
        Button大まか分類変更.Left = Labelおおまか分類表示.Left + Labelおおまか分類表示.Width + 5
    End Sub

    ''' <summary>
    ''' Opens the input window for the search kana. The description set here must match the string
    ''' that すべての編集を閉じる checks.
    ''' </summary>
    Private Sub Button平仮名変更_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button平仮名変更.Click
        clone文字入力 = New Form文字入力
        clone文字入力.Show()
        clone文字入力.Text = "食材検索文字入力"
        clone文字入力.TextBox文字入力.Text = Label検索平仮名.Text
        clone文字入力.Label文字入力説明.Text = "検索の役に立ちそうな平仮名を入力してください"
        文字入力FormOpen = "yes"
    End Sub

    ''' <summary>
    ''' Uses the same append rule as the 性味 candidates, with a ･ separator unless the box is blank.
    ''' </summary>
    Private Sub ComboBox経絡候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox経絡候補.SelectedIndexChanged
        If RTrim(TextBox変更経絡.Text) = "" Then
            TextBox変更経絡.Text = ComboBox経絡候補.Text
        Else
            TextBox変更経絡.Text = TextBox変更経絡.Text & "･" & ComboBox経絡候補.Text
        End If
    End Sub

    Private Sub LabelCancel経絡編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel経絡編集.Click
        GroupBox経絡編集.Visible = False
    End Sub

    ''' <summary>
    ''' Commits the 経絡 text to the label and moves its button to follow the label's new width.
    ''' </summary>
    Private Sub Button変更経絡_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button変更経絡.Click
        GroupBox経絡編集.Visible = False
        Label経絡.Text = TextBox変更経絡.Text
        Button経絡.Left = Label経絡.Left + Label経絡.Width + 5
    End Sub

    ''' <summary>
    ''' Uses the same append rule for 適応弁証名.
    ''' </summary>
    Private Sub ComboBox適応弁証名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox適応弁証名候補.SelectedIndexChanged
        If RTrim(TextBox適応弁証名.Text) = "" Then
            TextBox適応弁証名.Text = ComboBox適応弁証名候補.Text
        Else
            TextBox適応弁証名.Text = TextBox適応弁証名.Text & "･" & ComboBox適応弁証名候補.Text
        End If
    End Sub
End Class
