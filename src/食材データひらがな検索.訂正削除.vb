' Handles the editing, saving and deleting of one food record shown on this form. Small edit group
' boxes collect text for adapted pattern names, contraindicated pattern names, disease names and
' symptoms. Candidate lists append each pick to a textbox, joined by "･", and each decide button
' copies that textbox into a display label. Saving writes those labels to the 食材データ row whose ID
' is in LabelDataBaseID, and deleting removes that row. Every database method reuses the shared
' cn, command and reader, setting the connection string again and opening and closing the
' connection each time.
Imports System.Data.OleDb

Partial Public Class 食材データひらがな検索
    Inherits System.Windows.Forms.Form

    Private Sub Button適応弁証名決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応弁証名決定.Click
        GroupBox適応弁証名編集.Visible = False
        Label適応弁証名.Text = TextBox適応弁証名.Text
        ' The button is placed 5 pixels past the label's new right edge so it follows the text;
        ' for example, Left 100 and Width 80 give 185.
        Button適応弁証名.Left = Label適応弁証名.Left + Label適応弁証名.Width + 5
    End Sub

    '適応した弁証名の編集画面を閉じる
    Private Sub LabelCancel適応弁証名編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel適応弁証名編集.Click
        ' Hides the box without copying anything, so the label keeps its old text and the textbox
        ' keeps the unsaved edits.
        GroupBox適応弁証名編集.Visible = False
    End Sub


    '禁忌した弁証名の編集画面を閉じる
    Private Sub LabelCancel禁忌弁証名編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCancel禁忌弁証名編集.Click
        GroupBox禁忌弁証名.Visible = False
    End Sub

    '禁忌弁証名の編集結果を表示する
    Private Sub Button禁忌弁証名決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button禁忌弁証名決定.Click
        GroupBox禁忌弁証名.Visible = False
        Label禁忌弁証名.Text = TextBox禁忌弁証名.Text
        Button禁忌弁証名.Left = Label禁忌弁証名.Left + Label禁忌弁証名.Width + 5
    End Sub
    '禁忌弁証名候補をtextbox禁忌弁証名.textに統合する。
    Private Sub ComboBox禁忌弁証名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox禁忌弁証名候補.SelectedIndexChanged
        ' RTrim makes blank or space-only text count as empty, so the first pick replaces it and
        ' later picks append; for example, picking 気虚 and then 血虚 gives "気虚･血虚".
        If RTrim(TextBox禁忌弁証名.Text) = "" Then
            TextBox禁忌弁証名.Text = ComboBox禁忌弁証名候補.Text
        Else
            TextBox禁忌弁証名.Text = TextBox禁忌弁証名.Text + "･" + ComboBox禁忌弁証名候補.Text
        End If
    End Sub

    '弁証名編集結果の反映(Label適応病名の編集)
    Private Sub Button適応病名編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応病名編集.Click
        GroupBox適応病名.Visible = False
        Label適応病名.Visible = True
        ' The label is overwritten with the whole textbox, so text built from several picks
        ' replaces the previous disease names entirely.
        Label適応病名.Text = TextBox病名.Text
    End Sub

    '適応病名の編集画面を閉じる
    Private Sub Label適応病名編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label適応病名編集.Click
        GroupBox適応病名.Visible = False
        Label適応病名.Visible = True
    End Sub

    '適応症状の編集画面を閉じる
    Private Sub Label適応症状編集_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label適応症状編集.Click
        GroupBox適応症状編集.Visible = False
        Label適応症状.Visible = True
    End Sub

    '弁証名編集結果の反映(Label適応症状の編集)
    Private Sub Button適応症状編集決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応症状編集決定.Click
        GroupBox適応症状編集.Visible = False
        Label適応症状.Visible = True
        Label適応症状.Text = TextBox症状.Text
    End Sub

    '病名・症状登録ボタンをクリックすると新規登録画面へジャンプ。その後は元に戻るように表示。
    Private Sub Button症状病名候補追加2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button症状病名候補追加2.Click
        病名_症状登録.ShowDialog()
        ' ShowDialog blocks until the registration form closes, so the reload below sees any rows
        ' added there.
        MsgBox("病名・症状を再読み込みします。")
        ListBox病名候補と症状候補の読み込み()
        Exit Sub
    End Sub
    '病名・症状登録ボタンをクリックすると新規登録画面へジャンプ。その後は元に戻るように表示。
    Private Sub Button症状病名候補追加1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button症状病名候補追加1.Click
        病名_症状登録.ShowDialog()
        MsgBox("病名・症状を再読み込みします。")
        ListBox病名候補と症状候補の読み込み()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Fills both candidate lists from the two department lists. The department ID is the selected
    ''' index plus one: the third item (index 2) queries 診療科ID = 3, and no selection gives 0.
    ''' </summary>
    Private Sub ListBox病名候補と症状候補の読み込み()
        ' Both lists are rebuilt even when only one department changed. Clearing them raises the
        ' candidates' SelectedIndexChanged with index -1.
        ListBox病名候補.Items.Clear()
        ListBox症状候補.Items.Clear()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        Try
            cn.Open()
            command = cn.CreateCommand()
            command.CommandText = "SELECT ID, 登録病名 FROM 病名登録データ where  診療科ID = " & ListBox診療科1.SelectedIndex + 1
            reader = command.ExecuteReader()
            While reader.Read = True
                ListBox病名候補.Items.Add(reader("登録病名"))
            End While
            reader.Close()
            command = cn.CreateCommand()
            command.CommandText = "SELECT ID, 登録症状 FROM 症状登録データ where  診療科ID = " & ListBox診療科2.SelectedIndex + 1
            reader = command.ExecuteReader()
            While reader.Read = True
                ListBox症状候補.Items.Add(reader("登録症状"))
            End While
            reader.Close()
        Finally
            ' An error above leaves the shared connection closed for the next query.
            cn.Close()
        End Try

    End Sub

    '診療科の切り替えの検索結果表示
    Private Sub ListBox診療科1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox診療科1.SelectedIndexChanged
        ' A change in either department list reloads both candidate lists.
        ListBox病名候補と症状候補の読み込み()
    End Sub

    '診療科の切り替えの検索結果表示
    Private Sub ListBox診療科2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox診療科2.SelectedIndexChanged
        ListBox病名候補と症状候補の読み込み()
    End Sub

    '病名候補をtextbox病名.textに統合する。
    Private Sub ListBox病名候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox病名候補.SelectedIndexChanged
        ' Index -1 comes from clearing the list on a department change and adds nothing.
        If ListBox病名候補.SelectedIndex < 0 Then Exit Sub
        If RTrim(TextBox病名.Text) = "" Then
            TextBox病名.Text = ListBox病名候補.Text
        Else
            TextBox病名.Text = TextBox病名.Text + "･" + ListBox病名候補.Text
        End If
    End Sub

    '症状候補をtextbox症状.textに統合する。
    Private Sub ListBox症状候補_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox症状候補.SelectedIndexChanged
        ' Skips the -1 index left when this list is cleared during a reload.
        If ListBox症状候補.SelectedIndex < 0 Then Exit Sub
        If RTrim(TextBox症状.Text) = "" Then
            TextBox症状.Text = ListBox症状候補.Text
        Else
            TextBox症状.Text = TextBox症状.Text + "･" + ListBox症状候補.Text
        End If
    End Sub

    Private Sub TextBox症状_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox症状.TextChanged
    End Sub

    '個別データを表示しているグループボックスを閉じる。
    Private Sub Buttonリストに戻る_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonリストに戻る.Click
        GroupBox個別食材データ表示.Visible = False
    End Sub

    Private Sub Buttonデータを保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonデータを保存.Click
        すべての編集を閉じる()    '表示していた編集画面を閉じる

        ' Unless GroupOpen already reads "close" after すべての編集を閉じる, this click only sets it to
        ' "close" and saves nothing, so a second click is then needed to save.
        If GroupOpen <> "close" Then '前の処理と重なっていないか、二重チェック
            GroupOpen = "close"
        Else

            '保存時の空欄チェック
            If Label変更食材名.Text = "" Then
                MsgBox("食材名の記入がありません。")
                Exit Sub
            End If
            If Label検索平仮名.Text = "" Then
                MsgBox("検索平仮名の記入がありません。")
                Exit Sub
            End If
            ' At least one of 寒, 涼, 平, 温 or 熱 must appear. For example, "甘・温" passes because InStr
            ' finds 温 at position 3, while "甘" alone fails.
            If InStr(Label性味.Text, "寒") = 0 And InStr(Label性味.Text, "涼") = 0 And InStr(Label性味.Text, "平") = 0 _
            And InStr(Label性味.Text, "温") = 0 And InStr(Label性味.Text, "熱") = 0 Then
                MsgBox("寒熱の記入がありません。")
                Exit Sub
            End If

            '保存 データベースに書き込み
            Try
                cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
                cn.Open()
                command = cn.CreateCommand()
                command.CommandText = "UPDATE 食材データ set 食材の大まかな分類 = ?, 食品名 = ?" & _
                ", 検索 = ?" & _
                ", 性味 = ?" & _
                ", 経絡 = ?" & _
                ", 食品機能 = ?" & _
                ", 適応弁証名 = ?" & _
                ", 適応症状 = ?" & _
                ", 適応病名 = ?" & _
                ", 禁忌弁証名 = ?" & _
                ", 注意点 = ? where ID = ?"
                ' OleDb binds "?" placeholders by position, so these AddWithValue calls must stay
                ' in the same order as the columns in the UPDATE, with the ID last.
                command.Parameters.AddWithValue("?", Label食材のおおまかな分類の数字.Text)
                command.Parameters.AddWithValue("?", Label変更食材名.Text)
                command.Parameters.AddWithValue("?", Label検索平仮名.Text)
                command.Parameters.AddWithValue("?", Label性味.Text)
                command.Parameters.AddWithValue("?", Label経絡.Text)
                command.Parameters.AddWithValue("?", TextBox食品機能.Text)
                command.Parameters.AddWithValue("?", Label適応弁証名.Text)
                command.Parameters.AddWithValue("?", Label適応症状.Text)
                command.Parameters.AddWithValue("?", Label適応病名.Text)
                command.Parameters.AddWithValue("?", Label禁忌弁証名.Text)
                ' Appending a space keeps the stored note from being an empty string when the
                ' textbox is blank.
                command.Parameters.AddWithValue("?", TextBox注意点.Text & " ")
                command.Parameters.AddWithValue("?", LabelDataBaseID.Text)
                command.ExecuteScalar()
                cn.Close()
                command.Dispose()
                cn.Dispose()
                MsgBox(Label変更食材名.Text & "の変更を登録しました。")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "エラー")
                cn.Close()
                Exit Sub
            End Try

            ' Me.Close raises FormClosing, which also clears the clone reference and shows the
            ' cover form.
            Me.Close()
            clone食材データひらがな検索 = Nothing
            表紙_薬膳食材検索方法の選択.Show()

        End If
    End Sub

    Private Sub Button最初のページに戻る_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button最初のページに戻る.Click
        Me.Close()
        clone食材データひらがな検索 = Nothing
        表紙_薬膳食材検索方法の選択.Show()
    End Sub


    'データを削除する。
    Private Sub Button削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button削除.Click
        Dim result As Integer

        result = MsgBox(Label変更食材名.Text & "のデータを削除してもいいですか？", MsgBoxStyle.OkCancel, "確認")

        ' OkCancel offers only OK and Cancel, so any answer other than Cancel goes on to the
        ' delete.
        If result = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Try
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
            cn.Open()
            command = cn.CreateCommand()
            command.CommandText = "DELETE FROM 食材データ where ID = ?"
            ' The ID is taken from the label text and bound to the single placeholder, so only the
            ' row with that ID is removed.
            command.Parameters.AddWithValue("?", LabelDataBaseID.Text)
            command.ExecuteScalar()
            cn.Close()
            command.Dispose()
            cn.Dispose()
            MsgBox(Label変更食材名.Text & "のデータを削除しました。")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー")
            cn.Close()
            Exit Sub
        End Try

        ' Unlike the save path, this path clears the clone reference only through FormClosing.
        Me.Close()
        表紙_薬膳食材検索方法の選択.Show()
    End Sub

    'すべて閉じる
    Private Sub 食材データひらがな検索_FormClosing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        ' This handler runs for every close path, including Me.Close in the save, delete and
        ' new-registration handlers, so the cover form reappears each time.
        clone食材データひらがな検索 = Nothing
        表紙_薬膳食材検索方法の選択.Show()
    End Sub

    Private Sub Button新規登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button新規登録.Click
        ' FormClosing runs inside Me.Close, so the cover form is shown before the new registration
        ' form is created and its init is called.
        Me.Close()
        clone食材データひらがな検索 = Nothing
        clone食材の新規登録 = New 食材の新規登録
        clone食材の新規登録.init()

    End Sub

    Private Sub TextBoxひらがな検索_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxひらがな検索.TextChanged

    End Sub

End Class
