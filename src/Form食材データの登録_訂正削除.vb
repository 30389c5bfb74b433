' Lets the user register new food-ingredient records and correct or delete existing ones, stored
' in the Jet database 薬膳.mdb under FilePath, using two tabs that each have their own input boxes.
' Load fills the category and department lists from the database and puts fixed candidates in the
' combo boxes. Picking a category loads its ingredients into the reference grid, and clicking a
' grid row copies that record into the second tab. Picking a department loads its disease and
' symptom candidates, and every candidate pick is appended to its text box. All queries share the
' cn, command and reader objects.
Partial Public Class Form食材データの登録_訂正削除
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Empties every input box and candidate list on both tabs. The aFrm argument is not read, so
    ''' it is always this form's own controls that are cleared.
    ''' </summary>
    Sub ClearBox(ByVal aFrm As Form)
        TextBox食材名.Text = ""
        TextBox性味.Text = ""
        TextBox経絡.Text = ""
        TextBox食品機能.Text = ""
        TextBox適応弁証名.Text = ""
        TextBox禁忌弁証名.Text = ""
        TextBox注意点.Text = ""
        TextBox病名.Text = ""
        TextBox症状.Text = ""

        ' The candidate lists are emptied too, so a department has to be picked again before any
        ' disease or symptom candidates show up.
        ListBox病名候補.Items.Clear()
        ListBox症状候補.Items.Clear()

        ' ''--- Data_Update_Taba　**************************************************************************
        TextBox変更食材名.Text = ""
        TextBox更新性味.Text = ""
        TextBox更新経絡.Text = ""
        TextBox変更食品機能.Text = ""
        TextBox変更適応弁証名.Text = ""
        TextBox変更禁忌弁証名.Text = ""
        TextBox変更注意点.Text = ""
        TextBox変更適応病名.Text = ""
        TextBox変更適応症状.Text = ""

        ListBox変更病名候補.Items.Clear()
        ListBox変更症状候補.Items.Clear()

    End Sub


    Private Sub Form食材データの登録_訂正削除_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Sets the shared clone食材データの登録_訂正削除 variable to Nothing once this form has closed, so it
        ' no longer refers to the closed instance.
        clone食材データの登録_訂正削除 = Nothing
    End Sub

    Private Sub 食材データの登録_訂正削除_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form starts collapsed at 269 pixels. The grid-click handler compares against this
        ' exact value to tell whether the form has been expanded yet.
        Me.Height = 269
        ClearBox(Me)

        Me.DataGridView食材データ参考表示.RowHeadersVisible = False '行番号表示無し
        Me.DataGridView食材データ参考表示.Visible = False

        TabControl処理選択.SelectedIndex = 0

        ' The connection string is rebuilt before every open because cn is disposed after each
        ' use. The single quotes around the path let it contain spaces.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()

        command = cn.CreateCommand

        command.CommandText = "SELECT 分類ID, 分類名 FROM 食材のおおまかな分類"
        reader = command.ExecuteReader

        ' List index and array slot advance together, so the third row read goes to list item 2
        ' and to ListBox食材のおおまかな分類No(2). A list index can then be turned into its 分類ID later.
        I = 0
        While reader.Read = True
            Me.ListBox食材のおおまかな分類.Items.Add(reader("分類名"))
            ListBox食材のおおまかな分類No(I) = reader("分類ID")
            I = I + 1
        End While

        ' The connection is closed and disposed as soon as the list is filled, and the next query
        ' sets the connection string again before reopening.
        cn.Close()
        command.Dispose()
        cn.Dispose()


        ' The same nine hot/cold grades are added to both tabs. On each tab, picking one appends
        ' it to the same 性味 box that the flavour candidates also feed.
        ComboBox寒熱候補.Items.Add("寒")
        ComboBox寒熱候補.Items.Add("微寒")
        ComboBox寒熱候補.Items.Add("涼")
        ComboBox寒熱候補.Items.Add("平")
        ComboBox寒熱候補.Items.Add("微温")
        ComboBox寒熱候補.Items.Add("温")
        ComboBox寒熱候補.Items.Add("微熱")
        ComboBox寒熱候補.Items.Add("熱")
        ComboBox寒熱候補.Items.Add("大熱")

        ComboBox更新寒熱候補.Items.Add("寒")
        ComboBox更新寒熱候補.Items.Add("微寒")
        ComboBox更新寒熱候補.Items.Add("涼")
        ComboBox更新寒熱候補.Items.Add("平")
        ComboBox更新寒熱候補.Items.Add("微温")
        ComboBox更新寒熱候補.Items.Add("温")
        ComboBox更新寒熱候補.Items.Add("微熱")
        ComboBox更新寒熱候補.Items.Add("熱")
        ComboBox更新寒熱候補.Items.Add("大熱")


        ' Flavour candidates. Like the hot/cold grades they append into TextBox性味, so one box ends
        ' up holding both, for example "温･甘".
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

        ComboBox更新性味候補.Items.Add("微酸")
        ComboBox更新性味候補.Items.Add("酸")
        ComboBox更新性味候補.Items.Add("微苦")
        ComboBox更新性味候補.Items.Add("苦")
        ComboBox更新性味候補.Items.Add("甘")
        ComboBox更新性味候補.Items.Add("微辛")
        ComboBox更新性味候補.Items.Add("辛")
        ComboBox更新性味候補.Items.Add("大辛")
        ComboBox更新性味候補.Items.Add("鹹")
        ComboBox更新性味候補.Items.Add("淡")
        ComboBox更新性味候補.Items.Add("無毒")
        ComboBox更新性味候補.Items.Add("微渋")
        ComboBox更新性味候補.Items.Add("渋")


        ' Seventeen meridian candidates, repeated in the same order for the update tab below.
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


        ComboBox更新経絡候補.Items.Add("肝")
        ComboBox更新経絡候補.Items.Add("心")
        ComboBox更新経絡候補.Items.Add("脾")
        ComboBox更新経絡候補.Items.Add("肺")
        ComboBox更新経絡候補.Items.Add("腎")
        ComboBox更新経絡候補.Items.Add("胆")
        ComboBox更新経絡候補.Items.Add("小腸")
        ComboBox更新経絡候補.Items.Add("胃")
        ComboBox更新経絡候補.Items.Add("大腸")
        ComboBox更新経絡候補.Items.Add("膀胱")
        ComboBox更新経絡候補.Items.Add("陽明経")
        ComboBox更新経絡候補.Items.Add("太陰")
        ComboBox更新経絡候補.Items.Add("心包")

        ComboBox更新経絡候補.Items.Add("十二経")
        ComboBox更新経絡候補.Items.Add("三焦")
        ComboBox更新経絡候補.Items.Add("奇経")
        ComboBox更新経絡候補.Items.Add("腸")

        ' The same nine pattern names serve as both indicated and contraindicated candidates, on
        ' both tabs.
        ComboBox適応弁証名候補.Items.Add("気虚")
        ComboBox適応弁証名候補.Items.Add("血虚")
        ComboBox適応弁証名候補.Items.Add("陽虚")
        ComboBox適応弁証名候補.Items.Add("陰虚")
        ComboBox適応弁証名候補.Items.Add("気滞")
        ComboBox適応弁証名候補.Items.Add("血瘀")
        ComboBox適応弁証名候補.Items.Add("痰")
        ComboBox適応弁証名候補.Items.Add("湿")
        ComboBox適応弁証名候補.Items.Add("風")

        ComboBox禁忌弁証名候補.Items.Add("気虚")
        ComboBox禁忌弁証名候補.Items.Add("血虚")
        ComboBox禁忌弁証名候補.Items.Add("陽虚")
        ComboBox禁忌弁証名候補.Items.Add("陰虚")
        ComboBox禁忌弁証名候補.Items.Add("気滞")
        ComboBox禁忌弁証名候補.Items.Add("血瘀")
        ComboBox禁忌弁証名候補.Items.Add("痰")
        ComboBox禁忌弁証名候補.Items.Add("湿")
        ComboBox禁忌弁証名候補.Items.Add("風")

        ComboBox変更適応弁証名候補.Items.Add("気虚")
        ComboBox変更適応弁証名候補.Items.Add("血虚")
        ComboBox変更適応弁証名候補.Items.Add("陽虚")
        ComboBox変更適応弁証名候補.Items.Add("陰虚")
        ComboBox変更適応弁証名候補.Items.Add("気滞")
        ComboBox変更適応弁証名候補.Items.Add("血瘀")
        ComboBox変更適応弁証名候補.Items.Add("痰")
        ComboBox変更適応弁証名候補.Items.Add("湿")
        ComboBox変更適応弁証名候補.Items.Add("風")

        ComboBox変更禁忌弁証名候補.Items.Add("気虚")
        ComboBox変更禁忌弁証名候補.Items.Add("血虚")
        ComboBox変更禁忌弁証名候補.Items.Add("陽虚")
        ComboBox変更禁忌弁証名候補.Items.Add("陰虚")
        ComboBox変更禁忌弁証名候補.Items.Add("気滞")
        ComboBox変更禁忌弁証名候補.Items.Add("血瘀")
        ComboBox変更禁忌弁証名候補.Items.Add("痰")
        ComboBox変更禁忌弁証名候補.Items.Add("湿")
        ComboBox変更禁忌弁証名候補.Items.Add("風")


        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()

        command = cn.CreateCommand

        command.CommandText = "SELECT ID, 診療科目名 FROM 診療科目データ"
        reader = command.ExecuteReader

        ' Both department lists are filled from one reader in the same order, so item k in either
        ' list lines up with 診療科No(k).
        I = 0
        While reader.Read = True
            Me.ListBox診療科.Items.Add(reader("診療科目名"))
            Me.ListBox更新診療科.Items.Add(reader("診療科目名"))
            診療科No(I) = reader("ID")
            I = I + 1
        End While

        cn.Close()
        command.Dispose()
        cn.Dispose()

    End Sub


    Private Sub ListBox食材のおおまかな分類_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox食材のおおまかな分類.SelectedIndexChanged
        ' Tab 1 is the correct/delete tab. Changing the category there also changes the category
        ' label used for the record being edited, hence the warning.
        If TabControl処理選択.SelectedIndex = 1 Then
            MsgBox("食材の大まかな分類を変更しました。" & vbCrLf & vbCrLf & "変更しないときは、もう一度、正しい分類を選択してください。")
        End If

        ' Expands the form to show the grid and the input area.
        Me.Height = 765

        Dim I As Integer
        I = 0
        'グリッド　初期読込
        Me.DataGridView食材データ参考表示.Rows.Clear()
        ' Freezing column 0 keeps the ingredient name in view while the wide grid is scrolled
        ' sideways.
        Me.DataGridView食材データ参考表示.Columns.Item(0).Frozen = True

        Me.DataGridView食材データ参考表示.Visible = True
        ' The selected list position is turned into the real category ID through the array filled
        ' on load, not used as the ID itself.
        Label食材のおおまかな分類の数字.Text = ListBox食材のおおまかな分類No(ListBox食材のおおまかな分類.SelectedIndex)

        Me.Label変更食材のおおまかな分類の数字.Text = ListBox食材のおおまかな分類No(ListBox食材のおおまかな分類.SelectedIndex)

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()

        command = cn.CreateCommand

        ' The WHERE clause uses that looked-up 分類ID. The 検索 column is listed twice, but only its
        ' value by name is read below.
        command.CommandText = "SELECT ID, 食品名, 検索, 性味, 経絡, 食品機能, 適応弁証名, 適応症状, 適応病名, 禁忌弁証名, 注意点, 検索  FROM 食材データ where 食材の大まかな分類=" & ListBox食材のおおまかな分類No(Me.ListBox食材のおおまかな分類.SelectedIndex)
        reader = command.ExecuteReader

        While reader.Read = True
            DataGridView食材データ参考表示.RowCount += 1


            ' Column layout: 0 name, 1 性味, 2 経絡, 3 食品機能, 4 適応弁証名, 5 適応病名, 6 適応症状, 7 禁忌弁証名, 8 注意点,
            ' 9 ID, 10 検索. The grid-click handler reads these same positions back.
            DataGridView食材データ参考表示(0, I).Value = reader("食品名")


            DataGridView食材データ参考表示(1, I).Value = reader("性味")


            DataGridView食材データ参考表示(2, I).Value = reader("経絡")


            DataGridView食材データ参考表示(3, I).Value = reader("食品機能")


            DataGridView食材データ参考表示(4, I).Value = reader("適応弁証名")


            DataGridView食材データ参考表示(5, I).Value = reader("適応病名")


            DataGridView食材データ参考表示(6, I).Value = reader("適応症状")


            DataGridView食材データ参考表示(7, I).Value = reader("禁忌弁証名")


            DataGridView食材データ参考表示(8, I).Value = reader("注意点")


            ' Keeping the database ID in column 9 is what lets a clicked row be tied back to its
            ' record through LabelDataBaseID.
            DataGridView食材データ参考表示(9, I).Value = reader("ID")


            DataGridView食材データ参考表示(10, I).Value = reader("検索")

            I = I + 1
        End While


        cn.Close()
        command.Dispose()
        cn.Dispose()

        ' ''-- 食品機能WEB検索のラベルにもセット　2010年6月9日
        Label食材のおおまかな分類.Text = ListBox食材のおおまかな分類.Text
        Label変更食材のおおまかな分類.Text = ListBox食材のおおまかな分類.Text
    End Sub

    ''' <summary>
    ''' Candidate pattern shared by all pickers: the first pick replaces an empty box, and later
    ''' picks are joined with "･", so choosing 温 and then 辛 gives "温･辛". Choosing the item that is
    ''' already selected raises no SelectedIndexChanged, so it is not appended again.
    ''' </summary>
    Private Sub ComboBox寒熱候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox寒熱候補.SelectedIndexChanged
        If TextBox性味.Text = "" Then
            TextBox性味.Text = ComboBox寒熱候補.Text
        Else
            TextBox性味.Text = TextBox性味.Text + "･" + ComboBox寒熱候補.Text
        End If

    End Sub

    Private Sub ComboBox性味候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox性味候補.SelectedIndexChanged
        If TextBox性味.Text = "" Then
            TextBox性味.Text = ComboBox性味候補.Text
        Else
            TextBox性味.Text = TextBox性味.Text + "･" + ComboBox性味候補.Text
        End If
    End Sub

    Private Sub ComboBox経絡候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox経絡候補.SelectedIndexChanged
        If TextBox経絡.Text = "" Then
            TextBox経絡.Text = ComboBox経絡候補.Text
        Else
            TextBox経絡.Text = TextBox経絡.Text + "･" + ComboBox経絡候補.Text
        End If

    End Sub

    Private Sub ListBox病名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox病名候補.SelectedIndexChanged
        ' The guard ignores the event when nothing is selected, for example when the list has just
        ' been cleared, so no empty entry or stray separator is appended.
        If ListBox病名候補.SelectedIndex < 0 Then Exit Sub
        If TextBox病名.Text = "" Then
            TextBox病名.Text = ListBox病名候補.Text
        Else
            TextBox病名.Text = TextBox病名.Text + "･" + ListBox病名候補.Text
        End If
    End Sub

    Private Sub ListBox症状候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox症状候補.SelectedIndexChanged
        If ListBox症状候補.SelectedIndex < 0 Then Exit Sub
        If TextBox症状.Text = "" Then
            TextBox症状.Text = ListBox症状候補.Text
        Else
            TextBox症状.Text = TextBox症状.Text + "･" + ListBox症状候補.Text
        End If
    End Sub

    Private Sub ListBox診療科_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox診療科.SelectedIndexChanged
        ' Reloads the disease and symptom candidates for the department just chosen.
        ListBox病名候補と症状候補の読み込み()
    End Sub
    Private Sub ListBox病名候補と症状候補の読み込み()

        Me.ListBox病名候補.Items.Clear()
        Me.ListBox症状候補.Items.Clear()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()

        command = cn.CreateCommand
        ' The department is matched by list position plus one, not by the IDs kept in 診療科No. The
        ' second department (index 1) queries 診療科ID = 2.
        command.CommandText = "SELECT ID, 登録病名 FROM 病名登録データ where  診療科ID = " & ListBox診療科.SelectedIndex + 1
        reader = command.ExecuteReader

        While reader.Read = True
            Me.ListBox病名候補.Items.Add(reader("登録病名"))
        End While
        '---症状データ読込
        command = cn.CreateCommand
        ' The symptom query runs on the same open connection, with the command and reader
        ' variables reassigned.
        command.CommandText = "SELECT ID, 登録症状 FROM 症状登録データ where  診療科ID = " & ListBox診療科.SelectedIndex + 1
        reader = command.ExecuteReader
        While reader.Read = True
            Me.ListBox症状候補.Items.Add(reader("登録症状"))
        End While

        ' Only Close is called here, unlike the load handler, so cn stays usable for the next
        ' rebuild of its connection string.
        cn.Close()

    End Sub


    Private Sub ListBox更新診療科_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox更新診療科.SelectedIndexChanged
        ListBoxデータ更新での病名候補と症状候補の読み込み()
    End Sub
    ''' <summary>
    ''' Same loading as the first-tab version, but it reads ListBox更新診療科 and fills the update tab's
    ''' candidate lists.
    ''' </summary>
    Private Sub ListBoxデータ更新での病名候補と症状候補の読み込み()

        Me.ListBox変更病名候補.Items.Clear()
        Me.ListBox変更症状候補.Items.Clear()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()

        command = cn.CreateCommand
        ' Again position plus one stands for the department ID, relying on both department lists
        ' having been filled in the same order.
        command.CommandText = "SELECT ID, 登録病名 FROM 病名登録データ where  診療科ID = " & ListBox更新診療科.SelectedIndex + 1
        reader = command.ExecuteReader

        While reader.Read = True
            Me.ListBox変更病名候補.Items.Add(reader("登録病名"))
        End While
        '---症状データ読込
        command = cn.CreateCommand
        command.CommandText = "SELECT ID, 登録症状 FROM 症状登録データ where  診療科ID = " & ListBox更新診療科.SelectedIndex + 1
        reader = command.ExecuteReader
        While reader.Read = True
            Me.ListBox変更症状候補.Items.Add(reader("登録症状"))
        End While

        cn.Close()

    End Sub

    Private Sub DataGridView食材データ参考表示_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView食材データ参考表示.CellClick
        Dim rtn As Integer

        Dim iRowNo As Integer
        ' The prompt appears only when the form is expanded and the user is already on tab 1,
        ' because the row click is about to overwrite any unsaved edits there. Cancel leaves the
        ' fields untouched.
        If Me.Height <> 269 And TabControl処理選択.SelectedIndex = 1 Then
            rtn = MsgBox("データを保存しましたか？　まだのときは「キャンセル」を", vbOKCancel)
            If rtn = vbCancel Then
                Exit Sub
            End If
        End If

        ' The tab is switched before the row check, so even a header click moves to the
        ' correct/delete tab.
        TabControl処理選択.SelectedIndex = 1

        ' The clicked row: a header click gives -1, while the current cell would still be the
        ' previously clicked row.
        iRowNo = e.RowIndex

        '++ 行番号のチェック
        If iRowNo < 0 Then
            Exit Sub
        End If

        ' The edit fields are filled from grid columns 0 to 8 in the same order they were loaded. An
        ' empty (NULL) field reads as blank through BlankIfNull.
        TextBox変更食材名.Text = DataGridView食材データ参考表示(0, iRowNo).Value
        ' The button caption joins the ingredient name with the category-change phrase so it names
        ' the record being edited.
        Me.Button大まか分類変更.Text = DataGridView食材データ参考表示(0, iRowNo).Value + "の、おおまかな分類を変更"

        TextBox更新性味.Text = BlankIfNull(DataGridView食材データ参考表示(1, iRowNo).Value)
        TextBox更新経絡.Text = BlankIfNull(DataGridView食材データ参考表示(2, iRowNo).Value)
        TextBox変更食品機能.Text = BlankIfNull(DataGridView食材データ参考表示(3, iRowNo).Value)
        TextBox変更適応弁証名.Text = BlankIfNull(DataGridView食材データ参考表示(4, iRowNo).Value)
        TextBox変更適応病名.Text = BlankIfNull(DataGridView食材データ参考表示(5, iRowNo).Value)
        TextBox変更適応症状.Text = BlankIfNull(DataGridView食材データ参考表示(6, iRowNo).Value)
        TextBox変更禁忌弁証名.Text = BlankIfNull(DataGridView食材データ参考表示(7, iRowNo).Value)
        TextBox変更注意点.Text = BlankIfNull(DataGridView食材データ参考表示(8, iRowNo).Value)

        ' The record's database ID goes to a label, where it identifies the row to be changed or
        ' deleted.
        LabelDataBaseID.Text = DataGridView食材データ参考表示(9, iRowNo).Value
        TextBox更新検索平仮名.Text = BlankIfNull(DataGridView食材データ参考表示(10, iRowNo).Value)
        ' The category shown is the list's current text, meaning the category the grid was loaded
        ' from.
        Labelおおまか分類表示.Text = ListBox食材のおおまかな分類.Text
        Me.Height = 765

        MsgBox("タブ表示を [ " + DataGridView食材データ参考表示(0, iRowNo).Value + " ] の変更削除に切り替えました")
        ' Hiding the category list stops a new category choice from reloading the grid while this
        ' row is being edited.
        Me.ListBox食材のおおまかな分類.Visible = False
    End Sub


    ''' <summary>
    ''' Flavour picks on the update tab append into TextBox更新性味, the same box that the update
    ''' hot/cold picker feeds.
    ''' </summary>
    Private Sub ComboBox更新性味候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox更新性味候補.SelectedIndexChanged
        If TextBox更新性味.Text = "" Then
            TextBox更新性味.Text = ComboBox更新性味候補.Text
        Else
            TextBox更新性味.Text = TextBox更新性味.Text + "･" + ComboBox更新性味候補.Text
        End If
    End Sub
    ''' <summary>
    ''' Hot/cold picks on the update tab share TextBox更新性味 with the flavour picker above.
    ''' </summary>
    Private Sub ComboBox更新寒熱候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox更新寒熱候補.SelectedIndexChanged
        If TextBox更新性味.Text = "" Then
            TextBox更新性味.Text = ComboBox更新寒熱候補.Text
        Else
            TextBox更新性味.Text = TextBox更新性味.Text + "･" + ComboBox更新寒熱候補.Text
        End If

    End Sub


    ''' <summary>
    ''' Appends a meridian to the update tab's meridian box, joined with "･" after the first pick.
    ''' </summary>
    Private Sub ComboBox更新経絡候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox更新経絡候補.SelectedIndexChanged
        If TextBox更新経絡.Text = "" Then
            TextBox更新経絡.Text = ComboBox更新経絡候補.Text
        Else
            TextBox更新経絡.Text = TextBox更新経絡.Text + "･" + ComboBox更新経絡候補.Text
        End If

    End Sub

    ''' <summary>
    ''' Appends an indicated pattern on the update tab.
    ''' </summary>
    Private Sub ComboBox変更適応弁証名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox変更適応弁証名候補.SelectedIndexChanged
        If TextBox変更適応弁証名.Text = "" Then
            TextBox変更適応弁証名.Text = ComboBox変更適応弁証名候補.Text
        Else
            TextBox変更適応弁証名.Text = TextBox変更適応弁証名.Text + "･" + ComboBox変更適応弁証名候補.Text
        End If
    End Sub

    ''' <summary>
    ''' Appends an indicated pattern on the registration tab.
    ''' </summary>
    Private Sub ComboBox適応弁証名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox適応弁証名候補.SelectedIndexChanged
        If TextBox適応弁証名.Text = "" Then
            TextBox適応弁証名.Text = ComboBox適応弁証名候補.Text
        Else
            TextBox適応弁証名.Text = TextBox適応弁証名.Text + "･" + ComboBox適応弁証名候補.Text
        End If

    End Sub

    ''' <summary>
    ''' Appends a contraindicated pattern on the registration tab.
    ''' </summary>
    Private Sub ComboBox禁忌弁証名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox禁忌弁証名候補.SelectedIndexChanged
        If TextBox禁忌弁証名.Text = "" Then
            TextBox禁忌弁証名.Text = ComboBox禁忌弁証名候補.Text
        Else
            TextBox禁忌弁証名.Text = TextBox禁忌弁証名.Text + "･" + ComboBox禁忌弁証名候補.Text
        End If
    End Sub

    ''' <summary>
    ''' Appends a contraindicated pattern on the update tab.
    ''' </summary>
    Private Sub ComboBox変更禁忌弁証名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox変更禁忌弁証名候補.SelectedIndexChanged
        If TextBox変更禁忌弁証名.Text = "" Then
            TextBox変更禁忌弁証名.Text = ComboBox変更禁忌弁証名候補.Text
        Else
            TextBox変更禁忌弁証名.Text = TextBox変更禁忌弁証名.Text + "･" + ComboBox変更禁忌弁証名候補.Text
        End If

    End Sub

    Private Sub ListBox変更病名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox変更病名候補.SelectedIndexChanged
        ' Skips the event when there is no selection, as after the list has been cleared by a
        ' reload.
        If ListBox変更病名候補.SelectedIndex < 0 Then Exit Sub
        If TextBox変更適応病名.Text = "" Then
            TextBox変更適応病名.Text = ListBox変更病名候補.Text
        Else
            TextBox変更適応病名.Text = TextBox変更適応病名.Text + "･" + ListBox変更病名候補.Text
        End If
    End Sub

    Private Sub ListBox変更症状候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox変更症状候補.SelectedIndexChanged
        ' Same no-selection guard for the update tab's symptom candidates.
        If ListBox変更症状候補.SelectedIndex < 0 Then Exit Sub
        If TextBox変更適応症状.Text = "" Then
            TextBox変更適応症状.Text = ListBox変更症状候補.Text
        Else
            TextBox変更適応症状.Text = TextBox変更適応症状.Text + "･" + ListBox変更症状候補.Text
        End If

    End Sub

    ''' <summary>
    ''' Opens the disease/symptom registration dialog modally. Once it closes, the registration
    ''' tab's candidates are reloaded so new entries can be picked.
    ''' </summary>
    Private Sub Button症状病名候補追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button症状病名候補追加.Click
        病名_症状登録.ShowDialog()
        MsgBox("病名・症状を再読み込みします。")
        ' The reload uses the current ListBox診療科 selection. With none selected, index -1 queries
        ' 診療科ID = 0.
        ListBox病名候補と症状候補の読み込み()

    End Sub

    ''' <summary>
    ''' Same as above, but it refreshes the update tab's candidate lists from ListBox更新診療科.
    ''' </summary>
    Private Sub Buttonデータ更新での症状病名候補追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonデータ更新での症状病名候補追加.Click
        病名_症状登録.ShowDialog()
        MsgBox("病名・症状を再読み込みします。")
        ListBoxデータ更新での病名候補と症状候補の読み込み()

    End Sub
End Class
