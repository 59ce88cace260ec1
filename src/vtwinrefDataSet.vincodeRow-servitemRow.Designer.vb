Option Strict Off
Option Explicit On

Partial Public Class vtwinrefDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vincodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property engine() As String
            Get
                Try 
                    Return CType(Me(Me.tablevincode.engineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'engine' in table 'vincode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevincode.engineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablevincode.intdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intdate' in table 'vincode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevincode.intdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property myear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevincode.myearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'myear' in table 'vincode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevincode.myearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmodeldNull() As Boolean
            Return Me.IsNull(Me.tablevincode.modeldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmodeldNull()
            Me(Me.tablevincode.modeldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsengineNull() As Boolean
            Return Me.IsNull(Me.tablevincode.engineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetengineNull()
            Me(Me.tablevincode.engineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintdateNull() As Boolean
            Return Me.IsNull(Me.tablevincode.intdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintdateNull()
            Me(Me.tablevincode.intdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmyearNull() As Boolean
            Return Me.IsNull(Me.tablevincode.myearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmyearNull()
            Me(Me.tablevincode.myearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vendorsRow
        Inherits Global.System.Data.DataRow
        
        Private tablevendors As vendorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevendors = CType(Me.Table,vendorsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablevendors.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablevendors.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vname' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vaddy() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vaddyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaddy' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vaddyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vaddy2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vaddy2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaddy2' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vaddy2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vcity() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vcityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vcity' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vcityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vstate() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vstate' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vzip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vzipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vzip' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vzipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vphone() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vphoneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vphone' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vfax() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vfaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vfax' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vfaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tname() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.tnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tname' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.tnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tphone() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevendors.tphoneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tphone' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.tphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tname2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.tname2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tname2' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.tname2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tphone2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevendors.tphone2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tphone2' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.tphone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vnotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vnotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vnotes' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vnotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vzip1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vzip1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vzip1' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vzip1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vphone1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.vphone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vphone1' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.vphone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tphone1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.tphone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tphone1' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.tphone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tphone21() As String
            Get
                Try 
                    Return CType(Me(Me.tablevendors.tphone21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tphone21' in table 'vendors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevendors.tphone21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvnameNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvnameNull()
            Me(Me.tablevendors.vnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvaddyNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vaddyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvaddyNull()
            Me(Me.tablevendors.vaddyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvaddy2Null() As Boolean
            Return Me.IsNull(Me.tablevendors.vaddy2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvaddy2Null()
            Me(Me.tablevendors.vaddy2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvcityNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vcityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvcityNull()
            Me(Me.tablevendors.vcityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvstateNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvstateNull()
            Me(Me.tablevendors.vstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvzipNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vzipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvzipNull()
            Me(Me.tablevendors.vzipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvphoneNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvphoneNull()
            Me(Me.tablevendors.vphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvfaxNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vfaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvfaxNull()
            Me(Me.tablevendors.vfaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstnameNull() As Boolean
            Return Me.IsNull(Me.tablevendors.tnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettnameNull()
            Me(Me.tablevendors.tnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstphoneNull() As Boolean
            Return Me.IsNull(Me.tablevendors.tphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettphoneNull()
            Me(Me.tablevendors.tphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istname2Null() As Boolean
            Return Me.IsNull(Me.tablevendors.tname2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settname2Null()
            Me(Me.tablevendors.tname2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istphone2Null() As Boolean
            Return Me.IsNull(Me.tablevendors.tphone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settphone2Null()
            Me(Me.tablevendors.tphone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvnotesNull() As Boolean
            Return Me.IsNull(Me.tablevendors.vnotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvnotesNull()
            Me(Me.tablevendors.vnotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvzip1Null() As Boolean
            Return Me.IsNull(Me.tablevendors.vzip1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvzip1Null()
            Me(Me.tablevendors.vzip1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvphone1Null() As Boolean
            Return Me.IsNull(Me.tablevendors.vphone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvphone1Null()
            Me(Me.tablevendors.vphone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istphone1Null() As Boolean
            Return Me.IsNull(Me.tablevendors.tphone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settphone1Null()
            Me(Me.tablevendors.tphone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istphone21Null() As Boolean
            Return Me.IsNull(Me.tablevendors.tphone21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settphone21Null()
            Me(Me.tablevendors.tphone21Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class servRow
        Inherits Global.System.Data.DataRow
        
        Private tableserv As servDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableserv = CType(Me.Table,servDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableserv.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableserv.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property servdesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableserv.servdescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'servdesc' in table 'serv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableserv.servdescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property myear1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableserv.myear1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'myear1' in table 'serv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableserv.myear1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mileage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableserv.mileageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mileage' in table 'serv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableserv.mileageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vincd() As String
            Get
                Try 
                    Return CType(Me(Me.tableserv.vincdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vincd' in table 'serv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableserv.vincdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsservdescNull() As Boolean
            Return Me.IsNull(Me.tableserv.servdescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetservdescNull()
            Me(Me.tableserv.servdescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismyear1Null() As Boolean
            Return Me.IsNull(Me.tableserv.myear1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmyear1Null()
            Me(Me.tableserv.myear1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmileageNull() As Boolean
            Return Me.IsNull(Me.tableserv.mileageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmileageNull()
            Me(Me.tableserv.mileageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvincdNull() As Boolean
            Return Me.IsNull(Me.tableserv.vincdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvincdNull()
            Me(Me.tableserv.vincdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class servitemRow
        Inherits Global.System.Data.DataRow
        
        Private tableservitem As servitemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableservitem = CType(Me.Table,servitemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableservitem.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableservitem.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property catID1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableservitem.catID1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'catID1' in table 'servitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservitem.catID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subcatID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableservitem.subcatIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subcatID' in table 'servitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservitem.subcatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlaceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableservitem.PlaceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceID' in table 'servitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservitem.PlaceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vincode() As String
            Get
                Try 
                    Return CType(Me(Me.tableservitem.vincodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vincode' in table 'servitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservitem.vincodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fitmentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableservitem.fitmentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fitmentID' in table 'servitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservitem.fitmentIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
