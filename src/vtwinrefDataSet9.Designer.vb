<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("vtwinrefDataSet9"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class vtwinrefDataSet9
    Inherits System.Data.DataSet
    
    Private tableservproc As servprocDataTable
    
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("servproc")) Is Nothing) Then
                MyBase.Tables.Add(New servprocDataTable(ds.Tables("servproc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property servproc() As servprocDataTable
        Get
            Return Me.tableservproc
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As vtwinrefDataSet9 = CType(MyBase.Clone,vtwinrefDataSet9)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("servproc")) Is Nothing) Then
                MyBase.Tables.Add(New servprocDataTable(ds.Tables("servproc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableservproc = CType(MyBase.Tables("servproc"),servprocDataTable)
        If (initTable = true) Then
            If (Not (Me.tableservproc) Is Nothing) Then
                Me.tableservproc.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "vtwinrefDataSet9"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/vtwinrefDataSet9.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableservproc = New servprocDataTable()
        MyBase.Tables.Add(Me.tableservproc)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeservproc() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As vtwinrefDataSet9 = New vtwinrefDataSet9()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub servprocRowChangeEventHandler(ByVal sender As Object, ByVal e As servprocRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class servprocDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Private columnservproc As System.Data.DataColumn
        
        Private columnm1000 As System.Data.DataColumn
        
        Private columnm2500 As System.Data.DataColumn
        
        Private columnm5000 As System.Data.DataColumn
        
        Private columnm10000 As System.Data.DataColumn
        
        Private columnm7500 As System.Data.DataColumn
        
        Private columnm12500 As System.Data.DataColumn
        
        Private columnm15000 As System.Data.DataColumn
        
        Private columnm17500 As System.Data.DataColumn
        
        Private columnm20000 As System.Data.DataColumn
        
        Private columnm22500 As System.Data.DataColumn
        
        Private columnm25000 As System.Data.DataColumn
        
        Private columnm27500 As System.Data.DataColumn
        
        Private columnm30000 As System.Data.DataColumn
        
        Private columnm32500 As System.Data.DataColumn
        
        Private columnm35000 As System.Data.DataColumn
        
        Private columnm37500 As System.Data.DataColumn
        
        Private columnm40000 As System.Data.DataColumn
        
        Private columnm42500 As System.Data.DataColumn
        
        Private columnm45000 As System.Data.DataColumn
        
        Private columnm47500 As System.Data.DataColumn
        
        Private columnm50000 As System.Data.DataColumn
        
        Private columndyna As System.Data.DataColumn
        
        Private columntour As System.Data.DataColumn
        
        Private columnsofttail As System.Data.DataColumn
        
        Private columnmyear1 As System.Data.DataColumn
        
        Private columnsporster As System.Data.DataColumn
        
        Private columnID As System.Data.DataColumn
        
        Private columnmyear2 As System.Data.DataColumn
        
        Private columnm500 As System.Data.DataColumn
        
        Private columnsofttail1 As System.Data.DataColumn
        
        Private columnspringer As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "servproc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property servprocColumn() As System.Data.DataColumn
            Get
                Return Me.columnservproc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m1000Column() As System.Data.DataColumn
            Get
                Return Me.columnm1000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m2500Column() As System.Data.DataColumn
            Get
                Return Me.columnm2500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m5000Column() As System.Data.DataColumn
            Get
                Return Me.columnm5000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m10000Column() As System.Data.DataColumn
            Get
                Return Me.columnm10000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m7500Column() As System.Data.DataColumn
            Get
                Return Me.columnm7500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m12500Column() As System.Data.DataColumn
            Get
                Return Me.columnm12500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m15000Column() As System.Data.DataColumn
            Get
                Return Me.columnm15000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m17500Column() As System.Data.DataColumn
            Get
                Return Me.columnm17500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m20000Column() As System.Data.DataColumn
            Get
                Return Me.columnm20000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m22500Column() As System.Data.DataColumn
            Get
                Return Me.columnm22500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m25000Column() As System.Data.DataColumn
            Get
                Return Me.columnm25000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m27500Column() As System.Data.DataColumn
            Get
                Return Me.columnm27500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m30000Column() As System.Data.DataColumn
            Get
                Return Me.columnm30000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m32500Column() As System.Data.DataColumn
            Get
                Return Me.columnm32500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m35000Column() As System.Data.DataColumn
            Get
                Return Me.columnm35000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m37500Column() As System.Data.DataColumn
            Get
                Return Me.columnm37500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m40000Column() As System.Data.DataColumn
            Get
                Return Me.columnm40000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m42500Column() As System.Data.DataColumn
            Get
                Return Me.columnm42500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m45000Column() As System.Data.DataColumn
            Get
                Return Me.columnm45000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m47500Column() As System.Data.DataColumn
            Get
                Return Me.columnm47500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m50000Column() As System.Data.DataColumn
            Get
                Return Me.columnm50000
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dynaColumn() As System.Data.DataColumn
            Get
                Return Me.columndyna
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tourColumn() As System.Data.DataColumn
            Get
                Return Me.columntour
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property softtailColumn() As System.Data.DataColumn
            Get
                Return Me.columnsofttail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property myear1Column() As System.Data.DataColumn
            Get
                Return Me.columnmyear1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sporsterColumn() As System.Data.DataColumn
            Get
                Return Me.columnsporster
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property myear2Column() As System.Data.DataColumn
            Get
                Return Me.columnmyear2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m500Column() As System.Data.DataColumn
            Get
                Return Me.columnm500
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property softtail1Column() As System.Data.DataColumn
            Get
                Return Me.columnsofttail1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property springerColumn() As System.Data.DataColumn
            Get
                Return Me.columnspringer
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As servprocRow
            Get
                Return CType(Me.Rows(index),servprocRow)
            End Get
        End Property
        
        Public Event servprocRowChanging As servprocRowChangeEventHandler
        
        Public Event servprocRowChanged As servprocRowChangeEventHandler
        
        Public Event servprocRowDeleting As servprocRowChangeEventHandler
        
        Public Event servprocRowDeleted As servprocRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddservprocRow(ByVal row As servprocRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddservprocRow( _
                    ByVal servproc As String,  _
                    ByVal m1000 As String,  _
                    ByVal m2500 As String,  _
                    ByVal m5000 As String,  _
                    ByVal m10000 As String,  _
                    ByVal m7500 As String,  _
                    ByVal m12500 As String,  _
                    ByVal m15000 As String,  _
                    ByVal m17500 As String,  _
                    ByVal m20000 As String,  _
                    ByVal m22500 As String,  _
                    ByVal m25000 As String,  _
                    ByVal m27500 As String,  _
                    ByVal m30000 As String,  _
                    ByVal m32500 As String,  _
                    ByVal m35000 As String,  _
                    ByVal m37500 As String,  _
                    ByVal m40000 As String,  _
                    ByVal m42500 As String,  _
                    ByVal m45000 As String,  _
                    ByVal m47500 As String,  _
                    ByVal m50000 As String,  _
                    ByVal dyna As Double,  _
                    ByVal tour As Double,  _
                    ByVal softtail As String,  _
                    ByVal myear1 As Double,  _
                    ByVal sporster As String,  _
                    ByVal myear2 As Double,  _
                    ByVal m500 As String,  _
                    ByVal softtail1 As Byte(),  _
                    ByVal springer As Integer) As servprocRow
            Dim rowservprocRow As servprocRow = CType(Me.NewRow,servprocRow)
            Dim columnValuesArray() As Object = New Object() {servproc, m1000, m2500, m5000, m10000, m7500, m12500, m15000, m17500, m20000, m22500, m25000, m27500, m30000, m32500, m35000, m37500, m40000, m42500, m45000, m47500, m50000, dyna, tour, softtail, myear1, sporster, Nothing, myear2, m500, softtail1, springer}
            rowservprocRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowservprocRow)
            Return rowservprocRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As servprocRow
            Return CType(Me.Rows.Find(New Object() {ID}),servprocRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As servprocDataTable = CType(MyBase.Clone,servprocDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New servprocDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnservproc = MyBase.Columns("servproc")
            Me.columnm1000 = MyBase.Columns("m1000")
            Me.columnm2500 = MyBase.Columns("m2500")
            Me.columnm5000 = MyBase.Columns("m5000")
            Me.columnm10000 = MyBase.Columns("m10000")
            Me.columnm7500 = MyBase.Columns("m7500")
            Me.columnm12500 = MyBase.Columns("m12500")
            Me.columnm15000 = MyBase.Columns("m15000")
            Me.columnm17500 = MyBase.Columns("m17500")
            Me.columnm20000 = MyBase.Columns("m20000")
            Me.columnm22500 = MyBase.Columns("m22500")
            Me.columnm25000 = MyBase.Columns("m25000")
            Me.columnm27500 = MyBase.Columns("m27500")
            Me.columnm30000 = MyBase.Columns("m30000")
            Me.columnm32500 = MyBase.Columns("m32500")
            Me.columnm35000 = MyBase.Columns("m35000")
            Me.columnm37500 = MyBase.Columns("m37500")
            Me.columnm40000 = MyBase.Columns("m40000")
            Me.columnm42500 = MyBase.Columns("m42500")
            Me.columnm45000 = MyBase.Columns("m45000")
            Me.columnm47500 = MyBase.Columns("m47500")
            Me.columnm50000 = MyBase.Columns("m50000")
            Me.columndyna = MyBase.Columns("dyna")
            Me.columntour = MyBase.Columns("tour")
            Me.columnsofttail = MyBase.Columns("softtail")
            Me.columnmyear1 = MyBase.Columns("myear1")
            Me.columnsporster = MyBase.Columns("sporster")
            Me.columnID = MyBase.Columns("ID")
            Me.columnmyear2 = MyBase.Columns("myear2")
            Me.columnm500 = MyBase.Columns("m500")
            Me.columnsofttail1 = MyBase.Columns("softtail1")
            Me.columnspringer = MyBase.Columns("springer")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnservproc = New System.Data.DataColumn("servproc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservproc)
            Me.columnm1000 = New System.Data.DataColumn("m1000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm1000)
            Me.columnm2500 = New System.Data.DataColumn("m2500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm2500)
            Me.columnm5000 = New System.Data.DataColumn("m5000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm5000)
            Me.columnm10000 = New System.Data.DataColumn("m10000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm10000)
            Me.columnm7500 = New System.Data.DataColumn("m7500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm7500)
            Me.columnm12500 = New System.Data.DataColumn("m12500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm12500)
            Me.columnm15000 = New System.Data.DataColumn("m15000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm15000)
            Me.columnm17500 = New System.Data.DataColumn("m17500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm17500)
            Me.columnm20000 = New System.Data.DataColumn("m20000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm20000)
            Me.columnm22500 = New System.Data.DataColumn("m22500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm22500)
            Me.columnm25000 = New System.Data.DataColumn("m25000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm25000)
            Me.columnm27500 = New System.Data.DataColumn("m27500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm27500)
            Me.columnm30000 = New System.Data.DataColumn("m30000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm30000)
            Me.columnm32500 = New System.Data.DataColumn("m32500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm32500)
            Me.columnm35000 = New System.Data.DataColumn("m35000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm35000)
            Me.columnm37500 = New System.Data.DataColumn("m37500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm37500)
            Me.columnm40000 = New System.Data.DataColumn("m40000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm40000)
            Me.columnm42500 = New System.Data.DataColumn("m42500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm42500)
            Me.columnm45000 = New System.Data.DataColumn("m45000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm45000)
            Me.columnm47500 = New System.Data.DataColumn("m47500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm47500)
            Me.columnm50000 = New System.Data.DataColumn("m50000", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm50000)
            Me.columndyna = New System.Data.DataColumn("dyna", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndyna)
            Me.columntour = New System.Data.DataColumn("tour", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntour)
            Me.columnsofttail = New System.Data.DataColumn("softtail", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsofttail)
            Me.columnmyear1 = New System.Data.DataColumn("myear1", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmyear1)
            Me.columnsporster = New System.Data.DataColumn("sporster", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsporster)
            Me.columnID = New System.Data.DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnmyear2 = New System.Data.DataColumn("myear2", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmyear2)
            Me.columnm500 = New System.Data.DataColumn("m500", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm500)
            Me.columnsofttail1 = New System.Data.DataColumn("softtail1", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsofttail1)
            Me.columnspringer = New System.Data.DataColumn("springer", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspringer)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
            Me.columnservproc.MaxLength = 255
            Me.columnm1000.MaxLength = 255
            Me.columnm2500.MaxLength = 255
            Me.columnm5000.MaxLength = 255
            Me.columnm10000.MaxLength = 255
            Me.columnm7500.MaxLength = 255
            Me.columnm12500.MaxLength = 255
            Me.columnm15000.MaxLength = 255
            Me.columnm17500.MaxLength = 255
            Me.columnm20000.MaxLength = 255
            Me.columnm22500.MaxLength = 255
            Me.columnm25000.MaxLength = 255
            Me.columnm27500.MaxLength = 255
            Me.columnm30000.MaxLength = 255
            Me.columnm32500.MaxLength = 255
            Me.columnm35000.MaxLength = 255
            Me.columnm37500.MaxLength = 255
            Me.columnm40000.MaxLength = 255
            Me.columnm42500.MaxLength = 255
            Me.columnm45000.MaxLength = 255
            Me.columnm47500.MaxLength = 255
            Me.columnm50000.MaxLength = 255
            Me.columnsofttail.MaxLength = 255
            Me.columnsporster.MaxLength = 255
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnm500.MaxLength = 255
            Me.columnsofttail1.ReadOnly = true
            Me.columnsofttail1.Caption = "softtail"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewservprocRow() As servprocRow
            Return CType(Me.NewRow,servprocRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New servprocRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(servprocRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.servprocRowChangedEvent) Is Nothing) Then
                RaiseEvent servprocRowChanged(Me, New servprocRowChangeEvent(CType(e.Row,servprocRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.servprocRowChangingEvent) Is Nothing) Then
                RaiseEvent servprocRowChanging(Me, New servprocRowChangeEvent(CType(e.Row,servprocRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.servprocRowDeletedEvent) Is Nothing) Then
                RaiseEvent servprocRowDeleted(Me, New servprocRowChangeEvent(CType(e.Row,servprocRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.servprocRowDeletingEvent) Is Nothing) Then
                RaiseEvent servprocRowDeleting(Me, New servprocRowChangeEvent(CType(e.Row,servprocRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveservprocRow(ByVal row As servprocRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As vtwinrefDataSet9 = New vtwinrefDataSet9()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "servprocDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class servprocRow
        Inherits System.Data.DataRow
        
        Private tableservproc As servprocDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableservproc = CType(Me.Table,servprocDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property servproc() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.servprocColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'servproc' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.servprocColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m1000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m1000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm1000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m1000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m2500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m2500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm2500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m2500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m5000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m5000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm5000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m5000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m10000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m10000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm10000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m10000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m7500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m7500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm7500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m7500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m12500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m12500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm12500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m12500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m15000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m15000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm15000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m15000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m17500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m17500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm17500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m17500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m20000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m20000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm20000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m20000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m22500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m22500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm22500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m22500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m25000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m25000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm25000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m25000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m27500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m27500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm27500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m27500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m30000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m30000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm30000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m30000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m32500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m32500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm32500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m32500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m35000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m35000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm35000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m35000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m37500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m37500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm37500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m37500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m40000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m40000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm40000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m40000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m42500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m42500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm42500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m42500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m45000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m45000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm45000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m45000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m47500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m47500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm47500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m47500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m50000() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m50000Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm50000' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m50000Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dyna() As Double
            Get
                Try 
                    Return CType(Me(Me.tableservproc.dynaColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'dyna' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.dynaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tour() As Double
            Get
                Try 
                    Return CType(Me(Me.tableservproc.tourColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'tour' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.tourColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property softtail() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.softtailColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'softtail' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.softtailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property myear1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableservproc.myear1Column),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'myear1' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.myear1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sporster() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.sporsterColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'sporster' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.sporsterColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableservproc.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableservproc.IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property myear2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableservproc.myear2Column),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'myear2' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.myear2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m500() As String
            Get
                Try 
                    Return CType(Me(Me.tableservproc.m500Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'm500' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.m500Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property softtail1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableservproc.softtail1Column),Byte())
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'softtail1' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.softtail1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property springer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableservproc.springerColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'springer' in table 'servproc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableservproc.springerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsservprocNull() As Boolean
            Return Me.IsNull(Me.tableservproc.servprocColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetservprocNull()
            Me(Me.tableservproc.servprocColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism1000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m1000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm1000Null()
            Me(Me.tableservproc.m1000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism2500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m2500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm2500Null()
            Me(Me.tableservproc.m2500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism5000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m5000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm5000Null()
            Me(Me.tableservproc.m5000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism10000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m10000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm10000Null()
            Me(Me.tableservproc.m10000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism7500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m7500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm7500Null()
            Me(Me.tableservproc.m7500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism12500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m12500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm12500Null()
            Me(Me.tableservproc.m12500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism15000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m15000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm15000Null()
            Me(Me.tableservproc.m15000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism17500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m17500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm17500Null()
            Me(Me.tableservproc.m17500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism20000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m20000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm20000Null()
            Me(Me.tableservproc.m20000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism22500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m22500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm22500Null()
            Me(Me.tableservproc.m22500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism25000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m25000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm25000Null()
            Me(Me.tableservproc.m25000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism27500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m27500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm27500Null()
            Me(Me.tableservproc.m27500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism30000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m30000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm30000Null()
            Me(Me.tableservproc.m30000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism32500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m32500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm32500Null()
            Me(Me.tableservproc.m32500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism35000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m35000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm35000Null()
            Me(Me.tableservproc.m35000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism37500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m37500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm37500Null()
            Me(Me.tableservproc.m37500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism40000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m40000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm40000Null()
            Me(Me.tableservproc.m40000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism42500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m42500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm42500Null()
            Me(Me.tableservproc.m42500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism45000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m45000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm45000Null()
            Me(Me.tableservproc.m45000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism47500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m47500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm47500Null()
            Me(Me.tableservproc.m47500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism50000Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m50000Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm50000Null()
            Me(Me.tableservproc.m50000Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdynaNull() As Boolean
            Return Me.IsNull(Me.tableservproc.dynaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdynaNull()
            Me(Me.tableservproc.dynaColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstourNull() As Boolean
            Return Me.IsNull(Me.tableservproc.tourColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettourNull()
            Me(Me.tableservproc.tourColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssofttailNull() As Boolean
            Return Me.IsNull(Me.tableservproc.softtailColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsofttailNull()
            Me(Me.tableservproc.softtailColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismyear1Null() As Boolean
            Return Me.IsNull(Me.tableservproc.myear1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmyear1Null()
            Me(Me.tableservproc.myear1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssporsterNull() As Boolean
            Return Me.IsNull(Me.tableservproc.sporsterColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsporsterNull()
            Me(Me.tableservproc.sporsterColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismyear2Null() As Boolean
            Return Me.IsNull(Me.tableservproc.myear2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmyear2Null()
            Me(Me.tableservproc.myear2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ism500Null() As Boolean
            Return Me.IsNull(Me.tableservproc.m500Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setm500Null()
            Me(Me.tableservproc.m500Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issofttail1Null() As Boolean
            Return Me.IsNull(Me.tableservproc.softtail1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsofttail1Null()
            Me(Me.tableservproc.softtail1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsspringerNull() As Boolean
            Return Me.IsNull(Me.tableservproc.springerColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetspringerNull()
            Me(Me.tableservproc.springerColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class servprocRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As servprocRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As servprocRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As servprocRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
