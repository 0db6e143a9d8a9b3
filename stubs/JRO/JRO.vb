' Stand-in for JRO (Jet Replication Objects), of which the program uses only
' JetEngine.CompactDatabase: here it compacts the SQLite file that the source connection string
' names into the file that the destination one names.
Imports Mono.Data.Sqlite

Namespace Global.JRO

    Public Class JetEngine
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal DestConnection As String)
            Dim source As String = System.Data.OleDb.OleDbConnection.DataSourcePath(SourceConnection)
            Dim dest As String = System.Data.OleDb.OleDbConnection.DataSourcePath(DestConnection)
            If Not IO.File.Exists(source) Then Throw New IO.FileNotFoundException("The database does not exist.", source)
            If IO.File.Exists(dest) Then Throw New IO.IOException("The destination database already exists: " & dest)
            Using connection As New SqliteConnection("Data Source=" & source & ";Version=3")
                connection.Open()
                Using cmd As SqliteCommand = connection.CreateCommand()
                    cmd.CommandText = "VACUUM INTO ?"
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = dest})
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

End Namespace
