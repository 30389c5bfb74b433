''' <summary>
''' The start window's menus 薬膳の実践 and ヘルプ.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit constructs the class for each test, so each test gets a database made from the script
    ''' alone.
    ''' </summary>
    Public Sub New()
        NewDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub EachAdviceItemShowsItsOwnNote()
        Dim start = StartWindow()
        ' Each item maps to a phrase from its note, and only that part of the long text is
        ' checked.
        Dim notes As New Dictionary(Of ToolStripMenuItem, String) From {
            {start.本来の薬膳ToolStripMenuItem, "一つの食材で何に効くかを論じることは"},
            {start.薬膳の重要なポイントToolStripMenuItem, "どの食材が体質に合わないかを探すことです"},
            {start.中医学用語と日本漢方用語ToolStripMenuItem, "虚実の意味が全く異なる"},
            {start.寒熱寒涼平温熱は複雑ToolStripMenuItem, "気滞などのために血流が悪くなると"},
            {start.証は複雑ToolStripMenuItem, "過去の弁証名にとらわれないように"},
            {start.料理法で変わる寒熱ToolStripMenuItem, "大根おろしは冷やす働きがあります"}}

        For Each item In notes
            Dim shown = Messages(Sub() item.Key.PerformClick())
            ' Assert.Single fails if a click shows no box or more than one.
            Assert.Contains(item.Value, Assert.Single(shown))
        Next
    End Sub

    <Fact>
    Public Sub WebVersionShowsItsNoteThenStartsExplorerWithTheAddress()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim record As String = IO.Path.Combine(folder, "address")
        ' A fake explorer placed first on PATH writes its arguments to a file, so the address that
        ' the program starts can be read without a browser.
        IO.File.WriteAllText(IO.Path.Combine(folder, "explorer"), "#!/bin/sh" & vbLf & "echo ""$@"" > " & record & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & IO.Path.Combine(folder, "explorer")).WaitForExit()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            Dim shown = Messages(Sub() StartWindow().Web版薬膳ToolStripMenuItem.PerformClick())
            Assert.Contains("Web版薬膳を公開しています", Assert.Single(shown))
            ' The script runs as a process of its own, so the test waits for its file.
            WaitFor(Function() IO.File.Exists(record) AndAlso New IO.FileInfo(record).Length > 0)
            Assert.Equal("http://yakuzen.example/yakuzen/index.htm", IO.File.ReadAllText(record).Trim())
        Finally
            ' PATH is restored even if an assertion fails.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Public Sub ReferencesOpensItsWindowWithTheSources()
        StartWindow().内容CToolStripMenuItem.PerformClick()

        Assert.True(clone参考文献.Visible)
        Assert.Equal("参考文献", clone参考文献.Text)
        Assert.Contains("日本食品標準成分表", clone参考文献.TextBox参考文献.Text)
    End Sub

    <Fact>
    Public Sub VersionShowsTheVersionNote()
        Dim shown = Messages(Sub() StartWindow().バージョン情報AToolStripMenuItem.PerformClick())

        ' The text is compared whole, line breaks included.
        Assert.Equal({"Ver 3.0" & vbCrLf & vbCrLf & "食材データは、Ver 2.0"}, shown)
    End Sub

End Class
