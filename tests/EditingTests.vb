''' <summary>
''' Correcting and deleting foods found by hiragana, registering new foods, and
''' registering disease and symptom terms, each started from the start window's menu 食材データ編集.
''' </summary>
Public Class EditingTests
    Implements IDisposable

    ''' <summary>
    ''' Two diseases and two symptoms, one of each under departments 1 and 4; the tests reach
    ''' department 1 through list index 0 and department 4 through index 3.
    ''' </summary>
    Private Shared ReadOnly Terms As String =
        "INSERT INTO 病名登録データ (診療科ID, 登録病名) VALUES (1, '高血圧'), (4, '胃炎');" &
        "INSERT INTO 症状登録データ (診療科ID, 登録症状) VALUES (1, '冷え'), (4, '食欲不振');"

    ''' <summary>
    ''' Foods 6, 4 and 7 sit in food groups 6, 4 and 7, since Food makes the group equal to the ID.
    ''' だい matches ダイコン and ダイズ but not リンゴ, and groups 6 and 4 show as 野菜類 and 豆類.
    ''' </summary>
    Private Shared ReadOnly Foods As String = Terms &
        Food(6, "ダイコン", "涼･甘", "陰虚", 検索:="だいこん") & Food(4, "ダイズ", "平･甘", "気虚", 検索:="だいず") & Food(7, "リンゴ", "涼･甘", "陰虚", 検索:="りんご")

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so every test ends with
    ''' the program's connection closed and its windows disposed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Opens the hiragana search from the menu and searches with Enter, as a user would; the window
    ''' is returned with its results grid filled.
    ''' </summary>
    Private Function HiraganaSearch(hiragana As String) As 食材データひらがな検索
        StartWindow().食材がどの分類にはいるかの検索ToolStripMenuItem.PerformClick()
        Dim search As 食材データひらがな検索 = clone食材データひらがな検索
        search.TextBoxひらがな検索.Text = hiragana
        PressEnter(search.TextBoxひらがな検索)
        Return search
    End Function

    ''' <summary>
    ''' Starts a new registration from the menu and answers its three first windows: the name, the
    ''' hiragana and the food group (by its place in the list).
    ''' </summary>
    Private Function NewFood(name As String, hiragana As String, group As Integer) As 食材の新規登録
        StartWindow().食材の新規登録ToolStripMenuItem.PerformClick()
        clone文字入力_for_New_Data.TextBox文字入力.Text = name
        clone文字入力_for_New_Data.Button決定.PerformClick()
        ' The same input window asks next for the hiragana; its title turning to 食材検索文字入力 shows
        ' that the name was taken.
        WaitFor(Function() clone文字入力_for_New_Data.Visible AndAlso clone文字入力_for_New_Data.Text = "食材検索文字入力")
        clone文字入力_for_New_Data.TextBox文字入力.Text = hiragana
        clone文字入力_for_New_Data.Button決定.PerformClick()
        ' The food-group window may not exist yet, so it is checked for Nothing before its
        ' visibility is read.
        WaitFor(Function() clone新規入力食品のおおまか分類表示選択 IsNot Nothing AndAlso clone新規入力食品のおおまか分類表示選択.Visible)
        ' Index 5 is stored as food group 6 in the tests below, so the stored group is the index
        ' plus one.
        clone新規入力食品のおおまか分類表示選択.ListBox食材のおおまかな分類.SelectedIndex = group
        clone新規入力食品のおおまか分類表示選択.Button決定.PerformClick()
        WaitFor(Function() clone食材の新規登録.Visible)
        Return clone食材の新規登録
    End Function

    ''' <summary>
    ''' Selects each item in turn by its text; the editors append every selection, so 肺 then 胃 gives
    ''' 肺･胃. An item not in the list gives index -1 and so no selection, and any ListControl other
    ''' than a ComboBox is cast to ListBox.
    ''' </summary>
    Private Sub Pick(list As ListControl, ParamArray items As String())
        For Each item As String In items
            list.SelectedIndex = If(TypeOf list Is ComboBox, CType(list, ComboBox).Items.IndexOf(item), CType(list, ListBox).Items.IndexOf(item))
        Next
    End Sub

    <Fact>
    Public Sub HiraganaFindsFoodsWhoseFieldsAreCorrectedThroughTheirEditorsSavedAndDeleted()
        ' 食品機能 and 注意点 are blanked so that the editor can be seen to show NULL fields as empty
        ' text.
        NewDatabase(Foods & "UPDATE 食材データ SET 食品機能 = NULL, 注意点 = NULL WHERE ID = 6;")
        Dim search = HiraganaSearch("だい")
        ' Names and food-group names are paired row by row and sorted, so the order in which the
        ' grid lists them does not matter.
        Assert.Equal({"ダイコン|野菜類", "ダイズ|豆類"}, Column(search.DataGridViewひらがな検索結果表示, 0).Zip(Column(search.DataGridViewひらがな検索結果表示, 11), Function(name, group) name & "|" & group).OrderBy(Function(row) row))

        ' The row is found by name rather than assumed to be the first.
        ClickRow(search.DataGridViewひらがな検索結果表示, Array.IndexOf(Column(search.DataGridViewひらがな検索結果表示, 0), "ダイコン"))
        Assert.Equal({"", ""}, {search.TextBox食品機能.Text, search.TextBox注意点.Text})
        ' The name and the hiragana are both answered in the shared input window clone文字入力.
        search.Button変更食材名.PerformClick()
        clone文字入力.TextBox文字入力.Text = "大根"
        clone文字入力.Button決定.PerformClick()
        search.Button平仮名変更.PerformClick()
        clone文字入力.TextBox文字入力.Text = "おおね"
        clone文字入力.Button決定.PerformClick()
        search.Button大まか分類変更.PerformClick()
        Pick(search.ListBox食材のおおまかな分類, "いも及びでん粉類")
        search.Button性味.PerformClick()
        ' Each editor's text is cleared before picking, because a pick appends to what is there:
        ' without the clear, 涼･甘 plus 辛 becomes 涼･甘･辛, as the refusal test shows.
        search.TextBox性味.Text = ""
        Pick(search.ComboBox寒熱候補, "温")
        Pick(search.ComboBox性味候補, "辛")
        search.Button性味編集決定.PerformClick()
        search.Button経絡.PerformClick()
        search.TextBox変更経絡.Text = ""
        Pick(search.ComboBox経絡候補, "肺", "胃")
        search.Button変更経絡.PerformClick()
        search.Button適応弁証名.PerformClick()
        search.TextBox適応弁証名.Text = ""
        Pick(search.ComboBox適応弁証名候補, "陽虚")
        search.Button適応弁証名決定.PerformClick()
        search.Button禁忌弁証名.PerformClick()
        search.TextBox禁忌弁証名.Text = ""
        Pick(search.ComboBox禁忌弁証名候補, "陰虚")
        search.Button禁忌弁証名決定.PerformClick()
        search.Button適応病名.PerformClick()
        search.TextBox病名.Text = ""
        ' Index 0 is department 1, whose disease list holds 高血圧.
        search.ListBox診療科1.SelectedIndex = 0
        Pick(search.ListBox病名候補, "高血圧")
        search.Button適応病名編集.PerformClick()
        search.Button適応症状編集.PerformClick()
        search.TextBox症状.Text = ""
        search.ListBox診療科2.SelectedIndex = 3
        Pick(search.ListBox症状候補, "食欲不振")
        search.Button適応症状編集決定.PerformClick()
        search.TextBox食品機能.Text = "消化"
        search.TextBox注意点.Text = "生食"

        Assert.Equal({"大根の変更を登録しました。"}, Messages(Sub() search.Buttonデータを保存.PerformClick()))
        ' The columns run ID, food group, name, hiragana, 性味, 経絡, 食品機能, 適応弁証名, 適応症状, 適応病名, 禁忌弁証名
        ' and 注意点; いも及びでん粉類 was stored as group 2.
        Assert.Equal({"6|2|大根|おおね|温･辛|肺･胃|消化|陽虚|食欲不振|高血圧|陰虚|生食 "}, Rows("SELECT * FROM 食材データ WHERE ID = 6"))
        Assert.True(StartVisible())

        ' Searching by the new hiragana おおね proves that the reading was saved.
        search = HiraganaSearch("おおね")
        ClickRow(search.DataGridViewひらがな検索結果表示, 0)
        ' Both boxes are answered OK: the first asks to confirm the deletion and the second
        ' reports it.
        Assert.Equal({"大根のデータを削除してもいいですか？", "大根のデータを削除しました。"}, Messages(Sub() search.Button削除.PerformClick()))
        Assert.Equal({"4", "7"}, Rows("SELECT ID FROM 食材データ ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub NewFoodIsEnteredThroughItsEditorsAndInsertedWithTheNextId()
        ' IDs 3 and 7 leave gaps, so the expected ID 8 shows that a new food takes one past the
        ' highest ID, not the row count plus one and not a gap.
        NewDatabase(Terms & Food(3, "ダイズ", "平･甘", "気虚") & Food(7, "リンゴ", "涼･甘", "陰虚"))
        Dim entry = NewFood("カブ", "かぶ", 5)

        entry.Button性味.PerformClick()
        Pick(entry.ComboBox寒熱候補, "涼")
        Pick(entry.ComboBox性味候補, "甘")
        entry.Button性味編集決定.PerformClick()
        entry.Button経絡.PerformClick()
        Pick(entry.ComboBox経絡候補, "肺", "胃")
        entry.Button変更経絡決定.PerformClick()
        entry.Button適応弁証名.PerformClick()
        Pick(entry.ComboBox適応弁証名候補, "陰虚")
        entry.Button適応弁証名決定.PerformClick()
        entry.Button禁忌弁証名.PerformClick()
        Pick(entry.ComboBox禁忌弁証名候補, "陽虚")
        entry.Button禁忌弁証名決定.PerformClick()
        entry.Button適応病名.PerformClick()
        entry.ListBox診療科1.SelectedIndex = 0
        Pick(entry.ListBox病名候補, "高血圧")
        entry.Button適応病名編集.PerformClick()
        entry.Button適応症状編集.PerformClick()
        entry.ListBox診療科2.SelectedIndex = 0
        Pick(entry.ListBox症状候補, "冷え")
        entry.Button適応症状編集決定.PerformClick()
        entry.TextBox食品機能.Text = "清熱"
        entry.TextBox注意点.Text = "少量"

        Assert.Equal({"カブを登録しました。"}, Messages(Sub() entry.Buttonデータを保存.PerformClick()))
        ' Group index 5 was stored as group 6.
        Assert.Equal({"8|6|カブ|かぶ|涼･甘|肺･胃|清熱|陰虚|冷え|高血圧|陽虚|少量"}, Rows("SELECT * FROM 食材データ WHERE ID = 8"))
        Assert.True(StartVisible())

        ' Cancelling at the first input window goes back to the start window and inserts nothing,
        ' so the IDs stay 3, 7 and 8.
        StartWindow().食材の新規登録ToolStripMenuItem.PerformClick()
        clone文字入力_for_New_Data.ButtonCancel.PerformClick()
        WaitFor(AddressOf StartVisible)
        Assert.Equal({"3", "7", "8"}, Rows("SELECT ID FROM 食材データ ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub DiseaseAndSymptomAreStoredUnderTheChosenDepartmentAndOfferedToTheSearch()
        NewDatabase()
        StartWindow().病名症状検索用語登録ToolStripMenuItem.PerformClick()
        ' Index 3 is stored as 診療科ID 4, as checked below.
        clone病名_症状登録.ComboBox診療科目.SelectedIndex = 3
        clone病名_症状登録.TextBox病名.Text = "胃潰瘍"
        clone病名_症状登録.Button病名.Visible = True
        ' Every box is answered Yes, and only the first text is checked.
        Assert.Equal("胃潰瘍を登録しました。", Messages(Sub() clone病名_症状登録.Button病名.PerformClick(), DialogResult.Yes).First())

        StartWindow().病名症状検索用語登録ToolStripMenuItem.PerformClick()
        clone病名_症状登録.ComboBox診療科目.SelectedIndex = 0
        clone病名_症状登録.TextBox症状.Text = "めまい"
        clone病名_症状登録.Button症状.Visible = True
        Assert.Equal("めまいを登録しました。", Messages(Sub() clone病名_症状登録.Button症状.PerformClick(), DialogResult.Yes).First())

        ' With both text boxes left empty, neither button shows a message or stores a row, as the
        ' table checks below confirm.
        StartWindow().病名症状検索用語登録ToolStripMenuItem.PerformClick()
        clone病名_症状登録.ComboBox診療科目.SelectedIndex = 0
        clone病名_症状登録.Button病名.Visible = True
        clone病名_症状登録.Button症状.Visible = True
        Assert.Empty(Messages(Sub() clone病名_症状登録.Button病名.PerformClick()))
        Assert.Empty(Messages(Sub() clone病名_症状登録.Button症状.PerformClick()))

        Assert.Equal({"4|胃潰瘍"}, Rows("SELECT 診療科ID, 登録病名 FROM 病名登録データ"))
        Assert.Equal({"1|めまい"}, Rows("SELECT 診療科ID, 登録症状 FROM 症状登録データ"))
        ' The disease search offers only the new disease under department index 3, so the stored
        ' row reaches it.
        StartWindow().Button寒熱八綱弁証と病名症状から.PerformClick()
        clone寒熱八綱弁証と病名症状から検索.ListBox診療科.SelectedIndex = 3
        Assert.Equal({"胃潰瘍"}, clone寒熱八綱弁証と病名症状から検索.ComboBox病名1.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub AHiraganaEditorIsRefusedWhileAnotherOrTheInputWindowIsOpenAndKeepsItsEdits()
        NewDatabase(Foods)
        Dim search = HiraganaSearch("りんご")
        ClickRow(search.DataGridViewひらがな検索結果表示, 0)

        search.Button変更食材名.PerformClick()
        ' While the name input window is open, another editor is refused and its group box stays
        ' hidden.
        Assert.Equal({"食材名入力画面を閉じてください"}, Messages(Sub() search.Button経絡.PerformClick()))
        Assert.False(search.GroupBox経絡編集.Visible)
        ' Closing the input window with 決定 lets the next editor open.
        clone文字入力.Button決定.PerformClick()

        search.Button性味.PerformClick()
        Pick(search.ComboBox性味候補, "辛")
        ' A second click on the open editor's own button is refused too; the text keeps 辛 appended
        ' to リンゴ's 涼･甘.
        Assert.Equal({"性味編集画面が開いたままです。"}, Messages(Sub() search.Button性味.PerformClick()))
        Assert.Equal("涼･甘･辛", search.TextBox性味.Text)
    End Sub

    <Fact>
    Public Sub HiraganaThatMatchesNothingListsNoFood()
        NewDatabase(Foods)

        ' ぱ matches no food's hiragana, so the grid holds only its blank new row.
        Assert.Empty(Column(HiraganaSearch("ぱ").DataGridViewひらがな検索結果表示, 0))
    End Sub

    <Fact>
    Public Sub FieldsLeftAloneKeep未入力AndTheFirstFoodTakesIdOne()
        ' The table is empty, so the first food registered takes ID 1.
        NewDatabase()
        Dim entry = NewFood("ネギ", "ねぎ", 5)
        entry.Button性味.PerformClick()
        ' A new food's 性味 editor opens empty.
        Assert.Equal("", entry.TextBox性味.Text)
        Pick(entry.ComboBox寒熱候補, "温")
        entry.Button性味編集決定.PerformClick()

        ' The save message is answered but not checked; the stored row is checked instead.
        Messages(Sub() entry.Buttonデータを保存.PerformClick())

        ' Only the temperature was chosen, so 性味 is 温. 経絡, 適応弁証名 and 禁忌弁証名 hold 未入力, while 食品機能,
        ' 適応症状, 適応病名 and 注意点 are empty.
        Assert.Equal({"1|6|ネギ|ねぎ|温|未入力||未入力|||未入力|"}, Rows("SELECT * FROM 食材データ"))
    End Sub

    <Fact>
    Public Sub AnOpenEditorBlocksTheNextUntilItIsClosed()
        NewDatabase()
        Dim entry = NewFood("ネギ", "ねぎ", 5)
        entry.Button性味.PerformClick()

        Assert.Equal({"性味編集画面が開いたままです。"}, Messages(Sub() entry.Button経絡.PerformClick()))
        Assert.False(entry.GroupBox経絡編集.Visible)
        ' Label has no PerformClick, so its protected OnClick is invoked by reflection to cancel
        ' the 性味 editor.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(entry.LabelCancel性味編集, {EventArgs.Empty})
        entry.Button経絡.PerformClick()
        Assert.True(entry.GroupBox経絡編集.Visible)
    End Sub

    <Fact>
    Public Sub SavingWithoutANameOrATemperatureIsRefused()
        NewDatabase(Foods)
        Dim entry = NewFood("ネギ", "ねぎ", 5)
        entry.Button性味.PerformClick()
        Pick(entry.ComboBox性味候補, "辛")
        entry.Button性味編集決定.PerformClick()
        ' Only a taste was picked, so the save is refused for want of 寒熱.
        Assert.Equal({"寒熱の記入がありません。"}, Messages(Sub() entry.Buttonデータを保存.PerformClick()))

        Dim search = HiraganaSearch("りんご")
        ClickRow(search.DataGridViewひらがな検索結果表示, 0)
        search.Button変更食材名.PerformClick()
        ' Emptying the name makes the save refuse for want of a name.
        clone文字入力.TextBox文字入力.Text = ""
        clone文字入力.Button決定.PerformClick()
        Assert.Equal({"食材名の記入がありません。"}, Messages(Sub() search.Buttonデータを保存.PerformClick()))

        ' Neither refused save changed the table: ネギ was not inserted and リンゴ keeps its name.
        Assert.Equal({"4|ダイズ", "6|ダイコン", "7|リンゴ"}, Rows("SELECT ID, 食品名 FROM 食材データ ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub HiraganaWindowGoesBackToStartOrOnToNewRegistration()
        NewDatabase(Foods)
        Dim search = HiraganaSearch("だい")
        ' The hiragana search hides the start window.
        Assert.False(StartVisible())

        ClickRow(search.DataGridViewひらがな検索結果表示, 0)
        search.Button最初のページに戻る.PerformClick()
        Assert.True(StartVisible())

        ' 新規登録 starts at the name input window, which is recognised by its prompt.
        HiraganaSearch("だい").Button新規登録.PerformClick()
        Assert.NotNull(clone食材の新規登録)
        Assert.Equal("表示や印刷に使用する食材名を入力してください", clone文字入力_for_New_Data.Label文字入力説明.Text)
    End Sub

End Class
