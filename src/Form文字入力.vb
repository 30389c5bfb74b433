''' <summary>
''' Takes one line of text and writes it back to clone食材データひらがな検索, choosing the target label by the
''' exact wording shown in Label文字入力説明. After the text is copied, the matching change button is
''' moved to sit just right of the label. Both buttons reset 文字入力FormOpen and clear clone文字入力 on
''' close.
''' </summary>
Public Class Form文字入力

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click

        文字入力FormOpen = "no"
        Me.Close()
        clone文字入力 = Nothing

    End Sub

    Private Sub Button決定_Click(sender As Object, e As EventArgs) Handles Button決定.Click

        If Label文字入力説明.Text = "表示や印刷に使用する食材名を入力してください" Then
            clone食材データひらがな検索.Label変更食材名.Text = TextBox文字入力.Text
            ' The button follows the label's new width with a 4-pixel gap, e.g. Left 100 and Width
            ' 60 give 164.
            clone食材データひらがな検索.Button変更食材名.Left = clone食材データひらがな検索.Label変更食材名.Left + clone食材データひらがな検索.Label変更食材名.Width + 4
        End If

        ' Any other caption text updates nothing and just closes.
        If Label文字入力説明.Text = "検索の役に立ちそうな平仮名を入力してください" Then
            clone食材データひらがな検索.Label検索平仮名.Text = TextBox文字入力.Text
            clone食材データひらがな検索.Button平仮名変更.Left = clone食材データひらがな検索.Label検索平仮名.Left + clone食材データひらがな検索.Label検索平仮名.Width + 4
        End If

        文字入力FormOpen = "no"
        Me.Close()
        clone文字入力 = Nothing

    End Sub

    Private Sub Form文字入力_Closing(sender As Object, e As EventArgs) Handles MyBase.Closing

        'NO!　　Me.Close()と書くとそこでまたCloseイベントが発生してしまう

    End Sub
    Private Sub Form文字入力_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Activate()

    End Sub

    Private Sub TextBox文字入力_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox文字入力.KeyPress
        ' Empty text ignores Enter, and Enter only moves focus rather than confirming.
        If TextBox文字入力.Text = "" Then Exit Sub
        If e.KeyChar <> ChrW(Keys.Enter) Then Exit Sub
        Button決定.Focus()


    End Sub
End Class
