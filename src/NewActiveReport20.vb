''' <summary>
''' Turns each detail row's title box into a hyperlink whose target is that row's ID text, set as
''' the section formats.
''' </summary>
Public Class NewActiveReport20

    Private Sub NewActiveReport20_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        txteztitle1.HyperLink = txtID1.Text

    End Sub
End Class
