'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("vtwinrefDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class vtwinrefDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablebike As bikeDataTable
    
    Private tablebikecode As bikecodeDataTable
    
    Private tablecapacities As capacitiesDataTable
    
    Private tablecatagories As catagoriesDataTable
    
    Private tableengine As engineDataTable
    
    Private tablefitment As fitmentDataTable
    
    Private tableintdate As intdateDataTable
    
    Private tablemaintitem As maintitemDataTable
    
    Private tablemaintrec As maintrecDataTable
    
    Private tablemyear As myearDataTable
    
    Private tablenotes As notesDataTable
    
    Private tablepartnum As partnumDataTable
    
    Private tableplacement As placementDataTable
    
    Private tablepromocode As promocodeDataTable
    
    Private tableshops As shopsDataTable
    
    Private tablesubcat As subcatDataTable
    
    Private tabletorquespec As torquespecDataTable
    
    Private tablevincode As vincodeDataTable
    
    Private tablevendors As vendorsDataTable
    
    Private tableserv As servDataTable
    
    Private tableservitem As servitemDataTable
    
    Private tableservproc As servprocDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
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
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("bike")) Is Nothing) Then
                MyBase.Tables.Add(New bikeDataTable(ds.Tables("bike")))
            End If
            If (Not (ds.Tables("bikecode")) Is Nothing) Then
                MyBase.Tables.Add(New bikecodeDataTable(ds.Tables("bikecode")))
            End If
            If (Not (ds.Tables("capacities")) Is Nothing) Then
                MyBase.Tables.Add(New capacitiesDataTable(ds.Tables("capacities")))
            End If
            If (Not (ds.Tables("catagories")) Is Nothing) Then
                MyBase.Tables.Add(New catagoriesDataTable(ds.Tables("catagories")))
            End If
            If (Not (ds.Tables("engine")) Is Nothing) Then
                MyBase.Tables.Add(New engineDataTable(ds.Tables("engine")))
            End If
            If (Not (ds.Tables("fitment")) Is Nothing) Then
                MyBase.Tables.Add(New fitmentDataTable(ds.Tables("fitment")))
            End If
            If (Not (ds.Tables("intdate")) Is Nothing) Then
                MyBase.Tables.Add(New intdateDataTable(ds.Tables("intdate")))
            End If
            If (Not (ds.Tables("maintitem")) Is Nothing) Then
                MyBase.Tables.Add(New maintitemDataTable(ds.Tables("maintitem")))
            End If
            If (Not (ds.Tables("maintrec")) Is Nothing) Then
                MyBase.Tables.Add(New maintrecDataTable(ds.Tables("maintrec")))
            End If
            If (Not (ds.Tables("myear")) Is Nothing) Then
                MyBase.Tables.Add(New myearDataTable(ds.Tables("myear")))
            End If
            If (Not (ds.Tables("notes")) Is Nothing) Then
                MyBase.Tables.Add(New notesDataTable(ds.Tables("notes")))
            End If
            If (Not (ds.Tables("partnum")) Is Nothing) Then
                MyBase.Tables.Add(New partnumDataTable(ds.Tables("partnum")))
            End If
            If (Not (ds.Tables("placement")) Is Nothing) Then
                MyBase.Tables.Add(New placementDataTable(ds.Tables("placement")))
            End If
            If (Not (ds.Tables("promocode")) Is Nothing) Then
                MyBase.Tables.Add(New promocodeDataTable(ds.Tables("promocode")))
            End If
            If (Not (ds.Tables("shops")) Is Nothing) Then
                MyBase.Tables.Add(New shopsDataTable(ds.Tables("shops")))
            End If
            If (Not (ds.Tables("subcat")) Is Nothing) Then
                MyBase.Tables.Add(New subcatDataTable(ds.Tables("subcat")))
            End If
            If (Not (ds.Tables("torquespec")) Is Nothing) Then
                MyBase.Tables.Add(New torquespecDataTable(ds.Tables("torquespec")))
            End If
            If (Not (ds.Tables("vincode")) Is Nothing) Then
                MyBase.Tables.Add(New vincodeDataTable(ds.Tables("vincode")))
            End If
            If (Not (ds.Tables("vendors")) Is Nothing) Then
                MyBase.Tables.Add(New vendorsDataTable(ds.Tables("vendors")))
            End If
            If (Not (ds.Tables("serv")) Is Nothing) Then
                MyBase.Tables.Add(New servDataTable(ds.Tables("serv")))
            End If
            If (Not (ds.Tables("servitem")) Is Nothing) Then
                MyBase.Tables.Add(New servitemDataTable(ds.Tables("servitem")))
            End If
            If (Not (ds.Tables("servproc")) Is Nothing) Then
                MyBase.Tables.Add(New servprocDataTable(ds.Tables("servproc")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bike() As bikeDataTable
        Get
            Return Me.tablebike
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bikecode() As bikecodeDataTable
        Get
            Return Me.tablebikecode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property capacities() As capacitiesDataTable
        Get
            Return Me.tablecapacities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property catagories() As catagoriesDataTable
        Get
            Return Me.tablecatagories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property engine() As engineDataTable
        Get
            Return Me.tableengine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fitment() As fitmentDataTable
        Get
            Return Me.tablefitment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property intdate() As intdateDataTable
        Get
            Return Me.tableintdate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property maintitem() As maintitemDataTable
        Get
            Return Me.tablemaintitem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property maintrec() As maintrecDataTable
        Get
            Return Me.tablemaintrec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property myear() As myearDataTable
        Get
            Return Me.tablemyear
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property notes() As notesDataTable
        Get
            Return Me.tablenotes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property partnum() As partnumDataTable
        Get
            Return Me.tablepartnum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property placement() As placementDataTable
        Get
            Return Me.tableplacement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property promocode() As promocodeDataTable
        Get
            Return Me.tablepromocode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property shops() As shopsDataTable
        Get
            Return Me.tableshops
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property subcat() As subcatDataTable
        Get
            Return Me.tablesubcat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property torquespec() As torquespecDataTable
        Get
            Return Me.tabletorquespec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vincode() As vincodeDataTable
        Get
            Return Me.tablevincode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendors() As vendorsDataTable
        Get
            Return Me.tablevendors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property serv() As servDataTable
        Get
            Return Me.tableserv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property servitem() As servitemDataTable
        Get
            Return Me.tableservitem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property servproc() As servprocDataTable
        Get
            Return Me.tableservproc
        End Get
    End Property
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As vtwinrefDataSet = CType(MyBase.Clone,vtwinrefDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("bike")) Is Nothing) Then
                MyBase.Tables.Add(New bikeDataTable(ds.Tables("bike")))
            End If
            If (Not (ds.Tables("bikecode")) Is Nothing) Then
                MyBase.Tables.Add(New bikecodeDataTable(ds.Tables("bikecode")))
            End If
            If (Not (ds.Tables("capacities")) Is Nothing) Then
                MyBase.Tables.Add(New capacitiesDataTable(ds.Tables("capacities")))
            End If
            If (Not (ds.Tables("catagories")) Is Nothing) Then
                MyBase.Tables.Add(New catagoriesDataTable(ds.Tables("catagories")))
            End If
            If (Not (ds.Tables("engine")) Is Nothing) Then
                MyBase.Tables.Add(New engineDataTable(ds.Tables("engine")))
            End If
            If (Not (ds.Tables("fitment")) Is Nothing) Then
                MyBase.Tables.Add(New fitmentDataTable(ds.Tables("fitment")))
            End If
            If (Not (ds.Tables("intdate")) Is Nothing) Then
                MyBase.Tables.Add(New intdateDataTable(ds.Tables("intdate")))
            End If
            If (Not (ds.Tables("maintitem")) Is Nothing) Then
                MyBase.Tables.Add(New maintitemDataTable(ds.Tables("maintitem")))
            End If
            If (Not (ds.Tables("maintrec")) Is Nothing) Then
                MyBase.Tables.Add(New maintrecDataTable(ds.Tables("maintrec")))
            End If
            If (Not (ds.Tables("myear")) Is Nothing) Then
                MyBase.Tables.Add(New myearDataTable(ds.Tables("myear")))
            End If
            If (Not (ds.Tables("notes")) Is Nothing) Then
                MyBase.Tables.Add(New notesDataTable(ds.Tables("notes")))
            End If
            If (Not (ds.Tables("partnum")) Is Nothing) Then
                MyBase.Tables.Add(New partnumDataTable(ds.Tables("partnum")))
            End If
            If (Not (ds.Tables("placement")) Is Nothing) Then
                MyBase.Tables.Add(New placementDataTable(ds.Tables("placement")))
            End If
            If (Not (ds.Tables("promocode")) Is Nothing) Then
                MyBase.Tables.Add(New promocodeDataTable(ds.Tables("promocode")))
            End If
            If (Not (ds.Tables("shops")) Is Nothing) Then
                MyBase.Tables.Add(New shopsDataTable(ds.Tables("shops")))
            End If
            If (Not (ds.Tables("subcat")) Is Nothing) Then
                MyBase.Tables.Add(New subcatDataTable(ds.Tables("subcat")))
            End If
            If (Not (ds.Tables("torquespec")) Is Nothing) Then
                MyBase.Tables.Add(New torquespecDataTable(ds.Tables("torquespec")))
            End If
            If (Not (ds.Tables("vincode")) Is Nothing) Then
                MyBase.Tables.Add(New vincodeDataTable(ds.Tables("vincode")))
            End If
            If (Not (ds.Tables("vendors")) Is Nothing) Then
                MyBase.Tables.Add(New vendorsDataTable(ds.Tables("vendors")))
            End If
            If (Not (ds.Tables("serv")) Is Nothing) Then
                MyBase.Tables.Add(New servDataTable(ds.Tables("serv")))
            End If
            If (Not (ds.Tables("servitem")) Is Nothing) Then
                MyBase.Tables.Add(New servitemDataTable(ds.Tables("servitem")))
            End If
            If (Not (ds.Tables("servproc")) Is Nothing) Then
                MyBase.Tables.Add(New servprocDataTable(ds.Tables("servproc")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablebike = CType(MyBase.Tables("bike"),bikeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebike) Is Nothing) Then
                Me.tablebike.InitVars
            End If
        End If
        Me.tablebikecode = CType(MyBase.Tables("bikecode"),bikecodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebikecode) Is Nothing) Then
                Me.tablebikecode.InitVars
            End If
        End If
        Me.tablecapacities = CType(MyBase.Tables("capacities"),capacitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecapacities) Is Nothing) Then
                Me.tablecapacities.InitVars
            End If
        End If
        Me.tablecatagories = CType(MyBase.Tables("catagories"),catagoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecatagories) Is Nothing) Then
                Me.tablecatagories.InitVars
            End If
        End If
        Me.tableengine = CType(MyBase.Tables("engine"),engineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableengine) Is Nothing) Then
                Me.tableengine.InitVars
            End If
        End If
        Me.tablefitment = CType(MyBase.Tables("fitment"),fitmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefitment) Is Nothing) Then
                Me.tablefitment.InitVars
            End If
        End If
        Me.tableintdate = CType(MyBase.Tables("intdate"),intdateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableintdate) Is Nothing) Then
                Me.tableintdate.InitVars
            End If
        End If
        Me.tablemaintitem = CType(MyBase.Tables("maintitem"),maintitemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemaintitem) Is Nothing) Then
                Me.tablemaintitem.InitVars
            End If
        End If
        Me.tablemaintrec = CType(MyBase.Tables("maintrec"),maintrecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemaintrec) Is Nothing) Then
                Me.tablemaintrec.InitVars
            End If
        End If
        Me.tablemyear = CType(MyBase.Tables("myear"),myearDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemyear) Is Nothing) Then
                Me.tablemyear.InitVars
            End If
        End If
        Me.tablenotes = CType(MyBase.Tables("notes"),notesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenotes) Is Nothing) Then
                Me.tablenotes.InitVars
            End If
        End If
        Me.tablepartnum = CType(MyBase.Tables("partnum"),partnumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepartnum) Is Nothing) Then
                Me.tablepartnum.InitVars
            End If
        End If
        Me.tableplacement = CType(MyBase.Tables("placement"),placementDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplacement) Is Nothing) Then
                Me.tableplacement.InitVars
            End If
        End If
        Me.tablepromocode = CType(MyBase.Tables("promocode"),promocodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepromocode) Is Nothing) Then
                Me.tablepromocode.InitVars
            End If
        End If
        Me.tableshops = CType(MyBase.Tables("shops"),shopsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableshops) Is Nothing) Then
                Me.tableshops.InitVars
            End If
        End If
        Me.tablesubcat = CType(MyBase.Tables("subcat"),subcatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesubcat) Is Nothing) Then
                Me.tablesubcat.InitVars
            End If
        End If
        Me.tabletorquespec = CType(MyBase.Tables("torquespec"),torquespecDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletorquespec) Is Nothing) Then
                Me.tabletorquespec.InitVars
            End If
        End If
        Me.tablevincode = CType(MyBase.Tables("vincode"),vincodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevincode) Is Nothing) Then
                Me.tablevincode.InitVars
            End If
        End If
        Me.tablevendors = CType(MyBase.Tables("vendors"),vendorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendors) Is Nothing) Then
                Me.tablevendors.InitVars
            End If
        End If
        Me.tableserv = CType(MyBase.Tables("serv"),servDataTable)
        If (initTable = true) Then
            If (Not (Me.tableserv) Is Nothing) Then
                Me.tableserv.InitVars
            End If
        End If
        Me.tableservitem = CType(MyBase.Tables("servitem"),servitemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableservitem) Is Nothing) Then
                Me.tableservitem.InitVars
            End If
        End If
        Me.tableservproc = CType(MyBase.Tables("servproc"),servprocDataTable)
        If (initTable = true) Then
            If (Not (Me.tableservproc) Is Nothing) Then
                Me.tableservproc.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "vtwinrefDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/vtwinrefDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablebike = New bikeDataTable()
        MyBase.Tables.Add(Me.tablebike)
        Me.tablebikecode = New bikecodeDataTable()
        MyBase.Tables.Add(Me.tablebikecode)
        Me.tablecapacities = New capacitiesDataTable()
        MyBase.Tables.Add(Me.tablecapacities)
        Me.tablecatagories = New catagoriesDataTable()
        MyBase.Tables.Add(Me.tablecatagories)
        Me.tableengine = New engineDataTable()
        MyBase.Tables.Add(Me.tableengine)
        Me.tablefitment = New fitmentDataTable()
        MyBase.Tables.Add(Me.tablefitment)
        Me.tableintdate = New intdateDataTable()
        MyBase.Tables.Add(Me.tableintdate)
        Me.tablemaintitem = New maintitemDataTable()
        MyBase.Tables.Add(Me.tablemaintitem)
        Me.tablemaintrec = New maintrecDataTable()
        MyBase.Tables.Add(Me.tablemaintrec)
        Me.tablemyear = New myearDataTable()
        MyBase.Tables.Add(Me.tablemyear)
        Me.tablenotes = New notesDataTable()
        MyBase.Tables.Add(Me.tablenotes)
        Me.tablepartnum = New partnumDataTable()
        MyBase.Tables.Add(Me.tablepartnum)
        Me.tableplacement = New placementDataTable()
        MyBase.Tables.Add(Me.tableplacement)
        Me.tablepromocode = New promocodeDataTable()
        MyBase.Tables.Add(Me.tablepromocode)
        Me.tableshops = New shopsDataTable()
        MyBase.Tables.Add(Me.tableshops)
        Me.tablesubcat = New subcatDataTable()
        MyBase.Tables.Add(Me.tablesubcat)
        Me.tabletorquespec = New torquespecDataTable()
        MyBase.Tables.Add(Me.tabletorquespec)
        Me.tablevincode = New vincodeDataTable()
        MyBase.Tables.Add(Me.tablevincode)
        Me.tablevendors = New vendorsDataTable()
        MyBase.Tables.Add(Me.tablevendors)
        Me.tableserv = New servDataTable()
        MyBase.Tables.Add(Me.tableserv)
        Me.tableservitem = New servitemDataTable()
        MyBase.Tables.Add(Me.tableservitem)
        Me.tableservproc = New servprocDataTable()
        MyBase.Tables.Add(Me.tableservproc)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializebike() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializebikecode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecapacities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecatagories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeengine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefitment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeintdate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemaintitem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemaintrec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemyear() As Boolean
        Return false
    End Function
    
End Class
