''' <summary>
''' Service schedule: the procedures due at Form1's miles for the model year in Label1, shown by
''' NewActiveReport1; Save records them, History shows the VIN's records.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim miles As Integer = CInt(Form1.TextBox2.Text)
        ' k = 0 takes m1000; otherwise the schedule repeats every 20 columns of m2500..m50000.
        Dim k As Integer = CInt(Math.Round(miles / 2500))
        Dim column As String = "m1000"
        If k > 0 Then column = "m" & (2500 * (((k - 1) Mod 20) + 1))
        Me.ServprocTableAdapter1.FillBy(Me.VtwinrefDataSet9.servproc, CInt(Label1.Text))
        ' Mono leaves the bound ListBoxes unselected after the fill; select the current row in
        ' each, as Form4 reads them.
        For i As Integer = 6 To 26
            CType(Panel1.Controls("ListBox" & i), ListBox).SelectedIndex = BindingSource1.Position
        Next
        Me.ServproctempTableAdapter.DeleteQuery()
        For Each row As DataRow In Me.VtwinrefDataSet9.servproc.Rows
            Dim action As String = row(column).ToString()
            If action = "" Then Continue For
            ' The interval as Form4 computes it: 50000 / times the action occurs in m2500..m50000.
            Dim count As Integer = 0
            For i As Integer = 1 To 20
                If row("m" & (2500 * i)).ToString() = action Then count += 1
            Next
            Dim price As Integer = 0
            If count Then price = 50000 / count
            Me.ServproctempTableAdapter.InsertQuery(row("servproc").ToString(), action, miles, Form1.TextBox6.Text, CInt(Label1.Text), Label3.Text, price)
        Next
        RunSchedule()
    End Sub

    Private Sub RunSchedule()
        Dim rpt As New NewActiveReport1
        rpt.Run()
        Viewer1.Document = rpt.Document
    End Sub

    Private Sub Viewer1_HyperLink(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Viewer.HyperLinkEventArgs) Handles Viewer1.HyperLink
        Dim link() As String = Split(e.HyperLink, "|")
        If link.Length < 2 Then Exit Sub
        If link(0) = "Edit" Then
            Form4.Label1.Text = link(1)
            Form4.Show()
        ElseIf link(0) = "Delete" Then
            Me.ServproctempTableAdapter.DeleteQuery2(link(1))
            RunSchedule()
        ElseIf link.Length = 4 Then
            ' A part's link (NewActiveReport3), oemnum|cat|subcat|placement, puts one in the cart.
            Me.CartTableAdapter.InsertQuery(link(0), CInt(link(1)), CInt(link(2)), CInt(link(3)), Today, Label3.Text)
            RunSchedule()
        End If
    End Sub

    ''' <summary>
    ''' Records each scheduled procedure in maintrec and its cart parts in maintitem.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.ServproctempTableAdapter.Fill(Me.VtwinrefDataSet10.servproctemp)
        For Each sp As vtwinrefDataSet10.servproctempRow In Me.VtwinrefDataSet10.servproctemp
            Me.MaintrecTableAdapter.InsertQuery(sp.vin, sp.mileage, sp.servproc, sp.procaction, Today, sp.vend, sp.price)
            Me.CartTableAdapter.FillBy1(Me.VtwinrefDataSet13.cart, sp.servproc, sp.vin)
            For Each part As DataRow In Me.VtwinrefDataSet13.cart.Rows
                Me.MaintitemTableAdapter.InsertQuery(part("partnum"), part("desc"), part("qty"), part("cat"), part("subcat"), part("fits"), sp.vin, sp.mileage, sp.vend, Today)
            Next
        Next
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim histrep As New NewActiveReport6
        histrep.Run()
        Form3.Viewer1.Document = histrep.Document
        Form3.Show()
    End Sub
End Class
