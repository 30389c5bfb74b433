Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' Helpers the tests share: a fresh database made from the shipped script, the program's own start
''' window, the message boxes a step shows (read and answered), and what the windows show.
''' </summary>
Public Module Program

    ''' <summary>
    ''' Makes 薬膳.mdb from src/薬膳.sql in a new temporary folder, runs the extra SQL in it and points
    ''' the program's FilePath there.
    ''' </summary>
    Public Sub NewDatabase(Optional sql As String = "")
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Module薬膳食材検索.FilePath = folder
        Using db As New SqliteConnection("Data Source=" & IO.Path.Combine(folder, "薬膳.mdb"))
            db.Open()
            Using c As SqliteCommand = db.CreateCommand()
                c.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "薬膳.sql")) & sql
                c.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' An INSERT of one food, in the food group of its ID so that the searches list foods in ID
    ''' order; the fields left out hold 未入力, as the editors leave them.
    ''' </summary>
    Public Function Food(id As Integer, name As String, 性味 As String, 適応弁証名 As String, Optional 禁忌弁証名 As String = "未入力",
                         Optional 適応病名 As String = "未入力", Optional 適応症状 As String = "未入力", Optional 検索 As String = "よみ") As String
        Return String.Format("INSERT INTO 食材データ VALUES ({0}, {0}, '{1}', '{7}', '{2}', '脾', '未入力', '{3}', '{4}', '{5}', '{6}', '未入力');",
                             id, name, 性味, 適応弁証名, 適応症状, 適応病名, 禁忌弁証名, 検索)
    End Function

    ''' <summary>
    ''' Runs SQL on the current database and returns the rows, each row's columns joined with "|".
    ''' </summary>
    Public Function Rows(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Using db As New SqliteConnection("Data Source=" & IO.Path.Combine(Module薬膳食材検索.FilePath, "薬膳.mdb"))
            db.Open()
            Using c As SqliteCommand = db.CreateCommand()
                c.CommandText = sql
                Using r As SqliteDataReader = c.ExecuteReader()
                    While r.Read()
                        result.Add(String.Join("|", Enumerable.Range(0, r.FieldCount).Select(Function(n) CStr(r(n)))))
                    End While
                End Using
            End Using
        End Using
        Return result
    End Function

    ''' <summary>
    ''' The start window as the program shows it: the default instance that the other windows bring
    ''' back.
    ''' </summary>
    Public Function StartWindow() As 表紙_薬膳食材検索方法の選択
        Dim start As 表紙_薬膳食材検索方法の選択 = Global.YakuzenDotNet_Ver3.My.MyProject.Forms.表紙_薬膳食材検索方法の選択
        start.Show()
        Return start
    End Function

    ''' <summary>
    ''' Whether the start window shows now.
    ''' </summary>
    Public Function StartVisible() As Boolean
        Return Global.YakuzenDotNet_Ver3.My.MyProject.Forms.表紙_薬膳食材検索方法の選択.Visible
    End Function

    ''' <summary>
    ''' Runs a step; each message box it shows is read and answered with the given button.
    ''' </summary>
    Public Function Messages(stepToRun As Action, Optional answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If box.GetType().Name = "MessageBoxForm" AndAlso seen.Add(box) Then
                        texts.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.DialogResult = answer
                    End If
                Next
            End Sub
        watch.Start()
        Try
            stepToRun()
        Finally
            watch.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>
    ''' Sets the cold/heat button, checks the patterns (joined with ･) and, if all is set, asks for
    ''' foods that hold every pattern; both search windows name these controls alike.
    ''' </summary>
    Public Sub Choose(form As Form, temperature As String, patterns As String, Optional all As Boolean = False)
        If temperature <> "" Then CType(form.Controls.Find("RadioButton" & temperature, True)(0), RadioButton).Checked = True
        For Each pattern As String In patterns.Split({"･"c}, StringSplitOptions.RemoveEmptyEntries)
            CType(form.Controls.Find("CheckBox" & pattern, True)(0), CheckBox).Checked = True
        Next
        If all Then CType(form.Controls.Find("RadioButtonAndOr2", True)(0), RadioButton).Checked = True
    End Sub

    ''' <summary>
    ''' One column of a grid's filled rows (the last row is the grid's blank new row).
    ''' </summary>
    Public Function Column(grid As DataGridView, index As Integer) As String()
        Return Enumerable.Range(0, grid.RowCount - 1).Select(Function(row) CStr(grid.Item(index, row).Value)).ToArray()
    End Function

    ''' <summary>
    ''' A user's click on a row of a grid.
    ''' </summary>
    Public Sub ClickRow(grid As DataGridView, row As Integer)
        grid.CurrentCell = grid.Item(0, row)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    ''' <summary>
    ''' Lets the windows run (their timers too) until the condition holds, for ten seconds at most.
    ''' </summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim give As Date = Now.AddSeconds(10)
        While Not condition() AndAlso Now < give
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(condition())
    End Sub

    ''' <summary>
    ''' A user's Enter key in a text box.
    ''' </summary>
    Public Sub PressEnter(box As TextBox)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(Keys.Enter))})
    End Sub

    ''' <summary>
    ''' Runs a print step and returns the new PDF that the cups-pdf printer writes to ~/PDF, or
    ''' Nothing if none comes within half a minute.
    ''' </summary>
    Public Function NewPdf(printStep As Action) As String
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before As String() = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder), {})
        printStep()
        For n As Integer = 1 To 100
            Threading.Thread.Sleep(300)
            Dim made As String = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder), {}).Except(before).FirstOrDefault()
            If made IsNot Nothing AndAlso New IO.FileInfo(made).Length > 0 Then Return made
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Closes every window a test left open (a new registration waits hidden), and the program's
    ''' connection.
    ''' </summary>
    Public Sub CloseAll()
        Module薬膳食材検索.cn.Close()
        If clone食材の新規登録 IsNot Nothing Then clone食材の新規登録.Dispose()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub

End Module
