' Stands in for the DataDynamics ActiveReports library (report engine and viewer, not to be had here): the OLE DB data source, run on SQLite.
Namespace DataDynamics.ActiveReports.DataSources

    Public Class OleDBDataSource
        Private _sql As String
        Friend Owner As ActiveReport
        Public Property ConnectionString As String

        Public Property SQL As String
            Get
                Return _sql
            End Get
            Set(value As String)
                _sql = value
                Owner?.SyncParameters()
            End Set
        End Property
    End Class
End Namespace
