''' <summary>
''' Takes one line of text for new-ingredient registration and writes it to a label on clone食材の新規登録,
''' which label being chosen by the caption wording. Confirming closes only this form, while
''' cancelling abandons the whole registration by closing both forms and returning to
''' 表紙_薬膳食材検索方法の選択.
''' </summary>
Public Class Form文字入力_for_New_Data

    Private Sub Form文字入力_for_New_Data_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button決定_Click(sender As Object, e As EventArgs) Handles Button決定.Click

        If Label文字入力説明.Text = "表示や印刷に使用する食材名を入力してください" Then
            clone食材の新規登録.Label変更食材名.Text = TextBox文字入力.Text
            ' The button is moved 4 pixels past the label's right edge, e.g. Left 80 and Width 120
            ' give 204.
            clone食材の新規登録.Button変更食材名.Left = clone食材の新規登録.Label変更食材名.Left + clone食材の新規登録.Label変更食材名.Width + 4
        End If

        If Label文字入力説明.Text = "検索の役に立ちそうな平仮名を入力してください" Then
            clone食材の新規登録.Label検索平仮名.Text = TextBox文字入力.Text
            clone食材の新規登録.Button平仮名変更.Left = clone食材の新規登録.Label検索平仮名.Left + clone食材の新規登録.Label検索平仮名.Width + 4
        End If


        Me.Close()
        clone文字入力 = Nothing
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click

        Me.Close()
        clone文字入力 = Nothing
        ' The parent form is closed and its reference cleared, so registration restarts from the
        ' cover form.
        clone食材の新規登録.Close()
        clone食材の新規登録 = Nothing
        表紙_薬膳食材検索方法の選択.Show()

    End Sub

    Private Sub TextBox文字入力_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox文字入力.KeyPress
        ' With empty text, keys pass through and Enter moves nothing.
        If TextBox文字入力.Text = "" Then
        Else
            If e.KeyChar <> ChrW(Keys.Enter) Then
                Exit Sub
            End If
            Button決定.Focus()
        End If
    End Sub

    Private Sub TextBox文字入力_TextChanged(sender As Object, e As EventArgs) Handles TextBox文字入力.TextChanged

    End Sub
End Class
