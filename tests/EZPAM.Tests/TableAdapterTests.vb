''' <summary>
''' The TableAdapter queries the jobs rest on, each against a fresh vtwinref.mdb built from
''' vtwinref.sql (its sample rows plus the rows a test adds).
''' </summary>
Public Class TableAdapterTests

    <Fact>
    Public Sub Form4QueriesSelectAndChangeTheirRows()
        TestDb.Fresh()
        ' InsertQuery takes procedure, action, mileage, provider, year, VIN and price, in the
        ' order the row check below reads them back.
        Dim temp As New EZ_PAM.vtwinrefDataSet10TableAdapters.servproctempTableAdapter
        temp.InsertQuery("Engine Oil", "Replace", 5000, "Shop", 2004, "V1", 10000)
        temp.InsertQuery("Spark Plugs", "Inspect", 5000, "Shop", 2004, "V1", 25000)
        ' DeleteQuery2 removes rows by procedure name and returns the count, here 1.
        Assert.Equal(1, temp.DeleteQuery2("Engine Oil"))
        Dim ds10 As New EZ_PAM.vtwinrefDataSet10
        Assert.Equal(1, temp.Fill(ds10.servproctemp))
        Dim t As EZ_PAM.vtwinrefDataSet10.servproctempRow = ds10.servproctemp(0)
        Assert.Equal(New Object() {"Spark Plugs", "Inspect", 5000, "Shop", 2004, "V1", 25000}, New Object() {t.servproc, t.procaction, t.mileage, t.vend, t.myear, t.vin, t.price})

        ' Two Engine Oil parts sit under different VINs alongside one Spark Plugs part, so FillBy1
        ' must filter on both procedure and VIN.
        TestDb.Exec("INSERT INTO cart (partnum, procname, vin) VALUES ('A', 'Engine Oil', 'V1'), ('B', 'Engine Oil', 'V2'), ('C', 'Spark Plugs', 'V1')")
        Dim cart As New EZ_PAM.vtwinrefDataSet13TableAdapters.cartTableAdapter
        Dim ds13 As New EZ_PAM.vtwinrefDataSet13
        Assert.Equal(1, cart.FillBy1(ds13.cart, "Engine Oil", "V1"))
        Assert.Equal("A", ds13.cart(0).partnum)
        ' On this adapter DeleteQuery2 deletes by the row's ID; afterwards B and C, the other VIN
        ' and the other procedure, remain.
        Assert.Equal(1, cart.DeleteQuery2(ds13.cart(0).ID))
        Assert.Equal(0, cart.FillBy1(ds13.cart, "Engine Oil", "V1"))
        Assert.Equal(2, cart.Fill(ds13.cart))

        Dim ds11 As New EZ_PAM.vtwinrefDataSet11
        Dim acts As New EZ_PAM.vtwinrefDataSet11TableAdapters.procactsTableAdapter
        acts.FillBy(ds11.procacts, "Engine Oil")
        ' procacts must return the actions for Engine Oil in this order, Replace before Inspect.
        Assert.Equal({"Replace", "Inspect"}, ds11.procacts.Select().Select(Function(r) r("pacts").ToString()))
    End Sub

    <Fact>
    Public Sub Form7QueriesSelectAndChangeTheirRows()
        TestDb.Fresh()
        Dim save As New EZ_PAM.vtwinrefDataSetTableAdapters.maintrecTableAdapter
        ' Each of the three records differs from the others in mileage or VIN, so FillBy(mileage,
        ' VIN) must return exactly one.
        save.InsertQuery("V1", 5000, "Engine Oil", "Replace", #1/2/2024#, "Shop", 5000)
        save.InsertQuery("V1", 10000, "Engine Oil", "Replace", #1/2/2024#, "Shop", 5000)
        save.InsertQuery("V2", 5000, "Engine Oil", "Replace", #1/2/2024#, "Shop", 5000)
        Dim rec As New EZ_PAM.vtwinrefDataSet20TableAdapters.maintrecTableAdapter
        Dim ds20 As New EZ_PAM.vtwinrefDataSet20
        Assert.Equal(1, rec.FillBy(ds20.maintrec, 5000, "V1"))
        Dim id As Integer = ds20.maintrec(0).ID
        ' UpdateQuery sets date, notes and action for one ID; the check below shows that servdesc
        ' and inccmt stay as inserted.
        Assert.Equal(1, rec.UpdateQuery(#5/6/2024#, "noted", "Inspect", id))
        rec.FillBy(ds20.maintrec, 5000, "V1")
        Dim m As EZ_PAM.vtwinrefDataSet20.maintrecRow = ds20.maintrec(0)
        Assert.Equal(New Object() {#5/6/2024#, "noted", "Inspect", "Engine Oil", 5000}, New Object() {m.mdate, m.mrnotes, m.servproc, m.servdesc, m.inccmt})
        Assert.Equal(1, rec.DeleteQuery(id))
        Assert.Equal(0, rec.FillBy(ds20.maintrec, 5000, "V1"))
        ' Deleting by ID left the same VIN's 10000 record alone.
        Assert.Equal(1, rec.FillBy(ds20.maintrec, 10000, "V1"))

        Dim add As New EZ_PAM.vtwinrefDataSetTableAdapters.maintitemTableAdapter
        add.InsertQuery("63731-99A", "Oil Filter", 1, 1, 1, 1, "V1", 5000, "Shop", #1/2/2024#)
        add.InsertQuery("32310-99A", "Spark Plug", 2, 2, 2, 2, "V1", 5000, "Shop", #1/2/2024#)
        add.InsertQuery("63731-99A", "Oil Filter", 1, 1, 1, 1, "V1", 10000, "Shop", #1/2/2024#)
        Dim item As New EZ_PAM.vtwinrefDataSet21TableAdapters.maintitemTableAdapter
        Dim ds21 As New EZ_PAM.vtwinrefDataSet21
        Assert.Equal(2, item.FillBy(ds21.maintitem, 5000, "V1"))
        ' DeleteQuery's 1, 1, 1 with V1 and 5000 removes only the Oil Filter at 5000, leaving the
        ' Spark Plug and the copy at 10000.
        Assert.Equal(1, item.DeleteQuery(1, 1, 1, "V1", 5000))
        Assert.Equal(1, item.FillBy(ds21.maintitem, 5000, "V1"))
        Assert.Equal(New Object() {"32310-99A", "Spark Plug", 2, "Shop"}, New Object() {ds21.maintitem(0).partnum, ds21.maintitem(0).idesc, ds21.maintitem(0).qty, ds21.maintitem(0).vend})
        Assert.Equal(1, item.FillBy(ds21.maintitem, 10000, "V1"))

        Dim procs As New EZ_PAM.vtwinrefDataSet24TableAdapters.procitemsTableAdapter
        Dim ds24 As New EZ_PAM.vtwinrefDataSet24
        ' The fresh database holds two procitems sample rows, and FillBy narrows them by procedure
        ' and action.
        Assert.Equal(2, procs.Fill(ds24.procitems))
        Assert.Equal(1, procs.FillBy(ds24.procitems, "Spark Plugs", "Replace"))
        Assert.Equal(New Object() {2, 2, 2}, New Object() {ds24.procitems(0).cat, ds24.procitems(0).subcat, ds24.procitems(0).placeID})
    End Sub

    <Fact>
    Public Sub Form1AndForm2QueriesSelectByYearAndClear()
        TestDb.Fresh()
        Dim ds As New EZ_PAM.vtwinrefDataSet
        Dim bike As New EZ_PAM.vtwinrefDataSetTableAdapters.bikecodeTableAdapter
        ' FillBy takes a VIN code and a year: the sample FLSTC row is found for BJ in 2004, but
        ' not in 1999 or 2011, and not under BK.
        Assert.Equal({0, 0, 0, 1}, {bike.FillBy(ds.bikecode, "BJ", 1999), bike.FillBy(ds.bikecode, "BJ", 2011), bike.FillBy(ds.bikecode, "BK", 2004), bike.FillBy(ds.bikecode, "BJ", 2004)})
        Assert.Equal("FLSTC", ds.bikecode(0).Bikec)

        Dim ds9 As New EZ_PAM.vtwinrefDataSet9
        Dim sched As New EZ_PAM.vtwinrefDataSet9TableAdapters.servprocTableAdapter
        ' The sample schedule has three rows for 2010 and none for 1999 or 2011.
        Assert.Equal({0, 0, 3}, {sched.FillBy(ds9.servproc, 1999), sched.FillBy(ds9.servproc, 2011), sched.FillBy(ds9.servproc, 2010)})

        Dim temp As New EZ_PAM.vtwinrefDataSet10TableAdapters.servproctempTableAdapter
        temp.InsertQuery("Engine Oil", "Replace", 5000, "Shop", 2004, "V1", 10000)
        temp.InsertQuery("Spark Plugs", "Inspect", 5000, "Shop", 2004, "V1", 25000)
        ' DeleteQuery with no arguments clears the whole table and returns both rows.
        Assert.Equal(2, temp.DeleteQuery())

        Dim ds12 As New EZ_PAM.vtwinrefDataSet12
        Dim ds22 As New EZ_PAM.vtwinrefDataSet22
        Assert.Equal(2, New EZ_PAM.vtwinrefDataSet12TableAdapters.vendorsTableAdapter().Fill(ds12.vendors))
        ' Both vendor adapters see the same two sample vendors, and this one lists Main Street
        ' Cycles first.
        Assert.Equal(2, New EZ_PAM.vtwinrefDataSet22TableAdapters.vendorsTableAdapter().Fill(ds22.vendors))
        Assert.Equal("Main Street Cycles", ds22.vendors(0).vname)
    End Sub
End Class
