Public Class DatabaseTests

    ''' <summary>
    ''' The database the program creates on start holds every table and column that the typed
    ''' DataSets fill.
    ''' </summary>
    <Fact>
    Public Sub CreatedDatabaseHoldsEveryDataSetTableAndColumn()
        TestDb.Fresh()
        Dim missing As New List(Of String)
        For Each t As Type In GetType(EZ_PAM.vtwinrefDataSet).Assembly.GetTypes()
            If Not t.IsSubclassOf(GetType(DataSet)) Then Continue For
            Dim ds As DataSet = CType(Activator.CreateInstance(t), DataSet)
            For Each table As DataTable In ds.Tables
                Dim have As New List(Of String)
                Using cn As New Mono.Data.Sqlite.SqliteConnection(EZ_PAM.My.MySettings.Default.vtwinrefConnectionString)
                    cn.Open()
                    Using cmd As New Mono.Data.Sqlite.SqliteCommand("PRAGMA table_info(" & table.TableName & ")", cn)
                        Using r = cmd.ExecuteReader()
                            While r.Read()
                                have.Add(r("name").ToString().ToLowerInvariant())
                            End While
                        End Using
                    End Using
                End Using
                For Each c As DataColumn In table.Columns
                    ' Entries read like "vtwinrefDataSet13: cart.qty".
                    If Not have.Contains(c.ColumnName.ToLowerInvariant()) Then missing.Add(t.Name & ": " & table.TableName & "." & c.ColumnName)
                Next
            Next
        Next
        Assert.Empty(missing)
    End Sub
End Class
