' Registers a new food by walking the user through pop-up inputs and inline editors that fill the
' labels for name, search hiragana, rough category, nature and taste, meridians, applicable and
' contraindicated patterns, diseases and symptoms. init opens the name input and loads the
' departments from the Access database. Timer1 then polls the labels to open the search-hiragana
' input, then the category chooser, and finally shows clone食材の新規登録. Each editor button first calls
' すべての編集を閉じる, which reports a blocking open editor through the shared GroupOpen field. Confirm
' buttons copy the text box into the label, and the combo or list pickers append entries joined by
' "･". Database access reuses the shared cn, command and reader fields and the counter I.
Partial Public Class 食材の新規登録
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Hides clone食材の新規登録, opens the food-name input window, then fills both department lists from
    ''' 診療科目データ so ListBox病名候補と症状候補の読み込み has departments to select from.
    ''' </summary>
    Public Sub init()

        clone食材の新規登録.Hide()
        食材の新規登録の食品名記入欄表示ボタン()


        '診療科名目のコンボボックスを書く

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        ' The connection string is rebuilt before every Open in this form, pointing at 薬膳.mdb
        ' under FilePath; each database routine here reuses the same cn, command and reader
        ' fields.
        cn.Open()
        command = cn.CreateCommand()

        command.CommandText = "SELECT ID, 診療科目名 FROM 診療科目データ"
        reader = command.ExecuteReader
        I = 0

        Do While reader.Read
            ListBox診療科1.Items.Add(reader("診療科目名"))
            ListBox診療科2.Items.Add(reader("診療科目名"))

            診療科No(I) = reader("ID")
            I = I + 1

        Loop

        cn.Close()
        command.Dispose()
        cn.Dispose()

    End Sub


    ''' <summary>
    ''' Opens the inline food-name editor, prefilled with the current name.
    ''' </summary>
    Private Sub Button変更食材名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button変更食材名.Click

        すべての編集を閉じる()

        '十手を打つ

        If GroupOpen <> "close" Then
            ' GroupOpen is left at "close" by すべての編集を閉じる when nothing blocks, or replaced by the
            ' message it just showed. Resetting it here lets the next click try again once the
            ' user has closed that editor.
            GroupOpen = "close"
            Exit Sub
        End If

        Dim P As Point
        P = GroupBox食材名の変更.Location
        ' Only X is moved; Y keeps its designer position.
        P.X = 6
        GroupBox食材名の変更.Location = P

        GroupBox食材名の変更.Visible = True
        GroupBox食材名の変更.Width = 740

        TextBox食材名の変更.Text = Label変更食材名.Text

    End Sub

    Private Sub 食材の新規登録_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Drops this form's reference to the input window when the form closes.
        clone文字入力_for_New_Data = Nothing
    End Sub


    Private Sub 食材の新規登録_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
    End Sub


    Private Sub 食材の新規登録_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub


    ''' <summary>
    ''' Each call creates a fresh input window and replaces the shared reference; the title, cleared
    ''' text box and prompt are set after Show.
    ''' </summary>
    Private Sub 食材の新規登録の食品名記入欄表示ボタン()


        clone文字入力_for_New_Data = New Form文字入力_for_New_Data
        clone文字入力_for_New_Data.Show()
        clone文字入力_for_New_Data.Text = "食材名入力"
        clone文字入力_for_New_Data.TextBox文字入力.Text = ""
        clone文字入力_for_New_Data.Label文字入力説明.Text = "表示や印刷に使用する食材名を入力してください"
    End Sub


    ''' <summary>
    ''' Same pattern as the name input, but prompting for search hiragana; Timer1 opens it once no
    ''' input window is visible.
    ''' </summary>
    Private Sub 食材の新規登録の検索文字記入欄表示ボタン()
        clone文字入力_for_New_Data = New Form文字入力_for_New_Data
        clone文字入力_for_New_Data.Show()
        clone文字入力_for_New_Data.Text = "食材検索文字入力"
        clone文字入力_for_New_Data.TextBox文字入力.Text = ""
        clone文字入力_for_New_Data.Label文字入力説明.Text = "検索の役に立ちそうな平仮名を入力してください"
    End Sub


    ''' <summary>
    ''' Drives the step order by polling labels: search hiragana first, then rough category, then
    ''' clone食材の新規登録 is shown. Each branch depends on a label still holding its placeholder, "検索平仮名"
    ''' or "....".
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Requires the input window to be hidden so a new one is not stacked on one that is still
        ' open.
        If Label検索平仮名.Text = "検索平仮名" And clone文字入力_for_New_Data.Visible = False Then
            食材の新規登録の検索文字記入欄表示ボタン()
            Exit Sub
        End If

        If Label検索平仮名.Text <> "検索平仮名" And Labelおおまか分類表示.Text = "...." Then
            ' If the chooser cannot be queried, a new instance is created here without showing it;
            ' the next tick then sees it hidden, reloads and shows it.
            Try
                If clone新規入力食品のおおまか分類表示選択.Visible = False Then
                    食材のおおまかな分類()
                    clone新規入力食品のおおまか分類表示選択.Show()
                End If

            Catch ex As Exception
                '例外が発生したときの処理

                clone新規入力食品のおおまか分類表示選択 = New Form新規入力食品のおおまか分類表示選択
            End Try
        End If


        '食材のおおまか分類
        If Label検索平仮名.Text <> "検索平仮名" And Labelおおまか分類表示.Text <> "...." Then
            ' With both placeholders replaced the food has a search key and a category, so the
            ' registration form is shown; this repeats on every tick while it holds.
            clone食材の新規登録.Show()
        End If

    End Sub

    ''' <summary>
    ''' Creates a new chooser form and loads category names with their IDs; ListBox食材のおおまかな分類No(k)
    ''' holds the 分類ID for list position k, which the list's SelectedIndexChanged handler reads
    ''' back.
    ''' </summary>
    Private Sub 食材のおおまかな分類()
        clone新規入力食品のおおまか分類表示選択 = New Form新規入力食品のおおまか分類表示選択

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand()

        command.CommandText = "SELECT 分類ID, 分類名 FROM 食材のおおまかな分類"
        reader = command.ExecuteReader
        I = 0

        Do While reader.Read

            ListBox食材のおおまかな分類.Items.Add(reader("分類名"))
            ListBox食材のおおまかな分類No(I) = reader("分類ID")
            I = I + 1
        Loop
        cn.Close()
        command.Dispose()
        cn.Dispose()
    End Sub


    ''' <summary>
    ''' Confirms the nature and taste edit: the text box goes into the label, the editor hides and
    ''' the button turns gray with the text 変更.
    ''' </summary>
    Private Sub Button性味編集決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button性味編集決定.Click
        Button性味.ForeColor = Color.Gray
        Button性味.Text = "変更"
        GroupBox性味編集.Visible = False
        Label性味.Text = TextBox性味.Text

        ' Keeps the button 5 px right of the label's current right edge; for example, Left 120 and
        ' Width 80 put the button at 205.
        Button性味.Left = Label性味.Left + Label性味.Width + 5
    End Sub


    ''' <summary>
    ''' Same confirm pattern for the meridian text.
    ''' </summary>
    Private Sub Button変更経絡決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button変更経絡決定.Click
        Button経絡.ForeColor = Color.Gray
        Button経絡.Text = "変更"
        GroupBox経絡編集.Visible = False
        Label経絡.Text = TextBox変更経絡.Text
        Button経絡.Left = Label経絡.Left + Label経絡.Width + 5
    End Sub


    ''' <summary>
    ''' Same confirm pattern for the applicable-pattern text.
    ''' </summary>
    Private Sub Button適応弁証名決定_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応弁証名決定.Click
        Button適応弁証名.ForeColor = Color.Gray
        Button適応弁証名.Text = "変更"
        GroupBox適応弁証名編集.Visible = False
        Label適応弁証名.Text = TextBox適応弁証名.Text

        Button適応弁証名.Left = Label適応弁証名.Left + Label適応弁証名.Width + 5
    End Sub


    ''' <summary>
    ''' Same confirm pattern for the contraindicated-pattern text.
    ''' </summary>
    Private Sub Button禁忌弁証名決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button禁忌弁証名決定.Click
        Button禁忌弁証名.ForeColor = Color.Gray
        Button禁忌弁証名.Text = "変更"
        GroupBox禁忌弁証名.Visible = False
        Label禁忌弁証名.Text = TextBox禁忌弁証名.Text

        Button禁忌弁証名.Left = Label禁忌弁証名.Left + Label禁忌弁証名.Width + 5
    End Sub


    ''' <summary>
    ''' Confirms the disease editor; unlike the other confirms it re-shows the label, which
    ''' Button適応病名_Click hid, and leaves the button position unchanged.
    ''' </summary>
    Private Sub Button適応病名編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応病名編集.Click
        Button適応病名.ForeColor = Color.Gray
        Button適応病名.Text = "変更"
        GroupBox適応病名.Visible = False
        Label適応病名.Visible = True
        Label適応病名.Text = TextBox病名.Text
    End Sub


    ''' <summary>
    ''' Opens the nature and taste editor. The label text is copied in unless it is the 未入力
    ''' placeholder. Both candidate lists are cleared before refilling, so repeated opens do not
    ''' duplicate entries.
    ''' </summary>
    Private Sub Button性味_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button性味.Click
        すべての編集を閉じる()

        '十手を打つ
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        If Label性味.Text <> "未入力" Then TextBox性味.Text = Label性味.Text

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
        GroupBox性味編集.Width = 453

    End Sub


    ''' <summary>
    ''' Checks the editors in a fixed order and stops at the first open one, showing its message and
    ''' leaving that message in GroupOpen for the caller's guard, so only one blocking editor is
    ''' ever reported. The disease and symptom editors never block; their text is committed to the
    ''' label and they are closed.
    ''' </summary>
    Private Sub すべての編集を閉じる()

        If GroupBox食材名の変更.Visible = True Then
            GroupOpen = "食材名変更の画面が開いたままです。"
            MsgBox(GroupOpen)
            Exit Sub
        End If

        If GroupBox検索平仮名の変更.Visible = True Then
            GroupOpen = "検索平仮名変更の画面が開いたままです。"
            MsgBox(GroupOpen)
            Exit Sub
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


        ' Committed rather than rejected, so opening another editor saves the disease text
        ' automatically.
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
    ''' Opens the applicable-pattern editor with a fixed candidate list, reusing the label text
    ''' unless it is 未入力.
    ''' </summary>
    Private Sub Button適応弁証名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応弁証名.Click


        すべての編集を閉じる()

        '十手を打つ

        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        If Label適応弁証名.Text <> "未入力" Then TextBox適応弁証名.Text = Label適応弁証名.Text

        GroupBox適応弁証名編集.Visible = True
        GroupBox適応弁証名編集.Width = 359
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
    ''' Each pick appends to the text box, joined by "･" after the first; for example, "温" then "甘"
    ''' gives "温･甘". Picking the same entry again changes no index, so it raises no event and is not
    ''' appended twice in a row.
    ''' </summary>
    Private Sub ComboBox性味候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox性味候補.SelectedIndexChanged


        If TextBox性味.Text = "" Then
            TextBox性味.Text = ComboBox性味候補.Text
        Else
            TextBox性味.Text = TextBox性味.Text & "･" & ComboBox性味候補.Text
        End If

    End Sub

    ''' <summary>
    ''' Writes into the same TextBox性味 as the taste list, so temperature and taste picks mix in the
    ''' order they are chosen.
    ''' </summary>
    Private Sub ComboBox寒熱候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox寒熱候補.SelectedIndexChanged

        If TextBox性味.Text = "" Then
            TextBox性味.Text = ComboBox寒熱候補.Text
        Else
            TextBox性味.Text = TextBox性味.Text & "･" & ComboBox寒熱候補.Text
        End If

    End Sub

    ''' <summary>
    ''' Here the editor is made visible before the text box is prefilled and the list is rebuilt.
    ''' </summary>
    Private Sub Button経絡_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button経絡.Click

        すべての編集を閉じる()
        '十手を打つ
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If


        GroupBox経絡編集.Visible = True

        If Label経絡.Text <> "未入力" Then TextBox変更経絡.Text = Label経絡.Text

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
        GroupBox経絡編集.Width = 354

    End Sub


    ''' <summary>
    ''' Cancels without copying the text box, so the label keeps its previous value.
    ''' </summary>
    Private Sub LabelCancel性味編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel性味編集.Click
        GroupBox性味編集.Visible = False

    End Sub


    Private Sub ComboBox経絡候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox経絡候補.SelectedIndexChanged


        If TextBox変更経絡.Text = "" Then
            TextBox変更経絡.Text = ComboBox経絡候補.Text
        Else
            TextBox変更経絡.Text = TextBox変更経絡.Text & "･" & ComboBox経絡候補.Text
        End If
    End Sub


    Private Sub LabelCancel経絡編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel経絡編集.Click
        GroupBox経絡編集.Visible = False
    End Sub

    ''' <summary>
    ''' Reloads the category list and its parallel ID array on each open, clearing the list first so
    ''' list positions and IDs stay aligned.
    ''' </summary>
    Private Sub Button大まか分類変更_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button大まか分類変更.Click

        すべての編集を閉じる()
        '十手を打つ

        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If


        GroupBox分類変更中.Width = 300
        GroupBox分類変更中.Height = 330

        ListBox食材のおおまかな分類.Items.Clear()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand()

        command.CommandText = "SELECT 分類ID, 分類名 FROM 食材のおおまかな分類"
        reader = command.ExecuteReader
        I = 0

        Do While reader.Read

            ListBox食材のおおまかな分類.Items.Add(reader("分類名"))
            ListBox食材のおおまかな分類No(I) = reader("分類ID")
            I = I + 1
        Loop
        cn.Close()
        command.Dispose()
        cn.Dispose()
        GroupBox分類変更中.Visible = True
    End Sub

    Private Sub LabelCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel.Click
        GroupBox分類変更中.Visible = False

    End Sub

    ''' <summary>
    ''' A pick copies the matching 分類ID into Label食材のおおまかな分類の数字 and the name into Labelおおまか分類表示;
    ''' replacing the "...." placeholder is what lets Timer1 move on.
    ''' </summary>
    Private Sub ListBox食材のおおまかな分類_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox食材のおおまかな分類.SelectedIndexChanged
        ' Index -1 occurs when the list is cleared or deselected, and there is no ID to read for
        ' it.
        If ListBox食材のおおまかな分類.SelectedIndex < 0 Then Exit Sub

        Label食材のおおまかな分類の数字.Text = ListBox食材のおおまかな分類No(ListBox食材のおおまかな分類.SelectedIndex)
        Labelおおまか分類表示.Text = ListBox食材のおおまかな分類.Text
        GroupBox分類変更中.Visible = False

        Button大まか分類変更.Left = Labelおおまか分類表示.Left + Labelおおまか分類表示.Width + 5
    End Sub


    Private Sub Labelおおまか分類表示_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labelおおまか分類表示.Click

    End Sub

    Private Sub LabelCancel適応弁証名編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel適応弁証名編集.Click
        GroupBox適応弁証名編集.Visible = False
    End Sub

    Private Sub ComboBox適応弁証名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox適応弁証名候補.SelectedIndexChanged


        If TextBox適応弁証名.Text = "" Then
            TextBox適応弁証名.Text = ComboBox適応弁証名候補.Text
        Else
            TextBox適応弁証名.Text = TextBox適応弁証名.Text & "･" & ComboBox適応弁証名候補.Text
        End If
    End Sub

    ''' <summary>
    ''' Same flow and same nine candidates as the applicable-pattern editor, feeding the
    ''' contraindicated-pattern text.
    ''' </summary>
    Private Sub Button禁忌弁証名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button禁忌弁証名.Click

        すべての編集を閉じる()

        '十手を打つ
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If

        If Label禁忌弁証名.Text <> "未入力" Then TextBox禁忌弁証名.Text = Label禁忌弁証名.Text

        GroupBox禁忌弁証名.Visible = True
        GroupBox禁忌弁証名.Width = 359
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


    End Sub

    Private Sub ComboBox禁忌弁証名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox禁忌弁証名候補.SelectedIndexChanged


        If TextBox禁忌弁証名.Text = "" Then
            TextBox禁忌弁証名.Text = ComboBox禁忌弁証名候補.Text
        Else
            TextBox禁忌弁証名.Text = TextBox禁忌弁証名.Text & "･" & ComboBox禁忌弁証名候補.Text
        End If
    End Sub


    Private Sub LabelCancel禁忌弁証名編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel禁忌弁証名編集.Click
        GroupBox禁忌弁証名.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the disease editor across the form at X=0 and hides the label while editing; the label
    ''' text is copied in as is, placeholder included.
    ''' </summary>
    Private Sub Button適応病名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応病名.Click

        すべての編集を閉じる()
        '十手を打つ

        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If


        Dim P As Point
        P = GroupBox適応病名.Location
        P.X = 0
        GroupBox適応病名.Location = P
        GroupBox適応病名.Visible = True
        GroupBox適応病名.Width = 775
        GroupBox適応病名.Height = 279
        Label適応病名.Visible = False
        TextBox病名.Text = Label適応病名.Text

    End Sub

    Private Sub ListBox診療科1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox診療科1.SelectedIndexChanged
        ListBox病名候補と症状候補の読み込み()
    End Sub

    ''' <summary>
    ''' Reloads both candidate lists. Department IDs are computed as list position + 1 (診療科No is not
    ''' used here): the second row, index 1, queries 診療科ID = 2, and with nothing selected the index
    ''' -1 gives ID 0.
    ''' </summary>
    Private Sub ListBox病名候補と症状候補の読み込み()
        ListBox病名候補.Items.Clear()
        ListBox症状候補.Items.Clear()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand()

        ' Disease candidates follow ListBox診療科1's selection.
        command.CommandText = "SELECT ID, 登録病名 FROM 病名登録データ where  診療科ID = " & ListBox診療科1.SelectedIndex + 1
        reader = command.ExecuteReader

        Do While reader.Read
            ListBox病名候補.Items.Add(reader("登録病名"))
        Loop

        ' A second command runs on the still-open connection.
        command = cn.CreateCommand()

        ' Symptom candidates follow ListBox診療科2, so a change in either department list reloads
        ' both candidate lists.
        command.CommandText = "SELECT ID, 登録症状 FROM 症状登録データ where  診療科ID = " & ListBox診療科2.SelectedIndex + 1
        reader = command.ExecuteReader

        Do While reader.Read
            ListBox症状候補.Items.Add(reader("登録症状"))
        Loop

        cn.Close()

    End Sub


    Private Sub ListBox病名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox病名候補.SelectedIndexChanged

        ' Index -1 comes from clearing the list on a department change and adds nothing.
        If ListBox病名候補.SelectedIndex < 0 Then Exit Sub

        If TextBox病名.Text = "" Then
            TextBox病名.Text = ListBox病名候補.Text
        Else
            TextBox病名.Text = TextBox病名.Text & "･" & ListBox病名候補.Text
        End If
    End Sub

    ''' <summary>
    ''' Cancel: hides the editor without copying TextBox病名, so the label keeps its earlier text.
    ''' </summary>
    Private Sub Label適応病名編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label適応病名編集.Click
        GroupBox適応病名.Visible = False
        Label適応病名.Visible = True
    End Sub


    Private Sub ListBox診療科2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox病名候補と症状候補の読み込み()
    End Sub

    Private Sub ListBox症状候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If TextBox症状.Text = "" Then
            TextBox症状.Text = ListBox症状候補.Text

        Else
            TextBox症状.Text = TextBox症状.Text & "･" & ListBox症状候補.Text
        End If
    End Sub


    Private Sub Label適応症状編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        GroupBox適応症状編集.Visible = False
        Label適応症状編集.Visible = True
    End Sub

    Private Sub Button症状病名候補追加2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        病名_症状登録.ShowDialog()

        MsgBox("病名・症状を再読み込みします。")
        ListBox病名候補と症状候補の読み込み()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the registration dialog closes, so the reload that follows picks up
    ''' anything just added.
    ''' </summary>
    Private Sub Button症状病名候補追加1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button症状病名候補追加1.Click
        病名_症状登録.ShowDialog()

        MsgBox("病名・症状を再読み込みします。")
        ListBox病名候補と症状候補の読み込み()
    End Sub

    ''' <summary>
    ''' Symptom counterpart of Button適応病名_Click: placed at X=0, with the label hidden and its text
    ''' copied into TextBox症状.
    ''' </summary>
    Private Sub Button適応症状編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応症状編集.Click

        すべての編集を閉じる()
        '十手を打つ

        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        End If


        Dim P As Point
        P = GroupBox適応症状編集.Location
        P.X = 0
        GroupBox適応症状編集.Location = P
        GroupBox適応症状編集.Visible = True
        GroupBox適応症状編集.Width = 774
        GroupBox適応症状編集.Height = 257
        Label適応症状.Visible = False
        TextBox症状.Text = Label適応症状.Text
    End Sub

    ''' <summary>
    ''' A change of symptom department reloads both candidate lists through the shared loader.
    ''' </summary>
    Private Sub ListBox診療科2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox診療科2.SelectedIndexChanged
        ListBox病名候補と症状候補の読み込み()
    End Sub

End Class
