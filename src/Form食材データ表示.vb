''' <summary>
''' On load, reads the 食材データ row whose ID equals 食材ID from 薬膳.mdb under FilePath through the shared
''' cn, command and reader, shows its fields in labels and text boxes, and sizes the form to fit the
''' 注意点 box; the close button clears clone食材データ表示.
''' </summary>
Public Class Form食材データ表示

    Private Sub Form食材データ表示_Load(sender As Object, e As EventArgs) Handles Me.Load
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand
        command.CommandText = "SELECT ID, 食品名, 性味, 経絡, 食品機能, 適応弁証名, 禁忌弁証名, 注意点 FROM 食材データ WHERE ID = ?"
        ' Jet OLE DB binds "?" placeholders by position, so the "@ID" name is not used in
        ' matching.
        command.Parameters.AddWithValue("@ID", 食材ID)
        reader = command.ExecuteReader

        reader.Read()
        Label食品名.Text = reader("食品名")
        Label性味.Text = reader("性味")
        ' "未入力" is the unfilled-field value and shows as blank, as for each later field; an empty
        ' (NULL) field reads as blank through BlankIfNull.
        If Label性味.Text = "未入力" Then Label性味.Text = ""
        Label経絡.Text = BlankIfNull(reader("経絡"))
        If Label経絡.Text = "未入力" Then Label経絡.Text = ""
        TextBox食品機能.Text = BlankIfNull(reader("食品機能"))
        If TextBox食品機能.Text = "未入力" Then TextBox食品機能.Text = ""
        Label適応弁証名.Text = BlankIfNull(reader("適応弁証名"))
        If Label適応弁証名.Text = "未入力" Then Label適応弁証名.Text = ""
        Label禁忌弁証名.Text = BlankIfNull(reader("禁忌弁証名"))
        If Label禁忌弁証名.Text = "未入力" Then Label禁忌弁証名.Text = ""
        TextBox注意点.Text = BlankIfNull(reader("注意点"))
        If TextBox注意点.Text = "未入力" Then TextBox注意点.Text = ""

        cn.Close()
        command.Dispose()
        cn.Dispose()

        ' Fixed space above and below the 注意点 box: a 100-pixel box gives 201 + 100 + 35 = 336.
        Me.Height = 201 + TextBox注意点.Height + 35

        Me.TopMost = True
    End Sub
    Private Sub Button閉じる_Click(sender As System.Object, e As System.EventArgs) Handles Button閉じる.Click
        Me.Close()
        clone食材データ表示 = Nothing
    End Sub
End Class
