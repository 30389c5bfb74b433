Imports Mono.Data.Sqlite

''' <summary>
''' Helpers the tests share: a fresh database made from the shipped script, and the message boxes
''' a step shows, answered and read.
''' </summary>
Public Module Program

    ''' <summary>
    ''' Makes 薬膳.mdb from src/薬膳.sql in a new temporary folder, runs the extra SQL in it and points
    ''' the program's FilePath there.
    ''' </summary>
    Public Sub NewDatabase(Optional sql As String = "")
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim script As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "薬膳.sql"))
        Using db As New SqliteConnection("Data Source=" & IO.Path.Combine(folder, "薬膳.mdb"))
            db.Open()
            Using c As SqliteCommand = db.CreateCommand()
                c.CommandText = script & sql
                c.ExecuteNonQuery()
            End Using
        End Using
        Module薬膳食材検索.FilePath = folder
    End Sub

    ''' <summary>
    ''' The rows of a query on the current database, each row's columns joined with "|".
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
                        texts.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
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
    ''' Closes every window a test left open.
    ''' </summary>
    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub

End Module
