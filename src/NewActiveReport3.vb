' Each detail row gets a hyperlink built from four text boxes and its own new subreport, whose vin
' parameter is read from a label on Form2.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Public Class NewActiveReport3
    Dim rpt As NewActiveReport4

    Private Sub NewActiveReport3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

    End Sub

    Private Sub Detail1_BeforePrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail1.BeforePrint

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' For example, A, B, C and D give A|B|C|D, and an empty box still keeps its separator.
        Me.txtpartnumid1.HyperLink = Me.txtpartnumid1.Text & "|" & TextBox1.Text & "|" & TextBox2.Text & "|" & TextBox3.Text
        ' A new report is made on every Format call, so rpt holds only the latest row's report.
        rpt = New NewActiveReport4
        rpt.Parameters("vin").Value = My.Forms.Form2.Label3.Text
        Me.SubReport1.Report = rpt
    End Sub


End Class
