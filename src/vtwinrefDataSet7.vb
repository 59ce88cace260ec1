' Holds an in-memory cache of one table, "fitment", with twelve columns, and gives typed access to
' its rows, per-column null checks and typed row events. The outer set builds the table in
' InitClass and caches a reference to it. InitVars looks that reference and the table's column
' references up again by name whenever the table set is rebuilt by deserialization, cloning, XML
' reading or table removal. The nested table class defines the columns and the ID primary key,
' makes every row an instance of the nested row class, and raises events that carry the nested
' event-argument class. Rows read and write values through column references held by their owning
' table, so those references must be bound before rows are used. Two shared schema functions
' describe the set and the table to XML serialization, adding the set's schema to a schema set
' only when no byte-identical copy is already registered.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("vtwinrefDataSet7"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class vtwinrefDataSet7
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the "fitment" table in MyBase.Tables. InitClass sets it, and InitVars
    ''' looks it up again by name. It is Nothing if that table has been removed or if a deserialized
    ''' schema did not contain it.
    ''' </summary>
    Private tablefitment As fitmentDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema,
    ''' InitClass assigns it again, and Clone copies it to the new set.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then attaches SchemaChanged to both the
    ''' Tables and the Relations change events. The handlers are attached after InitClass, so adding
    ''' the fitment table during construction raises no callback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. Passing false to the base constructor stops it from building
    ''' the schema itself, so the code below must do that. Binary-serialized data already holds
    ''' restored tables, so InitVars(false) only rebinds tablefitment; the table's own
    ''' deserialization constructor has already bound its columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema arrives as an XML string stored under the "XmlSchema" key of the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a scratch DataSet. The typed table is
        ' created empty, because the copy constructor sets only table-level settings. Merge with
        ' MissingSchemaAction.Add then brings in the columns and constraints, and InitVars binds
        ' the column fields to those merged columns.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added only when the schema names a "fitment" table. Otherwise
            ' InitVars leaves tablefitment as Nothing.
            If (Not (ds.Tables("fitment")) Is Nothing) Then
                MyBase.Tables.Add(New fitmentDataTable(ds.Tables("fitment")))
            End If
            ' Copies set-level settings from the scratch set, so the name, namespace, locale, case
            ' rule and constraint setting come from the serialized schema rather than from
            ' defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The false argument means changes in this set are not preserved over incoming values.
            ' MissingSchemaAction.Add lets the merge create columns that the empty typed table
            ' does not have yet.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the schema string is read straight into this set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded from the serialization info only after the tables exist to receive
        ' it.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, after the tables are in place, as in the default
        ' constructor.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the cached table. It returns whatever InitVars last found under the name
    ''' "fitment", which may be Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fitment() As fitmentDataTable
        Get
            Return Me.tablefitment
        End Get
    End Property
    
    ''' <summary>
    ''' A plain stored value. Both deserialization paths read the incoming mode through
    ''' DetermineSchemaSerializationMode instead of reading this property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the same collection as the base property. It is shadowed only so that designer
    ''' serialization hides it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Base-class hook that rebuilds the typed schema the same way the default constructor does,
    ''' but without attaching the SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone yields a new set of this type with its own tables. InitVars must rebind the
    ''' clone's cached table and column fields to those tables, and the serialization mode is copied
    ''' explicitly because Clone does not carry it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As vtwinrefDataSet7 = CType(MyBase.Clone,vtwinrefDataSet7)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps designer serialization from writing the tables, since InitClass
    ''' recreates them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Entry point for XML serialization. With an included schema, Reset first clears the current
    ''' tables. ReadXml then loads schema and data into a scratch set, which is merged as in the
    ''' deserialization constructor. Otherwise the XML is read directly into this set and InitVars
    ''' rebinds the cached references.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("fitment")) Is Nothing) Then
                MyBase.Tables.Add(New fitmentDataTable(ds.Tables("fitment")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes this set's schema into memory and parses it back as an XmlSchema object. Position
    ''' must be reset to 0, or the reader would start at the end of the stream and find no content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full rebind: finds the table again and also rebinds that table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name. The lookup gives Nothing when no such table exists, and the
    ''' CType cast throws InvalidCastException if a "fitment" table exists that is not the typed
    ''' class. Passing false skips the column rebind when the table has already done it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablefitment = CType(MyBase.Tables("fitment"),fitmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefitment) Is Nothing) Then
                Me.tablefitment.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the set-level settings and adds the single typed table. The table's columns are
    ''' created by its own constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "vtwinrefDataSet7"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/vtwinrefDataSet7.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefitment = New fitmentDataTable()
        MyBase.Tables.Add(Me.tablefitment)
    End Sub
    
    ''' <summary>
    ''' Returning false stops the designer from writing the fitment property, because InitClass
    ''' recreates the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefitment() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Acts only on Remove. Removing the "fitment" table therefore leaves tablefitment as Nothing
    ''' instead of a reference to a detached table; additions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex type
    ''' whose sequence holds one any element in this set's namespace. As a side effect, it makes
    ''' sure the set's full schema is present in xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As vtwinrefDataSet7 = New vtwinrefDataSet7()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When schemas already exist for the same target namespace, each one is serialized and
        ' compared byte by byte with this set's schema, and a match returns without adding a
        ' duplicate.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) discards the previous candidate's bytes, so each comparison
                    ' starts from an empty stream.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot match, so the byte loop is skipped. For
                    ' example, 1,200 bytes against 1,180 bytes moves straight to the next
                    ' candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step until s1 is exhausted or a byte differs. A
                        ' difference at the 40th of 1,200 bytes stops the loop with Position at
                        ' 40, which is short of 1,200, so no match is reported.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' on a match.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was not yet registered or no candidate matched, so the schema
        ' is added.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of the table class.
    ''' </summary>
    Public Delegate Sub fitmentRowChangeEventHandler(ByVal sender As Object, ByVal e As fitmentRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class fitmentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' One cached reference per column. InitClass fills them on construction and InitVars fills
        ''' them after deserialization or cloning. Row properties reach their values only through
        ''' these fields.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnpartnumid As Global.System.Data.DataColumn
        
        Private columnyear_begin As Global.System.Data.DataColumn
        
        Private columnyear_end As Global.System.Data.DataColumn
        
        Private columnbikecode As Global.System.Data.DataColumn
        
        Private columnnotes As Global.System.Data.DataColumn
        
        Private columnvincode As Global.System.Data.DataColumn
        
        Private columnintdate As Global.System.Data.DataColumn
        
        Private columncatID As Global.System.Data.DataColumn
        
        Private columnsubcatID As Global.System.Data.DataColumn
        
        Private columnplacementID As Global.System.Data.DataColumn
        
        Private columnqty As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before InitClass, and builds the columns and constraints between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fitment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used while deserializing the set. It copies only the name, prefix and
        ''' capacity, plus case sensitivity, locale and namespace where these differ from the
        ''' source's DataSet. It adds no columns, because those arrive through Merge. The source
        ''' table must belong to a DataSet, or reading table.DataSet fails with
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names as strings, not as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialization info, and InitVars then
        ''' binds the column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties below return the cached fields unchanged, so each is Nothing until
        ''' InitClass or InitVars has bound it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property partnumidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpartnumid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property year_beginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyear_begin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property year_endColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyear_end
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bikecodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbikecode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vincodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvincode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property catIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property subcatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubcatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placementIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplacementID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty
            End Get
        End Property
        
        ''' <summary>
        ''' Same number as Rows.Count, exposed on the table itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder creates every row as a fitmentRow. An
        ''' index out of range throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fitmentRow
            Get
                Return CType(Me.Rows(index),fitmentRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events are raised by the OnRow overrides below, each time after the base
        ''' handler has run.
        ''' </summary>
        Public Event fitmentRowChanging As fitmentRowChangeEventHandler
        
        Public Event fitmentRowChanged As fitmentRowChangeEventHandler
        
        Public Event fitmentRowDeleting As fitmentRowChangeEventHandler
        
        Public Event fitmentRowDeleted As fitmentRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewfitmentRow. Adding a row that already belongs to
        ''' a table is rejected by the base collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddfitmentRow(ByVal row As fitmentRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The array order must match the column order in InitClass. Nothing at index 0 leaves ID
        ''' to its auto-increment value: with the default seed 0 and step 1, the first row added
        ''' gets ID 0 and the next gets ID 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddfitmentRow(ByVal partnumid As String, ByVal year_begin As Integer, ByVal year_end As Integer, ByVal bikecode As String, ByVal notes As String, ByVal vincode As String, ByVal intdate As String, ByVal catID As Integer, ByVal subcatID As Integer, ByVal placementID As Integer, ByVal qty As Integer) As fitmentRow
            Dim rowfitmentRow As fitmentRow = CType(Me.NewRow,fitmentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, partnumid, year_begin, year_end, bikecode, notes, vincode, intdate, catID, subcatID, placementID, qty}
            rowfitmentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfitmentRow)
            Return rowfitmentRow
        End Function
        
        ''' <summary>
        ''' Searches on the primary key that Constraint1 sets on ID. It returns Nothing when no row
        ''' has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As fitmentRow
            Return CType(Me.Rows.Find(New Object() {ID}),fitmentRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields fitmentRow objects typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the columns into a new table, and InitVars points the clone's
        ''' column fields at its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fitmentDataTable = CType(MyBase.Clone,fitmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new empty table of the same type, so
        ''' copies stay typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fitmentDataTable()
        End Function
        
        ''' <summary>
        ''' Finds each column by name. A column that is missing leaves its field Nothing, and the
        ''' matching row property then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnpartnumid = MyBase.Columns("partnumid")
            Me.columnyear_begin = MyBase.Columns("year_begin")
            Me.columnyear_end = MyBase.Columns("year_end")
            Me.columnbikecode = MyBase.Columns("bikecode")
            Me.columnnotes = MyBase.Columns("notes")
            Me.columnvincode = MyBase.Columns("vincode")
            Me.columnintdate = MyBase.Columns("intdate")
            Me.columncatID = MyBase.Columns("catID")
            Me.columnsubcatID = MyBase.Columns("subcatID")
            Me.columnplacementID = MyBase.Columns("placementID")
            Me.columnqty = MyBase.Columns("qty")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are added here defines the ItemArray order that AddfitmentRow
        ''' relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnpartnumid = New Global.System.Data.DataColumn("partnumid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpartnumid)
            Me.columnyear_begin = New Global.System.Data.DataColumn("year_begin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear_begin)
            Me.columnyear_end = New Global.System.Data.DataColumn("year_end", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear_end)
            Me.columnbikecode = New Global.System.Data.DataColumn("bikecode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbikecode)
            Me.columnnotes = New Global.System.Data.DataColumn("notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotes)
            Me.columnvincode = New Global.System.Data.DataColumn("vincode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvincode)
            Me.columnintdate = New Global.System.Data.DataColumn("intdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintdate)
            Me.columncatID = New Global.System.Data.DataColumn("catID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatID)
            Me.columnsubcatID = New Global.System.Data.DataColumn("subcatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubcatID)
            Me.columnplacementID = New Global.System.Data.DataColumn("placementID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplacementID)
            Me.columnqty = New Global.System.Data.DataColumn("qty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            ' The final true argument makes Constraint1 the primary key, which FindByID needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' ID is generated, non-null and unique. This is why the ID row getter has no DBNull
            ' guard while every other column getter has one.
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' String values longer than these limits are rejected when set. Notes has a much
            ' larger limit than the other string columns.
            Me.columnpartnumid.MaxLength = 255
            Me.columnbikecode.MaxLength = 255
            Me.columnnotes.MaxLength = 536870910
            Me.columnvincode.MaxLength = 255
            Me.columnintdate.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. It joins the table only when passed to AddfitmentRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewfitmentRow() As fitmentRow
            Return CType(Me.NewRow,fitmentRow)
        End Function
        
        ''' <summary>
        ''' Makes every row in this table a fitmentRow, which the casts in Item and the event
        ''' overrides depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fitmentRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it creates typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fitmentRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, then raises the typed event with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent fitmentRowChanged(Me, New fitmentRowChangeEvent(CType(e.Row,fitmentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed, so a handler sees the row while it is still being
        ''' changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent fitmentRowChanging(Me, New fitmentRowChangeEvent(CType(e.Row,fitmentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. The row is then in the Deleted state, so reading its current
        ''' values can fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent fitmentRowDeleted(Me, New fitmentRowChangeEvent(CType(e.Row,fitmentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent fitmentRowDeleting(Me, New fitmentRowChangeEvent(CType(e.Row,fitmentRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted, so no
        ''' deleted row is left behind to track.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovefitmentRow(ByVal row As fitmentRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table. The sequence holds an optional, unbounded, lax any
        ''' element from the XML Schema namespace, followed by one required lax any element from the
        ''' diffgram namespace. Two fixed attributes name the set's namespace and the table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As vtwinrefDataSet7 = New vtwinrefDataSet7()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "fitmentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Registers the enclosing set's schema with the same byte-by-byte duplicate check used
            ' in GetTypedDataSetSchema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class fitmentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, captured once at construction. Every property reaches its value through
        ''' that table's column fields.
        ''' </summary>
        Private tablefitment As fitmentDataTable
        
        ''' <summary>
        ''' Friend constructor, reached through NewRowFromBuilder when the table creates a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefitment = CType(Me.Table,fitmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                ' No DBNull guard is needed here because the ID column disallows nulls.
                Return CType(Me(Me.tablefitment.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablefitment.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Casting DBNull to String throws InvalidCastException, which is rethrown as
        ''' StrongTypingException with the column named. Call IspartnumidNull before reading when
        ''' the value may be missing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same guard for an Integer column. A row whose year_begin holds DBNull reports
        ''' Isyear_beginNull as True, and reading this property then throws StrongTypingException.
        ''' </summary>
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
        
        ''' <summary>
        ''' The remaining getters follow the same pattern, and each setter stores the value without
        ''' a null check.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair works on one column. The setter writes DBNull, and
        ''' the test reports it through IsNull on the same column field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspartnumidNull() As Boolean
            Return Me.IsNull(Me.tablefitment.partnumidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpartnumidNull()
            ' Writing DBNull makes the later getter throw, so a caller must check IspartnumidNull
            ' first.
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
        
        ''' <summary>
        ''' Integer columns such as catID use the same null pair, because their typed getters cannot
        ''' return DBNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' Setting qty to DBNull clears the value without choosing a numeric placeholder such as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyNull()
            Me(Me.tablefitment.qtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class fitmentRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are set once in the constructor and only read afterwards.
        ''' </summary>
        Private eventRow As fitmentRow
        
        ''' <summary>
        ''' The base event's action, such as Add, Change or Delete, passed through unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As fitmentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As fitmentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
