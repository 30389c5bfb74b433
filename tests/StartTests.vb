''' <summary>
''' Runs the application's real entry point while a 100 ms timer inspects the first open form,
''' records its menu items, two button captions and title label, then closes it so the run returns
''' and the captured texts can be compared in order.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartsOnTheStartWindowWithItsMenuAndSearchButtons()
        NewDatabase()
        Dim shown As New List(Of String)
        Dim watch As New Timer With {.Interval = 100}
        AddHandler watch.Tick,
            Sub()
                ' Stopping first makes the inspection run only once.
                watch.Stop()
                Dim start As 表紙_薬膳食材検索方法の選択 = Application.OpenForms(0)
                shown.AddRange(start.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(m) m.Text))
                shown.Add(start.Button寒熱八綱弁証から.Text)
                shown.Add(start.Button寒熱八綱弁証と病名症状から.Text)
                ' The title counts only if the label is at least one font line tall; otherwise a
                ' marker is recorded so the assertion fails.
                shown.Add(If(start.Label2.ClientSize.Height >= start.Label2.Font.Height, start.Label2.Text, "title clipped"))
                start.Close()
            End Sub
        watch.Start()

        ' Blocks until the timer closes the start window.
        Global.YakuzenDotNet_Ver3.My.MyApplication.Main(New String() {})

        Assert.Equal({"薬膳の実践", "食材データ編集", "ヘルプ(&H)", "寒熱八綱弁証から", "寒熱八綱弁証と病名症状から", "　中医学(中国漢方)理論による食材選択　"}, shown)
    End Sub

End Class
