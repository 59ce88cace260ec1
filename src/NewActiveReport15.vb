''' <summary>
''' Fills a report header from Form1's current labels and text boxes, and passes Form1.TextBox1's
''' text, with its quotes doubled, as the first parameter of both this report and its subreport. At
''' report start, an empty Detail1 string form runs a NewActiveReport14 instead and puts that into
''' Form1.Viewer1. Each detail pass attaches a new NewActiveReport16 as the subreport.
''' </summary>
Public Class NewActiveReport15

    Dim rpt1 As NewActiveReport16
    Private Sub NewActiveReport15_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Label6.Visible = True
        Me.TextBox2.Text = "Last Recorded Service"
        Me.Label1.Text = Form1.Label5.Text
        Me.Label2.Text = Form1.Label10.Text
        Me.Label3.Text = Form1.TextBox7.Text
        Me.Label4.Text = Form1.TextBox1.Text
        ' Quotes are doubled, so O'Neil becomes O''Neil and can sit inside a quoted SQL literal.
        Me.Parameters(0).Value = EscapeSqlLiteral(Form1.TextBox1.Text)
        Me.TextBox2.Text = "Last Recorded Service"
        If Me.Detail1.ToString = "" Then
            Dim rpt As New NewActiveReport14
            rpt.Run()
            Form1.Viewer1.Document = rpt.Document
            Me.TextBox2.Text = "No Records For This VIN"
            Label6.Visible = False

        Else
            Label6.Visible = True
            Me.TextBox2.Text = "Last Recorded Service"
        End If
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        Me.Label5.HyperLink = "pic1"
        Me.Label7.HyperLink = "pic2"
        Me.Label8.HyperLink = "pic3"
        Me.Label9.HyperLink = "pic4"

        Me.Label10.HyperLink = "epic1"
        Me.Label11.HyperLink = "epic2"
        Me.Label12.HyperLink = "epic3"
        Me.Label13.HyperLink = "epic4"

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' Label14 is only made visible here and is never hidden again in this class.
        If Me.TextBox1.Text = "" Then
            Me.Label14.Text = "No Records For This VIN"
            Me.Label14.Visible = True
        End If
        ' The subreport parameter comes from Form1.TextBox1, not from the detail row, so every row
        ' gets the same value.
        rpt1 = New NewActiveReport16
        rpt1.Parameters.Item(0).Value = EscapeSqlLiteral(Form1.TextBox1.Text)
        Me.SubReport1.Report = rpt1
    End Sub

    Private Shared Function EscapeSqlLiteral(ByVal value As String) As String
        ' A Nothing value becomes an empty string rather than failing on Replace.
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function
End Class
