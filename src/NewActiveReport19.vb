''' <summary>
''' Prepares a report with an embedded subreport. At start it doubles single quotes in the "txt"
''' parameter. Each detail row links Label1 to Label2's text, gives the subreport the pending
''' instance, then creates another.
''' </summary>
Public Class NewActiveReport19
    Dim rpt As NewActiveReport18
    Private Sub NewActiveReport19_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        For Each p As DataDynamics.ActiveReports.Parameter In Me.Parameters
            If p.Key = "txt" AndAlso p.Value IsNot Nothing Then
                ' Doubles every quote, so O'Neil becomes O''Neil; parameters with other keys or no
                ' value are left unchanged.
                p.Value = p.Value.ToString().Replace("'", "''")
            End If
        Next
        SubReport1.Report = rpt
        rpt = New NewActiveReport18
    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        Label1.HyperLink = Label2.Text
        SubReport1.Report = rpt
        ' Each row gets its own instance rather than sharing the one just assigned.
        rpt = New NewActiveReport18
    End Sub
End Class
