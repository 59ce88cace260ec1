'''<summary>
'''The connection and commands the TableAdapters share: My.Settings' connection string opened by
'''Mono.Data.Sqlite, one command per query text; values bind to the ? placeholders in order.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class SqliteTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' This adapter is created on first use by the Adapter property and reused for every fill;
    ''' FillWith replaces its SelectCommand before each fill.
    ''' </summary>
    Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
    
    ''' <summary>
    ''' All commands of this adapter share this connection. It is set from My.Settings on first
    ''' read, or through Connection's setter, which also moves every command to the new value.
    ''' </summary>
    Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
    
    ''' <summary>
    ''' There is one command per query text, in the order the subclass passed them, so index n in
    ''' FillWith and ExecuteWith runs the nth query.
    ''' </summary>
    Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
    
    Private _queries() As String
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal ParamArray queries() As String)
        MyBase.New
        ' The query texts are only stored here; no connection or command exists until
        ' CommandCollection is first read.
        Me._queries = queries
        ' With this true by default, each fill replaces the table's rows instead of appending to
        ' them.
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            ' Reading CommandCollection may build the commands now. InitCommandCollection reads
            ' Connection, which already returns the new value, so every command ends up on it
            ' either way.
            For Each command As Global.Mono.Data.Sqlite.SqliteCommand In Me.CommandCollection
                command.Connection = value
            Next
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
        ' The connection is not opened here; the data adapter opens it during a fill, or
        ' ExecuteWith opens it.
        Me._connection.ConnectionString = Global.EZ_PAM.My.MySettings.Default.vtwinrefConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        ' An array declared with upper bound Length - 1 has exactly one slot for each query text.
        Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(Me._queries.Length - 1) {}
        For i As Integer = 0 To Me._queries.Length - 1
            Me._commandCollection(i) = New Global.Mono.Data.Sqlite.SqliteCommand(Me._queries(i), Me.Connection)
        Next
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function Command(ByVal index As Integer, ByVal values() As Object) As Global.Mono.Data.Sqlite.SqliteCommand
        Dim cmd As Global.Mono.Data.Sqlite.SqliteCommand = Me.CommandCollection(index)
        ' Commands are reused across calls, so the previous call's parameters must be cleared
        ' before the new values are bound.
        cmd.Parameters.Clear
        For Each value As Object In values
            ' The parameters have no names and bind to the ? placeholders by position, so values
            ' must come in placeholder order. A Nothing value is sent as DBNull, which SQLite
            ' stores as NULL.
            cmd.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = If(value, Global.System.Convert.DBNull)})
        Next
        Return cmd
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Function FillWith(ByVal dataTable As Global.System.Data.DataTable, ByVal index As Integer, ByVal ParamArray values() As Object) As Integer
        ' The chosen command becomes the adapter's select command for this fill only.
        Me.Adapter.SelectCommand = Me.Command(index, values)
        If (Me.ClearBeforeFill = true) Then
            ' With ClearBeforeFill false, the new rows are added to those the table already holds.
            dataTable.Clear
        End If
        ' Fill opens and closes a closed connection itself and returns the number of rows added.
        ' Callers use that number as a found test; for example, Form1 treats 0 as "no bike row for
        ' this VIN".
        Return Me.Adapter.Fill(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Function ExecuteWith(ByVal index As Integer, ByVal ParamArray values() As Object) As Integer
        Dim cmd As Global.Mono.Data.Sqlite.SqliteCommand = Me.Command(index, values)
        ' The state is saved so that a connection opened here is closed again afterwards, while
        ' one that was already open stays open.
        Dim previousConnectionState As Global.System.Data.ConnectionState = cmd.Connection.State
        ' State is a flags value, so only the Open bit is tested.
        If ((cmd.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
            cmd.Connection.Open
        End If
        Try 
            ' ExecuteNonQuery returns the number of rows affected. The Finally block still runs
            ' after this Return, and also when the statement throws.
            Return cmd.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                cmd.Connection.Close
            End If
        End Try
    End Function
End Class

Namespace vtwinrefDataSetTableAdapters
    
    Public Class bikecodeTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' The vincode binds to the first placeholder and the year to the second. A row matches
            ' when the year lies between year1 and year2 with both ends included, so 2004 matches
            ' a row for 2000 to 2005. desc is quoted because DESC is an SQL keyword.
            MyBase.New("SELECT ID, Bikec, ""desc"", Family, vincode, year1, year2, user1, user2, user3, user4, user5 FROM bikecode WHERE vincode = ? AND ? BETWEEN year1 AND year2")
        End Sub
        
        Public Overloads Overridable Function FillBy(ByVal dataTable As vtwinrefDataSet.bikecodeDataTable, ByVal vincode As String, ByVal year As Integer) As Integer
            Return Me.FillWith(dataTable, 0, vincode, year)
        End Function
    End Class
    
    Public Class maintrecTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' Form2's Save passes the procedure name as servdesc, its action as servproc and the
            ' computed interval as inccmt, in this column order.
            MyBase.New("INSERT INTO maintrec (vin, mileage, servdesc, servproc, mdate, vend, inccmt) VALUES (?, ?, ?, ?, ?, ?, ?)")
        End Sub
        
        Public Overridable Function InsertQuery(ByVal vin As String, ByVal mileage As Integer, ByVal servdesc As String, ByVal servproc As String, ByVal mdate As Date, ByVal vend As String, ByVal inccmt As Integer) As Integer
            Return Me.ExecuteWith(0, vin, mileage, servdesc, servproc, mdate, vend, inccmt)
        End Function
    End Class
    
    Public Class maintitemTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' Form2's Save fills this from a cart row, with the cart's desc going into idesc. The
            ' ten values bind in the column order listed here.
            MyBase.New("INSERT INTO maintitem (partnum, idesc, qty, cat, subcat, fits, vin, miles, vend, rdate) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)")
        End Sub
        
        Public Overridable Function InsertQuery(ByVal partnum As String, ByVal idesc As String, ByVal qty As Integer, ByVal cat As Integer, ByVal subcat As Integer, ByVal fits As Integer, ByVal vin As String, ByVal miles As Integer, ByVal vend As String, ByVal rdate As Date) As Integer
            Return Me.ExecuteWith(0, partnum, idesc, qty, cat, subcat, fits, vin, miles, vend, rdate)
        End Function
    End Class
    
    ''' <summary>
    ''' Like the other adapters here that inherit only Component, this class has no queries or fill
    ''' methods.
    ''' </summary>
    Public Class fitmentTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Public Class catagoriesTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Public Class subcatTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Public Class placementTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Public Class partnumTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Public Class vendorsTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Public Class servTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace

Namespace vtwinrefDataSet1TableAdapters
    
    Public Class procsTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace

Namespace vtwinrefDataSet3TableAdapters
    
    Public Class subcatTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace

Namespace vtwinrefDataSet4TableAdapters
    
    Public Class subcatTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace

Namespace vtwinrefDataSet5TableAdapters
    
    Public Class placementTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace

Namespace vtwinrefDataSet6TableAdapters
    
    Public Class partnumTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Public Class fitmentTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace

Namespace vtwinrefDataSet7TableAdapters
    
    Public Class fitmentTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace

Namespace vtwinrefDataSet8TableAdapters
    
    Public Class servprocTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace

Namespace vtwinrefDataSet9TableAdapters
    
    Public Class servprocTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' The model year binds to the single placeholder and is matched against myear1 to
            ' myear2 with both ends included. Form2 then reads one of the m columns, chosen from
            ' the mileage.
            MyBase.New("SELECT ID, servproc, m1000, m2500, m5000, m7500, m10000, m12500, m15000, m17500, m20000, m22500, m25000, m27500, m30000, m32500, m35000, m37500, m40000, m42500, m45000, m47500, m50000, dyna, tour, softtail, myear1, sporster, myear2, m500, softtail1, springer FROM servproc WHERE ? BETWEEN myear1 AND myear2")
        End Sub
        
        Public Overloads Overridable Function FillBy(ByVal dataTable As vtwinrefDataSet9.servprocDataTable, ByVal year As Double) As Integer
            Return Me.FillWith(dataTable, 0, year)
        End Function
    End Class
End Namespace

Namespace vtwinrefDataSet10TableAdapters
    
    Public Class servproctempTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' The indexes are: 0 reads all rows, 1 empties the table, 2 deletes one procedure's
            ' rows, 3 adds a row. Form2 empties the table on load before refilling it, so the
            ' table holds one schedule at a time.
            MyBase.New("SELECT ID, servproc, procaction, mileage, vend, myear, vin, price FROM servproctemp",  _
                "DELETE FROM servproctemp",  _
                "DELETE FROM servproctemp WHERE servproc = ?",  _
                "INSERT INTO servproctemp (servproc, procaction, mileage, vend, myear, vin, price) VALUES (?, ?, ?, ?, ?, ?, ?)")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As vtwinrefDataSet10.servproctempDataTable) As Integer
            Return Me.FillWith(dataTable, 0)
        End Function
        
        Public Overridable Function DeleteQuery() As Integer
            Return Me.ExecuteWith(1)
        End Function
        
        Public Overridable Function DeleteQuery2(ByVal servproc As String) As Integer
            Return Me.ExecuteWith(2, servproc)
        End Function
        
        Public Overridable Function InsertQuery(ByVal servproc As String, ByVal procaction As String, ByVal mileage As Integer, ByVal vend As String, ByVal myear As Integer, ByVal vin As String, ByVal price As Integer) As Integer
            Return Me.ExecuteWith(3, servproc, procaction, mileage, vend, myear, vin, price)
        End Function
    End Class
End Namespace

Namespace vtwinrefDataSet11TableAdapters
    
    Public Class procactsTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            MyBase.New("SELECT ID, servproc, pacts FROM procacts WHERE servproc = ?")
        End Sub
        
        Public Overloads Overridable Function FillBy(ByVal dataTable As vtwinrefDataSet11.procactsDataTable, ByVal servproc As String) As Integer
            Return Me.FillWith(dataTable, 0, servproc)
        End Function
    End Class
End Namespace

Namespace vtwinrefDataSet12TableAdapters
    
    Public Class vendorsTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            MyBase.New("SELECT ID, vname, vaddy, vaddy2, vcity, vstate, vzip, vphone, vfax, tname, tphone, tname2, tphone2, vnotes, vzip1, vphone1, tphone1, tphone21 FROM vendors")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As vtwinrefDataSet12.vendorsDataTable) As Integer
            Return Me.FillWith(dataTable, 0)
        End Function
    End Class
End Namespace

Namespace vtwinrefDataSet22TableAdapters
    
    ''' <summary>
    ''' No constructor is declared, so the implicit one calls the base constructor and reuses its
    ''' vendors query; only the Fill overload for this dataset's table type is new.
    ''' </summary>
    Public Class vendorsTableAdapter
        Inherits Global.EZ_PAM.vtwinrefDataSet12TableAdapters.vendorsTableAdapter
        
        Public Overloads Overridable Function Fill(ByVal dataTable As vtwinrefDataSet22.vendorsDataTable) As Integer
            Return Me.FillWith(dataTable, 0)
        End Function
    End Class
End Namespace

Namespace vtwinrefDataSet13TableAdapters
    
    Public Class cartTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' The indexes are: 0 reads all cart rows, 1 reads the rows of one procedure and VIN, 2
            ' deletes one row by ID, 3 inserts a row.
            MyBase.New("SELECT ID, partnum, ""desc"", qty, labor, price, notes, vendor, cat, subcat, fits, cdate, procname, procact, vin FROM cart",  _
                "SELECT ID, partnum, ""desc"", qty, labor, price, notes, vendor, cat, subcat, fits, cdate, procname, procact, vin FROM cart WHERE procname = ? AND vin = ?",  _
                "DELETE FROM cart WHERE ID = ?",  _
                "INSERT INTO cart (partnum, ""desc"", qty, cat, subcat, fits, cdate, procname, procact, vin) SELECT p.oemnum, p.""desc"", 1, i.cat, i.subcat, i.placeID, ?, s.servproc, s.procaction, ? FROM servproctemp s JOIN procitems i ON i.procdesc = s.servproc AND i.procaction = s.procaction, partnum p WHERE p.oemnum = ? AND i.cat = ? AND i.subcat = ? AND i.placeID = ? LIMIT 1")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As vtwinrefDataSet13.cartDataTable) As Integer
            Return Me.FillWith(dataTable, 0)
        End Function
        
        Public Overloads Overridable Function FillBy1(ByVal dataTable As vtwinrefDataSet13.cartDataTable, ByVal procname As String, ByVal vin As String) As Integer
            Return Me.FillWith(dataTable, 1, procname, vin)
        End Function
        
        Public Overridable Function DeleteQuery2(ByVal ID As Integer) As Integer
            Return Me.ExecuteWith(2, ID)
        End Function
        
        '''<summary>
        '''One of the part, with its description, for the scheduled procedure whose procitems row has its cat, subcat and placement.
        '''</summary>
        Public Overridable Function InsertQuery(ByVal partnum As String, ByVal cat As Integer, ByVal subcat As Integer, ByVal fits As Integer, ByVal [cdate] As Date, ByVal vin As String) As Integer
            ' The values follow the SQL's placeholder order, not the signature's. cdate and vin
            ' fill selected columns first; then partnum, cat, subcat and placement filter the
            ' join. For Form2's link "oemnum|cat|subcat|placement", LIMIT 1 adds at most one row,
            ' with qty 1, and adds none when no scheduled procedure has a matching procitems row
            ' and part.
            Return Me.ExecuteWith(3, [cdate], vin, partnum, cat, subcat, fits)
        End Function
    End Class
End Namespace

Namespace vtwinrefDataSet25TableAdapters
    
    Public Class bikeTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' The indexes are: 0 reads the VIN's row, 1 inserts a bare row for the VIN, and 2 to 5
            ' set pic1 to pic4.
            MyBase.New("SELECT ID, bcode, model, byear, mileage, vin, pic1, pic2, pic3, pic4 FROM bike WHERE vin = ?",  _
                "INSERT INTO bike (vin) VALUES (?)",  _
                "UPDATE bike SET pic1 = ? WHERE vin = ?",  _
                "UPDATE bike SET pic2 = ? WHERE vin = ?",  _
                "UPDATE bike SET pic3 = ? WHERE vin = ?",  _
                "UPDATE bike SET pic4 = ? WHERE vin = ?")
        End Sub
        
        Public Overloads Overridable Function FillBy(ByVal dataTable As vtwinrefDataSet25.bikeDataTable, ByVal vin As String) As Integer
            Return Me.FillWith(dataTable, 0, vin)
        End Function
        
        Public Overridable Function InsertQuery(ByVal vin As String) As Integer
            Return Me.ExecuteWith(1, vin)
        End Function
        
        '''<summary>
        '''Stores path in picture column pic1 .. pic4 (picture) of the VIN's bike row.
        '''</summary>
        Public Overridable Function UpdateQuery(ByVal picture As Integer, ByVal path As String, ByVal vin As String) As Integer
            ' Picture N runs command 1 + N, so picture 3 runs command 4, the pic3 update. The path
            ' binds before the VIN, as in the UPDATE text.
            Return Me.ExecuteWith(1 + picture, path, vin)
        End Function
    End Class
End Namespace

Namespace vtwinrefDataSet14TableAdapters
    
    Public Class partnumTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace

Namespace vtwinrefDataSet20TableAdapters
    
    Public Class maintrecTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' The indexes are: 0 reads one VIN's records at a mileage, 1 deletes by ID, 2 updates
            ' the date, notes and servproc. Mileage binds before vin, as in the WHERE clause.
            MyBase.New("SELECT ID, vin, mileage, serv, servdesc, mdate, vend, mrnotes, servproc, shopRC, inccmt FROM maintrec WHERE mileage = ? AND vin = ?",  _
                "DELETE FROM maintrec WHERE ID = ?",  _
                "UPDATE maintrec SET mdate = ?, mrnotes = ?, servproc = ? WHERE ID = ?")
        End Sub
        
        Public Overloads Overridable Function FillBy(ByVal dataTable As vtwinrefDataSet20.maintrecDataTable, ByVal mileage As Integer, ByVal vin As String) As Integer
            Return Me.FillWith(dataTable, 0, mileage, vin)
        End Function
        
        Public Overridable Function DeleteQuery(ByVal ID As Integer) As Integer
            Return Me.ExecuteWith(1, ID)
        End Function
        
        Public Overridable Function UpdateQuery(ByVal mdate As Date, ByVal mrnotes As String, ByVal servproc As String, ByVal ID As Integer) As Integer
            Return Me.ExecuteWith(2, mdate, mrnotes, servproc, ID)
        End Function
    End Class
End Namespace

Namespace vtwinrefDataSet21TableAdapters
    
    Public Class maintitemTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' The delete removes every item with the same category, subcategory, placement, VIN
            ' and miles, so repeated rows for one part at one service all go together.
            MyBase.New("SELECT ID, maintrecID, partnum, idesc, qty, price, inotes, vend, cat, subcat, fits, vin, rdate, miles, labor FROM maintitem WHERE miles = ? AND vin = ?",  _
                "DELETE FROM maintitem WHERE cat = ? AND subcat = ? AND fits = ? AND vin = ? AND miles = ?")
        End Sub
        
        Public Overloads Overridable Function FillBy(ByVal dataTable As vtwinrefDataSet21.maintitemDataTable, ByVal miles As Integer, ByVal vin As String) As Integer
            Return Me.FillWith(dataTable, 0, miles, vin)
        End Function
        
        Public Overridable Function DeleteQuery(ByVal cat As Integer, ByVal subcat As Integer, ByVal fits As Integer, ByVal vin As String, ByVal miles As Integer) As Integer
            Return Me.ExecuteWith(1, cat, subcat, fits, vin, miles)
        End Function
    End Class
End Namespace

Namespace vtwinrefDataSet24TableAdapters
    
    Public Class procitemsTableAdapter
        Inherits Global.EZ_PAM.SqliteTableAdapter
        
        Public Sub New()
            ' Index 1 narrows the rows to one procedure description and action, the same pair the
            ' cart insert joins on.
            MyBase.New("SELECT ID, procID, procdesc, cat, subcat, placeID, procaction FROM procitems",  _
                "SELECT ID, procID, procdesc, cat, subcat, placeID, procaction FROM procitems WHERE procdesc = ? AND procaction = ?")
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As vtwinrefDataSet24.procitemsDataTable) As Integer
            Return Me.FillWith(dataTable, 0)
        End Function
        
        Public Overloads Overridable Function FillBy(ByVal dataTable As vtwinrefDataSet24.procitemsDataTable, ByVal procdesc As String, ByVal procaction As String) As Integer
            Return Me.FillWith(dataTable, 1, procdesc, procaction)
        End Function
    End Class
End Namespace
