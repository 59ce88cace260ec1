Option Strict Off
Option Explicit On

Partial Public Class vtwinrefDataSet
		Inherits Global.System.Data.DataSet
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializenotes() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializepartnum() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeplacement() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializepromocode() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeshops() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializesubcat() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializetorquespec() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializevincode() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializevendors() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeserv() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeservitem() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeservproc() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
		Dim ds As vtwinrefDataSet = New vtwinrefDataSet()
		Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
		Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
		Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
		any.Namespace = ds.Namespace
		sequence.Items.Add(any)
		type.Particle = sequence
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
	
	'''<summary>
 '''Represents the strongly named DataTable class.
 '''</summary>
	<Global.System.Serializable(),  _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Public Class bikeDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Private columnID As Global.System.Data.DataColumn
		
		Private columnbcode As Global.System.Data.DataColumn
		
		Private columnmodel As Global.System.Data.DataColumn
		
		Private columnfyear As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
            Me.TableName = "bike"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
			MyBase.New(info, context)
			Me.InitVars
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnID
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property bcodeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnbcode
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property modelColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnmodel
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property fyearColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnfyear
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Browsable(false)>  _
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Default ReadOnly Property Item(ByVal index As Integer) As bikeRow
			Get
				Return CType(Me.Rows(index),bikeRow)
			End Get
		End Property
		
		Public Event bikeRowChanging As bikeRowChangeEventHandler
		
		Public Event bikeRowChanged As bikeRowChangeEventHandler
		
		Public Event bikeRowDeleting As bikeRowChangeEventHandler
		
		Public Event bikeRowDeleted As bikeRowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub AddbikeRow(ByVal row As bikeRow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddbikeRow(ByVal bcode As String, ByVal model As String, ByVal fyear As Integer) As bikeRow
			Dim rowbikeRow As bikeRow = CType(Me.NewRow,bikeRow)
			Dim columnValuesArray() As Object = New Object() {Nothing, bcode, model, fyear}
			rowbikeRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowbikeRow)
			Return rowbikeRow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function FindByID(ByVal ID As Integer) As bikeRow
			Return CType(Me.Rows.Find(New Object() {ID}),bikeRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As bikeDataTable = CType(MyBase.Clone,bikeDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New bikeDataTable()
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			Me.columnID = MyBase.Columns("ID")
			Me.columnbcode = MyBase.Columns("bcode")
			Me.columnmodel = MyBase.Columns("model")
			Me.columnfyear = MyBase.Columns("fyear")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnID)
			Me.columnbcode = New Global.System.Data.DataColumn("bcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnbcode)
			Me.columnmodel = New Global.System.Data.DataColumn("model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnmodel)
			Me.columnfyear = New Global.System.Data.DataColumn("fyear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnfyear)
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
			Me.columnID.AutoIncrement = true
			Me.columnID.AllowDBNull = false
			Me.columnID.Unique = true
			Me.columnbcode.MaxLength = 255
			Me.columnmodel.MaxLength = 255
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewbikeRow() As bikeRow
			Return CType(Me.NewRow,bikeRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New bikeRow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(bikeRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.bikeRowChangedEvent) Is Nothing) Then
                RaiseEvent bikeRowChanged(Me, New bikeRowChangeEvent(CType(e.Row, bikeRow), e.Action))
            End If
        End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.bikeRowChangingEvent) Is Nothing) Then
                RaiseEvent bikeRowChanging(Me, New bikeRowChangeEvent(CType(e.Row, bikeRow), e.Action))
            End If
        End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.bikeRowDeletedEvent) Is Nothing) Then
                RaiseEvent bikeRowDeleted(Me, New bikeRowChangeEvent(CType(e.Row, bikeRow), e.Action))
            End If
        End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.bikeRowDeletingEvent) Is Nothing) Then
                RaiseEvent bikeRowDeleting(Me, New bikeRowChangeEvent(CType(e.Row, bikeRow), e.Action))
            End If
        End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub RemovebikeRow(ByVal row As bikeRow)
			Me.Rows.Remove(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As vtwinrefDataSet = New vtwinrefDataSet()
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
			attribute2.FixedValue = "bikeDataTable"
			type.Attributes.Add(attribute2)
			type.Particle = sequence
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
 '''Represents the strongly named DataTable class.
 '''</summary>
	<Global.System.Serializable(),  _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Partial Public Class bikecodeDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Private columnID As Global.System.Data.DataColumn
		
		Private columnBikec As Global.System.Data.DataColumn
		
		Private columndesc As Global.System.Data.DataColumn
		
		Private columnFamily As Global.System.Data.DataColumn
		
		Private columnvincode As Global.System.Data.DataColumn
		
		Private columnyear1 As Global.System.Data.DataColumn
		
		Private columnyear2 As Global.System.Data.DataColumn
		
		Private columnuser1 As Global.System.Data.DataColumn
		
		Private columnuser2 As Global.System.Data.DataColumn
		
		Private columnuser3 As Global.System.Data.DataColumn
		
		Private columnuser4 As Global.System.Data.DataColumn
		
		Private columnuser5 As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
            Me.TableName = "bikecode"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
			MyBase.New(info, context)
			Me.InitVars
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnID
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property BikecColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnBikec
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property descColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columndesc
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property FamilyColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnFamily
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property vincodeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnvincode
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property year1Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnyear1
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property year2Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnyear2
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property user1Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnuser1
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property user2Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnuser2
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property user3Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnuser3
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property user4Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnuser4
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property user5Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnuser5
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Browsable(false)>  _
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Default ReadOnly Property Item(ByVal index As Integer) As bikecodeRow
			Get
				Return CType(Me.Rows(index),bikecodeRow)
			End Get
		End Property
		
		Public Event bikecodeRowChanging As bikecodeRowChangeEventHandler
		
		Public Event bikecodeRowChanged As bikecodeRowChangeEventHandler
		
		Public Event bikecodeRowDeleting As bikecodeRowChangeEventHandler
		
		Public Event bikecodeRowDeleted As bikecodeRowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub AddbikecodeRow(ByVal row As bikecodeRow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddbikecodeRow( _
					ByVal Bikec As String,  _
					ByVal desc As String,  _
					ByVal Family As String,  _
					ByVal vincode As String,  _
					ByVal year1 As Integer,  _
					ByVal year2 As Integer,  _
					ByVal user1 As String,  _
					ByVal user2 As Integer,  _
					ByVal user3 As String,  _
					ByVal user4 As String,  _
					ByVal user5 As String) As bikecodeRow
			Dim rowbikecodeRow As bikecodeRow = CType(Me.NewRow,bikecodeRow)
			Dim columnValuesArray() As Object = New Object() {Nothing, Bikec, desc, Family, vincode, year1, year2, user1, user2, user3, user4, user5}
			rowbikecodeRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowbikecodeRow)
			Return rowbikecodeRow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function FindByID(ByVal ID As Integer) As bikecodeRow
			Return CType(Me.Rows.Find(New Object() {ID}),bikecodeRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As bikecodeDataTable = CType(MyBase.Clone,bikecodeDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New bikecodeDataTable()
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			Me.columnID = MyBase.Columns("ID")
			Me.columnBikec = MyBase.Columns("Bikec")
			Me.columndesc = MyBase.Columns("desc")
			Me.columnFamily = MyBase.Columns("Family")
			Me.columnvincode = MyBase.Columns("vincode")
			Me.columnyear1 = MyBase.Columns("year1")
			Me.columnyear2 = MyBase.Columns("year2")
			Me.columnuser1 = MyBase.Columns("user1")
			Me.columnuser2 = MyBase.Columns("user2")
			Me.columnuser3 = MyBase.Columns("user3")
			Me.columnuser4 = MyBase.Columns("user4")
			Me.columnuser5 = MyBase.Columns("user5")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnID)
			Me.columnBikec = New Global.System.Data.DataColumn("Bikec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnBikec)
			Me.columndesc = New Global.System.Data.DataColumn("desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columndesc)
			Me.columnFamily = New Global.System.Data.DataColumn("Family", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnFamily)
			Me.columnvincode = New Global.System.Data.DataColumn("vincode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnvincode)
			Me.columnyear1 = New Global.System.Data.DataColumn("year1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnyear1)
			Me.columnyear2 = New Global.System.Data.DataColumn("year2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnyear2)
			Me.columnuser1 = New Global.System.Data.DataColumn("user1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnuser1)
			Me.columnuser2 = New Global.System.Data.DataColumn("user2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnuser2)
			Me.columnuser3 = New Global.System.Data.DataColumn("user3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnuser3)
			Me.columnuser4 = New Global.System.Data.DataColumn("user4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnuser4)
			Me.columnuser5 = New Global.System.Data.DataColumn("user5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnuser5)
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
			Me.columnID.AutoIncrement = true
			Me.columnID.AllowDBNull = false
			Me.columnID.Unique = true
			Me.columnBikec.MaxLength = 255
			Me.columndesc.MaxLength = 255
			Me.columnFamily.MaxLength = 255
			Me.columnvincode.MaxLength = 255
			Me.columnuser1.MaxLength = 255
			Me.columnuser3.MaxLength = 255
			Me.columnuser4.MaxLength = 255
			Me.columnuser5.MaxLength = 255
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewbikecodeRow() As bikecodeRow
			Return CType(Me.NewRow,bikecodeRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New bikecodeRow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(bikecodeRow)
		End Function
		
	End Class
	
End Class
