' Provides an in-memory guest list as a typed DataSet with one table, "Guests", made of eight
' string columns, plus typed row and event-argument classes. A new instance builds its schema in
' InitClass. Instances rebuilt by serialization, XML reading or cloning instead get their tables
' from the base class and then call InitVars, which re-points the cached table and column fields
' at the live objects. Typed row properties read columns through those cached fields, so the
' fields must be refreshed each time the table or column objects are replaced. A handler on the
' Tables and Relations collections re-runs InitVars whenever something is removed.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("CottagesDataSet"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class CottagesDataSet
	Inherits Global.System.Data.DataSet
	
	''' <summary>
	''' Cached typed reference to the table named "Guests" in the base Tables collection. It is set
	''' by InitClass or InitVars and becomes Nothing if that table is removed or absent.
	''' </summary>
	Private tableGuests As GuestsDataTable
	
	''' <summary>
	''' The default is IncludeSchema; Clone copies this value explicitly because it is not carried
	''' with the schema.
	''' </summary>
	Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
	
	''' <summary>
	''' Builds the schema with BeginInit and EndInit around InitClass, so the table is added as part
	''' of one initialisation.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Public Sub New()
		MyBase.New
		Me.BeginInit
		Me.InitClass
		' The handler is attached only after InitClass has added the Guests table, so that add
		' never reaches SchemaChanged; the handler only acts on removals anyway.
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
		Me.EndInit
	End Sub
	
	''' <summary>
	''' Serialization constructor. Binary data restores the tables through the base class; XML data
	''' rebuilds the schema from the stored schema string and then loads rows with
	''' GetSerializationData.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
		' The false argument tells the base constructor not to build the schema itself, leaving
		' that to the branches below.
		MyBase.New(info, context, false)
		If (Me.IsBinarySerialized(info, context) = true) Then
			' The base has already restored the tables. Passing false only rebinds tableGuests,
			' because the table's own serialization constructor already ran its InitVars.
			Me.InitVars(false)
			Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
			AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
		Else
			Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
			' With IncludeSchema the stored schema is parsed into a plain DataSet first, and a
			' typed GuestsDataTable shell is created from its "Guests" table.
			If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
				Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
				ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
				' If the stored schema has no "Guests" table, no typed table is added and
				' tableGuests ends up Nothing after InitVars.
				If (Not (ds.Tables("Guests")) Is Nothing) Then
					MyBase.Tables.Add(New GuestsDataTable(ds.Tables("Guests")))
				End If
				Me.DataSetName = ds.DataSetName
				Me.Prefix = ds.Prefix
				Me.Namespace = ds.Namespace
				Me.Locale = ds.Locale
				Me.CaseSensitive = ds.CaseSensitive
				Me.EnforceConstraints = ds.EnforceConstraints
				' Merge with MissingSchemaAction.Add fills in the columns of the empty typed table
				' and adds any other tables or relations the schema defines. InitVars must follow
				' so the column fields point at the merged columns.
				Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
				Me.InitVars
			Else
				' With ExcludeSchema the schema text is read straight into this instance.
				Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
			End If
			' Row data is loaded only after the schema exists, since the rows need the columns to
			' be present.
			Me.GetSerializationData(info, context)
			Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
			AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
		End If
	End Sub
	
	''' <summary>
	''' Typed access to the Guests table. It returns the cached field, not a fresh lookup, so it is
	''' only current after InitVars has run.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.ComponentModel.Browsable(false), _
	 Global.System.ComponentModel.DesignerSerializationVisibility( _
		Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
	Public ReadOnly Property Guests() As GuestsDataTable
		Get
			Return Me.tableGuests
		End Get
	End Property
	
	''' <summary>
	''' Backed by a field so the value survives on this instance; the base
	''' DetermineSchemaSerializationMode decides which branch the deserialization paths take.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.ComponentModel.BrowsableAttribute(true), _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
		Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
	Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
		Get
			Return Me._schemaSerializationMode
		End Get
		Set
			Me._schemaSerializationMode = value
		End Set
	End Property
	
	''' <summary>
	''' Shadowed only to hide the collection from designer serialization; it returns the same base
	''' collection.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
		Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
		Get
			Return MyBase.Tables
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute( _
		Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
		Get
			Return MyBase.Relations
		End Get
	End Property
	
	''' <summary>
	''' Called by the base class when it needs a derived instance to build its own schema. It runs
	''' the same InitClass as the public constructor, but without attaching the SchemaChanged
	''' handler.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Sub InitializeDerivedDataSet()
		Me.BeginInit
		Me.InitClass
		Me.EndInit
	End Sub
	
	''' <summary>
	''' The base Clone copies the schema into a new CottagesDataSet, whose tables are new objects.
	''' InitVars re-points the clone's cached fields at them, otherwise those fields would be left
	''' unset.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Public Overrides Function Clone() As Global.System.Data.DataSet
		Dim cln As CottagesDataSet = CType(MyBase.Clone,CottagesDataSet)
		cln.InitVars
		cln.SchemaSerializationMode = Me.SchemaSerializationMode
		Return cln
	End Function
	
	''' <summary>
	''' Returning false for both collections keeps the designer from writing out tables and
	''' relations, which InitClass recreates anyway.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return false
	End Function
	
	''' <summary>
	''' Reads XML into this instance. For IncludeSchema it discards the current schema and rebuilds
	''' it the same way as the XML branch of the serialization constructor.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
		If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			' Reset clears all tables and relations; the resulting removals fire SchemaChanged,
			' which leaves tableGuests as Nothing until InitVars at the end of this branch.
			Me.Reset
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
			' The reader is consumed into a plain DataSet so its schema and data can be merged
			' into the typed table afterwards.
			ds.ReadXml(reader)
			If (Not (ds.Tables("Guests")) Is Nothing) Then
				MyBase.Tables.Add(New GuestsDataTable(ds.Tables("Guests")))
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
			' Without an included schema the XML is read into the existing typed schema, then
			' InitVars refreshes the cached fields.
			Me.ReadXml(reader)
			Me.InitVars
		End If
	End Sub
	
	''' <summary>
	''' Produces this instance's schema as an XmlSchema object by writing it to memory and parsing
	''' it back.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
		Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
		Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
		' Rewinds the stream; without this the reader would start at the end of the written schema
		' and find nothing to parse.
		stream.Position = 0
		Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
	End Function
	
	''' <summary>
	''' The usual case: rebind the table field and also the column fields inside the table.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Friend Overloads Sub InitVars()
		Me.InitVars(true)
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Friend Overloads Sub InitVars(ByVal initTable As Boolean)
		' The collection indexer yields Nothing when there is no "Guests" table. A table of that
		' name that is not a GuestsDataTable makes the cast throw InvalidCastException.
		Me.tableGuests = CType(MyBase.Tables("Guests"),GuestsDataTable)
		If (initTable = true) Then
			If (Not (Me.tableGuests) Is Nothing) Then
				' Skipped when the table is missing, so InitVars never fails on a schema without
				' Guests.
				Me.tableGuests.InitVars
			End If
		End If
	End Sub
	
	''' <summary>
	''' Sets the dataset name, namespace and constraint rule, then creates and adds the one typed
	''' table. Both the public constructor and InitializeDerivedDataSet rely on this.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub InitClass()
		Me.DataSetName = "CottagesDataSet"
		Me.Prefix = ""
		Me.Namespace = "http://tempuri.org/CottagesDataSet.xsd"
		Me.EnforceConstraints = true
		Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
		Me.tableGuests = New GuestsDataTable()
		MyBase.Tables.Add(Me.tableGuests)
	End Sub
	
	''' <summary>
	''' Always false, so the designer never persists the Guests property.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeGuests() As Boolean
		Return false
	End Function
	
	''' <summary>
	''' Only removals matter. Adds are followed by explicit InitVars calls wherever tables are
	''' added, while a removed Guests table would otherwise leave tableGuests pointing at a detached
	''' table.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars
		End If
	End Sub
	
	''' <summary>
	''' Referenced by XmlSchemaProviderAttribute. It adds the full dataset schema to the set and
	''' returns a type that accepts any element in the dataset's namespace.
	''' </summary>
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
		Dim ds As CottagesDataSet = New CottagesDataSet()
		Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
		Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
		xs.Add(ds.GetSchemaSerializable)
		Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
		any1.Namespace = ds.Namespace
		sequence.Items.Add(any1)
		type.Particle = sequence
		Return type
	End Function
	
	''' <summary>
	''' Handler type for the four typed row events raised by GuestsDataTable.
	''' </summary>
	Public Delegate Sub GuestsRowChangeEventHandler(ByVal sender As Object, ByVal e As GuestsRowChangeEvent)
	
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.Serializable(), _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
	Public Class GuestsDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		''' <summary>
		''' The column fields are created in InitClass for a new table. InitVars re-resolves them by
		''' column name whenever the table was built some other way, since the typed row properties
		''' read only these fields.
		''' </summary>
		Private columnLast_Name As Global.System.Data.DataColumn
		
		Private columnFirst_Name As Global.System.Data.DataColumn
		
		Private columnStreet As Global.System.Data.DataColumn
		
		Private columnCity As Global.System.Data.DataColumn
		
		Private columnState As Global.System.Data.DataColumn
		
		Private columnZip As Global.System.Data.DataColumn
		
		Private columnRoom As Global.System.Data.DataColumn
		
		Private columnName As Global.System.Data.DataColumn
		
		''' <summary>
		''' TableName is set before InitClass so the columns are added to a table that already has
		''' its final name.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub New()
			MyBase.New
			Me.TableName = "Guests"
			Me.BeginInit
			Me.InitClass
			Me.EndInit
		End Sub
		
		''' <summary>
		''' Makes an empty typed shell from an untyped table. It copies case sensitivity, locale and
		''' namespace only where the table differs from its DataSet, so values that follow the
		''' DataSet stay inherited. No columns are created; the caller merges them in afterwards.
		''' The source table must belong to a DataSet, since table.DataSet is read unconditionally.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
		
		''' <summary>
		''' The base restores the columns, and InitVars then binds the column fields to them.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
			MyBase.New(info, context)
			Me.InitVars
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property Last_NameColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnLast_Name
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property First_NameColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnFirst_Name
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property StreetColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnStreet
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnCity
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnState
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnZip
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property RoomColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRoom
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnName
			End Get
		End Property
		
		''' <summary>
		''' Same as Rows.Count; hidden from property browsers.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.ComponentModel.Browsable(false)> _
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		''' <summary>
		''' Casts the row at a zero-based index. An index outside 0 to Count-1 throws from the Rows
		''' collection.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Default ReadOnly Property Item(ByVal index As Integer) As GuestsRow
			Get
				Return CType(Me.Rows(index),GuestsRow)
			End Get
		End Property
		
		''' <summary>
		''' Each typed event is raised after the matching base handler in the On... overrides below.
		''' </summary>
		Public Event GuestsRowChanging As GuestsRowChangeEventHandler
		
		Public Event GuestsRowChanged As GuestsRowChangeEventHandler
		
		Public Event GuestsRowDeleting As GuestsRowChangeEventHandler
		
		Public Event GuestsRowDeleted As GuestsRowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Overloads Sub AddGuestsRow(ByVal row As GuestsRow)
			Me.Rows.Add(row)
		End Sub
		
		''' <summary>
		''' ItemArray assigns values by position, so the argument order must match the column order
		''' in InitClass. For example, the seventh value goes to "Room" and the eighth to "Name". A
		''' value longer than its column's MaxLength makes the assignment throw.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Overloads Function AddGuestsRow(ByVal Last_Name As String, ByVal First_Name As String, ByVal Street As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Room As String, ByVal Name As String) As GuestsRow
			Dim rowGuestsRow As GuestsRow = CType(Me.NewRow,GuestsRow)
			Dim columnValuesArray() As Object = New Object() {Last_Name, First_Name, Street, City, State, Zip, Room, Name}
			rowGuestsRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowGuestsRow)
			Return rowGuestsRow
		End Function
		
		''' <summary>
		''' Enumerates the Rows collection; each item is a GuestsRow typed as Object.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Overridable Overloads Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' The base Clone copies the structure into a new instance from CreateInstance, which
		''' creates its own columns; InitVars then rebinds the clone's fields by name.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As GuestsDataTable = CType(MyBase.Clone,GuestsDataTable)
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' Lets base operations such as Clone and Copy produce a GuestsDataTable rather than a
		''' plain DataTable.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New GuestsDataTable()
		End Function
		
		''' <summary>
		''' Lookups use the stored column names, including the spaces in "Last Name" and "First
		''' Name". A missing column leaves its field Nothing, and the matching row property then
		''' fails when it is read or written.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Friend Sub InitVars()
			Me.columnLast_Name = MyBase.Columns("Last Name")
			Me.columnFirst_Name = MyBase.Columns("First Name")
			Me.columnStreet = MyBase.Columns("Street")
			Me.columnCity = MyBase.Columns("City")
			Me.columnState = MyBase.Columns("State")
			Me.columnZip = MyBase.Columns("Zip")
			Me.columnRoom = MyBase.Columns("Room")
			Me.columnName = MyBase.Columns("Name")
		End Sub
		
		''' <summary>
		''' The extended properties on the two columns whose names contain spaces record the
		''' identifiers used for them in this code (Last_Name, Last_NameColumn and so on).
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Private Sub InitClass()
			Me.columnLast_Name = New Global.System.Data.DataColumn("Last Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			Me.columnLast_Name.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Last_Name")
			Me.columnLast_Name.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Last_NameColumn")
			Me.columnLast_Name.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnLast_Name")
			Me.columnLast_Name.ExtendedProperties.Add("Generator_UserColumnName", "Last Name")
			MyBase.Columns.Add(Me.columnLast_Name)
			Me.columnFirst_Name = New Global.System.Data.DataColumn("First Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			Me.columnFirst_Name.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "First_Name")
			Me.columnFirst_Name.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "First_NameColumn")
			Me.columnFirst_Name.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnFirst_Name")
			Me.columnFirst_Name.ExtendedProperties.Add("Generator_UserColumnName", "First Name")
			MyBase.Columns.Add(Me.columnFirst_Name)
			Me.columnStreet = New Global.System.Data.DataColumn("Street", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnStreet)
			Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnCity)
			Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnState)
			Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnZip)
			Me.columnRoom = New Global.System.Data.DataColumn("Room", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRoom)
			Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnName)
			' A string longer than MaxLength is rejected when it is assigned. For example, "TX"
			' fits State's limit of 2 but "Tex" throws.
			Me.columnLast_Name.MaxLength = 15
			Me.columnFirst_Name.MaxLength = 25
			Me.columnStreet.MaxLength = 50
			Me.columnCity.MaxLength = 25
			Me.columnState.MaxLength = 2
			Me.columnZip.MaxLength = 10
			Me.columnRoom.MaxLength = 10
			' Name is marked read-only and capped at 42 characters; no default value or expression
			' is given for it.
			Me.columnName.ReadOnly = true
			Me.columnName.MaxLength = 42
		End Sub
		
		''' <summary>
		''' The returned row is detached; it joins the table only through AddGuestsRow or Rows.Add.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function NewGuestsRow() As GuestsRow
			Return CType(Me.NewRow,GuestsRow)
		End Function
		
		''' <summary>
		''' Makes NewRow create GuestsRow objects. Every CType to GuestsRow in this class depends on
		''' this override.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New GuestsRow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(GuestsRow)
		End Function
		
		''' <summary>
		''' The base handler runs first, and then the typed event wraps the same row and action.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent GuestsRowChanged(Me, New GuestsRowChangeEvent(CType(e.Row,GuestsRow), e.Action))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent GuestsRowChanging(Me, New GuestsRowChangeEvent(CType(e.Row,GuestsRow), e.Action))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent GuestsRowDeleted(Me, New GuestsRowChangeEvent(CType(e.Row,GuestsRow), e.Action))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent GuestsRowDeleting(Me, New GuestsRowChangeEvent(CType(e.Row,GuestsRow), e.Action))
		End Sub
		
		''' <summary>
		''' Removes the row from the collection outright rather than leaving it marked as Deleted.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub RemoveGuestsRow(ByVal row As GuestsRow)
			Me.Rows.Remove(row)
		End Sub
		
		''' <summary>
		''' Schema provider for the table on its own. It adds the dataset schema to the set and
		''' describes a wrapper type that carries an optional inline schema and the row data.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As CottagesDataSet = New CottagesDataSet()
			xs.Add(ds.GetSchemaSerializable)
			Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			' Zero or more elements from the XML Schema namespace, processed laxly, allow an
			' inline schema to be present or absent.
			any1.Namespace = "http://www.w3.org/2001/XMLSchema"
			any1.MinOccurs = New Decimal(0)
			any1.MaxOccurs = Decimal.MaxValue
			any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any1)
			' Exactly one required element in the DataSet diffgram namespace holds the row data.
			Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
			any2.MinOccurs = New Decimal(1)
			any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any2)
			' The fixed attributes name the dataset namespace and the typed table class, so a
			' reader can match the data back to this type.
			Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute1.Name = "namespace"
			attribute1.FixedValue = ds.Namespace
			type.Attributes.Add(attribute1)
			Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute2.Name = "tableTypeName"
			attribute2.FixedValue = "GuestsDataTable"
			type.Attributes.Add(attribute2)
			type.Particle = sequence
			Return type
		End Function
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
	Public Class GuestsRow
		Inherits Global.System.Data.DataRow
		
		''' <summary>
		''' The owning typed table, cached so each property can use its column fields.
		''' </summary>
		Private tableGuests As GuestsDataTable
		
		''' <summary>
		''' The table is read from the builder's row, and the cast succeeds because only
		''' GuestsDataTable.NewRowFromBuilder creates these rows.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableGuests = CType(Me.Table,GuestsDataTable)
		End Sub
		
		''' <summary>
		''' Each getter casts the stored value to String. DBNull cannot be cast, so the resulting
		''' InvalidCastException is turned into a StrongTypingException; call IsLast_NameNull first
		''' to avoid it. The setter is subject to the column's MaxLength of 15.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Last_Name() As String
			Get
				Try 
					Return CType(Me(Me.tableGuests.Last_NameColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Last Name' in table 'Guests' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableGuests.Last_NameColumn) = value
			End Set
		End Property
		
		''' <summary>
		''' Same pattern as Last_Name; the limit is 25 characters.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property First_Name() As String
			Get
				Try 
					Return CType(Me(Me.tableGuests.First_NameColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'First Name' in table 'Guests' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableGuests.First_NameColumn) = value
			End Set
		End Property
		
		''' <summary>
		''' Same pattern; 50-character limit.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Street() As String
			Get
				Try 
					Return CType(Me(Me.tableGuests.StreetColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Street' in table 'Guests' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableGuests.StreetColumn) = value
			End Set
		End Property
		
		''' <summary>
		''' Same pattern; 25-character limit.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property City() As String
			Get
				Try 
					Return CType(Me(Me.tableGuests.CityColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'Guests' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableGuests.CityColumn) = value
			End Set
		End Property
		
		''' <summary>
		''' Same pattern; 2-character limit.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property State() As String
			Get
				Try 
					Return CType(Me(Me.tableGuests.StateColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'Guests' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableGuests.StateColumn) = value
			End Set
		End Property
		
		''' <summary>
		''' Same pattern; 10-character limit, stored as text, not a number.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Zip() As String
			Get
				Try 
					Return CType(Me(Me.tableGuests.ZipColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Zip' in table 'Guests' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableGuests.ZipColumn) = value
			End Set
		End Property
		
		''' <summary>
		''' Same pattern; 10-character limit, also text.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Room() As String
			Get
				Try 
					Return CType(Me(Me.tableGuests.RoomColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Room' in table 'Guests' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableGuests.RoomColumn) = value
			End Set
		End Property
		
		''' <summary>
		''' Same pattern, but the column is read-only with a 42-character limit.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Name() As String
			Get
				Try 
					Return CType(Me(Me.tableGuests.NameColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Guests' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableGuests.NameColumn) = value
			End Set
		End Property
		
		''' <summary>
		''' Each IsXNull and SetXNull pair checks or stores DBNull in one column. Checking first is
		''' the only way to read a column that may be null without an exception.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsLast_NameNull() As Boolean
			Return Me.IsNull(Me.tableGuests.Last_NameColumn)
		End Function
		
		''' <summary>
		''' Stores DBNull; after this the Last_Name getter throws until a string is assigned again.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetLast_NameNull()
			Me(Me.tableGuests.Last_NameColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsFirst_NameNull() As Boolean
			Return Me.IsNull(Me.tableGuests.First_NameColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetFirst_NameNull()
			Me(Me.tableGuests.First_NameColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsStreetNull() As Boolean
			Return Me.IsNull(Me.tableGuests.StreetColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetStreetNull()
			Me(Me.tableGuests.StreetColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsCityNull() As Boolean
			Return Me.IsNull(Me.tableGuests.CityColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetCityNull()
			Me(Me.tableGuests.CityColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsStateNull() As Boolean
			Return Me.IsNull(Me.tableGuests.StateColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetStateNull()
			Me(Me.tableGuests.StateColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsZipNull() As Boolean
			Return Me.IsNull(Me.tableGuests.ZipColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetZipNull()
			Me(Me.tableGuests.ZipColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsRoomNull() As Boolean
			Return Me.IsNull(Me.tableGuests.RoomColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetRoomNull()
			Me(Me.tableGuests.RoomColumn) = Global.System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Setting Name to DBNull is still subject to the column's read-only flag.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsNameNull() As Boolean
			Return Me.IsNull(Me.tableGuests.NameColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetNameNull()
			Me(Me.tableGuests.NameColumn) = Global.System.Convert.DBNull
		End Sub
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
	Public Class GuestsRowChangeEvent
		Inherits Global.System.EventArgs
		
		''' <summary>
		''' Row and action are fixed at construction; the class exposes read-only properties only.
		''' </summary>
		Private eventRow As GuestsRow
		
		Private eventAction As Global.System.Data.DataRowAction
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub New(ByVal row As GuestsRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property Row() As GuestsRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
End Class
