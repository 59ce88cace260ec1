''' <summary>
''' Service history: a mileage's link (NewActiveReport6) shows the records at that mileage
''' (NewActiveReport8); their EDIT link opens Form7.
''' </summary>
Public Class Form3

    Private Sub Viewer1_HyperLink(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Viewer.HyperLinkEventArgs) Handles Viewer1.HyperLink
        If e.HyperLink.StartsWith("EDIT|") Then
            Form7.Label1.Text = e.HyperLink
            Form7.Show()
        ElseIf IsNumeric(e.HyperLink) Then
            TextBox1.Text = e.HyperLink
            Dim rpt As New NewActiveReport8
            rpt.Run()
            Viewer1.Document = rpt.Document
        End If
    End Sub
End Class
