''' <summary>
''' Prices the item chosen in ComboBox1 for the entry shown in Label1, writes it to the servproctemp
''' table and refreshes the report in Form2's viewer. Loading fills the cart table for Label1 and
''' Form2.Label3, and a change to Label1 refills procacts. Button1 deletes old rows, counts how
''' often the chosen item appears in Form2's matching rows, inserts a priced row, reruns the report
''' and then closes the form. The code reads Form1 and Form2 controls directly, so those forms must
''' already hold their data.
''' </summary>
Public Class Form4

    Private Sub Form4_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
       
    End Sub

    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' ListBox1 holds only cart rows for this entry and Form2.Label3 (a full fill before this
        ' one left its removed rows in ListBox1 under Mono).
        Me.CartTableAdapter.FillBy1(Me.VtwinrefDataSet13.cart, Me.Label1.Text, Form2.Label3.Text)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click


        ' Implicit conversion: a non-numeric miles or year text throws here, before any rows are
        ' deleted.
        Dim mymiles As Integer = Form1.TextBox2.Text
        Dim myprovider As String
        myprovider = Form1.TextBox6.Text

        Dim myyear As Integer
        myyear = Form2.Label1.Text

        Dim mytempprice As Integer
        Dim myrowcnt, myservcnt, mymatches As Integer
        Dim myproclin As String
        Dim myarray As New ArrayList

        ' The zoom is saved now because replacing the viewer's document later would otherwise lose
        ' it.
        Dim zoom As Single = Form2.Viewer1.ReportViewer.Zoom


        Form2.ServproctempTableAdapter.DeleteQuery2(Label1.Text)
        myservcnt = ListBox1.Items.Count
        ' Selecting each item makes ListBox1.Text that item's text, which serves as the key of the
        ' cart row to delete.
        For x As Integer = 0 To (myservcnt - 1)
        ListBox1.SetSelected(x, True)

            Me.CartTableAdapter.DeleteQuery2(ListBox1.Text)


        Next

        myarray.Clear()

        ' Form2's list boxes work as parallel columns: selecting index NDX in ListBox6 moves
        ' ListBox7 to ListBox26 to the same row.
        myrowcnt = Form2.ListBox6.Items.Count
        For NDX As Integer = 0 To (myrowcnt - 1)
            Form2.ListBox6.SetSelected(NDX, True)

            If Form2.ListBox6.Text = Label1.Text Then

                myarray.Add(Form2.ListBox7.Text)
                myarray.Add(Form2.ListBox8.Text)
                myarray.Add(Form2.ListBox9.Text)
                myarray.Add(Form2.ListBox10.Text)
                myarray.Add(Form2.ListBox11.Text)
                myarray.Add(Form2.ListBox12.Text)
                myarray.Add(Form2.ListBox13.Text)
                myarray.Add(Form2.ListBox14.Text)
                myarray.Add(Form2.ListBox15.Text)
                myarray.Add(Form2.ListBox16.Text)
                myarray.Add(Form2.ListBox17.Text)
                myarray.Add(Form2.ListBox18.Text)
                myarray.Add(Form2.ListBox19.Text)
                myarray.Add(Form2.ListBox20.Text)
                myarray.Add(Form2.ListBox21.Text)
                myarray.Add(Form2.ListBox22.Text)
                myarray.Add(Form2.ListBox23.Text)
                myarray.Add(Form2.ListBox24.Text)
                myarray.Add(Form2.ListBox25.Text)
                myarray.Add(Form2.ListBox26.Text)


                ' The count is how many of the twenty column values in this row equal the chosen
                ' item.
                mymatches = 0
                For i As Integer = 0 To (myarray.Count - 1)

                    myproclin = myarray(i).ToString()
                    If myproclin = ComboBox1.Text Then
                        mymatches = mymatches + 1
                    End If
                Next
            End If

            ' A nonzero count is True, and 0 skips the division.
            If mymatches Then
                ' The Double result is rounded into an Integer. For example, 4 matches give 12500
                ' and 3 give 16666.67, which rounds to 16667.
                mytempprice = 50000 / mymatches
            Else
                mytempprice = 0

            End If


        Next

        ' Only the price from the last pass of the loop reaches the insert.
        Form2.ServproctempTableAdapter.InsertQuery(Label1.Text, ComboBox1.Text, CInt(Form1.TextBox2.Text), myprovider, myyear, Form2.Label3.Text, mytempprice)


        Dim rpt As NewActiveReport1

        rpt = New NewActiveReport1
        rpt.Run()

        Form2.Viewer1.Document = rpt.Document
        Dim mypage As Integer
        Form2.Viewer1.Document.Find(Label1.Text, mypage)
        ' The current page is set one past the page number that Find reports for Label1's text.
        Form2.Viewer1.ReportViewer.CurrentPage = mypage + 1
        Form2.Viewer1.Document.Find("*******************************", 1)

        Form2.Viewer1.ReportViewer.Zoom = zoom
        Me.Close()


    End Sub

    Private Sub ComboBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseClick


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.TextChanged

        ' Keeps the procacts table filtered to whatever entry Label1 currently shows.
        Me.ProcactsTableAdapter.FillBy(Me.VtwinrefDataSet11.procacts, Me.Label1.Text)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
