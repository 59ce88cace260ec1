' As each detail row is formatted, copies its text box values into the name box's hyperlink.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Public Class NewActiveReport5

    Private Sub NewActiveReport5_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' Nine values are joined with pipes, name first and notes last; a pipe inside any value
        ' shifts the later fields for anything that splits this string.
        txtvname1.HyperLink = txtvname1.Text & _
            "|" & txtvaddy1.Text & _
            "|" & txtvaddy21.Text & _
            "|" & txtvcity1.Text & _
            "|" & txtvstate1.Text & _
            "|" & txtvzip1.Text & _
            "|" & txtvphone1.Text & _
            "|" & txtvfax1.Text & _
            "|" & txtvnotes1.Text


    End Sub


End Class
