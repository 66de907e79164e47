' Stand-in for the OLE DB provider, which Mono does not implement: only the members the forms call,
' handed on to SQLite through Mono.Data.Sqlite, which binds ? placeholders by position as OLE DB does.
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb
    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Sqlite = New SqliteConnection(connectionString)
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly command As New SqliteCommand()
        Public Connection As OleDbConnection
        Public CommandText As String
        Public ReadOnly Parameters As SqliteParameterCollection = command.Parameters

        Public Function ExecuteNonQuery() As Integer
            command.Connection = Connection.Sqlite
            command.CommandText = CommandText
            Return command.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal connection As OleDbConnection)
            adapter = New SqliteDataAdapter(selectCommandText, connection.Sqlite)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
