' Saves, updates and deletes rows of the 食材データ table in the Access file 薬膳.mdb under FilePath,
' using the Jet OLE DB provider. Each button handler checks its input, resets the shared cn
' connection string, opens it, builds a new command on the shared command field, runs it, then
' closes and disposes both. Errors from any step are shown in a message box and the connection is
' closed. The form is closed afterwards whether the database work succeeded or not.
Imports System.Data.OleDb

Partial Public Class Form食材データの登録_訂正削除
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The new row's ID is the largest existing ID plus one, found by reading every row before the
    ''' INSERT.
    ''' </summary>
    Private Sub Button新規データ保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button新規データ保存.Click

        If TextBox食材名.Text = "" Then
            MsgBox("食材名の記入がありません。")
            Exit Sub
        End If
        ' The message appears only when none of the five characters occurs, so any one is enough:
        ' "甘温" passes because it contains 温.
        If InStr(TextBox性味.Text, "寒") = 0 And InStr(TextBox性味.Text, "涼") = 0 And InStr(TextBox性味.Text, "平") = 0 And InStr(TextBox性味.Text, "温") = 0 And InStr(TextBox性味.Text, "熱") = 0 Then
            MsgBox("寒熱の記入がありません。")
            Exit Sub
        End If

        ' Stays 0 on an empty table, so the first food gets ID 1.
        Dim currentmaxidnumber As Long = 0

        Dim deta_base_id_number As Long
        Try
            cn.ConnectionString = _
            ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + FilePath + "\薬膳.mdb';")
            cn.Open()

            command = cn.CreateCommand()
            command.CommandText = _
            ("SELECT ID FROM 食材データ")

            reader = command.ExecuteReader()
            ' With IDs 3, 7 and 5 in the table, the maximum ends at 7 and the new ID is 8.
            Do While reader.Read()
                If currentmaxidnumber < reader.Item("ID") Then
                    currentmaxidnumber = reader.Item("ID")
                End If
            Loop
            reader.Close()
            deta_base_id_number = currentmaxidnumber + 1

            command = cn.CreateCommand()
            ' Only the ID is written into the SQL text. The other eleven values are bound to the
            ' "?" marks by position, because OleDb ignores parameter names. The AddWithValue calls
            ' must therefore follow the column order listed here.
            command.CommandText = _
            ("INSERT INTO 食材データ(ID, 食材の大まかな分類, 食品名, 検索, 性味, 経絡, 食品機能, 適応弁証名, 適応症状, 適応病名, 禁忌弁証名, 注意点) " & _
             " VALUES( " + deta_base_id_number.ToString + ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)")
            ' CInt throws on a blank or non-numeric label. The Catch reports it and no row is
            ' inserted.
            command.Parameters.AddWithValue("?", CInt(Label食材のおおまかな分類の数字.Text))
            command.Parameters.AddWithValue("?", TextBox食材名.Text)
            command.Parameters.AddWithValue("?", TextBox検索平仮名.Text)
            command.Parameters.AddWithValue("?", TextBox性味.Text)
            command.Parameters.AddWithValue("?", TextBox経絡.Text)
            command.Parameters.AddWithValue("?", TextBox食品機能.Text)
            command.Parameters.AddWithValue("?", TextBox適応弁証名.Text)
            command.Parameters.AddWithValue("?", TextBox症状.Text)
            command.Parameters.AddWithValue("?", TextBox病名.Text)
            command.Parameters.AddWithValue("?", TextBox禁忌弁証名.Text)
            command.Parameters.AddWithValue("?", TextBox注意点.Text)
            ' ExecuteScalar runs the INSERT; its return value is not used.
            command.ExecuteScalar()

            cn.Close()
            command.Dispose()
            cn.Dispose()

            MsgBox(TextBox食材名.Text + "を登録しました。")

            Me.Height = 84

        Catch ex As Exception
            ' The connection is closed here, but command and cn are not disposed on this path.
            MessageBox.Show(ex.Message, "エラー")
            cn.Close()
        End Try

        ' Runs after both the success and the error path, so a failed save also closes the form.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Rewrites all eleven data columns of the row whose ID is shown in LabelDataBaseID, after the
    ''' same name and 寒熱 checks as a new save.
    ''' </summary>
    Private Sub Button変更データ保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button変更データ保存.Click

        If TextBox変更食材名.Text = "" Then
            MsgBox("食材名の記入がありません。")
            Exit Sub
        End If
        If InStr(TextBox更新性味.Text, "寒") = 0 And InStr(TextBox更新性味.Text, "涼") = 0 And InStr(TextBox更新性味.Text, "平") = 0 And InStr(TextBox更新性味.Text, "温") = 0 And InStr(TextBox更新性味.Text, "熱") = 0 Then
            MsgBox("寒熱の記入がありません。")
            Exit Sub
        End If

        Try
            cn.ConnectionString = _
            ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + FilePath + "\薬膳.mdb';")
            cn.Open()

            command = cn.CreateCommand()
            command.CommandText = _
            ("UPDATE 食材データ set 食材の大まかな分類 = ?, 食品名 = ?, 検索 = ?, 性味 = ?, 経絡 = ?, 食品機能 = ?, 適応弁証名 = ?, 適応症状 = ?, 適応病名 = ?, 禁忌弁証名 = ?, 注意点 = ? where ID = ?")
            ' There are twelve positional parameters: eleven SET values in column order, then the
            ' ID for the WHERE clause. The ID must be added last.
            command.Parameters.AddWithValue("?", CInt(Label変更食材のおおまかな分類の数字.Text))
            command.Parameters.AddWithValue("?", TextBox変更食材名.Text)
            command.Parameters.AddWithValue("?", TextBox更新検索平仮名.Text)
            command.Parameters.AddWithValue("?", TextBox更新性味.Text)
            command.Parameters.AddWithValue("?", TextBox更新経絡.Text)
            command.Parameters.AddWithValue("?", TextBox変更食品機能.Text)
            command.Parameters.AddWithValue("?", TextBox変更適応弁証名.Text)
            command.Parameters.AddWithValue("?", TextBox変更適応症状.Text)
            command.Parameters.AddWithValue("?", TextBox変更適応病名.Text)
            command.Parameters.AddWithValue("?", TextBox変更禁忌弁証名.Text)
            command.Parameters.AddWithValue("?", TextBox変更注意点.Text + " ")
            command.Parameters.AddWithValue("?", CInt(LabelDataBaseID.Text))
            command.ExecuteScalar()

            cn.Close()
            command.Dispose()
            cn.Dispose()

            MsgBox(TextBox変更食材名.Text + "の変更を登録しました。")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー")
            cn.Close()
        End Try

        Me.Close()

    End Sub

    Private Sub Buttonデータ削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonデータ削除.Click
        Dim result As Integer
        ' Only Cancel stops the delete; OK, or any other result, continues.
        result = MsgBox(TextBox変更食材名.Text + "のデータを削除してもいいですか？", MsgBoxStyle.OkCancel, "確認")
        If result = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Try
            cn.ConnectionString = _
            ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + FilePath + "\薬膳.mdb';")
            cn.Open()

            command = cn.CreateCommand()
            command.CommandText = _
            ("DELETE FROM 食材データ where ID = ?")
            ' The row to delete is chosen by the ID label alone, not by the food name shown in the
            ' prompt. An empty label fails CInt; the Catch shows the message and nothing is deleted.
            command.Parameters.AddWithValue("?", CInt(LabelDataBaseID.Text))
            command.ExecuteScalar()

            cn.Close()
            command.Dispose()
            cn.Dispose()
            MsgBox(TextBox変更食材名.Text + "のデータを削除しました。")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー")
            cn.Close()
        End Try

        Me.Close()

    End Sub

    Private Sub Button大まか分類変更_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button大まか分類変更.Click
        ' Only makes the category list visible; nothing is saved here.
        ListBox食材のおおまかな分類.Visible = True
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Closes the instance held in clone食材データの登録_訂正削除 rather than calling Me.Close.
        clone食材データの登録_訂正削除.Close()

    End Sub

    Private Sub DataGridView食材データ参考表示_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView食材データ参考表示.CellContentClick

    End Sub
End Class
