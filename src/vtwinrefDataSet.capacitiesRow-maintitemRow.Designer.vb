Partial Public Class vtwinrefDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class capacitiesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmissionNull()
            Me(Me.tablecapacities.transmissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodeNull() As Boolean
            Return Me.IsNull(Me.tablecapacities.codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodeNull()
            Me(Me.tablecapacities.codeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class catagoriesRow
        Inherits Global.System.Data.DataRow
        
        Private tablecatagories As catagoriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecatagories = CType(Me.Table,catagoriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablecatagories.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablecatagories.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cat() As String
            Get
                Try 
                    Return CType(Me(Me.tablecatagories.catColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cat' in table 'catagories' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecatagories.catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecatagories.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'catagories' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecatagories.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscatNull() As Boolean
            Return Me.IsNull(Me.tablecatagories.catColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcatNull()
            Me(Me.tablecatagories.catColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tablecatagories.descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescNull()
            Me(Me.tablecatagories.descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class engineRow
        Inherits Global.System.Data.DataRow
        
        Private tableengine As engineDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableengine = CType(Me.Table,engineDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableengine.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableengine.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vinc() As String
            Get
                Try 
                    Return CType(Me(Me.tableengine.vincColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vinc' in table 'engine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableengine.vincColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableengine.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'engine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableengine.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esize() As String
            Get
                Try 
                    Return CType(Me(Me.tableengine.esizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esize' in table 'engine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableengine.esizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property einches() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableengine.einchesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'einches' in table 'engine' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableengine.einchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvincNull() As Boolean
            Return Me.IsNull(Me.tableengine.vincColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvincNull()
            Me(Me.tableengine.vincColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tableengine.descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescNull()
            Me(Me.tableengine.descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesizeNull() As Boolean
            Return Me.IsNull(Me.tableengine.esizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesizeNull()
            Me(Me.tableengine.esizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseinchesNull() As Boolean
            Return Me.IsNull(Me.tableengine.einchesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteinchesNull()
            Me(Me.tableengine.einchesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class fitmentRow
        Inherits Global.System.Data.DataRow
        
        Private tablefitment As fitmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefitment = CType(Me.Table,fitmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablefitment.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablefitment.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property partnumid() As String
            Get
                Try 
                    Return CType(Me(Me.tablefitment.partnumidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'partnumid' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.partnumidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property year_begin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefitment.year_beginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year_begin' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.year_beginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property year_end() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefitment.year_endColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year_end' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.year_endColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bikecode() As String
            Get
                Try 
                    Return CType(Me(Me.tablefitment.bikecodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bikecode' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.bikecodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablefitment.notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notes' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vincode() As String
            Get
                Try 
                    Return CType(Me(Me.tablefitment.vincodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vincode' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.vincodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablefitment.intdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intdate' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.intdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property catID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefitment.catIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'catID' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.catIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subcatID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefitment.subcatIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subcatID' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.subcatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property placementID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefitment.placementIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placementID' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.placementIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefitment.qtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'fitment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefitment.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspartnumidNull() As Boolean
            Return Me.IsNull(Me.tablefitment.partnumidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpartnumidNull()
            Me(Me.tablefitment.partnumidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyear_beginNull() As Boolean
            Return Me.IsNull(Me.tablefitment.year_beginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyear_beginNull()
            Me(Me.tablefitment.year_beginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyear_endNull() As Boolean
            Return Me.IsNull(Me.tablefitment.year_endColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyear_endNull()
            Me(Me.tablefitment.year_endColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbikecodeNull() As Boolean
            Return Me.IsNull(Me.tablefitment.bikecodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbikecodeNull()
            Me(Me.tablefitment.bikecodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotesNull() As Boolean
            Return Me.IsNull(Me.tablefitment.notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotesNull()
            Me(Me.tablefitment.notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvincodeNull() As Boolean
            Return Me.IsNull(Me.tablefitment.vincodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvincodeNull()
            Me(Me.tablefitment.vincodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintdateNull() As Boolean
            Return Me.IsNull(Me.tablefitment.intdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintdateNull()
            Me(Me.tablefitment.intdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscatIDNull() As Boolean
            Return Me.IsNull(Me.tablefitment.catIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcatIDNull()
            Me(Me.tablefitment.catIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubcatIDNull() As Boolean
            Return Me.IsNull(Me.tablefitment.subcatIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubcatIDNull()
            Me(Me.tablefitment.subcatIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacementIDNull() As Boolean
            Return Me.IsNull(Me.tablefitment.placementIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacementIDNull()
            Me(Me.tablefitment.placementIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tablefitment.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyNull()
            Me(Me.tablefitment.qtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class intdateRow
        Inherits Global.System.Data.DataRow
        
        Private tableintdate As intdateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableintdate = CType(Me.Table,intdateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableintdate.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableintdate.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bikec() As String
            Get
                Try 
                    Return CType(Me(Me.tableintdate.bikecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bikec' in table 'intdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableintdate.bikecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intdatecode() As String
            Get
                Try 
                    Return CType(Me(Me.tableintdate.intdatecodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intdatecode' in table 'intdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableintdate.intdatecodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableintdate.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'intdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableintdate.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbikecNull() As Boolean
            Return Me.IsNull(Me.tableintdate.bikecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbikecNull()
            Me(Me.tableintdate.bikecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintdatecodeNull() As Boolean
            Return Me.IsNull(Me.tableintdate.intdatecodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintdatecodeNull()
            Me(Me.tableintdate.intdatecodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tableintdate.descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescNull()
            Me(Me.tableintdate.descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class maintitemRow
        Inherits Global.System.Data.DataRow
        
        Private tablemaintitem As maintitemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemaintitem = CType(Me.Table,maintitemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablemaintitem.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablemaintitem.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property maintrecID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaintitem.maintrecIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maintrecID' in table 'maintitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintitem.maintrecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property partnum() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaintitem.partnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'partnum' in table 'maintitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintitem.partnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaintitem.idescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idesc' in table 'maintitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintitem.idescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaintitem.qtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'maintitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintitem.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemaintitem.priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'price' in table 'maintitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintitem.priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablemaintitem.inotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inotes' in table 'maintitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintitem.inotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemaintitem.vendIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendID' in table 'maintitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemaintitem.vendIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmaintrecIDNull() As Boolean
            Return Me.IsNull(Me.tablemaintitem.maintrecIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmaintrecIDNull()
            Me(Me.tablemaintitem.maintrecIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspartnumNull() As Boolean
            Return Me.IsNull(Me.tablemaintitem.partnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpartnumNull()
            Me(Me.tablemaintitem.partnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidescNull() As Boolean
            Return Me.IsNull(Me.tablemaintitem.idescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidescNull()
            Me(Me.tablemaintitem.idescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tablemaintitem.qtyColumn)
        End Function
    End Class
    
End Class
