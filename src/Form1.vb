''' <summary>
''' Start form: the bike's VIN, miles, provider and model, and the report viewer of the jobs.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' On load the viewer shows NewActiveReport21 before the user has entered a VIN, mileage or
    ''' model.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowReport(New NewActiveReport21)
    End Sub

    Private Sub ShowReport(ByVal rpt As DataDynamics.ActiveReports.ActiveReport)
        ' Run fills the document from the report's own query at once, so any parameters must be
        ' set before ShowReport is called, as Button1 and Button7 do.
        rpt.Run()
        Viewer1.Document = rpt.Document
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rpt As New NewActiveReport14
        rpt.Parameters("fam").Value = ComboBox1.Text
        rpt.Parameters("y1").Value = TextBox9.Text
        ShowReport(rpt)
    End Sub

    ''' <summary>
    ''' A note's link in report 20 is its ID, shown by report 18; Last Service's epicN and picN
    ''' store and show picture N of the VIN's bike. A model's link in report 14 is its vincode;
    ''' the bikecode row of that vincode and the year fills the model fields.
    ''' </summary>
    Private Sub Viewer1_HyperLink(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Viewer.HyperLinkEventArgs) Handles Viewer1.HyperLink
        ' The link is tested in this order: a number, then "epic" or "pic" followed by one digit
        ' (# in Like matches a single digit), and anything else is taken as a vincode.
        If IsNumeric(e.HyperLink) Then
            Dim note As New NewActiveReport18
            note.Parameters("id").Value = e.HyperLink
            ShowReport(note)
            Exit Sub
        ElseIf e.HyperLink Like "epic#" Then
            Dim dialog As New OpenFileDialog With {.Filter = "Images|*.bmp;*.gif;*.jpg;*.jpeg;*.png"}
            ' Strings.Right takes the last character, so "epic3" stores picture 3.
            If dialog.ShowDialog() = DialogResult.OK Then StorePicture(CInt(Strings.Right(e.HyperLink, 1)), dialog.FileName)
            Exit Sub
        ElseIf e.HyperLink Like "pic#" Then
            ShowPicture(Strings.Right(e.HyperLink, 1))
            Exit Sub
        End If
        ' Without a numeric year in TextBox9 the lookup is skipped, since CInt would throw on it.
        If Not IsNumeric(TextBox9.Text) Then Exit Sub
        Me.BikecodeTableAdapter.FillBy(Me.VtwinrefDataSet.bikecode, e.HyperLink, CInt(TextBox9.Text))
        ' If no bikecode row matches that vincode and year, the model fields keep their old
        ' values; if several rows match, the first filled row is used.
        If Me.VtwinrefDataSet.bikecode.Rows.Count = 0 Then Exit Sub
        Dim row As vtwinrefDataSet.bikecodeRow = Me.VtwinrefDataSet.bikecode(0)
        Label10.Text = row.Bikec
        Label4.Text = row.Family
        TextBox7.Text = row.desc
        TextBox8.Text = row.vincode
        ' Label5 keeps the year the model was found for, and Button3 hands it to Form2 as the
        ' model year.
        Label5.Text = TextBox9.Text
    End Sub

    Friend Sub StorePicture(ByVal picture As Integer, ByVal path As String)
        ' FillBy returns the number of rows read, so 0 means the VIN in TextBox1 has no bike row
        ' yet; one is inserted first so that the UPDATE has a row to change.
        If Me.BikeTableAdapter.FillBy(Me.VtwinrefDataSet25.bike, TextBox1.Text) = 0 Then Me.BikeTableAdapter.InsertQuery(TextBox1.Text)
        Me.BikeTableAdapter.UpdateQuery(picture, path, TextBox1.Text)
    End Sub

    Private Sub ShowPicture(ByVal picture As String)
        If Me.BikeTableAdapter.FillBy(Me.VtwinrefDataSet25.bike, TextBox1.Text) = 0 Then Exit Sub
        ' The column name is built from the digit, so "2" reads pic2; an unset column gives an
        ' empty path, for which File.Exists is false.
        Dim path As String = Me.VtwinrefDataSet25.bike(0)("pic" & picture).ToString()
        If Not System.IO.File.Exists(path) Then Exit Sub
        ' GrowAndShrink lets the window fit the picture box, which itself sizes to the image.
        Dim window As New Form With {.Text = "Picture" & picture, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
        window.Controls.Add(New PictureBox With {.Image = Image.FromFile(path), .SizeMode = PictureBoxSizeMode.AutoSize})
        window.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ShowReport(New NewActiveReport15)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Form2's load converts Form1.TextBox2 with CInt, so a non-numeric mileage is stopped here
        ' before Form2 opens.
        If Not IsNumeric(TextBox2.Text) Then Exit Sub
        ' Form2 reads these on load: Label1 as the model year for its servproc query (it must be
        ' numeric), and Label3 as the VIN stored with each schedule row.
        Form2.Label1.Text = Label5.Text
        Form2.Label2.Text = TextBox7.Text
        Form2.Label3.Text = TextBox1.Text
        Form2.Label6.Text = TextBox2.Text
        Form2.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ShowReport(New NewActiveReport5)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ShowReport(New NewActiveReport13)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ShowReport(New NewActiveReport20)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim rpt As New NewActiveReport19
        rpt.Parameters("txt").Value = "%" & TextBox3.Text & "%"
        ShowReport(rpt)
    End Sub
End Class
