Imports System.Data.OleDb


Public Class NewActiveReport6


    Dim rpt As NewActiveReport8

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' servdesc - servproc
        ' mrnotes

        If txtmrnotes1.Text = "" Then
            txtservdesc1.Visible = False
            txtservproc1.Visible = False
            txtmrnotes1.Visible = False
        Else
            txtmrnotes1.Visible = True
            txtservdesc1.Visible = True
            txtservproc1.Visible = True
        End If

    End Sub

    Private Sub NewActiveReport6_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Single quotes are doubled, the usual escaping for text placed inside a quoted SQL
        ' literal, so O'Neil becomes O''Neil.
        Parameters(0).Value = Form2.Label3.Text.Replace("'", "''")
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        ' The mileage text also serves as its own hyperlink target, and Label1 is shown only when
        ' that text is non-empty.
        txtmileage1.HyperLink = txtmileage1.Text
        If txtmileage1.Text = "" Then
            Label1.Visible = False
        Else
            Label1.Visible = True
        End If

    End Sub
End Class
