' Registers a new food record: the user fills in the name, search hiragana, nature and the
' indication fields through editor panels that open and close on this form, and the save button
' copies those values into a new row of the 食材データ table in 薬膳.mdb. GroupOpen is shared state
' across the handlers: any value other than "close" makes the next save or open click only reset
' it. After a successful save, or when returning to the first page, this form closes and the
' selection cover form is shown.
Imports System.Data.OleDb

Partial Public Class 食材の新規登録
    Inherits System.Windows.Forms.Form

#Region "「病名」・「症状」登録"

    Private Sub Button症状病名候補追加2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button症状病名候補追加2.Click
        病名_症状登録.ShowDialog()
        MsgBox("病名・症状を再読み込みします。")
        ListBox病名候補と症状候補の読み込み()
    End Sub

#End Region

#Region "適応症状の登録"

    Private Sub ListBox症状候補_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox症状候補.SelectedIndexChanged
        ' Index -1 comes from clearing the list on a department change and adds nothing.
        If ListBox症状候補.SelectedIndex < 0 Then Exit Sub
        ' Picked symptoms accumulate, joined by "･": with "咳" already present, picking "痰" gives
        ' "咳･痰".
        If TextBox症状.Text = "" Then
            TextBox症状.Text = ListBox症状候補.Text
        Else
            TextBox症状.Text = TextBox症状.Text + "･" + ListBox症状候補.Text
        End If
    End Sub

    ''' <summary>
    ''' Closes the editor without copying TextBox症状, so the label keeps its previous text.
    ''' </summary>
    Private Sub Label適応症状編集_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label適応症状編集.Click
        GroupBox適応症状編集.Visible = False
        Label適応症状.Visible = True
    End Sub

    Private Sub Button適応症状編集決定_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button適応症状編集決定.Click
        GroupBox適応症状編集.Visible = False
        ' The gray "変更" caption marks the symptoms as already set.
        Button適応症状編集.ForeColor = Color.Gray
        Button適応症状編集.Text = "変更"
        Label適応症状.Visible = True
        Label適応症状.Text = TextBox症状.Text
    End Sub

#End Region

#Region "データを保存をクリックした時の動作"

    '「データを保存」をクリックすれば、データをデータベースにコピーする
    Private Sub Buttonデータを保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonデータを保存.Click
        すべての編集を閉じる()
        ' If GroupOpen is still not "close" after the editors are closed, this click only resets
        ' the flag and nothing is saved; the user must click again.
        If GroupOpen <> "close" Then
            GroupOpen = "close"
            Exit Sub
        ElseIf Label変更食材名.Text = "" Then '食材名に不備があった時
            MsgBox("食材名の記入がありません。")
            Exit Sub
        ElseIf InStr(Label性味.Text, "寒") = 0 And InStr(Label性味.Text, "涼") = 0 And InStr(Label性味.Text, "平") = 0 And InStr(Label性味.Text, "温") = 0 And _
            InStr(Label性味.Text, "熱") = 0 Then '性味に不備があった時
            MsgBox("寒熱の記入がありません。")
            Exit Sub
        End If
        ' The new ID is one more than the largest existing ID: IDs 3, 7 and 5 give 8, and an empty
        ' table gives 1.
        Dim newID As Long = 0

        Try
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + FilePath + "\薬膳.mdb';"
            cn.Open()

            command = cn.CreateCommand
            command.CommandText = "SELECT ID FROM 食材データ"

            'SQL文の実行結果を取得
            reader = command.ExecuteReader

            'データの読み込み
            Do While reader.Read
                If newID < reader("ID") Then
                    newID = reader("ID")
                End If
            Loop
            reader.Close()

            newID = newID + 1

            command = cn.CreateCommand

            'SQL文の設定　CommandTextには、SQL文を指定する
            command.CommandText = "INSERT INTO 食材データ" _
            + "(ID, 食材の大まかな分類, 食品名, 検索, 性味, 経絡, 食品機能, 適応弁証名, 適応症状, 適応病名, 禁忌弁証名, 注意点) " _
            + " VALUES( " + newID.ToString + ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            command.Parameters.AddWithValue("@食材の大まかな分類", Label食材のおおまかな分類の数字.Text)
            command.Parameters.AddWithValue("@食品名", Label変更食材名.Text)
            command.Parameters.AddWithValue("@検索", Label検索平仮名.Text)
            command.Parameters.AddWithValue("@性味", Label性味.Text)
            command.Parameters.AddWithValue("@経絡", Label経絡.Text)
            command.Parameters.AddWithValue("@食品機能", TextBox食品機能.Text)
            command.Parameters.AddWithValue("@適応弁証名", Label適応弁証名.Text)
            command.Parameters.AddWithValue("@適応症状", Label適応症状.Text)
            command.Parameters.AddWithValue("@適応病名", Label適応病名.Text)
            command.Parameters.AddWithValue("@禁忌弁証名", Label禁忌弁証名.Text)
            command.Parameters.AddWithValue("@注意点", TextBox注意点.Text)
            '実行
            command.ExecuteScalar()

            cn.Close()

            '後始末
            command.Dispose()
            cn.Dispose()

            MsgBox(Label変更食材名.Text + "を登録しました。")

            Me.Height = 84

        Catch ex As Exception
            'エラーが発生した際の処理
            MessageBox.Show(ex.Message, "エラー")
            cn.Close()
            Exit Sub
        End Try

        ' Only a successful save reaches this point, which closes the form and returns to the
        ' cover form.
        Me.Close()
        clone食材の新規登録 = Nothing
        表紙_薬膳食材検索方法の選択.Show()
    End Sub

#End Region

#Region "最初のページに戻る"

    Private Sub Button最初のページに戻る_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button最初のページに戻る.Click
        Me.Close()
        clone食材の新規登録 = Nothing
        表紙_薬膳食材検索方法の選択.Show()
    End Sub

#End Region

#Region "平仮名の変更を行う"

    Private Sub Button平仮名変更_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button平仮名変更.Click
        Dim GroupBoxPoint As Point

        すべての編集を閉じる()
        If GroupOpen <> "close" Then
            GroupOpen = "close"
        Else
            ' The panel keeps its vertical position; only X is set to 6 and the width to 741.
            GroupBoxPoint = GroupBox検索平仮名の変更.Location
            GroupBoxPoint.X = 6
            GroupBox検索平仮名の変更.Location = GroupBoxPoint
            GroupBox検索平仮名の変更.Visible = True
            GroupBox検索平仮名の変更.Width = 741
            ' The editor opens showing the current search hiragana, so small edits need no
            ' retyping.
            TextBox検索平仮名の変更.Text = Label検索平仮名.Text
        End If
    End Sub

    '食材名に変更
    Private Sub Label食材名の変更_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label食材名の変更.Click
        ' Clicking this label acts as a cancel, the same as the Cancel button below.
        GroupBox食材名の変更.Visible = False
        TextBox食材名の変更.Text = ""
    End Sub

    Private Sub Button食材名の変更Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button食材名の変更Cancel.Click
        GroupBox食材名の変更.Visible = False
        TextBox食材名の変更.Text = ""
    End Sub

    Private Sub Button食材名の変更決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button食材名の変更決定.Click
        GroupBox食材名の変更.Visible = False
        Label変更食材名.Text = TextBox食材名の変更.Text
        ' Moves the edit button to 4 pixels right of the label so that it follows the new name.
        Button変更食材名.Left = Label変更食材名.Left + Label変更食材名.Width + 4
    End Sub

    '検索平仮名を変更
    Private Sub Label検索平仮名の変更キャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label検索平仮名の変更キャンセル.Click
        GroupBox検索平仮名の変更.Visible = False
        TextBox検索平仮名の変更.Text = ""
    End Sub

    Private Sub Button検索平仮名の変更Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button検索平仮名の変更Cancel.Click
        GroupBox検索平仮名の変更.Visible = False
        TextBox検索平仮名の変更.Text = ""
    End Sub

    Private Sub Button検索平仮名の変更決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button検索平仮名の変更決定.Click
        GroupBox検索平仮名の変更.Visible = False
        Label検索平仮名.Text = TextBox検索平仮名の変更.Text
        ' Same repositioning as for the food name, with a 5 pixel gap.
        Button平仮名変更.Left = Label検索平仮名.Left + Label検索平仮名.Width + 5
    End Sub

#End Region

End Class
