Imports EZ_PAM

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh vtwinref.mdb in the program's folder, built from vtwinref.sql the way the program
''' builds it on start, and the program's default form instances.
''' </summary>
Friend Module TestDb

    Friend Sub Fresh()
        Dim db As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vtwinref.mdb")
        Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        If IO.File.Exists(db) Then IO.File.Delete(db)
        EZ_PAM.My.MyApplication.CreateDatabase(db)
    End Sub

    Friend Function Exec(ByVal sql As String) As Object
        Using cn As New Mono.Data.Sqlite.SqliteConnection(EZ_PAM.My.MySettings.Default.vtwinrefConnectionString)
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Friend ReadOnly Property Forms() As EZ_PAM.My.MyProject.MyForms
        Get
            Return EZ_PAM.My.MyProject.Forms
        End Get
    End Property
End Module
