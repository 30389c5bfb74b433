''' <summary>
''' Lets the user pick a broad food category: loading fills the list from the database, selecting an
''' entry shows its name and ID in labels, and confirming copies both to clone食材の新規登録 before
''' closing.
''' </summary>
Public Class Form新規入力食品のおおまか分類表示選択

    Private Sub ListBox食材のおおまかな分類_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox食材のおおまかな分類.SelectedIndexChanged

        Label選択された分類名.Text = ListBox食材のおおまかな分類.Text
        ' The ID array is filled in the same order as the list items, so the selected index finds
        ' the matching 分類ID.
        Label食材のおおまかな分類の数字.Text = ListBox食材のおおまかな分類No(ListBox食材のおおまかな分類.SelectedIndex)

    End Sub

    Private Sub Button決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button決定.Click

        ' Confirming is refused while the name label still reads 未定.
        If Label選択された分類名.Text = "未定" Then MsgBox("リストから選んでください") : Exit Sub

        clone食材の新規登録.Labelおおまか分類表示.Text = Label選択された分類名.Text
        ' Keeps the change button 5 pixels right of the label, which may change width with the new
        ' text.
        clone食材の新規登録.Button大まか分類変更.Left = clone食材の新規登録.Labelおおまか分類表示.Left + clone食材の新規登録.Labelおおまか分類表示.Width + 5
        clone食材の新規登録.Label食材のおおまかな分類の数字.Text = Label食材のおおまかな分類の数字.Text
        Me.Close()
        clone新規入力食品のおおまか分類表示選択 = Nothing

    End Sub

    Private Sub Form新規入力食品のおおまか分類表示選択_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        食材のおおまかな分類()

    End Sub

    Private Sub 食材のおおまかな分類()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"

        cn.Open()

        command = cn.CreateCommand

        command.CommandText = "SELECT 分類ID, 分類名 FROM 食材のおおまかな分類"
        reader = command.ExecuteReader

        I = 0

        While reader.Read
            ListBox食材のおおまかな分類.Items.Add(reader("分類名"))
            ListBox食材のおおまかな分類No(I) = reader("分類ID")
            I = I + 1
        End While

        cn.Close()
        command.Dispose()
        cn.Dispose()

    End Sub

End Class
