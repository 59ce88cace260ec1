Public Class NewActiveReport18

    Private Sub NewActiveReport18_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' Reset per record so one missing file doesn't hide later pictures.
        Picture1.Visible = True
        Dim s As String
        ' TextBox1, in the hidden pic group header, holds the picture path.
        s = TextBox1.Text
        If System.IO.File.Exists(s) Then
            Picture1.Image = Image.FromFile(s)
        Else
            Picture1.Visible = False
        End If


    End Sub

    Private Sub Detail1_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.BeforePrint

    End Sub
End Class
