''' <summary>
''' The service jobs driven from Form1 as the program joins them, on a fresh database: schedule
''' (Form2), change and drop a procedure (Form4, Delete link), save, history and records (Form3),
''' edit, delete one and delete all (Form7).
''' </summary>
Public Class ScheduleTests
    Implements IDisposable

    Private Const Vin As String = "1HD1BJY10YB000001"

    ''' <summary>Form1 filled as a model pick leaves it; its schedule button opens Form2.</summary>
    Private Shared Function Schedule(ByVal miles As Integer, Optional ByVal year As String = "2004", Optional ByVal model As String = "FLSTC") As EZ_PAM.Form2
        TestDb.Fresh()
        With TestDb.Forms.Form1
            .Show()
            ' Miles go in as text so a test can blank them later; the provider, year and VIN
            ' reappear in every servproctemp row that AssertTemp checks.
            .TextBox1.Text = Vin : .TextBox2.Text = miles.ToString() : .TextBox6.Text = "Main Street Cycles"
            .Label5.Text = year : .Label10.Text = model : .Label4.Text = "SOFTAIL"
            .TextBox7.Text = "Heritage Softail Classic" : .TextBox8.Text = "BJ"
            .Button3.PerformClick()
        End With
        Return TestDb.Forms.Form2
    End Function

    ''' <summary>The query's column r of every row, joined by ";".</summary>
    Private Shared Function Rows(ByVal sql As String) As String
        ' The query must name its column r; with no rows group_concat gives NULL, which comes back
        ' as DBNull and prints as an empty string.
        Return TestDb.Exec("SELECT group_concat(r, ';') FROM (" & sql & ")").ToString()
    End Function

    ''' <summary>servproctemp as "procedure|action|price" rows, each with Form1's miles, provider, year and VIN.</summary>
    Private Shared Sub AssertTemp(ByVal miles As Integer, ByVal due As String)
        ' For 5000 miles each expected row gains "|5000|Main Street Cycles|2004|" and the VIN;
        ' rows are sorted by procedure, so due must list them in that order.
        Dim tail = "|" & miles & "|Main Street Cycles|2004|" & Vin
        Assert.Equal(String.Join(";", due.Split(";"c).Select(Function(r) r & tail)), Rows("SELECT servproc || '|' || procaction || '|' || price || '|' || mileage || '|' || vend || '|' || myear || '|' || vin AS r FROM servproctemp ORDER BY servproc"))
    End Sub

    ''' <summary>The schedule at 5000 miles saved, with a cart part for Engine Oil and an older record.</summary>
    Private Shared Function Saved() As EZ_PAM.Form2
        Dim f2 = Schedule(5000)
        ' One cart part for Engine Oil sits on this VIN and one under OTHER, plus an older 2500
        ' record with notes, so saving and the history must keep them apart.
        TestDb.Exec("INSERT INTO cart (partnum, ""desc"", qty, cat, subcat, fits, procname, vin) VALUES ('63731-99A', 'Oil Filter, Chrome', 1, 1, 1, 1, 'Engine Oil', '" & Vin & "'), ('32310-99A', 'Spark Plug', 2, 2, 2, 2, 'Engine Oil', 'OTHER');" &
                    "INSERT INTO maintrec (vin, mileage, servdesc, servproc, mrnotes) VALUES ('" & Vin & "', 2500, 'Engine Oil', 'Inspect', 'Topped up')")
        f2.Button1.PerformClick()
        Return f2
    End Function

    ''' <summary>Form7 opened by the EDIT link of the records at 5,000 in the history.</summary>
    Private Shared Function Records() As EZ_PAM.Form7
        ' Button31 opens the history in Form3; the mileage link shows the records at 5,000, and
        ' their EDIT link opens Form7.
        Saved().Button31.PerformClick()
        Click(TestDb.Forms.Form3.Viewer1, "5,000")
        Click(TestDb.Forms.Form3.Viewer1, "EDIT|5,000|" & Vin)
        Return TestDb.Forms.Form7
    End Function

    ''' <summary>
    ''' The miles decide what is due: Primary Chaincase Lubricant is Replace at 1000 and 10000 but
    ''' Inspect at 5000, Spark Plugs appears only at 10000, and 52500 leaves only Engine Oil.
    ''' </summary>
    <Theory>
    <InlineData(1000, "Engine Oil|Replace|5000;Primary Chaincase Lubricant|Replace|10000")>
    <InlineData(5000, "Engine Oil|Replace|5000;Primary Chaincase Lubricant|Inspect|10000")>
    <InlineData(10000, "Engine Oil|Replace|5000;Primary Chaincase Lubricant|Replace|10000;Spark Plugs|Inspect|16667")>
    <InlineData(52500, "Engine Oil|Inspect|5000")>
    Public Sub ScheduleTakesEachActionFromTheColumnOfTheMiles(ByVal miles As Integer, ByVal due As String)
        Dim f2 = Schedule(miles)
        AssertTemp(miles, due)
        Dim shown = Printed(f2.Viewer1)
        For Each r In due.Split(";"c).Select(Function(x) x.Split("|"c))
            ' Each due procedure prints its name and action, followed by Edit and Delete links
            ' that carry the procedure name.
            Assert.Contains(r(0) & "/" & r(1) & "/Edit=Edit|" & r(0) & "/Delete=Delete|" & r(0), shown)
        Next
        ' Splitting on "=Edit|" yields one piece more than there are Edit links, so this checks
        ' that no procedure beyond due is printed.
        Assert.Equal(due.Split(";"c).Length, Split(shown, "=Edit|").Length - 1)
    End Sub

    <Fact>
    Public Sub CapacitiesFooterShowsTheFXSTDOf2006NotTheFXSTGroup()
        Dim f2 = Schedule(1000, "2006", "FXSTD")
        ' The capacity rows go in after Form2 has drawn, and the Delete click redraws it; both
        ' rows cover 2006, but only the exact FXSTD row may show.
        TestDb.Exec("INSERT INTO capacities (bikeID, oil, myear1, myear2) VALUES ('FXSTD', '3.5 qts', 2006, 2006), ('FXST/B/S', '2.5 qts', 2006, 2006)")
        Click(f2.Viewer1, "Delete|Engine Oil")
        Dim shown = Printed(f2.Viewer1)
        Assert.Contains("3.5 qts", shown)
        Assert.DoesNotContain("2.5 qts", shown)
    End Sub

    <Fact>
    Public Sub MilesNotANumberOpenNoScheduleAndLeaveARerunShowingTheRest()
        Dim f2 = Schedule(10000)
        ' Blanking Form1's miles after Form2 opened must not stop a redraw from listing the
        ' procedures still scheduled.
        TestDb.Forms.Form1.TextBox2.Text = ""
        Click(f2.Viewer1, "Delete|Engine Oil")
        Assert.Contains("Primary Chaincase Lubricant/Replace/Edit=Edit|Primary Chaincase Lubricant", Printed(f2.Viewer1))
        f2.Close()
        Dim thrown As Exception = Nothing
        ' The handler records any exception passed to Application.ThreadException while Button3
        ' runs with blank miles, so the test fails if one is reported there.
        Dim record As Threading.ThreadExceptionEventHandler = Sub(o, e) thrown = e.Exception
        AddHandler Windows.Forms.Application.ThreadException, record
        TestDb.Forms.Form1.Button3.PerformClick()
        RemoveHandler Windows.Forms.Application.ThreadException, record
        Assert.Null(thrown)
    End Sub

    <Fact>
    Public Sub EditLinkChangesTheActionAndDeleteLinkDropsTheProcedure()
        Dim f2 = Schedule(10000)
        ' This cart part is tied to Spark Plugs on this VIN, to show what changing that
        ' procedure's action does to the cart.
        TestDb.Exec("INSERT INTO cart (partnum, qty, procname, vin) VALUES ('32310-99A', 2, 'Spark Plugs', '" & Vin & "')")
        Click(f2.Viewer1, "Edit|Spark Plugs")
        Dim f4 = TestDb.Forms.Form4
        Assert.True(f4.Visible)
        Assert.Equal("Spark Plugs", f4.Label1.Text)
        f4.ComboBox1.SelectedIndex = f4.ComboBox1.FindStringExact("Replace")
        f4.Button1.PerformClick()
        ' Only Spark Plugs changes: Inspect becomes Replace, and its price column goes from 16667
        ' to 25000.
        AssertTemp(10000, "Engine Oil|Replace|5000;Primary Chaincase Lubricant|Replace|10000;Spark Plugs|Replace|25000")
        ' The cart's only row, the Spark Plugs part, is gone once the action changed.
        Assert.Equal(0L, TestDb.Exec("SELECT COUNT(*) FROM cart"))
        Assert.Contains("Spark Plugs/Replace/Edit=Edit|Spark Plugs/Delete=Delete|Spark Plugs/", Printed(f2.Viewer1))
        Assert.Contains("=32310-99A|2|2|2", Printed(f2.Viewer1))

        Click(f2.Viewer1, "Delete|Engine Oil")
        Assert.Equal("Primary Chaincase Lubricant;Spark Plugs", Rows("SELECT servproc AS r FROM servproctemp ORDER BY servproc"))
        Assert.DoesNotContain("|Engine Oil", Printed(f2.Viewer1))
        Assert.Contains("Primary Chaincase Lubricant/Replace/Edit=Edit|Primary Chaincase Lubricant", Printed(f2.Viewer1))
    End Sub

    <Fact>
    Public Sub APartsLinkPutsOneInTheCartForItsScheduledProcedure()
        Dim f2 = Schedule(10000)
        ' Two clicks on the same part link add two separate cart rows of quantity 1, not one row
        ' of 2.
        Click(f2.Viewer1, "63731-99A|1|1|1")
        Click(f2.Viewer1, "63731-99A|1|1|1")
        ' The cart row copies the part's description and category numbers, the scheduled procedure
        ' and action, the VIN and today's date.
        Dim row = "63731-99A|Oil Filter, Chrome|1|1|1|1|Engine Oil|Replace|" & Vin & "|" & Today.ToString("yyyy-MM-dd")
        Assert.Equal(row & ";" & row, Rows("SELECT partnum || '|' || ""desc"" || '|' || qty || '|' || cat || '|' || subcat || '|' || fits || '|' || procname || '|' || procact || '|' || vin || '|' || substr(cdate, 1, 10) AS r FROM cart"))
        Assert.Contains("63731-99A=63731-99A|1|1|1/Oil Filter, Chrome/63731-99A/1/QTY/63731-99A/1/QTY/", Printed(f2.Viewer1))
        f2.Button1.PerformClick()
        ' Both cart rows become maintitem rows at 10000 miles, and the join through procitems by
        ' cat ties them to the Engine Oil record.
        Assert.Equal("63731-99A|Engine Oil;63731-99A|Engine Oil", Rows("SELECT i.partnum || '|' || r.servdesc AS r FROM maintitem i JOIN maintrec r ON r.vin = i.vin AND r.mileage = i.miles JOIN procitems p ON p.procdesc = r.servdesc AND p.cat = i.cat"))
    End Sub

    <Fact>
    Public Sub SaveRecordsTheScheduleAndHistoryOpensTheRecordsAtAMileage()
        Dim f2 = Saved()
        Dim day = "|Main Street Cycles|" & Today.ToString("yyyy-MM-dd")
        ' Save writes one maintrec row for each scheduled procedure at Form1's 5000 miles, with
        ' inccmt taken from the price column, plus the provider and today's date.
        Assert.Equal(Vin & "|5000|Engine Oil|Replace|5000" & day & ";" & Vin & "|5000|Primary Chaincase Lubricant|Inspect|10000" & day,
                     Rows("SELECT vin || '|' || mileage || '|' || servdesc || '|' || servproc || '|' || inccmt || '|' || vend || '|' || substr(mdate, 1, 10) AS r FROM maintrec WHERE mileage = 5000 ORDER BY servdesc"))
        ' Only this VIN's cart part is saved as an item; the OTHER row is left out.
        Assert.Equal("63731-99A|Oil Filter, Chrome|1|1|1|1|" & Vin & "|5000|Main Street Cycles", Rows("SELECT partnum || '|' || idesc || '|' || qty || '|' || cat || '|' || subcat || '|' || fits || '|' || vin || '|' || miles || '|' || vend AS r FROM maintitem"))

        f2.Button31.PerformClick()
        Dim f3 = TestDb.Forms.Form3
        Assert.True(f3.Visible)
        Assert.Contains("5,000=5,000", Printed(f3.Viewer1))
        Click(f3.Viewer1, "5,000")
        Assert.Equal("5,000", f3.TextBox1.Text)
        Dim shown = Printed(f3.Viewer1)
        Assert.Contains("EDIT=EDIT|5,000|" & Vin, shown)
        Assert.Contains("Engine Oil/Replace", shown)
        Assert.Contains("Primary Chaincase Lubricant/Inspect", shown)
        Assert.Contains("63731-99A/Oil Filter, Chrome", shown)
        Assert.DoesNotContain("Topped up", shown)
    End Sub

    <Fact>
    Public Sub EditLinkOpensForm7WhichSavesNotesAndDeletesOneRecord()
        Dim f7 = Records()
        Assert.True(f7.Visible)
        Assert.False(TestDb.Forms.Form3.Visible)
        Assert.Equal("EDIT|5,000|" & Vin, f7.Label1.Text)
        ' Form7 starts on the Engine Oil record at 5,000.
        Dim id = f7.IDTextBox.Text
        Assert.Equal("Engine Oil", TestDb.Exec("SELECT servdesc FROM maintrec WHERE ID = " & id))

        ' With the ID cleared, Delete (Button1) must remove nothing, so the two 5000 rows and the
        ' 2500 row all stay.
        f7.IDTextBox.Text = ""
        f7.Button1.PerformClick()
        Assert.Equal(3L, TestDb.Exec("SELECT COUNT(*) FROM maintrec"))
        f7.IDTextBox.Text = id

        f7.MrnotesTextBox.Text = "Filter changed too"
        ' Saving notes leaves the action as it was and writes to this one record only.
        f7.Button2.PerformClick()
        Assert.Equal("Filter changed too|Replace", TestDb.Exec("SELECT mrnotes || '|' || servproc FROM maintrec WHERE ID = " & id))
        Assert.Equal(1L, TestDb.Exec("SELECT COUNT(*) FROM maintrec WHERE mileage = 5000 AND mrnotes IS NOT NULL"))

        ' Deleting the Engine Oil record at 5000 also removes the maintitem row saved with it,
        ' while the 2500 Engine Oil record stays.
        f7.Button1.PerformClick()
        Assert.Equal("Engine Oil|2500;Primary Chaincase Lubricant|5000", Rows("SELECT servdesc || '|' || mileage AS r FROM maintrec ORDER BY servdesc"))
        Assert.Equal(0L, TestDb.Exec("SELECT COUNT(*) FROM maintitem"))
    End Sub

    <Fact>
    Public Sub DeleteAllRemovesTheRecordsAtTheMileageAndShowsTheHistory()
        ' Button4 removes every record and item at this mileage, leaving the 2500 record, then
        ' brings back Form3 with the history redrawn.
        Records().Button4.PerformClick()
        Assert.Equal("2500", Rows("SELECT mileage AS r FROM maintrec"))
        Assert.Equal(0L, TestDb.Exec("SELECT COUNT(*) FROM maintitem"))
        Dim f3 = TestDb.Forms.Form3
        Assert.True(f3.Visible)
        Assert.Contains("2,500=2,500", Printed(f3.Viewer1))
        Assert.DoesNotContain("5,000", Printed(f3.Viewer1))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TestDb.Forms.Form7 = Nothing
        TestDb.Forms.Form4 = Nothing
        TestDb.Forms.Form3 = Nothing
        TestDb.Forms.Form2 = Nothing
        TestDb.Forms.Form1 = Nothing
    End Sub
End Class
