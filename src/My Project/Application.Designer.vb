Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.YakuzenDotNet_Ver3.表紙_薬膳食材検索方法の選択
        End Sub

    End Class

End Namespace
