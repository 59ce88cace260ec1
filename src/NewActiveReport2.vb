''' <summary>
''' Attaches a fresh NewActiveReport3 subreport to each formatted detail section, with its
''' year_begin and vinc parameters taken from text on Form2 and Form1.
''' </summary>
Public Class NewActiveReport2

    Dim rpt As NewActiveReport3

    Private Sub NewActiveReport2_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

    End Sub

    Private Sub Detail1_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.BeforePrint

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' A new instance on every detail pass gives each section its own subreport.
        rpt = New NewActiveReport3
        rpt.Parameters("year_begin").Value = Form2.Label1.Text
        rpt.Parameters("vinc").Value = Form1.TextBox8.Text
        SubReport1.Report = rpt
    End Sub

End Class
