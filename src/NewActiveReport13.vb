' Attaches a ReportStart handler whose empty body adds no work when that event fires.
Partial Class NewActiveReport13

    Private Sub NewActiveReport13_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

    End Sub

End Class
