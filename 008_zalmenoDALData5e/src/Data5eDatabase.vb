Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Reads the 5e data database; the system database is attached as "sys" where a query needs it.
''' SQLite stands in for the Access (OleDB) engine.
''' </summary>
Friend NotInheritable Class Data5eDatabase

    Private Sub New()
    End Sub

    Friend Shared Function Fill(ByVal databaseFilePath As String, ByVal systemDatabaseFilePath As String, ByVal table As DataTable, ByVal sql As String, ByVal attachSystemDatabase As Boolean, ByVal ParamArray parameters() As SqliteParameter) As DataTable
        Using connection As New SqliteConnection("Data Source=" & databaseFilePath & ";FailIfMissing=True")
            connection.Open()
            If attachSystemDatabase Then
                If Not File.Exists(systemDatabaseFilePath) Then Throw New FileNotFoundException("System database not found.", systemDatabaseFilePath)
                Using attach As New SqliteCommand("ATTACH DATABASE @path AS sys", connection)
                    attach.Parameters.AddWithValue("@path", systemDatabaseFilePath)
                    attach.ExecuteNonQuery()
                End Using
            End If
            Using command As New SqliteCommand(sql, connection), adapter As New SqliteDataAdapter(command)
                command.Parameters.AddRange(parameters)
                adapter.Fill(table)
            End Using
        End Using
        Return table
    End Function

End Class
