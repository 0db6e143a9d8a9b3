''' <summary>The program's database file in the test output, made anew from the schema on demand.</summary>
Public Module TestDb
    Public ReadOnly Property FilePath() As String
        Get
            Return IO.Path.Combine(QualaDex.modCenter.AppPath(), "Data", "FeedData.FMD")
        End Get
    End Property

    ''' <summary>Deletes the database and lets the program make it again from Data/FeedData.sql.</summary>
    Public Sub Fresh()
        If IO.File.Exists(FilePath) Then IO.File.Delete(FilePath)
        QualaDex.modCenter.AutoGenID("Unit")
    End Sub

    ''' <summary>Runs SQL on the database file directly (for a test's own rows), parameters by position.</summary>
    Public Sub Execute(ByVal sql As String, ParamArray values() As Object)
        Using cnn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & FilePath), cmd As Mono.Data.Sqlite.SqliteCommand = cnn.CreateCommand()
            cnn.Open()
            cmd.CommandText = sql
            For Each value In values
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
