' Stand-in for System.Data.OleDb off Windows, where Mono's OleDb throws from every member and the
' Jet provider isn't to be had. It holds only the members Form1 calls and hands their work to
' SQLite through Mono.Data.Sqlite: Form1's SQL runs as it is, its ? markers bound by position.
Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Friend ReadOnly sqlite As Global.Mono.Data.Sqlite.SqliteConnection

        ' The Data Source names a Jet file on a drive; the file of that name in the folder the
        ' program runs in is opened instead, and, as with Jet, a missing file fails to open.
        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim source As String = builder("Data Source")
            source = source.Substring(source.LastIndexOfAny("\/:".ToCharArray()) + 1)
            sqlite = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & source & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            sqlite.Open()
        End Sub

        Public Sub Close()
            sqlite.Close()
        End Sub
    End Class

    Friend Class OleDbParameterCollection
        Inherits List(Of Object)

        ' OLE DB binds by position, so only the value is kept.
        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            Add(value)
        End Sub
    End Class

    Friend Class OleDbCommand
        Public CommandText As String
        Public Connection As OleDbConnection
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String, ByVal connection As OleDbConnection)
            CommandText = text
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Friend Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.sqlite)
            For Each value As Object In Parameters
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
            Next
            Return command
        End Function
    End Class

    Friend Class OleDbDataAdapter
        Private ReadOnly selectCommand As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.selectCommand = selectCommand
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = selectCommand.ToSqlite(),
                  adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(command)
                Return adapter.Fill(dataSet, srcTable)
            End Using
        End Function
    End Class
End Namespace
