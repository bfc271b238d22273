' Defines a DataSet holding a single table, GetGuestData, with six String columns describing a
' guest, where the Phone column is the primary key. It also defines a row class and a row-event
' class for that table. The outer class builds its table in InitClass. Every path that swaps or
' rereads the tables (binary or XML deserialization, Clone, ReadXmlSerializable, removal from the
' collections) then calls InitVars, so the cached table field and the table's cached column fields
' point at the objects really in the collections. Rows reach their columns only through that
' cached table. The table's overridden row hooks re-raise the DataTable events as typed events
' carrying a GetGuestDataRow.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CottagesDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class CottagesDataSet2
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the GetGuestData table inside MyBase.Tables. InitVars resets it whenever
    ''' the collection may hold a different instance. It becomes Nothing once that table is removed,
    ''' because a name lookup for a missing table returns Nothing.
    ''' </summary>
    Private tableGetGuestData As GetGuestDataDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It lives only in this
    ''' class, so Clone copies it by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap the schema build, so the table, its columns and its
        ' constraint are added as one initialization batch.
        Me.BeginInit
        Me.InitClass
        ' The handlers are attached only after InitClass has added the table. SchemaChanged acts
        ' only on removals, so later removal of a table or relation rebinds tableGetGuestData.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base constructor not to build the schema itself; the branches below
        ' decide how schema and data are restored.
        MyBase.New(info, context, false)
        ' Binary payload: the base constructor has already rebuilt the tables, and the typed
        ' table's own serialization constructor has already bound its columns. So InitVars(False)
        ' only rebinds the table field and skips the table's InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML payload: the schema arrives as a string stored under the key "XmlSchema" in the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first parsed into a plain DataSet. This lets the
        ' GetGuestData table be recreated as GetGuestDataDataTable rather than as a plain
        ' DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("GetGuestData")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings. The columns arrive in
                ' the Merge below.
                MyBase.Tables.Add(New GetGuestDataDataTable(ds.Tables("GetGuestData")))
            End If
            ' The dataset-level settings are copied from the parsed schema before the merge. The
            ' merge and the later data load then run under the serialized name, namespace, locale,
            ' case rule and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the parsed columns and constraint into
            ' the still empty typed table. preserveChanges is False.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This must run after the merge, because the column fields can only be resolved once
            ' the columns exist. Before it, every column property of the table returns Nothing.
            Me.InitVars
        Else
            ' ExcludeSchema: the schema string is read straight into this instance instead of a
            ' temporary DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only here, after either branch has put the columns in place for the data
        ' to land in.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetGuestData() As GetGuestDataDataTable
        Get
            ' Nothing if the GetGuestData table has been removed from Tables.
            Return Me.tableGetGuestData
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
    
    ''' <summary>
    ''' Shadowed only to carry Hidden designer visibility. The collection returned is the base one,
    ''' so code holding a plain DataSet reference sees the same tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables: the base collection with Hidden designer visibility.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Lets the base DataSet rebuild the fixed schema on an instance of this class through the same
    ''' InitClass the public constructor uses.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone yields an instance of this class with its own table objects. InitVars
        ' makes the clone's field, and that table's column fields, point at the GetGuestData table
        ' actually in the clone's collection.
        Dim cln As CottagesDataSet2 = CType(MyBase.Clone,CottagesDataSet2)
        cln.InitVars
        ' This setting is held in a field of this class rather than by the base, so it is copied
        ' explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' False keeps the designer from writing out the table and relation collections. Both are
    ''' recreated by InitClass whenever the class is constructed.
    ''' </summary>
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
        ' With IncludeSchema, Reset clears the current schema and data, and the whole document is
        ' read into a plain DataSet. It is then moved across the same way the serialization
        ' constructor does it.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("GetGuestData")) Is Nothing) Then
                MyBase.Tables.Add(New GetGuestDataDataTable(ds.Tables("GetGuestData")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here the merge brings over both columns and rows, since ds.ReadXml read the data
            ' too. There is no separate data-load step as in the constructor.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Otherwise the XML is read into the existing typed schema. InitVars then binds the
            ' table field and column fields to whatever table is in the collection afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into memory and the stream rewound to 0. Without the rewind,
        ' XmlSchema.Read would start at the end of the stream and find nothing to parse.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The default overload also re-resolves the column fields inside the typed table; the
        ' False form is used only where that was already done.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The cast expects the table named GetGuestData to be a GetGuestDataDataTable. A missing
        ' table yields Nothing, and the check below then skips the column rebind.
        Me.tableGetGuestData = CType(MyBase.Tables("GetGuestData"),GetGuestDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetGuestData) Is Nothing) Then
                Me.tableGetGuestData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' These identity values shape XML output. GetTypedDataSetSchema and GetTypedTableSchema
        ' read the namespace back from a fresh instance. EnforceConstraints True means Constraint1
        ' on Phone is checked on each add and change.
        Me.DataSetName = "CottagesDataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CottagesDataSet2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's own constructor builds its columns and constraint. Adding it here happens
        ' before the SchemaChanged handlers are attached.
        Me.tableGetGuestData = New GetGuestDataDataTable()
        MyBase.Tables.Add(Me.tableGetGuestData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetGuestData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Additions are ignored. Removing any table or relation triggers a rebind, which sets
        ' tableGetGuestData to Nothing if GetGuestData itself was removed.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named by XmlSchemaProviderAttribute on the class, so XML serialization calls it to describe
    ''' this type. A throwaway instance writes its schema into xs. The returned type is a sequence
    ''' with one any element in the dataset's namespace, tying the element's content to that added
    ''' schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CottagesDataSet2 = New CottagesDataSet2()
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
    ''' Signature shared by the four typed row events raised from the table's overridden row hooks.
    ''' </summary>
    Public Delegate Sub GetGuestDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetGuestDataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetGuestDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references set by InitClass when the table is built, and by InitVars after
        ''' cloning, merging or deserialization. A field stays Nothing if its column is absent.
        ''' </summary>
        Private columnLast_Name As Global.System.Data.DataColumn
        
        Private columnFirst_Name As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Set before InitClass. The outer InitVars and the deserialization paths look the
            ' table up by this exact name.
            Me.TableName = "GetGuestData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed shell that mirrors a parsed table's settings. No columns are
        ''' created here; they come through the caller's Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only where it differs from the owning DataSet, so a table that
            ' merely inherited it keeps inheriting from the DataSet it joins. table.DataSet must
            ' not be Nothing; both callers pass a table taken from a DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names via ToString rather than as objects.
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
            ' The base restores columns and rows from the payload. InitVars then binds the column
            ' fields to them, which the outer binary path relies on.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property First_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirst_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted that stay in the
                ' collection until their changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetGuestDataRow
            Get
                ' Indexes Rows directly, so deleted rows are included and an out-of-range index
                ' throws from the collection. The cast holds because NewRowFromBuilder only ever
                ' creates GetGuestDataRow.
                Return CType(Me.Rows(index),GetGuestDataRow)
            End Get
        End Property
        
        Public Event GetGuestDataRowChanging As GetGuestDataRowChangeEventHandler
        
        Public Event GetGuestDataRowChanged As GetGuestDataRowChangeEventHandler
        
        Public Event GetGuestDataRowDeleting As GetGuestDataRowChangeEventHandler
        
        Public Event GetGuestDataRowDeleted As GetGuestDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetGuestDataRow(ByVal row As GetGuestDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetGuestDataRow(ByVal Last_Name As String, ByVal First_Name As String, ByVal State As String, ByVal Phone As String, ByVal email As String, ByVal Name As String) As GetGuestDataRow
            Dim rowGetGuestDataRow As GetGuestDataRow = CType(Me.NewRow,GetGuestDataRow)
            ' Values are placed in the order InitClass added the columns: Last Name, First Name,
            ' State, Phone, email, Name. Reordering the columns there would shift these values
            ' into the wrong fields.
            Dim columnValuesArray() As Object = New Object() {Last_Name, First_Name, State, Phone, email, Name}
            rowGetGuestDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetGuestDataRow)
            Return rowGetGuestDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPhone(ByVal Phone As String) As GetGuestDataRow
            ' Relies on the primary key set by Constraint1, so the key array has exactly one
            ' element. Returns Nothing when no row has that phone. String matching follows the
            ' table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {Phone}),GetGuestDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each over the table yields items that the caller casts to
            ' GetGuestDataRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As in the DataSet Clone, InitVars binds the column fields to the clone's own columns
            ' instead of leaving them Nothing.
            Dim cln As GetGuestDataDataTable = CType(MyBase.Clone,GetGuestDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Gives the base class a typed instance whenever it needs a new table of this type, so
            ' copies stay GetGuestDataDataTable.
            Return New GetGuestDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looks columns up by their display names, spaces included. A missing column leaves
            ' its field Nothing, and the row properties using it then fail.
            Me.columnLast_Name = MyBase.Columns("Last Name")
            Me.columnFirst_Name = MyBase.Columns("First Name")
            Me.columnState = MyBase.Columns("State")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnemail = MyBase.Columns("email")
            Me.columnName = MyBase.Columns("Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Each column is a String mapped as an XML element. The extended properties record the
            ' member names used for names with spaces, so "Last Name" maps to Last_Name on the row
            ' and Last_NameColumn on the table.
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
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            ' The third argument True makes Phone the table's primary key, which FindByPhone
            ' depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPhone}, true))
            ' Length limits on the String columns, enforced by DataColumn when values are stored.
            ' For example, a State of "TX" fits the limit of 2 while "Tex" is refused. A Phone
            ' such as "123-456-7890" uses all 12 characters.
            Me.columnLast_Name.MaxLength = 15
            Me.columnFirst_Name.MaxLength = 25
            Me.columnState.MaxLength = 2
            ' Phone may not hold DBNull, which is why the row class offers no IsPhoneNull or
            ' SetPhoneNull pair.
            Me.columnPhone.AllowDBNull = false
            Me.columnPhone.Unique = true
            Me.columnPhone.MaxLength = 12
            Me.columnemail.MaxLength = 30
            ' Name is marked read-only, and DataColumn checks this when values are written through
            ' the row's Name setter.
            Me.columnName.ReadOnly = true
            Me.columnName.MaxLength = 42
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetGuestDataRow() As GetGuestDataRow
            ' Creates a detached row with this table's columns. It joins the table only when
            ' passed to AddGetGuestDataRow or Rows.Add.
            Return CType(Me.NewRow,GetGuestDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base calls this for every new row, so each row in this table is a
            ' GetGuestDataRow. The Item cast and the event casts depend on that.
            Return New GetGuestDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetGuestDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first, so plain RowChanged handlers fire before the typed event. The
            ' typed event args are built only when a handler is attached, checked through the
            ' implicit backing field of the event.
            MyBase.OnRowChanged(e)
            If (Not (Me.GetGuestDataRowChangedEvent) Is Nothing) Then
                RaiseEvent GetGuestDataRowChanged(Me, New GetGuestDataRowChangeEvent(CType(e.Row,GetGuestDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The same pattern for the pre-change notice; e.Action tells which change is pending
            ' on e.Row.
            MyBase.OnRowChanging(e)
            If (Not (Me.GetGuestDataRowChangingEvent) Is Nothing) Then
                RaiseEvent GetGuestDataRowChanging(Me, New GetGuestDataRowChangeEvent(CType(e.Row,GetGuestDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fired after a row is marked Deleted. Its current values can no longer be read
            ' through the typed properties at that point.
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetGuestDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetGuestDataRowDeleted(Me, New GetGuestDataRowChangeEvent(CType(e.Row,GetGuestDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fired before the deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetGuestDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetGuestDataRowDeleting(Me, New GetGuestDataRowChangeEvent(CType(e.Row,GetGuestDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetGuestDataRow(ByVal row As GetGuestDataRow)
            ' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves the
            ' table with no Deleted state for an update to pick up.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table element for XML serialization. The sequence holds any number of XML
        ''' Schema elements (Decimal.MaxValue stands for unbounded) followed by exactly one diffgram
        ''' element, both processed laxly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CottagesDataSet2 = New CottagesDataSet2()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 allows the schema part to be absent from the element content.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes tie the element to the DataSet's namespace and to this table type's
            ' name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetGuestDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetGuestDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached once in the constructor, so each property reaches its column
        ''' without casting Table on every access.
        ''' </summary>
        Private tableGetGuestData As GetGuestDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetGuestData = CType(Me.Table,GetGuestDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Name() As String
            Get
                Try 
                    ' Converting DBNull to String throws InvalidCastException, which is rethrown
                    ' as StrongTypingException naming the column. Call IsLast_NameNull first when
                    ' the value may be empty. The other nullable properties follow the same
                    ' pattern.
                    Return CType(Me(Me.tableGetGuestData.Last_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last Name' in table 'GetGuestData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetGuestData.Last_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property First_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetGuestData.First_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'First Name' in table 'GetGuestData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetGuestData.First_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetGuestData.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'GetGuestData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetGuestData.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Return CType(Me(Me.tableGetGuestData.PhoneColumn),String)
            End Get
            Set
                Me(Me.tableGetGuestData.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetGuestData.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'GetGuestData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetGuestData.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetGuestData.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'GetGuestData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetGuestData.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_NameNull() As Boolean
            ' Check this before reading Last_Name, whose getter throws when the column holds
            ' DBNull.
            Return Me.IsNull(Me.tableGetGuestData.Last_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_NameNull()
            ' Stores DBNull so that IsLast_NameNull returns True and the Last_Name getter throws
            ' until a string is assigned again.
            Me(Me.tableGetGuestData.Last_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirst_NameNull() As Boolean
            Return Me.IsNull(Me.tableGetGuestData.First_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirst_NameNull()
            Me(Me.tableGetGuestData.First_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableGetGuestData.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableGetGuestData.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableGetGuestData.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailNull()
            Me(Me.tableGetGuestData.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableGetGuestData.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableGetGuestData.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetGuestDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed at construction and exposed read-only, so every handler of
        ''' one event sees the same pair.
        ''' </summary>
        Private eventRow As GetGuestDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetGuestDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetGuestDataRow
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
