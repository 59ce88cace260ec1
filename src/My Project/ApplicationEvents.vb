Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Creates vtwinref.mdb (a SQLite file) in the program's folder from vtwinref.sql when it
        ''' is missing.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim db As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vtwinref.mdb")
            ' The database is built only when the file is missing, so an existing file is kept as
            ' it is.
            If Not IO.File.Exists(db) Then CreateDatabase(db)
        End Sub

        Friend Shared Sub CreateDatabase(ByVal path As String)
            Dim script As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vtwinref.sql"))
            Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & path)
                cn.Open()
                Using cmd As New Mono.Data.Sqlite.SqliteCommand(script, cn)
                    ' The whole script is passed as one command text, so vtwinref.sql may hold
                    ' several statements.
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class
End Namespace
