''' <summary>
''' Loads maintenance records and items filtered by the mileage taken from Label1's pipe-separated
''' text and by Form2.Label3.Text, then lets the user edit or delete them and open reports.
''' Label1.Text, IDTextBox and Form2.Label3.Text are the shared inputs: each handler re-splits
''' Label1.Text to get the mileage, and IDTextBox gives the record ID. Deleting removes the matching
''' maintitem rows before the maintrec row and refills both tables after each change. Form3 is
''' hidden on load, and the report buttons fill its viewer, show it again and close this form.
''' </summary>
Public Class Form7
    ''' <summary>
    ''' Label1.Text is expected as pipe-separated fields, with the mileage in field 1 and the VIN
    ''' in field 2. Fewer than three fields throws. When it is empty, the maintenance tables
    ''' are left unfilled.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These three lookup fills run even when Label1 is empty, so the lookup tables are always
        ' loaded.
        Me.ProcitemsTableAdapter.Fill(Me.VtwinrefDataSet24.procitems)
        Me.VendorsTableAdapter1.Fill(Me.VtwinrefDataSet22.vendors)
        Me.VendorsTableAdapter.Fill(Me.VtwinrefDataSet12.vendors)
        If Label1.Text <> "" Then
            Dim mylinkarray() As String
            Dim myvin As String
            Dim mylink As String = Label1.Text
            mylinkarray = Split(mylink, "|")
            ' For example, "a|12000|b" gives 12000, and a non-numeric field 1 throws here.
            Dim mymiles As Integer = CInt(mylinkarray(1))
            myvin = (mylinkarray(2))

            ' The filter uses Form2.Label3.Text together with the mileage, not the value parsed
            ' from field 2.
            Me.MaintrecTableAdapter.FillBy(Me.VtwinrefDataSet20.maintrec, mymiles, Form2.Label3.Text)
            Me.MaintitemTableAdapter.FillBy(Me.VtwinrefDataSet21.maintitem, mymiles, Form2.Label3.Text)

        End If
        ' Form3 stays hidden until Button3 or Button4 gives its viewer a report.
        Form3.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim histrep As New NewActiveReport8
        histrep.Run()
        ' The report is run before its Document is handed to the viewer, so Form3 opens on a
        ' finished report.
        Form3.Viewer1.Document = histrep.Document
        Form3.Visible = True

        Me.Close()


    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Changing the ComboBox3 selection hides VendLabel3.
        Me.VendLabel3.Visible = False
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' When no record ID is shown, the handler stops before anything is deleted.
        If IDTextBox.Text = "" Then Exit Sub
        Dim ID As Long
        Dim mylink As String
        Dim mylinkarray() As String
        Dim myvin As String
        Dim mymiles As Integer

        ID = CLng(IDTextBox.Text)
        mylink = Label1.Text
        mylinkarray = Split(mylink, "|")
        myvin = mylinkarray(2)
        ' The string field is converted to Integer on assignment, so a non-numeric field throws
        ' here as in the load handler.
        mymiles = mylinkarray(1)
        Me.MaintitemTableAdapter.FillBy(Me.VtwinrefDataSet21.maintitem, mymiles, Form2.Label3.Text)
        ' The procitems table is refilled with ComboBox1.Text and Label2.Text as query parameters
        ' before the item deletions.
        Me.ProcitemsTableAdapter.FillBy(Me.VtwinrefDataSet24.procitems, ComboBox1.Text, Label2.Text)
        Dim x As Integer
        ' Each pass selects index x in ListBox1, then passes the current Text of ListBox1,
        ' ListBox2 and ListBox3 as integer keys to DeleteQuery along with the Form2 key and
        ' mileage; maintitem is refilled after every delete.
        For x = 0 To ListBox1.Items.Count - 1
            ListBox1.SetSelected(x, True)
            MaintitemTableAdapter.DeleteQuery(CInt(ListBox1.Text), CInt(ListBox2.Text), CInt(ListBox3.Text), Form2.Label3.Text, mymiles)


            Me.MaintitemTableAdapter.FillBy(Me.VtwinrefDataSet21.maintitem, mymiles, Form2.Label3.Text)

        Next
        ' The items are removed first and the record by ID second, and maintrec is refilled before
        ' and after that delete.
        Me.MaintrecTableAdapter.FillBy(Me.VtwinrefDataSet20.maintrec, mymiles, Form2.Label3.Text)
        MaintrecTableAdapter.DeleteQuery(ID)
        Me.MaintrecTableAdapter.FillBy(Me.VtwinrefDataSet20.maintrec, mymiles, Form2.Label3.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ID As Long
        Dim mynotes As String

        mynotes = MrnotesTextBox.Text
        ' With an empty IDTextBox the click does nothing and the notes are not saved.
        If IDTextBox.Text <> "" Then
            ID = CLng(IDTextBox.Text)

            Dim mylink As String
            Dim mylinkarray() As String
            Dim mymiles As Integer
            mylink = Label1.Text
            mylinkarray = Split(mylink, "|")
            mymiles = mylinkarray(1)
            ' Saves the picker date, the notes and Label2.Text against the record ID, then refills
            ' maintrec with the same mileage filter so the grid shows the saved values.
            Me.MaintrecTableAdapter.UpdateQuery(MdateDateTimePicker.Value, mynotes, Label2.Text, ID)
            Me.MaintrecTableAdapter.FillBy(Me.VtwinrefDataSet20.maintrec, mymiles, Form2.Label3.Text)
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim k As Integer
        ' Repeats the Button1 deletion once for each ComboBox1 entry, reading IDTextBox and
        ' ComboBox1.Text on each pass.
        For k = 0 To ComboBox1.Items.Count - 1

            ComboBox1.Items.IndexOf(k)
            If IDTextBox.Text = "" Then
            Else

                Dim ID As Long
                Dim mylink As String
                Dim mylinkarray() As String
                Dim myvin As String
                Dim mymiles As Integer

                ID = CLng(IDTextBox.Text)
                mylink = Label1.Text
                mylinkarray = Split(mylink, "|")
                myvin = mylinkarray(2)
                mymiles = mylinkarray(1)
                Me.MaintitemTableAdapter.FillBy(Me.VtwinrefDataSet21.maintitem, mymiles, Form2.Label3.Text)
                Me.ProcitemsTableAdapter.FillBy(Me.VtwinrefDataSet24.procitems, ComboBox1.Text, Label2.Text)
                Dim x As Integer
                For x = 0 To ListBox1.Items.Count - 1
                    ListBox1.SetSelected(x, True)
                    MaintitemTableAdapter.DeleteQuery(CInt(ListBox1.Text), CInt(ListBox2.Text), CInt(ListBox3.Text), Form2.Label3.Text, mymiles)


                    Me.MaintitemTableAdapter.FillBy(Me.VtwinrefDataSet21.maintitem, mymiles, Form2.Label3.Text)

                Next
                Me.MaintrecTableAdapter.FillBy(Me.VtwinrefDataSet20.maintrec, mymiles, Form2.Label3.Text)
                MaintrecTableAdapter.DeleteQuery(ID)
                Me.MaintrecTableAdapter.FillBy(Me.VtwinrefDataSet20.maintrec, mymiles, Form2.Label3.Text)
            End If

        Next
        ' Once the loop ends, this report is run, shown in Form3 with its viewer refreshed, and
        ' the form closes.
        Dim histrep As New NewActiveReport6
        histrep.Run()
        Form3.Viewer1.Document = histrep.Document
        Form3.Viewer1.ReportViewer.Refresh()
        Form3.Visible = True

        Me.Close()
    End Sub
End Class
