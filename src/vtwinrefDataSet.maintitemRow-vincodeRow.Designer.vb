Option Strict Off
Option Explicit On

Partial Public Class vtwinrefDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class maintitemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyNull()
            Me(Me.tablemaintitem.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspriceNull() As Boolean
            Return Me.IsNull(Me.tablemaintitem.priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpriceNull()
            Me(Me.tablemaintitem.priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinotesNull() As Boolean
            Return Me.IsNull(Me.tablemaintitem.inotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinotesNull()
            Me(Me.tablemaintitem.inotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvendIDNull() As Boolean
            Return Me.IsNull(Me.tablemaintitem.vendIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvendIDNull()
            Me(Me.tablemaintitem.vendIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class maintrecRow
        Inherits Global.System.Data.DataRow
        
        Private tablemaintrec As maintrecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemaintrec = CType(Me.Table,maintrecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablemaintrec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablemaintrec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vin() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaintrec.vinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vin' in table 'maintrec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintrec.vinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mileage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaintrec.mileageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mileage' in table 'maintrec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintrec.mileageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property servID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaintrec.servIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'servID' in table 'maintrec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintrec.servIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property servdesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaintrec.servdescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'servdesc' in table 'maintrec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintrec.servdescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemaintrec.mdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mdate' in table 'maintrec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintrec.mdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaintrec.vendIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendID' in table 'maintrec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintrec.vendIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrnotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaintrec.mrnotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrnotes' in table 'maintrec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintrec.mrnotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvinNull() As Boolean
            Return Me.IsNull(Me.tablemaintrec.vinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvinNull()
            Me(Me.tablemaintrec.vinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmileageNull() As Boolean
            Return Me.IsNull(Me.tablemaintrec.mileageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmileageNull()
            Me(Me.tablemaintrec.mileageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsservIDNull() As Boolean
            Return Me.IsNull(Me.tablemaintrec.servIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetservIDNull()
            Me(Me.tablemaintrec.servIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsservdescNull() As Boolean
            Return Me.IsNull(Me.tablemaintrec.servdescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetservdescNull()
            Me(Me.tablemaintrec.servdescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmdateNull() As Boolean
            Return Me.IsNull(Me.tablemaintrec.mdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmdateNull()
            Me(Me.tablemaintrec.mdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvendIDNull() As Boolean
            Return Me.IsNull(Me.tablemaintrec.vendIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvendIDNull()
            Me(Me.tablemaintrec.vendIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrnotesNull() As Boolean
            Return Me.IsNull(Me.tablemaintrec.mrnotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrnotesNull()
            Me(Me.tablemaintrec.mrnotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class myearRow
        Inherits Global.System.Data.DataRow
        
        Private tablemyear As myearDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemyear = CType(Me.Table,myearDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablemyear.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablemyear.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vincode() As String
            Get
                Try 
                    Return CType(Me(Me.tablemyear.vincodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vincode' in table 'myear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemyear.vincodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property year1() As String
            Get
                Try 
                    Return CType(Me(Me.tablemyear.year1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year1' in table 'myear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemyear.year1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvincodeNull() As Boolean
            Return Me.IsNull(Me.tablemyear.vincodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvincodeNull()
            Me(Me.tablemyear.vincodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyear1Null() As Boolean
            Return Me.IsNull(Me.tablemyear.year1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyear1Null()
            Me(Me.tablemyear.year1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class notesRow
        Inherits Global.System.Data.DataRow
        
        Private tablenotes As notesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenotes = CType(Me.Table,notesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablenotes.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablenotes.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property text1() As String
            Get
                Try 
                    Return CType(Me(Me.tablenotes.text1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'text1' in table 'notes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenotes.text1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istext1Null() As Boolean
            Return Me.IsNull(Me.tablenotes.text1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settext1Null()
            Me(Me.tablenotes.text1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class partnumRow
        Inherits Global.System.Data.DataRow
        
        Private tablepartnum As partnumDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepartnum = CType(Me.Table,partnumDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablepartnum.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablepartnum.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oemnum() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartnum.oemnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oemnum' in table 'partnum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartnum.oemnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartnum.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'partnum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartnum.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartnum.notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notes' in table 'partnum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartnum.notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendor() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartnum.vendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendor' in table 'partnum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartnum.vendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supercede() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartnum.supercedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supercede' in table 'partnum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartnum.supercedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoemnumNull() As Boolean
            Return Me.IsNull(Me.tablepartnum.oemnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoemnumNull()
            Me(Me.tablepartnum.oemnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tablepartnum.descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescNull()
            Me(Me.tablepartnum.descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotesNull() As Boolean
            Return Me.IsNull(Me.tablepartnum.notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotesNull()
            Me(Me.tablepartnum.notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvendorNull() As Boolean
            Return Me.IsNull(Me.tablepartnum.vendorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvendorNull()
            Me(Me.tablepartnum.vendorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssupercedeNull() As Boolean
            Return Me.IsNull(Me.tablepartnum.supercedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsupercedeNull()
            Me(Me.tablepartnum.supercedeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class placementRow
        Inherits Global.System.Data.DataRow
        
        Private tableplacement As placementDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplacement = CType(Me.Table,placementDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableplacement.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableplacement.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property catID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplacement.catIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'catID' in table 'placement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplacement.catIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subcatID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplacement.subcatIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subcatID' in table 'placement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplacement.subcatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fits() As String
            Get
                Try 
                    Return CType(Me(Me.tableplacement.FitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fits' in table 'placement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplacement.FitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscatIDNull() As Boolean
            Return Me.IsNull(Me.tableplacement.catIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcatIDNull()
            Me(Me.tableplacement.catIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubcatIDNull() As Boolean
            Return Me.IsNull(Me.tableplacement.subcatIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubcatIDNull()
            Me(Me.tableplacement.subcatIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFitsNull() As Boolean
            Return Me.IsNull(Me.tableplacement.FitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFitsNull()
            Me(Me.tableplacement.FitsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class promocodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablepromocode As promocodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepromocode = CType(Me.Table,promocodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablepromocode.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablepromocode.IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class shopsRow
        Inherits Global.System.Data.DataRow
        
        Private tableshops As shopsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableshops = CType(Me.Table,shopsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableshops.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableshops.IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class subcatRow
        Inherits Global.System.Data.DataRow
        
        Private tablesubcat As subcatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesubcat = CType(Me.Table,subcatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablesubcat.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablesubcat.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property catID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesubcat.catIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'catID' in table 'subcat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubcat.catIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property scat() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubcat.scatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scat' in table 'subcat' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesubcat.scatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscatIDNull() As Boolean
            Return Me.IsNull(Me.tablesubcat.catIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcatIDNull()
            Me(Me.tablesubcat.catIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsscatNull() As Boolean
            Return Me.IsNull(Me.tablesubcat.scatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetscatNull()
            Me(Me.tablesubcat.scatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class torquespecRow
        Inherits Global.System.Data.DataRow
        
        Private tabletorquespec As torquespecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletorquespec = CType(Me.Table,torquespecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletorquespec.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletorquespec.IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vincodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablevincode As vincodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevincode = CType(Me.Table,vincodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablevincode.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablevincode.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property modeld() As String
            Get
                Try 
                    Return CType(Me(Me.tablevincode.modeldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'modeld' in table 'vincode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevincode.modeldColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
