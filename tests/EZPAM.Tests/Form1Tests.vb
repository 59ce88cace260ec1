''' <summary>
''' Form1's report jobs as the program joins them: welcome, find and pick a model, last service,
''' vendors, parts cart, notes and search notes, read from what Viewer1's document printed.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Rows under OTHERVIN sit beside this VIN so tests can check that only its rows show.
    ''' </summary>
    Private Const Vin As String = "1HD1GDV15YK000002"

    ''' <summary>A fresh database plus the test's rows, and Form1 shown (Load run).</summary>
    Private Shared Function Start(Optional ByVal sql As String = Nothing) As EZ_PAM.Form1
        TestDb.Fresh()
        ' The rows go in before Show, so they already exist when Form1's Load runs.
        If sql IsNot Nothing Then TestDb.Exec(sql)
        TestDb.Forms.Form1.Show()
        Return TestDb.Forms.Form1
    End Function

    Private Shared Function FindModel(ByVal family As String, ByVal year As String) As EZ_PAM.Form1
        ' The years bracket each search: FXDLI covers 2009 to 2012, FXDL 2004 to 2008, FXDB 2006
        ' to 2010 and FXDWG 1999 to 2003.
        Dim f = Start("INSERT INTO bikecode (Bikec, ""desc"", Family, vincode, year1, year2) VALUES " &
                      "('FXDLI', 'Dyna Low Rider Injected', 'DYNA', 'GD', 2009, 2012), ('FXDL', 'Dyna Low Rider', 'DYNA', 'GD', 2004, 2008), " &
                      "('FXDB', 'Dyna Street Bob', 'DYNA', 'GX', 2006, 2010), ('FXDWG', 'Dyna Wide Glide', 'DYNA', 'GP', 1999, 2003)")
        f.ComboBox1.SelectedItem = family
        f.TextBox9.Text = year
        f.Button1.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub LoadShowsTheWelcome()
        Dim shown = Printed(Start().Viewer1)
        Assert.StartsWith("Welcome To EZ-PAM/EZ-PAM keeps the maintenance", shown)
        Assert.Contains("press Find Model", shown)
    End Sub

    <Fact>
    Public Sub FindModelListsTheFamilysModelsOfTheYear()
        Dim f = FindModel("DYNA", "2007")
        Dim shown = Printed(f.Viewer1)
        Assert.Contains("DYNA/2007/Family/", shown)
        Assert.Contains("FXDL=GD/Dyna Low Rider/2004/2008", shown)
        Assert.Contains("FXDB=GX/Dyna Street Bob/2006/2010", shown)
        ' FXDB must print before FXDL, so the order of the listing is checked as well as its
        ' content.
        Assert.True(shown.IndexOf("FXDB=") < shown.IndexOf("FXDL="))
        ' In 2007 FXDLI has not started and FXDWG has ended, FLSTC is in another family, and the
        ' welcome text must be gone.
        For Each other In {"FXDLI", "FXDWG", "FLSTC", "Welcome"}
            Assert.DoesNotContain(other, shown)
        Next
        ' This is the same form with the same year still typed; the Softail models come from the
        ' fresh database's sample rows and must replace the Dyna listing.
        f.ComboBox1.SelectedItem = "SOFTAIL"
        f.Button1.PerformClick()
        Assert.Contains("FLSTC=BJ/Heritage Softail Classic", Printed(f.Viewer1))
        Assert.DoesNotContain("FXD", Printed(f.Viewer1))
    End Sub

    <Fact>
    Public Sub ClickingAModelFillsTheModelFields()
        Dim f = FindModel("DYNA", "2005")
        ' At 2005 only FXDL is listed, so the GD link points to one model although FXDLI shares
        ' GD, because FXDLI starts in 2009.
        Click(f.Viewer1, "GD")
        Assert.Equal({"FXDL", "DYNA", "Dyna Low Rider", "GD", "2005"}, {f.Label10.Text, f.Label4.Text, f.TextBox7.Text, f.TextBox8.Text, f.Label5.Text})
    End Sub

    <Fact>
    Public Sub LastServiceShowsTheNewestMileageAndItsRecords()
        ' This VIN has mileages 5000 and 12500 and another VIN has 20000, so only the two 12500
        ' rows may appear.
        Dim f = Start("INSERT INTO maintrec (vin, mileage, servdesc, servproc) VALUES " &
                      "('" & Vin & "', 5000, 'Primary Chaincase Lubricant', 'Inspect'), ('" & Vin & "', 12500, 'Spark Plugs', 'Inspect'), " &
                      "('" & Vin & "', 12500, 'Engine Oil', 'Replace'), ('OTHERVIN', 20000, 'Brake Fluid', 'Replace')")
        f.TextBox1.Text = Vin : f.Label5.Text = "2005" : f.Label10.Text = "FXDL" : f.TextBox7.Text = "Dyna Low Rider"
        f.Button2.PerformClick()
        Dim shown = Printed(f.Viewer1)
        ' The mileage prints with a thousands separator, so 12500 shows as 12,500.
        Assert.Contains("2005/" & Vin & "/FXDL/Dyna Low Rider/12,500/Last Recorded Service/ Miles", shown)
        ' Engine Oil must come before Spark Plugs although it was inserted after it.
        Assert.Contains("Engine Oil/Replace/Spark Plugs/Inspect", shown)
        For Each other In {"5,000", "Primary Chaincase", "20,000", "Brake Fluid"}
            Assert.DoesNotContain(other, shown)
        Next
    End Sub

    <Fact>
    Public Sub VendorsListsEachVendorWithItsDetailsLink()
        Dim f = Start("INSERT INTO vendors (vname, vaddy, vcity, vstate, vzip, vphone, vfax, vnotes) VALUES ('Zenith Parts', '9 Oak Rd', 'Madison', 'WI', 53703, 5550123, '5550124', 'Mail order')")
        f.Button4.PerformClick()
        Dim shown = Printed(f.Viewer1)
        ' The link joins every vendor field with bars, with an empty field between the address and
        ' the city.
        Assert.Contains("Zenith Parts=Zenith Parts|9 Oak Rd||Madison|WI|53703|5550123|5550124|Mail order/", shown)
        ' The fresh database already holds the sample vendors Backyard Garage and Main Street
        ' Cycles, and all three must print in name order.
        Assert.True(shown.IndexOf("Backyard Garage=") < shown.IndexOf("Main Street Cycles=") AndAlso shown.IndexOf("Main Street Cycles=") < shown.IndexOf("Zenith Parts="))
    End Sub

    <Fact>
    Public Sub PartsCartShowsTheCartRowsByPartWithTheirTotal()
        ' One part in two rows with quantities 2 and 3, so a single line showing 2 + 3 = 5 proves
        ' the rows are summed per part.
        Dim f = Start("INSERT INTO cart (partnum, ""desc"", qty) VALUES ('44082-00C', 'Brake Pads, Front', 2), ('44082-00C', 'Brake Pads, Front', 3)")
        f.Button5.PerformClick()
        Dim shown = Printed(f.Viewer1)
        Assert.Contains("Shopping List", shown)
        Assert.Contains("44082-00C", shown)
        Assert.Contains("Brake Pads, Front", shown)
        Assert.Contains("/5/", shown)
    End Sub

    <Fact>
    Public Sub NotesListsEveryNoteNewestFirstLinkedToItsID()
        Dim f = Start()
        ' Both statements share one command, so ExecuteScalar returns the new note's ID, which the
        ' link must carry.
        Dim id = TestDb.Exec("INSERT INTO notes (text1, eztitle) VALUES ('Adjust with the rear wheel off the ground.', 'Belt tension'); SELECT last_insert_rowid()")
        f.Button6.PerformClick()
        Dim shown = Printed(f.Viewer1)
        Assert.Contains("Belt tension=" & id.ToString() & "/", shown)
        ' The inserted note must come first, then the sample notes Spark plugs and Oil level in
        ' that order.
        Assert.True(shown.IndexOf("Belt tension=") < shown.IndexOf("Spark plugs=") AndAlso shown.IndexOf("Spark plugs=") < shown.IndexOf("Oil level="))
    End Sub

    <Fact>
    Public Sub SearchNotesShowsOnlyTheNotesHoldingTheText()
        Dim f = Start("INSERT INTO notes (text1, eztitle) VALUES ('Check the rider''s sag with gear on.', 'Suspension'), ('Rear belt: check the deflection.', 'Belt tension')")
        ' Upper-case BELT must match both "belt" and "Belt", so the search ignores case.
        f.TextBox3.Text = "BELT"
        f.Button7.PerformClick()
        Dim shown = Printed(f.Viewer1)
        ' ID 4 follows from the two sample notes plus Suspension, which was inserted first.
        Assert.Contains("Edit=4/Belt tension/Rear belt: check the deflection.", shown)
        For Each other In {"Suspension", "Oil level", "Spark plugs"}
            Assert.DoesNotContain(other, shown)
        Next
        f.TextBox3.Text = "rider's"
        f.Button7.PerformClick()
        shown = Printed(f.Viewer1)
        Assert.Contains("Suspension", shown)
        Assert.DoesNotContain("Belt tension", shown)
        f.TextBox3.Text = "no such text"
        f.Button7.PerformClick()
        Assert.DoesNotContain("Suspension", Printed(f.Viewer1))
    End Sub

    <Fact>
    Public Sub FindModelForAYearNoModelCoversShowsTheNotice()
        ' 1950 comes before the years of all four inserted models, so the notice replaces the
        ' listing and no Family heading prints.
        Dim shown = Printed(FindModel("DYNA", "1950").Viewer1)
        Assert.Contains("1950/This Model Year is not Covered", shown)
        Assert.DoesNotContain("Family", shown)
    End Sub

    <Fact>
    Public Sub LastServiceForAVinWithoutRecordsShowsTheNotice()
        ' Only another VIN has records, so the report must end with the notice and leave that
        ' VIN's row out.
        Dim f = Start("INSERT INTO maintrec (vin, mileage, servdesc, servproc) VALUES ('OTHERVIN', 20000, 'Brake Fluid', 'Replace')")
        f.TextBox1.Text = Vin : f.Label10.Text = "FXDL"
        f.Button2.PerformClick()
        Dim shown = Printed(f.Viewer1)
        Assert.Contains(Vin & "/FXDL/", shown)
        Assert.EndsWith("/No Records For This VIN", shown)
        Assert.DoesNotContain("Brake Fluid", shown)
    End Sub

    <Fact>
    Public Sub ANotesTitleShowsThatNotesPicture()
        Dim png = IO.Path.Combine(IO.Path.GetTempPath(), "ezpam-note.png")
        Using b As New Drawing.Bitmap(3, 2) : b.Save(png, Drawing.Imaging.ImageFormat.Png) : End Using
        Dim f = Start("INSERT INTO notes (text1, eztitle, pic) VALUES ('The wiring', 'Wiring', '" & png & "')")
        f.Button6.PerformClick()
        ' The new note gets ID 3 after the two sample notes, and clicking its title shows its 3 by
        ' 2 picture.
        Click(f.Viewer1, "3")
        Dim items = f.Viewer1.Document.Pages.SelectMany(Function(p) p.Items).ToList()
        Assert.Equal(3, items.Single(Function(it) it.Image IsNot Nothing).Image.Width)
        ' The page then holds only the picture, with no text and no link, so Printed gives an
        ' empty string.
        Assert.Equal("", Printed(f.Viewer1))
        f.Button6.PerformClick()
        ' Sample note 1 has no picture, so after its click the page shows no image and no link.
        Click(f.Viewer1, "1")
        Assert.DoesNotContain(f.Viewer1.Document.Pages.SelectMany(Function(p) p.Items), Function(it) it.Image IsNot Nothing OrElse it.HyperLink <> "")
    End Sub

    <Fact>
    Public Sub LastServicesPictureLinksShowThePictureStoredForTheVin()
        Dim png = IO.Path.Combine(IO.Path.GetTempPath(), "ezpam-bike.png")
        Using b As New Drawing.Bitmap(5, 4) : b.Save(png, Drawing.Imaging.ImageFormat.Png) : End Using
        Dim f = Start()
        f.TextBox1.Text = Vin
        ' This stores the file as picture 1 for the VIN in TextBox1; with no picture 2 stored, the
        ' pic2 link opens no window.
        f.StorePicture(1, png)
        f.Button2.PerformClick()
        Dim before = Windows.Forms.Application.OpenForms.Count
        Click(f.Viewer1, "pic2")
        Assert.Equal(before, Windows.Forms.Application.OpenForms.Count)
        Click(f.Viewer1, "pic1")
        Dim window = Windows.Forms.Application.OpenForms(before)
        Assert.Equal(New Drawing.Size(5, 4), window.Controls.OfType(Of Windows.Forms.PictureBox)().Single().Image.Size)
        window.Close()
        f.TextBox1.Text = "OTHERVIN"
        ' The lookup uses the VIN in TextBox1 at the time of the click, so under OTHERVIN the same
        ' link opens nothing.
        Click(f.Viewer1, "pic1")
        Assert.Equal(before, Windows.Forms.Application.OpenForms.Count)
        ' Exactly one bike row must exist, with the file as pic1 and no pic2.
        Assert.Equal(png & "|", TestDb.Exec("SELECT group_concat(vin || pic1 || '|' || ifnull(pic2, ''), ';') FROM bike").ToString().Replace(Vin, ""))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next test gets a
        ' new Form1.
        TestDb.Forms.Form1 = Nothing
    End Sub
End Class
