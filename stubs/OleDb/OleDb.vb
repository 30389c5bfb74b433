' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0) that the program names. Mono's
' System.Data.OleDb is not implemented and Jet runs only on Windows, so this assembly provides just
' the System.Data.OleDb members the program calls and hands all the work to SQLite through
' Mono.Data.Sqlite: the .mdb file named by the connection string is an SQLite file, and the SQL the
' program gives is run unchanged.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        ''' <summary>
        ''' Opens the file named by Data Source='...'; backslashes in it are path separators. A
        ''' missing file is an error, as it is for Jet. After Close or Dispose it opens again.
        ''' </summary>
        Public Sub Open()
            Dim file As String = Regex.Match(ConnectionString, "Data Source='?([^';]*)").Groups(1).Value
            Sqlite = New SqliteConnection("Data Source=" & file.Replace("\", "/") & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand(Me)
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Friend Sub New(connection As OleDbConnection)
            Me.connection = connection
        End Sub

        ''' <summary>
        ''' OLE DB binds the ? markers by position, so the values go in as unnamed parameters in
        ''' the order they were added and their names are ignored.
        ''' </summary>
        Private Function Prepared() As SqliteCommand
            Dim command As SqliteCommand = connection.Sqlite.CreateCommand()
            command.CommandText = CommandText
            For Each value As Object In Parameters.Values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader())
        End Function

        Public Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(parameterName As String, value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly rows As SqliteDataReader

        Friend Sub New(rows As SqliteDataReader)
            Me.rows = rows
        End Sub

        Public Function Read() As Boolean
            Return rows.Read()
        End Function

        Public Sub Close()
            rows.Close()
        End Sub

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return rows(name)
            End Get
        End Property
    End Class

End Namespace
