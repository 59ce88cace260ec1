' Event handlers fill and adjust this report's controls as it is generated: at report start a
' label takes text from Form1, each detail row links to another field, and empty group headers
' swap which control shows.
Imports DataDynamics.ActiveReports.Document

Public Class NewActiveReport14

    Private Sub NewActiveReport14_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Read once from Form1's default instance, before any section formats.
        Label2.Text = Form1.TextBox9.Text
    End Sub

    Private Sub Detail1_BeforePrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail1.BeforePrint

    End Sub


    Private Sub Detail1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' Format runs per detail row, so each link follows that row's TextBox3.
        txtBikec1.HyperLink = TextBox3.Text

    End Sub

    Private Sub GroupFooter1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format

    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        ' An empty TextBox2 shows TextBox4 and hides Label3.
        If TextBox2.Text = "" Then
            TextBox4.Visible = True
            Label3.Visible = False
        End If
    End Sub
End Class
