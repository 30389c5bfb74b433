' Registers disease names and symptoms under a clinical department in an Access database. Loading
' fills the department combo box and a parallel array of department IDs. Choosing a department
' enlarges the form and lists that department's existing diseases and symptoms. Focusing a text
' box shows its register button, and clicking the button inserts the text under the selected
' department's ID and then closes the form. Every handler reuses the shared `cn` connection and
' `command`, setting the connection string, opening, querying and closing each time.
Imports System.Data.OleDb

Public Class 病名_症状登録
    Dim reader As OleDbDataReader
    Dim I As Integer

    Private Sub 病名_症状登録_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim result As Integer = MsgBox("データを保存しましたか" & vbCrLf & vbCrLf & _
            "保存を忘れているときは[いいえ]をクリックしてください" & vbCrLf & vbCrLf & _
            "保存不要のときは [はい]をクリックしてください", MsgBoxStyle.YesNo)

        ' Answering No cancels the close, so the user can go back and save.
        If result = MsgBoxResult.No Then
            e.Cancel = True

        Else
        End If
        clone病名_症状登録 = Nothing

    End Sub

    Private Sub 病名_症状登録_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A height of 84 shows only the department combo box; choosing a department expands the
        ' form.
        Me.Height = 84
        ComboBox診療科目.Text = ""

        '前に開いたアイテム削除
        ComboBox診療科目.Items.Clear()

        'コネクト文
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"

        'データベースに接続し、DBを開く
        cn.Open()
        'コマンドオブジェクト生成
        command = cn.CreateCommand()
        command.CommandText = "SELECT ID, 診療科目名 FROM 診療科目データ"

        'データリーダーオブジェクト生成
        reader = command.ExecuteReader()

        ' `I` keeps `診療科No` parallel to the combo items, so combo index n holds the ID at
        ' `診療科No(n)`; for example, the third department listed maps to `診療科No(2)`.
        I = 0
        While reader.Read()
            ComboBox診療科目.Items.Add(reader("診療科目名"))
            診療科No(I) = reader("ID")
            I = I + 1

        End While

        'データベースを閉じる
        cn.Close()
        command.Dispose()
        cn.Dispose()


    End Sub

    Private Sub ComboBox診療科目_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox診療科目.SelectedIndexChanged
        ' Index -1 (the selection cleared after a registration) has no department to list.
        If ComboBox診療科目.SelectedIndex < 0 Then Exit Sub
        ' At 803 the disease and symptom lists and the entry fields become visible.
        Me.Height = 803
        ListBox病名.Items.Clear()
        ListBox症状.Items.Clear()

        Try
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"

            'データベースに接続し、DBを開く
            cn.Open()
            'コマンドオブジェクト生成
            command = cn.CreateCommand()

            ' The department ID comes from `診療科No`, which was filled from the database at load
            ' time, and is written straight into the filter.
            command.CommandText = "SELECT 診療科ID, 登録病名 FROM 病名登録データ where 診療科ID=" & 診療科No(ComboBox診療科目.SelectedIndex)

            'データリーダーオブジェクト生成
            reader = command.ExecuteReader()

            While reader.Read()
                ListBox病名.Items.Add(reader("登録病名"))

            End While

            'データベースを閉じる
            cn.Close()
            command.Dispose()
            cn.Dispose()

            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"

            'データベースに接続し、DBを開く
            cn.Open()
            'コマンドオブジェクト生成
            command = cn.CreateCommand()

            command.CommandText = "SELECT 診療科ID, 登録症状 FROM 症状登録データ where 診療科ID=" & 診療科No(ComboBox診療科目.SelectedIndex)

            'データリーダーオブジェクト生成
            reader = command.ExecuteReader()

            While reader.Read()
                ListBox症状.Items.Add(reader("登録症状"))

            End While

            'データベースを閉じる
            cn.Close()
            command.Dispose()
            cn.Dispose()

        Finally
            ' An error above leaves the shared connection closed for the next query.
            cn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The disease register button appears only once its text box gets focus.
    ''' </summary>
    Private Sub TextBox病名_GotFocus(sender As Object, e As System.EventArgs) Handles TextBox病名.GotFocus
        Button病名.Visible = True
    End Sub

    Private Sub TextBox症状_GotFocus(sender As Object, e As System.EventArgs) Handles TextBox症状.GotFocus
        Button症状.Visible = True
    End Sub

    Private Sub Button病名_Click(sender As Object, e As System.EventArgs) Handles Button病名.Click
        ' Empty text is ignored, so no blank row is inserted.
        If TextBox病名.Text = "" Then
            Exit Sub

        End If

        Try

            '接続文字列
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"

            'データベースに接続し、DBを開く
            cn.Open()

            'コマンドオブジェクト生成
            command = cn.CreateCommand()

            ' The department ID is written into the SQL text, while the disease name is bound
            ' through the `?` placeholder. OleDb binds parameters by position, so the parameter's
            ' name plays no part and the order of placeholders is what counts. With no department
            ' selected, index -1 raises an exception that the Catch reports.
            command.CommandText = _
                    "INSERT INTO 病名登録データ" & _
                    "(診療科ID, 登録病名) " & _
                    " VALUES(" & 診療科No(ComboBox診療科目.SelectedIndex).ToString() & _
                    ", ?" & _
                    ")"
            command.Parameters.AddWithValue("@登録病名", TextBox病名.Text)

            'DBに更新する
            command.ExecuteScalar()


            'データベースを閉じる
            cn.Close()
            command.Dispose()
            cn.Dispose()


            MsgBox(TextBox病名.Text & "を登録しました。")

            TextBox病名.Text = ""
            ComboBox診療科目.Text = ""
            ComboBox診療科目.Text = "_"

            Me.Height = 84

            ' Closing raises FormClosing, which asks the user about saving again.
            Me.Close()


        Catch ex As Exception

            ' Closing the connection on failure lets the next handler's `cn.Open` succeed.
            MessageBox.Show(ex.Message, "エラー")
            cn.Close()
        End Try

    End Sub

    Private Sub Button症状_Click(sender As Object, e As System.EventArgs) Handles Button症状.Click
        If TextBox症状.Text = "" Then
            Exit Sub

        End If

        Try

            '接続文字列
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"

            'データベースに接続し、DBを開く
            cn.Open()

            'コマンドオブジェクト生成
            command = cn.CreateCommand()

            ' This follows the same pattern as the disease insert: the ID is written into the SQL,
            ' and the symptom is bound positionally to `?`.
            command.CommandText = _
                    "INSERT INTO 症状登録データ" & _
                    "(診療科ID, 登録症状) " & _
                    " VALUES(" & 診療科No(ComboBox診療科目.SelectedIndex).ToString() & _
                    ", ?" & _
                    ")"
            command.Parameters.AddWithValue("@登録症状", TextBox症状.Text)

            'DBに更新する
            command.ExecuteScalar()


            'データベースを閉じる
            cn.Close()
            command.Dispose()
            cn.Dispose()


            MsgBox(TextBox症状.Text & "を登録しました。")

            TextBox症状.Text = ""
            ComboBox診療科目.Text = ""
            Me.Height = 84
            ComboBox診療科目.Text = "__"

            Me.Close()


        Catch ex As Exception

            ' The connection is closed so the next query can reopen the shared connection.
            MessageBox.Show(ex.Message, "エラー")
            cn.Close()
        End Try
    End Sub
End Class
