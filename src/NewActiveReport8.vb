' Sets two report parameters from other forms' fields at report start, gives each detail section a
' new NewActiveReport9 subreport, and sets the page header label's hyperlink to three pipe-joined
' texts.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class NewActiveReport8


    Private Sub NewActiveReport8_ReportStart(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Dim miles As Integer
        ' Assigning to Integer rounds the text, so "12.6" becomes 13 before being stored as a
        ' string.
        miles = Form3.TextBox1.Text

        Parameters(0).Value = CStr(miles)
        Parameters(1).Value = Form2.Label3.Text

    End Sub

    Private rpt As NewActiveReport9
    Private Sub Detail1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail1.Format
        rpt = New NewActiveReport9

        SubReport1.Report = rpt

    End Sub

    Private Sub PageHeader1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader1.Format
        Label5.HyperLink = Label5.Text + "|" + TextBox4.Text + "|" + TextBox3.Text
    End Sub
End Class
