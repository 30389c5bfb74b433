''' <summary>
''' The two searches, the food detail window and the guidance sheets, each started from
''' the start window as a user starts it.
''' </summary>
Public Class SearchTests
    Implements IDisposable

    ''' <summary>
    ''' Food groups equal the IDs, so the lists follow ID order. Under 寒 with 気虚, ショウガ (微温) and アジ
    ''' (温) are suitable, ゴボウ (寒) is reduced for its cold, ネギ is reduced for forbidding 気虚, and ウルチ米
    ''' (平) lands in neither list.
    ''' </summary>
    Private Shared ReadOnly Mixed As String =
        Food(1, "ショウガ", "微温･辛", "陽虚･気虚", "陰虚") & Food(2, "アジ", "温･甘", "気虚･血虚") &
        Food(3, "ゴボウ", "寒･苦", "陰虚･湿", "陽虚") & Food(4, "ネギ", "温･辛", "湿", "気虚") & Food(5, "ウルチ米", "平･甘", "気虚")

    ''' <summary>
    ''' Two diseases and two symptoms under departments 1 and 4; DiseaseSearch picks list index 0,
    ''' which is department 1.
    ''' </summary>
    Private Shared ReadOnly Terms As String =
        "INSERT INTO 病名登録データ (診療科ID, 登録病名) VALUES (1, '高血圧'), (4, '胃炎');" &
        "INSERT INTO 症状登録データ (診療科ID, 登録症状) VALUES (1, '冷え'), (4, '食欲不振');"

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Opens the pattern search from the start window, sets its choices and searches, then returns
    ''' the window with its grids filled.
    ''' </summary>
    Private Function PatternSearch(temperature As String, patterns As String, Optional all As Boolean = False) As Form寒熱八綱弁証から検索
        StartWindow().Button寒熱八綱弁証から.PerformClick()
        Dim search As Form寒熱八綱弁証から検索 = clone寒熱八綱弁証から検索
        Choose(search, temperature, patterns, all)
        search.Button検索.PerformClick()
        Return search
    End Function

    ''' <summary>
    ''' Opens the disease search, chooses the cold/heat, the patterns and the first department, picks
    ''' its first disease and first symptom where asked, and searches.
    ''' </summary>
    Private Function DiseaseSearch(temperature As String, patterns As String, disease As Boolean, symptom As Boolean, Optional all As Boolean = False) As Form寒熱八綱弁証と病名症状から検索
        StartWindow().Button寒熱八綱弁証と病名症状から.PerformClick()
        Dim search As Form寒熱八綱弁証と病名症状から検索 = clone寒熱八綱弁証と病名症状から検索
        Choose(search, temperature, patterns, all)
        search.ListBox診療科.SelectedIndex = 0
        If disease Then search.ComboBox病名1.SelectedIndex = 0
        If symptom Then search.ComboBox症状1.SelectedIndex = 0
        search.Button病名症状選択.Visible = True
        search.Button病名症状選択.PerformClick()
        Return search
    End Function

    <Fact>
    Public Sub PatternSearchListsSuitableFoodsAndFoodsToReduceWithTheirReason()
        NewDatabase(Mixed)

        Dim search = PatternSearch("寒", "気虚")

        Assert.Equal({"ショウガ", "アジ"}, Column(search.DataGridView八綱弁証検索結果, 0))
        Assert.Equal({"ゴボウ", "ネギ"}, Column(search.DataGridView八綱弁証禁忌検索結果, 0))
        ' The reasons follow the rows: ゴボウ fails on cold/heat and ネギ on its forbidden pattern.
        Assert.Equal({"寒熱不適", "弁証不適"}, Column(search.DataGridView八綱弁証禁忌検索結果, 3))
    End Sub

    <Fact>
    Public Sub ClickingAResultRowShowsThatFoodWithUnfilledFieldsBlank()
        NewDatabase(Mixed & "UPDATE 食材データ SET 食品機能 = NULL, 注意点 = NULL WHERE ID = 1;")
        Dim search = PatternSearch("寒", "気虚")
        ' The variable is reset so that a click which opens no detail window leaves it Nothing.
        clone食材データ表示 = Nothing
        ' With two results, row 2 is the grid's blank new row.
        ClickRow(search.DataGridView八綱弁証検索結果, 2)
        Assert.Null(clone食材データ表示)

        ClickRow(search.DataGridView八綱弁証検索結果, 0)
        Dim detail As Form食材データ表示 = clone食材データ表示
        Assert.Equal({"ショウガ", "微温･辛", "脾", "", "陽虚･気虚", "陰虚", ""},
                     {detail.Label食品名.Text, detail.Label性味.Text, detail.Label経絡.Text, detail.TextBox食品機能.Text,
                      detail.Label適応弁証名.Text, detail.Label禁忌弁証名.Text, detail.TextBox注意点.Text})

        ClickRow(search.DataGridView八綱弁証禁忌検索結果, 1)
        detail = clone食材データ表示
        ' Clicking the blank row leaves the open detail window and its food as they were.
        ClickRow(search.DataGridView八綱弁証禁忌検索結果, 2)
        Assert.Same(detail, clone食材データ表示)
        Assert.Equal("ネギ", detail.Label食品名.Text)
    End Sub

    <Fact>
    Public Sub PatternSheetShowsTheDiagnosisAndBothListsAndPrints()
        NewDatabase(Mixed)
        ' ショウガ holds both patterns and アジ holds one; ゴボウ and ネギ go to the reduce list and ウルチ米 (平)
        ' to neither.
        PatternSearch("寒", "陽虚･気虚").Button食材名リストの印刷.PerformClick()

        Dim sheet As Form食材指導箋弁証のみ = g食材指導箋弁証のみ
        Assert.Equal("寒熱は「寒」で、「陽虚･気虚」", sheet.Label弁証名.Text)
        ' Every name is followed by a comma and two spaces, the last one too.
        Assert.Equal("ショウガ,  アジ,  ", sheet.Label体質にやさしい食材.Text)
        Assert.Equal("ゴボウ,  ネギ,  ", sheet.Label量を控えたい食材.Text)

        ' NewPdf returns Nothing unless the printer writes a file; printing also disposes the
        ' sheet.
        Assert.NotNull(NewPdf(Sub() sheet.Button印刷.PerformClick()))
        Assert.True(sheet.IsDisposed)
    End Sub

    <Fact>
    Public Sub DiseaseSearchListsTheFoodsWhoseDiseaseOrSymptomMatches()
        ' ダイコン names 高血圧 and ショウガ names 冷え, each with the other field NULL. キャベツ's 胃炎 belongs to
        ' department 4, which is not chosen, and ゴボウ forbids the checked 気虚.
        NewDatabase(Terms & Food(1, "ダイコン", "涼･甘", "気虚", 適応病名:="高血圧") & Food(2, "ショウガ", "微温･辛", "気虚", 適応症状:="冷え･悪寒") &
                    Food(3, "キャベツ", "平･甘", "気虚", 適応病名:="胃炎") & Food(4, "ゴボウ", "寒･苦", "気虚", 禁忌弁証名:="気虚", 適応病名:="高血圧") &
                    "UPDATE 食材データ SET 適応症状 = NULL WHERE ID = 1; UPDATE 食材データ SET 適応病名 = NULL WHERE ID = 2;")
        StartWindow().Button寒熱八綱弁証と病名症状から.PerformClick()
        Dim search As Form寒熱八綱弁証と病名症状から検索 = clone寒熱八綱弁証と病名症状から検索
        Choose(search, "平", "気虚")

        search.ListBox診療科.SelectedIndex = 0
        ' Department index 0 offers only department 1's terms, and the third symptom box holds the
        ' same list as the first.
        Assert.Equal({"高血圧"}, search.ComboBox病名1.Items.Cast(Of String))
        Assert.Equal({"冷え"}, search.ComboBox症状3.Items.Cast(Of String))
        search.ComboBox病名1.SelectedIndex = 0
        search.ComboBox症状1.SelectedIndex = 0
        ' A click on another department while the search reads the foods must not cut it short.
        Dim click As New Timer With {.Interval = 1}
        ' This timer ticks only where the search lets the message loop run, and it then switches
        ' the department to index 3; it is disposed right after, so it changes nothing later.
        AddHandler click.Tick, Sub() search.ListBox診療科.SelectedIndex = 3
        click.Start()
        search.Button病名症状選択.PerformClick()
        click.Dispose()

        Assert.Equal({"ダイコン", "ショウガ"}, Column(search.DataGridView病名症状検索結果, 0))
        ' A NULL 適応病名 or 適応症状 shows as an empty cell.
        Assert.Equal({"高血圧", ""}, Column(search.DataGridView病名症状検索結果, 3))
        Assert.Equal({"", "冷え"}, Column(search.DataGridView病名症状検索結果, 4))
        ' ゴボウ matches 高血圧 but forbids 気虚, so it goes only to the reduce list.
        Assert.Equal({"ゴボウ"}, Column(search.DataGridView八綱弁証禁忌検索結果, 0))
        ClickRow(search.DataGridView病名症状検索結果, 1)
        Dim detail As Form食材データ表示 = clone食材データ表示
        ClickRow(search.DataGridView病名症状検索結果, 2)
        Assert.Same(detail, clone食材データ表示)
        Assert.Equal("ショウガ", detail.Label食品名.Text)

        search.ButtonClear.PerformClick()
        Assert.Equal({"", ""}, {search.ComboBox病名1.Text, search.ComboBox症状1.Text})
        Assert.False(search.Button病名症状選択.Visible)
    End Sub

    <Fact>
    Public Sub DiseaseSheetShowsTheDiagnosisTheTermsAndBothListsAndPrints()
        ' Under 温, ダイコン (涼) is suitable, while ゴボウ (寒) passes the cold/heat rule but forbids 気虚.
        NewDatabase(Terms & Food(1, "ダイコン", "涼･甘", "気虚", 適応病名:="高血圧") & Food(2, "ゴボウ", "寒･苦", "気虚", 禁忌弁証名:="気虚"))
        DiseaseSearch("温", "気虚", True, True).Button食材名リストの印刷.PerformClick()

        Dim sheet As Form食材指導箋 = g食材指導箋弁証と病名症状から
        Assert.Equal("寒熱は「温」で、「気虚」", sheet.Label弁証名.Text)
        ' The chosen disease and symptom are joined with ･.
        Assert.Equal("高血圧･冷え", sheet.Label病名症状.Text)
        Assert.Equal("ダイコン,  ", sheet.Label病気症状から見て体質にやさしい食品.Text)
        Assert.Equal("ゴボウ,  ", sheet.Label量を控えたい食材.Text)

        Assert.NotNull(NewPdf(Sub() sheet.Button印刷.PerformClick()))
        ' After printing, the sheet's variable is left Nothing.
        Assert.Null(g食材指導箋弁証と病名症状から)
    End Sub

    ''' <summary>
    ''' One food of each 性味 with the checked pattern and nothing forbidden, so that the cold/heat
    ''' rule alone sorts them: into the suitable list, the reduce list (寒熱不適) or neither.
    ''' </summary>
    <Theory>
    <InlineData(False, "寒", "微温 温 微熱 熱", "寒 微寒 涼")>
    <InlineData(False, "涼", "平 微温 温 微熱 熱", "寒")>
    <InlineData(False, "平", "微寒 涼 平 微温 温 微熱", "寒 熱")>
    <InlineData(False, "温", "寒 微寒 涼 平", "熱")>
    <InlineData(False, "熱", "寒 微寒 涼", "微温 温 微熱 熱")>
    <InlineData(True, "寒", "微温 温 微熱 熱", "寒 微寒 涼")>
    <InlineData(True, "涼", "平 微温 温 微熱 熱", "寒")>
    <InlineData(True, "平", "微寒 涼 平 微温 温 微熱", "寒 熱")>
    <InlineData(True, "温", "寒 微寒 涼 平", "熱")>
    <InlineData(True, "熱", "寒 微寒 涼", "微温 温 微熱 熱")>
    Public Sub ColdHeatRuleSortsEachNatureAtItsEdges(withDisease As Boolean, temperature As String, suitable As String, reduce As String)
        Dim natures As String() = {"寒", "微寒", "涼", "平", "微温", "温", "微熱", "熱"}
        ' Eight foods, each named by its nature, all adapt 気虚 and 冷え, so the symptom-only disease
        ' search finds them just as the pattern search does.
        NewDatabase(Terms & String.Concat(natures.Select(Function(n, i) Food(i + 1, n, n & "･甘", "気虚", 適応症状:="冷え"))))

        Dim found, reduced As DataGridView
        If withDisease Then
            Dim search = DiseaseSearch(temperature, "気虚", False, True)
            found = search.DataGridView病名症状検索結果
            reduced = search.DataGridView八綱弁証禁忌検索結果
        Else
            Dim search = PatternSearch(temperature, "気虚")
            found = search.DataGridView八綱弁証検索結果
            reduced = search.DataGridView八綱弁証禁忌検索結果
        End If

        ' For 涼, the suitable list runs from 平 to 熱 and the reduce list holds 寒 alone; 微寒 and 涼
        ' land in neither.
        Assert.Equal(suitable.Split(" "c), Column(found, 0))
        Assert.Equal(reduce.Split(" "c), Column(reduced, 0))
        ' No food forbids 気虚, so every reduce reason must be 寒熱不適.
        Assert.All(Column(reduced, 3), Sub(reason) Assert.Equal("寒熱不適", reason))
    End Sub

    <Fact>
    Public Sub AnyMatchTakesFoodsWithOneCheckedPatternAndAllMatchOnlyThoseWithEvery()
        ' A holds only 陽虚, B only 気虚 of the two checked patterns, and C holds both; any-match
        ' takes all three and all-match only C.
        NewDatabase(Terms & Food(1, "A", "平", "陽虚", 適応症状:="冷え") & Food(2, "B", "平", "気虚･湿", 適応症状:="冷え") & Food(3, "C", "平", "陽虚･湿･気虚", 適応症状:="冷え"))

        Assert.Equal({"A", "B", "C"}, Column(PatternSearch("平", "陽虚･気虚").DataGridView八綱弁証検索結果, 0))
        Assert.Equal({"C"}, Column(PatternSearch("平", "陽虚･気虚", all:=True).DataGridView八綱弁証検索結果, 0))
        Assert.Equal({"A", "B", "C"}, Column(DiseaseSearch("平", "陽虚･気虚", False, True).DataGridView病名症状検索結果, 0))
        Assert.Equal({"C"}, Column(DiseaseSearch("平", "陽虚･気虚", False, True, all:=True).DataGridView病名症状検索結果, 0))
    End Sub

    <Fact>
    Public Sub MissingInputGivesItsMessageAndNoSearch()
        NewDatabase(Terms & Food(1, "ダイコン", "涼･甘", "気虚", 適応病名:="高血圧"))

        Dim search As Form寒熱八綱弁証から検索 = Nothing
        ' PatternSearch runs inside Messages, so the window is caught through the variable.
        Assert.Equal({"寒涼平温熱を選んでください。"}, Messages(Sub() search = PatternSearch("", "気虚")))
        Assert.Equal(0, Column(search.DataGridView八綱弁証検索結果, 0).Length)
        Assert.Equal({"弁証チェックボックスに一つ以上のチェックを"}, Messages(Sub() search = PatternSearch("平", "")))
        Assert.Equal(0, Column(search.DataGridView八綱弁証検索結果, 0).Length)

        Dim diseases As Form寒熱八綱弁証と病名症状から検索 = Nothing
        ' Each refusal shows its own message: no temperature, then no disease or symptom, then no
        ' pattern.
        Assert.Equal({"寒涼平温熱を選んでください。"}, Messages(Sub() diseases = DiseaseSearch("", "気虚", True, False)))
        Assert.Equal({"病名や症状を選んでください。"}, Messages(Sub() diseases = DiseaseSearch("平", "気虚", False, False)))
        Assert.Equal({"弁証チェックボックスに一つ以上のチェックを"}, Messages(Sub() diseases = DiseaseSearch("平", "", True, False)))
        ' The last refused search left its grid empty.
        Assert.Equal(0, Column(diseases.DataGridView病名症状検索結果, 0).Length)
    End Sub

End Class
