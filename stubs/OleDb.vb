' Stand-in for System.Data.OleDb with the Jet 4.0 provider: Mono does not implement OleDb and Jet
' exists only on Windows. The SQL is handed on to SQLite (Mono.Data.Sqlite), in the file that the
' connection string's Data Source names. The Jet database password has no SQLite counterpart and
' is not used. Being in the global namespace, OleDb.* is found before the System.Data import.
Imports Mono.Data.Sqlite

Namespace OleDb
    Public Class OleDbConnection
        Public ConnectionString As String
        Friend ReadOnly Connessione As New SqliteConnection

        Public Sub Open()
            Dim campi As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim file As String = CStr(campi("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(file)))
            Connessione.ConnectionString = "Data Source=" & file
            Connessione.Open()
        End Sub

        Public Function GetSchema(collectionName As String, restrictionValues As String()) As DataTable
            Return Connessione.GetSchema(collectionName, restrictionValues)
        End Function
    End Class

    Public Class OleDbCommand
        Private ReadOnly Comando As SqliteCommand
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Comando = New SqliteCommand(cmdText, connection.Connessione)
            Parameters.Comando = Comando
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Comando.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend Comando As SqliteCommand

        ' OLE DB binds the ? markers by position, so the name is not handed on.
        Public Sub AddWithValue(parameterName As String, value As Object)
            Comando.Parameters.Add(New SqliteParameter With {.Value = value})
        End Sub
    End Class
End Namespace
