''' <summary>
''' Acts as the launcher for the food-search tool: its two buttons open the two search forms, and
''' its menu items either show fixed advice text in message boxes, open other forms, or launch a web
''' page. Each opener assigns a new form instance to a variable declared elsewhere, so every click
''' creates a fresh window rather than reusing one. Only the food lookup and new-food registration
''' items hide this form after opening another form; the other items leave it visible. The lookup
''' form gets Init before Show, while the registration form gets init and no Show here.
''' </summary>
Public Class 表紙_薬膳食材検索方法の選択

    Private Sub Button寒熱八綱弁証から_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button寒熱八綱弁証から.Click
        ' Overwriting the shared variable leaves any earlier window of this kind open, but it is
        ' no longer reachable through this variable.
        clone寒熱八綱弁証から検索 = New Form寒熱八綱弁証から検索
        clone寒熱八綱弁証から検索.Show()

    End Sub
     
    Private Sub Button寒熱八綱弁証と病名症状から_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button寒熱八綱弁証と病名症状から.Click
        clone寒熱八綱弁証と病名症状から検索 = New Form寒熱八綱弁証と病名症状から検索
        clone寒熱八綱弁証と病名症状から検索.Show()

    End Sub
     

    ''' <summary>
    ''' Nothing runs at load, so all behaviour starts from the click handlers below.
    ''' </summary>
    Private Sub Form薬膳食材検索方法の選択_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub 中医学用語と日本漢方用語ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中医学用語と日本漢方用語ToolStripMenuItem.Click
        ' This and the other advice handlers only display fixed text and read or change no state;
        ' the lines are joined with + and vbCrLf, where a doubled vbCrLf gives a blank line
        ' between paragraphs.
        MsgBox("中医学と日本漢方では、同じ漢字の同じ用語であっても、その意味するところが大きく違います。" + vbCrLf + vbCrLf + _
               "特に虚実の意味が全く異なることに注意してください。", vbOKOnly, "中医学用語と日本漢方用語")

    End Sub

    Private Sub 薬膳の重要なポイントToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 薬膳の重要なポイントToolStripMenuItem.Click
        MsgBox("薬膳というと、どの食品が身体にいいかを探しがちですが、" + vbCrLf + _
               "  現代日本における薬膳の神髄とは、「どの食材が体質に合わないかを探すことです」" + vbCrLf + vbCrLf + _
               "ここの診断で表示される下段の「体質のため減らしたい食品」に注目をして、生活指導の役に立ててください。", vbOKOnly, "薬膳の重要なポイント")

    End Sub

    Private Sub 寒熱寒涼平温熱は複雑ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 寒熱寒涼平温熱は複雑ToolStripMenuItem.Click
        MsgBox("冷え症というと、寒や涼の体質と判断しがちですが、それほど単純ではありません。" + vbCrLf + vbCrLf + _
               "  たとえば、温や熱の体質でも、気滞などのために血流が悪くなると、冷え症の症状が出るからです。", vbOKOnly, "寒熱(寒涼平温熱)は複雑")
    End Sub

    Private Sub 証は複雑ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 証は複雑ToolStripMenuItem.Click
        MsgBox("体調はその時の状況によって変化するように、" + vbCrLf + _
               "  弁証名も、その時々で変化するので、過去の弁証名にとらわれないようにしましょう" + vbCrLf + vbCrLf + _
               "また弁証名は一つだけということは少なく、複数の弁証名が絡んでいるものです。" + vbCrLf + "　　　　いま、どの弁証名を対象にすべきかの判断も必要です。", vbOKOnly, "証は複雑")
    End Sub

    Private Sub 料理法で変わる寒熱ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 料理法で変わる寒熱ToolStripMenuItem.Click
        MsgBox("おなじ食材でも、熱を加えると、より温める性質に変化します。" + vbCrLf + _
               "  たとえば、大根おろしは冷やす働きがありますが、熱を加えると温める性質に変化していきます。" + vbCrLf + vbCrLf + _
               "油を使った料理法は、煮炊きよりも温める力が強くなります。", vbOKOnly, "料理法で変わる寒熱")
    End Sub


    Private Sub 食材がどの分類にはいるかの検索ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 食材がどの分類にはいるかの検索ToolStripMenuItem.Click
        clone食材データひらがな検索 = New 食材データひらがな検索
        ' Init is called before Show so that the form is prepared before it appears.
        clone食材データひらがな検索.Init()
        clone食材データひらがな検索.Show()
        ' Hide keeps this form and its state in memory instead of closing it, so it can be shown
        ' again later.
        Me.Hide()
    End Sub

    Private Sub 食材の新規登録ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 食材の新規登録ToolStripMenuItem.Click
        clone食材の新規登録 = New 食材の新規登録
        ' Show is not called here, so whether the registration window appears depends on init;
        ' this form is hidden either way.
        clone食材の新規登録.init()
        Me.Hide()
    End Sub

    Private Sub 内容CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 内容CToolStripMenuItem.Click
        clone参考文献 = New Form参考文献
        clone参考文献.Show()
    End Sub

    Private Sub Web版薬膳ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Web版薬膳ToolStripMenuItem.Click

        MsgBox("すけがわソフトの協力で、Web版薬膳を公開しています。" + vbCrLf + vbCrLf + "　なお、Web版ではデータの更新はできません。" + vbCrLf + vbCrLf + "現在、食材データは旧版のままです")
        ' With Wait set to False, Shell returns at once without waiting for explorer, the -1
        ' timeout has no effect, and the returned process ID is discarded.
        Shell("explorer http://yakuzen.example/yakuzen/index.htm", AppWinStyle.NormalFocus, False, -1)
    End Sub

    Private Sub 病名症状検索用語登録ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 病名症状検索用語登録ToolStripMenuItem.Click
        clone病名_症状登録 = New 病名_症状登録
        ' Unlike the lookup form, this form is shown without any init call first.
        clone病名_症状登録.Show()
    End Sub

    Private Sub バージョン情報AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        MsgBox("Ver 3.0" + vbCrLf + vbCrLf + "食材データは、Ver 2.0")
    End Sub

    Private Sub 本来の薬膳ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 本来の薬膳ToolStripMenuItem.Click
        MsgBox("本来、薬膳は煎じ薬を処方するように、弁証によって食材を組み合わせ、未病の状態を改善するものです。" + vbCrLf + _
               "  一つの食材で何に効くかを論じることは、薬膳の本質から離れます。" + vbCrLf + vbCrLf + _
               "また、病名のついた状態では、医師に煎じ薬を処方してもらうべきです。", vbOKOnly, "本来の薬膳")
    End Sub
End Class
